' Holds one family need-status record mapped as an Entity Framework complex type. It carries a
' record ID, a status ID with its text, an optional family member given as a byte-sized ID and a
' name, and start and stop dates held as strings. Setters follow the same bracketed pattern:
' Changing notice, StructuralObject.SetValidValue, field write, Changed notice. The shared factory
' fills the two non-nullable Integer columns, and the other five properties start as Nothing.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

<Serializable()>
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="sfrmFamily_lstNeedStatus_Result")>
<DataContractAttribute(IsReference:=True)>
Public Class sfrmFamily_lstNeedStatus_Result
    Inherits ComplexObject

    Private _FamilyNeedStatusID As Integer
    Private _NeedStatusID As Integer
    Private _NeedStatus As String
    ''' <summary>
    ''' Nullable(Of Byte) limits the member ID to 0 through 255, and Nothing means the column had no
    ''' value. Converting an Integer such as 300 into this type with CByte throws an
    ''' OverflowException before the setter ever runs.
    ''' </summary>
    Private _FamilyMemberID As Nullable(Of Byte)
    Private _FamilyMember As String
    ''' <summary>
    ''' The start and stop dates arrive as String and are stored as supplied. Nothing here converts
    ''' them to DateTime.
    ''' </summary>
    Private _StatusStartDateDisplay As String
    Private _StatusStopDateDisplay As String

    ''' <summary>
    ''' Both arguments are Integers, so no ConstraintException can arise here. FamilyMemberID and
    ''' all four String properties are left Nothing.
    ''' </summary>
    Public Shared Function CreatesfrmFamily_lstNeedStatus_Result(familyNeedStatusID As Integer, needStatusID As Integer) As sfrmFamily_lstNeedStatus_Result
        Dim sfrmFamily_lstNeedStatus_Result As New sfrmFamily_lstNeedStatus_Result()
        sfrmFamily_lstNeedStatus_Result.FamilyNeedStatusID = familyNeedStatusID
        sfrmFamily_lstNeedStatus_Result.NeedStatusID = needStatusID
        Return sfrmFamily_lstNeedStatus_Result
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property FamilyNeedStatusID() As Integer
        Get
            Return _FamilyNeedStatusID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("FamilyNeedStatusID")
            _FamilyNeedStatusID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyNeedStatusID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property NeedStatusID() As Integer
        Get
            Return _NeedStatusID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("NeedStatusID")
            _NeedStatusID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("NeedStatusID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property NeedStatus() As String
        Get
            Return _NeedStatus
        End Get
        Set(value As String)
            ReportPropertyChanging("NeedStatus")
            ' The True flag lets NeedStatus be Nothing without an exception, so the status text is
            ' optional even though NeedStatusID is required.
            _NeedStatus = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("NeedStatus")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FamilyMemberID() As Nullable(Of Byte)
        Get
            Return _FamilyMemberID
        End Get
        Set(value As Nullable(Of Byte))
            ReportPropertyChanging("FamilyMemberID")
            ' For a Nullable(Of Byte), SetValidValue returns the value unchanged, including
            ' Nothing.
            _FamilyMemberID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyMemberID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FamilyMember() As String
        Get
            Return _FamilyMember
        End Get
        Set(value As String)
            ReportPropertyChanging("FamilyMember")
            _FamilyMember = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("FamilyMember")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property StatusStartDateDisplay() As String
        Get
            Return _StatusStartDateDisplay
        End Get
        Set(value As String)
            ReportPropertyChanging("StatusStartDateDisplay")
            _StatusStartDateDisplay = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("StatusStartDateDisplay")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property StatusStopDateDisplay() As String
        Get
            Return _StatusStopDateDisplay
        End Get
        Set(value As String)
            ReportPropertyChanging("StatusStopDateDisplay")
            _StatusStopDateDisplay = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("StatusStopDateDisplay")
        End Set
    End Property

End Class
