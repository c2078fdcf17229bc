' Maps the FamilyMember entity of the CAREData model onto an Entity Framework EntityObject with a
' Byte key, a required Name and an optional Code. Each scalar setter wraps its write between
' ReportPropertyChanging and ReportPropertyChanged so the object's change tracker sees the change.
' The three collection properties pass all relationship work to the RelationshipManager, using
' fixed relationship and role names. The shared factory fills the two required values.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' IsReference:=True makes DataContract serialization keep object identity. The cycle between a
''' FamilyMember and the FamilyNeedStatus rows in its collection is then written once per object
''' instead of recursing.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyMember"), SerializableAttribute()>
<DataContractAttribute(IsReference:=True)>
Public Class FamilyMember
    Inherits EntityObject

#Region "Factory Method"

	'''<summary>
	'''Create a new FamilyMember object.
	'''</summary>
	'''<param name="id">Initial value of ID.</param>
	'''<param name="name">Initial value of Name.</param>
    Public Shared Function CreateFamilyMember(id As Byte, name As String) As FamilyMember
        ' Only the two non-nullable scalars are set, so Code stays Nothing. Because ID is a Byte,
        ' keys are limited to 0 through 255; a key such as 300 cannot be passed in, because the
        ' caller's conversion to Byte fails first.
        Dim familyMember As New FamilyMember()
        familyMember.ID = id
        familyMember.Name = name
        Return familyMember
    End Function

#End Region

#Region "Primitive Properties"

	<EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID() As Byte
        Get
            Return _ID
        End Get
        Set(value As Byte)
            ' The equality guard skips notification when the same key is reassigned. Entity
            ' Framework rejects changes to a key property of a tracked entity, so rewriting an
            ' unchanged key does not raise that error.
            If _ID <> value Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Byte

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(value As String)
            ReportPropertyChanging("Name")
            ' Passing False makes SetValidValue throw a ConstraintException for Nothing, which
            ' makes Name required. Unlike ID, there is no equality guard, so every assignment
            ' reports a change even when the text is the same.
            _Name = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String

	<EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Code() As String
        Get
            Return _Code
        End Get
        Set(value As String)
            ReportPropertyChanging("Code")
            ' Passing True lets Code be set to Nothing.
            _Code = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Code")
        End Set
    End Property
    Private _Code As String

#End Region

#Region "Navigation Properties"

	''' <summary>
	''' Navigation collections are hidden from XML and SOAP serializers but remain DataContract
	''' members. The getter returns the live collection from the RelationshipManager, and its
	''' relationship and role strings must match those in the attribute.
	''' </summary>
	<XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyIncome_tlkpFamilyMember", "tlnkFamilyIncome")>
    Public Property FamilyIncomes() As EntityCollection(Of FamilyIncome)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyIncome)("CAREData.FK_tlnkFamilyIncome_tlkpFamilyMember", "tlnkFamilyIncome")
        End Get
        Set(value As EntityCollection(Of FamilyIncome))
            ' Assigning Nothing is ignored and the current collection stays. A non-null value goes
            ' to InitializeRelatedCollection, which is the route a DataContract deserializer takes
            ' through this setter.
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyIncome)("CAREData.FK_tlnkFamilyIncome_tlkpFamilyMember", "tlnkFamilyIncome", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNeedStatus_tlkpFamilyMember", "tlnkFamilyNeedStatus")>
    Public Property FamilyNeedStatuses() As EntityCollection(Of FamilyNeedStatus)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyNeedStatus)("CAREData.FK_tlnkFamilyNeedStatus_tlkpFamilyMember", "tlnkFamilyNeedStatus")
        End Get
        Set(value As EntityCollection(Of FamilyNeedStatus))
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyNeedStatus)("CAREData.FK_tlnkFamilyNeedStatus_tlkpFamilyMember", "tlnkFamilyNeedStatus", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyServiceNeed_tlkpFamilyMember", "tblFamilyServiceNeed")>
    Public Property tblFamilyServiceNeeds() As EntityCollection(Of FamilyServiceNeed)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyServiceNeed)("CAREData.FK_tblFamilyServiceNeed_tlkpFamilyMember", "tblFamilyServiceNeed")
        End Get
        Set(value As EntityCollection(Of FamilyServiceNeed))
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyServiceNeed)("CAREData.FK_tblFamilyServiceNeed_tlkpFamilyMember", "tblFamilyServiceNeed", value)
            End If
        End Set
    End Property

#End Region

End Class
