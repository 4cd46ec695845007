// Stand-in for the Allen-Bradley TCP comm control ASABTCP (RalraNix, wrapped by AxRalraNix.AxAsabtcp)
// and the PLCs it talks to, per node, in this process: PLC-5/SLC 500 data files (N7:0, B3:0, S2:1
// in words; F8:1 in 2-word floats) and Logix tags (by name, any case). PLC5_READ/PLC5_WRITE move
// MemQty words from MemStart; PLC5_BIT_WRITE sets the bits of data word 0 (mask) to data word 1;
// CLX_READ/CLX_WRITE move MemQty elements of MemType (B bits, S bytes or string characters, I
// 16-bit, D 32-bit, R REAL). Reading a Logix tag that was never written or preloaded fails.
using System;
using System.Collections.Generic;
using System.Globalization;
using System.Runtime.InteropServices;
using System.Text;
using System.Text.RegularExpressions;
using RalraNix;

namespace CommControls
{
    [ProgId("ASABTCP.AsabtcpCtrl.1")]
    [ClassInterface(ClassInterfaceType.None)]
    public class AsabtcpStandIn : CommControlStandIn, Asabtcp
    {
        private static readonly Regex FileAddress = new Regex(@"^([A-Z]{1,2})(\d+):(\d+)(?:/(\d+))?$", RegexOptions.IgnoreCase);

        private static readonly Regex TagName = new Regex(@"^[A-Za-z_][A-Za-z0-9_.:\[\],]*$");

        /// <summary>"host|file" (e.g. "127.0.0.1|N7") to word number to value.</summary>
        private static readonly Dictionary<string, Dictionary<int, short>> files = new Dictionary<string, Dictionary<int, short>>();

        /// <summary>"host|tag name" (lower case) to the tag's value.</summary>
        private static readonly Dictionary<string, LogixTag> tags = new Dictionary<string, LogixTag>();

        private sealed class LogixTag
        {
            /// <summary>The bytes last written, or null while the tag holds only its preloaded text.</summary>
            public byte[] Raw;

            public string Text;
        }

        public enumFunction Function { get; set; }

        public string MemType { get; set; }

        public event _DAsabtcpEvents_CompleteEventHandler Complete;

#pragma warning disable 67
        public event _DAsabtcpEvents_UnsolicitedMessageEventHandler UnsolicitedMessage;
#pragma warning restore 67

        protected override void RaiseComplete(short nResult)
        {
            if (Complete != null) Complete(nResult);
        }

        protected override short Transact(string host, out string text)
        {
            string address = (MemStart ?? "").Trim();
            switch (Function)
            {
                case enumFunction.PLC5_READ:
                case enumFunction.PLC5_WRITE:
                case enumFunction.PLC5_BIT_WRITE:
                    return TransactFile(host, address, out text);
                case enumFunction.CLX_READ:
                case enumFunction.CLX_WRITE:
                    return TransactTag(host, address, out text);
            }
            text = "Function " + Function + " is not supported";
            return ResultBadFunctionOrQuantity;
        }

        private short TransactFile(string host, string address, out string text)
        {
            Match match = FileAddress.Match(address);
            if (!match.Success || match.Groups[4].Success)
            {
                text = "Invalid address '" + MemStart + "'";
                return ResultBadAddress;
            }
            string file = match.Groups[1].Value.ToUpperInvariant();
            int start = int.Parse(match.Groups[3].Value) * (file == "F" ? 2 : 1);
            Dictionary<int, short> words = Table(files, host + "|" + file + match.Groups[2].Value);
            if (Function == enumFunction.PLC5_BIT_WRITE)
            {
                short mask = Word(0);
                words[start] = (short)((Get(words, start) & ~mask) | (Word(1) & mask));
            }
            else if (!Fits(2 * MemQty))
            {
                text = "Quantity " + MemQty + " is too large";
                return ResultBadFunctionOrQuantity;
            }
            else
            {
                for (int k = 0; k < MemQty; k++)
                {
                    if (Function == enumFunction.PLC5_READ) SetWord(k, Get(words, start + k));
                    else words[start + k] = Word(k);
                }
            }
            text = "Success";
            return ResultSuccess;
        }

        private short TransactTag(string host, string address, out string text)
        {
            string memType = (MemType ?? "").Trim().ToUpperInvariant();
            int bytes;
            switch (memType)
            {
                case "B": bytes = (MemQty + 7) / 8; break;
                case "S": bytes = MemQty; break;
                case "I": bytes = 2 * MemQty; break;
                case "D":
                case "R": bytes = 4 * MemQty; break;
                default: bytes = 0; break;
            }
            if (!Fits(bytes))
            {
                text = "Memory type '" + MemType + "' with quantity " + MemQty + " is not supported";
                return ResultBadFunctionOrQuantity;
            }
            string key = host + "|" + address.ToLowerInvariant();
            LogixTag tag;
            if (Function == enumFunction.CLX_WRITE)
            {
                if (!tags.TryGetValue(key, out tag))
                {
                    tag = new LogixTag();
                    tags.Add(key, tag);
                }
                tag.Raw = Bytes(bytes);
            }
            else
            {
                byte[] value = null;
                if (tags.TryGetValue(key, out tag)) value = tag.Raw ?? FromText(tag.Text, memType);
                if (value == null)
                {
                    text = tag == null ? "Tag '" + address + "' does not exist" : "Tag '" + address + "' cannot be read as " + MemType;
                    return tag == null ? ResultBadAddress : ResultBadFunctionOrQuantity;
                }
                SetBytes(value, bytes);
            }
            text = "Success";
            return ResultSuccess;
        }

        /// <summary>A preloaded value as the bytes of MemType; "quoted" text gives its characters.</summary>
        private static byte[] FromText(string text, string memType)
        {
            if (text.Length >= 2 && text[0] == '"' && text[text.Length - 1] == '"') return Encoding.GetEncoding(28591).GetBytes(text.Substring(1, text.Length - 2));
            double number;
            bool bit;
            if (memType == "B") return PlcPreload.TryBit(text, out bit) ? new[] { (byte)(bit ? 1 : 0) } : null;
            if (!double.TryParse(text, NumberStyles.Float, CultureInfo.InvariantCulture, out number)) return null;
            switch (memType)
            {
                case "S": return new[] { unchecked((byte)(sbyte)Math.Round(number)) };
                case "I": return BitConverter.GetBytes(unchecked((short)Math.Round(number)));
                case "D": return BitConverter.GetBytes((int)Math.Round(number));
                default: return BitConverter.GetBytes((float)number);
            }
        }

        /// <summary>
        /// File addresses: an integer (one word; B3:0/5 sets one bit to 0 or 1), F files a number.
        /// Logix tags: a number, true/false, or "text" in double quotes.
        /// </summary>
        internal static bool Preload(string host, string address, string value)
        {
            Match match = FileAddress.Match(address);
            if (match.Success)
            {
                string file = match.Groups[1].Value.ToUpperInvariant();
                int element = int.Parse(match.Groups[3].Value);
                Dictionary<int, short> words = Table(files, host + "|" + file + match.Groups[2].Value);
                long integer;
                float real;
                bool bit;
                if (match.Groups[4].Success)
                {
                    int bitNumber = int.Parse(match.Groups[4].Value);
                    if (bitNumber > 15 || !PlcPreload.TryBit(value, out bit)) return false;
                    short mask = unchecked((short)(1 << bitNumber));
                    words[element] = (short)(bit ? Get(words, element) | mask : Get(words, element) & ~mask);
                }
                else if (file == "F")
                {
                    if (!PlcPreload.TryReal(value, out real)) return false;
                    byte[] bytes = BitConverter.GetBytes(real);
                    words[2 * element] = BitConverter.ToInt16(bytes, 0);
                    words[2 * element + 1] = BitConverter.ToInt16(bytes, 2);
                }
                else
                {
                    if (!PlcPreload.TryInteger(value, out integer) || integer < short.MinValue || integer > ushort.MaxValue) return false;
                    words[element] = unchecked((short)integer);
                }
                return true;
            }
            double number;
            bool quoted = value.Length >= 2 && value[0] == '"' && value[value.Length - 1] == '"';
            bool flag;
            if (!TagName.IsMatch(address) || !(quoted || PlcPreload.TryBit(value, out flag) || double.TryParse(value, NumberStyles.Float, CultureInfo.InvariantCulture, out number))) return false;
            tags[host + "|" + address.ToLowerInvariant()] = new LogixTag { Text = value };
            return true;
        }

        // Members of the control that nothing here calls.
        public int get_SlaveDataLongLegacy(short nIndex) { throw NotUsed(); }

        public float get_SlaveDataFloatLegacy(short nIndex) { throw NotUsed(); }
    }
}
