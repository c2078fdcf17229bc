''' <summary>
''' A lookup entity that pairs a Byte key with a required Name and an optional Code. It exposes the
''' Family and ChildEmergencyContact rows that point at it. Families link to it through two separate
''' associations, primary and secondary, so one relationship value can appear in both collections.
''' The RelationshipManager manages each collection under the association name given in its
''' attribute.
''' </summary>
<Global.System.Serializable()>
<Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="Relationship")>
<Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=True)>
Public Class Relationship
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject
    '''<summary>
    ''' Create a new Relationship object.
    '''</summary>
    Public Shared Function CreateRelationship(id As Byte, name As String) As Relationship
        ' Sets only the key and the required Name; Code stays Nothing because it is nullable.
        ' CreateRelationship(3, Nothing) throws at the Name setter.
        Dim newRelationship As New Relationship()
        newRelationship.ID = id
        newRelationship.Name = name
        Return newRelationship
    End Function

#Region "Primitive Properties"

    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property ID() As Byte
        Get
            Return Me._ID
        End Get
        Set
            ' Repeating the current ID reports nothing; a new ID goes through the change tracker's
            ' checks on key members.
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Byte
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Name() As String
        Get
            Return Me._Name
        End Get
        Set
            Me.ReportPropertyChanging("Name")
            ' The False argument marks Name as non-nullable, so SetValidValue throws a
            ' ConstraintException for Nothing. This happens after ReportPropertyChanging has run
            ' but before _Name is overwritten.
            Me._Name = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Code() As String
        Get
            Return Me._Code
        End Get
        Set
            Me.ReportPropertyChanging("Code")
            ' True allows Nothing, matching IsNullable:=True in the attribute above; the two must
            ' change together.
            Me._Code = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Code")
        End Set
    End Property
    Private _Code As String

#End Region
#Region "Navigation Properties"

    ''' <summary>
    ''' Families whose primary relationship key refers to this row. The collection is empty until
    ''' loaded, and adding a Family here links it to this row through the primary association.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), Global.System.Xml.Serialization.SoapIgnoreAttribute(), Global.System.Runtime.Serialization.DataMemberAttribute(), Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamily_tlkpRelationship_Primary", "tblFamily")>
    Public Property PrimaryFamilies() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of Family)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Family)("CAREData.FK_tblFamily_tlkpRelationship_Primary", "tblFamily")
        End Get
        Set
            If (Not value Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Family)("CAREData.FK_tblFamily_tlkpRelationship_Primary", "tblFamily", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' The secondary counterpart. Both collections use the role name tblFamily, so only the
    ''' association name tells them apart.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), Global.System.Xml.Serialization.SoapIgnoreAttribute(), Global.System.Runtime.Serialization.DataMemberAttribute(), Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamily_tlkpRelationship_Secondary", "tblFamily")>
    Public Property SecondaryFamilies() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of Family)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Family)("CAREData.FK_tblFamily_tlkpRelationship_Secondary", "tblFamily")
        End Get
        Set
            If (Not value Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Family)("CAREData.FK_tblFamily_tlkpRelationship_Secondary", "tblFamily", value)
            End If
        End Set
    End Property
    ''' <summary>
    ''' Emergency contact links that reference this row; the collection fills only when loaded.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(), Global.System.Xml.Serialization.SoapIgnoreAttribute(), Global.System.Runtime.Serialization.DataMemberAttribute(), Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkChildEmergencyContact_tlnkRelationshipID", "tlnkChildEmergencyContact")>
    Public Property tlnkChildEmergencyContacts() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of ChildEmergencyContact)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ChildEmergencyContact)("CAREData.FK_tlnkChildEmergencyContact_tlnkRelationshipID", "tlnkChildEmergencyContact")
        End Get
        Set
            ' Nothing is ignored; a non-null collection is bound through
            ' InitializeRelatedCollection when a deserialized collection is attached.
            If (Not value Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ChildEmergencyContact)("CAREData.FK_tlnkChildEmergencyContact_tlnkRelationshipID", "tlnkChildEmergencyContact", value)
            End If
        End Set
    End Property

#End Region

End Class
