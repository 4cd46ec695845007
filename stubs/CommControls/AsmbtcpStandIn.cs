// Stand-in for the Modbus TCP comm control (ASMBTCPLib, wrapped by AxASMBTCPLib.AxASMBTCP) and the
// Modbus devices it talks to: coils, discrete inputs, input registers and holding registers per
// node, in this process. The Function selects the table (AHYWIRE_USE_SELECTORS); MemStart is the
// reference number, whose leading table digit is dropped when it has five or six digits
// (40001 = holding register 1). Bits travel packed 16 to a data word.
using System;
using System.Collections.Generic;
using System.Runtime.InteropServices;
using ASMBTCPLib;

namespace CommControls
{
    /// <summary>
    /// Serves Modbus reads and writes from tables held in this process, not from a device on the
    /// network. Transact maps Function to a table and a direction, then checks that the packed size
    /// fits the shared data buffer. It then copies each point between that buffer and the node's
    /// table, and a point never written reads as 0. Preload fills the same tables from the preload
    /// file, and the base class loads that file before every transaction starts. Functions other
    /// than the seven listed fail with the bad-function result.
    /// </summary>
    [ProgId("ASMBTCP.ASMBTCPCtrl.1")]
    [ClassInterface(ClassInterfaceType.None)]
    public class AsmbtcpStandIn : CommControlStandIn, ASMBTCP
    {
        /// <summary>"host|table digit" (0 coils, 1 inputs, 3 input registers, 4 holding registers) to number to value.</summary>
        private static readonly Dictionary<string, Dictionary<int, short>> memory = new Dictionary<string, Dictionary<int, short>>();

        public enumAsmbtcpAddressType AddressType { get; set; }

        public enumAsmbtcpFunction Function { get; set; }

        public event _DASMBTCPEvents_CompleteEventHandler Complete;

#pragma warning disable 67
        public event _DASMBTCPEvents_UnsolicitedMessageEventHandler UnsolicitedMessage;
#pragma warning restore 67

        protected override void RaiseComplete(short nResult)
        {
            if (Complete != null) Complete(nResult);
        }

        private static int Number(string reference)
        {
            string digits = (reference ?? "").Trim();
            int number;
            if (digits.Length >= 5) digits = digits.Substring(1);
            if (digits.Length == 0 || !int.TryParse(digits, out number)) return 0;
            return number;
        }

        protected override short Transact(string host, out string text)
        {
            int start = Number(MemStart);
            if (start < 1)
            {
                text = "Invalid address '" + MemStart + "'";
                return ResultBadAddress;
            }
            int qty = MemQty;
            char table;
            bool bits, read;
            switch (Function)
            {
                case enumAsmbtcpFunction.imbtcp_function_read_coilstatus: table = '0'; bits = true; read = true; break;
                case enumAsmbtcpFunction.imbtcp_function_read_in_status: table = '1'; bits = true; read = true; break;
                case enumAsmbtcpFunction.imbtcp_function_read_input_regs: table = '3'; bits = false; read = true; break;
                case enumAsmbtcpFunction.imbtcp_function_read_holdingregs: table = '4'; bits = false; read = true; break;
                case enumAsmbtcpFunction.imbtcp_function_set_one_coil: table = '0'; bits = true; read = false; qty = 1; break;
                case enumAsmbtcpFunction.imbtcp_function_write_holdingreg: table = '4'; bits = false; read = false; qty = 1; break;
                case enumAsmbtcpFunction.imbtcp_function_write_multholdingregs: table = '4'; bits = false; read = false; break;
                default:
                    text = "Function " + Function + " is not supported";
                    return ResultBadFunctionOrQuantity;
            }
            if (!Fits(bits ? (qty + 7) / 8 : 2 * qty))
            {
                text = "Quantity " + MemQty + " is too large";
                return ResultBadFunctionOrQuantity;
            }
            Dictionary<int, short> values = Table(memory, host + "|" + table);
            for (int k = 0; k < qty; k++)
            {
                if (read && bits) SetBit(k, Get(values, start + k) != 0);
                else if (read) SetWord(k, Get(values, start + k));
                else if (bits) values[start + k] = (short)(GetBit(k) ? 1 : 0);
                else values[start + k] = Word(k);
            }
            text = "Success";
            return ResultSuccess;
        }

        /// <summary>00001.. coils and 10001.. inputs take 0 or 1; 30001.. and 40001.. registers an integer.</summary>
        internal static bool Preload(string host, string address, string value)
        {
            int number = address.Length >= 5 && "0134".IndexOf(address[0]) >= 0 ? Number(address) : 0;
            if (number < 1) return false;
            Dictionary<int, short> values = Table(memory, host + "|" + address[0]);
            long integer;
            bool bit;
            if (address[0] == '0' || address[0] == '1')
            {
                if (!PlcPreload.TryBit(value, out bit)) return false;
                values[number] = (short)(bit ? 1 : 0);
            }
            else
            {
                if (!PlcPreload.TryInteger(value, out integer) || integer < short.MinValue || integer > ushort.MaxValue) return false;
                values[number] = unchecked((short)integer);
            }
            return true;
        }

        // Members of the control that nothing here calls.
        public short get_DataWordBCD(short nIndex) { throw NotUsed(); }

        public void set_DataWordBCD(short nIndex, short p1) { throw NotUsed(); }

        public short GetDataWordBCDM(short nIndex) { throw NotUsed(); }

        public void SetDataWordBCDM(short nIndex, short nNewVal) { throw NotUsed(); }

        public int get_DataLongBCD(short nIndex) { throw NotUsed(); }

        public void set_DataLongBCD(short nIndex, int p1) { throw NotUsed(); }

        public int GetDataLongBCDM(short nIndex) { throw NotUsed(); }

        public void SetDataLongBCDM(short nIndex, int lValue) { throw NotUsed(); }

        public float get_DataFloatSwap(short nIndex) { throw NotUsed(); }

        public void set_DataFloatSwap(short nIndex, float p1) { throw NotUsed(); }

        public float GetDataFloatSwapM(short nIndex) { throw NotUsed(); }

        public void SetDataFloatSwapM(short nIndex, float fValue) { throw NotUsed(); }

        public int GetDataLongSwapM(short nIndex) { throw NotUsed(); }

        public void SetDataLongSwapM(short nIndex, int lNewValue) { throw NotUsed(); }

        public int get_DataLongSwap(short nIndex) { throw NotUsed(); }

        public void set_DataLongSwap(short nIndex, int p1) { throw NotUsed(); }
    }
}
