' Holds one rate row as an Entity Framework entity, with a required effective date and age range
' plus optional full-time, part-time and fee amounts and an optional rate type. Each scalar setter
' brackets the store with ReportPropertyChanging and ReportPropertyChanged so the owning object
' context sees the edit, and passes the value through StructuralObject.SetValidValue. The two
' relationships, to a rate book detail and to a rate type, are not held in fields: every
' navigation getter and setter looks them up in the RelationshipManager by relationship and role
' name. The shared factory fills only the non-nullable columns.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml.Serialization
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses


''' <summary>
''' IsReference:=true makes the data contract serializer keep object identity, so a graph that
''' reaches this rate twice, or loops back through RateBookDetail, is written once rather than
''' repeated.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="RateBookDetailRate"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class RateBookDetailRate
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new RateBookDetailRate object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="rateBookDetailID">Initial value of the RateBookDetailID property.</param>
    '''<param name="effectiveDate">Initial value of the EffectiveDate property.</param>
    '''<param name="startAge">Initial value of the StartAge property.</param>
    '''<param name="stopAge">Initial value of the StopAge property.</param>
    Public Shared Function CreateRateBookDetailRate(id As Int32, rateBookDetailID As Int32, effectiveDate As Date, startAge As Decimal, stopAge As Decimal) As RateBookDetailRate
        ' The nullable columns are not set here and stay Nothing, so CreateRateBookDetailRate(5,
        ' 12, someDate, 0D, 2.5D) yields StartAge 0, StopAge 2.5, and RateTypeID, FullTimeRate,
        ' PartTimeRate and FullFeeRate all Nothing.
        Dim newRate As RateBookDetailRate = New RateBookDetailRate
        newRate.ID = id
        newRate.RateBookDetailID = rateBookDetailID
        newRate.EffectiveDate = effectiveDate
        newRate.StartAge = startAge
        newRate.StopAge = stopAge
        Return newRate
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
    ''' <summary>
    ''' ID is the entity key, the only property marked EntityKeyProperty:=true.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ID() As Int32
        Get
            Return Me._ID
        End Get
        Set
            ' Unlike every other setter in this class, ID raises the change notifications only
            ' when the value actually differs, so assigning the same key is a no-op.
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    ''' <summary>
    ''' A new instance starts with 0 here until the factory or a materializer assigns it.
    ''' </summary>
    Private _ID As Int32
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property RateBookDetailID() As Int32
        Get
            Return Me._RateBookDetailID
        End Get
        Set
            ' These notifications fire even when the value is unchanged, so any assignment counts
            ' as a property change for tracking.
            Me.ReportPropertyChanging("RateBookDetailID")
            Me._RateBookDetailID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RateBookDetailID")
        End Set
    End Property
    Private _RateBookDetailID As Int32
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property EffectiveDate() As Date
        Get
            Return Me._EffectiveDate
        End Get
        Set
            Me.ReportPropertyChanging("EffectiveDate")
            Me._EffectiveDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EffectiveDate")
        End Set
    End Property
    ''' <summary>
    ''' A plain Date defaults to Date.MinValue, so an instance built with New rather than the
    ''' factory carries that date until one is assigned.
    ''' </summary>
    Private _EffectiveDate As Date
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property StartAge() As Decimal
        Get
            Return Me._StartAge
        End Get
        Set
            Me.ReportPropertyChanging("StartAge")
            Me._StartAge = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StartAge")
        End Set
    End Property
    Private _StartAge As Decimal
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property StopAge() As Decimal
        Get
            Return Me._StopAge
        End Get
        Set
            Me.ReportPropertyChanging("StopAge")
            Me._StopAge = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StopAge")
        End Set
    End Property
    Private _StopAge As Decimal
    
    ''' <summary>
    ''' RateTypeID is nullable, matching the RateType navigation, which may therefore resolve to no
    ''' entity.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RateTypeID() As Global.System.Nullable(Of Int32)
        Get
            Return Me._RateTypeID
        End Get
        Set
            Me.ReportPropertyChanging("RateTypeID")
            Me._RateTypeID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RateTypeID")
        End Set
    End Property
    ''' <summary>
    ''' The four Nullable fields below start as Nothing, and that is the state the factory leaves
    ''' them in.
    ''' </summary>
    Private _RateTypeID As Global.System.Nullable(Of Int32)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FullTimeRate() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._FullTimeRate
        End Get
        Set
            Me.ReportPropertyChanging("FullTimeRate")
            Me._FullTimeRate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FullTimeRate")
        End Set
    End Property
    Private _FullTimeRate As Global.System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PartTimeRate() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._PartTimeRate
        End Get
        Set
            Me.ReportPropertyChanging("PartTimeRate")
            Me._PartTimeRate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PartTimeRate")
        End Set
    End Property
    Private _PartTimeRate As Global.System.Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FullFeeRate() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._FullFeeRate
        End Get
        Set
            Me.ReportPropertyChanging("FullFeeRate")
            Me._FullFeeRate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FullFeeRate")
        End Set
    End Property
    Private _FullFeeRate As Global.System.Nullable(Of Decimal)
    
    #End Region
    
    #Region "Navigation Properties"
    
    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep the XML and SOAP serializers from following this link into the
    ''' parent object, while DataMember still lets the data contract serializer include it.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblRateBookDetailRate_tblRateBookDetail", "tblRateBookDetail")>  _
    Public Property RateBookDetail() As RateBookDetail
        Get
            ' Value is the related entity the manager currently holds, which is Nothing when none
            ' is loaded or attached, so callers must not assume a parent object exists.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateBookDetail)("CAREData.FK_tblRateBookDetailRate_tblRateBookDetail", "tblRateBookDetail").Value
        End Get
        Set
            ' Assigning here changes the relationship through the manager rather than a field, so
            ' the context records the new relationship.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateBookDetail)("CAREData.FK_tblRateBookDetailRate_tblRateBookDetail", "tblRateBookDetail").Value = value
        End Set
    End Property
    
    ''' <summary>
    ''' The reference object exposes load state and explicit loading for the parent; it is hidden
    ''' from property grids by Browsable(false).
    ''' </summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property RateBookDetailReference() As EntityReference(Of RateBookDetail)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateBookDetail)("CAREData.FK_tblRateBookDetailRate_tblRateBookDetail", "tblRateBookDetail")
        End Get
        Set
            ' A Nothing value is ignored, so a deserializer passing an empty reference leaves the
            ' existing relationship untouched instead of clearing it.
            If (Not (value) Is Nothing) Then
                ' InitializeRelatedReference attaches a reference object built elsewhere,
                ' typically during deserialization, under the same relationship and role names the
                ' getter uses; the names must match exactly or the two sides track different
                ' relationships.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of RateBookDetail)("CAREData.FK_tblRateBookDetailRate_tblRateBookDetail", "tblRateBookDetail", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblRateBookDetailRate_tlkpRateType", "RateType")>  _
    Public Property RateType() As RateType
        Get
            ' The lookup uses the rate type relationship name and role, mirroring the
            ' RateBookDetail pattern, and returns Nothing when no rate type is related.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateType)("CAREData.FK_tblRateBookDetailRate_tlkpRateType", "RateType").Value
        End Get
        Set
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateType)("CAREData.FK_tblRateBookDetailRate_tlkpRateType", "RateType").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property RateTypeReference() As EntityReference(Of RateType)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateType)("CAREData.FK_tblRateBookDetailRate_tlkpRateType", "RateType")
        End Get
        Set
            ' As with RateBookDetailReference, Nothing is skipped, so this setter can only install
            ' a reference and never remove one.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of RateType)("CAREData.FK_tblRateBookDetailRate_tlkpRateType", "RateType", value)
            End If
        End Set
    End Property
    
    #End Region
    
End Class
