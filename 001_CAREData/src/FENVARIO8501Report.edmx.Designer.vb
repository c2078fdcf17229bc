Imports System.ComponentModel
Imports System.Data.Entity
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FENVARIO8501ReportAccountingEntry"),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class FENVARIO8501ReportAccountingEntry
    Inherits EntityObject
    
    #Region "Factory Method"
    
    Public Shared Function CreateFENVARIO8501ReportAccountingEntry(divisionID As Integer, fiscalYear As Date, programGroupID As Integer) As FENVARIO8501ReportAccountingEntry
        Return New FENVARIO8501ReportAccountingEntry With {.DivisionID = divisionID, .FiscalYear = fiscalYear, .ProgramGroupID = programGroupID}
    End Function
    
    #End Region
    #Region "Primitive Properties"
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DivisionID() As Integer
        Get
            Return Me._DivisionID
        End Get
        Set
            If (Me._DivisionID <> value) Then
                Me.ReportPropertyChanging("DivisionID")
                Me._DivisionID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("DivisionID")
            End If
        End Set
    End Property
    Private _DivisionID As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIIIChildNutritionProgramsPrior() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionIIIChildNutritionProgramsPrior
        End Get
        Set
            Me.ReportPropertyChanging("SectionIIIChildNutritionProgramsPrior")
            Me._SectionIIIChildNutritionProgramsPrior = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionIIIChildNutritionProgramsPrior")
        End Set
    End Property
    Private _SectionIIIChildNutritionProgramsPrior As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIIIChildNutritionProgramsCurrent() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionIIIChildNutritionProgramsCurrent
        End Get
        Set
            Me.ReportPropertyChanging("SectionIIIChildNutritionProgramsCurrent")
            Me._SectionIIIChildNutritionProgramsCurrent = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionIIIChildNutritionProgramsCurrent")
        End Set
    End Property
    Private _SectionIIIChildNutritionProgramsCurrent As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIIICountyMaintenanceOfEffortPrior() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionIIICountyMaintenanceOfEffortPrior
        End Get
        Set
            Me.ReportPropertyChanging("SectionIIICountyMaintenanceOfEffortPrior")
            Me._SectionIIICountyMaintenanceOfEffortPrior = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionIIICountyMaintenanceOfEffortPrior")
        End Set
    End Property
    Private _SectionIIICountyMaintenanceOfEffortPrior As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIIICountyMaintenanceOfEffortCurrent() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionIIICountyMaintenanceOfEffortCurrent
        End Get
        Set
            Me.ReportPropertyChanging("SectionIIICountyMaintenanceOfEffortCurrent")
            Me._SectionIIICountyMaintenanceOfEffortCurrent = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionIIICountyMaintenanceOfEffortCurrent")
        End Set
    End Property
    Private _SectionIIICountyMaintenanceOfEffortCurrent As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIIIRestrictedIncomeOtherDescription() As String
        Get
            Return Me._SectionIIIRestrictedIncomeOtherDescription
        End Get
        Set
            Me.ReportPropertyChanging("SectionIIIRestrictedIncomeOtherDescription")
            Me._SectionIIIRestrictedIncomeOtherDescription = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SectionIIIRestrictedIncomeOtherDescription")
        End Set
    End Property
    Private _SectionIIIRestrictedIncomeOtherDescription As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIIIRestrictedIncomeOtherPrior() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionIIIRestrictedIncomeOtherPrior
        End Get
        Set
            Me.ReportPropertyChanging("SectionIIIRestrictedIncomeOtherPrior")
            Me._SectionIIIRestrictedIncomeOtherPrior = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionIIIRestrictedIncomeOtherPrior")
        End Set
    End Property
    Private _SectionIIIRestrictedIncomeOtherPrior As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIIIRestrictedIncomeOtherCurrent() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionIIIRestrictedIncomeOtherCurrent
        End Get
        Set
            Me.ReportPropertyChanging("SectionIIIRestrictedIncomeOtherCurrent")
            Me._SectionIIIRestrictedIncomeOtherCurrent = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionIIIRestrictedIncomeOtherCurrent")
        End Set
    End Property
    Private _SectionIIIRestrictedIncomeOtherCurrent As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIIITransferFromReserveContractNumber1() As String
        Get
            Return Me._SectionIIITransferFromReserveContractNumber1
        End Get
        Set
            Me.ReportPropertyChanging("SectionIIITransferFromReserveContractNumber1")
            Me._SectionIIITransferFromReserveContractNumber1 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SectionIIITransferFromReserveContractNumber1")
        End Set
    End Property
    Private _SectionIIITransferFromReserveContractNumber1 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIIITransferFromReserveContractNumber2() As String
        Get
            Return Me._SectionIIITransferFromReserveContractNumber2
        End Get
        Set
            Me.ReportPropertyChanging("SectionIIITransferFromReserveContractNumber2")
            Me._SectionIIITransferFromReserveContractNumber2 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SectionIIITransferFromReserveContractNumber2")
        End Set
    End Property
    Private _SectionIIITransferFromReserveContractNumber2 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIIIFamilyFeesForCertifiedChildrenContractNumber1() As String
        Get
            Return Me._SectionIIIFamilyFeesForCertifiedChildrenContractNumber1
        End Get
        Set
            Me.ReportPropertyChanging("SectionIIIFamilyFeesForCertifiedChildrenContractNumber1")
            Me._SectionIIIFamilyFeesForCertifiedChildrenContractNumber1 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SectionIIIFamilyFeesForCertifiedChildrenContractNumber1")
        End Set
    End Property
    Private _SectionIIIFamilyFeesForCertifiedChildrenContractNumber1 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIIIFamilyFeesForCertifiedChildrenContractNumber2() As String
        Get
            Return Me._SectionIIIFamilyFeesForCertifiedChildrenContractNumber2
        End Get
        Set
            Me.ReportPropertyChanging("SectionIIIFamilyFeesForCertifiedChildrenContractNumber2")
            Me._SectionIIIFamilyFeesForCertifiedChildrenContractNumber2 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SectionIIIFamilyFeesForCertifiedChildrenContractNumber2")
        End Set
    End Property
    Private _SectionIIIFamilyFeesForCertifiedChildrenContractNumber2 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIIIFamilyFeesForCertifiedChildrenPrior() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionIIIFamilyFeesForCertifiedChildrenPrior
        End Get
        Set
            Me.ReportPropertyChanging("SectionIIIFamilyFeesForCertifiedChildrenPrior")
            Me._SectionIIIFamilyFeesForCertifiedChildrenPrior = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionIIIFamilyFeesForCertifiedChildrenPrior")
        End Set
    End Property
    Private _SectionIIIFamilyFeesForCertifiedChildrenPrior As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIIIFamilyFeesForCertifiedChildrenCurrent() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionIIIFamilyFeesForCertifiedChildrenCurrent
        End Get
        Set
            Me.ReportPropertyChanging("SectionIIIFamilyFeesForCertifiedChildrenCurrent")
            Me._SectionIIIFamilyFeesForCertifiedChildrenCurrent = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionIIIFamilyFeesForCertifiedChildrenCurrent")
        End Set
    End Property
    Private _SectionIIIFamilyFeesForCertifiedChildrenCurrent As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIIIInterestEarnedOnChildDevContractNumber() As String
        Get
            Return Me._SectionIIIInterestEarnedOnChildDevContractNumber
        End Get
        Set
            Me.ReportPropertyChanging("SectionIIIInterestEarnedOnChildDevContractNumber")
            Me._SectionIIIInterestEarnedOnChildDevContractNumber = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SectionIIIInterestEarnedOnChildDevContractNumber")
        End Set
    End Property
    Private _SectionIIIInterestEarnedOnChildDevContractNumber As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIIIInterestEarnedOnChildDevPrior() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionIIIInterestEarnedOnChildDevPrior
        End Get
        Set
            Me.ReportPropertyChanging("SectionIIIInterestEarnedOnChildDevPrior")
            Me._SectionIIIInterestEarnedOnChildDevPrior = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionIIIInterestEarnedOnChildDevPrior")
        End Set
    End Property
    Private _SectionIIIInterestEarnedOnChildDevPrior As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIIIInterestEarnedOnChildDevCurrent() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionIIIInterestEarnedOnChildDevCurrent
        End Get
        Set
            Me.ReportPropertyChanging("SectionIIIInterestEarnedOnChildDevCurrent")
            Me._SectionIIIInterestEarnedOnChildDevCurrent = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionIIIInterestEarnedOnChildDevCurrent")
        End Set
    End Property
    Private _SectionIIIInterestEarnedOnChildDevCurrent As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIIIApportionmentPaymentsContractNumber() As String
        Get
            Return Me._SectionIIIApportionmentPaymentsContractNumber
        End Get
        Set
            Me.ReportPropertyChanging("SectionIIIApportionmentPaymentsContractNumber")
            Me._SectionIIIApportionmentPaymentsContractNumber = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SectionIIIApportionmentPaymentsContractNumber")
        End Set
    End Property
    Private _SectionIIIApportionmentPaymentsContractNumber As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIIIApportionmentPaymentsPrior() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionIIIApportionmentPaymentsPrior
        End Get
        Set
            Me.ReportPropertyChanging("SectionIIIApportionmentPaymentsPrior")
            Me._SectionIIIApportionmentPaymentsPrior = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionIIIApportionmentPaymentsPrior")
        End Set
    End Property
    Private _SectionIIIApportionmentPaymentsPrior As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIIIApportionmentPaymentsCurrent() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionIIIApportionmentPaymentsCurrent
        End Get
        Set
            Me.ReportPropertyChanging("SectionIIIApportionmentPaymentsCurrent")
            Me._SectionIIIApportionmentPaymentsCurrent = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionIIIApportionmentPaymentsCurrent")
        End Set
    End Property
    Private _SectionIIIApportionmentPaymentsCurrent As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIIIFamilyFeesForNoncertifiedChildrenPrior() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionIIIFamilyFeesForNoncertifiedChildrenPrior
        End Get
        Set
            Me.ReportPropertyChanging("SectionIIIFamilyFeesForNoncertifiedChildrenPrior")
            Me._SectionIIIFamilyFeesForNoncertifiedChildrenPrior = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionIIIFamilyFeesForNoncertifiedChildrenPrior")
        End Set
    End Property
    Private _SectionIIIFamilyFeesForNoncertifiedChildrenPrior As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIIIFamilyFeesForNoncertifiedChildrenCurrent() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionIIIFamilyFeesForNoncertifiedChildrenCurrent
        End Get
        Set
            Me.ReportPropertyChanging("SectionIIIFamilyFeesForNoncertifiedChildrenCurrent")
            Me._SectionIIIFamilyFeesForNoncertifiedChildrenCurrent = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionIIIFamilyFeesForNoncertifiedChildrenCurrent")
        End Set
    End Property
    Private _SectionIIIFamilyFeesForNoncertifiedChildrenCurrent As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIIIHeadStartPrior() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionIIIHeadStartPrior
        End Get
        Set
            Me.ReportPropertyChanging("SectionIIIHeadStartPrior")
            Me._SectionIIIHeadStartPrior = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionIIIHeadStartPrior")
        End Set
    End Property
    Private _SectionIIIHeadStartPrior As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIIIHeadStartCurrent() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionIIIHeadStartCurrent
        End Get
        Set
            Me.ReportPropertyChanging("SectionIIIHeadStartCurrent")
            Me._SectionIIIHeadStartCurrent = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionIIIHeadStartCurrent")
        End Set
    End Property
    Private _SectionIIIHeadStartCurrent As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIIIUnrestrictedIncomeOtherDescription() As String
        Get
            Return Me._SectionIIIUnrestrictedIncomeOtherDescription
        End Get
        Set
            Me.ReportPropertyChanging("SectionIIIUnrestrictedIncomeOtherDescription")
            Me._SectionIIIUnrestrictedIncomeOtherDescription = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SectionIIIUnrestrictedIncomeOtherDescription")
        End Set
    End Property
    Private _SectionIIIUnrestrictedIncomeOtherDescription As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIIIUnrestrictedIncomeOtherPrior() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionIIIUnrestrictedIncomeOtherPrior
        End Get
        Set
            Me.ReportPropertyChanging("SectionIIIUnrestrictedIncomeOtherPrior")
            Me._SectionIIIUnrestrictedIncomeOtherPrior = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionIIIUnrestrictedIncomeOtherPrior")
        End Set
    End Property
    Private _SectionIIIUnrestrictedIncomeOtherPrior As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIIIUnrestrictedIncomeOtherCurrent() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionIIIUnrestrictedIncomeOtherCurrent
        End Get
        Set
            Me.ReportPropertyChanging("SectionIIIUnrestrictedIncomeOtherCurrent")
            Me._SectionIIIUnrestrictedIncomeOtherCurrent = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionIIIUnrestrictedIncomeOtherCurrent")
        End Set
    End Property
    Private _SectionIIIUnrestrictedIncomeOtherCurrent As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIVCertificatedSalariesPrior() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionIVCertificatedSalariesPrior
        End Get
        Set
            Me.ReportPropertyChanging("SectionIVCertificatedSalariesPrior")
            Me._SectionIVCertificatedSalariesPrior = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionIVCertificatedSalariesPrior")
        End Set
    End Property
    Private _SectionIVCertificatedSalariesPrior As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIVCertificatedSalariesCurrent() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionIVCertificatedSalariesCurrent
        End Get
        Set
            Me.ReportPropertyChanging("SectionIVCertificatedSalariesCurrent")
            Me._SectionIVCertificatedSalariesCurrent = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionIVCertificatedSalariesCurrent")
        End Set
    End Property
    Private _SectionIVCertificatedSalariesCurrent As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIVClassifiedSalariesPrior() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionIVClassifiedSalariesPrior
        End Get
        Set
            Me.ReportPropertyChanging("SectionIVClassifiedSalariesPrior")
            Me._SectionIVClassifiedSalariesPrior = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionIVClassifiedSalariesPrior")
        End Set
    End Property
    Private _SectionIVClassifiedSalariesPrior As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIVClassifiedSalariesCurrent() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionIVClassifiedSalariesCurrent
        End Get
        Set
            Me.ReportPropertyChanging("SectionIVClassifiedSalariesCurrent")
            Me._SectionIVClassifiedSalariesCurrent = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionIVClassifiedSalariesCurrent")
        End Set
    End Property
    Private _SectionIVClassifiedSalariesCurrent As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIVEmployeeBenefitsPrior() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionIVEmployeeBenefitsPrior
        End Get
        Set
            Me.ReportPropertyChanging("SectionIVEmployeeBenefitsPrior")
            Me._SectionIVEmployeeBenefitsPrior = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionIVEmployeeBenefitsPrior")
        End Set
    End Property
    Private _SectionIVEmployeeBenefitsPrior As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIVEmployeeBenefitsCurrent() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionIVEmployeeBenefitsCurrent
        End Get
        Set
            Me.ReportPropertyChanging("SectionIVEmployeeBenefitsCurrent")
            Me._SectionIVEmployeeBenefitsCurrent = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionIVEmployeeBenefitsCurrent")
        End Set
    End Property
    Private _SectionIVEmployeeBenefitsCurrent As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIVBooksAndSuppliesPrior() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionIVBooksAndSuppliesPrior
        End Get
        Set
            Me.ReportPropertyChanging("SectionIVBooksAndSuppliesPrior")
            Me._SectionIVBooksAndSuppliesPrior = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionIVBooksAndSuppliesPrior")
        End Set
    End Property
    Private _SectionIVBooksAndSuppliesPrior As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIVBooksAndSuppliesCurrent() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionIVBooksAndSuppliesCurrent
        End Get
        Set
            Me.ReportPropertyChanging("SectionIVBooksAndSuppliesCurrent")
            Me._SectionIVBooksAndSuppliesCurrent = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionIVBooksAndSuppliesCurrent")
        End Set
    End Property
    Private _SectionIVBooksAndSuppliesCurrent As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIVServicesAndOtherOperatingExpensesPrior() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionIVServicesAndOtherOperatingExpensesPrior
        End Get
        Set
            Me.ReportPropertyChanging("SectionIVServicesAndOtherOperatingExpensesPrior")
            Me._SectionIVServicesAndOtherOperatingExpensesPrior = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionIVServicesAndOtherOperatingExpensesPrior")
        End Set
    End Property
    Private _SectionIVServicesAndOtherOperatingExpensesPrior As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIVServicesAndOtherOperatingExpensesCurrent() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionIVServicesAndOtherOperatingExpensesCurrent
        End Get
        Set
            Me.ReportPropertyChanging("SectionIVServicesAndOtherOperatingExpensesCurrent")
            Me._SectionIVServicesAndOtherOperatingExpensesCurrent = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionIVServicesAndOtherOperatingExpensesCurrent")
        End Set
    End Property
    Private _SectionIVServicesAndOtherOperatingExpensesCurrent As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIVOtherApprovedCapitalOutlayPrior() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionIVOtherApprovedCapitalOutlayPrior
        End Get
        Set
            Me.ReportPropertyChanging("SectionIVOtherApprovedCapitalOutlayPrior")
            Me._SectionIVOtherApprovedCapitalOutlayPrior = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionIVOtherApprovedCapitalOutlayPrior")
        End Set
    End Property
    Private _SectionIVOtherApprovedCapitalOutlayPrior As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIVOtherApprovedCapitalOutlayCurrent() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionIVOtherApprovedCapitalOutlayCurrent
        End Get
        Set
            Me.ReportPropertyChanging("SectionIVOtherApprovedCapitalOutlayCurrent")
            Me._SectionIVOtherApprovedCapitalOutlayCurrent = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionIVOtherApprovedCapitalOutlayCurrent")
        End Set
    End Property
    Private _SectionIVOtherApprovedCapitalOutlayCurrent As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIVNewEquipmentPrior() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionIVNewEquipmentPrior
        End Get
        Set
            Me.ReportPropertyChanging("SectionIVNewEquipmentPrior")
            Me._SectionIVNewEquipmentPrior = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionIVNewEquipmentPrior")
        End Set
    End Property
    Private _SectionIVNewEquipmentPrior As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIVNewEquipmentCurrent() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionIVNewEquipmentCurrent
        End Get
        Set
            Me.ReportPropertyChanging("SectionIVNewEquipmentCurrent")
            Me._SectionIVNewEquipmentCurrent = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionIVNewEquipmentCurrent")
        End Set
    End Property
    Private _SectionIVNewEquipmentCurrent As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIVEquipmentReplacementPrior() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionIVEquipmentReplacementPrior
        End Get
        Set
            Me.ReportPropertyChanging("SectionIVEquipmentReplacementPrior")
            Me._SectionIVEquipmentReplacementPrior = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionIVEquipmentReplacementPrior")
        End Set
    End Property
    Private _SectionIVEquipmentReplacementPrior As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIVEquipmentReplacementCurrent() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionIVEquipmentReplacementCurrent
        End Get
        Set
            Me.ReportPropertyChanging("SectionIVEquipmentReplacementCurrent")
            Me._SectionIVEquipmentReplacementCurrent = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionIVEquipmentReplacementCurrent")
        End Set
    End Property
    Private _SectionIVEquipmentReplacementCurrent As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIVDepreciationOrUseAllowancePrior() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionIVDepreciationOrUseAllowancePrior
        End Get
        Set
            Me.ReportPropertyChanging("SectionIVDepreciationOrUseAllowancePrior")
            Me._SectionIVDepreciationOrUseAllowancePrior = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionIVDepreciationOrUseAllowancePrior")
        End Set
    End Property
    Private _SectionIVDepreciationOrUseAllowancePrior As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIVDepreciationOrUseAllowanceCurrent() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionIVDepreciationOrUseAllowanceCurrent
        End Get
        Set
            Me.ReportPropertyChanging("SectionIVDepreciationOrUseAllowanceCurrent")
            Me._SectionIVDepreciationOrUseAllowanceCurrent = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionIVDepreciationOrUseAllowanceCurrent")
        End Set
    End Property
    Private _SectionIVDepreciationOrUseAllowanceCurrent As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIVStartUpExpensesPrior() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionIVStartUpExpensesPrior
        End Get
        Set
            Me.ReportPropertyChanging("SectionIVStartUpExpensesPrior")
            Me._SectionIVStartUpExpensesPrior = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionIVStartUpExpensesPrior")
        End Set
    End Property
    Private _SectionIVStartUpExpensesPrior As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIVStartUpExpensesCurrent() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionIVStartUpExpensesCurrent
        End Get
        Set
            Me.ReportPropertyChanging("SectionIVStartUpExpensesCurrent")
            Me._SectionIVStartUpExpensesCurrent = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionIVStartUpExpensesCurrent")
        End Set
    End Property
    Private _SectionIVStartUpExpensesCurrent As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIVBudgetImpasseCreditPrior() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionIVBudgetImpasseCreditPrior
        End Get
        Set
            Me.ReportPropertyChanging("SectionIVBudgetImpasseCreditPrior")
            Me._SectionIVBudgetImpasseCreditPrior = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionIVBudgetImpasseCreditPrior")
        End Set
    End Property
    Private _SectionIVBudgetImpasseCreditPrior As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIVBudgetImpasseCreditCurrent() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionIVBudgetImpasseCreditCurrent
        End Get
        Set
            Me.ReportPropertyChanging("SectionIVBudgetImpasseCreditCurrent")
            Me._SectionIVBudgetImpasseCreditCurrent = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionIVBudgetImpasseCreditCurrent")
        End Set
    End Property
    Private _SectionIVBudgetImpasseCreditCurrent As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIVIndirectCostsPercentage() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionIVIndirectCostsPercentage
        End Get
        Set
            Me.ReportPropertyChanging("SectionIVIndirectCostsPercentage")
            Me._SectionIVIndirectCostsPercentage = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionIVIndirectCostsPercentage")
        End Set
    End Property
    Private _SectionIVIndirectCostsPercentage As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIVIndirectCostsPrior() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionIVIndirectCostsPrior
        End Get
        Set
            Me.ReportPropertyChanging("SectionIVIndirectCostsPrior")
            Me._SectionIVIndirectCostsPrior = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionIVIndirectCostsPrior")
        End Set
    End Property
    Private _SectionIVIndirectCostsPrior As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIVIndirectCostsCurrent() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionIVIndirectCostsCurrent
        End Get
        Set
            Me.ReportPropertyChanging("SectionIVIndirectCostsCurrent")
            Me._SectionIVIndirectCostsCurrent = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionIVIndirectCostsCurrent")
        End Set
    End Property
    Private _SectionIVIndirectCostsCurrent As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIVTotalAdministrativeCostPrior() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionIVTotalAdministrativeCostPrior
        End Get
        Set
            Me.ReportPropertyChanging("SectionIVTotalAdministrativeCostPrior")
            Me._SectionIVTotalAdministrativeCostPrior = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionIVTotalAdministrativeCostPrior")
        End Set
    End Property
    Private _SectionIVTotalAdministrativeCostPrior As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIVTotalAdministrativeCostCurrent() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionIVTotalAdministrativeCostCurrent
        End Get
        Set
            Me.ReportPropertyChanging("SectionIVTotalAdministrativeCostCurrent")
            Me._SectionIVTotalAdministrativeCostCurrent = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionIVTotalAdministrativeCostCurrent")
        End Set
    End Property
    Private _SectionIVTotalAdministrativeCostCurrent As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionVEnhancementFundingPrior() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionVEnhancementFundingPrior
        End Get
        Set
            Me.ReportPropertyChanging("SectionVEnhancementFundingPrior")
            Me._SectionVEnhancementFundingPrior = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionVEnhancementFundingPrior")
        End Set
    End Property
    Private _SectionVEnhancementFundingPrior As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionVEnhancementFundingCurrent() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionVEnhancementFundingCurrent
        End Get
        Set
            Me.ReportPropertyChanging("SectionVEnhancementFundingCurrent")
            Me._SectionVEnhancementFundingCurrent = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionVEnhancementFundingCurrent")
        End Set
    End Property
    Private _SectionVEnhancementFundingCurrent As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionVOtherDescription() As String
        Get
            Return Me._SectionVOtherDescription
        End Get
        Set
            Me.ReportPropertyChanging("SectionVOtherDescription")
            Me._SectionVOtherDescription = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SectionVOtherDescription")
        End Set
    End Property
    Private _SectionVOtherDescription As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionVOtherPrior() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionVOtherPrior
        End Get
        Set
            Me.ReportPropertyChanging("SectionVOtherPrior")
            Me._SectionVOtherPrior = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionVOtherPrior")
        End Set
    End Property
    Private _SectionVOtherPrior As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionVOtherCurrent() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionVOtherCurrent
        End Get
        Set
            Me.ReportPropertyChanging("SectionVOtherCurrent")
            Me._SectionVOtherCurrent = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionVOtherCurrent")
        End Set
    End Property
    Private _SectionVOtherCurrent As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionVICertificatedSalariesPrior() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionVICertificatedSalariesPrior
        End Get
        Set
            Me.ReportPropertyChanging("SectionVICertificatedSalariesPrior")
            Me._SectionVICertificatedSalariesPrior = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionVICertificatedSalariesPrior")
        End Set
    End Property
    Private _SectionVICertificatedSalariesPrior As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionVICertificatedSalariesCurrent() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionVICertificatedSalariesCurrent
        End Get
        Set
            Me.ReportPropertyChanging("SectionVICertificatedSalariesCurrent")
            Me._SectionVICertificatedSalariesCurrent = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionVICertificatedSalariesCurrent")
        End Set
    End Property
    Private _SectionVICertificatedSalariesCurrent As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionVIClassifiedSalariesPrior() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionVIClassifiedSalariesPrior
        End Get
        Set
            Me.ReportPropertyChanging("SectionVIClassifiedSalariesPrior")
            Me._SectionVIClassifiedSalariesPrior = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionVIClassifiedSalariesPrior")
        End Set
    End Property
    Private _SectionVIClassifiedSalariesPrior As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionVIClassifiedSalariesCurrent() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionVIClassifiedSalariesCurrent
        End Get
        Set
            Me.ReportPropertyChanging("SectionVIClassifiedSalariesCurrent")
            Me._SectionVIClassifiedSalariesCurrent = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionVIClassifiedSalariesCurrent")
        End Set
    End Property
    Private _SectionVIClassifiedSalariesCurrent As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionVIEmployeeBenefitsPrior() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionVIEmployeeBenefitsPrior
        End Get
        Set
            Me.ReportPropertyChanging("SectionVIEmployeeBenefitsPrior")
            Me._SectionVIEmployeeBenefitsPrior = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionVIEmployeeBenefitsPrior")
        End Set
    End Property
    Private _SectionVIEmployeeBenefitsPrior As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionVIEmployeeBenefitsCurrent() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionVIEmployeeBenefitsCurrent
        End Get
        Set
            Me.ReportPropertyChanging("SectionVIEmployeeBenefitsCurrent")
            Me._SectionVIEmployeeBenefitsCurrent = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionVIEmployeeBenefitsCurrent")
        End Set
    End Property
    Private _SectionVIEmployeeBenefitsCurrent As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionVIBooksAndSuppliesPrior() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionVIBooksAndSuppliesPrior
        End Get
        Set
            Me.ReportPropertyChanging("SectionVIBooksAndSuppliesPrior")
            Me._SectionVIBooksAndSuppliesPrior = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionVIBooksAndSuppliesPrior")
        End Set
    End Property
    Private _SectionVIBooksAndSuppliesPrior As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionVIBooksAndSuppliesCurrent() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionVIBooksAndSuppliesCurrent
        End Get
        Set
            Me.ReportPropertyChanging("SectionVIBooksAndSuppliesCurrent")
            Me._SectionVIBooksAndSuppliesCurrent = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionVIBooksAndSuppliesCurrent")
        End Set
    End Property
    Private _SectionVIBooksAndSuppliesCurrent As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionVIServicesAndOtherOperatingExpensesPrior() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionVIServicesAndOtherOperatingExpensesPrior
        End Get
        Set
            Me.ReportPropertyChanging("SectionVIServicesAndOtherOperatingExpensesPrior")
            Me._SectionVIServicesAndOtherOperatingExpensesPrior = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionVIServicesAndOtherOperatingExpensesPrior")
        End Set
    End Property
    Private _SectionVIServicesAndOtherOperatingExpensesPrior As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionVIServicesAndOtherOperatingExpensesCurrent() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionVIServicesAndOtherOperatingExpensesCurrent
        End Get
        Set
            Me.ReportPropertyChanging("SectionVIServicesAndOtherOperatingExpensesCurrent")
            Me._SectionVIServicesAndOtherOperatingExpensesCurrent = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionVIServicesAndOtherOperatingExpensesCurrent")
        End Set
    End Property
    Private _SectionVIServicesAndOtherOperatingExpensesCurrent As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionVIEquipmentCapitalOutlayPrior() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionVIEquipmentCapitalOutlayPrior
        End Get
        Set
            Me.ReportPropertyChanging("SectionVIEquipmentCapitalOutlayPrior")
            Me._SectionVIEquipmentCapitalOutlayPrior = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionVIEquipmentCapitalOutlayPrior")
        End Set
    End Property
    Private _SectionVIEquipmentCapitalOutlayPrior As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionVIEquipmentCapitalOutlayCurrent() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionVIEquipmentCapitalOutlayCurrent
        End Get
        Set
            Me.ReportPropertyChanging("SectionVIEquipmentCapitalOutlayCurrent")
            Me._SectionVIEquipmentCapitalOutlayCurrent = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionVIEquipmentCapitalOutlayCurrent")
        End Set
    End Property
    Private _SectionVIEquipmentCapitalOutlayCurrent As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionVIDepreciationOrUseAllowancePrior() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionVIDepreciationOrUseAllowancePrior
        End Get
        Set
            Me.ReportPropertyChanging("SectionVIDepreciationOrUseAllowancePrior")
            Me._SectionVIDepreciationOrUseAllowancePrior = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionVIDepreciationOrUseAllowancePrior")
        End Set
    End Property
    Private _SectionVIDepreciationOrUseAllowancePrior As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionVIDepreciationOrUseAllowanceCurrent() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionVIDepreciationOrUseAllowanceCurrent
        End Get
        Set
            Me.ReportPropertyChanging("SectionVIDepreciationOrUseAllowanceCurrent")
            Me._SectionVIDepreciationOrUseAllowanceCurrent = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionVIDepreciationOrUseAllowanceCurrent")
        End Set
    End Property
    Private _SectionVIDepreciationOrUseAllowanceCurrent As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionVIIndirectCostsPrior() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionVIIndirectCostsPrior
        End Get
        Set
            Me.ReportPropertyChanging("SectionVIIndirectCostsPrior")
            Me._SectionVIIndirectCostsPrior = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionVIIndirectCostsPrior")
        End Set
    End Property
    Private _SectionVIIndirectCostsPrior As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionVIIndirectCostsCurrent() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionVIIndirectCostsCurrent
        End Get
        Set
            Me.ReportPropertyChanging("SectionVIIndirectCostsCurrent")
            Me._SectionVIIndirectCostsCurrent = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionVIIndirectCostsCurrent")
        End Set
    End Property
    Private _SectionVIIndirectCostsCurrent As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionVINonreimbursableCapitalOutlayPrior() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionVINonreimbursableCapitalOutlayPrior
        End Get
        Set
            Me.ReportPropertyChanging("SectionVINonreimbursableCapitalOutlayPrior")
            Me._SectionVINonreimbursableCapitalOutlayPrior = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionVINonreimbursableCapitalOutlayPrior")
        End Set
    End Property
    Private _SectionVINonreimbursableCapitalOutlayPrior As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionVINonreimbursableCapitalOutlayCurrent() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionVINonreimbursableCapitalOutlayCurrent
        End Get
        Set
            Me.ReportPropertyChanging("SectionVINonreimbursableCapitalOutlayCurrent")
            Me._SectionVINonreimbursableCapitalOutlayCurrent = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionVINonreimbursableCapitalOutlayCurrent")
        End Set
    End Property
    Private _SectionVINonreimbursableCapitalOutlayCurrent As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionVIOtherDescription() As String
        Get
            Return Me._SectionVIOtherDescription
        End Get
        Set
            Me.ReportPropertyChanging("SectionVIOtherDescription")
            Me._SectionVIOtherDescription = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SectionVIOtherDescription")
        End Set
    End Property
    Private _SectionVIOtherDescription As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionVIOtherPrior() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionVIOtherPrior
        End Get
        Set
            Me.ReportPropertyChanging("SectionVIOtherPrior")
            Me._SectionVIOtherPrior = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionVIOtherPrior")
        End Set
    End Property
    Private _SectionVIOtherPrior As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionVIOtherCurrent() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionVIOtherCurrent
        End Get
        Set
            Me.ReportPropertyChanging("SectionVIOtherCurrent")
            Me._SectionVIOtherCurrent = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionVIOtherCurrent")
        End Set
    End Property
    Private _SectionVIOtherCurrent As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIIITransferFromReserveGeneralPrior() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionIIITransferFromReserveGeneralPrior
        End Get
        Set
            Me.ReportPropertyChanging("SectionIIITransferFromReserveGeneralPrior")
            Me._SectionIIITransferFromReserveGeneralPrior = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionIIITransferFromReserveGeneralPrior")
        End Set
    End Property
    Private _SectionIIITransferFromReserveGeneralPrior As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIIITransferFromReserveGeneralCurrent() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionIIITransferFromReserveGeneralCurrent
        End Get
        Set
            Me.ReportPropertyChanging("SectionIIITransferFromReserveGeneralCurrent")
            Me._SectionIIITransferFromReserveGeneralCurrent = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionIIITransferFromReserveGeneralCurrent")
        End Set
    End Property
    Private _SectionIIITransferFromReserveGeneralCurrent As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIIITransferFromReserveProfessionalDevelopmentPrior() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionIIITransferFromReserveProfessionalDevelopmentPrior
        End Get
        Set
            Me.ReportPropertyChanging("SectionIIITransferFromReserveProfessionalDevelopmentPrior")
            Me._SectionIIITransferFromReserveProfessionalDevelopmentPrior = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionIIITransferFromReserveProfessionalDevelopmentPrior")
        End Set
    End Property
    Private _SectionIIITransferFromReserveProfessionalDevelopmentPrior As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIIITransferFromReserveProfessionalDevelopmentCurrent() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionIIITransferFromReserveProfessionalDevelopmentCurrent
        End Get
        Set
            Me.ReportPropertyChanging("SectionIIITransferFromReserveProfessionalDevelopmentCurrent")
            Me._SectionIIITransferFromReserveProfessionalDevelopmentCurrent = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionIIITransferFromReserveProfessionalDevelopmentCurrent")
        End Set
    End Property
    Private _SectionIIITransferFromReserveProfessionalDevelopmentCurrent As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIVDirectPaymentsToProvidersPrior() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionIVDirectPaymentsToProvidersPrior
        End Get
        Set
            Me.ReportPropertyChanging("SectionIVDirectPaymentsToProvidersPrior")
            Me._SectionIVDirectPaymentsToProvidersPrior = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionIVDirectPaymentsToProvidersPrior")
        End Set
    End Property
    Private _SectionIVDirectPaymentsToProvidersPrior As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIVDirectPaymentsToProvidersCurrent() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionIVDirectPaymentsToProvidersCurrent
        End Get
        Set
            Me.ReportPropertyChanging("SectionIVDirectPaymentsToProvidersCurrent")
            Me._SectionIVDirectPaymentsToProvidersCurrent = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionIVDirectPaymentsToProvidersCurrent")
        End Set
    End Property
    Private _SectionIVDirectPaymentsToProvidersCurrent As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FiscalYear() As Date
        Get
            Return Me._FiscalYear
        End Get
        Set
            If (Me._FiscalYear <> value) Then
                Me.ReportPropertyChanging("FiscalYear")
                Me._FiscalYear = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("FiscalYear")
            End If
        End Set
    End Property
    Private _FiscalYear As Date
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIVTotalStaffTrainingCostPrior() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionIVTotalStaffTrainingCostPrior
        End Get
        Set
            Me.ReportPropertyChanging("SectionIVTotalStaffTrainingCostPrior")
            Me._SectionIVTotalStaffTrainingCostPrior = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionIVTotalStaffTrainingCostPrior")
        End Set
    End Property
    Private _SectionIVTotalStaffTrainingCostPrior As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionIVTotalStaffTrainingCostCurrent() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionIVTotalStaffTrainingCostCurrent
        End Get
        Set
            Me.ReportPropertyChanging("SectionIVTotalStaffTrainingCostCurrent")
            Me._SectionIVTotalStaffTrainingCostCurrent = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionIVTotalStaffTrainingCostCurrent")
        End Set
    End Property
    Private _SectionIVTotalStaffTrainingCostCurrent As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionVOther2Description() As String
        Get
            Return Me._SectionVOther2Description
        End Get
        Set
            Me.ReportPropertyChanging("SectionVOther2Description")
            Me._SectionVOther2Description = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SectionVOther2Description")
        End Set
    End Property
    Private _SectionVOther2Description As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionVOther2Prior() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionVOther2Prior
        End Get
        Set
            Me.ReportPropertyChanging("SectionVOther2Prior")
            Me._SectionVOther2Prior = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionVOther2Prior")
        End Set
    End Property
    Private _SectionVOther2Prior As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SectionVOther2Current() As System.Nullable(Of Decimal)
        Get
            Return Me._SectionVOther2Current
        End Get
        Set
            Me.ReportPropertyChanging("SectionVOther2Current")
            Me._SectionVOther2Current = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SectionVOther2Current")
        End Set
    End Property
    Private _SectionVOther2Current As System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ProgramGroupID() As Integer
        Get
            Return Me._ProgramGroupID
        End Get
        Set
            If (Me._ProgramGroupID <> value) Then
                Me.ReportPropertyChanging("ProgramGroupID")
                Me._ProgramGroupID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ProgramGroupID")
            End If
        End Set
    End Property
    Private _ProgramGroupID As Integer
    
    #End Region
    #Region "Navigation Properties"
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFENVARIO8501_Accounting_tlkpDivision", "Division")>  _
    Public Property tlkpDivision() As Division
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Division)("CAREData.FK_tblFENVARIO8501_Accounting_tlkpDivision", "Division").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Division)("CAREData.FK_tblFENVARIO8501_Accounting_tlkpDivision", "Division").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property tlkpDivisionReference() As EntityReference(Of Division)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Division)("CAREData.FK_tblFENVARIO8501_Accounting_tlkpDivision", "Division")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Division)("CAREData.FK_tblFENVARIO8501_Accounting_tlkpDivision", "Division", value)
            End If
        End Set
    End Property
    
    #End Region
    
End Class
