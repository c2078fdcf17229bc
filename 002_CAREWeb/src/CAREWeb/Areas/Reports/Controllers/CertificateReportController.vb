' Serves the certificate report pages: a criteria page, two print actions and a signature capture
' pair. The two print actions turn posted form fields and system options into a report class, a
' stored procedure name and two lists of SQL parameters. They only fill the inherited Report,
' StoredProcedureName, Parameters, AdditionalParameters and CriteriaData members, then hand off to
' the inherited Preview, directly or through DisplayReport, passing only flag arguments.
' OnActionExecuting runs before every action to register field validations and publish their
' client-side form. SignatureCriteriaForm carries a certificate ID into the _Signature view, and
' SaveSignature inserts or updates that certificate's CertificateImages row.
Imports System.Data.SqlClient
Imports CAREData
Imports CAREData.Enumerations.CertificateReportFormat
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Namespace CAREWeb.Areas.Reports.Controllers
    ''' <summary>
    ''' Report controller for certificates; it runs no queries itself, and each print action's job
    ''' is choosing the report, procedure and parameter values the base class works from.
    ''' </summary>
    Public Class CertificateReportController
        Inherits ReportController

        ''' <summary>
        ''' Runs before each action of this controller, so the object name, security information and
        ''' validation rules are in place for every request, not only for the print actions.
        ''' </summary>
        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)
            MyBase.OnActionExecuting(filterContext)

            ' Set after the base handler and before SetSecurityInformation, so the name is in
            ' place whenever that call or any action reads it.
            ObjectName = "CertificateReport"
            SetSecurityInformation()

            ' The rule keys match the form fields read by PrintFamilyCertificate; EffectiveDate
            ' gets both a date-format rule and a presence rule.
            Validator.Validations.Add(New ValidateDate("EffectiveDate", "A valid effective date is required."))
            Validator.Validations.Add(New ValidateNotEmpty("EffectiveDate", "You must enter an effective date."))
            Validator.Validations.Add(New ValidateNotEmptyListItem("DivisionID", "You must select a division."))
            ' These three IDs carry only an integer rule here, unlike the list fields; when they
            ' arrive empty, PrintFamilyCertificate substitutes DBNull or 0 depending on the
            ' branch.
            Validator.Validations.Add(New ValidateInteger("FamilyID", "A valid family ID is required."))
            Validator.Validations.Add(New ValidateInteger("ProviderID", "A valid provider ID is required."))
            Validator.Validations.Add(New ValidateInteger("ChildID", "A valid child ID is required."))
            Validator.Validations.Add(New ValidateNotEmptyListItem("PrintAddress", "You must select an address to print."))
            Validator.Validations.Add(New ValidateNotEmptyListItem("SortBy", "You must select a sort option."))
            Validator.Validations.Add(New ValidateNotEmptyListItem("ReportFormat", "You must select a report format."))
            Validator.Validations.Add(New ValidateNotEmptyListItem("SortBy", "You must select a sort option."))
            ' Built only after all rules are added, so the client-side set stored in ViewData for
            ' the view reflects every rule registered above.
            ViewData("ClientSideValidations") = Validator.ClientSideValidations()

        End Sub

        ''' <summary>
        ''' Shows the criteria page once the user's report rights check passes, otherwise the Error
        ''' view.
        ''' </summary>
        Function Index() As ActionResult
            ' Read before the security check but used only after it passes, as the view's
            ' certificateFormat value.
            Dim certFormat As Byte = CareDataRepository.GetSystemOption("CertificateFormat")

            Try
                ' A failed rights check surfaces as ModelValidationException; the catch records
                ' its errors, shows its message as a notice and renders Error instead of the
                ' criteria page.
                CareDataRepository.CheckSecurityRightsReport()
            Catch formEx As ModelValidationException
                ProcessValidationErrors(formEx, CareDataRepository)
                DisplayNotice(formEx.Message)
                Return View("Error")
            End Try

            ' certificateFormat here is the same CertificateFormat system option that the print
            ' actions branch on, so the view can adapt to the same layout family.
            ViewData("UserID") = CareDataRepository.UserID
            ViewData("certificateFormat") = certFormat

            Return View()
        End Function

        ''' <summary>
        ''' Prints one certificate-type document chosen by the posted CertificateType, using the
        ''' Spanish checkbox and the ProviderNOAFormat and CertificateFormat system options to pick
        ''' the layout class and its stored procedure.
        ''' </summary>
        Function PrintCertificate(ByVal form As FormCollection) As ActionResult
            ' An empty CertificateType falls back to NotSet; NotSet, or any value no Case below
            ' matches, leaves Report and StoredProcedureName unassigned by this action before
            ' Preview runs.
            Dim certificateType = CByte(DefaultIfEmpty(form("CertificateType"), CertificateReportType.NotSet))
            ' Checkbox state as a boolean; it only switches between English and Spanish layout
            ' classes below.
            Dim spanish = GetCheckboxValue(form("Spanish"))

            ' Each option is read once and used twice: as a value in AdditionalParameters and as
            ' the selector for the layout class built below.
            Dim certificateFormat As Byte = CareDataRepository.GetSystemOption("CertificateFormat")
            Dim providerNOAFormat As Byte = CareDataRepository.GetSystemOption("ProviderNOAFormat")

            ' Only the certificate ID is shared by every type; an empty CertificateID becomes 2.
            ' The Family branches append more @cri parameters to this same list, which is why it
            ' becomes an array only after the Select.
            Dim parameterList As New List(Of SqlParameter) From {
                    New SqlParameter("@criCertificateID", DefaultIfEmpty(FixDataType(form("CertificateID"), DataType.IntegerType), 2))
                }

            ' Underscore-named values kept apart from the stored procedure parameters and assigned
            ' to AdditionalParameters; _Amendment is fixed at 0 on this path, whereas
            ' PrintFamilyCertificate passes the form's Amendment value.
            Dim additionalParameterList = New List(Of SqlParameter) From {
                New SqlParameter("_Amendment", 0),
                New SqlParameter("_ProviderNOAReportFormat", providerNOAFormat),
                New SqlParameter("_RateExceedsRMR", CareDataRepository.GetSystemOption("RateExceedsRMR")),
                New SqlParameter("_NonZeroCoPay", CareDataRepository.GetSystemOption("NonZeroCoPay")),
                New SqlParameter("_CertificateFormat", certificateFormat),
                New SqlParameter("_CertificateBarcode", CareDataRepository.GetSystemOption("CertificateBarcode")),
                New SqlParameter("_ReportTitle", CareDataRepository.GetSystemOption("ReportTitle")),
                New SqlParameter("_CertificateHideScheduleStop", CareDataRepository.GetSystemOption("CertificateHideScheduleStop")),
                New SqlParameter("_Language", "Spanish"),
                New SqlParameter("_CertificateID", form("CertificateID"))
            }

            ' Safe to assign before the Select because nothing below modifies this list.
            AdditionalParameters = additionalParameterList.ToArray

            ' Each Case sets a report class and the stored procedure that feeds it; the Spanish
            ' flag and the format options only refine which class is built.
            Select Case certificateType

                Case CertificateReportType.NOA
                    ' The Spanish mapping has no MIVORIA case, so a MIVORIA format with Spanish
                    ' checked falls to Case Else and gets ProviderNOAReport_Spanish.
                    If spanish Then
                        Select Case providerNOAFormat
                            Case ProviderNOAReportFormat.Default
                                Report = New ProviderNOAReport_Spanish

                            Case ProviderNOAReportFormat.Evvavik
                                Report = New ProviderNOAReport_Evvavik_Spanish

                            Case ProviderNOAReportFormat.TALREVAN
                                Report = New ProviderNOAReport_TALREVAN_Spanish

                            Case ProviderNOAReportFormat.Placer
                                Report = New ProviderNOAReport_MIVORIA_Spanish

                            Case Else
                                Report = New ProviderNOAReport_Spanish
                        End Select
                    Else
                        ' Formats not listed, such as GARNOBEX, fall to Case Else and get the
                        ' plain ProviderNOAReport.
                        Select Case providerNOAFormat
                            Case ProviderNOAReportFormat.Default
                                Report = New ProviderNOAReport

                            Case ProviderNOAReportFormat.Evvavik
                                Report = New ProviderNOAReport_Evvavik

                            Case ProviderNOAReportFormat.TALREVAN
                                Report = New ProviderNOAReport_TALREVAN

                            Case ProviderNOAReportFormat.Placer
                                Report = New ProviderNOAReport_Placer

                            Case ProviderNOAReportFormat.MIVORIA
                                Report = New ProviderNOAReport_MIVORIA

                            Case Else
                                Report = New ProviderNOAReport
                        End Select
                    End If

                    ' Every NOA layout, Spanish or not, shares this one procedure; only the class
                    ' differs.
                    StoredProcedureName = "srptProviderNOA"

                Case CertificateReportType.NOATermination
                    ' Spanish is honoured only for the TALREVAN termination layout; every other
                    ' format ignores the checkbox in this Case.
                    Select Case providerNOAFormat
                        Case ProviderNOAReportFormat.Default
                            Report = New ProviderNOATerminationReport

                        Case ProviderNOAReportFormat.Evvavik
                            Report = New ProviderNOATerminationReport_Evvavik

                        Case ProviderNOAReportFormat.TALREVAN
                            If spanish Then
                                Report = New ProviderNOATerminationReport_TALREVAN_Spanish
                            Else
                                Report = New ProviderNOATerminationReport_TALREVAN
                            End If

                        Case ProviderNOAReportFormat.GARNOBEX
                            Report = New ProviderNOATerminationReport_GARNOBEX

                        Case Else
                            Report = New ProviderNOATerminationReport
                    End Select

                    StoredProcedureName = "srptProviderNOATerm"

                ' Default and CombinedSchedule only swap between an English and a Spanish class;
                ' each has its own procedure.
                Case CertificateReportType.Default

                    If spanish Then
                        Report = New CertificateReport_Default_Spanish
                    Else
                        Report = New CertificateReport_Default
                    End If

                    StoredProcedureName = "srptCertificate_Default"

                Case CertificateReportType.CombinedSchedule

                    If spanish Then
                        Report = New CertificateReport_CombinedSchedule_Spanish
                    Else
                        Report = New CertificateReport_CombinedSchedule
                    End If

                    StoredProcedureName = "srptCertificate_CombinedSchedule"

                Case CertificateReportType.Family

                    ' Family selects on the CertificateFormat option instead, and most branches
                    ' add all-family criteria next to the certificate ID: null child, provider and
                    ' family, division 0, RTF format, CalledFrom.Report and an address option.
                    Select Case certificateFormat
                        ' CertificateReportFormat.Default and the literal 2 share this branch,
                        ' which builds the same parameters and procedure as Case Else.
                        Case CertificateReportFormat.Default, 2
                            If certificateFormat = 12 Then
                                Report = New CertificateFamilyAllChildrenReport_Default_Windows
                            Else
                                Report = New CertificateFamilyAllChildrenReport_Default
                            End If

                            StoredProcedureName = "srptCertificate_Family"
                            parameterList.Add(New SqlParameter("@criChildID", DBNull.Value))
                            parameterList.Add(New SqlParameter("@criProviderID", DBNull.Value))
                            parameterList.Add(New SqlParameter("@criFamilyID", DBNull.Value))
                            ' An empty effective date is sent as DBNull; the address option is
                            ' read from the form's Address field and defaults to
                            ' PrintAddressOption.All when empty.
                            parameterList.Add(New SqlParameter("@criEffectiveDate", DefaultIfEmpty(FixDataType(form("EffectiveDate"), DataType.DateType), DBNull.Value)))
                            parameterList.Add(New SqlParameter("@criDivisionID", 0))
                            parameterList.Add(New SqlParameter("@criReportFormat", ReportType.RTF))
                            parameterList.Add(New SqlParameter("@criCalledFrom", CalledFrom.Report))
                            parameterList.Add(New SqlParameter("@criPrintAddress", DefaultIfEmpty(FixDataType(form("Address"), DataType.ByteType), Enumerations.CriteriaFields.PrintAddressOption.All)))

                        ' Same criteria as the default branch, but with its own layout class and
                        ' procedure.
                        Case CertificateReportFormat.DradaBex
                            Report = New CertificateFamilyAllChildrenReport_DradaBex
                            StoredProcedureName = "srptCertificate_Family_Dratarex"
                            parameterList.Add(New SqlParameter("@criChildID", DBNull.Value))
                            parameterList.Add(New SqlParameter("@criProviderID", DBNull.Value))
                            parameterList.Add(New SqlParameter("@criFamilyID", DBNull.Value))
                            parameterList.Add(New SqlParameter("@criEffectiveDate", DefaultIfEmpty(FixDataType(form("EffectiveDate"), DataType.DateType), DBNull.Value)))
                            parameterList.Add(New SqlParameter("@criDivisionID", 0))
                            parameterList.Add(New SqlParameter("@criReportFormat", ReportType.RTF))
                            parameterList.Add(New SqlParameter("@criCalledFrom", CalledFrom.Report))
                            parameterList.Add(New SqlParameter("@criPrintAddress", DefaultIfEmpty(FixDataType(form("Address"), DataType.ByteType), Enumerations.CriteriaFields.PrintAddressOption.All)))

                        ' IxroTo appends nothing, so its procedure receives only
                        ' @criCertificateID.
                        Case CertificateReportFormat.IxroTo
                            Report = New CertificateFamilyReport_IxroTo
                            StoredProcedureName = "srptCertificate_Family_4CsRenroRio"

                        ' Any other format uses the default family procedure; format 12 picks the
                        ' Windows variant of the all-children layout, anything else the standard
                        ' one.
                        Case Else
                            If certificateFormat = 12 Then
                                Report = New CertificateFamilyAllChildrenReport_Default_Windows
                            Else
                                Report = New CertificateFamilyAllChildrenReport_Default
                            End If

                            StoredProcedureName = "srptCertificate_Family"
                            parameterList.Add(New SqlParameter("@criChildID", DBNull.Value))
                            parameterList.Add(New SqlParameter("@criProviderID", DBNull.Value))
                            parameterList.Add(New SqlParameter("@criFamilyID", DBNull.Value))
                            parameterList.Add(New SqlParameter("@criEffectiveDate", DefaultIfEmpty(FixDataType(form("EffectiveDate"), DataType.DateType), DBNull.Value)))
                            parameterList.Add(New SqlParameter("@criDivisionID", 0))
                            parameterList.Add(New SqlParameter("@criReportFormat", ReportType.RTF))
                            parameterList.Add(New SqlParameter("@criCalledFrom", CalledFrom.Report))
                            parameterList.Add(New SqlParameter("@criPrintAddress", DefaultIfEmpty(FixDataType(form("Address"), DataType.ByteType), Enumerations.CriteriaFields.PrintAddressOption.All)))
                    End Select

                ' The remaining types map one-to-one to a class and procedure, except Bananas,
                ' which also varies by checkboxes.
                Case CertificateReportType.DradaBex
                    Report = New CertificateReport_DradaBex
                    StoredProcedureName = "srptCertificate_Default_Dratarex"

                Case CertificateReportType.IxroTo
                    Report = New CertificateReport_IxroTo
                    StoredProcedureName = "srptCertificate_Default_4CsRenroRio"
                Case Enumerations.CertificateReportType.Agreement
                    Report = New ChildCareServiceAgreementReport
                    StoredProcedureName = "srptChildCareServiceAgreement"
                Case Enumerations.CertificateReportType.ELRATIA_CareNet
                    Report = New CertificateReport_ELRATIA()
                    StoredProcedureName = "srptCertificate_ELRATIA_CAREnet"
                Case CertificateReportType.Bananas
                    ' Amendment picks the amendment layout and Spanish the translated one, all
                    ' four sharing one procedure; e.g. Amendment checked and Spanish unchecked
                    ' gives CertificateAmendmentReport_Bananas.
                    If Not GetCheckboxValue(form("Amendment")) Then
                        If spanish Then
                            Report = New CertificateReport_Bananas_Spanish()
                        Else
                            Report = New CertificateReport_Bananas
                        End If
                    Else
                        If spanish Then
                            Report = New CertificateAmendmentReport_Bananas_Spanish()
                        Else
                            Report = New CertificateAmendmentReport_Bananas()
                        End If
                    End If
                    StoredProcedureName = "srptCertificate_Default_Bananas"
                Case CertificateReportType.RequestforDocument
                    Report = New ProviderRequestForDocumentationReport()
                    StoredProcedureName = "srptProviderRequestForDocumentation"

            End Select

            ' Parameters is frozen only now, so any Family criteria appended above are included;
            ' Preview then runs with all three flags off.
            CriteriaData = form
            Parameters = parameterList.ToArray
            Return Preview(False, 0, False)
        End Function

        ''' <summary>
        ''' Prints family certificates from the full criteria form; the CertificateFormat option
        ''' picks the parameter set and procedure, and the posted ReportFormat picks the layout,
        ''' before DisplayReport previews or exports.
        ''' </summary>
        Function PrintFamilyCertificate(ByVal form As FormCollection) As ActionResult
            Dim parameterList As New List(Of SqlParameter)
            ' CertificateFormat is read through a DatabaseUtilities built on the entity connection
            ' rather than the repository call used elsewhere; it chooses the branch below.
            Dim certificateFormat = New DatabaseUtilities(CType(CareDataRepository.Entities.Connection, Data.Entity.Core.EntityClient.EntityConnection)).GetSystemOption("CertificateFormat")
            ' Kept as the raw form string: compared with 1 and 2 below, and converted to a byte
            ' for @criReportFormat with RTF as the empty default.
            Dim reportFormat = form("ReportFormat")

            If certificateFormat = CertificateReportFormat.ELRATIA Then ' Options chosen by enduser
                'Instantiate Report and stored procedure name
                Report = New CertificateReport_ELRATIA
                'Possible child variables that are null.
                parameterList.Add(New SqlParameter("@criEffectiveDate", DefaultIfEmpty(FixDataType(form("EffectiveDate"), DataType.DateType), DBNull.Value)))
                ' In this branch division defaults to 0 while family, provider and child default
                ' to DBNull, and only six criteria are sent to srptCertificate_ELRATIA_All.
                parameterList.Add(New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), DataType.ByteType), 0)))
                parameterList.Add(New SqlParameter("@criFamilyID", DefaultIfEmpty(FixDataType(form("FamilyID"), DataType.ByteType), DBNull.Value)))
                parameterList.Add(New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), DataType.ByteType), DBNull.Value)))
                parameterList.Add(New SqlParameter("@criChildID", DefaultIfEmpty(FixDataType(form("ChildID"), DataType.ByteType), DBNull.Value)))
                ' UserID becomes DBNull both when empty and when it converts to 0; e.g. "" and "0"
                ' both send DBNull, while a nonzero value passes through.
                parameterList.Add(New SqlParameter("@criUserID", DefaultIfEmpty(ReplaceValue(FixDataType(form("UserID"), DataType.ByteType), 0, DBNull.Value), DBNull.Value)))
                StoredProcedureName = "srptCertificate_ELRATIA_All"

            ElseIf certificateFormat = CertificateReportFormat.DradaBex Then
                'PACKAGE THE PARAMETERS
                parameterList.Add(New SqlParameter("@criEffectiveDate", DefaultIfEmpty(FixDataType(form("EffectiveDate"), DataType.DateType), DBNull.Value)))
                ' The DradaBex format sends the full criteria set regardless of reportFormat and
                ' always uses its own family procedure.
                parameterList.Add(New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), DataType.ByteType), 0)))
                parameterList.Add(New SqlParameter("@criFamilyID", DefaultIfEmpty(FixDataType(form("FamilyID"), DataType.ByteType), DBNull.Value)))
                parameterList.Add(New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), DataType.ByteType), DBNull.Value)))
                parameterList.Add(New SqlParameter("@criChildID", DefaultIfEmpty(FixDataType(form("ChildID"), DataType.ByteType), DBNull.Value)))
                parameterList.Add(New SqlParameter("@criUserID", DefaultIfEmpty(ReplaceValue(FixDataType(form("UserID"), DataType.ByteType), 0, DBNull.Value), DBNull.Value)))
                parameterList.Add(New SqlParameter("@criPrintAddress", DefaultIfEmpty(FixDataType(form("PrintAddress"), DataType.ByteType), Enumerations.CriteriaFields.PrintAddressOption.All)))
                ' Sort defaults to LocationThenChild, and later called-from defaults to Search and
                ' certificate ID to 0 when their fields are empty.
                parameterList.Add(New SqlParameter("@criSortOption", DefaultIfEmpty(FixDataType(form("SortBy"), DataType.ByteType), Enumerations.CriteriaFields.CertificateSortOption.LocationThenChild)))
                parameterList.Add(New SqlParameter("@criReportFormat", DefaultIfEmpty(FixDataType(reportFormat, DataType.ByteType), ReportType.RTF)))
                parameterList.Add(New SqlParameter("@criCalledFrom", DefaultIfEmpty(FixDataType(form("CalledFrom"), DataType.ByteType), CalledFrom.Search)))
                parameterList.Add(New SqlParameter("@criCertificateID", DefaultIfEmpty(FixDataType(form("CertificateID"), DataType.ByteType), 0)))
                StoredProcedureName = "srptCertificate_Family_Dratarex"

                ' Here reportFormat only picks the layout: 2 gives the single-family class, 1 or
                ' any other value the all-children class.
                If reportFormat = 1 Then
                    Report = New CertificateFamilyAllChildrenReport_DradaBex
                ElseIf reportFormat = 2 Then
                    Report = New CertificateFamilyReport_DradaBex
                Else
                    Report = New CertificateFamilyAllChildrenReport_DradaBex
                End If

            Else

                ' For all remaining formats, reportFormat 1 builds the full criteria set for
                ' srptCertificate_Family with the all-children layout.
                If reportFormat = 1 Then
                    'PACKAGE THE PARAMETERS 
                    parameterList.Add(New SqlParameter("@criEffectiveDate", DefaultIfEmpty(FixDataType(form("EffectiveDate"), DataType.DateType), DBNull.Value)))
                    parameterList.Add(New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), DataType.ByteType), 0)))
                    parameterList.Add(New SqlParameter("@criFamilyID", DefaultIfEmpty(FixDataType(form("FamilyID"), DataType.ByteType), DBNull.Value)))
                    parameterList.Add(New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), DataType.ByteType), DBNull.Value)))
                    parameterList.Add(New SqlParameter("@criChildID", DefaultIfEmpty(FixDataType(form("ChildID"), DataType.ByteType), DBNull.Value)))
                    parameterList.Add(New SqlParameter("@criUserID", DefaultIfEmpty(ReplaceValue(FixDataType(form("UserID"), DataType.ByteType), 0, DBNull.Value), DBNull.Value)))
                    parameterList.Add(New SqlParameter("@criPrintAddress", DefaultIfEmpty(FixDataType(form("PrintAddress"), DataType.ByteType), Enumerations.CriteriaFields.PrintAddressOption.All)))
                    parameterList.Add(New SqlParameter("@criSortOption", DefaultIfEmpty(FixDataType(form("SortBy"), DataType.ByteType), Enumerations.CriteriaFields.CertificateSortOption.LocationThenChild)))
                    parameterList.Add(New SqlParameter("@criReportFormat", DefaultIfEmpty(FixDataType(reportFormat, DataType.ByteType), ReportType.RTF)))
                    parameterList.Add(New SqlParameter("@criCalledFrom", DefaultIfEmpty(FixDataType(form("CalledFrom"), DataType.ByteType), CalledFrom.Search)))
                    parameterList.Add(New SqlParameter("@criCertificateID", DefaultIfEmpty(FixDataType(form("CertificateID"), DataType.ByteType), 0)))
                    StoredProcedureName = "srptCertificate_Family"
                    ' Format 12 selects the Windows variant; any other format the standard class.
                    If certificateFormat = 12 Then
                        Report = New CertificateFamilyAllChildrenReport_Default_Windows
                    Else
                        Report = New CertificateFamilyAllChildrenReport_Default
                    End If
                ElseIf reportFormat = 2 Then
                    ' Under reportFormat 2, ZalveVex and ZenvoTra switch to sinsCertificate_Bulk
                    ' with CertificateReport_Bulk, differing only in @criTypeID, 14 versus 15.
                    ' Their IDs default to 0 rather than DBNull, and no sort, report format,
                    ' called-from or certificate ID is sent.
                    If certificateFormat = CertificateReportFormat.ZalveVex Then
                        'PACKAGE THE PARAMETERS
                        parameterList.Add(New SqlParameter("@criEffectiveDate", DefaultIfEmpty(FixDataType(form("EffectiveDate"), DataType.DateType), DBNull.Value)))
                        parameterList.Add(New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), DataType.ByteType), 0)))
                        parameterList.Add(New SqlParameter("@criFamilyID", DefaultIfEmpty(FixDataType(form("FamilyID"), DataType.ByteType), 0)))
                        parameterList.Add(New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), DataType.ByteType), 0)))
                        parameterList.Add(New SqlParameter("@criChildID", DefaultIfEmpty(FixDataType(form("ChildID"), DataType.ByteType), 0)))
                        parameterList.Add(New SqlParameter("@criUserID", DefaultIfEmpty(ReplaceValue(FixDataType(form("UserID"), DataType.ByteType), 0, DBNull.Value), DBNull.Value)))
                        parameterList.Add(New SqlParameter("@criPrintAddress", DefaultIfEmpty(FixDataType(form("PrintAddress"), DataType.ByteType), Enumerations.CriteriaFields.PrintAddressOption.All)))
                        parameterList.Add(New SqlParameter("@criTypeID", 14))
                        StoredProcedureName = "sinsCertificate_Bulk"
                        Report = New CertificateReport_Bulk
                    ElseIf certificateFormat = CertificateReportFormat.ZenvoTra Then
                        'PACKAGE THE PARAMETERS
                        parameterList.Add(New SqlParameter("@criEffectiveDate", DefaultIfEmpty(FixDataType(form("EffectiveDate"), DataType.DateType), DBNull.Value)))
                        parameterList.Add(New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), DataType.ByteType), 0)))
                        parameterList.Add(New SqlParameter("@criFamilyID", DefaultIfEmpty(FixDataType(form("FamilyID"), DataType.ByteType), 0)))
                        parameterList.Add(New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), DataType.ByteType), 0)))
                        parameterList.Add(New SqlParameter("@criChildID", DefaultIfEmpty(FixDataType(form("ChildID"), DataType.ByteType), 0)))
                        parameterList.Add(New SqlParameter("@criUserID", DefaultIfEmpty(ReplaceValue(FixDataType(form("UserID"), DataType.ByteType), 0, DBNull.Value), DBNull.Value)))
                        parameterList.Add(New SqlParameter("@criPrintAddress", DefaultIfEmpty(FixDataType(form("PrintAddress"), DataType.ByteType), Enumerations.CriteriaFields.PrintAddressOption.All)))
                        parameterList.Add(New SqlParameter("@criTypeID", 15))
                        StoredProcedureName = "sinsCertificate_Bulk"
                        Report = New CertificateReport_Bulk
                    Else
                        'PACKAGE THE PARAMETERS
                        parameterList.Add(New SqlParameter("@criEffectiveDate", DefaultIfEmpty(FixDataType(form("EffectiveDate"), DataType.DateType), DBNull.Value)))
                        ' Other formats with reportFormat 2 send the standard criteria but get the
                        ' single-family layout instead of the all-children one.
                        parameterList.Add(New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), DataType.ByteType), 0)))
                        parameterList.Add(New SqlParameter("@criFamilyID", DefaultIfEmpty(FixDataType(form("FamilyID"), DataType.ByteType), DBNull.Value)))
                        parameterList.Add(New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), DataType.ByteType), DBNull.Value)))
                        parameterList.Add(New SqlParameter("@criChildID", DefaultIfEmpty(FixDataType(form("ChildID"), DataType.ByteType), DBNull.Value)))
                        parameterList.Add(New SqlParameter("@criUserID", DefaultIfEmpty(ReplaceValue(FixDataType(form("UserID"), DataType.ByteType), 0, DBNull.Value), DBNull.Value)))
                        parameterList.Add(New SqlParameter("@criPrintAddress", DefaultIfEmpty(FixDataType(form("PrintAddress"), DataType.ByteType), Enumerations.CriteriaFields.PrintAddressOption.All)))
                        parameterList.Add(New SqlParameter("@criSortOption", DefaultIfEmpty(FixDataType(form("SortBy"), DataType.ByteType), Enumerations.CriteriaFields.CertificateSortOption.LocationThenChild)))
                        parameterList.Add(New SqlParameter("@criReportFormat", DefaultIfEmpty(FixDataType(reportFormat, DataType.ByteType), ReportType.RTF)))
                        parameterList.Add(New SqlParameter("@criCalledFrom", DefaultIfEmpty(FixDataType(form("CalledFrom"), DataType.ByteType), CalledFrom.Search)))
                        parameterList.Add(New SqlParameter("@criCertificateID", DefaultIfEmpty(FixDataType(form("CertificateID"), DataType.ByteType), 0)))
                        StoredProcedureName = "srptCertificate_Family"
                        If certificateFormat = 12 Then
                            Report = New CertificateFamilyReport_Default_Windows
                        Else
                            Report = New CertificateFamilyReport_Default
                        End If
                    End If
                Else
                    'PACKAGE THE PARAMETERS
                    parameterList.Add(New SqlParameter("@criEffectiveDate", DefaultIfEmpty(FixDataType(form("EffectiveDate"), DataType.DateType), DBNull.Value)))
                    ' Any reportFormat other than 1 or 2, including an empty one, builds the same
                    ' parameters and layout as reportFormat 1.
                    parameterList.Add(New SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), DataType.ByteType), 0)))
                    parameterList.Add(New SqlParameter("@criFamilyID", DefaultIfEmpty(FixDataType(form("FamilyID"), DataType.ByteType), DBNull.Value)))
                    parameterList.Add(New SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), DataType.ByteType), DBNull.Value)))
                    parameterList.Add(New SqlParameter("@criChildID", DefaultIfEmpty(FixDataType(form("ChildID"), DataType.ByteType), DBNull.Value)))
                    parameterList.Add(New SqlParameter("@criUserID", DefaultIfEmpty(ReplaceValue(FixDataType(form("UserID"), DataType.ByteType), 0, DBNull.Value), DBNull.Value)))
                    parameterList.Add(New SqlParameter("@criPrintAddress", DefaultIfEmpty(FixDataType(form("PrintAddress"), DataType.ByteType), Enumerations.CriteriaFields.PrintAddressOption.All)))
                    parameterList.Add(New SqlParameter("@criSortOption", DefaultIfEmpty(FixDataType(form("SortBy"), DataType.ByteType), Enumerations.CriteriaFields.CertificateSortOption.LocationThenChild)))
                    parameterList.Add(New SqlParameter("@criReportFormat", DefaultIfEmpty(FixDataType(reportFormat, DataType.ByteType), ReportType.RTF)))
                    parameterList.Add(New SqlParameter("@criCalledFrom", DefaultIfEmpty(FixDataType(form("CalledFrom"), DataType.ByteType), CalledFrom.Search)))
                    parameterList.Add(New SqlParameter("@criCertificateID", DefaultIfEmpty(FixDataType(form("CertificateID"), DataType.ByteType), 0)))
                    StoredProcedureName = "srptCertificate_Family"
                    If certificateFormat = 12 Then
                        Report = New CertificateFamilyAllChildrenReport_Default_Windows
                    Else
                        Report = New CertificateFamilyAllChildrenReport_Default
                    End If
                End If
            End If

            ' Built after the branches, so every format receives the same values;
            ' CertificateFormat is read again here through the repository, and _Amendment carries
            ' the form's Amendment value as posted.
            Dim additionalParameterList = New List(Of SqlParameter) From {
                New SqlParameter("_RateExceedsRMR", CareDataRepository.GetSystemOption("RateExceedsRMR")),
                New SqlParameter("_NonZeroCoPay", CareDataRepository.GetSystemOption("NonZeroCoPay")),
                New SqlParameter("_CertificateFormat", CareDataRepository.GetSystemOption("CertificateFormat")),
                New SqlParameter("_CertificateBarcode", CareDataRepository.GetSystemOption("CertificateBarcode")),
                New SqlParameter("_ReportTitle", CareDataRepository.GetSystemOption("ReportTitle")),
                New SqlParameter("_CertificateHideScheduleStop", CareDataRepository.GetSystemOption("CertificateHideScheduleStop")),
                New SqlParameter("_Amendment", form("Amendment"))
            }

            ' All report inputs are assigned before DisplayReport runs, since it passes only flag
            ' arguments to Preview.
            CriteriaData = form
            Parameters = parameterList.ToArray
            AdditionalParameters = additionalParameterList.ToArray
            FileName = "CertificateReport"
            ' DisplayReport overwrites Timeout with 8600 before calling Preview, so on this path
            ' the 120 set here never reaches Preview.
            Timeout = 120

            ' The posted certificate ID is kept in session as ReportID, as the raw form string, so
            ' later requests in the same session can read it.
            Session("ReportID") = form("CertificateID")

            Return DisplayReport(form)
        End Function

        ''' <summary>
        ''' Chooses between a plain preview and an export; a fixed Timeout of 8600 is set first on
        ''' every call.
        ''' </summary>
        Function DisplayReport(ByVal form As FormCollection) As ActionResult
            Timeout = 8600
            ' The field's presence alone triggers the export path. FormCollection joins repeated
            ' field values with commas, so only the first value is used; e.g. "3,3" splits to "3"
            ' and "3" and passes 3 to Preview.
            If form("isExcelExport") IsNot Nothing Then
                Dim x = form("isExcelExport").ToString.Split(",")
                Return Preview(True, CInt(x(0)), True)
            End If
            Return Preview(False, 0, False)
        End Function

        ''' <summary>
        ''' Renders the _Signature view for one certificate, seeding ReportID and the current user
        ''' name for the form that later posts to SaveSignature.
        ''' </summary>
        <HttpGet>
        Function SignatureCriteriaForm(ByVal CertificateID As Integer) As ActionResult
            ViewData("UserName") = User.Identity.Name
            ViewData("ReportID") = CertificateID
            Return View("_Signature")
        End Function

        ''' <summary>
        ''' Stores a signature for one certificate, inserting a CertificateImages row when none
        ''' exists or overwriting the existing one.
        ''' </summary>
        <HttpPost>
        Function SaveSignature(ByVal form As FormCollection) As JsonResult
            ' ReportID is the value SignatureCriteriaForm placed in ViewData for the _Signature
            ' view.
            Dim certID = CInt(form("ReportID"))
            ' FirstOrDefault returns Nothing when the certificate has no image yet, which selects
            ' the insert path; otherwise the first match is updated.
            Dim existingImage = (From e In CareDataRepository.Entities.CertificateImages Where e.CertificateID = certID).FirstOrDefault

            If existingImage Is Nothing Then
                'Adds new if existing record is not found
                Dim toSave As New CareData.CertificateImage
                toSave.CertificateID = certID
                ' The signature is stored exactly as posted; this action does not decode or check
                ' it.
                toSave.Image = form("Signature")
                toSave.EntryDate = DateTime.Now
                toSave.EntryUserID = CareDataRepository.UserID

                ' AddObject only attaches the new row to the context; SaveChanges on the next line
                ' writes it.
                CareDataRepository.Entities.CertificateImages.AddObject(toSave)
                CareDataRepository.Entities.SaveChanges()

            Else
                'Updates existing record
                existingImage.Image = form("Signature")
                ' The update path refreshes the user and timestamp together with the image, so
                ' they always describe the latest save.
                existingImage.EntryUserID = CareDataRepository.UserID
                existingImage.EntryDate = DateTime.Now
                CareDataRepository.Entities.SaveChanges()
            End If
            ' Both paths return the same success payload; AllowGet permits a JSON response to GET,
            ' but HttpPost still limits this action to POST.
            Return Json(New With {.result = "Success"}, JsonRequestBehavior.AllowGet)
        End Function
    End Class
End Namespace
