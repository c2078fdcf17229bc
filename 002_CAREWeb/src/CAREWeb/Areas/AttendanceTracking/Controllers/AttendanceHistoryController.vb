' Serves the attendance history screens: a search page in a range view or a daily view, the detail
' grid it loads, lookups that fill in child, provider and classroom fields, and deletion of
' attendance. OnActionExecuting runs before each action. It builds the shared data repository and,
' over that repository's entities, the attendance repository, both for the signed-in user. It also
' registers the search rules and passes their client-side form to the view. Actions then read
' those two repositories, and ShowDetail and ShowDetail_Daily both render the same _Detail
' partial, padded with lookup lists and the user's rights. CriteriaValidator holds the rule list
' and checks form data against every rule.
Imports System
Imports System.Collections.Generic
Imports System.Globalization
Imports System.Linq
Imports System.Web
Imports System.Web.Mvc
Imports CAREData

Namespace CAREWeb.Areas.AttendanceTracking.Controllers
    Public Class AttendanceHistoryController
        Inherits SecureController

        ''' <summary>
        ''' Both repositories are created per request in OnActionExecuting, so actions can use them
        ''' only after that hook has run; the attendance repository works over the first one's
        ''' entity context.
        ''' </summary>
        Private _CAREDataRepository As CAREDataRepository
        Private _AttRepository As AttendanceHistoryRepository

        ''' <summary>
        ''' Its rule list is filled in OnActionExecuting and grows again in DeleteDateCriteria; the
        ''' views receive only the client-side form of the rules.
        ''' </summary>
        Public Validator As New CriteriaValidator

        Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)

            _CAREDataRepository = New CAREDataRepository(_CAREContext, Me.User.Identity.Name)
            _AttRepository = New AttendanceHistoryRepository(_CAREDataRepository.Entities, Me.User.Identity.Name)
            SetPrimaryRepository(_AttRepository)

            ' Rule names match the search form's field names; StartDate and StopDate each get a
            ' date rule, a not-empty rule and a shared range rule, so a stop date before the start
            ' date fails.
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNotEmptyListItem("ProviderID", "You must select a provider."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateInteger("ChildID", "A valid child ID is required."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("AttendanceDate", "A valid date is required."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("StartDate", "A valid start date is required."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("StopDate", "A valid stop date is required."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDateRange("StartDate", "StopDate", "The stop date must be on or after the start date."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNotEmpty("StartDate", "You must enter a start date."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNotEmpty("StopDate", "You must enter a stop date."))
            ViewData("ClientSideValidations") = Validator.ClientSideValidations
            ViewData("UserAgent") = Request.Headers("User-Agent")
        End Sub


        Function Index(AttendanceView As Integer) As ActionResult


            ' The default range is the whole previous month. The first of the current month is
            ' built, then a month is subtracted for the start and a day for the stop. Any day in
            ' March gives the first to the last of February, and a January date rolls back to
            ' December of the prior year.
            Dim CurrentDate As DateTime = DateTime.Now()
            Dim PrevMonthLastDate As DateTime = New DateTime(CurrentDate.Year, CurrentDate.Month, 1)
            ViewData("StartDate") = DateAdd(DateInterval.Month, -1, PrevMonthLastDate)
            ViewData("StopDate") = DateAdd(DateInterval.Day, -1, PrevMonthLastDate)
            'view 2 = daily
            ViewData("View") = AttendanceView

            ViewData("AccountClosingDate") = _AttRepository.AccountingClosingDateOption.ToString("d")

            ' View 2 selects the daily form's custom properties; any other number falls to the
            ' range form.
            If AttendanceView = 2 Then

                CustomPropertyObjectName = "AttendanceHistoryForm_Daily"

            Else

                CustomPropertyObjectName = "AttendanceHistoryForm"

            End If
            Return View()

        End Function


        Function DeleteDateCriteria() As ActionResult

            ' These rules are added on top of the ones OnActionExecuting has already registered,
            ' so the client-side validations sent to this view cover both sets.
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("CriteriaStartDate", "A valid start date is required."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDate("CriteriaStopDate", "A valid stop date is required."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateDateRange("CriteriaStartDate", "CriteriaStopDate", "The stop date must be on or after the start date."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNotEmpty("CriteriaStartDate", "You must enter a start date."))
            Validator.Validations.Add(New CAREData.ModelValidation.Validations.ValidateNotEmpty("CriteriaStopDate", "You must enter a stop date."))

            ViewData("ClientSideValidations") = Validator.ClientSideValidations()

            ViewData("AccountClosingDate") = _AttRepository.AccountingClosingDateOption.ToString("d")

            Return View()


        End Function

        <AcceptVerbs(HttpVerbs.Get)>
        Function ShowDetail(ByVal childID As Integer?, providerID As Integer?, startDate As Date?, stopDate As Date?) As ActionResult


            Dim NumberOfFamiliesLockedBy8501 As Integer
            ' Only whether the 8501 queue repository lists any entry for this child and stop date
            ' matters; the view gets a 1 or 0 flag, not the count.
            NumberOfFamiliesLockedBy8501 = _CAREDataRepository._8501QueueRepository().ListByChildAttendance(childID, stopDate).Count

            ViewData("HasFamilyLockedBy8501") = If(NumberOfFamiliesLockedBy8501 > 0, 1, 0)

            Dim ahdList As List(Of AttendanceHistoryDisplay) = _AttRepository.ReturnDetail(childID, providerID, startDate, stopDate).ToList()


            ' Each lookup list starts with a placeholder ahead of the repository's rows, so the
            ' grid's drop-downs offer a not-absent or blank first choice. For absence types this
            ' is ID 0, named Not Absent and marked excused; the other lists get an empty name.
            Dim absenceTypes As New List(Of AbsenceType)
            absenceTypes.Add(New AbsenceType With {
                                          .ID = 0,
                                          .Name = "Not Absent",
                                          .Excused = True
                             })
            absenceTypes.AddRange(_AttRepository.AbsenceTypes())
            ViewData("AbsenceTypes") = absenceTypes

            Dim careTimes As New List(Of CareTime)
            careTimes.Add(New CareTime With {.Name = ""})
            careTimes.AddRange(_AttRepository.CareTimes)
            ViewData("CareTimes") = careTimes

            Dim programs As New List(Of Program)
            programs.Add(New Program With {.Name = ""})
            programs.AddRange(_AttRepository.Programs)
            ViewData("Programs") = programs

            Dim classrooms As New List(Of Classroom)
            classrooms.Add(New Classroom With {.Name = ""})
            ' Classrooms are limited to the requested provider.
            classrooms.AddRange(_AttRepository.Classrooms(providerID))
            ViewData("Classrooms") = classrooms
            ' The ids go through Utilities.DefaultIfEmpty with 0 as the fallback; the last
            ' argument is 0 here and 1 in ShowDetail_Daily and DeleteDaily.
            Dim srSecurity As SecurityRight = _AttRepository.ReturnSecurityRights(Utilities.DefaultIfEmpty(childID, 0), Utilities.DefaultIfEmpty(providerID, 0), 0)

            ViewData("SecurityRights") = srSecurity
            ' The view gets -1 when deletion is allowed and 0 otherwise.
            ViewData("HasDeleteRights") = If(srSecurity.CanDelete = True, -1, 0)

            Return View("_Detail", ahdList)

        End Function

        Function ShowDetail_Daily(ByVal ChildID As Integer?, ProviderID As Integer?, ClassroomID As Integer?, AttendanceDate As Date?) As ActionResult

            Dim ahdList As List(Of AttendanceHistoryDisplay)
            ahdList = _AttRepository.ReturnDetail_Daily(ChildID, ProviderID, ClassroomID, AttendanceDate)
            ' Daily rows are ordered by child last name, then first name; the range detail keeps
            ' the repository's order.
            ahdList = ahdList.OrderBy(Function(e) e.Attendance._ChildLastName).ThenBy(Function(e) e.Attendance._ChildFirstName).ToList()


            Dim absenceTypes As New List(Of AbsenceType)
            absenceTypes.Add(New AbsenceType With {
                                          .ID = 0,
                                          .Name = "Not Absent",
                                          .Excused = True
                             })
            absenceTypes.AddRange(_AttRepository.AbsenceTypes())
            ViewData("AbsenceTypes") = absenceTypes

            Dim careTimes As New List(Of CareTime)
            careTimes.Add(New CareTime With {.Name = ""})
            careTimes.AddRange(_AttRepository.CareTimes)
            ViewData("CareTimes") = careTimes

            Dim programs As New List(Of Program)
            programs.Add(New Program With {.Name = ""})
            programs.AddRange(_AttRepository.Programs)
            ViewData("Programs") = programs

            Dim classrooms As New List(Of Classroom)
            classrooms.Add(New Classroom With {.Name = ""})
            classrooms.AddRange(_AttRepository.Classrooms(ProviderID))
            ViewData("Classrooms") = classrooms

            ViewData("NewLine") = False 'Used to show a new record line below the newly inserted record

            ' Marks the shared _Detail view as the daily layout, the same number Index uses for
            ' the daily search.
            ViewData("View") = 2

            Dim srSecurity As SecurityRight = _AttRepository.ReturnSecurityRights(Utilities.DefaultIfEmpty(ChildID, 0), Utilities.DefaultIfEmpty(ProviderID, 0), 1)

            ViewData("SecurityRights") = srSecurity
            ViewData("HasDeleteRights") = If(srSecurity.CanDelete = True, -1, 0)

            Return View("_Detail", ahdList)

        End Function


        <AcceptVerbs(HttpVerbs.Get)>
        Function PopulateChildName(ByVal childID As Integer?) As ContentResult

            Return Content(_AttRepository.ChildName(childID))

        End Function


        <HttpGet()>
        Function PopulateProviderName_Classroom(ByVal providerID As Integer) As JsonResult

            Dim masterCodes As IEnumerable(Of Object) = New List(Of Object)

            Dim providerName As String = _AttRepository.ProviderName(providerID)
            ' Only this provider's classrooms, projected to id and name pairs and sorted by name
            ' for the drop-down.
            masterCodes = (From e In _CAREDataRepository.Entities.Classrooms Where e.ProviderID = providerID Select New With {.id = e.ID, .name = e.Name}).OrderBy(Function(e) e.name).ToList

            ' One object, so a single GET fills both the provider name and its classroom list.
            Return Json(New With {Key .name = providerName, Key .classrooms = masterCodes}, JsonRequestBehavior.AllowGet)

        End Function


        <AcceptVerbs(HttpVerbs.Get)>
        Function PopulateProviderList(ByVal childID As Integer?, ByVal startDate As Date?, ByVal stopDate As Date?) As ContentResult
            Dim items As String = ""

            For Each provider In _AttRepository.Providers(childID, startDate, stopDate) 'Providers is created on AttendanceHistoryRepository
                ' Builds raw option tags for the client to place inside a select; names are
                ' HTML-encoded, ids are integers, and no providers yields an empty string.
                items &= "<option value=""" & provider.ID.ToString & """>" & HttpUtility.HtmlEncode(provider.Name) & "</option>"
            Next

            Return Content(items, "text/html")

        End Function


        <AcceptVerbs(HttpVerbs.Post)>
        Function Delete(ByVal childID As Integer?, ByVal providerID As Integer?,
                        ByVal startMonth As Short?, ByVal startDay As Short?, ByVal startYear As Integer?,
                        ByVal stopMonth As Short?, ByVal stopDay As Short?, ByVal stopYear As Integer?) As JsonResult

            Dim startDate As DateTime
            Dim stopDate As DateTime

            ' Dates arrive as separate parts and are parsed as month/day/year with the invariant
            ' culture. A null part becomes an empty string. Input such as 2/30/2023, or a missing
            ' day, fails parsing, and the call returns success False without touching data.
            If Not DateTime.TryParse(String.Format("{0}/{1}/{2}", startMonth.ToString, startDay.ToString, startYear.ToString), CultureInfo.InvariantCulture, DateTimeStyles.None, startDate) OrElse
               Not DateTime.TryParse(String.Format("{0}/{1}/{2}", stopMonth.ToString, stopDay.ToString, stopYear.ToString), CultureInfo.InvariantCulture, DateTimeStyles.None, stopDate) Then
                Return Json(New With {.success = False})
            End If

            ' Clears the child's attendance with this provider across the parsed range.
            _AttRepository.Clear(childID, providerID, startDate, stopDate)

            Return Json(New With {.success = True})


        End Function


        <HttpPost()>
        <ValidateAntiForgeryToken()>
        Function DeleteDaily(ByVal AttendanceID As Integer) As JsonResult

            Dim attendance = _AttRepository.Find(AttendanceID)
            ' The record is loaded first so that rights are checked against its own child and
            ' provider; a missing id or no delete right returns success False before anything is
            ' removed.
            If attendance Is Nothing OrElse Not _AttRepository.ReturnSecurityRights(attendance.ChildID, attendance.ProviderID, 1).CanDelete Then Return Json(New With {.success = False})

            _AttRepository.DeleteDaily(AttendanceID)

            Return Json(New With {.success = True}, JsonRequestBehavior.AllowGet)


        End Function

        Function ValidateLockOnFamily(ByVal ChildID As Integer?, ByVal AttendanceDate As Date?) As JsonResult

            Dim NumberOfFamiliesLockedBy8501 As Integer

            ' 1 when the queue lists any entry for the child and date, 0 otherwise, matching the
            ' HasFamilyLockedBy8501 flag from ShowDetail.
            NumberOfFamiliesLockedBy8501 = If(_CAREDataRepository._8501QueueRepository().ListByChildAttendance(ChildID, AttendanceDate).Count > 0, 1, 0)

            Return Json(New With {.result = NumberOfFamiliesLockedBy8501}, JsonRequestBehavior.AllowGet)


        End Function


        ''' <summary>
        ''' Holds the rule list that the controller fills per request.
        ''' </summary>
        Public Class CriteriaValidator
            Inherits CAREData.ModelValidation.ValidatorBase
            Implements CAREData.ModelValidation.ICustomEntityValidator(Of Object)

            Public FormData As Object

            Public Sub New()

                Me.Validations = New List(Of CAREData.ModelValidation.ValidationBase)

            End Sub


            ''' <summary>
            ''' Every rule runs even after one fails. IsValid is only ever set to False here, so the
            ''' result is its earlier value unless some rule fails.
            ''' </summary>
            Public Function Validate(ByRef FormData As Object) As Boolean Implements CAREData.ModelValidation.ICustomEntityValidator(Of Object).Validate

                Me.FormData = FormData

                For Each Val As CAREData.ModelValidation.ValidationBase In Me.Validations
                    If Not Val.Validate(Me.FormData) Then Me.IsValid = False
                Next

                Return Me.IsValid

            End Function

        End Class

    End Class

End Namespace
