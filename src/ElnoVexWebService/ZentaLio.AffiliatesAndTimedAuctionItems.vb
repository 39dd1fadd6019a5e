' Client-side SOAP proxy for seven remote operations: affiliate setup, payment settings, an email
' notice, member lookup and timed-auction items, each offered as a blocking call and as an
' event-based asynchronous pair. A blocking call packs every argument, in declaration order, into
' an Object array for Invoke, then copies the reply back: results(0) is always the Boolean return,
' and the later slots feed the ByRef parameters in the order they are declared. An asynchronous
' call goes through the overload that takes userState. That overload creates the operation's
' completion delegate on first use, keeps it in a field and hands it to InvokeAsync. When the
' reply arrives, the matching On...OperationCompleted method wraps the raw
' InvokeCompletedEventArgs in an operation-specific args object and raises the Completed event,
' but only when a handler is attached. Every operation returns an error-message string alongside
' its Boolean.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ElnoVexWebService
    
    Partial Public Class ZentaLio
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The attribute sends the call as a wrapped, literal, document-style SOAP message with
        ''' this SOAPAction and these namespaces. The XML element names therefore come from the
        ''' method and parameter names, so renaming a parameter here changes the message the service
        ''' receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SendAbsenteeBidAcceptRejectEmail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SendAbsenteeBidAcceptRejectEmail(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByRef szEmailAddress As String, ByRef szEmailMessage As String, ByRef szReturningErrorMessages As String) As Boolean
            ' Invoke sends the five values and blocks until the reply is parsed. A SOAP fault or
            ' transport error is thrown from this line, before any ByRef parameter below is
            ' touched, so on an exception the caller's variables keep their old values.
            Dim results() As Object = Me.Invoke("SendAbsenteeBidAcceptRejectEmail", New Object() {szQUALERAAffiliateID, szPassword, szEmailAddress, szEmailMessage, szReturningErrorMessages})
            ' The reply array for this operation has four entries: the Boolean at 0, then the
            ' three ByRef strings at 1 to 3. The two ByVal values at the front take no slot in the
            ' reply.
            szEmailAddress = CType(results(1),String)
            szEmailMessage = CType(results(2),String)
            szReturningErrorMessages = CType(results(3),String)
            ' The Boolean is read only after the ByRef copies, so a False reply still leaves
            ' szReturningErrorMessages filled for the caller.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SendAbsenteeBidAcceptRejectEmailAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szEmailAddress As String, ByVal szEmailMessage As String, ByVal szReturningErrorMessages As String)
            ' Forwards with Nothing as userState, so a Completed handler gets no token to tell
            ' this call apart from others made the same way.
            Me.SendAbsenteeBidAcceptRejectEmailAsync(szQUALERAAffiliateID, szPassword, szEmailAddress, szEmailMessage, szReturningErrorMessages, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SendAbsenteeBidAcceptRejectEmailAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szEmailAddress As String, ByVal szEmailMessage As String, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            ' The delegate is built once per proxy instance and reused by every later asynchronous
            ' call of this operation. userState, not the delegate, separates overlapping calls.
            If (Me.SendAbsenteeBidAcceptRejectEmailOperationCompleted Is Nothing) Then
                Me.SendAbsenteeBidAcceptRejectEmailOperationCompleted = AddressOf Me.OnSendAbsenteeBidAcceptRejectEmailOperationCompleted
            End If
            ' The ByRef parameters of the blocking form are plain inputs here. Their returned
            ' values reach the caller only through the Completed event args, whose Results array
            ' has the same layout as the blocking call's results.
            Me.InvokeAsync("SendAbsenteeBidAcceptRejectEmail", New Object() {szQUALERAAffiliateID, szPassword, szEmailAddress, szEmailMessage, szReturningErrorMessages}, Me.SendAbsenteeBidAcceptRejectEmailOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the asynchronous call finishes, whether it succeeded, failed or was cancelled.
        ''' arg carries the base class's InvokeCompletedEventArgs.
        ''' </summary>
        Private Sub OnSendAbsenteeBidAcceptRejectEmailOperationCompleted(ByVal arg As Object)
            ' With no handler attached the reply is dropped, including any Error it carries.
            If (Not (Me.SendAbsenteeBidAcceptRejectEmailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass through unchanged. A fault in an
                ' asynchronous call therefore reaches the caller only through these args and is
                ' not thrown.
                RaiseEvent SendAbsenteeBidAcceptRejectEmailCompleted(Me, New SendAbsenteeBidAcceptRejectEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Here the affiliate ID and password are ByRef, unlike in the other operations. Their
        ''' current values go out in the request, and the caller's variables are overwritten by the
        ''' reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CreateNewQUALERAAffiliate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreateNewQUALERAAffiliate(ByVal szCompanyName As String, ByVal szAdministratorUserID As String, ByRef szQUALERAAffiliateID As String, ByRef szPassword As String, ByRef szAssociatedFullDomain As String, ByRef szReturningErrorMessages As String) As Boolean
            ' Six values are sent in declaration order. The first two are ByVal, so they take no
            ' slot in the reply, and results has five entries.
            Dim results() As Object = Me.Invoke("CreateNewQUALERAAffiliate", New Object() {szCompanyName, szAdministratorUserID, szQUALERAAffiliateID, szPassword, szAssociatedFullDomain, szReturningErrorMessages})
            ' Results 1 to 4 follow szQUALERAAffiliateID, szPassword, szAssociatedFullDomain and
            ' szReturningErrorMessages in declaration order. Moving one ByRef parameter shifts
            ' every index.
            szQUALERAAffiliateID = CType(results(1),String)
            szPassword = CType(results(2),String)
            szAssociatedFullDomain = CType(results(3),String)
            szReturningErrorMessages = CType(results(4),String)
            ' The Boolean is taken last, so a False return still leaves all four ByRef strings
            ' updated from the reply.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CreateNewQUALERAAffiliateAsync(ByVal szCompanyName As String, ByVal szAdministratorUserID As String, ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szAssociatedFullDomain As String, ByVal szReturningErrorMessages As String)
            ' Short overload that defaults userState to Nothing. The ID, password and domain
            ' strings are sent only as inputs and cannot be written back to the caller's
            ' variables.
            Me.CreateNewQUALERAAffiliateAsync(szCompanyName, szAdministratorUserID, szQUALERAAffiliateID, szPassword, szAssociatedFullDomain, szReturningErrorMessages, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CreateNewQUALERAAffiliateAsync(ByVal szCompanyName As String, ByVal szAdministratorUserID As String, ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szAssociatedFullDomain As String, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            ' Lazy, one-time creation of the completion delegate, the same as for every other
            ' operation in this class.
            If (Me.CreateNewQUALERAAffiliateOperationCompleted Is Nothing) Then
                Me.CreateNewQUALERAAffiliateOperationCompleted = AddressOf Me.OnCreateNewQUALERAAffiliateOperationCompleted
            End If
            ' The method name string selects the blocking method's SOAP metadata. This array must
            ' therefore match CreateNewQUALERAAffiliate's parameter list slot for slot, and
            ' renaming that method breaks this call at run time.
            Me.InvokeAsync("CreateNewQUALERAAffiliate", New Object() {szCompanyName, szAdministratorUserID, szQUALERAAffiliateID, szPassword, szAssociatedFullDomain, szReturningErrorMessages}, Me.CreateNewQUALERAAffiliateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the create call. The five-entry Results layout described in the
        ''' blocking method is what the args object receives.
        ''' </summary>
        Private Sub OnCreateNewQUALERAAffiliateOperationCompleted(ByVal arg As Object)
            ' No handler attached means no args object is built and the result is discarded.
            If (Not (Me.CreateNewQUALERAAffiliateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The operation-specific args type is created fresh for each completion, so a
                ' handler does not share it with other calls.
                RaiseEvent CreateNewQUALERAAffiliateCompleted(Me, New CreateNewQUALERAAffiliateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Four payment-setting strings are ByRef, so each is sent with its current value and then
        ''' replaced by the reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateQUALERAAffiliateXChargeInformation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateQUALERAAffiliateXChargeInformation(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByRef szXWEB_TERMINALID As String, ByRef szXWEB_XWEBID As String, ByRef szXWEB_AUTHKEY As String, ByRef szXWEB_INDUSTRY As String, ByRef szReturningErrorMessages As String) As Boolean
            ' Seven values go out, and the reply array has six: the Boolean plus the five ByRef
            ' strings.
            Dim results() As Object = Me.Invoke("UpdateQUALERAAffiliateXChargeInformation", New Object() {szQUALERAAffiliateID, szPassword, szXWEB_TERMINALID, szXWEB_XWEBID, szXWEB_AUTHKEY, szXWEB_INDUSTRY, szReturningErrorMessages})
            ' results(1) to results(4) map to the four setting strings in declaration order, and
            ' results(5) holds the error text. Inserting another ByRef parameter before
            ' szReturningErrorMessages would move the error text to results(6) and shift every
            ' later read.
            szXWEB_TERMINALID = CType(results(1),String)
            szXWEB_XWEBID = CType(results(2),String)
            szXWEB_AUTHKEY = CType(results(3),String)
            szXWEB_INDUSTRY = CType(results(4),String)
            ' CType on a slot that holds Nothing yields Nothing for a String, so an absent element
            ' in the reply leaves the variable Nothing, not an empty string.
            szReturningErrorMessages = CType(results(5),String)
            ' results(0) is unboxed as Boolean. The ByRef values above are assigned whatever the
            ' Boolean turns out to be.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateQUALERAAffiliateXChargeInformationAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szXWEB_TERMINALID As String, ByVal szXWEB_XWEBID As String, ByVal szXWEB_AUTHKEY As String, ByVal szXWEB_INDUSTRY As String, ByVal szReturningErrorMessages As String)
            ' Defaults userState to Nothing. The four setting strings are inputs only in this
            ' form.
            Me.UpdateQUALERAAffiliateXChargeInformationAsync(szQUALERAAffiliateID, szPassword, szXWEB_TERMINALID, szXWEB_XWEBID, szXWEB_AUTHKEY, szXWEB_INDUSTRY, szReturningErrorMessages, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateQUALERAAffiliateXChargeInformationAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szXWEB_TERMINALID As String, ByVal szXWEB_XWEBID As String, ByVal szXWEB_AUTHKEY As String, ByVal szXWEB_INDUSTRY As String, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            ' The field stays set after the first call, so this check costs nothing on later
            ' calls.
            If (Me.UpdateQUALERAAffiliateXChargeInformationOperationCompleted Is Nothing) Then
                Me.UpdateQUALERAAffiliateXChargeInformationOperationCompleted = AddressOf Me.OnUpdateQUALERAAffiliateXChargeInformationOperationCompleted
            End If
            ' This array must mirror the blocking method's seven parameters in order, because
            ' InvokeAsync uses that method's metadata to serialize it.
            Me.InvokeAsync("UpdateQUALERAAffiliateXChargeInformation", New Object() {szQUALERAAffiliateID, szPassword, szXWEB_TERMINALID, szXWEB_XWEBID, szXWEB_AUTHKEY, szXWEB_INDUSTRY, szReturningErrorMessages}, Me.UpdateQUALERAAffiliateXChargeInformationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises UpdateQUALERAAffiliateXChargeInformationCompleted with a six-entry Results array,
        ''' or does nothing when no handler is attached.
        ''' </summary>
        Private Sub OnUpdateQUALERAAffiliateXChargeInformationOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateQUALERAAffiliateXChargeInformationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are forwarded as given. The handler must check them before
                ' using Results.
                RaiseEvent UpdateQUALERAAffiliateXChargeInformationCompleted(Me, New UpdateQUALERAAffiliateXChargeInformationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' lTimedAuctionInventoryItemUniqueID is a ByVal Long, so it is sent but takes no slot in
        ''' the reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTimedAuctionItemStatus", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTimedAuctionItemStatus(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal lTimedAuctionInventoryItemUniqueID As Long, ByRef szBidHistoryXML As String, ByRef szReturningErrorMessages As String) As Boolean
            ' Five values are sent, and only the last two are ByRef.
            Dim results() As Object = Me.Invoke("GetTimedAuctionItemStatus", New Object() {szQUALERAAffiliateID, szPassword, lTimedAuctionInventoryItemUniqueID, szBidHistoryXML, szReturningErrorMessages})
            ' The reply has three entries: results(0) is the Boolean, results(1) the bid-history
            ' XML string, results(2) the error text. The item ID is not among them.
            szBidHistoryXML = CType(results(1),String)
            szReturningErrorMessages = CType(results(2),String)
            ' The XML is returned as a plain string. This proxy does not parse it.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetTimedAuctionItemStatusAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal lTimedAuctionInventoryItemUniqueID As Long, ByVal szBidHistoryXML As String, ByVal szReturningErrorMessages As String)
            ' Short overload with Nothing as userState.
            Me.GetTimedAuctionItemStatusAsync(szQUALERAAffiliateID, szPassword, lTimedAuctionInventoryItemUniqueID, szBidHistoryXML, szReturningErrorMessages, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetTimedAuctionItemStatusAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal lTimedAuctionInventoryItemUniqueID As Long, ByVal szBidHistoryXML As String, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            ' Shares the same one-time delegate pattern as the other operations.
            If (Me.GetTimedAuctionItemStatusOperationCompleted Is Nothing) Then
                Me.GetTimedAuctionItemStatusOperationCompleted = AddressOf Me.OnGetTimedAuctionItemStatusOperationCompleted
            End If
            ' The Long item ID goes out as its typed value, in the third slot, matching the
            ' blocking method's signature.
            Me.InvokeAsync("GetTimedAuctionItemStatus", New Object() {szQUALERAAffiliateID, szPassword, lTimedAuctionInventoryItemUniqueID, szBidHistoryXML, szReturningErrorMessages}, Me.GetTimedAuctionItemStatusOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the status query. It forwards the three-entry Results array
        ''' unchanged.
        ''' </summary>
        Private Sub OnGetTimedAuctionItemStatusOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetTimedAuctionItemStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The new args object receives the status query's UserState, so a caller that
                ' passed a token can match the reply to its request.
                RaiseEvent GetTimedAuctionItemStatusCompleted(Me, New GetTimedAuctionItemStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' szSelectionParametersXML is ByRef, so the caller's selection XML goes out and is
        ''' replaced by the string the service returns in results(1).
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetTimedAuctionItemsForAffiliate", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTimedAuctionItemsForAffiliate(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByRef szSelectionParametersXML As String, ByRef szTimedAuctionDataXML As String, ByRef szReturningErrorMessages As String) As Boolean
            ' Five values are sent, three of them ByRef.
            Dim results() As Object = Me.Invoke("GetTimedAuctionItemsForAffiliate", New Object() {szQUALERAAffiliateID, szPassword, szSelectionParametersXML, szTimedAuctionDataXML, szReturningErrorMessages})
            ' Reply layout: results(1) is the selection XML, results(2) the auction data XML,
            ' results(3) the error text, and results(0) the Boolean.
            szSelectionParametersXML = CType(results(1),String)
            szTimedAuctionDataXML = CType(results(2),String)
            szReturningErrorMessages = CType(results(3),String)
            ' A True result does not by itself guarantee that szTimedAuctionDataXML is non-empty.
            ' The proxy copies whatever string came back.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetTimedAuctionItemsForAffiliateAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szSelectionParametersXML As String, ByVal szTimedAuctionDataXML As String, ByVal szReturningErrorMessages As String)
            ' Defaults userState to Nothing. Both XML strings are sent as inputs only.
            Me.GetTimedAuctionItemsForAffiliateAsync(szQUALERAAffiliateID, szPassword, szSelectionParametersXML, szTimedAuctionDataXML, szReturningErrorMessages, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetTimedAuctionItemsForAffiliateAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szSelectionParametersXML As String, ByVal szTimedAuctionDataXML As String, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            ' Delegate created on first use and kept for later calls.
            If (Me.GetTimedAuctionItemsForAffiliateOperationCompleted Is Nothing) Then
                Me.GetTimedAuctionItemsForAffiliateOperationCompleted = AddressOf Me.OnGetTimedAuctionItemsForAffiliateOperationCompleted
            End If
            ' Array order matches GetTimedAuctionItemsForAffiliate's parameters, which InvokeAsync
            ' uses to build the wrapped request.
            Me.InvokeAsync("GetTimedAuctionItemsForAffiliate", New Object() {szQUALERAAffiliateID, szPassword, szSelectionParametersXML, szTimedAuctionDataXML, szReturningErrorMessages}, Me.GetTimedAuctionItemsForAffiliateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards completion of the item-list query to GetTimedAuctionItemsForAffiliateCompleted,
        ''' when a handler exists.
        ''' </summary>
        Private Sub OnGetTimedAuctionItemsForAffiliateOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetTimedAuctionItemsForAffiliateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The four-entry Results array travels unchanged into the args object.
                RaiseEvent GetTimedAuctionItemsForAffiliateCompleted(Me, New GetTimedAuctionItemsForAffiliateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' szMemberID is ByVal and szMemberDataXML is ByRef, which gives the same three-entry reply
        ''' shape as the item-status call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetMemberData", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMemberData(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szMemberID As String, ByRef szMemberDataXML As String, ByRef szReturningErrorMessages As String) As Boolean
            ' The three ByVal values lead the array, and the two ByRef strings follow.
            Dim results() As Object = Me.Invoke("GetMemberData", New Object() {szQUALERAAffiliateID, szPassword, szMemberID, szMemberDataXML, szReturningErrorMessages})
            ' results(1) is the member data XML and results(2) the error text. The member ID is
            ' not returned.
            szMemberDataXML = CType(results(1),String)
            szReturningErrorMessages = CType(results(2),String)
            ' A False return still leaves both strings updated from the reply.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetMemberDataAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szMemberID As String, ByVal szMemberDataXML As String, ByVal szReturningErrorMessages As String)
            ' Short overload; userState is Nothing.
            Me.GetMemberDataAsync(szQUALERAAffiliateID, szPassword, szMemberID, szMemberDataXML, szReturningErrorMessages, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetMemberDataAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szMemberID As String, ByVal szMemberDataXML As String, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            ' One-time delegate creation for GetMemberData.
            If (Me.GetMemberDataOperationCompleted Is Nothing) Then
                Me.GetMemberDataOperationCompleted = AddressOf Me.OnGetMemberDataOperationCompleted
            End If
            ' The array must keep the blocking method's parameter order.
            Me.InvokeAsync("GetMemberData", New Object() {szQUALERAAffiliateID, szPassword, szMemberID, szMemberDataXML, szReturningErrorMessages}, Me.GetMemberDataOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetMemberDataCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnGetMemberDataOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetMemberDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are handed over as received.
                RaiseEvent GetMemberDataCompleted(Me, New GetMemberDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The method takes twenty-nine parameters, and only the last two are ByRef, so the reply
        ''' array has just three entries. The two Date values are written by XmlSerializer according
        ''' to their Kind: a Utc value carries a Z marker, and a Local value carries an offset. The
        ''' Kind therefore decides how the GMT times appear on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddEditTimedAuctionItem", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddEditTimedAuctionItem(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal lAffiliateInventoryItemUniqueID As Long, ByVal lAssociatedEventID As Long, ByVal dteStartDateTimeGMT As Date, ByVal dteEndDateTimeGMT As Date, ByVal dQuantity As Double, ByVal szTitle As String, ByVal szDescription As String, ByVal lInventoryCategoryCode As Long, ByVal dReservePrice As Double, ByVal dStartingBid As Double, ByVal bAuctionType_TimedAuctionOnly As Boolean, ByVal bAuctionType_TimedAuctionAndBuyNow As Boolean, ByVal bAuctionType_DutchAuction As Boolean, ByVal dOutrightPurchasePricePrice As Double, ByVal dBuyerPremiumPercentage As Double, ByVal dTaxPercentage As Double, ByVal dShippingAndHandlingCost As Double, ByVal szQUALERAAdditionalChgDesc1 As String, ByVal szQUALERAAdditionalChgDesc2 As String, ByVal szQUALERAAdditionalChgDesc3 As String, ByVal szQUALERAAdditionalChgDesc4 As String, ByVal dQUALERAAdditionalChgAmt1 As Double, ByVal dQUALERAAdditionalChgAmt2 As Double, ByVal dQUALERAAdditionalChgAmt3 As Double, ByVal dQUALERAAdditionalChgAmt4 As Double, ByRef lAssignedQUALERAInventoryItemUniqueID As Long, ByRef szReturningErrorMessages As String) As Boolean
            ' All 29 values go out in declaration order, including the current values of the two
            ' ByRef outputs.
            Dim results() As Object = Me.Invoke("AddEditTimedAuctionItem", New Object() {szQUALERAAffiliateID, szPassword, lAffiliateInventoryItemUniqueID, lAssociatedEventID, dteStartDateTimeGMT, dteEndDateTimeGMT, dQuantity, szTitle, szDescription, lInventoryCategoryCode, dReservePrice, dStartingBid, bAuctionType_TimedAuctionOnly, bAuctionType_TimedAuctionAndBuyNow, bAuctionType_DutchAuction, dOutrightPurchasePricePrice, dBuyerPremiumPercentage, dTaxPercentage, dShippingAndHandlingCost, szQUALERAAdditionalChgDesc1, szQUALERAAdditionalChgDesc2, szQUALERAAdditionalChgDesc3, szQUALERAAdditionalChgDesc4, dQUALERAAdditionalChgAmt1, dQUALERAAdditionalChgAmt2, dQUALERAAdditionalChgAmt3, dQUALERAAdditionalChgAmt4, lAssignedQUALERAInventoryItemUniqueID, szReturningErrorMessages})
            ' results(1) is unboxed as Long and replaces the caller's
            ' lAssignedQUALERAInventoryItemUniqueID with the value the service returns.
            lAssignedQUALERAInventoryItemUniqueID = CType(results(1),Long)
            ' results(2) is the error text.
            szReturningErrorMessages = CType(results(2),String)
            ' results(0) is the Boolean. With only two ByRef parameters, a parameter list of this
            ' length still needs just three reply slots.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddEditTimedAuctionItemAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal lAffiliateInventoryItemUniqueID As Long, ByVal lAssociatedEventID As Long, ByVal dteStartDateTimeGMT As Date, ByVal dteEndDateTimeGMT As Date, ByVal dQuantity As Double, ByVal szTitle As String, ByVal szDescription As String, ByVal lInventoryCategoryCode As Long, ByVal dReservePrice As Double, ByVal dStartingBid As Double, ByVal bAuctionType_TimedAuctionOnly As Boolean, ByVal bAuctionType_TimedAuctionAndBuyNow As Boolean, ByVal bAuctionType_DutchAuction As Boolean, ByVal dOutrightPurchasePricePrice As Double, ByVal dBuyerPremiumPercentage As Double, ByVal dTaxPercentage As Double, ByVal dShippingAndHandlingCost As Double, ByVal szQUALERAAdditionalChgDesc1 As String, ByVal szQUALERAAdditionalChgDesc2 As String, ByVal szQUALERAAdditionalChgDesc3 As String, ByVal szQUALERAAdditionalChgDesc4 As String, ByVal dQUALERAAdditionalChgAmt1 As Double, ByVal dQUALERAAdditionalChgAmt2 As Double, ByVal dQUALERAAdditionalChgAmt3 As Double, ByVal dQUALERAAdditionalChgAmt4 As Double, ByVal lAssignedQUALERAInventoryItemUniqueID As Long, ByVal szReturningErrorMessages As String)
            ' Forwards all 29 values plus Nothing as userState. Changing a parameter in one of the
            ' three AddEdit signatures requires the same change in the others.
            Me.AddEditTimedAuctionItemAsync(szQUALERAAffiliateID, szPassword, lAffiliateInventoryItemUniqueID, lAssociatedEventID, dteStartDateTimeGMT, dteEndDateTimeGMT, dQuantity, szTitle, szDescription, lInventoryCategoryCode, dReservePrice, dStartingBid, bAuctionType_TimedAuctionOnly, bAuctionType_TimedAuctionAndBuyNow, bAuctionType_DutchAuction, dOutrightPurchasePricePrice, dBuyerPremiumPercentage, dTaxPercentage, dShippingAndHandlingCost, szQUALERAAdditionalChgDesc1, szQUALERAAdditionalChgDesc2, szQUALERAAdditionalChgDesc3, szQUALERAAdditionalChgDesc4, dQUALERAAdditionalChgAmt1, dQUALERAAdditionalChgAmt2, dQUALERAAdditionalChgAmt3, dQUALERAAdditionalChgAmt4, lAssignedQUALERAInventoryItemUniqueID, szReturningErrorMessages, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddEditTimedAuctionItemAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal lAffiliateInventoryItemUniqueID As Long, ByVal lAssociatedEventID As Long, ByVal dteStartDateTimeGMT As Date, ByVal dteEndDateTimeGMT As Date, ByVal dQuantity As Double, ByVal szTitle As String, ByVal szDescription As String, ByVal lInventoryCategoryCode As Long, ByVal dReservePrice As Double, ByVal dStartingBid As Double, ByVal bAuctionType_TimedAuctionOnly As Boolean, ByVal bAuctionType_TimedAuctionAndBuyNow As Boolean, ByVal bAuctionType_DutchAuction As Boolean, ByVal dOutrightPurchasePricePrice As Double, ByVal dBuyerPremiumPercentage As Double, ByVal dTaxPercentage As Double, ByVal dShippingAndHandlingCost As Double, ByVal szQUALERAAdditionalChgDesc1 As String, ByVal szQUALERAAdditionalChgDesc2 As String, ByVal szQUALERAAdditionalChgDesc3 As String, ByVal szQUALERAAdditionalChgDesc4 As String, ByVal dQUALERAAdditionalChgAmt1 As Double, ByVal dQUALERAAdditionalChgAmt2 As Double, ByVal dQUALERAAdditionalChgAmt3 As Double, ByVal dQUALERAAdditionalChgAmt4 As Double, ByVal lAssignedQUALERAInventoryItemUniqueID As Long, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            ' The delegate is created only on the first asynchronous AddEdit call.
            If (Me.AddEditTimedAuctionItemOperationCompleted Is Nothing) Then
                ' The delegate points at the handler below, which builds
                ' AddEditTimedAuctionItemCompletedEventArgs.
                Me.AddEditTimedAuctionItemOperationCompleted = AddressOf Me.OnAddEditTimedAuctionItemOperationCompleted
            End If
            ' lAssignedQUALERAInventoryItemUniqueID and szReturningErrorMessages are still sent as
            ' request inputs. The ID the service assigns is only in Results index 1 of the event
            ' args.
            Me.InvokeAsync("AddEditTimedAuctionItem", New Object() {szQUALERAAffiliateID, szPassword, lAffiliateInventoryItemUniqueID, lAssociatedEventID, dteStartDateTimeGMT, dteEndDateTimeGMT, dQuantity, szTitle, szDescription, lInventoryCategoryCode, dReservePrice, dStartingBid, bAuctionType_TimedAuctionOnly, bAuctionType_TimedAuctionAndBuyNow, bAuctionType_DutchAuction, dOutrightPurchasePricePrice, dBuyerPremiumPercentage, dTaxPercentage, dShippingAndHandlingCost, szQUALERAAdditionalChgDesc1, szQUALERAAdditionalChgDesc2, szQUALERAAdditionalChgDesc3, szQUALERAAdditionalChgDesc4, dQUALERAAdditionalChgAmt1, dQUALERAAdditionalChgAmt2, dQUALERAAdditionalChgAmt3, dQUALERAAdditionalChgAmt4, lAssignedQUALERAInventoryItemUniqueID, szReturningErrorMessages}, Me.AddEditTimedAuctionItemOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the add or edit call. Its Results array holds the Boolean, the
        ''' returned Long ID and the error text, in that order.
        ''' </summary>
        Private Sub OnAddEditTimedAuctionItemOperationCompleted(ByVal arg As Object)
            ' If nobody subscribed to AddEditTimedAuctionItemCompleted, the returned ID is lost.
            If (Not (Me.AddEditTimedAuctionItemCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState is passed on, so a caller that submits several items at once can match
                ' each returned ID to the item it sent.
                RaiseEvent AddEditTimedAuctionItemCompleted(Me, New AddEditTimedAuctionItemCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
