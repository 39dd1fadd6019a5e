' Client-side SOAP proxy calls for nine remote operations: affiliate branding and terms,
' notification address, options, auction listing and deletion, item photo removal, and
' absentee-bid checking, fetching and acknowledgement. Each operation has a blocking function that
' sends its arguments through Invoke and unpacks the reply array. Slot 0 of that array holds the
' Boolean outcome, and later slots hold the ByRef values in declaration order. Two Async overloads
' send the same request through InvokeAsync, sharing a lazily created callback delegate that
' routes completion to a private handler, which raises the matching Completed event.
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
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateAffiliateInformation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateAffiliateInformation(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szCompanyName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal bytLogoData() As Byte, ByVal lLogoByteCount As Long, ByVal szMainPageIntroHTML As String, ByVal lPrimaryPageBackColor As Long, ByVal lPrimaryPageForeColor As Long, ByVal lPrimaryPanelColor As Long, ByVal lSecondaryPanelColor As Long, ByVal lNavBarBodyBackColor As Long, ByVal lNavBarBodyForeColor As Long, ByVal lPanelTitleForeColor As Long, ByVal lPanelBodyBackColor As Long, ByVal lPanelBodyForeColor As Long, ByVal bUseNavBar As Boolean, ByVal szBidderRegTerms As String, ByVal szAbsenteeBidTerms As String, ByVal szTimedAuctionTermsAndConditions As String, ByRef szReturningErrorMessages As String) As Boolean
            ' The argument array must match the parameter order of the declared signature, because
            ' the serializer maps it by position onto the wrapped request elements. The logo bytes
            ' go out as base64 text because of the attribute on bytLogoData. lLogoByteCount is
            ' sent as a separate value and is not checked here against the array length. The ByRef
            ' error string is sent with whatever the caller put in it.
            Dim results() As Object = Me.Invoke("UpdateAffiliateInformation", New Object() {szQUALERAAffiliateID, szPassword, szCompanyName, bytLogoData, lLogoByteCount, szMainPageIntroHTML, lPrimaryPageBackColor, lPrimaryPageForeColor, lPrimaryPanelColor, lSecondaryPanelColor, lNavBarBodyBackColor, lNavBarBodyForeColor, lPanelTitleForeColor, lPanelBodyBackColor, lPanelBodyForeColor, bUseNavBar, szBidderRegTerms, szAbsenteeBidTerms, szTimedAuctionTermsAndConditions, szReturningErrorMessages})
            ' szReturningErrorMessages is the only ByRef parameter, so it sits in slot 1 right
            ' after the return value. If the reply omits it, CType of Nothing to String leaves the
            ' caller's variable set to Nothing rather than empty.
            szReturningErrorMessages = CType(results(1),String)
            ' The Boolean is the operation's outcome flag as reported by the server. A SOAP fault
            ' does not reach this line, because Invoke throws SoapException before returning.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateAffiliateInformationAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szCompanyName As String, ByVal bytLogoData() As Byte, ByVal lLogoByteCount As Long, ByVal szMainPageIntroHTML As String, ByVal lPrimaryPageBackColor As Long, ByVal lPrimaryPageForeColor As Long, ByVal lPrimaryPanelColor As Long, ByVal lSecondaryPanelColor As Long, ByVal lNavBarBodyBackColor As Long, ByVal lNavBarBodyForeColor As Long, ByVal lPanelTitleForeColor As Long, ByVal lPanelBodyBackColor As Long, ByVal lPanelBodyForeColor As Long, ByVal bUseNavBar As Boolean, ByVal szBidderRegTerms As String, ByVal szAbsenteeBidTerms As String, ByVal szTimedAuctionTermsAndConditions As String, ByVal szReturningErrorMessages As String)
            ' This is a convenience overload that passes Nothing as userState. The completion
            ' event then reports Nothing in UserState, so callers that start several of these at
            ' once cannot tell the results apart by state.
            Me.UpdateAffiliateInformationAsync(szQUALERAAffiliateID, szPassword, szCompanyName, bytLogoData, lLogoByteCount, szMainPageIntroHTML, lPrimaryPageBackColor, lPrimaryPageForeColor, lPrimaryPanelColor, lSecondaryPanelColor, lNavBarBodyBackColor, lNavBarBodyForeColor, lPanelTitleForeColor, lPanelBodyBackColor, lPanelBodyForeColor, bUseNavBar, szBidderRegTerms, szAbsenteeBidTerms, szTimedAuctionTermsAndConditions, szReturningErrorMessages, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateAffiliateInformationAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szCompanyName As String, ByVal bytLogoData() As Byte, ByVal lLogoByteCount As Long, ByVal szMainPageIntroHTML As String, ByVal lPrimaryPageBackColor As Long, ByVal lPrimaryPageForeColor As Long, ByVal lPrimaryPanelColor As Long, ByVal lSecondaryPanelColor As Long, ByVal lNavBarBodyBackColor As Long, ByVal lNavBarBodyForeColor As Long, ByVal lPanelTitleForeColor As Long, ByVal lPanelBodyBackColor As Long, ByVal lPanelBodyForeColor As Long, ByVal bUseNavBar As Boolean, ByVal szBidderRegTerms As String, ByVal szAbsenteeBidTerms As String, ByVal szTimedAuctionTermsAndConditions As String, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            ' The delegate is built only on the first async call and then reused. Concurrent calls
            ' to this operation all complete through the same
            ' OnUpdateAffiliateInformationOperationCompleted method.
            If (Me.UpdateAffiliateInformationOperationCompleted Is Nothing) Then
                Me.UpdateAffiliateInformationOperationCompleted = AddressOf Me.OnUpdateAffiliateInformationOperationCompleted
            End If
            ' Unlike the blocking version, szReturningErrorMessages is passed by value here. The
            ' server's reply for it reaches the caller only through the Results of the completion
            ' event args, not through the variable. userState is handed to InvokeAsync and comes
            ' back unchanged in the event, and it is also the key CancelAsync uses to target this
            ' call.
            Me.InvokeAsync("UpdateAffiliateInformation", New Object() {szQUALERAAffiliateID, szPassword, szCompanyName, bytLogoData, lLogoByteCount, szMainPageIntroHTML, lPrimaryPageBackColor, lPrimaryPageForeColor, lPrimaryPanelColor, lSecondaryPanelColor, lNavBarBodyBackColor, lNavBarBodyForeColor, lPanelTitleForeColor, lPanelBodyBackColor, lPanelBodyForeColor, bUseNavBar, szBidderRegTerms, szAbsenteeBidTerms, szTimedAuctionTermsAndConditions, szReturningErrorMessages}, Me.UpdateAffiliateInformationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This runs when InvokeAsync finishes, whether it succeeded, faulted or was cancelled. All
        ''' three outcomes are carried in the InvokeCompletedEventArgs rather than thrown here.
        ''' </summary>
        Private Sub OnUpdateAffiliateInformationOperationCompleted(ByVal arg As Object)
            ' The hidden backing field of the event is Nothing when no handler is attached. In
            ' that case the reply, including any error, is dropped without notice.
            If (Not (Me.UpdateAffiliateInformationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array is passed on unchanged, so the event args see the same
                ' slot layout as the blocking call: slot 0 is the Boolean and slot 1 is the error
                ' string. If Error is set or the call was cancelled, Results may not hold a usable
                ' reply.
                RaiseEvent UpdateAffiliateInformationCompleted(Me, New UpdateAffiliateInformationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateAffiliateNotificationEmailAddress", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateAffiliateNotificationEmailAddress(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal EmailAddress As String, ByRef szReturningErrorMessages As String) As Boolean
            ' The four arguments follow the declared order: ID, password, address and the ByRef
            ' error string. No format check is made on EmailAddress before it is sent.
            Dim results() As Object = Me.Invoke("UpdateAffiliateNotificationEmailAddress", New Object() {szQUALERAAffiliateID, szPassword, EmailAddress, szReturningErrorMessages})
            ' The error text comes back in slot 1, and the outcome flag is read after it. Reading
            ' slots in either order is harmless because both come from the same array.
            szReturningErrorMessages = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateAffiliateNotificationEmailAddressAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal EmailAddress As String, ByVal szReturningErrorMessages As String)
            ' This overload forwards with a Nothing userState to the five-argument overload, which
            ' does the real work.
            Me.UpdateAffiliateNotificationEmailAddressAsync(szQUALERAAffiliateID, szPassword, EmailAddress, szReturningErrorMessages, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateAffiliateNotificationEmailAddressAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal EmailAddress As String, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            ' The completion delegate is created lazily, so the first async call of this operation
            ' pays for creating it and later calls reuse the same instance.
            If (Me.UpdateAffiliateNotificationEmailAddressOperationCompleted Is Nothing) Then
                Me.UpdateAffiliateNotificationEmailAddressOperationCompleted = AddressOf Me.OnUpdateAffiliateNotificationEmailAddressOperationCompleted
            End If
            ' The ByRef-style error string travels by value on the async path. The server's copy
            ' arrives in the event's Results at slot 1.
            Me.InvokeAsync("UpdateAffiliateNotificationEmailAddress", New Object() {szQUALERAAffiliateID, szPassword, EmailAddress, szReturningErrorMessages}, Me.UpdateAffiliateNotificationEmailAddressOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateAffiliateNotificationEmailAddressOperationCompleted(ByVal arg As Object)
            ' The event is raised only when a handler is attached. The cast below assumes
            ' InvokeAsync always delivers an InvokeCompletedEventArgs as the callback argument.
            If (Not (Me.UpdateAffiliateNotificationEmailAddressCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateAffiliateNotificationEmailAddressCompleted(Me, New UpdateAffiliateNotificationEmailAddressCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateQUALERAOptions", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateQUALERAOptions(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal bAcceptAbsenteeBids As Boolean, ByVal bAllowBidderRegistration As Boolean, ByRef szReturningErrorMessages As String) As Boolean
            ' The two Boolean flags are serialized as xs:boolean in the order given. Swapping
            ' bAcceptAbsenteeBids and bAllowBidderRegistration in this array would swap their
            ' meaning on the server without any error.
            Dim results() As Object = Me.Invoke("UpdateQUALERAOptions", New Object() {szQUALERAAffiliateID, szPassword, bAcceptAbsenteeBids, bAllowBidderRegistration, szReturningErrorMessages})
            ' As in the other single-output calls, slot 1 is the error string. A missing value
            ' becomes Nothing, not an empty string.
            szReturningErrorMessages = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateQUALERAOptionsAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal bAcceptAbsenteeBids As Boolean, ByVal bAllowBidderRegistration As Boolean, ByVal szReturningErrorMessages As String)
            ' This is the no-state shortcut for the options update. It is the same request as the
            ' blocking call, without the ByRef write-back.
            Me.UpdateQUALERAOptionsAsync(szQUALERAAffiliateID, szPassword, bAcceptAbsenteeBids, bAllowBidderRegistration, szReturningErrorMessages, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateQUALERAOptionsAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal bAcceptAbsenteeBids As Boolean, ByVal bAllowBidderRegistration As Boolean, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            ' This delegate is shared by every async options call on this proxy instance.
            If (Me.UpdateQUALERAOptionsOperationCompleted Is Nothing) Then
                Me.UpdateQUALERAOptionsOperationCompleted = AddressOf Me.OnUpdateQUALERAOptionsOperationCompleted
            End If
            ' userState goes to InvokeAsync alongside the delegate. If several calls are in
            ' flight, distinct states let the Completed handler match each reply to its request.
            Me.InvokeAsync("UpdateQUALERAOptions", New Object() {szQUALERAAffiliateID, szPassword, bAcceptAbsenteeBids, bAllowBidderRegistration, szReturningErrorMessages}, Me.UpdateQUALERAOptionsOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateQUALERAOptionsOperationCompleted(ByVal arg As Object)
            ' Without subscribers the completion is silently discarded, including any
            ' SoapException reported in Error.
            If (Not (Me.UpdateQUALERAOptionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateQUALERAOptionsCompleted(Me, New UpdateQUALERAOptionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAuctionList", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAuctionList(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByRef szRetrurningAuctionListXML As String, ByRef szReturningErrorMessages As String) As Boolean
            ' szRetrurningAuctionListXML keeps its spelling here because it is only a local
            ' parameter name. The wire element name comes from the serializer's mapping of this
            ' method, so renaming the parameter could change the request.
            Dim results() As Object = Me.Invoke("GetAuctionList", New Object() {szQUALERAAffiliateID, szPassword, szRetrurningAuctionListXML, szReturningErrorMessages})
            ' There are two ByRef outputs, so the list XML is in slot 1 and the error text is in
            ' slot 2, following declaration order. For example, a reply of True, an XML string and
            ' an empty string sets the list and error in turn, then returns True.
            szRetrurningAuctionListXML = CType(results(1),String)
            ' The error string is read from slot 2 here, one position later than in the
            ' single-output operations, because the list XML comes before it.
            szReturningErrorMessages = CType(results(2),String)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetAuctionListAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szRetrurningAuctionListXML As String, ByVal szReturningErrorMessages As String)
            ' This forwards with a Nothing userState, so the completion event for this call
            ' carries no caller context.
            Me.GetAuctionListAsync(szQUALERAAffiliateID, szPassword, szRetrurningAuctionListXML, szReturningErrorMessages, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetAuctionListAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szRetrurningAuctionListXML As String, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            ' The delegate is lazily created and reused across all GetAuctionList async calls made
            ' through this instance.
            If (Me.GetAuctionListOperationCompleted Is Nothing) Then
                Me.GetAuctionListOperationCompleted = AddressOf Me.OnGetAuctionListOperationCompleted
            End If
            ' The XML and error arguments are sent by value. The returned list reaches the caller
            ' only inside GetAuctionListCompletedEventArgs, at slot 1 of Results.
            Me.InvokeAsync("GetAuctionList", New Object() {szQUALERAAffiliateID, szPassword, szRetrurningAuctionListXML, szReturningErrorMessages}, Me.GetAuctionListOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetAuctionListOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, the fetched auction list is discarded.
            If (Not (Me.GetAuctionListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetAuctionListCompleted(Me, New GetAuctionListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteAllAuctionData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteAllAuctionData(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByRef lAuctionNumberToDelete As Long, ByRef szReturningErrorMessages As String) As Boolean
            ' lAuctionNumberToDelete is both sent and written back, so the caller's variable may
            ' differ after the call. It is serialized as a 64-bit xs:long because VB Long is
            ' 64-bit.
            Dim results() As Object = Me.Invoke("DeleteAllAuctionData", New Object() {szQUALERAAffiliateID, szPassword, lAuctionNumberToDelete, szReturningErrorMessages})
            ' If slot 1 is Nothing, CType to Long yields 0, so a missing echo of the auction
            ' number resets the caller's variable to 0 rather than keeping its old value.
            lAuctionNumberToDelete = CType(results(1),Long)
            ' The error text follows the auction number in slot 2.
            szReturningErrorMessages = CType(results(2),String)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DeleteAllAuctionDataAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal lAuctionNumberToDelete As Long, ByVal szReturningErrorMessages As String)
            ' This is the no-state shortcut that routes into the overload taking userState.
            Me.DeleteAllAuctionDataAsync(szQUALERAAffiliateID, szPassword, lAuctionNumberToDelete, szReturningErrorMessages, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteAllAuctionDataAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal lAuctionNumberToDelete As Long, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            ' The callback delegate is initialized once and then shared.
            If (Me.DeleteAllAuctionDataOperationCompleted Is Nothing) Then
                Me.DeleteAllAuctionDataOperationCompleted = AddressOf Me.OnDeleteAllAuctionDataOperationCompleted
            End If
            ' The auction number is passed by value here. Any value the server writes back appears
            ' only in the event's Results at slot 1, and the caller's variable is left as it was.
            Me.InvokeAsync("DeleteAllAuctionData", New Object() {szQUALERAAffiliateID, szPassword, lAuctionNumberToDelete, szReturningErrorMessages}, Me.DeleteAllAuctionDataOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteAllAuctionDataOperationCompleted(ByVal arg As Object)
            ' Completion is forwarded only to attached handlers, and the args wrap Results, Error,
            ' Cancelled and UserState as delivered.
            If (Not (Me.DeleteAllAuctionDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteAllAuctionDataCompleted(Me, New DeleteAllAuctionDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteAllItemPhotos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteAllItemPhotos(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal lAffiliateInventoryItemUnqiueID As Long, ByRef szReturningErrorMessages As String) As Boolean
            ' The item ID is sent by value. Only the error string comes back besides the outcome
            ' flag.
            Dim results() As Object = Me.Invoke("DeleteAllItemPhotos", New Object() {szQUALERAAffiliateID, szPassword, lAffiliateInventoryItemUnqiueID, szReturningErrorMessages})
            ' There is a single ByRef output, so the error text sits in slot 1.
            szReturningErrorMessages = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DeleteAllItemPhotosAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal lAffiliateInventoryItemUnqiueID As Long, ByVal szReturningErrorMessages As String)
            ' This forwards with a Nothing userState.
            Me.DeleteAllItemPhotosAsync(szQUALERAAffiliateID, szPassword, lAffiliateInventoryItemUnqiueID, szReturningErrorMessages, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteAllItemPhotosAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal lAffiliateInventoryItemUnqiueID As Long, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            ' The delegate is created on first use and reused by later calls.
            If (Me.DeleteAllItemPhotosOperationCompleted Is Nothing) Then
                Me.DeleteAllItemPhotosOperationCompleted = AddressOf Me.OnDeleteAllItemPhotosOperationCompleted
            End If
            ' The request array has the same order as the blocking call: ID, password, item ID and
            ' error string.
            Me.InvokeAsync("DeleteAllItemPhotos", New Object() {szQUALERAAffiliateID, szPassword, lAffiliateInventoryItemUnqiueID, szReturningErrorMessages}, Me.DeleteAllItemPhotosOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteAllItemPhotosOperationCompleted(ByVal arg As Object)
            ' Replies with no handler attached are dropped.
            If (Not (Me.DeleteAllItemPhotosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteAllItemPhotosCompleted(Me, New DeleteAllItemPhotosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CheckForAbsenteeBids", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckForAbsenteeBids(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByRef bAbsenteeBidsArePresent As Boolean, ByRef szReturningErrorMessages As String) As Boolean
            ' The incoming value of bAbsenteeBidsArePresent is sent as well, but the caller's
            ' variable is overwritten from the reply below.
            Dim results() As Object = Me.Invoke("CheckForAbsenteeBids", New Object() {szQUALERAAffiliateID, szPassword, bAbsenteeBidsArePresent, szReturningErrorMessages})
            ' CType of a missing slot to Boolean gives False. Separately from the return value,
            ' this flag reports whether bids exist, and it is read from slot 1.
            bAbsenteeBidsArePresent = CType(results(1),Boolean)
            ' Slot 2 holds the error text, after the presence flag.
            szReturningErrorMessages = CType(results(2),String)
            ' The return value reports the call's outcome, not the presence of bids. That answer
            ' is in bAbsenteeBidsArePresent.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CheckForAbsenteeBidsAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal bAbsenteeBidsArePresent As Boolean, ByVal szReturningErrorMessages As String)
            ' This forwards with a Nothing userState.
            Me.CheckForAbsenteeBidsAsync(szQUALERAAffiliateID, szPassword, bAbsenteeBidsArePresent, szReturningErrorMessages, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CheckForAbsenteeBidsAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal bAbsenteeBidsArePresent As Boolean, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            ' The delegate is lazily built once and then shared by all CheckForAbsenteeBids async
            ' calls.
            If (Me.CheckForAbsenteeBidsOperationCompleted Is Nothing) Then
                Me.CheckForAbsenteeBidsOperationCompleted = AddressOf Me.OnCheckForAbsenteeBidsOperationCompleted
            End If
            ' The presence flag goes by value, so the answer arrives only in the event's Results
            ' at slot 1.
            Me.InvokeAsync("CheckForAbsenteeBids", New Object() {szQUALERAAffiliateID, szPassword, bAbsenteeBidsArePresent, szReturningErrorMessages}, Me.CheckForAbsenteeBidsOperationCompleted, userState)
        End Sub
        
        Private Sub OnCheckForAbsenteeBidsOperationCompleted(ByVal arg As Object)
            ' Without a handler the presence answer is lost.
            If (Not (Me.CheckForAbsenteeBidsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CheckForAbsenteeBidsCompleted(Me, New CheckForAbsenteeBidsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAbsenteeBids", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAbsenteeBids(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByRef szAbsenteeBidXML As String, ByRef szReturningErrorMessages As String) As Boolean
            ' The bid XML parameter is ByRef, so whatever the caller holds is sent, and the reply
            ' then replaces it.
            Dim results() As Object = Me.Invoke("GetAbsenteeBids", New Object() {szQUALERAAffiliateID, szPassword, szAbsenteeBidXML, szReturningErrorMessages})
            ' The bid data comes back in slot 1 as a single XML string. Parsing it is left to the
            ' caller.
            szAbsenteeBidXML = CType(results(1),String)
            ' The error text is in slot 2 and the Boolean outcome is in slot 0.
            szReturningErrorMessages = CType(results(2),String)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetAbsenteeBidsAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szAbsenteeBidXML As String, ByVal szReturningErrorMessages As String)
            ' This forwards with a Nothing userState.
            Me.GetAbsenteeBidsAsync(szQUALERAAffiliateID, szPassword, szAbsenteeBidXML, szReturningErrorMessages, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetAbsenteeBidsAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szAbsenteeBidXML As String, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            ' The delegate is created on the first async call only.
            If (Me.GetAbsenteeBidsOperationCompleted Is Nothing) Then
                Me.GetAbsenteeBidsOperationCompleted = AddressOf Me.OnGetAbsenteeBidsOperationCompleted
            End If
            ' On this path the bid XML is sent by value, and the returned XML is available only
            ' through GetAbsenteeBidsCompletedEventArgs.
            Me.InvokeAsync("GetAbsenteeBids", New Object() {szQUALERAAffiliateID, szPassword, szAbsenteeBidXML, szReturningErrorMessages}, Me.GetAbsenteeBidsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetAbsenteeBidsOperationCompleted(ByVal arg As Object)
            ' Completion is raised only if a handler is attached, otherwise the fetched bids are
            ' discarded.
            If (Not (Me.GetAbsenteeBidsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetAbsenteeBidsCompleted(Me, New GetAbsenteeBidsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AcknowledgeAbsenteeBidReceipt", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AcknowledgeAbsenteeBidReceipt(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByRef szAbsenteeBidXML As String, ByRef szReturningErrorMessages As String) As Boolean
            ' szAbsenteeBidXML is sent as the acknowledgement payload and is also overwritten by
            ' the server's reply, so the caller's copy after the call is the returned text, not
            ' the input.
            Dim results() As Object = Me.Invoke("AcknowledgeAbsenteeBidReceipt", New Object() {szQUALERAAffiliateID, szPassword, szAbsenteeBidXML, szReturningErrorMessages})
            ' If the reply lacks slot 1, the caller's XML variable becomes Nothing.
            szAbsenteeBidXML = CType(results(1),String)
            ' As in the other two-output calls, the error text is read from slot 2.
            szReturningErrorMessages = CType(results(2),String)
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AcknowledgeAbsenteeBidReceiptAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szAbsenteeBidXML As String, ByVal szReturningErrorMessages As String)
            ' This forwards with a Nothing userState.
            Me.AcknowledgeAbsenteeBidReceiptAsync(szQUALERAAffiliateID, szPassword, szAbsenteeBidXML, szReturningErrorMessages, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AcknowledgeAbsenteeBidReceiptAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szAbsenteeBidXML As String, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            ' The delegate is shared across all AcknowledgeAbsenteeBidReceipt async calls on this
            ' instance.
            If (Me.AcknowledgeAbsenteeBidReceiptOperationCompleted Is Nothing) Then
                Me.AcknowledgeAbsenteeBidReceiptOperationCompleted = AddressOf Me.OnAcknowledgeAbsenteeBidReceiptOperationCompleted
            End If
            ' The XML is sent by value, so the caller's string is not replaced. The server's
            ' returned XML appears at slot 1 of the event's Results.
            Me.InvokeAsync("AcknowledgeAbsenteeBidReceipt", New Object() {szQUALERAAffiliateID, szPassword, szAbsenteeBidXML, szReturningErrorMessages}, Me.AcknowledgeAbsenteeBidReceiptOperationCompleted, userState)
        End Sub
        
        Private Sub OnAcknowledgeAbsenteeBidReceiptOperationCompleted(ByVal arg As Object)
            ' Like every handler here, it raises its event only when one is subscribed, and it
            ' casts the argument to InvokeCompletedEventArgs.
            If (Not (Me.AcknowledgeAbsenteeBidReceiptCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array passes through unchanged, so Completed handlers read the
                ' outcome flag, XML and error text from slots 0, 1 and 2.
                RaiseEvent AcknowledgeAbsenteeBidReceiptCompleted(Me, New AcknowledgeAbsenteeBidReceiptCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
