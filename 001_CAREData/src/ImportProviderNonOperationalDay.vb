' Represents the CAREData ImportProviderNonOperationalDay entity as an Entity Framework
' EntityObject: a dated record tied to a provider, with a pay flag and an optional class name and
' room number. The shared factory fills the four non-nullable members. Each property setter
' brackets its write with ReportPropertyChanging and ReportPropertyChanged so the object context
' tracks edits. Only the ID setter checks for an unchanged value first, and the others notify on
' every assignment. DataContract with IsReference True keeps object identity when the entity is
' serialized.
Option Strict On
Option Explicit On

Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ImportProviderNonOperationalDay")>
<Serializable()>
<DataContract(IsReference:=True)>
Public Class ImportProviderNonOperationalDay
    Inherits EntityObject

    #Region "Factory Method"

    '''<summary>
    '''Create a new ImportProviderNonOperationalDay object.
    '''</summary>
    '''<param name="id">Initial value of ID.</param>
    '''<param name="providerID">Initial value of ProviderID.</param>
    '''<param name="nonOperationalDate">Initial value of NonOperationalDate.</param>
    '''<param name="nonOperationalPay">Initial value of NonOperationalPay.</param>
    Public Shared Function CreateImportProviderNonOperationalDay(id As Integer, providerID As Integer, nonOperationalDate As Date, nonOperationalPay As Boolean) As ImportProviderNonOperationalDay
        ' NonOperationalDate and NonOperationalPay are taken here alongside the two IDs because
        ' the model marks them non-nullable, while ClassName and RoomNumber are left Nothing. For
        ' example, calling it with (3, 7, someDate, True) gives ID 3, ProviderID 7, that date and
        ' NonOperationalPay True, with no class name or room.
        Dim importProviderNonOperationalDay As ImportProviderNonOperationalDay = New ImportProviderNonOperationalDay()
        importProviderNonOperationalDay.ID = id
        importProviderNonOperationalDay.ProviderID = providerID
        importProviderNonOperationalDay.NonOperationalDate = nonOperationalDate
        importProviderNonOperationalDay.NonOperationalPay = nonOperationalPay
        Return importProviderNonOperationalDay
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
            ' A new object starts with _ID of 0. Passing id 0 to the factory therefore skips these
            ' notifications, while any other id raises them.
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
    Public Property ClassName() As String
        Get
            Return Me._ClassName
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("ClassName")
            ' The True argument lets ClassName be Nothing, which matches IsNullable True in the
            ' attribute above.
            Me._ClassName = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("ClassName")
        End Set
    End Property
    Private _ClassName As String

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property RoomNumber() As Global.System.Nullable(Of Integer)
        Get
            Return Me._RoomNumber
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            Me.ReportPropertyChanging("RoomNumber")
            ' RoomNumber is Nullable(Of Integer), so Nothing here means no room is recorded, which
            ' is distinct from room 0.
            Me._RoomNumber = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RoomNumber")
        End Set
    End Property
    Private _RoomNumber As Global.System.Nullable(Of Integer)

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property NonOperationalDate() As Date
        Get
            Return Me._NonOperationalDate
        End Get
        Set(value As Date)
            Me.ReportPropertyChanging("NonOperationalDate")
            ' As a non-nullable Date, an unset value is the default Date rather than Nothing, so
            ' the factory is where a real date is normally supplied.
            Me._NonOperationalDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("NonOperationalDate")
        End Set
    End Property
    Private _NonOperationalDate As Date

    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property NonOperationalPay() As Boolean
        Get
            Return Me._NonOperationalPay
        End Get
        Set(value As Boolean)
            ' False is a real stored value here and not an absence, since this member cannot hold
            ' Nothing.
            Me.ReportPropertyChanging("NonOperationalPay")
            Me._NonOperationalPay = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("NonOperationalPay")
        End Set
    End Property
    Private _NonOperationalPay As Boolean

    #End Region

End Class
