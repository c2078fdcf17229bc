' Defines an Entity Framework entity that holds a key and an optional name. Through the
' relationship manager it also exposes the collection of FamilyFeeSchedule entities linked to it,
' and every setter brackets its field write with change notifications for the object context.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Serializable()>
<EdmEntityType(NamespaceName:="CAREData", Name:="FamilyFeeDescription")>
<DataContract(IsReference:=True)>
Public Class FamilyFeeDescription
    Inherits EntityObject
    ''' <summary>
    ''' Returns a detached instance with only the key set, and Name stays Nothing.
    ''' </summary>
    Public Shared Function CreateFamilyFeeDescription(id As Integer) As FamilyFeeDescription
        Dim newFeeDescription As New FamilyFeeDescription()
        newFeeDescription.ID = id
        Return newFeeDescription
    End Function

#Region "Primitive Properties"

    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            ' Notifications fire only when the key really changes, so reassigning the same ID to a
            ' tracked entity does nothing.
            If _ID <> value Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(value As String)
            ReportPropertyChanging("Name")
            ' The True argument permits Nothing, matching IsNullable:=True; unlike ID,
            ' notifications fire even when the name is unchanged.
            _Name = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String

#End Region

#Region "Navigation Properties"

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tsysFamilyFee_tblFamilyFeeDescription", "tsysFamilyFee")>
    Public Property FamilyFeeSchedules() As EntityCollection(Of FamilyFeeSchedule)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeSchedule)("CAREData.FK_tsysFamilyFee_tblFamilyFeeDescription", "tsysFamilyFee")
        End Get
        Set(value As EntityCollection(Of FamilyFeeSchedule))
            ' Nothing is ignored and the current collection stays; a non-null collection is handed
            ' to the relationship manager, as happens after deserialization.
            If value IsNot Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeSchedule)("CAREData.FK_tsysFamilyFee_tblFamilyFeeDescription", "tsysFamilyFee", value)
            End If
        End Set
    End Property

#End Region

End Class
