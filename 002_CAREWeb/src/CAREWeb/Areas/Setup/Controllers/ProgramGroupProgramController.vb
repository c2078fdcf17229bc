' Sets up the list that links program groups to programs, using the inherited entity-list
' controller. OnActionExecuting creates the per-user repositories, registers the primary
' repository and validator, and puts labels, column widths and the user name into ViewData. Only
' then does it call the base handler. BindModel binds just the two foreign key ids from the form.
#Region "Imports"

Imports System.Web.Mvc
Imports CAREData

#End Region

Namespace CAREWeb.Areas.Setup.Controllers

    Public Class ProgramGroupProgramController
        Inherits EntityListController(Of ProgramGroupProgram)


#Region "Declarations & Initialization"

        ''' <summary>
        ''' Assigned in OnActionExecuting at the start of every action.
        ''' </summary>
        Private ProgramGroupProgramRepository As ProgramGroupProgramRepository

#End Region

#Region "Action Results & Supporting Methods"

        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)

            '' setup most addressing repositories
            CAREDataRepository = New CAREData.CAREDataRepository(_CAREContext, User.Identity.Name)
            ProgramGroupProgramRepository = New CAREData.ProgramGroupProgramRepository(CAREDataRepository.Entities, User.Identity.Name)

            '' setup primary repository for save processing of HTTP Post back data
            SetPrimaryRepository(ProgramGroupProgramRepository)

            CustomPropertyObjectName = "SetupProgramGroupProgramForm"
            AddValidator(ProgramGroupProgramRepository.ProgramGroupProgramValidator)

            '' setup common columns display
            ViewData("SetupItem") = "ProgramGroupProgram"
            ViewData("SetupItemDisplay") = "Program Group/Program"
            ViewData("ActionButton_Width") = "7%"
            ViewData("ProgramGroupID_Width") = "44%"
            ' Widths total 94% (7+44+43).
            ViewData("ProgramID_Width") = "43%"
            ' The current user's name is made available to the view alongside the column settings.
            ViewData("UserName") = User.Identity.Name

            '' setup system messages
            CreateSuccessMessage = "The entry was successfully created."
            DeleteSuccessMessage = "The entry was successfully deleted."
            UpdateSuccessMessage = "The entry was successfully updated."

            ViewData("UserAgent") = Request.Headers("User-Agent")

            ' Base handling follows the setup so it runs with the configured repository and
            ' validator.
            MyBase.OnActionExecuting(filterContext)

        End Sub

        Public Overrides Function BindModel(entityRecord As Object, ByVal form As FormCollection) As Object

            Dim ProgramGroupProgram As ProgramGroupProgram
            ProgramGroupProgram = CType(entityRecord, ProgramGroupProgram)

            ' Only the two ids are bound. Each row is a pairing of a program group with a program.
            PropertyList.Add("ProgramGroupID")
            PropertyList.Add("ProgramID")

            ' Properties outside the list are never taken from the form. A failed bind leaves its
            ' errors in ModelState and returns entityRecord.
            If TryUpdateModel(ProgramGroupProgram, PropertyList.ToArray, form.ToValueProvider()) Then
                Return ProgramGroupProgram
            Else
                Return entityRecord
            End If

        End Function

#End Region

        Function Index() As ActionResult

            Return View()

        End Function

    End Class

End Namespace
