' Defines an Entity Framework entity for one school record attached to a family identifier. It
' holds contact details and an address, several dates, per-weekday flags, start and stop times,
' and hour totals. Every setter follows the same pattern of ReportPropertyChanging, SetValidValue,
' ReportPropertyChanged, so the inherited EntityObject change tracker sees each edit; only the key
' setter skips equal values. The shared factory sets the columns marked non-nullable, and the rest
' stay Nothing until assigned. The attributes expose each property to a data contract serializer
' that preserves object references, and to binary serialization.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ImportFamilySchool")>
<Serializable()>
<DataContractAttribute(IsReference:=True)>
Public Class ImportFamilySchool
    Inherits EntityObject

    ''' <summary>
    ''' Takes the key plus exactly the columns declared with IsNullable False, assigning them
    ''' through the setters. Nullable members such as PhoneNumber, the dates and the weekday flags
    ''' therefore remain Nothing. Passing Nothing for familyUniqueID or schoolName throws from
    ''' SetValidValue inside the setter, so no instance is returned.
    ''' </summary>
    Public Shared Function CreateImportFamilySchool(id As Integer, familyUniqueID As String, parentTypeID As Boolean, schoolName As String) As ImportFamilySchool
        Dim importFamilySchool As New ImportFamilySchool
        importFamilySchool.ID = id
        importFamilySchool.FamilyUniqueID = familyUniqueID
        importFamilySchool.ParentTypeID = parentTypeID
        importFamilySchool.SchoolName = schoolName
        Return importFamilySchool
    End Function

#Region "Primitive Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set
            ' A fresh instance holds 0, so calling the factory with id 0 raises no notifications
            ' for ID, while id 12 raises one changing/changed pair. Without this comparison,
            ' re-assigning the same key would still report a change on the key property.
            If _ID <> value Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Backing store for the entity key; as an Integer it starts at 0 on any instance made with New
    ''' until the factory or setter assigns it.
    ''' </summary>
    Private _ID As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property FamilyUniqueID() As String
        Get
            Return _FamilyUniqueID
        End Get
        Set
            ReportPropertyChanging("FamilyUniqueID")
            ' The False argument enforces the non-nullable rule. Nothing throws after the changing
            ' notification is already out, and _FamilyUniqueID keeps its previous value.
            _FamilyUniqueID = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("FamilyUniqueID")
        End Set
    End Property
    ''' <summary>
    ''' Is Nothing on an instance made with New until a setter runs, even though the model marks the
    ''' column non-nullable; only the factory guarantees it is filled.
    ''' </summary>
    Private _FamilyUniqueID As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ParentTypeID() As Boolean
        Get
            Return _ParentTypeID
        End Get
        Set
            ReportPropertyChanging("ParentTypeID")
            ' A plain Boolean, so it defaults to False and can never be Nothing, unlike the
            ' nullable weekday flags further down; SetValidValue returns it unchanged.
            _ParentTypeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ParentTypeID")
        End Set
    End Property
    Private _ParentTypeID As Boolean

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property SchoolName() As String
        Get
            Return _SchoolName
        End Get
        Set
            ReportPropertyChanging("SchoolName")
            ' Same non-nullable string rule as FamilyUniqueID: Nothing is refused here and the
            ' field stays as it was.
            _SchoolName = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("SchoolName")
        End Set
    End Property
    Private _SchoolName As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property PhoneNumber() As String
        Get
            Return _PhoneNumber
        End Get
        Set
            ReportPropertyChanging("PhoneNumber")
            ' The True argument accepts Nothing, so a record without a phone number is stored as a
            ' null column rather than failing validation. Extension, the address lines, Notes and
            ' Memo follow the same rule.
            _PhoneNumber = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PhoneNumber")
        End Set
    End Property
    Private _PhoneNumber As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Extension() As String
        Get
            Return _Extension
        End Get
        Set
            ReportPropertyChanging("Extension")
            _Extension = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Extension")
        End Set
    End Property
    Private _Extension As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CommTypeID() As System.Nullable(Of Integer)
        Get
            Return _CommTypeID
        End Get
        Set
            ReportPropertyChanging("CommTypeID")
            ' Nullable integer: Nothing means no value was given, which is distinct from 0, so
            ' readers must check HasValue before using it.
            _CommTypeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CommTypeID")
        End Set
    End Property
    Private _CommTypeID As System.Nullable(Of Integer)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Address1() As String
        Get
            Return _Address1
        End Get
        Set
            ReportPropertyChanging("Address1")
            _Address1 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Address1")
        End Set
    End Property
    Private _Address1 As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Address2() As String
        Get
            Return _Address2
        End Get
        Set
            ReportPropertyChanging("Address2")
            ' Address2 is independent of Address1; setting one leaves the other unchanged, and
            ' Nothing clears only that line.
            _Address2 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Address2")
        End Set
    End Property
    Private _Address2 As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property City() As String
        Get
            Return _City
        End Get
        Set
            ReportPropertyChanging("City")
            _City = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("City")
        End Set
    End Property
    Private _City As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property State() As String
        Get
            Return _State
        End Get
        Set
            ReportPropertyChanging("State")
            _State = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("State")
        End Set
    End Property
    Private _State As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ZipCode() As String
        Get
            Return _ZipCode
        End Get
        Set
            ReportPropertyChanging("ZipCode")
            _ZipCode = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ZipCode")
        End Set
    End Property
    Private _ZipCode As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property StartDate() As System.Nullable(Of Date)
        Get
            Return _StartDate
        End Get
        Set
            ReportPropertyChanging("StartDate")
            ' StartDate and StopDate are independent nullable dates, and the setters do not
            ' compare them. A StopDate earlier than StartDate is stored as given.
            _StartDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StartDate")
        End Set
    End Property
    Private _StartDate As System.Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property StopDate() As System.Nullable(Of Date)
        Get
            Return _StopDate
        End Get
        Set
            ReportPropertyChanging("StopDate")
            _StopDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StopDate")
        End Set
    End Property
    Private _StopDate As System.Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Notes() As String
        Get
            Return _Notes
        End Get
        Set
            ReportPropertyChanging("Notes")
            _Notes = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Notes")
        End Set
    End Property
    Private _Notes As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property EffectiveDate() As System.Nullable(Of Date)
        Get
            Return _EffectiveDate
        End Get
        Set
            ReportPropertyChanging("EffectiveDate")
            ' Setters always report a change, even when the new date equals the stored one.
            ' Assigning the same EffectiveDate twice therefore raises two notification pairs.
            _EffectiveDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EffectiveDate")
        End Set
    End Property
    Private _EffectiveDate As System.Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property GradesReceived() As System.Nullable(Of Date)
        Get
            Return _GradesReceived
        End Get
        Set
            ReportPropertyChanging("GradesReceived")
            ' Stored as a nullable Date, not a count or text; Nothing means no date recorded.
            _GradesReceived = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("GradesReceived")
        End Set
    End Property
    Private _GradesReceived As System.Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Memo() As String
        Get
            Return _Memo
        End Get
        Set
            ReportPropertyChanging("Memo")
            ' Memo and Notes are separate nullable strings with the same validation; writing one
            ' does not touch the other.
            _Memo = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Memo")
        End Set
    End Property
    Private _Memo As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Sunday() As System.Nullable(Of Boolean)
        Get
            Return _Sunday
        End Get
        Set
            ReportPropertyChanging("Sunday")
            ' The seven weekday flags are tri-state: True, False, or Nothing when no value was
            ' set. Code reading them must decide deliberately whether Nothing counts as False.
            ' Each day is stored separately, and no setter checks that at least one day is set.
            _Sunday = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Sunday")
        End Set
    End Property
    Private _Sunday As System.Nullable(Of Boolean)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Monday() As System.Nullable(Of Boolean)
        Get
            Return _Monday
        End Get
        Set
            ReportPropertyChanging("Monday")
            _Monday = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Monday")
        End Set
    End Property
    Private _Monday As System.Nullable(Of Boolean)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Tuesday() As System.Nullable(Of Boolean)
        Get
            Return _Tuesday
        End Get
        Set
            ReportPropertyChanging("Tuesday")
            _Tuesday = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Tuesday")
        End Set
    End Property
    Private _Tuesday As System.Nullable(Of Boolean)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Wednesday() As System.Nullable(Of Boolean)
        Get
            Return _Wednesday
        End Get
        Set
            ReportPropertyChanging("Wednesday")
            _Wednesday = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Wednesday")
        End Set
    End Property
    Private _Wednesday As System.Nullable(Of Boolean)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Thursday() As System.Nullable(Of Boolean)
        Get
            Return _Thursday
        End Get
        Set
            ReportPropertyChanging("Thursday")
            _Thursday = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Thursday")
        End Set
    End Property
    Private _Thursday As System.Nullable(Of Boolean)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Friday() As System.Nullable(Of Boolean)
        Get
            Return _Friday
        End Get
        Set
            ReportPropertyChanging("Friday")
            _Friday = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Friday")
        End Set
    End Property
    Private _Friday As System.Nullable(Of Boolean)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Saturday() As System.Nullable(Of Boolean)
        Get
            Return _Saturday
        End Get
        Set
            ReportPropertyChanging("Saturday")
            _Saturday = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Saturday")
        End Set
    End Property
    Private _Saturday As System.Nullable(Of Boolean)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Variable() As System.Nullable(Of Boolean)
        Get
            Return _Variable
        End Get
        Set
            ReportPropertyChanging("Variable")
            ' Another tri-state flag stored beside the weekday flags; its setter has no link to
            ' them, so setting it leaves Sunday through Saturday untouched.
            _Variable = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Variable")
        End Set
    End Property
    Private _Variable As System.Nullable(Of Boolean)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Starttime() As System.Nullable(Of Date)
        Get
            Return _Starttime
        End Get
        Set
            ReportPropertyChanging("Starttime")
            ' Starttime and Stoptime use Nullable(Of Date), so each value carries a date part
            ' along with the time of day. Comparisons between the two include that date part.
            _Starttime = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Starttime")
        End Set
    End Property
    Private _Starttime As System.Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Stoptime() As System.Nullable(Of Date)
        Get
            Return _Stoptime
        End Get
        Set
            ReportPropertyChanging("Stoptime")
            _Stoptime = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Stoptime")
        End Set
    End Property
    Private _Stoptime As System.Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Hours() As System.Nullable(Of Decimal)
        Get
            Return _Hours
        End Get
        Set
            ReportPropertyChanging("Hours")
            ' Hours and WeeklyHours are set directly, and nothing in this class derives them from
            ' Starttime, Stoptime or the weekday flags. For example, moving Stoptime an hour later
            ' leaves Hours unchanged, so a caller must update the totals itself if they are meant
            ' to agree.
            _Hours = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Hours")
        End Set
    End Property
    Private _Hours As System.Nullable(Of Decimal)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property WeeklyHours() As System.Nullable(Of Decimal)
        Get
            Return _WeeklyHours
        End Get
        Set
            ReportPropertyChanging("WeeklyHours")
            ' SetValidValue passes nullable values through unchanged and performs no range check,
            ' so a negative WeeklyHours is stored as given.
            _WeeklyHours = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("WeeklyHours")
        End Set
    End Property
    Private _WeeklyHours As System.Nullable(Of Decimal)

#End Region

End Class
