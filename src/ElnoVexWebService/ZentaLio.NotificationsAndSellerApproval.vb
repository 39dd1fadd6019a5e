' Exposes remote SOAP operations as methods on the client proxy: pending e-mail notifications,
' timed-auction events, seller approval of bids, event sales totals, item ID lookup, invoiced bid
' status, the affiliate list, subdomain registration and site logins. Each blocking method passes
' its arguments, in declared order, to Invoke and copies the returned array back into its ByRef
' parameters; index 0 always holds the Boolean result. Each Async method without a user state
' forwards Nothing to a fuller overload. That overload sets up a per-operation callback field once
' and calls InvokeAsync. When the call finishes, the callback wraps the framework's completion
' data in an operation-specific args object and raises the matching Completed event, but only when
' a handler is attached.
Option Strict Off
Option Explicit On


Namespace ElnoVexWebService
    
    Partial Public Class ZentaLio
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Overloads Sub PostTimedAuctionEventsAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal TimedAuctionEventXML As String, ByVal szReturningErrorMessages As String)
            ' Forwards Nothing as the user state, so the completion event carries no token that
            ' tells overlapping calls to this operation apart; callers that need one should use
            ' the overload taking userState.
            Me.PostTimedAuctionEventsAsync(szQUALERAAffiliateID, szPassword, TimedAuctionEventXML, szReturningErrorMessages, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub PostTimedAuctionEventsAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal TimedAuctionEventXML As String, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            ' The callback delegate is built on the first asynchronous call and kept in the field,
            ' so later calls on the same instance reuse it instead of allocating a new one each
            ' time.
            If (Me.PostTimedAuctionEventsOperationCompleted Is Nothing) Then
                Me.PostTimedAuctionEventsOperationCompleted = AddressOf Me.OnPostTimedAuctionEventsOperationCompleted
            End If
            ' InvokeAsync maps the array to the wrapped request by position, so the element order
            ' must match the service operation's parameter order; the outcome arrives only through
            ' the Completed event, never through these ByVal arguments.
            Me.InvokeAsync("PostTimedAuctionEvents", New Object() {szQUALERAAffiliateID, szPassword, TimedAuctionEventXML, szReturningErrorMessages}, Me.PostTimedAuctionEventsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the asynchronous call ends, whether it succeeded, failed or was cancelled; arg
        ''' is the completion object that InvokeAsync hands to the callback.
        ''' </summary>
        Private Sub OnPostTimedAuctionEventsOperationCompleted(ByVal arg As Object)
            ' PostTimedAuctionEventsCompletedEvent is the hidden backing field Visual Basic
            ' creates for the event; it is Nothing when no handler is attached, and in that case
            ' the result and any error are silently dropped.
            If (Not (Me.PostTimedAuctionEventsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed on unchanged beside the raw results array, so
                ' handlers should check them before reading any result value.
                RaiseEvent PostTimedAuctionEventsCompleted(Me, New PostTimedAuctionEventsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetPendingEmailNotifications", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPendingEmailNotifications(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByRef szReturningNotificationData As String, ByRef szReturningErrorMessages As String) As Boolean
            ' Invoke blocks until the response arrives; on a SOAP fault or transport failure it
            ' throws, and the ByRef outputs keep the values they had. The results array holds the
            ' return value first, then each ByRef parameter in declared order, giving three
            ' entries here.
            Dim results() As Object = Me.Invoke("GetPendingEmailNotifications", New Object() {szQUALERAAffiliateID, szPassword, szReturningNotificationData, szReturningErrorMessages})
            ' The ByRef values are sent in the request as inputs and are then overwritten here
            ' with whatever the service returns.
            szReturningNotificationData = CType(results(1),String)
            szReturningErrorMessages = CType(results(2),String)
            ' A False result together with text in szReturningErrorMessages is how the service
            ' reports a failure without a fault, so callers should test both.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetPendingEmailNotificationsAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szReturningNotificationData As String, ByVal szReturningErrorMessages As String)
            ' Passes Nothing as the user state; the completion event's UserState is then Nothing.
            Me.GetPendingEmailNotificationsAsync(szQUALERAAffiliateID, szPassword, szReturningNotificationData, szReturningErrorMessages, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetPendingEmailNotificationsAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szReturningNotificationData As String, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            ' Same one-time callback setup as the other operations, using this operation's own
            ' field so completions are routed to the right event.
            If (Me.GetPendingEmailNotificationsOperationCompleted Is Nothing) Then
                Me.GetPendingEmailNotificationsOperationCompleted = AddressOf Me.OnGetPendingEmailNotificationsOperationCompleted
            End If
            ' The two output strings are sent only as request values; their returned contents
            ' reach the caller solely through GetPendingEmailNotificationsCompletedEventArgs.
            Me.InvokeAsync("GetPendingEmailNotifications", New Object() {szQUALERAAffiliateID, szPassword, szReturningNotificationData, szReturningErrorMessages}, Me.GetPendingEmailNotificationsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPendingEmailNotificationsOperationCompleted(ByVal arg As Object)
            ' With no handler attached to GetPendingEmailNotificationsCompleted, the fetched
            ' notification data is discarded.
            If (Not (Me.GetPendingEmailNotificationsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The completion data's Results array uses the same layout as the synchronous
                ' call: Boolean, then notification data, then error text.
                RaiseEvent GetPendingEmailNotificationsCompleted(Me, New GetPendingEmailNotificationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeletePendingEmailNotification", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeletePendingEmailNotification(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByRef lPendingEmailID As Long, ByRef szReturningErrorMessages As String) As Boolean
            ' lPendingEmailID is ByRef, so it travels both ways: the caller's ID is sent, and the
            ' value the service returns in results(1) replaces the caller's variable.
            Dim results() As Object = Me.Invoke("DeletePendingEmailNotification", New Object() {szQUALERAAffiliateID, szPassword, lPendingEmailID, szReturningErrorMessages})
            ' After this line the caller's ID variable holds the service's returned value, which
            ' may differ from the one that was sent.
            lPendingEmailID = CType(results(1),Long)
            szReturningErrorMessages = CType(results(2),String)
            ' A True return only reflects the service's reply; the proxy does not itself check
            ' that the notification was removed.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DeletePendingEmailNotificationAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal lPendingEmailID As Long, ByVal szReturningErrorMessages As String)
            ' Forwards with a Nothing user state to the five-argument overload below.
            Me.DeletePendingEmailNotificationAsync(szQUALERAAffiliateID, szPassword, lPendingEmailID, szReturningErrorMessages, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeletePendingEmailNotificationAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal lPendingEmailID As Long, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            ' The callback field is filled once per instance; every later
            ' DeletePendingEmailNotificationAsync call reuses it.
            If (Me.DeletePendingEmailNotificationOperationCompleted Is Nothing) Then
                Me.DeletePendingEmailNotificationOperationCompleted = AddressOf Me.OnDeletePendingEmailNotificationOperationCompleted
            End If
            ' The ID is passed ByVal here, so any value the service sends back is readable only
            ' from the completion event's results.
            Me.InvokeAsync("DeletePendingEmailNotification", New Object() {szQUALERAAffiliateID, szPassword, lPendingEmailID, szReturningErrorMessages}, Me.DeletePendingEmailNotificationOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeletePendingEmailNotificationOperationCompleted(ByVal arg As Object)
            ' No handler means the outcome of the delete, including any error, goes unnoticed.
            If (Not (Me.DeletePendingEmailNotificationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeletePendingEmailNotificationCompleted(Me, New DeletePendingEmailNotificationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTotalSalesForEvent", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTotalSalesForEvent(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal lEventID As Long, ByRef dReturningTotalSales As Double, ByRef szReturningErrorMessages As String) As Boolean
            ' lEventID is ByVal, so it is sent but not echoed back: results holds the Boolean, the
            ' total and the error text. For example, a reply of True, 1250.5 and an empty string
            ' sets dReturningTotalSales to 1250.5.
            Dim results() As Object = Me.Invoke("GetTotalSalesForEvent", New Object() {szQUALERAAffiliateID, szPassword, lEventID, dReturningTotalSales, szReturningErrorMessages})
            ' The total is unboxed from the response as a Double; the value passed in by the
            ' caller is only sent, never used here.
            dReturningTotalSales = CType(results(1),Double)
            szReturningErrorMessages = CType(results(2),String)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetTotalSalesForEventAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal lEventID As Long, ByVal dReturningTotalSales As Double, ByVal szReturningErrorMessages As String)
            ' Forwards with Nothing as the user state.
            Me.GetTotalSalesForEventAsync(szQUALERAAffiliateID, szPassword, lEventID, dReturningTotalSales, szReturningErrorMessages, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetTotalSalesForEventAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal lEventID As Long, ByVal dReturningTotalSales As Double, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            ' Lazily binds OnGetTotalSalesForEventOperationCompleted the first time this
            ' asynchronous operation is used on this instance.
            If (Me.GetTotalSalesForEventOperationCompleted Is Nothing) Then
                Me.GetTotalSalesForEventOperationCompleted = AddressOf Me.OnGetTotalSalesForEventOperationCompleted
            End If
            ' The argument order here must match the synchronous call's array so the request
            ' elements line up with the service's parameters.
            Me.InvokeAsync("GetTotalSalesForEvent", New Object() {szQUALERAAffiliateID, szPassword, lEventID, dReturningTotalSales, szReturningErrorMessages}, Me.GetTotalSalesForEventOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetTotalSalesForEventOperationCompleted(ByVal arg As Object)
            ' GetTotalSalesForEventCompletedEvent is the event's hidden backing field; a Nothing
            ' value means no subscriber.
            If (Not (Me.GetTotalSalesForEventCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The total for the event is read from the forwarded Results array in the event
                ' args, not from any argument of the async call.
                RaiseEvent GetTotalSalesForEventCompleted(Me, New GetTotalSalesForEventCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetBidsPendingSellerApproval", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetBidsPendingSellerApproval(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByRef szReturningXML As String, ByRef szReturningErrorMessages As String) As Boolean
            ' szReturningXML comes back as raw text; this proxy does not parse or validate it, so
            ' callers must handle empty or malformed XML themselves.
            Dim results() As Object = Me.Invoke("GetBidsPendingSellerApproval", New Object() {szQUALERAAffiliateID, szPassword, szReturningXML, szReturningErrorMessages})
            ' Index 1 is the first ByRef parameter after the Boolean at index 0.
            szReturningXML = CType(results(1),String)
            szReturningErrorMessages = CType(results(2),String)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetBidsPendingSellerApprovalAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szReturningXML As String, ByVal szReturningErrorMessages As String)
            ' Forwards with a Nothing user state.
            Me.GetBidsPendingSellerApprovalAsync(szQUALERAAffiliateID, szPassword, szReturningXML, szReturningErrorMessages, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetBidsPendingSellerApprovalAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szReturningXML As String, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            ' Same lazy callback setup, kept in this operation's own field.
            If (Me.GetBidsPendingSellerApprovalOperationCompleted Is Nothing) Then
                Me.GetBidsPendingSellerApprovalOperationCompleted = AddressOf Me.OnGetBidsPendingSellerApprovalOperationCompleted
            End If
            ' Both returned strings reach the caller only through
            ' GetBidsPendingSellerApprovalCompletedEventArgs.
            Me.InvokeAsync("GetBidsPendingSellerApproval", New Object() {szQUALERAAffiliateID, szPassword, szReturningXML, szReturningErrorMessages}, Me.GetBidsPendingSellerApprovalOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetBidsPendingSellerApprovalOperationCompleted(ByVal arg As Object)
            ' Without a handler on GetBidsPendingSellerApprovalCompleted, the returned XML is
            ' lost.
            If (Not (Me.GetBidsPendingSellerApprovalCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetBidsPendingSellerApprovalCompleted(Me, New GetBidsPendingSellerApprovalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MarkItemAsAwaitingSellerApproval", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function MarkItemAsAwaitingSellerApproval(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByRef lTimedAuctionInventoryItemUniqueID As Long, ByRef szReturningErrorMessages As String) As Boolean
            ' The item ID is ByRef, so the caller's variable is replaced by the service's returned
            ' value at index 1.
            Dim results() As Object = Me.Invoke("MarkItemAsAwaitingSellerApproval", New Object() {szQUALERAAffiliateID, szPassword, lTimedAuctionInventoryItemUniqueID, szReturningErrorMessages})
            lTimedAuctionInventoryItemUniqueID = CType(results(1),Long)
            szReturningErrorMessages = CType(results(2),String)
            ' The Boolean at index 0 is the service's success flag; any failure detail is in the
            ' error text assigned above.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub MarkItemAsAwaitingSellerApprovalAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal lTimedAuctionInventoryItemUniqueID As Long, ByVal szReturningErrorMessages As String)
            ' Forwards with Nothing as the user state.
            Me.MarkItemAsAwaitingSellerApprovalAsync(szQUALERAAffiliateID, szPassword, lTimedAuctionInventoryItemUniqueID, szReturningErrorMessages, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub MarkItemAsAwaitingSellerApprovalAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal lTimedAuctionInventoryItemUniqueID As Long, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            ' The callback is created on first use and reused for each later call on this
            ' instance.
            If (Me.MarkItemAsAwaitingSellerApprovalOperationCompleted Is Nothing) Then
                Me.MarkItemAsAwaitingSellerApprovalOperationCompleted = AddressOf Me.OnMarkItemAsAwaitingSellerApprovalOperationCompleted
            End If
            ' The item ID is sent ByVal here; any returned ID appears only in the event args.
            Me.InvokeAsync("MarkItemAsAwaitingSellerApproval", New Object() {szQUALERAAffiliateID, szPassword, lTimedAuctionInventoryItemUniqueID, szReturningErrorMessages}, Me.MarkItemAsAwaitingSellerApprovalOperationCompleted, userState)
        End Sub
        
        Private Sub OnMarkItemAsAwaitingSellerApprovalOperationCompleted(ByVal arg As Object)
            ' The event is raised only when at least one handler is attached.
            If (Not (Me.MarkItemAsAwaitingSellerApprovalCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent MarkItemAsAwaitingSellerApprovalCompleted(Me, New MarkItemAsAwaitingSellerApprovalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetQUALERATimedAuctionInvItemUniqueID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetQUALERATimedAuctionInvItemUniqueID(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal lAffiliateInventoryItemUniqueID As Long, ByRef lReturningQUALERAItemUniqueID As Long, ByRef szReturningErrorMessages As String) As Boolean
            ' Only lReturningQUALERAItemUniqueID and the error text are ByRef, so results holds three
            ' entries: the Boolean, the QUALERA item ID and the error text.
            Dim results() As Object = Me.Invoke("GetQUALERATimedAuctionInvItemUniqueID", New Object() {szQUALERAAffiliateID, szPassword, lAffiliateInventoryItemUniqueID, lReturningQUALERAItemUniqueID, szReturningErrorMessages})
            ' lAffiliateInventoryItemUniqueID is the affiliate-side ID that is sent; the ID the
            ' service maps it to comes back here.
            lReturningQUALERAItemUniqueID = CType(results(1),Long)
            szReturningErrorMessages = CType(results(2),String)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetQUALERATimedAuctionInvItemUniqueIDAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal lAffiliateInventoryItemUniqueID As Long, ByVal lReturningQUALERAItemUniqueID As Long, ByVal szReturningErrorMessages As String)
            ' Forwards with a Nothing user state to the six-argument overload.
            Me.GetQUALERATimedAuctionInvItemUniqueIDAsync(szQUALERAAffiliateID, szPassword, lAffiliateInventoryItemUniqueID, lReturningQUALERAItemUniqueID, szReturningErrorMessages, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetQUALERATimedAuctionInvItemUniqueIDAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal lAffiliateInventoryItemUniqueID As Long, ByVal lReturningQUALERAItemUniqueID As Long, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            ' Creates the completion callback on first use only.
            If (Me.GetQUALERATimedAuctionInvItemUniqueIDOperationCompleted Is Nothing) Then
                Me.GetQUALERATimedAuctionInvItemUniqueIDOperationCompleted = AddressOf Me.OnGetQUALERATimedAuctionInvItemUniqueIDOperationCompleted
            End If
            ' Five request values in the same order as the synchronous call; the
            ' lReturningQUALERAItemUniqueID value is sent but its result is read from the event
            ' args.
            Me.InvokeAsync("GetQUALERATimedAuctionInvItemUniqueID", New Object() {szQUALERAAffiliateID, szPassword, lAffiliateInventoryItemUniqueID, lReturningQUALERAItemUniqueID, szReturningErrorMessages}, Me.GetQUALERATimedAuctionInvItemUniqueIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetQUALERATimedAuctionInvItemUniqueIDOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when no handler is attached.
            If (Not (Me.GetQUALERATimedAuctionInvItemUniqueIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetQUALERATimedAuctionInvItemUniqueIDCompleted(Me, New GetQUALERATimedAuctionInvItemUniqueIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SetBidStatusToInvoicedByClient", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetBidStatusToInvoicedByClient(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal lAffiliateInventoryItemUniqueID As Long, ByRef szReturningErrorMessages As String) As Boolean
            ' Only the error text is ByRef, so results has two entries: the Boolean at 0 and the
            ' error text at 1. Using index 2, as the three-entry operations do, would fail with an
            ' index out of range.
            Dim results() As Object = Me.Invoke("SetBidStatusToInvoicedByClient", New Object() {szQUALERAAffiliateID, szPassword, lAffiliateInventoryItemUniqueID, szReturningErrorMessages})
            ' Index 1 here is the error text, not a data value.
            szReturningErrorMessages = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SetBidStatusToInvoicedByClientAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal lAffiliateInventoryItemUniqueID As Long, ByVal szReturningErrorMessages As String)
            ' Forwards with Nothing as the user state.
            Me.SetBidStatusToInvoicedByClientAsync(szQUALERAAffiliateID, szPassword, lAffiliateInventoryItemUniqueID, szReturningErrorMessages, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetBidStatusToInvoicedByClientAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal lAffiliateInventoryItemUniqueID As Long, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            ' The callback field is filled once and reused afterwards.
            If (Me.SetBidStatusToInvoicedByClientOperationCompleted Is Nothing) Then
                Me.SetBidStatusToInvoicedByClientOperationCompleted = AddressOf Me.OnSetBidStatusToInvoicedByClientOperationCompleted
            End If
            ' The request values match the synchronous call's order; only the error text and the
            ' Boolean come back.
            Me.InvokeAsync("SetBidStatusToInvoicedByClient", New Object() {szQUALERAAffiliateID, szPassword, lAffiliateInventoryItemUniqueID, szReturningErrorMessages}, Me.SetBidStatusToInvoicedByClientOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetBidStatusToInvoicedByClientOperationCompleted(ByVal arg As Object)
            ' No handler means the status change outcome is not reported.
            If (Not (Me.SetBidStatusToInvoicedByClientCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SetBidStatusToInvoicedByClientCompleted(Me, New SetBidStatusToInvoicedByClientCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAffiliateList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAffiliateList(ByRef szAffiliateXML As String, ByRef szReturningErrorMessages As String) As Boolean
            ' This call takes no affiliate ID or password. Both parameters are ByRef, so results
            ' holds the Boolean, the affiliate XML and the error text, and the caller's
            ' szAffiliateXML is overwritten with the returned value.
            Dim results() As Object = Me.Invoke("GetAffiliateList", New Object() {szAffiliateXML, szReturningErrorMessages})
            szAffiliateXML = CType(results(1),String)
            szReturningErrorMessages = CType(results(2),String)
            ' On False, szAffiliateXML still holds whatever the service returned in results(1), so
            ' callers should check the return value before using it.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetAffiliateListAsync(ByVal szAffiliateXML As String, ByVal szReturningErrorMessages As String)
            ' Forwards with a Nothing user state.
            Me.GetAffiliateListAsync(szAffiliateXML, szReturningErrorMessages, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetAffiliateListAsync(ByVal szAffiliateXML As String, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            ' One-time callback setup for the affiliate list operation.
            If (Me.GetAffiliateListOperationCompleted Is Nothing) Then
                Me.GetAffiliateListOperationCompleted = AddressOf Me.OnGetAffiliateListOperationCompleted
            End If
            ' The text passed as szAffiliateXML is sent as it is, the same as in the synchronous
            ' call.
            Me.InvokeAsync("GetAffiliateList", New Object() {szAffiliateXML, szReturningErrorMessages}, Me.GetAffiliateListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetAffiliateListOperationCompleted(ByVal arg As Object)
            ' The event is raised only when GetAffiliateListCompleted has a handler attached.
            If (Not (Me.GetAffiliateListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The affiliate XML is at index 1 of the forwarded Results array.
                RaiseEvent GetAffiliateListCompleted(Me, New GetAffiliateListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RegisterAffiliateSubDomain", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RegisterAffiliateSubDomain(ByVal szQUALERAAffiliateID As String, ByVal szCompleteDomainName As String, ByRef szReturningErrorMessages As String) As Boolean
            ' One ByRef parameter, so results has two entries and the error text sits at index 1;
            ' the domain name is sent but not returned.
            Dim results() As Object = Me.Invoke("RegisterAffiliateSubDomain", New Object() {szQUALERAAffiliateID, szCompleteDomainName, szReturningErrorMessages})
            szReturningErrorMessages = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub RegisterAffiliateSubDomainAsync(ByVal szQUALERAAffiliateID As String, ByVal szCompleteDomainName As String, ByVal szReturningErrorMessages As String)
            ' Forwards with Nothing as the user state.
            Me.RegisterAffiliateSubDomainAsync(szQUALERAAffiliateID, szCompleteDomainName, szReturningErrorMessages, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub RegisterAffiliateSubDomainAsync(ByVal szQUALERAAffiliateID As String, ByVal szCompleteDomainName As String, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            ' Lazily binds this operation's completion callback.
            If (Me.RegisterAffiliateSubDomainOperationCompleted Is Nothing) Then
                Me.RegisterAffiliateSubDomainOperationCompleted = AddressOf Me.OnRegisterAffiliateSubDomainOperationCompleted
            End If
            ' Three request values, in the same order as the synchronous call.
            Me.InvokeAsync("RegisterAffiliateSubDomain", New Object() {szQUALERAAffiliateID, szCompleteDomainName, szReturningErrorMessages}, Me.RegisterAffiliateSubDomainOperationCompleted, userState)
        End Sub
        
        Private Sub OnRegisterAffiliateSubDomainOperationCompleted(ByVal arg As Object)
            ' Without a handler, a failed registration goes unreported to the caller.
            If (Not (Me.RegisterAffiliateSubDomainCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are forwarded so a handler can tell a transport failure from
                ' a False reply.
                RaiseEvent RegisterAffiliateSubDomainCompleted(Me, New RegisterAffiliateSubDomainCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddEditElnoVexSiteLogin", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddEditElnoVexSiteLogin(ByVal szSiteLoginID As String, ByVal szSiteLoginPassword As String, ByVal szEmailAddressForUser As String, ByRef szReturningErrorMessages As String) As Boolean
            ' Login ID, password and e-mail address go out as plain request values; only the error
            ' text is ByRef, so it comes back at index 1 of a two-entry results array.
            Dim results() As Object = Me.Invoke("AddEditElnoVexSiteLogin", New Object() {szSiteLoginID, szSiteLoginPassword, szEmailAddressForUser, szReturningErrorMessages})
            szReturningErrorMessages = CType(results(1),String)
            ' The Boolean tells only whether the service accepted the add or edit; the proxy does
            ' not say which of the two took place.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddEditElnoVexSiteLoginAsync(ByVal szSiteLoginID As String, ByVal szSiteLoginPassword As String, ByVal szEmailAddressForUser As String, ByVal szReturningErrorMessages As String)
            ' Forwards to the overload that takes a user state, passing Nothing, so the completion
            ' event cannot tell concurrent login updates apart.
            Me.AddEditElnoVexSiteLoginAsync(szSiteLoginID, szSiteLoginPassword, szEmailAddressForUser, szReturningErrorMessages, Nothing)
        End Sub
        
    End Class
    
End Namespace
