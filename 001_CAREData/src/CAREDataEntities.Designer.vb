Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyNOA_ZENROVEX_Default_DelinquentFee"), Serializable(), DataContractAttribute(IsReference:=True)>
Public Class FamilyNOA_ZENROVEX_Default_DelinquentFee
    Inherits EntityObject
    Public Shared Function CreateFamilyNOA_ZENROVEX_Default_DelinquentFee(familyNOAID As Integer) As FamilyNOA_ZENROVEX_Default_DelinquentFee
        Dim delinquentFee As New FamilyNOA_ZENROVEX_Default_DelinquentFee()
        delinquentFee.FamilyNOAID = familyNOAID

        Return delinquentFee
    End Function
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()>
    Public Property FamilyNOAID As Integer
        Get
            Return _FamilyNOAID
        End Get
        Set(value As Integer)
            If _FamilyNOAID <> value Then
                ReportPropertyChanging("FamilyNOAID")
                _FamilyNOAID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("FamilyNOAID")
            End If
        End Set
    End Property
    Private _FamilyNOAID As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property Programs As String
        Get
            Return _Programs
        End Get
        Set(value As String)
            ReportPropertyChanging("Programs")
            _Programs = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Programs")
        End Set
    End Property
    Private _Programs As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property TerminationDate As Nullable(Of Date)
        Get
            Return _TerminationDate
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("TerminationDate")
            _TerminationDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("TerminationDate")
        End Set
    End Property
    Private _TerminationDate As Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property DelinquencyNotice As Nullable(Of Short)
        Get
            Return _DelinquencyNotice
        End Get
        Set(value As Nullable(Of Short))
            ReportPropertyChanging("DelinquencyNotice")
            _DelinquencyNotice = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DelinquencyNotice")
        End Set
    End Property
    Private _DelinquencyNotice As Nullable(Of Short)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property TotalAmountUnpaid As Nullable(Of Decimal)
        Get
            Return _TotalAmountUnpaid
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("TotalAmountUnpaid")
            _TotalAmountUnpaid = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("TotalAmountUnpaid")
        End Set
    End Property
    Private _TotalAmountUnpaid As Nullable(Of Decimal)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property FamileFeeRatePartTime As Nullable(Of Decimal)
        Get
            Return _FamileFeeRatePartTime
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("FamileFeeRatePartTime")
            _FamileFeeRatePartTime = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamileFeeRatePartTime")
        End Set
    End Property
    Private _FamileFeeRatePartTime As Nullable(Of Decimal)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property FamileFeeRateFullTime As Nullable(Of Decimal)
        Get
            Return _FamileFeeRateFullTime
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("FamileFeeRateFullTime")
            _FamileFeeRateFullTime = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamileFeeRateFullTime")
        End Set
    End Property
    Private _FamileFeeRateFullTime As Nullable(Of Decimal)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property DelinquencyPeriod As String
        Get
            Return _DelinquencyPeriod
        End Get
        Set(value As String)
            ReportPropertyChanging("DelinquencyPeriod")
            _DelinquencyPeriod = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("DelinquencyPeriod")
        End Set
    End Property
    Private _DelinquencyPeriod As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property ChildName1 As String
        Get
            Return _ChildName1
        End Get
        Set(value As String)
            ReportPropertyChanging("ChildName1")
            _ChildName1 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ChildName1")
        End Set
    End Property
    Private _ChildName1 As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property DOB1 As Nullable(Of Date)
        Get
            Return _DOB1
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("DOB1")
            _DOB1 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DOB1")
        End Set
    End Property
    Private _DOB1 As Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property ChildName2 As String
        Get
            Return _ChildName2
        End Get
        Set(value As String)
            ReportPropertyChanging("ChildName2")
            _ChildName2 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ChildName2")
        End Set
    End Property
    Private _ChildName2 As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property DOB2 As Nullable(Of Date)
        Get
            Return _DOB2
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("DOB2")
            _DOB2 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DOB2")
        End Set
    End Property
    Private _DOB2 As Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property ChildName3 As String
        Get
            Return _ChildName3
        End Get
        Set(value As String)
            ReportPropertyChanging("ChildName3")
            _ChildName3 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ChildName3")
        End Set
    End Property
    Private _ChildName3 As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property DOB3 As Nullable(Of Date)
        Get
            Return _DOB3
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("DOB3")
            _DOB3 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DOB3")
        End Set
    End Property
    Private _DOB3 As Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property ChildName4 As String
        Get
            Return _ChildName4
        End Get
        Set(value As String)
            ReportPropertyChanging("ChildName4")
            _ChildName4 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ChildName4")
        End Set
    End Property
    Private _ChildName4 As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property DOB4 As Nullable(Of Date)
        Get
            Return _DOB4
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("DOB4")
            _DOB4 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DOB4")
        End Set
    End Property
    Private _DOB4 As Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property ChildName5 As String
        Get
            Return _ChildName5
        End Get
        Set(value As String)
            ReportPropertyChanging("ChildName5")
            _ChildName5 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ChildName5")
        End Set
    End Property
    Private _ChildName5 As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property DOB5 As Nullable(Of Date)
        Get
            Return _DOB5
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("DOB5")
            _DOB5 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DOB5")
        End Set
    End Property
    Private _DOB5 As Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property ChildName6 As String
        Get
            Return _ChildName6
        End Get
        Set(value As String)
            ReportPropertyChanging("ChildName6")
            _ChildName6 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ChildName6")
        End Set
    End Property
    Private _ChildName6 As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property DOB6 As Nullable(Of Date)
        Get
            Return _DOB6
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("DOB6")
            _DOB6 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DOB6")
        End Set
    End Property
    Private _DOB6 As Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property ChildName7 As String
        Get
            Return _ChildName7
        End Get
        Set(value As String)
            ReportPropertyChanging("ChildName7")
            _ChildName7 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ChildName7")
        End Set
    End Property
    Private _ChildName7 As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property DOB7 As Nullable(Of Date)
        Get
            Return _DOB7
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("DOB7")
            _DOB7 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DOB7")
        End Set
    End Property
    Private _DOB7 As Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property ChildName8 As String
        Get
            Return _ChildName8
        End Get
        Set(value As String)
            ReportPropertyChanging("ChildName8")
            _ChildName8 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ChildName8")
        End Set
    End Property
    Private _ChildName8 As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property DOB8 As Nullable(Of Date)
        Get
            Return _DOB8
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("DOB8")
            _DOB8 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DOB8")
        End Set
    End Property
    Private _DOB8 As Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property FamilyFeeRate As String
        Get
            Return _FamilyFeeRate
        End Get
        Set(value As String)
            ReportPropertyChanging("FamilyFeeRate")
            _FamilyFeeRate = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("FamilyFeeRate")
        End Set
    End Property
    Private _FamilyFeeRate As String

End Class

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyNOA_ZENROVEX_Default_Denial"), Serializable(), DataContractAttribute(IsReference:=True)>
Public Class FamilyNOA_ZENROVEX_Default_Denial
    Inherits EntityObject
    Public Shared Function CreateFamilyNOA_ZENROVEX_Default_Denial(familyNOAID As Integer, notEligibleEligibilityDocumentsNotProvided As Boolean, notEligibleNeedStatusDocumentsNotProvided As Boolean, notEligibleAge As Boolean, notEligibleEligibilityNeedStatusNotVerified As Boolean, notEligibleOther As Boolean, other As Boolean) As FamilyNOA_ZENROVEX_Default_Denial
        Dim denial As New FamilyNOA_ZENROVEX_Default_Denial()
        denial.FamilyNOAID = familyNOAID
        denial.NotEligibleEligibilityDocumentsNotProvided = notEligibleEligibilityDocumentsNotProvided
        denial.NotEligibleNeedStatusDocumentsNotProvided = notEligibleNeedStatusDocumentsNotProvided
        denial.NotEligibleAge = notEligibleAge
        denial.NotEligibleEligibilityNeedStatusNotVerified = notEligibleEligibilityNeedStatusNotVerified
        denial.NotEligibleOther = notEligibleOther
        denial.Other = other

        Return denial
    End Function
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()>
    Public Property FamilyNOAID As Integer
        Get
            Return _FamilyNOAID
        End Get
        Set(value As Integer)
            If _FamilyNOAID <> value Then
                ReportPropertyChanging("FamilyNOAID")
                _FamilyNOAID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("FamilyNOAID")
            End If
        End Set
    End Property
    Private _FamilyNOAID As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property ApplicationDate As Nullable(Of Date)
        Get
            Return _ApplicationDate
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("ApplicationDate")
            _ApplicationDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ApplicationDate")
        End Set
    End Property
    Private _ApplicationDate As Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property NotEligibleEligibilityDocumentsNotProvided As Boolean
        Get
            Return _NotEligibleEligibilityDocumentsNotProvided
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("NotEligibleEligibilityDocumentsNotProvided")
            _NotEligibleEligibilityDocumentsNotProvided = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("NotEligibleEligibilityDocumentsNotProvided")
        End Set
    End Property
    Private _NotEligibleEligibilityDocumentsNotProvided As Boolean

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property NotEligibleNeedStatusDocumentsNotProvided As Boolean
        Get
            Return _NotEligibleNeedStatusDocumentsNotProvided
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("NotEligibleNeedStatusDocumentsNotProvided")
            _NotEligibleNeedStatusDocumentsNotProvided = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("NotEligibleNeedStatusDocumentsNotProvided")
        End Set
    End Property
    Private _NotEligibleNeedStatusDocumentsNotProvided As Boolean

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property NotEligibleAge As Boolean
        Get
            Return _NotEligibleAge
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("NotEligibleAge")
            _NotEligibleAge = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("NotEligibleAge")
        End Set
    End Property
    Private _NotEligibleAge As Boolean

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property Programs As String
        Get
            Return _Programs
        End Get
        Set(value As String)
            ReportPropertyChanging("Programs")
            _Programs = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Programs")
        End Set
    End Property
    Private _Programs As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property NotEligibleEligibilityNeedStatusNotVerified As Boolean
        Get
            Return _NotEligibleEligibilityNeedStatusNotVerified
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("NotEligibleEligibilityNeedStatusNotVerified")
            _NotEligibleEligibilityNeedStatusNotVerified = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("NotEligibleEligibilityNeedStatusNotVerified")
        End Set
    End Property
    Private _NotEligibleEligibilityNeedStatusNotVerified As Boolean

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property NotEligibleOther As Boolean
        Get
            Return _NotEligibleOther
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("NotEligibleOther")
            _NotEligibleOther = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("NotEligibleOther")
        End Set
    End Property
    Private _NotEligibleOther As Boolean

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property ChildName1 As String
        Get
            Return _ChildName1
        End Get
        Set(value As String)
            ReportPropertyChanging("ChildName1")
            _ChildName1 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ChildName1")
        End Set
    End Property
    Private _ChildName1 As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property DOB1 As Nullable(Of Date)
        Get
            Return _DOB1
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("DOB1")
            _DOB1 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DOB1")
        End Set
    End Property
    Private _DOB1 As Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property ChildName2 As String
        Get
            Return _ChildName2
        End Get
        Set(value As String)
            ReportPropertyChanging("ChildName2")
            _ChildName2 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ChildName2")
        End Set
    End Property
    Private _ChildName2 As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property DOB2 As Nullable(Of Date)
        Get
            Return _DOB2
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("DOB2")
            _DOB2 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DOB2")
        End Set
    End Property
    Private _DOB2 As Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property ChildName3 As String
        Get
            Return _ChildName3
        End Get
        Set(value As String)
            ReportPropertyChanging("ChildName3")
            _ChildName3 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ChildName3")
        End Set
    End Property
    Private _ChildName3 As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property DOB3 As Nullable(Of Date)
        Get
            Return _DOB3
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("DOB3")
            _DOB3 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DOB3")
        End Set
    End Property
    Private _DOB3 As Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property ChildName4 As String
        Get
            Return _ChildName4
        End Get
        Set(value As String)
            ReportPropertyChanging("ChildName4")
            _ChildName4 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ChildName4")
        End Set
    End Property
    Private _ChildName4 As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property DOB4 As Nullable(Of Date)
        Get
            Return _DOB4
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("DOB4")
            _DOB4 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DOB4")
        End Set
    End Property
    Private _DOB4 As Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property ChildName5 As String
        Get
            Return _ChildName5
        End Get
        Set(value As String)
            ReportPropertyChanging("ChildName5")
            _ChildName5 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ChildName5")
        End Set
    End Property
    Private _ChildName5 As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property DOB5 As Nullable(Of Date)
        Get
            Return _DOB5
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("DOB5")
            _DOB5 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DOB5")
        End Set
    End Property
    Private _DOB5 As Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property ChildName6 As String
        Get
            Return _ChildName6
        End Get
        Set(value As String)
            ReportPropertyChanging("ChildName6")
            _ChildName6 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ChildName6")
        End Set
    End Property
    Private _ChildName6 As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property DOB6 As Nullable(Of Date)
        Get
            Return _DOB6
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("DOB6")
            _DOB6 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DOB6")
        End Set
    End Property
    Private _DOB6 As Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property ChildName7 As String
        Get
            Return _ChildName7
        End Get
        Set(value As String)
            ReportPropertyChanging("ChildName7")
            _ChildName7 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ChildName7")
        End Set
    End Property
    Private _ChildName7 As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property DOB7 As Nullable(Of Date)
        Get
            Return _DOB7
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("DOB7")
            _DOB7 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DOB7")
        End Set
    End Property
    Private _DOB7 As Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property ChildName8 As String
        Get
            Return _ChildName8
        End Get
        Set(value As String)
            ReportPropertyChanging("ChildName8")
            _ChildName8 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ChildName8")
        End Set
    End Property
    Private _ChildName8 As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property DOB8 As Nullable(Of Date)
        Get
            Return _DOB8
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("DOB8")
            _DOB8 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DOB8")
        End Set
    End Property
    Private _DOB8 As Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property Other As Boolean
        Get
            Return _Other
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("Other")
            _Other = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Other")
        End Set
    End Property
    Private _Other As Boolean

End Class
