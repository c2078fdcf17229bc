' Backs an MVC screen for picking families or providers, finding their contacts by criteria,
' choosing message templates and sending text messages through an HTTP SMS service. It also serves
' the specialist family-transfer lists shown on the same screen. Every action depends on
' OnActionExecuting, which builds the per-request data repository from the signed-in user's name.
' Contact searches go through the SMSUtility_lstFamilyProvider stored procedure. SendSMS turns
' "ID-Type" keys into phone numbers and posts them in one request. After a successful post,
' UpdateSMSOption and MapSMSUser record the send and the returned message IDs in the database.
Imports CAREData
Imports System.Net
Imports System.Web.Mvc
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports System.Data.Entity.Core.Objects
Imports System.Data.SqlClient
Imports System.Configuration
Imports System.Text.RegularExpressions
Imports Flurl.Http

Namespace CAREWeb.Areas.UtilitiesArea.Controllers
    Public Class SMSUtilityController
        Inherits SecureController

        ''' <summary>
        ''' Created in OnActionExecuting for each request, so it is set before any action runs; the
        ''' other repositories are taken from it.
        ''' </summary>
        Public CAREDataRepository As CAREDataRepository
        Public SpecialistRepository As SpecialistRepository
        ''' <summary>
        ''' Stays Nothing until a template action first needs it, then is taken lazily from
        ''' CAREDataRepository.
        ''' </summary>
        Public SMSTemplateRepository As SMSTemplateRepository
        ''' <summary>
        ''' Index adds its date rule to this instance before handing the client-side rules to the
        ''' view.
        ''' </summary>
        Public Validator As New CriteriaValidator
        Dim Log As log4net.ILog

#Region "Main"

        ''' <summary>
        ''' Runs before every action: it binds the repository to the current user's name, makes it
        ''' the controller's primary repository, and seeds ViewData with the browser's user agent
        ''' and an empty template list.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)
            CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
            SpecialistRepository = CAREDataRepository.SpecialistRepository
            SetPrimaryRepository(CAREDataRepository)
            ViewData("UserAgent") = Request.Headers("User-Agent")
            ViewData("Templates") = New List(Of Dropdown)

            MyBase.OnActionExecuting(filterContext)
        End Sub

        Public Function Index() As ActionResult
            ' The termination date is checked on the client through the rules this validator
            ' exposes.
            Validator.Validations.Add(New ValidateDate("FamilyTermDate", "A valid termination date is required."))
            ViewData("ClientSideValidations") = Validator.ClientSideValidations
            ' Transfer rows are cleared first so the lists loaded next start from an empty working
            ' set.
            ClearFamilyList()
            ' Type 1 is the same transfer type that ReinitializeFamilyList writes, so both fill
            ' the lists the same way.
            ViewData("UnassignedFamilies") = SpecialistRepository.SpecialistTransferFamilies(1)
            ViewData("AssignedFamilies") = SpecialistRepository.SpecialistAssignedFamilies(1)
            ViewData("FamilyPrimarySpecialist") = CAREDataRepository.FamilyPrimarySpecialist
            Dim c As New List(Of Classroom)
            ' A placeholder entry with ID 0 and an empty name is the only classroom until a
            ' provider is picked and Classrooms is called.
            c.Add(New Classroom With {.ID = 0, .Name = ""})
            ViewData("Classrooms") = c
            Return View()
        End Function

        ''' <summary>
        ''' ObjectTypeID 0 means families and any other value means providers; the same rule decides
        ''' which lookups SendSMS uses.
        ''' </summary>
        Public Function Criteria(ObjectTypeID As Integer, ObjectID As Integer) As ActionResult
            ViewData("ObjectTypeID") = ObjectTypeID
            ViewData("ObjectID") = ObjectID
            ViewData("ObjectName") = If(ObjectTypeID = 0, "Family", "Provider")
            ' Passing -1 for both object type and object ID asks the procedure for the pool of
            ' contacts not tied to an object. The zeros fill provider, emergency-contact flag,
            ' program, county, language and the called-from flag.
            ViewData("Unassigned") = FindContacts(-1, -1, "", Nothing, 0, Nothing, "", Nothing, 0, 0, 0, 0, 0)
            ViewData("Assigned") = FindContacts(ObjectTypeID, ObjectID, "", Nothing, 0, Nothing, "", Nothing, 0, 0, 0, 0, 0)
            Return View("_Criteria")
        End Function


        ''' <summary>
        ''' Feeds the classroom dropdown after a provider is chosen.
        ''' </summary>
        <HttpGet>
        Public Function Classrooms(ByVal providerID As Integer) As ActionResult
            Dim _list As IEnumerable(Of Object) = New List(Of Object)
            Try
                ' Only active classrooms are kept, meaning Inactive is False or unset, and they
                ' are sorted by name. Each row is reduced to id/name pairs for the client.
                _list = DirectCast(CAREDataRepository, SecureRepository).Entities.Classrooms.Where(Function(e) e.ProviderID = providerID And (e.Inactive = False Or e.Inactive Is Nothing)).Select(Function(e) New With {.id = e.ID, .name = e.Name}).OrderBy(Function(e) e.name).ToList()
            Catch ex As Exception
                ' On a query error the list stays empty, so the client gets [] instead of an error
                ' response.
                ProcessSystemError(ex)
            End Try
            Return Json(_list.ToList(), JsonRequestBehavior.AllowGet)
        End Function

        Public Function Filter(ObjectTypeID As Integer, ObjectID? As Integer, Name As String, ZipCode? As Integer, ProviderID? As Integer, ProviderTypeID? As Integer, Specialist As String, Classroom As String, DivisionID? As Integer, IncludeEmergencyContacts As Short, ProgramID? As Integer, CountyID? As Integer, LanguageID As String,
                               CertStopDate? As Date, CertStartDate? As Date, Optional ByVal CalledFromUtility As Integer = 1) As JsonResult

            Dim LangString As String = Nothing
            Dim lLanguage As NativeLanguage
            ' The language code is built by putting a "0" in front of the posted value, so "1"
            ' becomes "01". If no NativeLanguage has that code, Nothing is passed and the language
            ' filter does not match on a code.
            Dim NativeLanguageString As String = "0" & LanguageID

            lLanguage = DirectCast(CAREDataRepository, SecureRepository).Entities.NativeLanguages.Where(Function(e) e.Code = NativeLanguageString).FirstOrDefault()
            If lLanguage IsNot Nothing Then
                LangString = lLanguage.Code
            End If

            ' The procedure takes ZipCode, ProviderTypeID and ProviderID in that order, which
            ' differs from this method's parameter order. The certification start date goes before
            ' the stop date, and the current user ID limits the rows.
            Dim data = DirectCast(CAREDataRepository, SecureRepository).Entities.SMSUtility_lstFamilyProvider(ObjectTypeID, ObjectID, Name, ZipCode, ProviderTypeID, ProviderID, Specialist, Classroom, DivisionID, IncludeEmergencyContacts, ProgramID, CountyID, LangString, CertStartDate, CertStopDate, DirectCast(CAREDataRepository, SecureRepository).UserID, CalledFromUtility).ToList()

            ' Results go under "unassigned", the list the client chooses recipients from.
            Return Json(New With {.unassigned = data}, JsonRequestBehavior.AllowGet)
        End Function

        ''' <summary>
        ''' Uses the same procedure as Filter, but with an empty classroom and no certification
        ''' dates. It returns a typed list for server-side views instead of JSON.
        ''' </summary>
        Public Function FindContacts(ObjectTypeID As Integer, ObjectID? As Integer, Name As String, ZipCode? As Integer, ProviderID? As Integer, ProviderTypeID? As Integer, Specialist As String, DivisionID? As Integer, IncludeEmergencyContacts As Short, ProgramID? As Integer, CountyID? As Integer, LanguageID? As Integer, CalledFromUtility? As Integer) As List(Of CAREData.SMSUtility_lstFamilyProvider_Result)
            Return DirectCast(CAREDataRepository, SecureRepository).Entities.SMSUtility_lstFamilyProvider(ObjectTypeID, ObjectID, Name, ZipCode, ProviderTypeID, ProviderID, Specialist, "", DivisionID, IncludeEmergencyContacts, ProgramID, CountyID, LanguageID, Nothing, Nothing,
                               DirectCast(CAREDataRepository, SecureRepository).UserID, CalledFromUtility).ToList()
        End Function

        Public Function ClearFamilyList() As Boolean
            Return SpecialistRepository.clearFamilyList()
        End Function
        ''' <summary>
        ''' Rebuilds the transfer working set for a specialist in three steps: clear, insert type-1
        ''' transfer rows for the term option and date, then read both lists back.
        ''' </summary>
        Public Function ReinitializeFamilyList(SpecialistID As Integer, TermOption? As Integer, TermDate? As Date) As JsonResult
            ClearFamilyList()
            SetFamilyList(SpecialistID, TermOption, TermDate, 1)
            Dim assignedfamilies As List(Of SpecialistFamilies) = SpecialistRepository.SpecialistTransferFamilies(1)
            Dim unassignedfamilies As List(Of SpecialistFamilies) = SpecialistRepository.SpecialistAssignedFamilies(1)
            ' The JSON keys follow the repository methods, not the local names: "assigned" holds
            ' SpecialistAssignedFamilies and "unassigned" holds SpecialistTransferFamilies. This
            ' matches how Index fills its two lists.
            Return Json(New With {.assigned = unassignedfamilies, .unassigned = assignedfamilies}, JsonRequestBehavior.AllowGet)
        End Function
        Public Function SetFamilyList(SpecialistID As Integer, TermOption? As Integer, TermDate? As Date, TypeID? As Integer) As Boolean
            Return SpecialistRepository.insertSpecialistTransfer(SpecialistID, TermOption, TermDate, TypeID)
        End Function
        ''' <summary>
        ''' A status of 0 returns inactive specialists, 1 returns active ones, and any other value
        ''' returns all of them. Names read "LastName FirstName" and are sorted on that text.
        ''' </summary>
        Function Specailist(status As Integer) As JsonResult
            Dim _list As IEnumerable(Of Object) = New List(Of Object)
            Select Case status
                Case 0
                    _list = DirectCast(CAREDataRepository, SecureRepository).Entities.Specialists.Where(Function(e) e.Active = False).Select(Function(e) New With {.id = e.ID, .name = String.Concat(e.LastName, " ", e.FirstName)}).OrderBy(Function(e) e.name).ToList()
                Case 1
                    _list = DirectCast(CAREDataRepository, SecureRepository).Entities.Specialists.Where(Function(e) e.Active = True).Select(Function(e) New With {.id = e.ID, .name = String.Concat(e.LastName, " ", e.FirstName)}).OrderBy(Function(e) e.name).ToList()
                Case Else
                    _list = DirectCast(CAREDataRepository, SecureRepository).Entities.Specialists.Select(Function(e) New With {.id = e.ID, .name = String.Concat(e.LastName, " ", e.FirstName)}).OrderBy(Function(e) e.name).ToList()
            End Select

            Return Json(New With {.specialist = _list.ToList()}, JsonRequestBehavior.AllowGet)

        End Function


#End Region

#Region "SMS"

        ''' <summary>
        ''' Returns the templates for an object both as the full records and as an ID-to-label map
        ''' for a dropdown.
        ''' </summary>
        Public Function RequerySMSTemplates(ObjectTypeID As Integer, ObjectID? As Integer) As JsonResult

            If SMSTemplateRepository Is Nothing Then SMSTemplateRepository = CAREDataRepository.SMSTemplateRepository
            Dim templates As List(Of CAREData.SMSTemplate) = SMSTemplateRepository.ListByCategory(ObjectTypeID, ObjectID)
            ' Sorting on the Spanish field groups templates by language before they are listed.
            Dim orderedTemplates As List(Of CAREData.SMSTemplate) = templates.OrderBy(Function(e) e.Spanish).ToList()
            Dim dict As New Dictionary(Of String, String)
            For Each template As CAREData.SMSTemplate In orderedTemplates
                ' The key is the template ID and the label is "TemplateType | Text". A repeated ID
                ' would make Dictionary.Add throw.
                dict.Add(template.ID, template.TemplateType + " | " + template.Text)
            Next

            Return Json(New With {.docs = dict, .template = orderedTemplates}, JsonRequestBehavior.AllowGet)

        End Function

        ''' <summary>
        ''' Works like RequerySMSTemplates, but chooses templates by language instead of by object.
        ''' </summary>
        Public Function RequerySMSTemplatesByLanguage(ObjectTypeID As Integer, LanguageID As Integer) As JsonResult

            If SMSTemplateRepository Is Nothing Then SMSTemplateRepository = CAREDataRepository.SMSTemplateRepository
            Dim templates As List(Of CAREData.SMSTemplate) = SMSTemplateRepository.ListByLanguage(ObjectTypeID, LanguageID)
            Dim orderedTemplates As List(Of CAREData.SMSTemplate) = templates.OrderBy(Function(e) e.Spanish).ToList()
            Dim dict As New Dictionary(Of String, String)
            For Each template As CAREData.SMSTemplate In orderedTemplates
                dict.Add(template.ID, template.TemplateType + " | " + template.Text)
            Next

            Return Json(New With {.docs = dict, .template = orderedTemplates}, JsonRequestBehavior.AllowGet)

        End Function

        ''' <summary>
        ''' Records a completed send by calling supdSMSSend with the object type, the
        ''' comma-separated owner IDs, the message text and the current user.
        ''' </summary>
        Public Sub UpdateSMSOption(ObjectTypeID As Short, IDs As String, Message As String)

            Dim DatabaseUtilities As New DatabaseUtilities
            Dim params As New List(Of System.Data.SqlClient.SqlParameter)
            params.Add(New SqlParameter("@criObjectTypeID", ObjectTypeID))
            ' A trailing comma is always added, so the list handed to the procedure ends with a
            ' delimiter.
            params.Add(New SqlParameter("@criContactIDs", IDs & ","))
            params.Add(New SqlParameter("@criMessage", Message))
            params.Add(New SqlParameter("@criUserID", DirectCast(CAREDataRepository, SecureRepository).UserID))
            DatabaseUtilities.ExecuteProcedure("supdSMSSend", DirectCast(CAREDataRepository, SecureRepository).UserID, False, params.ToArray)

        End Sub

        ''' <summary>
        ''' Links one message ID returned by the SMS service to the current user through
        ''' sinsSMSUserLog.
        ''' </summary>
        Public Sub MapSMSUser(MessageID As String)

            Dim DatabaseUtilities As New DatabaseUtilities
            Dim params As New List(Of System.Data.SqlClient.SqlParameter)
            params.Add(New SqlParameter("@criMessageID", MessageID))
            params.Add(New SqlParameter("@criUserID", DirectCast(CAREDataRepository, SecureRepository).UserID))
            DatabaseUtilities.ExecuteProcedure("sinsSMSUserLog", params.ToArray)

        End Sub

        ''' <summary>
        ''' Untyped fields that hold the send details between the HTTP post and the database update
        ''' in SendSMS.
        ''' </summary>
        Dim gObjectIDs, gObjectTypeID, gMessage
        ''' <summary>
        ''' Each entry in IDs has the form "ContactID-ContactType", and entries are separated by
        ''' commas. Only numbers that pass the pattern become destinations, and all of them go in a
        ''' single message. An entry without a "-" makes the indexing into contactArray throw.
        ''' </summary>
        Public Async Function SendSMS(ObjectTypeID As Short, IDs As String, Message As String) As Task(Of JsonResult)

            Dim MessageBody As String = Message
            Dim phoneNumberList As New List(Of Object)
            Dim mobilenumber As String
            Dim objcontact As Object
            ' Accepts an optional leading 0 or 1, an area code starting 2-9 with or without
            ' parentheses, then 3 and 4 digits, each group optionally separated by space, dash or
            ' dot.
            Dim phoneNumberRegex As String = "^[01]?[- .]?(\([2-9]\d{2}\)|[2-9]\d{2})[- .]?\d{3}[- .]?\d{4}$"
            Dim Log As log4net.ILog = log4net.LogManager.GetLogger(System.Reflection.MethodBase.GetCurrentMethod().DeclaringType)
            Dim MessageIDs As String
            Dim Messages As New List(Of Message)
            Dim MessageArray() As String = IDs.Split({","c}, StringSplitOptions.RemoveEmptyEntries)
            For Each item As String In MessageArray
                mobilenumber = ""
                If ObjectTypeID = 0 Then
                    Dim contactArray() As String = item.Split("-")
                    Dim ContactType As String = contactArray(1)
                    Dim ContactID As String = contactArray(0)
                    ' Family contact types: "01" is a child's emergency contact, "02" and "03" are
                    ' the family's primary and secondary cell phones, and anything else is a
                    ' family contact record.
                    If ContactType = "01" Then
                        objcontact = Me.CAREDataRepository.ChildEmergencyContactRepository(0).Find(ContactID)
                        ' The owning family's ID is added as soon as the record is found, even if
                        ' its number is later rejected. A family reached through several contacts
                        ' is listed once per contact.
                        If objcontact IsNot Nothing Then MessageIDs += objcontact.Child.FamilyID.ToString & ","
                    ElseIf ContactType = "02" Or ContactType = "03" Then
                        objcontact = Me.CAREDataRepository.FamilyRepository(0).Find(ContactID)
                        If objcontact IsNot Nothing Then MessageIDs += objcontact.ID.ToString & ","
                    Else
                        objcontact = Me.CAREDataRepository.FamilyContactRepository(0).Find(ContactID)
                        If objcontact IsNot Nothing Then MessageIDs += objcontact.FamilyID.ToString & ","
                    End If
                    If Not objcontact Is Nothing Then
                        If ContactType = "01" Then
                            mobilenumber = objcontact.CellPhoneNumber
                        ElseIf ContactType = "02" Then
                            mobilenumber = objcontact.PrimaryCellPhone
                        ElseIf ContactType = "03" Then
                            mobilenumber = objcontact.SecondaryCellPhone
                        Else
                            ' For contact records, the number is read from the detail field.
                            mobilenumber = objcontact.detail
                        End If
                        If Not mobilenumber Is Nothing Then
                            If Regex.IsMatch(mobilenumber, phoneNumberRegex) Then
                                ' Normalizes to 1 plus ten digits. For "1-212-555-0100", the
                                ' leading 1 and every non-digit are removed, giving "2125550100",
                                ' and the result is "12125550100".
                                phoneNumberList.Add(New With {.[to] = "1" & Regex.Replace(mobilenumber, "^[01]|[^\d]", "")})
                            End If
                        End If
                    End If
                Else
                    Dim contactArray() As String = item.Split("-")
                    Dim ContactType As String = contactArray(1)
                    Dim ContactID As String = contactArray(0)
                    ' Provider contact types: "02" is the provider's own cell phone, and anything
                    ' else is a provider contact record.
                    If ContactType = "02" Then
                        objcontact = Me.CAREDataRepository.ProviderRepository(0).Find(ContactID)
                        If objcontact IsNot Nothing Then MessageIDs += objcontact.ID.ToString & ","
                    Else
                        objcontact = Me.CAREDataRepository.providerContactRepository(0).Find(ContactID)
                        If objcontact IsNot Nothing Then MessageIDs += objcontact.ProviderID.ToString & ","
                    End If
                    If Not objcontact Is Nothing Then
                        If ContactType = "02" Then
                            mobilenumber = objcontact.CellPhone
                        Else
                            mobilenumber = objcontact.detail
                        End If
                        If Not mobilenumber Is Nothing Then
                            If Regex.IsMatch(mobilenumber, phoneNumberRegex) Then
                                phoneNumberList.Add(New With {.[to] = "1" & Regex.Replace(mobilenumber, "^[01]|[^\d]", "")})
                            End If
                        End If
                    End If
                End If
            Next
            Dim apiKey As String = ConfigurationManager.AppSettings.Get("SMSAPIKey").ToString()
            Dim smsFromMobile As String = ConfigurationManager.AppSettings.Get("SMSFromContact").ToString
            Dim SMSLiveReportBaseAddress As String = ConfigurationManager.AppSettings.Get("SMSLiveReportBaseAddress").ToString
            ' The status callback points at SMSReceiveUtility/SendStatus under this site's host
            ' and application root, so delivery reports come back to this application.
            Dim MessageStatusNotificationAddress As String = String.Concat(Me.Request.Url.GetLeftPart(UriPartial.Authority), Me.Url.Content("~"), "Utilities/SMSReceiveUtility/SendStatus")
            ' One message carries every collected destination, so all recipients get the same text
            ' in a single request. The list can be empty if no number matched the pattern.
            Messages.Add(New Message With {.from = smsFromMobile,
                    .destinations = phoneNumberList,
                   .[text] = MessageBody,
                    .notifyUrl = MessageStatusNotificationAddress,
                   .notifyContentType = "application/json"})

            Dim MessageObject = New With {.messages = Messages}
            gObjectTypeID = ObjectTypeID
            gObjectIDs = MessageIDs
            gMessage = Message
            Dim MessageError As String = ""
            Dim MessageSuccess As Integer = 1

            Try
                ' Posts the JSON body to the configured address with an "App <key>" authorization
                ' header and reads the reply as text.
                Dim lResult As String = Await SMSLiveReportBaseAddress.WithHeader("authorization", "App " & apiKey).PostJsonAsync(MessageObject).ReceiveString
                ' The send is recorded only after the post returns; a failed post skips the
                ' database update.
                UpdateSMSOption(gObjectTypeID, gObjectIDs, gMessage)

                Dim json As Newtonsoft.Json.Linq.JToken = Newtonsoft.Json.Linq.JObject.Parse(lResult)
                Dim jsonMessage As List(Of Newtonsoft.Json.Linq.JToken) = json.SelectToken("messages").ToList
                For Each MessageToken As Newtonsoft.Json.Linq.JToken In jsonMessage
                    ' Takes the first value of the third property of each entry in the reply's
                    ' "messages" array as the message ID. This depends on the order of the
                    ' properties the service returns.
                    Dim MessageID As String = MessageToken.Children.ToList.Item(2).FirstOrDefault.ToString
                    MapSMSUser(MessageID:=MessageID)
                Next
            Catch ex As Flurl.Http.FlurlHttpException
                MessageSuccess = 0
            End Try

            ' validConfig is 1 when the post succeeded. result is -1 only if MessageError holds
            ' text, and nums echoes that text.
            Return Json(New With {.validConfig = MessageSuccess, .result = If(MessageError = "", 0, -1),
                       .objectTypeID = ObjectTypeID, .nums = MessageError},
                       JsonRequestBehavior.AllowGet)

        End Function


        ''' <summary>
        ''' Shape of the entries in the empty template list that OnActionExecuting puts in ViewData.
        ''' </summary>
        Public Class Dropdown
            Public Property ID As Byte
            Public Property Name As String
        End Class


#End Region

        ''' <summary>
        ''' Holds a list of field validations and runs them against posted form data, and also
        ''' supplies the client-side rules that Index passes to the view.
        ''' </summary>
        Public Class CriteriaValidator
            Inherits ValidatorBase
            Implements ICustomEntityValidator(Of Object)

            Public FormData As Object
            Public Sub New()
                MyBase.New()
                Me.Validations = New List(Of CAREData.ModelValidation.ValidationBase)
            End Sub
            ''' <summary>
            ''' Every validation runs, even after one fails, and any failure sets IsValid to False.
            ''' Nothing here sets it back to True. The form data is kept on the instance for the
            ''' validations to read.
            ''' </summary>
            Public Shadows Function Validate(ByRef FormData As Object) As Boolean Implements ICustomEntityValidator(Of Object).Validate
                Me.FormData = FormData

                For Each v As ValidationBase In Me.Validations
                    If v.Validate(Me.FormData) = False Then Me.IsValid = False
                Next

                Return Me.IsValid
            End Function
        End Class

    End Class
End Namespace
