Imports System.Web.Mvc
Imports CAREData
Imports System.Web

Namespace CAREWeb.Areas.Setup.Controllers
  Public Class AttendanceSheetStatusGroupProgramController
        Inherits EntityListController(Of CAREData.AttendanceSheetStatusGroupProgram)

        Private AttendanceSheetStatusGroupProgramRepository As CAREData.AttendanceSheetStatusGroupProgramRepository

        ''' <summary>
        ''' Handles operations prior to loading the view to initialize the repository and common viewbag values.
        ''' </summary>
        ''' <param name="filterContext">The filter context.</param>
        Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)

            'Initialize the CARE data repository
            CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)

            ' The repository uses the same Entities as CAREDataRepository, so both work through
            ' one context per request.
            AttendanceSheetStatusGroupProgramRepository = New AttendanceSheetStatusGroupProgramRepository(CAREDataRepository.Entities, User.Identity.Name)
            ' This is registered before the base call, so the base step sees this repository, its
            ' validator and the messages set here.
            Me.SetPrimaryRepository(AttendanceSheetStatusGroupProgramRepository)

            CustomPropertyObjectName = "SetupAttendanceSheetStatusGroupProgramForm"

            AddValidator(Me.AttendanceSheetStatusGroupProgramRepository.AttendanceSheetStatusGroupProgramValidator)

            ViewData("SetupItem") = "AttendanceSheetStatusGroupProgram"
            ViewData("SetupItemDisplay") = "Attendance Sheet Status Group/Program"

            ' ColumnWidth variables for Index View
            ViewData("ActionButton_Width") = "7%"
            ' The column widths add up to 94% (7 + 44 + 43).
            ViewData("AttendanceSheetStatusGroupID_Width") = "44%"
            ViewData("ProgramID_Width") = "43%"

            ' Among these setup controllers, only this one passes the user name to the view.
            ViewData("UserName") = Me.User.Identity.Name

            'Set user messages
            CreateSuccessMessage = "The entry was successfully created."
            DeleteSuccessMessage = "The entry was successfully deleted."
            UpdateSuccessMessage = "The entry was successfully updated."

            'grab the user agent string, to determine which type of browser the user is using.
            ViewData("UserAgent") = Request.Headers("User-Agent")

            'Call the base Actions
            MyBase.OnActionExecuting(filterContext)

        End Sub


        ''' <summary>
        ''' Binds the form fields to the model.
        ''' </summary>
        ''' <param name="entityRecord">The entity record.</param>
        ''' <param name="form">The form fields collection.</param>
        ''' <returns>Object.</returns>
        Public Overrides Function BindModel(entityRecord As Object, form As System.Web.Mvc.FormCollection) As Object

            Dim attendanceSheetStatusGroupProgram As CAREData.AttendanceSheetStatusGroupProgram = entityRecord

            'Explicitly bind controller based generated form fields
            PropertyList.Add("AttendanceSheetStatusGroupID")
            ' Only the two ID fields are bound, so a posted record can change only which group and
            ' program it links.
            PropertyList.Add("ProgramID")

            'Bind model will update the record with any values that are in the form.
            If TryUpdateModel(attendanceSheetStatusGroupProgram, PropertyList.ToArray, form.ToValueProvider) Then
                Return attendanceSheetStatusGroupProgram
            End If

            ' This is reached when binding fails. The errors are in ModelState, and the record may
            ' already hold some of the posted values.
            Return entityRecord

        End Function

    ''' <summary>
    ''' Shows the index view.
    ''' </summary>
    ''' <returns>ActionResult.</returns>
    Function Index() As ActionResult

      Return View()

    End Function

  End Class
End Namespace
