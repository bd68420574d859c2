' Stand-in for the Auditor web service, which cannot be had here. It answers the SOAP 1.1 calls
' of the AuditorWS client (the Auditor class) over HttpListener, with the library's own types
' through XmlSerializer, and keeps customers, Rx records and account balances in memory.
Imports System.IO
Imports System.Net
Imports System.Threading
Imports System.Xml.Linq
Imports System.Xml.Serialization
Imports AuditorNET.AuditorWS

Public Class AuditorServer
    Implements IDisposable

    Private Shared ReadOnly Soap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
    Private Const ServiceNamespace As String = "http://tempuri.org/"

    Private ReadOnly listener As New HttpListener
    Private ReadOnly customers As New Dictionary(Of String, SendCust)
    Private ReadOnly rxRecords As New Dictionary(Of String, SendRx)
    Private ReadOnly balances As New Dictionary(Of String, Double)
    Private nextAccount As Integer = 1000
    Private nextRowID As Integer = 1

    ''' <summary>
    ''' Starts listening on the prefix (for example http://127.0.0.1:8089/) and answers each
    ''' request in turn on a background thread.
    ''' </summary>
    Public Sub New(ByVal prefix As String)
        listener.Prefixes.Add(prefix)
        listener.Start()
        Dim worker As New Thread(AddressOf Serve) With {.IsBackground = True}
        worker.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        listener.Close()
    End Sub

    Private Sub Serve()
        While listener.IsListening
            Dim context As HttpListenerContext
            Try
                context = listener.GetContext()
            Catch ex As Exception When Not listener.IsListening
                Return
            End Try
            Answer(context)
        End While
    End Sub

    Private Sub Answer(ByVal context As HttpListenerContext)
        Dim operation As String = "?"
        Dim body As XElement
        Try
            Dim operationElement As XElement = XDocument.Load(context.Request.InputStream).Root.Element(Soap + "Body").Elements().First()
            operation = operationElement.Name.LocalName
            Dim request As XElement = operationElement.Elements().FirstOrDefault()
            Dim result As Object
            Select Case operation
                Case "DoWork"
                    result = Nothing
                Case "SubmitSendCust"
                    result = SendCust(Read(Of SendCust)(request))
                Case "SubmitSendRx"
                    result = SendRx(Read(Of SendRx)(request))
                Case "SubmitDeleteRx"
                    result = DeleteRx(Read(Of SendRx)(request))
                Case "SubmitSendCharge"
                    result = SendCharge(Read(Of SendCharge)(request))
                Case Else
                    Throw New InvalidOperationException("Unknown operation " & operation)
            End Select
            body = New XElement(XName.Get(operation & "Response", ServiceNamespace))
            If result IsNot Nothing Then body.Add(Write(result, operation & "Result"))
            context.Response.StatusCode = 200
        Catch ex As Exception
            ' A body fault carries a detail element; without one the client reads it as a header fault.
            body = New XElement(Soap + "Fault", New XElement("faultcode", "soap:Server"), New XElement("faultstring", ex.Message), New XElement("detail"))
            context.Response.StatusCode = 500
        End Try
        Console.WriteLine("{0:HH:mm:ss} {1} {2}", Date.Now, operation, context.Response.StatusCode)
        Dim envelope As New XElement(Soap + "Envelope", New XAttribute(XNamespace.Xmlns + "soap", Soap), New XElement(Soap + "Body", body))
        context.Response.ContentType = "text/xml; charset=utf-8"
        Using output = New StreamWriter(context.Response.OutputStream)
            envelope.Save(output)
        End Using
    End Sub

    Private Shared Function Read(Of T)(ByVal element As XElement) As T
        Dim root As New XmlRootAttribute(element.Name.LocalName) With {.Namespace = element.Name.NamespaceName, .IsNullable = True}
        Return CType(New XmlSerializer(GetType(T), root).Deserialize(element.CreateReader()), T)
    End Function

    Private Shared Function Write(ByVal value As Object, ByVal name As String) As XElement
        Dim root As New XmlRootAttribute(name) With {.Namespace = ServiceNamespace}
        Dim doc As New XDocument
        Dim serializer As New XmlSerializer(value.GetType(), root)
        Using writer = doc.CreateWriter()
            serializer.Serialize(writer, value)
        End Using
        Return doc.Root
    End Function

    Private Function SendCust(ByVal cust As SendCust) As SendCust_Response
        If String.IsNullOrEmpty(cust.sCustAcctNum) Then
            cust.sCustAcctNum = CStr(nextAccount)
            nextAccount += 1
        End If
        customers(cust.sCustAcctNum) = cust
        Return New SendCust_Response With {.sCustAcctNum = cust.sCustAcctNum, .sFirstName = cust.sFirstName, .sLastName = cust.sLastName,
            .sMasterAccount = cust.sMasterAccount, .sRowID = cust.sRowID, .sStatus = "OK", .sMessage = "Customer stored"}
    End Function

    Private Function SendRx(ByVal rx As SendRx) As SendRx_Response
        If String.IsNullOrEmpty(rx.sRx) Then
            Return New SendRx_Response With {.sStatus = "ERROR", .sMessage = "sRx is required"}
        End If
        rx.sRowID = CStr(nextRowID)
        nextRowID += 1
        rxRecords(rx.sRowID) = rx
        Return New SendRx_Response With {.sRowID = rx.sRowID, .sRx = rx.sRx, .sRefill = rx.sRefill, .sAccount = rx.sAccount,
            .sMasterAccount = rx.sMasterAccount, .sLookupCode = rx.sLookupCode, .dDate = rx.dDate, .dDateSpecified = rx.dDateSpecified,
            .numPatientResp = rx.numPatientResp, .numPatientRespSpecified = rx.numPatientRespSpecified, .sStatus = "OK", .sMessage = "Rx stored"}
    End Function

    Private Function DeleteRx(ByVal rx As SendRx) As SendRx_Response
        If rx.sRowID Is Nothing OrElse Not rxRecords.Remove(rx.sRowID) Then
            Return New SendRx_Response With {.sRowID = rx.sRowID, .sStatus = "ERROR", .sMessage = "Rx row " & rx.sRowID & " not found"}
        End If
        Return New SendRx_Response With {.sRowID = rx.sRowID, .sStatus = "OK", .sMessage = "Rx deleted"}
    End Function

    Private Function SendCharge(ByVal charge As SendCharge) As SendCharge_Response
        If String.IsNullOrEmpty(charge.sAccount) OrElse Not charge.numAmountSpecified Then
            Return New SendCharge_Response With {.sAccount = charge.sAccount, .sRowID = charge.sRowID, .sStatus = "ERROR", .sMessage = "An account and an amount are required"}
        End If
        Dim balance As Double = 0
        balances.TryGetValue(charge.sAccount, balance)
        balance += If(charge.eChargeType = ChargeType.CHARGE, charge.numAmount, -charge.numAmount)
        balances(charge.sAccount) = balance
        Return New SendCharge_Response With {.numBalance = balance, .numBalanceSpecified = True, .sAccount = charge.sAccount,
            .sRowID = charge.sRowID, .sStatus = "OK", .sMessage = charge.eChargeType.ToString() & " applied"}
    End Function

End Class
