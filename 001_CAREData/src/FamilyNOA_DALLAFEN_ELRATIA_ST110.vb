' Maps one row of the CAREData model to an Entity Framework EntityObject, so an ObjectContext can
' track and save it and DataContractSerializer can send it. Callers usually build a new object
' with the Shared factory, which fills the columns that allow no null. They then set the nullable
' columns directly. Each property setter wraps its field write in ReportPropertyChanging and
' ReportPropertyChanged, which is how the context learns which columns to update. The parent
' FamilyNOA is reached only through the RelationshipManager, under one association name that both
' navigation properties share.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' Holds the details of one ELRATIA ST110 form for a family notice. FamilyNOAID is the only key, so
''' there is at most one row per FamilyNOAID value. IsReference:=True lets DataContractSerializer
''' write a shared object once.
''' </summary>
<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyNOA_DALLAFEN_ELRATIA_ST110")>
<DataContractAttribute(IsReference:=True)>
Public Class FamilyNOA_DALLAFEN_ELRATIA_ST110
    Inherits EntityObject
#Region "Factory Method"

    ''' <summary>
    ''' Create a new FamilyNOA_DALLAFEN_ELRATIA_ST110 object.
    ''' </summary>
    ''' <param name="familyNOAID">Initial value of the FamilyNOAID property.</param>
    ''' <param name="eligibleSubsidized">Initial value of the EligibleSubsidized property.</param>
    ''' <param name="moreInformation">Initial value of the MoreInformation property.</param>
    Public Shared Function CreateFamilyNOA_DALLAFEN_ELRATIA_ST110(familyNOAID As Integer, eligibleSubsidized As Boolean, moreInformation As Boolean) As FamilyNOA_DALLAFEN_ELRATIA_ST110
        ' Only the three non-nullable columns are parameters, so EffectiveDate and
        ' MoreInformationReason stay Nothing until set. Values go through the property setters, so
        ' even a fresh object raises change events. For example, a familyNOAID of 0 equals the
        ' field default, so the key setter raises nothing, while an eligibleSubsidized of False
        ' still raises both events.
        Dim newEntity As New FamilyNOA_DALLAFEN_ELRATIA_ST110()
        newEntity.FamilyNOAID = familyNOAID
        newEntity.EligibleSubsidized = eligibleSubsidized
        newEntity.MoreInformation = moreInformation
        Return newEntity
    End Function

#End Region
#Region "Primitive Properties"

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property FamilyNOAID As Integer
        Get
            Return Me._FamilyNOAID
        End Get
        Set(value As Integer)
            ' Because of the equality check, assigning the same key raises no events. Entity
            ' Framework refuses a different key value on an object a context already tracks,
            ' because key members cannot be modified there.
            If (Me._FamilyNOAID <> value) Then
                Me.ReportPropertyChanging("FamilyNOAID")
                Me._FamilyNOAID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("FamilyNOAID")
            End If
        End Set
    End Property
    Private _FamilyNOAID As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property EffectiveDate As Nullable(Of Date)
        Get
            Return Me._EffectiveDate
        End Get
        Set(value As Nullable(Of Date))
            ' Unlike the key setter, this one has no equality check, so assigning the current
            ' value still reports a change.
            Me.ReportPropertyChanging("EffectiveDate")
            Me._EffectiveDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EffectiveDate")
        End Set
    End Property
    Private _EffectiveDate As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property EligibleSubsidized As Boolean
        Get
            Return Me._EligibleSubsidized
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("EligibleSubsidized")
            Me._EligibleSubsidized = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EligibleSubsidized")
        End Set
    End Property
    Private _EligibleSubsidized As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property MoreInformation As Boolean
        Get
            Return Me._MoreInformation
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("MoreInformation")
            Me._MoreInformation = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("MoreInformation")
        End Set
    End Property
    Private _MoreInformation As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property MoreInformationReason As String
        Get
            Return Me._MoreInformationReason
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("MoreInformationReason")
            ' The True argument marks the column as nullable, so Nothing is accepted and stored as
            ' a database null.
            Me._MoreInformationReason = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("MoreInformationReason")
        End Set
    End Property
    Private _MoreInformationReason As String

#End Region
#Region "Navigation Properties"

    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep the parent out of XML and SOAP output, but DataMember still
    ''' includes it for DataContractSerializer.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOA_ELRATIA_ST110_tlnkFamilyNOA", "tlnkFamilyNOA")>
    Public Property FamilyNOA As FamilyNOA
        Get
            ' The association string is the attribute's namespace and name joined by a dot, and it
            ' must match the other three uses in this class exactly. The getter returns Nothing
            ' when the reference holds no parent.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_ELRATIA_ST110_tlnkFamilyNOA", "tlnkFamilyNOA").Value
        End Get
        Set(value As FamilyNOA)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_ELRATIA_ST110_tlnkFamilyNOA", "tlnkFamilyNOA").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property FamilyNOAReference As EntityReference(Of FamilyNOA)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_ELRATIA_ST110_tlnkFamilyNOA", "tlnkFamilyNOA")
        End Get
        Set(value As EntityReference(Of FamilyNOA))
            ' A Nothing value is ignored, so this setter never clears the reference. To remove the
            ' parent, set FamilyNOA to Nothing instead.
            If (value IsNot Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_ELRATIA_ST110_tlnkFamilyNOA", "tlnkFamilyNOA", value)
            End If
        End Set
    End Property

#End Region
End Class
