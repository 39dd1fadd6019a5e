' Forwards an absentee-bid accept/reject email request to the ElnoVexWebService proxy and hands
' back its Boolean result. HelloWorld is a fixed reply.
Imports System.Web.Services

Public Class ElnoVexWSWrapperClass

    Public Function SendAbsenteeBidAcceptRejectEmail(ByVal szQUALERAAffiliateID As String, ByVal szPassword As String, ByVal szEmailAddress As String, ByVal szEmailMessage As String, ByRef szReturningErrorMessages As String)

        Dim Result As Boolean

        ' A new proxy is created on every call, so no connection or state is shared between calls.
        Dim QUALERAAbsenteeBidConfirmationWS As New SolveLia.ElnoVexWebService.ZentaLio

        ' The error-message string is passed ByRef, so any text the service writes comes back to
        ' the caller.
        Result = QUALERAAbsenteeBidConfirmationWS.SendAbsenteeBidAcceptRejectEmail(szQUALERAAffiliateID, _
                                                                                       szPassword, _
                                                                                       szEmailAddress, _
                                                                                       szEmailMessage, _
                                                                                       szReturningErrorMessages)

        Return Result

    End Function

    Public Function HelloWorld() As String
        HelloWorld = "HelloWorld"
    End Function



End Class
