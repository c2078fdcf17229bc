' Holds one need-status record mapped as an Entity Framework complex type. It pairs two Integer
' identifiers with status text, a family member code and name, primary and secondary first and
' last names, and start and stop dates. The two Integers are the only non-nullable columns and the
' only values the shared factory sets. Every String is optional and stays Nothing until assigned.
' Each setter raises a Changing notice, validates through StructuralObject.SetValidValue, stores
' the private field, then raises a Changed notice, so the notices bracket exactly one write.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

<Serializable()>
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="sfrmFamilyServiceNeed_lstNeedStatus_Result")>
<DataContractAttribute(IsReference:=True)>
Public Class sfrmFamilyServiceNeed_lstNeedStatus_Result
    Inherits ComplexObject

    Private _ID As Integer
    Private _NeedStatusID As Integer
    Private _NeedStatus As String
    Private _FamilyMemberCode As String
    Private _PrimaryFirstName As String
    Private _PrimaryLastName As String
    ''' <summary>
    ''' The two name pairs are nullable independently of each other. Any of the four may be Nothing
    ''' while the others hold text.
    ''' </summary>
    Private _SecondaryFirstName As String
    Private _SecondaryLastName As String
    Private _FamilyMember As String
    ''' <summary>
    ''' StartDate and StopDate are String fields, so whatever text the source supplies is stored as
    ''' it is. Nothing in this class parses, compares or checks it as a date.
    ''' </summary>
    Private _StartDate As String
    Private _StopDate As String

    ''' <summary>
    ''' Takes only the two Integer columns. Value types cannot be Nothing, so this factory never
    ''' fails validation. All nine String properties are left Nothing.
    ''' </summary>
    Public Shared Function CreatesfrmFamilyServiceNeed_lstNeedStatus_Result(id As Integer, needStatusID As Integer) As sfrmFamilyServiceNeed_lstNeedStatus_Result
        Dim sfrmFamilyServiceNeed_lstNeedStatus_Result As New sfrmFamilyServiceNeed_lstNeedStatus_Result()
        sfrmFamilyServiceNeed_lstNeedStatus_Result.ID = id
        sfrmFamilyServiceNeed_lstNeedStatus_Result.NeedStatusID = needStatusID
        Return sfrmFamilyServiceNeed_lstNeedStatus_Result
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            ' The literal passed to ReportPropertyChanging and ReportPropertyChanged must equal
            ' the property name. If the property is renamed and these strings are not, the
            ' notifications point at a name that no longer exists.
            ReportPropertyChanging("ID")
            _ID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ID")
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
            ' NeedStatusID reads 0 when an instance is created with New instead of through the
            ' factory.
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
            ' True marks NeedStatus as optional, so Nothing is stored rather than rejected. The
            ' same flag is passed by every String property of this class.
            _NeedStatus = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("NeedStatus")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FamilyMemberCode() As String
        Get
            Return _FamilyMemberCode
        End Get
        Set(value As String)
            ReportPropertyChanging("FamilyMemberCode")
            _FamilyMemberCode = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("FamilyMemberCode")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property PrimaryFirstName() As String
        Get
            Return _PrimaryFirstName
        End Get
        Set(value As String)
            ReportPropertyChanging("PrimaryFirstName")
            _PrimaryFirstName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PrimaryFirstName")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property PrimaryLastName() As String
        Get
            Return _PrimaryLastName
        End Get
        Set(value As String)
            ReportPropertyChanging("PrimaryLastName")
            _PrimaryLastName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PrimaryLastName")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SecondaryFirstName() As String
        Get
            Return _SecondaryFirstName
        End Get
        Set(value As String)
            ReportPropertyChanging("SecondaryFirstName")
            _SecondaryFirstName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SecondaryFirstName")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SecondaryLastName() As String
        Get
            Return _SecondaryLastName
        End Get
        Set(value As String)
            ReportPropertyChanging("SecondaryLastName")
            _SecondaryLastName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SecondaryLastName")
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
    Public Property StartDate() As String
        Get
            Return _StartDate
        End Get
        Set(value As String)
            ReportPropertyChanging("StartDate")
            ' Assigning Nothing is allowed and still raises both notices, so listeners see a
            ' change even when the start date is cleared.
            _StartDate = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("StartDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property StopDate() As String
        Get
            Return _StopDate
        End Get
        Set(value As String)
            ReportPropertyChanging("StopDate")
            _StopDate = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("StopDate")
        End Set
    End Property

End Class
