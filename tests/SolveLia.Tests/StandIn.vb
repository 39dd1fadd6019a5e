' Starts the stand-in from stubs/ once, in this process, on the settings' address, and keeps
' what it prints, so that a test can read what reached the service.
Public Class StandIn

    Public Const Password As String = "secret"
    Private Shared ReadOnly Printed As New IO.StringWriter

    Shared Sub New()
        Console.SetOut(Printed)
        Dim serving As New Threading.Thread(Sub() ServiceStandIn.ServiceStandIn.Main({"AFF100", Password, "http://localhost:8731/"}))
        serving.IsBackground = True
        serving.Start()
        Do
            Try
                Using probe As New Net.Sockets.TcpClient("localhost", 8731)
                End Using
                Exit Do
            Catch ex As Net.Sockets.SocketException
                Threading.Thread.Sleep(100)
            End Try
        Loop
    End Sub

    ''' <summary>The stand-in's lines since the last call, emptied as they are read.</summary>
    Public Shared Function Lines() As String()
        SyncLock Console.Out
            Dim text As String = Printed.ToString()
            Printed.GetStringBuilder().Clear()
            Return text.Split({Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries).Where(Function(l) Not l.StartsWith("Stand-in listening")).ToArray()
        End SyncLock
    End Function

End Class

<CollectionDefinition("StandIn")>
Public Class StandInCollection
    Implements ICollectionFixture(Of StandIn)
End Class
