/*
 * Wraps the GE SRTP comm control for Windows Forms: every public property and method forwards to
 * the private Ocx property. On first use, Ocx takes the control AxHost hosts, or else creates one
 * from the ProgId, and joins the control's Complete and UnsolicitedMessage COM events to a
 * multicaster built around this wrapper. The internal RaiseOn methods re-raise those events as
 * this class's own events, using the argument classes declared at the end of the file. All members
 * share the one control held in ocx, so values set through NodeAddress, Function, MemStart, MemQty
 * and the data setters stay on the control that Refresh then acts on.
 */
namespace AxASGESRTPLib
{
    using System;
    using System.Windows.Forms;

    /// <summary>
    /// Windows Forms wrapper of the GE SRTP comm control. It reaches the control only through the
    /// interop interface ASGESRTPLib.Asgesrtp: the control AxHost hosts, where AxHost hosts one, else the object
    /// CreateObject makes from the ProgId, so that a stand-in plugs in where no control is installed.
    /// </summary>
    [AxHost.Clsid("{b4cac32c-f3bb-414e-9149-824e445e6659}")]
    public class AxAsgesrtp : AxHost
    {
        /// <summary>
        /// The ProgId asked for when AxHost hosts no control.
        /// </summary>
        public const string ProgId = "ASGESRTP.AsgesrtpCtrl.1";

        /// <summary>
        /// Null until the first member access; it is then set once in Ocx and never replaced or
        /// cleared for the life of the wrapper.
        /// </summary>
        private ASGESRTPLib.Asgesrtp ocx;

        /// <summary>
        /// Created in the same step as ocx and never replaced; the control's event delegates point
        /// at its methods.
        /// </summary>
        private AxAsgesrtpEventMulticaster eventMulticaster;

        /// <summary>
        /// Hands AxHost the control's CLSID without braces, the same value as the Clsid attribute
        /// on the class.
        /// </summary>
        public AxAsgesrtp() : base("b4cac32c-f3bb-414e-9149-824e445e6659")
        {
        }

        /// <summary>
        /// Raised through RaiseOnComplete; the argument carries the control's result code in
        /// nResult.
        /// </summary>
        public event _DAsgesrtpEvents_CompleteEventHandler Complete;

        public event _DAsgesrtpEvents_UnsolicitedMessageEventHandler UnsolicitedMessage;

        /// <summary>
        /// The control, made on first use; its events are joined to the multicaster then.
        /// </summary>
        private ASGESRTPLib.Asgesrtp Ocx
        {
            get
            {
                // The body runs only while ocx is null, so the control is found or created, and
                // its events subscribed, once per wrapper.
                if (ocx == null)
                {
                    object control = GetOcx();
                    // When AxHost has no control to give, the object is made from the ProgId, with
                    // an empty server name, meaning the local machine.
                    if (control == null)
                    {
                        control = Microsoft.VisualBasic.Interaction.CreateObject(ProgId, "");
                    }
                    // The cast throws InvalidCastException if the object does not implement the
                    // interop interface; because ocx is assigned only after the cast succeeds, a
                    // failed cast leaves ocx null and the next access tries again.
                    ocx = (ASGESRTPLib.Asgesrtp)control;
                    eventMulticaster = new AxAsgesrtpEventMulticaster(this);
                    ocx.Complete += new ASGESRTPLib._DAsgesrtpEvents_CompleteEventHandler(eventMulticaster.Complete);
                    ocx.UnsolicitedMessage += new ASGESRTPLib._DAsgesrtpEvents_UnsolicitedMessageEventHandler(eventMulticaster.UnsolicitedMessage);
                }
                return ocx;
            }
        }

        public virtual string NodeAddress
        {
            // Every getter and setter goes through Ocx, so even reading a property creates the
            // control and subscribes its events if that has not happened yet.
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

        public virtual ASGESRTPLib.enumAsgesrtpFunction Function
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

        /// <summary>
        /// ResultString and Busy have no setter here, so the wrapper only reads them from the
        /// control.
        /// </summary>
        public virtual string ResultString
        {
            get { return Ocx.ResultString; }
        }

        public virtual bool Busy
        {
            get { return Ocx.Busy; }
        }

        /// <summary>
        /// The data accessors pass the index and value to the control unchanged and do no range
        /// checking of their own.
        /// </summary>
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
        /// Starts the control's transaction (hides Control.Refresh, which would only repaint).
        /// </summary>
        public new virtual void Refresh()
        {
            Ocx.Refresh();
        }

        /// <summary>
        /// Invokes Complete with the sender and arguments as given; when nothing is subscribed, the
        /// call does nothing.
        /// </summary>
        internal void RaiseOnComplete(object sender, _DAsgesrtpEvents_CompleteEvent e)
        {
            if (Complete != null)
            {
                Complete(sender, e);
            }
        }

        /// <summary>
        /// Same pattern as RaiseOnComplete, for UnsolicitedMessage.
        /// </summary>
        internal void RaiseOnUnsolicitedMessage(object sender, _DAsgesrtpEvents_UnsolicitedMessageEvent e)
        {
            if (UnsolicitedMessage != null)
            {
                UnsolicitedMessage(sender, e);
            }
        }
    }

    /// <summary>
    /// Carries the result code of a finished transaction to Complete handlers; the constructor sets
    /// the public field, which stays writable afterwards.
    /// </summary>
    public class _DAsgesrtpEvents_CompleteEvent
    {
        public short nResult;

        public _DAsgesrtpEvents_CompleteEvent(short nResult)
        {
            this.nResult = nResult;
        }
    }

    /// <summary>
    /// Arguments of UnsolicitedMessage: the sender node, slave address and slave memory quantity,
    /// stored in public fields exactly as passed to the constructor.
    /// </summary>
    public class _DAsgesrtpEvents_UnsolicitedMessageEvent
    {
        public string szSenderNodeAddress;

        public string szSlaveAddress;

        public short nSlaveMemQty;

        public _DAsgesrtpEvents_UnsolicitedMessageEvent(string szSenderNodeAddress, string szSlaveAddress, short nSlaveMemQty)
        {
            this.szSenderNodeAddress = szSenderNodeAddress;
            this.szSlaveAddress = szSlaveAddress;
            this.nSlaveMemQty = nSlaveMemQty;
        }
    }
}
