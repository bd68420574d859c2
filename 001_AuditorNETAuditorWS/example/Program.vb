' Sends a customer, an Rx and a charge to the Auditor service at the URL given as the argument,
' deletes the Rx, then sends one more Rx asynchronously.
Imports System.Threading
Imports AuditorNET.AuditorWS

Module Program

    ''' <summary>
    ''' Main blocks on this event after starting the async submit, and RxCompleted sets it. This
    ''' keeps the process alive until the completion handler has printed.
    ''' </summary>
    Private ReadOnly finished As New ManualResetEvent(False)

    Sub Main(ByVal args As String())
        ' The service URL comes only from the first command-line argument. Starting with no
        ' argument fails here with an index error.
        Dim service As New Auditor With {.Url = args(0)}

        ' The account number the service returns for this customer is reused by the Rx, charge and
        ' async Rx requests, so this call has to run first.
        Dim cust = service.SubmitSendCust(New SendCust With {.sFirstName = "Ann", .sLastName = "Lee", .sRowID = "C1"})
        Console.WriteLine("Customer: {0} {1} {2} account {3} row {4}: {5}", cust.sStatus, cust.sFirstName, cust.sLastName, cust.sCustAcctNum, cust.sRowID, cust.sMessage)

        ' Each value-type field travels only when its matching Specified flag is True. Without
        ' dDateSpecified, for example, the date would be left out of the request.
        Dim rx = service.SubmitSendRx(New SendRx With {.sRx = "RX1001", .sRefill = "0", .sAccount = cust.sCustAcctNum, .sLookupCode = "RX1001-0",
            .dDate = Date.Today, .dDateSpecified = True, .numPatientResp = 12.5, .numPatientRespSpecified = True})
        Console.WriteLine("Rx: {0} {1} refill {2} account {3} lookup {4} date {5:d} patient pays {6} row {7}: {8}", rx.sStatus, rx.sRx, rx.sRefill, rx.sAccount, rx.sLookupCode, rx.dDate, rx.numPatientResp, rx.sRowID, rx.sMessage)

        Dim charge = service.SubmitSendCharge(New SendCharge With {.sAccount = cust.sCustAcctNum, .eChargeType = ChargeType.CHARGE, .eChargeTypeSpecified = True, .numAmount = 12.5, .numAmountSpecified = True})
        Console.WriteLine("Charge: {0} account {1} balance {2}: {3}", charge.sStatus, charge.sAccount, charge.numBalance, charge.sMessage)

        ' The delete request carries only the row ID that the service returned from the earlier Rx
        ' submit.
        Dim deleted = service.SubmitDeleteRx(New SendRx With {.sRowID = rx.sRowID})
        Console.WriteLine("Delete Rx: {0} row {1}: {2}", deleted.sStatus, deleted.sRowID, deleted.sMessage)

        ' The handler is attached before the async call is started, so the completion cannot be
        ' raised before anyone is listening.
        AddHandler service.SubmitSendRxCompleted, AddressOf RxCompleted
        service.SubmitSendRxAsync(New SendRx With {.sRx = "RX1002", .sRefill = "1", .sAccount = cust.sCustAcctNum})
        finished.WaitOne()
    End Sub

    Private Sub RxCompleted(ByVal sender As Object, ByVal e As SubmitSendRxCompletedEventArgs)
        ' Reading e.Result on a failed call throws, so Result is touched only when Error is
        ' Nothing.
        If e.Error IsNot Nothing Then
            Console.WriteLine("Async Rx failed: " & e.Error.Message)
        Else
            Console.WriteLine("Async Rx: {0} {1} refill {2} row {3}: {4}", e.Result.sStatus, e.Result.sRx, e.Result.sRefill, e.Result.sRowID, e.Result.sMessage)
        End If
        ' Both branches reach this Set, which releases the WaitOne in Main.
        finished.Set()
    End Sub

End Module
