' Represents the CAREData ImportProviderLog entity as an Entity Framework EntityObject. It holds a
' key ID, a required ProviderID, and an optional LogDate and LogNotes. The shared factory sets the
' two non-nullable values. Every setter wraps its write in ReportPropertyChanging and
' ReportPropertyChanged so the object context's change tracker records the edit. DataContract with
' IsReference True makes the serializer keep shared references instead of writing duplicate copies
' of the object.
Option Strict On
Option Explicit On

Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ImportProviderLog")>
<Serializable()>
<DataContract(IsReference:=True)>
Public Class ImportProviderLog
    Inherits EntityObject

    #Region "Factory Method"

    '''<summary>
    '''Create a new ImportProviderLog object.
    '''</summary>
    '''<param name="id">Initial value of ID.</param>
    '''<param name="providerID">Initial value of ProviderID.</param>
    Public Shared Function CreateImportProviderLog(id As Integer, providerID As Integer) As ImportProviderLog
        ' Only the values the model marks non-nullable are required here, so LogDate and LogNotes
        ' stay Nothing until set. For example, CreateImportProviderLog(5, 12) yields ID 5,
        ' ProviderID 12 and both optional members empty.
        Dim importProviderLog As ImportProviderLog = New ImportProviderLog()
        importProviderLog.ID = id
        importProviderLog.ProviderID = providerID
        Return importProviderLog
    End Function

    #End Region

    #Region "Primitive Properties"

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(value As Integer)
            ' Unlike the other setters, the key setter skips notification when the value is
            ' unchanged. Assigning the current key, such as 0 on a freshly constructed object,
            ' raises no change events.
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ProviderID() As Integer
        Get
            Return Me._ProviderID
        End Get
        Set(value As Integer)
            ' There is no equality check here, so assigning the same ProviderID again still
            ' reports a change to the tracker.
            Me.ReportPropertyChanging("ProviderID")
            Me._ProviderID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProviderID")
        End Set
    End Property
    Private _ProviderID As Integer

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property LogDate() As Global.System.Nullable(Of Date)
        Get
            Return Me._LogDate
        End Get
        Set(value As Global.System.Nullable(Of Date))
            Me.ReportPropertyChanging("LogDate")
            Me._LogDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("LogDate")
        End Set
    End Property
    Private _LogDate As Global.System.Nullable(Of Date)

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property LogNotes() As String
        Get
            Return Me._LogNotes
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("LogNotes")
            ' The True argument allows Nothing, which matches IsNullable True on this property.
            Me._LogNotes = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("LogNotes")
        End Set
    End Property
    Private _LogNotes As String

    #End Region

End Class
