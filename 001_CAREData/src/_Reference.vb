' Defines Entity Framework ObjectContext entity classes for attendance sheet data: report format
' items, sheet statuses with their dated status entries, status groups linked to programs, and a
' text record. Each class derives from EntityObject and has a shared Create factory that fills the
' non-nullable columns. Every scalar write runs through ReportPropertyChanging,
' StructuralObject.SetValidValue and ReportPropertyChanged, in that order, so a tracking context
' sees the change. Navigation properties read and write through the RelationshipManager, using
' association and role strings that must match the CAREData model exactly. AttendanceSheetStatus
' and AttendanceSheetStatusEntry see one association from its two ends, as a collection and as a
' single reference, and AttendanceSheetStatusGroup and AttendanceSheetStatusGroupProgram do the
' same.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' EdmEntityTypeAttribute binds this class to the CAREData model type of the same name, so
''' materialization depends on the namespace and name strings. DataContract with IsReference true
''' makes DataContractSerializer write each instance once and refer back to it, so related entities
''' can share objects without being duplicated.
''' </summary>
<Serializable(),  _
 System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="AttendanceSheetReportFormatItem"),  _
 System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
Public Class AttendanceSheetReportFormatItem
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject

    '''<summary>
    ''' Create a new AttendanceSheetReportFormatItem object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="name">Initial value of the Name property.</param>
    '''<param name="criteriaFormName">Initial value of the CriteriaFormName property.</param>
    '''<param name="reportName">Initial value of the ReportName property.</param>
    Public Shared Function CreateAttendanceSheetReportFormatItem(id As Integer, name As String, criteriaFormName As String, reportName As String) As AttendanceSheetReportFormatItem
        ' Only the four non-nullable columns are set here, and QueryName and ProcedureName stay
        ' Nothing. Each assignment goes through its property setter, so passing Nothing for name,
        ' criteriaFormName or reportName throws from SetValidValue before any object is returned.
        ' Because a new object's _ID is already 0, Create with id 0 raises no change notification
        ' for the key.
        Dim attendanceSheetReportFormatItem As New AttendanceSheetReportFormatItem()
        attendanceSheetReportFormatItem.ID = id
        attendanceSheetReportFormatItem.Name = name
        attendanceSheetReportFormatItem.CriteriaFormName = criteriaFormName
        attendanceSheetReportFormatItem.ReportName = reportName
        Return attendanceSheetReportFormatItem
    End Function

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(ByVal value As Integer)
            ' Only the key setter compares before notifying. On a new object _ID is 0, so
            ' assigning 0 reports nothing, while assigning 7 reports Changing, stores 7 and
            ' reports Changed. Re-assigning the current key is therefore never reported as a key
            ' change.
            If (_ID <> value) Then
                Me.ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(ByVal value As String)
            ' There is no equality check here, unlike ID: every assignment, even of the value
            ' already held, raises Changing and Changed, which a tracking context can record as a
            ' modification of Name.
            Me.ReportPropertyChanging("Name")
            ' The false argument enforces the model's IsNullable=false rule, so SetValidValue
            ' throws on Nothing. An empty string is not Nothing and passes. CriteriaFormName and
            ' ReportName below apply the same rule.
            _Name = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property CriteriaFormName() As String
        Get
            Return _CriteriaFormName
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("CriteriaFormName")
            _CriteriaFormName = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("CriteriaFormName")
        End Set
    End Property
    Private _CriteriaFormName As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ReportName() As String
        Get
            Return _ReportName
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("ReportName")
            _ReportName = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("ReportName")
        End Set
    End Property
    Private _ReportName As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property QueryName() As String
        Get
            Return _QueryName
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("QueryName")
            ' The true argument lets Nothing through. QueryName and ProcedureName are the two
            ' optional columns of this type, and the factory leaves both unset.
            _QueryName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("QueryName")
        End Set
    End Property
    Private _QueryName As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ProcedureName() As String
        Get
            Return _ProcedureName
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("ProcedureName")
            _ProcedureName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProcedureName")
        End Set
    End Property
    Private _ProcedureName As String
End Class

''' <summary>
''' The status type is the one side of the association whose many side is
''' AttendanceSheetStatusEntry, exposed here as AttendanceSheetStatusEntries.
''' </summary>
<Serializable(),  _
 System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="AttendanceSheetStatus"),  _
 System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
Public Class AttendanceSheetStatus
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject

    '''<summary>
    ''' Create a new AttendanceSheetStatus object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="name">Initial value of the Name property.</param>
    '''<param name="code">Initial value of the Code property.</param>
    '''<param name="inactive">Initial value of the Inactive property.</param>
    Public Shared Function CreateAttendanceSheetStatus(id As Integer, name As String, code As String, inactive As Boolean) As AttendanceSheetStatus
        ' Inactive is a Boolean and cannot be Nothing, so only name and code can make this factory
        ' throw. Calling it with id 0 again skips the key notification.
        Dim attendanceSheetStatus As New AttendanceSheetStatus()
        attendanceSheetStatus.ID = id
        attendanceSheetStatus.Name = name
        attendanceSheetStatus.Code = code
        attendanceSheetStatus.Inactive = inactive
        Return attendanceSheetStatus
    End Function

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(ByVal value As Integer)
            If (_ID <> value) Then
                Me.ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("Name")
            _Name = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Code() As String
        Get
            Return _Code
        End Get
        Set(ByVal value As String)
            ' Code is required here (IsNullable false), while the Code of
            ' AttendanceSheetStatusGroup further down accepts Nothing.
            Me.ReportPropertyChanging("Code")
            _Code = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("Code")
        End Set
    End Property
    Private _Code As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Inactive() As Boolean
        Get
            Return _Inactive
        End Get
        Set(ByVal value As Boolean)
            ' The flag is reported as changed on every assignment, including setting False when it
            ' is already False.
            Me.ReportPropertyChanging("Inactive")
            _Inactive = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Inactive")
        End Set
    End Property
    Private _Inactive As Boolean

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PortalDescription() As String
        Get
            Return _PortalDescription
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("PortalDescription")
            ' This is the only optional scalar on the status type. It is not a factory parameter,
            ' so it stays Nothing until assigned.
            _PortalDescription = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PortalDescription")
        End Set
    End Property
    Private _PortalDescription As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkTimeSheetTimeSheetStatus_tlkpTimeSheetStatus", "tlnkTimeSheetTimeSheetStatu")>  _
    Public Property AttendanceSheetStatusEntries() As EntityCollection(Of AttendanceSheetStatusEntry)
        Get
            ' The attribute gives namespace and association separately, but RelationshipManager
            ' needs the qualified name "CAREData." plus the association. The role string must
            ' equal the attribute's role string. The collection holds only entries already loaded
            ' or attached, and calling Load on it or including it in a query fetches the rest.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of AttendanceSheetStatusEntry)("CAREData.FK_tlnkTimeSheetTimeSheetStatus_tlkpTimeSheetStatus", "tlnkTimeSheetTimeSheetStatu")
        End Get
        Set(ByVal value As EntityCollection(Of AttendanceSheetStatusEntry))
            ' Nothing is ignored, so this setter can never detach the collection. A non-null
            ' collection is handed to InitializeRelatedCollection, which is how a deserialized
            ' DataMember collection gets attached to this entity's relationships.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of AttendanceSheetStatusEntry)("CAREData.FK_tlnkTimeSheetTimeSheetStatus_tlkpTimeSheetStatus", "tlnkTimeSheetTimeSheetStatu", value)
            End If
        End Set
    End Property

End Class

''' <summary>
''' Each entry ties one attendance sheet ID and one status ID to a required StatusDate, plus
''' optional user, date and control-number columns. It holds navigation references to both related
''' entities.
''' </summary>
<Serializable(),  _
 System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="AttendanceSheetStatusEntry"),  _
 System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
Public Class AttendanceSheetStatusEntry
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject

    '''<summary>
    ''' Create a new AttendanceSheetStatusEntry object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="attendanceSheetID">Initial value of the AttendanceSheetID property.</param>
    '''<param name="attendanceSheetStatusID">Initial value of the AttendanceSheetStatusID property.</param>
    '''<param name="statusDate">Initial value of the StatusDate property.</param>
    Public Shared Function CreateAttendanceSheetStatusEntry(id As Integer, attendanceSheetID As Integer, attendanceSheetStatusID As Integer, statusDate As Date) As AttendanceSheetStatusEntry
        ' All four required values are value types, so this factory cannot fail validation.
        ' EntryUserID, EntryDate, UpdateUserID, UpdateDate and ControlNumber start as Nothing.
        Dim attendanceSheetStatusEntry As New AttendanceSheetStatusEntry()
        attendanceSheetStatusEntry.ID = id
        attendanceSheetStatusEntry.AttendanceSheetID = attendanceSheetID
        attendanceSheetStatusEntry.AttendanceSheetStatusID = attendanceSheetStatusID
        attendanceSheetStatusEntry.StatusDate = statusDate
        Return attendanceSheetStatusEntry
    End Function

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(ByVal value As Integer)
            If (_ID <> value) Then
                Me.ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property AttendanceSheetID() As Integer
        Get
            Return _AttendanceSheetID
        End Get
        Set(ByVal value As Integer)
            ' The foreign-key style scalars notify on every assignment, like the other non-key
            ' properties. Only ID has the equality guard.
            Me.ReportPropertyChanging("AttendanceSheetID")
            _AttendanceSheetID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AttendanceSheetID")
        End Set
    End Property
    Private _AttendanceSheetID As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property AttendanceSheetStatusID() As Integer
        Get
            Return _AttendanceSheetStatusID
        End Get
        Set(ByVal value As Integer)
            Me.ReportPropertyChanging("AttendanceSheetStatusID")
            _AttendanceSheetStatusID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AttendanceSheetStatusID")
        End Set
    End Property
    Private _AttendanceSheetStatusID As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property StatusDate() As Date
        Get
            Return _StatusDate
        End Get
        Set(ByVal value As Date)
            Me.ReportPropertyChanging("StatusDate")
            ' Date is a structure, so the non-nullable check cannot fail here. An unset StatusDate
            ' simply holds Date's default value.
            _StatusDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StatusDate")
        End Set
    End Property
    Private _StatusDate As Date

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property EntryUserID() As Nullable(Of Integer)
        Get
            Return _EntryUserID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ' This is the Nullable(Of Integer) overload of SetValidValue, so Nothing is stored as
            ' an empty value without an exception.
            Me.ReportPropertyChanging("EntryUserID")
            _EntryUserID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EntryUserID")
        End Set
    End Property
    Private _EntryUserID As Nullable(Of Integer)
    ''' <summary>
    ''' These three public fields carry no EDM or DataMember attributes. Entity Framework neither
    ''' loads nor saves them, assigning them raises no change notification, and
    ''' DataContractSerializer skips them under this DataContract. The Serializable attribute still
    ''' includes them in binary serialization.
    ''' </summary>
    Public _UserFirstName As String
    Public _UserLastName As String
    Public _UserName As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property EntryDate() As Nullable(Of Date)
        Get
            ' EntryDate and UpdateDate are optional dates. Reading one before it is set gives a
            ' Nullable with no value, not Date's default.
            Return _EntryDate
        End Get
        Set(ByVal value As Nullable(Of Date))
            Me.ReportPropertyChanging("EntryDate")
            _EntryDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EntryDate")
        End Set
    End Property
    Private _EntryDate As Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property UpdateUserID() As Nullable(Of Integer)
        Get
            Return _UpdateUserID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            Me.ReportPropertyChanging("UpdateUserID")
            _UpdateUserID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UpdateUserID")
        End Set
    End Property
    Private _UpdateUserID As Nullable(Of Integer)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property UpdateDate() As Nullable(Of Date)
        Get
            Return _UpdateDate
        End Get
        Set(ByVal value As Nullable(Of Date))
            Me.ReportPropertyChanging("UpdateDate")
            _UpdateDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UpdateDate")
        End Set
    End Property
    Private _UpdateDate As Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ControlNumber() As Nullable(Of Integer)
        Get
            Return _ControlNumber
        End Get
        Set(ByVal value As Nullable(Of Integer))
            Me.ReportPropertyChanging("ControlNumber")
            ' Like the other nullable columns, ControlNumber has no range check. Any Integer or
            ' Nothing is accepted and reported as a change.
            _ControlNumber = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ControlNumber")
        End Set
    End Property
    Private _ControlNumber As Nullable(Of Integer)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkTimeSheetTimeSheetStatus_tblTimeSheet", "tblTimeSheet")>  _
    Public Property AttendanceSheet() As AttendanceSheet
        Get
            ' The getter returns the Value of the EntityReference. It is Nothing when no related
            ' sheet is loaded or none exists, and AttendanceSheetReference.Load fetches it.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AttendanceSheet)("CAREData.FK_tlnkTimeSheetTimeSheetStatus_tblTimeSheet", "tblTimeSheet").Value
        End Get
        Set(ByVal value As AttendanceSheet)
            ' Assigning Value re-points the relationship, and assigning Nothing removes it. This
            ' goes through the same association and role strings as the getter, and a mismatch
            ' fails at run time rather than at compile time.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AttendanceSheet)("CAREData.FK_tlnkTimeSheetTimeSheetStatus_tblTimeSheet", "tblTimeSheet").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Browsable(false) hides the raw EntityReference from property grids and designers. As a
    ''' DataMember it is still serialized, so the link to the sheet travels with the entry.
    ''' </summary>
    <System.ComponentModel.Browsable(false),  _
     DataMemberAttribute()>  _
    Public Property AttendanceSheetReference() As  _
                    EntityReference(Of AttendanceSheet)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AttendanceSheet)("CAREData.FK_tlnkTimeSheetTimeSheetStatus_tblTimeSheet", "tblTimeSheet")
        End Get
        Set(ByVal value As EntityReference(Of AttendanceSheet))
            ' A Nothing value is ignored, so deserialization or callers cannot clear the reference
            ' object itself. A non-null reference is attached with InitializeRelatedReference.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of AttendanceSheet)("CAREData.FK_tlnkTimeSheetTimeSheetStatus_tblTimeSheet", "tblTimeSheet", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkTimeSheetTimeSheetStatus_tlkpTimeSheetStatus", "tlkpTimeSheetStatu")>  _
    Public Property AttendanceSheetStatus() As AttendanceSheetStatus
        Get
            ' This reads the same association that AttendanceSheetStatus exposes as
            ' AttendanceSheetStatusEntries, from the entry's end, with the role string as given.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AttendanceSheetStatus)("CAREData.FK_tlnkTimeSheetTimeSheetStatus_tlkpTimeSheetStatus", "tlkpTimeSheetStatu").Value
        End Get
        Set(ByVal value As AttendanceSheetStatus)
            ' The relationship manager keeps both ends of the association in step. Re-pointing an
            ' entry to another status moves it out of the old status's
            ' AttendanceSheetStatusEntries and into the new one's.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AttendanceSheetStatus)("CAREData.FK_tlnkTimeSheetTimeSheetStatus_tlkpTimeSheetStatus", "tlkpTimeSheetStatu").Value = value
        End Set
    End Property

    ''' <summary>
    ''' This is the hidden EntityReference counterpart of AttendanceSheetStatus. Its Load method
    ''' fetches the status when only the entry has been loaded.
    ''' </summary>
    <System.ComponentModel.Browsable(false),  _
     DataMemberAttribute()>  _
    Public Property AttendanceSheetStatusReference() As  _
                    EntityReference(Of AttendanceSheetStatus)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AttendanceSheetStatus)("CAREData.FK_tlnkTimeSheetTimeSheetStatus_tlkpTimeSheetStatus", "tlkpTimeSheetStatu")
        End Get
        Set(ByVal value As EntityReference(Of AttendanceSheetStatus))
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of AttendanceSheetStatus)("CAREData.FK_tlnkTimeSheetTimeSheetStatus_tlkpTimeSheetStatus", "tlkpTimeSheetStatu", value)
            End If
        End Set
    End Property

End Class

''' <summary>
''' Groups are the one side of their association with AttendanceSheetStatusGroupProgram, exposed
''' here as AttendanceSheetStatusGroupPrograms.
''' </summary>
<Serializable(),  _
 System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="AttendanceSheetStatusGroup"),  _
 System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
Public Class AttendanceSheetStatusGroup
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject

    '''<summary>
    ''' Create a new AttendanceSheetStatusGroup object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    Public Shared Function CreateAttendanceSheetStatusGroup(id As Integer) As AttendanceSheetStatusGroup
        ' Only the key is required here. Name and Code are nullable on this type, so the factory
        ' cannot throw for a missing string.
        Dim attendanceSheetStatusGroup As New AttendanceSheetStatusGroup()
        attendanceSheetStatusGroup.ID = id
        Return attendanceSheetStatusGroup
    End Function

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(ByVal value As Integer)
            If (_ID <> value) Then
                Me.ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("Name")
            ' The true argument lets Nothing through, unlike the required Name of
            ' AttendanceSheetStatus and AttendanceSheetReportFormatItem.
            _Name = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Code() As String
        Get
            Return _Code
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("Code")
            _Code = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Code")
        End Set
    End Property
    Private _Code As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkTimeSheetStatusGroupProgram_tlkpTimeSheetStatusGroup", "tlnkTimeSheetStatusGroupProgram")>  _
    Public Property AttendanceSheetStatusGroupPrograms() As EntityCollection(Of AttendanceSheetStatusGroupProgram)
        Get
            ' This is the collection end of the association that AttendanceSheetStatusGroupProgram
            ' reads as AttendanceSheetStatusGroup. It holds only link rows already loaded or
            ' attached.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of AttendanceSheetStatusGroupProgram)("CAREData.FK_tlnkTimeSheetStatusGroupProgram_tlkpTimeSheetStatusGroup", "tlnkTimeSheetStatusGroupProgram")
        End Get
        Set(ByVal value As EntityCollection(Of AttendanceSheetStatusGroupProgram))
            ' As with the other collection setters, Nothing is ignored, and a non-null collection
            ' is only attached, never merged into an existing one.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of AttendanceSheetStatusGroupProgram)("CAREData.FK_tlnkTimeSheetStatusGroupProgram_tlkpTimeSheetStatusGroup", "tlnkTimeSheetStatusGroupProgram", value)
            End If
        End Set
    End Property

End Class

''' <summary>
''' Each row links one status group ID to one program ID, with a navigation reference to each side.
''' </summary>
<Serializable(),  _
 System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="AttendanceSheetStatusGroupProgram"),  _
 System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
Public Class AttendanceSheetStatusGroupProgram
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject

    '''<summary>
    ''' Create a new AttendanceSheetStatusGroupProgram object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="attendanceSheetStatusGroupID">Initial value of the AttendanceSheetStatusGroupID property.</param>
    '''<param name="programID">Initial value of the ProgramID property.</param>
    Public Shared Function CreateAttendanceSheetStatusGroupProgram(id As Integer, attendanceSheetStatusGroupID As Integer, programID As Integer) As AttendanceSheetStatusGroupProgram
        ' All three arguments are Integer, so the factory cannot fail validation. Passing id 0
        ' leaves the key unreported because of the ID guard.
        Dim attendanceSheetStatusGroupProgram As New AttendanceSheetStatusGroupProgram()
        attendanceSheetStatusGroupProgram.ID = id
        attendanceSheetStatusGroupProgram.AttendanceSheetStatusGroupID = attendanceSheetStatusGroupID
        attendanceSheetStatusGroupProgram.ProgramID = programID
        Return attendanceSheetStatusGroupProgram
    End Function

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(ByVal value As Integer)
            If (_ID <> value) Then
                Me.ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property AttendanceSheetStatusGroupID() As Integer
        Get
            Return _AttendanceSheetStatusGroupID
        End Get
        Set(ByVal value As Integer)
            Me.ReportPropertyChanging("AttendanceSheetStatusGroupID")
            _AttendanceSheetStatusGroupID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AttendanceSheetStatusGroupID")
        End Set
    End Property
    Private _AttendanceSheetStatusGroupID As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ProgramID() As Integer
        Get
            Return _ProgramID
        End Get
        Set(ByVal value As Integer)
            Me.ReportPropertyChanging("ProgramID")
            _ProgramID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProgramID")
        End Set
    End Property
    Private _ProgramID As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkTimeSheetStatusGroupProgram_tblProgram", "Program")>  _
    Public Property Program() As Program
        Get
            ' The Program navigation uses its own association with role "Program". It returns
            ' Nothing until the related program is loaded or attached.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tlnkTimeSheetStatusGroupProgram_tblProgram", "Program").Value
        End Get
        Set(ByVal value As Program)
            ' Assigning Nothing removes the link to the program, and assigning a program replaces
            ' any previous one, because this end is a single reference.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tlnkTimeSheetStatusGroupProgram_tblProgram", "Program").Value = value
        End Set
    End Property

    <System.ComponentModel.Browsable(false),  _
     DataMemberAttribute()>  _
    Public Property ProgramReference() As  _
                    EntityReference(Of Program)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tlnkTimeSheetStatusGroupProgram_tblProgram", "Program")
        End Get
        Set(ByVal value As EntityReference(Of Program))
            ' A Nothing value is ignored. A non-null reference is attached with
            ' InitializeRelatedReference, the same pattern every Reference property in this file
            ' uses.
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Program)("CAREData.FK_tlnkTimeSheetStatusGroupProgram_tblProgram", "Program", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkTimeSheetStatusGroupProgram_tlkpTimeSheetStatusGroup", "tlkpTimeSheetStatusGroup")>  _
    Public Property AttendanceSheetStatusGroup() As AttendanceSheetStatusGroup
        Get
            ' This is the reverse end of
            ' AttendanceSheetStatusGroup.AttendanceSheetStatusGroupPrograms. The association
            ' string is the same one the group uses, and only the role string differs.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AttendanceSheetStatusGroup)("CAREData.FK_tlnkTimeSheetStatusGroupProgram_tlkpTimeSheetStatusGroup", "tlkpTimeSheetStatusGroup").Value
        End Get
        Set(ByVal value As AttendanceSheetStatusGroup)
            ' Re-pointing a link row to another group is reflected in both groups'
            ' AttendanceSheetStatusGroupPrograms collections when the entities are tracked
            ' together.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AttendanceSheetStatusGroup)("CAREData.FK_tlnkTimeSheetStatusGroupProgram_tlkpTimeSheetStatusGroup", "tlkpTimeSheetStatusGroup").Value = value
        End Set
    End Property

    <System.ComponentModel.Browsable(false),  _
     DataMemberAttribute()>  _
    Public Property AttendanceSheetStatusGroupReference() As  _
                    EntityReference(Of AttendanceSheetStatusGroup)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AttendanceSheetStatusGroup)("CAREData.FK_tlnkTimeSheetStatusGroupProgram_tlkpTimeSheetStatusGroup", "tlkpTimeSheetStatusGroup")
        End Get
        Set(ByVal value As EntityReference(Of AttendanceSheetStatusGroup))
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of AttendanceSheetStatusGroup)("CAREData.FK_tlnkTimeSheetStatusGroupProgram_tlkpTimeSheetStatusGroup", "tlkpTimeSheetStatusGroup", value)
            End If
        End Set
    End Property

End Class

''' <summary>
''' This is the smallest entity in the file: a key and one optional text column, with no
''' relationships.
''' </summary>
<Serializable(),  _
 System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="AttendanceSheetText"),  _
 System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
Public Class AttendanceSheetText
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject

    '''<summary>
    ''' Create a new AttendanceSheetText object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    Public Shared Function CreateAttendanceSheetText(id As Integer) As AttendanceSheetText
        ' Only the key is set, and Text starts as Nothing. Create with id 0 raises no change
        ' notification, because _ID is already 0.
        Dim attendanceSheetText As New AttendanceSheetText()
        attendanceSheetText.ID = id
        Return attendanceSheetText
    End Function

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(ByVal value As Integer)
            If (_ID <> value) Then
                Me.ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Text() As String
        Get
            Return _Text
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("Text")
            ' The true argument accepts Nothing. Like every non-key setter here, it reports a
            ' change even when the same text is assigned again.
            _Text = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Text")
        End Set
    End Property
    Private _Text As String

End Class
