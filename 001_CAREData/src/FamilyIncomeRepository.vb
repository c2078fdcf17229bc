' Stores and reads family income rows, each belonging to a family income fee history record, and
' gates reads by view rights on "FamilyIncomeFeeForm". Before Create, Update and Delete reach the
' base class, SetFamilyDivisionID looks up the fee history's family and copies that family's
' DivisionID into familyDivisionID. Find and List load the income source, family member and fee
' history with each row. Other helpers look up an income source ID by code, pass values through to
' a context function, and read sixteen income calculation system options into a list whose
' positions carry their meaning.
Imports System.Data.Entity
Imports CAREData.ModelValidation

Public Class FamilyIncomeRepository
    Inherits EntityListRepository(Of FamilyIncome)

    Public IncomeValidations As FamilyIncomeValidator
    Private FamilyIncomeFeeHistoryRepository As FamilyIncomeFeeHistoryRepository = CAREDataRepository.FamilyIncomeFeeHistoryRepository(0)

    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)
        ObjectName = "FamilyIncomeFeeForm"

        CannotAddMessage = "You do not have permission to add a new family income record."
        CannotDeleteMessage = "You do not have permission to delete family income records."
        CannotEditMessage = "You do not have permission to edit family income records."
        CannotViewMessage = "You do not have permission to view family income records."

        IncomeValidations = New FamilyIncomeValidator(Me)
        PrimaryValidator = IncomeValidations
        EntityGroup = "FamilyIncomesTemp"
        Initialize()
    End Sub

    Public Overrides Function Create(ByVal record As FamilyIncome) As FamilyIncome
        ' The division is resolved from the parent fee history first, so the base operation sees
        ' the family's division.
        SetFamilyDivisionID(record.FamilyIncomeFeeHistoryID)

        Return MyBase.Create(record)
    End Function

    Public Overrides Function Delete(ByVal record As FamilyIncome) As Boolean
        ' As in Create, the division is set before the base delete runs.
        SetFamilyDivisionID(record.FamilyIncomeFeeHistoryID)

        Return MyBase.Delete(record)
    End Function

    Public Overrides Function Find(id As Integer) As FamilyIncome
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' Returns Nothing when no income row has this ID.
            Return Entities.FamilyIncomes.Include("IncomeSource").Include("FamilyMember").Include("FamilyIncomeFeeHistory").Where(Function(e) e.ID = id).FirstOrDefault
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function List(Optional parentId As Integer = 0) As List(Of FamilyIncome)
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' The fee history ID is nullable, so the comparison can yield Nothing. If(..., False)
            ' turns that into False, which excludes rows with no fee history from any parent's
            ' list.
            Return Entities.FamilyIncomes.Include("IncomeSource").Include("FamilyMember").Include("FamilyIncomeFeeHistory").Where(Function(e) If(e.FamilyIncomeFeeHistoryID = parentId, False)).ToList
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Update(ByVal record As FamilyIncome) As FamilyIncome
        ' As in Create, the division is set before the base update runs.
        SetFamilyDivisionID(record.FamilyIncomeFeeHistoryID)

        Return MyBase.Update(record)
    End Function

    Private Sub SetFamilyDivisionID(familyIncomeFeeHistoryID As Integer)
        ' If no fee history has this ID, familyDivisionID keeps whatever value an earlier call on
        ' this repository left in it.
        Dim FamHist As FamilyIncomeFeeHistory = Entities.FamilyIncomeFeeHistories.Include("Family").Where(Function(f) f.ID = familyIncomeFeeHistoryID).FirstOrDefault()
        If FamHist IsNot Nothing Then Me.familyDivisionID = FamHist.Family.DivisionID
    End Sub

    Public Function IncomeSourceIDFromCode(incomeSourceCode As String) As Integer
        ' Because FirstOrDefault works over Integer IDs, an unknown code gives 0 rather than
        ' Nothing.
        Return Entities.IncomeSources.Where(Function(e) e.Code = incomeSourceCode).Select(Function(e) e.ID).FirstOrDefault()
    End Function

    Public Function CountyCELinsFamilyIncome(ByVal IncomefeeID As Integer, ByVal IncomeSourceCode As String, ByVal IncomeAmount As Decimal) As Integer
        ' Passes the three arguments straight to the entity context's CountyCELinsFamilyIncome and
        ' returns its integer result.
        Return Entities.CountyCELinsFamilyIncome(IncomefeeID, IncomeSourceCode, IncomeAmount)
    End Function

    ''' <summary>
    ''' Each of the sixteen options is read through its own DatabaseUtilities on the same entity
    ''' connection, with 0 passed as the fallback to Utilities.DefaultIfEmpty.
    ''' </summary>
    Public Function MultiplierOpt() As List(Of Integer)
        Dim VendorPayContractList As New List(Of Integer)
        Dim NewDAL As New DatabaseUtilities(Entities.Connection)
        Dim IncomeCalculationHourly As Integer = Utilities.DefaultIfEmpty(NewDAL.GetSystemOption("IncomeCalculationHourly"), 0)
        Dim NewDAL1 As New DatabaseUtilities(Entities.Connection)
        Dim IncomeCalculationDaily As Integer = Utilities.DefaultIfEmpty(NewDAL1.GetSystemOption("IncomeCalculationDaily"), 0)
        Dim NewDAL2 As New DatabaseUtilities(Entities.Connection)
        Dim IncomeCalculationWeekly As Integer = Utilities.DefaultIfEmpty(NewDAL2.GetSystemOption("IncomeCalculationWeekly"), 0)
        Dim NewDAL3 As New DatabaseUtilities(Entities.Connection)
        Dim IncomeCalculationBiweekly As Integer = Utilities.DefaultIfEmpty(NewDAL3.GetSystemOption("IncomeCalculationBiweekly"), 0)
        Dim NewDAL4 As New DatabaseUtilities(Entities.Connection)
        Dim IncomeCalculationSemiMonthly As Integer = Utilities.DefaultIfEmpty(NewDAL4.GetSystemOption("IncomeCalculationSemiMonthly"), 0)
        Dim NewDAL5 As New DatabaseUtilities(Entities.Connection)
        Dim IncomeCalculationMonthly As Integer = Utilities.DefaultIfEmpty(NewDAL5.GetSystemOption("IncomeCalculationMonthly"), 0)
        Dim NewDAL6 As New DatabaseUtilities(Entities.Connection)
        Dim IncomeCalculationBimonthly As Integer = Utilities.DefaultIfEmpty(NewDAL6.GetSystemOption("IncomeCalculationBimonthly"), 0)
        Dim NewDAL7 As New DatabaseUtilities(Entities.Connection)
        Dim IncomeCalculationAnnually As Integer = Utilities.DefaultIfEmpty(NewDAL7.GetSystemOption("IncomeCalculationAnnually"), 0)
        Dim NewDAL8 As New DatabaseUtilities(Entities.Connection)
        Dim HourlyMultiplier As Integer = Utilities.DefaultIfEmpty(NewDAL8.GetSystemOption("HourlyMultiplier"), 0)
        Dim NewDAL9 As New DatabaseUtilities(Entities.Connection)
        Dim DailyMultiplier As Integer = Utilities.DefaultIfEmpty(NewDAL9.GetSystemOption("DailyMultiplier"), 0)
        Dim NewDAL10 As New DatabaseUtilities(Entities.Connection)
        Dim WeeklyMultiplier As Integer = Utilities.DefaultIfEmpty(NewDAL10.GetSystemOption("WeeklyMultiplier"), 0)
        Dim NewDAL11 As New DatabaseUtilities(Entities.Connection)
        Dim BiweeklyMultiplier As Integer = Utilities.DefaultIfEmpty(NewDAL11.GetSystemOption("BiweeklyMultiplier"), 0)
        Dim NewDAL12 As New DatabaseUtilities(Entities.Connection)
        Dim SemiMonthlyMultiplier As Integer = Utilities.DefaultIfEmpty(NewDAL12.GetSystemOption("SemiMonthlyMultiplier"), 0)
        Dim NewDAL13 As New DatabaseUtilities(Entities.Connection)
        Dim MonthlyMultiplier As Integer = Utilities.DefaultIfEmpty(NewDAL13.GetSystemOption("MonthlyMultiplier"), 0)
        Dim NewDAL14 As New DatabaseUtilities(Entities.Connection)
        Dim BimonthlyMultiplier As Integer = Utilities.DefaultIfEmpty(NewDAL14.GetSystemOption("BimonthlyMultiplier"), 0)
        Dim NewDAL15 As New DatabaseUtilities(Entities.Connection)
        Dim AnnuallyMultiplier As Integer = Utilities.DefaultIfEmpty(NewDAL15.GetSystemOption("AnnuallyMultiplier"), 0)
        ' Callers read the result by position. Indexes 0 to 7 hold the IncomeCalculation options
        ' in the order Hourly, Daily, Weekly, Biweekly, SemiMonthly, Monthly, Bimonthly, Annually.
        ' Indexes 8 to 15 hold the Multiplier options in that same order, so MonthlyMultiplier is
        ' at index 13. Reordering these Add calls changes what every index means.
        VendorPayContractList.Add(IncomeCalculationHourly)
        VendorPayContractList.Add(IncomeCalculationDaily)
        VendorPayContractList.Add(IncomeCalculationWeekly)
        VendorPayContractList.Add(IncomeCalculationBiweekly)
        VendorPayContractList.Add(IncomeCalculationSemiMonthly)
        VendorPayContractList.Add(IncomeCalculationMonthly)
        VendorPayContractList.Add(IncomeCalculationBimonthly)
        VendorPayContractList.Add(IncomeCalculationAnnually)
        VendorPayContractList.Add(HourlyMultiplier)
        VendorPayContractList.Add(DailyMultiplier)
        VendorPayContractList.Add(WeeklyMultiplier)
        VendorPayContractList.Add(BiweeklyMultiplier)
        VendorPayContractList.Add(SemiMonthlyMultiplier)
        VendorPayContractList.Add(MonthlyMultiplier)
        VendorPayContractList.Add(BimonthlyMultiplier)
        VendorPayContractList.Add(AnnuallyMultiplier)
        Return VendorPayContractList
    End Function

End Class
