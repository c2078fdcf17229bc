' Turns a posted criteria form into stored procedure parameters and report settings for the family
' fee statement report. DisplayReport builds two lists. One holds the @cri procedure criteria. The
' other holds unprefixed display values such as remittance and comment text. The installation's
' FamilyFeeStatement system option then selects the report class and procedure name, and may
' replace the division and date range with sub-form fields. Everything is copied onto inherited
' properties before Preview produces the result. OnActionExecuting assigns ObjectName before it
' calls SetSecurityInformation.
#Region " Imports "

Imports System.Data.SqlClient
Imports System.Web.Mvc
Imports CAREData
Imports CAREWeb.Utilities

#End Region

Namespace CAREWeb.Areas.Reports.Controllers
Public Class FamilyFeeStatementReportController
    Inherits ReportController

#Region " Methods "

    ''' <summary>
    ''' Runs before each action of this controller. The base setup runs first, then the object name
    ''' is set and security information is loaded, and the client-side validation rules are placed
    ''' in ViewData for the view.
    ''' </summary>
    Protected Overrides Sub OnActionExecuting(filterContext As ActionExecutingContext)
        MyBase.OnActionExecuting(filterContext)
        ObjectName = "FamilyFeeQueueForm"
        SetSecurityInformation()
        ViewData("ClientSideValidations") = Validator.ClientSideValidations()
    End Sub

	''' <summary>
	''' Reads the posted criteria, chooses the layout and procedure from the system option, stores
	''' the result on the inherited report properties, and returns either a normal preview or an
	''' Excel export.
	''' </summary>
	Function DisplayReport(ByVal form As FormCollection) As ActionResult
		Dim params As New List(Of SqlParameter)
		' This is the main-form division, kept only by the formats that do not read
		' DivisionID_SubForm. The integer is turned back into text and parsed again when
		' @criDivisionID is added after the format switch.
		Dim divisionID As Integer = form("DivisionID")
		' Blank FamilyID and InvoiceID are sent as DBNull. DataSource, BalanceType and similar
		' flags fall back to 0 instead.
		params.Add(New SqlParameter("@criFamilyID", DefaultIfEmpty(FixDataType(form("FamilyID"), 8), DBNull.Value)))
		params.Add(New SqlParameter("@criInvoiceID", DefaultIfEmpty(FixDataType(form("InvoiceID"), 8), DBNull.Value)))
		Dim StartDate As Date?
		Dim StopDate As Date?
		' If either Month or Year is absent, both dates stay null. Most formats overwrite these
		' dates from StartDate/StopDate in the format switch.
		If form("Month") Is Nothing Or form("Year") Is Nothing Then
			StartDate = Nothing
			StopDate = Nothing
		Else
			StartDate = DateSerial(form("Year"), form("Month"), 1)
			' The stop date is the day before the first of the next month. For Month 2 in a leap
			' year this is the first of March minus one day, giving the 29th.
			StopDate = DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Month, 1, DateSerial(form("Year"), form("Month"), 1)))
		End If
		params.Add(New SqlParameter("@criDataSource", DefaultIfEmpty(FixDataType(form("DataSource"), 20), 0)))
		params.Add(New SqlParameter("@criBalanceType", DefaultIfEmpty(FixDataType(form("BalanceType"), 20), 0)))
		' An AgencyID of 0 is swapped for DBNull, so selecting 0 sends a null agency criterion
		' rather than zero.
		params.Add(New SqlParameter("@criAgencyID", ReplaceValue(FixDataType(form("AgencyID"), 8), 0, DBNull.Value)))
		params.Add(New SqlParameter("@criTransactionTypeID", DefaultIfEmpty(FixDataType(form("TransactionTypeID"), 8), 0)))
		' Both the status and the mapped value are held as bytes. A status that matches none of
		' the cases leaves value at 0, the same code as ExcludeTerminated.
		Dim status As Byte = DefaultIfEmpty(FixDataType(form("FamilyTerminationStatus"), 20), 0)
		Dim value As Byte = 0

		' Maps the form's status to the procedure's code: All becomes 1, OnlyTerminated becomes 2,
		' ExcludeTerminated becomes 0.
		Select Case Convert.ToByte(status)
			Case Enumerations.TerminatedAndDeletedStatus.All
				value = 1
			Case Enumerations.TerminatedAndDeletedStatus.OnlyTerminated
				value = 2
			Case Enumerations.TerminatedAndDeletedStatus.ExcludeTerminated
				value = 0
		End Select
		params.Add(New SqlParameter("@criFamilyTerminatedStatus", value))
		params.Add(New SqlParameter("@criProgramID", DefaultIfEmpty(FixDataType(form("ProgramID"), 8), 0)))
		' SpecialistID follows the AgencyID rule: 0 becomes DBNull.
		params.Add(New SqlParameter("@criSpecialistID", ReplaceValue(FixDataType(form("SpecialistID"), 8), 0, DBNull.Value)))
		params.Add(New SqlParameter("@criVoid", DefaultIfEmpty(FixDataType(form("Void"), 20), 0)))
		params.Add(New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), 8), DBNull.Value)))
		' The LimitToProgram checkbox value is converted by GetCheckboxValue instead of the
		' empty-value defaulting used for the other criteria.
		params.Add(New SqlParameter("@criLimitToProgram", GetCheckboxValue(form("LimitToProgram"))))
		params.Add(New SqlParameter("@criReferenceNum", DefaultIfEmpty(FixDataType(form("ReferenceNum"), 22), DBNull.Value)))

		' Display-only values go here without an @ prefix. This list is assigned to
		' AdditionalParameters, separate from the procedure criteria.
		Dim addParams = New List(Of SqlParameter)
		addParams.Add(New SqlParameter("_DueDate", DefaultIfEmpty(FixDataType(form("DueDate"), 31), Nothing)))
		addParams.Add(New SqlParameter("_CriteriaStart", DefaultIfEmpty(FixDataType(form("CriteriaStart"), 31), Nothing)))
		addParams.Add(New SqlParameter("_CriteriaStop", DefaultIfEmpty(FixDataType(form("CriteriaStop"), 31), Nothing)))
		' Each backslash in Comments becomes a double-quote character. The form collection itself
		' is changed, so CriteriaData later holds the replaced text.
		If form.AllKeys.Contains("Comments") Then form("Comments") = form("Comments").ToString().Replace("\", """")
		addParams.Add(New SqlParameter("_Comments", DefaultIfEmpty(FixDataType(form("Comments"), 22), Nothing)))
		' VB treats a missing (Nothing) field as equal to an empty string, so the IIf yields ""
		' for both a missing and an empty field. The header, tear-off, remittance and remarks
		' fields all follow this pattern.
		addParams.Add(New SqlParameter("ReportHeader", DefaultIfEmpty(FixDataType(IIf((form("ReportHeaderVal") <> ""), form("ReportHeaderVal"), ""), 22), Nothing)))
		addParams.Add(New SqlParameter("Tear-offComment", DefaultIfEmpty(FixDataType(IIf((form("Tear-offComment") <> ""), form("Tear-offComment"), ""), 22), Nothing)))
		addParams.Add(New SqlParameter("RemittanceName", DefaultIfEmpty(FixDataType(IIf((form("RemittanceName") <> ""), form("RemittanceName"), ""), 22), Nothing)))
		addParams.Add(New SqlParameter("RemittanceAddress", DefaultIfEmpty(FixDataType(IIf((form("RemittanceAddress") <> ""), form("RemittanceAddress"), ""), 22), Nothing)))
		addParams.Add(New SqlParameter("RemittanceCity", DefaultIfEmpty(FixDataType(IIf((form("RemittanceCity") <> ""), form("RemittanceCity"), ""), 22), Nothing)))
		addParams.Add(New SqlParameter("RemittanceState", DefaultIfEmpty(FixDataType(IIf((form("RemittanceState") <> ""), form("RemittanceState"), ""), 22), Nothing)))
		addParams.Add(New SqlParameter("RemittanceZip", DefaultIfEmpty(FixDataType(IIf((form("RemittanceZip") <> ""), form("RemittanceZip"), ""), 22), Nothing)))
		addParams.Add(New SqlParameter("Remarks", DefaultIfEmpty(FixDataType(IIf((form("Remarks") <> ""), form("Remarks"), ""), 22), Nothing)))
		addParams.Add(New SqlParameter("RemittanceInstructions", DefaultIfEmpty(FixDataType(IIf((form("RemittanceInstructions") <> ""), form("RemittanceInstructions"), ""), 22), Nothing)))

		' The same database helper reads the system option here and again when _FamilyFeeStatement
		' is added at the end.
		Dim dbUtils As New DatabaseUtilities(CType(CAREDataRepository.Entities.Connection, System.Data.Entity.Core.EntityClient.EntityConnection))
        ' The value is compared with the FamilyFeeStatementReportFormat members. Any value not
        ' listed falls to the Case Else branch.
        Dim famFeeOption = dbUtils.GetSystemOption("FamilyFeeStatement")

		' The installation's FamilyFeeStatement system option picks both the report layout and the
		' stored procedure. Most formats then replace the main-form DivisionID and Month/Year
		' dates with the DivisionID_SubForm, StartDate and StopDate fields. ZENLELIX, IxroTo,
		' Standard, GARLAVIO and the Else branch keep the main-form values.
		Select Case famFeeOption
			' Beanstalk and the other formats that use plain CDate always convert StartDate and
			' StopDate. Only the formats that test for "" first allow those fields to be blank.
			Case Enumerations.FamilyFeeStatementReportFormat.Beanstalk
				divisionID = form("DivisionID_SubForm")
				StartDate = CDate(form("StartDate"))
				StopDate = CDate(form("StopDate"))
				Report = New FamilyFeeStatementReport_Beanstalk
				StoredProcedureName = "srptFamilyFeeStatement_Beanstalk"

			Case Enumerations.FamilyFeeStatementReportFormat.TALREVAN
				divisionID = form("DivisionID_SubForm")
				StartDate = CDate(form("StartDate"))
				StopDate = CDate(form("StopDate"))
				Report = New FamilyFeeStatementReport_TALREVAN
				StoredProcedureName = "srptFamilyFeeStatement_TALREVAN"

			Case Enumerations.FamilyFeeStatementReportFormat.MimeNo
				divisionID = form("DivisionID_SubForm")
				StartDate = CDate(form("StartDate"))
				StopDate = CDate(form("StopDate"))
				Report = New FamilyFeeStatementReport_MimeNo
				StoredProcedureName = "srptFamilyFeeStatement_MimeNo"

            ' GARLAVIO is the only format that adds @criLimitFamFeeTransactions,
            ' @criLimitStartDate and @criLimitStopDate. Its two sub-form dates pass through
            ' FixDataType with no default value.
            Case Enumerations.FamilyFeeStatementReportFormat.GARLAVIO
                ' GARLAVIO keeps the main-form DivisionID and Month/Year range and adds its own limit
                ' flag and date range.
                params.Add(New SqlParameter("@criLimitFamFeeTransactions", GetCheckboxValue(form("LimitFamFeeTransactions_subForm"))))
                params.Add(New SqlParameter("@criLimitStartDate", FixDataType(form("StartDate_subForm"), 31)))
                params.Add(New SqlParameter("@criLimitStopDate", FixDataType(form("StopDate_subForm"), 31)))
                Report = New FamilyFeeStatementReport_GARLAVIO
                StoredProcedureName = "srptFamilyFeeStatement_GARLAVIO"

            ' The procedure name here does not follow the format name. Changing the format does
            ' not change the procedure it calls.
            Case Enumerations.FamilyFeeStatementReportFormat.DrateFen
				divisionID = form("DivisionID_SubForm")
				' In this If, Nothing is typed as Date, so a blank field yields Date.MinValue
				' rather than a null nullable date. The MinValue test when the date parameters are
				' added turns that back into DBNull.
				StartDate = If(form("StartDate") <> "", CDate(form("StartDate")), Nothing)
				StopDate = If(form("StopDate") <> "", CDate(form("StopDate")), Nothing)
				Report = New FamilyFeeStatementReport_DrateFen
				StoredProcedureName = "srptFamilyFeeStatement_CFCS"

			Case Enumerations.FamilyFeeStatementReportFormat.ValnoTia_RenroRio
				divisionID = form("DivisionID_SubForm")
				StartDate = If(form("StartDate") <> "", CDate(form("StartDate")), Nothing)
				StopDate = If(form("StopDate") <> "", CDate(form("StopDate")), Nothing)
				Report = New FamilyFeeStatementReport_ValnoTia_RenroRio
				StoredProcedureName = "srptFamilyFeeStatement_ValnoTia_RenroRio"

			Case Enumerations.FamilyFeeStatementReportFormat.GARNEVIA
				divisionID = form("DivisionID_SubForm")
				StartDate = If(form("StartDate") <> "", CDate(form("StartDate")), Nothing)
				StopDate = If(form("StopDate") <> "", CDate(form("StopDate")), Nothing)
				Report = New FamilyFeeStatementReport_GARNEVIA
				StoredProcedureName = "srptFamilyFeeStatement_GARNEVIA"

			Case Enumerations.FamilyFeeStatementReportFormat.DradeRen
				divisionID = form("DivisionID_SubForm")
				StartDate = If(form("StartDate") <> "", CDate(form("StartDate")), Nothing)
				StopDate = If(form("StopDate") <> "", CDate(form("StopDate")), Nothing)
				Report = New FamilyFeeStatementReport_DradeRen
				StoredProcedureName = "srptFamilyFeeStatement_DradeRen"

			' ZENLELIX keeps the main-form DivisionID and the Month/Year range.
			Case Enumerations.FamilyFeeStatementReportFormat.ZENLELIX
				Report = New FamilyFeeStatementReport_ZENLELIX
				' ZENLELIX uses the same stored procedure as Standard and differs only in layout.
				StoredProcedureName = "srptFamilyFeeStatement"

			Case Enumerations.FamilyFeeStatementReportFormat.SELVITOR
				divisionID = form("DivisionID_SubForm")
				StartDate = CDate(form("StartDate"))
				StopDate = CDate(form("StopDate"))
				Report = New FamilyFeeStatementReport_SELVITOR
				StoredProcedureName = "srptFamilyFeeStatement_SELVITOR"
				' SELVITOR receives the header twice: as the processed ReportHeader above and as the
				' raw form value in _Header.
				addParams.Add(New SqlParameter("_Header", form("ReportHeaderVal")))

			Case Enumerations.FamilyFeeStatementReportFormat.FENRONOR
				divisionID = form("DivisionID_SubForm")
				StartDate = If(form("StartDate") <> "", CDate(form("StartDate")), Nothing)
				StopDate = If(form("StopDate") <> "", CDate(form("StopDate")), Nothing)
				Report = New FamilyFeeStatementReport_FENRONOR
				StoredProcedureName = "srptFamilyFeeStatement_FENRONOR"

			Case Enumerations.FamilyFeeStatementReportFormat.SelvaVex
				divisionID = form("DivisionID_SubForm")
				StartDate = CDate(form("StartDate"))
				StopDate = CDate(form("StopDate"))
				Report = New FamilyFeeStatementReport_SelvaVex
				StoredProcedureName = "srptFamilyFeeStatement_SelvaVex"

			Case Enumerations.FamilyFeeStatementReportFormat.OBTETRA
				divisionID = form("DivisionID_SubForm")
				StartDate = CDate(form("StartDate"))
				StopDate = CDate(form("StopDate"))
				Report = New FamilyFeeStatementReport_OBTETRA
				StoredProcedureName = "srptFamilyFeeStatement_OBTETRA"

			Case Enumerations.FamilyFeeStatementReportFormat.ZenvoTra
				divisionID = form("DivisionID_SubForm")
				StartDate = CDate(form("StartDate"))
				StopDate = CDate(form("StopDate"))
				' Only ZenvoTra sends a previous statement date to its procedure.
				params.Add(New SqlParameter("@criPreviousStatementDate", DefaultIfEmpty(FixDataType(form("PreviousStatementDate"), 31), DBNull.Value)))
				Report = New FamilyFeeStatementReport_ZenvoTra
				StoredProcedureName = "srptFamilyFeeStatement_ZenvoTra"

			Case Enumerations.FamilyFeeStatementReportFormat.TalviRex
				divisionID = form("DivisionID_SubForm")
				StartDate = CDate(form("StartDate"))
				StopDate = CDate(form("StopDate"))
				Report = New FamilyFeeStatementReport_TalviRex
				' TalviRex, IxroTo, Lordavel and NorreZa each call a procedure whose name differs
				' from the format name.
				StoredProcedureName = "srptFamilyFeeStatement_RCSD"

			' IxroTo keeps the main-form DivisionID and Month/Year dates, like ZENLELIX and
			' Standard.
			Case Enumerations.FamilyFeeStatementReportFormat.IxroTo
				Report = New FamilyFeeStatementReport_IxroTo
				StoredProcedureName = "srptFamilyFeeStatement_RenroRio"

			' Lordavel assigns the dates before the division, but the outcome is the same as the
			' other sub-form formats.
			Case Enumerations.FamilyFeeStatementReportFormat.Lordavel
				StartDate = CDate(form("StartDate"))
				StopDate = CDate(form("StopDate"))
				divisionID = form("DivisionID_SubForm")
				Report = New FamilyFeeStatementReport_Lordavel
				StoredProcedureName = "srptFamilyFeeStatement_LordavelCounty"

			Case Enumerations.FamilyFeeStatementReportFormat.NorreZa
				divisionID = form("DivisionID_SubForm")
				StartDate = CDate(form("StartDate"))
				StopDate = CDate(form("StopDate"))
				Report = New FamilyFeeStatementReport_NorreZa
				StoredProcedureName = "srptFamilyFeeStatement_VelvoraCounty"

			' Standard and Case Else build the same report and call the same procedure, so an
			' unrecognized option behaves like Standard.
			Case Enumerations.FamilyFeeStatementReportFormat.Standard
				Report = New FamilyFeeStatementReport
				StoredProcedureName = "srptFamilyFeeStatement"
			Case Enumerations.FamilyFeeStatementReportFormat.WellaTec
				divisionID = form("DivisionID_SubForm")
				StartDate = CDate(form("StartDate"))
				StopDate = CDate(form("StopDate"))
				Report = New FamilyFeeStatementReport_WellaTec
				' WellaTec has its own layout but shares the TALREVAN stored procedure.
				StoredProcedureName = "srptFamilyFeeStatement_TALREVAN"

			Case Enumerations.FamilyFeeStatementReportFormat.TaldaNix
				divisionID = form("DivisionID_SubForm")
				StartDate = If(form("StartDate") <> "", CDate(form("StartDate")), Nothing)
				StopDate = If(form("StopDate") <> "", CDate(form("StopDate")), Nothing)
				Report = New FamilyFeeStatementReport_TaldaNix
				StoredProcedureName = "srptFamilyFeeStatement_TaldaNix"

			Case Enumerations.FamilyFeeStatementReportFormat.CALNEREL
				divisionID = form("DivisionID_SubForm")
				StartDate = If(form("StartDate") <> "", CDate(form("StartDate")), Nothing)
				StopDate = If(form("StopDate") <> "", CDate(form("StopDate")), Nothing)
				Report = New FamilyFeeStatementReport_CALNEREL
				' CALNEREL has its own layout but shares the TaldaNix stored procedure.
				StoredProcedureName = "srptFamilyFeeStatement_TaldaNix"

			Case Enumerations.FamilyFeeStatementReportFormat.DorreRix
				divisionID = form("DivisionID_SubForm")
				StartDate = CDate(form("StartDate"))
				StopDate = CDate(form("StopDate"))
				Report = New FamilyFeeStatementReport_DorreRix
				StoredProcedureName = "srptFamilyFeeStatement_DorreRix"

			Case Enumerations.FamilyFeeStatementReportFormat.Placer
				divisionID = form("DivisionID_SubForm")
				StartDate = If(form("StartDate") <> "", CDate(form("StartDate")), Nothing)
				StopDate = If(form("StopDate") <> "", CDate(form("StopDate")), Nothing)
				Report = New FamilyFeeStatementReport_Placer
				StoredProcedureName = "srptFamilyFeeStatement_Placer"

			' This branch also keeps the main-form division and Month/Year dates.
			Case Else
				Report = New FamilyFeeStatementReport
				StoredProcedureName = "srptFamilyFeeStatement"
		End Select

		' Added only after the switch, because many formats replace divisionID with the sub-form
		' value.
		params.Add(New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(Integer.Parse(divisionID), 8), 0)))
        ' Both a null date and the Date.MinValue produced by the blank-date branches are sent as
        ' DBNull. The stop date below follows the same rule.
        params.Add(New SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(If(StartDate = Date.MinValue, Nothing, StartDate), 31), DBNull.Value)))
        params.Add(New SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(If(StopDate = Date.MinValue, Nothing, StopDate), 31), DBNull.Value)))
		' When Paperless is not posted, its default is 2, not 0.
		params.Add(New SqlParameter("@criPaperless", DefaultIfEmpty(FixDataType(form("Paperless"), 20), 2)))
		' The raw system option is also passed to the report as _FamilyFeeStatement, reading it
		' from the database a second time.
		addParams.Add(New SqlParameter("_FamilyFeeStatement", dbUtils.GetSystemOption("FamilyFeeStatement")))
		' The inherited properties receive the form, timeout, both parameter arrays and file name
		' before Preview runs, because Preview takes none of them as arguments.
		CriteriaData = form
		Timeout = 3600
		Parameters = params.ToArray
		AdditionalParameters = addParams.ToArray
		FileName = "FamilyFeeStatementReport"
		' isExcelExport is a comma-separated value, and only its first element is passed to
		' Preview. Without it, Preview is called with False, 0, False for a normal preview.
		If form("isExcelExport") IsNot Nothing Then
			Dim excelOptions() = form("isExcelExport").ToString().Split(",")
			Return Preview(True, excelOptions(0), True)
		Else
			Return Preview(False, 0, False)
		End If

	End Function
#End Region

End Class
End Namespace
