' Base MVC controller that gives each request its own CAREEntities context, keeps the previous and
' current controller and action in session, and sends a user back to login when their account is
' marked logged in under another machine key. Derived controllers call SetPrimaryRepository first.
' It stores the repository, puts the user name, application title and object security rights in
' ViewData, and filters the session's report menu by the user's report rights. The validation
' helpers then collect client-side rules and server validation errors from that repository into
' ViewData for the views. The context is disposed together with the controller.
Imports System.Collections.Generic
Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREWeb.CAREWeb
Imports CAREWeb.UtilityClasses
Imports System.Linq
Imports System.Data.Entity
Imports log4net

Namespace CAREWeb
<SetSecurityRights>
Public Class SecureController
    Inherits AuthenticatedController

    ''' <summary>
    ''' Database context owned by this controller instance. It is created in the constructor,
    ''' disposed by Dispose(True), and used for the login check and for report rights.
    ''' </summary>
    Protected _CAREContext As CAREEntities
    Public PrimaryRepository As SecureRepository
    ''' <summary>
    ''' Object name passed to GetCustomProperties so SetClientSideValidations loads the
    ''' custom-property rules for the right form; set it before that call.
    ''' </summary>
    Public CustomPropertyObjectName As String

    Public ClientSideValidations As List(Of ValidationBase) = New List(Of ValidationBase)
    ''' <summary>
    ''' Grows with each ProcessValidationErrors call on the same controller instance and is never
    ''' cleared here.
    ''' </summary>
    Public ValidationErrors As List(Of ControllerValidationHelpers.ClientSideValidationError) = New List(Of ControllerValidationHelpers.ClientSideValidationError)

    ''' <summary>
    ''' Guards Dispose so the context is disposed at most once.
    ''' </summary>
    Protected disposed As Boolean = False
    Private Log As ILog = LogManager.GetLogger(GetType(SecureController))

    Public Sub New()
        MyBase.New()
        _CAREContext = New CAREEntities
    End Sub
    ''' <summary>
    ''' Runs after each action: it rotates the navigation history in session, then checks for a
    ''' concurrent login. Any exception is logged at debug level and swallowed.
    ''' </summary>
    Protected Overrides Sub OnActionExecuted(ByVal filterContext As ActionExecutedContext)

        ' GetCurrentMethod returns this method, whose declaring type is SecureController, so the
        ' logger name stays the same even in derived controllers.
        Dim method = Reflection.MethodBase.GetCurrentMethod
        Log = LogManager.GetLogger(method.DeclaringType)
        ' Order matters: the current values are copied to the Previous keys before being
        ' overwritten. After requests to A then B, the session holds Previous=A and Current=B.
        Try
            'preserve the user's previous action...
            'then replace the current action and controller
            Session("PreviousController") = Session("CurrentController")
            Session("PreviousAction") = Session("CurrentAction")

            'preserve the current controller and action
            Session("CurrentController") = filterContext.RouteData.Values("Controller")
            Session("CurrentAction") = filterContext.RouteData.Values("Action")

            MyBase.OnActionExecuted(filterContext)
            ' Runs after the navigation state is saved, so that state is already recorded if the
            ' user is redirected to the login page.
            MultipleLogins()
        Catch ex As Exception
            Log.Debug(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Appends the validator's rules. Rules added before SetClientSideValidations are lost, because
    ''' that method replaces the list.
    ''' </summary>
    Protected Sub AddValidator(validator As ValidatorBase)

        Me.ClientSideValidations.AddRange(validator.ClientSideValidations())

    End Sub
    ''' <summary>
    ''' TempData keeps the message through one redirect, so it shows on the next request.
    ''' </summary>
    Protected Sub DisplayNotice(ByRef message As String)

        TempData("notice") = message

    End Sub
    ''' <summary>
    ''' Builds the notice from the session's SYSTEM_FAILURE_NOTICE text plus detail. When the outer
    ''' message mentions an inner exception, the inner exception's message is used as the detail
    ''' instead of the wrapper text.
    ''' </summary>
    Protected Sub ProcessSystemError(ByRef exception As Exception)

        If exception.Message.Contains("inner exception") Then
            TempData("notice") = String.Format("{0} Error detail: {1}", Session("SYSTEM_FAILURE_NOTICE"), exception.InnerException.Message)
        Else
            TempData("notice") = String.Format("{0} Error detail: {1}", Session("SYSTEM_FAILURE_NOTICE"), exception.Message)
        End If

    End Sub
    'Returns information about validation errors.
    Protected Sub ProcessValidationErrors(ByRef exception As Exception, ByRef repository As SecureRepository)

        ' For each failing validator in the repository, errors are encoded for the client and
        ' appended to ValidationErrors, and the full list is then republished.
        ViewData("ErrorSummary") = exception.Message

        For Each validator In repository.Validators
            If Not validator.IsValid Then
                Me.ValidationErrors.AddRange(
                           ControllerValidationHelpers.EncodeValidationErrors(
                               validator.ValidationErrors))
            End If
        Next
        ViewData("ValidationErrors") = Me.ValidationErrors

    End Sub
    ''' <summary>
    ''' Same flow for a single validator, with the summary text supplied by the caller.
    ''' </summary>
    Protected Sub ProcessValidationErrors(ByRef errorMessage As String, ByRef validator As ValidatorBase)

        ViewData("ErrorSummary") = errorMessage

        If Not validator.IsValid Then
            Me.ValidationErrors.AddRange(
                       ControllerValidationHelpers.EncodeValidationErrors(
                           validator.ValidationErrors))
        End If
        ViewData("ValidationErrors") = Me.ValidationErrors

    End Sub
    ''' <summary>
    ''' Gathers the rules of each repository validator plus the custom-property rules for
    ''' CustomPropertyObjectName, removes duplicates and merges the result into ViewData. Requires
    ''' SetPrimaryRepository first.
    ''' </summary>
    Protected Sub SetClientSideValidations()

        Dim tempValidations = New List(Of ValidationBase)

        For Each validator In PrimaryRepository.Validators
            tempValidations.AddRange(validator.ClientSideValidations)
        Next

        ' Note: we get all the custom property validations and add them right away,
        '       but marking sure to pass False in so the Custom Property Validations object
        '       is initialized but not validated.
        '       The calling threads should follow up with a full validation on custom
        '       properties later.
        PrimaryRepository.CustomPropertiesValidations.GetCustomProperties(CustomPropertyObjectName, False)
        tempValidations.AddRange(PrimaryRepository.CustomPropertiesValidations.ClientSideValidations)

        ' Distinct uses ValidationBase's default equality, so duplicates drop only when that
        ' comparison treats them as equal. The result replaces the field's earlier contents.
        Me.ClientSideValidations = tempValidations.AsQueryable.Distinct.ToList

        ' If an earlier call already stored a list, the new rules are appended to it. The
        ' late-bound AddRange expects the stored value to be a list.
        If ViewData("ClientSideValidations") Is Nothing Then
            ViewData("ClientSideValidations") = Me.ClientSideValidations
        Else
            ViewData("ClientSideValidations").AddRange(Me.ClientSideValidations)
        End If


    End Sub
    ''' <summary>
    ''' Publishes the current ClientSideValidations, such as rules added through AddValidator, to
    ''' ViewData without loading custom-property rules. It merges with any existing list in the same
    ''' way as above.
    ''' </summary>
    Protected Sub SetClientSideValidationsExcludingCustomProp()

        Dim temp_validations = New List(Of ValidationBase)

        For Each validator In PrimaryRepository.Validators
            temp_validations.AddRange(validator.ClientSideValidations)
        Next

        If ViewData("ClientSideValidations") Is Nothing Then
            ViewData("ClientSideValidations") = Me.ClientSideValidations
        Else
            ViewData("ClientSideValidations").AddRange(Me.ClientSideValidations)
        End If


    End Sub
    ''' <summary>
    ''' Must run before the validation and report helpers, which read PrimaryRepository. If loading
    ''' security data fails, the failure is logged at debug level and the later ViewData entries
    ''' stay unset.
    ''' </summary>
    Protected Sub SetPrimaryRepository(ByRef _primaryRepository As SecureRepository)
        Me.PrimaryRepository = _primaryRepository

        ' Security object names whose rights are fetched in a single FindAllObjectRights call;
        ' only names in this list are queried.
        Dim objectNames As New List(Of String)

        Try
            objectNames.Add("FamilyForm")
            objectNames.Add("FamilyDashboardForm")
            objectNames.Add("ChildForm")
            objectNames.Add("ProviderForm")
            objectNames.Add("ScheduleForm")
            objectNames.Add("AttendanceEntryForm")
            objectNames.Add("AttendanceEntryForm_Daily")
            objectNames.Add("AttendanceEntryForm_ChildListing")
            objectNames.Add("AttendanceEntryForm_MonthAndClassroom")
            objectNames.Add("AttendanceHistoryForm")
            objectNames.Add("AttendanceHistoryForm_Daily")
            objectNames.Add("AttendanceSheetReport")
            objectNames.Add("AttendanceSheetStatusForm")
            objectNames.Add("ProviderPaymentEntryForm")
            objectNames.Add("ProviderPaymentEntry_MultipleForm")
            objectNames.Add("FixedPaymentEntryForm")
            objectNames.Add("ProviderPaymentQueueForm")
            objectNames.Add("VoucherHistoryForm")
            objectNames.Add("CheckRegisterForm")
            objectNames.Add("FamilyFeeEntryForm")
            objectNames.Add("FamilyFeeQueueForm")
            objectNames.Add("FamilyFeeHistoryForm")
            objectNames.Add("CashReceiptEntryForm")
            objectNames.Add("FormMenu")
            objectNames.Add("ReportMenu")
            objectNames.Add("UtilityMenu")
            objectNames.Add("SetupMenu")
            objectNames.Add("ProviderPaymentMenu")
            objectNames.Add("FamilyFeeMenu")
            objectNames.Add("AttendanceTrackingMenu")
            objectNames.Add("SecurityUserForm")
            objectNames.Add("SetupOptionsForm")
            objectNames.Add("SetupCustomPropertyForm")
            objectNames.Add("Utilities_ArchiveForm")
            objectNames.Add("Utilities_UpdateForm")
            objectNames.Add("TransferSpecialistForm")
            objectNames.Add("ComplianceTaskBatchForm")
            objectNames.Add("ClearPPQLockForm")
            objectNames.Add("ProgramTransferForm")
            objectNames.Add("Stage1InvoicingForm")
            objectNames.Add("SMSUtilityForm")
            objectNames.Add("Family9600QueueForm")
            objectNames.Add("8501LockQueueForm")


            ViewData("UserName") = _primaryRepository.Username

            'Create an entry in ViewData to store Application Security Object that will be shared across all views 
            ViewData("ApplicationSecurity") = PrimaryRepository.SecurityRepository.FindAllObjectRights(objectNames)
            ViewData("ApplicationTitle") = PrimaryRepository.GetApplicationTitle()
            ' Every controller that sets its repository therefore also refreshes the session's
            ' report menu.
            SetReportsSecurityRights()
        Catch ex As Exception
            Log.Debug(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Looks up the user by session Username and falls back to the authenticated identity name. VB
    ''' treats Nothing as equal to "", so a missing session value also triggers the fallback.
    ''' </summary>
    Protected Sub MultipleLogins()
        Dim logonName As String = Session("Username")
        If logonName = "" Then logonName = System.Web.HttpContext.Current.User.Identity.Name

        Dim theUser As CAREData.User = _CAREContext.Users.FirstOrDefault(Function(e) e.Logon = logonName)
        'Check to see if user is already logged in
        Session("Multiple") = ""
        If Not theUser Is Nothing Then
            ' The machine key comes from session; if there is none, the ASP.NET session ID is
            ' used.
            Dim thisMachine As String = Session("MachineKey")
            If thisMachine = "" Or thisMachine Is Nothing Then thisMachine = System.Web.HttpContext.Current.Session.SessionID
            If Not (thisMachine = "" Or thisMachine Is Nothing) Then
                ' Example: a user row with LoggedIn set and MachineKey "X", checked from a session
                ' whose key is "Y", sets Multiple to "Yes" and redirects to /Authentication/Login.
                ' A matching key, or LoggedIn False, leaves Multiple empty.
                If theUser.LoggedIn And theUser.MachineKey <> thisMachine Then
                    Session("Multiple") = "Yes"
                    Response.Redirect("/Authentication/Login")
                    ' Stops further processing of the current response after the redirect.
                    Response.End()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Narrows the session's report catalog to the reports the user may see. On first use
    ''' MenuListBuilder builds the catalog. The filtered ReportCategoryGroup list then replaces it
    ''' in session, so later calls filter the already filtered list.
    ''' </summary>
    Protected Sub SetReportsSecurityRights()
        Dim accessibleReports As New List(Of ReportCategoryGroup)
        Dim authorizedReports As New List(Of CAREData.ReportItem)
        Dim userID As Integer
        Try
            If PrimaryRepository Is Nothing Then
                Log.Debug("Primary Repository is Null")
            End If
            If PrimaryRepository.UserID = Nothing Then
                Log.Debug("Primary Repository User ID:" & PrimaryRepository.UserID)
            End If
            userID = PrimaryRepository.UserID
            ' Authorized report rows for the user, matched to catalog entries by report name.
            authorizedReports = _CAREContext.lstReport_CARENET(0, PrimaryRepository.UserID).ToList
            If Session("ReportsByCategory") Is Nothing Then
                Dim ML = New MenuListBuilder
                ML.BuildReportsList()
                Session("ReportsByCategory") = ML.ReportsByCategory
            End If
            If Not Session("ReportsByCategory") Is Nothing Then
                ' Declared As Object so the late-bound loop accepts either the MenuListBuilder
                ' output or a ReportCategoryGroup list stored by an earlier call.
                For Each category As Object In Session("ReportsByCategory")
                    Dim group As New ReportCategoryGroup
                    group.CategoryName = category.CategoryName
                    For Each report As Global.CAREWeb.UtilityClasses.ReportInfo In category.Reports
                        ' Reports with no matching row are left out. A matching row sets
                        ' ViewRights to the text "True" or "False"; for example, CanView 0 gives
                        ' "False" but the report stays in the group. ReportInfo objects are
                        ' changed in place.
                        Dim authorizedReport As CAREData.ReportItem = authorizedReports.Where(Function(item) item.Report = report.Name).FirstOrDefault
                        If Not authorizedReport Is Nothing Then
                            report.ViewRights = CStr(authorizedReport.CanView <> 0)
                            group.Reports.Add(report)
                        End If
                    Next
                    ' A category is kept even when none of its reports is authorized, as an empty
                    ' group.
                    accessibleReports.Add(group)
                Next
                If accessibleReports Is Nothing Then
                    Log.Debug("SetReportsSecurityRights - AccesibleReports null for user ID " + userID.ToString)
                End If
                If Not accessibleReports Is Nothing Then
                    Session("ReportsByCategory") = accessibleReports
                End If
            End If
            If Session("ReportsByCategory") Is Nothing Then
                Log.Debug("SetReportsSecurityRights - Session ReportsByCategory null for user ID " + userID.ToString)
            End If

        Catch ex As Exception
            ' Errors are logged with their stack trace and swallowed. The session entry keeps
            ' whatever value it held at that point.
            Log.Error(ex.Message + " " + ex.StackTrace.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Reads from PrimaryRepository, so SetPrimaryRepository must run first.
    ''' </summary>
    Protected Function GetUserID() As Integer
        Return PrimaryRepository.UserID
    End Function
    <HttpGet>
    Public Function ViewUpdateActivity(lngID As Long?) As ActionResult
        Dim activity As CAREData.ViewActivityItem = PrimaryRepository.ViewUpdateActivity(lngID.Value)
        Return View("_ViewUpdateActivity", activity)
    End Function
    ''' <summary>
    ''' Disposes the owned context only on an explicit dispose, not during finalization, then lets
    ''' the base controller release its resources. The flag turns repeated calls into no-ops.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)

        ' Check to see if Dispose has already been called. 
        If Not Me.disposed Then
            ' If disposing equals true, dispose all managed 
            ' and unmanaged resources. 
            If disposing Then
                ' Dispose managed resources.
                _CAREContext.Dispose()
            End If
            MyBase.Dispose(disposing)
        End If
        disposed = True
    End Sub
    ''' <summary>
    ''' Public entry point. It disposes managed resources and suppresses finalization because
    ''' cleanup has already run.
    ''' </summary>
    Public Overloads Sub Dispose()
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
End Class
End Namespace
