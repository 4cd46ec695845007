/*
 * Wraps the Allen-Bradley TCP comm control for Windows Forms: every public member forwards to the
 * private Ocx property. On first use, Ocx takes the control AxHost hosts, or else creates one from
 * the ProgId, casts it to RalraNix.Asabtcp, and joins its Complete and UnsolicitedMessage events
 * to a multicaster built around this wrapper. The internal RaiseOn methods re-raise those events
 * as this class's own events, using the argument classes at the end of the file. All members share
 * the one control held in ocx, so values set through NodeAddress, Function, MemStart, MemQty,
 * MemType, the DataByte indexer and the data setters stay on the control that AsyncRefresh then
 * acts on.
 */
namespace AxRalraNix
{
    using System;
    using System.Windows.Forms;

    /// <summary>
    /// Windows Forms wrapper of the Allen-Bradley TCP (ASABTCP) comm control. It reaches the control only through the
    /// interop interface RalraNix.Asabtcp: the control AxHost hosts, where AxHost hosts one, else the object
    /// CreateObject makes from the ProgId, so that a stand-in plugs in where no control is installed.
    /// </summary>
    [AxHost.Clsid("{8657a308-ca03-11d4-80da-0050da2cca1a}")]
    public class AxAsabtcp : AxHost
    {
        /// <summary>
        /// The ProgId asked for when AxHost hosts no control.
        /// </summary>
        public const string ProgId = "ASABTCP.AsabtcpCtrl.1";

        /// <summary>
        /// Null until the first member access; it is then set once in Ocx and never cleared.
        /// </summary>
        private RalraNix.Asabtcp ocx;

        /// <summary>
        /// Created together with ocx and never replaced; the control's event delegates point at its
        /// methods.
        /// </summary>
        private AxAsabtcpEventMulticaster eventMulticaster;

        /// <summary>
        /// The CLSID without braces, matching the Clsid attribute on the class.
        /// </summary>
        public AxAsabtcp() : base("8657a308-ca03-11d4-80da-0050da2cca1a")
        {
        }

        /// <summary>
        /// Raised through RaiseOnComplete with the control's result code in nResult.
        /// </summary>
        public event _DAsabtcpEvents_CompleteEventHandler Complete;

        public event _DAsabtcpEvents_UnsolicitedMessageEventHandler UnsolicitedMessage;

        /// <summary>
        /// The control, made on first use; its events are joined to the multicaster then.
        /// </summary>
        private RalraNix.Asabtcp Ocx
        {
            get
            {
                // Runs only while ocx is null, so finding or creating the control and subscribing
                // its two events happen once per wrapper.
                if (ocx == null)
                {
                    object control = GetOcx();
                    if (control == null)
                    {
                        // Reached when AxHost has no hosted control; the empty server name makes
                        // the object on the local machine.
                        control = Microsoft.VisualBasic.Interaction.CreateObject(ProgId, "");
                    }
                    // An object that does not implement RalraNix.Asabtcp makes this cast throw
                    // InvalidCastException before ocx is assigned, so ocx stays null and the next
                    // access tries again.
                    ocx = (RalraNix.Asabtcp)control;
                    eventMulticaster = new AxAsabtcpEventMulticaster(this);
                    ocx.Complete += new RalraNix._DAsabtcpEvents_CompleteEventHandler(eventMulticaster.Complete);
                    ocx.UnsolicitedMessage += new RalraNix._DAsabtcpEvents_UnsolicitedMessageEventHandler(eventMulticaster.UnsolicitedMessage);
                }
                return ocx;
            }
        }

        public virtual string NodeAddress
        {
            // Each accessor goes through Ocx, so reading any property can be the step that creates
            // the control and hooks its events.
            get { return Ocx.NodeAddress; }
            set { Ocx.NodeAddress = value; }
        }

        public virtual short TimeoutConnect
        {
            get { return Ocx.TimeoutConnect; }
            set { Ocx.TimeoutConnect = value; }
        }

        public virtual short TimeoutTrans
        {
            get { return Ocx.TimeoutTrans; }
            set { Ocx.TimeoutTrans = value; }
        }

        public virtual RalraNix.enumFunction Function
        {
            get { return Ocx.Function; }
            set { Ocx.Function = value; }
        }

        public virtual string MemStart
        {
            get { return Ocx.MemStart; }
            set { Ocx.MemStart = value; }
        }

        public virtual short MemQty
        {
            get { return Ocx.MemQty; }
            set { Ocx.MemQty = value; }
        }

        public virtual string MemType
        {
            get { return Ocx.MemType; }
            set { Ocx.MemType = value; }
        }

        /// <summary>
        /// Read-only in this wrapper: Busy has no setter.
        /// </summary>
        public virtual bool Busy
        {
            get { return Ocx.Busy; }
        }

        /// <summary>
        /// The indexed property DataByte(nIndex) of the control.
        /// </summary>
        [System.Runtime.CompilerServices.IndexerName("DataByte")]
        public virtual short this[short nIndex]
        {
            // The IndexerName attribute makes this indexer appear to other .NET languages as the
            // property DataByte. Reads call the control's get_DataByte and writes call
            // set_DataByte with the same index; for example, wrapper[3] = 7 becomes
            // set_DataByte(3, 7).
            get { return Ocx.get_DataByte(nIndex); }
            set { Ocx.set_DataByte(nIndex, value); }
        }

        /// <summary>
        /// The Get and Set data methods pass the index and value to the control unchanged, with no
        /// range checks here.
        /// </summary>
        public virtual bool GetDataBitM(short nIndex)
        {
            return Ocx.GetDataBitM(nIndex);
        }

        public virtual short GetDataByteM(short nIndex)
        {
            return Ocx.GetDataByteM(nIndex);
        }

        public virtual short GetDataWordM(short nIndex)
        {
            return Ocx.GetDataWordM(nIndex);
        }

        public virtual int GetDataLongM(short nIndex)
        {
            return Ocx.GetDataLongM(nIndex);
        }

        public virtual float GetDataFloatM(short nIndex)
        {
            return Ocx.GetDataFloatM(nIndex);
        }

        public virtual void SetDataBitM(short nIndex, bool bNewValue)
        {
            Ocx.SetDataBitM(nIndex, bNewValue);
        }

        public virtual void SetDataByteM(short nIndex, short nNewValue)
        {
            Ocx.SetDataByteM(nIndex, nNewValue);
        }

        public virtual void SetDataWordM(short nIndex, short nNewValue)
        {
            Ocx.SetDataWordM(nIndex, nNewValue);
        }

        public virtual void SetDataLongM(short nIndex, int lNewValue)
        {
            Ocx.SetDataLongM(nIndex, lNewValue);
        }

        public virtual void SetDataFloatM(short nIndex, float fNewValue)
        {
            Ocx.SetDataFloatM(nIndex, fNewValue);
        }

        /// <summary>
        /// This class declares no Refresh, so calling Refresh on it runs Control.Refresh and only
        /// repaints; AsyncRefresh is the member that passes the call on to the control.
        /// </summary>
        public virtual void AsyncRefresh()
        {
            Ocx.AsyncRefresh();
        }

        /// <summary>
        /// Invokes Complete with the given sender and arguments; nothing happens when there are no
        /// subscribers.
        /// </summary>
        internal void RaiseOnComplete(object sender, _DAsabtcpEvents_CompleteEvent e)
        {
            if (Complete != null)
            {
                Complete(sender, e);
            }
        }

        /// <summary>
        /// Same pattern as RaiseOnComplete, for UnsolicitedMessage.
        /// </summary>
        internal void RaiseOnUnsolicitedMessage(object sender, _DAsabtcpEvents_UnsolicitedMessageEvent e)
        {
            if (UnsolicitedMessage != null)
            {
                UnsolicitedMessage(sender, e);
            }
        }
    }

    /// <summary>
    /// Result code of a finished transaction for Complete handlers; the public field is set by the
    /// constructor and stays writable.
    /// </summary>
    public class _DAsabtcpEvents_CompleteEvent
    {
        public short nResult;

        public _DAsabtcpEvents_CompleteEvent(short nResult)
        {
            this.nResult = nResult;
        }
    }

    /// <summary>
    /// Arguments of UnsolicitedMessage, stored in public fields exactly as passed to the
    /// constructor.
    /// </summary>
    public class _DAsabtcpEvents_UnsolicitedMessageEvent
    {
        public string szSenderNodeAddress;

        public string szSlaveAddress;

        public short nSlaveMemQty;

        public _DAsabtcpEvents_UnsolicitedMessageEvent(string szSenderNodeAddress, string szSlaveAddress, short nSlaveMemQty)
        {
            this.szSenderNodeAddress = szSenderNodeAddress;
            this.szSlaveAddress = szSlaveAddress;
            this.nSlaveMemQty = nSlaveMemQty;
        }
    }
}
