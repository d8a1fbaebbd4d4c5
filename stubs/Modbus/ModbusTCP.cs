// Stand-in for the outside ModbusTCP library's Master, written from its callers (C_M221_TWIDO in
// Classe_Protocolo, C_XP3x): Modbus TCP function 3 (read holding registers) and 16 (write multiple
// registers) over TcpClient. Registers travel as bytes, high byte first, as the callers pack them.
using System.IO;
using Modbus;

namespace ModbusTCP
{
    public class Master
    {
        const int Timeout = 2000;
        readonly ModbusLink link = new ModbusLink();

        public bool connected => link.Connected;

        // Opens (or reopens) the connection; a failure throws.
        public void connect(string ip, ushort port) => link.Open(ip, port, Timeout);

        // values becomes the 2 * numInputs bytes of registers startAddress.., register n at
        // values(2n) (high byte) and values(2n+1) (low byte); Nothing when the exchange fails.
        // id is the request's transaction identifier.
        public void ReadHoldingRegister(ushort id, ushort startAddress, ushort numInputs, ref byte[] values)
        {
            values = null;
            try
            {
                var data = link.Request(id, 0, 3, ModbusLink.ReadRequest(startAddress, numInputs));
                values = new byte[data.Length - 1];
                System.Array.Copy(data, 1, values, 0, values.Length);
            }
            catch (IOException) { }
        }

        // Writes numRegs registers from startAddress, taken from values as high/low byte pairs.
        // result becomes the device's reply (start address and count, 4 bytes); Nothing on failure.
        public void WriteMultipleRegister(ushort id, ushort startAddress, ushort numRegs, byte[] values, ref byte[] result)
        {
            result = null;
            try
            {
                result = link.Request(id, 0, 16, ModbusLink.WriteRequest(startAddress, numRegs, values));
            }
            catch (IOException) { }
        }
    }
}
