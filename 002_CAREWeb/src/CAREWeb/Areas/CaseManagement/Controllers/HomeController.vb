' Serves the case-management home area: a dashboard that searches families, children and
' providers, reminder panels, report favorites, an about page, and bulk import and export of
' records. OnActionExecuting runs before every action and builds the per-request root repository
' and preference repository, which the other methods read through the class fields. The current
' record type, search text and filter choices are kept in Session, so paging and partial-view
' requests repeat the last search. Filter choices are also saved as user preferences so they
' outlast the session. Imports read an uploaded file line by line, choose a branch from the first
' field of each line, and write through repositories or staging tables that stored procedures then
' process.
Imports System.Web
Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports CAREWeb.Helpers
Imports CAREWeb.Utilities
Imports log4net
Imports System.IO
Imports System.Reflection

Namespace CAREWeb.Areas.CaseManagement.Controllers

    ''' <summary>
    ''' Every action reads repository fields that OnActionExecuting assigns at the start of the
    ''' request, so that hook must run before any action body uses CAREDataRepository,
    ''' UserPreferencesRepository or LockRepository.
    ''' </summary>
    Public Class HomeController
        Inherits SecureController

        ''' <summary>
        ''' Root repository for the request, built from the data context and the signed-in user's
        ''' name; the other repositories are obtained from it, and its UserID is the user ID used
        ''' throughout.
        ''' </summary>
        Dim CAREDataRepository As CAREDataRepository
        ''' <summary>
        ''' Preference repository, used for dashboard filter preferences and report favorites; it
        ''' becomes the primary repository only when none was set before.
        ''' </summary>
        Dim UserPreferencesRepository As UserPreferencesRepository
        ''' <summary>
        ''' The family, reminder, child and provider repositories are created on demand by the
        ''' actions that need them, each with the argument 0, and several actions reuse one if it is
        ''' already set on this instance.
        ''' </summary>
        Dim FamilyRepository As FamilyRepository
        Dim FamilyReminderRepository As FamilyReminderRepository
        Dim ProviderReminderRepository As ProviderReminderRepository
        Dim ChildRepository As ChildRepository
        Dim ProviderRepository As ProviderRepository
        ''' <summary>
        ''' Used in this class only to release the lock named "CARE Import/Export" once an import or
        ''' an export has finished.
        ''' </summary>
        Dim LockRepository As LockRepository
        ''' <summary>
        ''' Rows per page for the three dashboard result lists; SearchFamilies also passes it to the
        ''' database query together with the page number.
        ''' </summary>
        Const pageSize As Integer = 20
        ''' <summary>
        ''' Assigned in OnActionExecuting; the Dashboard catch block writes to it.
        ''' </summary>
        Private Log As ILog
        ''' <summary>
        ''' Nested validator that runs a list of ValidationBase items against form data;
        ''' ImportExportCARERecords fills its list and reads its client-side rules.
        ''' </summary>
        Public Class CriteriaValidator
            Inherits ValidatorBase
            Implements ICustomEntityValidator(Of Object)

            ''' <summary>
            ''' Holds the form data of the latest Validate call so every validation in the list
            ''' checks the same object.
            ''' </summary>
            Public FormData As Object
            Public Sub New()
                MyBase.New()
                ' Starts with an empty validation list; callers add items, as
                ' ImportExportCARERecords does, before reading ClientSideValidations or calling
                ' Validate.
                Me.Validations = New List(Of ValidationBase)
            End Sub

            ''' <summary>
            ''' Every validation in the list is run even after one fails, so each gets the chance to
            ''' check the data; this method only ever sets IsValid to False, never back to True, so
            ''' the returned value also depends on the state IsValid had before the call.
            ''' </summary>
            Public Overloads Function Validate(ByRef FormData As Object) As Boolean Implements ICustomEntityValidator(Of Object).Validate
                Me.FormData = FormData

                For Each Validation In MyBase.Validations
                    If Not Validation.Validate(Me.FormData) Then
                        MyBase.IsValid = False
                    End If
                Next

                Return MyBase.IsValid
            End Function
        End Class

        ''' <summary>
        ''' One instance per controller; ImportExportCARERecords adds its three date rules to it
        ''' each time that action runs.
        ''' </summary>
        Private Validator As New CriteriaValidator

        ''' <summary>
        ''' Per-request setup: builds the repositories, picks a default primary repository, creates
        ''' the logger and exposes browser details to every view through ViewData.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(ByVal filterContext As ActionExecutingContext)
            Try
                ' The base hook runs before anything else here, so its setup is done before the
                ' repositories are built from _CAREContext.
                MyBase.OnActionExecuting(filterContext)

                ' The user name ties this repository, and so every query and write made through
                ' it, to the signed-in user.
                CAREDataRepository = New CAREDataRepository(_CAREContext, Me.User.Identity.Name)
                UserPreferencesRepository = CAREDataRepository.UserPreferencesRepository()
                LockRepository = CAREDataRepository.LockRepository()
                ' The preference repository is set as primary only when none is set yet; most
                ' actions later replace it with the repository for the record type they handle.
                If PrimaryRepository Is Nothing Then
                    SetPrimaryRepository(UserPreferencesRepository)
                End If
                ' Logger named after the declaring controller type, so entries from this class can
                ' be told apart.
                Log = LogManager.GetLogger(System.Reflection.MethodInfo.GetCurrentMethod.DeclaringType)

                ViewData("UserAgent") = Request.Headers("User-Agent")
                ' Browser label is the browser name, a space, then major and minor version joined
                ' by a dot; for example name X with major 11 and minor 0 gives "X 11.0".
                ViewData("BrowserName") = Request.Browser.Browser.ToString & " " & Request.Browser.MajorVersion.ToString & "." & Request.Browser.MinorVersion.ToString
            Catch ex As Exception
                Log.Error(ex.Message & " " & ex.StackTrace.ToString)
            End Try
        End Sub

        ''' <summary>
        ''' Builds the about partial: database server details, license number and expiry,
        ''' application version, agency name, the client OS guessed from the user agent, and the web
        ''' server's name and software.
        ''' </summary>
        Function About() As ActionResult
            ' First row of the SQL information query; it supplies the SQL version, server name and
            ' database name shown further down.
            Dim sqlVersionItem As SQLInformationItem = CAREDataRepository.Entities.GetSQLInformation.FirstOrDefault

            'Get client OS
            Dim uaOS As String
            Dim uaInfo As String
            uaInfo = Request.UserAgent
            ' The Server_Software server variable is shown as IISVersion.
            Dim szSW As String = Request.ServerVariables("Server_Software")

            'License Activation
            Dim LicStr As String
            ' SystemSetups works as a key/value table: rows are chosen by their Field name and
            ' Value carries the setting. The license number, the version row and the patch row are
            ' each taken as the first matching row.
            Dim LicActivationList = From n In CAREDataRepository.Entities.SystemSetups
                           Where n.Field = "LicenseNo"
                           Select n.Value
            LicStr = LicActivationList.FirstOrDefault()
            Dim LicActivationDate As Object = (From e In CAREDataRepository.Entities.SystemSetups
                           Where e.Field = "Version").FirstOrDefault
            'Get the version of application 
            Dim patchVersion As Object = (From e In CAREDataRepository.Entities.SystemSetups
                           Where e.Field = "Patch").FirstOrDefault

            ' A patch value above zero is appended to the version; for example Version 7 with
            ' Patch 2 shows "7 Patch 2", while Patch 0 shows just "7".
            If patchVersion.Value > 0 Then
                ViewData("Version") = DefaultIfEmpty(LicActivationDate.Value & " Patch " & patchVersion.Value, Nothing)
            Else
                ViewData("Version") = DefaultIfEmpty(LicActivationDate.Value, Nothing)
            End If

            'win 10 and Windows Server 2019 - 10.0 same number
            If uaInfo.IndexOf("Windows NT 10.0") > 0 Then
                uaOS = "Windows 10"
            ElseIf uaInfo.IndexOf("Windows NT 6.3") > 0 Then
                uaOS = "Windows 8.1"
            ElseIf uaInfo.IndexOf("Windows NT 6.2") > 0 Then
                uaOS = "Windows 8"
            ElseIf uaInfo.IndexOf("Windows NT 6.1") > 0 Then
                uaOS = "Windows 7"
            ElseIf uaInfo.IndexOf("Windows NT 6.0") > 0 Then
                uaOS = "Windows Vista"
            ElseIf uaInfo.IndexOf("Windows NT 5.2") > 0 Then
                uaOS = "Windows Server 2003; Windows XP x64 Edition"
            ElseIf uaInfo.IndexOf("Windows NT 5.1") > 0 Then
                uaOS = "Windows XP"
            ElseIf uaInfo.IndexOf("Windows NT 5.01") > 0 Then
                ' This test must stay before the NT 5.0 test: a string holding "Windows NT 5.01"
                ' also contains "Windows NT 5.0", so the later branch would otherwise capture it.
                ' The same first-match-wins order applies to the whole chain.
                uaOS = "Windows 2000, Service Pack 1 (SP1)"
            ElseIf uaInfo.IndexOf("Windows NT 5.0") > 0 Then
                uaOS = "Windows 2000"
            ElseIf uaInfo.IndexOf("Windows NT 4.0") > 0 Then
                uaOS = "Microsoft Windows NT 4.0"
            ElseIf uaInfo.IndexOf("Win 9x 4.90") > 0 Then
                uaOS = "Windows Millennium Edition (Windows Me)"
            ElseIf uaInfo.IndexOf("Windows 98") > 0 Then
                uaOS = "Windows 98"
            ElseIf uaInfo.IndexOf("Windows 95") > 0 Then
                uaOS = "Windows 95"
            ElseIf uaInfo.IndexOf("Windows CE") > 0 Then
                uaOS = "Windows CE"
            ElseIf uaInfo.IndexOf("Intel Mac OS X") > 0 Then
                uaOS = "Intel Mac OS X"
            Else
                ' A user agent that matches none of the tokens above gets this label.
                uaOS = "Can not determine"
            End If

            'Get License Info
            ViewData("LicenseNo") = Trim(LicStr)
            ' The VB Trim function turns a missing license number into an empty string, so
            ' ToString on the view entry succeeds before DecryptExpirationDate derives the expiry
            ' from it.
            ViewData("ExpirationDate") = DecryptExpirationDate(ViewData("LicenseNo").ToString)
            ViewData("SQLVersion") = sqlVersionItem.SQLVersion
            ViewData("ServerName") = sqlVersionItem.ServerName
            ViewData("DatabaseName") = sqlVersionItem.DataBaseName
            ' The agency name comes from the Agencies row with ID 1, or Nothing when that row does
            ' not exist.
            ViewData("AgencyName") = CAREDataRepository.Entities.Agencies.Where(Function(i) i.ID = 1).Select(Function(e) e.Name).FirstOrDefault
            ViewData("UserOS") = uaOS
            ' The machine name of the server running this code, not the database server read
            ' above.
            ViewData("WebServer") = System.Environment.MachineName
            ViewData("IISVersion") = szSW

            ' Returned as the named partial view "_About".
            Return View("_About")
        End Function

        ''' <summary>
        ''' Marks a report as a favorite by storing a preference named after the report, with Value
        ''' "true", in the Report_Favorites category, then returns the refreshed favorites partial.
        ''' </summary>
        Function AddFavorite(reportName As String) As ActionResult
            ' The preference repository is taken again from the root repository rather than
            ' relying on the field.
            UserPreferencesRepository = CAREDataRepository.UserPreferencesRepository()
            Dim UserPreference As UserPreference
            Try
                UserPreference = UserPreferencesRepository.[New]
                UserPreference.UserID = CAREDataRepository.UserID
                UserPreference.Name = reportName
                UserPreference.Value = "true"
                ' The category ID is looked up by name; if no Report_Favorites row exists,
                ' FirstOrDefault yields Nothing, reading ID throws, and the catch below takes
                ' over.
                UserPreference.CategoryID = (From e In CAREDataRepository.Entities.UserPreferenceCategories Where e.Name = "Report_Favorites").FirstOrDefault.ID

            Catch ex As ModelValidationException
                ' On any failure while building the preference, a fresh UserPreference replaces
                ' the partly filled one.
                UserPreference = New UserPreference
            Catch ex As Exception
                UserPreference = New UserPreference
            End Try

            Try
                ' Failures from Create are caught and not rethrown, so the action always goes on
                ' to return the favorites list.
                UserPreferencesRepository.Create(UserPreference)
            Catch ex As ModelValidationException
                UserPreference = New UserPreference
            Catch ex As Exception
                UserPreference = New UserPreference
            End Try

            ' The list is read again after the create, so the partial reflects what the repository
            ' now holds.
            ViewData("ReportFavorites") = UserPreferencesRepository.NameListByCategory("Report_Favorites")

            Return View("_Reports_Favorites")
        End Function

        ''' <summary>
        ''' Full dashboard page: settles the record type, page and search text, applies filter
        ''' choices, runs the search for the current record type, builds four reminder panels, and
        ''' loads security rights, favorites and filters into ViewData.
        ''' </summary>
        Function Dashboard(RecordType As String, Page As Integer?, Query As String, form As FormCollection) As ActionResult

            Try


                ' Repositories already set on this instance are reused; otherwise they are created
                ' with argument 0.
                If FamilyRepository Is Nothing Then
                    FamilyRepository = CAREDataRepository.FamilyRepository(0)
                End If

                ' The family repository is primary for the page; the search methods switch the
                ' primary repository again when they run.
                SetPrimaryRepository(FamilyRepository)

                If FamilyReminderRepository Is Nothing Then
                    FamilyReminderRepository = CAREDataRepository.FamilyReminderRepository(0)
                End If
                If ProviderReminderRepository Is Nothing Then
                    ProviderReminderRepository = CAREDataRepository.ProviderReminderRepository(0)
                End If

                ViewData("UserID") = User.Identity.Name

                ' A record type in the URL is remembered in Session, so later requests that carry
                ' none (DashboardPage, Search, paging links) reuse it.
                If RecordType <> vbNullString Then
                    Session("DashboardRecordType") = RecordType
                End If

                ' A missing page number means the first page.
                If Not Page.HasValue Then
                    Page = 1
                End If

                If Query Is Nothing Then
                    Query = ""
                End If

                ' The query arrives encoded for the URL: "--" stands for "=" and "!!" for a double
                ' quote, so City--!!Oak!! becomes City="Oak".
                Query = Query.Replace("--", "=")
                Query = Query.Replace("!!", Chr(34))

                ' With nothing remembered, the dashboard opens on families.
                If Session("DashboardRecordType") = Nothing Then
                    Session("DashboardRecordType") = "families"
                End If

                ' A non-empty URL query is stored only in the slot for the current record type;
                ' the other two remembered searches keep their values.
                If Query.Length > 0 Then

                    If Session("DashboardRecordType") = "children" Then
                        Session("ChildSearchQuery") = Query
                    End If

                    If Session("DashboardRecordType") = "families" Then
                        Session("FamilySearchQuery") = Query
                    End If

                    If Session("DashboardRecordType") = "providers" Then
                        Session("ProviderSearchQuery") = Query
                    End If
                End If

                ' Filters are settled before any search runs because the search methods read the
                ' filter flags from Session.
                SetFilterOptions(form)

                ' A posted search box overwrites its remembered query; when the form field search
                ' is "true", all three slots are overwritten, so a box that was not posted clears
                ' the remembered search for its type.
                If form("ChildSearchQuery") <> Nothing Or form("search") = "true" Then
                    Session("ChildSearchQuery") = form("ChildSearchQuery")
                End If

                If form("FamilySearchQuery") <> Nothing Or form("search") = "true" Then
                    Session("FamilySearchQuery") = form("FamilySearchQuery")
                End If

                If form("ProviderSearchQuery") <> Nothing Or form("search") = "true" Then
                    Session("ProviderSearchQuery") = form("ProviderSearchQuery")
                End If

                ' Only the current record type is searched, and its results go into the ViewData
                ' entry named after that type; the IIf calls replace a missing remembered query
                ' with an empty string.
                If Session("DashboardRecordType") = "children" Then
                    ViewData("children") = SearchChildren(IIf(Session("ChildSearchQuery") <> Nothing, Session("ChildSearchQuery"), ""), Page)
                ElseIf Session("DashboardRecordType") = "families" Then
                    ViewData("families") = SearchFamilies(IIf(Session("FamilySearchQuery") <> Nothing, Session("FamilySearchQuery"), ""), Page)
                ElseIf Session("DashboardRecordType") = "providers" Then
                    ViewData("providers") = SearchProviders(IIf(Session("ProviderSearchQuery") <> Nothing, Session("ProviderSearchQuery"), ""), Page)
                End If

                ' Four reminder panels are built, each on page 1, each naming the action that
                ' serves its later pages (Reminders, Reminders_Provider, Reminders_SMS,
                ' Reminders_Notes); the view receives them in the order added.
                Dim AllPagedReminders = New List(Of Object)

                'Family Reminders
                Dim FamilyReminders As New List(Of DashboardReminderNotification)
                ' Family reminders come from the family reminder repository; the paging arguments
                ' here match those in Reminders, so that action can serve later pages of the same
                ' panel.
                FamilyReminders.AddRange(FamilyReminderRepository.ReminderNotifications)
                Dim remindersList As New PaginatedList(Of DashboardReminderNotification)(FamilyReminders.AsQueryable(), "remindersPagedList", 1, 7, 5, "Home", "Reminders", New With {.page = -1}, False, 0)
                AllPagedReminders.Add(remindersList)

                'Provider Reminders
                Dim ProviderReminders As New List(Of DashboardProviderReminderNotification)
                ProviderReminders.AddRange(ProviderReminderRepository.ReminderNotifications)
                Dim ProvidersRemindersList As New PaginatedList(Of DashboardProviderReminderNotification)(ProviderReminders.AsQueryable, "providerRemindersPagedList", 1, 7, 5, "Home", "Reminders_Provider", New With {.page = -1}, False, 0)
                AllPagedReminders.Add(ProvidersRemindersList)

                Dim SMSReminders As New List(Of DashboardSMSReminderNotification)
                ' SMS and note reminders come directly from entity functions keyed by the current
                ' user's ID rather than from a repository.
                SMSReminders.AddRange(CAREDataRepository.Entities.SMSReminderNotifications(CAREDataRepository.UserID))
                Dim SMSRemindersList As New PaginatedList(Of DashboardSMSReminderNotification)(SMSReminders.AsQueryable, "SMSRemindersPagedList", 1, 7, 5, "Home", "Reminders_SMS", New With {.page = -1}, False, 0)
                AllPagedReminders.Add(SMSRemindersList)
                Dim NotesReminders As New List(Of Dashboard_Notification)
                NotesReminders.AddRange(CAREDataRepository.Entities.Notification(CAREDataRepository.UserID))
                Dim NotesRemindersList As New PaginatedList(Of Dashboard_Notification)(NotesReminders.AsQueryable, "NotesRemindersPagedList", 1, 7, 5, "Home", "Reminders_Notes", New With {.page = -1}, False, 0)
                AllPagedReminders.Add(NotesRemindersList)
                ViewData("PagedReminders") = AllPagedReminders

                ' Rights for the FamilyComplianceForm object are passed to the view alongside the
                ' family reminders.
                ViewData("FamilyReminderSecurityObj") = CAREDataRepository.SecurityRepository.FindObjectRights("FamilyComplianceForm")

                ViewData("ReportFavorites") = UserPreferencesRepository.NameListByCategory("Report_Favorites")
                ' Favorites go both into ViewData for this render and into Session for later
                ' requests.
                Session("ReportFavorites") = UserPreferencesRepository.NameListByCategory("Report_Favorites")

                ' Session("ReportsByCategory") must already hold an indexable value here; its
                ' first element becomes AllReports.
                Session("AllReports") = Session("ReportsByCategory")(0)
                ' Runs after SetFilterOptions, so the view sees the preferences as they were just
                ' saved.
                SetFiltersToViewData()

                Return View()

            Catch ex As Exception
                ' A failure anywhere above is logged with its stack trace and not rethrown.
                Log.Error(ex.Message + " " + ex.StackTrace.ToString)
            End Try

        End Function

        ''' <summary>
        ''' Returns only the results partial for the remembered record type, repeating the
        ''' remembered query and filters for the requested page; used by the paging links the search
        ''' methods build.
        ''' </summary>
        Function DashboardPage(RecordType As String, Page As Integer?) As ActionResult
            ViewData("UserID") = User.Identity.Name

            If RecordType <> vbNullString Then
                Session("DashboardRecordType") = RecordType
            End If

            If Not Page.HasValue Then
                Page = 1
            End If

            If Session("DashboardRecordType") = Nothing Then
                Session("DashboardRecordType") = "families"
            End If
            ' Any record type other than children or providers falls through to the family
            ' results.
            If Session("DashboardRecordType") = "children" Then
                Return View("_ChildSearchResults", SearchChildren(IIf(Session("ChildSearchQuery") <> Nothing, Session("ChildSearchQuery"), ""), Page))
            ElseIf Session("DashboardRecordType") = "providers" Then
                Return View("_ProviderSearchResults", SearchProviders(IIf(Session("ProviderSearchQuery") <> Nothing, Session("ProviderSearchQuery"), ""), Page))
            Else
                Return View("_FamilySearchResults", SearchFamilies(IIf(Session("FamilySearchQuery") <> Nothing, Session("FamilySearchQuery"), ""), Page))
            End If

        End Function

        ''' <summary>
        ''' Serves a later page of the family reminder panel; the panel name, action name and
        ''' page-size arguments match those Dashboard uses, so page links lead back here.
        ''' </summary>
        Function Reminders(page As Integer) As ActionResult

            ' A new repository is taken on each call and made primary, so validation errors are
            ' reported against it.
            FamilyReminderRepository = CAREDataRepository.FamilyReminderRepository(0)
            SetPrimaryRepository(FamilyReminderRepository)

            Dim FamilyReminders As List(Of DashboardReminderNotification)

            ' If reading reminders fails, the panel shows an empty list instead of an error.
            Try
                FamilyReminders = New List(Of DashboardReminderNotification)
                FamilyReminders.AddRange(FamilyReminderRepository.ReminderNotifications)
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, FamilyReminderRepository)
                FamilyReminders = New List(Of DashboardReminderNotification)
            Catch ex As Exception
                FamilyReminders = New List(Of DashboardReminderNotification)
            End Try

            ' The requested page replaces the 1 used by Dashboard; the other arguments, including
            ' the route values with page -1, are the same.
            Dim list As New PaginatedList(Of DashboardReminderNotification)(FamilyReminders.AsQueryable(), "remindersPagedList", page, 7, 5, "Home", "Reminders", New With {.page = -1}, False, 0)

            Return View("_RemindersPage", list)

        End Function
        ''' <summary>
        ''' Same pattern as Reminders for provider reminders, returning the _RemindersProviderPage
        ''' partial.
        ''' </summary>
        Function Reminders_Provider(page As Integer) As ActionResult

            ProviderReminderRepository = CAREDataRepository.ProviderReminderRepository(0)
            SetPrimaryRepository(ProviderReminderRepository)

            Dim ProviderReminders As List(Of DashboardProviderReminderNotification)

            Try
                ProviderReminders = New List(Of DashboardProviderReminderNotification)
                ProviderReminders.AddRange(ProviderReminderRepository.ReminderNotifications)
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, ProviderReminderRepository)
                ProviderReminders = New List(Of DashboardProviderReminderNotification)
            Catch ex As Exception
                ProviderReminders = New List(Of DashboardProviderReminderNotification)
            End Try

            Dim list As New PaginatedList(Of DashboardProviderReminderNotification)(ProviderReminders.AsQueryable(), "providerRemindersPagedList", page, 7, 5, "Home", "Reminders_Provider", New With {.page = -1}, False, 0)
            Return View("_RemindersProviderPage", list)
        End Function
        ''' <summary>
        ''' Same pattern for SMS reminders, read from the entity function for the current user's ID;
        ''' any failure yields an empty list.
        ''' </summary>
        Function Reminders_SMS(page As Integer) As ActionResult

            Dim SMSReminders As List(Of DashboardSMSReminderNotification)

            Try
                SMSReminders = New List(Of DashboardSMSReminderNotification)
                SMSReminders.AddRange(CAREDataRepository.Entities.SMSReminderNotifications(CAREDataRepository.UserID))
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, ProviderReminderRepository)
                SMSReminders = New List(Of DashboardSMSReminderNotification)
            Catch ex As Exception
                SMSReminders = New List(Of DashboardSMSReminderNotification)
            End Try

            Dim list As New PaginatedList(Of DashboardSMSReminderNotification)(SMSReminders.AsQueryable(), "SMSRemindersPagedList", page, 7, 5, "Home", "Reminders_SMS", New With {.page = -1}, False, 0)
            Return View("_RemindersSMSPage", list)
        End Function

        ''' <summary>
        ''' Deletes the favorite preference with the given report name and returns the refreshed
        ''' favorites partial.
        ''' </summary>
        Function RemoveFavorite(reportName As String) As ActionResult
            UserPreferencesRepository = CAREDataRepository.UserPreferencesRepository()
            Dim UserPreference As UserPreference
            Try
                ' The lookup is limited to the Report_Favorites category; any failure in finding
                ' or deleting is ignored and the refreshed list is returned either way.
                UserPreference = UserPreferencesRepository.FindByPreferenceName(reportName, "Report_Favorites")
                UserPreferencesRepository.Delete(UserPreference)

            Catch ex As ModelValidationException
            Catch ex As Exception
            End Try

            ViewData("ReportFavorites") = UserPreferencesRepository.NameListByCategory("Report_Favorites")

            Return View("_Reports_Favorites")
        End Function

        ''' <summary>
        ''' Child detail partial listing the child's schedules; the child ID is also exposed to the
        ''' view as parentId.
        ''' </summary>
        Function ReturnChildDetail(ChildID As Integer) As ActionResult

            If ChildRepository Is Nothing Then
                ChildRepository = CAREDataRepository.ChildRepository(0)
            End If
            ' A new child repository is taken on every call and made primary, so validation errors
            ' attach to it.
            ChildRepository = CAREDataRepository.ChildRepository(0)
            SetPrimaryRepository(ChildRepository)

            ViewData("parentId") = ChildID

            Try
                ViewData("Schedules") = ChildRepository.Schedules(ChildID)
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, ChildRepository)
                ViewData("Schedules") = New List(Of Schedule)
            Catch ex As Exception
                ViewData("Schedules") = New List(Of Schedule)
            End Try

            Return View("_ChildDetail")
        End Function

        ''' <summary>
        ''' Family detail partial: the model is a Family carrying only the ID, and the family's
        ''' children are passed through ViewData.
        ''' </summary>
        Function ReturnFamilyDetail(FamilyID As Integer) As ActionResult

            If FamilyRepository Is Nothing Then
                FamilyRepository = CAREDataRepository.FamilyRepository(0)
            End If
            SetPrimaryRepository(FamilyRepository)

            ViewData("parentId") = FamilyID

            ' Only ID is set on this Family; the view gets no other family fields from it.
            Dim Family As New Family
            Family.ID = FamilyID
            Try
                ViewData("Children") = FamilyRepository.Children(FamilyID)
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, FamilyRepository)
                ViewData("Children") = New List(Of Child)
            Catch ex As Exception
                ViewData("Children") = New List(Of Child)
            End Try

            Return PartialView("_FamilyDetail", Family)
        End Function

        ''' <summary>
        ''' Provider detail partial listing the provider's children; ChildInactiveMode defaults to 2
        ''' and is passed to ChildrenList unchanged.
        ''' </summary>
        Function ReturnProviderDetail(ProviderID As Integer, Optional ChildInactiveMode As Integer = 2) As ActionResult

            If ProviderRepository Is Nothing Then
                ProviderRepository = CAREDataRepository.ProviderRepository(0)
            End If
            ProviderRepository = CAREDataRepository.ProviderRepository(0)
            SetPrimaryRepository(ProviderRepository)

            ViewData("parentId") = ProviderID

            Try
                ' On failure the view receives an empty list instead of an error.
                ViewData("Children") = ProviderRepository.ChildrenList(ProviderID, ChildInactiveMode)
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, ProviderRepository)
                ViewData("Children") = New List(Of Schedule)
            Catch ex As Exception
                ViewData("Children") = New List(Of Schedule)
            End Try

            Return View("_ProviderDetail")
        End Function

        ''' <summary>
        ''' Posted paging for search results: the query argument is replaced by the remembered query
        ''' for the record type, and page must have a value for families and providers because
        ''' .Value is read for them.
        ''' </summary>
        <HttpPost()>
        Function Search(recordType As String, page As Integer?, query As String, form As FormCollection) As ActionResult

            ' LCase makes the record type match regardless of case.
            Select Case LCase(recordType)

                Case "families"

                    query = Session("FamilySearchQuery")
                    Dim families As List(Of SearchFamilyResultNew) = SearchFamilies(query, page.Value)
                    Return View("_FamilySearchResults", families)

                Case "children"

                    query = Session("ChildSearchQuery")
                    Dim children As List(Of SearchChildResult) = SearchChildren(query, page)
                    Return View("_ChildSearchResults", children)

                Case "providers"

                    query = Session("ProviderSearchQuery")
                    Dim Providers As List(Of SearchProviderResult) = SearchProviders(query, page.Value)
                    Return View("_ProviderSearchResults", Providers)

                ' An unknown record type returns the family results.
                Case Else

                    query = Session("FamilySearchQuery")
                    Dim families As List(Of SearchFamilyResultNew) = SearchFamilies(query, page.Value)
                    Return View("_FamilySearchResults", families)

            End Select

        End Function

        ''' <summary>
        ''' Checks an uploaded tab-separated file for families and children that already exist and
        ''' returns their names and IDs as JSON, without writing anything.
        ''' </summary>
        <HttpPost()>
        Function ValidateDuplicate_EList() As JsonResult
            Dim familyNames As New List(Of String)
            Dim familyIDs As New List(Of String)
            Dim childNames As New List(Of String)
            Dim childIDs As New List(Of String)
            Dim primaryFirstName As String = ""
            ' The buffered request body is read as text, one record per line, with the record tag
            ' in the first tab-separated field.
            Dim reader As New StreamReader(Request.GetBufferedInputStream())
            Dim childRepo As ChildRepository = CAREDataRepository.ChildRepository(0)
            Dim familyRepo As FamilyRepository = CAREDataRepository.FamilyRepository(0)

            ' Peek returns -1 only at the end of the stream, so every line is read, including
            ' blank ones.
            While reader.Peek <> -1
                Dim csvData() As String = reader.ReadLine.Split(vbTab)
                ' For F lines, fields 3 and 4 (the primary first and last name in the layout
                ' UpdateImportEListRecord reads) are trimmed and matched against existing
                ' families.
                If csvData(0) = "F" Then
                    Dim duplicateFamily As Family = familyRepo.FindDuplicateFamily(Trim(csvData(3)), Trim(csvData(4)))
                    If duplicateFamily IsNot Nothing Then
                        familyNames.Add(duplicateFamily.PrimaryName)
                        familyIDs.Add(CStr(duplicateFamily.ID))
                        ' Remembers the primary first name of the latest duplicate family for the
                        ' child checks that follow.
                        primaryFirstName = duplicateFamily.PrimaryFirstName
                    End If
                ElseIf csvData(0) = "C" AndAlso familyIDs.Count > 0 Then
                    ' Child lines are checked only once at least one duplicate family has been
                    ' found; fields 3, 4 and 5 are first name, last name and birth date, and CDate
                    ' requires field 5 to parse as a date.
                    Dim duplicateChild As Child = childRepo.DuplicateChildren(primaryFirstName, Trim(csvData(3)), Trim(csvData(4)), CDate(Trim(csvData(5))))
                    If duplicateChild IsNot Nothing Then
                        childNames.Add(duplicateChild.ChildName)
                        childIDs.Add(CStr(duplicateChild.ID))
                    End If
                End If
            End While

            ' Each list is joined with commas, so duplicates with IDs 12 and 40 give familyIDs
            ' "12,40", and no duplicates give empty strings.
            Return Json(New With {.familyNames = String.Join(",", familyNames.ToArray()),
                                  .familyIDs = String.Join(",", familyIDs.ToArray()),
                                  .childnames = String.Join(",", childNames.ToArray()),
                                  .childIDs = String.Join(",", childIDs.ToArray())}, JsonRequestBehavior.AllowGet)
        End Function

#Region " Filters "

        ''' <summary>
        ''' Applies the posted filter choices for the three search types to Session and saves them
        ''' as user preferences; filters not posted are restored from the saved preferences.
        ''' </summary>
        Private Sub SetFilterOptions(ByRef form As FormCollection)

            'Family Filters
            Dim familyFilters As New ArrayList
            ' Each entry minus its prefix is the preference name, so FamilyFilter_City is stored
            ' as City in Dashboard_Family_Search_Options.
            familyFilters.Add("FamilyFilter_LimitToUser")
            familyFilters.Add("FamilyFilter_FamilyID")
            familyFilters.Add("FamilyFilter_FamilyName")
            familyFilters.Add("FamilyFilter_CaseNumber")
            familyFilters.Add("FamilyFilter_SSN")
            familyFilters.Add("FamilyFilter_PhoneNumber")
            familyFilters.Add("FamilyFilter_Address")
            familyFilters.Add("FamilyFilter_City")
            familyFilters.Add("FamilyFilter_State")
            familyFilters.Add("FamilyFilter_ZipCode")
            familyFilters.Add("FamilyFilter_TermShow")
            familyFilters.Add("FamilyFilter_EmailAddress")
            familyFilters.Add("FamilyFilter_CellPhoneNumber")
            ' Creates a preference for any listed filter the user lacks, so the dictionary lookup
            ' by name inside the loop finds an entry.
            Dim sFamilyFilters As Dictionary(Of String, UserPreference) = GetFamilyFilters(familyFilters)
            For Each filter In familyFilters
                Dim name As String = filter.ToString.Replace("FamilyFilter_", "")
                ' A posted value wins: it goes to Session and is saved as a preference. TermShow
                ' keeps the raw posted value; every other family filter is a checkbox value
                ' normalized by GetCheckboxValue.
                If form(filter) <> Nothing Then
                    If filter = "FamilyFilter_TermShow" Then
                        Session(filter) = form(filter)
                        UserPreferencesRepository.SetPreference(name, form(filter), "Dashboard_Family_Search_Options")
                    Else
                        Session(filter) = GetCheckboxValue(form(filter))
                        UserPreferencesRepository.SetPreference(name, GetCheckboxValue(form(filter)).ToString, "Dashboard_Family_Search_Options")
                    End If
                Else
                    ' Without a posted value, Session is filled from the saved preference only
                    ' when it is empty, except for LimitToUser, which is reloaded from the
                    ' preference on every call.
                    If Session(filter) = Nothing Or filter = "FamilyFilter_LimitToUser" Then
                        Session(filter) = sFamilyFilters(name).Value
                    End If
                End If
            Next

            'Provider Filters
            Dim providerFilters As New ArrayList
            ' Provider filters follow the same rules as the family filters, saved under
            ' Dashboard_Provider_Search_Options.
            providerFilters.Add("ProviderFilter_LimitToUser")
            providerFilters.Add("ProviderFilter_ProviderID")
            providerFilters.Add("ProviderFilter_ProviderName")
            providerFilters.Add("ProviderFilter_PayeeName")
            providerFilters.Add("ProviderFilter_APID")
            providerFilters.Add("ProviderFilter_SSNTaxID")
            providerFilters.Add("ProviderFilter_AlternativeProviderID")
            providerFilters.Add("ProviderFilter_SecondaryProviderID")
            providerFilters.Add("ProviderFilter_License")
            providerFilters.Add("ProviderFilter_Phone")
            providerFilters.Add("ProviderFilter_Address")
            providerFilters.Add("ProviderFilter_City")
            providerFilters.Add("ProviderFilter_State")
            providerFilters.Add("ProviderFilter_ZipCode")
            providerFilters.Add("ProviderFilter_Denied")
            providerFilters.Add("ProviderFilter_EmailAddress")
            providerFilters.Add("ProviderFilter_CellPhoneNumber")
            providerFilters.Add("ProviderFilter_ChildInactive")
            Dim sProviderFilters As Dictionary(Of String, UserPreference) = GetProviderFilters(providerFilters)
            For Each filter In providerFilters
                Dim name As String = filter.ToString.Replace("ProviderFilter_", "")
                If form(filter) <> Nothing Then
                    ' Denied and ChildInactive keep the raw posted value; all other provider
                    ' filters are checkbox values.
                    If filter = "ProviderFilter_Denied" Then
                        Session(filter) = form(filter)
                        UserPreferencesRepository.SetPreference(name, form(filter), "Dashboard_Provider_Search_Options")
                    ElseIf filter = "ProviderFilter_ChildInactive" Then
                        Session(filter) = form(filter)
                        UserPreferencesRepository.SetPreference(name, form(filter), "Dashboard_Provider_Search_Options")
                    Else
                        Session(filter) = GetCheckboxValue(form(filter))
                        UserPreferencesRepository.SetPreference(name, GetCheckboxValue(form(filter)).ToString, "Dashboard_Provider_Search_Options")
                    End If
                Else
                    If Session(filter) = Nothing Or filter = "ProviderFilter_LimitToUser" Then
                        Session(filter) = sProviderFilters(name).Value
                    End If
                End If
            Next


            'Child Filters
            Dim childFilters As New ArrayList
            ' Child filters follow the same rules, with TermShow kept raw, saved under
            ' Dashboard_Child_Search_Options.
            childFilters.Add("ChildFilter_LimitToUser")
            childFilters.Add("ChildFilter_ChildID")
            childFilters.Add("ChildFilter_ChildName")
            childFilters.Add("ChildFilter_CaseNumber")
            childFilters.Add("ChildFilter_DOB")
            childFilters.Add("ChildFilter_TermShow")
            Dim sChildFilters As Dictionary(Of String, UserPreference) = GetChildFilters(childFilters)
            For Each filter In childFilters
                Dim name As String = filter.ToString.Replace("ChildFilter_", "")
                If form(filter) <> Nothing Then
                    If filter = "ChildFilter_TermShow" Then
                        Session(filter) = form(filter)
                        UserPreferencesRepository.SetPreference(name, form(filter), "Dashboard_Child_Search_Options")
                    Else
                        Session(filter) = GetCheckboxValue(form(filter))
                        UserPreferencesRepository.SetPreference(name, GetCheckboxValue(form(filter)).ToString, "Dashboard_Child_Search_Options")
                    End If
                Else
                    If Session(filter) = Nothing Or filter = "ChildFilter_LimitToUser" Then
                        Session(filter) = sChildFilters(name).Value
                    End If
                End If
            Next

            ' All the SetPreference calls above are followed by this single SavePreferences call.
            UserPreferencesRepository.SavePreferences()


        End Sub

#End Region

#Region " Search "

        ''' <summary>
        ''' Child search using the remembered child filters from Session and today's date; the
        ''' result is wrapped in a PaginatedList whose page links target DashboardPage with the
        ''' current record type.
        ''' </summary>
        Private Function SearchChildren(query As String, Page As Integer?) As List(Of SearchChildResult)

            If ChildRepository Is Nothing Then
                ChildRepository = CAREDataRepository.ChildRepository(0)
            End If

            SetPrimaryRepository(ChildRepository)

            Dim children As IQueryable(Of SearchChildResult)
            ' ChildID is never assigned, so 0 is passed as the first search argument.
            Dim ChildID As Integer

            ' ShowChild is cleared on every search.
            ViewData("ShowChild") = Nothing

            Try
                children = ChildRepository.Search(ChildID,
                                                  Nothing,
                                                  Nothing,
                                                  Nothing,
                                                  Nothing,
                                                  Session("ChildFilter_TermShow"),
                                                  Nothing,
                                                  Date.Today,
                                                  Nothing,
                                                  query,
                                                  Session("ChildFilter_ChildID"),
                                                  Session("ChildFilter_ChildName"),
                                                  Session("ChildFilter_CaseNumber"),
                                                  Session("ChildFilter_DOB"),
                                                  Session("ChildFilter_LimitToUser"),
                                                  ChildRepository.UserID)

            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, ChildRepository)
                ' A failed search yields an empty list; validation errors are first passed to
                ' ProcessValidationErrors.
                children = New List(Of SearchChildResult)().AsQueryable()
            Catch ex As Exception
                children = New List(Of SearchChildResult)().AsQueryable()
            End Try

            ' Paging is done here by PaginatedList over the whole result; the final 0 contrasts
            ' with SearchFamilies, which passes the row count the database reports.
            Return New PaginatedList(Of SearchChildResult)(children.AsQueryable(), "ChildSearchResults", Page, pageSize, 9, "Home", "DashboardPage", New With {.page = -1, .RecordType = Session("DashboardRecordType")}, True, 0)

        End Function

        ''' <summary>
        ''' Unlike the other searches, passes Page and pageSize to SearchNew, so paging happens in
        ''' the database and each returned row carries the total NumberOfRows.
        ''' </summary>
        Private Function SearchFamilies(query As String, Page As Integer) As List(Of SearchFamilyResultNew)

            If FamilyRepository Is Nothing Then
                FamilyRepository = CAREDataRepository.FamilyRepository(0)
            End If
            SetPrimaryRepository(FamilyRepository)

            Dim families As IQueryable(Of SearchFamilyResultNew)
            ' FamilyID stays 0, so the IIf below passes Nothing as the first search argument.
            Dim FamilyID As Integer
            Dim NumberOfRows As Integer? = 0
            Dim sData As String = ""

            ViewData("ShowFamily") = Nothing
            sData = query

            Try
                families = FamilyRepository.SearchNew(IIf(FamilyID = 0, Nothing, FamilyID),
                                                      Nothing,
                                                      Nothing,
                                                      Nothing,
                                                      Nothing,
                                                      Nothing,
                                                      Nothing,
                                                      Nothing,
                                                      Nothing,
                                                      Session("FamilyFilter_TermShow"),
                                                      Nothing,
                                                      Date.Today,
                                                      sData,
                                                      Session("FamilyFilter_FamilyID"),
                                                      Session("FamilyFilter_FamilyName"),
                                                      Session("FamilyFilter_CaseNumber"),
                                                      Session("FamilyFilter_SSN"),
                                                      Session("FamilyFilter_PhoneNumber"),
                                                      Session("FamilyFilter_Address"),
                                                      Session("FamilyFilter_City"),
                                                      Session("FamilyFilter_State"),
                                                      Session("FamilyFilter_ZipCode"),
                                                      Session("FamilyFilter_EmailAddress"),
                                                      Session("FamilyFilter_CellPhoneNumber"),
                                                      Session("FamilyFilter_LimitToUser"),
                                                      FamilyRepository.UserID, Page, pageSize)


                ' The total is read from the first row; with no rows it stays 0. If the rows
                ' report NumberOfRows 45, then 45 is passed to PaginatedList as its last argument.
                Dim searchResult As SearchFamilyResultNew = families.FirstOrDefault()
                If (searchResult IsNot Nothing) Then
                    NumberOfRows = searchResult.NumberOfRows
                End If

            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, FamilyRepository)
                families = New List(Of SearchFamilyResultNew)().AsQueryable()
            Catch ex As Exception
                families = New List(Of SearchFamilyResultNew)().AsQueryable()
            End Try

            ' The list is built for the requested page with the total from the query rather than
            ' counting the rows returned.
            Return New PaginatedList(Of SearchFamilyResultNew)(families.AsQueryable(), "FamilySearchResults", Page, pageSize, 9, "Home", "DashboardPage", New With {.page = -1, .RecordType = Session("DashboardRecordType")}, True, NumberOfRows)

        End Function
        ''' <summary>
        ''' Family search through FamilyRepository.Search instead of SearchNew; the third argument
        ''' is fixed at 1, the whole result is paged by PaginatedList, and cell phone comes before
        ''' address in its argument order.
        ''' </summary>
        Private Function SearchFamiliesOld(query As String, Page As Integer) As List(Of SearchFamilyResult)

            If FamilyRepository Is Nothing Then
                FamilyRepository = CAREDataRepository.FamilyRepository(0)
            End If
            SetPrimaryRepository(FamilyRepository)

            Dim families As IQueryable(Of SearchFamilyResult)
            Dim FamilyID As Integer
            Dim sData As String = ""

            ViewData("ShowFamily") = Nothing
            sData = query
            Try

                ' FamilyID is 0 here as well, so Nothing is passed first.
                families = FamilyRepository.Search(IIf(FamilyID = 0, Nothing, FamilyID),
                                                      Nothing,
                                                      1,
                                                      Nothing,
                                                      Nothing,
                                                      Nothing,
                                                      Nothing,
                                                      Nothing,
                                                      Nothing,
                                                      Nothing,
                                                      Nothing,
                                                      Nothing,
                                                      Session("FamilyFilter_TermShow"),
                                                      Nothing,
                                                      Date.Today,
                                                      sData,
                                                      Session("FamilyFilter_FamilyID"),
                                                      Session("FamilyFilter_FamilyName"),
                                                      Session("FamilyFilter_CaseNumber"),
                                                      Session("FamilyFilter_SSN"),
                                                      Session("FamilyFilter_PhoneNumber"),
                                                      Session("FamilyFilter_CellPhoneNumber"),
                                                      Session("FamilyFilter_Address"),
                                                      Session("FamilyFilter_City"),
                                                      Session("FamilyFilter_State"),
                                                      Session("FamilyFilter_ZipCode"),
                                                      Session("FamilyFilter_LimitToUser"),
                                                      FamilyRepository.UserID)


            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, FamilyRepository)
                families = New List(Of SearchFamilyResult)().AsQueryable()
            Catch ex As Exception
                families = New List(Of SearchFamilyResult)().AsQueryable()
            End Try

            Return New PaginatedList(Of SearchFamilyResult)(families.AsQueryable(), "FamilySearchResults", Page, pageSize, 9, "Home", "DashboardPage", New With {.page = -1, .RecordType = Session("DashboardRecordType")}, True, 0)

        End Function
        ''' <summary>
        ''' Provider search using the remembered provider filters and the remembered query, paged by
        ''' PaginatedList.
        ''' </summary>
        Private Function SearchProviders(query As String, Page As Integer) As List(Of SearchProviderResult)

            If ProviderRepository Is Nothing Then
                ProviderRepository = CAREDataRepository.ProviderRepository(0)
            End If

            SetPrimaryRepository(ProviderRepository)

            Dim providers As IQueryable(Of SearchProviderResult)
            Dim ProviderID As Integer
            Dim sData As String = ""

            ViewData("ShowProvider") = Nothing
            ' ChildInactive is not a search argument; it only reaches the results view through
            ' ViewData.
            ViewData("ChildInactive") = Session("ProviderFilter_ChildInactive")
            sData = query
            Try
                ' ProviderID stays 0, so Nothing is passed first; Denied is the one remembered
                ' filter passed ahead of the query text.
                providers = ProviderRepository.Search(IIf(ProviderID = 0, Nothing, ProviderID),
                                                      Nothing,
                                                      Nothing,
                                                      Nothing,
                                                      Nothing,
                                                      Nothing,
                                                      Nothing,
                                                      Nothing,
                                                      Nothing,
                                                      Nothing,
                                                      Nothing,
                                                      Nothing,
                                                      Nothing,
                                                      Session("ProviderFilter_Denied"),
                                                      sData,
                                                      Session("ProviderFilter_ProviderID"),
                                                      Session("ProviderFilter_ProviderName"),
                                                      Session("ProviderFilter_PayeeName"),
                                                      Session("ProviderFilter_APID"),
                                                      Session("ProviderFilter_SSNTaxID"),
                                                      Session("ProviderFilter_AlternativeProviderID"),
                                                      Session("ProviderFilter_SecondaryProviderID"),
                                                      Session("ProviderFilter_License"),
                                                      Session("ProviderFilter_Phone"),
                                                      Session("ProviderFilter_Address"),
                                                      Session("ProviderFilter_City"),
                                                      Session("ProviderFilter_State"),
                                                      Session("ProviderFilter_ZipCode"),
                                                      Session("ProviderFilter_EmailAddress"),
                                                      Session("ProviderFilter_CellPhoneNumber"),
                                                      Session("ProviderFilter_LimitToUser"),
                                                      ProviderRepository.UserID)

            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, ProviderRepository)
                providers = New List(Of SearchProviderResult)().AsQueryable()
            Catch ex As Exception
                providers = New List(Of SearchProviderResult)().AsQueryable()
            End Try

            Return New PaginatedList(Of SearchProviderResult)(providers.AsQueryable(), "ProviderSearchResults", Page, pageSize, 9, "Home", "DashboardPage", New With {.page = -1, .RecordType = Session("DashboardRecordType")}, True, 0)

        End Function

        ''' <summary>
        ''' The filter getters are called without a list here, so stored preferences are only read,
        ''' never created.
        ''' </summary>
        Private Sub SetFiltersToViewData()

            ViewData("FamilyFilters") = GetFamilyFilters()
            ViewData("ChildFilters") = GetChildFilters()
            ViewData("ProviderFilters") = GetProviderFilters()

        End Sub
        ''' <summary>
        ''' Returns the user's family search preferences keyed by name, first creating any that are
        ''' missing when a filter list is given.
        ''' </summary>
        Private Function GetFamilyFilters(Optional ByRef familyFilters As ArrayList = Nothing) As Dictionary(Of String, UserPreference)

            Dim userPrefsFamilySearchOption As List(Of UserPreference) = UserPreferencesRepository.ListByCategory("Dashboard_Family_Search_Options").ToList

            ' Each missing name is created with a default, "2" for TermShow and False for the
            ' rest, under category ID 1; the list is then read again so the new rows are included.
            If familyFilters IsNot Nothing Then
                For Each filter In familyFilters
                    Dim name As String = filter.ToString.Replace("FamilyFilter_", "")
                    If Not userPrefsFamilySearchOption.Exists(Function(e) e.Name = name) Then
                        If name = "TermShow" Then
                            UserPreferencesRepository.Create(New UserPreference With {
                                                                     .CategoryID = 1,
                                                                     .Name = name,
                                                                     .UserID = CAREDataRepository.UserID,
                                                                     .Value = "2"
                                                                     })
                        Else
                            UserPreferencesRepository.Create(New UserPreference With {
                                                                     .CategoryID = 1,
                                                                     .Name = name,
                                                                     .UserID = CAREDataRepository.UserID,
                                                                     .Value = False
                                                                     })
                        End If

                    End If
                Next

                userPrefsFamilySearchOption = UserPreferencesRepository.ListByCategory("Dashboard_Family_Search_Options").ToList
            End If

            Dim allFamilyFilters As New Dictionary(Of String, UserPreference)
            For Each up In userPrefsFamilySearchOption
                ' Keyed by Name; Dictionary.Add throws if two stored preferences in the category
                ' share a name.
                allFamilyFilters.Add(up.Name, up)
            Next

            Return allFamilyFilters

        End Function
        ''' <summary>
        ''' Same as GetFamilyFilters for child filters: missing names are created under category ID
        ''' 2, with "2" for TermShow and False otherwise.
        ''' </summary>
        Private Function GetChildFilters(Optional ByRef childFilters As ArrayList = Nothing) As Dictionary(Of String, UserPreference)

            Dim userPrefsChildSearchOption As List(Of UserPreference) = UserPreferencesRepository.ListByCategory("Dashboard_Child_Search_Options").ToList

            If childFilters IsNot Nothing Then
                For Each filter In childFilters
                    Dim name As String = filter.ToString.Replace("ChildFilter_", "")
                    ' Exists compares the stripped name, so ChildFilter_DOB is checked as DOB.
                    If Not userPrefsChildSearchOption.Exists(Function(e) e.Name = name) Then
                        If name = "TermShow" Then
                            UserPreferencesRepository.Create(New UserPreference With {
                                                                     .CategoryID = 2,
                                                                     .Name = name,
                                                                     .UserID = CAREDataRepository.UserID,
                                                                     .Value = "2"
                                                                     })
                        Else
                            UserPreferencesRepository.Create(New UserPreference With {
                                                                     .CategoryID = 2,
                                                                     .Name = name,
                                                                     .UserID = CAREDataRepository.UserID,
                                                                     .Value = False
                                                                     })
                        End If
                    End If
                Next

                userPrefsChildSearchOption = UserPreferencesRepository.ListByCategory("Dashboard_Child_Search_Options").ToList
            End If

            Dim allChildFilters As New Dictionary(Of String, UserPreference)
            For Each up In userPrefsChildSearchOption
                allChildFilters.Add(up.Name, up)
            Next

            Return allChildFilters

        End Function
        ''' <summary>
        ''' Same pattern for provider filters under category ID 3.
        ''' </summary>
        Private Function GetProviderFilters(Optional ByRef providerFilters As ArrayList = Nothing) As Dictionary(Of String, UserPreference)

            Dim userPrefsProviderSearchOption As List(Of UserPreference) = UserPreferencesRepository.ListByCategory("Dashboard_Provider_Search_Options").ToList

            If providerFilters IsNot Nothing Then
                For Each filter In providerFilters
                    Dim name As String = filter.ToString.Replace("ProviderFilter_", "")
                    If Not userPrefsProviderSearchOption.Exists(Function(e) e.Name = name) Then
                        ' Denied and ChildInactive default to "2"; every other provider filter
                        ' defaults to False.
                        If name = "Denied" Then
                            UserPreferencesRepository.Create(New UserPreference With {
                                                                     .CategoryID = 3,
                                                                     .Name = name,
                                                                     .UserID = CAREDataRepository.UserID,
                                                                     .Value = "2"
                                                                     })
                        ElseIf name = "ChildInactive" Then
                            UserPreferencesRepository.Create(New UserPreference With {
                                                                     .CategoryID = 3,
                                                                     .Name = name,
                                                                     .UserID = CAREDataRepository.UserID,
                                                                     .Value = "2"
                                                                     })
                        Else
                            UserPreferencesRepository.Create(New UserPreference With {
                                                                     .CategoryID = 3,
                                                                     .Name = name,
                                                                     .UserID = CAREDataRepository.UserID,
                                                                     .Value = False
                                                                     })
                        End If

                    End If
                Next

                userPrefsProviderSearchOption = UserPreferencesRepository.ListByCategory("Dashboard_Provider_Search_Options").ToList
            End If

            Dim allProviderFilters As New Dictionary(Of String, UserPreference)
            For Each up In userPrefsProviderSearchOption
                allProviderFilters.Add(up.Name, up)
            Next

            Return allProviderFilters

        End Function

#End Region

        ''' <summary>
        ''' Shows the outcome of UpdateImportEListRecord, which passes IDs and names through
        ''' TempData across its redirect.
        ''' </summary>
        Function ImportEListRecord() As ActionResult
            If FamilyRepository Is Nothing Then
                FamilyRepository = CAREDataRepository.FamilyRepository(0)
            End If

            SetPrimaryRepository(FamilyRepository)
            ' TempData values survive only until the next request reads them, so refreshing this
            ' page shows them empty.
            ViewData("FamilyID") = TempData("FamilyID")
            ViewData("ChildID") = TempData("ChildID")
            ViewData("FamilyName") = TempData("FamilyName")
            ViewData("ChildName") = TempData("ChildName")
            Return View("_E-ListData")
        End Function

        ''' <summary>
        ''' Shows the import and export form with client-side date checks and the status of the
        ''' latest import.
        ''' </summary>
        Function ImportExportCARERecords() As ActionResult
            If FamilyRepository Is Nothing Then
                FamilyRepository = CAREDataRepository.FamilyRepository(0)
            End If

            'validation
            Validator.Validations.Add(New ValidateDate("StartDate", "A valid start date is required."))
            Validator.Validations.Add(New ValidateDate("StopDate", "A valid stop date is required."))
            Validator.Validations.Add(New ValidateDateRange("StartDate", "StopDate", "Stop date must be on or after start date."))
            ' The rules require a valid start date, a valid stop date, and a stop date on or after
            ' the start date; a stop date before the start date fails.
            ViewData("ClientSideValidations") = Validator.ClientSideValidations

            SetPrimaryRepository(FamilyRepository)
            ' ImportStatus is 1 right after a finished import redirects here, and empty otherwise.
            ViewData("ImportStatus") = TempData("ImportStatus")
            Return View("_CAREData")

        End Function
        ''' <summary>
        ''' Imports one uploaded tab-separated file: each F line creates a family with a new ID, and
        ''' I, E, N and C lines add income, eligibility, need status and children to the first
        ''' family created from the file. New IDs and names go through TempData to
        ''' ImportEListRecord.
        ''' </summary>
        <HttpPost()>
        Function UpdateImportEListRecord(form As FormCollection) As ActionResult
            If FamilyRepository Is Nothing Then
                FamilyRepository = CAREDataRepository.FamilyRepository(0)
            End If
            ' Helper repositories are taken fresh for this import, with argument 0 where the
            ' factory takes one.
            Dim FamilyIncomeFeeHistoryRepository As FamilyIncomeFeeHistoryRepository = CAREDataRepository.FamilyIncomeFeeHistoryRepository(0)
            Dim FamilyIncomeRepository As FamilyIncomeRepository = CAREDataRepository.FamilyIncomeRepository()
            Dim FamilyEligibilityRepository As FamilyEligibilityRepository = CAREDataRepository.FamilyEligibilityRepository(0)
            Dim FamilyServiceNeedRepository As FamilyServiceNeedRepository = CAREDataRepository.FamilyServiceNeedRepository(0)
            ' Children are created through this child repository's CountyCELinsChild.
            Dim FamilyNoteRepository As ChildRepository = CAREDataRepository.ChildRepository(0)

            Dim Files As HttpPostedFileBase = Request.Files("FileLocation")
            ' The whole upload is copied into memory; a zero-length upload gives an upper bound of
            ' -1, which is an empty array.
            Dim filesData(Files.ContentLength - 1) As Byte
            Files.InputStream.Read(filesData, 0, Files.ContentLength)
            Dim memstr As New MemoryStream(filesData)
            Dim keep As Long = memstr.Position
            memstr.Position = 0
            Dim memstrdr As New StreamReader(memstr)
            Dim intFamilyID As New List(Of Integer)
            Dim strFamilyName As New List(Of String)
            Dim intChildID As New List(Of Integer)
            Dim strChildName As New List(Of String)
            Dim sw As Boolean = False
            Dim monthlyFeeHistory As Object = Nothing


            While memstrdr.Peek <> -1
                ' Fields are tab-separated and field 0 is the record tag; indexing a field past
                ' the end of a short line throws.
                Dim csvData() As String = memstrdr.ReadLine.Split(vbTab)
                If csvData(0) = "F" Then
                    ' Each family gets a new ID from GetNextID before it is inserted; the ID is
                    ' kept for the later lines and the redirect.
                    Dim newFamilyID = GetNextID("FamilyID")
                    intFamilyID.Add(CInt(newFamilyID))
                    Dim chAddress1 As String = Trim(csvData(2))
                    Dim chPrimaryFirstName As String = Trim(csvData(3))
                    Dim chPrimaryLastName As String = Trim(csvData(4))
                    Dim chPrimarySSN As String = Trim(csvData(5))
                    ' Date fields pass through DefaultIfEmpty with a Nothing fallback before being
                    ' assigned to Date; Boolean fields rely on VB string conversion, so they need
                    ' text such as True, False or a number.
                    Dim chPrimaryDOB As Date = DefaultIfEmpty(Trim(csvData(6)), Nothing)
                    Dim chPrimaryGenderID As String = DefaultIfEmpty(Trim(csvData(7)), Nothing)
                    Dim chSecondaryRelationshipID As String = Trim(csvData(8))
                    Dim chSecondaryFirstName As String = Trim(csvData(9))
                    Dim chSecondaryLastName As String = Trim(csvData(10))
                    Dim chSecondarySSN As String = Trim(csvData(11))
                    Dim chPrimaryEthnicityID As String = Trim(csvData(12))
                    Dim chPrimaryNativeLanguageID As String = Trim(csvData(13))
                    Dim chSecondaryDOB As Date = DefaultIfEmpty(Trim(csvData(14)), Nothing)
                    Dim chSecondaryGenderID As String = DefaultIfEmpty(Trim(csvData(15)), Nothing)
                    Dim chAddress2 As String = Trim(csvData(16))
                    Dim chCity As String = Trim(csvData(17))
                    Dim chState As String = Trim(csvData(18))
                    Dim chZipCode As String = Trim(csvData(19))
                    Dim chMailAddress1 As String = Trim(csvData(20))
                    Dim chMailAddress2 As String = Trim(csvData(21))
                    Dim chMailCity As String = Trim(csvData(22))
                    Dim chMailState As String = Trim(csvData(23))
                    Dim chMailZipCode As String = Trim(csvData(24))
                    Dim chWaiveFee As Boolean = Trim(csvData(25))
                    Dim chSpanish As Boolean = Trim(csvData(26))
                    Dim chSingleParent As Boolean = Trim(csvData(27))
                    Dim chTermDate As Date = DefaultIfEmpty(Trim(csvData(28)), Nothing)
                    Dim chSSNConsent As Boolean = Trim(csvData(29))
                    Dim chCashAidTermDate As Date = DefaultIfEmpty(Trim(csvData(30)), Nothing)
                    Dim chTwoParent As Boolean = Trim(csvData(31))
                    Dim chIneligibilityDate As Date = DefaultIfEmpty(Trim(csvData(32)), Nothing)
                    Dim chTermReasonID As String = Trim(csvData(33))
                    Dim chCaseNumber As String = Trim(csvData(34))
                    ' The division comes from the posted form, not from the file, so every family
                    ' in one upload gets the same division.
                    Dim chDivisionID As Integer = CInt(form("DivisionID"))
                    Dim chFoodProgramCaseNumber As String = Trim(csvData(35))
                    Dim chKINGAPID As String = Trim(csvData(36))
                    Dim chKINGAP_SubsidyStartDate As String = Trim(csvData(37))
                    Dim chKINGAP_SubsidyEndDate As String = Trim(csvData(38))
                    Dim chKINGAP_PackageAmount As String = Trim(csvData(39))
                    Dim chKINGAP_BalanceAmount As String = Trim(csvData(40))
                    Dim chKINGAP_ExpirationDate As String = Trim(csvData(41))
                    Dim chPledgeLetterDate As String = Trim(csvData(42))
                    Dim chApplicationReceivedDate As String = Trim(csvData(43))
                    Dim chReviewDate As String = Trim(csvData(44))
                    Dim chApprovalDate As String = Trim(csvData(45))

                    strFamilyName.Add(chPrimaryFirstName & " " & chPrimaryLastName)

                    ' Named arguments make the mapping explicit; values the file layout does not
                    ' carry are passed as Nothing or False.
                    FamilyRepository.CountyCELinsFamily(FamilyID:=newFamilyID, CaseNumber:=chCaseNumber, PrimaryFirstName:=chPrimaryFirstName, PrimaryLastName:=chPrimaryLastName, PrimaryRelationshipCode:=Nothing, PrimaryBirthDate:=chPrimaryDOB,
                                                        PrimarySSN:=chPrimarySSN, PrimaryNativelanguageCode:=chPrimaryNativeLanguageID, PrimaryHomePhone:=Nothing, PrimaryWorkPhone:=Nothing, SecondaryFirstName:=chSecondaryFirstName, SecondaryLastName:=chSecondaryLastName,
                                                        SecondaryRelationshipCode:=chSecondaryRelationshipID, SecondaryBirthDate:=chSecondaryDOB, SecondarySSN:=chSecondarySSN, SecondaryNativelanguageCode:=Nothing, SecondaryHomePhone:=Nothing, SecondaryWorkPhone:=Nothing,
                                                        Address1:=chAddress1, Address2:=chAddress2, City:=chCity, State:=chState, ZipCode:=chZipCode, FIPSCountyCode:=Nothing, SingleParent:=chSingleParent, SSNConsent:=chSSNConsent, CashAidTerm:=False,
                                                        CashAidTermDate:=chCashAidTermDate, Diversion:=False, DiversionDate:=Nothing, CPS:=False, CPSDate:=Nothing, PrimaryWorkExtension:=Nothing, SecondaryWorkExtension:=Nothing, DivisionID:=chDivisionID,
                                                        PrimaryEmail:=Nothing, SecondaryEmail:=Nothing, PrimaryGenderCode:=chPrimaryGenderID, SecondaryGenderCode:=chSecondaryGenderID, PrimaryEthnicityCode:=chPrimaryEthnicityID, SecondaryEthnicityCode:=Nothing,
                                                        MailAddress1:=chMailAddress1, MailAddress2:=chMailAddress2, MailCity:=chMailCity, MailState:=chMailState, MailZipCode:=chMailZipCode)
                ElseIf csvData(0) = "I" Then
                    Dim chIncomeStartDate As Date = Trim(csvData(2))
                    Dim chIncomeSize As Integer = Trim(csvData(3))
                    Dim chPGIMonthlyIncome As Decimal = Trim(csvData(4))
                    Dim chaiaIncomeAmount As Decimal = Trim(csvData(6))
                    If sw = False Then
                        monthlyFeeHistory = FamilyIncomeFeeHistoryRepository.CountyCELinsFamilyIncomeFeeHistory(intFamilyID(0), chIncomeStartDate, chIncomeSize, chPGIMonthlyIncome)
                        sw = True
                    End If

                    FamilyIncomeRepository.CountyCELinsFamilyIncome(monthlyFeeHistory, csvData(5), chaiaIncomeAmount)
                ElseIf csvData(0) = "E" Then
                    ' The eligibility code in field 2 is saved only when it maps to a nonzero ID.
                    Dim chEligibilityID As Integer = FamilyEligibilityRepository.EligibilityIdFromCode(csvData(2))
                    If chEligibilityID <> 0 Then
                        FamilyEligibilityRepository.CountyCELinsFamilyEligibility(intFamilyID(0), csvData(2))
                    End If
                Else

                    If csvData(0) = "N" Then
                        ' The need status code in field 3 must map to a nonzero ID before the need
                        ' status, with field 2, is saved.
                        Dim chNeedStatusId As Integer = FamilyServiceNeedRepository.NeedStatusIdFromCode(csvData(3))
                        If chNeedStatusId <> 0 Then
                            FamilyServiceNeedRepository.CountyCELinsFamilyNeedStatus(intFamilyID(0), csvData(2), csvData(3))
                        End If
                    ElseIf csvData(0) = "C" Then
                        ' Each child gets a new ID from GetNextID, recorded for the redirect.
                        Dim chNewChildID = GetNextID("ChildID")
                        intChildID.Add(CInt(chNewChildID))
                        Dim chFirstName As String = Trim(csvData(3))
                        Dim chLastName As String = Trim(csvData(4))
                        ' C layout: 3 and 4 names, 5 birth date, then flags and codes up to 14;
                        ' fields 9, 10 and 11 are read as Boolean, so they need
                        ' Boolean-convertible text.
                        Dim chDOB As Date = Trim(csvData(5))
                        Dim chConcurrentCare As Boolean = Trim(csvData(6))
                        Dim chFirstEnrolled As String = Trim(csvData(7))
                        Dim chFosterChild As Boolean = Trim(csvData(8))
                        Dim chChildTermDate As Boolean = Trim(csvData(9))
                        Dim chDefaultProgramID As Boolean = Trim(csvData(10))
                        Dim chDepartment As Boolean = Trim(csvData(11))
                        Dim chLivesWithGuardian As String = Trim(csvData(12))
                        Dim chGenderID As String = Trim(csvData(13))
                        Dim chSSN As String = Trim(csvData(14))

                        strChildName.Add(chFirstName & " " & chLastName)
                        ' Children attach to the first family in the file, whatever F lines came
                        ' between.
                        FamilyNoteRepository.CountyCELinsChild(intFamilyID(0), chNewChildID, chFirstName, chLastName, chDOB, chConcurrentCare, chFirstEnrolled, chFosterChild, chChildTermDate, chDefaultProgramID, chDepartment, chLivesWithGuardian, chGenderID, chSSN)
                    End If
                End If
            End While


            memstr.Position = keep

            ' The file must contain at least one F line, since index 0 is read here and by every
            ' I, E, N and C line; child IDs and names are comma-joined, giving, for example,
            ' "101,102".
            TempData("FamilyID") = intFamilyID(0)
            TempData("FamilyName") = strFamilyName(0)
            TempData("ChildID") = String.Join(",", intChildID.ToArray())
            TempData("ChildName") = String.Join(",", strChildName.ToArray())
            Return RedirectToAction("ImportEListRecord")


        End Function

        ''' <summary>
        ''' Single entry for the import/export form: the posted Export flag picks between loading an
        ''' uploaded file into staging tables and redirecting to the export download.
        ''' </summary>
        <HttpPost()>
        Function UpdateImportCARERecords(form As FormCollection) As ActionResult
            Dim FamilyRepository As FamilyRepository = CAREDataRepository.FamilyRepository(0)
            Dim FamilyIncomeRepository As FamilyIncomeRepository = CAREDataRepository.FamilyIncomeRepository()
            Dim FamilyNeedStatusRepository As FamilyNeedStatusRepository = CAREDataRepository.FamilyNeedStatusRepository(0)
            Dim FamilyEmploymentRepository As FamilyEmploymentRepository = CAREDataRepository.FamilyEmploymentRepository(0)
            Dim FamilySpecialistRepository As FamilySpecialistRepository = CAREDataRepository.FamilySpecialistRepository(0)
            Dim ChildAbsenceRepository As ChildAbsenceRepository = CAREDataRepository.ChildAbsenceRepository(0)
            Dim ChildSpecialNeedRepository As ChildSpecialNeedRepository = CAREDataRepository.ChildSpecialNeedRepository(0)

            Dim Files As HttpPostedFileBase
            Dim filesData() As Byte
            ' The user ID is taken once here and later passed to the staging procedures.
            Dim UserID As Integer = FamilyRepository.UserID

            ' Import: the staging tables are emptied, each line is added to the staging table for
            ' its tag and saved, then the ImportTmp procedures run on the staged data.
            If Not CBool(form("Export")) Then 'Import MENU
                Files = Request.Files("FileLocation")
                ReDim filesData(Files.ContentLength - 1)
                Files.InputStream.Read(filesData, 0, Files.ContentLength)
                Dim memstr As New MemoryStream(filesData)
                Dim keep As Long = memstr.Position
                memstr.Position = 0
                Dim memstrdr As New StreamReader(memstr)
                ' Staging tables are cleared before reading, so rows from an earlier import do not
                ' mix with this file's rows.
                CAREDataRepository.Entities.DeleteImportTables()

                While memstrdr.Peek <> -1
                    Dim csvData() As String = Nothing
                    ' A quoted field may hold commas (an address, notes); a blank line reads as one empty field.
                    Dim csvLine As New FileIO.TextFieldParser(New StringReader(memstrdr.ReadLine)) With {.Delimiters = {","}, .HasFieldsEnclosedInQuotes = True, .TrimWhiteSpace = False}
                    Dim a() As String = If(csvLine.ReadFields, {""})

                    ' Only lines whose first field contains a capital H anywhere are handled, and
                    ' the exact tag then selects the branch; a blank line's single empty field
                    ' fails this test, and unlisted H tags are skipped.
                    If a(0).IndexOf("H") >= 0 And a.Length >= 1 Then
                        csvData = a
                        If csvData(0) = "HF1" Then ' FAMILY
                            Dim importFamily = New ImportFamily
                            ' Columns maps field position to property name: position 0 is the tag,
                            ' so Columns(0) "ID" is never set from the file; a line must not carry
                            ' more fields than Columns has entries.
                            Dim Columns() As String = {"ID",
                            "FamilyUniqueID",
                            "FirstServedDate",
                            "CertStartDate",
                            "CertStopDate",
                            "TermDate",
                            "PrimaryRelationshipID",
                            "PrimaryFirstName",
                            "PrimaryLastName",
                            "PrimarySSN",
                            "PrimaryDOB",
                            "PrimaryGenderID",
                            "PrimaryEthnicityID",
                            "PrimaryNativeLanguageID",
                            "PrimaryHomePhone",
                            "SecondaryRelationshipID",
                            "SecondaryFirstName",
                            "SecondaryLastName",
                            "SecondarySSN",
                            "SecondaryDOB",
                            "SecondaryGenderID",
                            "SecondaryEthnicityID",
                            "SecondaryNativeLanguageID",
                            "SecondaryHomePhone",
                            "Address1",
                            "Address2",
                            "City",
                            "State",
                            "ZipCode",
                            "MailAddress1",
                            "MailAddress2",
                            "MailCity",
                            "MailState",
                            "MailZipCode",
                            "PrimaryEmailAddress",
                            "SecondaryEmailAddress",
                            "FIPSCountyID",
                            "WaiveFee",
                            "Spanish",
                            "SingleParent",
                            "CaseNumber",
                            "FoodProgramCaseNumber",
                            "CalWORKsID",
                            "FDPIRID",
                            "KINGAPID",
                            "PaymentPlanDate",
                            "SSNConsent",
                            "CashAidTermDate",
                            "IneligibilityDate",
                            "Stage1Date",
                            "Stage2Date",
                            "Stage3Date",
                            "DiversionDate",
                            "Stage1Stop",
                            "Stage2Stop",
                            "Stage3Stop",
                            "OnAid",
                            "NoLongerOnAid",
                            "TwoParent",
                            "TerminationReasonID"}
                            ' Each field is copied by reflection onto the staging object, so field
                            ' 7 of an HF1 line sets PrimaryFirstName.
                            For i = 1 To csvData.Length - 1
                                Dim Prop As PropertyInfo = importFamily.GetType().GetProperty(Columns(i))
                                ' Code fields become IDs through lookups: 6 and 15 relationships,
                                ' 13 and 22 native language, 12 and 21 ethnicity, 36 county, 59
                                ' termination reason; a lookup giving Nothing or zero stores 0.
                                If i = 6 Or i = 15 Then 'relationshipId
                                    Dim relId = FamilyRepository.RelationshipIDFromCode(csvData(i).Replace(ControlChars.Quote, ""))
                                    Prop.SetValue(importFamily, If(relId = Nothing, CByte(0), relId), Nothing)
                                ElseIf i = 13 Or i = 22 Then 'native language
                                    Dim langId As Integer
                                    langId = FamilyRepository.nativeLangIDFromCode(csvData(i).Replace(ControlChars.Quote, ""))
                                    Prop.SetValue(importFamily, If(langId = Nothing, 0, langId), Nothing)
                                ElseIf i = 12 Or i = 21 Then ' ethnicity
                                    Dim eth As Byte
                                    eth = FamilyRepository.EthnicityIDFromCode(csvData(i).Replace(ControlChars.Quote, ""))
                                    Prop.SetValue(importFamily, If(eth = Nothing, CByte(0), eth), Nothing)
                                ElseIf i = 36 Then 'CountyID
                                    Dim cnty As Integer
                                    cnty = FamilyRepository.CountyIDFromCode(csvData(i).Replace(ControlChars.Quote, ""))
                                    Prop.SetValue(importFamily, If(cnty = Nothing, 0, cnty), Nothing)
                                ElseIf i = 59 Then 'TermReason
                                    Dim reason As Integer
                                    reason = FamilyRepository.TermReasonIDFromCode(csvData(i).Replace(ControlChars.Quote, ""))
                                    Prop.SetValue(importFamily, If(reason = Nothing, 0, reason), Nothing)
                                Else
                                    ' Other fields have quotes stripped, pass through
                                    ' DefaultIfEmpty with a Nothing fallback, and are converted by
                                    ' CTypeDynamic to the property's type, so text that cannot
                                    ' convert, such as a bad date, throws.
                                    Prop.SetValue(importFamily, CTypeDynamic(DefaultIfEmpty(csvData(i).Replace(ControlChars.Quote, ""), Nothing), Prop.PropertyType), Nothing)
                                End If

                            Next
                            ' SaveChanges runs for each line, so every staged row is written
                            ' before the next line is read.
                            CAREDataRepository.Entities.ImporFamilies.AddObject(importFamily)
                            CAREDataRepository.Entities.SaveChanges()

                        ElseIf csvData(0) = "HF2" Then ' Eligibility
                            Dim importFamilyEligibility = New ImportFamilyEligibility
                            Dim Columns() As String = {"ID",
                             "FamilyUniqueID",
                             "EligibilityID"}
                            For i = 1 To csvData.Length - 1
                                Dim Prop As PropertyInfo = importFamilyEligibility.GetType().GetProperty(Columns(i))
                                Prop.SetValue(importFamilyEligibility, CTypeDynamic(DefaultIfEmpty(csvData(i).Replace(ControlChars.Quote, ""), Nothing), Prop.PropertyType), Nothing)
                            Next
                            CAREDataRepository.Entities.ImportFamilyEligibilities.AddObject(importFamilyEligibility)
                            CAREDataRepository.Entities.SaveChanges()

                        ElseIf csvData(0) = "HF3" Then ' NEED STATUS
                            Dim importNeedStatus = New ImportFamilyNeedStatus
                            Dim Columns() As String = {"ID",
                            "FamilyUniqueID",
                            "NeedStatusID",
                            "FamilyMemberID",
                            "StartDate",
                            "StopDate"}
                            For i = 1 To csvData.Length - 1
                                Dim Prop As PropertyInfo = importNeedStatus.GetType().GetProperty(Columns(i))
                                If i = 2 Then
                                    ' The need status code at position 2 is trimmed and looked up
                                    ' before being stored as NeedStatusID.
                                    Dim needStatusId = FamilyNeedStatusRepository.NeedStatusIdFromCode(Trim(csvData(2).Replace(ControlChars.Quote, "")))
                                    Prop.SetValue(importNeedStatus, needStatusId, Nothing)
                                Else
                                    Prop.SetValue(importNeedStatus, CTypeDynamic(DefaultIfEmpty(csvData(i).Replace(ControlChars.Quote, ""), Nothing), Prop.PropertyType), Nothing)
                                End If

                            Next
                            CAREDataRepository.Entities.ImportFamilyNeedStatus.AddObject(importNeedStatus)
                            CAREDataRepository.Entities.SaveChanges()
                        ElseIf csvData(0) = "HF4" Then ' INCOME
                            Dim importIncome = New ImportFamilyIncome
                            Dim Columns() As String = {"ID",
                            "FamilyUniqueID",
                            "Size",
                            "EffectiveDate",
                            "FamilyFeeEffectiveDate",
                            "IncomeSourceID",
                            "IncomeAmount",
                            "FamilyMemberID",
                            "FamilyMemberName"}
                            For i = 1 To csvData.Length - 1
                                Dim Prop As PropertyInfo = importIncome.GetType().GetProperty(Columns(i))
                                ' Position 5 is an income source code and position 7 a family
                                ' member code; both are trimmed and looked up, and every other
                                ' field is converted directly.
                                If i = 5 Then 'sourceId
                                    Dim sourceId = FamilyIncomeRepository.IncomeSourceIDFromCode(Trim(csvData(i).Replace(ControlChars.Quote, "")))
                                    Prop.SetValue(importIncome, sourceId, Nothing)
                                ElseIf i = 7 Then
                                    Dim memId = FamilyNeedStatusRepository.FamilyMemberIDFromCode(Trim(csvData(7).Replace(ControlChars.Quote, "")))
                                    Prop.SetValue(importIncome, memId, Nothing)
                                Else
                                    Prop.SetValue(importIncome, CTypeDynamic(DefaultIfEmpty(csvData(i).Replace(ControlChars.Quote, ""), Nothing), Prop.PropertyType), Nothing)
                                End If
                            Next
                            CAREDataRepository.Entities.ImportFamilyIncomes.AddObject(importIncome)
                            CAREDataRepository.Entities.SaveChanges()
                        ElseIf csvData(0) = "HF5" Then ' FAMILY NOTES
                            Dim importNotes = New ImportFamilyNote
                            Dim Columns() As String = {"ID",
                            "FamilyUniqueID",
                            "NotesDate",
                            "Notes"}
                            For i = 1 To csvData.Length - 1
                                Dim Prop As PropertyInfo = importNotes.GetType().GetProperty(Columns(i))
                                Prop.SetValue(importNotes, CTypeDynamic(DefaultIfEmpty(csvData(i).Replace(ControlChars.Quote, ""), Nothing), Prop.PropertyType), Nothing)
                            Next
                            CAREDataRepository.Entities.ImportFamilyNotes.AddObject(importNotes)
                            CAREDataRepository.Entities.SaveChanges()
                        ElseIf csvData(0) = "HF6" Then ' EMPLOYMENT
                            Dim importEmp = New ImportFamilyEmployment
                            Dim Columns() As String = {"ID",
                            "FamilyUniqueID",
                            "ParentTypeID",
                            "CompanyName",
                            "IndustryTypeID",
                            "Address1",
                            "Address2",
                            "City",
                            "State",
                            "ZipCode",
                            "StartDate",
                            "StopDate",
                            "Notes",
                            "PhoneNumber",
                            "Extension",
                            "CommTypeCode",
                            "EffectiveDate",
                            "Memo",
                            "Starttime",
                            "Stoptime",
                            "WeeklyHours",
                            "Hours",
                            "Sunday",
                            "Monday",
                            "Tuesday",
                            "Wednesday",
                            "Thursday",
                            "Friday",
                            "Saturday",
                            "Variable"}
                            For i = 1 To csvData.Length - 1
                                Dim Prop As PropertyInfo = importEmp.GetType().GetProperty(Columns(i))
                                ' The communication code at position 15 is looked up and written
                                ' straight to CommTypeID; the CommTypeCode property is not set
                                ' from the file.
                                If i = 15 Then
                                    Dim comID As Integer? = FamilyEmploymentRepository.GetCommIDByCode(csvData(i).Replace(ControlChars.Quote, ""))
                                    importEmp.CommTypeID = comID
                                Else
                                    Prop.SetValue(importEmp, CTypeDynamic(DefaultIfEmpty(csvData(i).Replace(ControlChars.Quote, ""), Nothing), Prop.PropertyType), Nothing)
                                End If
                            Next
                            CAREDataRepository.Entities.ImportFamilyEmployments.AddObject(importEmp)
                            CAREDataRepository.Entities.SaveChanges()
                        ElseIf csvData(0) = "HF7" Then 'SCHOOL
                            Dim importSchool = New ImportFamilySchool
                            Dim Columns() As String = {"ID",
                            "FamilyUniqueID",
                            "ParentTypeID",
                            "SchoolName",
                            "Address1",
                            "Address2",
                            "City",
                            "State",
                            "ZipCode",
                            "StartDate",
                            "StopDate",
                            "GradesReceived",
                            "Notes",
                            "PhoneNumber",
                            "Extension",
                            "CommTypeCode",
                            "EffectiveDate",
                            "Memo",
                            "Starttime",
                            "Stoptime",
                            "Hours",
                            "WeeklyHours",
                            "Sunday",
                            "Monday",
                            "Tuesday",
                            "Wednesday",
                            "Thursday",
                            "Friday",
                            "Saturday",
                            "Variable"}
                            For i = 1 To csvData.Length - 1
                                Dim Prop As PropertyInfo = importSchool.GetType().GetProperty(Columns(i))
                                ' Same communication-code handling as the HF6 branch, using the
                                ' employment repository's lookup.
                                If i = 15 Then
                                    Dim comID As Integer? = FamilyEmploymentRepository.GetCommIDByCode(csvData(i).Replace(ControlChars.Quote, ""))
                                    importSchool.CommTypeID = comID
                                Else
                                    Prop.SetValue(importSchool, CTypeDynamic(DefaultIfEmpty(csvData(i).Replace(ControlChars.Quote, ""), Nothing), Prop.PropertyType), Nothing)
                                End If
                            Next
                            CAREDataRepository.Entities.ImportFamilySchools.AddObject(importSchool)
                            CAREDataRepository.Entities.SaveChanges()
                        ElseIf csvData(0) = "HF8" Then 'SPECIALIST
                            Dim importSpecialist = New ImportFamilySpecialist
                            Dim Columns() As String = {"ID",
                            "FamilyUniqueID",
                            "FirstName",
                            "LastName",
                            "Primary"}
                            For i = 1 To csvData.Length - 1
                                Dim Prop As PropertyInfo = importSpecialist.GetType().GetProperty(Columns(i))
                                ' Positions 2 and 3 together name the specialist: the ID lookup
                                ' uses both and runs at each of the two positions with the same
                                ' result, while FirstName and LastName themselves are not set.
                                If i = 2 Or i = 3 Then
                                    Dim specialistId As Integer = FamilySpecialistRepository.SpecialistIDByName(csvData(2).Replace(ControlChars.Quote, ""), csvData(3).Replace(ControlChars.Quote, ""))
                                    importSpecialist.SpecialistID = specialistId
                                Else
                                    Prop.SetValue(importSpecialist, CTypeDynamic(DefaultIfEmpty(csvData(i).Replace(ControlChars.Quote, ""), Nothing), Prop.PropertyType), Nothing)
                                End If
                            Next
                            CAREDataRepository.Entities.ImportFamilySpecialists.AddObject(importSpecialist)
                            CAREDataRepository.Entities.SaveChanges()
                        ElseIf csvData(0) = "HC1" Then 'CHILDREN
                            Dim importChild = New ImportChild
                            Dim Columns() As String = {"ID",
                            "FamilyUniqueID",
                            "ChildUniqueID",
                            "CaseNumber",
                            "FirstName",
                            "LastName",
                            "BirthDate",
                            "GenderID",
                            "EthnicityID",
                            "NativeLanguageID",
                            "ConcurrentCare",
                            "FirstEnrolled",
                            "TermDate",
                            "SSN",
                            "FosterChild",
                            "Exclude9600",
                            "DefaultProgramID",
                            "Department",
                            "TerminationReasonID",
                            "LivesWithGuardian"}
                            For i = 1 To csvData.Length - 1
                                Dim Prop As PropertyInfo = importChild.GetType().GetProperty(Columns(i))
                                ' Position 8 is an ethnicity code and 9 a native language code,
                                ' looked up as in the HF1 branch, with 0 stored when nothing is
                                ' found.
                                If i = 8 Then 'ethnicity
                                    Dim eth As Byte
                                    eth = FamilyRepository.EthnicityIDFromCode(csvData(i).Replace(ControlChars.Quote, ""))
                                    Prop.SetValue(importChild, If(eth = Nothing, CByte(0), eth), Nothing)
                                ElseIf i = 9 Then 'native language
                                    Dim langId As Integer
                                    langId = FamilyRepository.nativeLangIDFromCode(csvData(i).Replace(ControlChars.Quote, ""))
                                    Prop.SetValue(importChild, If(langId = Nothing, 0, langId), Nothing)
                                Else
                                    Prop.SetValue(importChild, CTypeDynamic(DefaultIfEmpty(csvData(i).Replace(ControlChars.Quote, ""), Nothing), Prop.PropertyType), Nothing)
                                End If
                            Next
                            CAREDataRepository.Entities.ImportChildren.AddObject(importChild)
                            CAREDataRepository.Entities.SaveChanges()
                        ElseIf csvData(0) = "HC2" Then 'ABSENCE
                            Dim importAbsence = New ImportChildAbsence
                            Dim Columns() As String = {"ID",
                            "ChildUniqueID",
                            "AbsenceTypeID",
                            "AbsenceStartDate",
                            "AbsenceStopDate"}
                            For i = 1 To csvData.Length - 1
                                Dim Prop As PropertyInfo = importAbsence.GetType().GetProperty(Columns(i))
                                If i = 2 Then
                                    ' The absence type code at position 2 is turned into a Byte ID
                                    ' by the absence repository.
                                    Dim typeId As Byte = ChildAbsenceRepository.AbstypeIDToCode(csvData(i).Replace(ControlChars.Quote, ""))
                                    Prop.SetValue(importAbsence, typeId, Nothing)
                                Else
                                    Prop.SetValue(importAbsence, CTypeDynamic(DefaultIfEmpty(csvData(i).Replace(ControlChars.Quote, ""), Nothing), Prop.PropertyType), Nothing)
                                End If
                            Next
                            CAREDataRepository.Entities.ImportChildAbsences.AddObject(importAbsence)
                            CAREDataRepository.Entities.SaveChanges()
                        ElseIf csvData(0) = "HC3" Then 'CHILD SPECIAL NEEDS
                            Dim importSpecial = New ImportChildSpecialNeed
                            Dim Columns() As String = {"ID",
                            "ChildUniqueID",
                            "SpecialNeedID",
                            "StartDate",
                            "StopDate"}
                            For i = 1 To csvData.Length - 1
                                Dim Prop As PropertyInfo = importSpecial.GetType().GetProperty(Columns(i))
                                If i = 2 Then
                                    ' The special-need code at position 2 is turned into a Byte
                                    ' ID.
                                    Dim needId As Byte = ChildSpecialNeedRepository.SpecialNeedsIDFromCode(csvData(i).Replace(ControlChars.Quote, ""))
                                    Prop.SetValue(importSpecial, needId, Nothing)
                                Else
                                    Prop.SetValue(importSpecial, CTypeDynamic(DefaultIfEmpty(csvData(i).Replace(ControlChars.Quote, ""), Nothing), Prop.PropertyType), Nothing)
                                End If
                            Next
                            CAREDataRepository.Entities.ImportChildSpecialNeeds.AddObject(importSpecial)
                            CAREDataRepository.Entities.SaveChanges()
                        ElseIf csvData(0) = "HC4" Then 'CHILD LOA
                            Dim importLOA = New ImportChildLOA
                            Dim Columns() As String = {"ID",
                            "ChildUniqueID",
                            "StartDate",
                            "StopDate",
                            "LOAMemo"}
                            For i = 1 To csvData.Length - 1
                                Dim Prop As PropertyInfo = importLOA.GetType().GetProperty(Columns(i))
                                Prop.SetValue(importLOA, CTypeDynamic(DefaultIfEmpty(csvData(i).Replace(ControlChars.Quote, ""), Nothing), Prop.PropertyType), Nothing)
                            Next
                            CAREDataRepository.Entities.ImportChildLOAs.AddObject(importLOA)
                            CAREDataRepository.Entities.SaveChanges()
                        ElseIf csvData(0) = "HC5" Then 'CHILD NON CARE
                            Dim importNonCare = New ImportChildNoCareReason
                            Dim Columns() As String = {"ID",
                            "ChildUniqueID",
                            "NoCareReasonID",
                            "NoCareStartDate",
                            "NoCareStopDate",
                            "NoCareReasonMemo"}
                            For i = 1 To csvData.Length - 1
                                Dim Prop As PropertyInfo = importNonCare.GetType().GetProperty(Columns(i))
                                Prop.SetValue(importNonCare, CTypeDynamic(DefaultIfEmpty(csvData(i).Replace(ControlChars.Quote, ""), Nothing), Prop.PropertyType), Nothing)
                            Next
                            CAREDataRepository.Entities.ImportChildNoCareReasons.AddObject(importNonCare)
                            CAREDataRepository.Entities.SaveChanges()
                        ElseIf csvData(0) = "HC6" Then 'ATTENDANCE
                            Dim importAttendanceHist = New ImportAttendanceHistory
                            Dim Columns() As String = {"ID",
                            "ChildUniqueID",
                            "ProviderID",
                            "AttendanceDate",
                            "TotalHours",
                            "Breakfast",
                            "Lunch",
                            "Snack",
                            "Dinner",
                            "TimeIn",
                            "TimeOut",
                            "Hours",
                            "LatchKey",
                            "Classname",
                            "RoomNumber",
                            "ProgramID",
                            "Department",
                            "AttendanceRangeStart",
                            "AttendanceRangeStop"}
                            For i = 1 To csvData.Length - 1
                                Dim Prop As PropertyInfo = importAttendanceHist.GetType().GetProperty(Columns(i))
                                ' A column whose property is missing on the staging type is
                                ' skipped instead of throwing; the HP branches below do the same.
                                If Prop IsNot Nothing Then Prop.SetValue(importAttendanceHist, CTypeDynamic(DefaultIfEmpty(csvData(i).Replace(ControlChars.Quote, ""), Nothing), Prop.PropertyType), Nothing)
                            Next
                            CAREDataRepository.Entities.ImportAttendanceHistories.AddObject(importAttendanceHist)
                            CAREDataRepository.Entities.SaveChanges()
                        ElseIf csvData(0) = "HC7" Then 'SCHOOL
                            Dim importSchool = New ImportChildSchool
                            Dim Columns() As String = {"ID",
                            "ChildUniqueID",
                            "SchoolName",
                            "SchoolTrackName",
                            "StartDate",
                            "StopDate"}
                            For i = 1 To csvData.Length - 1
                                Dim Prop As PropertyInfo = importSchool.GetType().GetProperty(Columns(i))
                                Prop.SetValue(importSchool, CTypeDynamic(DefaultIfEmpty(csvData(i).Replace(ControlChars.Quote, ""), Nothing), Prop.PropertyType), Nothing)
                            Next
                            CAREDataRepository.Entities.ImportChildSchools.AddObject(importSchool)
                            CAREDataRepository.Entities.SaveChanges()
                        ElseIf csvData(0) = "HC8" Then 'RACE
                            Dim importRace = New ImportChildRace
                            Dim Columns() As String = {"ID",
                            "ChildUniqueID",
                            "RaceID"}
                            For i = 1 To csvData.Length - 1
                                Dim Prop As PropertyInfo = importRace.GetType().GetProperty(Columns(i))
                                Prop.SetValue(importRace, CTypeDynamic(DefaultIfEmpty(csvData(i).Replace(ControlChars.Quote, ""), Nothing), Prop.PropertyType), Nothing)
                            Next
                            CAREDataRepository.Entities.ImportChildRaces.AddObject(importRace)
                            CAREDataRepository.Entities.SaveChanges()
                        ElseIf csvData(0) = "HS1" Then 'SCHEDULE
                            ' Every staged schedule gets ImportID 1.
                            Dim importSchedule = New ImportSchedule With {.ImportID = 1}
                            Dim Columns() As String = {"ID",
                            "ScheduleUniqueID",
                                "ChildUniqueID",
                                "ProviderID",
                                "StartDate",
                                "StopDate",
                                "PrimaryProvider",
                                "IncludeInProjection",
                                "IncludeInFamilyFee",
                                "PayFamily",
                                "Related",
                                "SiblingDiscount",
                                "PayActual",
                                "PayEnrolled",
                                "Premium",
                                "SpecialNeedsRMRMultiplier",
                                "Vacation",
                                "RateTypeID",
                                "FullTimeRate",
                                "PartTimeRate",
                                "Sunday",
                                "Monday",
                                "Tuesday",
                                "Wednesday",
                                "Thursday",
                                "Friday",
                                "Saturday",
                                "Variable",
                                "ProgramID",
                                "Department",
                                "StartTime",
                                "StopTime",
                                "Hours",
                                "Classname",
                                "RoomNumber"}
                            For i = 1 To csvData.Length - 1
                                Dim Prop As PropertyInfo = importSchedule.GetType().GetProperty(Columns(i))
                                Prop.SetValue(importSchedule, CTypeDynamic(DefaultIfEmpty(csvData(i).Replace(ControlChars.Quote, ""), Nothing), Prop.PropertyType), Nothing)
                            Next
                            CAREDataRepository.Entities.ImportSchedules.AddObject(importSchedule)
                            CAREDataRepository.Entities.SaveChanges()
                        ElseIf csvData(0) = "HS2" Then ' SCEDULE FIXED FEE
                            Dim importFee = New ImportScheduleFixedFee
                            Dim Columns() As String = {"ID",
                            "ScheduleUniqueID",
                            "FeeDate",
                            "FeeDescription",
                            "FeeAmount",
                            "AppliesTo",
                            "Recurrence",
                            "FeeTypeID",
                            "ProgramID",
                            "Department",
                            "PaidByParent"}
                            For i = 1 To csvData.Length - 1
                                Dim Prop As PropertyInfo = importFee.GetType().GetProperty(Columns(i))
                                ' PaidByParent falls back to False when its field is empty.
                                If i = 10 Then
                                    importFee.PaidByParent = DefaultIfEmpty(csvData(i).Replace(ControlChars.Quote, ""), False)
                                Else
                                    Prop.SetValue(importFee, CTypeDynamic(DefaultIfEmpty(csvData(i).Replace(ControlChars.Quote, ""), Nothing), Prop.PropertyType), Nothing)
                                End If
                            Next
                            CAREDataRepository.Entities.ImportScheduleFixedFees.AddObject(importFee)
                            CAREDataRepository.Entities.SaveChanges()
                        ElseIf csvData(0) = "HP1" Then 'PROVIDER
                            ' The provider repository is created only when the first HP1 line
                            ' needs its code lookup.
                            If ProviderRepository Is Nothing Then
                                ProviderRepository = CAREDataRepository.ProviderRepository(0)
                            End If
                            Dim importProvider = New ImportProvider
                            Dim Columns() As String = {"ID",
                            "ProviderID",
                            "ProviderTypeID",
                            "ProviderName",
                            "Address1",
                            "Address2",
                            "City",
                            "State",
                            "ZipCode",
                            "MailAddress1",
                            "MailAddress2",
                            "MailCity",
                            "MailState",
                            "MailZipCode",
                            "Phone",
                            "Extension",
                            "CellPhone",
                            "Fax",
                            "Email",
                            "ProviderAPID",
                            "TaxID",
                            "VacationsAllowed",
                            "TermNotices",
                            "HoldPayments",
                            "AbsenceCharge",
                            "FCCNetwork",
                            "Contact",
                            "PayeeName",
                            "Denied",
                            "DenialDate",
                            "ContractDate",
                            "Description",
                            "ProviderClassificationID",
                            "SpanishSpeaking",
                            "AgencyOwnedCenter",
                            "MaximumEnrollment",
                            "NativeLanguageID",
                            "ServiceStartDate",
                            "ServiceStopDate",
                            "DateUpdated",
                            "HoursFrom",
                            "HoursTo",
                            "HoursMonday",
                            "HoursTuesday",
                            "HoursWednesday",
                            "HoursThursday",
                            "HoursFriday",
                            "HoursSaturday",
                            "HoursSunday",
                            "HoursFlex",
                            "Hours24",
                            "NonTraditionalHours",
                            "SchoolAgeOption",
                            "AgesFrom",
                            "AgesFromMonths",
                            "AgesTo",
                            "AgesToMonths",
                            "ReasonClosed",
                            "LicCapInf",
                            "LicenseNoInfant",
                            "LicCapPS",
                            "LicenseNoPreSchool",
                            "LicCapSA",
                            "LicenseNoSchool",
                            "LicCapFCC",
                            "LicenseNoFCC",
                            "LicenseDate",
                            "DirectDeposit",
                            "DirectDepositStartDate",
                            "DirectDepositStopDate",
                            "DirectDepositAccountTypeCode",
                            "BankTransitNumber",
                            "BankAccountNumber",
                            "InHomeCare",
                            "SectarianCare"}
                            For i = 1 To csvData.Length - 1
                                Dim Prop As PropertyInfo = importProvider.GetType().GetProperty(Columns(i))
                                If Prop IsNot Nothing Then
                                    ' The provider type code at position 2 becomes an ID through
                                    ' ProvtypeCodeToID.
                                    If i = 2 Then 'provider type code
                                        Dim tID As Integer = ProviderRepository.ProvtypeCodeToID(csvData(i).Replace(ControlChars.Quote, ""))
                                        Prop.SetValue(importProvider, tID, Nothing)
                                    Else
                                        Prop.SetValue(importProvider, CTypeDynamic(DefaultIfEmpty(csvData(i).Replace(ControlChars.Quote, ""), Nothing), Prop.PropertyType), Nothing)
                                    End If
                                End If
                            Next
                            CAREDataRepository.Entities.ImportProviders.AddObject(importProvider)
                            CAREDataRepository.Entities.SaveChanges()
                        ElseIf csvData(0) = "HP2" Then 'PROVIDER LOG
                            Dim importLog = New ImportProviderLog
                            Dim Columns() As String = {"ID",
                            "ProviderID",
                            "LogDate",
                            "LogNotes"}
                            For i = 1 To csvData.Length - 1
                                Dim Prop As PropertyInfo = importLog.GetType().GetProperty(Columns(i))
                                If Prop IsNot Nothing Then Prop.SetValue(importLog, CTypeDynamic(DefaultIfEmpty(csvData(i).Replace(ControlChars.Quote, ""), Nothing), Prop.PropertyType), Nothing)
                            Next
                            CAREDataRepository.Entities.ImportProviderLogs.AddObject(importLog)
                            CAREDataRepository.Entities.SaveChanges()
                        ElseIf csvData(0) = "HP3" Then 'PROVIDER NON OP DAY
                            Dim importNon = New ImportProviderNonOperationalDay
                            Dim Columns() As String = {"ID",
                            "ProviderID",
                            "ClassName",
                            "RoomNumber",
                            "NonOperationalDate",
                            "NonOperationalPay"}
                            For i = 1 To csvData.Length - 1
                                Dim Prop As PropertyInfo = importNon.GetType().GetProperty(Columns(i))
                                If Prop IsNot Nothing Then Prop.SetValue(importNon, CTypeDynamic(DefaultIfEmpty(csvData(i).Replace(ControlChars.Quote, ""), Nothing), Prop.PropertyType), Nothing)
                            Next
                            CAREDataRepository.Entities.ImportProviderNonOperationalDays.AddObject(importNon)
                            CAREDataRepository.Entities.SaveChanges()
                        ElseIf csvData(0) = "HP4" Then 'PROVIDER CLASSROOM
                            Dim importRoom = New ImportClassroom
                            Dim Columns() As String = {"ID",
                            "ProviderID",
                            "Classname",
                            "RoomNumber"}
                            For i = 1 To csvData.Length - 1
                                Dim Prop As PropertyInfo = importRoom.GetType().GetProperty(Columns(i))
                                If Prop IsNot Nothing Then Prop.SetValue(importRoom, CTypeDynamic(DefaultIfEmpty(csvData(i).Replace(ControlChars.Quote, ""), Nothing), Prop.PropertyType), Nothing)
                            Next
                            CAREDataRepository.Entities.ImportClassrooms.AddObject(importRoom)
                            CAREDataRepository.Entities.SaveChanges()
                        End If
                    End If

                End While
                ' Puts the stream back where it was when reading began.
                memstr.Position = keep

                ' The staged data is processed in this order: families, children, providers,
                ' provider-related data, then schedules; all but the provider-related step receive
                ' the user ID.
                CAREDataRepository.Entities.ImportTmpFamily(UserID)
                CAREDataRepository.Entities.ImportTmpChild(UserID)
                CAREDataRepository.Entities.ImportTmpProvider(UserID)
                CAREDataRepository.Entities.ImportTmpProviderRelatedData()
                CAREDataRepository.Entities.ImportTmpSchedule(UserID)

                ' The import/export lock is released only after the procedures finish, and
                ' ImportStatus 1 is handed to the redirected page.
                LockRepository.DeleteLock("CARE Import/Export")
                TempData("ImportStatus") = 1
                Return RedirectToAction("ImportExportCARERecords")

            ElseIf CBool(form("Export")) Then ' EXPORT MENU
                ' The posted division, program group and dates become route values that bind to
                ' UpdateExportCARERecords' parameters.
                Return RedirectToAction("UpdateExportCARERecords", New With {.DivisionID = form("DivisionID"), .ProgramGroupID = form("ProgramGroupID"), .StartDate = form("StartDate"), .StopDate = form("StopDate")})
            End If

            Return Nothing


        End Function

        ''' <summary>
        ''' Runs spExportCARE_Family and returns every row of every result table as uppercase
        ''' comma-separated text in a downloadable file, then releases the import/export lock.
        ''' </summary>
        Function UpdateExportCARERecords(DivisionID As Integer, ProgramGroupID As Integer, StartDate As Date?, StopDate As Date?) As ActionResult

            Dim datasetitems As New List(Of System.Data.SqlClient.SqlParameter)
            ' Division and program group pass through FixDataType and DefaultIfEmpty with a 0
            ' fallback; the dates pass through DefaultIfEmpty with a Nothing fallback.
            datasetitems.Add(New System.Data.SqlClient.SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(DivisionID, 8), 0)))
            datasetitems.Add(New System.Data.SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(ProgramGroupID, 8), 0)))
            datasetitems.Add(New System.Data.SqlClient.SqlParameter("@criStartDate", DefaultIfEmpty(StartDate, Nothing)))
            datasetitems.Add(New System.Data.SqlClient.SqlParameter("@criStopDate", DefaultIfEmpty(StopDate, Nothing)))

            ' The procedure may return several tables; all of them are read from one DataSet.
            Dim dsResult As DataSet = New DatabaseUtilities(CAREDataRepository.Entities.Connection).ExecuteProcedureReturnDataSetWithMultipleTables("spExportCARE_Family", datasetitems.ToArray())
            Dim ListRows As New List(Of String)
            ' Tables are written one after another with no header lines; strBuilderRows starts as
            ' Nothing so the first value gets no leading comma, and values ab and 3 give the row
            ' AB,3.
            For Each table In dsResult.Tables
                For Each row As DataRow In table.Rows
                    Dim strBuilderRows As String = Nothing
                    For Each data As DataColumn In table.Columns
                        If strBuilderRows IsNot Nothing Then strBuilderRows += ","
                        strBuilderRows += row(data.ColumnName).ToString.ToUpper
                    Next
                    ListRows.Add(strBuilderRows)
                Next
            Next
            dsResult.Dispose()

            ' Prepare file content
            Dim listAllRows As String = ""
            For Each Row In ListRows
                ' Rows are joined with the server's line break, with no break after the last row;
                ' the text is then UTF-8 encoded.
                If listAllRows <> "" Then listAllRows += Environment.NewLine
                listAllRows += Row
            Next
            Dim fileData As Byte() = System.Text.Encoding.UTF8.GetBytes(listAllRows)
            Dim FileName As String = "ExportCARE.txt"

            ' Determine content type
            Dim contentType As String = ""
            ' The content type follows the last three characters of the file name; for
            ' ExportCARE.txt they are txt, so text/plain is sent.
            Dim sExtension As String = Right(FileName, 3)
            If sExtension = "csv" Then
                contentType = "text/csv"
            Else
                contentType = "text/plain"
            End If

            ' The lock is released before the file is returned, on the same path that builds the
            ' export.
            LockRepository.DeleteLock("CARE Import/Export")

            Return File(fileData, contentType, FileName)
        End Function
    End Class

End Namespace
