/*
 * Turns callbacks from the ASMBTCP COM event interface into .NET events: the sink class receives
 * Complete and UnsolicitedMessage, wraps each parameter in an argument object and passes it to the
 * owning AxASMBTCP's Raise methods, with that control as sender. The delegates give the matching
 * handler signatures.
 */
#pragma warning disable 1591

namespace AxASMBTCPLib
{
    
    
    public class _DASMBTCPEvents_CompleteEvent
    {
        
        public short nResult;
        
        public _DASMBTCPEvents_CompleteEvent(short nResult)
        {
            this.nResult = nResult;
        }
    }
    
    public class _DASMBTCPEvents_UnsolicitedMessageEvent
    {
        
        public string szSenderNodeAddress;
        
        public _DASMBTCPEvents_UnsolicitedMessageEvent(string szSenderNodeAddress)
        {
            this.szSenderNodeAddress = szSenderNodeAddress;
        }
    }
    
    /// <summary>
    /// ClassInterfaceType.None generates no class interface for COM, so COM reaches this object
    /// only through _DASMBTCPEvents.
    /// </summary>
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public class AxASMBTCPEventMulticaster : ASMBTCPLib._DASMBTCPEvents
    {
        
        /// <summary>
        /// Set once in the constructor and used by both callbacks, so a null parent makes each
        /// callback throw.
        /// </summary>
        private AxASMBTCP parent;
        
        public AxASMBTCPEventMulticaster(AxASMBTCP parent)
        {
            this.parent = parent;
        }
        
        public virtual void Complete(short nResult)
        {
            _DASMBTCPEvents_CompleteEvent e = new _DASMBTCPEvents_CompleteEvent(nResult);
            parent.RaiseOnComplete(parent, e);
        }
        
        public virtual void UnsolicitedMessage(string szSenderNodeAddress)
        {
            _DASMBTCPEvents_UnsolicitedMessageEvent e = new _DASMBTCPEvents_UnsolicitedMessageEvent(szSenderNodeAddress);
            parent.RaiseOnUnsolicitedMessage(parent, e);
        }
    }
    public delegate void _DASMBTCPEvents_CompleteEventHandler(object sender, _DASMBTCPEvents_CompleteEvent e);
    public delegate void _DASMBTCPEvents_UnsolicitedMessageEventHandler(object sender, _DASMBTCPEvents_UnsolicitedMessageEvent e);
}
#pragma warning restore 1591
