' Carries the outcome of asynchronous ElnoVexWebService calls to their completion handlers. Each
' operation pairs a handler delegate with an event-args class derived from
' AsyncCompletedEventArgs. The constructor keeps the untyped results array. Each read-only
' property first lets the base class throw for a failed or cancelled call, then casts one fixed
' array slot. Slot 0 is always the Boolean Result and later slots hold the operation's other
' outputs, so property indexes and array order must stay in step.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ElnoVexWebService
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub GetPendingEmailNotificationsCompletedEventHandler(ByVal sender As Object, ByVal e As GetPendingEmailNotificationsCompletedEventArgs)
    
    ''' <summary>
    ''' Handlers receive this after a pending-notification fetch. Slots 0, 1 and 2 hold the Boolean
    ''' result, the notification data string and the error-message string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GetPendingEmailNotificationsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The constructor assigns the array reference without copying it, so each property reads
        ''' whatever the array holds at the moment it is called.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly can build one. The exception and cancelled flag go
        ''' to the base class, which later decides whether the properties throw.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                ' Throws if the call was cancelled (InvalidOperationException) or ended with an
                ' error (TargetInvocationException wrapping it). A failed call therefore surfaces
                ' as an exception rather than as a value read from its array.
                Me.RaiseExceptionIfNecessary
                ' CType from Object turns a Nothing slot into False and parses a string such as
                ' "True". An array with no slot 0 throws IndexOutOfRangeException.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        Public ReadOnly Property szReturningNotificationData() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing slot stays Nothing here rather than becoming an empty string, so
                ' callers must allow for both.
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        ''' <summary>
        ''' The error text goes through the same check as the other properties. A handler must test
        ''' Error or Cancelled before reading it, or it gets an exception instead of the message.
        ''' </summary>
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub DeletePendingEmailNotificationCompletedEventHandler(ByVal sender As Object, ByVal e As DeletePendingEmailNotificationCompletedEventArgs)
    
    ''' <summary>
    ''' Same three-slot layout for deleting a pending notification: the result in slot 0, the
    ''' notification ID as Long in slot 1, the error text in slot 2.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DeletePendingEmailNotificationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        Public ReadOnly Property lPendingEmailID() As Long
            Get
                Me.RaiseExceptionIfNecessary
                ' CType to Long accepts numeric values and numeric strings, and throws
                ' OverflowException for a value outside the Long range. A Nothing slot yields 0,
                ' which looks the same as an ID of zero.
                Return CType(Me.results(1),Long)
            End Get
        End Property
        
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub GetTotalSalesForEventCompletedEventHandler(ByVal sender As Object, ByVal e As GetTotalSalesForEventCompletedEventArgs)
    
    ''' <summary>
    ''' Total-sales result: slot 1 is a Double, so an amount such as 1234.5 arrives unrounded. Slot
    ''' 2 holds the error text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GetTotalSalesForEventCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        Public ReadOnly Property dReturningTotalSales() As Double
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing slot converts to 0.0, the same as a genuine zero total, so Result
                ' should be checked before the figure is trusted.
                Return CType(Me.results(1),Double)
            End Get
        End Property
        
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub GetBidsPendingSellerApprovalCompletedEventHandler(ByVal sender As Object, ByVal e As GetBidsPendingSellerApprovalCompletedEventArgs)
    
    ''' <summary>
    ''' Bids awaiting seller approval arrive as one XML string in slot 1 rather than as typed
    ''' objects. Parsing that string is left to the handler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GetBidsPendingSellerApprovalCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        ''' <summary>
        ''' Example: results {True, "&lt;Bids/&gt;", ""} gives Result True, this property
        ''' "&lt;Bids/&gt;" and szReturningErrorMessages "".
        ''' </summary>
        Public ReadOnly Property szReturningXML() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub MarkItemAsAwaitingSellerApprovalCompletedEventHandler(ByVal sender As Object, ByVal e As MarkItemAsAwaitingSellerApprovalCompletedEventArgs)
    
    ''' <summary>
    ''' Marking an item as awaiting approval returns that item's unique ID as Long in slot 1,
    ''' alongside the result in slot 0 and the error text in slot 2.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Class MarkItemAsAwaitingSellerApprovalCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        Public ReadOnly Property lTimedAuctionInventoryItemUniqueID() As Long
            Get
                Me.RaiseExceptionIfNecessary
                ' The Long conversion rules are the same as for lPendingEmailID: a Nothing slot
                ' gives 0, and an out-of-range value throws OverflowException.
                Return CType(Me.results(1),Long)
            End Get
        End Property
        
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub GetQUALERATimedAuctionInvItemUniqueIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetQUALERATimedAuctionInvItemUniqueIDCompletedEventArgs)
    
    ''' <summary>
    ''' Looks up the QUALERA item ID for a timed-auction inventory item. Slot 1 carries the ID as
    ''' Long and slot 2 the error text.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class GetQUALERATimedAuctionInvItemUniqueIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        Public ReadOnly Property lReturningQUALERAItemUniqueID() As Long
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 1 is read only after the base check passes. A cancelled lookup throws here
                ' instead of returning 0.
                Return CType(Me.results(1),Long)
            End Get
        End Property
        
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub SetBidStatusToInvoicedByClientCompletedEventHandler(ByVal sender As Object, ByVal e As SetBidStatusToInvoicedByClientCompletedEventArgs)
    
    ''' <summary>
    ''' Only two slots here: the result in slot 0 and the error text in slot 1. The error property
    ''' therefore reads index 1, not 2 as in the three-slot classes.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Class SetBidStatusToInvoicedByClientCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Index 1 because this operation has no other output. Reading index 2 on a
                ' two-element array would throw IndexOutOfRangeException.
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub GetAffiliateListCompletedEventHandler(ByVal sender As Object, ByVal e As GetAffiliateListCompletedEventArgs)
    
    ''' <summary>
    ''' The affiliate list comes back as an XML string in slot 1, with the result in slot 0 and the
    ''' error text in slot 2.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Class GetAffiliateListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        ''' <summary>
        ''' Example: results {False, Nothing, "denied"} gives Result False, this property Nothing
        ''' and szReturningErrorMessages "denied".
        ''' </summary>
        Public ReadOnly Property szAffiliateXML() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub RegisterAffiliateSubDomainCompletedEventHandler(ByVal sender As Object, ByVal e As RegisterAffiliateSubDomainCompletedEventArgs)
    
    ''' <summary>
    ''' Registering an affiliate subdomain reports only success and error text. It uses two slots,
    ''' like SetBidStatusToInvoicedByClientCompletedEventArgs.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class RegisterAffiliateSubDomainCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 1, not 2, because there is no data output between the result and the
                ' message.
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub AddEditElnoVexSiteLoginCompletedEventHandler(ByVal sender As Object, ByVal e As AddEditElnoVexSiteLoginCompletedEventArgs)
    
    ''' <summary>
    ''' Adding or editing a site login reports only the Boolean result and the error text, so the
    ''' class has two slots.
    ''' </summary>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Class AddEditElnoVexSiteLoginCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        ''' <summary>
        ''' Uses the same two-slot index as the other result-only classes. Any new output added to
        ''' this operation would shift the error text to slot 2, and this index would need to change
        ''' with it.
        ''' </summary>
        Public ReadOnly Property szReturningErrorMessages() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),String)
            End Get
        End Property
    End Class
    
End Namespace
