' Checks for updates from version 1.0.0, finds the dealers for the post code given as the first
' argument and tries a registration, through the Service proxy at SERVICE_URL, one after another.
Module Program
    Private ReadOnly done As New Threading.AutoResetEvent(False)

    ' Prints what a completion brings, or its error.
    Private Sub Show(ByVal e As AsyncCompletedEventArgs, ByVal text As Func(Of String))
        Console.WriteLine(If(e.Error Is Nothing, text(), "Failed: " & e.Error.Message))
        done.Set()
    End Sub

    Sub Main(ByVal args() As String)
        Dim client As New Service With {.Url = Environment.GetEnvironmentVariable("SERVICE_URL")}
        AddHandler client.UpdatesCheckCompleted, Sub(sender, e) Show(e, Function() $"Update available: {e.Result.UpdateAvailable}, version {e.Result.BuildString} of {e.Result.DatePublished:d}" &
            vbLf & Text.Encoding.UTF8.GetString(e.Result.VersionHistory))
        AddHandler client.FindDealersCompleted, Sub(sender, e) Show(e, Function() $"Dealers for {args(0)}: {e.Result.Tables("Dealer").Rows.Count}" &
            String.Concat(e.Result.Tables("Dealer").Rows.Cast(Of System.Data.DataRow).Select(Function(row) $"{vbLf}  {row("Name")}, {row("Town")} {row("PostCode")}, {row("Phone")}")))
        AddHandler client.RegisterCompleted, Sub(sender, e) Show(e, Function() $"Registered: {e.Result.Success}, {e.Result.ErrorMessage}")

        client.UpdatesCheckAsync(1, 0, 0, Nothing)
        done.WaitOne()
        client.FindDealersAsync(args(0), Nothing)
        done.WaitOne()
        client.RegisterAsync("SN-0001", "Example Ltd", Environment.MachineName, Nothing)
        done.WaitOne()
    End Sub
End Module
