' Defines an Entity Framework ObjectContext entity in the CAREData conceptual model. It holds one
' record keyed by FamilyNOAID, with three non-nullable boolean flags, an optional effective date,
' several nullable free-text request and contact fields, and a single navigation to a parent
' FamilyNOA. Every property setter runs ReportPropertyChanging, then
' StructuralObject.SetValidValue, then ReportPropertyChanged, so the change tracker and any
' PropertyChanged listeners see each write. The parent link is resolved through the
' RelationshipManager using the association and role strings in the attributes. The shared factory
' fills only the non-nullable columns.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


''' <summary>
''' IsReference:=true makes the DataContractSerializer write shared objects once and refer back to
''' them. A graph holding this entity and its parent through the navigation members can then
''' serialize without duplicating the same instance.
''' </summary>
<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyNOA_DALLAFEN_Default_ST110"),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class FamilyNOA_DALLAFEN_Default_ST110
    Inherits EntityObject
    
    ''' <summary>
    ''' Marked as the entity key, so this value becomes part of the EntityKey that identifies a
    ''' tracked instance.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FamilyNOAID() As Integer
        Get
            Return Me._FamilyNOAID
        End Get
        Set
            ' Only the key setter compares before notifying. Assigning the value it already holds
            ' skips both notifications, so writing the same ID again is not reported as a key
            ' modification to the change tracker.
            If (Me._FamilyNOAID <> value) Then
                Me.ReportPropertyChanging("FamilyNOAID")
                Me._FamilyNOAID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("FamilyNOAID")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Defaults to 0, so a factory call with familyNOAID 0 leaves the field untouched and raises no
    ''' notification at all.
    ''' </summary>
    Private _FamilyNOAID As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property EnclosedCalWORKsAgreement() As Boolean
        Get
            Return Me._EnclosedCalWORKsAgreement
        End Get
        Set
            ' Non-key setters notify on every write, even when the new value equals the old one.
            ' Re-assigning an identical flag still passes through the tracker's changing/changed
            ' pair.
            Me.ReportPropertyChanging("EnclosedCalWORKsAgreement")
            Me._EnclosedCalWORKsAgreement = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EnclosedCalWORKsAgreement")
        End Set
    End Property
    Private _EnclosedCalWORKsAgreement As Boolean
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property EffectiveDate() As Global.System.Nullable(Of Date)
        Get
            Return Me._EffectiveDate
        End Get
        Set
            ' Nothing is a valid value here; the Nullable(Of Date) overload of SetValidValue
            ' passes it through unchanged.
            Me.ReportPropertyChanging("EffectiveDate")
            Me._EffectiveDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EffectiveDate")
        End Set
    End Property
    Private _EffectiveDate As Global.System.Nullable(Of Date)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property RequestReffered() As Boolean
        Get
            Return Me._RequestReffered
        End Get
        Set
            Me.ReportPropertyChanging("RequestReffered")
            Me._RequestReffered = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RequestReffered")
        End Set
    End Property
    Private _RequestReffered As Boolean
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RequestRefferedDescription() As String
        Get
            Return Me._RequestRefferedDescription
        End Get
        Set
            Me.ReportPropertyChanging("RequestRefferedDescription")
            ' The second argument True declares the column nullable, so SetValidValue stores
            ' Nothing instead of raising a constraint error. The same argument is used by every
            ' string setter in this class.
            Me._RequestRefferedDescription = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("RequestRefferedDescription")
        End Set
    End Property
    Private _RequestRefferedDescription As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RequestHandlerName() As String
        Get
            Return Me._RequestHandlerName
        End Get
        Set
            Me.ReportPropertyChanging("RequestHandlerName")
            Me._RequestHandlerName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("RequestHandlerName")
        End Set
    End Property
    Private _RequestHandlerName As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AgreementRecievedFrom() As String
        Get
            Return Me._AgreementRecievedFrom
        End Get
        Set
            Me.ReportPropertyChanging("AgreementRecievedFrom")
            Me._AgreementRecievedFrom = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AgreementRecievedFrom")
        End Set
    End Property
    Private _AgreementRecievedFrom As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RequestRefferedContactName() As String
        Get
            Return Me._RequestRefferedContactName
        End Get
        Set
            Me.ReportPropertyChanging("RequestRefferedContactName")
            Me._RequestRefferedContactName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("RequestRefferedContactName")
        End Set
    End Property
    Private _RequestRefferedContactName As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RequestRefferedPhoneNumber() As String
        Get
            Return Me._RequestRefferedPhoneNumber
        End Get
        Set
            Me.ReportPropertyChanging("RequestRefferedPhoneNumber")
            Me._RequestRefferedPhoneNumber = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("RequestRefferedPhoneNumber")
        End Set
    End Property
    Private _RequestRefferedPhoneNumber As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property RequestAdditionInformation() As Boolean
        Get
            Return Me._RequestAdditionInformation
        End Get
        Set
            Me.ReportPropertyChanging("RequestAdditionInformation")
            Me._RequestAdditionInformation = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RequestAdditionInformation")
        End Set
    End Property
    Private _RequestAdditionInformation As Boolean
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AdditionInformationFrom() As String
        Get
            Return Me._AdditionInformationFrom
        End Get
        Set
            Me.ReportPropertyChanging("AdditionInformationFrom")
            Me._AdditionInformationFrom = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AdditionInformationFrom")
        End Set
    End Property
    Private _AdditionInformationFrom As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property AdditionInformationDescription() As String
        Get
            Return Me._AdditionInformationDescription
        End Get
        Set
            Me.ReportPropertyChanging("AdditionInformationDescription")
            Me._AdditionInformationDescription = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AdditionInformationDescription")
        End Set
    End Property
    Private _AdditionInformationDescription As String
    
    ''' <summary>
    ''' The parent navigation. Here the property is named tlnkFamilyNOA and the role is
    ''' "FamilyNOA", the reverse of the pairing in the ELRATIA_ST115 entity, so the strings must be
    ''' copied per class.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOA_DALLAFEN_Default_ST110_tlnkFamilyNOA", "FamilyNOA")>  _
    Public Property tlnkFamilyNOA() As FamilyNOA
        Get
            ' Returns whatever the reference currently holds. That is Nothing when no parent is
            ' attached or when it has not been loaded yet, so a freshly queried entity may need
            ' tlnkFamilyNOAReference.Load before this is read.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_DALLAFEN_Default_ST110_tlnkFamilyNOA", "FamilyNOA").Value
        End Get
        Set
            ' Assigning through Value replaces the related parent, or clears it with Nothing,
            ' inside the relationship manager rather than in any field of this class.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_DALLAFEN_Default_ST110_tlnkFamilyNOA", "FamilyNOA").Value = value
        End Set
    End Property
    
    ''' <summary>
    ''' Hidden from property grids. It exposes the EntityReference itself, so callers can call Load,
    ''' check IsLoaded or read the parent's EntityKey without going through Value.
    ''' </summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property tlnkFamilyNOAReference() As EntityReference(Of FamilyNOA)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_DALLAFEN_Default_ST110_tlnkFamilyNOA", "FamilyNOA")
        End Get
        Set
            ' Only a non-null reference is passed to InitializeRelatedReference, which connects a
            ' deserialized EntityReference to this entity's relationship manager. Assigning
            ' Nothing is silently ignored and does not clear the link.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_DALLAFEN_Default_ST110_tlnkFamilyNOA", "FamilyNOA", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Sets exactly the four non-nullable scalar columns, in declaration order. The nullable date
    ''' and strings stay Nothing and no parent is linked. For example, (42, True, False, False)
    ''' yields FamilyNOAID 42, EnclosedCalWORKsAgreement True, RequestReffered and
    ''' RequestAdditionInformation False, and EffectiveDate Nothing. The instance is not attached to
    ''' any context when returned.
    ''' </summary>
    Public Shared Function CreateFamilyNOA_DALLAFEN_Default_ST110(ByVal familyNOAID As Integer, ByVal enclosedCalWORKsAgreement As Boolean, ByVal requestReffered As Boolean, ByVal requestAdditionInformation As Boolean) As FamilyNOA_DALLAFEN_Default_ST110
        Dim newEntity As FamilyNOA_DALLAFEN_Default_ST110 = New FamilyNOA_DALLAFEN_Default_ST110()
        newEntity.FamilyNOAID = familyNOAID
        newEntity.EnclosedCalWORKsAgreement = enclosedCalWORKsAgreement
        newEntity.RequestReffered = requestReffered
        newEntity.RequestAdditionInformation = requestAdditionInformation
        Return newEntity
    End Function
End Class
