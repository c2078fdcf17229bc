' Maps one ObjectControl entity of the CAREData model onto the Entity Framework's EntityObject
' change tracking, so every scalar assignment runs ReportPropertyChanging,
' StructuralObject.SetValidValue and ReportPropertyChanged around the write to its backing field.
' The shared factory builds an instance from the four non-nullable members, and the other scalars
' stay Nothing until a caller sets them. Two navigation members reach the related [Object] entity
' and the child ObjectControlProperty rows through the RelationshipManager. Each navigation call
' is keyed by a relationship name and a role name that must match the model exactly. DataContract
' with IsReference lets a control and its child properties, which point back to it, serialize as
' one graph without looping.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

'''<summary>
''' No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ObjectControl"),
 Serializable(),
 DataContract(IsReference:=True)>
Public Class ObjectControl
    Inherits EntityObject


    ''' <summary>
    ''' Assigns through the public setters, so a new instance gets the same validation and change
    ''' notifications as a later edit. ID is set first, then the two required strings. For example,
    ''' CreateObjectControl(5, "txtA", Nothing, 3) sets ID and ControlName, then throws a
    ''' ConstraintException in the ControlAlias setter, so the partly built object is never
    ''' returned. ObjectID is a plain Integer, so 0 is accepted like any other value.
    ''' </summary>
    Public Shared Function CreateObjectControl(id As Integer, controlName As String, controlAlias As String, objectID As Integer) As ObjectControl
        Dim newControl As New ObjectControl()
        newControl.ID = id
        newControl.ControlName = controlName
        newControl.ControlAlias = controlAlias
        newControl.ObjectID = objectID

        Return newControl
    End Function

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <DataMember()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            ' The equality check means that assigning the current key again, for example 7 over 7,
            ' raises no notifications. Only a real change reaches ReportPropertyChanging, and the
            ' Entity Framework rejects that change for the key member of an entity a context is
            ' already tracking.
            If _ID <> value Then
                ReportPropertyChanging("ID")
                _ID = Global.System.Data.Entity.Core.Objects.DataClasses.
                        StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <DataMember()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property ControlType() As Global.System.Nullable(Of Integer)
        Get
            Return _ControlType
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            ' Unlike ID, this setter has no equality check, so assigning the value the field
            ' already holds still raises both change notifications. The other non-key setters in
            ' this class follow the same rule.
            ReportPropertyChanging("ControlType")
            ' For a Nullable(Of Integer), SetValidValue returns its argument as given, Nothing
            ' included, so no range is enforced here.
            _ControlType = Global.System.Data.Entity.Core.Objects.DataClasses.
                        StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ControlType")
        End Set
    End Property
    Private _ControlType As Global.System.Nullable(Of Integer)

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <DataMember()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property ObjectSub1() As String
        Get
            Return _ObjectSub1
        End Get
        Set(value As String)
            ReportPropertyChanging("ObjectSub1")
            ' The True argument declares the column nullable, so Nothing is stored as is.
            ' ControlName and ControlAlias pass False instead, which makes SetValidValue throw a
            ' ConstraintException when given Nothing.
            _ObjectSub1 = Global.System.Data.Entity.Core.Objects.DataClasses.
                        StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ObjectSub1")
        End Set
    End Property
    Private _ObjectSub1 As String

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <DataMember()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property ObjectSub2() As String
        Get
            Return _ObjectSub2
        End Get
        Set(value As String)
            ReportPropertyChanging("ObjectSub2")
            _ObjectSub2 = Global.System.Data.Entity.Core.Objects.DataClasses.
                        StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ObjectSub2")
        End Set
    End Property
    Private _ObjectSub2 As String

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <DataMember()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    Public Property ControlName() As String
        Get
            Return _ControlName
        End Get
        Set(value As String)
            ReportPropertyChanging("ControlName")
            ' If value is Nothing, SetValidValue throws after ReportPropertyChanging has run but
            ' before the field is written. The old name is therefore kept, and
            ' ReportPropertyChanged is never raised for that attempt.
            _ControlName = Global.System.Data.Entity.Core.Objects.DataClasses.
                        StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("ControlName")
        End Set
    End Property
    Private _ControlName As String

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <DataMember()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    Public Property ControlAlias() As String
        Get
            Return _ControlAlias
        End Get
        Set(value As String)
            ReportPropertyChanging("ControlAlias")
            ' Follows the same required-string rule as ControlName, and the factory depends on it
            ' to reject a missing alias.
            _ControlAlias = Global.System.Data.Entity.Core.Objects.DataClasses.
                        StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("ControlAlias")
        End Set
    End Property
    Private _ControlAlias As String

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <DataMember()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property RowSource() As String
        Get
            Return _RowSource
        End Get
        Set(value As String)
            ReportPropertyChanging("RowSource")
            _RowSource = Global.System.Data.Entity.Core.Objects.DataClasses.
                        StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("RowSource")
        End Set
    End Property
    Private _RowSource As String

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <DataMember()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property ColumnCount() As Global.System.Nullable(Of Byte)
        Get
            Return _ColumnCount
        End Get
        Set(value As Global.System.Nullable(Of Byte))
            ReportPropertyChanging("ColumnCount")
            ' The Byte type limits ColumnCount to 0 through 255 or Nothing, and SetValidValue adds
            ' no further check of its own.
            _ColumnCount = Global.System.Data.Entity.Core.Objects.DataClasses.
                        StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ColumnCount")
        End Set
    End Property
    Private _ColumnCount As Global.System.Nullable(Of Byte)

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <DataMember()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property DisplayColumn() As Global.System.Nullable(Of Byte)
        Get
            Return _DisplayColumn
        End Get
        Set(value As Global.System.Nullable(Of Byte))
            ReportPropertyChanging("DisplayColumn")
            ' Follows the same rule as ColumnCount: any Byte value or Nothing is stored unchanged.
            _DisplayColumn = Global.System.Data.Entity.Core.Objects.DataClasses.
                        StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DisplayColumn")
        End Set
    End Property
    Private _DisplayColumn As Global.System.Nullable(Of Byte)

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <DataMember()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    Public Property ObjectID() As Integer
        Get
            Return _ObjectID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("ObjectID")
            ' ObjectID is non-nullable, so a control built without the factory carries 0, the
            ' Integer default, until a caller assigns it.
            _ObjectID = Global.System.Data.Entity.Core.Objects.DataClasses.
                        StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ObjectID")
        End Set
    End Property
    Private _ObjectID As Integer

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <DataMember()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property CARENETControlName() As String
        Get
            Return _CARENETControlName
        End Get
        Set(value As String)
            ReportPropertyChanging("CARENETControlName")
            _CARENETControlName = Global.System.Data.Entity.Core.Objects.DataClasses.
                        StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("CARENETControlName")
        End Set
    End Property
    Private _CARENETControlName As String

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <DataMember()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property CARENETObjectSub() As String
        Get
            Return _CARENETObjectSub
        End Get
        Set(value As String)
            ReportPropertyChanging("CARENETObjectSub")
            _CARENETObjectSub = Global.System.Data.Entity.Core.Objects.DataClasses.
                        StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("CARENETObjectSub")
        End Set
    End Property
    Private _CARENETObjectSub As String

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <XmlIgnore(), SoapIgnore(), DataMember()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpObjectControl_tlkpObject", "tlkpObject")>
    Public Property [Object]() As [Object]
        Get
            ' Reads Value from the EntityReference for the FK_tlkpObjectControl_tlkpObject
            ' relationship with role tlkpObject. The result is Nothing when the reference
            ' currently holds no entity, so callers must check it before use.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.
                       GetRelatedReference(Of [Object])("CAREData.FK_tlkpObjectControl_tlkpObject",
                                                        "tlkpObject").Value
        End Get
        Set(value As [Object])
            ' Assigning Value repoints this control's relationship in the tracker, and assigning
            ' Nothing clears it.
            CType(Me, IEntityWithRelationships).RelationshipManager.
                         GetRelatedReference(Of [Object])("CAREData.FK_tlkpObjectControl_tlkpObject",
                                                          "tlkpObject").Value = value
        End Set
    End Property

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(False), DataMember()>
    Public Property ObjectReference() As EntityReference(Of [Object])
        Get
            ' Returns the EntityReference itself rather than its Value, so a caller can Load it or
            ' read its EntityKey without the related entity in memory. Browsable(False) hides it
            ' from designer property grids.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.
                        GetRelatedReference(Of [Object])("CAREData.FK_tlkpObjectControl_tlkpObject",
                                                         "tlkpObject")
        End Get
        Set(value As EntityReference(Of [Object]))
            ' The Nothing check means that assigning an empty member leaves the existing reference
            ' alone. A non-Nothing value goes to InitializeRelatedReference, which binds that
            ' reference to this entity under the same relationship and role; because the member is
            ' a DataMember, this is the path a DataContract deserializer uses to restore it.
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.
                        InitializeRelatedReference(Of [Object])("CAREData.FK_tlkpObjectControl_tlkpObject",
                                                                "tlkpObject", value)
            End If
        End Set
    End Property

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <XmlIgnore(), SoapIgnore(), DataMember()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData",
                                                "FK_tlnkObjectControlProperty_tlkpObjectControl",
                                                "tlnkObjectControlProperty")>
    Public Property ObjectControlProperties() As EntityCollection(Of ObjectControlProperty)
        Get
            ' Returns the live EntityCollection of ObjectControlProperty children, so adding or
            ' removing items here changes the relationship in the tracker. A collection with
            ' nothing related or nothing loaded simply has a count of 0.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.
                        GetRelatedCollection(Of ObjectControlProperty)("CAREData.FK_tlnkObjectControlProperty_tlkpObjectControl",
                                                                       "tlnkObjectControlProperty")
        End Get
        Set(value As EntityCollection(Of ObjectControlProperty))
            ' As with ObjectReference, Nothing is ignored, and a supplied collection is bound
            ' through InitializeRelatedCollection under the same relationship and role.
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.
                        InitializeRelatedCollection(Of ObjectControlProperty)("CAREData.FK_tlnkObjectControlProperty_tlkpObjectControl",
                                                                               "tlnkObjectControlProperty", value)
            End If
        End Set
    End Property
End Class
