' Maps a schedule memo onto an Entity Framework entity with an Int32 key and two optional strings,
' Type and Text. The factory sets only the key, so both strings start as Nothing. Each setter
' reports the change to the tracker before and after storing the value.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

<Serializable(), _
 EdmEntityType(NamespaceName:="CAREData", Name:="ScheduleMemo"), _
 DataContract(IsReference:=True)> _
Public Class ScheduleMemo
    Inherits EntityObject

#Region "Factory Method"

    ''' <summary>
    ''' Create a new ScheduleMemo object.
    ''' </summary>
    ''' <param name="id">Initial value of ID.</param>
    Public Shared Function CreateScheduleMemo(ByVal id As Int32) As ScheduleMemo
        Dim newScheduleMemo As New ScheduleMemo
        newScheduleMemo.ID = id
        Return newScheduleMemo
    End Function

#End Region

#Region "Primitive Properties"

    ''' <summary>
    ''' Primitive property.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False), _
     DataMember()> _
    Public Property ID() As Int32
        Get
            Return _ID
        End Get
        Set(ByVal value As Int32)
            ' Only a differing key is reported, because a tracked entity's key cannot be changed.
            If _ID <> value Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Int32

    ''' <summary>
    ''' Primitive property.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), _
     DataMember()> _
    Public Property Type() As String
        Get
            Return _Type
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Type")
            ' Passing True lets SetValidValue accept Nothing, so clearing Type or Text never
            ' throws. No length check is made here.
            _Type = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Type")
        End Set
    End Property
    Private _Type As String

    ''' <summary>
    ''' Primitive property.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True), _
     DataMember()> _
    Public Property Text() As String
        Get
            Return _Text
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Text")
            _Text = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Text")
        End Set
    End Property
    Private _Text As String

#End Region

End Class
