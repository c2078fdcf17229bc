' Holds the values of one record mapped as the Entity Framework complex type named in the
' attribute: a provider's ID and name, a notification type, and an optional reminder ID, due date
' and description. Every property setter runs the same four steps: announce the change, pass the
' value through StructuralObject.SetValidValue, store it in the private field, then announce that
' the change is done. The shared factory fills only the two columns mapped as non-nullable. All
' other properties keep their defaults until they are assigned.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

''' <summary>
''' Serializable covers the private fields for binary serialization. DataContract with IsReference
''' keeps one shared identity when the same instance appears more than once in a serialized graph.
''' </summary>
<Serializable()>
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="sfrmDashboard_Reminders_Provider_Result")>
<DataContractAttribute(IsReference:=True)>
Public Class sfrmDashboard_Reminders_Provider_Result
    Inherits ComplexObject

    Private _ProviderID As Integer
    Private _ProviderName As String
    Private _NotificationType As String
    ''' <summary>
    ''' ProviderReminderID and DueDate are Nullable, so Nothing means the column had no value.
    ''' ProviderID is a plain Integer and reads 0 until it is set.
    ''' </summary>
    Private _ProviderReminderID As Nullable(Of Integer)
    Private _DueDate As Nullable(Of DateTime)
    Private _Description As String

    ''' <summary>
    ''' Sets only ProviderID and NotificationType. NotificationType goes through the non-nullable
    ''' setter, so passing Nothing throws a ConstraintException and no object is returned.
    ''' </summary>
    Public Shared Function CreatesfrmDashboard_Reminders_Provider_Result(providerID As Integer, notificationType As String) As sfrmDashboard_Reminders_Provider_Result
        Dim sfrmDashboard_Reminders_Provider_Result As New sfrmDashboard_Reminders_Provider_Result()
        sfrmDashboard_Reminders_Provider_Result.ProviderID = providerID
        sfrmDashboard_Reminders_Provider_Result.NotificationType = notificationType
        Return sfrmDashboard_Reminders_Provider_Result
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ProviderID() As Integer
        Get
            Return _ProviderID
        End Get
        Set(value As Integer)
            ' The string literal must match the property name exactly. Changing is reported before
            ' the write and Changed after it. If SetValidValue throws, the field keeps its old
            ' value and no Changed notice is sent.
            ReportPropertyChanging("ProviderID")
            _ProviderID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProviderID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ProviderName() As String
        Get
            Return _ProviderName
        End Get
        Set(value As String)
            ReportPropertyChanging("ProviderName")
            _ProviderName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProviderName")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property NotificationType() As String
        Get
            Return _NotificationType
        End Get
        Set(value As String)
            ReportPropertyChanging("NotificationType")
            ' False marks this column as required, so SetValidValue throws on Nothing here.
            ' ProviderName and Description pass True and accept Nothing.
            _NotificationType = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("NotificationType")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ProviderReminderID() As Nullable(Of Integer)
        Get
            Return _ProviderReminderID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("ProviderReminderID")
            _ProviderReminderID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProviderReminderID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property DueDate() As Nullable(Of DateTime)
        Get
            Return _DueDate
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("DueDate")
            _DueDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DueDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Description() As String
        Get
            Return _Description
        End Get
        Set(value As String)
            ReportPropertyChanging("Description")
            _Description = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Description")
        End Set
    End Property

End Class
