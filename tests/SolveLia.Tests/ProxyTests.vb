''' <summary>
''' Calls every SOAP operation of both proxies, first blocking and then through the
''' XxxAsync/XxxCompleted pair. It checks that each value is printed under its parameter name, that
''' the result and each ByRef value come back, and that a failed or cancelled async call ends
''' properly. Inputs makes distinct values for each parameter. Printed turns them into the text the
''' service prints, and Start attaches a Completion to the Completed event before starting the async
''' form. The StandIn collection keeps these tests from running in parallel with each other, so the
''' printed lines seen belong to one test.
''' </summary>
<Collection("StandIn")>
Public Class ProxyTests

    <Fact>
    Public Sub AuctionServiceBlockingCallsSendEachValueUnderItsNameAndReturnEachByRefValue()
        ' 63 is the number of SOAP operations expected on ZentaLio, so an added or lost operation
        ' fails before any call is made.
        BlockingCallsEchoEveryValue(New ZentaLio, 63)
    End Sub

    <Fact>
    Public Sub VinDecodeServiceBlockingCallsSendEachValueUnderItsNameAndReturnEachByRefValue()
        BlockingCallsEchoEveryValue(New TeltaLinWebServices.TeltaLinWebServices, 7)
    End Sub

    <Fact>
    Public Sub AuctionServiceAsyncCallsRaiseCompletedWithWhatTheBlockingCallsReturn()
        AsyncCallsRaiseWhatBlockingCallsReturn(New ZentaLio)

        ' The affiliate list is XML text, and comes back as text.
        Dim proxy As New ZentaLio
        Dim completion As New Completion
        AddHandler proxy.GetAffiliateListCompleted, AddressOf completion.Record
        Threading.SynchronizationContext.SetSynchronizationContext(Nothing)
        ' The markup is sent as element text, so the very same string must come back in
        ' szAffiliateXML.
        proxy.GetAffiliateListAsync("<Affiliates><Affiliate ID=""AFF100"" /></Affiliates>", "")
        Assert.True(completion.Done.WaitOne(TimeSpan.FromSeconds(30)))
        Assert.Equal("<Affiliates><Affiliate ID=""AFF100"" /></Affiliates>", CType(completion.Args, GetAffiliateListCompletedEventArgs).szAffiliateXML)
    End Sub

    <Fact>
    Public Sub VinDecodeServiceAsyncCallsRaiseCompletedWithWhatTheBlockingCallsReturn()
        AsyncCallsRaiseWhatBlockingCallsReturn(New TeltaLinWebServices.TeltaLinWebServices)
    End Sub

    <Fact>
    Public Sub AnUnansweredAddressEndsTheCallWithErrorAndResultThrows()
        ' Nothing is expected to listen on port 1, so the request fails to connect and Completed
        ' carries the error.
        For Each proxy As Object In {New ZentaLio With {.Url = "http://localhost:1/ZentaLio.asmx"}, New TeltaLinWebServices.TeltaLinWebServices With {.Url = "http://localhost:1/TeltaLinWebServices.asmx"}}
            Dim completion As Completion = Start(proxy, FirstOperation(proxy), New Object)
            Assert.True(completion.Done.WaitOne(TimeSpan.FromSeconds(30)))
            Assert.NotNull(completion.Args.Error)
            ' Once Error is set, reading Result must throw, with the failure wrapped in a
            ' TargetInvocationException.
            Assert.Throws(Of TargetInvocationException)(Function() CObj(completion.Args).Result)
        Next
    End Sub

    <Fact>
    Public Sub CancelAsyncEndsAPendingCallAsCancelled()
        ' Port 0 picks a free port. The listener is started but never reads or answers, so the
        ' call hangs until it is cancelled.
        Dim silent As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        silent.Start()
        Dim address As String = "http://localhost:" & CType(silent.LocalEndpoint, Net.IPEndPoint).Port & "/"
        For Each proxy As Object In {New ZentaLio With {.Url = address}, New TeltaLinWebServices.TeltaLinWebServices With {.Url = address}}
            Dim state As New Object
            Dim completion As Completion = Start(proxy, FirstOperation(proxy), state)
            ' Still not done after 500 ms shows that the call was really pending when CancelAsync
            ' runs.
            Assert.False(completion.Done.WaitOne(TimeSpan.FromMilliseconds(500)))
            ' CancelAsync finds the call by the same userState object that Start passed in.
            proxy.CancelAsync(state)
            Assert.True(completion.Done.WaitOne(TimeSpan.FromSeconds(30)))
            Assert.True(completion.Args.Cancelled)
            Assert.Throws(Of InvalidOperationException)(Function() CObj(completion.Args).Result)
        Next
        silent.Stop()
    End Sub

    Private Shared Sub BlockingCallsEchoEveryValue(ByVal proxy As Object, ByVal count As Integer)
        Assert.Equal(count, Operations(proxy).Count())
        For Each operation As MethodInfo In Operations(proxy)
            Dim args() As Object = Inputs(operation)
            ' The clone keeps the values as sent, because Invoke writes ByRef results back into
            ' args.
            Dim sent() As Object = CType(args.Clone(), Object())
            ' Lines is read before the call as well, so afterwards Single expects exactly the one
            ' line this operation printed.
            StandIn.Lines()
            Dim result As Object = operation.Invoke(proxy, args)
            Dim line As String = StandIn.Lines().Single()

            ' With the right password, every operation but HelloWorld answers True.
            Assert.Equal(If(operation.Name = "HelloWorld", "Hello World", CObj(True)), result)
            For Each p As ParameterInfo In operation.GetParameters()
                ' Printed must match how the service prints the element. For example, a string at
                ' position 2 prints as szName-2, and a date at position 2 shows as 2026-01-03
                ' inside the dateTime.
                Assert.Contains(" " & p.Name & "=" & Printed(sent(p.Position)), line)
                If p.ParameterType.IsByRef Then
                    ' The one call whose affiliate ID is an answer gets the stand-in's own back.
                    Assert.Equal(If(p.Name = "szQUALERAAffiliateID" AndAlso operation.Name = "CreateNewQUALERAAffiliate", "AFF100", sent(p.Position)), args(p.Position))
                End If
            Next
        Next
    End Sub

    Private Shared Sub AsyncCallsRaiseWhatBlockingCallsReturn(ByVal proxy As Object)
        For Each operation As MethodInfo In Operations(proxy)
            Dim args() As Object = Inputs(operation)
            StandIn.Lines()
            ' The blocking call runs first, and its printed request, result and ByRef values are
            ' what the async form must match.
            Dim result As Object = operation.Invoke(proxy, args)
            Dim sent() As String = StandIn.Lines()
            Dim state As New Object
            Dim completion As Completion = Start(proxy, operation, state)
            Assert.True(completion.Done.WaitOne(TimeSpan.FromSeconds(30)), operation.Name)
            ' Start calls Inputs again, which gives the same values, so the async request must
            ' print exactly the same lines.
            Assert.Equal(sent, StandIn.Lines())

            Dim e As AsyncCompletedEventArgs = completion.Args
            Assert.Null(e.Error)
            Assert.Same(state, e.UserState)
            ' The event args hold Result, plus one property for each ByRef parameter, named after
            ' that parameter.
            Assert.Equal(result, e.GetType().GetProperty("Result").GetValue(e))
            For Each p As ParameterInfo In operation.GetParameters().Where(Function(x) x.ParameterType.IsByRef)
                Assert.Equal(args(p.Position), e.GetType().GetProperty(p.Name).GetValue(e))
            Next
        Next
    End Sub

    Private Shared Function Operations(ByVal proxy As Object) As IEnumerable(Of MethodInfo)
        ' Only methods marked SoapDocumentMethod are counted, which leaves out the XxxAsync
        ' overloads, CancelAsync and inherited members.
        Return proxy.GetType().GetMethods().Where(Function(m) m.GetCustomAttribute(Of Web.Services.Protocols.SoapDocumentMethodAttribute)() IsNot Nothing)
    End Function

    Private Shared Function FirstOperation(ByVal proxy As Object) As MethodInfo
        ' Operations with no parameters, such as HelloWorld, are skipped.
        Return Operations(proxy).First(Function(m) m.GetParameters().Any())
    End Function

    ''' <summary>Values set apart from each other, so a value sent or read under another name shows.</summary>
    Private Shared Function Inputs(ByVal operation As MethodInfo) As Object()
        ' Each value comes only from the parameter's name, position and type, so repeated calls
        ' give equal values. For example, an Int32 at position 3 gets 1003 and a Double at
        ' position 3 gets 3.25.
        Return operation.GetParameters().Select(
            Function(p)
                Dim kind As Type = If(p.ParameterType.IsByRef, p.ParameterType.GetElementType(), p.ParameterType)
                ' The matching password keeps OpResult True and leaves the error strings as they
                ' were sent.
                If p.Name = "szPassword" Then Return StandIn.Password
                If kind Is GetType(Byte()) Then Return Text.Encoding.ASCII.GetBytes(p.Name)
                Select Case Type.GetTypeCode(kind)
                    Case TypeCode.String : Return p.Name & "-" & p.Position
                    Case TypeCode.Boolean : Return True
                    Case TypeCode.DateTime : Return New Date(2026, 1, 1 + p.Position)
                    Case TypeCode.Double : Return p.Position + 0.25
                    Case Else : Return Convert.ChangeType(1000 + p.Position, kind)
                End Select
            End Function).ToArray()
    End Function

    Private Shared Function Printed(ByVal value As Object) As String
        ' Only the date part is compared, since Assert.Contains then finds it inside the full
        ' dateTime text.
        If TypeOf value Is Date Then Return CDate(value).ToString("yyyy-MM-dd")
        If TypeOf value Is Boolean Then Return "true"
        ' Byte arrays travel as base64, and other values use invariant culture, so a Double prints
        ' as 2.25 and never as 2,25.
        If TypeOf value Is Byte() Then Return Convert.ToBase64String(CType(value, Byte()))
        Return Convert.ToString(value, Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>Starts the XxxAsync form of an operation with a userState; Done is set by XxxCompleted.</summary>
    Private Shared Function Start(ByVal proxy As Object, ByVal operation As MethodInfo, ByVal state As Object) As Completion
        Dim completion As New Completion
        Dim completed As EventInfo = proxy.GetType().GetEvent(operation.Name & "Completed")
        ' CreateDelegate binds Record to the event's own handler type, whose args derive from
        ' AsyncCompletedEventArgs.
        completed.AddEventHandler(proxy, [Delegate].CreateDelegate(completed.EventHandlerType, completion, GetType(Completion).GetMethod("Record")))
        Dim values() As Object = Inputs(operation)
        ' Asking for one more parameter than the inputs picks the overload that takes userState.
        Dim startAsync As MethodInfo = proxy.GetType().GetMethods().Single(Function(m) m.Name = operation.Name & "Async" AndAlso m.GetParameters().Length = values.Length + 1)
        ' Without a context of its own, the completion is posted to the thread pool, not to the test runner's.
        Threading.SynchronizationContext.SetSynchronizationContext(Nothing)
        startAsync.Invoke(proxy, values.Concat({state}).ToArray())
        Return completion
    End Function

    Private Class Completion
        Public Args As AsyncCompletedEventArgs
        Public ReadOnly Done As New Threading.ManualResetEvent(False)

        Public Sub Record(ByVal sender As Object, ByVal e As AsyncCompletedEventArgs)
            ' Args is stored before Done is set, so a thread woken by Done sees it filled in.
            Args = e
            Done.Set()
        End Sub
    End Class

End Class
