// Stand-in for the payment client control's COM type library (DSICLIENTXLib), which cannot be
// had here: there is no COM and no control. It holds only the members dsiWrapper calls. Server
// configuration, address lookup and pings do real DNS and TCP work; a transaction is checked and
// answered locally and nothing is sent to a payment server.
namespace DSICLIENTXLib
{
    using System;
    using System.Collections.Generic;
    using System.Linq;
    using System.Net;
    using System.Net.Sockets;
    using System.Xml;
    using System.Xml.Linq;

    /// <summary>
    /// Replies to every call with an RStream XML string whose CmdStatus is Success or Error.
    /// ServerIPConfig resolves each semicolon-separated host to its first IPv4 address and replaces
    /// the stored list. PingStoredServerList and transactions use that list, so ServerIPConfig must
    /// succeed before any transaction can. A transaction checks that the command parses as XML,
    /// that a server list exists and that CancelRequest was not called since the last transaction.
    /// It then echoes the first TranCode and Amount elements. Pings open a TCP connection and wait
    /// up to the connect timeout, in seconds.
    /// </summary>
    public interface DSICLientX
    {
        void CancelRequest();

        string ProcessTransaction(string XMLCommand, short ProcessControl, string ClientServerPassword, string UserTraceData);

        string ProcessCanadianTransaction(string XMLCommand, short ProcessControl, string ClientServerPassword, string UserTraceData);

        string ServerIPConfig(string HostList, short ProcessControl);

        string PingServer(string IpAddress, string IpPort, short ProcessControl);

        short SetResponseTimeout(short Timeout);

        short SetConnectTimeout(short Timeout);

        string PingStoredServerList(string IpPort, short ProcessControl);

        string GetIPAddressFromHostName(string HostName, short ProcessControl);
    }

    public class DSICLientXClass : DSICLientX
    {
        private List<string> servers = new List<string>();

        private short connectTimeout = 10;

        private short responseTimeout = 60;

        private bool cancelled;

        public void CancelRequest()
        {
            this.cancelled = true;
        }

        public string ProcessTransaction(string XMLCommand, short ProcessControl, string ClientServerPassword, string UserTraceData)
        {
            return this.Process(XMLCommand, "Processed by ");
        }

        public string ProcessCanadianTransaction(string XMLCommand, short ProcessControl, string ClientServerPassword, string UserTraceData)
        {
            return this.Process(XMLCommand, "Canadian transaction processed by ");
        }

        private string Process(string XMLCommand, string processedBy)
        {
            bool wasCancelled = this.cancelled;
            this.cancelled = false;
            XDocument command;
            try
            {
                command = XDocument.Parse(XMLCommand);
            }
            catch (XmlException ex)
            {
                return Reply(false, "Command is not well-formed XML: " + ex.Message);
            }
            if (this.servers.Count == 0)
            {
                return Reply(false, "No server list is configured");
            }
            if (wasCancelled)
            {
                return Reply(false, "Request cancelled");
            }
            XElement[] echoed = new[] { "TranCode", "Amount" }
                .Select(name => command.Descendants(name).FirstOrDefault())
                .Where(element => element != null)
                .ToArray();
            return Reply(true, processedBy + this.servers[0], new XElement("TranResponse", echoed));
        }

        public string ServerIPConfig(string HostList, short ProcessControl)
        {
            this.servers = (HostList ?? string.Empty).Split(';')
                .Select(host => Resolve(host.Trim()))
                .Where(address => address != null)
                .ToList();
            return Reply(this.servers.Count > 0, this.servers.Count > 0 ? string.Join(";", this.servers) : "No host in the list resolves");
        }

        public string GetIPAddressFromHostName(string HostName, short ProcessControl)
        {
            string address = Resolve(HostName);
            return Reply(address != null, address ?? "Host name does not resolve: " + HostName);
        }

        public string PingServer(string IpAddress, string IpPort, short ProcessControl)
        {
            bool answered = Ping(IpAddress, IpPort);
            return Reply(answered, IpAddress + ":" + IpPort + (answered ? " answered" : " did not answer"));
        }

        public string PingStoredServerList(string IpPort, short ProcessControl)
        {
            var results = this.servers.Select(address => new { address, answered = Ping(address, IpPort) }).ToList();
            return Reply(results.Any(r => r.answered), string.Join(";", results.Select(r => r.address + (r.answered ? " Success" : " Error"))));
        }

        public short SetConnectTimeout(short Timeout)
        {
            if (Timeout > 0)
            {
                this.connectTimeout = Timeout;
            }
            return this.connectTimeout;
        }

        public short SetResponseTimeout(short Timeout)
        {
            if (Timeout > 0)
            {
                this.responseTimeout = Timeout;
            }
            return this.responseTimeout;
        }

        private bool Ping(string address, string port)
        {
            try
            {
                using (var client = new TcpClient())
                {
                    return client.ConnectAsync(address, int.Parse(port)).Wait(this.connectTimeout * 1000) && client.Connected;
                }
            }
            catch (Exception)
            {
                return false;
            }
        }

        private static string Resolve(string host)
        {
            if (string.IsNullOrEmpty(host))
            {
                return null;
            }
            try
            {
                IPAddress address = Dns.GetHostAddresses(host).FirstOrDefault(a => a.AddressFamily == AddressFamily.InterNetwork);
                return address == null ? null : address.ToString();
            }
            catch (SocketException)
            {
                return null;
            }
        }

        private static string Reply(bool success, string text, params XElement[] more)
        {
            return new XElement("RStream",
                new XElement("CmdResponse",
                    new XElement("CmdStatus", success ? "Success" : "Error"),
                    new XElement("TextResponse", text)),
                more).ToString(SaveOptions.DisableFormatting);
        }
    }
}
