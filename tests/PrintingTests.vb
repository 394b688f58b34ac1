Imports System.IO
Imports System.Net
Imports WindowsApplication1
Imports Xunit

' Needs the printer stand-in (stubs/printer.sh): the badges land as PDFs in ~/PDF.
Public Class PrintingTests

    Private Shared ReadOnly Queue As String = Path.GetTempFileName()

    Shared Sub New()
        Dim server As New Threading.Thread(Sub() PrintJobServer.Main({"8765", Queue}))
        server.IsBackground = True
        server.Start()
        Threading.Thread.Sleep(500)
    End Sub

    ' Polls once through the program's own main window, as a timer tick does, with the server behind proxy.
    Private Shared Function Poll(proxy As String) As String
        ' The program's default main form is used, not a new one.
        Dim f As frmMain = WindowsApplication1.My.MyProject.Forms.frmMain
        f.Show()
        ' The status box is cleared first, so the returned text holds only this poll's output.
        f.tbStatus.Text = ""
        ' Requests made through WebRequest go via the default proxy, whatever host they name, so
        ' they reach whichever local port is given here.
        WebRequest.DefaultWebProxy = New WebProxy(proxy)
        ' RunMe is non-public, so it is reached by reflection. Invoke runs it synchronously, so
        ' the status text is complete when this line returns.
        GetType(frmMain).GetMethod("RunMe", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, Nothing)
        Return f.tbStatus.Text
    End Function

    <Fact>
    Public Sub PollPrintsTheJobsOfThisPrinterOnly()
        WindowsApplication1.My.MySettings.Default.Printer = "1"
        ' The queue stores printer as a number, but the server reads it with Value(Of String). The
        ' 1 therefore matches the setting "1".
        File.WriteAllText(Queue, "[{""printer"":1,""sn"":""11"",""name"":""Ada Lovelace"",""company"":""A"",""extra1"":"""",""extra2"":""""}," &
                                 "{""printer"":2,""sn"":""21"",""name"":""Alan Turing"",""company"":""B"",""extra1"":"""",""extra2"":""""}," &
                                 "{""printer"":1,""sn"":""12"",""name"":""Grace Hopper"",""company"":""C"",""extra1"":"""",""extra2"":""""}]")
        Dim status = Poll("http://127.0.0.1:8765")
        Assert.Contains("Printing Ada Lovelace" & vbNewLine & "Printing Grace Hopper" & vbNewLine & "Print Jobs done.", status)
        Assert.DoesNotContain("Alan Turing", status)
        ' Taken jobs are removed from the file, while the printer 2 job stays queued.
        Assert.Contains("Alan Turing", File.ReadAllText(Queue))
        Assert.DoesNotContain("Ada Lovelace", File.ReadAllText(Queue))
    End Sub

    <Fact>
    Public Sub PollSendsTheAccountInTheBodyOnly()
        Dim listener As New HttpListener
        listener.Prefixes.Add("http://*:8766/")
        listener.Start()
        Dim asked As String = Nothing
        ' This one-shot listener records the raw URL of the first request and sends an empty
        ' reply.
        listener.BeginGetContext(Sub(result)
                                     Dim context = listener.EndGetContext(result)
                                     asked = context.Request.RawUrl
                                     context.Response.Close()
                                 End Sub, Nothing)
        WindowsApplication1.My.MySettings.Default.Printer = "1"
        Poll("http://127.0.0.1:8766")
        listener.Stop()
        ' The URL must end in the printer parameter, so nothing else may be appended to the query.
        Assert.EndsWith("print.php?printer=1", asked)
    End Sub

    <Fact>
    Public Sub PollWithAnEmptyAnswerPrintsNothing()
        WindowsApplication1.My.MySettings.Default.Printer = "1"
        File.WriteAllText(Queue, "[{""printer"":2,""sn"":""21"",""name"":""Alan Turing"",""company"":""B"",""extra1"":"""",""extra2"":""""}]")
        ' With no job queued for printer 1, the server answers with an empty body, and nothing is
        ' written to the status.
        Assert.Equal("", Poll("http://127.0.0.1:8765"))
    End Sub

    <Fact>
    Public Sub PollWithNoServerReportsIt()
        ' Nothing listens on port 1, so the request fails.
        Assert.StartsWith("Server Uncontactable with message:", Poll("http://127.0.0.1:1"))
    End Sub

    <Fact>
    Public Sub PrintedBadgeHoldsTheJob()
        Dim defaults As New frmSettings
        defaults.Show()
        ' The reset makes every unlisted setting its default, so the badge layout below is fully
        ' known.
        defaults.btnReset.PerformClick()
        With WindowsApplication1.My.MySettings.Default
            .NameAlignment = "Left" : .NameOffsetTop = 20 : .NameFontSize = 10
            .CompanyAlignment = "Left" : .CompanyOffsetTop = 60 : .CompanyFontSize = 10
            .SNOffsetTop = 100
        End With
        WindowsApplication1.My.MyProject.Forms.frmMain.Show()
        ' CreateDirectory also returns an existing folder, so a second run still works.
        Dim pdfs As String = Directory.CreateDirectory(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")).FullName
        Dim before = Directory.GetFiles(pdfs)
        Call New myPrinter().prt("31415", "Charles Babbage", "Difference Engines", "", "")
        Dim text As String = ""
        ' The loop checks every 500 ms, for up to about 30 seconds, for a new PDF that holds the
        ' serial number. Files listed in before are skipped.
        For tries = 1 To 60
            Threading.Thread.Sleep(500)
            text = String.Join("", From pdf In Directory.GetFiles(pdfs).Except(before) Select PdfText(pdf))
            If text.Contains("31415") Then Exit For
        Next
        Assert.Contains("Charles Babbage", text)
        Assert.Contains("Difference Engines", text)
        Assert.Contains("31415", text)
    End Sub

    Private Shared Function PdfText(pdf As String) As String
        ' The "-" argument makes pdftotext write the text to standard output. The quotes keep
        ' paths with spaces intact.
        Dim pdftotext = Process.Start(New ProcessStartInfo("pdftotext", """" & pdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Return pdftotext.StandardOutput.ReadToEnd()
    End Function

End Class
