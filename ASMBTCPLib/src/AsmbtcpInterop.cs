#if BECKHOFF
namespace ASMBTCPLib
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [ClassInterface(ClassInterfaceType.None)]
    public sealed class _DASMBTCPEvents_SinkHelper : _DASMBTCPEvents
    {
        public _DASMBTCPEvents_CompleteEventHandler m_CompleteDelegate;
        public _DASMBTCPEvents_UnsolicitedMessageEventHandler m_UnsolicitedMessageDelegate;
        public int m_dwCookie;

        internal _DASMBTCPEvents_SinkHelper()
        {
            this.m_dwCookie = 0;
            this.m_CompleteDelegate = null;
            this.m_UnsolicitedMessageDelegate = null;
        }

        public void Complete(short status)
        {
            if (this.m_CompleteDelegate != null)
            {
                this.m_CompleteDelegate(status);
            }
        }

        public void UnsolicitedMessage(string message)
        {
            if (this.m_UnsolicitedMessageDelegate != null)
            {
                this.m_UnsolicitedMessageDelegate(message);
            }
        }
    }

    internal sealed partial class _DASMBTCPEvents_EventProvider : _DASMBTCPEvents_Event, IDisposable
    {
        private System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;
        private System.Collections.ArrayList m_aEventSinkHelpers;
        private System.Runtime.InteropServices.ComTypes.IConnectionPoint m_ConnectionPoint;

        private void Init()
        {
            System.Runtime.InteropServices.ComTypes.IConnectionPoint point;
            Guid iid = new Guid(new byte[] { 
            0x25, 50, 0x32, 0x39, 0x9e, 0x24, 0xd3, 0x11, 0x9a, 0x83, 0, 0x60, 0x97, 120, 0xfe,0x53
             });
            this.m_ConnectionPointContainer.FindConnectionPoint(ref iid, out point);
            this.m_ConnectionPoint = (System.Runtime.InteropServices.ComTypes.IConnectionPoint)point;
            this.m_aEventSinkHelpers = new System.Collections.ArrayList();
        }

        public void add_Complete(_DASMBTCPEvents_CompleteEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                _DASMBTCPEvents_SinkHelper sinkHelper = new _DASMBTCPEvents_SinkHelper();
                int pdwCookie = 0;
                this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
                sinkHelper.m_dwCookie = pdwCookie;
                sinkHelper.m_CompleteDelegate = handler;
                this.m_aEventSinkHelpers.Add(sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        public void remove_Complete(_DASMBTCPEvents_CompleteEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (this.m_aEventSinkHelpers != null)
                {
                    int count = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; i < count; i++)
                    {
                        _DASMBTCPEvents_SinkHelper helper = (_DASMBTCPEvents_SinkHelper)this.m_aEventSinkHelpers[i];
                        if ((helper.m_CompleteDelegate != null) && helper.m_CompleteDelegate.Equals(handler))
                        {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                            if (count <= 1)
                            {
                                Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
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

        public void add_UnsolicitedMessage(_DASMBTCPEvents_UnsolicitedMessageEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (this.m_ConnectionPoint == null)
                {
                    this.Init();
                }
                _DASMBTCPEvents_SinkHelper sinkHelper = new _DASMBTCPEvents_SinkHelper();
                int pdwCookie = 0;
                this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
                sinkHelper.m_dwCookie = pdwCookie;
                sinkHelper.m_UnsolicitedMessageDelegate = handler;
                this.m_aEventSinkHelpers.Add(sinkHelper);
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }

        public void remove_UnsolicitedMessage(_DASMBTCPEvents_UnsolicitedMessageEventHandler handler)
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (this.m_aEventSinkHelpers != null)
                {
                    int count = this.m_aEventSinkHelpers.Count;
                    for (int i = 0; i < count; i++)
                    {
                        _DASMBTCPEvents_SinkHelper helper = (_DASMBTCPEvents_SinkHelper)this.m_aEventSinkHelpers[i];
                        if ((helper.m_UnsolicitedMessageDelegate != null) && helper.m_UnsolicitedMessageDelegate.Equals(handler))
                        {
                            this.m_aEventSinkHelpers.RemoveAt(i);
                            this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                            if (count <= 1)
                            {
                                Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                this.m_ConnectionPoint = null;
                                this.m_aEventSinkHelpers = null;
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

        public _DASMBTCPEvents_EventProvider(object container)
        {
            this.m_ConnectionPointContainer = (System.Runtime.InteropServices.ComTypes.IConnectionPointContainer)container;
        }


        event _DASMBTCPEvents_CompleteEventHandler _DASMBTCPEvents_Event.Complete
        {
            add { this.add_Complete(value); }
            remove { this.remove_Complete(value); }
        }

        event _DASMBTCPEvents_UnsolicitedMessageEventHandler _DASMBTCPEvents_Event.UnsolicitedMessage
        {
            add { this.add_UnsolicitedMessage(value); }
            remove { this.remove_UnsolicitedMessage(value); }
        }

        /// <summary>
        /// Detaches every sink still advised and releases the connection point.
        /// </summary>
        ~_DASMBTCPEvents_EventProvider()
        {
            System.Threading.Monitor.Enter(this);
            try
            {
                if (this.m_ConnectionPoint != null)
                {
                    foreach (_DASMBTCPEvents_SinkHelper helper in this.m_aEventSinkHelpers)
                    {
                        this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                    }
                    Marshal.ReleaseComObject(this.m_ConnectionPoint);
                    this.m_ConnectionPoint = null;
                    this.m_aEventSinkHelpers = null;
                }
            }
            catch (Exception)
            {
            }
            finally
            {
                System.Threading.Monitor.Exit(this);
            }
        }
        public void Dispose()
        {
            GetType().GetMethod("Finalize", System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.NonPublic).Invoke(this, null);
            GC.SuppressFinalize(this);
        }
    }

    [ComImport, Guid("39323226-249E-11D3-9A83-00609778FE53"), ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FCanCreate | TypeLibTypeFlags.FControl), ComSourceInterfaces("ASMBTCPLib._DASMBTCPEvents\0\0")]
    public class ASMBTCPClass : _DASMBTCP, ASMBTCP, _DASMBTCPEvents_Event
    {
        [DispId(39)]
        [return: MarshalAs(UnmanagedType.R4)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern float get_DataFloat([In, MarshalAs(UnmanagedType.I2)] short nIndex);
        [DispId(39)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void set_DataFloat([In, MarshalAs(UnmanagedType.I2)] short nIndex, [In, MarshalAs(UnmanagedType.R4)] float p1);
        [DispId(40)]
        [return: MarshalAs(UnmanagedType.I4)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern int get_DataLong([In, MarshalAs(UnmanagedType.I2)] short nIndex);
        [DispId(40)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void set_DataLong([In, MarshalAs(UnmanagedType.I2)] short nIndex, [In, MarshalAs(UnmanagedType.I4)] int p1);
        [DispId(41)]
        [return: MarshalAs(UnmanagedType.I2)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern short get_SlaveDataWord([In, MarshalAs(UnmanagedType.I2)] short nIndex);
        [DispId(21)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void Disconnect();
        [DispId(42)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern bool get_DataBit([In, MarshalAs(UnmanagedType.I2)] short nIndex);
        [DispId(42)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void set_DataBit([In, MarshalAs(UnmanagedType.I2)] short nIndex, [In, MarshalAs(UnmanagedType.VariantBool)] bool p1);
        [DispId(43)]
        [return: MarshalAs(UnmanagedType.I2)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern short get_DataByte([In, MarshalAs(UnmanagedType.I2)] short nIndex);
        [DispId(43)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void set_DataByte([In, MarshalAs(UnmanagedType.I2)] short nIndex, [In, MarshalAs(UnmanagedType.I2)] short p1);
        [DispId(-550)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void Refresh();
        [DispId(44)]
        [return: MarshalAs(UnmanagedType.I2)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern short get_DataWordBCD([In, MarshalAs(UnmanagedType.I2)] short nIndex);
        [DispId(44)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void set_DataWordBCD([In, MarshalAs(UnmanagedType.I2)] short nIndex, [In, MarshalAs(UnmanagedType.I2)] short p1);
        [DispId(22)]
        [return: MarshalAs(UnmanagedType.VariantBool)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern bool GetDataBitM([In, MarshalAs(UnmanagedType.I2)] short nIndex);
        [DispId(23)]
        [return: MarshalAs(UnmanagedType.I2)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern short GetDataByteM([In, MarshalAs(UnmanagedType.I2)] short nIndex);
        [DispId(24)]
        [return: MarshalAs(UnmanagedType.R4)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern float GetDataFloatM([In, MarshalAs(UnmanagedType.I2)] short nIndex);
        [DispId(25)]
        [return: MarshalAs(UnmanagedType.I4)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern int GetDataLongM([In, MarshalAs(UnmanagedType.I2)] short nIndex);
        [DispId(26)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.I2)]
        public virtual extern short GetDataWordM([In, MarshalAs(UnmanagedType.I2)] short nIndex);
        [DispId(27)]
        [return: MarshalAs(UnmanagedType.I2)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern short GetDataWordBCDM([In, MarshalAs(UnmanagedType.I2)] short nIndex);
        [DispId(28)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void SetDataBitM([In, MarshalAs(UnmanagedType.I2)] short nIndex, [In, MarshalAs(UnmanagedType.VariantBool)] bool bNewValue);
        [DispId(29)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void SetDataByteM([In, MarshalAs(UnmanagedType.I2)] short nIndex, [In, MarshalAs(UnmanagedType.I2)] short nNewVal);
        [DispId(30)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void SetDataWordM([In, MarshalAs(UnmanagedType.I2)] short nIndex, [In, MarshalAs(UnmanagedType.I2)] short nNewValue);
        [DispId(31)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void SetDataWordBCDM([In, MarshalAs(UnmanagedType.I2)] short nIndex, [In, MarshalAs(UnmanagedType.I2)] short nNewVal);
        [DispId(32)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void SetDataFloatM([In, MarshalAs(UnmanagedType.I2)] short nIndex, [In, MarshalAs(UnmanagedType.R4)] float fNewValue);
        [DispId(33)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void SetDataLongM([In, MarshalAs(UnmanagedType.I2)] short nIndex, [In, MarshalAs(UnmanagedType.I4)] int lNewValue);
        [DispId(45)]
        [return: MarshalAs(UnmanagedType.I4)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern int get_DataLongBCD([In, MarshalAs(UnmanagedType.I2)] short nIndex);
        [DispId(45)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void set_DataLongBCD([In, MarshalAs(UnmanagedType.I2)] short nIndex, [In, MarshalAs(UnmanagedType.I4)] int p1);
        [DispId(34)]
        [return: MarshalAs(UnmanagedType.I4)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern int GetDataLongBCDM([In, MarshalAs(UnmanagedType.I2)] short nIndex);
        [DispId(35)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void SetDataLongBCDM([In, MarshalAs(UnmanagedType.I2)] short nIndex, [In, MarshalAs(UnmanagedType.I4)] int lValue);
        [DispId(46)]
        [return: MarshalAs(UnmanagedType.R4)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern float get_DataFloatSwap([In, MarshalAs(UnmanagedType.I2)] short nIndex);
        [DispId(46)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void set_DataFloatSwap([In, MarshalAs(UnmanagedType.I2)] short nIndex, [In, MarshalAs(UnmanagedType.R4)] float p1);
        [DispId(36)]
        [return: MarshalAs(UnmanagedType.R4)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern float GetDataFloatSwapM([In, MarshalAs(UnmanagedType.I2)] short nIndex);
        [DispId(37)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void SetDataFloatSwapM([In, MarshalAs(UnmanagedType.I2)] short nIndex, [In, MarshalAs(UnmanagedType.R4)] float fValue);
        [DispId(48)]
        [TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void Refresh2();
        [DispId(49)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void AsyncRefresh();
        [DispId(50)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void SyncRefresh();
        [DispId(51)]
        [return: MarshalAs(UnmanagedType.I4)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern int GetDataLongSwapM([In, MarshalAs(UnmanagedType.I2)] short nIndex);
        [DispId(52)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void SetDataLongSwapM([In, MarshalAs(UnmanagedType.I2)] short nIndex, [In, MarshalAs(UnmanagedType.I4)] int lNewValue);
        [DispId(53)]
        [return: MarshalAs(UnmanagedType.I4)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern int get_DataLongSwap([In, MarshalAs(UnmanagedType.I2)] short nIndex);
        [DispId(53)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void set_DataLongSwap([In, MarshalAs(UnmanagedType.I2)] short nIndex, [In, MarshalAs(UnmanagedType.I4)] int p1);
        [DispId(-552)]
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = System.Runtime.CompilerServices.MethodCodeType.Runtime)]
        public virtual extern void AboutBox();

        // Properties (bound by name, see _DASMBTCP)
        public virtual extern string NodeAddress { get; set; }
        public virtual extern short TimeoutConnect { get; set; }
        public virtual extern short TimeoutTrans { get; set; }
        public virtual extern enumAsmbtcpAddressType AddressType { get; set; }
        public virtual extern enumAsmbtcpFunction Function { get; set; }
        public virtual extern string MemStart { get; set; }
        public virtual extern short MemQty { get; set; }
        public virtual extern bool Busy { get; }

        public virtual extern event _DASMBTCPEvents_CompleteEventHandler Complete;
        public virtual extern event _DASMBTCPEvents_UnsolicitedMessageEventHandler UnsolicitedMessage;
    }
}
#endif
