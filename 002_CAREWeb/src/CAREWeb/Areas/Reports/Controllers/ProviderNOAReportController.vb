' Builds the provider report screens and their output. Index and Criteria register field
' validation rules, pass the configured provider format and client-side validation script to the
' view, and show the Error view when a security check fails. DisplayReportSingle loads one
' certificate record and lets SetReportProperties choose a report class and stored procedure from
' the record's report type, Spanish flag and system format options. DisplayReport always runs the
' bulk report from the posted criteria. Both fill the inherited Report, StoredProcedureName,
' Parameters, AdditionalParameters, CriteriaData and FileName before calling Preview, which
' renders from that shared state.
Imports CAREWeb.CAREWeb.Helpers
Imports CAREWeb.CAREWeb.Areas.Reports.Reports
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports System.Web.Mvc

Namespace CAREWeb.Areas.Reports.Controllers
Public Class ProviderNOAReportController
    Inherits ReportController
    ''' <summary>
    ''' Reassigned in OnActionExecuting on every request. Only DisplayReportSingle reads it, to look
    ''' up the certificate named in the posted form.
    ''' </summary>
    Dim ScheduleNOACertificateRepository As ScheduleNOACertificateRepository

    ''' <summary>
    ''' Runs before every action. After the base setup, it sets ObjectName, which later becomes the
    ''' view's ReportName and the export FileName. It then prepares the certificate repository that
    ''' DisplayReportSingle needs.
    ''' </summary>
    Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
        MyBase.OnActionExecuting(filterContext)
        ObjectName = "ProviderNOAReport"
        SetSecurityInformation()

        ScheduleNOACertificateRepository = CareDataRepository.ScheduleNOACertificateRepository(0)
    End Sub

    ''' <summary>
    ''' Runs the report security check before anything else. A ModelValidationException from that
    ''' check or from the setup below becomes a notice and the Error view instead of the criteria
    ''' page.
    ''' </summary>
    Function Index() As ActionResult
        Try
            CAREDataRepository.CheckSecurityRightsReport()
            ' These rules only drive the client-side checks produced on the next lines.
            ' EffectiveDate gets two rules, so an empty value and a malformed date each raise
            ' their own message.
            Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            Validator.Validations.Add(New ValidateInteger("ChildID", "A valid child ID is required."))
            Validator.Validations.Add(New ValidateInteger("FamilyID", "A valid family ID is required."))
            Validator.Validations.Add(New ValidateInteger("ProviderID", "A valid provider ID is required."))
            Validator.Validations.Add(New ValidateDate("EffectiveDate", "A valid effective date is required."))
            Validator.Validations.Add(New ValidateNotEmpty("EffectiveDate", "You must enter an effective date."))

            ' The view receives the raw ProviderNOAFormat option so it can adjust the criteria
            ' page to the configured provider format.
            ViewData("PvNOAFormat") = CAREDataRepository.GetSystemOption("ProviderNOAFormat")
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()

            ViewData("ReportName") = ObjectName
            ViewData("ReportDisplayName") = "Provider NOA"

            Return View()
        Catch mex As ModelValidationException
            ProcessValidationErrors(mex, CAREDataRepository)
            DisplayNotice(mex.Message)
            Return View("Error")
        End Try
    End Function


    ''' <summary>
    ''' Registers the same rules as Index, but checks ordinary security rights instead of the
    ''' report-specific check. Only that check is inside the Try, so an exception from
    ''' GetSystemOption or the validation setup is not turned into the Error view here.
    ''' </summary>
    Function Criteria(ByVal id As Integer?) As ActionResult
        Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))
        Validator.Validations.Add(New ValidateInteger("ChildID", "A valid child ID is required."))
        Validator.Validations.Add(New ValidateInteger("FamilyID", "A valid family ID is required."))
        Validator.Validations.Add(New ValidateInteger("ProviderID", "A valid provider ID is required."))
        Validator.Validations.Add(New ValidateDate("EffectiveDate", "A valid effective date is required."))
        Validator.Validations.Add(New ValidateNotEmpty("EffectiveDate", "You must enter an effective date."))

        ViewData("PvNOAFormat") = CAREDataRepository.GetSystemOption("ProviderNOAFormat")
        ViewData("ClientSideValidations") = Validator.ClientSideValidations()

        Try
            CAREDataRepository.CheckSecurityRights()
        Catch mex As ModelValidationException
            ProcessValidationErrors(mex, CAREDataRepository)
            DisplayNotice(mex.Message)
            Return View("Error")
        End Try

        ' The optional route id is forwarded to the view as ProviderID. It is Nothing when the URL
        ' carries no id.
        ViewData("ProviderID") = id

        Return View()
    End Function

    ''' <summary>
    ''' Prints one certificate. The record is found from the posted CertificateID, and its ID
    ''' becomes the only stored procedure parameter added up front. Report-level values come from
    ''' system options and the record. SetReportProperties then picks the report class and procedure
    ''' and may append more parameters to params. The form's isExcelExport value chooses between
    ''' export and on-screen preview.
    ''' </summary>
    Function DisplayReportSingle(ByVal form As FormCollection) As ActionResult

        Dim certificateRecord = ScheduleNOACertificateRepository.Find(form("CertificateID"))

        Dim params As New List(Of System.Data.SqlClient.SqlParameter)
        params.Add(New System.Data.SqlClient.SqlParameter("@criCertificateID", DefaultIfEmpty(certificateRecord.ID, DBNull.Value)))
        Dim formatID As Integer
        Dim databaseUtilities As New DatabaseUtilities(DirectCast(CAREDataRepository.Entities.Connection, System.Data.Entity.Core.EntityClient.EntityConnection))

        Dim certificateFormatID = databaseUtilities.GetSystemOption("CertificateFormat")

        ' Convert.ToInt32 turns a Nothing option into 0 and throws FormatException on non-numeric
        ' text. A missing ProviderNOAFormat therefore reads as format 0 rather than failing.
        formatID = Convert.ToInt32(CAREDataRepository.GetSystemOption("ProviderNOAFormat"))
        If certificateRecord.CertificateReportTypeID = 0 And certificateRecord.CertificateReportTypeID = 1 And formatID = 6 Then
            params.Add(New System.Data.SqlClient.SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), System.Data.SqlDbType.Int), 0)))
            params.Add(New System.Data.SqlClient.SqlParameter("@criFamilyID", DefaultIfEmpty(FixDataType(form("FamilyID"), System.Data.SqlDbType.Int), 0)))
            params.Add(New System.Data.SqlClient.SqlParameter("@criChildID", DefaultIfEmpty(FixDataType(form("ChildID"), System.Data.SqlDbType.Int), 0)))
            params.Add(New System.Data.SqlClient.SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), System.Data.SqlDbType.Int), 0)))
        End If
        ' These underscore-named values go to AdditionalParameters for the report itself, not to
        ' the stored procedure. They are kept apart from the @cri parameters in params.
        Dim ParamList As New List(Of System.Data.SqlClient.SqlParameter)
        ParamList.Add(New System.Data.SqlClient.SqlParameter("_RateExceedsRMR", CAREDataRepository.GetSystemOption("RateExceedsRMR")))
        ParamList.Add(New System.Data.SqlClient.SqlParameter("_NonZeroCoPay", CAREDataRepository.GetSystemOption("NonZeroCoPay")))
        ' Both format options are converted to integers, so a non-numeric option value fails this
        ' request with a FormatException.
        ParamList.Add(New System.Data.SqlClient.SqlParameter("_ProviderNOAReportFormat", Convert.ToInt32(CAREDataRepository.GetSystemOption("ProviderNOAFormat"))))
        ParamList.Add(New System.Data.SqlClient.SqlParameter("_CertificateFormat", Convert.ToInt32(CAREDataRepository.GetSystemOption("CertificateFormat"))))
        ParamList.Add(New System.Data.SqlClient.SqlParameter("_CertificateBarcode", CAREDataRepository.GetSystemOption("CertificateBarcode")))
        ParamList.Add(New System.Data.SqlClient.SqlParameter("_CertificateHideScheduleStop", CAREDataRepository.GetSystemOption("CertificateHideScheduleStop")))
        ParamList.Add(New System.Data.SqlClient.SqlParameter("_ReportTitle", CAREDataRepository.GetSystemOption("ReportTitle")))
        ParamList.Add(New System.Data.SqlClient.SqlParameter("_Language", "Spanish"))


        ' These values come from the stored certificate rather than the form, so a reprint uses
        ' the saved IncludeAllChildren, Amendment and EffectiveDate settings.
        ParamList.Add(New System.Data.SqlClient.SqlParameter("_IncludeAllChildren", certificateRecord.IncludeAllChildren))
        ParamList.Add(New System.Data.SqlClient.SqlParameter("_Amendment", certificateRecord.Amendment))
        ParamList.Add(New System.Data.SqlClient.SqlParameter("_EffectiveDate", DefaultIfEmpty(certificateRecord.EffectiveDate, DBNull.Value)))
        ParamList.Add(New System.Data.SqlClient.SqlParameter("_CertificateID", DefaultIfEmpty(certificateRecord.ID, DBNull.Value)))

        ' This must run before params.ToArray below. ToArray takes a snapshot, so any parameter
        ' SetReportProperties appends after that point would never reach the stored procedure.
        SetReportProperties(certificateRecord, params)


        ' The posted form is kept as CriteriaData alongside the two parameter arrays and the file
        ' name, all of which Preview reads from the base class.
        CriteriaData = form
        Parameters = params.ToArray
        AdditionalParameters = ParamList.ToArray
        FileName = ObjectName
        ' The posted value may hold several comma-separated entries, and only the first is used.
        ' It is compared as a number: "1,1" gives Preview(True, 1, True) and "2" gives
        ' Preview(True, 2, False). A non-numeric first entry raises an InvalidCastException. When
        ' the field is absent, the report is previewed with Preview(False, 0, False).
        If form("isExcelExport") IsNot Nothing Then
            Dim splittedString() As String = form("isExcelExport").ToString().Split(",")
            If splittedString(0) = 1 Then
                Return Preview(True, CType(splittedString(0), Integer), True)
            ElseIf splittedString(0) = 2 Then
                Return Preview(True, CType(splittedString(0), Integer), False)
            End If
        Else
            Return Preview(False, 0, False)
        End If

    End Function

    ''' <summary>
    ''' Runs the bulk report straight from the criteria form, with no certificate lookup. The report
    ''' class, stored procedure and Timeout are fixed here. Timeout is set only in this action;
    ''' DisplayReportSingle leaves the inherited value.
    ''' </summary>
    Function DisplayReport(ByVal form As FormCollection) As ActionResult

        Dim params As New List(Of System.Data.SqlClient.SqlParameter)
        ' A blank effective date is sent as DBNull. Blank division, family, child, provider and
        ' type fields below fall back to 0 instead.
        params.Add(New System.Data.SqlClient.SqlParameter("@criEffectiveDate", DefaultIfEmpty(FixDataType(form("EffectiveDate"), System.Data.SqlDbType.Date), DBNull.Value)))

        params.Add(New System.Data.SqlClient.SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), System.Data.SqlDbType.Int), 0)))
        params.Add(New System.Data.SqlClient.SqlParameter("@criFamilyID", DefaultIfEmpty(FixDataType(form("FamilyID"), System.Data.SqlDbType.Int), 0)))
        params.Add(New System.Data.SqlClient.SqlParameter("@criChildID", DefaultIfEmpty(FixDataType(form("ChildID"), System.Data.SqlDbType.Int), 0)))
        ' Provider is read from ProviderID_Criteria, not ProviderID, so the bulk form must post
        ' that field name for the provider filter to apply.
        params.Add(New System.Data.SqlClient.SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID_Criteria"), System.Data.SqlDbType.Int), 0)))
        params.Add(New System.Data.SqlClient.SqlParameter("@criTypeID", DefaultIfEmpty(FixDataType(form("ReportFormat"), System.Data.SqlDbType.TinyInt), 0)))
        ' Unlike the other criteria, print address defaults to 1 when the field is blank, so
        ' addresses print unless the form says otherwise.
        params.Add(New System.Data.SqlClient.SqlParameter("@criPrintAddress", DefaultIfEmpty(FixDataType(form("Address"), System.Data.SqlDbType.TinyInt), 1)))
        ' The current user's ID is passed to both the procedure and the report, so results can be
        ' tied to the requesting user.
        params.Add(New System.Data.SqlClient.SqlParameter("@criUserID", CAREDataRepository.UserID))

        ' The form value is compared numerically with 1. The include-all-children flag reaches the
        ' procedure only for report format 1, while the report below always receives it as
        ' _IncludeAllChildren.
        If form("ReportFormat") = 1 Then
            params.Add(New System.Data.SqlClient.SqlParameter("@criIncludeAllChildren", GetCheckboxValue(form("IncludeAllChildren"))))
        End If

        Dim ParamList As New List(Of System.Data.SqlClient.SqlParameter)
        ' ReportFormat is sent twice: to the procedure as @criTypeID and to the report as
        ' _ReportFormat. Both use the same TinyInt conversion and default of 0, so they stay
        ' consistent.
        ParamList.Add(New System.Data.SqlClient.SqlParameter("_ReportFormat", DefaultIfEmpty(FixDataType(form("ReportFormat"), System.Data.SqlDbType.TinyInt), 0)))
        ParamList.Add(New System.Data.SqlClient.SqlParameter("_ProviderNOAReportFormat", Convert.ToInt32(CAREDataRepository.GetSystemOption("ProviderNOAFormat"))))
        ParamList.Add(New System.Data.SqlClient.SqlParameter("_IncludeAllChildren", GetCheckboxValue(form("IncludeAllChildren"))))
        ParamList.Add(New System.Data.SqlClient.SqlParameter("_Amendment", GetCheckboxValue(form("Amendment"))))
        ParamList.Add(New System.Data.SqlClient.SqlParameter("_UserID", CAREDataRepository.UserID))

        Report = New ProviderNOAReport_Bulk

        CriteriaData = form
        StoredProcedureName = "sinsCertificate_Bulk"
        Parameters = params.ToArray
        AdditionalParameters = ParamList.ToArray
        FileName = ObjectName
        Timeout = 8600
        ' Same export dispatch as DisplayReportSingle: the first comma-separated entry of
        ' isExcelExport, compared numerically, picks export mode 1 or 2. With no such field, the
        ' report is previewed on screen.
        If form("isExcelExport") IsNot Nothing Then
            Dim splittedString() As String = form("isExcelExport").ToString().Split(",")
            If splittedString(0) = 1 Then
                Return Preview(True, CType(splittedString(0), Integer), True)
            ElseIf splittedString(0) = 2 Then
                Return Preview(True, CType(splittedString(0), Integer), False)
            End If
        Else
            Return Preview(False, 0, False)
        End If

    End Function

    ''' <summary>
    ''' Chooses the printing path from the certificate's report type. Type 0 goes to
    ''' PrintProviderNOA, 1 to PrintProviderNOATerm and 10 to PrintProviderRequestForDocumentation.
    ''' Every other value, for example 4, goes to PrintCertificate. Because the list is a shared
    ''' object, parameters the chosen method adds are seen by DisplayReportSingle.
    ''' </summary>
    Public Sub SetReportProperties(ByRef certificateRecord As Certificate, ByRef param As List(Of System.Data.SqlClient.SqlParameter))

        If certificateRecord.CertificateReportTypeID = 0 Then
            PrintProviderNOA(certificateRecord, param)
        ElseIf certificateRecord.CertificateReportTypeID = 1 Then
            PrintProviderNOATerm(certificateRecord, param)
        ElseIf certificateRecord.CertificateReportTypeID = 10 Then
            PrintProviderRequestForDocumentation(certificateRecord, param)
        Else
            PrintCertificate(certificateRecord, param)
        End If

    End Sub

    ''' <summary>
    ''' Picks a report class and stored procedure for certificate types 2 through 15, first by the
    ''' record's Spanish flag and then by type. Type 4 also depends on the CertificateFormat option.
    ''' A type matching no Case, such as 16, leaves Report and StoredProcedureName with whatever
    ''' values they held before the call.
    ''' </summary>
    Public Sub PrintCertificate(ByRef certificateRecord As Certificate, ByRef param As List(Of System.Data.SqlClient.SqlParameter))
        Dim certificateFormatID = Convert.ToInt32(CAREDataRepository.GetSystemOption("CertificateFormat"))

        ' The English branch is taken whenever Spanish is not True. The Else branch mirrors it
        ' with Spanish layouts where they exist.
        If certificateRecord.Spanish <> True Then
            Select Case certificateRecord.CertificateReportTypeID
                Case 2
                    ' Format 12 selects the Windows layout of the default certificate. Any other
                    ' format uses the standard layout, and both run the same procedure.
                    If certificateFormatID = 12 Then
                        Report = New CertificateReport_Default_Windows
                    Else
                        Report = New CertificateReport_Default
                    End If
                    StoredProcedureName = "srptCertificate_Default"
                Case 3
                    Report = New CertificateReport_CombinedSchedule
                    StoredProcedureName = "srptCertificate_CombinedSchedule"
                ' Family certificate. Formats 1, 2 and any unlisted format call
                ' srptCertificate_Family with the same eight parameters: child, provider and
                ' family as DBNull, division 0, report format 1, called-from 1, and the record's
                ' effective date and print address, the latter defaulting to 0.
                Case 4
                    If certificateFormatID = 1 Or certificateFormatID = 2 Then
                        If certificateFormatID = 12 Then
                            Report = New CertificateFamilyAllChildrenReport_Default_Windows
                        Else
                            Report = New CertificateFamilyAllChildrenReport_Default
                        End If
                        StoredProcedureName = "srptCertificate_Family"
                        param.Add(New System.Data.SqlClient.SqlParameter("@criChildID", DBNull.Value))
                        param.Add(New System.Data.SqlClient.SqlParameter("@criProviderID", DBNull.Value))
                        param.Add(New System.Data.SqlClient.SqlParameter("@criFamilyID", DBNull.Value))
                        param.Add(New System.Data.SqlClient.SqlParameter("@criEffectiveDate", DefaultIfEmpty(certificateRecord.EffectiveDate, DBNull.Value)))
                        param.Add(New System.Data.SqlClient.SqlParameter("@criDivisionID", 0))
                        param.Add(New System.Data.SqlClient.SqlParameter("@criPrintAddress", DefaultIfEmpty(certificateRecord.PrintAddress, 0)))
                        param.Add(New System.Data.SqlClient.SqlParameter("@criReportFormat", 1))
                        param.Add(New System.Data.SqlClient.SqlParameter("@criCalledFrom", 1))
                    ElseIf certificateFormatID = 3 Then
                        Report = New CertificateFamilyAllChildrenReport_DradaBex
                        StoredProcedureName = "srptCertificate_Family_Dratarex"
                        param.Add(New System.Data.SqlClient.SqlParameter("@criChildID", DBNull.Value))
                        param.Add(New System.Data.SqlClient.SqlParameter("@criProviderID", DBNull.Value))
                        param.Add(New System.Data.SqlClient.SqlParameter("@criFamilyID", DBNull.Value))
                        param.Add(New System.Data.SqlClient.SqlParameter("@criEffectiveDate", DefaultIfEmpty(certificateRecord.EffectiveDate, DBNull.Value)))
                        param.Add(New System.Data.SqlClient.SqlParameter("@criDivisionID", 0))
                        param.Add(New System.Data.SqlClient.SqlParameter("@criPrintAddress", DefaultIfEmpty(certificateRecord.PrintAddress, 0)))
                        param.Add(New System.Data.SqlClient.SqlParameter("@criReportFormat", 1))
                        param.Add(New System.Data.SqlClient.SqlParameter("@criCalledFrom", 1))
                    ElseIf certificateFormatID = 4 Then
                        Report = New CertificateFamilyReport_IxroTo
                        StoredProcedureName = "srptCertificate_Family_obvoToRenroRio"
                    Else
                        If certificateFormatID = 12 Then
                            Report = New CertificateFamilyAllChildrenReport_Default_Windows
                        Else
                            Report = New CertificateFamilyAllChildrenReport_Default
                        End If
                        StoredProcedureName = "srptCertificate_Family"
                        param.Add(New System.Data.SqlClient.SqlParameter("@criChildID", DBNull.Value))
                        param.Add(New System.Data.SqlClient.SqlParameter("@criProviderID", DBNull.Value))
                        param.Add(New System.Data.SqlClient.SqlParameter("@criFamilyID", DBNull.Value))
                        param.Add(New System.Data.SqlClient.SqlParameter("@criEffectiveDate", DefaultIfEmpty(certificateRecord.EffectiveDate, DBNull.Value)))
                        param.Add(New System.Data.SqlClient.SqlParameter("@criDivisionID", 0))
                        param.Add(New System.Data.SqlClient.SqlParameter("@criPrintAddress", DefaultIfEmpty(certificateRecord.PrintAddress, 0)))
                        param.Add(New System.Data.SqlClient.SqlParameter("@criReportFormat", 1))
                        param.Add(New System.Data.SqlClient.SqlParameter("@criCalledFrom", 1))
                    End If
                Case 5
                    Report = New CertificateReport_DradaBex
                    StoredProcedureName = "srptCertificate_Default_Dratarex"
                Case 6
                    Report = New CertificateReport_IxroTo
                    StoredProcedureName = "srptCertificate_Default_obvoToRenroRio"
                Case 7
                    Report = New ChildCareServiceAgreementReport
                    StoredProcedureName = "srptChildCareServiceAgreement"
                Case 8
                    Report = New CertificateReport_ELRATIA
                    StoredProcedureName = "srptCertificate_ELRATIA"
                ' Type 9 uses the Amendment flag only to choose the layout. Both the amendment and
                ' regular layouts read the same procedure.
                Case 9
                    If certificateRecord.Amendment <> True Then
                        Report = New CertificateReport_Bananas
                        StoredProcedureName = "srptCertificate_Default_Bananas"
                    Else
                        Report = New CertificateAmendmentReport_Bananas
                        StoredProcedureName = "srptCertificate_Default_Bananas"
                    End If
                Case 11
                    Report = New CertificateReport_TALREVAN
                    StoredProcedureName = "srptCertificate_TALREVAN_CAREnet"
                ' Type 12 reuses the type 6 procedure but renders it with a different report
                ' class.
                Case 12
                    Report = New CertificateReport_GARNEVIA
                    StoredProcedureName = "srptCertificate_Default_obvoToRenroRio"
                Case 13
                    Report = New CertificateReport_AldeRo
                    StoredProcedureName = "srptCertificate_AldeRo"
                Case 14
                    Report = New CertificateReport_Belvolin
                    StoredProcedureName = "srptCertificate_WellaTec"
                Case 15
                    Report = New CertificateReport_ZenvoTra
                    StoredProcedureName = "srptCertificate_ZenvoTra"
            End Select
        Else
            ' Spanish counterpart of the switch above. Types 2, 3, 4 (default path), 9 and 11 use
            ' Spanish report classes. Types 5, 6, 7, 8, 12, 13, 14 and 15 use the same classes and
            ' procedures as the English branch.
            Select Case certificateRecord.CertificateReportTypeID
                Case 2
                    If certificateFormatID = 12 Then
                        Report = New CertificateReport_Default_Windows_Spanish
                    Else
                        Report = New CertificateReport_Default_Spanish
                    End If
                    StoredProcedureName = "srptCertificate_Default "
                Case 3
                    Report = New CertificateReport_CombinedSchedule_Spanish
                    StoredProcedureName = "srptCertificate_CombinedSchedule"
                Case 4
                    If certificateFormatID = 1 Or certificateFormatID = 2 Then
                        If certificateFormatID = 12 Then
                            Report = New CertificateFamilyReport_Default_Windows_Spanish
                        Else
                            Report = New CertificateFamilyReport_Default_Spanish
                        End If
                        StoredProcedureName = "srptCertificate_Family"
                        param.Add(New System.Data.SqlClient.SqlParameter("@criChildID", DBNull.Value))
                        param.Add(New System.Data.SqlClient.SqlParameter("@criProviderID", DBNull.Value))
                        param.Add(New System.Data.SqlClient.SqlParameter("@criFamilyID", DBNull.Value))
                        param.Add(New System.Data.SqlClient.SqlParameter("@criEffectiveDate", DefaultIfEmpty(certificateRecord.EffectiveDate, DBNull.Value)))
                        param.Add(New System.Data.SqlClient.SqlParameter("@criDivisionID", 0))
                        param.Add(New System.Data.SqlClient.SqlParameter("@criPrintAddress", DefaultIfEmpty(certificateRecord.PrintAddress, 0)))
                        param.Add(New System.Data.SqlClient.SqlParameter("@criReportFormat", 1))
                        param.Add(New System.Data.SqlClient.SqlParameter("@criCalledFrom", 1))
                    ElseIf certificateFormatID = 3 Then
                        Report = New CertificateFamilyAllChildrenReport_DradaBex
                        StoredProcedureName = "srptCertificate_Family_Dratarex"
                        param.Add(New System.Data.SqlClient.SqlParameter("@criEffectiveDate", DefaultIfEmpty(certificateRecord.EffectiveDate, DBNull.Value)))
                    ElseIf certificateFormatID = 4 Then
                        Report = New CertificateFamilyReport_IxroTo
                        StoredProcedureName = "srptCertificate_Family_obvoToRenroRio"
                    Else

                        If certificateFormatID = 12 Then
                            Report = New CertificateFamilyReport_Default_Windows_Spanish
                        Else
                            Report = New CertificateFamilyReport_Default_Spanish
                        End If

                        StoredProcedureName = "srptCertificate_Family"
                        param.Add(New System.Data.SqlClient.SqlParameter("@criChildID", DBNull.Value))
                        param.Add(New System.Data.SqlClient.SqlParameter("@criProviderID", DBNull.Value))
                        param.Add(New System.Data.SqlClient.SqlParameter("@criFamilyID", DBNull.Value))
                        param.Add(New System.Data.SqlClient.SqlParameter("@criEffectiveDate", DefaultIfEmpty(certificateRecord.EffectiveDate, DBNull.Value)))
                        param.Add(New System.Data.SqlClient.SqlParameter("@criDivisionID", 0))
                        param.Add(New System.Data.SqlClient.SqlParameter("@criReportFormat", 1))
                        param.Add(New System.Data.SqlClient.SqlParameter("@criCalledFrom", 1))
                        param.Add(New System.Data.SqlClient.SqlParameter("@criPrintAddress", DefaultIfEmpty(certificateRecord.PrintAddress, 1)))
                    End If
                Case 5
                    Report = New CertificateReport_DradaBex
                    StoredProcedureName = "srptCertificate_Default_Dratarex"
                Case 6
                    Report = New CertificateReport_IxroTo
                    StoredProcedureName = "srptCertificate_Default_obvoToRenroRio"
                Case 7
                    Report = New ChildCareServiceAgreementReport
                    StoredProcedureName = "srptChildCareServiceAgreement"
                Case 8
                    Report = New CertificateReport_ELRATIA
                    StoredProcedureName = "srptCertificate_ELRATIA"
                Case 9
                    If certificateRecord.Amendment <> True Then
                        Report = New CertificateReport_Bananas_Spanish
                        StoredProcedureName = "srptCertificate_Default_Bananas"
                    Else
                        Report = New CertificateAmendmentReport_Bananas_Spanish
                        StoredProcedureName = "srptCertificate_Default_Bananas "
                    End If
                Case 11
                    Report = New CertificateReport_TALREVAN_Spanish
                    StoredProcedureName = "srptCertificate_TALREVAN_CAREnet"
                Case 12
                    Report = New CertificateReport_GARNEVIA
                    StoredProcedureName = "srptCertificate_Default_obvoToRenroRio"
                Case 13
                    Report = New CertificateReport_AldeRo
                    StoredProcedureName = "srptCertificate_AldeRo"
                Case 14
                    Report = New CertificateReport_Belvolin
                    StoredProcedureName = "srptCertificate_WellaTec"
                Case 15
                    Report = New CertificateReport_ZenvoTra
                    StoredProcedureName = "srptCertificate_ZenvoTra"
            End Select
        End If

    End Sub


    Public Sub PrintProviderRequestForDocumentation(ByRef certificateRecord As Certificate, ByRef param As List(Of System.Data.SqlClient.SqlParameter))
        Report = New ProviderRequestForDocumentationReport
        StoredProcedureName = "srptProviderRequestForDocumentation"
    End Sub


    ''' <summary>
    ''' Every provider format uses the same stored procedure; the ProviderNOAFormat option only
    ''' chooses the layout class. Formats 3, 7 and any unlisted value fall to the default class. For
    ''' example, format 7 with Spanish False gives ProviderNOAReport. In the Spanish branch, format
    ''' 6 keeps the English Placer class because no Spanish variant is selected.
    ''' </summary>
    Public Sub PrintProviderNOA(ByRef certificateRecord As Certificate, ByRef param As List(Of System.Data.SqlClient.SqlParameter))
        Dim providerNOAFormatID = Convert.ToInt32(CAREDataRepository.GetSystemOption("ProviderNOAFormat"))
        StoredProcedureName = "srptProviderNOA"
        If certificateRecord.Spanish <> True Then
            Select Case providerNOAFormatID
                Case 1
                    Report = New ProviderNOAReport
                Case 2
                    Report = New ProviderNOAReport_Evvavik
                Case 4
                    Report = New ProviderNOAReport_TALREVAN
                Case 5
                    Report = New ProviderNOAReport_MIVORIA
                Case 6
                    Report = New ProviderNOAReport_Placer
                Case 8
                    Report = New ProviderNOAReport_Windows
                Case Else
                    Report = New ProviderNOAReport
            End Select
        Else
            Select Case providerNOAFormatID
                Case 1
                    Report = New ProviderNOAReport_Spanish
                Case 2
                    Report = New ProviderNOAReport_Evvavik_Spanish
                Case 4
                    Report = New ProviderNOAReport_TALREVAN_Spanish
                Case 5
                    Report = New ProviderNOAReport_MIVORIA_Spanish
                Case 6
                    Report = New ProviderNOAReport_Placer
                Case 8
                    Report = New ProviderNOAReport_Windows_Spanish
                Case Else
                    Report = New ProviderNOAReport_Spanish
            End Select
        End If

    End Sub


    ''' <summary>
    ''' Termination notices use one procedure for every format. The Spanish flag matters only for
    ''' format 4. Format 7 has its own class here, while formats 3, 5 and any unlisted value fall to
    ''' ProviderNOATerminationReport. No parameters are appended.
    ''' </summary>
    Public Sub PrintProviderNOATerm(ByRef certificateRecord As Certificate, ByRef param As List(Of System.Data.SqlClient.SqlParameter))
        Dim providerNOAFormatID = Convert.ToInt32(CAREDataRepository.GetSystemOption("ProviderNOAFormat"))
        StoredProcedureName = "srptProviderNOATerm_CARENET"
        Select Case providerNOAFormatID
            Case 1
                Report = New ProviderNOATerminationReport
            Case 2
                Report = New ProviderNOATerminationReport_Evvavik
            Case 4
                If certificateRecord.Spanish <> True Then
                    Report = New ProviderNOATerminationReport_TALREVAN
                Else
                    Report = New ProviderNOATerminationReport_TALREVAN_Spanish
                End If
            Case 6
                Report = New ProviderNOATerminationReport_Placer
            Case 7
                Report = New ProviderNOATerminationReport_GARNOBEX
            Case 8
                Report = New ProviderNOATerminationReport_Windows
            Case Else
                Report = New ProviderNOATerminationReport
        End Select
    End Sub

End Class
End Namespace
