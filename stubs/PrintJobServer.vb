' Stand-in for the print-job server. Usage: PrintJobServer PORT JOBS-FILE
' JOBS-FILE holds the queue, a JSON array of jobs: printer, sn, name, company, extra1, extra2.
' Each request is answered with the queued jobs of the printer named in the query's "printer"
' parameter, which leave the queue; with none queued for it the answer is empty.
Imports System.IO
Imports System.Net
Imports System.Text
Imports Newtonsoft.Json.Linq

Public Module PrintJobServer

    Public Sub Main(args As String())
        Dim listener As New HttpListener
        listener.Prefixes.Add("http://*:" & args(0) & "/")
        listener.Start()
        Console.WriteLine("Print-job server stand-in listening on port " & args(0))
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            Dim answer As Byte() = Encoding.UTF8.GetBytes(TakeJobs(args(1), context.Request.QueryString("printer")))
            context.Response.ContentLength64 = answer.Length
            context.Response.OutputStream.Write(answer, 0, answer.Length)
            context.Response.Close()
        Loop
    End Sub

    ' Takes the printer's jobs out of the queue and gives them with the fields that the client reads.
    Private Function TakeJobs(jobsFile As String, printer As String) As String
        Dim queue As JArray = JArray.Parse(File.ReadAllText(jobsFile))
        Dim jobs As New JArray
        For Each job As JToken In queue.ToList()
            If job.Value(Of String)("printer") = printer Then
                job.Remove()
                jobs.Add(New JObject(From field In {"sn", "name", "company", "extra1", "extra2"} Select New JProperty(field, job(field))))
            End If
        Next
        If jobs.Count = 0 Then Return ""
        File.WriteAllText(jobsFile, queue.ToString())
        Return jobs.ToString()
    End Function
End Module
