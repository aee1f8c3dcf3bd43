''' <summary>
''' Round trips through the Landator DB web service client, which finds the service through the
''' program's settings. Start: ObvaNixExample NAME PASSWORD, with the account that the service
''' knows.
''' </summary>
Module Program

    Sub Main(ByVal args As String())
        Dim name As String = args(0)
        Dim passwd As String = args(1)
        Dim service As New LandatorDBService.Service()
        Console.WriteLine("Service address from settings: {0}", service.Url)

        Console.WriteLine("ValidateDistributorLogin, right password: {0}", service.ValidateDistributorLogin(name, passwd))
        ' Appending "-wrong" makes the second password differ from the first, so the two lines
        ' print the service's answer for a right and a wrong password side by side.
        Console.WriteLine("ValidateDistributorLogin, wrong password: {0}", service.ValidateDistributorLogin(name, passwd & "-wrong"))

        For Each snr In {1001, 1002}
            Dim note As String = "note of " & snr
            Dim customerNote As String = "customer note of " & snr
            Console.WriteLine("SaveNote {0}: {1}", snr, service.SaveNote(name, passwd, snr, note))
            Console.WriteLine("SaveCustomerNote {0}: {1}", snr, service.SaveCustomerNote(name, passwd, snr, customerNote))
        Next
        ' 1003 gets no notes in the loop above, so its lookup shows what GetLandatorDetails
        ' returns for a serial number this program did not write to.
        For Each snr In {1001, 1002, 1003}
            Dim details As LandatorDBService.clsLandatorDetails = Nothing
            Dim found As Boolean = service.GetLandatorDetails(name, passwd, snr, details)
            ' details is only read when found is True; read without that check, a details left at
            ' Nothing would throw NullReferenceException.
            If found Then
                Console.WriteLine("GetLandatorDetails {0}: True, note ""{1}"", c_note ""{2}""", snr, details.note, details.c_note)
            Else
                Console.WriteLine("GetLandatorDetails {0}: False", snr)
            End If
        Next

        Console.WriteLine("InsertHistory: {0}", service.InsertHistory(name, passwd, 1001, "repair", "lens cleaned"))
        Console.WriteLine("InsertHistory: {0}", service.InsertHistory(name, passwd, 1001, "shipping", "sent back"))
        Dim history As LandatorDBService.clsHistory() = Nothing
        Console.WriteLine("GetHistoryList 1001: {0}", service.GetHistoryList(name, passwd, 1001, history))
        ' For Each over a history array that is still Nothing throws NullReferenceException, so
        ' this loop depends on GetHistoryList having filled it.
        For Each entry In history
            Console.WriteLine("  {0:yyyy-MM-dd HH:mm:ss}  {1}: {2}", entry.h_date, entry.typ, entry.note)
        Next

        Dim done As New Threading.ManualResetEvent(False)
        AddHandler service.SaveNoteCompleted,
            Sub(sender, e)
                Console.WriteLine("SaveNoteCompleted: Result {0}, note ""{1}"", userState {2}", e.Result, e.note, e.UserState)
                done.Set()
            End Sub
        service.SaveNoteAsync(name, passwd, 1002, "note saved asynchronously", "call 1")
        ' WaitOne returns False after 30 seconds without a signal, and that value is ignored, so a
        ' slow callback may still print after later lines.
        done.WaitOne(TimeSpan.FromSeconds(30))

        Dim message As String = Nothing
        Dim licence As String = service.GetLicence(0, 1, "1001", message)
        Console.WriteLine("GetLicence: ""{0}"", {1}", licence, message)
        message = Nothing
        Console.WriteLine("BuyProduct: {0}, {1}", service.BuyProduct(name, passwd, 1001, 1, "10", "20", "licence", message), message)
    End Sub

End Module
