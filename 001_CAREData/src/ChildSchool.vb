' Represents a record that ties a child to a school as an Entity Framework entity, adding optional
' track and hours identifiers and the usual entry and update audit columns. Each scalar setter
' brackets its field write with ReportPropertyChanging and ReportPropertyChanged so the inherited
' change tracker records it; the ID setter does this only when the value changes. Four navigation
' properties (Child, School, SchoolTrack and tlkpSchoolHour) and their EntityReference
' counterparts resolve related entities through the RelationshipManager by association name and
' role. The setters here don't copy values between a scalar ID and its navigation property.
' CreateChildSchool fills the three non-nullable columns, and everything else stays Nothing until
' assigned.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' IsReference:=True lets the data contract serializer write a graph in which a Child and its
''' ChildSchool records point at each other, without duplicating objects or recursing.
''' </summary>
<Serializable>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ChildSchool")>
<DataContractAttribute(IsReference:=True)>
Public Class ChildSchool
    Inherits EntityObject

    ''' <summary>
    ''' Only ID, ChildID and SchoolID are non-nullable value fields; they start at 0 until they are
    ''' set.
    ''' </summary>
    Private _ID As Integer
    Private _UpdateUserID As Nullable(Of Integer)
    Private _UpdateDate As Nullable(Of DateTime)
    Private _EntryUserID As Nullable(Of Integer)
    Private _EntryDate As Nullable(Of DateTime)
    ''' <summary>
    ''' The start and stop dates are nullable, so a record can exist before either date is known.
    ''' </summary>
    Private _StartDate As Nullable(Of DateTime)
    Private _StopDate As Nullable(Of DateTime)
    Private _ChildID As Integer
    Private _SchoolID As Integer
    ''' <summary>
    ''' Nullable, so a record can exist with no track or hours value; Nothing is stored as is.
    ''' </summary>
    Private _SchoolTrackID As Nullable(Of Integer)
    Private _SchoolHoursID As Nullable(Of Integer)

    ''' <summary>
    ''' The object initializer calls each setter in turn. For example, CreateChildSchool(0, 12, 7)
    ''' raises no ID notification because _ID is already 0, but it does raise one for ChildID and
    ''' one for SchoolID.
    ''' </summary>
    Public Shared Function CreateChildSchool(id As Integer, childID As Integer, schoolID As Integer) As ChildSchool
        Return New ChildSchool() With {.ID = id, .ChildID = childID, .SchoolID = schoolID}
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute>
    Public Property ID As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            ' The equality check stops a same-value assignment from reporting a key change, since
            ' the key of an attached entity can't be modified.
            If _ID <> value Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute>
    Public Property UpdateUserID As Nullable(Of Integer)
        Get
            Return _UpdateUserID
        End Get
        Set(value As Nullable(Of Integer))
            ' No equality check here: any assignment, even of the current value, is reported to
            ' the tracker. The Changing call must come first so that the tracker still sees the
            ' old value.
            ReportPropertyChanging("UpdateUserID")
            _UpdateUserID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UpdateUserID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute>
    Public Property UpdateDate As Nullable(Of DateTime)
        Get
            Return _UpdateDate
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("UpdateDate")
            _UpdateDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UpdateDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute>
    Public Property EntryUserID As Nullable(Of Integer)
        Get
            Return _EntryUserID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("EntryUserID")
            _EntryUserID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EntryUserID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute>
    Public Property EntryDate As Nullable(Of DateTime)
        Get
            Return _EntryDate
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("EntryDate")
            _EntryDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EntryDate")
        End Set
    End Property

    ''' <summary>
    ''' Nothing relates StartDate to StopDate in this class; either may be Nothing, and no order
    ''' between them is checked.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute>
    Public Property StartDate As Nullable(Of DateTime)
        Get
            Return _StartDate
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("StartDate")
            _StartDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StartDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute>
    Public Property StopDate As Nullable(Of DateTime)
        Get
            Return _StopDate
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("StopDate")
            _StopDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StopDate")
        End Set
    End Property

    ''' <summary>
    ''' Required column, declared with IsNullable:=False. It is stored independently of the Child
    ''' navigation property.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute>
    Public Property ChildID As Integer
        Get
            Return _ChildID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("ChildID")
            _ChildID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ChildID")
        End Set
    End Property

    ''' <summary>
    ''' Required like ChildID; the factory sets it, and a record built with New alone keeps 0 here.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute>
    Public Property SchoolID As Integer
        Get
            Return _SchoolID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("SchoolID")
            _SchoolID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SchoolID")
        End Set
    End Property

    ''' <summary>
    ''' This scalar and the SchoolTrack navigation property are separate values, and setting one
    ''' here does not change the other.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute>
    Public Property SchoolTrackID As Nullable(Of Integer)
        Get
            Return _SchoolTrackID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("SchoolTrackID")
            _SchoolTrackID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SchoolTrackID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute>
    Public Property SchoolHoursID As Nullable(Of Integer)
        Get
            Return _SchoolHoursID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("SchoolHoursID")
            _SchoolHoursID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SchoolHoursID")
        End Set
    End Property

    ''' <summary>
    ''' Reads or writes the Child role of FK_tlnkChildSchool_tblChild. The getter returns Nothing
    ''' when no related Child is attached or loaded, and the setter clears the link when given
    ''' Nothing.
    ''' </summary>
    <XmlIgnore>
    <SoapIgnore>
    <DataMemberAttribute>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkChildSchool_tblChild", "Child")>
    Public Property Child As Child
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tlnkChildSchool_tblChild", "Child").Value
        End Get
        Set(value As Child)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tlnkChildSchool_tblChild", "Child").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Browsable(False) hides this property from designers and property grids. The getter returns
    ''' the EntityReference, so callers can load it or read its EntityKey.
    ''' </summary>
    <Browsable(False)>
    <DataMemberAttribute>
    Public Property ChildReference As EntityReference(Of Child)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tlnkChildSchool_tblChild", "Child")
        End Get
        Set(value As EntityReference(Of Child))
            ' A Nothing value is ignored so the reference already held stays; a non-null one goes
            ' to InitializeRelatedReference, which a deserializer uses to restore the reference.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Child)("CAREData.FK_tlnkChildSchool_tblChild", "Child", value)
            End If
        End Set
    End Property

    <XmlIgnore>
    <SoapIgnore>
    <DataMemberAttribute>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkChildSchool_tblSchool", "School")>
    Public Property School As School
        Get
            ' Resolves the School role of FK_tlnkChildSchool_tblSchool in the same way that Child
            ' resolves its role.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of School)("CAREData.FK_tlnkChildSchool_tblSchool", "School").Value
        End Get
        Set(value As School)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of School)("CAREData.FK_tlnkChildSchool_tblSchool", "School").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute>
    Public Property SchoolReference As EntityReference(Of School)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of School)("CAREData.FK_tlnkChildSchool_tblSchool", "School")
        End Get
        Set(value As EntityReference(Of School))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of School)("CAREData.FK_tlnkChildSchool_tblSchool", "School", value)
            End If
        End Set
    End Property

    <XmlIgnore>
    <SoapIgnore>
    <DataMemberAttribute>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkChildSchool_tlkpSchoolTrack", "SchoolTrack")>
    Public Property SchoolTrack As SchoolTrack
        Get
            ' Gets or sets the related SchoolTrack through FK_tlnkChildSchool_tlkpSchoolTrack, and
            ' returns Nothing when none is linked.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SchoolTrack)("CAREData.FK_tlnkChildSchool_tlkpSchoolTrack", "SchoolTrack").Value
        End Get
        Set(value As SchoolTrack)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SchoolTrack)("CAREData.FK_tlnkChildSchool_tlkpSchoolTrack", "SchoolTrack").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute>
    Public Property SchoolTrackReference As EntityReference(Of SchoolTrack)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SchoolTrack)("CAREData.FK_tlnkChildSchool_tlkpSchoolTrack", "SchoolTrack")
        End Get
        Set(value As EntityReference(Of SchoolTrack))
            ' Follows the same pattern as the other Reference setters: Nothing leaves the
            ' reference unchanged.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of SchoolTrack)("CAREData.FK_tlnkChildSchool_tlkpSchoolTrack", "SchoolTrack", value)
            End If
        End Set
    End Property

    <XmlIgnore>
    <SoapIgnore>
    <DataMemberAttribute>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkChildSchool_tlkpSchoolHours", "tlkpSchoolHour")>
    Public Property tlkpSchoolHour As SchoolHour
        Get
            ' Resolves the tlkpSchoolHour role of FK_tlnkChildSchool_tlkpSchoolHours and returns
            ' the related SchoolHour, or Nothing.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SchoolHour)("CAREData.FK_tlnkChildSchool_tlkpSchoolHours", "tlkpSchoolHour").Value
        End Get
        Set(value As SchoolHour)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SchoolHour)("CAREData.FK_tlnkChildSchool_tlkpSchoolHours", "tlkpSchoolHour").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute>
    Public Property tlkpSchoolHourReference As EntityReference(Of SchoolHour)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SchoolHour)("CAREData.FK_tlnkChildSchool_tlkpSchoolHours", "tlkpSchoolHour")
        End Get
        Set(value As EntityReference(Of SchoolHour))
            ' Ignores Nothing, so a serializer that omits this member does not clear the existing
            ' reference.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of SchoolHour)("CAREData.FK_tlnkChildSchool_tlkpSchoolHours", "tlkpSchoolHour", value)
            End If
        End Set
    End Property
End Class
