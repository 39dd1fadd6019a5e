' Declares a SOAP client proxy, derived from SoapHttpClientProtocol and bound to the ZentaLioSoap
' binding, for calling the remote auction service's operations. The constructor takes the endpoint
' address from application settings. The shadowing Url and UseDefaultCredentials properties share
' one private flag that records whether the caller picked the credential mode. That flag lets a
' default-credentials setting applied only for a local endpoint be dropped again when the endpoint
' moves elsewhere. The class holds one SendOrPostCallback field per remote operation, and for each
' operation that has a completion event, the event shares that operation's name.
Option Strict Off
Option Explicit On


Namespace ElnoVexWebService
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="ZentaLioSoap", [Namespace]:="http://tempuri.org/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Partial Public Class ZentaLio
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each of these SendOrPostCallback fields is named after one remote operation, and the
        ''' field names stay one per operation with no repeats through the list below; the
        ''' completion events declared further down reuse the same operation names.
        ''' </summary>
        Private UpdateQUALERAAuctionCatalogDescOptionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetAuctionURLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteNavBarPagesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RecordNavBarPageOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ValidateQUALERAAffiliateIDAndPasswordOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetAuctionTimestampOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddNewAuctionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EditExistingAuctionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddEditAuctionLotActualRecordOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddItemImageOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateAffiliateInformationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateAffiliateNotificationEmailAddressOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateQUALERAOptionsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetAuctionListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteAllAuctionDataOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteAllItemPhotosOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CheckForAbsenteeBidsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetAbsenteeBidsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AcknowledgeAbsenteeBidReceiptOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SendAbsenteeBidAcceptRejectEmailOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreateNewQUALERAAffiliateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateQUALERAAffiliateXChargeInformationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetTimedAuctionItemStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetTimedAuctionItemsForAffiliateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetMemberDataOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddEditTimedAuctionItemOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ClearToSendNotificationsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddTimedAuctionItemImageOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteAllTimedAuctionItemPhotosOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateAffiliateHomeWebsiteAddressOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetQUALERAInventoryCategoryXMLOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SearchForInventoryCategoryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddNewTimedAuctionInventoryCategoryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ProcessSnipeBidsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ProcessWinningBidsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CheckIfOKToDeleteTimedAuctionInventoryItemOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteTimedAuctionInventoryItemOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetClientImageListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddClientImageOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteClientImageOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateBidIncrementationForAffiliateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateAffiliatePaymentMethodsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetWinningBidsByDateRangeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private VerifyMemberIDAvailabilityOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RegisterNewMemberOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetMembersAwaitingInvoicingOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPendingItemsForMemberOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreateInvoiceHeaderRecordOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreateInvoiceDetailRecordsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SendEmailedInvoiceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetAffiliateInvoiceListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetInvoiceDetailAndPaymentRecordsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private PostTimedAuctionEventsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPendingEmailNotificationsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeletePendingEmailNotificationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetTotalSalesForEventOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetBidsPendingSellerApprovalOperationCompleted As System.Threading.SendOrPostCallback
        
        Private MarkItemAsAwaitingSellerApprovalOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetQUALERATimedAuctionInvItemUniqueIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SetBidStatusToInvoicedByClientOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetAffiliateListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RegisterAffiliateSubDomainOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Last of the per-operation callback fields; the private flag that follows belongs to a
        ''' different scheme and is not an operation callback.
        ''' </summary>
        Private AddEditElnoVexSiteLoginOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only in one case: the constructor switched default credentials on by itself for an
        ''' endpoint that IsLocalFileSystemWebService reports as local, and nobody has assigned
        ''' UseDefaultCredentials since; any assignment through the shadowing UseDefaultCredentials
        ''' property makes it True.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            ' The base constructor runs first, so the protocol object exists before the Url and
            ' credential settings below are applied to it.
            MyBase.New
            ' This assignment goes through the shadowing Url setter, not straight to the base
            ' property, and runs while the flag still holds its Boolean default of False; that
            ' setter therefore checks the base's current Url before this value replaces it.
            Me.Url = My.MySettings.Default.SolveLia_ElnoVexWebService_ZentaLio
            ' Whether to use the current Windows identity depends on where the configured endpoint
            ' lives, so the credential mode is decided from the URL that was just stored.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This assignment also goes through the shadowing property, whose setter marks the
                ' flag True as a side effect.
                Me.UseDefaultCredentials = true
                ' Must come after the previous line: it undoes the True that the setter just
                ' wrote, recording that the credentials were chosen automatically and may be
                ' reverted by a later Url change.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local endpoint the credential mode is treated as settled, so later Url
                ' changes never touch UseDefaultCredentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows rather than Overrides, so this logic runs only when the property is reached
        ''' through a ZentaLio-typed reference; assigning Url through a SoapHttpClientProtocol
        ''' reference skips the credential adjustment.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three conditions must hold: the old address tests local, the credentials
                ' were set automatically, and the new address tests non-local. Example: built with
                ' a local URL (default credentials True, flag False), then Url is set to a
                ' non-local address, so default credentials are switched off. If the caller had
                ' assigned UseDefaultCredentials in between, the flag is True and nothing changes.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Written through MyBase so the flag is not set to True; the mode stays marked
                    ' as automatic, although with default credentials now off.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The URL is stored last because the test above must read the previous address
                ' from MyBase.Url before it is overwritten.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Also Shadows, so only assignments made through a ZentaLio-typed reference update the
        ''' flag; assignments made through the base type leave it as it was.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' The value is passed to the base property unchanged; this setter adds no checks
                ' of its own.
                MyBase.UseDefaultCredentials = value
                ' Any explicit assignment, True or False, counts as the caller's choice and stops
                ' the Url setter from overriding it later.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event UpdateQUALERAAuctionCatalogDescOptionCompleted As UpdateQUALERAAuctionCatalogDescOptionCompletedEventHandler
        
        '''<remarks/>
        Public Event GetAuctionURLCompleted As GetAuctionURLCompletedEventHandler
        
        '''<remarks/>
        Public Event DeleteNavBarPagesCompleted As DeleteNavBarPagesCompletedEventHandler
        
        '''<remarks/>
        Public Event RecordNavBarPageCompleted As RecordNavBarPageCompletedEventHandler
        
        '''<remarks/>
        Public Event ValidateQUALERAAffiliateIDAndPasswordCompleted As ValidateQUALERAAffiliateIDAndPasswordCompletedEventHandler
        
        '''<remarks/>
        Public Event GetAuctionTimestampCompleted As GetAuctionTimestampCompletedEventHandler
        
        '''<remarks/>
        Public Event AddNewAuctionCompleted As AddNewAuctionCompletedEventHandler
        
        '''<remarks/>
        Public Event EditExistingAuctionCompleted As EditExistingAuctionCompletedEventHandler
        
        '''<remarks/>
        Public Event AddEditAuctionLotActualRecordCompleted As AddEditAuctionLotActualRecordCompletedEventHandler
        
        '''<remarks/>
        Public Event AddItemImageCompleted As AddItemImageCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdateAffiliateInformationCompleted As UpdateAffiliateInformationCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdateAffiliateNotificationEmailAddressCompleted As UpdateAffiliateNotificationEmailAddressCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdateQUALERAOptionsCompleted As UpdateQUALERAOptionsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetAuctionListCompleted As GetAuctionListCompletedEventHandler
        
        '''<remarks/>
        Public Event DeleteAllAuctionDataCompleted As DeleteAllAuctionDataCompletedEventHandler
        
        '''<remarks/>
        Public Event DeleteAllItemPhotosCompleted As DeleteAllItemPhotosCompletedEventHandler
        
        '''<remarks/>
        Public Event CheckForAbsenteeBidsCompleted As CheckForAbsenteeBidsCompletedEventHandler
        
        '''<remarks/>
        Public Event GetAbsenteeBidsCompleted As GetAbsenteeBidsCompletedEventHandler
        
        '''<remarks/>
        Public Event AcknowledgeAbsenteeBidReceiptCompleted As AcknowledgeAbsenteeBidReceiptCompletedEventHandler
        
        '''<remarks/>
        Public Event SendAbsenteeBidAcceptRejectEmailCompleted As SendAbsenteeBidAcceptRejectEmailCompletedEventHandler
        
        '''<remarks/>
        Public Event CreateNewQUALERAAffiliateCompleted As CreateNewQUALERAAffiliateCompletedEventHandler
        
        '''<remarks/>
        Public Event UpdateQUALERAAffiliateXChargeInformationCompleted As UpdateQUALERAAffiliateXChargeInformationCompletedEventHandler
        
        '''<remarks/>
        Public Event GetTimedAuctionItemStatusCompleted As GetTimedAuctionItemStatusCompletedEventHandler
        
        '''<remarks/>
        Public Event GetTimedAuctionItemsForAffiliateCompleted As GetTimedAuctionItemsForAffiliateCompletedEventHandler
        
        '''<remarks/>
        Public Event GetMemberDataCompleted As GetMemberDataCompletedEventHandler
        
        '''<remarks/>
        Public Event AddEditTimedAuctionItemCompleted As AddEditTimedAuctionItemCompletedEventHandler
        
    End Class
    
End Namespace
