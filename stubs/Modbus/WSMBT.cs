// Stand-in for the outside WSMBT Modbus TCP control (WSMBTControl), written from its callers
// (C_M218_238_258_241 in Padrao and in Tingimento Textil's Classe_Protocolo): Modbus TCP function 3
// (read holding registers) and 16 (write multiple registers) over TcpClient. It has no licensing:
// LicenseKey makes and checks no key.
using System;
using System.IO;
using Modbus;

namespace WSMBT
{
    public enum Mode { TCP_IP = 0 }

    public enum Result { SUCCESS = 0, FAILED }

    public class WSMBTControl
    {
        readonly ModbusLink link = new ModbusLink();
        ushort transaction;

        public Mode Mode { get; set; }

        // Milliseconds to wait for the connection and for each response.
        public int ResponseTimeout { get; set; } = 1000;

        // The callers pass their licence key here; this stand-in has no licensing behind it.
        public void LicenseKey(string key) { }

        public Result Connect(string ip, int port)
        {
            try
            {
                link.Open(ip, port, ResponseTimeout);
                return Result.SUCCESS;
            }
            catch (Exception)
            {
                return Result.FAILED;
            }
        }

        // Fills registers(0 .. quantity-1) with holding registers address .. address+quantity-1;
        // on failure the array is left as it was.
        public Result ReadHoldingRegisters(byte slave, ushort address, ushort quantity, short[] registers)
        {
            return Run(() =>
            {
                var data = link.Request(++transaction, slave, 3, ModbusLink.ReadRequest(address, quantity));
                for (int i = 0; i < quantity && i < registers.Length && 2 * i + 2 < data.Length; i++)
                    registers[i] = (short)((data[1 + 2 * i] << 8) | data[2 + 2 * i]);
            });
        }

        // Writes registers(0 .. quantity-1) to holding registers address .. address+quantity-1.
        public Result WriteMultipleRegisters(byte slave, ushort address, ushort quantity, short[] registers)
        {
            return Run(() =>
            {
                var bytes = new byte[quantity * 2];
                for (int i = 0; i < quantity && i < registers.Length; i++)
                {
                    bytes[2 * i] = (byte)(registers[i] >> 8);
                    bytes[2 * i + 1] = (byte)registers[i];
                }
                link.Request(++transaction, slave, 16, ModbusLink.WriteRequest(address, quantity, bytes));
            });
        }

        Result Run(Action exchange)
        {
            if (!link.Connected) return Result.FAILED;
            try
            {
                exchange();
                return Result.SUCCESS;
            }
            catch (IOException) { return Result.FAILED; }
        }
    }
}
