' Defines an Entity Framework entity for one fee schedule row, keyed by ID. It holds family size
' and income, a percentile, and optional fees, reimbursement rates, rank, rate type and
' description ids. Every scalar setter wraps its field write in ReportPropertyChanging and
' ReportPropertyChanged, so the context's change tracker sees the old value before the new one.
' The linked FamilyFeeDescription is not kept in a field. It is read and written through the
' entity's RelationshipManager, using the relationship and role names given in the attributes.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' IsReference:=True makes the data contract serializer keep object identity, so an entity reached
''' twice through relationships is written once and cycles do not recurse; EdmEntityType binds the
''' class to the CAREData model type.
''' </summary>
<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyFeeSchedule")>
<DataContractAttribute(IsReference:=True)>
Public Class FamilyFeeSchedule
    Inherits EntityObject

    Private _ID As Integer
    Private _EffectiveDate As DateTime
    ''' <summary>
    ''' Stored as Byte, so a family size must lie in 0..255.
    ''' </summary>
    Private _FamilySize As Byte
    Private _FamilyIncome As Decimal
    ''' <summary>
    ''' The nullable fields match the IsNullable:=True properties below; Nothing means no value
    ''' stored.
    ''' </summary>
    Private _HourlyFee As Nullable(Of Decimal)
    Private _Percentile As Decimal
    Private _Rank As Nullable(Of Integer)
    ''' <summary>
    ''' Holds the raw foreign key value; the FamilyFeeDescription navigation property is reached
    ''' separately through the relationship manager, and nothing in this class copies one into the
    ''' other.
    ''' </summary>
    Private _FamilyFeeDescriptionID As Nullable(Of Integer)
    Private _RateTypeID As Nullable(Of Byte)
    Private _PTFee As Nullable(Of Decimal)
    Private _FTFee As Nullable(Of Decimal)
    Private _PTDailyReimbursementRate As Nullable(Of Decimal)
    Private _FTDailyReimbursementRate As Nullable(Of Decimal)

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Sets only the non-nullable scalars, so every nullable property starts as Nothing. The values
    ''' go through the setters and raise change notifications: with id 0 the ID setter sees no
    ''' change and reports nothing, while id 5 reports ID changing and changed.
    ''' </summary>
    Public Shared Function CreateFamilyFeeSchedule(ByVal id As Integer, ByVal effectiveDate As DateTime, ByVal familySize As Byte, ByVal familyIncome As Decimal, ByVal percentile As Decimal) As FamilyFeeSchedule
        Return New FamilyFeeSchedule() With {.ID = id, .EffectiveDate = effectiveDate, .FamilySize = familySize, .FamilyIncome = familyIncome, .Percentile = percentile}
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(ByVal value As Integer)
            ' Only the key setter skips unchanged values, so writing the same key again never
            ' enters the change-reporting path, which for a key of a tracked entity is rejected.
            If _ID <> value Then
                ReportPropertyChanging("ID")
                ' For a non-nullable value type SetValidValue hands the value back as it is.
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property EffectiveDate() As DateTime
        Get
            Return _EffectiveDate
        End Get
        Set(ByVal value As DateTime)
            ' Unlike ID, this setter reports even when the value is unchanged, so assigning the
            ' same date still raises both notifications.
            ReportPropertyChanging("EffectiveDate")
            _EffectiveDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EffectiveDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property FamilySize() As Byte
        Get
            Return _FamilySize
        End Get
        Set(ByVal value As Byte)
            ' The Changing call must come before the field write and the Changed call after it,
            ' with the same name, or the tracker cannot pair the old and new values.
            ReportPropertyChanging("FamilySize")
            _FamilySize = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilySize")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property FamilyIncome() As Decimal
        Get
            Return _FamilyIncome
        End Get
        Set(ByVal value As Decimal)
            ' The string passed must be the exact mapped property name; a different name would be
            ' reported against the wrong property or rejected.
            ReportPropertyChanging("FamilyIncome")
            _FamilyIncome = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyIncome")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property HourlyFee() As Nullable(Of Decimal)
        Get
            Return _HourlyFee
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ' Nothing passes through the nullable SetValidValue overload, so HourlyFee can be
            ' cleared.
            ReportPropertyChanging("HourlyFee")
            _HourlyFee = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("HourlyFee")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Percentile() As Decimal
        Get
            Return _Percentile
        End Get
        Set(ByVal value As Decimal)
            ' Non-nullable, so Percentile reads as 0 until set.
            ReportPropertyChanging("Percentile")
            _Percentile = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Percentile")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Rank() As Nullable(Of Integer)
        Get
            Return _Rank
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("Rank")
            _Rank = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Rank")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FamilyFeeDescriptionID() As Nullable(Of Integer)
        Get
            Return _FamilyFeeDescriptionID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("FamilyFeeDescriptionID")
            _FamilyFeeDescriptionID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyFeeDescriptionID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property RateTypeID() As Nullable(Of Byte)
        Get
            Return _RateTypeID
        End Get
        Set(ByVal value As Nullable(Of Byte))
            ' Either Nothing or a byte in 0..255.
            ReportPropertyChanging("RateTypeID")
            _RateTypeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RateTypeID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property PTFee() As Nullable(Of Decimal)
        Get
            Return _PTFee
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ' PTFee and FTFee are independent nullables; setting one does not touch the other.
            ReportPropertyChanging("PTFee")
            _PTFee = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PTFee")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FTFee() As Nullable(Of Decimal)
        Get
            Return _FTFee
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("FTFee")
            _FTFee = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FTFee")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property PTDailyReimbursementRate() As Nullable(Of Decimal)
        Get
            Return _PTDailyReimbursementRate
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ' The daily reimbursement rates follow the same unchecked pattern, so a negative value
            ' would be stored as given.
            ReportPropertyChanging("PTDailyReimbursementRate")
            _PTDailyReimbursementRate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PTDailyReimbursementRate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FTDailyReimbursementRate() As Nullable(Of Decimal)
        Get
            Return _FTDailyReimbursementRate
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("FTDailyReimbursementRate")
            _FTDailyReimbursementRate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FTDailyReimbursementRate")
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep this navigation property out of XML and SOAP serialization,
    ''' while DataMember keeps it in data contract serialization.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tsysFamilyFee_tblFamilyFeeDescription", "tblFamilyFeeDescription")>
    Public Property FamilyFeeDescription() As FamilyFeeDescription
        Get
            ' Looks up the EntityReference by qualified relationship name and target role and
            ' returns its Value, which is Nothing when no related entity is attached.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyFeeDescription)("CAREData.FK_tsysFamilyFee_tblFamilyFeeDescription", "tblFamilyFeeDescription").Value
        End Get
        Set(ByVal value As FamilyFeeDescription)
            ' Assigning Value re-points the relationship; assigning Nothing removes it.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyFeeDescription)("CAREData.FK_tsysFamilyFee_tblFamilyFeeDescription", "tblFamilyFeeDescription").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Hidden from designer property grids; exposes the reference object itself, for example its
    ''' EntityKey.
    ''' </summary>
    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property FamilyFeeDescriptionReference() As EntityReference(Of FamilyFeeDescription)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyFeeDescription)("CAREData.FK_tsysFamilyFee_tblFamilyFeeDescription", "tblFamilyFeeDescription")
        End Get
        Set(ByVal value As EntityReference(Of FamilyFeeDescription))
            ' A Nothing value is ignored, so this setter cannot detach the reference. A supplied
            ' reference is bound to this entity's relationship under the same names, which is how
            ' a deserialized reference is reattached.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyFeeDescription)("CAREData.FK_tsysFamilyFee_tblFamilyFeeDescription", "tblFamilyFeeDescription", value)
            End If
        End Set
    End Property

End Class
