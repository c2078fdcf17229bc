' Maps the DirectDepositAccountType lookup of the CAREData model to an Entity Framework entity
' with a byte key and three required strings. The factory sets all four values. Each setter
' reports its change to the change tracker through ReportPropertyChanging and
' ReportPropertyChanged.
Imports System.Runtime.Serialization
Imports System.Data.Entity.Core.Objects.DataClasses
Imports EntityState = System.Data.Entity.EntityState


<DataContract(IsReference:=True), Serializable(), EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="DirectDepositAccountType")> _
Public Class DirectDepositAccountType
    Inherits EntityObject

#Region "Factory Method"

    ''' <summary>
    ''' Create a new DirectDepositAccountType object.
    ''' </summary>
    ''' <param name="id">Initial value of ID.</param>
    ''' <param name="name">Initial value of Name.</param>
    ''' <param name="code">Initial value of Code.</param>
    ''' <param name="exportCode">Initial value of ExportCode.</param>
    Public Shared Function CreateDirectDepositAccountType(id As Byte, name As String, code As String, exportCode As String) As DirectDepositAccountType
        ' None of the three strings may be Nothing, because the setters validate them with
        ' nullability False. For example, CreateDirectDepositAccountType(1, Nothing, "C", "E")
        ' throws at the Name assignment, before Code is ever set.
        Dim DirectDepositAccountType As New DirectDepositAccountType()
        DirectDepositAccountType.ID = id
        DirectDepositAccountType.Name = name
        DirectDepositAccountType.Code = code
        DirectDepositAccountType.ExportCode = exportCode
        Return DirectDepositAccountType
    End Function

#End Region

#Region "Primitive Properties"

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()>
    Public Property ID() As Byte
        Get
            Return _ID
        End Get
        Set
            ' The key is a Byte, so IDs range from 0 to 255. The guard skips change reporting when
            ' the same value is assigned, which keeps an unchanged key away from the tracker's
            ' rule against modifying keys.
            If _ID <> Value Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(Value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Byte

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set
            ReportPropertyChanging("Name")
            ' With False, SetValidValue throws a ConstraintException on Nothing, and Code and
            ' ExportCode follow the same rule. On an instance made with New instead of the
            ' factory, the field stays Nothing until a value is assigned.
            _Name = StructuralObject.SetValidValue(Value, False)
            ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property Code() As String
        Get
            Return _Code
        End Get
        Set
            ReportPropertyChanging("Code")
            _Code = StructuralObject.SetValidValue(Value, False)
            ReportPropertyChanged("Code")
        End Set
    End Property
    Private _Code As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property ExportCode() As String
        Get
            Return _ExportCode
        End Get
        Set
            ReportPropertyChanging("ExportCode")
            _ExportCode = StructuralObject.SetValidValue(Value, False)
            ReportPropertyChanged("ExportCode")
        End Set
    End Property
    Private _ExportCode As String

#End Region


End Class
