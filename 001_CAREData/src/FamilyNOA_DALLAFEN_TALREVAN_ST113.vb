Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

' The class representing the FamilyNOA_DALLAFEN_TALREVAN_ST113 entity type.
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyNOA_DALLAFEN_TALREVAN_ST113")>
<Serializable()>
<DataContractAttribute(IsReference:=True)>
Public Class FamilyNOA_DALLAFEN_TALREVAN_ST113
    Inherits EntityObject
    '''<summary>
    ''' Create a new FamilyNOA_DALLAFEN_TALREVAN_ST113 object.
    '''</summary>
    '''<param name="familyNOAID">Initial value of the FamilyNOAID property.</param>
    '''<param name="WelfareToWorkSanctioned">Initial value of the WelfareToWorkSanctioned property.</param>
    '''<param name="WelfareToWorkNonCompliance">Initial value of the WelfareToWorkNonCompliance property.</param>
    '''<param name="CalWORKsEnded">Initial value of the CalWORKsEnded property.</param>
    '''<param name="Moved">Initial value of the Moved property.</param>
    '''<param name="StopPayment">Initial value of the StopPayment property.</param>
    '''<param name="overAgeLimit">Initial value of the OverAgeLimit property.</param>
    '''<param name="RequestAnotherAgency">Initial value of the RequestAnotherAgency property.</param>
    '''<param name="NoInformation">Initial value of the NoInformation property.</param>
    '''<param name="Other">Initial value of the Other property.</param>
    Public Shared Function CreateFamilyNOA_DALLAFEN_TALREVAN_ST113(ByVal familyNOAID As Integer, ByVal welfareToWorkSanctioned As Boolean, ByVal welfareToWorkNonCompliance As Boolean, ByVal calWORKsEnded As Boolean, ByVal moved As Boolean, ByVal stopPayment As Boolean, ByVal overAgeLimit As Boolean, ByVal requestAnotherAgency As Boolean, ByVal noInformation As Boolean, ByVal other As Boolean) As FamilyNOA_DALLAFEN_TALREVAN_ST113
        ' Only the key and the non-nullable flags are parameters. EffectiveDate, County, the
        ' over-age fields, the forwarding fields and both descriptions stay Nothing until set. The
        ' object is returned detached, so nothing is saved until it is added to a context.
        Dim newEntity As New FamilyNOA_DALLAFEN_TALREVAN_ST113()
        ' FamilyNOAID is the entire entity key, so there is at most one ST113 row per notice ID.
        ' Assignment goes through the property setter, so the same checks and change events apply
        ' as for any later change.
        newEntity.FamilyNOAID = familyNOAID
        newEntity.WelfareToWorkSanctioned = welfareToWorkSanctioned
        newEntity.WelfareToWorkNonCompliance = welfareToWorkNonCompliance
        newEntity.CalWORKsEnded = calWORKsEnded
        newEntity.Moved = moved
        newEntity.StopPayment = stopPayment
        newEntity.OverAgeLimit = overAgeLimit
        newEntity.RequestAnotherAgency = requestAnotherAgency
        newEntity.NoInformation = noInformation
        newEntity.Other = other
        Return newEntity
    End Function

    '''<summary>
    ''' There are no comments for Property FamilyNOAID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property FamilyNOAID As Integer
        Get
            Return _FamilyNOAID
        End Get
        Set(ByVal value As Integer)
            ' This guard makes reassigning the current key a no-op. For a tracked entity, Entity
            ' Framework rejects changes to key properties, so only a real change reaches
            ' ReportPropertyChanging.
            If _FamilyNOAID <> value Then
                ' The string must match the model's property name exactly. Renaming the property
                ' without changing this string breaks change tracking for it.
                ReportPropertyChanging("FamilyNOAID")
                ' This is a plain integer with no range check. Zero and negative IDs are stored as
                ' given.
                _FamilyNOAID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("FamilyNOAID")
            End If
        End Set
    End Property
    Private _FamilyNOAID As Integer

    '''<summary>
    ''' There are no comments for Property EffectiveDate in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property EffectiveDate As Nullable(Of Date)
        Get
            Return _EffectiveDate
        End Get
        Set(ByVal value As Nullable(Of Date))
            ' Unlike the key, this setter has no equality check. Every assignment raises both
            ' change events, even when the value does not change.
            ReportPropertyChanging("EffectiveDate")
            ' Nothing is accepted and means no effective date. No check relates it to
            ' ForwardedDate.
            _EffectiveDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EffectiveDate")
        End Set
    End Property
    Private _EffectiveDate As Nullable(Of Date)

    '''<summary>
    ''' There are no comments for Property WelfareToWorkSanctioned in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property WelfareToWorkSanctioned As Boolean
        Get
            Return _WelfareToWorkSanctioned
        End Get
        Set(ByVal value As Boolean)
            ' Changing must be reported before the field is written so the tracker can record the
            ' original value. Reversing the two calls loses that original.
            ReportPropertyChanging("WelfareToWorkSanctioned")
            _WelfareToWorkSanctioned = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("WelfareToWorkSanctioned")
        End Set
    End Property
    Private _WelfareToWorkSanctioned As Boolean

    '''<summary>
    ''' There are no comments for Property WelfareToWorkNonCompliance in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property WelfareToWorkNonCompliance As Boolean
        Get
            Return _WelfareToWorkNonCompliance
        End Get
        Set(ByVal value As Boolean)
            ' This flag and WelfareToWorkSanctioned are independent. Nothing here stops both being
            ' True at once.
            ReportPropertyChanging("WelfareToWorkNonCompliance")
            _WelfareToWorkNonCompliance = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("WelfareToWorkNonCompliance")
        End Set
    End Property
    Private _WelfareToWorkNonCompliance As Boolean

    '''<summary>
    ''' There are no comments for Property CalWORKsEnded in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property CalWORKsEnded As Boolean
        Get
            Return _CalWORKsEnded
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("CalWORKsEnded")
            _CalWORKsEnded = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CalWORKsEnded")
        End Set
    End Property
    Private _CalWORKsEnded As Boolean

    '''<summary>
    ''' There are no comments for Property Moved in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Moved As Boolean
        Get
            Return _Moved
        End Get
        Set(ByVal value As Boolean)
            ' Moved has no county check. County may stay Nothing while Moved is True, and the
            ' reverse is also allowed.
            ReportPropertyChanging("Moved")
            _Moved = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Moved")
        End Set
    End Property
    Private _Moved As Boolean

    '''<summary>
    ''' There are no comments for Property County in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property County As String
        Get
            Return _County
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("County")
            ' Passing True lets Nothing through. With False, SetValidValue would throw on Nothing.
            ' No length limit is enforced here, so an overlong value fails only when saved.
            _County = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("County")
        End Set
    End Property
    Private _County As String

    '''<summary>
    ''' There are no comments for Property StopPayment in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property StopPayment As Boolean
        Get
            Return _StopPayment
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("StopPayment")
            _StopPayment = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StopPayment")
        End Set
    End Property
    Private _StopPayment As Boolean

    '''<summary>
    ''' There are no comments for Property OverAgeLimit in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property OverAgeLimit As Boolean
        Get
            Return _OverAgeLimit
        End Get
        Set(ByVal value As Boolean)
            ' No age value is required when this flag is True. OverAgeLimitChildName and
            ' OverAgeLimitChildAge are set separately.
            ReportPropertyChanging("OverAgeLimit")
            _OverAgeLimit = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("OverAgeLimit")
        End Set
    End Property
    Private _OverAgeLimit As Boolean

    '''<summary>
    ''' There are no comments for Property OverAgeLimitChildName in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property OverAgeLimitChildName As String
        Get
            Return _OverAgeLimitChildName
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("OverAgeLimitChildName")
            ' This is free text not linked to any child record, and it is kept even if
            ' OverAgeLimit is False.
            _OverAgeLimitChildName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("OverAgeLimitChildName")
        End Set
    End Property
    Private _OverAgeLimitChildName As String

    '''<summary>
    ''' There are no comments for Property OverAgeLimitChildAge in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property OverAgeLimitChildAge As Nullable(Of Decimal)
        Get
            Return _OverAgeLimitChildAge
        End Get
        Set(ByVal value As Nullable(Of Decimal))
            ReportPropertyChanging("OverAgeLimitChildAge")
            ' This is a Decimal, so fractional ages such as 12.5 are kept as given. There is no
            ' range check, so zero and negative values pass.
            _OverAgeLimitChildAge = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("OverAgeLimitChildAge")
        End Set
    End Property
    Private _OverAgeLimitChildAge As Nullable(Of Decimal)

    '''<summary>
    ''' There are no comments for Property RequestAnotherAgency in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property RequestAnotherAgency As Boolean
        Get
            Return _RequestAnotherAgency
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("RequestAnotherAgency")
            _RequestAnotherAgency = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RequestAnotherAgency")
        End Set
    End Property
    Private _RequestAnotherAgency As Boolean

    '''<summary>
    ''' There are no comments for Property ForwardedDate in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ForwardedDate As Nullable(Of Date)
        Get
            Return _ForwardedDate
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("ForwardedDate")
            ' No check orders this date against EffectiveDate, and it may be set while
            ' RequestAnotherAgency is False.
            _ForwardedDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ForwardedDate")
        End Set
    End Property
    Private _ForwardedDate As Nullable(Of Date)

    '''<summary>
    ''' There are no comments for Property ForwardedAgency in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ForwardedAgency As String
        Get
            Return _ForwardedAgency
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ForwardedAgency")
            ' This is free text naming the agency, not a reference to another entity.
            _ForwardedAgency = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ForwardedAgency")
        End Set
    End Property
    Private _ForwardedAgency As String

    '''<summary>
    ''' There are no comments for Property AgencyPhoneNumber in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property AgencyPhoneNumber As String
        Get
            Return _AgencyPhoneNumber
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("AgencyPhoneNumber")
            ' This is stored as text with no format check, so punctuation and extensions are kept
            ' exactly as typed.
            _AgencyPhoneNumber = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("AgencyPhoneNumber")
        End Set
    End Property
    Private _AgencyPhoneNumber As String

    '''<summary>
    ''' There are no comments for Property NoInformation in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property NoInformation As Boolean
        Get
            Return _NoInformation
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("NoInformation")
            ' NoInformationDescription is not required when this is True.
            _NoInformation = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("NoInformation")
        End Set
    End Property
    Private _NoInformation As Boolean

    '''<summary>
    ''' There are no comments for Property NoInformationDescription in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property NoInformationDescription As String
        Get
            Return _NoInformationDescription
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("NoInformationDescription")
            ' This may be Nothing or empty regardless of the NoInformation flag.
            _NoInformationDescription = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("NoInformationDescription")
        End Set
    End Property
    Private _NoInformationDescription As String

    '''<summary>
    ''' There are no comments for Property Other in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Other As Boolean
        Get
            Return _Other
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("Other")
            ' OtherDescription is not required when this is True, and is not cleared when it is
            ' False.
            _Other = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Other")
        End Set
    End Property
    Private _Other As Boolean

    '''<summary>
    ''' There are no comments for Property OtherDescription in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property OtherDescription As String
        Get
            Return _OtherDescription
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("OtherDescription")
            _OtherDescription = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("OtherDescription")
        End Set
    End Property
    Private _OtherDescription As String

    '''<summary>
    ''' There are no comments for FamilyNOA in the schema.
    '''</summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOA_TALREVAN_ST113_tlnkFamilyNOA", "tlnkFamilyNOA")>
    Public Property FamilyNOA As FamilyNOA
        Get
            ' Value is Nothing until the related FamilyNOA is loaded or attached. The relationship
            ' and role strings must match the model's association exactly. XmlIgnore and
            ' SoapIgnore keep those serializers from following the link back to the parent. The
            ' DataContract's IsReference setting lets DataContractSerializer handle the cycle.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST113_tlnkFamilyNOA", "tlnkFamilyNOA").Value
        End Get
        Set(value As FamilyNOA)
            ' Assigning Nothing removes the link to the notice rather than leaving the old one in
            ' place.
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST113_tlnkFamilyNOA", "tlnkFamilyNOA").Value = value
        End Set
    End Property
    ''' <summary>
    ''' This exposes the EntityReference itself, so callers can check IsLoaded or call Load when
    ''' FamilyNOA returns Nothing.
    ''' </summary>
    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property FamilyNOAReference As EntityReference(Of FamilyNOA)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST113_tlnkFamilyNOA", "tlnkFamilyNOA")
        End Get
        Set(value As EntityReference(Of FamilyNOA))
            ' Nothing is ignored and the current reference stays. InitializeRelatedReference is
            ' for attaching a reference that arrives through deserialization.
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST113_tlnkFamilyNOA", "tlnkFamilyNOA", value)
            End If
        End Set
    End Property

End Class
