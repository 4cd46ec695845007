namespace AxASMBTCPLib
{
    using System;
    using System.Windows.Forms;

    /// <summary>
    /// Windows Forms wrapper of the Modbus TCP comm control. It reaches the control only through the
    /// interop interface ASMBTCPLib.ASMBTCP: the control AxHost hosts, where AxHost hosts one, else the object
    /// CreateObject makes from the ProgId, so that a stand-in plugs in where no control is installed.
    /// </summary>
    [AxHost.Clsid("{39323226-249e-11d3-9a83-00609778fe53}")]
    public class AxASMBTCP : AxHost
    {
        /// <summary>
        /// The ProgId asked for when AxHost hosts no control.
        /// </summary>
        public const string ProgId = "ASMBTCP.ASMBTCPCtrl.1";

        private ASMBTCPLib.ASMBTCP ocx;

        private AxASMBTCPEventMulticaster eventMulticaster;

        public AxASMBTCP() : base("39323226-249e-11d3-9a83-00609778fe53")
        {
        }

        public event _DASMBTCPEvents_CompleteEventHandler Complete;

        public event _DASMBTCPEvents_UnsolicitedMessageEventHandler UnsolicitedMessage;

        /// <summary>
        /// The control, made on first use; its events are joined to the multicaster then.
        /// </summary>
        private ASMBTCPLib.ASMBTCP Ocx
        {
            get
            {
                if (ocx == null)
                {
                    object control = GetOcx();
                    if (control == null)
                    {
                        control = Microsoft.VisualBasic.Interaction.CreateObject(ProgId, "");
                    }
                    ocx = (ASMBTCPLib.ASMBTCP)control;
                    eventMulticaster = new AxASMBTCPEventMulticaster(this);
                    ocx.Complete += new ASMBTCPLib._DASMBTCPEvents_CompleteEventHandler(eventMulticaster.Complete);
                    ocx.UnsolicitedMessage += new ASMBTCPLib._DASMBTCPEvents_UnsolicitedMessageEventHandler(eventMulticaster.UnsolicitedMessage);
                }
                return ocx;
            }
        }

        public virtual string NodeAddress
        {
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

        public virtual ASMBTCPLib.enumAsmbtcpFunction Function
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

        public virtual ASMBTCPLib.enumAsmbtcpAddressType AddressType
        {
            get { return Ocx.AddressType; }
            set { Ocx.AddressType = value; }
        }

        public virtual bool Busy
        {
            get { return Ocx.Busy; }
        }

        public virtual short GetDataWordM(short nIndex)
        {
            return Ocx.GetDataWordM(nIndex);
        }

        public virtual void SetDataBitM(short nIndex, bool bNewValue)
        {
            Ocx.SetDataBitM(nIndex, bNewValue);
        }

        public virtual void SetDataWordM(short nIndex, short nNewValue)
        {
            Ocx.SetDataWordM(nIndex, nNewValue);
        }

        /// <summary>
        /// Starts the control's transaction (hides Control.Refresh, which would only repaint).
        /// </summary>
        public new virtual void Refresh()
        {
            Ocx.Refresh();
        }

        internal void RaiseOnComplete(object sender, _DASMBTCPEvents_CompleteEvent e)
        {
            if (Complete != null)
            {
                Complete(sender, e);
            }
        }

        internal void RaiseOnUnsolicitedMessage(object sender, _DASMBTCPEvents_UnsolicitedMessageEvent e)
        {
            if (UnsolicitedMessage != null)
            {
                UnsolicitedMessage(sender, e);
            }
        }
    }
}
