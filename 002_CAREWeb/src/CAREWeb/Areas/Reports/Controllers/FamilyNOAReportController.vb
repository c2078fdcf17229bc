' Serves the family NOA report screens: a bulk criteria page and bulk print for the ARAging and
' FamilyRecertification callers, printing of one saved notice, and capture of a signature image
' for that notice. Before every action, OnActionExecuting loads the FamilyNOA repository,
' registers four date validations and publishes their client-side form to the view. The print
' actions fill inherited report settings (Report, StoredProcedureName, Parameters,
' AdditionalParameters, CriteriaData, FileName, Timeout) and then call Preview, so these are
' assigned before that call. DisplayReport picks the procedure and layout from the notice type, a
' system format option, the document language and the notice's action flags. It also stores the
' notice ID in Session("ReportID"), which SaveSignature later reads to attach the signature to the
' same notice.
Imports CAREData
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations
Imports CAREWeb.CAREWeb.Areas.Reports.Models
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports System.Data.SqlClient
Imports System.Web.Mvc

Namespace CAREWeb.Areas.Reports.Controllers

   Public Class FamilyNOAReportController
      Inherits ReportController

      ''' <summary>
      ''' Repository for family notices, assigned in OnActionExecuting before any action body runs,
      ''' so Bulk and DisplayReport can use it without their own setup. It is Nothing until that
      ''' override has executed.
      ''' </summary>
      Dim FamilyNOARepository As FamilyNOARepository

      ''' <summary>
      ''' Runs before each action of this controller. The base class runs first, so anything it
      ''' prepares (such as CareDataRepository and Validator, which are used below) exists before
      ''' this override touches it. The remaining steps give every action the same repository,
      ''' security information, validation rules and client-side validation data.
      ''' </summary>
      Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)
         MyBase.OnActionExecuting(filterContext)

         ' The repository is taken from CareDataRepository with the argument 0 as it stands; it is
         ' fetched afresh on every request rather than kept between requests.
         FamilyNOARepository = CareDataRepository.FamilyNOARepository(0)

         ' ObjectName is set before SetSecurityInformation runs, so any use that call makes of the
         ' object name sees "FamilyNOAEditForm" rather than an earlier value.
         Me.ObjectName = "FamilyNOAEditForm"

         SetSecurityInformation()

         ' Each rule is keyed by the name of a form field, so the fields NOADate, EffectiveDate,
         ' AppealDate and GivenDate must keep these names in the views for the checks to apply.
         ' The four rules are added on every request, to the Validator that the base setup
         ' provides.
         Validator.Validations.Add(New ValidateDate("NOADate", "A valid NOA date is required."))
         Validator.Validations.Add(New ValidateDate("EffectiveDate", "A valid effective date is required."))
         Validator.Validations.Add(New ValidateDate("AppealDate", "A valid appeal date is required."))
         Validator.Validations.Add(New ValidateDate("GivenDate", "A valid date given is required."))

         ' Read only after all four rules are added, so the view receives client-side checks for
         ' every date field. If it were moved above the Add calls, the page would post without
         ' those checks.
         ViewData("ClientSideValidations") = Validator.ClientSideValidations

      End Sub

      ''' <summary>
      ''' Entry page for the reports area. The security check runs before the view is built; only a
      ''' ModelValidationException is caught, and any other exception leaves this action unhandled.
      ''' </summary>
      Function Index() As ActionResult
         Try
            ' If the current user lacks report rights, this call is where the
            ' ModelValidationException that leads to the error view would come from; otherwise the
            ' default view is returned.
            CareDataRepository.CheckSecurityRightsReport()
            Return View()
         Catch ex As ModelValidationException
            ' The validation errors are processed against the repository first and the exception
            ' message is then shown as a notice, before the shared Error view is returned instead
            ' of the page.
            ProcessValidationErrors(ex, CareDataRepository)
            DisplayNotice(ex.Message)
            Return View("Error")
         End Try
      End Function

      ''' <summary>
      ''' Builds the bulk NOA criteria page. Every value is placed in ViewData for the view to read;
      ''' nothing is saved. calledFrom names the calling screen and is echoed back so the posted
      ''' form can tell SetCriteriaBulk and DisplayNOABulk which branch to use.
      ''' </summary>
      <HttpGet>
      Function Bulk(calledFrom As String) As ActionResult
         ' The suggested effective date is today shifted by a configured day count. For example,
         ' if GetDaysPastNOAEffectiveDateDays returns 14, the field defaults to today plus 14
         ' days; a return of 0 gives today. The repository is asked again on the next line, so the
         ' page shows both the date and the raw day count.
         ViewData("NOAEffectiveDate") = DateAdd(DateInterval.Day, FamilyNOARepository.GetDaysPastNOAEffectiveDateDays(), Date.Today)
         ViewData("DaysPastNOAEfffectiveDate") = FamilyNOARepository.GetDaysPastNOAEffectiveDateDays()
         ViewData("CalledFrom") = calledFrom

         ViewData("UserName") = User.Identity.Name

         ' CopyTemplates gets the two fixed choices from ReturnCopyTo, while Templates starts as
         ' an empty list of the same Dropdown type, so the view receives a list it can bind to
         ' even with no entries.
         ViewData("CopyTemplates") = ReturnCopyTo()
         ViewData("Templates") = New List(Of Dropdown)
         ' Two separate print-address options are read, the general one and the ZALDEMEX one, so
         ' the view can offer each its own default.
         ViewData("PrintAddress") = FamilyNOARepository.GetPrintAddressOption()
         ViewData("PrintAddress_ZALDEMEX") = FamilyNOARepository.GetZALDEMEXPrintAddressOption()
         ' The appeal date default is built like the effective date above, today plus the
         ' configured appeal day count, e.g. a count of 10 gives today plus 10 days.
         ViewData("AppealDate") = DateAdd(DateInterval.Day, FamilyNOARepository.GetDaysPastNOAAppealDateDays(), Date.Today)

         ' Both format values come from the repository and are passed through without change for
         ' the view to decide which choices to show.
         ViewData("GetCDENOAFormat") = FamilyNOARepository.GetCDENOAFormat()
         ViewData("DALLAFENFormatID") = FamilyNOARepository.GetDPSSNOAFormat()

         ' The default notice type comes from a system option keyed "FamilyNOADefaultNOAType" and
         ' is handed to the view as returned.
         ViewData("DefaultNOAType") = CareDataRepository.GetSystemOption("FamilyNOADefaultNOAType")

         Return View()
      End Function

      ''' <summary>
      ''' Turns the posted bulk form into the stored-procedure parameter list. The set of parameters
      ''' depends on CalledFrom: ARAging and FamilyRecertification each add their own filters, and
      ''' the shared notice fields, checkbox flags, user ID and given date are appended for every
      ''' caller. The list is returned in insertion order and is used by DisplayNOABulk as the
      ''' report's Parameters.
      ''' </summary>
      Function SetCriteriaBulk(form As FormCollection) As List(Of SqlParameter)
         Dim criteria As New List(Of SqlParameter)

         ' Any CalledFrom value other than the two cases adds no filter parameters, so the list
         ' then holds only the shared ones that follow the Select.
         Select Case form("CalledFrom")
            Case "ARAging"
               ' Optional numeric filters fall back to 0 when FixDataType leaves them empty, so a
               ' blank DivisionID still sends a value instead of a missing parameter.
               criteria.Add(New SqlClient.SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), 8), 0)))
               ' FamilyID differs from the other IDs: a value of 0 is replaced with DBNull, so "no
               ' family" reaches the procedure as SQL NULL rather than as the number 0.
               criteria.Add(New SqlClient.SqlParameter("@criFamilyID", ReplaceValue(FixDataType(form("FamilyID"), 8), 0, DBNull.Value)))
               criteria.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), 8), 0)))
               criteria.Add(New SqlClient.SqlParameter("@criProgramID", DefaultIfEmpty(FixDataType(form("ProgramID"), 8), 0)))
               ' The start date is the first day of the month that holds EffectiveDate, and the
               ' stop date on the next line is EffectiveDate itself. For example, an effective
               ' date on the 17th of a month gives a range from the 1st to the 17th of that month.
               ' CDate raises an exception for an empty or non-date EffectiveDate, so this branch
               ' needs that field filled in.
               criteria.Add(New SqlClient.SqlParameter("@criStartDate", FixDataType(New Date(CDate(form("EffectiveDate")).Year, CDate(form("EffectiveDate")).Month, 1), 31)))
               criteria.Add(New SqlClient.SqlParameter("@criStopDate", FixDataType(form("EffectiveDate"), 31)))
               ' Optional dates and the specialist fall back to DBNull instead of 0, so an empty
               ' field becomes SQL NULL.
               criteria.Add(New SqlClient.SqlParameter("@criAppealDate", DefaultIfEmpty(FixDataType(form("AppealDate"), 31), DBNull.Value)))
               criteria.Add(New SqlClient.SqlParameter("@criSpecialistID", DefaultIfEmpty(FixDataType(form("SpecialistID"), 8), DBNull.Value)))
               ' Several form fields post under names that differ from their parameters: GroupBy
               ' feeds @criSortBySpecialist and AgingCategory feeds @criARAgingCategory. Renaming
               ' either side breaks the link.
               criteria.Add(New SqlClient.SqlParameter("@criSortBySpecialist", DefaultIfEmpty(FixDataType(form("GroupBy"), 20), 0)))
               criteria.Add(New SqlClient.SqlParameter("@criDataSource", DefaultIfEmpty(FixDataType(form("DataSource"), 20), 0)))
               criteria.Add(New SqlClient.SqlParameter("@criARAgingCategory", DefaultIfEmpty(FixDataType(form("AgingCategory"), 20), 0)))

               ' The form's choice is remapped before it is sent: 0 becomes 2, 1 stays 1 and 2
               ' becomes 0, per the labels below. A missing field reaches Convert.ToByte as
               ' Nothing, which gives 0 and thus 2. Any other byte value, such as 3, matches no
               ' case and leaves the initial 0. An empty string or a value outside 0 to 255 makes
               ' Convert.ToByte throw.
               Dim terminationStatus As Byte = 0

               Select Case Convert.ToByte(form("ShowTerminated"))
                  Case 0
                     terminationStatus = 2 'both
                  Case 1
                     terminationStatus = 1 'active
                  Case 2
                     terminationStatus = 0 'terminated
               End Select

               ' The remapped byte goes through the same FixDataType and DefaultIfEmpty step as
               ' the form values, with a fallback of 0.
               criteria.Add(New SqlClient.SqlParameter("@criFamilyTermShow", DefaultIfEmpty(FixDataType(terminationStatus, 20), 0)))
               criteria.Add(New SqlClient.SqlParameter("@criFamilyTermFrom", DefaultIfEmpty(FixDataType(form("FamilyTermDateFrom"), 31), DBNull.Value)))
               criteria.Add(New SqlClient.SqlParameter("@criFamilyTermTo", DefaultIfEmpty(FixDataType(form("FamilyTermDateTo"), 31), DBNull.Value)))

               ' FamilyBalance is sent as @criExcludeBalance, and TANF and Language fall back to 2
               ' rather than 0 when empty.
               criteria.Add(New SqlClient.SqlParameter("@criExcludeBalance", DefaultIfEmpty(FixDataType(form("FamilyBalance"), 20), 0)))
               criteria.Add(New SqlClient.SqlParameter("@criTANF", DefaultIfEmpty(FixDataType(form("TANF"), 20), 2)))
               criteria.Add(New SqlClient.SqlParameter("@criVoid", DefaultIfEmpty(FixDataType(form("Void"), 20), 0)))
               criteria.Add(New SqlClient.SqlParameter("@criProviderID", DefaultIfEmpty(FixDataType(form("ProviderID"), 8), DBNull.Value)))
               criteria.Add(New SqlClient.SqlParameter("@criLanguage", DefaultIfEmpty(FixDataType(form("Language"), 20), 2)))

            ' The recertification branch sends its own set of filters; unlike ARAging it takes
            ' StartDate and StopDate directly from the form, and both become DBNull when empty.
            Case "FamilyRecertification"
               criteria.Add(New SqlClient.SqlParameter("@criDivisionID", DefaultIfEmpty(FixDataType(form("DivisionID"), 8), 0)))
               ' Here SpecialistID uses ReplaceValue, so 0 becomes DBNull, while ARAging sends an
               ' empty specialist as DBNull through DefaultIfEmpty instead.
               criteria.Add(New SqlClient.SqlParameter("@criSpecialistID", ReplaceValue(FixDataType(form("SpecialistID"), 8), 0, DBNull.Value)))
               criteria.Add(New SqlClient.SqlParameter("@criProgramGroupID", DefaultIfEmpty(FixDataType(form("ProgramGroupID"), 8), 0)))
               criteria.Add(New SqlClient.SqlParameter("@criAppealDate", DefaultIfEmpty(FixDataType(form("AppealDate"), 31), DBNull.Value)))
               criteria.Add(New SqlClient.SqlParameter("@criStartDate", DefaultIfEmpty(FixDataType(form("StartDate"), 31), DBNull.Value)))
               criteria.Add(New SqlClient.SqlParameter("@criStopDate", DefaultIfEmpty(FixDataType(form("StopDate"), 31), DBNull.Value)))

               ' SortBy falls back to 1 when empty.
               criteria.Add(New SqlClient.SqlParameter("@criSortOption", DefaultIfEmpty(FixDataType(form("SortBy"), 8), 1)))


               ' Same remapping as ShowTerminated in the ARAging branch: form 0 sends 2, 1 sends
               ' 1, 2 sends 0, a missing field sends 2 and unmatched bytes keep 0.
               Dim FamilyTerm As Byte = 0
               Select Case Convert.ToByte(form("FamilyTerminationStatus"))
                  Case 0
                     FamilyTerm = 2 'both
                  Case 1
                     FamilyTerm = 1 'active
                  Case 2
                     FamilyTerm = 0 'terminated
               End Select

               ' The fallback of 1 applies only if FixDataType turns the remapped byte into an
               ' empty value.
               criteria.Add(New SqlClient.SqlParameter("@criFamilyTerm", DefaultIfEmpty(FixDataType(FamilyTerm, 8), 1)))

               ' Child termination status uses the same three-way remapping, read from its own
               ' form field.
               Dim ChildTerm As Byte = 0
               Select Case Convert.ToByte(form("ChildTerminationStatus"))
                  Case 0
                     ChildTerm = 2 'both
                  Case 1
                     ChildTerm = 1 'active
                  Case 2
                     ChildTerm = 0 'terminated
               End Select

               criteria.Add(New SqlClient.SqlParameter("@criChildTerm", DefaultIfEmpty(FixDataType(ChildTerm, 8), 1)))

               ' AgencyOwnedCenter and Language both fall back to 2 when empty in this branch.
               criteria.Add(New SqlParameter("@criAgencyOwnedCenter", DefaultIfEmpty(FixDataType(form("AgencyOwnedCenter"), 8), 2)))
               criteria.Add(New SqlClient.SqlParameter("@criLanguage", DefaultIfEmpty(FixDataType(form("Language"), 8), 2)))
               ' The checkbox value is converted by GetCheckboxValue, the same helper used for all
               ' the flags below.
               criteria.Add(New SqlClient.SqlParameter("@criRequireActiveSchedule", GetCheckboxValue(form("RequireActiveSchedule"))))

               ' A comma is appended to the posted document ID list before conversion, so "3,7" is
               ' sent as "3,7,". ReplaceValue turns a converted empty string into DBNull.
               criteria.Add(New SqlClient.SqlParameter("@criRequireDocumentIDs", ReplaceValue(FixDataType(form("RequiredDocumentIDList") + ",", 22), "", DBNull.Value)))
         End Select

         ' The shared parameters start here and are added for every caller. An empty NOADate falls
         ' back to the current date, while an empty EffectiveDate or NumberOfDays is sent as
         ' DBNull.
         criteria.Add(New SqlClient.SqlParameter("@criNOADate", DefaultIfEmpty(FixDataType(form("NOADate"), 31), Date.Today)))
         criteria.Add(New SqlClient.SqlParameter("@criEffectiveDate", DefaultIfEmpty(FixDataType(form("EffectiveDate"), 31), DBNull.Value)))
         criteria.Add(New SqlClient.SqlParameter("@criNumberOfDays", DefaultIfEmpty(FixDataType(form("NumberOfDays"), 8), DBNull.Value)))
         ' Free-text fields use ReplaceValue to turn an empty string into DBNull, so blank text
         ' reaches the procedure as NULL rather than as an empty string.
         criteria.Add(New SqlClient.SqlParameter("@criNOAText", ReplaceValue(FixDataType(form("NOAText"), 22), "", DBNull.Value)))
         criteria.Add(New SqlClient.SqlParameter("@criActionJustification", ReplaceValue(FixDataType(form("ActionJustification"), 22), "", DBNull.Value)))

         ' Each action and distribution checkbox is posted under the name of its flag and
         ' converted with GetCheckboxValue into the matching parameter; their order in this list
         ' matches the parameter names, not any precedence.
         criteria.Add(New SqlClient.SqlParameter("@criInitialApproval", GetCheckboxValue(form("InitialApproval"))))
         criteria.Add(New SqlClient.SqlParameter("@criDenied", GetCheckboxValue(form("Denied"))))
         criteria.Add(New SqlClient.SqlParameter("@criChange", GetCheckboxValue(form("Change"))))
         criteria.Add(New SqlClient.SqlParameter("@criPaymentChange", GetCheckboxValue(form("PaymentChange"))))
         criteria.Add(New SqlClient.SqlParameter("@criDelinquentFee", GetCheckboxValue(form("DelinquentFee"))))
         criteria.Add(New SqlClient.SqlParameter("@criTerminated", GetCheckboxValue(form("Terminated"))))
         criteria.Add(New SqlClient.SqlParameter("@criDetermination", GetCheckboxValue(form("Determination"))))
         criteria.Add(New SqlClient.SqlParameter("@criReferral", GetCheckboxValue(form("Referral"))))
         criteria.Add(New SqlClient.SqlParameter("@criIneligibility", GetCheckboxValue(form("Ineligibility"))))
         criteria.Add(New SqlClient.SqlParameter("@criReqRcpt", GetCheckboxValue(form("ReqRcpt"))))
         criteria.Add(New SqlClient.SqlParameter("@criReqChange", GetCheckboxValue(form("ReqChange"))))
         criteria.Add(New SqlClient.SqlParameter("@criChecklist", GetCheckboxValue(form("Checklist"))))
         criteria.Add(New SqlClient.SqlParameter("@criRecertification", GetCheckboxValue(form("Recertification"))))
         criteria.Add(New SqlClient.SqlParameter("@criMailed", GetCheckboxValue(form("Mailed"))))
         criteria.Add(New SqlClient.SqlParameter("@criGiven", GetCheckboxValue(form("Given"))))
         criteria.Add(New SqlClient.SqlParameter("@criCertifiedMail", GetCheckboxValue(form("CertifiedMail"))))
         criteria.Add(New SqlClient.SqlParameter("@criOtherDistribution", GetCheckboxValue(form("OtherDistribution"))))
         ' The description posts as OtherText although its parameter is @criOtherDistributionDesc.
         criteria.Add(New SqlClient.SqlParameter("@criOtherDistributionDesc", ReplaceValue(FixDataType(form("OtherText"), 22), "", DBNull.Value)))
         criteria.Add(New SqlClient.SqlParameter("@criTrackingNumber", ReplaceValue(FixDataType(form("TrackingNumber"), 22), "", DBNull.Value)))
         ' The notice type posts as FamilyNOATypeID and is sent as @criReportFormat, falling back
         ' to 1; PrintAddress falls back to 1 as well.
         criteria.Add(New SqlClient.SqlParameter("@criReportFormat", DefaultIfEmpty(FixDataType(form("FamilyNOATypeID"), 20), 1)))
         criteria.Add(New SqlClient.SqlParameter("@criPrintAddress", DefaultIfEmpty(FixDataType(form("PrintAddress"), 20), 1)))
         ' The user ID comes from the repository, not from the form, so it cannot be set by the
         ' posted data.
         criteria.Add(New SqlClient.SqlParameter("@criUserID", CareDataRepository.UserID))

         ' GivenDate is sent as @criGiveDate and becomes DBNull when empty.
         criteria.Add(New SqlClient.SqlParameter("@criGiveDate", DefaultIfEmpty(FixDataType(form("GivenDate"), 31), DBNull.Value)))

         ' The caller turns this list into an array and assigns it to Parameters.
         Return criteria
      End Function

      ''' <summary>
      ''' Prints notices in bulk for the ARAging or FamilyRecertification screen. It normalises
      ''' FamilyID, picks the stored procedure by caller, builds parameters with SetCriteriaBulk,
      ''' adds report-side values such as the fee schedule and format options, then calls Preview.
      ''' One FamilyNOAReport_Bulk layout is used for both callers.
      ''' </summary>
      Function DisplayNOABulk(form As FormCollection) As ActionResult
         Me.Report = New FamilyNOAReport_Bulk
         Dim familyid As Integer

         ' FamilyID may post as a comma list; only the first entry is kept. For example "12,15"
         ' gives 12, and "12.0" passes through CDec to 12. An empty first entry falls back to 0.
         ' The single ID is written back into the form so that SetCriteriaBulk and CriteriaData
         ' see it instead of the list.
         If form("FamilyID") IsNot Nothing Then
            familyid = Convert.ToInt32(CDec(DefaultIfEmpty(form("FamilyID").Split(",")(0), 0)))
            form("FamilyID") = familyid
         Else
            ' Reached only when FamilyID is absent; Nothing converts to the Integer 0, so familyid
            ' is 0 here.
            familyid = form("FamilyID")
         End If

         ' A CalledFrom value other than these two leaves StoredProcedureName unchanged by this
         ' method.
         Select Case form("CalledFrom")
            Case "ARAging"
               Me.StoredProcedureName = "srptARAging_FamilyNOA"

            Case "FamilyRecertification"
               Me.StoredProcedureName = "srptFamilyRecertification_FamilyNOA"
         End Select

         ' SetCriteriaBulk runs after the FamilyID rewrite above, so ARAging's @criFamilyID
         ' receives the single ID rather than the posted list.
         Me.Parameters = SetCriteriaBulk(form).ToArray

         ' The posted form, including the rewritten FamilyID, is kept as the report's criteria
         ' data.
         Me.CriteriaData = form
         Me.FileName = "FamilyNOAReport"

         Dim additionalParameters As New List(Of SqlParameter)

         ' A missing EffectiveDate compares equal to "" in Visual Basic, so both missing and blank
         ' values take the computed branch: StopDate plus NumberOfDays. For example, NumberOfDays
         ' 30 gives a date 30 days after StopDate. That branch needs numeric NumberOfDays and a
         ' valid StopDate, or CInt or CDate throws.
         Dim effectiveDate As Date = If(form("EffectiveDate") = "", DateAdd(DateInterval.Day, CInt(form("NumberOfDays")), CDate(form("StopDate"))), form("EffectiveDate"))

         ' Both fee-projection switches are read from system options and passed to the report as
         ' read.
         Dim enableNOAFamilyFeeProjection = CareDataRepository.GetSystemOption("EnableNOAFamilyFeeProjection")
         Dim enableNOAFamilyFeeProjection_ZALDEMEX = CareDataRepository.GetSystemOption("EnableCDSSNOAFamilyFeeProjection")

         ' The additional parameters carry names that start with an underscore and go to
         ' AdditionalParameters, separate from the @cri parameters sent to the stored procedure.
         additionalParameters.Add(New SqlClient.SqlParameter("_FirstPageOnly", GetCheckboxValue(form("FirstPageOnly"))))
         additionalParameters.Add(New SqlClient.SqlParameter("_ShowFamilyFeeProjection", enableNOAFamilyFeeProjection))
         additionalParameters.Add(New SqlClient.SqlParameter("_ShowFamilyFeeProjection_ZALDEMEX", enableNOAFamilyFeeProjection_ZALDEMEX))
         additionalParameters.Add(New SqlClient.SqlParameter("_ActionName", form("ActionName")))
         ' The fee schedule is looked up for one family only, the first FamilyID kept above (0 if
         ' none), as of the effective date worked out earlier.
         additionalParameters.Add(New SqlClient.SqlParameter("_FamilyFeeSchedule", CareDataRepository.FamilyIncomeFeeHistoryRepository(0).GetFamilyFeeSchedule(CInt(DefaultIfEmpty(familyid, 0)), effectiveDate)))
         ' The three format options are converted to Int32, so a system option value that is not
         ' numeric makes this action throw before Preview is reached.
         additionalParameters.Add(New SqlClient.SqlParameter("_NOAFormatZENROVEX", Convert.ToInt32(CareDataRepository.GetSystemOption("FamilyNOAFormatZENROVEX"))))
         additionalParameters.Add(New SqlClient.SqlParameter("_NOAFormatDALLAFEN", Convert.ToInt32(CareDataRepository.GetSystemOption("FamilyNOAFormatDALLAFEN"))))
         additionalParameters.Add(New SqlClient.SqlParameter("_NOAFormatFRD", Convert.ToInt32(CareDataRepository.GetSystemOption("RequestForDocumentationFormat"))))
         Me.AdditionalParameters = additionalParameters.ToArray

         ' The bulk run gets a Timeout of 4800, lower than the 5600 that DisplayReport sets for a
         ' single notice.
         Me.Timeout = 4800

         ' Preview is called with False, 0, False, the same arguments DisplayReport uses when no
         ' Excel export is requested.
         Return Preview(False, 0, False)
      End Function

      ''' <summary>
      ''' Prints one saved notice. It resolves the notice ID from the form, works out the document
      ''' language, reads format options and builds the procedure and report-side parameters. A
      ''' nested Select over the notice type and format option then assigns StoredProcedureName and
      ''' Report before the shared report settings are set and Preview is called.
      ''' </summary>
      Function DisplayReport(form As FormCollection) As ActionResult
         ' Starts as Nothing and is set only if one of the three ID fields is present; the fee
         ' schedule step below needs it.
         Dim notice As FamilyNOA = Nothing

         ' At most one of the two language flags becomes True; a language matching neither leaves
         ' both False, and the English layouts are chosen.
         Dim spanish As Boolean = False
         Dim armenian As Boolean = False

         Dim NOAID As Integer = 0

         ' Fields are checked in a fixed order, ID first, then NOAID, then FamilyNOAID, and the
         ' first one present decides. When ID holds a comma list the first entry is used, so
         ' "42,43" loads notice 42. NOAID holds the same number that was looked up.
         If form("ID") IsNot Nothing And CDec(form("ID")) > 0 Then
            Dim split = form("ID").Split(",")
            notice = FamilyNOARepository.Find(split(0))
            NOAID = split(0)
         ElseIf form("NOAID") IsNot Nothing Then
            notice = FamilyNOARepository.Find(form("NOAID"))
            NOAID = form("NOAID")
         ElseIf form("FamilyNOAID") IsNot Nothing Then
            notice = FamilyNOARepository.Find(form("FamilyNOAID"))
            NOAID = form("FamilyNOAID")
         End If

         If notice IsNot Nothing Then
            ' The language is matched on the notice's DocumentLanguageID against the
            ' NativeLanguages table; with no match, both flags stay False.
            Dim NativeLanguage As NativeLanguage = CareDataRepository.Entities.NativeLanguages.FirstOrDefault(Function(e) CInt(e.ID) = notice.DocumentLanguageID)

            If NativeLanguage IsNot Nothing Then
               ' The name is lowercased before comparing, so "Spanish" and "SPANISH" both set the
               ' Spanish flag.
               Select Case NativeLanguage.Name.ToLower

                  Case "spanish"
                     spanish = True
                  Case "armenian"
                     armenian = True
               End Select
            End If
         End If

         ' The four format options are read once as integers, and the selection below compares
         ' against them; a non-numeric option makes CInt throw.
         Dim FormatZENROVEX As Integer = CInt(CareDataRepository.GetSystemOption("FamilyNOAFormatZENROVEX"))
         Dim FormatZALDEMEX As Integer = CInt(CareDataRepository.GetSystemOption("FamilyNOAFormatZALDEMEX"))
         Dim FormatDALLAFEN As Integer = CInt(CareDataRepository.GetSystemOption("FamilyNOAFormatDALLAFEN"))
         Dim FormatFRD As Integer = CInt(CareDataRepository.GetSystemOption("RequestForDocumentationFormat"))

         ' A per-form custom property holds the default for first-page-only printing and is
         ' combined with the posted checkbox below.
         Dim PrintFirstPageOnly As ObjectControlProperty = CareDataRepository.CustomPropsObjectProp("frmFamilyNOAEdit", "PrintFirstPageOnly", "DefaultValue")

         Dim enableNOAFamilyFeeProjection = CareDataRepository.GetSystemOption("EnableNOAFamilyFeeProjection")
         Dim enableNOAFamilyFeeProjection_ZALDEMEX = CareDataRepository.GetSystemOption("EnableCDSSNOAFamilyFeeProjection")

         Dim reportParameters As New List(Of SqlParameter)

         ' The main procedure receives only the notice ID; 0 is sent if FixDataType leaves it
         ' empty. Type 4 notices add @criSpanish to this list further down.
         reportParameters.Add(New SqlClient.SqlParameter("@criNOAID", DefaultIfEmpty(FixDataType(NOAID, 8), 0)))

         Dim subReportParameters As New List(Of SqlParameter)

         ' From here on, notice must have been found. It is dereferenced without a check here and in
         ' the layout selection below. The ID, NOAID and FamilyNOAID paths each load it.
         subReportParameters.Add(New SqlParameter("_FamilyFeeSchedule", CareDataRepository.FamilyIncomeFeeHistoryRepository(0).GetFamilyFeeSchedule(notice.FamilyID, notice.EffectiveDate)))
         subReportParameters.Add(New SqlClient.SqlParameter("_ShowFamilyFeeProjection", enableNOAFamilyFeeProjection))
         subReportParameters.Add(New SqlClient.SqlParameter("_ShowFamilyFeeProjection_ZALDEMEX", enableNOAFamilyFeeProjection_ZALDEMEX))
         ' Only a Spanish flag is passed to the layout; Armenian output is chosen solely by
         ' picking an Armenian layout class below.
         subReportParameters.Add(New SqlClient.SqlParameter("_Spanish", spanish))

         ' When the custom default is set, it is ORed with the checkbox. A default of True prints
         ' the first page only whatever the checkbox says, while a default of False leaves the
         ' checkbox in control. Without a default, the checkbox alone decides.
         If PrintFirstPageOnly.Value IsNot Nothing Then
            subReportParameters.Add(New SqlClient.SqlParameter("_FirstPageOnly", CBool(PrintFirstPageOnly.Value) OrElse GetCheckboxValue(form("FirstPageOnly"))))
         Else
            subReportParameters.Add(New SqlClient.SqlParameter("_FirstPageOnly", GetCheckboxValue(form("FirstPageOnly"))))
         End If
         subReportParameters.Add(New SqlClient.SqlParameter("_NOAFormatFRD", FormatFRD))
         ' The action name comes from the saved notice, whereas DisplayNOABulk takes it from the
         ' posted form.
         subReportParameters.Add(New SqlClient.SqlParameter("_ActionName", notice.Action))

         'FamilyNOA Types
         '1 ZENROVEX Alternative Payment
         '2 DALLAFEN
         '3 Document Request
         '4 ZENROVEX Eligibility
         '5 ZALDEMEX
         ' 6 Family Letter

         'Family NOA Format Types
         '1 Alternative Payment
         '2 County Office of Education (MIRATIX)
         '3 County DALLAFEN
         '4 Default
         '5 Default DALLAFEN
         '6 Default Window
         '7 TALREVAN Format (Default Staff)
         '8 TALREVAN DALLAFEN Format

         Select Case notice.FamilyNOATypeID
            ' Type 1 selects by the ZENROVEX format option. Format values not listed here (for
            ' example 3 or 5) assign neither a procedure nor a layout in this method.
            Case 1 ' ZENROVEX Alternative Payment

               Select Case FormatZENROVEX
                  ' This is the only ZENROVEX format with an Armenian layout; Spanish is checked
                  ' before Armenian, so a document can get only one of them.
                  Case 7 'TALREVAN
                     Me.StoredProcedureName = "srptFamilyNOA_TALREVAN"

                     If spanish Then
                        Report = New FamilyNOAReport_ZENROVEX_TALREVANSpanish
                     ElseIf armenian Then
                        Report = New FamilyNOAReport_ZENROVEX_TALREVANArmenian
                     Else
                        Report = New FamilyNOAReport_ZENROVEX_TALREVAN
                     End If

                  ' This format has a single layout for all languages, so Spanish and Armenian
                  ' documents print with the same layout.
                  Case 2 ' County Office of Education
                     Me.StoredProcedureName = "srptFamilyNOA_MIRATIX"
                     Report = New FamilyNOAReport_ZENROVEX_DradaBex

                  Case 4 'Default Staff
                     Me.StoredProcedureName = "srptFamilyNOA_Default"

                     If spanish Then
                        Report = New FamilyNOAReport_ZENROVEX_DefaultSpanish
                     Else
                        Report = New FamilyNOAReport_ZENROVEX_Default
                     End If

                  ' Formats 1 and 4 use different procedures and layouts although both labels say
                  ' Default Staff.
                  Case 1 'Default Staff (Old)
                     Me.StoredProcedureName = "srptFamilyNOA_Default_Original"

                     If spanish Then
                        Report = New FamilyNOAReport_ZENROVEX_DefaultOriginalSpanish
                     Else
                        Report = New FamilyNOAReport_ZENROVEX_DefaultOriginal
                     End If
                  ' Shares the srptFamilyNOA_Default procedure with format 4 and differs only in
                  ' layout.
                  Case 6 'Default Window
                     Me.StoredProcedureName = "srptFamilyNOA_Default"

                     If spanish Then
                        Report = New FamilyNOAReport_ZENROVEX_DefaultWindowSpanish
                     Else
                        Report = New FamilyNOAReport_ZENROVEX_DefaultWindow
                     End If
                  ' Format 10 picks a letter by the notice's action flags using separate Ifs, so
                  ' with several flags set the last match wins. The order is InitialApproval,
                  ' Change, DelinquentFee, Denied, Recertification, Terminated; a notice marked
                  ' both Change and Terminated prints the Termination letter. With none of these
                  ' flags set, this method assigns no procedure or layout.
                  Case 10
                     If notice.InitialApproval Then
                        Me.StoredProcedureName = "srptFamilyNOA_ZENROVEX_Default_Approval"

                        If spanish Then
                           Report = New FamilyNOAReport_ZENROVEX_DefaultSpanish_Approval
                        Else
                           Report = New FamilyNOAReport_ZENROVEX_Default_Approval
                        End If
                     End If
                     If notice.Change Then
                        Me.StoredProcedureName = "srptFamilyNOA_ZENROVEX_Default_Change"

                        If spanish Then
                           Report = New FamilyNOAReport_ZENROVEX_DefaultSpanish_Change
                        Else
                           Report = New FamilyNOAReport_ZENROVEX_Default_Change
                        End If
                     End If
                     If notice.DelinquentFee Then
                        Me.StoredProcedureName = "srptFamilyNOA_ZENROVEX_Default_DelinquentFee"

                        If spanish Then
                           Report = New FamilyNOAReport_ZENROVEX_DefaultSpanish_DelinquentFees
                        Else
                           Report = New FamilyNOAReport_ZENROVEX_Default_DelinquentFees
                        End If
                     End If
                     If notice.Denied Then
                        Me.StoredProcedureName = "srptFamilyNOA_ZENROVEX_Default_Denial"

                        If spanish Then
                           Report = New FamilyNOAReport_ZENROVEX_DefaultSpanish_Denial
                        Else
                           Report = New FamilyNOAReport_ZENROVEX_Default_Denial
                        End If
                     End If
                     If notice.Recertification Then
                        Me.StoredProcedureName = "srptFamilyNOA_ZENROVEX_Default_Recertification"

                        If spanish Then
                           Report = New FamilyNOAReport_ZENROVEX_DefaultSpanish_Recertification
                        Else
                           Report = New FamilyNOAReport_ZENROVEX_Default_Recertification
                        End If
                     End If
                     If notice.Terminated Then
                        Me.StoredProcedureName = "srptFamilyNOA_ZENROVEX_Default_Termination"

                        If spanish Then
                           Report = New FamilyNOAReport_ZENROVEX_DefaultSpanish_Termination
                        Else
                           Report = New FamilyNOAReport_ZENROVEX_Default_Termination
                        End If
                     End If
               End Select

            ' DALLAFEN format values other than 8, 9, 5, 3 and 11 assign no procedure or layout here.
            Case 2 'DALLAFEN
               ' The TALREVAN format uses separate Ifs, so the last true flag wins. The order is
               ' Change, Denied, InitialApproval, Terminated, ReqRcpt, ReqChange, Checklist,
               ' PaymentChange, Referral, Ineligibility. For example, a notice marked Denied and
               ' Referral prints ST109. Every letter has Spanish, Armenian and English layouts.
               Select Case FormatDALLAFEN
                  Case 8 'TALREVAN
                     If notice.Change Then
                        Me.StoredProcedureName = "srptFamilyNOA_TALREVAN_ST114"

                        If spanish Then
                           Report = New FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST114
                        ElseIf armenian Then
                           Report = New FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST114
                        Else
                           Report = New FamilyNOAReport_DALLAFEN_TALREVAN_ST114
                        End If
                     End If
                     If notice.Denied Then
                        Me.StoredProcedureName = "srptFamilyNOA_TALREVAN_ST111"

                        If spanish Then
                           Report = New FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST111
                        ElseIf armenian Then
                           Report = New FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST111
                        Else
                           Report = New FamilyNOAReport_DALLAFEN_TALREVAN_ST111
                        End If
                     End If
                     If notice.InitialApproval Then
                        Me.StoredProcedureName = "srptFamilyNOA_TALREVAN_ST112"

                        If spanish Then
                           Report = New FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST112
                        ElseIf armenian Then
                           Report = New FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST112
                        Else
                           Report = New FamilyNOAReport_DALLAFEN_TALREVAN_ST112
                        End If
                     End If
                     If notice.Terminated Then
                        Me.StoredProcedureName = "srptFamilyNOA_TALREVAN_ST113"

                        If spanish Then
                           Report = New FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST113
                        ElseIf armenian Then
                           Report = New FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST113
                        Else
                           Report = New FamilyNOAReport_DALLAFEN_TALREVAN_ST113
                        End If
                     End If
                     If notice.ReqRcpt Then
                        Me.StoredProcedureName = "srptFamilyNOA_TALREVAN_ST110"

                        If spanish Then
                           Report = New FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST110
                        ElseIf armenian Then
                           Report = New FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST110
                        Else
                           Report = New FamilyNOAReport_DALLAFEN_TALREVAN_ST110
                        End If
                     End If
                     If notice.ReqChange Then
                        Me.StoredProcedureName = "srptFamilyNOA_TALREVAN_ST110B"

                        If spanish Then
                           Report = New FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST110B
                        ElseIf armenian Then
                           Report = New FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST110B
                        Else
                           Report = New FamilyNOAReport_DALLAFEN_TALREVAN_ST110B
                        End If
                     End If
                     If notice.Checklist Then
                        Me.StoredProcedureName = "srptFamilyNOA_TALREVAN_ST110A"

                        If spanish Then
                           Report = New FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST110A
                        ElseIf armenian Then
                           Report = New FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST110A
                        Else
                           Report = New FamilyNOAReport_DALLAFEN_TALREVAN_ST110A
                        End If
                     End If
                     If notice.PaymentChange Then
                        Me.StoredProcedureName = "srptFamilyNOA_TALREVAN_ST115"

                        If spanish Then
                           Report = New FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST115
                        ElseIf armenian Then
                           Report = New FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST115
                        Else
                           Report = New FamilyNOAReport_DALLAFEN_TALREVAN_ST115
                        End If
                     End If
                     If notice.Referral Then
                        Me.StoredProcedureName = "srptFamilyNOA_TALREVAN_ST109"

                        If spanish Then
                           Report = New FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST109
                        ElseIf armenian Then
                           Report = New FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST109
                        Else
                           Report = New FamilyNOAReport_DALLAFEN_TALREVAN_ST109
                        End If
                     End If
                     ' Ineligibility sets the procedure inside the language test: Spanish gets its
                     ' own procedure, while Armenian and English share
                     ' srptFamilyNOA_TALREVAN_ST116 with different layouts.
                     If notice.Ineligibility Then
                        If spanish Then
                           Me.StoredProcedureName = "srptFamilyNOA_TALREVAN_ST116_Spanish"
                           Report = New FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST116
                        ElseIf armenian Then
                           Me.StoredProcedureName = "srptFamilyNOA_TALREVAN_ST116"
                           Report = New FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST116
                        Else
                           Me.StoredProcedureName = "srptFamilyNOA_TALREVAN_ST116"
                           Report = New FamilyNOAReport_DALLAFEN_TALREVAN_ST116
                        End If
                     End If
                  Case 9  'ELRATIA

                     ' Separate Ifs again, last match wins. Unlike the TALREVAN block, ST110 is
                     ' chosen by Determination rather than ReqRcpt, and ReqChange and Checklist
                     ' are not read. Only the Ineligibility block checks armenian, so every other
                     ' ELRATIA letter prints in English for an Armenian document.
                     If notice.Change Then
                        Me.StoredProcedureName = "srptFamilyNOA_ELRATIA_ST114"

                        If spanish Then
                           Report = New FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST114
                        Else
                           Report = New FamilyNOAReport_DALLAFEN_ELRATIA_ST114
                        End If
                     End If
                     If notice.Denied Then
                        Me.StoredProcedureName = "srptFamilyNOA_ELRATIA_ST111"

                        If spanish Then
                           Report = New FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST111
                        Else
                           Report = New FamilyNOAReport_DALLAFEN_ELRATIA_ST111
                        End If
                     End If
                     If notice.InitialApproval Then
                        Me.StoredProcedureName = "srptFamilyNOA_ELRATIA_ST112"

                        If spanish Then
                           Report = New FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST112
                        Else
                           Report = New FamilyNOAReport_DALLAFEN_ELRATIA_ST112
                        End If
                     End If
                     If notice.Terminated Then
                        Me.StoredProcedureName = "srptFamilyNOA_ELRATIA_ST113"

                        If spanish Then
                           Report = New FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST113
                        Else
                           Report = New FamilyNOAReport_DALLAFEN_ELRATIA_ST113
                        End If
                     End If

                     If notice.Determination Then
                        Me.StoredProcedureName = "srptFamilyNOA_ELRATIA_ST110"

                        If spanish Then
                           Report = New FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST110
                        Else
                           Report = New FamilyNOAReport_DALLAFEN_ELRATIA_ST110
                        End If
                     End If
                     If notice.PaymentChange Then
                        Me.StoredProcedureName = "srptFamilyNOA_ELRATIA_ST115"

                        If spanish Then
                           Report = New FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST115
                        Else
                           Report = New FamilyNOAReport_DALLAFEN_ELRATIA_ST115
                        End If
                     End If
                     If notice.Referral Then
                        Me.StoredProcedureName = "srptFamilyNOA_ELRATIA_ST109"

                        If spanish Then
                           Report = New FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST109
                        Else
                           Report = New FamilyNOAReport_DALLAFEN_ELRATIA_ST109
                        End If
                     End If
                     If notice.Ineligibility Then
                        If spanish Then
                           Me.StoredProcedureName = "srptFamilyNOA_ELRATIA_ST116_Spanish"
                           Report = New FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST116
                        ElseIf armenian Then
                           ' ELRATIA has no Armenian ST116 layout, so the TALREVAN Armenian layout
                           ' and procedure are used instead.
                           Me.StoredProcedureName = "srptFamilyNOA_TALREVAN_ST116"
                           Report = New FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST116
                        Else
                           Me.StoredProcedureName = "srptFamilyNOA_ELRATIA_ST116"
                           Report = New FamilyNOAReport_DALLAFEN_ELRATIA_ST116
                        End If
                     End If
                  ' One procedure and one layout serve every flag and language for this format.
                  Case 3 'County DALLAFEN
                     Me.StoredProcedureName = "srptFamilyNOA_SydeRex"
                     Report = New FamilyNOAReport_DALLAFEN_Consortium
                  Case 5 'Default DALLAFEN
                     ' Separate Ifs, last match wins. An Ineligibility notice for an Armenian
                     ' document borrows the TALREVAN Armenian layout and procedure, because this
                     ' format has no Armenian layout of its own.
                     If notice.Change Then
                        Me.StoredProcedureName = "srptFamilyNOA_ST114"

                        If spanish Then
                           Report = New FamilyNOAReport_DALLAFEN_DefaultSpanish_ST114
                        Else
                           Report = New FamilyNOAReport_DALLAFEN_Default_ST114
                        End If
                     End If
                     If notice.Denied Then
                        Me.StoredProcedureName = "srptFamilyNOA_DALLAFEN_Default_ST111"

                        If spanish Then
                           Report = New FamilyNOAReport_DALLAFEN_DefaultSpanish_ST111
                        Else
                           Report = New FamilyNOAReport_DALLAFEN_Default_ST111
                        End If
                     End If
                     If notice.InitialApproval Then
                        Me.StoredProcedureName = "srptFamilyNOA_ST112"

                        If spanish Then
                           Report = New FamilyNOAReport_DALLAFEN_DefaultSpanish_ST112
                        Else
                           Report = New FamilyNOAReport_DALLAFEN_Default_ST112
                        End If
                     End If
                     If notice.Terminated Then
                        Me.StoredProcedureName = "srptFamilyNOA_DALLAFEN_Default_ST113"

                        If spanish Then
                           Report = New FamilyNOAReport_DALLAFEN_DefaultSpanish_ST113
                        Else
                           Report = New FamilyNOAReport_DALLAFEN_Default_ST113
                        End If
                     End If
                     ' The layout is chosen before the procedure is set in this block; the order
                     ' inside one If does not change the result, since later Ifs still overwrite
                     ' both.
                     If notice.Determination Then
                        If spanish Then
                           Report = New FamilyNOAReport_DALLAFEN_DefaultSpanish_ST110
                        Else
                           Report = New FamilyNOAReport_DALLAFEN_Default_ST110
                        End If
                        Me.StoredProcedureName = "srptFamilyNOA_ST110"
                     End If
                     If notice.PaymentChange Then
                        Me.StoredProcedureName = "srptFamilyNOA_ST115"

                        If spanish Then
                           Report = New FamilyNOAReport_DALLAFEN_DefaultSpanish_ST115
                        Else
                           Report = New FamilyNOAReport_DALLAFEN_Default_ST115
                        End If
                     End If
                     If notice.Referral Then
                        Me.StoredProcedureName = "srptFamilyNOA_ST109"

                        If spanish Then
                           Report = New FamilyNOAReport_DALLAFEN_DefaultSpanish_ST109
                        Else
                           Report = New FamilyNOAReport_DALLAFEN_Default_ST109
                        End If
                     End If
                     ' Spanish Ineligibility has its own procedure; the English one uses
                     ' srptFamilyNOA_ST116.
                     If notice.Ineligibility Then
                        If spanish Then
                           Me.StoredProcedureName = "srptFamilyNOA_ST116_Spanish"
                           Report = New FamilyNOAReport_DALLAFEN_DefaultSpanish_ST116
                        ElseIf armenian Then
                           Me.StoredProcedureName = "srptFamilyNOA_TALREVAN_ST116"
                           Report = New FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST116
                        Else
                           Me.StoredProcedureName = "srptFamilyNOA_ST116"
                           Report = New FamilyNOAReport_DALLAFEN_Default_ST116
                        End If
                     End If

                  Case 11 'VALSATRO

                     ' This format reuses the TALREVAN procedures and layouts for every flag
                     ' except InitialApproval, which has its own ST112. That ST112 has no Armenian
                     ' layout. Flags are separate Ifs, so the last match wins.
                     If notice.Change Then
                        Me.StoredProcedureName = "srptFamilyNOA_TALREVAN_ST114"

                        If spanish Then
                           Report = New FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST114
                        ElseIf armenian Then
                           Report = New FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST114
                        Else
                           Report = New FamilyNOAReport_DALLAFEN_TALREVAN_ST114
                        End If
                     End If
                     If notice.Denied Then
                        Me.StoredProcedureName = "srptFamilyNOA_TALREVAN_ST111"

                        If spanish Then
                           Report = New FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST111
                        ElseIf armenian Then
                           Report = New FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST111
                        Else
                           Report = New FamilyNOAReport_DALLAFEN_TALREVAN_ST111
                        End If
                     End If
                     If notice.InitialApproval Then
                        ' InitialApproval is the only flag in this format with a VALSATRO
                        ' procedure; a later true flag in the order below still replaces it.
                        Me.StoredProcedureName = "srptFamilyNOA_VALSATRO_ST112"

                        If spanish Then
                           Report = New FamilyNOAReport_DALLAFEN_VALSATROSpanish_ST112
                        Else
                           Report = New FamilyNOAReport_DALLAFEN_VALSATRO_ST112
                        End If
                     End If
                     If notice.Terminated Then
                        Me.StoredProcedureName = "srptFamilyNOA_TALREVAN_ST113"

                        If spanish Then
                           Report = New FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST113
                        ElseIf armenian Then
                           Report = New FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST113
                        Else
                           Report = New FamilyNOAReport_DALLAFEN_TALREVAN_ST113
                        End If
                     End If
                     If notice.ReqRcpt Then
                        Me.StoredProcedureName = "srptFamilyNOA_TALREVAN_ST110"

                        If spanish Then
                           Report = New FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST110
                        ElseIf armenian Then
                           Report = New FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST110
                        Else
                           Report = New FamilyNOAReport_DALLAFEN_TALREVAN_ST110
                        End If
                     End If
                     If notice.ReqChange Then
                        Me.StoredProcedureName = "srptFamilyNOA_TALREVAN_ST110B"

                        If spanish Then
                           Report = New FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST110B
                        ElseIf armenian Then
                           Report = New FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST110B
                        Else
                           Report = New FamilyNOAReport_DALLAFEN_TALREVAN_ST110B
                        End If
                     End If
                     If notice.Checklist Then
                        Me.StoredProcedureName = "srptFamilyNOA_TALREVAN_ST110A"

                        If spanish Then
                           Report = New FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST110A
                        ElseIf armenian Then
                           Report = New FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST110A
                        Else
                           Report = New FamilyNOAReport_DALLAFEN_TALREVAN_ST110A
                        End If
                     End If
                     If notice.PaymentChange Then
                        Me.StoredProcedureName = "srptFamilyNOA_TALREVAN_ST115"

                        If spanish Then
                           Report = New FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST115
                        ElseIf armenian Then
                           Report = New FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST115
                        Else
                           Report = New FamilyNOAReport_DALLAFEN_TALREVAN_ST115
                        End If
                     End If
                     If notice.Referral Then
                        Me.StoredProcedureName = "srptFamilyNOA_TALREVAN_ST109"

                        If spanish Then
                           Report = New FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST109
                        ElseIf armenian Then
                           Report = New FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST109
                        Else
                           Report = New FamilyNOAReport_DALLAFEN_TALREVAN_ST109
                        End If
                     End If
                     If notice.Ineligibility Then
                        If spanish Then
                           Me.StoredProcedureName = "srptFamilyNOA_TALREVAN_ST116_Spanish"
                           Report = New FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST116
                        ElseIf armenian Then
                           Me.StoredProcedureName = "srptFamilyNOA_TALREVAN_ST116"
                           Report = New FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST116
                        Else
                           Me.StoredProcedureName = "srptFamilyNOA_TALREVAN_ST116"
                           Report = New FamilyNOAReport_DALLAFEN_TALREVAN_ST116
                        End If
                     End If

               End Select
            ' Type 3 ignores every format option and language flag and always uses the
            ' request-for-documentation procedure and layout.
            Case 3 'Document Request
               'this NOA available to all DALLAFEN formats
               Me.StoredProcedureName = "srptRequestForDocumentation"
               Report = New FamilyRequestForDocumentationReport
            Case 4 'ZENROVEX Eligibility
               ' ZENROVEX Eligibility chooses its layout by the DALLAFEN format option, not the ZENROVEX one.
               ' Any DALLAFEN format other than 9 or 11 falls through to TALREVAN.
               Select Case FormatDALLAFEN
                  Case 9  'ELRATIA
                     ' Only type 4 adds @criSpanish to the main parameter list; it is added in
                     ' every branch here, so the procedure always receives it for this type.
                     reportParameters.Add(New SqlParameter("@criSpanish", spanish))
                     Me.StoredProcedureName = "srptFamilyNOA_ELRATIA_ST106"

                     If spanish Then
                        Report = New FamilyNOAReport_DALLAFEN_ELRATIASpanish_ST106
                     Else
                        Report = New FamilyNOAReport_DALLAFEN_ELRATIA_ST106
                     End If

                  Case 11  'VALSATRO
                     reportParameters.Add(New SqlParameter("@criSpanish", spanish))
                     Me.StoredProcedureName = "srptFamilyNOA_VALSATRO_ST106"

                     If spanish Then
                        Report = New FamilyNOAReport_DALLAFEN_VALSATROSpanish_ST106
                     Else
                        Report = New FamilyNOAReport_DALLAFEN_VALSATRO_ST106
                     End If

                  ' Armenian layouts exist only in this fall-through branch; ELRATIA and VALSATRO
                  ' documents in Armenian print in English.
                  Case Else
                     reportParameters.Add(New SqlParameter("@criSpanish", spanish))
                     Me.StoredProcedureName = "srptFamilyNOA_TALREVAN_ST106"

                     If spanish Then
                        Report = New FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST106
                     ElseIf armenian Then
                        Report = New FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST106
                     Else
                        Report = New FamilyNOAReport_DALLAFEN_TALREVAN_ST106
                     End If
               End Select
            ' Type 6 uses one procedure and one layout regardless of language and formats.
            Case 6 'Family Letter
               Me.StoredProcedureName = "srptFamilyLetter"
               Report = New FamilyLetterReport
            ' Type 5 does not read the FormatZALDEMEX value read above; it chooses only between
            ' Spanish and English default layouts.
            Case 5 'California Department of Social Services
               Me.StoredProcedureName = "srptFamilyNOA_ZALDEMEX_Default"

               If spanish Then
                  Report = New FamilyNOAReport_ZALDEMEX_DefaultSpanish
               Else
                  Report = New FamilyNOAReport_ZALDEMEX_Default
               End If
            ' Unknown notice types fall back to the ZENROVEX format choice. Unlike notice type 1, the
            ' TALREVAN branch here has no Armenian layout, so Armenian documents print in English.
            Case Else
               Select Case FormatZENROVEX
                  Case 7 'TALREVAN
                     Me.StoredProcedureName = "srptFamilyNOA_TALREVAN"

                     If spanish Then
                        Report = New FamilyNOAReport_ZENROVEX_TALREVANSpanish
                     Else
                        Report = New FamilyNOAReport_ZENROVEX_TALREVAN
                     End If
                  Case 2 'County Office of Education
                     Me.StoredProcedureName = "srptFamilyNOA_MIRATIX"
                     Report = New FamilyNOAReport_ZENROVEX_DradaBex
                  Case 4 'Default Staff
                     Me.StoredProcedureName = "srptFamilyNOA_Default"

                     If spanish Then
                        Report = New FamilyNOAReport_ZENROVEX_DefaultSpanish
                     Else
                        Report = New FamilyNOAReport_ZENROVEX_Default
                     End If
                  Case 1 'Default Staff (Old)
                     Me.StoredProcedureName = "srptFamilyNOA_Default_Original"

                     If spanish Then
                        Report = New FamilyNOAReport_ZENROVEX_DefaultOriginalSpanish
                     Else
                        Report = New FamilyNOAReport_ZENROVEX_DefaultOriginal
                     End If
                  Case 6 'Default Window
                     Me.StoredProcedureName = "srptFamilyNOA_Default"

                     If spanish Then
                        Report = New FamilyNOAReport_ZENROVEX_DefaultWindowSpanish
                     Else
                        Report = New FamilyNOAReport_ZENROVEX_DefaultWindow
                     End If
                  ' Same flag order and last-match rule as format 10 under type 1, with the same
                  ' procedure names.
                  Case 10
                     If notice.InitialApproval Then
                        Me.StoredProcedureName = "srptFamilyNOA_ZENROVEX_Default_Approval"

                        If spanish Then
                           Report = New FamilyNOAReport_ZENROVEX_DefaultSpanish_Approval
                        Else
                           Report = New FamilyNOAReport_ZENROVEX_Default_Approval
                        End If
                     End If

                     If notice.Change Then
                        Me.StoredProcedureName = "srptFamilyNOA_ZENROVEX_Default_Change"

                        If spanish Then
                           Report = New FamilyNOAReport_ZENROVEX_DefaultSpanish_Change
                        Else
                           Report = New FamilyNOAReport_ZENROVEX_Default_Change
                        End If

                     End If

                     If notice.DelinquentFee Then
                        Me.StoredProcedureName = "srptFamilyNOA_ZENROVEX_Default_DelinquentFee"

                        If spanish Then
                           Report = New FamilyNOAReport_ZENROVEX_DefaultSpanish_DelinquentFees
                        Else
                           Report = New FamilyNOAReport_ZENROVEX_Default_DelinquentFees
                        End If
                     End If

                     If notice.Denied Then
                        Me.StoredProcedureName = "srptFamilyNOA_ZENROVEX_Default_Denial"

                        If spanish Then
                           Report = New FamilyNOAReport_ZENROVEX_DefaultSpanish_Denial
                        Else
                           Report = New FamilyNOAReport_ZENROVEX_Default_Denial
                        End If

                     End If
                     If notice.Recertification Then
                        Me.StoredProcedureName = "srptFamilyNOA_ZENROVEX_Default_Recertification"

                        If spanish Then
                           Report = New FamilyNOAReport_ZENROVEX_DefaultSpanish_Recertification
                        Else
                           Report = New FamilyNOAReport_ZENROVEX_Default_Recertification
                        End If

                     End If

                     If notice.Terminated Then
                        Me.StoredProcedureName = "srptFamilyNOA_ZENROVEX_Default_Termination"

                        If spanish Then
                           Report = New FamilyNOAReport_ZENROVEX_DefaultSpanish_Termination
                        Else
                           Report = New FamilyNOAReport_ZENROVEX_Default_Termination
                        End If
                     End If
               End Select
         End Select

         ' These settings are assigned after the Select, so they apply whichever layout was
         ' chosen.
         Me.CriteriaData = form

         ' The array is taken only after the Select, so the @criSpanish parameter that type 4 adds
         ' is included; taking it earlier would drop it.
         Me.Parameters = reportParameters.ToArray
         ' A single notice gets a Timeout of 5600, higher than the bulk value.
         Me.Timeout = 5600

         Me.AdditionalParameters = subReportParameters.ToArray

         Me.FileName = "FamilyNOAReport"

         ' The notice ID is kept in the session for SaveSignature, which attaches the signature to
         ' whichever notice was last displayed in this session. When no ID field was posted, 0 is
         ' stored.
         Session("ReportID") = NOAID

         ' With an isExcelExport field present, only its first comma-separated entry is passed to
         ' Preview along with True for the other two arguments; otherwise the same preview call as
         ' the bulk print is made.
         If form("isExcelExport") IsNot Nothing Then
            Dim arr() = form("isExcelExport").ToString.Split(",")
            Return Preview(True, arr(0), True)
         Else
            Return Preview(False, 0, False)
         End If
      End Function


      ''' <summary>
      ''' Item type for simple drop-down lists in the views: a small byte ID and a display name.
      ''' </summary>
      Class Dropdown
         Public Property ID As Byte
         Public Property Name As String

      End Class

      ''' <summary>
      ''' Fixed choices for the copy-to list: ID 1 is NOA Text and ID 2 is Action Justification. A
      ''' new list is built on each call, so callers may change it without affecting other requests.
      ''' </summary>
      Function ReturnCopyTo() As List(Of Dropdown)
         Dim list As New List(Of Dropdown)
         list.Add(New Dropdown With {.ID = 1, .Name = "NOA Text"})
         list.Add(New Dropdown With {.ID = 2, .Name = "Action Justification"})

         Return list
      End Function


      ''' <summary>
      ''' Returns the _Signature partial view with the current user name; the signature drawn there
      ''' is posted to SaveSignature.
      ''' </summary>
      <HttpGet>
      Function SignatureCriteriaForm() As ActionResult
         ViewData("UserName") = User.Identity.Name
         Return View("_Signature")
      End Function

      ''' <summary>
      ''' Stores the posted signature for the notice last displayed in this session, creating the
      ''' image record if none exists and otherwise overwriting it. Only the first record matched by
      ''' FamilyNOAID is read and changed, so a notice keeps one signature image.
      ''' </summary>
      <HttpPost>
      Function SaveSignature(form As FormCollection) As JsonResult
         ' Reads the ID that DisplayReport put in the session. If DisplayReport has not run in
         ' this session, the value is Nothing, which converts to 0, and the signature is stored
         ' under notice ID 0.
         Dim FamilyNOAID As Integer = Me.Session("ReportID")
         Dim FamilyNOAImage As FamilyNOAImage = CareDataRepository.Entities.FamilyNOAImages.FirstOrDefault(Function(e) e.FamilyNOAID = FamilyNOAID)

         ' New record: the notice ID, image, time and user are filled in, and the object is added
         ' to the context before SaveChanges.
         If FamilyNOAImage Is Nothing Then

            FamilyNOAImage = New FamilyNOAImage
            FamilyNOAImage.FamilyNOAID = FamilyNOAID
            FamilyNOAImage.Image = form("Signature")
            FamilyNOAImage.EntryDate = Date.Now
            FamilyNOAImage.EntryUserID = CareDataRepository.UserID
            CareDataRepository.Entities.FamilyNOAImages.AddObject(FamilyNOAImage)
            CareDataRepository.Entities.SaveChanges()

         Else
            ' Existing record: the image is replaced and the entry date and user are updated to
            ' the current save; the notice ID is not changed.
            FamilyNOAImage.Image = form("Signature")
            FamilyNOAImage.EntryDate = Date.Now
            FamilyNOAImage.EntryUserID = CareDataRepository.UserID
            CareDataRepository.Entities.SaveChanges()
         End If

         ' A fixed success result is returned after SaveChanges; an exception from the save would
         ' end the action before this line.
         Return Json(New With {.result = "Success"}, JsonRequestBehavior.AllowGet)

      End Function

   End Class

End Namespace
