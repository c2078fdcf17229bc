' Holds one family record as an Entity Framework entity: identifiers, a primary and a secondary
' adult, physical and mailing addresses, program case numbers, certification and stage dates, and
' aid flags. Each public property wraps a private backing field, and each setter brackets its
' write between ReportPropertyChanging and ReportPropertyChanged so that the object context's
' change tracker and any PropertyChanged listeners see the edit. StructuralObject.SetValidValue
' applies the nullability declared in each EdmScalarPropertyAttribute, so FamilyUniqueID rejects
' Nothing while every other string accepts it. CreateImportFamily builds a new instance with the
' eight non-nullable columns filled and leaves the rest at Nothing. The assembly and class
' attributes let Entity Framework map the type by attribute and let DataContractSerializer carry
' it with object references preserved.
Option Strict On
Option Explicit On

Imports System.Data.Entity
Imports System.Data.Entity.Core
Imports System.Data.Entity.Core.Common
Imports System.Data.Entity.Core.EntityClient
Imports System.Data.Entity.Core.Metadata.Edm
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.CompilerServices
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


<Assembly: System.Data.Entity.Core.Objects.DataClasses.EdmSchemaAttribute()>



#Region "Entities"

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ImportFamily"), Serializable(), DataContract(IsReference:=True)>
Public Class ImportFamily
    Inherits EntityObject

    #Region "Factory Method"

    ''' <summary>
    ''' Create a new ImportFamily object.
    ''' </summary>
    ''' <param name="id">Initial value of the ID property.</param>
    ''' <param name="familyUniqueID">Initial value of the FamilyUniqueID property.</param>
    ''' <param name="waiveFee">Initial value of the WaiveFee property.</param>
    ''' <param name="spanish">Initial value of the Spanish property.</param>
    ''' <param name="singleParent">Initial value of the SingleParent property.</param>
    ''' <param name="divisionID">Initial value of the DivisionID property.</param>
    ''' <param name="sSNConsent">Initial value of the SSNConsent property.</param>
    ''' <param name="certified">Initial value of the Certified property.</param>
    Public Shared Function CreateImportFamily(id As Integer, familyUniqueID As String, waiveFee As Boolean, spanish As Boolean, singleParent As Boolean, divisionID As Integer, sSNConsent As Boolean, certified As Boolean) As ImportFamily
        ' Uses the parameterless constructor, so every property not assigned below keeps its
        ' default, which is Nothing for each String and Nullable field. The eight parameters match
        ' exactly the eight properties declared IsNullable:=False, so after this method returns no
        ' required column is left unset, as long as the familyUniqueID argument is not Nothing.
        Dim newImportFamily As New ImportFamily()
        ' Goes through the ID setter. On a fresh object _ID is 0, so passing 0 skips the change
        ' notifications entirely, while a value such as 42 raises them. No context tracks the
        ' object yet, so the key rule enforced for tracked entities does not apply here.
        newImportFamily.ID = id
        ' FamilyUniqueID is the only string declared non-nullable. Passing Nothing makes
        ' SetValidValue throw a ConstraintException, and the factory then never returns an object.
        newImportFamily.FamilyUniqueID = familyUniqueID
        ' The Boolean setters here and below do not compare values, so they raise Changing and
        ' Changed notifications even when the argument equals the default False.
        newImportFamily.WaiveFee = waiveFee
        newImportFamily.Spanish = spanish
        newImportFamily.SingleParent = singleParent
        ' DivisionID is a required Integer, but the setter applies no range check, so 0 or a
        ' negative number is stored as given.
        newImportFamily.DivisionID = divisionID
        ' SSNConsent is stored independently of PrimarySSN and SecondarySSN. Nothing in this class
        ' checks one against the other when either is set.
        newImportFamily.SSNConsent = sSNConsent
        newImportFamily.Certified = certified
        ' The returned object is not yet attached to any context. The caller must add it to a
        ' context before a save will insert it.
        Return newImportFamily
    End Function

    #End Region

    #Region "Primitive Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            ' Returns the backing field directly. A new instance that has not gone through the
            ' factory or the setter reads 0.
            Return Me._ID
        End Get
        Set(value As Integer)
            ' Only the key property compares values before notifying. EntityObject refuses a key
            ' change on an entity that its context tracks as unchanged or modified. Skipping the
            ' notifications when the value is equal lets code reassign the same key, for example 7
            ' to 7, without tripping that rule. Assigning 8 over 7 on a tracked entity still
            ' raises the error from ReportPropertyChanging.
            If Me._ID <> value Then
                ' Changing must come before the field write. That order lets the tracker read and
                ' keep the original value; reversing the two calls would record the new value as
                ' the original.
                Me.ReportPropertyChanging("ID")
                ' For an Integer, SetValidValue returns the value unchanged; the call matters only
                ' for the reference and nullable overloads.
                Me._ID = StructuralObject.SetValidValue(value)
                ' The Changed call comes after the write. It marks ID as modified for the tracker
                ' and raises PropertyChanged with the new value in place.
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Backing field for the entity key declared with EntityKeyProperty:=True. It defaults to 0
    ''' until the factory or the setter assigns it.
    ''' </summary>
    Private _ID As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property FamilyUniqueID() As String
        Get
            Return Me._FamilyUniqueID
        End Get
        Set(value As String)
            ' Unlike ID, the setter does not compare the old and new values. Assigning the current
            ' string again still raises both notifications.
            Me.ReportPropertyChanging("FamilyUniqueID")
            ' The False argument marks the value as non-nullable, so Nothing throws here. When
            ' that happens, ReportPropertyChanging above has already run, ReportPropertyChanged
            ' below does not run, and _FamilyUniqueID keeps its previous value.
            Me._FamilyUniqueID = StructuralObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("FamilyUniqueID")
        End Set
    End Property
    ''' <summary>
    ''' Starts as Nothing on an instance built with New. It stays that way until the factory or the
    ''' setter supplies a non-Nothing string.
    ''' </summary>
    Private _FamilyUniqueID As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property FirstServedDate() As Nullable(Of Date)
        Get
            Return Me._FirstServedDate
        End Get
        Set(value As Nullable(Of Date))
            ' Every Nullable(Of Date) property in this class follows the same pattern: notify,
            ' store through SetValidValue, then notify again, with no value comparison.
            Me.ReportPropertyChanging("FirstServedDate")
            ' The Nullable(Of Date) overload returns its argument as given. Assigning Nothing
            ' stores a value with HasValue False, and any date, including one far in the past or
            ' future, is accepted.
            Me._FirstServedDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FirstServedDate")
        End Set
    End Property
    Private _FirstServedDate As Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property CertStartDate() As Nullable(Of Date)
        Get
            Return Me._CertStartDate
        End Get
        Set(value As Nullable(Of Date))
            Me.ReportPropertyChanging("CertStartDate")
            ' CertStartDate is set independently of CertStopDate. The setter does not read the
            ' other field, so the two can be assigned in any order.
            Me._CertStartDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CertStartDate")
        End Set
    End Property
    Private _CertStartDate As Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property CertStopDate() As Nullable(Of Date)
        Get
            Return Me._CertStopDate
        End Get
        Set(value As Nullable(Of Date))
            Me.ReportPropertyChanging("CertStopDate")
            ' No check compares this value with CertStartDate. A stop date earlier than the start
            ' date is stored without error.
            Me._CertStopDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CertStopDate")
        End Set
    End Property
    Private _CertStopDate As Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property TermDate() As Nullable(Of Date)
        Get
            Return Me._TermDate
        End Get
        Set(value As Nullable(Of Date))
            Me.ReportPropertyChanging("TermDate")
            ' TermDate is stored separately from TerminationReasonID and CashAidTermDate. Setting
            ' one leaves the others unchanged.
            Me._TermDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("TermDate")
        End Set
    End Property
    Private _TermDate As Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property PrimaryRelationshipID() As Nullable(Of Byte)
        Get
            Return Me._PrimaryRelationshipID
        End Get
        Set(value As Nullable(Of Byte))
            Me.ReportPropertyChanging("PrimaryRelationshipID")
            ' Byte limits the value to 0 through 255. Under Option Strict an Integer must be
            ' converted explicitly, and CByte(300) throws OverflowException before this setter
            ' runs.
            Me._PrimaryRelationshipID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PrimaryRelationshipID")
        End Set
    End Property
    ''' <summary>
    ''' Defaults to Nothing. A record with no primary relationship value reads back HasValue False,
    ''' not 0.
    ''' </summary>
    Private _PrimaryRelationshipID As Nullable(Of Byte)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property PrimaryFirstName() As String
        Get
            Return Me._PrimaryFirstName
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("PrimaryFirstName")
            ' The True argument allows Nothing. The same argument is passed by every string setter
            ' in this class except FamilyUniqueID.
            Me._PrimaryFirstName = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("PrimaryFirstName")
        End Set
    End Property
    Private _PrimaryFirstName As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property PrimaryLastName() As String
        Get
            Return Me._PrimaryLastName
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("PrimaryLastName")
            ' Stored exactly as given. The setter applies no trimming or casing, so two spellings
            ' of a name that differ only in spaces stay distinct.
            Me._PrimaryLastName = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("PrimaryLastName")
        End Set
    End Property
    Private _PrimaryLastName As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property PrimarySSN() As String
        Get
            Return Me._PrimarySSN
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("PrimarySSN")
            ' Kept as a String, so any characters, including leading zeros and dashes, are
            ' preserved. The setter applies no format or length check.
            Me._PrimarySSN = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("PrimarySSN")
        End Set
    End Property
    Private _PrimarySSN As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property PrimaryDOB() As Nullable(Of Date)
        Get
            Return Me._PrimaryDOB
        End Get
        Set(value As Nullable(Of Date))
            Me.ReportPropertyChanging("PrimaryDOB")
            ' Date of birth is accepted without comparison to any other date in the record.
            Me._PrimaryDOB = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PrimaryDOB")
        End Set
    End Property
    Private _PrimaryDOB As Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property PrimaryGenderID() As Nullable(Of Byte)
        Get
            Return Me._PrimaryGenderID
        End Get
        Set(value As Nullable(Of Byte))
            Me.ReportPropertyChanging("PrimaryGenderID")
            ' Any Byte from 0 to 255 is stored. No lookup of allowed values happens in the setter.
            Me._PrimaryGenderID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PrimaryGenderID")
        End Set
    End Property
    Private _PrimaryGenderID As Nullable(Of Byte)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property PrimaryEthnicityID() As Nullable(Of Byte)
        Get
            Return Me._PrimaryEthnicityID
        End Get
        Set(value As Nullable(Of Byte))
            Me.ReportPropertyChanging("PrimaryEthnicityID")
            ' Same Byte range and behavior as PrimaryGenderID: notify, store, notify, with Nothing
            ' allowed.
            Me._PrimaryEthnicityID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PrimaryEthnicityID")
        End Set
    End Property
    Private _PrimaryEthnicityID As Nullable(Of Byte)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property PrimaryNativeLanguageID() As Nullable(Of Integer)
        Get
            Return Me._PrimaryNativeLanguageID
        End Get
        Set(value As Nullable(Of Integer))
            Me.ReportPropertyChanging("PrimaryNativeLanguageID")
            ' Unlike the Byte identifiers above, this one is a Nullable(Of Integer), so values
            ' above 255 are accepted.
            Me._PrimaryNativeLanguageID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PrimaryNativeLanguageID")
        End Set
    End Property
    Private _PrimaryNativeLanguageID As Nullable(Of Integer)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property PrimaryHomePhone() As String
        Get
            Return Me._PrimaryHomePhone
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("PrimaryHomePhone")
            ' The phone number is free text. Digits, punctuation and extensions are all stored as
            ' given.
            Me._PrimaryHomePhone = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("PrimaryHomePhone")
        End Set
    End Property
    Private _PrimaryHomePhone As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property SecondaryRelationshipID() As Nullable(Of Byte)
        Get
            Return Me._SecondaryRelationshipID
        End Get
        Set(value As Nullable(Of Byte))
            Me.ReportPropertyChanging("SecondaryRelationshipID")
            ' The secondary block mirrors the primary block field for field. Every one of these
            ' fields is nullable, so a record with only a primary adult leaves them all as
            ' Nothing.
            Me._SecondaryRelationshipID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SecondaryRelationshipID")
        End Set
    End Property
    Private _SecondaryRelationshipID As Nullable(Of Byte)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property SecondaryFirstName() As String
        Get
            Return Me._SecondaryFirstName
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("SecondaryFirstName")
            ' Same behavior as PrimaryFirstName: Nothing allowed, no trimming.
            Me._SecondaryFirstName = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("SecondaryFirstName")
        End Set
    End Property
    Private _SecondaryFirstName As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property SecondaryLastName() As String
        Get
            Return Me._SecondaryLastName
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("SecondaryLastName")
            Me._SecondaryLastName = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("SecondaryLastName")
        End Set
    End Property
    Private _SecondaryLastName As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property SecondarySSN() As String
        Get
            Return Me._SecondarySSN
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("SecondarySSN")
            ' Like PrimarySSN, stored as text without validation. It is not tied to the SSNConsent
            ' flag.
            Me._SecondarySSN = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("SecondarySSN")
        End Set
    End Property
    Private _SecondarySSN As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property SecondaryDOB() As Nullable(Of Date)
        Get
            Return Me._SecondaryDOB
        End Get
        Set(value As Nullable(Of Date))
            Me.ReportPropertyChanging("SecondaryDOB")
            ' Accepts any date or Nothing, independently of PrimaryDOB.
            Me._SecondaryDOB = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SecondaryDOB")
        End Set
    End Property
    Private _SecondaryDOB As Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property SecondaryGenderID() As Nullable(Of Byte)
        Get
            Return Me._SecondaryGenderID
        End Get
        Set(value As Nullable(Of Byte))
            Me.ReportPropertyChanging("SecondaryGenderID")
            ' Byte range 0 to 255. A value outside it fails at the caller's conversion, not here.
            Me._SecondaryGenderID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SecondaryGenderID")
        End Set
    End Property
    Private _SecondaryGenderID As Nullable(Of Byte)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property SecondaryEthnicityID() As Nullable(Of Byte)
        Get
            Return Me._SecondaryEthnicityID
        End Get
        Set(value As Nullable(Of Byte))
            Me.ReportPropertyChanging("SecondaryEthnicityID")
            Me._SecondaryEthnicityID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SecondaryEthnicityID")
        End Set
    End Property
    Private _SecondaryEthnicityID As Nullable(Of Byte)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property SecondaryNativeLanguageID() As Nullable(Of Integer)
        Get
            Return Me._SecondaryNativeLanguageID
        End Get
        Set(value As Nullable(Of Integer))
            Me.ReportPropertyChanging("SecondaryNativeLanguageID")
            ' Nullable(Of Integer), matching the type of PrimaryNativeLanguageID rather than the
            ' Byte identifiers.
            Me._SecondaryNativeLanguageID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SecondaryNativeLanguageID")
        End Set
    End Property
    Private _SecondaryNativeLanguageID As Nullable(Of Integer)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property SecondaryHomePhone() As String
        Get
            Return Me._SecondaryHomePhone
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("SecondaryHomePhone")
            ' Free-text phone, stored independently of PrimaryHomePhone. The two may hold the same
            ' number.
            Me._SecondaryHomePhone = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("SecondaryHomePhone")
        End Set
    End Property
    Private _SecondaryHomePhone As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property Address1() As String
        Get
            Return Me._Address1
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("Address1")
            ' First of five physical-address fields, each a nullable String with no length limit
            ' applied in the setter.
            Me._Address1 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Address1")
        End Set
    End Property
    Private _Address1 As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property Address2() As String
        Get
            Return Me._Address2
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("Address2")
            ' Can be Nothing while Address1 is set. No setter in the class requires the address
            ' fields to be filled together.
            Me._Address2 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Address2")
        End Set
    End Property
    Private _Address2 As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property City() As String
        Get
            Return Me._City
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("City")
            ' Stored as given. No setter compares City with ZipCode or State.
            Me._City = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("City")
        End Set
    End Property
    Private _City As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property State() As String
        Get
            Return Me._State
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("State")
            ' Accepts a string of any length. A two-letter form is not enforced here.
            Me._State = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("State")
        End Set
    End Property
    Private _State As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property ZipCode() As String
        Get
            Return Me._ZipCode
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("ZipCode")
            ' Kept as text, so a ZIP code such as 02134 keeps its leading zero and a ZIP+4 form
            ' keeps its hyphen.
            Me._ZipCode = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("ZipCode")
        End Set
    End Property
    Private _ZipCode As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property MailAddress1() As String
        Get
            Return Me._MailAddress1
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("MailAddress1")
            ' The mailing-address fields are separate from Address1 through ZipCode. Nothing in
            ' this class copies one set into the other when one is empty.
            Me._MailAddress1 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("MailAddress1")
        End Set
    End Property
    Private _MailAddress1 As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property MailAddress2() As String
        Get
            Return Me._MailAddress2
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("MailAddress2")
            Me._MailAddress2 = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("MailAddress2")
        End Set
    End Property
    Private _MailAddress2 As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property MailCity() As String
        Get
            Return Me._MailCity
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("MailCity")
            ' Same rules as City: nullable, stored as given.
            Me._MailCity = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("MailCity")
        End Set
    End Property
    Private _MailCity As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property MailState() As String
        Get
            Return Me._MailState
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("MailState")
            ' Same rules as State: any string or Nothing.
            Me._MailState = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("MailState")
        End Set
    End Property
    Private _MailState As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property MailZipCode() As String
        Get
            Return Me._MailZipCode
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("MailZipCode")
            ' Text like ZipCode, so leading zeros survive.
            Me._MailZipCode = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("MailZipCode")
        End Set
    End Property
    Private _MailZipCode As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property PrimaryEmailAddress() As String
        Get
            Return Me._PrimaryEmailAddress
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("PrimaryEmailAddress")
            ' No e-mail format check is applied. Any string or Nothing is stored.
            Me._PrimaryEmailAddress = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("PrimaryEmailAddress")
        End Set
    End Property
    Private _PrimaryEmailAddress As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property SecondaryEmailAddress() As String
        Get
            Return Me._SecondaryEmailAddress
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("SecondaryEmailAddress")
            ' Independent of PrimaryEmailAddress. Duplicates are not detected here.
            Me._SecondaryEmailAddress = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("SecondaryEmailAddress")
        End Set
    End Property
    Private _SecondaryEmailAddress As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property FIPSCountyID() As Nullable(Of Integer)
        Get
            Return Me._FIPSCountyID
        End Get
        Set(value As Nullable(Of Integer))
            Me.ReportPropertyChanging("FIPSCountyID")
            ' Nullable(Of Integer): Nothing means no value, which differs from an explicit 0.
            Me._FIPSCountyID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FIPSCountyID")
        End Set
    End Property
    Private _FIPSCountyID As Nullable(Of Integer)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property WaiveFee() As Boolean
        Get
            Return Me._WaiveFee
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("WaiveFee")
            ' A required Boolean with no Nothing state. A new instance from New reads False until
            ' set.
            Me._WaiveFee = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("WaiveFee")
        End Set
    End Property
    Private _WaiveFee As Boolean

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property Spanish() As Boolean
        Get
            Return Me._Spanish
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("Spanish")
            ' Non-nullable like WaiveFee. The factory sets it explicitly, so callers choose its
            ' initial value.
            Me._Spanish = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Spanish")
        End Set
    End Property
    Private _Spanish As Boolean

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property SingleParent() As Boolean
        Get
            Return Me._SingleParent
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("SingleParent")
            ' SingleParent is a plain Boolean, while TwoParent below is Nullable(Of Boolean). No
            ' code here keeps them consistent, so both can read True.
            Me._SingleParent = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SingleParent")
        End Set
    End Property
    Private _SingleParent As Boolean

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property CaseNumber() As String
        Get
            Return Me._CaseNumber
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("CaseNumber")
            ' First of several case and program identifiers stored as nullable strings. None is
            ' checked for uniqueness or format by its setter.
            Me._CaseNumber = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CaseNumber")
        End Set
    End Property
    Private _CaseNumber As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property PID() As String
        Get
            Return Me._PID
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("PID")
            ' Nullable String, stored exactly as given.
            Me._PID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("PID")
        End Set
    End Property
    Private _PID As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property FoodProgramCaseNumber() As String
        Get
            Return Me._FoodProgramCaseNumber
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("FoodProgramCaseNumber")
            ' Independent of CaseNumber. Setting one does not affect the other.
            Me._FoodProgramCaseNumber = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("FoodProgramCaseNumber")
        End Set
    End Property
    Private _FoodProgramCaseNumber As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property CalWORKsID() As String
        Get
            Return Me._CalWORKsID
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("CalWORKsID")
            ' Nullable String, stored without validation.
            Me._CalWORKsID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("CalWORKsID")
        End Set
    End Property
    Private _CalWORKsID As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property FDPIRID() As String
        Get
            Return Me._FDPIRID
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("FDPIRID")
            ' Nullable String, stored without validation.
            Me._FDPIRID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("FDPIRID")
        End Set
    End Property
    Private _FDPIRID As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property KINGAPID() As String
        Get
            Return Me._KINGAPID
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("KINGAPID")
            ' Nullable String, stored without validation.
            Me._KINGAPID = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("KINGAPID")
        End Set
    End Property
    Private _KINGAPID As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property PaymentPlanDate() As Nullable(Of Date)
        Get
            Return Me._PaymentPlanDate
        End Get
        Set(value As Nullable(Of Date))
            Me.ReportPropertyChanging("PaymentPlanDate")
            ' Any date or Nothing is accepted, independently of FamilyFeeSchedule and WaiveFee.
            Me._PaymentPlanDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PaymentPlanDate")
        End Set
    End Property
    Private _PaymentPlanDate As Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property DivisionID() As Integer
        Get
            Return Me._DivisionID
        End Get
        Set(value As Integer)
            Me.ReportPropertyChanging("DivisionID")
            ' Required Integer with no equality guard. Because it is not a key member, reassigning
            ' it on a tracked entity is allowed and marks it modified.
            Me._DivisionID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DivisionID")
        End Set
    End Property
    Private _DivisionID As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property SSNConsent() As Boolean
        Get
            Return Me._SSNConsent
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("SSNConsent")
            ' Required Boolean; it defaults to False on a new instance built without the factory.
            Me._SSNConsent = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SSNConsent")
        End Set
    End Property
    Private _SSNConsent As Boolean

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property Certified() As Boolean
        Get
            Return Me._Certified
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("Certified")
            ' Not linked to CertStartDate or CertStopDate. Setting Certified to True does not
            ' require those dates to have values.
            Me._Certified = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Certified")
        End Set
    End Property
    Private _Certified As Boolean

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property FamilyFeeSchedule() As Nullable(Of Integer)
        Get
            Return Me._FamilyFeeSchedule
        End Get
        Set(value As Nullable(Of Integer))
            Me.ReportPropertyChanging("FamilyFeeSchedule")
            ' Nullable(Of Integer): Nothing reads as no schedule, which is distinct from a
            ' schedule value of 0.
            Me._FamilyFeeSchedule = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FamilyFeeSchedule")
        End Set
    End Property
    Private _FamilyFeeSchedule As Nullable(Of Integer)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property Activity() As String
        Get
            Return Me._Activity
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("Activity")
            ' Free-text field with Nothing allowed.
            Me._Activity = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Activity")
        End Set
    End Property
    Private _Activity As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property Diversion() As String
        Get
            Return Me._Diversion
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("Diversion")
            ' Diversion is text and DiversionDate is a separate date. Setting one leaves the other
            ' unchanged.
            Me._Diversion = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Diversion")
        End Set
    End Property
    Private _Diversion As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property CashAidTermDate() As Nullable(Of Date)
        Get
            Return Me._CashAidTermDate
        End Get
        Set(value As Nullable(Of Date))
            Me.ReportPropertyChanging("CashAidTermDate")
            ' Any date or Nothing, not compared with TermDate.
            Me._CashAidTermDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CashAidTermDate")
        End Set
    End Property
    Private _CashAidTermDate As Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property IneligibilityDate() As Nullable(Of Date)
        Get
            Return Me._IneligibilityDate
        End Get
        Set(value As Nullable(Of Date))
            Me.ReportPropertyChanging("IneligibilityDate")
            ' Stored independently of every other date in the record.
            Me._IneligibilityDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("IneligibilityDate")
        End Set
    End Property
    Private _IneligibilityDate As Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property Stage1Date() As Nullable(Of Date)
        Get
            Return Me._Stage1Date
        End Get
        Set(value As Nullable(Of Date))
            Me.ReportPropertyChanging("Stage1Date")
            ' Stage1Date pairs by name with Stage1Stop, but neither setter reads the other, so the
            ' order between them is not enforced.
            Me._Stage1Date = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Stage1Date")
        End Set
    End Property
    Private _Stage1Date As Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property Stage2Date() As Nullable(Of Date)
        Get
            Return Me._Stage2Date
        End Get
        Set(value As Nullable(Of Date))
            Me.ReportPropertyChanging("Stage2Date")
            ' Same behavior as Stage1Date; no check against Stage1Stop or Stage3Date.
            Me._Stage2Date = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Stage2Date")
        End Set
    End Property
    Private _Stage2Date As Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property Stage3Date() As Nullable(Of Date)
        Get
            Return Me._Stage3Date
        End Get
        Set(value As Nullable(Of Date))
            Me.ReportPropertyChanging("Stage3Date")
            ' Same behavior as the other stage dates: any date or Nothing.
            Me._Stage3Date = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Stage3Date")
        End Set
    End Property
    Private _Stage3Date As Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property DiversionDate() As Nullable(Of Date)
        Get
            Return Me._DiversionDate
        End Get
        Set(value As Nullable(Of Date))
            Me.ReportPropertyChanging("DiversionDate")
            ' Stored independently of the Diversion text field.
            Me._DiversionDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DiversionDate")
        End Set
    End Property
    Private _DiversionDate As Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property Stage1Stop() As Nullable(Of Date)
        Get
            Return Me._Stage1Stop
        End Get
        Set(value As Nullable(Of Date))
            Me.ReportPropertyChanging("Stage1Stop")
            ' A stop date earlier than Stage1Date is accepted without error.
            Me._Stage1Stop = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Stage1Stop")
        End Set
    End Property
    Private _Stage1Stop As Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property Stage2Stop() As Nullable(Of Date)
        Get
            Return Me._Stage2Stop
        End Get
        Set(value As Nullable(Of Date))
            Me.ReportPropertyChanging("Stage2Stop")
            ' Independent of Stage2Date; no ordering check.
            Me._Stage2Stop = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Stage2Stop")
        End Set
    End Property
    Private _Stage2Stop As Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property Stage3Stop() As Nullable(Of Date)
        Get
            Return Me._Stage3Stop
        End Get
        Set(value As Nullable(Of Date))
            Me.ReportPropertyChanging("Stage3Stop")
            ' Independent of Stage3Date; no ordering check.
            Me._Stage3Stop = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Stage3Stop")
        End Set
    End Property
    Private _Stage3Stop As Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property OnAid() As Nullable(Of Boolean)
        Get
            Return Me._OnAid
        End Get
        Set(value As Nullable(Of Boolean))
            Me.ReportPropertyChanging("OnAid")
            ' Nullable(Of Boolean) gives three states: True, False and Nothing. Code reading it
            ' must handle HasValue False separately from False.
            Me._OnAid = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OnAid")
        End Set
    End Property
    Private _OnAid As Nullable(Of Boolean)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property NoLongerOnAid() As Nullable(Of Boolean)
        Get
            Return Me._NoLongerOnAid
        End Get
        Set(value As Nullable(Of Boolean))
            Me.ReportPropertyChanging("NoLongerOnAid")
            ' No setter keeps this flag opposite to OnAid, so both can be True or both Nothing.
            Me._NoLongerOnAid = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("NoLongerOnAid")
        End Set
    End Property
    Private _NoLongerOnAid As Nullable(Of Boolean)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property TwoParent() As Nullable(Of Boolean)
        Get
            Return Me._TwoParent
        End Get
        Set(value As Nullable(Of Boolean))
            Me.ReportPropertyChanging("TwoParent")
            ' Three-state like OnAid; Nothing means the value was never set.
            Me._TwoParent = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("TwoParent")
        End Set
    End Property
    Private _TwoParent As Nullable(Of Boolean)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property TerminationReasonID() As Nullable(Of Integer)
        Get
            Return Me._TerminationReasonID
        End Get
        Set(value As Nullable(Of Integer))
            Me.ReportPropertyChanging("TerminationReasonID")
            ' Nullable(Of Integer); it can be set whether or not TermDate has a value.
            Me._TerminationReasonID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("TerminationReasonID")
        End Set
    End Property
    ''' <summary>
    ''' Last backing field; it defaults to Nothing, as does every other nullable field in the class.
    ''' </summary>
    Private _TerminationReasonID As Nullable(Of Integer)


    #End Region

End Class

#End Region
