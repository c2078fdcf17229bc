' Records, as an Entity Framework ObjectContext entity keyed by a string item, whether that item
' is locked and an integer user ID. The factory sets all three required values, and setters report
' each change to change tracking around the assignment.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

<EdmEntityType(NamespaceName:="CAREData", Name:="Lock"), DataContract(IsReference:=True), Serializable()>
Public Class Lock
    Inherits EntityObject

#Region "Factory Method"

    ''' <summary>
    ''' Create a new Lock object.
    ''' </summary>
    Public Shared Function CreateLock(item As Global.System.String, locked As Global.System.Boolean, userID As Global.System.Int32) As Lock
        ' Item, the key, is set first. A Nothing item throws from SetValidValue before Locked and
        ' UserID are assigned.
        Dim lock As New Lock()
        lock.Item = item
        lock.Locked = locked
        lock.UserID = userID
        Return lock
    End Function

#End Region

#Region "Primitive Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False), DataMember()>
    Public Property Item() As Global.System.String
        Get
            Return _Item
        End Get
        Set(value As Global.System.String)
            ' VB string inequality treats Nothing and an empty string as equal. Assigning an empty
            ' string to a fresh Lock therefore leaves the field Nothing and raises no
            ' notifications, while any other different string goes through validation.
            If _Item <> value Then
                ReportPropertyChanging("Item")
                ' False makes the key non-nullable, so a Nothing value that differs from the
                ' current key throws.
                _Item = StructuralObject.SetValidValue(value, False)
                ReportPropertyChanged("Item")
            End If
        End Set
    End Property
    Private _Item As Global.System.String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), DataMember()>
    Public Property Locked() As Global.System.Boolean
        Get
            Return _Locked
        End Get
        Set(value As Global.System.Boolean)
            ' Locked has no comparison guard, so setting it to its current value still raises both
            ' notifications.
            ReportPropertyChanging("Locked")
            _Locked = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Locked")
        End Set
    End Property
    Private _Locked As Global.System.Boolean

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), DataMember()>
    Public Property UserID() As Global.System.Int32
        Get
            Return _UserID
        End Get
        Set(value As Global.System.Int32)
            ReportPropertyChanging("UserID")
            ' The user ID is stored as given, with no range or existence check in this class.
            _UserID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UserID")
        End Set
    End Property
    Private _UserID As Global.System.Int32

#End Region

End Class
