Imports System.IO
Imports System.Net
Imports System.Text
Imports Newtonsoft.Json.Linq


''' <summary>
''' Polls a print server on a timer and hands each returned job to myPrinter, reporting progress in
''' tbStatus.
''' </summary>
Public Class frmMain
    ''' <summary>
    ''' Set at form load to the default printer's name; myPrinter.prt reads it through the default
    ''' form instance as frmMain.printer, so badges go to that printer, not to My.Settings.Printer.
    ''' </summary>
    Public printer As String
    Public copies As Integer

    ''' <summary>
    ''' Posts form data for the configured printer, reads the whole response as a JSON array of jobs
    ''' and prints one badge per element in order; any exception is written to tbStatus and
    ''' swallowed, so the function returns True on every path.
    ''' </summary>
    Private Function RunMe() As Boolean
        ' The printer name is escaped so spaces or an ampersand in it cannot split or corrupt the
        ' query string.
        Dim req As System.Net.WebRequest = System.Net.WebRequest.Create("http://www.printjobs.example/PRINT/print.php?printer=" & Uri.EscapeDataString(My.Settings.Printer))
        req.Method = "POST"
        Dim postData As String = "user_name=YOUR_USER_NAME&user_password=YOUR_PASSWORD&password=YOUR_PASSWORD"

        ' Create a byte array of the data we want to send
        Dim byteData As Byte() = UTF8Encoding.UTF8.GetBytes(postData)

        ' Jam it up in the Parameter
        req.ContentType = "application/x-www-form-urlencoded"
        ' ContentLength must be set before GetRequestStream, and it matches the UTF-8 byte count,
        ' not the character count.
        req.ContentLength = byteData.Length

        ' Stick it in the stream
        Dim resp As WebResponse = Nothing
        Try
            ' Add the data to the request stream
            Dim postStream As Stream = req.GetRequestStream()
            postStream.Write(byteData, 0, byteData.Length)
            postStream.Close()

            ' Makes call to internet
            resp = req.GetResponse()
            Console.WriteLine((CType(resp, HttpWebResponse)).StatusDescription)
            postStream = resp.GetResponseStream()

            Dim reader As New StreamReader(postStream)

            Dim strData As String = reader.ReadToEnd()

            Dim jobs As Object

            Dim badgePrinter As New myPrinter

            ' An empty body means no jobs this cycle, so the status text written by the tick
            ' handler is left as it is.
            If strData = "" Then
            Else
                tbStatus.Text = "Print Jobs found for Printer " & My.Settings.Printer & vbNewLine
                ' Without a target type the JSON array comes back as a JArray, and the late-bound
                ' indexing below depends on that; index i advances in step with the loop.
                jobs = Newtonsoft.Json.JsonConvert.DeserializeObject(strData)
                Dim i As Integer = 0
                For Each r In jobs
                    tbStatus.AppendText("Printing " & jobs(i)("name") & vbNewLine)
                    ' Each job needs the keys sn, name, company, extra1 and extra2. Printing is
                    ' synchronous on the UI thread, so the form does not respond until every job
                    ' has spooled.
                    badgePrinter.prt(jobs(i)("sn"), jobs(i)("name"), jobs(i)("company"), jobs(i)("extra1"), jobs(i)("extra2"))
                    i = i + 1
                Next
                tbStatus.AppendText("Print Jobs done." & vbNewLine & "Checking for Print Jobs..." & vbNewLine)
            End If

            reader.Close()
            postStream.Close()
            resp.Close()

        Catch ex As Exception
            ' Connection failures, non-success HTTP status (GetResponse throws for these) and
            ' malformed JSON all land here; the timer stays enabled, so the next tick retries.
            tbStatus.AppendText("Server Uncontactable with message: " & ex.Message & vbNewLine)
            tbStatus.AppendText("Waiting for next cycle..." & vbNewLine)

        Finally
            ' Releases the response on the failure path too, where the explicit Close above was
            ' skipped.
            If resp IsNot Nothing Then resp.Close()
        End Try


        Return True
    End Function

    Private Sub timerMain_Tick(sender As System.Object, e As System.EventArgs) Handles timerMain.Tick
        ' Replacing rather than appending keeps only the latest cycle in the box.
        tbStatus.Text = "Looking for Print Jobs at " & Now() & vbNewLine
        RunMe()
    End Sub

    Private Sub frmMain_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' A new PrinterSettings starts out pointing at the system default printer.
        printer = New System.Drawing.Printing.PrinterSettings().PrinterName
    End Sub

    Private Sub btnStart_Click(sender As System.Object, e As System.EventArgs) Handles btnStart.Click
        ' Toggles polling. Settings stay locked while polling runs so they cannot change between
        ' cycles.
        If Me.timerMain.Enabled = False Then
            Me.timerMain.Enabled = True
            btnSettings.Enabled = False
            btnStart.Text = "Stop Printing"
            tbStatus.Text = "Application Started..." & vbNewLine & "Checking for Print Jobs..."
            ' Puts the caret at the end of the text.
            tbStatus.SelectionStart = tbStatus.Text.Length
        Else
            Me.timerMain.Enabled = False
            btnSettings.Enabled = True
            btnStart.Text = "Start Printing"
            tbStatus.AppendText(vbNewLine & "Application Stopped." & vbNewLine)
        End If
    End Sub

    Private Sub btnSettings_Click(sender As System.Object, e As System.EventArgs) Handles btnSettings.Click
        frmSettings.ShowDialog()
    End Sub
End Class
