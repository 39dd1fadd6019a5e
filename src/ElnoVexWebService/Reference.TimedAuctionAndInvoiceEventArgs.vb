' Carries the outcome of asynchronous web-service calls back to their completion handlers. For
' each operation there is a delegate type with the (sender, e) signature and an event-args class
' that derives from AsyncCompletedEventArgs. Each args class receives the reply as one positional
' Object array, together with the error, the cancellation flag and the caller's state object. It
' exposes typed read-only properties that each read one fixed slot of that array. Slot 0 is always
' read as the Boolean Result, and later slots hold further values such as numbers, XML text and
' error message text. Every property first calls RaiseExceptionIfNecessary, so reading any value
' after a failed or cancelled call throws instead of returning data.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ElnoVexWebService
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub AddEditTimedAuctionItemCompletedEventHandler(ByVal sender As Object, ByVal e As AddEditTimedAuctionItemCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddEditTimedAuctionItemCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Positional reply values for this call. Slot 0 feeds Result, slot 1 the assigned item
        ''' identifier and slot 2 the error message text. The properties below depend on this order,
        ''' so whatever fills the array must keep it.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend scope means only code in the same assembly builds these args, and handlers
        ''' receive them already filled in. The exception and cancelled arguments decide whether the
        ''' properties return data or throw.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps the error, the cancellation flag and the user state. These
            ' become the Error, Cancelled and UserState properties that RaiseExceptionIfNecessary
            ' consults.
            MyBase.New(exception, cancelled, userState)
            ' Stores the array reference as passed, without copying it. Later changes made through
            ' the caller's reference would therefore show up in the properties.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Throws before the array is touched when the call failed (Error wrapped in a
                ' TargetInvocationException) or was cancelled (InvalidOperationException). On
                ' those paths the results array may not hold usable values, so the check must stay
                ' ahead of the index.
                Me.RaiseExceptionIfNecessary
                ' CType from Object converts at run time. A Nothing in slot 0 yields False, so a
                ' False Result alone does not separate a missing value from a reported failure.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property lAssignedQUALERAInventoryItemUniqueID() As Long
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads slot 1 as a Long. For example, results = {True, 1234L, Nothing} gives 1234
                ' here. A Nothing slot converts to 0, and a numeric string such as "17" is parsed
                ' to 17 rather than rejected.
                Return CType(Me.results(1),Long)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads slot 2. Unlike the value-typed properties, a Nothing slot comes back as
                ' Nothing rather than an empty string, so callers that display it should allow for
                ' both.
                Return CType(Me.results(2),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub ClearToSendNotificationsCompletedEventHandler(ByVal sender As Object, ByVal e As ClearToSendNotificationsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ClearToSendNotificationsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Two-slot layout: slot 0 is the Boolean outcome and slot 1 is the error message text. An
        ''' array with fewer than two elements makes szReturningErrorMessages throw
        ''' IndexOutOfRangeException.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Called once per completed call with the whole reply. Nothing here checks the array
        ''' length or element types, so a mismatch only surfaces when a property is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept as Object so that each property can apply its own conversion. Boxed Boolean and
            ' String values pass through the casts below unchanged.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Each read repeats the error check. A handler that reads Result and then
                ' szReturningErrorMessages on a cancelled call fails on the first read and never
                ' sees the message.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The message sits at index 1 here, not 2 as in the three-slot classes. The error
                ' text position moves with the number of values placed before it.
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub AddTimedAuctionItemImageCompletedEventHandler(ByVal sender As Object, ByVal e As AddTimedAuctionItemImageCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddTimedAuctionItemImageCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same two-slot layout as the previous args class: Boolean at 0 and message text at 1.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' userState passes through unchanged to the base class. A handler can use it to tell which
        ''' of several outstanding calls this completion belongs to.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' A failed call never reaches the cast below. The handler sees the exception
                ' raised on this line instead of a default False.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns Nothing if slot 1 was never set. Reading it does not need Result to be
                ' False first, but it still throws on a failed or cancelled call.
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub DeleteAllTimedAuctionItemPhotosCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteAllTimedAuctionItemPhotosCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DeleteAllTimedAuctionItemPhotosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Two slots, read only by index. A reply array that is Nothing makes every property throw
        ''' NullReferenceException after the error check passes.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' No defensive copy is made. Code holding the same array could still change what
            ' Result reports after the event is raised.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' For results = {True, Nothing}, this check passes on a normal completion and
                ' Result returns True.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Continuing that example, slot 1 is Nothing, so this property returns Nothing.
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub UpdateAffiliateHomeWebsiteAddressCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateAffiliateHomeWebsiteAddressCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdateAffiliateHomeWebsiteAddressCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same Boolean-then-message shape. The class adds no state beyond this array and what the
        ''' base class holds.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The order of arguments to the base constructor is error, cancelled and state.
            ' Swapping the last two would not compile, because cancelled must be a Boolean.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' A slot holding the string "True" converts to True through run-time conversion. A
                ' string such as "yes" throws InvalidCastException instead.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Reads slot 1 with no trimming or other processing, so the text comes back
                ' exactly as stored.
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub GetQUALERAInventoryCategoryXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GetQUALERAInventoryCategoryXMLCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetQUALERAInventoryCategoryXMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Three slots: the Boolean outcome, the category XML text and then the error text. The XML
        ''' sits between the flag and the message, which pushes the message to index 2.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array is read lazily. No slot is converted until its property is read, so a bad
            ' slot only fails the property that reads it.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Converting slot 0 is independent of the other slots. A valid Boolean here says
                ' nothing about whether slot 1 holds text.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property szCategoryXML() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Returned as raw text. Nothing here parses or validates it as XML, so malformed
                ' content only fails wherever the caller parses it.
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 2. If the array has only two elements, this throws
                ' IndexOutOfRangeException even though Result and szCategoryXML still work.
                Return CType(Me.results(2),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub SearchForInventoryCategoryCompletedEventHandler(ByVal sender As Object, ByVal e As SearchForInventoryCategoryCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SearchForInventoryCategoryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Four slots: Boolean at 0, search words at 1, results XML at 2 and message at 3. This is
        ''' the widest layout alongside the winning-bid processing and invoice-detail args.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Holds all four values at once, so any property can be read in any order, and reading
            ' the same one again returns the same value.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Same guard-then-cast pattern. Reading any of the four properties on a cancelled
                ' call raises InvalidOperationException.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property szSearchWords() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The search words come back in slot 1, before the results. Reading slot 1
                ' expecting the results would return the words instead.
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property szSearchResultsXML() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 2 is raw text. Nothing here parses it or checks that it is well-formed XML.
                Return CType(Me.results(2),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The error text is at index 3 in this layout. With results = {False, "abc",
                ' Nothing, "msg"}, this returns "msg".
                Return CType(Me.results(3),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub AddNewTimedAuctionInventoryCategoryCompletedEventHandler(ByVal sender As Object, ByVal e As AddNewTimedAuctionInventoryCategoryCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddNewTimedAuctionInventoryCategoryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Three slots: outcome, new category code and message. The Long sits in the middle.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored unchanged, so the numeric slot keeps whatever boxed type the filler used
            ' until lReturningInventoryCategoryCode converts it.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property lReturningInventoryCategoryCode() As Long
            Get
                Me.RaiseExceptionIfNecessary
                ' A boxed Integer 7 in slot 1 widens to 7L. A Double 2.5 rounds to the nearest
                ' even number, giving 2, and a value beyond the Long range throws
                ' OverflowException.
                Return CType(Me.results(1),Long)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Read from index 2 after the numeric slot. A Nothing here is returned as Nothing.
                Return CType(Me.results(2),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub ProcessSnipeBidsCompletedEventHandler(ByVal sender As Object, ByVal e As ProcessSnipeBidsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ProcessSnipeBidsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Outcome, record count and message, in that order.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The reference is kept as given. The count is only converted when it is read.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property lRecordsProcessed() As Long
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 1 as a Long. With results = {True, 3L, Nothing}, this returns 3, and a
                ' Nothing slot yields 0, which matches a real count of zero.
                Return CType(Me.results(1),Long)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Shares its index with the other three-slot classes, so the same position
                ' convention holds across them.
                Return CType(Me.results(2),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub ProcessWinningBidsCompletedEventHandler(ByVal sender As Object, ByVal e As ProcessWinningBidsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ProcessWinningBidsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Four slots: Boolean, record count, winning-bid list text and message.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property lRecordsProcessed() As Long
            Get
                Me.RaiseExceptionIfNecessary
                ' Same Long conversion as the other count properties. A Nothing slot reads as 0.
                Return CType(Me.results(1),Long)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property szReturningWinningBidList() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 2 holds the list as one string. Nothing here splits or parses it, so its
                ' format is defined only by whatever fills the array.
                Return CType(Me.results(2),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 3 here, because two values precede it in this layout instead of one.
                Return CType(Me.results(3),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub CheckIfOKToDeleteTimedAuctionInventoryItemCompletedEventHandler(ByVal sender As Object, ByVal e As CheckIfOKToDeleteTimedAuctionInventoryItemCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CheckIfOKToDeleteTimedAuctionInventoryItemCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Two slots: the Boolean answer and the message text.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Once stored, no member writes the array reference again.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' The answer is only the converted slot 0. A Nothing there converts to False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Read independently of Result. A caller may want it even when Result is True.
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub DeleteTimedAuctionInventoryItemCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteTimedAuctionInventoryItemCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DeleteTimedAuctionInventoryItemCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Boolean outcome and message only.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Checks for a failed or cancelled call first, so a default False is not returned
                ' in place of an error.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 1 as text. It is Nothing if the slot was left empty.
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub GetClientImageListCompletedEventHandler(ByVal sender As Object, ByVal e As GetClientImageListCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetClientImageListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Three slots: outcome, image list XML and message.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 0 converted from Object to Boolean, following the same rules as every other
                ' Result.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property szReturningClientImageListXML() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw string from slot 1. An empty list and a missing value are both possible
                ' here, and they are told apart by empty string versus Nothing.
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 2 in the three-slot layout.
                Return CType(Me.results(2),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub AddClientImageCompletedEventHandler(ByVal sender As Object, ByVal e As AddClientImageCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddClientImageCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Two-slot layout: Boolean then message.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' The error check throws before the cast on a failed call, so handlers should
                ' check e.Error or e.Cancelled before reading this.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns slot 1 with no conversion beyond the String cast.
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub DeleteClientImageCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteClientImageCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DeleteClientImageCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Two-slot layout matching the add-image args.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Same conversion as the other Result properties. False comes either from the
                ' stored value or from a Nothing slot.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 1. Reading it on a successful call never throws as long as the array has
                ' two elements.
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub UpdateBidIncrementationForAffiliateCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateBidIncrementationForAffiliateCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdateBidIncrementationForAffiliateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Boolean then message text.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Throws through the base class on error, so no partial result is ever exposed.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The message slot follows the flag directly.
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub UpdateAffiliatePaymentMethodsCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateAffiliatePaymentMethodsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class UpdateAffiliatePaymentMethodsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Two slots, read positionally.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 0 as Boolean. A boxed Integer 1 would convert to True and 0 to False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 1 as text.
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub GetWinningBidsByDateRangeCompletedEventHandler(ByVal sender As Object, ByVal e As GetWinningBidsByDateRangeCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetWinningBidsByDateRangeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Three slots: outcome, XML text and message.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property szReturningXML() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw text, with no date filtering or parsing applied here.
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 2. It comes back as Nothing when the slot is empty.
                Return CType(Me.results(2),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub VerifyMemberIDAvailabilityCompletedEventHandler(ByVal sender As Object, ByVal e As VerifyMemberIDAvailabilityCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class VerifyMemberIDAvailabilityCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Flag and message only, with no separate availability value beyond Result.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' The availability answer is just this converted Boolean. A Nothing slot reads as
                ' False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 1 text, read separately from the flag.
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub RegisterNewMemberCompletedEventHandler(ByVal sender As Object, ByVal e As RegisterNewMemberCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class RegisterNewMemberCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Two-slot layout.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Same guard-then-cast pattern. A cancelled call throws instead of returning
                ' False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 1 holds the message.
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub GetMembersAwaitingInvoicingCompletedEventHandler(ByVal sender As Object, ByVal e As GetMembersAwaitingInvoicingCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetMembersAwaitingInvoicingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Outcome, XML text and message.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property szReturningXML() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 1 returned as stored.
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 2 in this three-slot layout.
                Return CType(Me.results(2),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub GetPendingItemsForMemberCompletedEventHandler(ByVal sender As Object, ByVal e As GetPendingItemsForMemberCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPendingItemsForMemberCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same three-slot shape as the other XML-returning args.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property szReturningXML() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 1 as raw text, not parsed here.
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 2. It may be Nothing.
                Return CType(Me.results(2),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub CreateInvoiceHeaderRecordCompletedEventHandler(ByVal sender As Object, ByVal e As CreateInvoiceHeaderRecordCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CreateInvoiceHeaderRecordCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Outcome, invoice number and message.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property lInvoiceNumber() As Long
            Get
                Me.RaiseExceptionIfNecessary
                ' Converted to Long when read. With results = {True, 5001L, Nothing}, this returns
                ' 5001, and a Nothing slot gives 0.
                Return CType(Me.results(1),Long)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 2 follows the numeric slot.
                Return CType(Me.results(2),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub CreateInvoiceDetailRecordsCompletedEventHandler(ByVal sender As Object, ByVal e As CreateInvoiceDetailRecordsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CreateInvoiceDetailRecordsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Two-slot layout with no count or identifier.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 0 as Boolean after the error check.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 1 text.
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub SendEmailedInvoiceCompletedEventHandler(ByVal sender As Object, ByVal e As SendEmailedInvoiceCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SendEmailedInvoiceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Flag and message.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Throws on a failed or cancelled call before converting slot 0.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 1 holds the message.
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub GetAffiliateInvoiceListCompletedEventHandler(ByVal sender As Object, ByVal e As GetAffiliateInvoiceListCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetAffiliateInvoiceListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Three slots: outcome, XML and message.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property szReturningXML() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Raw string from slot 1.
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 2 in this layout.
                Return CType(Me.results(2),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub GetInvoiceDetailAndPaymentRecordsCompletedEventHandler(ByVal sender As Object, ByVal e As GetInvoiceDetailAndPaymentRecordsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetInvoiceDetailAndPaymentRecordsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Four slots: Boolean, invoice number, XML text and message. This is the only layout here
        ''' that carries both a number and XML.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property lInvoiceNumber() As Long
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 1 as a Long, using the same conversion rules as the other numeric
                ' properties.
                Return CType(Me.results(1),Long)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property szReturningXML() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 2 holds the XML, shifted one place by the invoice number ahead of it.
                Return CType(Me.results(2),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 3. With a three-element array this throws IndexOutOfRangeException while
                ' the other properties still work.
                Return CType(Me.results(3),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub PostTimedAuctionEventsCompletedEventHandler(ByVal sender As Object, ByVal e As PostTimedAuctionEventsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PostTimedAuctionEventsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Outcome, event XML and message, in that order.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property TimedAuctionEventXML() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Returns slot 1 unparsed.
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 2, the last slot in this layout.
                Return CType(Me.results(2),String)
            End Get
        End Property
    End Class
    
End Namespace
