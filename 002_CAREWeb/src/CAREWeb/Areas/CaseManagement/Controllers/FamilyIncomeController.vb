' Serves family income records, and the optional itemised calculation behind each income amount,
' on top of the shared list-controller workflow. Add and Edit send the view the pay-period
' multipliers and client validation rules. Edit also loads any saved calculation rows. Create and
' Update strip commas from the member name, let the base workflow or custom code save the income,
' and then call SaveFamilyIncomeCalculations. That method rebuilds the calculation header and
' detail rows from numbered form fields. ReturnFamilyMemberName answers a separate GET request
' with the display name for a chosen member type.
Imports System.Web.Mvc
Imports System.Web.Mvc.Ajax
Imports System.Web.UI
Imports CAREData
Imports System.Linq

Namespace CAREWeb.Areas.CaseManagement.Controllers
Public Class FamilyIncomeController
    Inherits EntityListController(Of FamilyIncome)

    Dim FamilyIncomeRepository As FamilyIncomeRepository
    Dim FamilyRepository As FamilyRepository
    Dim FamilyIncomeFeeHistoryRepository As FamilyIncomeFeeHistoryRepository

    Public Validator As CriteriaValidator

    Protected Overrides Sub OnActionExecuting(filterContext As System.Web.Mvc.ActionExecutingContext)

        CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
        FamilyIncomeRepository = CAREDataRepository.FamilyIncomeRepository()
        ' These two repositories are created without a parent. ReturnFamilyMemberName later uses
        ' them to look up records by ID.
        FamilyIncomeFeeHistoryRepository = CAREDataRepository.FamilyIncomeFeeHistoryRepository(Nothing)
        FamilyRepository = CAREDataRepository.FamilyRepository(Nothing)
        SetPrimaryRepository(FamilyIncomeRepository)

        CustomPropertyObjectName = "FamilyIncomeFeeForm"
        AddValidator(FamilyIncomeRepository.IncomeValidations)


        'Set our action messages
        CreateSuccessMessage = "The income record was successfully created."
        DeleteSuccessMessage = "The income record was successfully deleted."
        UpdateSuccessMessage = "The income record was successfully updated."

        MyBase.OnActionExecuting(filterContext)

    End Sub


    ''' <summary>
    ''' The instance bound here is what Create passes on to the repository, so any new editable
    ''' field must be added to this list.
    ''' </summary>
    Public Overrides Function BindModel(entityRecord As Object, form As FormCollection) As Object

        Dim FamilyIncome As FamilyIncome = entityRecord

        PropertyList.Add("FamilyIncomeFeeHistoryID")
        PropertyList.Add("IncomeSourceID")
        PropertyList.Add("FamilyMemberID")
        PropertyList.Add("FamilyMemberName")
        PropertyList.Add("IncomeAmount")

        Dim result As Object
        If TryUpdateModel(FamilyIncome, PropertyList.ToArray, form.ToValueProvider()) Then
            result = FamilyIncome
        Else
            result = entityRecord
        End If

        Return result

    End Function
    Public Overrides Function Add(Optional parentId As Integer = 0) As ActionResult

        ' The list is read by position and must hold at least 16 values. Indexes 0 to 7 go to the
        ' IncomeCalculation* keys and 8 to 15 to the *Multiplier keys, in the same period order.
        ' Edit repeats this mapping, so both places must change together.
        Dim multipliers As List(Of Integer) = FamilyIncomeRepository.MultiplierOpt
        ViewData("IncomeCalculationHourly") = multipliers(0)
        ViewData("IncomeCalculationDaily") = multipliers(1)
        ViewData("IncomeCalculationWeekly") = multipliers(2)
        ViewData("IncomeCalculationBiweekly") = multipliers(3)
        ViewData("IncomeCalculationSemiMonthly") = multipliers(4)
        ViewData("IncomeCalculationMonthly") = multipliers(5)
        ViewData("IncomeCalculationBimonthly") = multipliers(6)
        ViewData("IncomeCalculationAnnually") = multipliers(7)
        ViewData("HourlyMultiplier") = multipliers(8)
        ViewData("DailyMultiplier") = multipliers(9)
        ViewData("WeeklyMultiplier") = multipliers(10)
        ViewData("BiweeklyMultiplier") = multipliers(11)
        ViewData("SemiMonthlyMultiplier") = multipliers(12)
        ViewData("MonthlyMultiplier") = multipliers(13)
        ViewData("BimonthlyMultiplier") = multipliers(14)
        ViewData("AnnuallyMultiplier") = multipliers(15)

        ' The members dropdown is always sent empty. Add, Edit, Create and Update each set it,
        ' because a redisplayed form needs the key.
        Dim FamilyMembers As New List(Of Dropdown)
        ViewData("FamilyMembers") = FamilyMembers

        'Generate client validation
        Dim validations As New List(Of CAREData.ModelValidation.ValidationBase)
        ' Client rules here come only from the fee-history custom properties. This replaces the
        ' eligibility-style validator list used elsewhere.
        FamilyIncomeFeeHistoryRepository.CustomPropertiesValidations.GetCustomProperties(Nothing, True)
        validations.AddRange(FamilyIncomeFeeHistoryRepository.CustomPropertiesValidations.ClientSideValidations)
        ViewData("ClientSideValidations") = validations

        Return MyBase.Add(parentId)

    End Function


    Public Overrides Function Edit(id As Integer, Optional parentId As Integer = 0, Optional url As String = "") As ActionResult

        Dim multipliers As List(Of Integer) = FamilyIncomeRepository.MultiplierOpt
        ViewData("IncomeCalculationHourly") = multipliers(0)
        ViewData("IncomeCalculationDaily") = multipliers(1)
        ViewData("IncomeCalculationWeekly") = multipliers(2)
        ViewData("IncomeCalculationBiweekly") = multipliers(3)
        ViewData("IncomeCalculationSemiMonthly") = multipliers(4)
        ViewData("IncomeCalculationMonthly") = multipliers(5)
        ViewData("IncomeCalculationBimonthly") = multipliers(6)
        ViewData("IncomeCalculationAnnually") = multipliers(7)
        ViewData("HourlyMultiplier") = multipliers(8)
        ViewData("DailyMultiplier") = multipliers(9)
        ViewData("WeeklyMultiplier") = multipliers(10)
        ViewData("BiweeklyMultiplier") = multipliers(11)
        ViewData("SemiMonthlyMultiplier") = multipliers(12)
        ViewData("MonthlyMultiplier") = multipliers(13)
        ViewData("BimonthlyMultiplier") = multipliers(14)
        ViewData("AnnuallyMultiplier") = multipliers(15)

        Dim FamilyMembers As New List(Of Dropdown)
        ViewData("FamilyMembers") = FamilyMembers

        'Generate client validation
        Dim validations As New List(Of CAREData.ModelValidation.ValidationBase)
        FamilyIncomeFeeHistoryRepository.CustomPropertiesValidations.GetCustomProperties(Nothing, True)
        validations.AddRange(FamilyIncomeFeeHistoryRepository.CustomPropertiesValidations.ClientSideValidations)
        ViewData("ClientSideValidations") = validations

        ' fetch calculations
        Dim calcHdr As FamilyIncomeCalculation = CAREDataRepository.FamilyIncomeCalculationRepository().FindByFamilyIncomeTempID(id)
        Dim calcDetails As List(Of FamilyIncomeCalculationDetail)
        If calcHdr IsNot Nothing Then
            calcDetails = CAREDataRepository.FamilyIncomeCalculationDetailRepository.List(calcHdr.ID)
        End If

        If calcHdr IsNot Nothing Then
            ViewData("IncomeCalculationMethod") = calcHdr.IncomeCalculationMethod
        Else
            ViewData("IncomeCalculationMethod") = Nothing
        End If

        If calcDetails Is Nothing Then
            ViewData("IncomeDescription") = Nothing
            ViewData("IncomePayPeriod") = Nothing
            ViewData("CalcTotalAmount1") = Nothing
            ViewData("CalcWeeklyHrs1") = Nothing
        Else
            ' The first detail row fills the unsuffixed keys, matching the form's line-1 fields,
            ' which have no number. Every other row goes to FICDetails. For example, rows with IDs
            ' 7, 9 and 12 put 7 in the single fields and 9 and 12 in the list.
            If calcDetails.Count > 0 Then
                ViewData("IncomeDescription") = calcDetails(0).IncomeDescription
                ViewData("IncomePayPeriod") = calcDetails(0).IncomePayPeriod
                ViewData("CalcTotalAmount1") = calcDetails(0).CalcTotalAmount
                ViewData("CalcWeeklyHrs1") = calcDetails(0).CalcWeeklyHours
                ViewData("FICDetails") = calcDetails.Where(Function(d) Not d.ID = calcDetails(0).ID).ToList()
            Else
                ViewData("IncomeDescription") = Nothing
                ViewData("IncomePayPeriod") = Nothing
                ViewData("CalcTotalAmount1") = Nothing
                ViewData("CalcWeeklyHrs1") = Nothing
                ViewData("FICDetails") = Nothing
            End If
        End If


        Return MyBase.Edit(id, parentId, url)
    End Function

    Public Overrides Function Create(form As FormCollection, Optional parentId As Integer = 0) As ActionResult

        ' ReturnFamilyMemberName joins several children with " , ", and this strips the commas
        ' from that text. For example, "Ann , Bob" is saved as "Ann  Bob".
        form("FamilyMemberName") = form("FamilyMemberName").ToString.Replace(",", "")
        Dim FamilyMembers As New List(Of Dropdown)
        ViewData("FamilyMembers") = FamilyMembers

        ViewData("parentId") = parentId

        SetClientSideValidations()

        Dim createResult As ActionResult
        Dim created As Boolean = False

        Dim Record = New Object
        Dim FamilyIncome As FamilyIncome
        ' Same retry as in Add: on a validation error the new record is rebuilt with security
        ' validation cancelled. Here the flag is switched back on at once, so the Create call
        ' below is still checked.
        Try
            FamilyIncome = RepositoryInterface.[New]()
        Catch ex As CAREData.ModelValidation.ModelValidationException
            ProcessValidationErrors(ex, PrimaryRepository)
            PrimaryRepository.SecurityValidations.CancelValidation = True
            FamilyIncome = RepositoryInterface.[New]()
            PrimaryRepository.SecurityValidations.CancelValidation = False
        End Try

        Record = FamilyIncome

        ' Bind the model.
        Record = BindModel(Record, form)

        ' When binding leaves the ID at zero, the value posted in the form's ID field is used
        ' instead.
        If Record.ID IsNot Nothing And Record.ID = 0 Then Record.ID = form("ID")

        Try

            'Create our record
            Record = RepositoryInterface.Create(Record)
            ' Set right after the insert, so the general catch can tell a failed insert from a
            ' failure while saving the calculation.
            created = True

            ' Calculations are saved only once the income has a positive ID, because the
            ' calculation header links to it.
            If Record.ID > 0 Then SaveFamilyIncomeCalculations(Record.ID, form)

            'Display notice to the user
            If InlineStyleListing = False Then
                DisplayNotice(CreateSuccessMessage)
                createResult = RedirectToAction("Show", New With {.id = Record.ID, .parentId = parentId})
            Else
                createResult = View("Show", Record)
            End If


        Catch ex As CAREData.ModelValidation.ModelValidationException
            ProcessValidationErrors(ex, PrimaryRepository)
            createResult = View("Add", Record)
        Catch ex2 As Exception
            ' Any other failure reports an error. The Add form is redisplayed with the bound values
            ' only when the income was not created; otherwise the created record is opened.
            If created Then
                DisplayNotice("The income record was created, but its calculation could not be saved.")
                If InlineStyleListing = False Then
                    createResult = RedirectToAction("Edit", New With {.id = Record.ID, .parentId = parentId})
                Else
                    createResult = View("Show", Record)
                End If
            Else
                ProcessSystemError(ex2)
                createResult = View("Add", Record)
            End If
        End Try

        Return createResult

    End Function

    Public Overrides Function Update(id As Integer, form As FormCollection, Optional parentId As Integer = 0) As ActionResult

        form("FamilyMemberName") = form("FamilyMemberName").ToString.Replace(",", "")
        Dim FamilyMembers As New List(Of Dropdown)
        ViewData("FamilyMembers") = FamilyMembers

        ' Calculations are written before the base update runs, and they do not depend on how that
        ' update turns out.
        SaveFamilyIncomeCalculations(id, form)

        Return MyBase.Update(id, form, parentId)
    End Function

    ''' <summary>
    ''' Returns plain text, not a view. parentId is the fee-history ID, which leads to the family,
    ''' and the member's Code chooses where the name comes from.
    ''' </summary>
    <HttpGet>
    Function ReturnFamilyMemberName(parentId As Integer, familyMemberID As Integer) As ActionResult


        Dim Member As FamilyMember = CAREDataRepository.FamilyMember(familyMemberID)
        Dim FamilyIncomeFeeHistory As FamilyIncomeFeeHistory = FamilyIncomeFeeHistoryRepository.Find(parentId)
        Dim Family As Family = FamilyRepository.Find(FamilyIncomeFeeHistory.FamilyID)

        Dim ClientName As String
        Dim FamilyMembers As List(Of Child)
        Dim SelectedFamilyMemberName As List(Of String) = New List(Of String)


        ' "A" gives the family's primary name, "B" the secondary name, and "C" the children's
        ' names. Any other code gives an empty string.
        If Member.Code = "A" Then

            ClientName = Family.PrimaryName

        ElseIf Member.Code = "B" Then

            ClientName = Family.SecondaryName

        ElseIf Member.Code = "C" Then

            ' If loading the children fails, the list is treated as empty, so the response is an
            ' empty name rather than an error. Validation errors are still recorded first.
            Try
                FamilyMembers = FamilyRepository.Children(Family.ID)
            Catch ex As CAREData.ModelValidation.ModelValidationException
                ProcessValidationErrors(ex, FamilyRepository)
                FamilyMembers = New List(Of Child)
            Catch ex As Exception
                FamilyMembers = New List(Of Child)
            End Try

            Select Case FamilyMembers.Count
                Case 0
                    ClientName = ""
                Case 1
                    ClientName = FamilyMembers(0).ChildName
                Case Else
                    For Each item As CAREData.Child In FamilyMembers
                        SelectedFamilyMemberName.Add(item.ChildName)
                    Next
                    ' For example, children Ann and Bob give "Ann , Bob". Create and Update later
                    ' remove these commas.
                    ClientName = String.Join(" , ", SelectedFamilyMemberName.ToArray())
            End Select

        Else
            ClientName = ""
        End If


        Return Content(ClientName)

    End Function

    ''' <summary>
    ''' Only saves anything when IncomeCalculationMethod is posted. The header is found by income ID
    ''' and then updated, or created if missing. The detail rows are then deleted and rebuilt from
    ''' the current form, so rows left out of the form are removed.
    ''' </summary>
    Private Sub SaveFamilyIncomeCalculations(familyIncomeTempID As Integer, form As FormCollection)

        Dim KeyCalcTotalAmount As String = "CalcTotalAmount"
        Dim KeyCalcWeeklyHrs As String = "CalcWeeklyHrs"
        Dim LineNumber As String
        Dim income As FamilyIncomeCalculation
        Dim incomeDetail As FamilyIncomeCalculationDetail
        Dim totalAmount As String
        Dim weeklyHrs As String
        Dim CalcTotalAmount As Double
        Dim CalcWeeklyHrs As Double
        Dim calcId As Integer = 0

        'calculation header
        If Len(form("IncomeCalculationMethod")) > 0 Then
            income = CAREDataRepository.FamilyIncomeCalculationRepository.FindByFamilyIncomeTempID(familyIncomeTempID)
            If income Is Nothing Then
                income = New FamilyIncomeCalculation
                income.FamilyIncomeID = familyIncomeTempID
            End If

            income.IncomeCalculationMethod = form("IncomeCalculationMethod")

            If income.ID > 0 Then
                CAREDataRepository.FamilyIncomeCalculationRepository.Update(income)
            Else
                CAREDataRepository.FamilyIncomeCalculationRepository.Create(income)
            End If

        End If '**END IF for : calculation header

        ' income stays Nothing when no method was posted, so calcId stays 0 and no detail rows are
        ' touched.
        If income IsNot Nothing Then calcId = income.ID

        'calculation details
        If calcId > 0 Then

            Dim periods As List(Of IncomePeriod) = CAREDataRepository.IncomePeriods
            ' Deleting before re-inserting keeps the details in step with the form, without
            ' matching old rows to new ones.
            CAREDataRepository.FamilyIncomeCalculationDetailRepository.ClearAll(calcId)

            For Each key As Object In form.Keys

                ' Each CalcTotalAmount<n> field starts one detail row, and keys ending in "rownum"
                ' are skipped. For example, "CalcTotalAmount2" gives LineNumber "2", and the row
                ' then reads CalcWeeklyHrs2, IncomePayPeriod2 and IncomeDescription2.
                If Left(key, KeyCalcTotalAmount.Length) = KeyCalcTotalAmount And Right(key, 6) <> "rownum" Then

                    LineNumber = Right(key, Len(key) - KeyCalcTotalAmount.Length)
                    totalAmount = form(KeyCalcTotalAmount & LineNumber)
                    weeklyHrs = form(KeyCalcWeeklyHrs & LineNumber)

                    ' TryParse sets the value to 0 when parsing fails, so a blank or non-numeric
                    ' total skips the row. Unparsable hours are stored as 0.
                    Double.TryParse(totalAmount, CalcTotalAmount)
                    Double.TryParse(weeklyHrs, CalcWeeklyHrs)

                    If CalcTotalAmount > 0 Then

                        Dim payPeriodId As Integer = 0
                        Dim IncomePayPeriodMultiplier As Decimal = 0
                        Dim description As String

                        If LineNumber = "1" Then
                            If IsNumeric(form("IncomePayPeriod")) Then
                                payPeriodId = form("IncomePayPeriod")
                            End If
                            description = form("IncomeDescription")
                        Else
                            If IsNumeric(form("IncomePayPeriod" & LineNumber)) Then
                                payPeriodId = form("IncomePayPeriod" & LineNumber)
                            End If
                            description = form("IncomeDescription" & LineNumber)
                        End If

                        'Get Weekly Multiplier
                        If payPeriodId > 0 Then
                            Dim fipm = (From f In periods Where f.ID = payPeriodId).FirstOrDefault
                            IncomePayPeriodMultiplier = CDec(fipm.Multiplier / 12)
                        End If

                        incomeDetail = New FamilyIncomeCalculationDetail()
                        incomeDetail.FamilyIncomeCalculationID = calcId
                        If payPeriodId > 0 Then incomeDetail.IncomePayPeriod = payPeriodId
                        If IncomePayPeriodMultiplier > 0 Then incomeDetail.IncomePayPeriodMultiplier = IncomePayPeriodMultiplier
                        incomeDetail.IncomeDescription = description
                        incomeDetail.CalcTotalAmount = CalcTotalAmount
                        incomeDetail.CalcWeeklyHours = CalcWeeklyHrs
                        CAREDataRepository.FamilyIncomeCalculationDetailRepository.Create(incomeDetail)
                        incomeDetail = Nothing

                    End If '**END If: CalcTotalAmount > 0

                End If '**END IF: Left(key...)

            Next '**END For Each key..

        End If '**END If: calcId > 0

    End Sub


#Region " Entity Classes "

    ''' <summary>
    ''' Used only to type the empty FamilyMembers list that goes to the views.
    ''' </summary>
    Class Dropdown
        Property ID As Byte
        Property Name As String
    End Class

#End Region

End Class
End Namespace
