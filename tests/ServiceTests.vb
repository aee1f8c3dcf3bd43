''' <summary>
''' The Landator DB web service client as a caller uses it, against the stand-in of
''' stubs/LandatorDBService that tests/run.sh starts with the account below. The address comes
''' from the settings in App.config.
''' </summary>
Public Class ServiceTests

    Private Const Name As String = "tester"
    Private Const Passwd As String = "secret"
    Private ReadOnly Service As New LandatorDBService.Service()

    <Fact>
    Public Sub Address_ComesFromTheSettings()
        ' The server must already be listening on this port from App.config, and the login check
        ' shows that it answers.
        Assert.Equal("http://127.0.0.1:8732/Landator_DB_Service/Service.asmx", Service.Url)
        Assert.True(Service.ValidateDistributorLogin(Name, Passwd))
    End Sub

    <Fact>
    Public Sub Notes_AreReadBackThroughGetLandatorDetails()
        Dim details As LandatorDBService.clsLandatorDetails = Nothing
        ' Each test uses its own serial number, 2001 to 2004, because the server keeps notes and
        ' history in memory for as long as it runs.
        Assert.True(Service.SaveNote(Name, Passwd, 2001, "note"))
        Assert.True(Service.SaveCustomerNote(Name, Passwd, 2001, "customer note"))
        Assert.True(Service.GetLandatorDetails(Name, Passwd, 2001, details))
        Assert.Equal("note", details.note)
        Assert.Equal("customer note", details.c_note)

        ' A serial with no notes gives False and sets the ByRef details back to Nothing.
        Assert.False(Service.GetLandatorDetails(Name, Passwd, 2999, details))
        Assert.Null(details)
    End Sub

    <Fact>
    Public Sub History_ComesBackAsAnArrayInOrder()
        ' One second of slack allows for the clock, since the server stamps each entry with its
        ' own current time.
        Dim before As Date = Date.Now.AddSeconds(-1)
        Assert.True(Service.InsertHistory(Name, Passwd, 2002, "repair", "first"))
        Assert.True(Service.InsertHistory(Name, Passwd, 2002, "shipping", "second"))
        Dim history As LandatorDBService.clsHistory() = Nothing
        Assert.True(Service.GetHistoryList(Name, Passwd, 2002, history))
        Assert.Equal({"repair: first", "shipping: second"}, history.Select(Function(entry) entry.typ & ": " & entry.note))
        ' The first entry's time falling between the start and the second entry's time shows the
        ' list keeps insertion order.
        Assert.InRange(history(0).h_date, before, history(1).h_date)
    End Sub

    <Fact>
    Public Sub SaveNoteAsync_RaisesSaveNoteCompletedWithTheValues()
        Dim completed As New Threading.Tasks.TaskCompletionSource(Of LandatorDBService.SaveNoteCompletedEventArgs)
        AddHandler Service.SaveNoteCompleted, Sub(sender, e) completed.SetResult(e)
        Dim userState As New Object
        Service.SaveNoteAsync(Name, Passwd, 2003, "asynchronous note", userState)
        ' Waits at most 30 seconds, so a lost completion fails the test instead of hanging it.
        Assert.True(completed.Task.Wait(TimeSpan.FromSeconds(30)))
        Dim args As LandatorDBService.SaveNoteCompletedEventArgs = completed.Task.Result
        Assert.True(args.Result)
        Assert.Equal("asynchronous note", args.note)
        Assert.Same(userState, args.UserState)
    End Sub

    <Fact>
    Public Sub Refusals_WrongPasswordLicenceAndPurchase()
        Assert.False(Service.ValidateDistributorLogin(Name, "wrong"))
        Assert.False(Service.SaveNote(Name, "wrong", 2004, "not stored"))
        Assert.False(Service.InsertHistory(Name, "wrong", 2004, "repair", "not stored"))
        Dim details As LandatorDBService.clsLandatorDetails = Nothing
        ' With the right password nothing is found for 2004, which shows the refused SaveNote
        ' stored nothing. The empty history below shows the same for InsertHistory.
        Assert.False(Service.GetLandatorDetails(Name, Passwd, 2004, details))
        Dim history As LandatorDBService.clsHistory() = Nothing
        Assert.True(Service.GetHistoryList(Name, Passwd, 2004, history))
        Assert.Empty(history)

        Dim message As String = Nothing
        ' GetLicence refuses with an empty result and an explanation in the ByRef message.
        Assert.Equal("", Service.GetLicence(1, 1, "2004", message))
        Assert.Contains("licence", message)
        message = Nothing
        Assert.False(Service.BuyProduct(Name, Passwd, 2004, 1, "10", "20", "licence", message))
        Assert.Contains("Not paid", message)
    End Sub

End Class
