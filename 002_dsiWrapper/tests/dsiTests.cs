/*
 * Drives a dsi instance through its ITransactionClient interface and checks the XML strings it
 * returns by parsing them with LINQ to XML. Reply picks out the CmdResponse element, whose
 * CmdStatus reads Success or Error and whose TextResponse carries the detail. Each test makes its
 * own instance. The transaction tests call ServerIPConfig first, since an instance with no
 * configured server is expected to fail a transaction. The ping test opens a loopback listener on
 * a port the system picks and stops it in finally, so later pings find nothing listening.
 */
namespace dsiWrapper.Tests
{
    using System.Net;
    using System.Net.Sockets;
    using System.Xml.Linq;
    using Xunit;

    /// <summary>
    /// Each job through dsi as a COM caller sees it, by its ITransactionClient interface.
    /// </summary>
    public class dsiTests
    {
        private const string Sale = "<TStream><Transaction><TranCode>Sale</TranCode><Amount><Purchase>12.50</Purchase></Amount></Transaction></TStream>";

        /// <summary>
        /// Element gives null when the root has no CmdResponse child, so the caller's next Element
        /// call throws NullReferenceException instead of failing an Assert.
        /// </summary>
        private static XElement Reply(string rstream)
        {
            return XElement.Parse(rstream).Element("CmdResponse");
        }

        [Fact]
        public void ServerConfigurationThenPingAndAddressLookup()
        {
            dsi.ITransactionClient client = new dsi();
            var listener = new TcpListener(IPAddress.Loopback, 0);
            listener.Start();
            string port = ((IPEndPoint)listener.LocalEndpoint).Port.ToString();
            try
            {
                // localhost is expected to resolve to the IPv4 loopback address, and the resolved
                // address comes back as the text.
                Assert.Equal("127.0.0.1", (string)Reply(client.ServerIPConfig("localhost", 0)).Element("TextResponse"));
                Assert.Equal("127.0.0.1", (string)Reply(client.GetIpAddressFromHostName("localhost", 0)).Element("TextResponse"));
                Assert.Equal("Success", (string)Reply(client.PingServer("127.0.0.1", port, 0)).Element("CmdStatus"));
                // Uses the list stored by ServerIPConfig above, which holds only the loopback
                // address here, and pings it on the listener's port.
                Assert.Equal("Success", (string)Reply(client.PingStoredServerList(port, 0)).Element("CmdStatus"));
            }
            finally
            {
                listener.Stop();
            }
            // This runs after finally has stopped the listener, so nothing answers on that port
            // and the same ping is expected to give Error.
            Assert.Equal("Error", (string)Reply(client.PingServer("127.0.0.1", port, 0)).Element("CmdStatus"));
        }

        [Fact]
        public void TimeoutsReturnTheValueInForce()
        {
            dsi.ITransactionClient client = new dsi();
            // Each setter returns the timeout now in force. With a positive argument that is the
            // argument itself.
            Assert.Equal(5, client.SetConnectTimeout(5));
            Assert.Equal(30, client.SetResponseTimeout(30));
        }

        [Fact]
        public void TransactionGoesToTheConfiguredServerOfThatInstance()
        {
            dsi.ITransactionClient client = new dsi();
            client.ServerIPConfig("localhost", 0);

            XElement reply = XElement.Parse(client.ProcessTransaction(Sale, 0, "", ""));
            Assert.Equal("Success", (string)reply.Element("CmdResponse").Element("CmdStatus"));
            // The reply root also holds a TranResponse that echoes the command's TranCode, so a
            // Sale comes back as Sale.
            Assert.Equal("Sale", (string)reply.Element("TranResponse").Element("TranCode"));
            XElement canadian = Reply(client.ProcessCanadianTransaction(Sale, 0, "", ""));
            Assert.Equal("Success", (string)canadian.Element("CmdStatus"));
            // The text ends with the first configured server, which is the address that localhost
            // resolved to.
            Assert.Equal("Canadian transaction processed by 127.0.0.1", (string)canadian.Element("TextResponse"));
            // Each wrapper owns its own control, so another instance has no server list.
            Assert.Equal("Error", (string)Reply(new dsi().ProcessTransaction(Sale, 0, "", "")).Element("CmdStatus"));
        }

        [Fact]
        public void CancelledTransactionFails()
        {
            dsi.ITransactionClient client = new dsi();
            client.ServerIPConfig("localhost", 0);
            client.CancelRequest();
            // CancelRequest before the call is expected to make this transaction fail even though
            // a server is configured.
            Assert.Equal("Error", (string)Reply(client.ProcessTransaction(Sale, 0, "", "")).Element("CmdStatus"));
        }
    }
}
