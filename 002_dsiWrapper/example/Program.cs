// Walks through every dsi call once, against a port on this machine that it opens itself.
namespace dsiExample
{
    using System;
    using System.Net;
    using System.Net.Sockets;
    using dsiWrapper;

    public static class Program
    {
        public static void Main()
        {
            // Port 0 lets the system pick a free loopback port. Reading LocalEndpoint after Start
            // gives the chosen port, so the pings below find a listener.
            var listener = new TcpListener(IPAddress.Loopback, 0);
            listener.Start();
            string port = ((IPEndPoint)listener.LocalEndpoint).Port.ToString();
            const string sale = "<TStream><Transaction><TranCode>Sale</TranCode><Amount><Purchase>12.50</Purchase></Amount></Transaction></TStream>";

            var client = new dsi();
            // Configuring the server list comes before the transactions because, as the tests
            // expect, an instance with no server list answers a transaction with Error.
            Console.WriteLine("ServerIPConfig:             " + client.ServerIPConfig("localhost", 0));
            Console.WriteLine("GetIpAddressFromHostName:   " + client.GetIpAddressFromHostName("localhost", 0));
            Console.WriteLine("SetConnectTimeout(5):       " + client.SetConnectTimeout(5));
            Console.WriteLine("SetResponseTimeout(30):     " + client.SetResponseTimeout(30));
            Console.WriteLine("PingServer:                 " + client.PingServer("127.0.0.1", port, 0));
            Console.WriteLine("PingStoredServerList:       " + client.PingStoredServerList(port, 0));
            Console.WriteLine("ProcessTransaction:         " + client.ProcessTransaction(sale, 0, "", ""));
            Console.WriteLine("ProcessCanadianTransaction: " + client.ProcessCanadianTransaction(sale, 0, "", ""));
            // After a cancel, the tests expect the next transaction to report Error, and the
            // following line prints that reply.
            client.CancelRequest();
            Console.WriteLine("After CancelRequest:        " + client.ProcessTransaction(sale, 0, "", ""));
            // Stopping only after the last call keeps the port open for both pings.
            listener.Stop();
        }
    }
}
