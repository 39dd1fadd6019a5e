''' <summary>
''' Checks the Url setter on both proxies. Each proxy starts at localhost port 8731 with default
''' credentials on. Moving it to another host turns them off, unless the caller had set them. A
''' relative address is rejected.
''' </summary>
Public Class AddressTests

    <Fact>
    Public Sub BothProxiesStartAtTheSettingsAddressAndDropDefaultCredentialsOffLocalhostUnlessACallerSetThem()
        For Each proxy As Object In {New ZentaLio, New TeltaLinWebServices.TeltaLinWebServices}
            Dim name As String = proxy.GetType().Name
            Assert.Equal("http://localhost:8731/" & name & ".asmx", proxy.Url)
            Assert.True(proxy.UseDefaultCredentials)
            proxy.Url = "http://services.example.com/" & name & ".asmx"
            Assert.False(proxy.UseDefaultCredentials)
        Next
        ' Here the caller sets UseDefaultCredentials, so moving off localhost leaves it on.
        For Each proxy As Object In {New ZentaLio With {.UseDefaultCredentials = True}, New TeltaLinWebServices.TeltaLinWebServices With {.UseDefaultCredentials = True}}
            proxy.Url = "http://services.example.com/"
            Assert.True(proxy.UseDefaultCredentials)
        Next
    End Sub

    <Fact>
    Public Sub ARelativeAddressThrows()
        For Each proxy As Object In {New ZentaLio, New TeltaLinWebServices.TeltaLinWebServices}
            Assert.Throws(Of UriFormatException)(Sub() proxy.Url = "Service.asmx")
        Next
    End Sub

End Class
