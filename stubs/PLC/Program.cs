// PLC stand-in: plays the dyeing machine's controller for the program's PLC drivers. It is not a PLC
// program; it only stores what is written and returns what is stored.
//   - Modbus TCP server (port 502): functions 3 (read holding registers), 6 (write single register)
//     and 16 (write multiple registers); 65536 registers shared by all unit ids. Register 309 starts
//     at 1, as the real PLC program sets it while running (C_M218_238_258_241 reconnects when it is not 1).
//   - Server for the Sharp7 stand-in's own protocol (port 102; see stubs/Sharp7/Sharp7.cs): data blocks
//     of 65536 bytes each, created zeroed on first use.
// Both bind 127.0.0.1 only.
// Usage: mono PLC.exe [modbusPort [s7Port]]      serve
//        mono PLC.exe set REGISTER VALUE [port]  write one register to a running stand-in (function 6)
using System;
using System.Collections.Generic;
using System.Net;
using System.Net.Sockets;
using System.Threading;

namespace PLC
{
    static class Program
    {
        static readonly ushort[] Registers = new ushort[65536];
        static readonly Dictionary<int, byte[]> DataBlocks = new Dictionary<int, byte[]>();

        static int Main(string[] args)
        {
            if (args.Length >= 3 && args[0] == "set")
                return Set(ushort.Parse(args[1]), (ushort)int.Parse(args[2]), args.Length > 3 ? int.Parse(args[3]) : 502);

            int modbusPort = args.Length > 0 ? int.Parse(args[0]) : 502;
            int s7Port = args.Length > 1 ? int.Parse(args[1]) : 102;
            Registers[309] = 1;
            var modbus = new TcpListener(IPAddress.Loopback, modbusPort);
            var s7 = new TcpListener(IPAddress.Loopback, s7Port);
            modbus.Start();
            s7.Start();
            new Thread(() => Serve(s7, ServeS7)) { IsBackground = true }.Start();
            Console.WriteLine($"PLC stand-in listening on 127.0.0.1: Modbus TCP port {modbusPort}, Sharp7 stand-in port {s7Port}");
            Serve(modbus, ServeModbus);
            return 0;
        }

        static void Serve(TcpListener listener, Action<NetworkStream> session)
        {
            while (true)
            {
                var client = listener.AcceptTcpClient();
                new Thread(() =>
                {
                    try { using (client) session(client.GetStream()); }
                    catch (Exception) { } // a broken or garbled connection ends only that session
                }) { IsBackground = true }.Start();
            }
        }

        static void ServeModbus(NetworkStream stream)
        {
            while (true)
            {
                var head = ReadExactly(stream, 7);
                if (head == null) return;
                int length = (head[4] << 8) | head[5];
                if (length < 2) return;
                var pdu = ReadExactly(stream, length - 1);
                if (pdu == null) return;
                byte[] reply;
                lock (Registers) reply = Modbus(pdu);
                var frame = new byte[7 + reply.Length];
                Array.Copy(head, frame, 4);
                frame[4] = (byte)((reply.Length + 1) >> 8); frame[5] = (byte)(reply.Length + 1);
                frame[6] = head[6];
                Array.Copy(reply, 0, frame, 7, reply.Length);
                stream.Write(frame, 0, frame.Length);
            }
        }

        // Answers one request PDU (function code and data) with the response PDU.
        static byte[] Modbus(byte[] pdu)
        {
            byte fn = pdu[0];
            int start = pdu.Length >= 5 ? (pdu[1] << 8) | pdu[2] : 0;
            int count = pdu.Length >= 5 ? (pdu[3] << 8) | pdu[4] : 0;
            switch (fn)
            {
                case 3:
                    if (count < 1 || count > 125) return new byte[] { 0x83, 3 };
                    if (start + count > Registers.Length) return new byte[] { 0x83, 2 };
                    var read = new byte[2 + count * 2];
                    read[0] = 3; read[1] = (byte)(count * 2);
                    for (int i = 0; i < count; i++)
                    {
                        read[2 + 2 * i] = (byte)(Registers[start + i] >> 8);
                        read[3 + 2 * i] = (byte)Registers[start + i];
                    }
                    return read;
                case 6:
                    if (pdu.Length < 5) return new byte[] { 0x86, 3 };
                    Registers[start] = (ushort)count;
                    return pdu;
                case 16:
                    if (count < 1 || count > 123 || pdu.Length < 6 + count * 2 || pdu[5] != count * 2) return new byte[] { 0x90, 3 };
                    if (start + count > Registers.Length) return new byte[] { 0x90, 2 };
                    for (int i = 0; i < count; i++)
                        Registers[start + i] = (ushort)((pdu[6 + 2 * i] << 8) | pdu[7 + 2 * i]);
                    return new[] { pdu[0], pdu[1], pdu[2], pdu[3], pdu[4] };
                default:
                    return new byte[] { (byte)(fn | 0x80), 1 };
            }
        }

        // Sharp7 stand-in protocol: 'R'/'W', DB, start, size (2 bytes each, high first), 'W' data;
        // reply status 0 (done) or 1 (out of range), then 'R' data.
        static void ServeS7(NetworkStream stream)
        {
            while (true)
            {
                var request = ReadExactly(stream, 7);
                if (request == null) return;
                int db = (request[1] << 8) | request[2], start = (request[3] << 8) | request[4], size = (request[5] << 8) | request[6];
                byte[] data = request[0] == 'W' ? ReadExactly(stream, size) : null;
                if (request[0] == 'W' && data == null) return;
                byte[] reply;
                lock (DataBlocks)
                {
                    if (!DataBlocks.TryGetValue(db, out var block)) DataBlocks[db] = block = new byte[65536];
                    if (start + size > block.Length || (request[0] != 'R' && request[0] != 'W')) reply = new byte[] { 1 };
                    else if (request[0] == 'W') { Array.Copy(data, 0, block, start, size); reply = new byte[] { 0 }; }
                    else { reply = new byte[1 + size]; Array.Copy(block, start, reply, 1, size); }
                }
                stream.Write(reply, 0, reply.Length);
            }
        }

        // null when the peer closed the connection.
        static byte[] ReadExactly(NetworkStream stream, int n)
        {
            var buf = new byte[n];
            for (int got = 0; got < n;)
            {
                int r = stream.Read(buf, got, n - got);
                if (r == 0) return null;
                got += r;
            }
            return buf;
        }

        // Client side of "set": one function 6 request to the stand-in on this machine.
        static int Set(ushort register, ushort value, int port)
        {
            using (var client = new TcpClient("127.0.0.1", port))
            {
                var stream = client.GetStream();
                var frame = new byte[] { 0, 1, 0, 0, 0, 6, 1, 6, (byte)(register >> 8), (byte)register, (byte)(value >> 8), (byte)value };
                stream.Write(frame, 0, frame.Length);
                var reply = ReadExactly(stream, 12);
                bool ok = reply != null && reply[7] == 6;
                Console.WriteLine(ok ? $"register {register} = {value}" : "the PLC stand-in refused the write");
                return ok ? 0 : 1;
            }
        }
    }
}
