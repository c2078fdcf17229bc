' Maps the CAREData entity FamilyNOA_ZENROVEX_Default_Approval: six required program flags, five
' of them paired with an optional date, plus an application date, an optional byte, a first
' payment amount, a fee effective date and fee text. Unlike the TALREVAN entities, its key is
' FamilyNOAID itself, so there is at most one such entity per FamilyNOAID value, and it declares
' no navigation property. The factory fills the key and all six Boolean flags; everything else
' starts as Nothing. Each setter runs the Changing hook, ReportPropertyChanging, SetValidValue,
' ReportPropertyChanged and the Changed hook, in that order.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

''' <summary>
''' DataContract with IsReference True keeps object identity when serializing. Every member of this
''' class is a scalar marked DataMember.
''' </summary>
<EdmEntityType(NamespaceName:="CAREData", Name:="FamilyNOA_ZENROVEX_Default_Approval")>
<Serializable()>
<DataContract(IsReference:=True)>
Public Class FamilyNOA_ZENROVEX_Default_Approval
    Inherits EntityObject
    ''' <summary>
    ''' Takes every IsNullable False column: the key and the six flags. CalWORKsStage3 comes before
    ''' CalWORKsStage2 in the parameter list, so positional callers must not assume numeric order.
    ''' Example: CreateFamilyNOA_ZENROVEX_Default_Approval(12, True, False, False, False, False,
    ''' False) yields FamilyNOAID 12 with only CaliforniaStatePreschool True and every date Nothing.
    ''' </summary>
    Public Shared Function CreateFamilyNOA_ZENROVEX_Default_Approval(familyNOAID As Integer, californiaStatePreschool As Boolean, alternativePayment As Boolean, calWORKsStage3 As Boolean, generalChildCare As Boolean, calWORKsStage2 As Boolean, other As Boolean) As FamilyNOA_ZENROVEX_Default_Approval

        Dim newDefaultApproval As New FamilyNOA_ZENROVEX_Default_Approval()

        newDefaultApproval.FamilyNOAID = familyNOAID
        newDefaultApproval.CaliforniaStatePreschool = californiaStatePreschool
        newDefaultApproval.AlternativePayment = alternativePayment
        newDefaultApproval.CalWORKsStage3 = calWORKsStage3
        newDefaultApproval.GeneralChildCare = generalChildCare
        newDefaultApproval.CalWORKsStage2 = calWORKsStage2
        newDefaultApproval.Other = other

        Return newDefaultApproval

    End Function

    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Overloads Property FamilyNOAID() As Integer
        Get
            Return _FamilyNOAID
        End Get
        Set(ByVal value As Integer)
            ' In the key setter, an equal value skips hooks and notifications. Every other setter
            ' in this class notifies even when the value is unchanged.
            If _FamilyNOAID <> value Then
                OnFamilyNOAIDChanging(value)
                ReportPropertyChanging("FamilyNOAID")
                _FamilyNOAID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("FamilyNOAID")
                OnFamilyNOAIDChanged()
            End If
        End Set
    End Property
    ''' <summary>
    ''' Backing field for the key. It stays at 0 when an instance is made with New rather than the
    ''' factory, so such an object carries key 0 until assigned.
    ''' </summary>
    Private _FamilyNOAID As Integer
    Partial Private Sub OnFamilyNOAIDChanging(value As Integer)
    End Sub
    Partial Private Sub OnFamilyNOAIDChanged()
    End Sub

    ''' <summary>
    ''' ApplicationDate is optional and is not set by the factory.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Overloads Property ApplicationDate() As Nullable(Of Date)
        Get
            Return _ApplicationDate
        End Get
        Set(ByVal value As Nullable(Of Date))
            OnApplicationDateChanging(value)
            ReportPropertyChanging("ApplicationDate")
            _ApplicationDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ApplicationDate")
            OnApplicationDateChanged()
        End Set
    End Property
    Private _ApplicationDate As Nullable(Of Date)
    Partial Private Sub OnApplicationDateChanging(value As Nullable(Of Date))
    End Sub
    Partial Private Sub OnApplicationDateChanged()
    End Sub

    ''' <summary>
    ''' Each program flag is a non-nullable Boolean that defaults to False and is paired with a
    ''' nullable date property. Nothing in this class requires the date when the flag is True or
    ''' clears it when the flag is False; the two are set independently.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Overloads Property CaliforniaStatePreschool() As Boolean
        Get
            Return _CaliforniaStatePreschool
        End Get
        Set(ByVal value As Boolean)
            OnCaliforniaStatePreschoolChanging(value)
            ReportPropertyChanging("CaliforniaStatePreschool")
            ' SetValidValue returns a Boolean unchanged, and the flag can never be Nothing.
            _CaliforniaStatePreschool = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CaliforniaStatePreschool")
            OnCaliforniaStatePreschoolChanged()
        End Set
    End Property
    Private _CaliforniaStatePreschool As Boolean
    Partial Private Sub OnCaliforniaStatePreschoolChanging(value As Boolean)
    End Sub
    Partial Private Sub OnCaliforniaStatePreschoolChanged()
    End Sub

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Overloads Property CaliforniaStatePreschoolDate() As Nullable(Of Date)
        Get
            Return _CaliforniaStatePreschoolDate
        End Get
        Set(ByVal value As Nullable(Of Date))
            OnCaliforniaStatePreschoolDateChanging(value)
            ReportPropertyChanging("CaliforniaStatePreschoolDate")
            _CaliforniaStatePreschoolDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CaliforniaStatePreschoolDate")
            OnCaliforniaStatePreschoolDateChanged()
        End Set
    End Property
    Private _CaliforniaStatePreschoolDate As Nullable(Of Date)
    Partial Private Sub OnCaliforniaStatePreschoolDateChanging(value As Nullable(Of Date))
    End Sub
    Partial Private Sub OnCaliforniaStatePreschoolDateChanged()
    End Sub

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Overloads Property AlternativePayment() As Boolean
        Get
            Return _AlternativePayment
        End Get
        Set(ByVal value As Boolean)
            OnAlternativePaymentChanging(value)
            ReportPropertyChanging("AlternativePayment")
            _AlternativePayment = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AlternativePayment")
            OnAlternativePaymentChanged()
        End Set
    End Property
    Private _AlternativePayment As Boolean
    Partial Private Sub OnAlternativePaymentChanging(value As Boolean)
    End Sub
    Partial Private Sub OnAlternativePaymentChanged()
    End Sub

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Overloads Property AlternativePaymentDate() As Nullable(Of Date)
        Get
            Return _AlternativePaymentDate
        End Get
        Set(ByVal value As Nullable(Of Date))
            OnAlternativePaymentDateChanging(value)
            ReportPropertyChanging("AlternativePaymentDate")
            _AlternativePaymentDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AlternativePaymentDate")
            OnAlternativePaymentDateChanged()
        End Set
    End Property
    Private _AlternativePaymentDate As Nullable(Of Date)
    Partial Private Sub OnAlternativePaymentDateChanging(value As Nullable(Of Date))
    End Sub
    Partial Private Sub OnAlternativePaymentDateChanged()
    End Sub

    ''' <summary>
    ''' CalWORKsStage3 and its date come before CalWORKsStage2 both here and in the factory
    ''' parameters.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Overloads Property CalWORKsStage3() As Boolean
        Get
            Return _CalWORKsStage3
        End Get
        Set(ByVal value As Boolean)
            OnCalWORKsStage3Changing(value)
            ReportPropertyChanging("CalWORKsStage3")
            _CalWORKsStage3 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CalWORKsStage3")
            OnCalWORKsStage3Changed()
        End Set
    End Property
    Private _CalWORKsStage3 As Boolean
    Partial Private Sub OnCalWORKsStage3Changing(value As Boolean)
    End Sub
    Partial Private Sub OnCalWORKsStage3Changed()
    End Sub

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Overloads Property CalWORKsStage3Date() As Nullable(Of Date)
        Get
            Return _CalWORKsStage3Date
        End Get
        Set(ByVal value As Nullable(Of Date))
            OnCalWORKsStage3DateChanging(value)
            ReportPropertyChanging("CalWORKsStage3Date")
            _CalWORKsStage3Date = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CalWORKsStage3Date")
            OnCalWORKsStage3DateChanged()
        End Set
    End Property
    Private _CalWORKsStage3Date As Nullable(Of Date)
    Partial Private Sub OnCalWORKsStage3DateChanging(value As Nullable(Of Date))
    End Sub
    Partial Private Sub OnCalWORKsStage3DateChanged()
    End Sub

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Overloads Property GeneralChildCare() As Boolean
        Get
            Return _GeneralChildCare
        End Get
        Set(ByVal value As Boolean)
            OnGeneralChildCareChanging(value)
            ReportPropertyChanging("GeneralChildCare")
            _GeneralChildCare = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("GeneralChildCare")
            OnGeneralChildCareChanged()
        End Set
    End Property
    Private _GeneralChildCare As Boolean
    Partial Private Sub OnGeneralChildCareChanging(value As Boolean)
    End Sub
    Partial Private Sub OnGeneralChildCareChanged()
    End Sub

    ''' <summary>
    ''' Paired with GeneralChildCare. Nothing is accepted whether that flag is True or False.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Overloads Property GeneralChildCareDate() As Nullable(Of Date)
        Get
            Return _GeneralChildCareDate
        End Get
        Set(ByVal value As Nullable(Of Date))
            OnGeneralChildCareDateChanging(value)
            ReportPropertyChanging("GeneralChildCareDate")
            _GeneralChildCareDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("GeneralChildCareDate")
            OnGeneralChildCareDateChanged()
        End Set
    End Property
    Private _GeneralChildCareDate As Nullable(Of Date)
    Partial Private Sub OnGeneralChildCareDateChanging(value As Nullable(Of Date))
    End Sub
    Partial Private Sub OnGeneralChildCareDateChanged()
    End Sub

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Overloads Property CalWORKsStage2() As Boolean
        Get
            Return _CalWORKsStage2
        End Get
        Set(ByVal value As Boolean)
            OnCalWORKsStage2Changing(value)
            ReportPropertyChanging("CalWORKsStage2")
            _CalWORKsStage2 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CalWORKsStage2")
            OnCalWORKsStage2Changed()
        End Set
    End Property
    Private _CalWORKsStage2 As Boolean
    Partial Private Sub OnCalWORKsStage2Changing(value As Boolean)
    End Sub
    Partial Private Sub OnCalWORKsStage2Changed()
    End Sub

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Overloads Property CalWORKsStage2Date() As Nullable(Of Date)
        Get
            Return _CalWORKsStage2Date
        End Get
        Set(ByVal value As Nullable(Of Date))
            OnCalWORKsStage2DateChanging(value)
            ReportPropertyChanging("CalWORKsStage2Date")
            _CalWORKsStage2Date = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CalWORKsStage2Date")
            OnCalWORKsStage2DateChanged()
        End Set
    End Property
    Private _CalWORKsStage2Date As Nullable(Of Date)
    Partial Private Sub OnCalWORKsStage2DateChanging(value As Nullable(Of Date))
    End Sub
    Partial Private Sub OnCalWORKsStage2DateChanged()
    End Sub

    ''' <summary>
    ''' Other is the only flag without a paired date property. The property after it, OtherApproval,
    ''' is a nullable Byte.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Overloads Property Other() As Boolean
        Get
            Return _Other
        End Get
        Set(ByVal value As Boolean)
            OnOtherChanging(value)
            ReportPropertyChanging("Other")
            _Other = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Other")
            OnOtherChanged()
        End Set
    End Property
    Private _Other As Boolean
    Partial Private Sub OnOtherChanging(value As Boolean)
    End Sub
    Partial Private Sub OnOtherChanged()
    End Sub

    ''' <summary>
    ''' Nullable(Of Byte): a stored value is 0 through 255, or Nothing when unset.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Overloads Property OtherApproval() As Nullable(Of Byte)
        Get
            Return _OtherApproval
        End Get
        Set(ByVal value As Nullable(Of Byte))
            ' OnOtherApprovalChanging receives the proposed value while _OtherApproval still holds
            ' the old one, so a hook body supplied elsewhere in the class could compare the two.
            OnOtherApprovalChanging(value)
            ReportPropertyChanging("OtherApproval")
            _OtherApproval = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("OtherApproval")
            OnOtherApprovalChanged()
        End Set
    End Property
    Private _OtherApproval As Nullable(Of Byte)
    Partial Private Sub OnOtherApprovalChanging(value As Nullable(Of Byte))
    End Sub
    Partial Private Sub OnOtherApprovalChanged()
    End Sub

    ''' <summary>
    ''' Decimal keeps the amount exact, without binary floating-point rounding. Nothing means no
    ''' payment amount is recorded.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Overloads Property FirstFamilyPayment() As Nullable(Of Decimal)
        Get
            Return _FirstFamilyPayment
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ' As with every non-key setter here, hooks and notifications run even when the same
            ' amount is reassigned.
            OnFirstFamilyPaymentChanging(value)
            ReportPropertyChanging("FirstFamilyPayment")
            _FirstFamilyPayment = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FirstFamilyPayment")
            OnFirstFamilyPaymentChanged()
        End Set
    End Property
    Private _FirstFamilyPayment As Nullable(Of Decimal)
    Partial Private Sub OnFirstFamilyPaymentChanging(value As Nullable(Of Decimal))
    End Sub
    Partial Private Sub OnFirstFamilyPaymentChanged()
    End Sub

    ''' <summary>
    ''' FamilyFeeEffectiveDate and FamilyFee are independent; either may be set, or left Nothing,
    ''' without the other.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Overloads Property FamilyFeeEffectiveDate() As Nullable(Of Date)
        Get
            Return _FamilyFeeEffectiveDate
        End Get
        Set(ByVal value As Nullable(Of Date))
            OnFamilyFeeEffectiveDateChanging(value)
            ReportPropertyChanging("FamilyFeeEffectiveDate")
            _FamilyFeeEffectiveDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyFeeEffectiveDate")
            OnFamilyFeeEffectiveDateChanged()
        End Set
    End Property
    Private _FamilyFeeEffectiveDate As Nullable(Of Date)
    Partial Private Sub OnFamilyFeeEffectiveDateChanging(value As Nullable(Of Date))
    End Sub
    Partial Private Sub OnFamilyFeeEffectiveDateChanged()
    End Sub

    ''' <summary>
    ''' FamilyFee is stored as text, not a number, so this class applies no numeric check or
    ''' arithmetic to it. The True passed to SetValidValue lets Nothing through. Example: assigning
    ''' "0" and assigning Nothing are both accepted and stay distinct.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Overloads Property FamilyFee() As String
        Get
            Return _FamilyFee
        End Get
        Set(ByVal value As String)
            OnFamilyFeeChanging(value)
            ReportPropertyChanging("FamilyFee")
            _FamilyFee = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("FamilyFee")
            OnFamilyFeeChanged()
        End Set
    End Property
    Private _FamilyFee As String
    Partial Private Sub OnFamilyFeeChanging(value As String)
    End Sub
    Partial Private Sub OnFamilyFeeChanged()
    End Sub

End Class
