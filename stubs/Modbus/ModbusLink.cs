// Stand-in code (not the outside libraries): the Modbus TCP connection that the WSMBT and ModbusTCP
// stand-ins share. One request at a time: MBAP header + PDU out, the matching response back.
using System;
using System.IO;
using System.Net.Sockets;

namespace Modbus
{
    internal sealed class ModbusLink
    {
        TcpClient client;
        NetworkStream stream;

        public bool Connected => client != null && client.Connected;

        public void Open(string ip, int port, int timeoutMs)
        {
            Close();
            var c = new TcpClient();
            var ar = c.BeginConnect(ip, port, null, null);
            if (!ar.AsyncWaitHandle.WaitOne(timeoutMs))
            {
                c.Close();
                throw new TimeoutException("Modbus TCP: no connection to " + ip + ":" + port);
            }
            c.EndConnect(ar);
            c.NoDelay = true;
            c.ReceiveTimeout = c.SendTimeout = timeoutMs;
            client = c;
            stream = c.GetStream();
        }

        public void Close()
        {
            client?.Close();
            client = null;
            stream = null;
        }

        // Sends function fn with data to unit; returns the response data after the function code.
        // A refused request or a broken link throws IOException (a broken link also closes).
        public byte[] Request(ushort transaction, byte unit, byte fn, byte[] data)
        {
            if (!Connected) throw new IOException("Modbus TCP: not connected");
            try
            {
                var frame = new byte[8 + data.Length];
                frame[0] = (byte)(transaction >> 8); frame[1] = (byte)transaction;
                frame[4] = (byte)((data.Length + 2) >> 8); frame[5] = (byte)(data.Length + 2);
                frame[6] = unit; frame[7] = fn;
                Array.Copy(data, 0, frame, 8, data.Length);
                stream.Write(frame, 0, frame.Length);

                var head = ReadExactly(7);
                int length = (head[4] << 8) | head[5];
                if (length < 2) throw new IOException("Modbus TCP: bad response length");
                var pdu = ReadExactly(length - 1);
                if (((head[0] << 8) | head[1]) != transaction) throw new IOException("Modbus TCP: response to another request");
                if (pdu[0] == (fn | 0x80)) throw new IOException("Modbus TCP: the device refused the request");
                if (pdu[0] != fn) throw new IOException("Modbus TCP: response to another function");
                var result = new byte[pdu.Length - 1];
                Array.Copy(pdu, 1, result, 0, result.Length);
                return result;
            }
            catch (Exception e) when (e is IOException || e is SocketException || e is ObjectDisposedException)
            {
                Close();
                throw e as IOException ?? new IOException(e.Message, e);
            }
        }

        byte[] ReadExactly(int n)
        {
            var buf = new byte[n];
            for (int got = 0; got < n;)
            {
                int r = stream.Read(buf, got, n - got);
                if (r == 0) throw new IOException("Modbus TCP: connection closed by the device");
                got += r;
            }
            return buf;
        }

        public static byte[] ReadRequest(ushort start, ushort count) =>
            new[] { (byte)(start >> 8), (byte)start, (byte)(count >> 8), (byte)count };

        // Function 16 request data: start, count, byte count, then count registers as high/low byte pairs.
        public static byte[] WriteRequest(ushort start, ushort count, byte[] registerBytes)
        {
            var data = new byte[5 + count * 2];
            data[0] = (byte)(start >> 8); data[1] = (byte)start;
            data[2] = (byte)(count >> 8); data[3] = (byte)count;
            data[4] = (byte)(count * 2);
            Array.Copy(registerBytes, 0, data, 5, Math.Min(registerBytes.Length, count * 2));
            return data;
        }
    }
}
