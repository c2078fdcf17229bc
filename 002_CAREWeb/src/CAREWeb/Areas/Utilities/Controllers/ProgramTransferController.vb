' Serves the program transfer screen. OnActionExecuting builds the data repository and its
' transfer and program repositories, registers the transfer validator and form name with the base
' list controller, and only then lets the base run. BindModel copies just the two program ID
' fields from a posted form onto a transfer record. GetProgramName turns both IDs into names for
' display, and Transfer asks the transfer repository to apply transfers from an effective date.
Imports System.Web.Mvc
Imports CAREData

Namespace CAREWeb.Areas.UtilitiesArea.Controllers
    Public Class ProgramTransferController
        Inherits EntityListController(Of ProgramTransfer)

        Private ProgramTransferRepository As ProgramTransferRepository
        Private ProgramRepository As ProgramRepository
        ''' <summary>
        ''' Everything is set up before MyBase.OnActionExecuting, so the base sees the repositories,
        ''' validator and form name already in place.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)

            'Initialize repositories
            CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
            ProgramTransferRepository = CAREDataRepository.ProgramTransferRepository()
            ProgramRepository = CAREDataRepository.ProgramRepository()

            'Set primary repository for new entities
            Me.SetPrimaryRepository(ProgramTransferRepository)

            'Set custom property object name
            CustomPropertyObjectName = "ProgramTransferForm"

            'Set entity validator
            Me.AddValidator(ProgramTransferRepository.ProgramTransferValidator)

            ' Makes the request's User-Agent header available to the views; it is Nothing when the
            ' header is absent.
            ViewData("UserAgent") = Request.Headers("User-Agent")

            MyBase.OnActionExecuting(filterContext)
        End Sub
        Function Index() As ActionResult
            Return View()
        End Function

        Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object

            Dim program_transfer = CType(entityRecord, ProgramTransfer)

            ' TryUpdateModel binds only the names in PropertyList, which now include these two ID
            ' fields.
            PropertyList.Add("ProgramIDOriginal")
            PropertyList.Add("ProgramIDNew")

            Dim result As Boolean
            result = TryUpdateModel(program_transfer, PropertyList.ToArray, form.ToValueProvider)

            ' Both branches return the same object, since program_transfer is only a cast of
            ' entityRecord; binding errors reach the caller through ModelState.
            If result = True Then
                Return program_transfer
            Else
                Return entityRecord
            End If
        End Function
        Function GetProgramName(OriginalID As Integer?, NewID As Integer?) As JsonResult
            ' These stay empty strings unless the condition below passes.
            Dim OriginalProgram As String = ""
            Dim NewProgram As String = ""
            If OriginalID.HasValue And NewID Then
                Dim originalProg As Program = ProgramRepository.Find(OriginalID.Value)
                Dim newProg As Program = ProgramRepository.Find(NewID.Value)
                ' An ID with no matching program yields an empty name rather than an error.
                OriginalProgram = If(originalProg IsNot Nothing, originalProg.Name, "")
                NewProgram = If(newProg IsNot Nothing, newProg.Name, "")
            End If
            Return Json(New With {
                .originalProgramName = OriginalProgram,
                .newProgramName = NewProgram
            }, JsonRequestBehavior.AllowGet)
        End Function

        <HttpPost>
        Function Transfer(EffectiveDate As Date, IncludeFuture As Boolean) As JsonResult
            ' The repository decides which transfers apply and what IncludeFuture adds; its
            ' Boolean is sent back to the page as result.
            Dim result As Boolean = ProgramTransferRepository.Transfer(EffectiveDate, IncludeFuture)
            Return Json(New With {
                .result = result
            }, JsonRequestBehavior.AllowGet)
        End Function

    End Class
End Namespace
