' Maps one school record for a family to the CAREData entity model as an Entity Framework
' EntityObject. It holds a key, a required family id and parent type, optional name and address
' text, start, stop and grades dates, notes, audit fields and an optional need-status id. Scalar
' setters run the partial Changing hook, report the change to the base class, store through
' StructuralObject.SetValidValue, report completion and run the Changed hook; only ID skips this
' when the value is unchanged. Navigation properties delegate to the inherited relationship
' manager, giving single references to a Family and a FamilyNeedStatus and collections of
' FamilySchoolContact and FamilySchoolSchedule entries. ParentName combines ParentType with the
' related Family to pick a display name, and ScheduleEffectiveDate is a plain in-memory value
' outside the model.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' The EDM attribute binds the class to the FamilySchool entity type in the CAREData namespace.
''' DataContract with IsReference set lets the data-contract serializer write a shared object once
''' and refer to it afterwards, and Serializable allows binary serialization.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilySchool")> _
<Serializable()> _
<DataContract(IsReference:=True)> _
Public Class FamilySchool
    Inherits EntityObject
    #Region "Factory Method"
    ''' <summary>
    ''' Create a new FamilySchool object.
    ''' </summary>
    ''' <param name="id">Initial value of the ID property.</param>
    ''' <param name="parentType">Initial value of the ParentType property.</param>
    ''' <param name="familyID">Initial value of the FamilyID property.</param>
    Public Shared Function CreateFamilySchool(id As Global.System.Int32, parentType As Global.System.Byte, familyID As Global.System.Int32) As FamilySchool
        ' Creates a detached instance and sets the three non-nullable columns through their
        ' setters, so the hooks and notifications run. Example: CreateFamilySchool(7, 1, 42)
        ' raises changes for ID (0 to 7), ParentType and FamilyID, and ParentName then reads the
        ' primary name. CreateFamilySchool(0, 2, 42) raises nothing for ID because the field is
        ' already 0. The string, date and nullable id properties stay Nothing.
        Dim newSchool As New FamilySchool()
        newSchool.ID = id
        newSchool.ParentType = parentType
        newSchool.FamilyID = familyID
        Return newSchool
    End Function
    #End Region
    #Region "Primitive Properties"
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property ID As Global.System.Int32
        Get
            Return Me._ID
        End Get
        Set(value As Global.System.Int32)
            ' The key setter alone compares first, so writing the current key again raises no
            ' hooks or notifications. Every other setter here reports a change even when the value
            ' is unchanged.
            If Me._ID <> value Then
                Me.OnIDChanging(value)
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
                Me.OnIDChanged()
            End If
        End Set
    End Property
    ''' <summary>
    ''' Backing field for the key. It is touched only inside ID, so change reporting is not
    ''' bypassed.
    ''' </summary>
    Private _ID As Global.System.Int32
    Partial Private Sub OnIDChanging(value As Global.System.Int32)
    End Sub
    Partial Private Sub OnIDChanged()
    End Sub
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property ParentType As Global.System.Byte
        Get
            Return Me._ParentType
        End Get
        Set(value As Global.System.Byte)
            ' ParentType is a non-nullable Byte, so it always holds a value from 0 to 255 and
            ' starts at 0 on a new object. ParentName below treats 1 as the primary parent and any
            ' other value as the secondary one.
            Me.OnParentTypeChanging(value)
            Me.ReportPropertyChanging("ParentType")
            Me._ParentType = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ParentType")
            Me.OnParentTypeChanged()
        End Set
    End Property
    Private _ParentType As Global.System.Byte
    Partial Private Sub OnParentTypeChanging(value As Global.System.Byte)
    End Sub
    Partial Private Sub OnParentTypeChanged()
    End Sub
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property Name As Global.System.String
        Get
            Return Me._Name
        End Get
        Set(value As Global.System.String)
            Me.OnNameChanging(value)
            Me.ReportPropertyChanging("Name")
            ' Name and the other string columns pass True to SetValidValue, which declares them
            ' nullable, so Nothing is stored as is. With False, SetValidValue would throw on
            ' Nothing.
            Me._Name = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Name")
            Me.OnNameChanged()
        End Set
    End Property
    Private _Name As Global.System.String
    Partial Private Sub OnNameChanging(value As Global.System.String)
    End Sub
    Partial Private Sub OnNameChanged()
    End Sub
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property Address1 As Global.System.String
        Get
            Return Me._Address1
        End Get
        Set(value As Global.System.String)
            Me.OnAddress1Changing(value)
            Me.ReportPropertyChanging("Address1")
            ' No trimming, length or format check happens here, so the value reaches the field
            ' exactly as assigned.
            Me._Address1 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Address1")
            Me.OnAddress1Changed()
        End Set
    End Property
    Private _Address1 As Global.System.String
    Partial Private Sub OnAddress1Changing(value As Global.System.String)
    End Sub
    Partial Private Sub OnAddress1Changed()
    End Sub
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property Address2 As Global.System.String
        Get
            Return Me._Address2
        End Get
        Set(value As Global.System.String)
            Me.OnAddress2Changing(value)
            Me.ReportPropertyChanging("Address2")
            Me._Address2 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Address2")
            Me.OnAddress2Changed()
        End Set
    End Property
    Private _Address2 As Global.System.String
    Partial Private Sub OnAddress2Changing(value As Global.System.String)
    End Sub
    Partial Private Sub OnAddress2Changed()
    End Sub
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property City As Global.System.String
        Get
            Return Me._City
        End Get
        Set(value As Global.System.String)
            Me.OnCityChanging(value)
            Me.ReportPropertyChanging("City")
            Me._City = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("City")
            Me.OnCityChanged()
        End Set
    End Property
    Private _City As Global.System.String
    Partial Private Sub OnCityChanging(value As Global.System.String)
    End Sub
    Partial Private Sub OnCityChanged()
    End Sub
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property State As Global.System.String
        Get
            Return Me._State
        End Get
        Set(value As Global.System.String)
            Me.OnStateChanging(value)
            Me.ReportPropertyChanging("State")
            Me._State = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("State")
            Me.OnStateChanged()
        End Set
    End Property
    Private _State As Global.System.String
    Partial Private Sub OnStateChanging(value As Global.System.String)
    End Sub
    Partial Private Sub OnStateChanged()
    End Sub
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property ZipCode As Global.System.String
        Get
            Return Me._ZipCode
        End Get
        Set(value As Global.System.String)
            Me.OnZipCodeChanging(value)
            Me.ReportPropertyChanging("ZipCode")
            ' ZipCode is text, so leading zeros survive and any characters are accepted.
            Me._ZipCode = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("ZipCode")
            Me.OnZipCodeChanged()
        End Set
    End Property
    Private _ZipCode As Global.System.String
    Partial Private Sub OnZipCodeChanging(value As Global.System.String)
    End Sub
    Partial Private Sub OnZipCodeChanged()
    End Sub
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property StartDate As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._StartDate
        End Get
        Set(value As Global.System.Nullable(Of Global.System.DateTime))
            Me.OnStartDateChanging(value)
            Me.ReportPropertyChanging("StartDate")
            ' StartDate and StopDate are independent nullable dates. Nothing here requires
            ' StopDate to follow StartDate, or either of them to be set.
            Me._StartDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StartDate")
            Me.OnStartDateChanged()
        End Set
    End Property
    Private _StartDate As Global.System.Nullable(Of Global.System.DateTime)
    Partial Private Sub OnStartDateChanging(value As Global.System.Nullable(Of Global.System.DateTime))
    End Sub
    Partial Private Sub OnStartDateChanged()
    End Sub
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property StopDate As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._StopDate
        End Get
        Set(value As Global.System.Nullable(Of Global.System.DateTime))
            Me.OnStopDateChanging(value)
            Me.ReportPropertyChanging("StopDate")
            Me._StopDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StopDate")
            Me.OnStopDateChanged()
        End Set
    End Property
    Private _StopDate As Global.System.Nullable(Of Global.System.DateTime)
    Partial Private Sub OnStopDateChanging(value As Global.System.Nullable(Of Global.System.DateTime))
    End Sub
    Partial Private Sub OnStopDateChanged()
    End Sub
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property GradesReceived As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._GradesReceived
        End Get
        Set(value As Global.System.Nullable(Of Global.System.DateTime))
            Me.OnGradesReceivedChanging(value)
            Me.ReportPropertyChanging("GradesReceived")
            ' GradesReceived is typed as a nullable DateTime, so it records a date rather than any
            ' grade value.
            Me._GradesReceived = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("GradesReceived")
            Me.OnGradesReceivedChanged()
        End Set
    End Property
    Private _GradesReceived As Global.System.Nullable(Of Global.System.DateTime)
    Partial Private Sub OnGradesReceivedChanging(value As Global.System.Nullable(Of Global.System.DateTime))
    End Sub
    Partial Private Sub OnGradesReceivedChanged()
    End Sub
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property Notes As Global.System.String
        Get
            Return Me._Notes
        End Get
        Set(value As Global.System.String)
            Me.OnNotesChanging(value)
            Me.ReportPropertyChanging("Notes")
            Me._Notes = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Notes")
            Me.OnNotesChanged()
        End Set
    End Property
    Private _Notes As Global.System.String
    Partial Private Sub OnNotesChanging(value As Global.System.String)
    End Sub
    Partial Private Sub OnNotesChanged()
    End Sub
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property UpdateUserID As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._UpdateUserID
        End Get
        Set(value As Global.System.Nullable(Of Global.System.Int32))
            Me.OnUpdateUserIDChanging(value)
            Me.ReportPropertyChanging("UpdateUserID")
            ' The update and entry user ids and dates are ordinary nullable fields that this class
            ' never fills in. They remain Nothing unless a caller assigns them.
            Me._UpdateUserID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UpdateUserID")
            Me.OnUpdateUserIDChanged()
        End Set
    End Property
    Private _UpdateUserID As Global.System.Nullable(Of Global.System.Int32)
    Partial Private Sub OnUpdateUserIDChanging(value As Global.System.Nullable(Of Global.System.Int32))
    End Sub
    Partial Private Sub OnUpdateUserIDChanged()
    End Sub
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property UpdateDate As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._UpdateDate
        End Get
        Set(value As Global.System.Nullable(Of Global.System.DateTime))
            Me.OnUpdateDateChanging(value)
            Me.ReportPropertyChanging("UpdateDate")
            Me._UpdateDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UpdateDate")
            Me.OnUpdateDateChanged()
        End Set
    End Property
    Private _UpdateDate As Global.System.Nullable(Of Global.System.DateTime)
    Partial Private Sub OnUpdateDateChanging(value As Global.System.Nullable(Of Global.System.DateTime))
    End Sub
    Partial Private Sub OnUpdateDateChanged()
    End Sub
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property EntryUserID As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._EntryUserID
        End Get
        Set(value As Global.System.Nullable(Of Global.System.Int32))
            Me.OnEntryUserIDChanging(value)
            Me.ReportPropertyChanging("EntryUserID")
            Me._EntryUserID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EntryUserID")
            Me.OnEntryUserIDChanged()
        End Set
    End Property
    Private _EntryUserID As Global.System.Nullable(Of Global.System.Int32)
    Partial Private Sub OnEntryUserIDChanging(value As Global.System.Nullable(Of Global.System.Int32))
    End Sub
    Partial Private Sub OnEntryUserIDChanged()
    End Sub
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property EntryDate As Global.System.Nullable(Of Global.System.DateTime)
        Get
            Return Me._EntryDate
        End Get
        Set(value As Global.System.Nullable(Of Global.System.DateTime))
            Me.OnEntryDateChanging(value)
            Me.ReportPropertyChanging("EntryDate")
            Me._EntryDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EntryDate")
            Me.OnEntryDateChanged()
        End Set
    End Property
    Private _EntryDate As Global.System.Nullable(Of Global.System.DateTime)
    Partial Private Sub OnEntryDateChanging(value As Global.System.Nullable(Of Global.System.DateTime))
    End Sub
    Partial Private Sub OnEntryDateChanged()
    End Sub
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property FamilyID As Global.System.Int32
        Get
            Return Me._FamilyID
        End Get
        Set(value As Global.System.Int32)
            ' FamilyID is required and non-nullable but is set without an equality check. It is
            ' stored separately from the Family navigation property, and nothing in this class
            ' copies one into the other.
            Me.OnFamilyIDChanging(value)
            Me.ReportPropertyChanging("FamilyID")
            Me._FamilyID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FamilyID")
            Me.OnFamilyIDChanged()
        End Set
    End Property
    Private _FamilyID As Global.System.Int32
    Partial Private Sub OnFamilyIDChanging(value As Global.System.Int32)
    End Sub
    Partial Private Sub OnFamilyIDChanged()
    End Sub
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property FamilyNeedStatusID As Global.System.Nullable(Of Global.System.Int32)
        Get
            Return Me._FamilyNeedStatusID
        End Get
        Set(value As Global.System.Nullable(Of Global.System.Int32))
            ' FamilyNeedStatusID may be Nothing. Like FamilyID, it is held apart from the
            ' tlnkFamilyNeedStatus navigation property and is not synchronized with it here.
            Me.OnFamilyNeedStatusIDChanging(value)
            Me.ReportPropertyChanging("FamilyNeedStatusID")
            Me._FamilyNeedStatusID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FamilyNeedStatusID")
            Me.OnFamilyNeedStatusIDChanged()
        End Set
    End Property
    Private _FamilyNeedStatusID As Global.System.Nullable(Of Global.System.Int32)
    Partial Private Sub OnFamilyNeedStatusIDChanging(value As Global.System.Nullable(Of Global.System.Int32))
    End Sub
    Partial Private Sub OnFamilyNeedStatusIDChanged()
    End Sub

    #End Region
    #Region "Navigation Properties"
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    <SoapIgnoreAttribute()> _
    <DataMemberAttribute()> _
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilySchool_tblFamily", "Family")> _
    Public Property Family As Family
        Get
            ' Passes straight through FamilyReference.Value. XmlIgnore and SoapIgnore exclude it
            ' from XML and SOAP output, while DataMember keeps it in data-contract output.
            Return Me.FamilyReference.Value
        End Get
        Set(value As Family)
            ' Assigning sets the reference's Value, which relates this school to the given Family.
            ' Assigning Nothing removes the relation.
            Me.FamilyReference.Value = value
        End Set
    End Property
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <BrowsableAttribute(False)> _
    <DataMemberAttribute()> _
    Public Property FamilyReference As EntityReference(Of Family)
        Get
            ' The relationship string is the CAREData namespace joined to the name in the Family
            ' attribute, and the role is Family. Both must match the model, or the lookup fails.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblFamilySchool_tblFamily", "Family")
        End Get
        Set(value As EntityReference(Of Family))
            ' A Nothing value is ignored. A non-null reference, such as one rebuilt by
            ' deserialization, is attached with InitializeRelatedReference.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Family)("CAREData.FK_tblFamilySchool_tblFamily", "Family", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    <SoapIgnoreAttribute()> _
    <DataMemberAttribute()> _
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilySchoolCommunication_tblFamilySchool", "tlnkFamilySchoolCommunication")> _
    Public Property FamilySchoolContacts As EntityCollection(Of FamilySchoolContact)
        Get
            ' Returns the EntityCollection the relationship manager keeps for this association.
            ' Its role name is tlnkFamilySchoolCommunication even though the element type is
            ' FamilySchoolContact, and both strings must match the attribute above.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilySchoolContact)("CAREData.FK_tlnkFamilySchoolCommunication_tblFamilySchool", "tlnkFamilySchoolCommunication")
        End Get
        Set(value As EntityCollection(Of FamilySchoolContact))
            ' Assigning Nothing leaves the current collection in place. A non-null collection,
            ' such as one produced by deserialization, is attached through
            ' InitializeRelatedCollection.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilySchoolContact)("CAREData.FK_tlnkFamilySchoolCommunication_tblFamilySchool", "tlnkFamilySchoolCommunication", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    <SoapIgnoreAttribute()> _
    <DataMemberAttribute()> _
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilySchoolSchedule_tblFamilySchool", "tblFamilySchoolSchedule")> _
    Public Property FamilySchoolSchedules As EntityCollection(Of FamilySchoolSchedule)
        Get
            ' Uses the same collection pattern for FamilySchoolSchedule entries, under the role
            ' tblFamilySchoolSchedule. Adding or removing items on the returned collection changes
            ' which schedules are related to this school.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilySchoolSchedule)("CAREData.FK_tblFamilySchoolSchedule_tblFamilySchool", "tblFamilySchoolSchedule")
        End Get
        Set(value As EntityCollection(Of FamilySchoolSchedule))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilySchoolSchedule)("CAREData.FK_tblFamilySchoolSchedule_tblFamilySchool", "tblFamilySchoolSchedule", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    <SoapIgnoreAttribute()> _
    <DataMemberAttribute()> _
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilySchool_tlnkFamilyNeedStatus", "FamilyNeedStatus")> _
    Public Property tlnkFamilyNeedStatus As FamilyNeedStatus
        Get
            ' Passes through to tlnkFamilyNeedStatusReference.Value, so it yields Nothing when no
            ' need status is related or none is present in the reference.
            Return Me.tlnkFamilyNeedStatusReference.Value
        End Get
        Set(value As FamilyNeedStatus)
            Me.tlnkFamilyNeedStatusReference.Value = value
        End Set
    End Property
    
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <BrowsableAttribute(False)> _
    <DataMemberAttribute()> _
    Public Property tlnkFamilyNeedStatusReference As EntityReference(Of FamilyNeedStatus)
        Get
            ' Looks up the FamilyNeedStatus end by relationship and role name. The strings must
            ' stay in step with the attribute on tlnkFamilyNeedStatus.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNeedStatus)("CAREData.FK_tblFamilySchool_tlnkFamilyNeedStatus", "FamilyNeedStatus")
        End Get
        Set(value As EntityReference(Of FamilyNeedStatus))
            ' As with the other reference setters, a Nothing assignment is ignored.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyNeedStatus)("CAREData.FK_tblFamilySchool_tlnkFamilyNeedStatus", "FamilyNeedStatus", value)
            End If
        End Set
    End Property

    #End Region

    ''' <summary>
    ''' Parent Name is based on ParentType, which defines Primary or Secondary Parent.
    ''' </summary>
    Public ReadOnly Property ParentName() As String
        Get
            ' Only the value 1 selects the primary parent; 0, 2 or any other byte falls to the
            ' secondary branch. Both branches dereference Me.Family, so the Family relation must
            ' be present first, or reading ParentName throws a NullReferenceException. As a
            ' read-only property without DataMember, it is left out of data-contract output.
            If ParentType = 1 Then
                ' Visual Basic's Trim turns Nothing into an empty string, so a missing or
                ' whitespace-only PrimaryName yields the placeholder. Example: a PrimaryName of "
                ' " trims to "" and returns "[Primary Parent]", while " X " passes the test and is
                ' returned untrimmed as " X ".
                Return If(Trim(Me.Family.PrimaryName) <> "", Me.Family.PrimaryName, "[Primary Parent]")
            Else
                ' Applies the same fallback to the secondary name, with its own placeholder;
                ' ParentType values 0 and 2 both land here.
                Return If(Trim(Me.Family.SecondaryName) <> "", Me.Family.SecondaryName, "[Secondary Parent]")
            End If
        End Get
    End Property

    ''' <summary>
    ''' An auto-implemented property with no EdmScalarProperty or DataMember attribute. It is not
    ''' declared as a model column, raises no change notifications, and is omitted from
    ''' data-contract serialization, so its value lives only on this object in memory.
    ''' </summary>
    Public Property ScheduleEffectiveDate As Date?

End Class
