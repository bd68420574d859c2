' Holds the XML message classes exchanged with the Auditor SOAP service and the client class that
' sends them. A caller fills a SendCust, SendRx or SendCharge and hands it to the matching Submit
' method on Auditor. It gets back the paired _Response object that XmlSerializer builds from the
' reply; SubmitSendRx and SubmitDeleteRx share the SendRx pair. Each async variant returns at once
' and later raises a Completed event, whose args class keeps the raw results array and casts
' element 0 only when Result is read. Every Date, Double, Boolean and enum member has a companion
' Specified flag that decides whether the element is written and reports whether it arrived, while
' string members are nullable and have no flag.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

''' <summary>
''' Reply body for both SubmitSendRx and SubmitDeleteRx. The XmlType namespace qualifies every child
''' element, so if it stopped matching the reply's namespace the serializer would skip the elements
''' and leave each member at its default.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/CashRegister")>  _
Public Class SendRx_Response
    Inherits Object

    ''' <summary>
    ''' Stays at Date's default, midnight on 1 January of year 1, when the reply has no dDate
    ''' element. The date alone cannot show whether the element was absent; only dDateSpecified can.
    ''' </summary>
    Private dDateField As Date

    ''' <summary>
    ''' XmlSerializer sets this to True while reading, and only when a dDate element is present;
    ''' nothing in this class sets it.
    ''' </summary>
    Private dDateFieldSpecified As Boolean

    ''' <summary>
    ''' Defaults to 0.0, so a missing element and a reported zero look the same here;
    ''' numPatientRespFieldSpecified is what separates them.
    ''' </summary>
    Private numPatientRespField As Double

    Private numPatientRespFieldSpecified As Boolean

    ''' <summary>
    ''' String fields start as Nothing and stay Nothing both when the element is missing and when it
    ''' arrives marked nil.
    ''' </summary>
    Private sAccountField As String

    Private sLookupCodeField As String

    Private sMasterAccountField As String

    Private sMessageField As String

    Private sRefillField As String

    Private sRowIDField As String

    Private sRxField As String

    Private sStatusField As String

    ''' <summary>
    ''' Plain pass-through. Assigning a date does not raise dDateSpecified, which matters only if
    ''' this object is serialized again.
    ''' </summary>
    Public Property dDate() As Date
        Get
            Return Me.dDateField
        End Get
        Set
            Me.dDateField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer still finds it by the name
    ''' pattern "member plus Specified" and uses it to skip or report the dDate element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property dDateSpecified() As Boolean
        Get
            Return Me.dDateFieldSpecified
        End Get
        Set
            Me.dDateFieldSpecified = value
        End Set
    End Property

    Public Property numPatientResp() As Double
        Get
            Return Me.numPatientRespField
        End Get
        Set
            Me.numPatientRespField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property numPatientRespSpecified() As Boolean
        Get
            Return Me.numPatientRespFieldSpecified
        End Get
        Set
            Me.numPatientRespFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' IsNullable means Nothing is written as an empty element marked xsi:nil rather than left out,
    ''' and a nil element read back becomes Nothing. Callers must therefore null-check every string
    ''' member.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sAccount() As String
        Get
            Return Me.sAccountField
        End Get
        Set
            Me.sAccountField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sLookupCode() As String
        Get
            Return Me.sLookupCodeField
        End Get
        Set
            Me.sLookupCodeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sMasterAccount() As String
        Get
            Return Me.sMasterAccountField
        End Get
        Set
            Me.sMasterAccountField = value
        End Set
    End Property

    ''' <summary>
    ''' sStatus and sMessage are free text filled by the service; no code here parses or compares
    ''' them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sMessage() As String
        Get
            Return Me.sMessageField
        End Get
        Set
            Me.sMessageField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sRefill() As String
        Get
            Return Me.sRefillField
        End Get
        Set
            Me.sRefillField = value
        End Set
    End Property

    ''' <summary>
    ''' sRowID appears in every request and reply class here. Each property is a plain field
    ''' wrapper, so the value passes through unchanged in both directions.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sRowID() As String
        Get
            Return Me.sRowIDField
        End Get
        Set
            Me.sRowIDField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sRx() As String
        Get
            Return Me.sRxField
        End Get
        Set
            Me.sRxField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sStatus() As String
        Get
            Return Me.sStatusField
        End Get
        Set
            Me.sStatusField = value
        End Set
    End Property
End Class

''' <summary>
''' Request body for SubmitSendRx and SubmitDeleteRx alike. It has ten value-type members, each with
''' its own Specified flag, and seventeen nullable strings.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/CashRegister")>  _
Public Class SendRx
    Inherits Object

    ''' <summary>
    ''' Value and flag are separate fields. If blnChargeAccount is True but
    ''' blnChargeAccountSpecified is left False, no blnChargeAccount element is sent at all. A False
    ''' value is likewise sent only when its flag is set.
    ''' </summary>
    Private blnChargeAccountField As Boolean

    Private blnChargeAccountFieldSpecified As Boolean

    Private blnEZCapField As Boolean

    Private blnEZCapFieldSpecified As Boolean

    Private blnHIPAAField As Boolean

    Private blnHIPAAFieldSpecified As Boolean

    ''' <summary>
    ''' dDate and dDateFilled are independent: with both flags False neither date is written,
    ''' whatever the fields hold.
    ''' </summary>
    Private dDateField As Date

    Private dDateFieldSpecified As Boolean

    Private dDateFilledField As Date

    Private dDateFilledFieldSpecified As Boolean

    ''' <summary>
    ''' The five Double members numBalance, numCost, numCreditLimit, numPatientResp and
    ''' numTotalPrice follow the same rule. For example, numCost = 12.5 with numCostSpecified False
    ''' is dropped from the request.
    ''' </summary>
    Private numBalanceField As Double

    Private numBalanceFieldSpecified As Boolean

    Private numCostField As Double

    Private numCostFieldSpecified As Boolean

    Private numCreditLimitField As Double

    Private numCreditLimitFieldSpecified As Boolean

    Private numPatientRespField As Double

    Private numPatientRespFieldSpecified As Boolean

    Private numTotalPriceField As Double

    Private numTotalPriceFieldSpecified As Boolean

    Private sAccountField As String

    Private sAddress1Field As String

    Private sAddress2Field As String

    Private sCityField As String

    Private sFirstNameField As String

    Private sLastNameField As String

    Private sLookupCodeField As String

    Private sMasterAccountField As String

    ''' <summary>
    ''' Held as text, so any leading zeros or separators in the value survive the round trip
    ''' unchanged.
    ''' </summary>
    Private sNDCField As String

    Private sPhone1Field As String

    Private sPhone2Field As String

    ''' <summary>
    ''' Quantity is a string, so no numeric range or format check happens on this side; whatever
    ''' text is set is sent as the element content.
    ''' </summary>
    Private sQtyField As String

    Private sRefillField As String

    Private sRowIDField As String

    Private sRxField As String

    Private sStateField As String

    Private sZipField As String

    ''' <summary>
    ''' The setter stores only the value. A caller building a SendRx by hand must also set the
    ''' matching Specified property, or the value never leaves this object.
    ''' </summary>
    Public Property blnChargeAccount() As Boolean
        Get
            Return Me.blnChargeAccountField
        End Get
        Set
            Me.blnChargeAccountField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property blnChargeAccountSpecified() As Boolean
        Get
            Return Me.blnChargeAccountFieldSpecified
        End Get
        Set
            Me.blnChargeAccountFieldSpecified = value
        End Set
    End Property

    Public Property blnEZCap() As Boolean
        Get
            Return Me.blnEZCapField
        End Get
        Set
            Me.blnEZCapField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property blnEZCapSpecified() As Boolean
        Get
            Return Me.blnEZCapFieldSpecified
        End Get
        Set
            Me.blnEZCapFieldSpecified = value
        End Set
    End Property

    Public Property blnHIPAA() As Boolean
        Get
            Return Me.blnHIPAAField
        End Get
        Set
            Me.blnHIPAAField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property blnHIPAASpecified() As Boolean
        Get
            Return Me.blnHIPAAFieldSpecified
        End Get
        Set
            Me.blnHIPAAFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Same pairing as the Boolean members: setting dDate without dDateSpecified = True keeps the
    ''' date out of the request.
    ''' </summary>
    Public Property dDate() As Date
        Get
            Return Me.dDateField
        End Get
        Set
            Me.dDateField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property dDateSpecified() As Boolean
        Get
            Return Me.dDateFieldSpecified
        End Get
        Set
            Me.dDateFieldSpecified = value
        End Set
    End Property

    Public Property dDateFilled() As Date
        Get
            Return Me.dDateFilledField
        End Get
        Set
            Me.dDateFilledField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property dDateFilledSpecified() As Boolean
        Get
            Return Me.dDateFilledFieldSpecified
        End Get
        Set
            Me.dDateFilledFieldSpecified = value
        End Set
    End Property

    Public Property numBalance() As Double
        Get
            Return Me.numBalanceField
        End Get
        Set
            Me.numBalanceField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property numBalanceSpecified() As Boolean
        Get
            Return Me.numBalanceFieldSpecified
        End Get
        Set
            Me.numBalanceFieldSpecified = value
        End Set
    End Property

    Public Property numCost() As Double
        Get
            Return Me.numCostField
        End Get
        Set
            Me.numCostField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property numCostSpecified() As Boolean
        Get
            Return Me.numCostFieldSpecified
        End Get
        Set
            Me.numCostFieldSpecified = value
        End Set
    End Property

    Public Property numCreditLimit() As Double
        Get
            Return Me.numCreditLimitField
        End Get
        Set
            Me.numCreditLimitField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property numCreditLimitSpecified() As Boolean
        Get
            Return Me.numCreditLimitFieldSpecified
        End Get
        Set
            Me.numCreditLimitFieldSpecified = value
        End Set
    End Property

    Public Property numPatientResp() As Double
        Get
            Return Me.numPatientRespField
        End Get
        Set
            Me.numPatientRespField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property numPatientRespSpecified() As Boolean
        Get
            Return Me.numPatientRespFieldSpecified
        End Get
        Set
            Me.numPatientRespFieldSpecified = value
        End Set
    End Property

    Public Property numTotalPrice() As Double
        Get
            Return Me.numTotalPriceField
        End Get
        Set
            Me.numTotalPriceField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property numTotalPriceSpecified() As Boolean
        Get
            Return Me.numTotalPriceFieldSpecified
        End Get
        Set
            Me.numTotalPriceFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Unlike the value members, a string is always written. An unset one goes out as a nil
    ''' element, not as a missing one.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sAccount() As String
        Get
            Return Me.sAccountField
        End Get
        Set
            Me.sAccountField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sAddress1() As String
        Get
            Return Me.sAddress1Field
        End Get
        Set
            Me.sAddress1Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sAddress2() As String
        Get
            Return Me.sAddress2Field
        End Get
        Set
            Me.sAddress2Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sCity() As String
        Get
            Return Me.sCityField
        End Get
        Set
            Me.sCityField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sFirstName() As String
        Get
            Return Me.sFirstNameField
        End Get
        Set
            Me.sFirstNameField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sLastName() As String
        Get
            Return Me.sLastNameField
        End Get
        Set
            Me.sLastNameField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sLookupCode() As String
        Get
            Return Me.sLookupCodeField
        End Get
        Set
            Me.sLookupCodeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sMasterAccount() As String
        Get
            Return Me.sMasterAccountField
        End Get
        Set
            Me.sMasterAccountField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sNDC() As String
        Get
            Return Me.sNDCField
        End Get
        Set
            Me.sNDCField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sPhone1() As String
        Get
            Return Me.sPhone1Field
        End Get
        Set
            Me.sPhone1Field = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sPhone2() As String
        Get
            Return Me.sPhone2Field
        End Get
        Set
            Me.sPhone2Field = value
        End Set
    End Property

    ''' <summary>
    ''' sRefill is also text, so a refill number is compared and stored by the service exactly as
    ''' typed here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sQty() As String
        Get
            Return Me.sQtyField
        End Get
        Set
            Me.sQtyField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sRefill() As String
        Get
            Return Me.sRefillField
        End Get
        Set
            Me.sRefillField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sRowID() As String
        Get
            Return Me.sRowIDField
        End Get
        Set
            Me.sRowIDField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sRx() As String
        Get
            Return Me.sRxField
        End Get
        Set
            Me.sRxField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sState() As String
        Get
            Return Me.sStateField
        End Get
        Set
            Me.sStateField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sZip() As String
        Get
            Return Me.sZipField
        End Get
        Set
            Me.sZipField = value
        End Set
    End Property
End Class

''' <summary>
''' Reply to SubmitSendCust. All seven members are nullable strings with no Specified flags, so an
''' element the service omits and one it sends as nil both leave Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/CashRegister")>  _
Public Class SendCust_Response
    Inherits Object

    ''' <summary>
    ''' The reply repeats the five member names of SendCust and adds sMessage and sStatus.
    ''' </summary>
    Private sCustAcctNumField As String

    Private sFirstNameField As String

    Private sLastNameField As String

    Private sMasterAccountField As String

    Private sMessageField As String

    Private sRowIDField As String

    Private sStatusField As String

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sCustAcctNum() As String
        Get
            Return Me.sCustAcctNumField
        End Get
        Set
            Me.sCustAcctNumField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sFirstName() As String
        Get
            Return Me.sFirstNameField
        End Get
        Set
            Me.sFirstNameField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sLastName() As String
        Get
            Return Me.sLastNameField
        End Get
        Set
            Me.sLastNameField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sMasterAccount() As String
        Get
            Return Me.sMasterAccountField
        End Get
        Set
            Me.sMasterAccountField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sMessage() As String
        Get
            Return Me.sMessageField
        End Get
        Set
            Me.sMessageField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sRowID() As String
        Get
            Return Me.sRowIDField
        End Get
        Set
            Me.sRowIDField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sStatus() As String
        Get
            Return Me.sStatusField
        End Get
        Set
            Me.sStatusField = value
        End Set
    End Property
End Class

''' <summary>
''' The reply to a charge submit: the account's balance after the charge, payment or credit, with
''' a status and message. Check numBalanceSpecified before trusting numBalance.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/CashRegister")>  _
Public Class SendCharge_Response
    Inherits Object

    ''' <summary>
    ''' Left at 0.0 when absent, which is also a valid zero balance, so the number alone never
    ''' proves that the service reported it.
    ''' </summary>
    Private numBalanceField As Double

    Private numBalanceFieldSpecified As Boolean

    ''' <summary>
    ''' sAccount is the only account key in this reply; unlike SendCharge, it has no sMasterAccount
    ''' member.
    ''' </summary>
    Private sAccountField As String

    Private sMessageField As String

    Private sRowIDField As String

    Private sStatusField As String

    Public Property numBalance() As Double
        Get
            Return Me.numBalanceField
        End Get
        Set
            Me.numBalanceField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property numBalanceSpecified() As Boolean
        Get
            Return Me.numBalanceFieldSpecified
        End Get
        Set
            Me.numBalanceFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sAccount() As String
        Get
            Return Me.sAccountField
        End Get
        Set
            Me.sAccountField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sMessage() As String
        Get
            Return Me.sMessageField
        End Get
        Set
            Me.sMessageField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sRowID() As String
        Get
            Return Me.sRowIDField
        End Get
        Set
            Me.sRowIDField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sStatus() As String
        Get
            Return Me.sStatusField
        End Get
        Set
            Me.sStatusField = value
        End Set
    End Property
End Class

''' <summary>
''' The outgoing customer record. An empty sCustAcctNum asks the service for a new account
''' number; the reply echoes the names and numbers it stored.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/CashRegister")>  _
Public Class SendCust
    Inherits Object

    ''' <summary>
    ''' Five nullable strings and no Specified flags, so every member is written on each request,
    ''' with Nothing members sent as nil elements.
    ''' </summary>
    Private sCustAcctNumField As String

    Private sFirstNameField As String

    Private sLastNameField As String

    Private sMasterAccountField As String

    Private sRowIDField As String

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sCustAcctNum() As String
        Get
            Return Me.sCustAcctNumField
        End Get
        Set
            Me.sCustAcctNumField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sFirstName() As String
        Get
            Return Me.sFirstNameField
        End Get
        Set
            Me.sFirstNameField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sLastName() As String
        Get
            Return Me.sLastNameField
        End Get
        Set
            Me.sLastNameField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sMasterAccount() As String
        Get
            Return Me.sMasterAccountField
        End Get
        Set
            Me.sMasterAccountField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sRowID() As String
        Get
            Return Me.sRowIDField
        End Get
        Set
            Me.sRowIDField = value
        End Set
    End Property
End Class

''' <summary>
''' The outgoing charge against an account. eChargeType and numAmount are only sent when their
''' Specified flags are True.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/CashRegister")>  _
Public Class SendCharge
    Inherits Object

    ''' <summary>
    ''' On a new object this holds PAYMENT, the enum member with value 0. That default is sent only
    ''' if eChargeTypeSpecified is set.
    ''' </summary>
    Private eChargeTypeField As ChargeType

    Private eChargeTypeFieldSpecified As Boolean

    ''' <summary>
    ''' Worked case: numAmount = 25 with numAmountSpecified = True and eChargeTypeSpecified left
    ''' False sends the amount with no charge type element, even though eChargeType reads PAYMENT
    ''' locally.
    ''' </summary>
    Private numAmountField As Double

    Private numAmountFieldSpecified As Boolean

    Private sAccountField As String

    Private sMasterAccountField As String

    Private sRowIDField As String

    ''' <summary>
    ''' Assigning CHARGE or CREDIT here does not flip eChargeTypeSpecified. Set both, in either
    ''' order, before calling SubmitSendCharge.
    ''' </summary>
    Public Property eChargeType() As ChargeType
        Get
            Return Me.eChargeTypeField
        End Get
        Set
            Me.eChargeTypeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property eChargeTypeSpecified() As Boolean
        Get
            Return Me.eChargeTypeFieldSpecified
        End Get
        Set
            Me.eChargeTypeFieldSpecified = value
        End Set
    End Property

    Public Property numAmount() As Double
        Get
            Return Me.numAmountField
        End Get
        Set
            Me.numAmountField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property numAmountSpecified() As Boolean
        Get
            Return Me.numAmountFieldSpecified
        End Get
        Set
            Me.numAmountFieldSpecified = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sAccount() As String
        Get
            Return Me.sAccountField
        End Get
        Set
            Me.sAccountField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sMasterAccount() As String
        Get
            Return Me.sMasterAccountField
        End Get
        Set
            Me.sMasterAccountField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sRowID() As String
        Get
            Return Me.sRowIDField
        End Get
        Set
            Me.sRowIDField = value
        End Set
    End Property
End Class

''' <summary>
''' The client of the Auditor web service: SOAP 1.1, document/literal, wrapped, in the
''' http://tempuri.org/ namespace. No address is kept here: the caller sets Url first.
''' Each XxxAsync call raises XxxCompleted when it ends; read e.Result there only when e.Error is
''' Nothing and e.Cancelled is False.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="BasicHttpBinding_IAuditor", [Namespace]:="http://tempuri.org/")>  _
Public Class Auditor
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

    ''' <summary>
    ''' One SendOrPostCallback per operation. Each is created on the first async call to that
    ''' operation and then reused for every later call on this instance.
    ''' </summary>
    Private DoWorkOperationCompleted As System.Threading.SendOrPostCallback

    Private SubmitSendCustOperationCompleted As System.Threading.SendOrPostCallback

    Private SubmitSendRxOperationCompleted As System.Threading.SendOrPostCallback

    Private SubmitDeleteRxOperationCompleted As System.Threading.SendOrPostCallback

    Private SubmitSendChargeOperationCompleted As System.Threading.SendOrPostCallback

    ''' <summary>
    ''' Raised only from the matching On...OperationCompleted method. With no handler attached, the
    ''' outcome, error included, is dropped.
    ''' </summary>
    Public Event DoWorkCompleted As DoWorkCompletedEventHandler

    Public Event SubmitSendCustCompleted As SubmitSendCustCompletedEventHandler

    Public Event SubmitSendRxCompleted As SubmitSendRxCompletedEventHandler

    Public Event SubmitDeleteRxCompleted As SubmitDeleteRxCompletedEventHandler

    Public Event SubmitSendChargeCompleted As SubmitSendChargeCompletedEventHandler

    ''' <summary>
    ''' The first argument becomes the SOAPAction header. Literal use with wrapped parameters means
    ''' the body is one element named after the operation, holding one child per parameter.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IAuditor/DoWork", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Sub DoWork()
        ' New Object(-1) {} is a zero-length array, because -1 is the upper bound. DoWork has no
        ' parameters, and its empty reply is discarded.
        Me.Invoke("DoWork", New Object(-1) {})
    End Sub

    Public Overloads Sub DoWorkAsync()
        ' Passes Nothing as userState, so the completion args carry no caller token to match this
        ' call against others.
        Me.DoWorkAsync(Nothing)
    End Sub

    Public Overloads Sub DoWorkAsync(ByVal userState As Object)
        ' Created once and reused, so repeated DoWorkAsync calls share one callback and differ
        ' only by userState.
        If (Me.DoWorkOperationCompleted Is Nothing) Then
            Me.DoWorkOperationCompleted = AddressOf Me.OnDoWorkOperationCompleted
        End If
        ' Returns at once. The base class sends the request in the background and posts the
        ' callback through the SynchronizationContext captured at this call, so on a UI thread the
        ' handler runs on that thread.
        Me.InvokeAsync("DoWork", New Object(-1) {}, Me.DoWorkOperationCompleted, userState)
    End Sub

    Private Sub OnDoWorkOperationCompleted(ByVal arg As Object)
        ' DoWorkCompletedEvent is the backing delegate Visual Basic creates for the
        ' DoWorkCompleted event; Nothing means no handler is attached.
        If (Not (Me.DoWorkCompletedEvent) Is Nothing) Then
            ' The cast holds because this method is only handed to InvokeAsync, whose callback
            ' argument is an InvokeCompletedEventArgs.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' DoWork returns nothing, so plain AsyncCompletedEventArgs is enough and Results is
            ' not passed on.
            RaiseEvent DoWorkCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IAuditor/SubmitSendCust", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SubmitSendCust(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal oCust As SendCust) As <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> SendCust_Response
        ' Invoke serializes oCust as the single wrapped parameter and blocks until the reply
        ' arrives. It throws SoapException on a SOAP fault, so no cast happens for a failed call.
        Dim results() As Object = Me.Invoke("SubmitSendCust", New Object() {oCust})
        ' Element 0 holds the deserialized return value. A nil return element leaves it Nothing,
        ' which is returned as is.
        Return CType(results(0),SendCust_Response)
    End Function

    Public Overloads Sub SubmitSendCustAsync(ByVal oCust As SendCust)
        ' Same as the two-argument form with a Nothing userState.
        Me.SubmitSendCustAsync(oCust, Nothing)
    End Sub

    Public Overloads Sub SubmitSendCustAsync(ByVal oCust As SendCust, ByVal userState As Object)
        If (Me.SubmitSendCustOperationCompleted Is Nothing) Then
            Me.SubmitSendCustOperationCompleted = AddressOf Me.OnSubmitSendCustOperationCompleted
        End If
        ' Every call passes the same callback; userState is what lets a handler tell concurrent
        ' SubmitSendCust calls apart.
        Me.InvokeAsync("SubmitSendCust", New Object() {oCust}, Me.SubmitSendCustOperationCompleted, userState)
    End Sub

    Private Sub OnSubmitSendCustOperationCompleted(ByVal arg As Object)
        If (Not (Me.SubmitSendCustCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The whole Results array is handed over untouched; the cast to SendCust_Response
            ' waits until a handler reads Result.
            RaiseEvent SubmitSendCustCompleted(Me, New SubmitSendCustCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IAuditor/SubmitSendRx", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SubmitSendRx(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal oRx As SendRx) As <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> SendRx_Response
        ' SubmitSendRx and SubmitDeleteRx take and return the same types, and only the operation
        ' name and SOAPAction differ. Swapping the two calls would still compile and would send
        ' the request to the other operation.
        Dim results() As Object = Me.Invoke("SubmitSendRx", New Object() {oRx})
        Return CType(results(0),SendRx_Response)
    End Function

    Public Overloads Sub SubmitSendRxAsync(ByVal oRx As SendRx)
        Me.SubmitSendRxAsync(oRx, Nothing)
    End Sub

    ''' <summary>
    ''' Same lazy callback setup as the other async methods, with its own field so completions never
    ''' cross operations.
    ''' </summary>
    Public Overloads Sub SubmitSendRxAsync(ByVal oRx As SendRx, ByVal userState As Object)
        If (Me.SubmitSendRxOperationCompleted Is Nothing) Then
            Me.SubmitSendRxOperationCompleted = AddressOf Me.OnSubmitSendRxOperationCompleted
        End If
        Me.InvokeAsync("SubmitSendRx", New Object() {oRx}, Me.SubmitSendRxOperationCompleted, userState)
    End Sub

    Private Sub OnSubmitSendRxOperationCompleted(ByVal arg As Object)
        If (Not (Me.SubmitSendRxCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises SubmitSendRxCompleted with SubmitSendRx's own args type, even though
            ' SubmitDeleteRx returns the same reply class.
            RaiseEvent SubmitSendRxCompleted(Me, New SubmitSendRxCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IAuditor/SubmitDeleteRx", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SubmitDeleteRx(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal oRx As SendRx) As <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> SendRx_Response
        ' Same shape as SubmitSendRx, so a SendRx built for one can be passed to the other
        ' unchanged.
        Dim results() As Object = Me.Invoke("SubmitDeleteRx", New Object() {oRx})
        Return CType(results(0),SendRx_Response)
    End Function

    Public Overloads Sub SubmitDeleteRxAsync(ByVal oRx As SendRx)
        Me.SubmitDeleteRxAsync(oRx, Nothing)
    End Sub

    Public Overloads Sub SubmitDeleteRxAsync(ByVal oRx As SendRx, ByVal userState As Object)
        If (Me.SubmitDeleteRxOperationCompleted Is Nothing) Then
            Me.SubmitDeleteRxOperationCompleted = AddressOf Me.OnSubmitDeleteRxOperationCompleted
        End If
        Me.InvokeAsync("SubmitDeleteRx", New Object() {oRx}, Me.SubmitDeleteRxOperationCompleted, userState)
    End Sub

    Private Sub OnSubmitDeleteRxOperationCompleted(ByVal arg As Object)
        If (Not (Me.SubmitDeleteRxCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raises SubmitDeleteRxCompleted, keeping delete completions separate from send
            ' completions even though both carry a SendRx_Response.
            RaiseEvent SubmitDeleteRxCompleted(Me, New SubmitDeleteRxCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IAuditor/SubmitSendCharge", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function SubmitSendCharge(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal oCharge As SendCharge) As <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> SendCharge_Response
        Dim results() As Object = Me.Invoke("SubmitSendCharge", New Object() {oCharge})
        ' Element 0 is the SendCharge_Response. A transport or SOAP failure comes out as an
        ' exception from Invoke, not as a status string.
        Return CType(results(0),SendCharge_Response)
    End Function

    Public Overloads Sub SubmitSendChargeAsync(ByVal oCharge As SendCharge)
        Me.SubmitSendChargeAsync(oCharge, Nothing)
    End Sub

    Public Overloads Sub SubmitSendChargeAsync(ByVal oCharge As SendCharge, ByVal userState As Object)
        If (Me.SubmitSendChargeOperationCompleted Is Nothing) Then
            Me.SubmitSendChargeOperationCompleted = AddressOf Me.OnSubmitSendChargeOperationCompleted
        End If
        ' Each charge call shares one callback, so a handler that must match replies to charges
        ' needs a distinct userState per call.
        Me.InvokeAsync("SubmitSendCharge", New Object() {oCharge}, Me.SubmitSendChargeOperationCompleted, userState)
    End Sub

    Private Sub OnSubmitSendChargeOperationCompleted(ByVal arg As Object)
        If (Not (Me.SubmitSendChargeCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent SubmitSendChargeCompleted(Me, New SubmitSendChargeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub

    ''' <summary>
    ''' Shadows re-exposes the base class's protected CancelAsync as public. Pass the same userState
    ''' object given to the XxxAsync call being cancelled.
    ''' </summary>
    Public Shadows Sub CancelAsync(ByVal userState As Object)
        MyBase.CancelAsync(userState)
    End Sub
End Class

''' <summary>
''' DoWork's completion carries no result, so it uses AsyncCompletedEventArgs instead of a dedicated
''' args class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub DoWorkCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SubmitSendCustCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Raw results from the reply; only index 0 is read.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Friend limits construction to this assembly; Auditor builds it from the
    ''' InvokeCompletedEventArgs of a finished call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As SendCust_Response
        Get
            ' Throws before any cast: a TargetInvocationException wrapping Error when the call
            ' failed, or InvalidOperationException when it was cancelled.
            Me.RaiseExceptionIfNecessary
            ' On success element 0 is the deserialized reply. Nothing caches the cast, so each
            ' Result read repeats it.
            Return CType(Me.results(0),SendCust_Response)
        End Get
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub SubmitSendCustCompletedEventHandler(ByVal sender As Object, ByVal e As SubmitSendCustCompletedEventArgs)

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SubmitSendRxCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Holds the same raw array shape as the other args classes; index 0 is the reply object.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As SendRx_Response
        Get
            ' Same error and cancellation checks as SubmitSendCustCompletedEventArgs.Result, and
            ' it yields a SendRx_Response.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SendRx_Response)
        End Get
    End Property
End Class

''' <summary>
''' Sent by member name as element text, so CHARGE is written as the string CHARGE rather than a
''' number. Renaming a member would break the match with the values the service expects.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/CashRegister")>  _
Public Enum ChargeType

    ''' <summary>
    ''' PAYMENT comes first, so it has value 0 and is what an unset ChargeType field holds.
    ''' Reordering the members would change that default without changing any wire text.
    ''' </summary>
    PAYMENT

    CHARGE

    CREDIT
End Enum

''' <summary>
''' Handler signature for SubmitSendRxCompleted; e.Result gives a SendRx_Response.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub SubmitSendRxCompletedEventHandler(ByVal sender As Object, ByVal e As SubmitSendRxCompletedEventArgs)

''' <summary>
''' Built the same way as SubmitSendRxCompletedEventArgs. As a separate type, it gives delete and
''' send handlers distinct signatures.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SubmitDeleteRxCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As SendRx_Response
        Get
            ' Throws for a failed or cancelled delete before the cast, so a handler reading Result
            ' must check e.Error and e.Cancelled first or catch.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SendRx_Response)
        End Get
    End Property
End Class

''' <summary>
''' Handler signature for SubmitDeleteRxCompleted, which is raised only by
''' OnSubmitDeleteRxOperationCompleted.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub SubmitDeleteRxCompletedEventHandler(ByVal sender As Object, ByVal e As SubmitDeleteRxCompletedEventArgs)

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class SubmitSendChargeCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As SendCharge_Response
        Get
            ' Same checks as the other Result properties; on success the cast yields the charge
            ' reply with its balance.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),SendCharge_Response)
        End Get
    End Property
End Class

''' <summary>
''' Handler signature for SubmitSendChargeCompleted; e.Result gives a SendCharge_Response.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
Public Delegate Sub SubmitSendChargeCompletedEventHandler(ByVal sender As Object, ByVal e As SubmitSendChargeCompletedEventArgs)
