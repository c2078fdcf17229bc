' Receives anonymous HTTP callbacks from an SMS provider and records them through stored
' procedures. ReceiveSMS reads one inbound message from the raw JSON body. It marks the sender as
' opted out when the text contains cancel or stop, and logs the message. SendStatus walks a batch
' of delivery reports and logs each one. UpdateSMSOption and LogSMSError wrap supdSMSResponse and
' supdSMSLog, and both write to the Log field, which only the two actions assign. So they must run
' after an action has set it.
Imports Newtonsoft.Json.Linq
Imports System.IO
Imports CAREData
Imports System.Web.Mvc
Imports System.Reflection
Imports log4net

Namespace CAREWeb.Areas.UtilitiesArea.Controllers
    Public Class SMSReceiveUtilityController
        Inherits Controller
        Private Log As ILog

        <HttpPost>
        <AllowAnonymous>
        Function ReceiveSMS() As ActionResult
            Dim thisMethod As MethodBase = MethodInfo.GetCurrentMethod 'used for logging
            Log = LogManager.GetLogger(thisMethod.DeclaringType)
            Log.Info("Receive function called")
            Dim _testresult As System.IO.Stream = Request.InputStream
            'read request body text
            _testresult.Seek(0, SeekOrigin.Begin)
            Dim jsonString As String = New StreamReader(_testresult).ReadToEnd()

            Try
                Log.Info(jsonString)
                ' Only the first object in the results array is read, and its properties are
                ' picked by position: 0 sender, 1 recipient, 3 text, 5 received time, 7 callback
                ' ID. A payload with fewer than eight properties throws and lands in the catch.
                Dim lstResponseList As List(Of JToken) = JObject.Parse(jsonString).SelectToken("results").First.Children().ToList
                ' Each child is a JProperty; FirstOrDefault yields its value token, which CType
                ' turns into a string.
                Dim ContactFrom As String = CType(lstResponseList(0).FirstOrDefault(), String)
                Dim ContactTo As String = CType(lstResponseList(1).FirstOrDefault(), String)
                Dim message As String = CType(lstResponseList(3).FirstOrDefault(), String)
                Dim ReceivedDate As String = CType(lstResponseList(5).FirstOrDefault(), String) 'Date format yyyy-MM-dd'T'HH:mm:sszzzz
                Dim CallbackID As String = CType(lstResponseList(7).FirstOrDefault(), String)
                ' The match is a case-insensitive substring search, so "Please STOP" and
                ' "cancelled" both set StopSMS to True.
                If message.ToLower.IndexOf("cancel") >= 0 Or message.ToLower.IndexOf("stop") >= 0 Then
                    Log.Info("Receive Response Object: " & jsonString)
                    UpdateSMSOption(ContactFrom, message, CDate(ReceivedDate), True)
                Else
                    UpdateSMSOption(ContactFrom, message, CDate(ReceivedDate), False)
                End If
                ' Every inbound message is also logged, with status ID 3 and Sent = 0. Remove(0,
                ' 1) drops the first character of the sender number, matching what UpdateSMSOption
                ' stores.
                LogSMSError(CallbackID, ContactFrom.Remove(0, 1), CDate(ReceivedDate), message, 3, 0)

            Catch ex As Exception
                'Log and display error message
                Log.Error(ex.StackTrace.ToString)
                ' On any parse or database failure the stack trace is logged and the exception
                ' message is kept in TempData under notice.
                TempData("notice") = ex.Message
            End Try
        End Function

        ''' <summary>
        ''' Stores an inbound reply through supdSMSResponse with the message, received time, stop
        ''' flag and the sender number minus its first character. An empty ContactFrom makes Remove
        ''' throw.
        ''' </summary>
        Public Sub UpdateSMSOption(ContactFrom As String, message As String, ReceivedDate As DateTime, StopSMS As Boolean)
            Dim _databutil As New DatabaseUtilities
            Dim paramList As New List(Of SqlClient.SqlParameter)
            paramList.Add(New SqlClient.SqlParameter("@criPhoneNumber", ContactFrom.Remove(0, 1)))
            paramList.Add(New SqlClient.SqlParameter("@criMessage", message))
            paramList.Add(New SqlClient.SqlParameter("@criDateRecieved", ReceivedDate))
            paramList.Add(New SqlClient.SqlParameter("@criStopSMS", StopSMS))
            Log.Info("Receive Status Info " &
ContactFrom.Remove(0, 1).ToString & " " &
message.ToString & " " &
ReceivedDate.ToString
)
            _databutil.ExecuteProcedure("supdSMSResponse", paramList.ToArray())
        End Sub

        <HttpPost>
        <AllowAnonymous>
        Function SendStatus() As ActionResult
            Dim thisMethod As MethodBase = MethodInfo.GetCurrentMethod 'used for logging
            Log = LogManager.GetLogger(thisMethod.DeclaringType)
            Dim jsonString As String = ""
            Dim ErrorMsg As String = ""
            Dim GroupID As Object
            Dim ID As String = ""
            Dim ContactTo As String = ""
            Dim SentDate As String = ""
            Try
                Dim _DataResult As System.IO.Stream = Request.InputStream
                _DataResult.Seek(0, SeekOrigin.Begin)
                jsonString = New StreamReader(_DataResult).ReadToEnd()
                ' Unlike ReceiveSMS, this takes the whole results array, one element per delivery
                ' report, and reads each field by name rather than by position.
                Dim lstResponseListStat As List(Of JToken) = JObject.Parse(jsonString).SelectToken("results").ToList
                Log.Info(jsonString)

                For Each jtoken In lstResponseListStat
                    Dim MessageID As String = jtoken.SelectToken("messageId").ToString
                    Dim SentTo As String = jtoken.SelectToken("to").ToString
                    Dim SentAt As String = jtoken.SelectToken("sentAt").ToString

                    ' Each report must carry nested status and error objects. If either is absent,
                    ' SelectToken returns Nothing and ToString throws, so that report and all
                    ' later ones are skipped via the catch.
                    Dim lstResponseList As JToken = jtoken.SelectToken("status")
                    GroupID = lstResponseList.SelectToken("groupId").ToString
                    Dim Status As String = lstResponseList.SelectToken("name").ToString
                    Dim Description As String = lstResponseList.SelectToken("description").ToString
                    Dim lstResponseListerror As JToken = jtoken.SelectToken("error")
                    Dim Errordescription As String = lstResponseListerror.SelectToken("description").ToString
                    Dim Errorname As String = lstResponseListerror.SelectToken("name").ToString

                    ContactTo = ContactTo & SentTo.Remove(0, 1) & ","
                    ID = ID & MessageID & ","
                    SentDate = SentDate & SentAt & ","

                    ' GroupID holds a string and is compared with 3 through late-bound conversion.
                    ' For group 3 the message is the status name plus its description; for any
                    ' other group it is the status name plus the error name and description.
                    ' ErrorMsg is rebuilt for each report.
                    If GroupID <> 3 Then
                        ErrorMsg = Status & " " & Errorname & " " & Errordescription & ","
                    Else
                        ErrorMsg = Status & " " & Description & ","
                    End If
                    ' The group ID is passed as the status ID, and Sent is 1 here but 0 in
                    ' ReceiveSMS.
                    LogSMSError(MessageID, SentTo.Remove(0, 1), CDate(SentAt), ErrorMsg, GroupID, 1)

                Next

            Catch ex As Exception
                Log.Error(ex)
            End Try
        End Function

        ''' <summary>
        ''' Writes one log row through supdSMSLog; each caller trims the phone number before passing
        ''' it in.
        ''' </summary>
        Public Sub LogSMSError(ID As String, ContactTo As String, SentDate As DateTime, ErrorMsg As String, StatusID As Integer, Sent As Integer)
            Dim _databutil As New DatabaseUtilities
            Dim paramList As New List(Of SqlClient.SqlParameter)
            paramList.Add(New SqlClient.SqlParameter("@criMessageID", ID))
            paramList.Add(New SqlClient.SqlParameter("@criPhoneNumber", ContactTo))
            paramList.Add(New SqlClient.SqlParameter("@criDescription", ErrorMsg))
            paramList.Add(New SqlClient.SqlParameter("@criDateSend", SentDate))
            paramList.Add(New SqlClient.SqlParameter("@criSend", Sent))
            paramList.Add(New SqlClient.SqlParameter("@criStatusID", StatusID))
            Log.Info("SMS Error LOG Info " &
ID.ToString & " " &
ContactTo.ToString & " " &
SentDate.ToString & " " & ErrorMsg & " " &
StatusID.ToString & " " &
Sent.ToString
)
            _databutil.ExecuteProcedure("supdSMSLog", paramList.ToArray())
        End Sub

    End Class
End Namespace
