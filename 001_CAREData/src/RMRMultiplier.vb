' Defines an Entity Framework entity for one multiplier row tied to an RMRDescription, with an
' effective date, a decimal multiplier, exemption flags, an optional code and four optional
' evening/weekend values. Every scalar setter wraps the store in ReportPropertyChanging and
' ReportPropertyChanged so the inherited EntityObject change tracking sees each write.
' StructuralObject.SetValidValue checks each value against its nullability. The navigation
' properties reach the related RMRDescription through the relationship manager, and all three
' relationship calls use the same association name.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' The namespace and name in EdmEntityTypeAttribute must match the conceptual model for the context
''' to map this class. IsReference:=True makes DataContract serialization keep object identity, so a
''' description and its multipliers can refer to each other.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="RMRMultiplier")>
<Serializable()>
<DataContractAttribute(IsReference:=True)>
Public Class RMRMultiplier
    Inherits EntityObject
    ''' <summary>
    ''' Sets only the columns declared non-nullable, so Code and the four evening/weekend values
    ''' stay Nothing until assigned. Each assignment goes through the property setter, so change
    ''' notifications fire even on this new instance.
    ''' </summary>
    Public Shared Function CreateRMRMultiplier(id As Integer, rMRDescriptionID As Integer, effectiveDate As Date, multiplier As Decimal, appliesToExempt As Boolean, appliesToNonExempt As Boolean) As RMRMultiplier
        Dim rMRMultiplier As New RMRMultiplier
        rMRMultiplier.ID = id
        rMRMultiplier.RMRDescriptionID = rMRDescriptionID
        rMRMultiplier.EffectiveDate = effectiveDate
        rMRMultiplier.Multiplier = multiplier
        rMRMultiplier.AppliesToExempt = appliesToExempt
        rMRMultiplier.AppliesToNonExempt = appliesToNonExempt
        Return rMRMultiplier
    End Function
    ''' <summary>
    ''' ID is the entity key, and Entity Framework rejects a changed key on an entity it already
    ''' tracks, so set it before attaching.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID() As Int32
        Get
            Return _ID
        End Get
        Set
            ' Only this setter compares first, so assigning an equal key reports nothing. The
            ' other setters report a change on every assignment, even of an equal value.
            If (_ID <> Value) Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(Value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Int32
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property RMRDescriptionID() As Int32
        Get
            Return _RMRDescriptionID
        End Get
        Set
            ' Holds the related description's ID as a plain number. The navigation properties
            ' below reach the description through the relationship manager rather than through
            ' this field.
            ReportPropertyChanging("RMRDescriptionID")
            _RMRDescriptionID = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("RMRDescriptionID")
        End Set
    End Property
    Private _RMRDescriptionID As Int32
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property EffectiveDate() As Date
        Get
            Return _EffectiveDate
        End Get
        Set
            ReportPropertyChanging("EffectiveDate")
            _EffectiveDate = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("EffectiveDate")
        End Set
    End Property
    Private _EffectiveDate As Date
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Multiplier() As Decimal
        Get
            Return _Multiplier
        End Get
        Set
            ReportPropertyChanging("Multiplier")
            _Multiplier = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("Multiplier")
        End Set
    End Property
    Private _Multiplier As Decimal
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Code() As String
        Get
            Return _Code
        End Get
        Set
            ReportPropertyChanging("Code")
            ' The True argument declares the column nullable, so Nothing is stored. With False,
            ' SetValidValue would throw a ConstraintException on Nothing.
            _Code = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("Code")
        End Set
    End Property
    Private _Code As String
    ''' <summary>
    ''' Each relation and its percent are separate Nullable values, so either half of a pair may be
    ''' absent on its own. Nothing here checks that a relation comes with its percent.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property EveningWeekendFromRelation() As Nullable(Of Byte)
        Get
            Return _EveningWeekendFromRelation
        End Get
        Set
            ReportPropertyChanging("EveningWeekendFromRelation")
            _EveningWeekendFromRelation = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("EveningWeekendFromRelation")
        End Set
    End Property
    Private _EveningWeekendFromRelation As Nullable(Of Byte)
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property EveningWeekendFromPercent() As Nullable(Of Decimal)
        Get
            Return _EveningWeekendFromPercent
        End Get
        Set
            ReportPropertyChanging("EveningWeekendFromPercent")
            _EveningWeekendFromPercent = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("EveningWeekendFromPercent")
        End Set
    End Property
    Private _EveningWeekendFromPercent As Nullable(Of Decimal)
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property EveningWeekendToRelation() As Nullable(Of Byte)
        Get
            Return _EveningWeekendToRelation
        End Get
        Set
            ReportPropertyChanging("EveningWeekendToRelation")
            _EveningWeekendToRelation = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("EveningWeekendToRelation")
        End Set
    End Property
    Private _EveningWeekendToRelation As Nullable(Of Byte)
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property EveningWeekendToPercent() As Nullable(Of Decimal)
        Get
            Return _EveningWeekendToPercent
        End Get
        Set
            ReportPropertyChanging("EveningWeekendToPercent")
            _EveningWeekendToPercent = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("EveningWeekendToPercent")
        End Set
    End Property
    Private _EveningWeekendToPercent As Nullable(Of Decimal)
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property AppliesToExempt() As Boolean
        Get
            Return _AppliesToExempt
        End Get
        Set
            ReportPropertyChanging("AppliesToExempt")
            _AppliesToExempt = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("AppliesToExempt")
        End Set
    End Property
    Private _AppliesToExempt As Boolean
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property AppliesToNonExempt() As Boolean
        Get
            Return _AppliesToNonExempt
        End Get
        Set
            ReportPropertyChanging("AppliesToNonExempt")
            _AppliesToNonExempt = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("AppliesToNonExempt")
        End Set
    End Property
    Private _AppliesToNonExempt As Boolean

    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep the related description out of XML and SOAP output. DataMember
    ''' still includes it under DataContract serialization, where IsReference on the class handles
    ''' the back-reference.
    ''' </summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpRMRMultiplier_tlkpRMRDescription", "RMRDescription")>
    Public Property RMRDescription() As RMRDescription
        Get
            ' Value is Nothing when the reference holds no related description.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RMRDescription)("CAREData.FK_tlkpRMRMultiplier_tlkpRMRDescription", "RMRDescription").Value
        End Get
        Set
            ' Assigning Value changes the relationship itself, and assigning Nothing clears it.
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RMRDescription)("CAREData.FK_tlkpRMRMultiplier_tlkpRMRDescription", "RMRDescription").Value = Value
        End Set
    End Property
    ''' <summary>
    ''' Exposes the EntityReference itself for explicit loading and for serializers. Browsable False
    ''' hides it from designers and property grids.
    ''' </summary>
    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property RMRDescriptionReference() As EntityReference(Of RMRDescription)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RMRDescription)("CAREData.FK_tlkpRMRMultiplier_tlkpRMRDescription", "RMRDescription")
        End Get
        Set
            ' A Nothing value is ignored, which keeps the existing reference. A non-null
            ' reference, such as one rebuilt by deserialization, is wired into this entity's
            ' relationship manager under the same association.
            If (Not (Value) Is Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of RMRDescription)("CAREData.FK_tlkpRMRMultiplier_tlkpRMRDescription", "RMRDescription", Value)
            End If
        End Set
    End Property
End Class
