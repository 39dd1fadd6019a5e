' SolveLia's short example: sends one absentee-bid accept/reject email through the wrapper.
' Usage: Example <affiliate ID> <password> <email address> <message>
Module Example

    Sub Main(ByVal args() As String)
        Dim wrapper As New SolveLia.ElnoVexWSWrapperClass
        Console.WriteLine(wrapper.HelloWorld())

        Dim szReturningErrorMessages As String = ""
        Dim sent As Boolean = wrapper.SendAbsenteeBidAcceptRejectEmail(args(0), args(1), args(2), args(3), szReturningErrorMessages)
        Console.WriteLine(sent)
        Console.WriteLine(szReturningErrorMessages)
    End Sub

End Module
