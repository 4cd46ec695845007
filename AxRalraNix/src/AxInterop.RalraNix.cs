/*
 * Turns COM event callbacks into .NET events on the owning AxAsabtcp wrapper. Each callback packs
 * its arguments into an event object and calls the parent's matching Raise method. The delegates
 * set the handler signatures.
 */
namespace AxRalraNix
{
	using System.Windows.Forms;
	using System.Runtime.InteropServices;

    /// <summary>
    /// No class interface is generated, so COM sees only the implemented events interface.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    public class AxAsabtcpEventMulticaster : RalraNix._DAsabtcpEvents
    {
        private AxAsabtcp parent;
        public AxAsabtcpEventMulticaster(AxAsabtcp parent)
        {
            this.parent = parent;
        }

        public virtual void Complete(short nResult)
        {
            _DAsabtcpEvents_CompleteEvent c = new _DAsabtcpEvents_CompleteEvent(nResult);
            // The parent is passed as sender, so handlers see the owning control rather than this
            // sink.
            parent.RaiseOnComplete(parent, c);
        }

        public virtual void UnsolicitedMessage(string szSenderNodeAddress, string szSlaveAddress, short nSlaveMemQty)
        {
            _DAsabtcpEvents_UnsolicitedMessageEvent c = new _DAsabtcpEvents_UnsolicitedMessageEvent(szSenderNodeAddress, szSlaveAddress, nSlaveMemQty);
            parent.RaiseOnUnsolicitedMessage(parent, c);
        }
    }

    public delegate void _DAsabtcpEvents_CompleteEventHandler(object sender, _DAsabtcpEvents_CompleteEvent e);

    public delegate void _DAsabtcpEvents_UnsolicitedMessageEventHandler(object sender, _DAsabtcpEvents_UnsolicitedMessageEvent e);
}
