/*
 * Signature for handlers of unsolicited messages, which receive the sender and slave details.
 */
namespace AxASGESRTPLib
{
    public delegate void _DAsgesrtpEvents_UnsolicitedMessageEventHandler(object sender, _DAsgesrtpEvents_UnsolicitedMessageEvent e);
}
