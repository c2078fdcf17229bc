' Four report controllers built on ReportController turn posted criteria into SqlParameter arrays
' and hand them to the base Preview, along with a report object, a stored procedure name and
' optionally a file name, to render the report or export it. Each controller sets ObjectName and
' calls SetSecurityInformation in OnActionExecuting before any action runs, and each Index calls
' CheckSecurityRightsReport, turning a ModelValidationException into the Error view. The fee
' projection controller can also start a long calculation through spCalc, report its progress to a
' polling status screen and record a cancel request through a separate procedure. Unselected
' numeric criteria mostly go to the database as 0 and unselected dates as DBNull.
Imports CAREWeb.Utilities
Imports CAREData
Imports CAREData.ModelValidation.Validations
Imports System.Data.Entity.Infrastructure
Imports System.Data.SqlClient
Imports System.Web.UI.WebControls
Imports System.Web.UI
Imports System.Web
Imports System.Web.Mvc
Imports GrapeCity.ActiveReports.Core.Localization

Namespace CAREWeb.Areas.Reports.Controllers

    ''' <summary>
    ''' Read-only session state does not take the exclusive session lock, so
    ''' ProjectionStatus_CheckStatus and ProjectionProcessCancel requests from the same session are
    ''' not queued behind a ProcessProjection call that is still running.
    ''' </summary>
    <System.Web.Mvc.SessionState(System.Web.SessionState.SessionStateBehavior.ReadOnly)>
    Public Class FamilyFeeProjectionReportController
        Inherits ReportController

        ''' <summary>
        ''' Runs before every action of this controller, so the validations and client rules are
        ''' rebuilt on each request.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)

            ObjectName = "FamilyFeeProjectionReport"
            SetSecurityInformation()

            ' Each date gets both a format rule and a non-empty rule, and the range rule compares
            ' the two fields, so a stop date one day before the start date is rejected.
            Validator.Validations.Add(New ValidateDate("StartDate", "A valid start date is required."))
            Validator.Validations.Add(New ValidateNotEmpty("StartDate", "You must enter a start date."))
            Validator.Validations.Add(New ValidateDate("StopDate", "A valid stop date is required."))
            Validator.Validations.Add(New ValidateNotEmpty("StopDate", "You must enter a stop date."))
            Validator.Validations.Add(New ValidateDateRange("StartDate", "StopDate", "The stop date cannot occur earlier than the start date."))
            Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))

            'Validations for the lookup fields 
            Validator.Validations.Add(New ValidateInteger("ChildID", "A valid child ID is required."))
            ' The lookup IDs get only an integer rule and no non-empty rule; SetCriteria sends an
            ' empty lookup as 0.
            Validator.Validations.Add(New ValidateInteger("FamilyID", "A valid family ID is required."))
            Validator.Validations.Add(New ValidateInteger("ProviderID", "A valid provider ID is required."))
            Validator.Validations.Add(New ValidateInteger("ProgramGroupID", "A valid program group ID is required."))

            ' The client rules are produced after every validation above has been added, so a
            ' validation added below this line would be missing from them.
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()
        End Sub

        Function Index() As ActionResult
            ' Shows a view of the report settings. 
            Try
                ' The start and stop defaults come from the ProjectionStart and ProjectionStop
                ' system options, read as text and converted to dates.
                ViewData("StartDate") = System.Convert.ToDateTime(CAREDataRepository.GetSystemOption("ProjectionStart").ToString())
                ViewData("StopDate") = System.Convert.ToDateTime(CAREDataRepository.GetSystemOption("ProjectionStop").ToString())
                ' Rights are looked up for the separate FamilyFeeProcessProjectionReport object
                ' rather than for this controller's ObjectName, so the view can treat the
                ' projection run apart from the report.
                ViewData("FamilyFeeProjectionProcessSecurityObject") = CAREDataRepository.SecurityRepository.FindObjectRights("FamilyFeeProcessProjectionReport")

                ViewData("Programs") = CAREDataRepository.Programs_MultiSelect()
                ' The view data above is filled before this check, but a failed check discards it
                ' by returning the Error view.
                CAREDataRepository.CheckSecurityRightsReport() ' This throws exceptions when the user does not have sufficient rights.
                Return View()
            Catch ex As ModelValidation.ModelValidationException
                    ProcessValidationErrors(ex, CAREDataRepository)
                    DisplayNotice(ex.Message)
                    Return View("Error")
            End Try
        End Function

        Public Function SetCriteria(ByVal form As FormCollection, ByVal reportOrCalc As String) As List(Of SqlParameter)
            Dim ParameterList = New List(Of SqlParameter)

            ' At this point, input validation has been performed by the model and values are set to defaults if empty. 
            ParameterList.Add(New SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)))
            ParameterList.Add(New SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)))
            ParameterList.Add(New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
            ParameterList.Add(New SqlParameter("@criFamilyID", DefaultIfEmpty(FixDataType(form("FamilyID"), SqlDbType.Int), 0)))
            ParameterList.Add(New SqlParameter("@criChildID", DefaultIfEmpty(FixDataType(form("ChildID"), SqlDbType.Int), 0)))

            ' For the report the multi-select list is passed as text, for example "3,7,9", or
            ' DBNull when nothing is selected.
            If reportOrCalc = "Report" Then
                'Add in multiple selection box
                ParameterList.Add(New SqlParameter("@criProgramID", DefaultIfEmpty(FixDataType(form("ProgramIDs"), SqlDbType.NVarChar), DBNull.Value)))
            ElseIf reportOrCalc = "Calc" Then
                ' The calculation takes a single program, so a list such as "3,7" becomes 0, while
                ' "3" is passed as the raw form string without FixDataType, and a missing value
                ' becomes 0.
                Dim criProgramID = form("ProgramIDs")
                If criProgramID IsNot Nothing AndAlso criProgramID.Contains(",") Then
                    ParameterList.Add(New SqlParameter("@criProgramID", 0))
                Else
                    ParameterList.Add(New SqlParameter("@criProgramID", DefaultIfEmpty(criProgramID, 0)))
                End If
            End If

            ParameterList.Add(New SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), SqlDbType.Int), 0)))
            ParameterList.Add(New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), SqlDbType.Int), 0)))
            ParameterList.Add(New SqlParameter("@criSpecialistID", DefaultIfEmpty(FixDataType(form("SpecialistID"), SqlDbType.Int), 0)))


            ' The checkbox value is converted by GetCheckboxValue rather than FixDataType.
            ParameterList.Add(New SqlParameter("@criWaivedFee", Global.CAREWeb.Utilities.GetCheckboxValue(form("WaivedFee"))))

            Return ParameterList
        End Function

        <HttpPost()>
        Public Function ProcessProjection(form As FormCollection) As JsonResult
            ' Validate the form contents against the schema for this form. 
            Dim ParameterList As List(Of SqlParameter) = SetCriteria(form, "Calc")
            ParameterList.Add(New SqlParameter("@criUserID", CAREDataRepository.UserID))
            ParameterList.Add(New SqlParameter("@criOption", 5))

            'Call new stored procedure to begin the processing. 
            Dim objDatabaseUtil As DatabaseUtilities = New DatabaseUtilities(CAREDataRepository.Entities.Connection)
            Dim result As Integer = objDatabaseUtil.ExecuteProcedure("spCalc", False, 3600, ParameterList.ToArray)

            Return Json(New With {.success = result})
        End Function

        ''' <summary>
        ''' Reads the first row of the projection status set so that a client polling during a run
        ''' can show progress, for example currentRecord 250 with totalRecordCount 1000 is 25
        ''' percent. AllowGet is needed because MVC refuses JSON results for GET requests by
        ''' default.
        ''' </summary>
        Function ProjectionStatus_CheckStatus() As JsonResult
            ' Returns a Json object to be used by the ProjectionStatus screen
            Dim Result As CAREData.FamilyFeeProjection_CheckStatus_Item
            Result = CAREDataRepository.Entities.FamilyFeeProjection_CheckStatus.FirstOrDefault
            Return Json(New With {.currentRecord = Result.CurrentRecord,
                                  .totalRecordCount = Result.TotalRecordCount},
                        JsonRequestBehavior.AllowGet)
        End Function

        Function ProjectionProcessCancel() As JsonResult
            ' Sets the Family fee projection process control properties to cancel the process. 
            Dim ParameterList As New List(Of SqlParameter)

            ' At this point, input validation has been performed by the model and values are set to defaults if empty. 
            ParameterList.Add(New SqlParameter("@criCancelled", 1))

            Dim objDatabaseUtil As New DatabaseUtilities(CAREDataRepository.Entities.Connection)
            Dim result = objDatabaseUtil.ExecuteProcedure("sfrmFamilyFeeProjectionCancel", ParameterList.ToArray)
            Return Json(New With {.success = result},
                        JsonRequestBehavior.AllowGet)
        End Function

        ''' <summary>
        ''' Returns the status screen that polls ProjectionStatus_CheckStatus and can call
        ''' ProjectionProcessCancel.
        ''' </summary>
        Function Status() As ActionResult
            Return View()
        End Function

        Function DisplayReport(ByVal form As FormCollection) As ActionResult
            ' At this point, input validation has been performed by the model and values are set to defaults if empty. 
            'Create a list of SQL Parameters to pass to the stored procedure
            Dim ParameterList As List(Of SqlParameter) = SetCriteria(form, "Report")
            ParameterList.Add(New SqlParameter("@criIncludeAdjustment", Global.CAREWeb.Utilities.GetCheckboxValue(form("IncludeAdjustment"))))

            Report = New FamilyFeeProjectionReport
            CriteriaData = form
            StoredProcedureName = "srptFamilyFeeProjection"
            Timeout = 5600
            Parameters = ParameterList.ToArray()
            FileName = "FamilyFeeProjectionReport"
            ' FormCollection joins repeated fields with commas, so only the first value is read;
            ' "1" gives Preview(True, 1, True), "2" gives Preview(True, 2, False), and a missing
            ' field gives Preview(False, 0, False).
            If form("isExcelExport") Is Nothing = False Then
                Dim values As String() = form("isExcelExport").ToString.Split(",")
                ' The string is compared to an integer through Visual Basic's implicit conversion,
                ' so "1" matches 1.
                If values(0) = 1 Then
                    Return Preview(True, CInt(values(0)), True)
                ElseIf values(0) = 2 Then
                    Return Preview(True, CInt(values(0)), False)
                End If
            Else
                Return Preview(False, 0, False)
            End If
        End Function

    End Class

    ''' <summary>
    ''' Prints one payment plan queue entry identified by the posted ID; no validations are
    ''' registered, so the client rules come only from whatever the base class set up.
    ''' </summary>
    Public Class FamilyPaymentPlanReportController
        Inherits ReportController

        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)
            ObjectName = "FamilyPaymentPlan"
            SetSecurityInformation()

            ViewData("ClientSideValidations") = Validator.ClientSideValidations()
        End Sub

        Function Index() As ActionResult
            ' Shows a view of the report settings. 
            Try
                CAREDataRepository.CheckSecurityRightsReport() ' This throws exceptions when the user does not have sufficient rights.
                Return View()
            Catch ex As ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, CAREDataRepository)
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try
        End Function


        Function DisplayReport(ByVal form As FormCollection) As ActionResult
            Dim ParameterList = New List(Of SqlParameter)
            ' A missing or empty ID is sent as 0.
            ParameterList.Add(New SqlParameter("@criPaymentPlanQueueID", DefaultIfEmpty(FixDataType(form("ID"), SqlDbType.Int), 0)))
            Dim AdditionalParameterList = New List(Of SqlParameter)
            ' A second SqlParameter with the same name and value is created because one
            ' SqlParameter instance cannot belong to two parameter collections at once.
            AdditionalParameterList.Add(New SqlParameter("@criPaymentPlanQueueID", DefaultIfEmpty(FixDataType(form("ID"), SqlDbType.Int), 0)))


            Report = New FamilyPaymentPlanReport
            CriteriaData = form
            StoredProcedureName = "srptFamilyPaymentPlanQueue"
            Parameters = ParameterList.ToArray()
            AdditionalParameters = AdditionalParameterList.ToArray
            FileName = "FamilyPaymentPlanReport"


            ' No export branch exists here, so this report always goes through the preview path.
            Return Preview(False, 0, False)
        End Function

    End Class

    ''' <summary>
    ''' Lists duplicate family fee submissions and uses the FamilyFeeEntryForm security object
    ''' instead of a report-specific one.
    ''' </summary>
    Public Class FamilyFeeDuplicateReportController
        Inherits ReportController

        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)

            ObjectName = "FamilyFeeEntryForm"
            SetSecurityInformation()

            ' This is the view portion of validation for the model. 
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()
        End Sub

        ''' <summary>
        ''' Unlike the projection criteria, this list also carries the signed-in user from GetUserID
        ''' and a previously-billed flag.
        ''' </summary>
        Public Function SetCriteria(ByVal form As FormCollection) As List(Of SqlParameter)
            Dim ParameterList = New List(Of SqlParameter)

            ' At this point, input validation has been performed by the model and values are set to defaults if empty. 
            ParameterList.Add(New SqlParameter("@criFamilyID", DefaultIfEmpty(FixDataType(form("FamilyID"), SqlDbType.Int), 0)))
            ParameterList.Add(New SqlParameter("@criChildID", DefaultIfEmpty(FixDataType(form("ChildID"), SqlDbType.Int), 0)))
            ParameterList.Add(New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), SqlDbType.Int), 0)))
            ' The program ID goes through ReplaceValue instead of DefaultIfEmpty, unlike the other
            ' numeric criteria.
            ParameterList.Add(New SqlParameter("@criProgramID", ReplaceValue(FixDataType(form("ProgramID"), SqlDbType.Int), 0, 0)))
            ParameterList.Add(New SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), SqlDbType.Date), DBNull.Value)))
            ParameterList.Add(New SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), SqlDbType.Date), DBNull.Value)))
            ParameterList.Add(New SqlParameter("@criSpecialistID", DefaultIfEmpty(FixDataType(form("SpecialistID"), SqlDbType.Int), 0)))
            ParameterList.Add(New SqlParameter("@criUserID", GetUserID()))
            '3/30/2016 add criteria provider id
            ParameterList.Add(New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), SqlDbType.Int), 0)))

            ' An empty previously-billed value defaults to 2 rather than the 0 used for the other
            ' numeric fields.
            ParameterList.Add(New SqlParameter("@criPreviouslyBilled", DefaultIfEmpty(FixDataType(form("PreviouslyBilled"), SqlDbType.Int), 2)))

            Return ParameterList
        End Function

        ''' <summary>
        ''' Assigns the report, procedure, criteria and parameters on the base class and then picks
        ''' the output path from isExcelExport.
        ''' </summary>
        Function DisplayFamilyFeeDuplicateReport(ByVal form As FormCollection) As ActionResult
            Report = New FamilyFeeDuplicateReport
            StoredProcedureName = "srptFamilyFeeEntry_DuplicateSubmission"
            CriteriaData = form
            Parameters = SetCriteria(form).ToArray

            FileName = "FamilyFeeDuplicateReport"
            If form("isExcelExport") Is Nothing = False Then
                Dim values As String() = form("isExcelExport").ToString.Split(",")
                ' Any first value is passed on as the export type and the third argument is always
                ' True, so "2" gives Preview(True, 2, True).
                Return Preview(True, CInt(values(0)), True)
            Else
                Return Preview(False, 0, False)
            End If
        End Function

    End Class


    ''' <summary>
    ''' Reports restricted security rights filtered by search type, provider, family, user and
    ''' group, using the RestrictedRightReport security object.
    ''' </summary>
    Public Class RestrictedRightsReportController
        Inherits ReportController
        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)
            ObjectName = "RestrictedRightReport"
            SetSecurityInformation()

            ViewData("ClientSideValidations") = Validator.ClientSideValidations()
        End Sub

        Function Index() As ActionResult
            ' Shows a view of the report settings. 
            Try
                CAREDataRepository.CheckSecurityRightsReport() ' This throws exceptions when the user does not have sufficient rights.
                ' The security object list is ordered by Alias and projected to id and name pairs
                ' for the view's picker.
                ViewData("SecurityObject") = (From e In CAREDataRepository.Entities.Objects Order By e.Alias Select New With {.id = e.ID, .name = e.Alias}).ToList()


                ' The search-type choices come from SearchID below, and the chosen ID is posted
                ' back as SearchID for @criSearchID.
                ViewData("SearchIDFilter") = SearchID()

                Return View()
            Catch ex As ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, CAREDataRepository)
                DisplayNotice(ex.Message)
                Return View("Error")
            End Try
        End Function

        ''' <summary>
        ''' Every criterion is an integer defaulting to 0, and the same isExcelExport dispatch as
        ''' the fee projection report decides between export and preview.
        ''' </summary>
        Function DisplayReport(ByVal form As FormCollection) As ActionResult
            ' At this point, input validation has been performed by the model and values are set to defaults if empty. 
            'Create a list of SQL Parameters to pass to the stored procedure
            Dim ParameterList = New List(Of SqlParameter)
            ParameterList.Add(New SqlParameter("@criSearchID", DefaultIfEmpty(FixDataType(form("SearchID"), SqlDbType.Int), 0)))
            ParameterList.Add(New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), SqlDbType.Int), 0)))
            ParameterList.Add(New SqlParameter("@criFamilyID", DefaultIfEmpty(FixDataType(form("FamilyID"), SqlDbType.Int), 0)))
            ParameterList.Add(New SqlParameter("@criUserID", DefaultIfEmpty(FixDataType(form("UserID"), SqlDbType.Int), 0)))
            ParameterList.Add(New SqlParameter("@criGroupID", DefaultIfEmpty(FixDataType(form("GroupID"), SqlDbType.Int), 0)))

            ' AdditionalParameters is given an empty array rather than being left unset.
            Dim AdditionalParameterList = New List(Of SqlParameter)


            StoredProcedureName = "srptRestrictedSecurityObject"
            Report = New RestrictedRightsReport
            CriteriaData = form
            Parameters = ParameterList.ToArray()
            AdditionalParameters = AdditionalParameterList.ToArray

            If form("isExcelExport") Is Nothing = False Then
                Dim values As String() = form("isExcelExport").ToString.Split(",")
                If values(0) = 1 Then
                    Return Preview(True, CInt(values(0)), True)
                ElseIf values(0) = 2 Then
                    Return Preview(True, CInt(values(0)), False)
                End If
            Else
                Return Preview(False, 0, False)
            End If
        End Function


        Function SearchID() As List(Of Dropdown)
            Return New List(Of Dropdown) From {
                New Dropdown With {.ID = 0, .Name = "All"},
                New Dropdown With {.ID = 1, .Name = "Family"},
                New Dropdown With {.ID = 2, .Name = "Provider"}}
        End Function

        ''' <summary>
        ''' ID is a Byte, which is enough for the three fixed search-type values.
        ''' </summary>
        Public Class Dropdown
            Public Property ID As Byte
            Public Property Name As String
        End Class

    End Class
End Namespace
