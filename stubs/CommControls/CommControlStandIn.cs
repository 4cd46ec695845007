// Stand-in, shared part: what the three comm-control stand-ins of this folder have in common. They
// stand in for the GE SRTP, Modbus TCP and Allen-Bradley TCP comm controls (outside code this
// machine cannot have) and for the PLCs behind them. Here: the control's connection and transfer
// properties, its data buffer, the asynchronous transaction (Busy until Complete, raised on the
// calling thread's message loop) and the PLC memory, kept in this process per node and preloaded
// from the file that the environment variable REALVIEW_PLC_PRELOAD names.
using System;
using System.Collections.Generic;
using System.Globalization;
using System.IO;
using System.Threading;

namespace CommControls
{
    public abstract class CommControlStandIn
    {
        /// <summary>Result codes of Complete.</summary>
        public const short ResultSuccess = 0, ResultCannotConnect = 1, ResultBadAddress = 3, ResultBadFunctionOrQuantity = 4;

        private const int BufferBytes = 4096;

        private readonly byte[] data = new byte[BufferBytes];

        private short pendingResult;

        public string NodeAddress { get; set; }

        public short TimeoutConnect { get; set; }

        public short TimeoutTrans { get; set; }

        public string MemStart { get; set; }

        public short MemQty { get; set; }

        public bool Busy { get; private set; }

        /// <summary>Text of the last transaction's result.</summary>
        protected string ResultText { get; private set; }

        // The data buffer: little-endian; byte i, word i = bytes 2i..2i+1, long/float i = bytes 4i..4i+3,
        // bit i = bit i Mod 16 of word i \ 16.
        public short GetDataByteM(short nIndex) { return data[nIndex]; }

        public void SetDataByteM(short nIndex, short nNewValue) { data[nIndex] = unchecked((byte)nNewValue); }

        public short get_DataByte(short nIndex) { return GetDataByteM(nIndex); }

        public void set_DataByte(short nIndex, short p1) { SetDataByteM(nIndex, p1); }

        public short GetDataWordM(short nIndex) { return BitConverter.ToInt16(data, 2 * nIndex); }

        public void SetDataWordM(short nIndex, short nNewValue) { BitConverter.GetBytes(nNewValue).CopyTo(data, 2 * nIndex); }

        public int GetDataLongM(short nIndex) { return BitConverter.ToInt32(data, 4 * nIndex); }

        public void SetDataLongM(short nIndex, int lNewValue) { BitConverter.GetBytes(lNewValue).CopyTo(data, 4 * nIndex); }

        public float GetDataFloatM(short nIndex) { return BitConverter.ToSingle(data, 4 * nIndex); }

        public void SetDataFloatM(short nIndex, float fNewValue) { BitConverter.GetBytes(fNewValue).CopyTo(data, 4 * nIndex); }

        public bool GetDataBitM(short nIndex) { return GetBit(nIndex); }

        public void SetDataBitM(short nIndex, bool bNewValue) { SetBit(nIndex, bNewValue); }

        protected bool GetBit(int index) { return (data[index / 8] & (1 << (index % 8))) != 0; }

        protected void SetBit(int index, bool value)
        {
            if (value) data[index / 8] |= (byte)(1 << (index % 8));
            else data[index / 8] &= (byte)~(1 << (index % 8));
        }

        protected short Word(int index) { return GetDataWordM((short)index); }

        protected void SetWord(int index, short value) { SetDataWordM((short)index, value); }

        protected byte[] Bytes(int count)
        {
            byte[] bytes = new byte[count];
            Array.Copy(data, bytes, count);
            return bytes;
        }

        protected void SetBytes(byte[] bytes, int count)
        {
            Array.Clear(data, 0, count);
            Array.Copy(bytes, data, Math.Min(count, bytes.Length));
        }

        /// <summary>Whether a transfer of this many bytes fits the data buffer.</summary>
        protected static bool Fits(int bytes) { return bytes > 0 && bytes <= BufferBytes; }

        /// <summary>Starts the transaction the properties describe.</summary>
        public void Refresh() { Start(); }

        public void AsyncRefresh() { Start(); }

        /// <summary>
        /// Does the read or write on the node's memory now, and raises Complete with its result
        /// once the calling thread's message loop runs again; Busy is true until then.
        /// </summary>
        private void Start()
        {
            if (Busy) throw new InvalidOperationException("A transaction is already in progress.");
            PlcPreload.EnsureLoaded();
            string host = PlcPreload.HostOf(NodeAddress);
            string text;
            short result;
            lock (PlcPreload.Sync)
            {
                if (!PlcPreload.IsReachable(host))
                {
                    text = "Cannot connect to node '" + NodeAddress + "'";
                    result = ResultCannotConnect;
                }
                else if (MemQty <= 0)
                {
                    text = "Invalid quantity " + MemQty;
                    result = ResultBadFunctionOrQuantity;
                }
                else
                {
                    result = Transact(host, out text);
                }
            }
            ResultText = text;
            pendingResult = result;
            Busy = true;
            SynchronizationContext.Current.Post(delegate
            {
                Busy = false;
                RaiseComplete(pendingResult);
            }, null);
        }

        /// <summary>Reads or writes the node's memory; returns the result code and its text.</summary>
        protected abstract short Transact(string host, out string text);

        protected abstract void RaiseComplete(short nResult);

        protected static Dictionary<int, short> Table(Dictionary<string, Dictionary<int, short>> tables, string key)
        {
            Dictionary<int, short> table;
            if (!tables.TryGetValue(key, out table))
            {
                table = new Dictionary<int, short>();
                tables.Add(key, table);
            }
            return table;
        }

        protected static short Get(Dictionary<int, short> table, int index)
        {
            short value;
            table.TryGetValue(index, out value);
            return value;
        }

        // Members of the controls that nothing here calls.
        public void Disconnect() { throw NotUsed(); }

        public bool GetDataPtrM(short nIndex, int lVarPtr, short nVarSize, short nElements) { throw NotUsed(); }

        public bool SetDataPtrM(short nIndex, int lVarPtr, short nVarSize, short nElements) { throw NotUsed(); }

        public float get_DataFloat(short nIndex) { throw NotUsed(); }

        public void set_DataFloat(short nIndex, float p1) { throw NotUsed(); }

        public int get_DataLong(short nIndex) { throw NotUsed(); }

        public void set_DataLong(short nIndex, int p1) { throw NotUsed(); }

        public bool get_DataBit(short nIndex) { throw NotUsed(); }

        public void set_DataBit(short nIndex, bool p1) { throw NotUsed(); }

        public short get_SlaveDataWord(short nIndex) { throw NotUsed(); }

        public int get_SlaveDataLong(short nIndex) { throw NotUsed(); }

        public float get_SlaveDataFloat(short nIndex) { throw NotUsed(); }

        public void Refresh2() { throw NotUsed(); }

        public void SyncRefresh() { throw NotUsed(); }

        public void AboutBox() { throw NotUsed(); }

        protected static Exception NotUsed() { return new NotSupportedException("Not part of the comm-control stand-in."); }
    }

    /// <summary>
    /// The PLC memory's preload file and the nodes that can be reached: this machine
    /// (127.0.0.1, localhost) and every node the preload file names.
    /// Each line of the file: &lt;node address&gt; &lt;address&gt; &lt;value&gt;; # starts a comment (outside a
    /// "quoted" value), empty lines are skipped. The address form picks the control: %R1, %M1 ... GE SRTP;
    /// a Modbus reference (00001 coil, 10001 input, 30001 input register, 40001 holding register);
    /// an Allen-Bradley file address (N7:0, B3:0, B3:0/5, F8:1); anything else is a Logix tag name.
    /// </summary>
    internal static class PlcPreload
    {
        public const string EnvironmentVariable = "REALVIEW_PLC_PRELOAD";

        internal static readonly object Sync = new object();

        private static readonly HashSet<string> hosts = new HashSet<string> { "127.0.0.1", "localhost" };

        private static bool loaded;

        /// <summary>A node's memory is known by the host part of its node address (before any comma).</summary>
        internal static string HostOf(string nodeAddress)
        {
            string host = nodeAddress ?? "";
            int comma = host.IndexOf(',');
            if (comma >= 0) host = host.Substring(0, comma);
            return host.Trim().ToLowerInvariant();
        }

        internal static bool IsReachable(string host) { return hosts.Contains(host); }

        internal static void EnsureLoaded()
        {
            lock (Sync)
            {
                if (loaded) return;
                string path = Environment.GetEnvironmentVariable(EnvironmentVariable);
                if (string.IsNullOrEmpty(path)) return;
                int lineNumber = 0;
                foreach (string rawLine in File.ReadAllLines(path))
                {
                    lineNumber++;
                    string line = rawLine.Trim();
                    if (line.Length == 0 || line[0] == '#') continue;
                    string[] parts = line.Split(new[] { ' ', '\t' }, 3, StringSplitOptions.RemoveEmptyEntries);
                    bool done = false;
                    if (parts.Length == 3)
                    {
                        string host = HostOf(parts[0]), address = parts[1], value = parts[2];
                        if (!value.StartsWith("\"") && value.IndexOf('#') >= 0) value = value.Substring(0, value.IndexOf('#'));
                        value = value.Trim();
                        if (address.StartsWith("%")) done = AsgesrtpStandIn.Preload(host, address, value);
                        else if (char.IsDigit(address[0])) done = AsmbtcpStandIn.Preload(host, address, value);
                        else done = AsabtcpStandIn.Preload(host, address, value);
                        if (done) hosts.Add(host);
                    }
                    if (!done) throw new InvalidDataException(string.Format("{0} ({1}), line {2}: cannot use \"{3}\"", path, EnvironmentVariable, lineNumber, rawLine));
                }
                loaded = true;
            }
        }

        internal static bool TryInteger(string text, out long value)
        {
            return long.TryParse(text, NumberStyles.Integer, CultureInfo.InvariantCulture, out value);
        }

        internal static bool TryReal(string text, out float value)
        {
            return float.TryParse(text, NumberStyles.Float, CultureInfo.InvariantCulture, out value);
        }

        /// <summary>0/1 or false/true.</summary>
        internal static bool TryBit(string text, out bool value)
        {
            long number;
            if (TryInteger(text, out number) && (number == 0 || number == 1))
            {
                value = number == 1;
                return true;
            }
            return bool.TryParse(text, out value);
        }
    }
}
