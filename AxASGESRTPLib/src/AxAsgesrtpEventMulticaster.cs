/*
 * Receives event callbacks through the _DAsgesrtpEvents interface and forwards each one to the
 * owning AxAsgesrtp, after wrapping the callback arguments in an event-argument object.
 */
using System.Runtime.InteropServices;

namespace AxASGESRTPLib
{
    [ClassInterface(ClassInterfaceType.None)]
    public class AxAsgesrtpEventMulticaster : ASGESRTPLib._DAsgesrtpEvents
    {
        /// <summary>
        /// Set once by the constructor and used by both callbacks.
        /// </summary>
        private AxAsgesrtp parent;

        public AxAsgesrtpEventMulticaster(AxAsgesrtp parent)
        {
            this.parent = parent;
        }

        public virtual void Complete(short nResult)
        {
            _DAsgesrtpEvents_CompleteEvent eventArgs = new _DAsgesrtpEvents_CompleteEvent(nResult);
            // The parent control, not this forwarder, is passed as sender, so handlers see the
            // control itself.
            this.parent.RaiseOnComplete(this.parent, eventArgs);
        }

        public virtual void UnsolicitedMessage(string szSenderNodeAddress, string szSlaveAddress, short nSlaveMemQty)
        {
            _DAsgesrtpEvents_UnsolicitedMessageEvent eventArgs = new _DAsgesrtpEvents_UnsolicitedMessageEvent(szSenderNodeAddress, szSlaveAddress, nSlaveMemQty);
            this.parent.RaiseOnUnsolicitedMessage(this.parent, eventArgs);
        }
    }
}
