/*
 * Signature for handlers that receive a completion result wrapped in
 * _DAsgesrtpEvents_CompleteEvent.
 */
namespace AxASGESRTPLib
{
    public delegate void _DAsgesrtpEvents_CompleteEventHandler(object sender, _DAsgesrtpEvents_CompleteEvent e);
}
