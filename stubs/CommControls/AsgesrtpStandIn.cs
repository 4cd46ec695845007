// Stand-in for the GE SRTP comm control (ASGESRTPLib, wrapped by AxASGESRTPLib.AxAsgesrtp) and the
// GE PLCs it talks to: register memory (%R, %AI, %AQ) in 16-bit words and discrete memory
// (%I, %Q, %M, %T, %G) in bits, per node, in this process. Block functions move MemQty words from
// MemStart; bit functions move MemQty bits (reads whole bytes), packed 16 to a data word.
using System;
using System.Collections.Generic;
using System.Runtime.InteropServices;
using System.Text.RegularExpressions;
using ASGESRTPLib;

namespace CommControls
{
    [ProgId("ASGESRTP.AsgesrtpCtrl.1")]
    [ClassInterface(ClassInterfaceType.None)]
    public class AsgesrtpStandIn : CommControlStandIn, Asgesrtp
    {
        private static readonly Regex Address = new Regex(@"^%(AI|AQ|R|I|Q|M|T|G)(\d+)$", RegexOptions.IgnoreCase);

        /// <summary>"host|area" to word number (registers) or bit number (discrete) to value.</summary>
        private static readonly Dictionary<string, Dictionary<int, short>> memory = new Dictionary<string, Dictionary<int, short>>();

        public enumAsgesrtpFunction Function { get; set; }

        public string ResultString { get { return ResultText; } }

        public event _DAsgesrtpEvents_CompleteEventHandler Complete;

#pragma warning disable 67
        public event _DAsgesrtpEvents_UnsolicitedMessageEventHandler UnsolicitedMessage;
#pragma warning restore 67

        protected override void RaiseComplete(short nResult)
        {
            if (Complete != null) Complete(nResult);
        }

        private static bool IsRegisterArea(string area) { return area == "R" || area == "AI" || area == "AQ"; }

        protected override short Transact(string host, out string text)
        {
            Match match = Address.Match((MemStart ?? "").Trim());
            int start = match.Success ? int.Parse(match.Groups[2].Value) : 0;
            if (start < 1)
            {
                text = "Invalid address '" + MemStart + "'";
                return ResultBadAddress;
            }
            string area = match.Groups[1].Value.ToUpperInvariant();
            Dictionary<int, short> table = Table(memory, host + "|" + area);
            int qty = MemQty;
            bool read = (int)Function < 16;
            if (IsRegisterArea(area) && (Function == enumAsgesrtpFunction.MADR_Func_BLOCK_RD || Function == enumAsgesrtpFunction.MADR_Func_BLOCK_WR) && Fits(2 * qty))
            {
                for (int k = 0; k < qty; k++)
                {
                    if (read) SetWord(k, Get(table, start + k));
                    else table[start + k] = Word(k);
                }
            }
            else if (!IsRegisterArea(area) && (Function == enumAsgesrtpFunction.MADR_Func_BITS_RD || Function == enumAsgesrtpFunction.MADR_Func_BITS_WR) && Fits((qty + 7) / 8))
            {
                if (read) qty = (qty + 7) / 8 * 8;
                for (int j = 0; j < qty; j++)
                {
                    if (read) SetBit(j, Get(table, start + j) != 0);
                    else table[start + j] = (short)(GetBit(j) ? 1 : 0);
                }
            }
            else
            {
                text = "Function " + Function + " with quantity " + MemQty + " does not apply to %" + area;
                return ResultBadFunctionOrQuantity;
            }
            text = "Success";
            return ResultSuccess;
        }

        /// <summary>
        /// %R/%AI/%AQ: an integer from -32768 to 65535 fills one word, another integer two words (a
        /// 32-bit value, low word first), a decimal two words (a REAL). Discrete areas: 0 or 1.
        /// </summary>
        internal static bool Preload(string host, string address, string value)
        {
            Match match = Address.Match(address);
            if (!match.Success) return false;
            string area = match.Groups[1].Value.ToUpperInvariant();
            int start = int.Parse(match.Groups[2].Value);
            Dictionary<int, short> table = Table(memory, host + "|" + area);
            long integer;
            float real;
            bool bit;
            if (!IsRegisterArea(area))
            {
                if (!PlcPreload.TryBit(value, out bit)) return false;
                table[start] = (short)(bit ? 1 : 0);
            }
            else if (PlcPreload.TryInteger(value, out integer) && integer >= short.MinValue && integer <= ushort.MaxValue)
            {
                table[start] = unchecked((short)integer);
            }
            else
            {
                byte[] bytes;
                if (PlcPreload.TryInteger(value, out integer) && integer >= int.MinValue && integer <= int.MaxValue) bytes = BitConverter.GetBytes((int)integer);
                else if (PlcPreload.TryReal(value, out real)) bytes = BitConverter.GetBytes(real);
                else return false;
                table[start] = BitConverter.ToInt16(bytes, 0);
                table[start + 1] = BitConverter.ToInt16(bytes, 2);
            }
            return true;
        }
    }
}
