' Maps the ProviderNOATemplate entity of the CAREData model onto an Entity Framework EntityObject
' made only of scalar members: a key, six required Boolean flags and two optional strings. Each
' setter notifies the change tracker before and after writing its backing field. The class has no
' navigation properties, so it relates to no other entity through the relationship manager.
' CreateProviderNOATemplate covers exactly the non-nullable members and leaves TemplateType and
' NOAText as Nothing.
Imports System.Data.Entity
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


''' <summary>
''' IsReference on the data contract keeps object identity during data-contract serialization;
''' Serializable also allows binary serialization of the backing fields.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ProviderNOATemplate")>
<Serializable()>
<DataContractAttribute(IsReference:=True)>
Public Class ProviderNOATemplate
    Inherits EntityObject

    ''' <summary>
    ''' Argument order matters because all six flags are Booleans, so a swapped pair still compiles.
    ''' For example, CreateProviderNOATemplate(1, True, False, False, False, True, True) sets NOA,
    ''' Spanish and Letter and clears NOATermination, Certificate and RequestForDocumentation.
    ''' </summary>
    Public Shared Function CreateProviderNOATemplate(id As Integer, nOA As Boolean, nOATermination As Boolean, certificate As Boolean, requestForDocumentation As Boolean, spanish As Boolean, letter As Boolean) As ProviderNOATemplate
        Return New ProviderNOATemplate() With {.ID = id, .NOA = nOA, .NOATermination = nOATermination, .Certificate = certificate, .RequestForDocumentation = requestForDocumentation, .Spanish = spanish, .Letter = letter}
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(value As Integer)
            ' Only a different key reaches the change reports. Re-assigning the current ID does
            ' nothing, so the tracker never sees it as a key change on an entity it tracks.
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property NOA() As Boolean
        Get
            Return Me._NOA
        End Get
        Set(value As Boolean)
            ' No equality guard here: every assignment, even of the same value, goes through both
            ' ReportPropertyChanging and ReportPropertyChanged.
            Me.ReportPropertyChanging("NOA")
            Me._NOA = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("NOA")
        End Set
    End Property
    Private _NOA As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property NOATermination() As Boolean
        Get
            Return Me._NOATermination
        End Get
        Set(value As Boolean)
            ' NOATermination and NOA are independent flags; nothing in this class prevents both
            ' from being True at once.
            Me.ReportPropertyChanging("NOATermination")
            Me._NOATermination = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("NOATermination")
        End Set
    End Property
    Private _NOATermination As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Certificate() As Boolean
        Get
            Return Me._Certificate
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("Certificate")
            Me._Certificate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Certificate")
        End Set
    End Property
    Private _Certificate As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property RequestForDocumentation() As Boolean
        Get
            Return Me._RequestForDocumentation
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("RequestForDocumentation")
            Me._RequestForDocumentation = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RequestForDocumentation")
        End Set
    End Property
    Private _RequestForDocumentation As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TemplateType() As String
        Get
            Return Me._TemplateType
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("TemplateType")
            ' True marks TemplateType nullable, so Nothing is stored as is. It is a free string
            ' that is never checked against the Boolean flags.
            Me._TemplateType = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("TemplateType")
        End Set
    End Property
    Private _TemplateType As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Spanish() As Boolean
        Get
            Return Me._Spanish
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("Spanish")
            ' Required Boolean: SetValidValue returns it unchanged, and a template built with New
            ' instead of the factory starts False here.
            Me._Spanish = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Spanish")
        End Set
    End Property
    Private _Spanish As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property NOAText() As String
        Get
            Return Me._NOAText
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("NOAText")
            ' NOAText also accepts Nothing, and this setter applies no length check of its own.
            Me._NOAText = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("NOAText")
        End Set
    End Property
    Private _NOAText As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Letter() As Boolean
        Get
            Return Me._Letter
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("Letter")
            ' Letter is the last required flag and is set by the factory's final argument.
            Me._Letter = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Letter")
        End Set
    End Property
    Private _Letter As Boolean

End Class
