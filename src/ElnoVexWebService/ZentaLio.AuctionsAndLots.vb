' Wraps remote SOAP operations for navigation-bar pages, credential checks, auctions, auction lots
' and item images, each offered as a blocking call and as an event-based asynchronous call on the
' same client class. The blocking form hands its arguments in declaration order to the base class
' Invoke. Invoke sends the request and returns an object array whose element 0 is the Boolean
' result, followed by the ByRef values in parameter order. The asynchronous form creates one
' completion callback per operation on first use, keeps it in a class field and passes it to
' InvokeAsync. That callback raises the matching Completed event with the results, error,
' cancellation flag and caller state. Every operation sends the affiliate ID and password first
' and carries szReturningErrorMessages as its last value.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Namespace ElnoVexWebService
    
    Partial Public Class ZentaLio
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Invoke and InvokeAsync find this attribute by looking up the method whose name equals
        ''' the string they are given, so the method name, this action and the strings passed to
        ''' them must stay in step. The asynchronous overloads below use this metadata too.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteNavBarPages", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteNavBarPages(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByRef szReturningErrorMessages As String) As Boolean
            ' szReturningErrorMessages is ByRef, so it goes out in the request and is also read
            ' back. With the Wrapped style each array entry becomes a child element named after
            ' its parameter, so the array order must match the parameter order.
            Dim results() As Object = Me.Invoke("DeleteNavBarPages", New Object() {szQUALERAAffiliateID, szPassword, szReturningErrorMessages})
            ' After the Boolean at index 0, results holds the ByRef values from index 1 in
            ' parameter order. The message string is the only ByRef value here, so it sits at
            ' index 1.
            szReturningErrorMessages = CType(results(1),String)
            ' The message string has already been overwritten from the reply before this Boolean
            ' is returned, whichever value the Boolean has.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts the call with no caller state, so the event args carry Nothing as UserState. The
        ''' message string is ByVal here, so the caller never sees the server's text in this
        ''' variable; it arrives only in the Completed event's results.
        ''' </summary>
        Public Overloads Sub DeleteNavBarPagesAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szReturningErrorMessages As String)
            Me.DeleteNavBarPagesAsync(szQUALERAAffiliateID, szPassword, szReturningErrorMessages, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns as soon as the request is queued, and the outcome arrives through
        ''' DeleteNavBarPagesCompleted. userState is handed back unchanged in the event args, so a
        ''' caller running several calls at once can tell them apart.
        ''' </summary>
        Public Overloads Sub DeleteNavBarPagesAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            ' The callback is built once and kept in the field, so later calls reuse the same
            ' delegate instead of making a new one each time.
            If (Me.DeleteNavBarPagesOperationCompleted Is Nothing) Then
                Me.DeleteNavBarPagesOperationCompleted = AddressOf Me.OnDeleteNavBarPagesOperationCompleted
            End If
            Me.InvokeAsync("DeleteNavBarPages", New Object() {szQUALERAAffiliateID, szPassword, szReturningErrorMessages}, Me.DeleteNavBarPagesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the queued request finishes, and arg is the InvokeCompletedEventArgs that
        ''' InvokeAsync built.
        ''' </summary>
        Private Sub OnDeleteNavBarPagesOperationCompleted(ByVal arg As Object)
            ' DeleteNavBarPagesCompletedEvent is the backing field Visual Basic creates for the
            ' event. When no handler is attached, the outcome is dropped without building event
            ' args.
            If (Not (Me.DeleteNavBarPagesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results array is passed on unchanged, with the Boolean at element 0 and the
                ' message string at element 1, the same layout the blocking method reads. When
                ' Error is set, the request failed and the results should not be relied on.
                RaiseEvent DeleteNavBarPagesCompleted(Me, New DeleteNavBarPagesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern as the delete call, but the request also carries a sequence number, two
        ''' titles and the page HTML. The serializer escapes the HTML text, so markup in szPageHTML
        ''' travels as plain element content.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/RecordNavBarPage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RecordNavBarPage(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal lSequence As Long, ByVal szButtonTitle As String, ByVal szPageTitle As String, ByVal szPageHTML As String, ByRef szReturningErrorMessages As String) As Boolean
            ' lSequence is a Long and is serialized as an xs:long element. The array keeps all
            ' seven arguments in parameter order, because each entry is matched to its element by
            ' position.
            Dim results() As Object = Me.Invoke("RecordNavBarPage", New Object() {szQUALERAAffiliateID, szPassword, lSequence, szButtonTitle, szPageTitle, szPageHTML, szReturningErrorMessages})
            ' Only the message string is ByRef, so it again sits at index 1. The page fields are
            ' input only and are not read back.
            szReturningErrorMessages = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Without userState, several record calls running at once all report Nothing as UserState,
        ''' and the caller has to match results in some other way.
        ''' </summary>
        Public Overloads Sub RecordNavBarPageAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal lSequence As Long, ByVal szButtonTitle As String, ByVal szPageTitle As String, ByVal szPageHTML As String, ByVal szReturningErrorMessages As String)
            Me.RecordNavBarPageAsync(szQUALERAAffiliateID, szPassword, lSequence, szButtonTitle, szPageTitle, szPageHTML, szReturningErrorMessages, Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback is created on first use and reused, as with every operation in this class.
        ''' The call returns at once and its result arrives through RecordNavBarPageCompleted.
        ''' </summary>
        Public Overloads Sub RecordNavBarPageAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal lSequence As Long, ByVal szButtonTitle As String, ByVal szPageTitle As String, ByVal szPageHTML As String, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            If (Me.RecordNavBarPageOperationCompleted Is Nothing) Then
                Me.RecordNavBarPageOperationCompleted = AddressOf Me.OnRecordNavBarPageOperationCompleted
            End If
            Me.InvokeAsync("RecordNavBarPage", New Object() {szQUALERAAffiliateID, szPassword, lSequence, szButtonTitle, szPageTitle, szPageHTML, szReturningErrorMessages}, Me.RecordNavBarPageOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Does nothing unless a handler is attached to RecordNavBarPageCompleted. Otherwise it
        ''' wraps the base class outcome in the operation's own event args.
        ''' </summary>
        Private Sub OnRecordNavBarPageOperationCompleted(ByVal arg As Object)
            If (Not (Me.RecordNavBarPageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent RecordNavBarPageCompleted(Me, New RecordNavBarPageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends only the affiliate ID and password and returns the service's verdict, so it can
        ''' check credentials before any of the calls that change data.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ValidateQUALERAAffiliateIDAndPassword", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ValidateQUALERAAffiliateIDAndPassword(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByRef szReturningErrorMessages As String) As Boolean
            ' The message string is sent along with the credentials because it is ByRef, even
            ' though the caller's value is replaced by the reply.
            Dim results() As Object = Me.Invoke("ValidateQUALERAAffiliateIDAndPassword", New Object() {szQUALERAAffiliateID, szPassword, szReturningErrorMessages})
            ' Index 1 holds the message string returned by the service. It is set even when the
            ' Boolean verdict is True.
            szReturningErrorMessages = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as caller state. The message parameter is only an input here, and the
        ''' reply's copy comes back inside the Completed event.
        ''' </summary>
        Public Overloads Sub ValidateQUALERAAffiliateIDAndPasswordAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szReturningErrorMessages As String)
            Me.ValidateQUALERAAffiliateIDAndPasswordAsync(szQUALERAAffiliateID, szPassword, szReturningErrorMessages, Nothing)
        End Sub
        
        ''' <summary>
        ''' The outcome arrives through ValidateQUALERAAffiliateIDAndPasswordCompleted, together
        ''' with the userState given here.
        ''' </summary>
        Public Overloads Sub ValidateQUALERAAffiliateIDAndPasswordAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            If (Me.ValidateQUALERAAffiliateIDAndPasswordOperationCompleted Is Nothing) Then
                Me.ValidateQUALERAAffiliateIDAndPasswordOperationCompleted = AddressOf Me.OnValidateQUALERAAffiliateIDAndPasswordOperationCompleted
            End If
            Me.InvokeAsync("ValidateQUALERAAffiliateIDAndPassword", New Object() {szQUALERAAffiliateID, szPassword, szReturningErrorMessages}, Me.ValidateQUALERAAffiliateIDAndPasswordOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The event is skipped when no handler is attached. Otherwise the base class results,
        ''' error, cancellation flag and state are copied into the operation's own event args.
        ''' </summary>
        Private Sub OnValidateQUALERAAffiliateIDAndPasswordOperationCompleted(ByVal arg As Object)
            If (Not (Me.ValidateQUALERAAffiliateIDAndPasswordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ValidateQUALERAAffiliateIDAndPasswordCompleted(Me, New ValidateQUALERAAffiliateIDAndPasswordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' dteDateTimestamp and the message string are both ByRef, so the reply carries two
        ''' returned values besides the Boolean. lLocalAuctionNumber is input only.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetAuctionTimestamp", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAuctionTimestamp(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal lLocalAuctionNumber As Long, ByRef dteDateTimestamp As Date, ByRef szReturningErrorMessages As String) As Boolean
            ' The Date value is sent as an xs:dateTime element even though the reply replaces it.
            ' An unset Date goes out as Date.MinValue.
            Dim results() As Object = Me.Invoke("GetAuctionTimestamp", New Object() {szQUALERAAffiliateID, szPassword, lLocalAuctionNumber, dteDateTimestamp, szReturningErrorMessages})
            ' For this call results has three elements: index 0 is the Boolean, index 1 is the
            ' Date and index 2 is the message string. That order follows the order of the ByRef
            ' parameters, so swapping these casts would throw an InvalidCastException.
            dteDateTimestamp = CType(results(1),Date)
            ' The message string moves to index 2 here, because the timestamp comes before it in
            ' the parameter list.
            szReturningErrorMessages = CType(results(2),String)
            ' Both ByRef values are assigned before the Boolean is returned, so the caller's
            ' variables hold the reply's values whatever the outcome.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Both returned values are ByVal in this overload. The server's timestamp reaches the
        ''' caller only as element 1 of the Completed event's results, and the message as element 2.
        ''' </summary>
        Public Overloads Sub GetAuctionTimestampAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal lLocalAuctionNumber As Long, ByVal dteDateTimestamp As Date, ByVal szReturningErrorMessages As String)
            Me.GetAuctionTimestampAsync(szQUALERAAffiliateID, szPassword, lLocalAuctionNumber, dteDateTimestamp, szReturningErrorMessages, Nothing)
        End Sub
        
        ''' <summary>
        ''' The outcome arrives through GetAuctionTimestampCompleted. Handlers must read the
        ''' timestamp at index 1 and the message at index 2, unlike the other operations, whose
        ''' message is at index 1.
        ''' </summary>
        Public Overloads Sub GetAuctionTimestampAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal lLocalAuctionNumber As Long, ByVal dteDateTimestamp As Date, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            If (Me.GetAuctionTimestampOperationCompleted Is Nothing) Then
                Me.GetAuctionTimestampOperationCompleted = AddressOf Me.OnGetAuctionTimestampOperationCompleted
            End If
            Me.InvokeAsync("GetAuctionTimestamp", New Object() {szQUALERAAffiliateID, szPassword, lLocalAuctionNumber, dteDateTimestamp, szReturningErrorMessages}, Me.GetAuctionTimestampOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' When nothing is attached to GetAuctionTimestampCompleted, the reply is dropped.
        ''' Otherwise all three result elements are passed through unchanged.
        ''' </summary>
        Private Sub OnGetAuctionTimestampOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetAuctionTimestampCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetAuctionTimestampCompleted(Me, New GetAuctionTimestampCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The request carries fourteen values: credentials, the auction's name and location, the
        ''' from, to and inspection dates, the inspection time as a string, three descriptions, a
        ''' local timestamp and a local auction number. Only the message string is read back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddNewAuction", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddNewAuction(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szAuctionName As String, ByVal szAuctionLocation As String, ByVal dteAuctionDateTimeFrom As Date, ByVal dteAuctionDateTimeTo As Date, ByVal dteInspectionDate As Date, ByVal szInspectionTime As String, ByVal szWebCatalogAuctionDescription As String, ByVal szWebCatalogShortAuctionDescription As String, ByVal QUALERAAuctionDescription As String, ByVal dteLocalAuctionTimeStamp As Date, ByVal lLocalAffiliateAuctionNumber As Long, ByRef szReturningErrorMessages As String) As Boolean
            ' Under the Wrapped style each value is written as an element named after its
            ' parameter. QUALERAAuctionDescription therefore goes out under exactly that name,
            ' without the sz prefix the other strings carry.
            Dim results() As Object = Me.Invoke("AddNewAuction", New Object() {szQUALERAAffiliateID, szPassword, szAuctionName, szAuctionLocation, dteAuctionDateTimeFrom, dteAuctionDateTimeTo, dteInspectionDate, szInspectionTime, szWebCatalogAuctionDescription, szWebCatalogShortAuctionDescription, QUALERAAuctionDescription, dteLocalAuctionTimeStamp, lLocalAffiliateAuctionNumber, szReturningErrorMessages})
            ' None of the auction fields is ByRef, so results has just two elements and the
            ' message string is at index 1.
            szReturningErrorMessages = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards all fourteen values with Nothing as caller state. Keep the argument order the
        ''' same as in the full overload when editing either one.
        ''' </summary>
        Public Overloads Sub AddNewAuctionAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szAuctionName As String, ByVal szAuctionLocation As String, ByVal dteAuctionDateTimeFrom As Date, ByVal dteAuctionDateTimeTo As Date, ByVal dteInspectionDate As Date, ByVal szInspectionTime As String, ByVal szWebCatalogAuctionDescription As String, ByVal szWebCatalogShortAuctionDescription As String, ByVal QUALERAAuctionDescription As String, ByVal dteLocalAuctionTimeStamp As Date, ByVal lLocalAffiliateAuctionNumber As Long, ByVal szReturningErrorMessages As String)
            Me.AddNewAuctionAsync(szQUALERAAffiliateID, szPassword, szAuctionName, szAuctionLocation, dteAuctionDateTimeFrom, dteAuctionDateTimeTo, dteInspectionDate, szInspectionTime, szWebCatalogAuctionDescription, szWebCatalogShortAuctionDescription, QUALERAAuctionDescription, dteLocalAuctionTimeStamp, lLocalAffiliateAuctionNumber, szReturningErrorMessages, Nothing)
        End Sub
        
        ''' <summary>
        ''' The outcome arrives through AddNewAuctionCompleted. The Date arguments are serialized by
        ''' value when the request is built, so changing the caller's variables afterwards does not
        ''' affect the request.
        ''' </summary>
        Public Overloads Sub AddNewAuctionAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szAuctionName As String, ByVal szAuctionLocation As String, ByVal dteAuctionDateTimeFrom As Date, ByVal dteAuctionDateTimeTo As Date, ByVal dteInspectionDate As Date, ByVal szInspectionTime As String, ByVal szWebCatalogAuctionDescription As String, ByVal szWebCatalogShortAuctionDescription As String, ByVal QUALERAAuctionDescription As String, ByVal dteLocalAuctionTimeStamp As Date, ByVal lLocalAffiliateAuctionNumber As Long, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            If (Me.AddNewAuctionOperationCompleted Is Nothing) Then
                Me.AddNewAuctionOperationCompleted = AddressOf Me.OnAddNewAuctionOperationCompleted
            End If
            Me.InvokeAsync("AddNewAuction", New Object() {szQUALERAAffiliateID, szPassword, szAuctionName, szAuctionLocation, dteAuctionDateTimeFrom, dteAuctionDateTimeTo, dteInspectionDate, szInspectionTime, szWebCatalogAuctionDescription, szWebCatalogShortAuctionDescription, QUALERAAuctionDescription, dteLocalAuctionTimeStamp, lLocalAffiliateAuctionNumber, szReturningErrorMessages}, Me.AddNewAuctionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Builds the operation's own event args only when AddNewAuctionCompleted has a handler
        ''' attached.
        ''' </summary>
        Private Sub OnAddNewAuctionOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddNewAuctionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddNewAuctionCompleted(Me, New AddNewAuctionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Has the same shape as AddNewAuction, except that the twelfth value is named
        ''' dteAuctioneerGMTTimeStamp rather than dteLocalAuctionTimeStamp. Because element names
        ''' follow parameter names, the two operations send differently named elements in that
        ''' position.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EditExistingAuction", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EditExistingAuction(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szAuctionName As String, ByVal szAuctionLocation As String, ByVal dteAuctionDateTimeFrom As Date, ByVal dteAuctionDateTimeTo As Date, ByVal dteInspectionDate As Date, ByVal szInspectionTime As String, ByVal szWebCatalogAuctionDescription As String, ByVal szWebCatalogShortAuctionDescription As String, ByVal QUALERAAuctionDescription As String, ByVal dteAuctioneerGMTTimeStamp As Date, ByVal lLocalAffiliateAuctionNumber As Long, ByRef szReturningErrorMessages As String) As Boolean
            ' The argument order must match the parameter order, and the twelfth entry is the GMT
            ' timestamp.
            Dim results() As Object = Me.Invoke("EditExistingAuction", New Object() {szQUALERAAffiliateID, szPassword, szAuctionName, szAuctionLocation, dteAuctionDateTimeFrom, dteAuctionDateTimeTo, dteInspectionDate, szInspectionTime, szWebCatalogAuctionDescription, szWebCatalogShortAuctionDescription, QUALERAAuctionDescription, dteAuctioneerGMTTimeStamp, lLocalAffiliateAuctionNumber, szReturningErrorMessages})
            ' As with the add call, only the message string returns, at index 1.
            szReturningErrorMessages = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards to the full overload with Nothing as caller state. The message string is input
        ''' only in this form.
        ''' </summary>
        Public Overloads Sub EditExistingAuctionAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szAuctionName As String, ByVal szAuctionLocation As String, ByVal dteAuctionDateTimeFrom As Date, ByVal dteAuctionDateTimeTo As Date, ByVal dteInspectionDate As Date, ByVal szInspectionTime As String, ByVal szWebCatalogAuctionDescription As String, ByVal szWebCatalogShortAuctionDescription As String, ByVal QUALERAAuctionDescription As String, ByVal dteAuctioneerGMTTimeStamp As Date, ByVal lLocalAffiliateAuctionNumber As Long, ByVal szReturningErrorMessages As String)
            Me.EditExistingAuctionAsync(szQUALERAAffiliateID, szPassword, szAuctionName, szAuctionLocation, dteAuctionDateTimeFrom, dteAuctionDateTimeTo, dteInspectionDate, szInspectionTime, szWebCatalogAuctionDescription, szWebCatalogShortAuctionDescription, QUALERAAuctionDescription, dteAuctioneerGMTTimeStamp, lLocalAffiliateAuctionNumber, szReturningErrorMessages, Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback field is created on first use and reused. The outcome arrives through
        ''' EditExistingAuctionCompleted.
        ''' </summary>
        Public Overloads Sub EditExistingAuctionAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szAuctionName As String, ByVal szAuctionLocation As String, ByVal dteAuctionDateTimeFrom As Date, ByVal dteAuctionDateTimeTo As Date, ByVal dteInspectionDate As Date, ByVal szInspectionTime As String, ByVal szWebCatalogAuctionDescription As String, ByVal szWebCatalogShortAuctionDescription As String, ByVal QUALERAAuctionDescription As String, ByVal dteAuctioneerGMTTimeStamp As Date, ByVal lLocalAffiliateAuctionNumber As Long, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            If (Me.EditExistingAuctionOperationCompleted Is Nothing) Then
                Me.EditExistingAuctionOperationCompleted = AddressOf Me.OnEditExistingAuctionOperationCompleted
            End If
            Me.InvokeAsync("EditExistingAuction", New Object() {szQUALERAAffiliateID, szPassword, szAuctionName, szAuctionLocation, dteAuctionDateTimeFrom, dteAuctionDateTimeTo, dteInspectionDate, szInspectionTime, szWebCatalogAuctionDescription, szWebCatalogShortAuctionDescription, QUALERAAuctionDescription, dteAuctioneerGMTTimeStamp, lLocalAffiliateAuctionNumber, szReturningErrorMessages}, Me.EditExistingAuctionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Only raises EditExistingAuctionCompleted when a handler is attached, and passes the
        ''' results, error, cancellation flag and state through unchanged.
        ''' </summary>
        Private Sub OnEditExistingAuctionOperationCompleted(ByVal arg As Object)
            If (Not (Me.EditExistingAuctionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EditExistingAuctionCompleted(Me, New EditExistingAuctionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a single lot: the auction number, lot number, sub-letter, inventory item ID, two
        ''' descriptions, a category code and text, and a GMT timestamp. The service's reply is the
        ''' Boolean and the message string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddEditAuctionLotActualRecord", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddEditAuctionLotActualRecord(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal lAffiliateAuctionNumber As Long, ByVal lLotNumber As Long, ByVal szLotSubLetter As String, ByVal lAffiliateInventoryItemUniqueID As Long, ByVal szShortDescription As String, ByVal szLongDescription As String, ByVal lCategoryCode As Long, ByVal szCategoryDescription As String, ByVal dteAuctioneerGMTTimeStamp As Date, ByRef szReturningErrorMessages As String) As Boolean
            ' Twelve values go out in parameter order. Each of the four Long values is serialized
            ' as an xs:long element.
            Dim results() As Object = Me.Invoke("AddEditAuctionLotActualRecord", New Object() {szQUALERAAffiliateID, szPassword, lAffiliateAuctionNumber, lLotNumber, szLotSubLetter, lAffiliateInventoryItemUniqueID, szShortDescription, szLongDescription, lCategoryCode, szCategoryDescription, dteAuctioneerGMTTimeStamp, szReturningErrorMessages})
            ' The lot fields are all ByVal, so index 1 again holds the returned message string.
            szReturningErrorMessages = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts the lot call with no caller state, so results from several lot calls running at
        ''' once cannot be told apart by UserState.
        ''' </summary>
        Public Overloads Sub AddEditAuctionLotActualRecordAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal lAffiliateAuctionNumber As Long, ByVal lLotNumber As Long, ByVal szLotSubLetter As String, ByVal lAffiliateInventoryItemUniqueID As Long, ByVal szShortDescription As String, ByVal szLongDescription As String, ByVal lCategoryCode As Long, ByVal szCategoryDescription As String, ByVal dteAuctioneerGMTTimeStamp As Date, ByVal szReturningErrorMessages As String)
            Me.AddEditAuctionLotActualRecordAsync(szQUALERAAffiliateID, szPassword, lAffiliateAuctionNumber, lLotNumber, szLotSubLetter, lAffiliateInventoryItemUniqueID, szShortDescription, szLongDescription, lCategoryCode, szCategoryDescription, dteAuctioneerGMTTimeStamp, szReturningErrorMessages, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns once the request is queued. The outcome arrives through
        ''' AddEditAuctionLotActualRecordCompleted with the given userState.
        ''' </summary>
        Public Overloads Sub AddEditAuctionLotActualRecordAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal lAffiliateAuctionNumber As Long, ByVal lLotNumber As Long, ByVal szLotSubLetter As String, ByVal lAffiliateInventoryItemUniqueID As Long, ByVal szShortDescription As String, ByVal szLongDescription As String, ByVal lCategoryCode As Long, ByVal szCategoryDescription As String, ByVal dteAuctioneerGMTTimeStamp As Date, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            If (Me.AddEditAuctionLotActualRecordOperationCompleted Is Nothing) Then
                Me.AddEditAuctionLotActualRecordOperationCompleted = AddressOf Me.OnAddEditAuctionLotActualRecordOperationCompleted
            End If
            Me.InvokeAsync("AddEditAuctionLotActualRecord", New Object() {szQUALERAAffiliateID, szPassword, lAffiliateAuctionNumber, lLotNumber, szLotSubLetter, lAffiliateInventoryItemUniqueID, szShortDescription, szLongDescription, lCategoryCode, szCategoryDescription, dteAuctioneerGMTTimeStamp, szReturningErrorMessages}, Me.AddEditAuctionLotActualRecordOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Skips the event when no handler is attached. Otherwise it wraps the base class outcome
        ''' for AddEditAuctionLotActualRecordCompleted.
        ''' </summary>
        Private Sub OnAddEditAuctionLotActualRecordOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddEditAuctionLotActualRecordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddEditAuctionLotActualRecordCompleted(Me, New AddEditAuctionLotActualRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The three image byte arrays are written as base64Binary elements, so each grows by about
        ''' a third on the wire: a 3000-byte thumbnail becomes 4000 base64 characters. Each length
        ''' travels as a separate Long and is not computed from its array. bReplaceExistingPhotos is
        ''' sent as a Boolean element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddItemImage", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddItemImage(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal lAffiliateInventoryItemUnqiueID As Long, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal bytThumbImageData() As Byte, ByVal lThumbImageLength As Long, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal bytMediumImageData() As Byte, ByVal lMediumImageLength As Long, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal bytLargeImageData() As Byte, ByVal lLargeImageLength As Long, ByVal bReplaceExistingPhotos As Boolean, ByRef szReturningErrorMessages As String) As Boolean
            ' The arrays are serialized as they stand when Invoke runs.
            ' lAffiliateInventoryItemUnqiueID keeps its spelling as the element name.
            Dim results() As Object = Me.Invoke("AddItemImage", New Object() {szQUALERAAffiliateID, szPassword, lAffiliateInventoryItemUnqiueID, bytThumbImageData, lThumbImageLength, bytMediumImageData, lMediumImageLength, bytLargeImageData, lLargeImageLength, bReplaceExistingPhotos, szReturningErrorMessages})
            ' The images are input only, so the message string is the single returned value at
            ' index 1.
            szReturningErrorMessages = CType(results(1),String)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' These overloads have no XmlElementAttribute of their own. InvokeAsync still encodes the
        ''' arrays as base64Binary, because it uses the metadata of AddItemImage.
        ''' </summary>
        Public Overloads Sub AddItemImageAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal lAffiliateInventoryItemUnqiueID As Long, ByVal bytThumbImageData() As Byte, ByVal lThumbImageLength As Long, ByVal bytMediumImageData() As Byte, ByVal lMediumImageLength As Long, ByVal bytLargeImageData() As Byte, ByVal lLargeImageLength As Long, ByVal bReplaceExistingPhotos As Boolean, ByVal szReturningErrorMessages As String)
            Me.AddItemImageAsync(szQUALERAAffiliateID, szPassword, lAffiliateInventoryItemUnqiueID, bytThumbImageData, lThumbImageLength, bytMediumImageData, lMediumImageLength, bytLargeImageData, lLargeImageLength, bReplaceExistingPhotos, szReturningErrorMessages, Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback field is created on first use and reused. The outcome arrives through
        ''' AddItemImageCompleted together with the given userState.
        ''' </summary>
        Public Overloads Sub AddItemImageAsync(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal lAffiliateInventoryItemUnqiueID As Long, ByVal bytThumbImageData() As Byte, ByVal lThumbImageLength As Long, ByVal bytMediumImageData() As Byte, ByVal lMediumImageLength As Long, ByVal bytLargeImageData() As Byte, ByVal lLargeImageLength As Long, ByVal bReplaceExistingPhotos As Boolean, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            If (Me.AddItemImageOperationCompleted Is Nothing) Then
                Me.AddItemImageOperationCompleted = AddressOf Me.OnAddItemImageOperationCompleted
            End If
            Me.InvokeAsync("AddItemImage", New Object() {szQUALERAAffiliateID, szPassword, lAffiliateInventoryItemUnqiueID, bytThumbImageData, lThumbImageLength, bytMediumImageData, lMediumImageLength, bytLargeImageData, lLargeImageLength, bReplaceExistingPhotos, szReturningErrorMessages}, Me.AddItemImageOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Does nothing when AddItemImageCompleted has no handler. Otherwise it passes the results,
        ''' error, cancellation flag and state into the operation's own event args.
        ''' </summary>
        Private Sub OnAddItemImageOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddItemImageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddItemImageCompleted(Me, New AddItemImageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
