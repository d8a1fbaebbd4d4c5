// Stand-in for the Sharp7 S7 client, with only the members that C_S7 and C_Logo (Tingimento Textil,
// Classe_Protocolo) call. It does NOT implement the real S7 protocol (ISO-on-TCP / S7comm would
// outgrow its callers). It talks a tiny protocol of its own over TCP port 102 to the PLC stand-in
// (stubs/PLC), which holds the data blocks in memory:
//   request:  'R' or 'W', DB number, start, size (each 2 bytes, high byte first), then for 'W' the bytes
//   response: one status byte (0 = done, 1 = out of range), then for 'R' the bytes.
// Rack, slot and TSAPs are taken and not used: the stand-in has a single PLC at the given address.
using System;
using System.Collections.Generic;
using System.IO;
using System.Net.Sockets;

namespace Sharp7
{
    public static class S7Consts
    {
        public const int S7AreaDB = 0x84;
        public const int S7WLByte = 0x02;
    }

    public static class S7
    {
        // Signed 16-bit word at pos, high byte first as S7 stores it.
        public static short GetIntAt(byte[] buffer, int pos) => (short)((buffer[pos] << 8) | buffer[pos + 1]);

        public static void SetIntAt(byte[] buffer, int pos, short value)
        {
            buffer[pos] = (byte)(value >> 8);
            buffer[pos + 1] = (byte)value;
        }
    }

    public class S7Client
    {
        const int Port = 102, Timeout = 2000;
        const int Failed = 1;  // any non-zero result is a failure to the callers
        string address;
        TcpClient client;
        NetworkStream stream;

        public bool Connected => client != null && client.Connected;

        // Text for a result code (the stand-in has one failure code).
        public string ErrorText(int error) => error == 0 ? "OK" : "S7 exchange failed (" + error + ")";

        public int ConnectTo(string address, int rack, int slot)
        {
            this.address = address;
            return Connect();
        }

        public int SetConnectionParams(string address, ushort localTSAP, ushort remoteTSAP)
        {
            this.address = address;
            return 0;
        }

        public int Connect()
        {
            Disconnect();
            try
            {
                var c = new TcpClient();
                var ar = c.BeginConnect(address, Port, null, null);
                if (!ar.AsyncWaitHandle.WaitOne(Timeout)) { c.Close(); return Failed; }
                c.EndConnect(ar);
                c.ReceiveTimeout = c.SendTimeout = Timeout;
                client = c;
                stream = c.GetStream();
                return 0;
            }
            catch (Exception e) when (e is SocketException || e is ArgumentException) { return Failed; }
        }

        void Disconnect()
        {
            client?.Close();
            client = null;
            stream = null;
        }

        public int DBWrite(int dbNumber, int start, int size, byte[] buffer) => Exchange('W', dbNumber, start, size, buffer);

        // One read or write of size bytes of a data block; on a broken link the client disconnects.
        internal int Exchange(char op, int dbNumber, int start, int size, byte[] buffer)
        {
            if (!Connected) return Failed;
            try
            {
                var request = new byte[7 + (op == 'W' ? size : 0)];
                request[0] = (byte)op;
                request[1] = (byte)(dbNumber >> 8); request[2] = (byte)dbNumber;
                request[3] = (byte)(start >> 8); request[4] = (byte)start;
                request[5] = (byte)(size >> 8); request[6] = (byte)size;
                if (op == 'W') Array.Copy(buffer, 0, request, 7, size);
                stream.Write(request, 0, request.Length);
                if (ReadExactly(1)[0] != 0) return Failed;
                if (op == 'R') Array.Copy(ReadExactly(size), 0, buffer, 0, size);
                return 0;
            }
            catch (Exception e) when (e is IOException || e is SocketException || e is ObjectDisposedException)
            {
                Disconnect();
                return Failed;
            }
        }

        byte[] ReadExactly(int n)
        {
            var buf = new byte[n];
            for (int got = 0; got < n;)
            {
                int r = stream.Read(buf, got, n - got);
                if (r == 0) throw new IOException("connection closed by the PLC");
                got += r;
            }
            return buf;
        }
    }

    public class S7MultiVar
    {
        readonly S7Client client;
        readonly List<(int db, int start, int amount, byte[] buffer)> items = new List<(int, int, int, byte[])>();

        public S7MultiVar(S7Client client) { this.client = client; }

        // Adds a read of amount bytes of data block db from start into buffer (DB bytes only).
        public bool Add(int area, int wordLen, int dbNumber, int start, int amount, ref byte[] buffer)
        {
            if (area != S7Consts.S7AreaDB || wordLen != S7Consts.S7WLByte || amount > buffer.Length) return false;
            items.Add((dbNumber, start, amount, buffer));
            return true;
        }

        // Reads every added item into its buffer; returns 0 or the first error.
        public int Read()
        {
            foreach (var (db, start, amount, buffer) in items)
            {
                int result = client.Exchange('R', db, start, amount, buffer);
                if (result != 0) return result;
            }
            return 0;
        }
    }
}
