' Holds flat records for query results: child searches, linked items, rate book lines, schools,
' school districts and attendance sheets. Each class inherits the Entity Framework ComplexObject
' and keeps one private backing field per column behind a property whose setter always runs the
' same three steps: report the coming change, pass the value through
' StructuralObject.SetValidValue, then report the finished change. Nullability is stated in the
' EdmScalarProperty attribute and, for strings, again in the flag given to SetValidValue. The two
' agree in every property here, so a change to one needs the same change to the other. Shared
' Create methods fill only non-nullable properties and leave the rest Nothing.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
''' <summary>
''' Provides a flat object
''' </summary>
<Serializable()>
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="SearchChildResult")>
<DataContract(IsReference:=True)>
Public Class SearchChildResult
    Inherits ComplexObject

    ''' <summary>
    ''' Backing fields are read directly by the getters and written only through the setters below,
    ''' so notifications fire on each change. ID and FamilyID are plain Integers that start at 0;
    ''' every other field can hold Nothing.
    ''' </summary>
    Private _ID As Integer
    Private _FirstName As String
    Private _LastName As String
    Private _CaseNumber As String
    ''' <summary>
    ''' Date? lets a missing date stay Nothing instead of falling back to the Date default of
    ''' 1/1/0001.
    ''' </summary>
    Private _BirthDate As Date?
    Private _TermDate As Date?
    Private _FamilyID As Integer
    Private _FamilyFirstName As String
    Private _FamilyLastName As String
    Private _SpecialistFirstName As String
    Private _SpecialistLastName As String
    ''' <summary>
    ''' Integer? keeps "no value" (Nothing) apart from a real value of 0, which a plain Integer
    ''' could not do.
    ''' </summary>
    Private _CurrentProgramID As Integer?
    Private _CurrentProgramName As String

    ''' <summary>
    ''' Sets only the two non-nullable properties. The object initializer runs the property setters,
    ''' so change notifications fire even while the object is being built. For example,
    ''' CreateSearchChildResult(42, 7) returns ID 42 and FamilyID 7, with every name, date and
    ''' program field left Nothing.
    ''' </summary>
    Public Shared Function CreateSearchChildResult(id As Integer, familyID As Integer) As SearchChildResult
        Return New SearchChildResult() With {.ID = id, .FamilyID = familyID}
    End Function

    ''' <summary>
    ''' EntityKeyProperty is False because a complex type has no key of its own. IsNullable False
    ''' matches the non-nullable Integer type of the property.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property ID As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            ' The name passed here must match the property name exactly, because the change is
            ' reported under that name. Reporting before the assignment means listeners still see
            ' the old value at this point.
            ReportPropertyChanging("ID")
            ' For value types SetValidValue returns the value as given. It is called anyway so
            ' that every setter keeps the same shape.
            _ID = StructuralObject.SetValidValue(value)
            ' Comes after the field write so listeners that react read the new value; keep the
            ' Changing/assign/Changed order intact when editing any setter.
            ReportPropertyChanged("ID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property FirstName As String
        Get
            Return _FirstName
        End Get
        Set(value As String)
            ReportPropertyChanging("FirstName")
            ' The True flag lets Nothing through. With False, SetValidValue throws a
            ' ConstraintException on Nothing and the field keeps its old value.
            _FirstName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("FirstName")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property LastName As String
        Get
            Return _LastName
        End Get
        Set(value As String)
            ReportPropertyChanging("LastName")
            _LastName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("LastName")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property CaseNumber As String
        Get
            Return _CaseNumber
        End Get
        Set(value As String)
            ReportPropertyChanging("CaseNumber")
            _CaseNumber = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("CaseNumber")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property BirthDate As Date?
        Get
            Return _BirthDate
        End Get
        Set(value As Date?)
            ReportPropertyChanging("BirthDate")
            ' Nothing passes straight through, so clearing the date is allowed and is reported
            ' like any other change.
            _BirthDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("BirthDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property TermDate As Date?
        Get
            Return _TermDate
        End Get
        Set(value As Date?)
            ReportPropertyChanging("TermDate")
            ' TermDate is set on its own; no setter compares it with BirthDate, so any pair of
            ' dates is stored as given.
            _TermDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("TermDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property FamilyID As Integer
        Get
            Return _FamilyID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("FamilyID")
            ' FamilyID is the second value the factory requires, next to ID; left unset it stays
            ' 0.
            _FamilyID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property FamilyFirstName As String
        Get
            Return _FamilyFirstName
        End Get
        Set(value As String)
            ReportPropertyChanging("FamilyFirstName")
            ' The family and specialist name strings all pass True, so each may be Nothing on its
            ' own.
            _FamilyFirstName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("FamilyFirstName")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property FamilyLastName As String
        Get
            Return _FamilyLastName
        End Get
        Set(value As String)
            ReportPropertyChanging("FamilyLastName")
            _FamilyLastName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("FamilyLastName")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property SpecialistFirstName As String
        Get
            Return _SpecialistFirstName
        End Get
        Set(value As String)
            ReportPropertyChanging("SpecialistFirstName")
            ' Same nullable string pattern: an unset specialist name reads back as Nothing, not an
            ' empty string.
            _SpecialistFirstName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SpecialistFirstName")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property SpecialistLastName As String
        Get
            Return _SpecialistLastName
        End Get
        Set(value As String)
            ReportPropertyChanging("SpecialistLastName")
            _SpecialistLastName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SpecialistLastName")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property CurrentProgramID As Integer?
        Get
            Return _CurrentProgramID
        End Get
        Set(value As Integer?)
            ReportPropertyChanging("CurrentProgramID")
            ' CurrentProgramID and CurrentProgramName have separate setters, and nothing here
            ' keeps them consistent; an ID of 3 with a Nothing name is stored as is.
            _CurrentProgramID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CurrentProgramID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property CurrentProgramName As String
        Get
            Return _CurrentProgramName
        End Get
        Set(value As String)
            ReportPropertyChanging("CurrentProgramName")
            ' Nothing is allowed, so a result row with no program name still fills this object.
            _CurrentProgramName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("CurrentProgramName")
        End Set
    End Property
End Class

''' <summary>
''' A two-column ID/Name record. Serializable allows binary serialization. EdmComplexType maps the
''' class to the named complex type in the conceptual model. DataContract with IsReference makes the
''' data contract serializer keep object identity, so one instance referenced twice is written once.
''' </summary>
<Serializable()>
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="SchoolTrackTemplate_lstLinked_Item")>
<DataContract(IsReference:=True)>
Public Class SchoolTrackTemplate_lstLinked_Item
    Inherits ComplexObject

    Private _ID As Integer
    Private _Name As String

    ''' <summary>
    ''' Fills only ID. For example, CreateSchoolTrackTemplate_lstLinked_Item(5) gives ID 5 and Name
    ''' Nothing until Name is assigned.
    ''' </summary>
    Public Shared Function CreateSchoolTrackTemplate_lstLinked_Item(id As Integer) As SchoolTrackTemplate_lstLinked_Item
        Return New SchoolTrackTemplate_lstLinked_Item() With {.ID = id}
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property ID As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("ID")
            ' A plain Integer is required, matching IsNullable False above; the default before any
            ' assignment is 0.
            _ID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Name As String
        Get
            Return _Name
        End Get
        Set(value As String)
            ReportPropertyChanging("Name")
            ' Name is nullable, so assigning Nothing is accepted and reported.
            _Name = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Name")
        End Set
    End Property
End Class

''' <summary>
''' A rate book line in which every column is nullable. That is why there is no Create method: New
''' gives an instance with all properties Nothing, and callers set only what the query returned.
''' </summary>
<Serializable()>
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="ScheduleRateBookItem")>
<DataContract(IsReference:=True)>
Public Class ScheduleRateBookItem
    Inherits ComplexObject

    Private _RateBookDetailID As Integer?
    Private _Description As String
    ''' <summary>
    ''' Byte? holds 0 to 255 or Nothing. A larger number fails with an OverflowException when it is
    ''' converted to Byte, before the setter runs.
    ''' </summary>
    Private _RateTypeID As Byte?
    ''' <summary>
    ''' The text name is stored beside the numeric RateTypeID in a separate field; neither setter
    ''' updates the other.
    ''' </summary>
    Private _RateType As String
    Private _PaymentTypeID As Byte?
    Private _PaymentType As String
    ''' <summary>
    ''' SiblingDiscount, Weekend, Evening and SpecialNeeds are strings rather than Booleans, so
    ''' whatever text the query supplies is kept unchanged.
    ''' </summary>
    Private _SiblingDiscount As String
    Private _Weekend As String
    Private _Evening As String
    Private _SpecialNeeds As String
    Private _ProgramName As String
    Private _BillingCategory As String
    Private _EffectiveDate As Date?
    ''' <summary>
    ''' StartAge and StopAge are independent Decimal? values. No setter compares them, so StartAge 5
    ''' with StopAge 2 is stored as given.
    ''' </summary>
    Private _StartAge As Decimal?
    Private _StopAge As Decimal?
    ''' <summary>
    ''' The three rates use Decimal? so amounts stay exact in base 10, and a missing rate (Nothing)
    ''' stays distinct from a rate of 0.
    ''' </summary>
    Private _FullTimeRate As Decimal?
    Private _PartTimeRate As Decimal?
    Private _FullFeeRate As Decimal?
    Private _RecordCount As Integer?
    ''' <summary>
    ''' The two flags are three-state: True, False, or Nothing when the source gave no value.
    ''' </summary>
    Private _MissingRateType As Boolean?
    Private _MissingChildAge As Boolean?

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property RateBookDetailID As Integer?
        Get
            Return _RateBookDetailID
        End Get
        Set(value As Integer?)
            ReportPropertyChanging("RateBookDetailID")
            ' Nullable Integer passes through unchanged; Nothing is a valid value here.
            _RateBookDetailID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RateBookDetailID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Description As String
        Get
            Return _Description
        End Get
        Set(value As String)
            ReportPropertyChanging("Description")
            _Description = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Description")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property RateTypeID As Byte?
        Get
            Return _RateTypeID
        End Get
        Set(value As Byte?)
            ReportPropertyChanging("RateTypeID")
            ' As with RateTypeID, PaymentTypeID's Byte? range of 0 to 255 is set by the type, not
            ' by any check in this setter.
            _RateTypeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RateTypeID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property RateType As String
        Get
            Return _RateType
        End Get
        Set(value As String)
            ReportPropertyChanging("RateType")
            _RateType = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("RateType")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property PaymentTypeID As Byte?
        Get
            Return _PaymentTypeID
        End Get
        Set(value As Byte?)
            ReportPropertyChanging("PaymentTypeID")
            _PaymentTypeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PaymentTypeID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property PaymentType As String
        Get
            Return _PaymentType
        End Get
        Set(value As String)
            ReportPropertyChanging("PaymentType")
            _PaymentType = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PaymentType")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property SiblingDiscount As String
        Get
            Return _SiblingDiscount
        End Get
        Set(value As String)
            ReportPropertyChanging("SiblingDiscount")
            _SiblingDiscount = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SiblingDiscount")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Weekend As String
        Get
            Return _Weekend
        End Get
        Set(value As String)
            ReportPropertyChanging("Weekend")
            _Weekend = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Weekend")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Evening As String
        Get
            Return _Evening
        End Get
        Set(value As String)
            ReportPropertyChanging("Evening")
            _Evening = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Evening")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property SpecialNeeds As String
        Get
            Return _SpecialNeeds
        End Get
        Set(value As String)
            ReportPropertyChanging("SpecialNeeds")
            _SpecialNeeds = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SpecialNeeds")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property ProgramName As String
        Get
            Return _ProgramName
        End Get
        Set(value As String)
            ReportPropertyChanging("ProgramName")
            _ProgramName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProgramName")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property BillingCategory As String
        Get
            Return _BillingCategory
        End Get
        Set(value As String)
            ReportPropertyChanging("BillingCategory")
            ' Nullable string; the BillingCategory text is taken as given with no trimming or
            ' validation.
            _BillingCategory = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("BillingCategory")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property EffectiveDate As Date?
        Get
            Return _EffectiveDate
        End Get
        Set(value As Date?)
            ReportPropertyChanging("EffectiveDate")
            _EffectiveDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EffectiveDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property StartAge As Decimal?
        Get
            Return _StartAge
        End Get
        Set(value As Decimal?)
            ReportPropertyChanging("StartAge")
            ' Decimal values keep their scale as passed, so 2.5 stays 2.5 with no rounding here.
            _StartAge = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StartAge")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property StopAge As Decimal?
        Get
            Return _StopAge
        End Get
        Set(value As Decimal?)
            ReportPropertyChanging("StopAge")
            _StopAge = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StopAge")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property FullTimeRate As Decimal?
        Get
            Return _FullTimeRate
        End Get
        Set(value As Decimal?)
            ReportPropertyChanging("FullTimeRate")
            ' Each rate setter works alone; setting FullTimeRate leaves PartTimeRate and
            ' FullFeeRate untouched.
            _FullTimeRate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FullTimeRate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property PartTimeRate As Decimal?
        Get
            Return _PartTimeRate
        End Get
        Set(value As Decimal?)
            ReportPropertyChanging("PartTimeRate")
            _PartTimeRate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PartTimeRate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property FullFeeRate As Decimal?
        Get
            Return _FullFeeRate
        End Get
        Set(value As Decimal?)
            ReportPropertyChanging("FullFeeRate")
            _FullFeeRate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FullFeeRate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property RecordCount As Integer?
        Get
            Return _RecordCount
        End Get
        Set(value As Integer?)
            ReportPropertyChanging("RecordCount")
            ' RecordCount is an Integer? like the rest of this class, so Nothing means no count
            ' was supplied, not zero.
            _RecordCount = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RecordCount")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property MissingRateType As Boolean?
        Get
            Return _MissingRateType
        End Get
        Set(value As Boolean?)
            ReportPropertyChanging("MissingRateType")
            ' A Nothing flag passes through unchanged, so a caller testing it must handle all
            ' three states, not just True and False.
            _MissingRateType = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("MissingRateType")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property MissingChildAge As Boolean?
        Get
            Return _MissingChildAge
        End Get
        Set(value As Boolean?)
            ReportPropertyChanging("MissingChildAge")
            ' Last setter in this class; it follows the same order as the others.
            _MissingChildAge = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("MissingChildAge")
        End Set
    End Property

End Class

''' <summary>
''' A school lookup record with one required Integer and three optional strings.
''' </summary>
<Serializable()>
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="SchoolSearch")>
<DataContract(IsReference:=True)>
Public Class SchoolSearch
    Inherits ComplexObject

    Private _School_ID As Integer
    Private _School_Name As String
    Private _Street_Address As String
    Private _City As String

    ''' <summary>
    ''' Fills only School_ID. CreateSchoolSearch(12) gives School_ID 12 with name, street and city
    ''' all Nothing.
    ''' </summary>
    Public Shared Function CreateSchoolSearch(school_ID As Integer) As SchoolSearch
        Return New SchoolSearch() With {.School_ID = school_ID}
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property School_ID As Integer
        Get
            Return _School_ID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("School_ID")
            ' Required Integer; before any assignment it reads 0.
            _School_ID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("School_ID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property School_Name As String
        Get
            Return _School_Name
        End Get
        Set(value As String)
            ReportPropertyChanging("School_Name")
            ' Nullable string, so a school with no name still fits this object.
            _School_Name = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("School_Name")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Street_Address As String
        Get
            Return _Street_Address
        End Get
        Set(value As String)
            ReportPropertyChanging("Street_Address")
            _Street_Address = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Street_Address")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property City As String
        Get
            Return _City
        End Get
        Set(value As String)
            ReportPropertyChanging("City")
            ' City is the last nullable string; assigning Nothing is reported like any other
            ' change.
            _City = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("City")
        End Set
    End Property
End Class


''' <summary>
''' Both columns here are non-nullable, so the factory must receive a value for each.
''' </summary>
<Serializable()>
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="SchoolDistrictSearch")>
<DataContract(IsReference:=True)>
Public Class SchoolDistrictSearch
    Inherits ComplexObject

    Private _Dist_ID As Integer
    Private _School_District_Name As String

    ''' <summary>
    ''' The name setter passes False, so CreateSchoolDistrictSearch(3, Nothing) throws a
    ''' ConstraintException after Dist_ID has already been set. The half-built object is never
    ''' returned.
    ''' </summary>
    Public Shared Function CreateSchoolDistrictSearch(dist_ID As Integer, school_District_Name As String) As SchoolDistrictSearch
        Return New SchoolDistrictSearch() With {.Dist_ID = dist_ID, .School_District_Name = school_District_Name}
    End Function

    ''' <summary>
    ''' Dist_ID is declared Int32, the same type as Integer, so it behaves exactly like the ID
    ''' properties elsewhere.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property Dist_ID As Int32
        Get
            Return _Dist_ID
        End Get
        Set(value As Int32)
            ReportPropertyChanging("Dist_ID")
            _Dist_ID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Dist_ID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property School_District_Name As String
        Get
            Return _School_District_Name
        End Get
        Set(value As String)
            ReportPropertyChanging("School_District_Name")
            ' False rejects Nothing with a ConstraintException. An empty string is still accepted,
            ' because only Nothing is checked.
            _School_District_Name = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("School_District_Name")
        End Set
    End Property
End Class


''' <summary>
''' An attendance sheet record in which six values are required and only ProviderName may be
''' Nothing.
''' </summary>
<Serializable()>
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="Search_AttendanceSheetStatus_Result")>
<DataContract(IsReference:=True)>
Public Class Search_AttendanceSheetStatus_Result
    Inherits ComplexObject

    Private _TimeSheetID As Integer
    ''' <summary>
    ''' StartDate and StopDate are plain Dates; if never assigned they read as 1/1/0001 12:00 AM
    ''' rather than Nothing.
    ''' </summary>
    Private _StartDate As Date
    Private _StopDate As Date
    Private _ChildID As Integer
    Private _ProviderID As Integer
    Private _ChildName As String
    Private _ProviderName As String

    ''' <summary>
    ''' Takes all six non-nullable values and leaves ProviderName Nothing. For example, passing (10,
    ''' #1/1/2020#, #1/7/2020#, 4, 9, "A") sets those six properties in that order, and a Nothing
    ''' childName throws from the ChildName setter.
    ''' </summary>
    Public Shared Function CreateSearch_AttendanceSheetStatus_Result(timeSheetID As Integer, startDate As Date, stopDate As Date, childID As Integer, providerID As Integer, childName As String) As Search_AttendanceSheetStatus_Result
        Return New Search_AttendanceSheetStatus_Result() With {.TimeSheetID = timeSheetID, .StartDate = startDate, .StopDate = stopDate, .ChildID = childID, .ProviderID = providerID, .ChildName = childName}
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property TimeSheetID As Integer
        Get
            Return _TimeSheetID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("TimeSheetID")
            _TimeSheetID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("TimeSheetID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property StartDate As Date
        Get
            Return _StartDate
        End Get
        Set(value As Date)
            ReportPropertyChanging("StartDate")
            ' StartDate is not compared with StopDate; any pair, including a start after the stop,
            ' is stored as passed.
            _StartDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StartDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property StopDate As Date
        Get
            Return _StopDate
        End Get
        Set(value As Date)
            ReportPropertyChanging("StopDate")
            ' Non-nullable Date, so the setter never receives Nothing; the type guarantees that.
            _StopDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StopDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property ChildID As Integer
        Get
            Return _ChildID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("ChildID")
            _ChildID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ChildID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property ProviderID As Integer
        Get
            Return _ProviderID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("ProviderID")
            ' Required Integer filled by the factory; ProviderName beside it stays optional.
            _ProviderID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProviderID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property ChildName As String
        Get
            Return _ChildName
        End Get
        Set(value As String)
            ReportPropertyChanging("ChildName")
            ' False makes Nothing fail with a ConstraintException, so every instance built through
            ' the factory has a non-Nothing ChildName.
            _ChildName = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("ChildName")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property ProviderName As String
        Get
            Return _ProviderName
        End Get
        Set(value As String)
            ReportPropertyChanging("ProviderName")
            ' The only nullable property in this class; the True flag matches IsNullable True
            ' above.
            _ProviderName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProviderName")
        End Set
    End Property

End Class
