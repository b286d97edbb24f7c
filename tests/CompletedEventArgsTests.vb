''' <summary>
''' Checks that the completed-event argument classes pass a finished call's return value to a
''' handler unchanged, and refuse to give one after a failure or cancellation. Three tests build an
''' arguments object with a one-element results array and invoke a delegate directly, as the client
''' would on completion. The last test finds the delegate types by reflection, takes each one's
''' arguments class, and drives it through ReadResult twice.
''' </summary>
Public Class CompletedEventArgsTests

    <Fact>
    Public Sub FinishedCallHandsItsBooleanToTheHandler()
        Dim seen As Boolean = False
        Dim handler As New GetpayrollCompletedEventHandler(Sub(sender, e) seen = e.Result)
        handler(Me, New GetpayrollCompletedEventArgs(New Object() {True}, Nothing, False, Nothing))
        Assert.True(seen)
    End Sub

    <Fact>
    Public Sub FinishedCallHandsItsDataSetToTheHandler()
        Dim report As New System.Data.DataSet()
        Dim seen As System.Data.DataSet = Nothing
        Dim handler As New RetrieveReportAbsenCompletedEventHandler(Sub(sender, e) seen = e.Result)
        handler(Me, New RetrieveReportAbsenCompletedEventArgs(New Object() {report}, Nothing, False, Nothing))
        Assert.Same(report, seen)
    End Sub

    <Fact>
    Public Sub HelloWorldHandsItsStringToTheHandler()
        Dim seen As String = Nothing
        Dim handler As New HelloWorldCompletedEventHandler(Sub(sender, e) seen = e.Result)
        handler(Me, New HelloWorldCompletedEventArgs(New Object() {"Hello World"}, Nothing, False, Nothing))
        Assert.Equal("Hello World", seen)
    End Sub

    ' Every delegate names an arguments class whose Result throws, before it reads the
    ' (here absent) results, when the call failed or was cancelled.
    <Fact>
    Public Sub ResultThrowsForEveryCallThatFailedOrWasCancelled()
        ' Every delegate type in the assembly counts, so adding or removing one breaks the
        ' expected total of 38.
        Dim delegates = GetType(HelloWorldCompletedEventHandler).Assembly.GetTypes().Where(Function(t) GetType(System.MulticastDelegate).IsAssignableFrom(t)).ToList()
        Assert.Equal(38, delegates.Count)
        For Each handlerType In delegates
            ' Invoke's second parameter is the e argument, so its type is the arguments class to
            ' probe.
            Dim argsType = handlerType.GetMethod("Invoke").GetParameters()(1).ParameterType
            Dim failure As New Exception("service down")
            ' A failure is passed as Error, and the getter rethrows it wrapped, so the inner
            ' exception must be that same instance.
            Dim thrown = ReadResult(argsType, failure, False)
            Assert.IsType(Of TargetInvocationException)(thrown)
            Assert.Same(failure, thrown.InnerException)
            ' Cancelled with no error gives an InvalidOperationException instead.
            Assert.IsType(Of InvalidOperationException)(ReadResult(argsType, Nothing, True))
        Next
    End Sub

    Private Shared Function ReadResult(argsType As Type, failure As Exception, cancelled As Boolean) As Exception
        ' Constructor arguments follow the order results, error, cancelled, user state, matching
        ' the direct calls above. The results array stays Nothing.
        Dim args = Activator.CreateInstance(argsType, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, New Object() {Nothing, failure, cancelled, Nothing}, Nothing)
        ' Reflection wraps what the getter throws in one more TargetInvocationException.
        Return Assert.Throws(Of TargetInvocationException)(Function() argsType.GetProperty("Result").GetValue(args)).InnerException
    End Function
End Class
