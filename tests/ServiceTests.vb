' The Service proxy's operations, each through its Async call and Completed event, against the
' stand-in service that stubs/serve starts at SERVICE_URL.
Public Class ServiceTests
    ''' <summary>
    ''' xUnit builds a new ServiceTests for each test, so each test gets its own proxy with its own
    ''' handlers; the URL comes from SERVICE_URL.
    ''' </summary>
    Private ReadOnly client As New Service With {.Url = Environment.GetEnvironmentVariable("SERVICE_URL")}

    Public Sub New()
        ' All six Completed events share one handler, which needs no per-operation code because
        ' every call passes its own TaskCompletionSource as userState.
        AddHandler client.RegisterCompleted, AddressOf Complete
        AddHandler client.ReturnIndividualInstallKeyCompleted, AddressOf Complete
        AddHandler client.FindDealersCompleted, AddressOf Complete
        AddHandler client.FindAccountantsNewCompleted, AddressOf Complete
        AddHandler client.UpdatesCheckCompleted, AddressOf Complete
        AddHandler client.ErrorReport2Completed, AddressOf Complete
    End Sub

    ' Each call passes a TaskCompletionSource as its userState; its Completed event hands it the event args.
    Private Shared Sub Complete(ByVal sender As Object, ByVal e As AsyncCompletedEventArgs)
        ' UserState is typed Object, so SetResult is found by late binding; each call brings a
        ' fresh source, so it is set only once.
        e.UserState.SetResult(e)
    End Sub

    Private Shared Async Function Completion(ByVal start As Action(Of Object)) As Task(Of Object)
        ' Completion makes the source and lets start begin the call with it as userState.
        Dim done As New TaskCompletionSource(Of Object)
        start(done)
        ' WhenAny returns whichever task finishes first, so if the service gives no answer within
        ' 30000 ms the Delay task comes back and the test fails here rather than hanging.
        Assert.Same(done.Task, Await Task.WhenAny(done.Task, Task.Delay(30000)))
        Return done.Task.Result
    End Function

    Private Async Function PostCodes(ByVal table As String, ByVal start As Action(Of Object)) As Task(Of String())
        ' The late-bound Result of the event args is the DataSet the operation returned.
        Dim found As System.Data.DataSet = (Await Completion(start)).Result
        ' Each row becomes "PostCode Country", in row order, so a row LS1 4AP from UK gives "LS1
        ' 4AP UK".
        Return found.Tables(table).Rows.Cast(Of System.Data.DataRow).Select(Function(row) $"{row("PostCode")} {row("Country")}").ToArray()
    End Function

    <Fact> Public Async Function RegistrationIsRefused() As Task
        ' The refusal arrives as data, Success False with a message, not as a fault, so Error
        ' stays Nothing.
        Dim e As RegisterCompletedEventArgs = Await Completion(Sub(done) client.RegisterAsync("SN-1", "Tester Ltd", "MACHINE-1", done))
        Assert.Null(e.Error)
        Assert.False(e.Result.Success)
        Assert.NotEmpty(e.Result.ErrorMessage)
    End Function

    <Fact> Public Async Function InstallKeyIsRefused() As Task
        Dim e As ReturnIndividualInstallKeyCompletedEventArgs = Await Completion(Sub(done) client.ReturnIndividualInstallKeyAsync("SN-1", "MACHINE-1", done))
        Assert.NotNull(e.Error)
        ' This refusal is a fault, so reading Result rethrows it wrapped in a
        ' TargetInvocationException.
        Assert.Throws(Of Reflection.TargetInvocationException)(Function() e.Result)
    End Function

    <Fact> Public Async Function DealersSharingThePostCodePrefix() As Task
        ' The lower-case prefix ls1 must match both LS1 and LS12 codes, in that order, because
        ' Assert.Equal compares arrays element by element.
        Assert.Equal({"LS1 4AP UK", "LS12 6HT UK"}, Await PostCodes("Dealer", Sub(done) client.FindDealersAsync("ls1", done)))
        ' A prefix no row starts with gives an empty table, not an error.
        Assert.Empty(Await PostCodes("Dealer", Sub(done) client.FindDealersAsync("ZZ9", done)))
    End Function

    <Fact> Public Async Function AccountantsOfTheGivenCountry() As Task
        Assert.Equal({"D02 X285 IE"}, Await PostCodes("Accountant", Sub(done) client.FindAccountantsNewAsync("D", "IE", done)))
    End Function

    <Fact> Public Async Function UpdateOnlyFromAnOlderVersion() As Task
        ' Tuples compare field by field, so release 2.1.3 is above 2.0.9 because Minor 1 beats 0,
        ' even though Build 3 is below 9.
        Dim older As clUpdate = (Await Completion(Sub(done) client.UpdatesCheckAsync(2, 0, 9, done))).Result
        Assert.True(older.UpdateAvailable)
        Assert.Equal({2, 1, 3}, {older.Major, older.Minor, older.Build})
        Assert.NotEmpty(older.VersionHistory)
        ' Equal versions compare to 0, which is not above 0, so no update is offered.
        Dim current As clUpdate = (Await Completion(Sub(done) client.UpdatesCheckAsync(2, 1, 3, done))).Result
        Assert.False(current.UpdateAvailable)
    End Function

    <Fact> Public Async Function ErrorReportReachesTheServiceLog() As Task
        ' A fresh Guid keeps entries from earlier runs from satisfying the check.
        Dim details As String = Guid.NewGuid().ToString()
        Dim e As AsyncCompletedEventArgs = Await Completion(Sub(done) client.ErrorReport2Async("Disk full", details, done))
        Assert.Null(e.Error)
        ' The path climbs four folders from the test output directory to the service's log file.
        Assert.Contains("ErrorReport2 Disk full " & details, IO.File.ReadAllText(AppDomain.CurrentDomain.BaseDirectory & "/../../../../stubs/errors.log"))
    End Function

    <Fact> Public Async Function CancelledCallHasNoResult() As Task
        Dim e As UpdatesCheckCompletedEventArgs = Await Completion(Sub(done)
                                                                      client.UpdatesCheckAsync(1, 0, 0, done)
                                                                      ' The cancel uses the same userState as the call,
                                                                      ' and the test expects Completed still to arrive for
                                                                      ' it.
                                                                      client.CancelAsync(done)
                                                                  End Sub)
        Assert.True(e.Cancelled)
        ' Reading Result on cancelled args throws InvalidOperationException instead of giving a
        ' value.
        Assert.Throws(Of InvalidOperationException)(Function() e.Result)
    End Function
End Class
