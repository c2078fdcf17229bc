' Holds one header record per division as an Entity Framework EntityObject: a division key plus
' eleven nullable text fields for a primary contact, a supervisor contact and comments. Callers
' build an instance through CreateCCB18ReportHeader, which sets only the key, and then fill the
' text properties. Every setter wraps its field write between ReportPropertyChanging and
' ReportPropertyChanged so the object context sees the edit. The DataMember attributes let the
' same object travel through DataContractSerializer with object references preserved.
Imports System.ComponentModel.DataAnnotations
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports CAREData.CaseComment

<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="CCB18ReportHeader")>
<DataContractAttribute(IsReference:=True)>
Partial Public Class CCB18ReportHeader	'This is an EF data object created from tblCCB18ReportHeader.
    Inherits EntityObject

    ''' <summary>
    ''' The backing fields are written only through the property setters below. Assigning a field
    ''' directly would skip the change notifications those setters raise.
    ''' </summary>
    Private _DivisionID As Integer
    Private _ContactPerson As String
    Private _PhoneNumber As String
    Private _Extension As String
    Private _Title As String
    Private _EMail As String
    Private _SupervisorContactPerson As String
    Private _SupervisorPhoneNumber As String
    Private _SupervisorExtension As String
    Private _SupervisorTitle As String
    Private _SupervisorEMail As String
    Private _Comments As String

    ''' <summary>
    ''' Only the key is set, so every text property starts as Nothing, which IsNullable:=True
    ''' allows. Because the key setter skips equal values, CreateCCB18ReportHeader(0) leaves
    ''' _DivisionID at its default 0 and raises no change events. CreateCCB18ReportHeader(7) raises
    ''' both events and stores 7.
    ''' </summary>
    Public Shared Function CreateCCB18ReportHeader(divisionID As Integer) As CCB18ReportHeader
        Return New CCB18ReportHeader() With {.DivisionID = divisionID}
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property DivisionID() As Integer
        Get
            Return _DivisionID
        End Get
        Set(value As Integer)
            ' The equality guard means assigning the current key value raises nothing. Entity
            ' Framework does not allow the key of a context-tracked entity to change, so only a
            ' real change is reported.
            If (_DivisionID <> value) Then
                ReportPropertyChanging("DivisionID")
                _DivisionID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("DivisionID")
            End If
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ContactPerson() As String
        Get
            Return _ContactPerson
        End Get
        Set(value As String)
            ' Unlike the key, text setters have no equality check, so assigning the same string
            ' again still raises both change events. The True argument to SetValidValue marks the
            ' value as nullable, so Nothing is stored rather than rejected.
            ReportPropertyChanging("ContactPerson")
            _ContactPerson = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ContactPerson")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property PhoneNumber() As String
        Get
            Return _PhoneNumber
        End Get
        Set(value As String)
            ReportPropertyChanging("PhoneNumber")
            _PhoneNumber = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PhoneNumber")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Extension() As String
        Get
            Return _Extension
        End Get
        Set(value As String)
            ReportPropertyChanging("Extension")
            _Extension = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Extension")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Title() As String
        Get
            Return _Title
        End Get
        Set(value As String)
            ReportPropertyChanging("Title")
            _Title = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Title")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property EMail() As String
        Get
            Return _EMail
        End Get
        Set(value As String)
            ' The address is stored exactly as given; this setter applies no format or length
            ' check.
            ReportPropertyChanging("EMail")
            _EMail = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("EMail")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SupervisorContactPerson() As String
        Get
            Return _SupervisorContactPerson
        End Get
        Set(value As String)
            ReportPropertyChanging("SupervisorContactPerson")
            ' The supervisor fields follow the same pattern and are independent of the primary
            ' contact fields; nothing here copies between them or compares them.
            _SupervisorContactPerson = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SupervisorContactPerson")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SupervisorPhoneNumber() As String
        Get
            Return _SupervisorPhoneNumber
        End Get
        Set(value As String)
            ReportPropertyChanging("SupervisorPhoneNumber")
            _SupervisorPhoneNumber = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SupervisorPhoneNumber")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SupervisorExtension() As String
        Get
            Return _SupervisorExtension
        End Get
        Set(value As String)
            ReportPropertyChanging("SupervisorExtension")
            _SupervisorExtension = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SupervisorExtension")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SupervisorTitle() As String
        Get
            Return _SupervisorTitle
        End Get
        Set(value As String)
            ReportPropertyChanging("SupervisorTitle")
            _SupervisorTitle = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SupervisorTitle")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SupervisorEMail() As String
        Get
            Return _SupervisorEMail
        End Get
        Set(value As String)
            ReportPropertyChanging("SupervisorEMail")
            _SupervisorEMail = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SupervisorEMail")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Comments() As String
        Get
            Return _Comments
        End Get
        Set(value As String)
            ' Comments accepts any string, including Nothing and empty, and this class applies no
            ' length limit to it.
            ReportPropertyChanging("Comments")
            _Comments = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Comments")
        End Set
    End Property

End Class
