' Calls a remote SOAP service over HTTP by inheriting SoapHttpClientProtocol, and offers each
' operation both as a blocking function and as a pair of asynchronous overloads. The blocking form
' passes its arguments to Invoke and unpacks the returned object array. Element 0 of that array is
' the Boolean result, and the ByRef outputs follow in declaration order. The asynchronous form
' sets up a callback delegate once, starts the call with InvokeAsync, and lets a private handler
' raise the operation's Completed event with a typed args object.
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
        
        '''<remarks/>
        Public Event ClearToSendNotificationsCompleted As ClearToSendNotificationsCompletedEventHandler
        
        '''<remarks/>
        Public Event AddTimedAuctionItemImageCompleted As AddTimedAuctionItemImageCompletedEventHandler
        
        '''<remarks/>
        Public Event DeleteAllTimedAuctionItemPhotosCompleted As DeleteAllTimedAuctionItemPhotosCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdateAffiliateHomeWebsiteAddressCompleted As UpdateAffiliateHomeWebsiteAddressCompletedEventHandler
        
        '''<remarks/>
        Public Event GetQUALERAInventoryCategoryXMLCompleted As GetQUALERAInventoryCategoryXMLCompletedEventHandler
        
        '''<remarks/>
        Public Event SearchForInventoryCategoryCompleted As SearchForInventoryCategoryCompletedEventHandler
        
        '''<remarks/>
        Public Event AddNewTimedAuctionInventoryCategoryCompleted As AddNewTimedAuctionInventoryCategoryCompletedEventHandler
        
        '''<remarks/>
        Public Event ProcessSnipeBidsCompleted As ProcessSnipeBidsCompletedEventHandler
        
        '''<remarks/>
        Public Event ProcessWinningBidsCompleted As ProcessWinningBidsCompletedEventHandler
        
        '''<remarks/>
        Public Event CheckIfOKToDeleteTimedAuctionInventoryItemCompleted As CheckIfOKToDeleteTimedAuctionInventoryItemCompletedEventHandler
        
        '''<remarks/>
        Public Event DeleteTimedAuctionInventoryItemCompleted As DeleteTimedAuctionInventoryItemCompletedEventHandler
        
        '''<remarks/>
        Public Event GetClientImageListCompleted As GetClientImageListCompletedEventHandler
        
        '''<remarks/>
        Public Event AddClientImageCompleted As AddClientImageCompletedEventHandler
        
        '''<remarks/>
        Public Event DeleteClientImageCompleted As DeleteClientImageCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdateBidIncrementationForAffiliateCompleted As UpdateBidIncrementationForAffiliateCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdateAffiliatePaymentMethodsCompleted As UpdateAffiliatePaymentMethodsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetWinningBidsByDateRangeCompleted As GetWinningBidsByDateRangeCompletedEventHandler
        
        '''<remarks/>
        Public Event VerifyMemberIDAvailabilityCompleted As VerifyMemberIDAvailabilityCompletedEventHandler
        
        '''<remarks/>
        Public Event RegisterNewMemberCompleted As RegisterNewMemberCompletedEventHandler
        
        '''<remarks/>
        Public Event GetMembersAwaitingInvoicingCompleted As GetMembersAwaitingInvoicingCompletedEventHandler
        
        '''<remarks/>
        Public Event GetPendingItemsForMemberCompleted As GetPendingItemsForMemberCompletedEventHandler
        
        '''<remarks/>
        Public Event CreateInvoiceHeaderRecordCompleted As CreateInvoiceHeaderRecordCompletedEventHandler
        
        '''<remarks/>
        Public Event CreateInvoiceDetailRecordsCompleted As CreateInvoiceDetailRecordsCompletedEventHandler
        
        '''<remarks/>
        Public Event SendEmailedInvoiceCompleted As SendEmailedInvoiceCompletedEventHandler
        
        '''<remarks/>
        Public Event GetAffiliateInvoiceListCompleted As GetAffiliateInvoiceListCompletedEventHandler
        
        '''<remarks/>
        Public Event GetInvoiceDetailAndPaymentRecordsCompleted As GetInvoiceDetailAndPaymentRecordsCompletedEventHandler
        
        '''<remarks/>
        Public Event PostTimedAuctionEventsCompleted As PostTimedAuctionEventsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetPendingEmailNotificationsCompleted As GetPendingEmailNotificationsCompletedEventHandler
        
        '''<remarks/>
        Public Event DeletePendingEmailNotificationCompleted As DeletePendingEmailNotificationCompletedEventHandler
        
        '''<remarks/>
        Public Event GetTotalSalesForEventCompleted As GetTotalSalesForEventCompletedEventHandler
        
        '''<remarks/>
        Public Event GetBidsPendingSellerApprovalCompleted As GetBidsPendingSellerApprovalCompletedEventHandler
        
        '''<remarks/>
        Public Event MarkItemAsAwaitingSellerApprovalCompleted As MarkItemAsAwaitingSellerApprovalCompletedEventHandler
        
        '''<remarks/>
        Public Event GetQUALERATimedAuctionInvItemUniqueIDCompleted As GetQUALERATimedAuctionInvItemUniqueIDCompletedEventHandler
        
        '''<remarks/>
        Public Event SetBidStatusToInvoicedByClientCompleted As SetBidStatusToInvoicedByClientCompletedEventHandler
        
        '''<remarks/>
        Public Event GetAffiliateListCompleted As GetAffiliateListCompletedEventHandler
        
        '''<remarks/>
        Public Event RegisterAffiliateSubDomainCompleted As RegisterAffiliateSubDomainCompletedEventHandler
        
        '''<remarks/>
        Public Event AddEditElnoVexSiteLoginCompleted As AddEditElnoVexSiteLoginCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateQUALERAAuctionCatalogDescOption", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function UpdateQUALERAAuctionCatalogDescOption(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szCatalogDescriptionOption As String, ByRef szReturningErrorMessages As String) As Boolean
            ' The operation name must match the action in the attribute above, and the array order
            ' must match the wrapped request's parameter order. szReturningErrorMessages is sent
            ' as well, because ByRef parameters travel in both directions.
            Dim results() As Object = Me.Invoke("UpdateQUALERAAuctionCatalogDescOption", New Object() {szQUALERAAffiliateID, szPassword, szCatalogDescriptionOption, szReturningErrorMessages})
            ' results(0) holds the Boolean, so the only ByRef output is at index 1; it is copied
            ' back into the caller's variable before returning.
            szReturningErrorMessages = CType(results(1),String)
            ' Transport errors and SOAP faults are not turned into False here; they propagate as
            ' exceptions thrown by Invoke.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateQUALERAAuctionCatalogDescOptionAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szCatalogDescriptionOption As String, ByVal szReturningErrorMessages As String)
            ' Passing Nothing as userState means that overlapping calls made through this overload
            ' cannot be told apart by the UserState of their completion events.
            Me.UpdateQUALERAAuctionCatalogDescOptionAsync(szQUALERAAffiliateID, szPassword, szCatalogDescriptionOption, szReturningErrorMessages, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateQUALERAAuctionCatalogDescOptionAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szCatalogDescriptionOption As String, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            ' The callback delegate is created only on the first asynchronous call and then
            ' reused, so every call to this operation shares one handler.
            If (Me.UpdateQUALERAAuctionCatalogDescOptionOperationCompleted Is Nothing) Then
                Me.UpdateQUALERAAuctionCatalogDescOptionOperationCompleted = AddressOf Me.OnUpdateQUALERAAuctionCatalogDescOptionOperationCompleted
            End If
            ' InvokeAsync returns at once. Because the error-message argument is taken ByVal here,
            ' any text the service returns reaches the caller only through the Completed event's
            ' args, never through this variable.
            Me.InvokeAsync("UpdateQUALERAAuctionCatalogDescOption", New Object() {szQUALERAAffiliateID, szPassword, szCatalogDescriptionOption, szReturningErrorMessages}, Me.UpdateQUALERAAuctionCatalogDescOptionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the asynchronous call ends, whether it succeeded, failed or was cancelled; arg
        ''' is the InvokeCompletedEventArgs that InvokeAsync supplies.
        ''' </summary>
        Private Sub OnUpdateQUALERAAuctionCatalogDescOptionOperationCompleted(ByVal arg As Object)
            ' The event's implicit backing field is Nothing while no handler is attached; in that
            ' case the outcome is dropped without building an args object.
            If (Not (Me.UpdateQUALERAAuctionCatalogDescOptionCompletedEvent) Is Nothing) Then
                ' The cast throws if arg is of any other type, which would only happen if this
                ' method were wired to a different caller.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged, so a handler
                ' must check Error and Cancelled before it relies on Results.
                RaiseEvent UpdateQUALERAAuctionCatalogDescOptionCompleted(Me, New UpdateQUALERAAuctionCatalogDescOptionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAuctionURL", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function GetAuctionURL(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal lAuctionNumber As Long, ByRef szReturningURL As String, ByRef szReturningErrorMessages As String) As Boolean
            ' Five values go out, in parameter order. The two ByRef outputs are included because
            ' the wrapped request carries ByRef parameters in both directions.
            Dim results() As Object = Me.Invoke("GetAuctionURL", New Object() {szQUALERAAffiliateID, szPassword, lAuctionNumber, szReturningURL, szReturningErrorMessages})
            ' Outputs follow the return value in parameter order. For example, a response array
            ' {True, url, messages} puts the URL at index 1 and the messages at index 2.
            szReturningURL = CType(results(1),String)
            szReturningErrorMessages = CType(results(2),String)
            ' The result is unboxed last, after both ByRef variables have been updated, so the
            ' caller sees the outputs even when the result is False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetAuctionURLAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal lAuctionNumber As Long, ByVal szReturningURL As String, ByVal szReturningErrorMessages As String)
            ' Forwards to the six-argument overload with no userState; lAuctionNumber keeps its
            ' Long type through to serialization.
            Me.GetAuctionURLAsync(szQUALERAAffiliateID, szPassword, lAuctionNumber, szReturningURL, szReturningErrorMessages, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetAuctionURLAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal lAuctionNumber As Long, ByVal szReturningURL As String, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            ' This is the same one-time setup as for the other operation, but in its own field, so
            ' each operation's completion raises only that operation's event.
            If (Me.GetAuctionURLOperationCompleted Is Nothing) Then
                Me.GetAuctionURLOperationCompleted = AddressOf Me.OnGetAuctionURLOperationCompleted
            End If
            ' The URL and message arguments supply only the request's input values; what the
            ' service returns for them arrives through GetAuctionURLCompletedEventArgs.
            Me.InvokeAsync("GetAuctionURL", New Object() {szQUALERAAffiliateID, szPassword, lAuctionNumber, szReturningURL, szReturningErrorMessages}, Me.GetAuctionURLOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' InvokeAsync delivers this callback through the asynchronous operation it created for the
        ''' call, so in a UI application it normally runs on the thread that started the call.
        ''' </summary>
        Private Sub OnGetAuctionURLOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the returned URL and messages are discarded.
            If (Not (Me.GetAuctionURLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args object receives the raw results array, so the URL and messages
                ' keep the same positions as in the synchronous unpacking above.
                RaiseEvent GetAuctionURLCompleted(Me, New GetAuctionURLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
