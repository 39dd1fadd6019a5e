<Collection("StandIn")>
Public Class WrapperTests

    <Fact>
    Public Sub SendAbsenteeBidAcceptRejectEmailPassesTheFourInputsAndReturnsFlagAndErrorText()
        Dim wrapper As New ElnoVexWSWrapperClass
        Dim szReturningErrorMessages As String = ""
        StandIn.Lines()

        Assert.Equal(True, wrapper.SendAbsenteeBidAcceptRejectEmail("AFF100", StandIn.Password, "bidder@example.com", "Lot 12 is yours.", szReturningErrorMessages))
        Assert.Equal({"SendAbsenteeBidAcceptRejectEmail szQUALERAAffiliateID=AFF100 szPassword=secret szEmailAddress=bidder@example.com szEmailMessage=Lot 12 is yours. szReturningErrorMessages="}, StandIn.Lines())
        Assert.Equal("", szReturningErrorMessages)

        ' With a wrong password the call returns False and fills the by-reference error text.
        Assert.Equal(False, wrapper.SendAbsenteeBidAcceptRejectEmail("AFF100", "wrong", "bidder@example.com", "Lot 12 is yours.", szReturningErrorMessages))
        Assert.Equal("The password is wrong.", szReturningErrorMessages)
    End Sub

    <Fact>
    Public Sub HelloWorldAnswersWithoutTheService()
        StandIn.Lines()
        Assert.Equal("HelloWorld", New ElnoVexWSWrapperClass().HelloWorld())
        Assert.Empty(StandIn.Lines())
    End Sub

End Class
