/*
 * Declares the .NET interop surface for a COM control whose dispatch interface reads and writes
 * data by index, runs refresh transfers and raises Complete and UnsolicitedMessage events.
 * AsgesrtpClass and the Asgesrtp coclass interface send each call through IDispatch using the
 * DispIds on _DAsgesrtp. Event subscriptions go instead to _DAsgesrtpEvents_EventProvider, which
 * wraps the control's connection point container. On the first subscription the provider finds the
 * event connection point. It then advises one _DAsgesrtpEvents_SinkHelper per handler and keeps
 * the helpers in one shared list so each can later be unadvised by its cookie. When the last
 * helper is removed, or the provider is disposed or finalized, the connection point is released,
 * and the next subscription connects again from scratch.
 */
namespace ASGESRTPLib {
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// Sink object handed to the COM connection point: the control calls its _DAsgesrtpEvents
    /// methods, and it forwards each call to the one delegate it holds. ClassInterfaceType.None
    /// means COM sees only the interfaces it implements, and FHidden keeps it out of type library
    /// browsers.
    /// </summary>
    [TypeLibTypeAttribute(((TypeLibTypeFlags)(TypeLibTypeFlags.FHidden)))]
    [ClassInterfaceAttribute(ClassInterfaceType.None)]
    public sealed class _DAsgesrtpEvents_SinkHelper : _DAsgesrtpEvents {
        
        /// <summary>
        /// Assigned only by add_Complete; it stays null in helpers created for UnsolicitedMessage,
        /// so such a helper ignores Complete calls.
        /// </summary>
        public _DAsgesrtpEvents_CompleteEventHandler m_CompleteDelegate;
        
        /// <summary>
        /// Assigned only by add_UnsolicitedMessage; it stays null in helpers created for Complete.
        /// </summary>
        public _DAsgesrtpEvents_UnsolicitedMessageEventHandler m_UnsolicitedMessageDelegate;
        
        /// <summary>
        /// Cookie returned by IConnectionPoint.Advise for this helper; the remove methods and the
        /// finalizer pass it back to Unadvise, so it must belong to the Advise that registered this
        /// very instance.
        /// </summary>
        public int m_dwCookie;

        /// <summary>
        /// Called by the control when it raises Complete; with no delegate the call is dropped,
        /// which is the expected case for a helper registered for UnsolicitedMessage.
        /// </summary>
        public void Complete(short nResult) {
            if ((this.m_CompleteDelegate != null)) {
                this.m_CompleteDelegate(nResult);
                return;
            }
        }

        /// <summary>
        /// Passes both strings and the count to the handler unchanged; nothing is checked or
        /// converted here.
        /// </summary>
        public void UnsolicitedMessage(string szSenderNodeAddress, string szSlaveAddress, short nSlaveMemQty) {
            if ((this.m_UnsolicitedMessageDelegate != null)) {
                this.m_UnsolicitedMessageDelegate(szSenderNodeAddress, szSlaveAddress, nSlaveMemQty);
                return;
            }
        }

        /// <summary>
        /// Internal, so only code in this assembly, the provider below, creates helpers; every
        /// field starts empty and is filled in only after Advise has returned.
        /// </summary>
        internal _DAsgesrtpEvents_SinkHelper() {
            this.m_dwCookie = 0;
            this.m_CompleteDelegate = null;
            this.m_UnsolicitedMessageDelegate = null;
        }
    }

    /// <summary>
    /// Runtime-callable wrapper for the control: because of ComImport, `new AsgesrtpClass()`
    /// creates the COM object from this GUID, and every extern member is forwarded to it. FLicensed
    /// marks a class that requires a license at creation. ComSourceInterfaces names
    /// _DAsgesrtpEvents as the event source, in the null-separated list format the attribute
    /// expects.
    /// </summary>
    [ComImportAttribute()]
    [TypeLibTypeAttribute(TypeLibTypeFlags.FCanCreate | TypeLibTypeFlags.FLicensed | TypeLibTypeFlags.FControl)]
    [GuidAttribute("B4CAC32C-F3BB-414E-9149-824E445E6659")]
    [ClassInterfaceAttribute(ClassInterfaceType.None)]
    [ComSourceInterfacesAttribute("ASGESRTPLib._DAsgesrtpEvents\0\0")]
    public class AsgesrtpClass : _DAsgesrtp, Asgesrtp, _DAsgesrtpEvents_Event {
        
        // Methods
        [DispIdAttribute(23)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern  void Disconnect();
        
        /// <summary>
        /// The M-suffixed getters and setters are dispatch members separate from the indexed Data
        /// properties further down, each with its own DispId, although both take a short index.
        /// </summary>
        [DispIdAttribute(24)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern  bool GetDataBitM(short nIndex);
        
        [DispIdAttribute(25)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern  short GetDataByteM(short nIndex);
        
        [DispIdAttribute(26)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern  float GetDataFloatM(short nIndex);
        
        [DispIdAttribute(27)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern  int GetDataLongM(short nIndex);
        
        [DispIdAttribute(28)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern  short GetDataWordM(short nIndex);
        
        [DispIdAttribute(29)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern  void SetDataBitM(short nIndex, bool bNewValue);
        
        [DispIdAttribute(30)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern  void SetDataByteM(short nIndex, short nNewValue);
        
        [DispIdAttribute(31)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern  void SetDataWordM(short nIndex, short nNewValue);
        
        [DispIdAttribute(32)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern  void SetDataFloatM(short nIndex, float fNewValue);
        
        [DispIdAttribute(33)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern  void SetDataLongM(short nIndex, int lNewValue);
        
        /// <summary>
        /// The buffer is passed as a 32-bit int together with an element size and a count; the bool
        /// result is the only outcome this signature reports.
        /// </summary>
        [DispIdAttribute(34)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern  bool GetDataPtrM(short nIndex, int lVarPtr, short nVarSize, short nElements);
        
        [DispIdAttribute(35)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern  bool SetDataPtrM(short nIndex, int lVarPtr, short nVarSize, short nElements);
        
        /// <summary>
        /// A get_ and a set_ marked SpecialName that share DispId 38 form the getter and putter of
        /// one indexed dispatch property; IDispatch tells them apart by invoke kind, not by id.
        /// </summary>
        [DispIdAttribute(38)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        public virtual extern  float get_DataFloat(short nIndex);
        
        [DispIdAttribute(38)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        public virtual extern  void set_DataFloat(short nIndex, float p1);
        
        [DispIdAttribute(39)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        public virtual extern  int get_DataLong(short nIndex);
        
        [DispIdAttribute(39)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        public virtual extern  void set_DataLong(short nIndex, int p1);
        
        /// <summary>
        /// Only getters are declared for the SlaveData members, so through this type their values
        /// can be read but not written.
        /// </summary>
        [DispIdAttribute(40)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        public virtual extern  short get_SlaveDataWord(short nIndex);
        
        [DispIdAttribute(41)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        public virtual extern  bool get_DataBit(short nIndex);
        
        [DispIdAttribute(41)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        public virtual extern  void set_DataBit(short nIndex, bool p1);
        
        [DispIdAttribute(42)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        public virtual extern  short get_DataByte(short nIndex);
        
        [DispIdAttribute(42)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        public virtual extern  void set_DataByte(short nIndex, short p1);
        
        /// <summary>
        /// Hidden from type library browsers; it has its own DispId, 36, separate from Refresh.
        /// </summary>
        [DispIdAttribute(36)]
        [TypeLibFuncAttribute(TypeLibFuncFlags.FHidden)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern  void Refresh2();
        
        /// <summary>
        /// -550 is the standard DISPID_REFRESH stock method id, so a container invoking the stock
        /// refresh reaches this member.
        /// </summary>
        [DispIdAttribute(-550)]
        [TypeLibFuncAttribute(TypeLibFuncFlags.FHidden)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern  void Refresh();
        
        [DispIdAttribute(43)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        public virtual extern  int get_SlaveDataLong(short nIndex);
        
        [DispIdAttribute(44)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        public virtual extern  float get_SlaveDataFloat(short nIndex);
        
        [DispIdAttribute(45)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern  void AsyncRefresh();
        
        [DispIdAttribute(46)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern  void SyncRefresh();
        
        /// <summary>
        /// -552 is the standard DISPID_ABOUTBOX stock method id.
        /// </summary>
        [DispIdAttribute(-552)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        public virtual extern  void AboutBox();

        // Properties (bound by name, see _DAsgesrtp)
        public virtual extern string NodeAddress { get; set; }

        /// <summary>
        /// Timeouts are shorts, so they range from -32768 to 32767; their unit is not stated in
        /// this code.
        /// </summary>
        public virtual extern short TimeoutConnect { get; set; }

        public virtual extern short TimeoutTrans { get; set; }

        /// <summary>
        /// C# does not range-check enums, so a cast value outside enumAsgesrtpFunction's members
        /// still reaches the control.
        /// </summary>
        public virtual extern enumAsgesrtpFunction Function { get; set; }

        public virtual extern string MemStart { get; set; }

        public virtual extern short MemQty { get; set; }

        /// <summary>
        /// Busy and ResultString have only getters, so they can be read but not set through this
        /// type.
        /// </summary>
        public virtual extern bool Busy { get; }

        public virtual extern string ResultString { get; }

        // Events
        public virtual extern event _DAsgesrtpEvents_CompleteEventHandler Complete;

        /// <summary>
        /// A subscription to either event goes through _DAsgesrtpEvents_Event, whose
        /// ComEventInterface attribute sends add and remove to _DAsgesrtpEvents_EventProvider.
        /// </summary>
        public virtual extern event _DAsgesrtpEvents_UnsolicitedMessageEventHandler UnsolicitedMessage;
    }

    /// <summary>
    /// Pure dispatch interface: calls are late-bound through IDispatch::Invoke with the DispIds
    /// below. A DispId that does not match the control's member makes the call fail or reach
    /// another member.
    /// </summary>
    [ComImportAttribute()]
    [TypeLibTypeAttribute(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDispatchable)]
    [GuidAttribute("FD6258B0-C6B6-4370-A189-B4812A6EA529")]
    [InterfaceTypeAttribute(ComInterfaceType.InterfaceIsIDispatch)]
    public interface _DAsgesrtp {
        
        // Methods
        [DispIdAttribute(23)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Disconnect();
        
        [DispIdAttribute(24)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        bool GetDataBitM(short nIndex);
        
        [DispIdAttribute(25)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        short GetDataByteM(short nIndex);
        
        [DispIdAttribute(26)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        float GetDataFloatM(short nIndex);
        
        [DispIdAttribute(27)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        int GetDataLongM(short nIndex);
        
        [DispIdAttribute(28)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        short GetDataWordM(short nIndex);
        
        [DispIdAttribute(29)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void SetDataBitM(short nIndex, bool bNewValue);
        
        [DispIdAttribute(30)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void SetDataByteM(short nIndex, short nNewValue);
        
        [DispIdAttribute(31)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void SetDataWordM(short nIndex, short nNewValue);
        
        [DispIdAttribute(32)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void SetDataFloatM(short nIndex, float fNewValue);
        
        [DispIdAttribute(33)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void SetDataLongM(short nIndex, int lNewValue);
        
        [DispIdAttribute(34)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        bool GetDataPtrM(short nIndex, int lVarPtr, short nVarSize, short nElements);
        
        [DispIdAttribute(35)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        bool SetDataPtrM(short nIndex, int lVarPtr, short nVarSize, short nElements);
        
        /// <summary>
        /// These accessors must keep the same DispIds as their counterparts in AsgesrtpClass, since
        /// both types describe the same dispatch members.
        /// </summary>
        [DispIdAttribute(38)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        float get_DataFloat(short nIndex);
        
        [DispIdAttribute(38)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        void set_DataFloat(short nIndex, float p1);
        
        [DispIdAttribute(39)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        int get_DataLong(short nIndex);
        
        [DispIdAttribute(39)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        void set_DataLong(short nIndex, int p1);
        
        [DispIdAttribute(40)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        short get_SlaveDataWord(short nIndex);
        
        [DispIdAttribute(41)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        bool get_DataBit(short nIndex);
        
        [DispIdAttribute(41)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        void set_DataBit(short nIndex, bool p1);
        
        [DispIdAttribute(42)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        short get_DataByte(short nIndex);
        
        [DispIdAttribute(42)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        void set_DataByte(short nIndex, short p1);
        
        [DispIdAttribute(36)]
        [TypeLibFuncAttribute(TypeLibFuncFlags.FHidden)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Refresh2();
        
        [DispIdAttribute(-550)]
        [TypeLibFuncAttribute(TypeLibFuncFlags.FHidden)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Refresh();
        
        [DispIdAttribute(43)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        int get_SlaveDataLong(short nIndex);
        
        [DispIdAttribute(44)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        [SpecialNameAttribute()]
        float get_SlaveDataFloat(short nIndex);
        
        [DispIdAttribute(45)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void AsyncRefresh();
        
        [DispIdAttribute(46)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void SyncRefresh();
        
        [DispIdAttribute(-552)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void AboutBox();

        // Properties the driver sets and reads. Their DispIds are not in this library, so none is
        // given and IDispatch binds them by name.
        string NodeAddress { get; set; }

        short TimeoutConnect { get; set; }

        short TimeoutTrans { get; set; }

        enumAsgesrtpFunction Function { get; set; }

        string MemStart { get; set; }

        short MemQty { get; set; }

        bool Busy { get; }

        string ResultString { get; }
    }

    /// <summary>
    /// Outgoing interface the control calls on each advised sink; ids 1 and 2 must match the
    /// control's event ids, because the connection point invokes sinks through IDispatch by id.
    /// </summary>
    [ComImportAttribute()]
    [TypeLibTypeAttribute(TypeLibTypeFlags.FDispatchable)]
    [GuidAttribute("83B57B29-2B42-4D65-9EC6-CC448E897B0E")]
    [InterfaceTypeAttribute(ComInterfaceType.InterfaceIsIDispatch)]
    public interface _DAsgesrtpEvents {
        
        // Methods
        [DispIdAttribute(1)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Complete(short nResult);
        
        /// <summary>
        /// The BStr marshalling converts both COM strings to .NET strings before the sink, and so
        /// the handler, sees them.
        /// </summary>
        [DispIdAttribute(2)]
        [MethodImplAttribute(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void UnsolicitedMessage([MarshalAs(UnmanagedType.BStr)] string szSenderNodeAddress, [MarshalAs(UnmanagedType.BStr)] string szSlaveAddress, short nSlaveMemQty);
    }

    /// <summary>
    /// ComVisible(false) keeps these delegate types out of anything exported to COM; they serve
    /// only .NET subscribers.
    /// </summary>
    [ComVisible(false)]
    public delegate void _DAsgesrtpEvents_CompleteEventHandler(short nResult);

    [ComVisible(false)]
    public delegate void _DAsgesrtpEvents_UnsolicitedMessageEventHandler([MarshalAs(UnmanagedType.BStr)] string szSenderNodeAddress, [MarshalAs(UnmanagedType.BStr)] string szSlaveAddress, short nSlaveMemQty);
    
    internal sealed partial class _DAsgesrtpEvents_EventProvider : _DAsgesrtpEvents_Event, IDisposable {
        
        /// <summary>
        /// One helper per added handler, for both events together; null before Init runs and again
        /// after the last handler is removed or the provider is finalized.
        /// </summary>
        private System.Collections.ArrayList m_aEventSinkHelpers;
        
        /// <summary>
        /// Null means not connected; the add methods test it to decide whether Init must run first.
        /// </summary>
        private System.Runtime.InteropServices.ComTypes.IConnectionPoint m_ConnectionPoint;
        
        /// <summary>
        /// Set once by the constructor and never cleared, so Init can run again after the
        /// connection point has been released.
        /// </summary>
        private System.Runtime.InteropServices.ComTypes.IConnectionPointContainer m_ConnectionPointContainer;

        /// <summary>
        /// Looks up the event connection point by the interface ID built from the sixteen bytes
        /// below, then starts a fresh helper list. It is called only from the add methods, under
        /// the lock, while m_ConnectionPoint is null.
        /// </summary>
        private void Init() {
            System.Runtime.InteropServices.ComTypes.IConnectionPoint pConnectionPoint = null;
            System.Guid g = new System.Guid(new byte[] {
                        41,
                        123,
                        181,
                        131,
                        66,
                        43,
                        101,
                        77,
                        158,
                        198,
                        204,
                        68,
                        142,
                        137,
                        123,
                        14});
            // The ComTypes interface turns a failed HRESULT into an exception, so if the control
            // lacks this connection point a COMException leaves the add method and no handler is
            // recorded.
            this.m_ConnectionPointContainer.FindConnectionPoint(ref g, out pConnectionPoint);
            this.m_ConnectionPoint = ((System.Runtime.InteropServices.ComTypes.IConnectionPoint)(pConnectionPoint));
            // Replaces the list outright; whenever Init runs the old list has already been nulled,
            // so no helper is lost.
            this.m_aEventSinkHelpers = new System.Collections.ArrayList();
        }

        /// <summary>
        /// Each call creates its own sink and its own Advise, so adding the same delegate twice
        /// gives two sinks and two invocations per event.
        /// </summary>
        public void add_Complete(_DAsgesrtpEvents_CompleteEventHandler h) {
            // Locks on the provider object itself; all add and remove methods and the finalizer
            // take this same lock, so the list and the connection point change together.
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                _DAsgesrtpEvents_SinkHelper helper = new _DAsgesrtpEvents_SinkHelper();
                int cookie = 0;
                // Advise happens before the delegate is stored; if Advise throws, the helper is
                // dropped and nothing is recorded. An event arriving before the next lines run
                // finds no delegate and is ignored.
                this.m_ConnectionPoint.Advise(helper, out cookie);
                helper.m_dwCookie = cookie;
                helper.m_CompleteDelegate = h;
                this.m_aEventSinkHelpers.Add(helper);
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Removes only the first helper whose Complete delegate equals h, meaning same method and
        /// target; a handler that was never added leaves everything unchanged.
        /// </summary>
        public void remove_Complete(_DAsgesrtpEvents_CompleteEventHandler h) {
            System.Threading.Monitor.Enter(this);
            try {
                // A null list means nothing was added yet or everything was already released, so
                // removal does nothing.
                if ((this.m_aEventSinkHelpers != null)) {
                    int helperCount = this.m_aEventSinkHelpers.Count;
                    int index = 0;
                    // The loop bound is the count taken before removal, but the loop breaks right
                    // after its single removal, so shifted indexes are never read.
                    if ((0 < helperCount)) {
                        do  {
                            _DAsgesrtpEvents_SinkHelper helper = ((_DAsgesrtpEvents_SinkHelper)(this.m_aEventSinkHelpers[index]));
                            if (((helper.m_CompleteDelegate != null) 
                                        && (helper.m_CompleteDelegate.Equals(h) == true))) {
                                // The helper leaves the list before Unadvise runs, so it is gone
                                // from the list even if Unadvise throws.
                                this.m_aEventSinkHelpers.RemoveAt(index);
                                this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                // helperCount was read before RemoveAt and counts helpers for both
                                // events, so this holds only when the removed helper was the last
                                // one. Example: one Complete and one UnsolicitedMessage handler
                                // give 2, so removing the Complete one keeps the connection;
                                // removing the other then sees 1 and releases it.
                                if ((helperCount <= 1)) {
                                    // Releasing and nulling both fields puts the provider back in
                                    // its starting state, so the next add runs Init again.
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                    this.m_ConnectionPoint = null;
                                    this.m_aEventSinkHelpers = null;
                                }
                                break;
                            }
                            index = (index + 1);
                        }
                        while ((index < helperCount));
                    }
                }
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Same steps as add_Complete but fills m_UnsolicitedMessageDelegate; both events share one
        /// connection point and one helper list.
        /// </summary>
        public void add_UnsolicitedMessage(_DAsgesrtpEvents_UnsolicitedMessageEventHandler h) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_ConnectionPoint == null)) {
                    this.Init();
                }
                _DAsgesrtpEvents_SinkHelper helper = new _DAsgesrtpEvents_SinkHelper();
                int cookie = 0;
                this.m_ConnectionPoint.Advise(helper, out cookie);
                helper.m_dwCookie = cookie;
                helper.m_UnsolicitedMessageDelegate = h;
                this.m_aEventSinkHelpers.Add(helper);
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// Mirrors remove_Complete but matches on m_UnsolicitedMessageDelegate; a helper made for
        /// Complete never matches, since that delegate is null in it.
        /// </summary>
        public void remove_UnsolicitedMessage(_DAsgesrtpEvents_UnsolicitedMessageEventHandler h) {
            System.Threading.Monitor.Enter(this);
            try {
                if ((this.m_aEventSinkHelpers != null)) {
                    int helperCount = this.m_aEventSinkHelpers.Count;
                    int index = 0;
                    if ((0 < helperCount)) {
                        do  {
                            _DAsgesrtpEvents_SinkHelper helper = ((_DAsgesrtpEvents_SinkHelper)(this.m_aEventSinkHelpers[index]));
                            if (((helper.m_UnsolicitedMessageDelegate != null) 
                                        && (helper.m_UnsolicitedMessageDelegate.Equals(h) == true))) {
                                this.m_aEventSinkHelpers.RemoveAt(index);
                                this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                                if ((helperCount <= 1)) {
                                    System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                                    this.m_ConnectionPoint = null;
                                    this.m_aEventSinkHelpers = null;
                                }
                                break;
                            }
                            index = (index + 1);
                        }
                        while ((index < helperCount));
                    }
                }
            }
            finally {
                System.Threading.Monitor.Exit(this);
            }
        }

        /// <summary>
        /// For a COM object this cast queries for IConnectionPointContainer and throws
        /// InvalidCastException if it is not supported; no connection is made until the first add.
        /// </summary>
        public _DAsgesrtpEvents_EventProvider(object container) {
            this.m_ConnectionPointContainer = ((System.Runtime.InteropServices.ComTypes.IConnectionPointContainer)(container));
        }

        /// <summary>
        /// Runs the finalizer body directly through reflection, then SuppressFinalize stops the GC
        /// from running it a second time. A handler added after Dispose reconnects, since Init runs
        /// again.
        /// </summary>
        public void Dispose() {
            GetType().GetMethod("Finalize", System.Reflection.BindingFlags.Instance | System.Reflection.BindingFlags.NonPublic).Invoke(this, null);
            System.GC.SuppressFinalize(this);
        }
    }

    /// <summary>
    /// Hidden from type library browsers; it declares only one mode, 0.
    /// </summary>
    [TypeLibTypeAttribute(TypeLibTypeFlags.FHidden)]
    public enum enumAsgesrtpDataMode {

        ASGESRTP_DATA_MODE_DEFAULT = 0,
    }
    
    /// <summary>
    /// Read functions take 0 to 2 and write functions 16 to 18, so each write value is its read
    /// counterpart plus 16: READ_DISCRETE_BYTE is 1 and WRITE_DISCRETE_BYTE is 17.
    /// </summary>
    public enum enumAsgesrtpFunction {
        
        ASGESRTP_FUNC_READ_REGISTER = 0,
        
        ASGESRTP_FUNC_READ_DISCRETE_BYTE = 1,
        
        ASGESRTP_FUNC_READ_DISCRETE_BIT = 2,
        
        ASGESRTP_FUNC_WRITE_REGISTER = 16,
        
        ASGESRTP_FUNC_WRITE_DISCRETE_BYTE = 17,
        
        ASGESRTP_FUNC_WRITE_DISCRETE_BIT = 18,

        // The names the driver uses: block (register) and bit-mode transfers.
        MADR_Func_BLOCK_RD = ASGESRTP_FUNC_READ_REGISTER,

        /// <summary>
        /// The aliases share values with the members above, so Enum.ToString on 16 may give either
        /// name; compare values, not names. The discrete byte functions have no alias.
        /// </summary>
        MADR_Func_BLOCK_WR = ASGESRTP_FUNC_WRITE_REGISTER,

        MADR_Func_BITS_RD = ASGESRTP_FUNC_READ_DISCRETE_BIT,

        MADR_Func_BITS_WR = ASGESRTP_FUNC_WRITE_DISCRETE_BIT,
    }

    /// <summary>
    /// The coclass interface: the dispatch interface together with the control's events.
    /// </summary>
    [ComImportAttribute()]
    [GuidAttribute("FD6258B0-C6B6-4370-A189-B4812A6EA529")]
    [CoClassAttribute(typeof(AsgesrtpClass))]
    public interface Asgesrtp : _DAsgesrtp, _DAsgesrtpEvents_Event {
    }

    /// <summary>
    /// The .NET view of _DAsgesrtpEvents; on a COM object the provider below connects the handlers.
    /// </summary>
    [ComEventInterfaceAttribute(typeof(_DAsgesrtpEvents), typeof(_DAsgesrtpEvents_EventProvider))]
    [TypeLibTypeAttribute(TypeLibTypeFlags.FHidden)]
    [ComVisible(false)]
    public interface _DAsgesrtpEvents_Event {

        /// <summary>
        /// On an AsgesrtpClass, adding a Complete handler ends in the provider's add_Complete.
        /// </summary>
        event _DAsgesrtpEvents_CompleteEventHandler Complete;

        event _DAsgesrtpEvents_UnsolicitedMessageEventHandler UnsolicitedMessage;
    }

    internal sealed partial class _DAsgesrtpEvents_EventProvider {

        /// <summary>
        /// Explicit implementations: these events are reachable only through a
        /// _DAsgesrtpEvents_Event reference, and they just forward to the add_ and remove_ methods,
        /// which do the locking.
        /// </summary>
        event _DAsgesrtpEvents_CompleteEventHandler _DAsgesrtpEvents_Event.Complete {
            add { this.add_Complete(value); }
            remove { this.remove_Complete(value); }
        }

        event _DAsgesrtpEvents_UnsolicitedMessageEventHandler _DAsgesrtpEvents_Event.UnsolicitedMessage {
            add { this.add_UnsolicitedMessage(value); }
            remove { this.remove_UnsolicitedMessage(value); }
        }

        /// <summary>
        /// Detaches every sink still advised and releases the connection point.
        /// </summary>
        ~_DAsgesrtpEvents_EventProvider() {
            // Takes the same lock as add and remove, so teardown cannot interleave with a
            // subscription change on another thread.
            System.Threading.Monitor.Enter(this);
            try {
                // Null means nothing is connected: no handler was added, the last one was removed,
                // or Dispose already ran.
                if ((this.m_ConnectionPoint != null)) {
                    // Unadvises each remaining helper by its cookie, for both events, before the
                    // connection point is released.
                    foreach (_DAsgesrtpEvents_SinkHelper helper in this.m_aEventSinkHelpers) {
                        this.m_ConnectionPoint.Unadvise(helper.m_dwCookie);
                    }
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(this.m_ConnectionPoint);
                    this.m_ConnectionPoint = null;
                    this.m_aEventSinkHelpers = null;
                }
            }
            catch (System.Exception) {
            }
            finally {
                // Any exception is caught above with no action, so this teardown does not throw;
                // the fields stay as they were when the exception occurred.
                System.Threading.Monitor.Exit(this);
            }
        }
    }
}
