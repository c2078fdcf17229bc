' Describes one CertificateText row of the CAREData model: a keyed block of text with an optional
' Spanish version and an Amendment flag. It is tracked through the change notifications of the
' inherited EntityObject. The factory sets only the two non-nullable members and leaves both texts
' Nothing.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="CertificateText")>
<Serializable()>
<DataContractAttribute(IsReference:=True)>
Public Class CertificateText
    Inherits EntityObject

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(value As Integer)
            ' Only an actual change of key is reported; re-assigning the same ID raises no
            ' notifications.
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Text() As String
        Get
            Return Me._Text
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("Text")
            ' Passing True lets Text hold Nothing, and CertificateTextSpanish below is handled the
            ' same way.
            Me._Text = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Text")
        End Set
    End Property
    Private _Text As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Amendment() As Boolean
        Get
            Return Me._Amendment
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("Amendment")
            Me._Amendment = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Amendment")
        End Set
    End Property
    Private _Amendment As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CertificateTextSpanish() As String
        Get
            Return Me._CertificateTextSpanish
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("CertificateTextSpanish")
            Me._CertificateTextSpanish = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CertificateTextSpanish")
        End Set
    End Property
    Private _CertificateTextSpanish As String

    ''' <summary>
    ''' Returns an instance that is not attached to any context. For example, id = 0 raises no ID
    ''' notification because the field already holds 0.
    ''' </summary>
    Public Shared Function CreateCertificateText(id As Integer, amendment As Boolean) As CertificateText
        Dim newCertificateText = New CertificateText
        newCertificateText.ID = id
        newCertificateText.Amendment = amendment
        Return newCertificateText
    End Function
End Class
