''' <summary>
''' Entity Framework entity for a month lookup row: a byte key, a required English name and an
''' optional Spanish name. Each setter reports its change to the change tracker. The factory fills
''' only the two required members, so NameSpanish starts as Nothing.
''' </summary>
<System.Serializable()>
<System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="Month")>
<System.Runtime.Serialization.DataContractAttribute(IsReference:=True)>
Public Class Month
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject

    Public Sub New()
    End Sub

#Region "Factory Method"

    ''' <summary>
    ''' Create a new Month object.
    ''' </summary>
    ''' <param name="id">Initial value of the ID property.</param>
    ''' <param name="name">Initial value of the Name property.</param>
    Public Shared Function CreateMonth(ByVal id As Byte, ByVal name As String) As Month
        ' The id parameter is a Byte, which limits the key to 0 through 255. CreateMonth(1,
        ' Nothing) fails in the Name setter, because Name is non-nullable.
        Dim month As Month = New Month()
        month.ID = id
        month.Name = name
        Return month
    End Function

#End Region
#Region "Primitive Properties"

    ''' <summary>
    ''' Month number
    ''' </summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property ID() As Byte
        Get
            Return _ID
        End Get
        Set(ByVal value As Byte)
            ' Only a real key change is reported. Setting ID to its current value, such as 0 on a
            ' new instance, skips both notifications.
            If (_ID <> value) Then
                ReportPropertyChanging("ID")
                _ID = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Byte

    ''' <summary>
    ''' Name of month
    ''' </summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(ByVal value As String)
            ' Unlike ID, this setter reports a change even when the new name equals the old one.
            ReportPropertyChanging("Name")
            _Name = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String

    ''' <summary>
    ''' Spanish name of month
    ''' </summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property NameSpanish() As String
        Get
            Return _NameSpanish
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("NameSpanish")
            ' Passing isNullable True lets Nothing through, which matches this column's nullable
            ' declaration. Name passes False instead and throws on Nothing.
            _NameSpanish = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("NameSpanish")
        End Set
    End Property
    Private _NameSpanish As String

#End Region
End Class
