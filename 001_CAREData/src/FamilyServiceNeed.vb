' Holds one family service-need record as an Entity Framework entity, with columns for the family,
' status, optional family member, school and employment flags, a contact address, two pairs of
' dates, notes, audit fields, a grades date and an industry type. Every mapped scalar setter wraps
' its field write between ReportPropertyChanging and ReportPropertyChanged, which is how the
' owning ObjectContext learns of edits; the assignment must stay between the two calls. Navigation
' properties keep no fields of their own: each asks the RelationshipManager for the reference or
' collection named by an association and role, so a property and its Reference twin always share
' the same related data. A shared factory fills the five non-nullable columns, and one flag
' without mapping attributes lives only in memory.
Option Strict On

Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml.Serialization
Imports System.Data.Entity.Core.Objects.DataClasses

''' <summary>
''' Serializable allows binary serialization, EdmEntityType maps the class to the conceptual type
''' CAREData.FamilyServiceNeed, and IsReference:=True makes DataContractSerializer write each object
''' once and refer back to it afterwards, so graphs with cycles serialize without endless recursion.
''' Such cycles include a need linked to another need through the self association below.
''' </summary>
<Serializable()> _
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyServiceNeed")> _
<DataContract(IsReference:=True)> _
Public Class FamilyServiceNeed
    Inherits EntityObject
#Region "Factory Method"
    ''' <summary>
    ''' Create a new CAREData.FamilyServiceNeed object.
    ''' </summary>
    ''' <param name="ID">Initial value of the ID property.</param>
    ''' <param name="FamilyID">Initial value of the FamilyID property.</param>
    ''' <param name="NeedStatusID">Initial value of the NeedStatusID property.</param>
    ''' <param name="School">Initial value of the School property.</param>
    ''' <param name="Employment">Initial value of the Employment property.</param>
    Public Shared Function CreateFamilyServiceNeed(id As Integer, familyID As Integer, needStatusID As Integer, school As Boolean, employment As Boolean) As FamilyServiceNeed
        ' Assigns through the public setters rather than the fields, so each value passes
        ' SetValidValue and raises the change notifications. Only the five non-nullable columns
        ' are set, and the rest stay Nothing or False until assigned. For example,
        ' CreateFamilyServiceNeed(0, 12, 1, True, False) gives FamilyID 12, NeedStatusID 1, School
        ' True and Employment False, with Name, every date and FamilyMemberID still Nothing.
        Dim familyServiceNeed As New FamilyServiceNeed()
        familyServiceNeed.ID = id
        familyServiceNeed.FamilyID = familyID
        familyServiceNeed.NeedStatusID = needStatusID
        familyServiceNeed.School = school
        familyServiceNeed.Employment = employment
        Return familyServiceNeed
    End Function

#End Region
#Region "Primitive Properties"

    ''' <summary>
    ''' EntityKeyProperty marks ID as the entity key, so the value identifies the object in the
    ''' context's identity map and its EntityKey.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMember()> _
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            ' This is the only setter that skips equal values. Reassigning the current key does
            ' nothing, so copying an unchanged ID onto a tracked entity never reaches the
            ' change-tracking path, where a key change on an attached entity is refused.
            If (_ID <> value) Then
                ReportPropertyChanging("ID")
                ' For value types SetValidValue returns the value unchanged, so every setter
                ' follows the same validation path.
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMember()> _
    Public Property FamilyID() As Integer
        Get
            Return _FamilyID
        End Get
        Set(value As Integer)
            ' Unlike ID, this setter reports a change even when the new value equals the old one.
            ' Assigning the same FamilyID still raises PropertyChanging and PropertyChanged and
            ' can mark the property modified in its state entry.
            ReportPropertyChanging("FamilyID")
            _FamilyID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyID")
        End Set
    End Property
    Private _FamilyID As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMember()> _
    Public Property NeedStatusID() As Integer
        Get
            Return _NeedStatusID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("NeedStatusID")
            _NeedStatusID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("NeedStatusID")
        End Set
    End Property
    Private _NeedStatusID As Integer

    ''' <summary>
    ''' A nullable Byte, so a set value lies between 0 and 255, and Nothing leaves the column null.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property FamilyMemberID() As System.Nullable(Of Byte)
        Get
            Return _FamilyMemberID
        End Get
        Set(value As System.Nullable(Of Byte))
            ' As with the other non-key setters, assigning Nothing over Nothing still reports a
            ' change.
            ReportPropertyChanging("FamilyMemberID")
            _FamilyMemberID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyMemberID")
        End Set
    End Property
    Private _FamilyMemberID As System.Nullable(Of Byte)

    ''' <summary>
    ''' No setter here checks that a start date comes before its stop date, so any ordering between
    ''' the pairs is left to callers.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property ServiceStartDate() As System.Nullable(Of Date)
        Get
            Return _ServiceStartDate
        End Get
        Set(value As System.Nullable(Of Date))
            ReportPropertyChanging("ServiceStartDate")
            _ServiceStartDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ServiceStartDate")
        End Set
    End Property
    Private _ServiceStartDate As System.Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property ServiceStopDate() As System.Nullable(Of Date)
        Get
            Return _ServiceStopDate
        End Get
        Set(value As System.Nullable(Of Date))
            ReportPropertyChanging("ServiceStopDate")
            _ServiceStopDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ServiceStopDate")
        End Set
    End Property
    Private _ServiceStopDate As System.Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMember()> _
    Public Property School() As Boolean
        Get
            Return _School
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("School")
            _School = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("School")
        End Set
    End Property
    Private _School As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMember()> _
    Public Property Employment() As Boolean
        Get
            Return _Employment
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("Employment")
            _Employment = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Employment")
        End Set
    End Property
    Private _Employment As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(value As String)
            ReportPropertyChanging("Name")
            ' The True argument is isNullable: SetValidValue accepts Nothing, whereas False would
            ' make it throw a ConstraintException on Nothing. Every string column in this class
            ' passes True, matching its IsNullable attribute.
            _Name = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property Address1() As String
        Get
            Return _Address1
        End Get
        Set(value As String)
            ReportPropertyChanging("Address1")
            ' Address lines, City, State and ZipCode are free strings; no length or format is
            ' checked here, so any limit is enforced only when the store saves them.
            _Address1 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Address1")
        End Set
    End Property
    Private _Address1 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property Address2() As String
        Get
            Return _Address2
        End Get
        Set(value As String)
            ReportPropertyChanging("Address2")
            _Address2 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Address2")
        End Set
    End Property
    Private _Address2 As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property City() As String
        Get
            Return _City
        End Get
        Set(value As String)
            ReportPropertyChanging("City")
            _City = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("City")
        End Set
    End Property
    Private _City As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property State() As String
        Get
            Return _State
        End Get
        Set(value As String)
            ReportPropertyChanging("State")
            _State = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("State")
        End Set
    End Property
    Private _State As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property ZipCode() As String
        Get
            Return _ZipCode
        End Get
        Set(value As String)
            ReportPropertyChanging("ZipCode")
            _ZipCode = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ZipCode")
        End Set
    End Property
    Private _ZipCode As String

    ''' <summary>
    ''' StartDate and StopDate are columns separate from ServiceStartDate and ServiceStopDate, and
    ''' no setter copies one pair into the other.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property StartDate() As System.Nullable(Of Date)
        Get
            Return _StartDate
        End Get
        Set(value As System.Nullable(Of Date))
            ReportPropertyChanging("StartDate")
            _StartDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StartDate")
        End Set
    End Property
    Private _StartDate As System.Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property StopDate() As System.Nullable(Of Date)
        Get
            Return _StopDate
        End Get
        Set(value As System.Nullable(Of Date))
            ReportPropertyChanging("StopDate")
            _StopDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StopDate")
        End Set
    End Property
    Private _StopDate As System.Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property Notes() As String
        Get
            Return _Notes
        End Get
        Set(value As String)
            ReportPropertyChanging("Notes")
            _Notes = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Notes")
        End Set
    End Property
    Private _Notes As String

    ''' <summary>
    ''' UpdateUserID, UpdateDate, EntryUserID and EntryDate are plain nullable properties. Nothing
    ''' in this class stamps them, so they hold values only when callers assign them.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property UpdateUserID() As System.Nullable(Of Integer)
        Get
            Return _UpdateUserID
        End Get
        Set(value As System.Nullable(Of Integer))
            ReportPropertyChanging("UpdateUserID")
            _UpdateUserID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UpdateUserID")
        End Set
    End Property
    Private _UpdateUserID As System.Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property UpdateDate() As System.Nullable(Of Date)
        Get
            Return _UpdateDate
        End Get
        Set(value As System.Nullable(Of Date))
            ReportPropertyChanging("UpdateDate")
            _UpdateDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UpdateDate")
        End Set
    End Property
    Private _UpdateDate As System.Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property EntryUserID() As System.Nullable(Of Integer)
        Get
            Return _EntryUserID
        End Get
        Set(value As System.Nullable(Of Integer))
            ReportPropertyChanging("EntryUserID")
            _EntryUserID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EntryUserID")
        End Set
    End Property
    Private _EntryUserID As System.Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property EntryDate() As System.Nullable(Of Date)
        Get
            Return _EntryDate
        End Get
        Set(value As System.Nullable(Of Date))
            ReportPropertyChanging("EntryDate")
            _EntryDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EntryDate")
        End Set
    End Property
    Private _EntryDate As System.Nullable(Of Date)

    ''' <summary>
    ''' Typed as a nullable Date, so it records a date rather than a grade value.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property GradesReceived() As System.Nullable(Of Date)
        Get
            Return _GradesReceived
        End Get
        Set(value As System.Nullable(Of Date))
            ReportPropertyChanging("GradesReceived")
            _GradesReceived = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("GradesReceived")
        End Set
    End Property
    Private _GradesReceived As System.Nullable(Of Date)

    ''' <summary>
    ''' A nullable Integer, so Nothing is allowed here.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMember()> _
    Public Property IndustryTypeID() As System.Nullable(Of Integer)
        Get
            Return _IndustryTypeID
        End Get
        Set(value As System.Nullable(Of Integer))
            ReportPropertyChanging("IndustryTypeID")
            _IndustryTypeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("IndustryTypeID")
        End Set
    End Property
    Private _IndustryTypeID As System.Nullable(Of Integer)

#End Region
#Region "Navigation Properties"

    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep XmlSerializer and SOAP serialization from following the
    ''' related Family, while DataMember still lets DataContractSerializer carry it. The navigation
    ''' attribute ties the property to the Family end of the FK_tblFamilyServiceNeed_tblFamily
    ''' association.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyServiceNeed_tblFamily", "Family")> _
    Public Property Family() As Family
        Get
            ' Reads Value from the EntityReference held by the RelationshipManager, so the result
            ' is Nothing when the reference holds no Family.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CAREData.Family)("CAREData.FK_tblFamilyServiceNeed_tblFamily", "Family").Value
        End Get
        Set(value As Family)
            ' Assigning Value rewrites the relationship in the RelationshipManager, and assigning
            ' Nothing removes the link.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CAREData.Family)("CAREData.FK_tblFamilyServiceNeed_tblFamily", "Family").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Exposes the EntityReference itself for Load, IsLoaded or EntityKey work. Browsable(False)
    ''' hides it from designers and property grids.
    ''' </summary>
    <Browsable(False)> _
    <DataMember()> _
    Public Property FamilyReference() As EntityReference(Of CAREData.Family)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CAREData.Family)("CAREData.FK_tblFamilyServiceNeed_tblFamily", "Family")
        End Get
        Set(value As EntityReference(Of CAREData.Family))
            ' A Nothing value is ignored, so the getter keeps returning the reference the
            ' RelationshipManager already owns. A non-null value goes to
            ' InitializeRelatedReference, which is how a DataContract deserializer attaches the
            ' reference it rebuilt.
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of CAREData.Family)("CAREData.FK_tblFamilyServiceNeed_tblFamily", "Family", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Follows the same pattern as Family, over the FamilyMember end of
    ''' FK_tblFamilyServiceNeed_tlkpFamilyMember. The association and role strings must match the
    ''' model exactly, or the RelationshipManager cannot find the relationship.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyServiceNeed_tlkpFamilyMember", "FamilyMember")> _
    Public Property FamilyMember() As FamilyMember
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CAREData.FamilyMember)("CAREData.FK_tblFamilyServiceNeed_tlkpFamilyMember", "FamilyMember").Value
        End Get
        Set(value As FamilyMember)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CAREData.FamilyMember)("CAREData.FK_tblFamilyServiceNeed_tlkpFamilyMember", "FamilyMember").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Follows the same pattern as FamilyReference: a Nothing assignment is dropped, and anything
    ''' else initializes the reference.
    ''' </summary>
    <Browsable(False)> _
    <DataMember()> _
    Public Property FamilyMemberReference() As EntityReference(Of CAREData.FamilyMember)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CAREData.FamilyMember)("CAREData.FK_tblFamilyServiceNeed_tlkpFamilyMember", "FamilyMember")
        End Get
        Set(value As EntityReference(Of CAREData.FamilyMember))
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of CAREData.FamilyMember)("CAREData.FK_tblFamilyServiceNeed_tlkpFamilyMember", "FamilyMember", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Follows the same pattern as Family, over the NeedStatus end of
    ''' FK_tblFamilyServiceNeed_tlkpNeedStatus.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyServiceNeed_tlkpNeedStatus", "NeedStatus")> _
    Public Property NeedStatus() As NeedStatus
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CAREData.NeedStatus)("CAREData.FK_tblFamilyServiceNeed_tlkpNeedStatus", "NeedStatus").Value
        End Get
        Set(value As NeedStatus)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CAREData.NeedStatus)("CAREData.FK_tblFamilyServiceNeed_tlkpNeedStatus", "NeedStatus").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Follows the same pattern as FamilyReference; Browsable(False) keeps the raw reference out of
    ''' property grids.
    ''' </summary>
    <Browsable(False)> _
    <DataMember()> _
    Public Property NeedStatusReference() As EntityReference(Of CAREData.NeedStatus)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CAREData.NeedStatus)("CAREData.FK_tblFamilyServiceNeed_tlkpNeedStatus", "NeedStatus")
        End Get
        Set(value As EntityReference(Of CAREData.NeedStatus))
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of CAREData.NeedStatus)("CAREData.FK_tblFamilyServiceNeed_tlkpNeedStatus", "NeedStatus", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' This is the many side, so there is no Reference twin. GetRelatedCollection returns the live
    ''' EntityCollection owned by the RelationshipManager, and Add or Remove on it changes
    ''' relationships directly. The role name here is tblFamilyServiceNeedSchedule, unlike the
    ''' shorter role names used elsewhere.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyServiceNeedSchedule_tblFamilyServiceNeed", "tblFamilyServiceNeedSchedule")> _
    Public Property FamilyServiceNeedSchedules() As EntityCollection(Of FamilyServiceNeedSchedule)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyServiceNeedSchedule)("CAREData.FK_tblFamilyServiceNeedSchedule_tblFamilyServiceNeed", "tblFamilyServiceNeedSchedule")
        End Get
        Set(value As EntityCollection(Of FamilyServiceNeedSchedule))
            ' The setter only initializes a collection supplied by a deserializer. Nothing is
            ' ignored, so the collection cannot be cleared by assignment; callers must remove
            ' items from it instead.
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyServiceNeedSchedule)("CAREData.FK_tblFamilyServiceNeedSchedule_tblFamilyServiceNeed", "tblFamilyServiceNeedSchedule", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' tblFamilyServiceNeed1 and tblFamilyServiceNeed2 both use the self association
    ''' FK_tlFamilyServiceNeedContacts_tblFamilyServiceNeed, reached from its roles
    ''' FamilyServiceNeed1 and FamilyServiceNeed respectively. Each returns at most one other
    ''' FamilyServiceNeed, and which end it reads depends only on the role string.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlFamilyServiceNeedContacts_tblFamilyServiceNeed", "FamilyServiceNeed1")> _
    Public Property tblFamilyServiceNeed1() As FamilyServiceNeed
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CAREData.FamilyServiceNeed)("CAREData.FK_tlFamilyServiceNeedContacts_tblFamilyServiceNeed", "FamilyServiceNeed1").Value
        End Get
        Set(value As FamilyServiceNeed)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CAREData.FamilyServiceNeed)("CAREData.FK_tlFamilyServiceNeedContacts_tblFamilyServiceNeed", "FamilyServiceNeed1").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Reference twin for the FamilyServiceNeed1 role, with the same Nothing-ignoring setter as the
    ''' other twins.
    ''' </summary>
    <Browsable(False)> _
    <DataMember()> _
    Public Property tblFamilyServiceNeed1Reference() As EntityReference(Of CAREData.FamilyServiceNeed)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CAREData.FamilyServiceNeed)("CAREData.FK_tlFamilyServiceNeedContacts_tblFamilyServiceNeed", "FamilyServiceNeed1")
        End Get
        Set(value As EntityReference(Of CAREData.FamilyServiceNeed))
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of CAREData.FamilyServiceNeed)("CAREData.FK_tlFamilyServiceNeedContacts_tblFamilyServiceNeed", "FamilyServiceNeed1", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The other role of the same self association. Swapping the role strings between the two
    ''' properties would swap which end each one reads and writes.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlFamilyServiceNeedContacts_tblFamilyServiceNeed", "FamilyServiceNeed")> _
    Public Property tblFamilyServiceNeed2() As FamilyServiceNeed
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CAREData.FamilyServiceNeed)("CAREData.FK_tlFamilyServiceNeedContacts_tblFamilyServiceNeed", "FamilyServiceNeed").Value
        End Get
        Set(value As FamilyServiceNeed)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CAREData.FamilyServiceNeed)("CAREData.FK_tlFamilyServiceNeedContacts_tblFamilyServiceNeed", "FamilyServiceNeed").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Reference twin for the FamilyServiceNeed role; it must name the same role as
    ''' tblFamilyServiceNeed2 so the two stay in step.
    ''' </summary>
    <Browsable(False)> _
    <DataMember()> _
    Public Property tblFamilyServiceNeed2Reference() As EntityReference(Of CAREData.FamilyServiceNeed)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CAREData.FamilyServiceNeed)("CAREData.FK_tlFamilyServiceNeedContacts_tblFamilyServiceNeed", "FamilyServiceNeed")
        End Get
        Set(value As EntityReference(Of CAREData.FamilyServiceNeed))
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of CAREData.FamilyServiceNeed)("CAREData.FK_tlFamilyServiceNeedContacts_tblFamilyServiceNeed", "FamilyServiceNeed", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Follows the same pattern as Family, over the IndustryType end of
    ''' FK_tblFamilyServiceNeed_tlkpIndustryType.
    ''' </summary>
    <XmlIgnore()> _
    <SoapIgnore()> _
    <DataMember()> _
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyServiceNeed_tlkpIndustryType", "IndustryType")> _
    Public Property IndustryType() As IndustryType
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CAREData.IndustryType)("CAREData.FK_tblFamilyServiceNeed_tlkpIndustryType", "IndustryType").Value
        End Get
        Set(value As IndustryType)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CAREData.IndustryType)("CAREData.FK_tblFamilyServiceNeed_tlkpIndustryType", "IndustryType").Value = value
        End Set
    End Property

    <Browsable(False)> _
    <DataMember()> _
    Public Property IndustryTypeReference() As EntityReference(Of CAREData.IndustryType)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CAREData.IndustryType)("CAREData.FK_tblFamilyServiceNeed_tlkpIndustryType", "IndustryType")
        End Get
        Set(value As EntityReference(Of CAREData.IndustryType))
            If (value IsNot Nothing) Then
                ' As with the other Reference setters, only a non-null reference is initialized,
                ' so assigning Nothing leaves the existing one in place.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of CAREData.IndustryType)("CAREData.FK_tblFamilyServiceNeed_tlkpIndustryType", "IndustryType", value)
            End If
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Has no EdmScalarProperty or DataMember attribute, so Entity Framework does not map it and
    ''' DataContractSerializer does not write it. Its value lives only on the in-memory object and
    ''' starts as False on every new or materialized instance.
    ''' </summary>
    Public Property IsLockedBy8501 As Boolean

End Class
