Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Web.Services.Protocols
Imports System.Xml.Linq
Imports System.Xml.Serialization

''' <summary>
''' Each job of the Auditor client, against the service stand-in.
''' </summary>
Public Class AuditorTests
    Implements IClassFixture(Of ServiceFixture)

    ''' <summary>
    ''' xUnit builds a new instance of this class for every test, so each test gets its own Auditor
    ''' client. The fixture, and the server it started, are shared by all tests in the class.
    ''' </summary>
    Private ReadOnly service As Auditor

    Public Sub New(ByVal fixture As ServiceFixture)
        service = New Auditor With {.Url = fixture.Url}
    End Sub

    <Fact>
    Public Sub CustomerGetsAnAccountNumberAndIsEchoed()
        Dim reply = service.SubmitSendCust(New SendCust With {.sFirstName = "Ann", .sLastName = "Lee", .sRowID = "C7"})
        Assert.Equal("OK", reply.sStatus)
        Assert.False(String.IsNullOrEmpty(reply.sCustAcctNum))
        Assert.Equal("Ann", reply.sFirstName)
        Assert.Equal("Lee", reply.sLastName)
        Assert.Equal("C7", reply.sRowID)
    End Sub

    <Fact>
    Public Sub RxIsStoredAndItsFieldsComeBack()
        Dim filled As New Date(2026, 3, 18)
        Dim reply = service.SubmitSendRx(New SendRx With {.sRx = "RX1001", .sRefill = "2", .sAccount = "1000", .sMasterAccount = "900",
            .sLookupCode = "RX1001-2", .dDate = filled, .dDateSpecified = True, .numPatientResp = 12.5, .numPatientRespSpecified = True})
        Assert.Equal("OK", reply.sStatus)
        Assert.False(String.IsNullOrEmpty(reply.sRowID))
        ' Comparing the two arrays checks them element by element, so this one assert covers all
        ' five string fields in order.
        Assert.Equal({"RX1001", "2", "1000", "900", "RX1001-2"}, {reply.sRx, reply.sRefill, reply.sAccount, reply.sMasterAccount, reply.sLookupCode})
        ' The Specified flags must come back True, or the client would treat the date and amount
        ' as absent.
        Assert.True(reply.dDateSpecified)
        Assert.Equal(filled, reply.dDate)
        Assert.True(reply.numPatientRespSpecified)
        Assert.Equal(12.5, reply.numPatientResp)
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheStoredRx()
        Dim rowID = service.SubmitSendRx(New SendRx With {.sRx = "RX2001"}).sRowID
        Assert.Equal("OK", service.SubmitDeleteRx(New SendRx With {.sRowID = rowID}).sStatus)
        ' Deleting the same row a second time proves the first delete removed it. The service
        ' answers with an ERROR status and a "not found" message, not a fault.
        Dim again = service.SubmitDeleteRx(New SendRx With {.sRowID = rowID})
        Assert.Equal("ERROR", again.sStatus)
        Assert.Contains("not found", again.sMessage)
    End Sub

    <Fact>
    Public Sub ChargeAndPaymentMoveTheBalance()
        ' A fresh account keeps the balance separate from other tests. A charge of 25 followed by
        ' a payment of 10 leaves 25 − 10 = 15.
        Dim account = service.SubmitSendCust(New SendCust With {.sFirstName = "Bo"}).sCustAcctNum
        service.SubmitSendCharge(New SendCharge With {.sAccount = account, .eChargeType = ChargeType.CHARGE, .eChargeTypeSpecified = True, .numAmount = 25, .numAmountSpecified = True})
        Dim reply = service.SubmitSendCharge(New SendCharge With {.sAccount = account, .eChargeType = ChargeType.PAYMENT, .eChargeTypeSpecified = True, .numAmount = 10, .numAmountSpecified = True})
        Assert.Equal("OK", reply.sStatus)
        Assert.True(reply.numBalanceSpecified)
        Assert.Equal(15.0, reply.numBalance)
    End Sub

    <Fact>
    Public Sub DoWorkCompletes()
        ' DoWork returns nothing, so the test passes as long as the call completes without
        ' throwing.
        service.DoWork()
    End Sub

    <Fact>
    Public Sub AsyncSubmitRaisesCompletedWithTheResult()
        Dim e = ServiceFixture.CompleteRx(service, Sub() service.SubmitSendRxAsync(New SendRx With {.sRx = "RX3001"}, "state"))
        ' The user state given to SubmitSendRxAsync comes back unchanged on the completed event's
        ' arguments.
        Assert.Equal("state", e.UserState)
        Assert.Equal("OK", e.Result.sStatus)
        Assert.Equal("RX3001", e.Result.sRx)
    End Sub

    <Fact>
    Public Sub UnspecifiedValuesAreLeftOutAndNothingTravelsAsNil()
        ' numPatientResp is set but its Specified flag stays False, so the serializer leaves it
        ' out. numTotalPrice has its flag set and is written. sLookupCode is Nothing and is
        ' written with xsi:nil="true".
        Dim rx As New SendRx With {.sRx = "RX4001", .numPatientResp = 9, .numTotalPrice = 4, .numTotalPriceSpecified = True}
        Dim text As New StringWriter
        Dim serializer As New XmlSerializer(GetType(SendRx))
        serializer.Serialize(text, rx)
        Dim message = XElement.Parse(text.ToString())
        ' The serialized elements sit in this data-contract namespace, so every element lookup has
        ' to be qualified with it.
        Dim cashRegister As XNamespace = "http://schemas.datacontract.org/2004/07/CashRegister"
        Dim xsi As XNamespace = "http://www.w3.org/2001/XMLSchema-instance"
        Assert.Null(message.Element(cashRegister + "numPatientResp"))
        Assert.Equal("4", message.Element(cashRegister + "numTotalPrice").Value)
        Assert.Equal("true", message.Element(cashRegister + "sLookupCode").Attribute(xsi + "nil").Value)
        Assert.Equal("RX4001", message.Element(cashRegister + "sRx").Value)

        ' The round trip checks that the service also treats the omitted amount and the nil string
        ' as absent.
        Dim reply = service.SubmitSendRx(rx)
        Assert.False(reply.numPatientRespSpecified)
        Assert.Null(reply.sLookupCode)
    End Sub

    <Fact>
    Public Sub ResultRethrowsAFault()
        ' Sending Nothing makes the service fault. The SoapException arrives as e.Error, and
        ' reading e.Result rethrows it wrapped in a TargetInvocationException.
        Dim e = ServiceFixture.CompleteRx(service, Sub() service.SubmitSendRxAsync(Nothing))
        Assert.IsType(Of SoapException)(e.Error)
        Assert.IsType(Of SoapException)(Assert.Throws(Of TargetInvocationException)(Function() e.Result).InnerException)
    End Sub

    <Fact>
    Public Sub ResultRethrowsWhenTheServiceIsUnreachable()
        ' FreePort hands back a port that was just released, so nothing is listening there and the
        ' call fails with a WebException.
        Dim nowhere As New Auditor With {.Url = "http://127.0.0.1:" & ServiceFixture.FreePort() & "/"}
        Dim e = ServiceFixture.CompleteRx(nowhere, Sub() nowhere.SubmitSendRxAsync(New SendRx With {.sRx = "RX5001"}))
        Assert.IsType(Of WebException)(Assert.Throws(Of TargetInvocationException)(Function() e.Result).InnerException)
    End Sub

    <Fact>
    Public Sub ResultThrowsWhenTheCallWasCancelled()
        ' A listener that accepts and never answers keeps the call open until it is cancelled.
        Dim silent As New TcpListener(IPAddress.Loopback, 0)
        silent.Start()
        Try
            Dim waiting As New Auditor With {.Url = "http://127.0.0.1:" & CType(silent.LocalEndpoint, IPEndPoint).Port & "/"}
            Dim e = ServiceFixture.CompleteRx(waiting, Sub()
                                                           waiting.SubmitSendRxAsync(New SendRx With {.sRx = "RX6001"}, "call")
                                                           ' CancelAsync is given the same user state, "call",
                                                           ' that the pending request was started with. The
                                                           ' event then reports Cancelled, and Result throws
                                                           ' instead of returning.
                                                           waiting.CancelAsync("call")
                                                       End Sub)
            Assert.True(e.Cancelled)
            Assert.Throws(Of InvalidOperationException)(Function() e.Result)
        Finally
            ' Stopping the listener in Finally frees the port even when an assertion fails.
            silent.Stop()
        End Try
    End Sub

End Class
