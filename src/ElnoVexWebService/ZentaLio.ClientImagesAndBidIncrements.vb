' Wraps remote operations of an auction service for one affiliate account: deleting timed-auction
' inventory items or checking whether they can be deleted, listing, adding and deleting client
' images, setting ten bid-increment tiers, updating payment settings, and fetching winning bids
' for a date range. Each operation has a blocking function that sends its arguments through the
' base class's Invoke and unpacks the returned object array, plus two asynchronous overloads and a
' private completion callback. The asynchronous path runs from the overload without state, to the
' overload with userState, to InvokeAsync, to the callback, and then to the operation's Completed
' event. Every request shown sends the affiliate ID and password first. Every reply carries a
' Boolean and an error-message string, and two operations also return an XML string.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ElnoVexWebService
    
    Partial Public Class ZentaLio
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Overloads Sub CheckIfOKToDeleteTimedAuctionInventoryItemAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal lQUALERAInventoryItemUniqueID As Long, ByVal szReturningErrorMessages As String)
            ' Passes Nothing as userState, so handlers get no state to tell overlapping calls
            ' apart, and this call cannot be singled out by a state object for cancellation.
            Me.CheckIfOKToDeleteTimedAuctionInventoryItemAsync(szQUALERAAffiliateID, szPassword, lQUALERAInventoryItemUniqueID, szReturningErrorMessages, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CheckIfOKToDeleteTimedAuctionInventoryItemAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal lQUALERAInventoryItemUniqueID As Long, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            ' Creates the completion delegate on the first call and reuses it on later calls on
            ' this proxy instance. Without it InvokeAsync would have no callback, and the
            ' Completed event would never be raised.
            If (Me.CheckIfOKToDeleteTimedAuctionInventoryItemOperationCompleted Is Nothing) Then
                Me.CheckIfOKToDeleteTimedAuctionInventoryItemOperationCompleted = AddressOf Me.OnCheckIfOKToDeleteTimedAuctionInventoryItemOperationCompleted
            End If
            ' The operation name string must match a web method this proxy knows, and the array
            ' must follow that method's parameter order. The error string is sent in the request
            ' as well. Its returned value reaches the caller only through the event arguments,
            ' because this parameter is ByVal.
            Me.InvokeAsync("CheckIfOKToDeleteTimedAuctionInventoryItem", New Object() {szQUALERAAffiliateID, szPassword, lQUALERAInventoryItemUniqueID, szReturningErrorMessages}, Me.CheckIfOKToDeleteTimedAuctionInventoryItemOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called by the base class when the request finishes. The call is posted through the
        ''' synchronization context captured when InvokeAsync started, so in a forms application
        ''' handlers run on the thread that started the call.
        ''' </summary>
        Private Sub OnCheckIfOKToDeleteTimedAuctionInventoryItemOperationCompleted(ByVal arg As Object)
            ' Tests the hidden backing field that VB creates for the event. If no handler is
            ' attached, nothing is raised and the outcome, including any error, is discarded.
            If (Not (Me.CheckIfOKToDeleteTimedAuctionInventoryItemCompletedEvent) Is Nothing) Then
                ' The base class hands this callback an InvokeCompletedEventArgs, so the cast
                ' holds. Its Results array has the same layout the blocking call returns, with the
                ' return value first. Error and Cancelled must be checked before those results are
                ' used.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the results, error, cancellation flag and the caller's userState
                ' unchanged into the operation-specific event arguments.
                RaiseEvent CheckIfOKToDeleteTimedAuctionInventoryItemCompleted(Me, New CheckIfOKToDeleteTimedAuctionInventoryItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteTimedAuctionInventoryItem", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteTimedAuctionInventoryItem(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal lQUALERAInventoryItemUniqueID As Long, ByRef szReturningErrorMessages As String) As Boolean
            ' Blocks until the reply arrives. A SOAP fault surfaces as a SoapException and a
            ' transport failure as a WebException, not as a False return. The incoming value of
            ' the ByRef error string is serialized into the request too.
            Dim results() As Object = Me.Invoke("DeleteTimedAuctionInventoryItem", New Object() {szQUALERAAffiliateID, szPassword, lQUALERAInventoryItemUniqueID, szReturningErrorMessages})
            ' Invoke returns the return value at index 0, followed by each ByRef parameter in
            ' declaration order. The error string is the only ByRef parameter here, so it sits at
            ' index 1.
            szReturningErrorMessages = CType(results(1),String)
            ' The ByRef string has already been written back before this unboxed Boolean is
            ' returned, so the caller can read both whatever the result.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DeleteTimedAuctionInventoryItemAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal lQUALERAInventoryItemUniqueID As Long, ByVal szReturningErrorMessages As String)
            ' Same shape as the check-delete overloads above. This one forwards to the stateful
            ' overload with Nothing as the state.
            Me.DeleteTimedAuctionInventoryItemAsync(szQUALERAAffiliateID, szPassword, lQUALERAInventoryItemUniqueID, szReturningErrorMessages, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteTimedAuctionInventoryItemAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal lQUALERAInventoryItemUniqueID As Long, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            ' Gives deletion its own delegate, distinct from the check-delete one, so each
            ' operation's completion raises only its own event.
            If (Me.DeleteTimedAuctionInventoryItemOperationCompleted Is Nothing) Then
                Me.DeleteTimedAuctionInventoryItemOperationCompleted = AddressOf Me.OnDeleteTimedAuctionInventoryItemOperationCompleted
            End If
            ' Uses the same operation name as the blocking DeleteTimedAuctionInventoryItem above,
            ' so both paths share one parameter layout: ID, password, the item ID as a Long, then
            ' the error string. A non-Nothing userState that is still in use by a pending call is
            ' rejected by the base class with an ArgumentException.
            Me.InvokeAsync("DeleteTimedAuctionInventoryItem", New Object() {szQUALERAAffiliateID, szPassword, lQUALERAInventoryItemUniqueID, szReturningErrorMessages}, Me.DeleteTimedAuctionInventoryItemOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises DeleteTimedAuctionInventoryItemCompleted only when a handler is attached. The
        ''' result Boolean and the error text stay inside the Results array carried by the event
        ''' arguments.
        ''' </summary>
        Private Sub OnDeleteTimedAuctionInventoryItemOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteTimedAuctionInventoryItemCompletedEvent) Is Nothing) Then
                ' The cast cannot fail, because InvokeAsync supplies this argument type to every
                ' completion callback.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteTimedAuctionInventoryItemCompleted(Me, New DeleteTimedAuctionInventoryItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetClientImageList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetClientImageList(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByRef szReturningClientImageListXML As String, ByRef szReturningErrorMessages As String) As Boolean
            ' The image-list string is ByRef, so its current value is sent as a request parameter
            ' even though the reply replaces it.
            Dim results() As Object = Me.Invoke("GetClientImageList", New Object() {szQUALERAAffiliateID, szPassword, szReturningClientImageListXML, szReturningErrorMessages})
            ' The return value is at index 0 and ByRef values follow in declaration order. Index 1
            ' is the image-list XML and index 2 is the error text. Reordering the two ByRef
            ' parameters in the signature would swap these indexes.
            szReturningClientImageListXML = CType(results(1),String)
            ' Read from index 2, one place later than in the single-ByRef operations, because the
            ' XML string comes first.
            szReturningErrorMessages = CType(results(2),String)
            ' Both ByRef strings are assigned before this return, so the caller sees the service's
            ' values whatever the Boolean holds.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetClientImageListAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szReturningClientImageListXML As String, ByVal szReturningErrorMessages As String)
            ' Forwards with Nothing as the state. The XML and error arguments are only sent,
            ' because the async overloads take them ByVal.
            Me.GetClientImageListAsync(szQUALERAAffiliateID, szPassword, szReturningClientImageListXML, szReturningErrorMessages, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetClientImageListAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szReturningClientImageListXML As String, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            ' Creates the image-list completion delegate once per proxy instance.
            If (Me.GetClientImageListOperationCompleted Is Nothing) Then
                Me.GetClientImageListOperationCompleted = AddressOf Me.OnGetClientImageListOperationCompleted
            End If
            ' The reply's XML reaches handlers through the event arguments' Results, at the same
            ' index 1 that the blocking call reads.
            Me.InvokeAsync("GetClientImageList", New Object() {szQUALERAAffiliateID, szPassword, szReturningClientImageListXML, szReturningErrorMessages}, Me.GetClientImageListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetClientImageListOperationCompleted(ByVal arg As Object)
            ' With no subscriber the completed result is discarded here.
            If (Not (Me.GetClientImageListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event arguments wrap the three-element Results array: the Boolean, the XML
                ' and the error text.
                RaiseEvent GetClientImageListCompleted(Me, New GetClientImageListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddClientImage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddClientImage(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal bytImageData() As Byte, ByVal lThumbImageLength As Long, ByRef szReturningErrorMessages As String) As Boolean
            ' bytImageData carries a base64Binary data type, so the serializer sends the bytes as
            ' base64 text, four characters for every three bytes. For example, a 30,000-byte image
            ' becomes a 40,000-character element. lThumbImageLength is sent as a separate Long,
            ' and nothing here compares it with the array length.
            Dim results() As Object = Me.Invoke("AddClientImage", New Object() {szQUALERAAffiliateID, szPassword, bytImageData, lThumbImageLength, szReturningErrorMessages})
            ' There is only one ByRef parameter, so the error text is at index 1 even though five
            ' values were sent.
            szReturningErrorMessages = CType(results(1),String)
            ' Unboxes the service's Boolean after the error string has been written back.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddClientImageAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal bytImageData() As Byte, ByVal lThumbImageLength As Long, ByVal szReturningErrorMessages As String)
            ' Forwards to the stateful overload with Nothing as the state.
            Me.AddClientImageAsync(szQUALERAAffiliateID, szPassword, bytImageData, lThumbImageLength, szReturningErrorMessages, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddClientImageAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal bytImageData() As Byte, ByVal lThumbImageLength As Long, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            ' Creates the add-image delegate lazily and keeps it for later calls.
            If (Me.AddClientImageOperationCompleted Is Nothing) Then
                Me.AddClientImageOperationCompleted = AddressOf Me.OnAddClientImageOperationCompleted
            End If
            ' The byte array here has no base64 attribute of its own. InvokeAsync looks up the
            ' blocking AddClientImage by name and serializes with its signature, so the bytes
            ' still travel as base64, and the array order must match that signature.
            Me.InvokeAsync("AddClientImage", New Object() {szQUALERAAffiliateID, szPassword, bytImageData, lThumbImageLength, szReturningErrorMessages}, Me.AddClientImageOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddClientImageOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when no handler has subscribed.
            If (Not (Me.AddClientImageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the raw Results array, the error, the cancellation flag and the state to
                ' the add-image event arguments.
                RaiseEvent AddClientImageCompleted(Me, New AddClientImageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteClientImage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteClientImage(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szFileNameToDelete As String, ByRef szReturningErrorMessages As String) As Boolean
            ' szFileNameToDelete is sent exactly as given. No trimming or path handling happens on
            ' this side.
            Dim results() As Object = Me.Invoke("DeleteClientImage", New Object() {szQUALERAAffiliateID, szPassword, szFileNameToDelete, szReturningErrorMessages})
            ' The single ByRef string comes back at index 1.
            szReturningErrorMessages = CType(results(1),String)
            ' Returns the service's Boolean after the error text has been assigned.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DeleteClientImageAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szFileNameToDelete As String, ByVal szReturningErrorMessages As String)
            ' Forwards with Nothing as the state, like the other parameterless-state overloads.
            Me.DeleteClientImageAsync(szQUALERAAffiliateID, szPassword, szFileNameToDelete, szReturningErrorMessages, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteClientImageAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szFileNameToDelete As String, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            ' Creates the delete-image completion delegate once and reuses it on later calls.
            If (Me.DeleteClientImageOperationCompleted Is Nothing) Then
                Me.DeleteClientImageOperationCompleted = AddressOf Me.OnDeleteClientImageOperationCompleted
            End If
            ' Parameter order must match the blocking DeleteClientImage: ID, password, file name,
            ' then the error string.
            Me.InvokeAsync("DeleteClientImage", New Object() {szQUALERAAffiliateID, szPassword, szFileNameToDelete, szReturningErrorMessages}, Me.DeleteClientImageOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteClientImageOperationCompleted(ByVal arg As Object)
            ' Only raises when something is listening for DeleteClientImageCompleted.
            If (Not (Me.DeleteClientImageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the completion data in the delete-image event arguments unchanged.
                RaiseEvent DeleteClientImageCompleted(Me, New DeleteClientImageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateBidIncrementationForAffiliate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateBidIncrementationForAffiliate(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal dL1IncrementFromAmount As Double, ByVal dL1IncrementToAmount As Double, ByVal dL1IncrementIncrement As Double, ByVal dL2IncrementFromAmount As Double, ByVal dL2IncrementToAmount As Double, ByVal dL2IncrementIncrement As Double, ByVal dL3IncrementFromAmount As Double, ByVal dL3IncrementToAmount As Double, ByVal dL3IncrementIncrement As Double, ByVal dL4IncrementFromAmount As Double, ByVal dL4IncrementToAmount As Double, ByVal dL4IncrementIncrement As Double, ByVal dL5IncrementFromAmount As Double, ByVal dL5IncrementToAmount As Double, ByVal dL5IncrementIncrement As Double, ByVal dL6IncrementFromAmount As Double, ByVal dL6IncrementToAmount As Double, ByVal dL6IncrementIncrement As Double, ByVal dL7IncrementFromAmount As Double, ByVal dL7IncrementToAmount As Double, ByVal dL7IncrementIncrement As Double, ByVal dL8IncrementFromAmount As Double, ByVal dL8IncrementToAmount As Double, ByVal dL8IncrementIncrement As Double, ByVal dL9IncrementFromAmount As Double, ByVal dL9IncrementToAmount As Double, ByVal dL9IncrementIncrement As Double, ByVal dL10IncrementFromAmount As Double, ByVal dL10IncrementToAmount As Double, ByVal dL10IncrementIncrement As Double, ByRef szReturningErrorMessages As String) As Boolean
            ' Packs 33 values. The ID and password are at indexes 0 and 1. Ten from/to/increment
            ' triples follow, with tier n at indexes 3n-1, 3n and 3n+1: tier 1 at 2, 3 and 4, and
            ' tier 10 at 29, 30 and 31. The error string is last, at 32. No check for order, gaps
            ' or overlap between tiers happens on this side.
            Dim results() As Object = Me.Invoke("UpdateBidIncrementationForAffiliate", New Object() {szQUALERAAffiliateID, szPassword, dL1IncrementFromAmount, dL1IncrementToAmount, dL1IncrementIncrement, dL2IncrementFromAmount, dL2IncrementToAmount, dL2IncrementIncrement, dL3IncrementFromAmount, dL3IncrementToAmount, dL3IncrementIncrement, dL4IncrementFromAmount, dL4IncrementToAmount, dL4IncrementIncrement, dL5IncrementFromAmount, dL5IncrementToAmount, dL5IncrementIncrement, dL6IncrementFromAmount, dL6IncrementToAmount, dL6IncrementIncrement, dL7IncrementFromAmount, dL7IncrementToAmount, dL7IncrementIncrement, dL8IncrementFromAmount, dL8IncrementToAmount, dL8IncrementIncrement, dL9IncrementFromAmount, dL9IncrementToAmount, dL9IncrementIncrement, dL10IncrementFromAmount, dL10IncrementToAmount, dL10IncrementIncrement, szReturningErrorMessages})
            ' There are 33 inputs but only one ByRef parameter, so the error text is still at
            ' index 1.
            szReturningErrorMessages = CType(results(1),String)
            ' Returns the service's Boolean for the whole tier set. The proxy cannot report which
            ' tier was involved.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateBidIncrementationForAffiliateAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal dL1IncrementFromAmount As Double, ByVal dL1IncrementToAmount As Double, ByVal dL1IncrementIncrement As Double, ByVal dL2IncrementFromAmount As Double, ByVal dL2IncrementToAmount As Double, ByVal dL2IncrementIncrement As Double, ByVal dL3IncrementFromAmount As Double, ByVal dL3IncrementToAmount As Double, ByVal dL3IncrementIncrement As Double, ByVal dL4IncrementFromAmount As Double, ByVal dL4IncrementToAmount As Double, ByVal dL4IncrementIncrement As Double, ByVal dL5IncrementFromAmount As Double, ByVal dL5IncrementToAmount As Double, ByVal dL5IncrementIncrement As Double, ByVal dL6IncrementFromAmount As Double, ByVal dL6IncrementToAmount As Double, ByVal dL6IncrementIncrement As Double, ByVal dL7IncrementFromAmount As Double, ByVal dL7IncrementToAmount As Double, ByVal dL7IncrementIncrement As Double, ByVal dL8IncrementFromAmount As Double, ByVal dL8IncrementToAmount As Double, ByVal dL8IncrementIncrement As Double, ByVal dL9IncrementFromAmount As Double, ByVal dL9IncrementToAmount As Double, ByVal dL9IncrementIncrement As Double, ByVal dL10IncrementFromAmount As Double, ByVal dL10IncrementToAmount As Double, ByVal dL10IncrementIncrement As Double, ByVal szReturningErrorMessages As String)
            ' Forwards all 30 tier values and the error string unchanged, adding Nothing as the
            ' state.
            Me.UpdateBidIncrementationForAffiliateAsync(szQUALERAAffiliateID, szPassword, dL1IncrementFromAmount, dL1IncrementToAmount, dL1IncrementIncrement, dL2IncrementFromAmount, dL2IncrementToAmount, dL2IncrementIncrement, dL3IncrementFromAmount, dL3IncrementToAmount, dL3IncrementIncrement, dL4IncrementFromAmount, dL4IncrementToAmount, dL4IncrementIncrement, dL5IncrementFromAmount, dL5IncrementToAmount, dL5IncrementIncrement, dL6IncrementFromAmount, dL6IncrementToAmount, dL6IncrementIncrement, dL7IncrementFromAmount, dL7IncrementToAmount, dL7IncrementIncrement, dL8IncrementFromAmount, dL8IncrementToAmount, dL8IncrementIncrement, dL9IncrementFromAmount, dL9IncrementToAmount, dL9IncrementIncrement, dL10IncrementFromAmount, dL10IncrementToAmount, dL10IncrementIncrement, szReturningErrorMessages, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateBidIncrementationForAffiliateAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal dL1IncrementFromAmount As Double, ByVal dL1IncrementToAmount As Double, ByVal dL1IncrementIncrement As Double, ByVal dL2IncrementFromAmount As Double, ByVal dL2IncrementToAmount As Double, ByVal dL2IncrementIncrement As Double, ByVal dL3IncrementFromAmount As Double, ByVal dL3IncrementToAmount As Double, ByVal dL3IncrementIncrement As Double, ByVal dL4IncrementFromAmount As Double, ByVal dL4IncrementToAmount As Double, ByVal dL4IncrementIncrement As Double, ByVal dL5IncrementFromAmount As Double, ByVal dL5IncrementToAmount As Double, ByVal dL5IncrementIncrement As Double, ByVal dL6IncrementFromAmount As Double, ByVal dL6IncrementToAmount As Double, ByVal dL6IncrementIncrement As Double, ByVal dL7IncrementFromAmount As Double, ByVal dL7IncrementToAmount As Double, ByVal dL7IncrementIncrement As Double, ByVal dL8IncrementFromAmount As Double, ByVal dL8IncrementToAmount As Double, ByVal dL8IncrementIncrement As Double, ByVal dL9IncrementFromAmount As Double, ByVal dL9IncrementToAmount As Double, ByVal dL9IncrementIncrement As Double, ByVal dL10IncrementFromAmount As Double, ByVal dL10IncrementToAmount As Double, ByVal dL10IncrementIncrement As Double, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            ' Creates the bid-increment completion delegate once per proxy instance.
            If (Me.UpdateBidIncrementationForAffiliateOperationCompleted Is Nothing) Then
                Me.UpdateBidIncrementationForAffiliateOperationCompleted = AddressOf Me.OnUpdateBidIncrementationForAffiliateOperationCompleted
            End If
            ' This array must keep the same 33-element order as the blocking call. Values are
            ' matched to parameter names by position, so two transposed tier values would be sent
            ' under each other's names without any error.
            Me.InvokeAsync("UpdateBidIncrementationForAffiliate", New Object() {szQUALERAAffiliateID, szPassword, dL1IncrementFromAmount, dL1IncrementToAmount, dL1IncrementIncrement, dL2IncrementFromAmount, dL2IncrementToAmount, dL2IncrementIncrement, dL3IncrementFromAmount, dL3IncrementToAmount, dL3IncrementIncrement, dL4IncrementFromAmount, dL4IncrementToAmount, dL4IncrementIncrement, dL5IncrementFromAmount, dL5IncrementToAmount, dL5IncrementIncrement, dL6IncrementFromAmount, dL6IncrementToAmount, dL6IncrementIncrement, dL7IncrementFromAmount, dL7IncrementToAmount, dL7IncrementIncrement, dL8IncrementFromAmount, dL8IncrementToAmount, dL8IncrementIncrement, dL9IncrementFromAmount, dL9IncrementToAmount, dL9IncrementIncrement, dL10IncrementFromAmount, dL10IncrementToAmount, dL10IncrementIncrement, szReturningErrorMessages}, Me.UpdateBidIncrementationForAffiliateOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateBidIncrementationForAffiliateOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, the result of the tier update is discarded.
            If (Not (Me.UpdateBidIncrementationForAffiliateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Results unchanged. The Boolean is at index 0 and the error text at index
                ' 1.
                RaiseEvent UpdateBidIncrementationForAffiliateCompleted(Me, New UpdateBidIncrementationForAffiliateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateAffiliatePaymentMethods", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateAffiliatePaymentMethods(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal bUseXCharge As Boolean, ByVal szXCTerminalID As String, ByVal szXCXwebID As String, ByVal szXCAuthKey As String, ByVal szXCIndustry As String, ByVal bUsePayPal As Boolean, ByVal szPayPalAccountID As String, ByVal szPayPalPassword As String, ByVal szMonetaryUnit As String, ByRef szReturningErrorMessages As String) As Boolean
            ' Sends both flags together with every related string each time, whatever the flags
            ' hold: four XC strings after bUseXCharge and two PayPal strings after bUsePayPal. The
            ' proxy does not blank the strings of a method that is switched off. szMonetaryUnit is
            ' sent as plain text with no format check here.
            Dim results() As Object = Me.Invoke("UpdateAffiliatePaymentMethods", New Object() {szQUALERAAffiliateID, szPassword, bUseXCharge, szXCTerminalID, szXCXwebID, szXCAuthKey, szXCIndustry, bUsePayPal, szPayPalAccountID, szPayPalPassword, szMonetaryUnit, szReturningErrorMessages})
            ' The twelve inputs include only one ByRef parameter, so the error text comes from
            ' index 1.
            szReturningErrorMessages = CType(results(1),String)
            ' Returns the service's Boolean after the error text has been written back.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateAffiliatePaymentMethodsAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal bUseXCharge As Boolean, ByVal szXCTerminalID As String, ByVal szXCXwebID As String, ByVal szXCAuthKey As String, ByVal szXCIndustry As String, ByVal bUsePayPal As Boolean, ByVal szPayPalAccountID As String, ByVal szPayPalPassword As String, ByVal szMonetaryUnit As String, ByVal szReturningErrorMessages As String)
            ' Forwards every payment setting unchanged, adding Nothing as the state.
            Me.UpdateAffiliatePaymentMethodsAsync(szQUALERAAffiliateID, szPassword, bUseXCharge, szXCTerminalID, szXCXwebID, szXCAuthKey, szXCIndustry, bUsePayPal, szPayPalAccountID, szPayPalPassword, szMonetaryUnit, szReturningErrorMessages, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateAffiliatePaymentMethodsAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal bUseXCharge As Boolean, ByVal szXCTerminalID As String, ByVal szXCXwebID As String, ByVal szXCAuthKey As String, ByVal szXCIndustry As String, ByVal bUsePayPal As Boolean, ByVal szPayPalAccountID As String, ByVal szPayPalPassword As String, ByVal szMonetaryUnit As String, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            ' Creates the payment-settings completion delegate on first use.
            If (Me.UpdateAffiliatePaymentMethodsOperationCompleted Is Nothing) Then
                Me.UpdateAffiliatePaymentMethodsOperationCompleted = AddressOf Me.OnUpdateAffiliatePaymentMethodsOperationCompleted
            End If
            ' The order must follow the blocking UpdateAffiliatePaymentMethods exactly. The two
            ' Booleans sit at indexes 2 and 7, and a shift would send a string under a Boolean
            ' name.
            Me.InvokeAsync("UpdateAffiliatePaymentMethods", New Object() {szQUALERAAffiliateID, szPassword, bUseXCharge, szXCTerminalID, szXCXwebID, szXCAuthKey, szXCIndustry, bUsePayPal, szPayPalAccountID, szPayPalPassword, szMonetaryUnit, szReturningErrorMessages}, Me.UpdateAffiliatePaymentMethodsOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateAffiliatePaymentMethodsOperationCompleted(ByVal arg As Object)
            ' Raises nothing when no handler is subscribed.
            If (Not (Me.UpdateAffiliatePaymentMethodsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the payment-update outcome for handlers, including any Error set by the
                ' base class.
                RaiseEvent UpdateAffiliatePaymentMethodsCompleted(Me, New UpdateAffiliatePaymentMethodsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetWinningBidsByDateRange", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetWinningBidsByDateRange(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal dteStartingDate As Date, ByVal dteEndingDate As Date, ByRef szReturningXML As String, ByRef szReturningErrorMessages As String) As Boolean
            ' Each Date is serialized as an XML dateTime, and its Kind decides whether a time-zone
            ' offset is written. The range is sent as given, with no check here that the start
            ' precedes the end. The XML string is ByRef, so its incoming value is sent too.
            Dim results() As Object = Me.Invoke("GetWinningBidsByDateRange", New Object() {szQUALERAAffiliateID, szPassword, dteStartingDate, dteEndingDate, szReturningXML, szReturningErrorMessages})
            ' Index 1 holds the winning-bid XML, because it is the first ByRef parameter.
            szReturningXML = CType(results(1),String)
            ' Index 2 holds the error text, the second ByRef parameter.
            szReturningErrorMessages = CType(results(2),String)
            ' Both ByRef strings are assigned before the Boolean is returned.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetWinningBidsByDateRangeAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal dteStartingDate As Date, ByVal dteEndingDate As Date, ByVal szReturningXML As String, ByVal szReturningErrorMessages As String)
            ' Forwards with Nothing as the state.
            Me.GetWinningBidsByDateRangeAsync(szQUALERAAffiliateID, szPassword, dteStartingDate, dteEndingDate, szReturningXML, szReturningErrorMessages, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetWinningBidsByDateRangeAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal dteStartingDate As Date, ByVal dteEndingDate As Date, ByVal szReturningXML As String, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            ' Creates the date-range completion delegate once and reuses it on later calls.
            If (Me.GetWinningBidsByDateRangeOperationCompleted Is Nothing) Then
                Me.GetWinningBidsByDateRangeOperationCompleted = AddressOf Me.OnGetWinningBidsByDateRangeOperationCompleted
            End If
            ' Uses the blocking method's parameter order: two Dates at indexes 2 and 3, then the
            ' XML and error strings.
            Me.InvokeAsync("GetWinningBidsByDateRange", New Object() {szQUALERAAffiliateID, szPassword, dteStartingDate, dteEndingDate, szReturningXML, szReturningErrorMessages}, Me.GetWinningBidsByDateRangeOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetWinningBidsByDateRangeOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the winning-bid result is discarded.
            If (Not (Me.GetWinningBidsByDateRangeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results keeps the blocking layout, with the Boolean at 0, the XML at 1 and the
                ' errors at 2, for the event arguments to expose.
                RaiseEvent GetWinningBidsByDateRangeCompleted(Me, New GetWinningBidsByDateRangeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
