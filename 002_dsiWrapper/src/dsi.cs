/*
 * Exposes a COM-visible class that forwards each call unchanged to one DSICLientX object from the
 * DSICLIENTXLib interop library and returns its result as is. That object is created in the
 * constructor, so every call on one wrapper reaches the same client and shares its state, such as
 * timeouts set through SetResponseTimeout or SetConnectTimeout. COM callers bind to the methods
 * through ITransactionClient by dispatch id, and the event is declared through the nested __dsi
 * source interface.
 */
namespace dsiWrapper
{
    using System;
    using System.Runtime.InteropServices;
    using Microsoft.VisualBasic;
    using DSICLIENTXLib;

    /// <summary>
    /// With ClassInterfaceType.None no class interface is generated, so COM clients reach the
    /// methods only through ITransactionClient; "dsi+__dsi" is the runtime name of the nested event
    /// interface.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    [ComSourceInterfaces("dsiWrapper.dsi+__dsi")]
    [Guid("2e7b5f8d-6240-42d0-a779-c018a96df777")]
    [ComClass("2e7b5f8d-6240-42d0-a779-c018a96df777", "7332696a-11e5-442f-9c25-c45c5a7bbfd8", "99179c91-9587-4619-93a1-b5ce821f047b")]
    public class dsi : dsi.ITransactionClient
    {

        /// <summary>
        /// These three ids repeat the values in the Guid and ComClass attributes and must stay
        /// equal to them.
        /// </summary>
        public const string ClassId = "2e7b5f8d-6240-42d0-a779-c018a96df777";

        public const string InterfaceId = "7332696a-11e5-442f-9c25-c45c5a7bbfd8";

        public const string EventsId = "99179c91-9587-4619-93a1-b5ce821f047b";

        /// <summary>
        /// A public field, so callers can replace the client; each forwarding method reads it at
        /// call time.
        /// </summary>
        public DSICLientX dsiClient;

        public dsi()
        {
            // Created once per wrapper; every method below uses this instance.
            this.dsiClient = new DSICLientXClass();
        }

        /// <summary>
        /// The event's name and signature match __dsi.EventResponse, which COM uses to route the
        /// event to sinks.
        /// </summary>
        public delegate void EventResponseEventHandler(string RStream);

        public event EventResponseEventHandler EventResponse;

        [Guid("99179c91-9587-4619-93a1-b5ce821f047b")]
        [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
        [ComVisible(true)]
        public interface __dsi
        {

            /// <summary>
            /// This DispId 1 is separate from DispId 1 in ITransactionClient; each interface
            /// numbers its own members.
            /// </summary>
            [DispId(1)]
            void EventResponse(string RStream);
        }

        [Guid("7332696a-11e5-442f-9c25-c45c5a7bbfd8")]
        [ComVisible(true)]
        public interface ITransactionClient
        {

            /// <summary>
            /// Late-bound clients call by these ids, so renumbering breaks callers that bind by id.
            /// </summary>
            [DispId(1)]
            void CancelRequest();

            [DispId(2)]
            string ProcessTransaction(string XMLCommand, short ProcessControl, string ClientServerPassword, string UserTraceData);

            [DispId(3)]
            string ProcessCanadianTransaction(string XMLCommand, short ProcessControl, string ClientServerPassword, string UserTraceData);

            [DispId(4)]
            string ServerIPConfig(string HostList, short ProcessControl);

            [DispId(5)]
            string PingServer(string IpAddress, string IpPort, short ProcessControl);

            [DispId(6)]
            short SetResponseTimeout(short Timeout);

            [DispId(7)]
            short SetConnectTimeout(short Timeout);

            [DispId(8)]
            string PingStoredServerList(string IpPort, short ProcessControl);

            [DispId(9)]
            string GetIpAddressFromHostName(string HostName, short ProcessControl);
        }

        public void CancelRequest()
        {
            this.dsiClient.CancelRequest();
        }

        public string ProcessTransaction(string XMLCommand, short ProcessControl, string ClientServerPassword, string UserTraceData)
        {
            // All four arguments pass through untouched, with no checks, so null or empty strings
            // reach the client as given.
            return this.dsiClient.ProcessTransaction(XMLCommand, ProcessControl, ClientServerPassword, UserTraceData);
        }

        public string ProcessCanadianTransaction(string XMLCommand, short ProcessControl, string ClientServerPassword, string UserTraceData)
        {
            return this.dsiClient.ProcessCanadianTransaction(XMLCommand, ProcessControl, ClientServerPassword, UserTraceData);
        }

        public string ServerIPConfig(string HostList, short ProcessControl)
        {
            return this.dsiClient.ServerIPConfig(HostList, ProcessControl);
        }

        public string PingServer(string IpAddress, string IpPort, short ProcessControl)
        {
            return this.dsiClient.PingServer(IpAddress, IpPort, ProcessControl);
        }

        public short SetResponseTimeout(short Timeout)
        {
            return this.dsiClient.SetResponseTimeout(Timeout);
        }

        public short SetConnectTimeout(short Timeout)
        {
            return this.dsiClient.SetConnectTimeout(Timeout);
        }

        public string PingStoredServerList(string IpPort, short ProcessControl)
        {
            return this.dsiClient.PingStoredServerList(IpPort, ProcessControl);
        }

        public string GetIpAddressFromHostName(string HostName, short ProcessControl)
        {
            // The client spells this method GetIPAddressFromHostName; COM callers see the
            // wrapper's spelling.
            return this.dsiClient.GetIPAddressFromHostName(HostName, ProcessControl);
        }
    }
}
