' Entity Framework entity classes built on EntityObject, each mapping one record type in the
' CAREData model that hangs off a FamilyNOA entity. Every scalar setter brackets the field write
' with ReportPropertyChanging and ReportPropertyChanged, so the owning ObjectContext's change
' tracker records the edit. Each class reaches its parent FamilyNOA through the
' RelationshipManager, looking it up by relationship name and the role name "tlnkFamilyNOA". The
' Create factory of each class sets only the non-nullable properties; the optional ones stay
' Nothing until assigned.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' Keyed by its own FamilyNOAST106ID. FamilyNOAID is an ordinary non-key column, so nothing in this
''' class stops several rows from pointing at the same FamilyNOA.
''' </summary>
<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyNOA_ELRATIA_ST106_InitialApproval")>
<DataContractAttribute(IsReference:=True)>
Public Class FamilyNOA_ELRATIA_ST106_InitialApproval
    Inherits EntityObject

    Private _FamilyNOAST106ID As Integer
    Private _FamilyNOAID As Integer
    ''' <summary>
    ''' Tri-state: True, False, or Nothing when no answer was recorded, matching IsNullable:=True in
    ''' the mapping.
    ''' </summary>
    Private _LessThan30Days As Nullable(Of Boolean)

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Builds a detached instance with the two required integers set. LessThan30Days is left as
    ''' Nothing. The object stays untracked until it is added to a context.
    ''' </summary>
    Public Shared Function CreateFamilyNOA_ELRATIA_ST106_InitialApproval(familyNOAST106ID As Integer, familyNOAID As Integer) As FamilyNOA_ELRATIA_ST106_InitialApproval
        Return New FamilyNOA_ELRATIA_ST106_InitialApproval() With {.FamilyNOAST106ID = familyNOAST106ID, .FamilyNOAID = familyNOAID}
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property FamilyNOAST106ID As Integer
        Get
            Return _FamilyNOAST106ID
        End Get
        Set(value As Integer)
            ' The equality check means re-assigning the current key value raises no change events.
            ' Once a context tracks the entity, an actual key change is rejected by the change
            ' tracker.
            If _FamilyNOAST106ID <> value Then
                ReportPropertyChanging("FamilyNOAST106ID")
                _FamilyNOAST106ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("FamilyNOAST106ID")
            End If
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property FamilyNOAID As Integer
        Get
            Return _FamilyNOAID
        End Get
        Set(value As Integer)
            ' Non-key setters have no equality check, so assigning the same value still raises
            ' both events.
            ReportPropertyChanging("FamilyNOAID")
            _FamilyNOAID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyNOAID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property LessThan30Days As Nullable(Of Boolean)
        Get
            Return _LessThan30Days
        End Get
        Set(value As Nullable(Of Boolean))
            ReportPropertyChanging("LessThan30Days")
            _LessThan30Days = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("LessThan30Days")
        End Set
    End Property

    ''' <summary>
    ''' The parent entity is left out of XML and SOAP output. It is still a DataMember, and
    ''' IsReference:=True on the contract lets the DataContract serializer write shared or cyclic
    ''' references once instead of recursing.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOA_ELRATIA_ST106_InitialApproval_tlnkFamilyNOA", "tlnkFamilyNOA")>
    Public Property tlnkFamilyNOA As FamilyNOA
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_ELRATIA_ST106_InitialApproval_tlnkFamilyNOA", "tlnkFamilyNOA").Value
        End Get
        Set(value As FamilyNOA)
            ' Assigning Nothing clears the relationship in the context's state. Assigning an
            ' entity from the same context links the two.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_ELRATIA_ST106_InitialApproval_tlnkFamilyNOA", "tlnkFamilyNOA").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property tlnkFamilyNOAReference As EntityReference(Of FamilyNOA)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_ELRATIA_ST106_InitialApproval_tlnkFamilyNOA", "tlnkFamilyNOA")
        End Get
        Set(value As EntityReference(Of FamilyNOA))
            ' A Nothing value is ignored, so the existing reference stays in place. A non-null
            ' EntityReference, for example one produced during deserialization, is attached to
            ' this entity under the same relationship and role names the getter uses.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_ELRATIA_ST106_InitialApproval_tlnkFamilyNOA", "tlnkFamilyNOA", value)
            End If
        End Set
    End Property
End Class

''' <summary>
''' Keyed by ID, with FamilyNOAID as a separate column. Providername and DueDate are required, and
''' the other three values may be null.
''' </summary>
<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyNOA_DALLAFEN_TALREVAN_ST109")>
<DataContractAttribute(IsReference:=True)>
Public Class FamilyNOA_DALLAFEN_TALREVAN_ST109
    Inherits EntityObject

    Private _ID As Integer
    Private _FamilyNOAID As Integer
    Private _Providername As String
    ''' <summary>
    ''' DateTime is a value type, so an instance made with New() rather than the factory holds
    ''' DateTime.MinValue here until DueDate is assigned.
    ''' </summary>
    Private _DueDate As DateTime
    Private _Contactname As String
    Private _Phonenumber As String
    Private _VacancyDate As Nullable(Of DateTime)

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Takes every non-nullable value. Passing Nothing for providername throws through the
    ''' Providername setter before the object is returned.
    ''' </summary>
    Public Shared Function CreateFamilyNOA_DALLAFEN_TALREVAN_ST109(id As Integer, familyNOAID As Integer, providername As String, dueDate As DateTime) As FamilyNOA_DALLAFEN_TALREVAN_ST109
        Return New FamilyNOA_DALLAFEN_TALREVAN_ST109() With {.ID = id, .FamilyNOAID = familyNOAID, .Providername = providername, .DueDate = dueDate}
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            If _ID <> value Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property FamilyNOAID As Integer
        Get
            Return _FamilyNOAID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("FamilyNOAID")
            _FamilyNOAID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyNOAID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Providername As String
        Get
            Return _Providername
        End Get
        Set(value As String)
            ReportPropertyChanging("Providername")
            ' The False argument marks the string as non-nullable, so assigning Nothing raises a
            ' constraint exception and leaves the field unchanged.
            _Providername = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Providername")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property DueDate As DateTime
        Get
            Return _DueDate
        End Get
        Set(value As DateTime)
            ReportPropertyChanging("DueDate")
            _DueDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DueDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Contactname As String
        Get
            Return _Contactname
        End Get
        Set(value As String)
            ReportPropertyChanging("Contactname")
            ' True permits Nothing. Contactname and Phonenumber can therefore be cleared, while
            ' Providername cannot.
            _Contactname = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Contactname")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Phonenumber As String
        Get
            Return _Phonenumber
        End Get
        Set(value As String)
            ReportPropertyChanging("Phonenumber")
            _Phonenumber = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Phonenumber")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property VacancyDate As Nullable(Of DateTime)
        Get
            Return _VacancyDate
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("VacancyDate")
            ' Nullable: Nothing means no date is recorded, unlike DueDate, which always holds a
            ' value.
            _VacancyDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("VacancyDate")
        End Set
    End Property

    ''' <summary>
    ''' The navigation property is named FamilyNOA here, and tlnkFamilyNOA in the ST106 class. Both
    ''' use the role name "tlnkFamilyNOA", but each class uses its own relationship name.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOA_TALREVAN_ST109_tlnkFamilyNOA", "tlnkFamilyNOA")>
    Public Property FamilyNOA As FamilyNOA
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST109_tlnkFamilyNOA", "tlnkFamilyNOA").Value
        End Get
        Set(value As FamilyNOA)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST109_tlnkFamilyNOA", "tlnkFamilyNOA").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property FamilyNOAReference As EntityReference(Of FamilyNOA)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST109_tlnkFamilyNOA", "tlnkFamilyNOA")
        End Get
        Set(value As EntityReference(Of FamilyNOA))
            ' Same rule as the other reference setters: Nothing leaves the current reference
            ' untouched.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST109_tlnkFamilyNOA", "tlnkFamilyNOA", value)
            End If
        End Set
    End Property
End Class

''' <summary>
''' Unlike the other two classes, this one has no separate key. FamilyNOAID is itself the entity
''' key, so a given FamilyNOAID can identify at most one instance within a context.
''' </summary>
<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyNOA_DALLAFEN_TALREVAN_ST110")>
<DataContractAttribute(IsReference:=True)>
Public Class FamilyNOA_DALLAFEN_TALREVAN_ST110
    Inherits EntityObject

    Private _FamilyNOAID As Integer
    Private _EffectiveDate As Nullable(Of DateTime)

    Public Sub New()
    End Sub

    ''' <summary>
    ''' The key is the only required value. EffectiveDate starts as Nothing.
    ''' </summary>
    Public Shared Function CreateFamilyNOA_DALLAFEN_TALREVAN_ST110(familyNOAID As Integer) As FamilyNOA_DALLAFEN_TALREVAN_ST110
        Return New FamilyNOA_DALLAFEN_TALREVAN_ST110() With {.FamilyNOAID = familyNOAID}
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property FamilyNOAID As Integer
        Get
            Return _FamilyNOAID
        End Get
        Set(value As Integer)
            ' Because this key also names the parent FamilyNOA, changing it on a tracked instance
            ' is refused like any key change. The guard only spares same-value writes.
            If _FamilyNOAID <> value Then
                ReportPropertyChanging("FamilyNOAID")
                _FamilyNOAID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("FamilyNOAID")
            End If
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property EffectiveDate As Nullable(Of DateTime)
        Get
            Return _EffectiveDate
        End Get
        Set(value As Nullable(Of DateTime))
            ' The setter always raises events, so assigning the same date still reaches the change
            ' tracker.
            ReportPropertyChanging("EffectiveDate")
            _EffectiveDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EffectiveDate")
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOA_TALREVAN_ST110_tlnkFamilyNOA", "tlnkFamilyNOA")>
    Public Property FamilyNOA As FamilyNOA
        Get
            ' Reads the Value of the reference registered under this class's own ST110
            ' relationship name. The returned FamilyNOA does not come from the ST106 or ST109
            ' associations.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST110_tlnkFamilyNOA", "tlnkFamilyNOA").Value
        End Get
        Set(value As FamilyNOA)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST110_tlnkFamilyNOA", "tlnkFamilyNOA").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property FamilyNOAReference As EntityReference(Of FamilyNOA)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST110_tlnkFamilyNOA", "tlnkFamilyNOA")
        End Get
        Set(value As EntityReference(Of FamilyNOA))
            ' Only a non-null reference is attached, using the same names as the getter. Changing
            ' the relationship name in just one of these calls would bind the getter and setter to
            ' different associations.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST110_tlnkFamilyNOA", "tlnkFamilyNOA", value)
            End If
        End Set
    End Property
End Class
