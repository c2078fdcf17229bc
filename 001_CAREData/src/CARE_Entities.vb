' Defines four Entity Framework entity classes in the CAREData model: provider logins, provider
' classifications, provider compliance records and the tasks filed under each compliance record.
' Each scalar property keeps a private backing field and wraps every assignment in
' ReportPropertyChanging and ReportPropertyChanged, so an ObjectContext tracking the object sees
' the edit. Each assignment also passes through StructuralObject.SetValidValue, which rejects
' Nothing for strings marked non-nullable. Navigation properties hold no fields of their own; they
' read and write through the RelationshipManager, using an association name and role string that
' must match the model. Logins and compliance records point to a Provider, a compliance record
' owns a task collection, and each task points back to its compliance record, to a ComplianceTask
' and to a ProviderReminder.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' Login entity tied to one Provider through FK_tATSProviderLogin_tblProvider. IsReference on the
''' data contract makes the serializer write a shared object once and refer to it afterwards, so
''' graphs whose objects point back at each other serialize without looping.
''' </summary>
<Serializable()>
<EdmEntityType(NamespaceName:="CAREData", Name:="ProviderATSLogin")>
<DataContract(IsReference:=True)>
Public Class ProviderATSLogin
    Inherits EntityObject

    ''' <summary>
    ''' Entity key backing field; it starts at 0, which matters to the guarded ID setter below.
    ''' </summary>
    Private _ID As Integer
    ''' <summary>
    ''' Required string columns; after the parameterless constructor they stay Nothing until a
    ''' setter or the factory assigns them.
    ''' </summary>
    Private _Login As String
    Private _Password As String
    ''' <summary>
    ''' All four audit fields are nullable, so a row can exist without entry or update stamps;
    ''' nothing in this class fills them in.
    ''' </summary>
    Private _EntryUserID As Integer?
    Private _EntryDate As DateTime?
    Private _UpdateUserID As Integer?
    Private _UpdateDate As DateTime?
    ''' <summary>
    ''' Scalar provider key; no code in this class copies it from the Provider navigation property
    ''' or the reverse.
    ''' </summary>
    Private _ProviderID As Integer
    Private _FirstName As String
    Private _LastName As String

    ''' <summary>
    ''' Parameterless constructor for the framework to materialize and deserialize entities; it
    ''' leaves every field at its default value.
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' Builds a login with only the required columns set, going through the property setters so
    ''' that change notifications and null checks still run. Passing Nothing for login or password
    ''' makes SetValidValue throw at that setter, before the object is returned. With id 0 the ID
    ''' setter does nothing, because the field already holds 0.
    ''' </summary>
    Public Shared Function CreateProviderATSLogin(id As Integer, login As String, password As String, providerID As Integer) As ProviderATSLogin
        Return New ProviderATSLogin() With {.ID = id, .Login = login, .Password = password, .ProviderID = providerID}
    End Function

    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property ID As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            ' Reporting a change to the key of an entity that a context already tracks raises an
            ' error, so re-assigning the same key must stay silent; only a differing value is
            ' reported.
            If _ID <> value Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property Login As String
        Get
            Return _Login
        End Get
        Set(value As String)
            ' Unlike ID, this setter reports a change even when the new value equals the old one,
            ' so a no-op assignment still goes through the tracker's notifications.
            ReportPropertyChanging("Login")
            ' False declares the column non-nullable, so SetValidValue throws a
            ' ConstraintException when the value is Nothing.
            _Login = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Login")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property Password As String
        Get
            Return _Password
        End Get
        Set(value As String)
            ReportPropertyChanging("Password")
            ' Same non-nullable check as Login; the value is stored as given, with no
            ' transformation in this class.
            _Password = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Password")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property EntryUserID As Integer?
        Get
            Return _EntryUserID
        End Get
        Set(value As Integer?)
            ReportPropertyChanging("EntryUserID")
            ' For nullable value types SetValidValue returns the value unchanged, so Nothing is
            ' accepted and clears the stamp.
            _EntryUserID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EntryUserID")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property EntryDate As DateTime?
        Get
            Return _EntryDate
        End Get
        Set(value As DateTime?)
            ReportPropertyChanging("EntryDate")
            ' Stored exactly as passed; this class applies no time zone or rounding to the date.
            _EntryDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EntryDate")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property UpdateUserID As Integer?
        Get
            Return _UpdateUserID
        End Get
        Set(value As Integer?)
            ReportPropertyChanging("UpdateUserID")
            _UpdateUserID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UpdateUserID")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property UpdateDate As DateTime?
        Get
            Return _UpdateDate
        End Get
        Set(value As DateTime?)
            ReportPropertyChanging("UpdateDate")
            _UpdateDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UpdateDate")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property ProviderID As Integer
        Get
            Return _ProviderID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("ProviderID")
            ' Value type, so SetValidValue has nothing to reject; 0 is stored like any other
            ' number.
            _ProviderID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProviderID")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property FirstName As String
        Get
            Return _FirstName
        End Get
        Set(value As String)
            ReportPropertyChanging("FirstName")
            ' True marks the column nullable, so Nothing is stored without an exception.
            _FirstName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("FirstName")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property LastName As String
        Get
            Return _LastName
        End Get
        Set(value As String)
            ReportPropertyChanging("LastName")
            _LastName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("LastName")
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tATSProviderLogin_tblProvider", "Provider")>
    Public Property Provider As Provider
        Get
            ' The association and role strings must match the EdmRelationshipNavigationProperty
            ' attribute above. A mismatch is only caught at run time, when the relationship
            ' manager is asked for an unknown relationship.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tATSProviderLogin_tblProvider", "Provider").Value
        End Get
        Set(value As Provider)
            ' Assigning Value changes the relationship in the relationship manager; assigning
            ' Nothing removes the link to the current Provider.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tATSProviderLogin_tblProvider", "Provider").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Exposes the EntityReference itself, so callers can load or attach the Provider explicitly;
    ''' Browsable(False) hides it from designers.
    ''' </summary>
    <Browsable(False)>
    <DataMember()>
    Public Property ProviderReference As EntityReference(Of Provider)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tATSProviderLogin_tblProvider", "Provider")
        End Get
        Set(value As EntityReference(Of Provider))
            ' Nothing is ignored, so assigning Nothing leaves the existing reference in place
            ' instead of clearing it. InitializeRelatedReference attaches a reference object built
            ' elsewhere, such as by deserialization.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Provider)("CAREData.FK_tATSProviderLogin_tblProvider", "Provider", value)
            End If
        End Set
    End Property
End Class

''' <summary>
''' Lookup entity with a required Name and an optional Code. Its Providers collection is the many
''' side of FK_tblProvider_tlkpProviderClassification.
''' </summary>
<Serializable()>
<EdmEntityType(NamespaceName:="CAREData", Name:="ProviderClassification")>
<DataContract(IsReference:=True)>
Public Class ProviderClassification
    Inherits EntityObject

    Private _ID As Integer
    Private _Name As String
    Private _Code As String

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Sets ID first and then Name. Code stays Nothing, which the nullable column allows; a Nothing
    ''' name throws at the Name setter.
    ''' </summary>
    Public Shared Function CreateProviderClassification(id As Integer, name As String) As ProviderClassification
        Return New ProviderClassification() With {.ID = id, .Name = name}
    End Function

    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property ID As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            ' Same key guard as ProviderATSLogin.ID: an unchanged key raises no notifications.
            If _ID <> value Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property Name As String
        Get
            Return _Name
        End Get
        Set(value As String)
            ReportPropertyChanging("Name")
            ' Non-nullable: Nothing throws a ConstraintException here.
            _Name = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Name")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Code As String
        Get
            Return _Code
        End Get
        Set(value As String)
            ReportPropertyChanging("Code")
            ' Nullable, so Nothing is stored without an exception.
            _Code = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Code")
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblProvider_tlkpProviderClassification", "Provider")>
    Public Property Providers As EntityCollection(Of Provider)
        Get
            ' Returns the live collection from the relationship manager; adding or removing a
            ' Provider through it changes that Provider's classification link.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Provider)("CAREData.FK_tblProvider_tlkpProviderClassification", "Provider")
        End Get
        Set(value As EntityCollection(Of Provider))
            ' Nothing is ignored; a non-null collection is handed to InitializeRelatedCollection,
            ' as happens after deserialization.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Provider)("CAREData.FK_tblProvider_tlkpProviderClassification", "Provider", value)
            End If
        End Set
    End Property
End Class

''' <summary>
''' Compliance record for one Provider, with a required due date, an optional specialist and an
''' optional completion date. It owns a collection of ProviderComplianceTask rows that point back to
''' it through one shared association.
''' </summary>
<Serializable()>
<EdmEntityType(NamespaceName:="CAREData", Name:="ProviderCompliance")>
<DataContract(IsReference:=True)>
Public Class ProviderCompliance
    Inherits EntityObject

    Private _ID As Integer
    ''' <summary>
    ''' Non-nullable DateTime. Left unset it holds DateTime.MinValue, so the factory takes dueDate
    ''' as an argument and every record it creates has one.
    ''' </summary>
    Private _DueDate As DateTime
    Private _UpdateUserID As Integer?
    Private _UpdateDate As DateTime?
    Private _EntryUserID As Integer?
    Private _EntryDate As DateTime?
    Private _ProviderID As Integer
    ''' <summary>
    ''' Nullable, so a record can exist with no specialist; the Specialist navigation property below
    ''' is a separate reference that this class does not sync with this field.
    ''' </summary>
    Private _SpecialistID As Integer?
    ''' <summary>
    ''' Nothing means no completion date has been recorded; no code here ties it to the tasks' own
    ''' completion dates.
    ''' </summary>
    Private _CompletionDate As DateTime?

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Sets ID, DueDate and ProviderID through their setters. Each non-key setter reports a change
    ''' even when it assigns the default value, for example a providerID of 0.
    ''' </summary>
    Public Shared Function CreateProviderCompliance(id As Integer, dueDate As DateTime, providerID As Integer) As ProviderCompliance
        Return New ProviderCompliance() With {.ID = id, .DueDate = dueDate, .ProviderID = providerID}
    End Function

    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property ID As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            ' Same key guard as the other entities.
            If _ID <> value Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property DueDate As DateTime
        Get
            Return _DueDate
        End Get
        Set(value As DateTime)
            ReportPropertyChanging("DueDate")
            ' Value type, so SetValidValue passes any date through; DateTime.MinValue is not
            ' rejected.
            _DueDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DueDate")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property UpdateUserID As Integer?
        Get
            Return _UpdateUserID
        End Get
        Set(value As Integer?)
            ReportPropertyChanging("UpdateUserID")
            _UpdateUserID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UpdateUserID")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property UpdateDate As DateTime?
        Get
            Return _UpdateDate
        End Get
        Set(value As DateTime?)
            ReportPropertyChanging("UpdateDate")
            _UpdateDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UpdateDate")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property EntryUserID As Integer?
        Get
            Return _EntryUserID
        End Get
        Set(value As Integer?)
            ReportPropertyChanging("EntryUserID")
            _EntryUserID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EntryUserID")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property EntryDate As DateTime?
        Get
            Return _EntryDate
        End Get
        Set(value As DateTime?)
            ReportPropertyChanging("EntryDate")
            _EntryDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EntryDate")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property ProviderID As Integer
        Get
            Return _ProviderID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("ProviderID")
            ' Required key value; 0 is accepted here, and whether a matching Provider exists is
            ' left to the database.
            _ProviderID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProviderID")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property SpecialistID As Integer?
        Get
            Return _SpecialistID
        End Get
        Set(value As Integer?)
            ReportPropertyChanging("SpecialistID")
            ' Nothing clears the specialist key; the Specialist reference is left as it was.
            _SpecialistID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SpecialistID")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property CompletionDate As DateTime?
        Get
            Return _CompletionDate
        End Get
        Set(value As DateTime?)
            ReportPropertyChanging("CompletionDate")
            ' Nullable; Nothing stores no completion date.
            _CompletionDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CompletionDate")
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblProviderCompliance_tblProvider", "Provider")>
    Public Property Provider As Provider
        Get
            ' Same association string as ProviderReference below; the two properties read the same
            ' EntityReference, one returning its Value and one the reference itself.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblProviderCompliance_tblProvider", "Provider").Value
        End Get
        Set(value As Provider)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblProviderCompliance_tblProvider", "Provider").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMember()>
    Public Property ProviderReference As EntityReference(Of Provider)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblProviderCompliance_tblProvider", "Provider")
        End Get
        Set(value As EntityReference(Of Provider))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Provider)("CAREData.FK_tblProviderCompliance_tblProvider", "Provider", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblProviderCompliance_tlkpSpecialist", "Specialist")>
    Public Property Specialist As Specialist
        Get
            ' Uses FK_tblProviderCompliance_tlkpSpecialist with role "Specialist", matching the
            ' attribute above; assigning Nothing through the setter removes the link.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Specialist)("CAREData.FK_tblProviderCompliance_tlkpSpecialist", "Specialist").Value
        End Get
        Set(value As Specialist)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Specialist)("CAREData.FK_tblProviderCompliance_tlkpSpecialist", "Specialist").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMember()>
    Public Property SpecialistReference As EntityReference(Of Specialist)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Specialist)("CAREData.FK_tblProviderCompliance_tlkpSpecialist", "Specialist")
        End Get
        Set(value As EntityReference(Of Specialist))
            ' Nothing is ignored, so the current Specialist reference survives a Nothing
            ' assignment.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Specialist)("CAREData.FK_tblProviderCompliance_tlkpSpecialist", "Specialist", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblProviderComplianceTask_tblProviderCompliance", "tblProviderComplianceTask")>
    Public Property ProviderComplianceTasks As EntityCollection(Of ProviderComplianceTask)
        Get
            ' The role here is "tblProviderComplianceTask", not the class name.
            ' ProviderComplianceTask navigates the same association from the role
            ' "tblProviderCompliance", so both strings must stay in step with the model.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderComplianceTask)("CAREData.FK_tblProviderComplianceTask_tblProviderCompliance", "tblProviderComplianceTask")
        End Get
        Set(value As EntityCollection(Of ProviderComplianceTask))
            ' Nothing is ignored; a non-null collection is attached through
            ' InitializeRelatedCollection.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderComplianceTask)("CAREData.FK_tblProviderComplianceTask_tblProviderCompliance", "tblProviderComplianceTask", value)
            End If
        End Set
    End Property
End Class

''' <summary>
''' Task row linking one compliance record to a ComplianceTask, with an optional completion date and
''' memo and an optional ProviderReminder.
''' </summary>
<Serializable()>
<EdmEntityType(NamespaceName:="CAREData", Name:="ProviderComplianceTask")>
<DataContract(IsReference:=True)>
Public Class ProviderComplianceTask
    Inherits EntityObject

    Private _ID As Integer
    Private _CompletionDate As DateTime?
    Private _Memo As String
    ''' <summary>
    ''' Required key values for the parent compliance record and the task; the factory takes both as
    ''' arguments.
    ''' </summary>
    Private _ProviderComplianceID As Integer
    Private _ComplianceTaskID As Integer

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Creates a task with its ID and both required keys. CompletionDate and Memo stay Nothing, and
    ''' no navigation references are set.
    ''' </summary>
    Public Shared Function CreateProviderComplianceTask(id As Integer, providerComplianceID As Integer, complianceTaskID As Integer) As ProviderComplianceTask
        Return New ProviderComplianceTask() With {.ID = id, .ProviderComplianceID = providerComplianceID, .ComplianceTaskID = complianceTaskID}
    End Function

    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property ID As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            ' Same key guard as the other entities.
            If _ID <> value Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property CompletionDate As DateTime?
        Get
            Return _CompletionDate
        End Get
        Set(value As DateTime?)
            ReportPropertyChanging("CompletionDate")
            ' Nullable; Nothing leaves the task without a completion date.
            _CompletionDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CompletionDate")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Memo As String
        Get
            Return _Memo
        End Get
        Set(value As String)
            ReportPropertyChanging("Memo")
            ' True allows Nothing, so the memo can be cleared.
            _Memo = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Memo")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property ProviderComplianceID As Integer
        Get
            Return _ProviderComplianceID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("ProviderComplianceID")
            ' Changing this value does not touch the ProviderCompliance navigation property in
            ' this class.
            _ProviderComplianceID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProviderComplianceID")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property ComplianceTaskID As Integer
        Get
            Return _ComplianceTaskID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("ComplianceTaskID")
            ' Required key; 0 is accepted by SetValidValue like any other integer.
            _ComplianceTaskID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ComplianceTaskID")
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblProviderComplianceTask_tblProviderCompliance", "tblProviderCompliance")>
    Public Property ProviderCompliance As ProviderCompliance
        Get
            ' Same association as ProviderCompliance.ProviderComplianceTasks, read from the
            ' opposite end, so a task set here is the same link that the parent's collection
            ' holds.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProviderCompliance)("CAREData.FK_tblProviderComplianceTask_tblProviderCompliance", "tblProviderCompliance").Value
        End Get
        Set(value As ProviderCompliance)
            ' Setting Value moves this task to the given compliance record's side of the
            ' association; Nothing removes the link.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProviderCompliance)("CAREData.FK_tblProviderComplianceTask_tblProviderCompliance", "tblProviderCompliance").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMember()>
    Public Property ProviderComplianceReference As EntityReference(Of ProviderCompliance)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProviderCompliance)("CAREData.FK_tblProviderComplianceTask_tblProviderCompliance", "tblProviderCompliance")
        End Get
        Set(value As EntityReference(Of ProviderCompliance))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ProviderCompliance)("CAREData.FK_tblProviderComplianceTask_tblProviderCompliance", "tblProviderCompliance", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblProviderComplianceTask_tlkpComplianceTask", "ComplianceTask")>
    Public Property ComplianceTask As ComplianceTask
        Get
            ' Reads the ComplianceTask through FK_tblProviderComplianceTask_tlkpComplianceTask
            ' with role "ComplianceTask"; no scalar field in this class mirrors the reminder link
            ' below.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ComplianceTask)("CAREData.FK_tblProviderComplianceTask_tlkpComplianceTask", "ComplianceTask").Value
        End Get
        Set(value As ComplianceTask)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ComplianceTask)("CAREData.FK_tblProviderComplianceTask_tlkpComplianceTask", "ComplianceTask").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMember()>
    Public Property ComplianceTaskReference As EntityReference(Of ComplianceTask)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ComplianceTask)("CAREData.FK_tblProviderComplianceTask_tlkpComplianceTask", "ComplianceTask")
        End Get
        Set(value As EntityReference(Of ComplianceTask))
            If value IsNot Nothing Then
                ' Nothing is ignored; only a non-null reference is attached.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ComplianceTask)("CAREData.FK_tblProviderComplianceTask_tlkpComplianceTask", "ComplianceTask", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblProviderComplianceTask_tlnkProviderReminder", "ProviderReminder")>
    Public Property ProviderReminder As ProviderReminder
        Get
            ' The ProviderReminder link has no scalar key field in this class; it exists only
            ' through the relationship manager.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProviderReminder)("CAREData.FK_tblProviderComplianceTask_tlnkProviderReminder", "ProviderReminder").Value
        End Get
        Set(value As ProviderReminder)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProviderReminder)("CAREData.FK_tblProviderComplianceTask_tlnkProviderReminder", "ProviderReminder").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMember()>
    Public Property ProviderReminderReference As EntityReference(Of ProviderReminder)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProviderReminder)("CAREData.FK_tblProviderComplianceTask_tlnkProviderReminder", "ProviderReminder")
        End Get
        Set(value As EntityReference(Of ProviderReminder))
            If value IsNot Nothing Then
                ' Nothing is ignored, so the existing reminder reference stays in place.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ProviderReminder)("CAREData.FK_tblProviderComplianceTask_tlnkProviderReminder", "ProviderReminder", value)
            End If
        End Set
    End Property
End Class
