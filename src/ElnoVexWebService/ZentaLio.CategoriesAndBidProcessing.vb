' A SOAP client over HTTP for remote calls on affiliate auction items, photos, inventory
' categories and bid processing. Each operation comes in three parts: a blocking Function that
' calls Invoke, a pair of Async overloads that call InvokeAsync, and a private handler that turns
' the finished call into a typed event. The blocking form reads its reply array by position. Index
' 0 is the Boolean result, and later indexes fill the ByRef parameters in the order they are
' declared. Each operation has its own completion-delegate field, which is created lazily and then
' reused. A caller must attach to the XxxCompleted event before calling XxxAsync, or the result is
' never seen.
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
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ClearToSendNotifications", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ClearToSendNotifications(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal lAffiliateInventoryItemUnqiueID As Long, ByRef szReturningErrorMessages As String) As Boolean
            ' szReturningErrorMessages goes out as a request element too, because ByRef parameters
            ' are sent in and read back. Invoke blocks until the reply is parsed, and it throws a
            ' SoapException when the service returns a fault.
            Dim results() As Object = Me.Invoke("ClearToSendNotifications", New Object() {szQUALERAAffiliateID, szPassword, lAffiliateInventoryItemUnqiueID, szReturningErrorMessages})
            ' The reply array is in declaration order after the return value. Index 1 is the only
            ' ByRef parameter here, so the server's message text overwrites whatever the caller
            ' passed in.
            szReturningErrorMessages = CType(results(1),String)
            ' Index 0 holds the method's return value. Because Option Strict is Off, CType does
            ' the late-bound conversion of the boxed reply.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ClearToSendNotificationsAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal lAffiliateInventoryItemUnqiueID As Long, ByVal szReturningErrorMessages As String)
            ' Passing Nothing as userState makes this overload a shortcut for the one below. The
            ' ByRef string is taken ByVal here, because an asynchronous call cannot write back
            ' into the caller's variable.
            Me.ClearToSendNotificationsAsync(szQUALERAAffiliateID, szPassword, lAffiliateInventoryItemUnqiueID, szReturningErrorMessages, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ClearToSendNotificationsAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal lAffiliateInventoryItemUnqiueID As Long, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            ' The completion delegate is built only on the first asynchronous call, and later
            ' calls reuse the same instance stored in the field.
            If (Me.ClearToSendNotificationsOperationCompleted Is Nothing) Then
                ' This binds the handler below, so every ClearToSendNotifications completion goes
                ' through OnClearToSendNotificationsOperationCompleted.
                Me.ClearToSendNotificationsOperationCompleted = AddressOf Me.OnClearToSendNotificationsOperationCompleted
            End If
            ' InvokeAsync returns at once. The delegate runs later, through the synchronization
            ' context captured when the call started, and it receives the results, any error, the
            ' cancel flag and userState.
            Me.InvokeAsync("ClearToSendNotifications", New Object() {szQUALERAAffiliateID, szPassword, lAffiliateInventoryItemUnqiueID, szReturningErrorMessages}, Me.ClearToSendNotificationsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This runs once per finished asynchronous ClearToSendNotifications call. It converts the
        ''' untyped callback argument into this operation's own event-args type.
        ''' </summary>
        Private Sub OnClearToSendNotificationsOperationCompleted(ByVal arg As Object)
            ' ClearToSendNotificationsCompletedEvent is the backing field that Visual Basic
            ' generates for the event. If nothing is subscribed, the result, including any error,
            ' is silently dropped.
            If (Not (Me.ClearToSendNotificationsCompletedEvent) Is Nothing) Then
                ' The framework always hands InvokeCompletedEventArgs to this callback, so the
                ' cast is expected to succeed.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array is passed on without unpacking. Reading index 0 and index
                ' 1 is left to ClearToSendNotificationsCompletedEventArgs.
                RaiseEvent ClearToSendNotificationsCompleted(Me, New ClearToSendNotificationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddTimedAuctionItemImage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddTimedAuctionItemImage(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal lAffiliateInventoryItemUnqiueID As Long, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal bytThumbImageData() As Byte, ByVal lThumbImageLength As Long, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal bytMediumImageData() As Byte, ByVal lMediumImageLength As Long, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal bytLargeImageData() As Byte, ByVal lLargeImageLength As Long, ByVal bReplaceExistingPhotos As Boolean, ByRef szReturningErrorMessages As String) As Boolean
            ' Each of the three image sizes is sent as a byte array serialized as base64Binary,
            ' followed by its own Long length. The order is thumb, medium, large, then the replace
            ' flag.
            Dim results() As Object = Me.Invoke("AddTimedAuctionItemImage", New Object() {szQUALERAAffiliateID, szPassword, lAffiliateInventoryItemUnqiueID, bytThumbImageData, lThumbImageLength, bytMediumImageData, lMediumImageLength, bytLargeImageData, lLargeImageLength, bReplaceExistingPhotos, szReturningErrorMessages})
            ' Only the error text comes back besides the Boolean. The byte arrays and lengths are
            ' input only, so they never appear in results.
            szReturningErrorMessages = CType(results(1),String)
            ' Index 0 is the Boolean outcome of the upload.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddTimedAuctionItemImageAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal lAffiliateInventoryItemUnqiueID As Long, ByVal bytThumbImageData() As Byte, ByVal lThumbImageLength As Long, ByVal bytMediumImageData() As Byte, ByVal lMediumImageLength As Long, ByVal bytLargeImageData() As Byte, ByVal lLargeImageLength As Long, ByVal bReplaceExistingPhotos As Boolean, ByVal szReturningErrorMessages As String)
            ' Passing Nothing for userState makes this overload the same as the full overload with
            ' no caller token.
            Me.AddTimedAuctionItemImageAsync(szQUALERAAffiliateID, szPassword, lAffiliateInventoryItemUnqiueID, bytThumbImageData, lThumbImageLength, bytMediumImageData, lMediumImageLength, bytLargeImageData, lLargeImageLength, bReplaceExistingPhotos, szReturningErrorMessages, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddTimedAuctionItemImageAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal lAffiliateInventoryItemUnqiueID As Long, ByVal bytThumbImageData() As Byte, ByVal lThumbImageLength As Long, ByVal bytMediumImageData() As Byte, ByVal lMediumImageLength As Long, ByVal bytLargeImageData() As Byte, ByVal lLargeImageLength As Long, ByVal bReplaceExistingPhotos As Boolean, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            ' The delegate field is filled on first use and shared by all later
            ' AddTimedAuctionItemImage asynchronous calls on this instance.
            If (Me.AddTimedAuctionItemImageOperationCompleted Is Nothing) Then
                Me.AddTimedAuctionItemImageOperationCompleted = AddressOf Me.OnAddTimedAuctionItemImageOperationCompleted
            End If
            ' The argument array must keep the same order as the blocking call. The server binds
            ' elements by position in the wrapped request.
            Me.InvokeAsync("AddTimedAuctionItemImage", New Object() {szQUALERAAffiliateID, szPassword, lAffiliateInventoryItemUnqiueID, bytThumbImageData, lThumbImageLength, bytMediumImageData, lMediumImageLength, bytLargeImageData, lLargeImageLength, bReplaceExistingPhotos, szReturningErrorMessages}, Me.AddTimedAuctionItemImageOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddTimedAuctionItemImageOperationCompleted(ByVal arg As Object)
            ' With no subscriber to AddTimedAuctionItemImageCompleted, the finished upload's
            ' outcome is discarded.
            If (Not (Me.AddTimedAuctionItemImageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed straight through. When Error
                ' is set, the caller should not read the results.
                RaiseEvent AddTimedAuctionItemImageCompleted(Me, New AddTimedAuctionItemImageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteAllTimedAuctionItemPhotos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteAllTimedAuctionItemPhotos(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal lAffiliateInventoryItemUnqiueID As Long, ByRef szReturningErrorMessages As String) As Boolean
            ' The request has the same shape as ClearToSendNotifications: the affiliate ID,
            ' password, item ID and the error string sent in and read back.
            Dim results() As Object = Me.Invoke("DeleteAllTimedAuctionItemPhotos", New Object() {szQUALERAAffiliateID, szPassword, lAffiliateInventoryItemUnqiueID, szReturningErrorMessages})
            ' Index 1 is the error text. It is the only ByRef parameter.
            szReturningErrorMessages = CType(results(1),String)
            ' Index 0 is the Boolean outcome of the delete.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DeleteAllTimedAuctionItemPhotosAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal lAffiliateInventoryItemUnqiueID As Long, ByVal szReturningErrorMessages As String)
            ' This wraps the full overload with a Nothing userState.
            Me.DeleteAllTimedAuctionItemPhotosAsync(szQUALERAAffiliateID, szPassword, lAffiliateInventoryItemUnqiueID, szReturningErrorMessages, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteAllTimedAuctionItemPhotosAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal lAffiliateInventoryItemUnqiueID As Long, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            ' The completion delegate is created lazily, once per client instance.
            If (Me.DeleteAllTimedAuctionItemPhotosOperationCompleted Is Nothing) Then
                Me.DeleteAllTimedAuctionItemPhotosOperationCompleted = AddressOf Me.OnDeleteAllTimedAuctionItemPhotosOperationCompleted
            End If
            ' The call starts without blocking. Its completion is routed to
            ' OnDeleteAllTimedAuctionItemPhotosOperationCompleted.
            Me.InvokeAsync("DeleteAllTimedAuctionItemPhotos", New Object() {szQUALERAAffiliateID, szPassword, lAffiliateInventoryItemUnqiueID, szReturningErrorMessages}, Me.DeleteAllTimedAuctionItemPhotosOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteAllTimedAuctionItemPhotosOperationCompleted(ByVal arg As Object)
            ' The handler raises the event only when the generated backing field shows a
            ' subscriber.
            If (Not (Me.DeleteAllTimedAuctionItemPhotosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args wrap the untyped results for
                ' DeleteAllTimedAuctionItemPhotosCompleted listeners.
                RaiseEvent DeleteAllTimedAuctionItemPhotosCompleted(Me, New DeleteAllTimedAuctionItemPhotosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateAffiliateHomeWebsiteAddress", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateAffiliateHomeWebsiteAddress(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szHomeWebsiteAddress As String, ByRef szReturningErrorMessages As String) As Boolean
            ' szHomeWebsiteAddress is input only. The only ByRef value is the error string, at
            ' reply index 1.
            Dim results() As Object = Me.Invoke("UpdateAffiliateHomeWebsiteAddress", New Object() {szQUALERAAffiliateID, szPassword, szHomeWebsiteAddress, szReturningErrorMessages})
            ' This copies the server's message back into the caller's variable.
            szReturningErrorMessages = CType(results(1),String)
            ' Index 0 is the Boolean outcome of the update.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateAffiliateHomeWebsiteAddressAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szHomeWebsiteAddress As String, ByVal szReturningErrorMessages As String)
            ' This forwards to the full overload with no userState.
            Me.UpdateAffiliateHomeWebsiteAddressAsync(szQUALERAAffiliateID, szPassword, szHomeWebsiteAddress, szReturningErrorMessages, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateAffiliateHomeWebsiteAddressAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szHomeWebsiteAddress As String, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            ' The delegate field is filled on the first asynchronous use and reused after that.
            If (Me.UpdateAffiliateHomeWebsiteAddressOperationCompleted Is Nothing) Then
                Me.UpdateAffiliateHomeWebsiteAddressOperationCompleted = AddressOf Me.OnUpdateAffiliateHomeWebsiteAddressOperationCompleted
            End If
            ' The argument order matches the blocking UpdateAffiliateHomeWebsiteAddress call
            ' exactly.
            Me.InvokeAsync("UpdateAffiliateHomeWebsiteAddress", New Object() {szQUALERAAffiliateID, szPassword, szHomeWebsiteAddress, szReturningErrorMessages}, Me.UpdateAffiliateHomeWebsiteAddressOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateAffiliateHomeWebsiteAddressOperationCompleted(ByVal arg As Object)
            ' Nothing is raised unless a handler is attached to
            ' UpdateAffiliateHomeWebsiteAddressCompleted.
            If (Not (Me.UpdateAffiliateHomeWebsiteAddressCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args object receives the raw Results array. Index 0 is the Boolean and
                ' index 1 is the error text.
                RaiseEvent UpdateAffiliateHomeWebsiteAddressCompleted(Me, New UpdateAffiliateHomeWebsiteAddressCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetQUALERAInventoryCategoryXML", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetQUALERAInventoryCategoryXML(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByRef szCategoryXML As String, ByRef szReturningErrorMessages As String) As Boolean
            ' This call has two ByRef strings, so the reply carries three values. The category XML
            ' and the error text are both sent in and returned.
            Dim results() As Object = Me.Invoke("GetQUALERAInventoryCategoryXML", New Object() {szQUALERAAffiliateID, szPassword, szCategoryXML, szReturningErrorMessages})
            ' Index 1 maps to szCategoryXML because it is the first ByRef parameter in the
            ' signature.
            szCategoryXML = CType(results(1),String)
            ' Index 2 maps to the error text, which comes second among the ByRef parameters.
            ' Swapping the two parameters in the signature would swap these indexes.
            szReturningErrorMessages = CType(results(2),String)
            ' Index 0 is the Boolean result. The category XML at index 1 is filled in before the
            ' method returns, whether the Boolean is true or false.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetQUALERAInventoryCategoryXMLAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szCategoryXML As String, ByVal szReturningErrorMessages As String)
            ' This shortcut passes Nothing as userState.
            Me.GetQUALERAInventoryCategoryXMLAsync(szQUALERAAffiliateID, szPassword, szCategoryXML, szReturningErrorMessages, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetQUALERAInventoryCategoryXMLAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szCategoryXML As String, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            ' The completion delegate is bound once and reused for every later category-XML
            ' request.
            If (Me.GetQUALERAInventoryCategoryXMLOperationCompleted Is Nothing) Then
                Me.GetQUALERAInventoryCategoryXMLOperationCompleted = AddressOf Me.OnGetQUALERAInventoryCategoryXMLOperationCompleted
            End If
            ' The values for szCategoryXML and the error text are sent as given, though they come
            ' back only through the event args.
            Me.InvokeAsync("GetQUALERAInventoryCategoryXML", New Object() {szQUALERAAffiliateID, szPassword, szCategoryXML, szReturningErrorMessages}, Me.GetQUALERAInventoryCategoryXMLOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetQUALERAInventoryCategoryXMLOperationCompleted(ByVal arg As Object)
            ' The generated event backing field is checked so that the event is raised only with a
            ' subscriber.
            If (Not (Me.GetQUALERAInventoryCategoryXMLCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' GetQUALERAInventoryCategoryXMLCompletedEventArgs gets the three-element Results
                ' array: the Boolean, the XML and the error text.
                RaiseEvent GetQUALERAInventoryCategoryXMLCompleted(Me, New GetQUALERAInventoryCategoryXMLCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SearchForInventoryCategory", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SearchForInventoryCategory(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByRef szSearchWords As String, ByRef szSearchResultsXML As String, ByRef szReturningErrorMessages As String) As Boolean
            ' All three strings are ByRef, so the reply array has four entries. The search words
            ' go out and can come back changed.
            Dim results() As Object = Me.Invoke("SearchForInventoryCategory", New Object() {szQUALERAAffiliateID, szPassword, szSearchWords, szSearchResultsXML, szReturningErrorMessages})
            ' Index 1 overwrites szSearchWords with the value the server returns, so the caller's
            ' input string is replaced after the call.
            szSearchWords = CType(results(1),String)
            ' Index 2 is the search results XML, the second ByRef parameter.
            szSearchResultsXML = CType(results(2),String)
            ' Index 3 is the error text. For example, a reply of {True, words, xml, message} fills
            ' the three strings in that order and returns True.
            szReturningErrorMessages = CType(results(3),String)
            ' Index 0 is the Boolean outcome of the search.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SearchForInventoryCategoryAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szSearchWords As String, ByVal szSearchResultsXML As String, ByVal szReturningErrorMessages As String)
            ' This forwards with a Nothing userState.
            Me.SearchForInventoryCategoryAsync(szQUALERAAffiliateID, szPassword, szSearchWords, szSearchResultsXML, szReturningErrorMessages, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SearchForInventoryCategoryAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szSearchWords As String, ByVal szSearchResultsXML As String, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            ' The delegate is created lazily, once per client instance.
            If (Me.SearchForInventoryCategoryOperationCompleted Is Nothing) Then
                Me.SearchForInventoryCategoryOperationCompleted = AddressOf Me.OnSearchForInventoryCategoryOperationCompleted
            End If
            ' The five-element argument array mirrors the blocking search call, with the ByRef
            ' strings sent as their current values.
            Me.InvokeAsync("SearchForInventoryCategory", New Object() {szQUALERAAffiliateID, szPassword, szSearchWords, szSearchResultsXML, szReturningErrorMessages}, Me.SearchForInventoryCategoryOperationCompleted, userState)
        End Sub
        
        Private Sub OnSearchForInventoryCategoryOperationCompleted(ByVal arg As Object)
            ' The event is raised only when the generated backing field shows a subscriber.
            If (Not (Me.SearchForInventoryCategoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The four-element Results array is handed to
                ' SearchForInventoryCategoryCompletedEventArgs unchanged.
                RaiseEvent SearchForInventoryCategoryCompleted(Me, New SearchForInventoryCategoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddNewTimedAuctionInventoryCategory", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddNewTimedAuctionInventoryCategory(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szCategoryDescription As String, ByVal lParentInventoryCategoryCode As Long, ByRef lReturningInventoryCategoryCode As Long, ByRef szReturningErrorMessages As String) As Boolean
            ' lReturningInventoryCategoryCode is ByRef, so its current value goes out in the
            ' request alongside the description and the parent code.
            Dim results() As Object = Me.Invoke("AddNewTimedAuctionInventoryCategory", New Object() {szQUALERAAffiliateID, szPassword, szCategoryDescription, lParentInventoryCategoryCode, lReturningInventoryCategoryCode, szReturningErrorMessages})
            ' Index 1 is the category code the server returns. CType converts the boxed reply to
            ' Long.
            lReturningInventoryCategoryCode = CType(results(1),Long)
            ' Index 2 is the error text.
            szReturningErrorMessages = CType(results(2),String)
            ' Index 0 is the Boolean outcome. The returned code at index 1 is copied back whether
            ' the Boolean is true or false.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddNewTimedAuctionInventoryCategoryAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szCategoryDescription As String, ByVal lParentInventoryCategoryCode As Long, ByVal lReturningInventoryCategoryCode As Long, ByVal szReturningErrorMessages As String)
            ' This forwards with no userState.
            Me.AddNewTimedAuctionInventoryCategoryAsync(szQUALERAAffiliateID, szPassword, szCategoryDescription, lParentInventoryCategoryCode, lReturningInventoryCategoryCode, szReturningErrorMessages, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddNewTimedAuctionInventoryCategoryAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szCategoryDescription As String, ByVal lParentInventoryCategoryCode As Long, ByVal lReturningInventoryCategoryCode As Long, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            ' The completion delegate is bound on first use and reused afterwards.
            If (Me.AddNewTimedAuctionInventoryCategoryOperationCompleted Is Nothing) Then
                Me.AddNewTimedAuctionInventoryCategoryOperationCompleted = AddressOf Me.OnAddNewTimedAuctionInventoryCategoryOperationCompleted
            End If
            ' The argument order must match the blocking call, because the parent code and the
            ' returned code are both Long and a swap would go unnoticed.
            Me.InvokeAsync("AddNewTimedAuctionInventoryCategory", New Object() {szQUALERAAffiliateID, szPassword, szCategoryDescription, lParentInventoryCategoryCode, lReturningInventoryCategoryCode, szReturningErrorMessages}, Me.AddNewTimedAuctionInventoryCategoryOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddNewTimedAuctionInventoryCategoryOperationCompleted(ByVal arg As Object)
            ' Nothing is raised if no handler is attached to
            ' AddNewTimedAuctionInventoryCategoryCompleted.
            If (Not (Me.AddNewTimedAuctionInventoryCategoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array holds three entries: the Boolean, the new code and the
                ' error text.
                RaiseEvent AddNewTimedAuctionInventoryCategoryCompleted(Me, New AddNewTimedAuctionInventoryCategoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ProcessSnipeBids", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProcessSnipeBids(ByVal nSecondsToAugmentSnipeBids As Integer, ByRef lRecordsProcessed As Long, ByRef szReturningErrorMessages As String) As Boolean
            ' Unlike the affiliate calls, this request carries no ID or password. It sends only
            ' the seconds value and the two ByRef values.
            Dim results() As Object = Me.Invoke("ProcessSnipeBids", New Object() {nSecondsToAugmentSnipeBids, lRecordsProcessed, szReturningErrorMessages})
            ' Index 1 is the count of records the server reports as processed.
            lRecordsProcessed = CType(results(1),Long)
            ' Index 2 is the error text.
            szReturningErrorMessages = CType(results(2),String)
            ' Index 0 is the Boolean outcome of the run.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProcessSnipeBidsAsync(ByVal nSecondsToAugmentSnipeBids As Integer, ByVal lRecordsProcessed As Long, ByVal szReturningErrorMessages As String)
            ' This forwards with a Nothing userState.
            Me.ProcessSnipeBidsAsync(nSecondsToAugmentSnipeBids, lRecordsProcessed, szReturningErrorMessages, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProcessSnipeBidsAsync(ByVal nSecondsToAugmentSnipeBids As Integer, ByVal lRecordsProcessed As Long, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            ' The delegate field is filled once and reused for each later snipe-bid run.
            If (Me.ProcessSnipeBidsOperationCompleted Is Nothing) Then
                Me.ProcessSnipeBidsOperationCompleted = AddressOf Me.OnProcessSnipeBidsOperationCompleted
            End If
            ' The count and the message go out as given. Their returned values reach the caller
            ' only through the event args.
            Me.InvokeAsync("ProcessSnipeBids", New Object() {nSecondsToAugmentSnipeBids, lRecordsProcessed, szReturningErrorMessages}, Me.ProcessSnipeBidsOperationCompleted, userState)
        End Sub
        
        Private Sub OnProcessSnipeBidsOperationCompleted(ByVal arg As Object)
            ' The event is raised only when the generated backing field shows a subscriber.
            If (Not (Me.ProcessSnipeBidsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' ProcessSnipeBidsCompletedEventArgs receives the three-element Results array.
                RaiseEvent ProcessSnipeBidsCompleted(Me, New ProcessSnipeBidsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ProcessWinningBids", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProcessWinningBids(ByVal dTotalWinningBids As Double, ByRef lRecordsProcessed As Long, ByRef szReturningWinningBidList As String, ByRef szReturningErrorMessages As String) As Boolean
            ' dTotalWinningBids is sent as a Double. The three ByRef values that follow make a
            ' four-entry reply.
            Dim results() As Object = Me.Invoke("ProcessWinningBids", New Object() {dTotalWinningBids, lRecordsProcessed, szReturningWinningBidList, szReturningErrorMessages})
            ' Index 1 is the processed-record count.
            lRecordsProcessed = CType(results(1),Long)
            ' Index 2 is the winning-bid list string, the second ByRef parameter.
            szReturningWinningBidList = CType(results(2),String)
            ' Index 3 is the error text.
            szReturningErrorMessages = CType(results(3),String)
            ' Index 0 is the Boolean outcome of the run.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ProcessWinningBidsAsync(ByVal dTotalWinningBids As Double, ByVal lRecordsProcessed As Long, ByVal szReturningWinningBidList As String, ByVal szReturningErrorMessages As String)
            ' This forwards with no userState.
            Me.ProcessWinningBidsAsync(dTotalWinningBids, lRecordsProcessed, szReturningWinningBidList, szReturningErrorMessages, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ProcessWinningBidsAsync(ByVal dTotalWinningBids As Double, ByVal lRecordsProcessed As Long, ByVal szReturningWinningBidList As String, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            ' The completion delegate is created lazily and shared by later calls.
            If (Me.ProcessWinningBidsOperationCompleted Is Nothing) Then
                Me.ProcessWinningBidsOperationCompleted = AddressOf Me.OnProcessWinningBidsOperationCompleted
            End If
            ' The argument array keeps the blocking call's order: the total, the count, the list,
            ' then the error text.
            Me.InvokeAsync("ProcessWinningBids", New Object() {dTotalWinningBids, lRecordsProcessed, szReturningWinningBidList, szReturningErrorMessages}, Me.ProcessWinningBidsOperationCompleted, userState)
        End Sub
        
        Private Sub OnProcessWinningBidsOperationCompleted(ByVal arg As Object)
            ' The event is raised only when the generated backing field shows a subscriber.
            If (Not (Me.ProcessWinningBidsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The four-element Results array goes to ProcessWinningBidsCompletedEventArgs
                ' unchanged.
                RaiseEvent ProcessWinningBidsCompleted(Me, New ProcessWinningBidsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CheckIfOKToDeleteTimedAuctionInventoryItem", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckIfOKToDeleteTimedAuctionInventoryItem(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal lQUALERAInventoryItemUniqueID As Long, ByRef szReturningErrorMessages As String) As Boolean
            ' This call names its ID element lQUALERAInventoryItemUniqueID, not the
            ' lAffiliateInventoryItemUnqiueID element used by the photo and notification calls, so
            ' the element names must not be unified.
            Dim results() As Object = Me.Invoke("CheckIfOKToDeleteTimedAuctionInventoryItem", New Object() {szQUALERAAffiliateID, szPassword, lQUALERAInventoryItemUniqueID, szReturningErrorMessages})
            ' Index 1 holds the error text, the only ByRef parameter of this check.
            szReturningErrorMessages = CType(results(1),String)
            ' Index 0 is the server's Boolean answer to the delete check. This call has no Async
            ' overloads or completion event here, so it can only be made as a blocking call.
            Return CType(results(0),Boolean)
        End Function
        
    End Class
    
End Namespace
