' Wraps a remote SOAP service for member sign-up and invoicing as a client proxy. Each remote
' operation here gets a blocking function, and most also get a pair of event-based asynchronous
' overloads. The blocking form packs its arguments into an object array, sends it through the
' inherited Invoke, and unpacks the reply array into its return value and ByRef outputs by
' position. The asynchronous form lazily stores a completion callback in a per-operation field and
' hands the same array to InvokeAsync. That callback then repackages the outcome into an
' operation-specific Completed event. Every operation takes the affiliate ID and password as its
' first two arguments.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ElnoVexWebService
    
    Partial Public Class ZentaLio
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The action string on this attribute goes in the SOAPAction header. Wrapped with Literal
        ''' means the request body is one element named after the operation, with the parameters as
        ''' children in declaration order. Renaming or reordering the parameters therefore changes
        ''' the wire message the service receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/VerifyMemberIDAvailability", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VerifyMemberIDAvailability(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szMemberID As String, ByRef szReturningErrorMessages As String) As Boolean
            ' Invoke sends the array as the request and blocks until the reply arrives. The
            ' returned array holds the method's return value at index 0, followed by each ByRef
            ' parameter in declaration order. The current value of szReturningErrorMessages is
            ' sent too, because ByRef parameters travel in both directions.
            Dim results() As Object = Me.Invoke("VerifyMemberIDAvailability", New Object() {szQUALERAAffiliateID, szPassword, szMemberID, szReturningErrorMessages})
            ' Index 1 holds the only ByRef output here. If the reply lacks it, CType of Nothing
            ' leaves the caller's string as Nothing rather than an empty string.
            szReturningErrorMessages = CType(results(1),String)
            ' The Boolean at index 0 is the operation's success flag, and a missing value converts
            ' to False. A SOAP fault surfaces as an exception from Invoke instead, so callers need
            ' to handle both the flag and exceptions.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts the call with no user state, so completions from several such calls carry nothing
        ''' that tells them apart.
        ''' </summary>
        Public Overloads Sub VerifyMemberIDAvailabilityAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szMemberID As String, ByVal szReturningErrorMessages As String)
            Me.VerifyMemberIDAvailabilityAsync(szQUALERAAffiliateID, szPassword, szMemberID, szReturningErrorMessages, Nothing)
        End Sub
        
        ''' <summary>
        ''' The error-message argument is ByVal here because an asynchronous call cannot write back
        ''' into caller variables. Outputs arrive only through the Completed event's arguments.
        ''' </summary>
        Public Overloads Sub VerifyMemberIDAvailabilityAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szMemberID As String, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            ' The delegate is created once per proxy instance and cached in the field, so later
            ' asynchronous calls reuse one callback instead of allocating a new one each time.
            If (Me.VerifyMemberIDAvailabilityOperationCompleted Is Nothing) Then
                Me.VerifyMemberIDAvailabilityOperationCompleted = AddressOf Me.OnVerifyMemberIDAvailabilityOperationCompleted
            End If
            ' InvokeAsync returns at once. When a reply, fault or cancellation arrives, it calls
            ' the cached callback with an InvokeCompletedEventArgs. userState passes through
            ' untouched and is also the key that CancelAsync takes to cancel this call.
            Me.InvokeAsync("VerifyMemberIDAvailability", New Object() {szQUALERAAffiliateID, szPassword, szMemberID, szReturningErrorMessages}, Me.VerifyMemberIDAvailabilityOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the asynchronous call. Under the event-based pattern it runs on
        ''' the context captured when the call started, so with a UI thread, handlers run on that
        ''' thread.
        ''' </summary>
        Private Sub OnVerifyMemberIDAvailabilityOperationCompleted(ByVal arg As Object)
            ' VerifyMemberIDAvailabilityCompletedEvent is the hidden backing field Visual Basic
            ' creates for the event. Checking it skips building event arguments when nobody has
            ' subscribed, and the completion is then dropped without notice.
            If (Not (Me.VerifyMemberIDAvailabilityCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands its callback this type, so the cast succeeds for calls started
                ' above; any other argument type would throw InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array goes to the event-args object with the same index layout
                ' as the blocking call's, together with Error and Cancelled. Handlers should check
                ' Error and Cancelled before reading results.
                RaiseEvent VerifyMemberIDAvailabilityCompleted(Me, New VerifyMemberIDAvailabilityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Registration sends fifteen values in one request, the last being the error-message slot.
        ''' The array below must keep this exact order, because Invoke matches values to parameters
        ''' by position.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RegisterNewMember", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RegisterNewMember(ByVal szQUALERAAffiliateID As String, ByVal szAffiliatePassword As String, ByVal szMemberID As String, ByVal szMemberPassword As String, ByVal szFirstName As String, ByVal szLastName As String, ByVal szAddress1 As String, ByVal szAddress2 As String, ByVal szCity As String, ByVal szState As String, ByVal szZipCode As String, ByVal lCountryCode As Long, ByVal szPhone As String, ByVal szEmailAddress As String, ByRef szReturningErrorMessages As String) As Boolean
            ' lCountryCode is a Long and goes out as a numeric element, while the other address
            ' fields are strings. The member password travels in the same request as the affiliate
            ' password.
            Dim results() As Object = Me.Invoke("RegisterNewMember", New Object() {szQUALERAAffiliateID, szAffiliatePassword, szMemberID, szMemberPassword, szFirstName, szLastName, szAddress1, szAddress2, szCity, szState, szZipCode, lCountryCode, szPhone, szEmailAddress, szReturningErrorMessages})
            ' As in the availability check, the error-message slot is the only ByRef parameter, so
            ' index 1 is the error text and index 0 the success flag.
            szReturningErrorMessages = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards to the full overload with Nothing as user state.
        ''' </summary>
        Public Overloads Sub RegisterNewMemberAsync(ByVal szQUALERAAffiliateID As String, ByVal szAffiliatePassword As String, ByVal szMemberID As String, ByVal szMemberPassword As String, ByVal szFirstName As String, ByVal szLastName As String, ByVal szAddress1 As String, ByVal szAddress2 As String, ByVal szCity As String, ByVal szState As String, ByVal szZipCode As String, ByVal lCountryCode As Long, ByVal szPhone As String, ByVal szEmailAddress As String, ByVal szReturningErrorMessages As String)
            Me.RegisterNewMemberAsync(szQUALERAAffiliateID, szAffiliatePassword, szMemberID, szMemberPassword, szFirstName, szLastName, szAddress1, szAddress2, szCity, szState, szZipCode, lCountryCode, szPhone, szEmailAddress, szReturningErrorMessages, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same shape as the blocking call without the ByRef write-back. The error-message argument
        ''' is still sent, but the caller sees the reply only through RegisterNewMemberCompleted.
        ''' </summary>
        Public Overloads Sub RegisterNewMemberAsync(ByVal szQUALERAAffiliateID As String, ByVal szAffiliatePassword As String, ByVal szMemberID As String, ByVal szMemberPassword As String, ByVal szFirstName As String, ByVal szLastName As String, ByVal szAddress1 As String, ByVal szAddress2 As String, ByVal szCity As String, ByVal szState As String, ByVal szZipCode As String, ByVal lCountryCode As Long, ByVal szPhone As String, ByVal szEmailAddress As String, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            If (Me.RegisterNewMemberOperationCompleted Is Nothing) Then
                Me.RegisterNewMemberOperationCompleted = AddressOf Me.OnRegisterNewMemberOperationCompleted
            End If
            Me.InvokeAsync("RegisterNewMember", New Object() {szQUALERAAffiliateID, szAffiliatePassword, szMemberID, szMemberPassword, szFirstName, szLastName, szAddress1, szAddress2, szCity, szState, szZipCode, lCountryCode, szPhone, szEmailAddress, szReturningErrorMessages}, Me.RegisterNewMemberOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raised only while at least one handler is attached to RegisterNewMemberCompleted;
        ''' otherwise the outcome, including any Error, goes unobserved.
        ''' </summary>
        Private Sub OnRegisterNewMemberOperationCompleted(ByVal arg As Object)
            If (Not (Me.RegisterNewMemberCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RegisterNewMemberCompleted(Me, New RegisterNewMemberCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns an XML document as a plain string rather than typed objects, so parsing it is
        ''' left to the caller.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetMembersAwaitingInvoicing", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMembersAwaitingInvoicing(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByRef szReturningXML As String, ByRef szReturningErrorMessages As String) As Boolean
            ' With two ByRef outputs, the reply array has three slots. For a reply of {True,
            ' xmlText, ""}, index 1 fills szReturningXML and index 2 fills
            ' szReturningErrorMessages.
            Dim results() As Object = Me.Invoke("GetMembersAwaitingInvoicing", New Object() {szQUALERAAffiliateID, szPassword, szReturningXML, szReturningErrorMessages})
            ' Any XML the caller passed in is overwritten by the reply, and the variable becomes
            ' Nothing if the reply carries none.
            szReturningXML = CType(results(1),String)
            szReturningErrorMessages = CType(results(2),String)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub GetMembersAwaitingInvoicingAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szReturningXML As String, ByVal szReturningErrorMessages As String)
            Me.GetMembersAwaitingInvoicingAsync(szQUALERAAffiliateID, szPassword, szReturningXML, szReturningErrorMessages, Nothing)
        End Sub
        
        ''' <summary>
        ''' szReturningXML is only an input slot here; the XML reply comes back in the Completed
        ''' event's results at index 1.
        ''' </summary>
        Public Overloads Sub GetMembersAwaitingInvoicingAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szReturningXML As String, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            If (Me.GetMembersAwaitingInvoicingOperationCompleted Is Nothing) Then
                Me.GetMembersAwaitingInvoicingOperationCompleted = AddressOf Me.OnGetMembersAwaitingInvoicingOperationCompleted
            End If
            ' The argument order must match the blocking call's, since the Completed event's
            ' results use the same index layout.
            Me.InvokeAsync("GetMembersAwaitingInvoicing", New Object() {szQUALERAAffiliateID, szPassword, szReturningXML, szReturningErrorMessages}, Me.GetMembersAwaitingInvoicingOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetMembersAwaitingInvoicingOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetMembersAwaitingInvoicingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetMembersAwaitingInvoicingCompleted(Me, New GetMembersAwaitingInvoicingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Adds szMemberID to the request but keeps the three-slot reply layout: flag at 0, XML at
        ''' 1, errors at 2.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPendingItemsForMember", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPendingItemsForMember(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szMemberID As String, ByRef szReturningXML As String, ByRef szReturningErrorMessages As String) As Boolean
            ' Every argument, including both output slots, is sent in the request; only indexes 1
            ' and 2 of the reply are read back.
            Dim results() As Object = Me.Invoke("GetPendingItemsForMember", New Object() {szQUALERAAffiliateID, szPassword, szMemberID, szReturningXML, szReturningErrorMessages})
            szReturningXML = CType(results(1),String)
            szReturningErrorMessages = CType(results(2),String)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub GetPendingItemsForMemberAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szMemberID As String, ByVal szReturningXML As String, ByVal szReturningErrorMessages As String)
            Me.GetPendingItemsForMemberAsync(szQUALERAAffiliateID, szPassword, szMemberID, szReturningXML, szReturningErrorMessages, Nothing)
        End Sub
        
        ''' <summary>
        ''' The cached callback field is separate per operation, so this call's completion never
        ''' fires another operation's event.
        ''' </summary>
        Public Overloads Sub GetPendingItemsForMemberAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szMemberID As String, ByVal szReturningXML As String, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            If (Me.GetPendingItemsForMemberOperationCompleted Is Nothing) Then
                Me.GetPendingItemsForMemberOperationCompleted = AddressOf Me.OnGetPendingItemsForMemberOperationCompleted
            End If
            Me.InvokeAsync("GetPendingItemsForMember", New Object() {szQUALERAAffiliateID, szPassword, szMemberID, szReturningXML, szReturningErrorMessages}, Me.GetPendingItemsForMemberOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPendingItemsForMemberOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPendingItemsForMemberCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPendingItemsForMemberCompleted(Me, New GetPendingItemsForMemberCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The invoice totals go out as separate Double values. The proxy does not check that they
        ''' add up, so dInvoiceTotal is sent exactly as given.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CreateInvoiceHeaderRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreateInvoiceHeaderRecord(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szMemberID As String, ByVal dteInvoiceDate As Date, ByVal dSubtotal As Double, ByVal dTaxTotal As Double, ByVal dShippingHandling As Double, ByVal dTotalExtraCharges As Double, ByVal dInvoiceTotal As Double, ByRef lInvoiceNumber As Long, ByRef szReturningErrorMessages As String) As Boolean
            ' lInvoiceNumber is ByRef, so its current value is sent and then replaced by index 1
            ' of the reply. A caller passing 0 gets back whatever number the reply holds.
            Dim results() As Object = Me.Invoke("CreateInvoiceHeaderRecord", New Object() {szQUALERAAffiliateID, szPassword, szMemberID, dteInvoiceDate, dSubtotal, dTaxTotal, dShippingHandling, dTotalExtraCharges, dInvoiceTotal, lInvoiceNumber, szReturningErrorMessages})
            ' A missing value converts to 0, which cannot be told apart from a real zero without
            ' also checking the flag and error text.
            lInvoiceNumber = CType(results(1),Long)
            szReturningErrorMessages = CType(results(2),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' The invoice number is ByVal input here; the resulting number comes back in the Completed
        ''' event's results at index 1.
        ''' </summary>
        Public Overloads Sub CreateInvoiceHeaderRecordAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szMemberID As String, ByVal dteInvoiceDate As Date, ByVal dSubtotal As Double, ByVal dTaxTotal As Double, ByVal dShippingHandling As Double, ByVal dTotalExtraCharges As Double, ByVal dInvoiceTotal As Double, ByVal lInvoiceNumber As Long, ByVal szReturningErrorMessages As String)
            Me.CreateInvoiceHeaderRecordAsync(szQUALERAAffiliateID, szPassword, szMemberID, dteInvoiceDate, dSubtotal, dTaxTotal, dShippingHandling, dTotalExtraCharges, dInvoiceTotal, lInvoiceNumber, szReturningErrorMessages, Nothing)
        End Sub
        
        Public Overloads Sub CreateInvoiceHeaderRecordAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szMemberID As String, ByVal dteInvoiceDate As Date, ByVal dSubtotal As Double, ByVal dTaxTotal As Double, ByVal dShippingHandling As Double, ByVal dTotalExtraCharges As Double, ByVal dInvoiceTotal As Double, ByVal lInvoiceNumber As Long, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            If (Me.CreateInvoiceHeaderRecordOperationCompleted Is Nothing) Then
                Me.CreateInvoiceHeaderRecordOperationCompleted = AddressOf Me.OnCreateInvoiceHeaderRecordOperationCompleted
            End If
            Me.InvokeAsync("CreateInvoiceHeaderRecord", New Object() {szQUALERAAffiliateID, szPassword, szMemberID, dteInvoiceDate, dSubtotal, dTaxTotal, dShippingHandling, dTotalExtraCharges, dInvoiceTotal, lInvoiceNumber, szReturningErrorMessages}, Me.CreateInvoiceHeaderRecordOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The event-args object receives the raw array, so its index 1 is the invoice number and
        ''' index 2 the error text.
        ''' </summary>
        Private Sub OnCreateInvoiceHeaderRecordOperationCompleted(ByVal arg As Object)
            If (Not (Me.CreateInvoiceHeaderRecordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CreateInvoiceHeaderRecordCompleted(Me, New CreateInvoiceHeaderRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Detail lines travel as one XML string in szXML, while the header uses typed parameters.
        ''' The string is serialized as the text of a single element, so its markup is escaped
        ''' rather than sent as nested XML.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CreateInvoiceDetailRecords", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreateInvoiceDetailRecords(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szXML As String, ByRef szReturningErrorMessages As String) As Boolean
            ' Only the error text comes back, at index 1, with no per-line result.
            Dim results() As Object = Me.Invoke("CreateInvoiceDetailRecords", New Object() {szQUALERAAffiliateID, szPassword, szXML, szReturningErrorMessages})
            szReturningErrorMessages = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub CreateInvoiceDetailRecordsAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szXML As String, ByVal szReturningErrorMessages As String)
            Me.CreateInvoiceDetailRecordsAsync(szQUALERAAffiliateID, szPassword, szXML, szReturningErrorMessages, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same argument order as the blocking call, with userState appended as the last
        ''' InvokeAsync argument.
        ''' </summary>
        Public Overloads Sub CreateInvoiceDetailRecordsAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szXML As String, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            If (Me.CreateInvoiceDetailRecordsOperationCompleted Is Nothing) Then
                Me.CreateInvoiceDetailRecordsOperationCompleted = AddressOf Me.OnCreateInvoiceDetailRecordsOperationCompleted
            End If
            Me.InvokeAsync("CreateInvoiceDetailRecords", New Object() {szQUALERAAffiliateID, szPassword, szXML, szReturningErrorMessages}, Me.CreateInvoiceDetailRecordsOperationCompleted, userState)
        End Sub
        
        Private Sub OnCreateInvoiceDetailRecordsOperationCompleted(ByVal arg As Object)
            If (Not (Me.CreateInvoiceDetailRecordsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CreateInvoiceDetailRecordsCompleted(Me, New CreateInvoiceDetailRecordsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' lInvoiceNumber is a String here, while CreateInvoiceHeaderRecord returns it as a Long. A
        ''' number such as 1042 from the header call must be converted to "1042" before this call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SendEmailedInvoice", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SendEmailedInvoice(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal lInvoiceNumber As String, ByVal szEmailAddress As String, ByVal szSpecialMessageToBuyer As String, ByRef szReturningErrorMessages As String) As Boolean
            ' szSpecialMessageToBuyer goes out as its own element after the address. Index 1 of
            ' the reply is the error text.
            Dim results() As Object = Me.Invoke("SendEmailedInvoice", New Object() {szQUALERAAffiliateID, szPassword, lInvoiceNumber, szEmailAddress, szSpecialMessageToBuyer, szReturningErrorMessages})
            szReturningErrorMessages = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub SendEmailedInvoiceAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal lInvoiceNumber As String, ByVal szEmailAddress As String, ByVal szSpecialMessageToBuyer As String, ByVal szReturningErrorMessages As String)
            Me.SendEmailedInvoiceAsync(szQUALERAAffiliateID, szPassword, lInvoiceNumber, szEmailAddress, szSpecialMessageToBuyer, szReturningErrorMessages, Nothing)
        End Sub
        
        ''' <summary>
        ''' The email address and message are captured in the array when the call starts, so later
        ''' changes to the caller's variables do not affect the request.
        ''' </summary>
        Public Overloads Sub SendEmailedInvoiceAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal lInvoiceNumber As String, ByVal szEmailAddress As String, ByVal szSpecialMessageToBuyer As String, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            If (Me.SendEmailedInvoiceOperationCompleted Is Nothing) Then
                Me.SendEmailedInvoiceOperationCompleted = AddressOf Me.OnSendEmailedInvoiceOperationCompleted
            End If
            Me.InvokeAsync("SendEmailedInvoice", New Object() {szQUALERAAffiliateID, szPassword, lInvoiceNumber, szEmailAddress, szSpecialMessageToBuyer, szReturningErrorMessages}, Me.SendEmailedInvoiceOperationCompleted, userState)
        End Sub
        
        Private Sub OnSendEmailedInvoiceOperationCompleted(ByVal arg As Object)
            If (Not (Me.SendEmailedInvoiceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SendEmailedInvoiceCompleted(Me, New SendEmailedInvoiceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only the credentials and returns XML text with the same layout: flag at 0, XML at
        ''' 1, errors at 2.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAffiliateInvoiceList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAffiliateInvoiceList(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByRef szReturningXML As String, ByRef szReturningErrorMessages As String) As Boolean
            Dim results() As Object = Me.Invoke("GetAffiliateInvoiceList", New Object() {szQUALERAAffiliateID, szPassword, szReturningXML, szReturningErrorMessages})
            szReturningXML = CType(results(1),String)
            szReturningErrorMessages = CType(results(2),String)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub GetAffiliateInvoiceListAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szReturningXML As String, ByVal szReturningErrorMessages As String)
            Me.GetAffiliateInvoiceListAsync(szQUALERAAffiliateID, szPassword, szReturningXML, szReturningErrorMessages, Nothing)
        End Sub
        
        ''' <summary>
        ''' Mirrors the blocking call; the XML reply reaches handlers through
        ''' GetAffiliateInvoiceListCompleted.
        ''' </summary>
        Public Overloads Sub GetAffiliateInvoiceListAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szReturningXML As String, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            If (Me.GetAffiliateInvoiceListOperationCompleted Is Nothing) Then
                Me.GetAffiliateInvoiceListOperationCompleted = AddressOf Me.OnGetAffiliateInvoiceListOperationCompleted
            End If
            Me.InvokeAsync("GetAffiliateInvoiceList", New Object() {szQUALERAAffiliateID, szPassword, szReturningXML, szReturningErrorMessages}, Me.GetAffiliateInvoiceListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetAffiliateInvoiceListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetAffiliateInvoiceListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetAffiliateInvoiceListCompleted(Me, New GetAffiliateInvoiceListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' lInvoiceNumber is ByRef here too, so the reply can overwrite the number the caller
        ''' supplied.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetInvoiceDetailAndPaymentRecords", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetInvoiceDetailAndPaymentRecords(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByRef lInvoiceNumber As Long, ByRef szReturningXML As String, ByRef szReturningErrorMessages As String) As Boolean
            ' Three ByRef outputs give a four-slot reply: results(0) is the flag, results(1) the
            ' invoice number, results(2) the XML and results(3) the errors.
            Dim results() As Object = Me.Invoke("GetInvoiceDetailAndPaymentRecords", New Object() {szQUALERAAffiliateID, szPassword, lInvoiceNumber, szReturningXML, szReturningErrorMessages})
            ' This assignment changes the caller's variable, so a caller passing a loop counter
            ' should pass a copy instead.
            lInvoiceNumber = CType(results(1),Long)
            szReturningXML = CType(results(2),String)
            szReturningErrorMessages = CType(results(3),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' The invoice number is ByVal here; any number the service returns appears only at index 1
        ''' of the Completed event's results.
        ''' </summary>
        Public Overloads Sub GetInvoiceDetailAndPaymentRecordsAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal lInvoiceNumber As Long, ByVal szReturningXML As String, ByVal szReturningErrorMessages As String)
            Me.GetInvoiceDetailAndPaymentRecordsAsync(szQUALERAAffiliateID, szPassword, lInvoiceNumber, szReturningXML, szReturningErrorMessages, Nothing)
        End Sub
        
        Public Overloads Sub GetInvoiceDetailAndPaymentRecordsAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal lInvoiceNumber As Long, ByVal szReturningXML As String, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            If (Me.GetInvoiceDetailAndPaymentRecordsOperationCompleted Is Nothing) Then
                Me.GetInvoiceDetailAndPaymentRecordsOperationCompleted = AddressOf Me.OnGetInvoiceDetailAndPaymentRecordsOperationCompleted
            End If
            Me.InvokeAsync("GetInvoiceDetailAndPaymentRecords", New Object() {szQUALERAAffiliateID, szPassword, lInvoiceNumber, szReturningXML, szReturningErrorMessages}, Me.GetInvoiceDetailAndPaymentRecordsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Builds the event arguments only when a handler exists, using the four-slot result layout
        ''' of the blocking call.
        ''' </summary>
        Private Sub OnGetInvoiceDetailAndPaymentRecordsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetInvoiceDetailAndPaymentRecordsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetInvoiceDetailAndPaymentRecordsCompleted(Me, New GetInvoiceDetailAndPaymentRecordsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' TimedAuctionEventXML is ByRef, so the XML the caller posts is replaced by whatever the
        ''' reply holds at index 1. It becomes Nothing if the reply has none, so keep a copy if the
        ''' original is still needed.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/PostTimedAuctionEvents", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PostTimedAuctionEvents(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByRef TimedAuctionEventXML As String, ByRef szReturningErrorMessages As String) As Boolean
            ' The request holds the credentials, the event XML and the error slot; the reply adds
            ' the success flag in front at index 0.
            Dim results() As Object = Me.Invoke("PostTimedAuctionEvents", New Object() {szQUALERAAffiliateID, szPassword, TimedAuctionEventXML, szReturningErrorMessages})
            ' Read before the error text because the XML parameter comes first among the ByRef
            ' outputs in the declaration.
            TimedAuctionEventXML = CType(results(1),String)
            szReturningErrorMessages = CType(results(2),String)
            Return CType(results(0),Boolean)
        End Function
        
    End Class
    
End Namespace
