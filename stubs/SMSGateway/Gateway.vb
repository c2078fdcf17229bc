' Stand-in for the SMS gateway service that SMSUtilityController.SendSMS posts to (appSetting SMSLiveReportBaseAddress).
' No such service can be reached here. This one listens on the address given as its argument (tools/start.sh runs it
' on 127.0.0.1), takes a POST of {"messages":[{"from","destinations":[{"to"}],"text","notifyUrl",...}]}, keeps each
' destination's message, answers {"bulkId","messages":[{"to","status","messageId"}]} (the order SendSMS reads) and then
' posts each message's delivery report {"results":[{"messageId","to","sentAt","status","error"}]} to its notifyUrl.
' A GET answers the kept messages with their last reported status as JSON.
Module Gateway

    Private ReadOnly Kept As New List(Of JObject)
    Private ReadOnly Http As New System.Net.Http.HttpClient

    Sub Main(args As String())
        Dim listener As New HttpListener
        listener.Prefixes.Add(args(0))
        listener.Start()
        Console.WriteLine("SMS gateway stand-in on " & args(0))
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            Try
                Answer(context)
            Catch ex As Exception
                Console.WriteLine(ex.ToString())
                context.Response.StatusCode = HttpStatusCode.BadRequest
                context.Response.Close()
            End Try
        Loop
    End Sub

    Private Sub Answer(context As HttpListenerContext)
        Dim reply As JToken
        If context.Request.HttpMethod = "POST" Then
            Dim body As JObject = JObject.Parse(New StreamReader(context.Request.InputStream).ReadToEnd())
            Dim answered As New JArray
            Dim reports As New List(Of Tuple(Of String, JObject))
            For Each message As JObject In body("messages")
                For Each destination As JObject In message("destinations")
                    Dim entry = Obj("to", destination("to"), "status", Status(1, "PENDING", "PENDING_ACCEPTED", "Message sent to next instance"),
                                    "messageId", Guid.NewGuid().ToString("N"), "from", message("from"), "text", message("text"),
                                    "sentAt", DateTime.Now.ToString("yyyy-MM-ddTHH:mm:ss"))
                    SyncLock Kept
                        Kept.Add(entry)
                    End SyncLock
                    answered.Add(Obj("to", entry("to"), "status", entry("status"), "messageId", entry("messageId")))
                    If message("notifyUrl") IsNot Nothing Then reports.Add(Tuple.Create(message("notifyUrl").ToString(), entry))
                Next
            Next
            reply = Obj("bulkId", Guid.NewGuid().ToString("N"), "messages", answered)
            Task.Run(Function() Report(reports))
        Else
            SyncLock Kept
                reply = New JArray(Kept.Select(Function(k) k.DeepClone()))
            End SyncLock
        End If
        Dim bytes = Text.Encoding.UTF8.GetBytes(reply.ToString())
        context.Response.ContentType = "application/json"
        context.Response.ContentLength64 = bytes.Length
        context.Response.OutputStream.Write(bytes, 0, bytes.Length)
        context.Response.Close()
    End Sub

    ''' <summary>The delivery reports, once the answer is out: each number is reported delivered.</summary>
    Private Async Function Report(reports As List(Of Tuple(Of String, JObject))) As Task
        Await Task.Delay(500)
        For Each r In reports
            Dim entry As JObject = r.Item2
            SyncLock Kept
                entry("status") = Status(3, "DELIVERED", "DELIVERED_TO_HANDSET", "Message delivered to handset")
            End SyncLock
            Dim result = Obj("messageId", entry("messageId"), "to", entry("to"), "sentAt", entry("sentAt"),
                             "doneAt", DateTime.Now.ToString("yyyy-MM-ddTHH:mm:ss"), "status", entry("status"),
                             "error", Obj("groupId", 0, "name", "NO_ERROR", "description", "No Error"))
            Try
                Dim content As New System.Net.Http.StringContent(Obj("results", New JArray(result)).ToString(), Text.Encoding.UTF8, "application/json")
                Await Http.PostAsync(r.Item1, content)
            Catch ex As Exception
                Console.WriteLine("report to " & r.Item1 & " failed: " & ex.Message)
            End Try
        Next
    End Function

    Private Function Status(groupId As Integer, groupName As String, name As String, description As String) As JObject
        Return Obj("groupId", groupId, "groupName", groupName, "name", name, "description", description)
    End Function

    ''' <summary>A JSON object of name/value pairs.</summary>
    Private Function Obj(ParamArray pairs As Object()) As JObject
        Dim o As New JObject
        For i = 0 To pairs.Length - 2 Step 2
            o(CStr(pairs(i))) = If(TypeOf pairs(i + 1) Is JToken, CType(pairs(i + 1), JToken).DeepClone(), JToken.FromObject(pairs(i + 1)))
        Next
        Return o
    End Function

End Module
