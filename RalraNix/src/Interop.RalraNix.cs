#pragma warning disable 1591

namespace RalraNix
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;
    
    
    /// <summary>
    /// The flags 4112 are hidden and dispatchable. InterfaceType 2 makes every call late-bound
    /// through IDispatch by the DispId.
    /// </summary>
    [TypeLibType(((short)(4112)))]
    [Guid("8657A306-CA03-11D4-80DA-0050DA2CCA1A")]
    [InterfaceType(((short)(2)))]
    [ComImport()]
    public interface _DAsabtcp
    {
        
        /// <summary>
        /// A get_ and set_ pair sharing one DispId is the read and write side of a single indexed
        /// property.
        /// </summary>
        [DispId(36)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        float get_DataFloat(short nIndex);
        
        [DispId(36)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_DataFloat(short nIndex, float p1);
        
        [DispId(37)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int get_DataLong(short nIndex);
        
        [DispId(37)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_DataLong(short nIndex, int p1);
        
        [DispId(38)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short get_SlaveDataWord(short nIndex);
        
        [DispId(22)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Disconnect();
        
        [DispId(39)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool get_DataBit(short nIndex);
        
        [DispId(39)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_DataBit(short nIndex, bool p1);
        
        /// <summary>
        /// Byte values travel in a 16-bit short on both the read and the write side.
        /// </summary>
        [DispId(40)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short get_DataByte(short nIndex);
        
        [DispId(40)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void set_DataByte(short nIndex, short p1);
        
        [DispId(43)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int get_SlaveDataLong(short nIndex);
        
        [DispId(44)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        float get_SlaveDataFloat(short nIndex);
        
        [DispId(47)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int get_SlaveDataLongLegacy(short nIndex);
        
        [DispId(48)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        float get_SlaveDataFloatLegacy(short nIndex);
        
        /// <summary>
        /// TypeLibFunc 64 hides this member from browsers. It stays callable through DispId 41.
        /// </summary>
        [DispId(41)]
        [TypeLibFunc(((short)(64)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Refresh2();
        
        /// <summary>
        /// DispId -550 is the standard refresh dispatch id.
        /// </summary>
        [DispId(-550)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Refresh();
        
        [DispId(23)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool GetDataBitM(short nIndex);
        
        [DispId(24)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short GetDataByteM(short nIndex);
        
        [DispId(25)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        float GetDataFloatM(short nIndex);
        
        [DispId(26)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        int GetDataLongM(short nIndex);
        
        [DispId(27)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        short GetDataWordM(short nIndex);
        
        [DispId(28)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetDataBitM(short nIndex, bool bNewValue);
        
        [DispId(29)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetDataByteM(short nIndex, short nNewValue);
        
        [DispId(30)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetDataWordM(short nIndex, short nNewValue);
        
        [DispId(31)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetDataFloatM(short nIndex, float fNewValue);
        
        [DispId(32)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SetDataLongM(short nIndex, int lNewValue);
        
        /// <summary>
        /// lVarPtr is passed as a 32-bit int. nVarSize and nElements describe the buffer it points
        /// to.
        /// </summary>
        [DispId(33)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool GetDataPtrM(short nIndex, int lVarPtr, short nVarSize, short nElements);
        
        [DispId(34)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        bool SetDataPtrM(short nIndex, int lVarPtr, short nVarSize, short nElements);
        
        [DispId(45)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void AsyncRefresh();
        
        [DispId(46)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void SyncRefresh();
        
        /// <summary>
        /// DispId -552 is the standard about-box dispatch id.
        /// </summary>
        [DispId(-552)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void AboutBox();

        // Properties the driver sets and reads. Their DispIds are not in this library, so none is
        // given and IDispatch binds them by name.
        string NodeAddress { get; set; }

        short TimeoutConnect { get; set; }

        short TimeoutTrans { get; set; }

        enumFunction Function { get; set; }

        string MemStart { get; set; }

        short MemQty { get; set; }

        string MemType { get; set; }

        bool Busy { get; }
    }
    
    /// <summary>
    /// The flags 4096 mark this as a dispatch-only event interface. The control calls it through
    /// IDispatch using DispIds 1 and 2.
    /// </summary>
    [TypeLibType(((short)(4096)))]
    [Guid("8657A307-CA03-11D4-80DA-0050DA2CCA1A")]
    [InterfaceType(((short)(2)))]
    [ComImport()]
    public interface _DAsabtcpEvents
    {
        
        [DispId(1)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Complete(short nResult);
        
        [DispId(2)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void UnsolicitedMessage([MarshalAs(UnmanagedType.BStr)]  string szSenderNodeAddress, [MarshalAs(UnmanagedType.BStr)]  string szSlaveAddress, short nSlaveMemQty);
    }

    /// <summary>
    /// ComVisible false keeps this managed-only delegate out of COM type export.
    /// </summary>
    [ComVisible(false)]
    public delegate void _DAsabtcpEvents_CompleteEventHandler(short nResult);

    [ComVisible(false)]
    public delegate void _DAsabtcpEvents_UnsolicitedMessageEventHandler([MarshalAs(UnmanagedType.BStr)] string szSenderNodeAddress, [MarshalAs(UnmanagedType.BStr)] string szSlaveAddress, short nSlaveMemQty);

    [TypeLibType(((short)(38)))]
    [ClassInterface(((short)(0)))]
    [Guid("8657A308-CA03-11D4-80DA-0050DA2CCA1A")]
    [ComSourceInterfaces("RalraNix._DAsabtcpEvents\0\0")]
    [ComImport]
    public partial class AsabtcpClass : _DAsabtcp, Asabtcp, _DAsabtcpEvents_Event
    {
        
        /// <summary>
        /// The class declares the same DispIds as _DAsabtcp, so both the class and the interface
        /// dispatch to the same member.
        /// </summary>
        [DispId(36)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.R4)]
        public virtual extern float get_DataFloat(short nIndex);
        
        [DispId(36)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void set_DataFloat(short nIndex, [MarshalAs(UnmanagedType.R4)] float p1);
        
        [DispId(37)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int get_DataLong(short nIndex);
        
        [DispId(37)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void set_DataLong(short nIndex, int p1);
        
        [DispId(38)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.I2)]
        public virtual extern short get_SlaveDataWord(short nIndex);
        
        [DispId(22)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Disconnect();
        
        [DispId(39)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool get_DataBit(short nIndex);
        
        [DispId(39)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void set_DataBit(short nIndex, bool p1);
        
        [DispId(40)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.I2)]
        public virtual extern short get_DataByte(short nIndex);
        
        [DispId(40)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void set_DataByte(short nIndex, [MarshalAs(UnmanagedType.I2)] short p1);
        
        [DispId(43)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int get_SlaveDataLong(short nIndex);
        
        [DispId(44)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.R4)]
        public virtual extern float get_SlaveDataFloat(short nIndex);
        
        [DispId(47)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int get_SlaveDataLongLegacy(short nIndex);
        
        [DispId(48)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.R4)]
        public virtual extern float get_SlaveDataFloatLegacy(short nIndex);
        
        [DispId(41)]
        [TypeLibFunc(((short)(64)))]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Refresh2();
        
        [DispId(-550)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void Refresh();
        
        [DispId(23)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool GetDataBitM(short nIndex);
        
        [DispId(24)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.I2)]
        public virtual extern short GetDataByteM(short nIndex);
        
        [DispId(25)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.R4)]
        public virtual extern float GetDataFloatM(short nIndex);
        
        [DispId(26)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern int GetDataLongM(short nIndex);
        
        [DispId(27)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.I2)]
        public virtual extern short GetDataWordM(short nIndex);
        
        [DispId(28)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetDataBitM(short nIndex, bool bNewValue);
        
        [DispId(29)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetDataByteM(short nIndex, [MarshalAs(UnmanagedType.I2)] short nNewValue);
        
        [DispId(30)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetDataWordM(short nIndex, [MarshalAs(UnmanagedType.I2)] short nNewValue);
        
        [DispId(31)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetDataFloatM(short nIndex, [MarshalAs(UnmanagedType.R4)] float fNewValue);
        
        [DispId(32)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SetDataLongM(short nIndex, int lNewValue);
        
        [DispId(33)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool GetDataPtrM(short nIndex, int lVarPtr, [MarshalAs(UnmanagedType.I2)] short nVarSize, [MarshalAs(UnmanagedType.I2)] short nElements);
        
        [DispId(34)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern bool SetDataPtrM(short nIndex, int lVarPtr, [MarshalAs(UnmanagedType.I2)] short nVarSize, [MarshalAs(UnmanagedType.I2)] short nElements);
        
        [DispId(45)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void AsyncRefresh();
        
        [DispId(46)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void SyncRefresh();
        
        [DispId(-552)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        public virtual extern void AboutBox();
    }

    /// <summary>
    /// The values are grouped in blocks of 16 per controller family, plus 256 for the echo. Do not
    /// renumber them, because the numbers themselves are what is exchanged.
    /// </summary>
    public enum enumFunction
    {
        
        FUNC_AB_PLC5_READ_WORD = 0,
        
        FUNC_AB_PLC5_WRITE_WORD = 1,
        
        FUNC_AB_PLC5_WRITE_BIT = 2,
        
        FUNC_AB_PLC5_READ_FORCES = 3,
        
        FUNC_AB_PLC5_READ_SECTION_SIZE = 4,
        
        FUNC_AB_SLC500_READ_WORD = 16,
        
        FUNC_AB_SLC500_WRITE_WORD = 17,
        
        FUNC_AB_SLC500_WRITE_BIT = 18,
        
        FUNC_AB_SLC500_READ_FORCES = 19,
        
        FUNC_AB_LOGIX_READ_ELEMENT = 32,
        
        FUNC_AB_LOGIX_WRITE_ELEMENT = 33,
        
        FUNC_AB_LOGIX_WRITE_BIT = 34,
        
        FUNC_AB_PCCC_ECHO = 256,

        // The names the driver uses (PLC5 functions serve SLC5 files too).
        PLC5_READ = FUNC_AB_PLC5_READ_WORD,

        PLC5_WRITE = FUNC_AB_PLC5_WRITE_WORD,

        PLC5_BIT_WRITE = FUNC_AB_PLC5_WRITE_BIT,

        CLX_READ = FUNC_AB_LOGIX_READ_ELEMENT,

        CLX_WRITE = FUNC_AB_LOGIX_WRITE_ELEMENT,
    }
    
    /// <summary>
    /// This object receives event calls from the control. Each instance carries the handler for
    /// only one of the two events.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public sealed class _DAsabtcpEvents_SinkHelper : _DAsabtcpEvents
    {
        /// <summary>
        /// This cookie is the one Advise returned, and Unadvise needs it to detach exactly this
        /// sink.
        /// </summary>
        public int m_dwCookie;

        public _DAsabtcpEvents_CompleteEventHandler m_CompleteDelegate;

        public _DAsabtcpEvents_UnsolicitedMessageEventHandler m_UnsolicitedMessageDelegate;

        internal _DAsabtcpEvents_SinkHelper()
        {
            // A cookie of 0 means the sink has not been advised yet. The add methods overwrite it
            // with the value returned by Advise.
            m_dwCookie = 0;
            m_CompleteDelegate = null;
            m_UnsolicitedMessageDelegate = null;
        }

        public void Complete(short nResult)
        {
            // The sink may have been created for UnsolicitedMessage, in which case this field is
            // null and a Complete call is dropped.
            if (m_CompleteDelegate != null)
            {
                m_CompleteDelegate(nResult);
            }
        }

        public void UnsolicitedMessage(string szSenderNodeAddress, string szSlaveAddress, short nSlaveMemQty)
        {
            // The sink may have been created for Complete, in which case this field is null and
            // the message is dropped.
            if (m_UnsolicitedMessageDelegate != null)
            {
                m_UnsolicitedMessageDelegate(szSenderNodeAddress, szSlaveAddress, nSlaveMemQty);
            }
        }
    }

    internal sealed partial class _DAsabtcpEvents_EventProvider : _DAsabtcpEvents_Event, IDisposable
    {
        private IConnectionPointContainer m_ConnectionPointContainer;

        /// <summary>
        /// The list holds every advised sink, which keeps each one reachable for as long as it
        /// stays registered with the control.
        /// </summary>
        private System.Collections.ArrayList m_aEventSinkHelpers;

        private IConnectionPoint m_ConnectionPoint;

        private void Init()
        {
            IConnectionPoint connectionPoint = null;
            // The connection point is looked up by this interface id. FindConnectionPoint leaves
            // the out value null when the control does not offer it, and the Advise call in the
            // add methods would then fail.
            Guid guid = new Guid(new byte[] { 7, 163, 87, 134, 3, 202, 212, 17, 128, 218, 0, 80, 218, 44, 202, 26 });
            m_ConnectionPointContainer.FindConnectionPoint(ref guid, out connectionPoint);
            m_ConnectionPoint = (IConnectionPoint)connectionPoint;
            m_aEventSinkHelpers = new System.Collections.ArrayList();
        }

        public void add_Complete(_DAsabtcpEvents_CompleteEventHandler handler)
        {
            // Locking this instance serializes all add and remove calls, because they share the
            // list and the connection point.
            System.Threading.Monitor.Enter(this);

            try
            {
                // The connection point is set up lazily on the first subscription. After the last
                // handler is removed it is null again.
                if (m_ConnectionPoint == null)
                {
                    Init();
                }

                // Each subscription gets its own sink and its own Advise cookie, so the cookie
                // alone is enough to Unadvise that one handler later.
                _DAsabtcpEvents_SinkHelper _DAsabtcpEvents_Sink = new _DAsabtcpEvents_SinkHelper();
                int cookie = 0;
                // Advise comes before the delegate and list assignments. If Advise throws, no
                // half-registered sink is left in the list.
                m_ConnectionPoint.Advise(_DAsabtcpEvents_Sink, out cookie);
                _DAsabtcpEvents_Sink.m_dwCookie = cookie;
                _DAsabtcpEvents_Sink.m_CompleteDelegate = handler;
                m_aEventSinkHelpers.Add(_DAsabtcpEvents_Sink);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        // Complete
        public void remove_Complete(_DAsabtcpEvents_CompleteEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);

            try
            {
                // The list is null before any subscription and after the last handler is removed,
                // so removing an unknown handler then does nothing.
                if (m_aEventSinkHelpers != null)
                {
                    int size = m_aEventSinkHelpers.Count;

                    // The loop bound is the count taken before removal. Breaking right after
                    // RemoveAt keeps the index from running past the end of the shortened list.
                    for (int i = 0; i < size; i++)
                    {
                        _DAsabtcpEvents_SinkHelper _DAsabtcpEvents_Sink = (_DAsabtcpEvents_SinkHelper)m_aEventSinkHelpers[i];
                        // Delegate Equals compares the target and the method, so an equal delegate
                        // built later still matches. A null check comes first because a sink
                        // created for the other event leaves this field null.
                        if (_DAsabtcpEvents_Sink.m_CompleteDelegate != null && _DAsabtcpEvents_Sink.m_CompleteDelegate.Equals(handler))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_DAsabtcpEvents_Sink.m_dwCookie);

                            // The size was read before RemoveAt, so 1 here means the list is now
                            // empty. The connection point is released and both fields are nulled,
                            // so the next add runs Init again and gets a fresh connection point.
                            if (size == 1)
                            {
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            // Only the first matching sink is removed. A handler added twice has
                            // two sinks, so it needs two remove calls.
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        public void add_UnsolicitedMessage(_DAsabtcpEvents_UnsolicitedMessageEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);

            try
            {
                // The connection point is created lazily here, just as in add_Complete.
                if (m_ConnectionPoint == null)
                {
                    Init();
                }

                // A separate sink per handler keeps its cookie apart for Unadvise.
                _DAsabtcpEvents_SinkHelper _DAsabtcpEvents_Sink = new _DAsabtcpEvents_SinkHelper();
                int cookie = 0;
                m_ConnectionPoint.Advise(_DAsabtcpEvents_Sink, out cookie);
                _DAsabtcpEvents_Sink.m_dwCookie = cookie;
                _DAsabtcpEvents_Sink.m_UnsolicitedMessageDelegate = handler;
                m_aEventSinkHelpers.Add(_DAsabtcpEvents_Sink);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        // UnsolicitedMessage
        public void remove_UnsolicitedMessage(_DAsabtcpEvents_UnsolicitedMessageEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);

            try
            {
                // The list is null before any subscription and after the last handler is removed.
                // Removal is then a no-op.
                if (m_aEventSinkHelpers != null)
                {
                    int size = m_aEventSinkHelpers.Count;

                    for (int i = 0; i < size; i++)
                    {
                        _DAsabtcpEvents_SinkHelper _DAsabtcpEvents_Sink = (_DAsabtcpEvents_SinkHelper)m_aEventSinkHelpers[i];
                        // Delegate Equals compares the target and the method. The null check skips
                        // sinks that were created for Complete.
                        if (_DAsabtcpEvents_Sink.m_UnsolicitedMessageDelegate != null && _DAsabtcpEvents_Sink.m_UnsolicitedMessageDelegate.Equals(handler))
                        {
                            m_aEventSinkHelpers.RemoveAt(i);
                            m_ConnectionPoint.Unadvise(_DAsabtcpEvents_Sink.m_dwCookie);

                            if (size == 1)
                            {
                                System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                            }
                            break;
                        }
                    }
                }
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// The container must implement IConnectionPointContainer, otherwise this cast throws. No
        /// connection is made until the first handler is added.
        /// </summary>
        public _DAsabtcpEvents_EventProvider(object container)
        {
            m_ConnectionPointContainer = (IConnectionPointContainer)container;
        }

        public void Dispose()
        {
            // This runs the finalizer's teardown through reflection straight away.
            // SuppressFinalize then stops the garbage collector from running the same teardown a
            // second time.
            GetType().GetMethod("Finalize", System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.NonPublic).Invoke(this, null);
            GC.SuppressFinalize(this);
        }
    }
}
