Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ElnoVexWebService
    
    Partial Public Class ZentaLio
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Returns at once without waiting for the service. InvokeAsync takes the argument array by
        ''' position, so these four strings must stay in the order the service method declares them.
        ''' If two are swapped, each value is sent under the other parameter's name. userState comes
        ''' back in the completed event and is also the key CancelAsync looks for, so calls running
        ''' at the same time each need their own object.
        ''' </summary>
        Public Overloads Sub AddEditElnoVexSiteLoginAsync(ByVal szSiteLoginID As String, ByVal szSiteLoginPassword As String, ByVal szEmailAddressForUser As String, ByVal szReturningErrorMessages As String, ByVal userState As Object)
            ' The completion delegate is created on the first async call only and then kept in the
            ' field, so every later call on this proxy hands the same delegate instance to
            ' InvokeAsync instead of building a new one.
            If (Me.AddEditElnoVexSiteLoginOperationCompleted Is Nothing) Then
                ' AddressOf binds the delegate to this proxy instance, so a completion always
                ' comes back to this object's handler and raises this object's event, even when
                ' several proxies run calls at once.
                Me.AddEditElnoVexSiteLoginOperationCompleted = AddressOf Me.OnAddEditElnoVexSiteLoginOperationCompleted
            End If
            ' The first argument names the proxy method whose SOAP metadata is used for the
            ' request. The callback is posted through the synchronization context captured here,
            ' so a call started on a Windows Forms thread reports back on that same thread.
            Me.InvokeAsync("AddEditElnoVexSiteLogin", New Object() {szSiteLoginID, szSiteLoginPassword, szEmailAddressForUser, szReturningErrorMessages}, Me.AddEditElnoVexSiteLoginOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' arg is the InvokeCompletedEventArgs built by the base class. Its Results go into the
        ''' event arguments as they are. They may be empty when Error is set or the call was
        ''' cancelled. The result properties guard against that by checking first.
        ''' </summary>
        Private Sub OnAddEditElnoVexSiteLoginOperationCompleted(ByVal arg As Object)
            ' The event's hidden backing field is Nothing while no handler is attached. In that
            ' case the outcome is dropped and no event arguments are built.
            If (Not (Me.AddEditElnoVexSiteLoginCompletedEvent) Is Nothing) Then
                ' The callback signature only allows Object, so the cast recovers the
                ' InvokeCompletedEventArgs that InvokeAsync passes to its completion callback. An
                ' argument of any other type would throw InvalidCastException here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass across one for one. Which slot each
                ' property exposes is decided by AddEditElnoVexSiteLoginCompletedEventArgs, so a
                ' change to the service's ByRef parameters must be matched there.
                RaiseEvent AddEditElnoVexSiteLoginCompleted(Me, New AddEditElnoVexSiteLoginCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Makes the base class's protected cancel public. Cancelling ends the call with Cancelled
        ''' set, and reading a result afterwards throws InvalidOperationException. A userState that
        ''' matches no pending call does nothing. Passing Nothing cancels a pending call that was
        ''' started with Nothing.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' The base method is protected in the web client protocol class. Declaring a Public
            ' Shadows method with the same signature is what lets code outside the proxy reach it
            ' through a ZentaLio reference.
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A missing URL answers false before it reaches the Uri constructor.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                ' Nothing and the empty string share this early exit, so neither case constructs a
                ' Uri.
                Return false
            End If
            ' A relative or malformed URL throws UriFormatException here rather than returning
            ' false.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' OrdinalIgnoreCase matches "localhost" in any casing, so "LOCALHOST:5000" also
            ' counts.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                ' Reached only when both tests pass, for example host localhost with port 5000.
                ' AndAlso skips the host comparison once the port test has already failed.
                Return true
            End If
            ' Any other host, or localhost on a port below 1024 such as 443, ends here.
            Return false
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub UpdateQUALERAAuctionCatalogDescOptionCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateQUALERAAuctionCatalogDescOptionCompletedEventArgs)
    
    ''' <summary>
    ''' Holds the outcome of UpdateQUALERAAuctionCatalogDescOption: slot 0 is the Boolean return and
    ''' slot 1 is the error text. Every getter first calls RaiseExceptionIfNecessary. That throws
    ''' TargetInvocationException wrapping Error when the call failed, and InvalidOperationException
    ''' when it was cancelled. So results is only indexed after a call that completed.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class UpdateQUALERAAuctionCatalogDescOptionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Kept by reference, not copied. Slot 0 is the service method's return value, and the
        ''' following slots are its ByRef parameters in declared order.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly can build these arguments.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The error, cancellation flag and userState go to AsyncCompletedEventArgs. Its Error,
            ' Cancelled and UserState properties read them back, and so does
            ' RaiseExceptionIfNecessary when deciding whether a getter may continue.
            MyBase.New(exception, cancelled, userState)
            ' Assigned once after the base constructor runs. After that the array is only read by
            ' index, never resized or written.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Throws rather than returning False when the call failed or was cancelled. A False here
        ''' is therefore the value the service itself returned.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                ' This must stay the first statement of the getter. If the index read moved above
                ' it, a cancelled or failed call could index a missing or short array and throw
                ' NullReferenceException or IndexOutOfRangeException instead of the exceptions
                ' described above.
                Me.RaiseExceptionIfNecessary
                ' CType converts the Object instead of only unboxing it, so a Nothing slot reads
                ' as False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        ''' <summary>
        ''' A Nothing slot comes back as Nothing, not an empty string, so a check for no errors has
        ''' to accept both.
        ''' </summary>
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 1 holds what the service handed back through its ByRef
                ' szReturningErrorMessages parameter.
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub GetAuctionURLCompletedEventHandler(ByVal sender As Object, ByVal e As GetAuctionURLCompletedEventArgs)
    
    ''' <summary>
    ''' GetAuctionURL answers in three slots: 0 the success flag, 1 szReturningURL, 2 the error
    ''' text. Adding or reordering a ByRef parameter on the service shifts every index after it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GetAuctionURLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Here the array is read at three indexes: 0 flag, 1 URL, 2 error text. An array shorter
        ''' than three would make the last getter throw IndexOutOfRangeException.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only the proxy's completion handler in this assembly can construct this class. Outside
        ''' code receives it through GetAuctionURLCompleted.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' For results {True, "u", ""}, Result is True, szReturningURL is "u" and
        ''' szReturningErrorMessages is the empty string.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Converting from Object accepts more than a boxed Boolean: a string such as
                ' "True" or a nonzero number also reads as True.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        Public ReadOnly Property szReturningURL() As String
            Get
                ' The guard runs before the index, so a failed or cancelled call never reaches
                ' results.
                Me.RaiseExceptionIfNecessary
                ' A Nothing slot stays Nothing here, because converting to String does not produce
                ' an empty string.
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 2 here, one later than in the two-slot classes, because szReturningURL
                ' occupies index 1.
                Return CType(Me.results(2),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub DeleteNavBarPagesCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteNavBarPagesCompletedEventArgs)
    
    ''' <summary>
    ''' Same two-slot layout as the other update results: flag at 0, error text at 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class DeleteNavBarPagesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Two slots only, so index 1 is the last valid position in this array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Runs once per completed DeleteNavBarPages call, so each handler invocation sees its own
        ''' results array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' True or False here is the service's own answer. Transport failure and cancellation
        ''' surface as exceptions from the guard instead.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        ''' <summary>
        ''' The getter reads the error text from index 1. The service fills it through its ByRef
        ''' parameter, and it is not the text of the Error property.
        ''' </summary>
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub RecordNavBarPageCompletedEventHandler(ByVal sender As Object, ByVal e As RecordNavBarPageCompletedEventArgs)
    
    ''' <summary>
    ''' Outcome of RecordNavBarPage in the two-slot form: the Boolean return at index 0 and the
    ''' error text at index 1. Reading either property after a failed or cancelled call throws
    ''' rather than returning a default.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class RecordNavBarPageCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Stores the same four values as every sibling class. Only the getters below differ
        ''' between them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing slot converts to False, which looks the same as a service that
                ' answered False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The getter reads index 1 only after the guard has passed.
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub ValidateQUALERAAffiliateIDAndPasswordCompletedEventHandler(ByVal sender As Object, ByVal e As ValidateQUALERAAffiliateIDAndPasswordCompletedEventArgs)
    
    ''' <summary>
    ''' Result is the service's answer for the ID and password check. A failed transport throws
    ''' instead of showing up as False.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class ValidateQUALERAAffiliateIDAndPasswordCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Two slots: the validation answer, then the error text.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passing userState through the base class is what lets a handler tell apart several
            ' validation calls started on one proxy.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' False means the service rejected the ID and password pair. It does not report a
                ' network error, because those throw from the guard.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Any explanation the service gave for a rejected pair arrives here, at index 1.
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub GetAuctionTimestampCompletedEventHandler(ByVal sender As Object, ByVal e As GetAuctionTimestampCompletedEventArgs)
    
    ''' <summary>
    ''' Three slots, with the timestamp in the middle at index 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GetAuctionTimestampCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Indexes 0, 1 and 2 are read, holding a Boolean, a Date and a String in that order.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Error and Cancelled are kept by the base class. Nothing in this class reads them
            ' except through RaiseExceptionIfNecessary.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' The flag sits at 0 even though the timestamp is the value most callers want.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        ''' <summary>
        ''' The Date type follows from the service's ByRef parameter type.
        ''' </summary>
        Public ReadOnly Property dteDateTimestamp() As Date
            Get
                Me.RaiseExceptionIfNecessary
                ' Converting a Nothing slot to Date gives the default Date value instead of
                ' throwing.
                Return CType(Me.results(1),Date)
            End Get
        End Property
        
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 2, because the timestamp occupies index 1.
                Return CType(Me.results(2),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub AddNewAuctionCompletedEventHandler(ByVal sender As Object, ByVal e As AddNewAuctionCompletedEventArgs)
    
    ''' <summary>
    ''' Two slots only. The call returns no new auction number here, just the flag and the error
    ''' text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AddNewAuctionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Index 0 holds the flag and index 1 the error text. Any identifier for the new auction
        ''' has to come from another call.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Built on the completion path before the event is raised. The values never change
            ' afterwards.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' For results {False, "text"}, Result is False and szReturningErrorMessages is
                ' "text". The call reached the service, and the service reported a failure.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' This error text is separate from the base Error property, which holds only
                ' exceptions raised while making the call.
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub EditExistingAuctionCompletedEventHandler(ByVal sender As Object, ByVal e As EditExistingAuctionCompletedEventArgs)
    
    ''' <summary>
    ''' Outcome of EditExistingAuction, two slots: the Boolean at 0 and the error text at 1. No
    ''' edited values are echoed back.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class EditExistingAuctionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Same stored state as the sibling classes. The constructor does no validation of the
        ''' array's length or element types.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' The conversion happens on every read, so repeated reads convert the same boxed
                ' value again.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The getter reads index 1 and yields Nothing if the service left the parameter
                ' unset.
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub AddEditAuctionLotActualRecordCompletedEventHandler(ByVal sender As Object, ByVal e As AddEditAuctionLotActualRecordCompletedEventArgs)
    
    ''' <summary>
    ''' Outcome of AddEditAuctionLotActualRecord, two slots. Result is the flag at index 0 and
    ''' szReturningErrorMessages is the text at index 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AddEditAuctionLotActualRecordCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The results array arrives from the base class's invoke machinery in response order.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' A boxed numeric value of 0 converts to False and any other number to True.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The getter reads the error text after the guard has confirmed the call
                ' completed.
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub AddItemImageCompletedEventHandler(ByVal sender As Object, ByVal e As AddItemImageCompletedEventArgs)
    
    ''' <summary>
    ''' Outcome of AddItemImage, two slots: the flag and the error text. The image data itself is
    ''' not returned.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AddItemImageCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Each completed AddItemImage call gets its own instance, keyed back to the caller by
        ''' userState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' The flag sits at slot 0 in the two-slot layout.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The error text sits at slot 1, the last valid index.
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub UpdateAffiliateInformationCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateAffiliateInformationCompletedEventArgs)
    
    ''' <summary>
    ''' Outcome of UpdateAffiliateInformation, in the shared two-slot layout of flag then error
    ''' text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class UpdateAffiliateInformationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Mirrors the sibling constructors exactly. Keeping them identical means one change to the
        ''' layout rule applies everywhere.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Reading after cancellation throws InvalidOperationException from the guard, so a
                ' False here never stands for a cancelled call.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' This is the only channel for the service's own failure explanation.
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub UpdateAffiliateNotificationEmailAddressCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateAffiliateNotificationEmailAddressCompletedEventArgs)
    
    ''' <summary>
    ''' Outcome of UpdateAffiliateNotificationEmailAddress, two slots. The new address is not echoed
    ''' back in the results.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class UpdateAffiliateNotificationEmailAddressCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' userState set on the async call comes back unchanged through the base class's UserState
        ''' property.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing slot converts to False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing slot stays Nothing.
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub UpdateQUALERAOptionsCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateQUALERAOptionsCompletedEventArgs)
    
    ''' <summary>
    ''' Outcome of UpdateQUALERAOptions, in the same two-slot layout: flag at 0, error text at 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class UpdateQUALERAOptionsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The constructor only stores values. All checking is deferred to each getter's guard.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' The flag is read from index 0.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The error text is read from index 1.
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub GetAuctionListCompletedEventHandler(ByVal sender As Object, ByVal e As GetAuctionListCompletedEventArgs)
    
    ''' <summary>
    ''' Three slots: flag, auction list XML at 1, error text at 2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GetAuctionListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Three slots: flag, XML text, error text. The XML stays a String here and is not parsed.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Runs once per completed GetAuctionList call.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' True with empty or Nothing XML at index 1 is still a successful call. This class
                ' does not tie the two values together.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        ''' <summary>
        ''' The property name is part of the public surface, so callers must use it exactly as
        ''' spelled.
        ''' </summary>
        Public ReadOnly Property szRetrurningAuctionListXML() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The XML text is returned as received. Malformed XML only shows up when the
                ' caller tries to load it.
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The error text is at index 2 because the list XML takes index 1.
                Return CType(Me.results(2),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub DeleteAllAuctionDataCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteAllAuctionDataCompletedEventArgs)
    
    ''' <summary>
    ''' Three slots. The auction number at 1 is the ByRef argument as the service left it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class DeleteAllAuctionDataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Indexes 0, 1 and 2 hold a Boolean, a Long and a String.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Cancellation and error state go to the base class, so these getters never index
            ' results after a failed call.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' The success flag for the deletion is read from slot 0.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        Public ReadOnly Property lAuctionNumberToDelete() As Long
            Get
                Me.RaiseExceptionIfNecessary
                ' Nothing reads as 0. A numeric string is parsed, and a value outside the Long
                ' range throws OverflowException.
                Return CType(Me.results(1),Long)
            End Get
        End Property
        
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The error text shifts to index 2 because of the auction number at index 1.
                Return CType(Me.results(2),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub DeleteAllItemPhotosCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteAllItemPhotosCompletedEventArgs)
    
    ''' <summary>
    ''' Outcome of DeleteAllItemPhotos, two slots: flag at 0, error text at 1. No count of deleted
    ''' photos is returned.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class DeleteAllItemPhotosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The same constructor shape as every class in this file. Only the property list varies.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' False here comes from the service, since the guard turns transport failure into
                ' an exception.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The error text is read from the last slot.
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub CheckForAbsenteeBidsCompletedEventHandler(ByVal sender As Object, ByVal e As CheckForAbsenteeBidsCompletedEventArgs)
    
    ''' <summary>
    ''' Two Booleans that mean different things. Slot 0 says whether the call worked, and slot 1
    ''' says whether absentee bids exist. A successful call can still report no bids.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class CheckForAbsenteeBidsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Three slots: call flag, bids flag, error text.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array is stored as received, and each getter converts its own slot.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' For results {True, False, ""}: the call succeeded, no absentee bids exist, and
                ' there is no error text.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        Public ReadOnly Property bAbsenteeBidsArePresent() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Read from index 1, not 0; mixing the two up confuses "call failed" with "no
                ' bids".
                Return CType(Me.results(1),Boolean)
            End Get
        End Property
        
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 2, after the two Booleans.
                Return CType(Me.results(2),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub GetAbsenteeBidsCompletedEventHandler(ByVal sender As Object, ByVal e As GetAbsenteeBidsCompletedEventArgs)
    
    ''' <summary>
    ''' Three slots, with the bid XML at 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GetAbsenteeBidsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Indexes 0, 1 and 2 hold the flag, the bid XML and the error text.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' userState lets a handler match this completion to the GetAbsenteeBids call that
            ' produced it.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' The flag reports whether the service call worked. The bid XML may still be empty
                ' when it is True.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        Public ReadOnly Property szAbsenteeBidXML() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The bid XML is returned as an unparsed String.
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The getter reads the error text from index 2.
                Return CType(Me.results(2),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub AcknowledgeAbsenteeBidReceiptCompletedEventHandler(ByVal sender As Object, ByVal e As AcknowledgeAbsenteeBidReceiptCompletedEventArgs)
    
    ''' <summary>
    ''' Same layout as GetAbsenteeBids: the XML at 1 is the ByRef argument as the service left it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class AcknowledgeAbsenteeBidReceiptCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Three slots, indexed as in GetAbsenteeBidsCompletedEventArgs.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the same values as its sibling, so handlers for both events can read slots
            ' the same way.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' The acknowledgement's success flag is read from slot 0.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        Public ReadOnly Property szAbsenteeBidXML() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Read from the response, so a handler sees the XML as returned, not as sent.
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The error text sits after the XML at index 2.
                Return CType(Me.results(2),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub SendAbsenteeBidAcceptRejectEmailCompletedEventHandler(ByVal sender As Object, ByVal e As SendAbsenteeBidAcceptRejectEmailCompletedEventArgs)
    
    ''' <summary>
    ''' Four slots: flag at 0, email address at 1, message text at 2, error text at 3.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class SendAbsenteeBidAcceptRejectEmailCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Four slots, read at indexes 0 to 3. It is the only two-string-input layout in this
        ''' group.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Runs on the completion path of SendAbsenteeBidAcceptRejectEmail, before the event
            ' reaches handlers.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' True means the service reported the email as sent. Whether it was delivered is
                ' not part of these results.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        Public ReadOnly Property szEmailAddress() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The address is read back from the response rather than from the argument passed
                ' in, so it reflects any change the service made to its ByRef parameter.
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        Public ReadOnly Property szEmailMessage() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The message text is likewise the value returned through the ByRef parameter.
                Return CType(Me.results(2),String)
            End Get
        End Property
        
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The error text is at index 3, after the flag, the address and the message.
                Return CType(Me.results(3),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub CreateNewQUALERAAffiliateCompletedEventHandler(ByVal sender As Object, ByVal e As CreateNewQUALERAAffiliateCompletedEventArgs)
    
    ''' <summary>
    ''' Five slots in order: flag, affiliate ID, password, full domain, error text (indexes 0 to 4).
    ''' Inserting a field on the service moves the error text off index 4.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class CreateNewQUALERAAffiliateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Five slots, the widest layout here apart from the six-slot XCharge result.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The constructor stores the values without checking the array's length, so a short
            ' array only fails when a getter reads past its end.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' The creation flag is read from slot 0. The identifying strings follow it.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        Public ReadOnly Property szQUALERAAffiliateID() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The affiliate ID is the value the service left in its ByRef parameter.
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        Public ReadOnly Property szPassword() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The password is returned as plain String text from the response.
                Return CType(Me.results(2),String)
            End Get
        End Property
        
        Public ReadOnly Property szAssociatedFullDomain() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The domain is read from index 3, just before the error text.
                Return CType(Me.results(3),String)
            End Get
        End Property
        
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 4 is the last slot. Reading it on a four-element array would throw
                ' IndexOutOfRangeException.
                Return CType(Me.results(4),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub UpdateQUALERAAffiliateXChargeInformationCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateQUALERAAffiliateXChargeInformationCompletedEventArgs)
    
    ''' <summary>
    ''' Six slots: flag at 0, then the four XWEB strings at 1 to 4 in the order TERMINALID, XWEBID,
    ''' AUTHKEY, INDUSTRY, and the error text at 5.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class UpdateQUALERAAffiliateXChargeInformationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Six slots, indexes 0 to 5.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Same stored state as the siblings. The wider layout changes only the getters.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' The update flag is read from slot 0.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        Public ReadOnly Property szXWEB_TERMINALID() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The four XWEB getters below are all Strings that differ only in index, so two
                ' swapped indexes would hand values back under each other's names without any
                ' error.
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        Public ReadOnly Property szXWEB_XWEBID() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The getter reads index 2, the second XWEB string.
                Return CType(Me.results(2),String)
            End Get
        End Property
        
        Public ReadOnly Property szXWEB_AUTHKEY() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The getter reads index 3, the third XWEB string.
                Return CType(Me.results(3),String)
            End Get
        End Property
        
        Public ReadOnly Property szXWEB_INDUSTRY() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The getter reads index 4, the last XWEB string before the error text.
                Return CType(Me.results(4),String)
            End Get
        End Property
        
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The error text is at index 5, after all four XWEB strings.
                Return CType(Me.results(5),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub GetTimedAuctionItemStatusCompletedEventHandler(ByVal sender As Object, ByVal e As GetTimedAuctionItemStatusCompletedEventArgs)
    
    ''' <summary>
    ''' Three slots, with the bid history XML at 1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GetTimedAuctionItemStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Three slots: status flag, bid history XML, error text.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' userState separates concurrent status requests made on one proxy.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' The call's flag is read from slot 0. The item's bid status is carried in the
                ' XML.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        Public ReadOnly Property szBidHistoryXML() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The bid history is returned as unparsed XML text.
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The getter reads the error text from index 2.
                Return CType(Me.results(2),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub GetTimedAuctionItemsForAffiliateCompletedEventHandler(ByVal sender As Object, ByVal e As GetTimedAuctionItemsForAffiliateCompletedEventArgs)
    
    ''' <summary>
    ''' Four slots. The selection parameters XML at 1 comes back through its ByRef parameter, and
    ''' the timed auction data XML is at 2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GetTimedAuctionItemsForAffiliateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Four slots: flag, selection XML, data XML, error text.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The constructor stores the values for the four getters below.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' The call flag sits at slot 0.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        ''' <summary>
        ''' Holds the selection parameters as the service returned them, which may differ from what
        ''' was sent.
        ''' </summary>
        Public ReadOnly Property szSelectionParametersXML() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        Public ReadOnly Property szTimedAuctionDataXML() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The data XML sits at index 2, one after the echoed selection parameters.
                Return CType(Me.results(2),String)
            End Get
        End Property
        
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 3 is the last slot in this layout.
                Return CType(Me.results(3),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub GetMemberDataCompletedEventHandler(ByVal sender As Object, ByVal e As GetMemberDataCompletedEventArgs)
    
    ''' <summary>
    ''' Three slots: flag, member data XML at 1, error text at 2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GetMemberDataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Three slots, with the member XML between the flag and the error text.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Runs once per completed GetMemberData call, carrying that call's userState.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing slot reads as False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        Public ReadOnly Property szMemberDataXML() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The member data is returned as XML text, and a Nothing slot stays Nothing.
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The error text at index 2 is the final slot of this layout.
                Return CType(Me.results(2),String)
            End Get
        End Property
    End Class
    
End Namespace
