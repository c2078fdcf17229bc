' Defines four Entity Framework complex types, each a plain holder of nullable scalar values
' mapped to a complex type in the CAREData conceptual model. Every class inherits ComplexObject,
' keeps its values in private backing fields, and exposes them through properties whose setters
' call ReportPropertyChanging, then StructuralObject.SetValidValue, then ReportPropertyChanged.
' That order lets change tracking see the old value before the field is overwritten and the new
' one after. The classes share no state with one another. Apart from the setter order, no call
' sequence is required.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization


''' <summary>
''' Serializable permits binary serialization of the backing fields. The Name in
''' EdmComplexTypeAttribute must match the complex type name in the CAREData model, or
''' materialization cannot bind this class. IsReference:=True makes the data contract serializer
''' keep object identity, so one instance referenced twice is written once.
''' </summary>
<Serializable()>
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="SQLInformationItem")>
<DataContractAttribute(IsReference:=True)>
Public Class SQLInformationItem
    Inherits ComplexObject

    ''' <summary>
    ''' All three fields are strings that may hold Nothing, because every setter below passes True
    ''' as the nullable flag.
    ''' </summary>
    Private _SQLVersion As String
    Private _DataBaseName As String
    Private _ServerName As String

    ''' <summary>
    ''' IsNullable:=True here must stay in step with the True passed to SetValidValue in the setter.
    ''' If the model or this flag changed to non-nullable while the setter still allowed Nothing,
    ''' the two would disagree about null values.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SQLVersion() As String
        Get
            Return _SQLVersion
        End Get
        Set(value As String)
            ' Raised before the field changes, so listeners and any owning entity's tracker can
            ' capture the value being replaced.
            ReportPropertyChanging("SQLVersion")
            ' With the second argument True, SetValidValue returns the string unchanged, Nothing
            ' included. Passing False would make a Nothing value throw instead of being stored.
            _SQLVersion = StructuralObject.SetValidValue(value, True)
            ' Raised only after the assignment, so handlers reading SQLVersion see the new value.
            ReportPropertyChanged("SQLVersion")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property DataBaseName() As String
        Get
            Return _DataBaseName
        End Get
        Set(value As String)
            ReportPropertyChanging("DataBaseName")
            ' Same changing, validate, changed sequence as SQLVersion. Reordering these three
            ' calls would report a change before or after the stored value actually matches it.
            _DataBaseName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("DataBaseName")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ServerName() As String
        Get
            Return _ServerName
        End Get
        Set(value As String)
            ReportPropertyChanging("ServerName")
            ' ServerName follows the same nullable-string rule: SetValidValue with True stores
            ' Nothing as is, and an empty string is kept as an empty string.
            _ServerName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ServerName")
        End Set
    End Property
End Class

REM  spmFamilyNOA_Insert_Result
<Serializable()>
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="spmFamilyNOA_Insert_Result")>
<DataContractAttribute(IsReference:=True)>
Public Class spmFamilyNOA_Insert_Result
    Inherits ComplexObject

    ''' <summary>
    ''' Every field is a Nullable value type, so a missing or NULL column arrives as Nothing rather
    ''' than a default such as 0 or DateTime.MinValue. Callers must check HasValue before reading
    ''' Value.
    ''' </summary>
    Private _StartDate As Nullable(Of DateTime)
    Private _StopDate As Nullable(Of DateTime)
    ''' <summary>
    ''' Byte limits this value to 0 through 255; a wider value cannot be assigned without a
    ''' conversion that fails or narrows first.
    ''' </summary>
    Private _CalcOption As Nullable(Of Byte)
    Private _FamilyID As Nullable(Of Integer)
    Private _ChildID As Nullable(Of Integer)
    Private _ProgramID As Nullable(Of Integer)
    Private _ProgramGroupID As Nullable(Of Integer)
    Private _ScheduleID As Nullable(Of Integer)
    Private _ProviderID As Nullable(Of Integer)
    Private _SpecialistID As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property StartDate() As Nullable(Of DateTime)
        Get
            Return _StartDate
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("StartDate")
            ' The Nullable(Of DateTime) overload of SetValidValue takes no nullable flag and
            ' stores Nothing as Nothing. Unlike the string setters, there is no argument here that
            ' controls null handling.
            _StartDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StartDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property StopDate() As Nullable(Of DateTime)
        Get
            Return _StopDate
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("StopDate")
            ' StopDate is stored independently of StartDate; nothing in this setter checks that it
            ' falls after StartDate or that either one is present.
            _StopDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StopDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CalcOption() As Nullable(Of Byte)
        Get
            Return _CalcOption
        End Get
        Set(value As Nullable(Of Byte))
            ReportPropertyChanging("CalcOption")
            ' CalcOption is passed through SetValidValue as is, with no range check beyond what
            ' the Byte type already enforces.
            _CalcOption = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CalcOption")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FamilyID() As Nullable(Of Integer)
        Get
            Return _FamilyID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("FamilyID")
            ' The ID setters all follow one pattern. A Nothing value clears the field and still
            ' raises both change notifications, just as a real number does.
            _FamilyID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ChildID() As Nullable(Of Integer)
        Get
            Return _ChildID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("ChildID")
            _ChildID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ChildID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ProgramID() As Nullable(Of Integer)
        Get
            Return _ProgramID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("ProgramID")
            ' Because the property name is passed as a string literal, a rename must update the
            ' literal here and in ReportPropertyChanged too. Otherwise notifications name a
            ' property that no longer exists.
            _ProgramID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProgramID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ProgramGroupID() As Nullable(Of Integer)
        Get
            Return _ProgramGroupID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("ProgramGroupID")
            _ProgramGroupID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProgramGroupID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ScheduleID() As Nullable(Of Integer)
        Get
            Return _ScheduleID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("ScheduleID")
            ' ScheduleID follows the identical notify, assign, notify pattern used by the other
            ' integer properties in this class.
            _ScheduleID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ScheduleID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ProviderID() As Nullable(Of Integer)
        Get
            Return _ProviderID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("ProviderID")
            _ProviderID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProviderID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SpecialistID() As Nullable(Of Integer)
        Get
            Return _SpecialistID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("SpecialistID")
            ' SpecialistID is the last of the ten members. Serialization and model mapping depend
            ' on the attributes above each property, not on declaration order.
            _SpecialistID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SpecialistID")
        End Set
    End Property
End Class

''' <summary>
''' Its fields, properties and setters match spmFamilyNOA_Insert_Result member for member, but it is
''' a separate type bound to a different model name. Neither class can stand in for the other, and
''' an edit to one does not carry over to the other.
''' </summary>
<Serializable()>
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="spmFamilyNOA_FamilyFeeProjectionInsert_Result")>
<DataContractAttribute(IsReference:=True)>
Public Class spmFamilyNOA_FamilyFeeProjectionInsert_Result
    Inherits ComplexObject

    ''' <summary>
    ''' Same ten nullable fields as the previous class. A column that is absent or NULL in the
    ''' source leaves the matching field at Nothing.
    ''' </summary>
    Private _StartDate As Nullable(Of DateTime)
    Private _StopDate As Nullable(Of DateTime)
    Private _CalcOption As Nullable(Of Byte)
    Private _FamilyID As Nullable(Of Integer)
    Private _ChildID As Nullable(Of Integer)
    Private _ProgramID As Nullable(Of Integer)
    Private _ProgramGroupID As Nullable(Of Integer)
    Private _ScheduleID As Nullable(Of Integer)
    Private _ProviderID As Nullable(Of Integer)
    Private _SpecialistID As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property StartDate() As Nullable(Of DateTime)
        Get
            Return _StartDate
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("StartDate")
            ' Assignment goes through SetValidValue between the two notifications, exactly as in
            ' the sibling class, so tracking behaves the same for both result types.
            _StartDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StartDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property StopDate() As Nullable(Of DateTime)
        Get
            Return _StopDate
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("StopDate")
            _StopDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StopDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CalcOption() As Nullable(Of Byte)
        Get
            Return _CalcOption
        End Get
        Set(value As Nullable(Of Byte))
            ReportPropertyChanging("CalcOption")
            ' CalcOption again holds a Byte, so any value outside 0 through 255 must be rejected
            ' or converted before it reaches this setter.
            _CalcOption = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CalcOption")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FamilyID() As Nullable(Of Integer)
        Get
            Return _FamilyID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("FamilyID")
            _FamilyID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ChildID() As Nullable(Of Integer)
        Get
            Return _ChildID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("ChildID")
            ' Each ID property reports changes under its own name. Listeners can therefore tell
            ' which single value changed even though all ten share one type.
            _ChildID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ChildID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ProgramID() As Nullable(Of Integer)
        Get
            Return _ProgramID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("ProgramID")
            _ProgramID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProgramID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ProgramGroupID() As Nullable(Of Integer)
        Get
            Return _ProgramGroupID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("ProgramGroupID")
            _ProgramGroupID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProgramGroupID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ScheduleID() As Nullable(Of Integer)
        Get
            Return _ScheduleID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("ScheduleID")
            ' Storing Nothing here is allowed and still fires the changing and changed
            ' notifications.
            _ScheduleID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ScheduleID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ProviderID() As Nullable(Of Integer)
        Get
            Return _ProviderID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("ProviderID")
            _ProviderID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProviderID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SpecialistID() As Nullable(Of Integer)
        Get
            Return _SpecialistID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("SpecialistID")
            ' SpecialistID closes this class with the same pattern as its counterpart in
            ' spmFamilyNOA_Insert_Result.
            _SpecialistID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SpecialistID")
        End Set
    End Property
End Class

''' <summary>
''' Holds two user names and two timestamps, one pair for insertion and one for the last update. All
''' four may be Nothing, for example when a record has never been updated.
''' </summary>
<Serializable()>
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="spViewActivity_CARENet_Result")>
<DataContractAttribute(IsReference:=True)>
Public Class spViewActivity_CARENet_Result
    Inherits ComplexObject

    ''' <summary>
    ''' The user fields are strings and the date fields are Nullable(Of DateTime), so they use
    ''' different SetValidValue overloads: the strings pass an explicit True flag, and the dates
    ''' rely on the nullable overload.
    ''' </summary>
    Private _InsertUser As String
    Private _EntryDate As Nullable(Of DateTime)
    Private _UpdateUser As String
    Private _UpdateDate As Nullable(Of DateTime)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property InsertUser() As String
        Get
            Return _InsertUser
        End Get
        Set(value As String)
            ReportPropertyChanging("InsertUser")
            ' True lets InsertUser accept Nothing; strings are otherwise stored as given, without
            ' trimming or length checks.
            _InsertUser = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("InsertUser")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property EntryDate() As Nullable(Of DateTime)
        Get
            Return _EntryDate
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("EntryDate")
            _EntryDate = StructuralObject.SetValidValue(value)
            ' EntryDate keeps whatever DateTime it receives, with its Kind unchanged; no
            ' conversion to local or universal time happens here.
            ReportPropertyChanged("EntryDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property UpdateUser() As String
        Get
            Return _UpdateUser
        End Get
        Set(value As String)
            ReportPropertyChanging("UpdateUser")
            ' UpdateUser may be Nothing while UpdateDate holds a value, or the reverse, because
            ' this class does not tie the two together.
            _UpdateUser = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("UpdateUser")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property UpdateDate() As Nullable(Of DateTime)
        Get
            Return _UpdateDate
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("UpdateDate")
            ' The final notification pair follows the same order as every other setter in this
            ' file, so any tracking code sees the old value before this assignment and the new one
            ' after it.
            _UpdateDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UpdateDate")
        End Set
    End Property
End Class
