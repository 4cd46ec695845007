/*
 * Declares the .NET interop view of the ASABTCP control. Asabtcp joins the dispatch interface
 * _DAsabtcp with the event interface _DAsabtcpEvents_Event, and its CoClass attribute makes new
 * Asabtcp() in C# create an AsabtcpClass. The ComEventInterface attribute names
 * _DAsabtcpEvents_EventProvider as the type that carries += and -= on those events into its add_
 * and remove_ methods. The provider's finalizer also detaches any sinks that are still connected.
 */
namespace RalraNix
{
    using System;
    using System.Runtime.InteropServices;

    /// <summary>
    /// The coclass interface: the dispatch interface together with the control's events.
    /// </summary>
    [ComImport]
    [Guid("8657A306-CA03-11D4-80DA-0050DA2CCA1A")]
    [CoClass(typeof(AsabtcpClass))]
    public interface Asabtcp : _DAsabtcp, _DAsabtcpEvents_Event
    {
    }

    /// <summary>
    /// The .NET view of _DAsabtcpEvents; on a COM object the provider connects the handlers.
    /// </summary>
    [ComEventInterface(typeof(_DAsabtcpEvents), typeof(_DAsabtcpEvents_EventProvider))]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [ComVisible(false)]
    public interface _DAsabtcpEvents_Event
    {
        event _DAsabtcpEvents_CompleteEventHandler Complete;

        event _DAsabtcpEvents_UnsolicitedMessageEventHandler UnsolicitedMessage;
    }

    public partial class AsabtcpClass
    {
        // Properties (bound by name, see _DAsabtcp)
        public virtual extern string NodeAddress { get; set; }

        /// <summary>
        /// Like every member of this class, this property is extern with no body; the runtime
        /// supplies the call into the COM object.
        /// </summary>
        public virtual extern short TimeoutConnect { get; set; }

        public virtual extern short TimeoutTrans { get; set; }

        public virtual extern enumFunction Function { get; set; }

        public virtual extern string MemStart { get; set; }

        public virtual extern short MemQty { get; set; }

        public virtual extern string MemType { get; set; }

        public virtual extern bool Busy { get; }

        public virtual extern event _DAsabtcpEvents_CompleteEventHandler Complete;

        public virtual extern event _DAsabtcpEvents_UnsolicitedMessageEventHandler UnsolicitedMessage;
    }

    internal sealed partial class _DAsabtcpEvents_EventProvider
    {
        /// <summary>
        /// Explicit implementation, so these events are reachable only through
        /// _DAsabtcpEvents_Event; adding or removing a handler hands the same delegate to
        /// add_Complete or remove_Complete.
        /// </summary>
        event _DAsabtcpEvents_CompleteEventHandler _DAsabtcpEvents_Event.Complete
        {
            add { add_Complete(value); }
            remove { remove_Complete(value); }
        }

        event _DAsabtcpEvents_UnsolicitedMessageEventHandler _DAsabtcpEvents_Event.UnsolicitedMessage
        {
            add { add_UnsolicitedMessage(value); }
            remove { remove_UnsolicitedMessage(value); }
        }

        /// <summary>
        /// The teardown Dispose runs: detaches every sink still advised and releases the
        /// connection point.
        /// </summary>
        ~_DAsabtcpEvents_EventProvider()
        {
            // Holds the lock on the provider itself for the whole teardown.
            System.Threading.Monitor.Enter(this);
            // Any exception from Unadvise or ReleaseComObject is swallowed by the empty catch, so
            // none escapes the finalizer, and the finally block always releases the lock.
            try
            {
                // A null connection point means there is nothing to tear down; nulling both fields
                // below makes any later run skip the body.
                if (m_ConnectionPoint != null)
                {
                    foreach (_DAsabtcpEvents_SinkHelper sink in m_aEventSinkHelpers)
                    {
                        // Each sink is unadvised by the cookie it was given when it was advised,
                        // which stops the connection point from calling it.
                        m_ConnectionPoint.Unadvise(sink.m_dwCookie);
                    }
                    Marshal.ReleaseComObject(m_ConnectionPoint);
                    m_ConnectionPoint = null;
                    m_aEventSinkHelpers = null;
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
    }
}
