' Holds one family division history record as an Entity Framework EntityObject. It carries a
' family's identity, contact, program, eligibility and stage fields, and links the record to a
' Division. Each scalar property keeps its value in a private backing field. The setter reports
' the edit to the inherited change tracker through ReportPropertyChanging and
' ReportPropertyChanged, with ID doing so only when its value differs. The value passes through
' StructuralObject.SetValidValue between those two calls. The shared factory fills the thirteen
' non-nullable properties in one step, and the Division navigation pair reaches the related row
' through the relationship manager rather than a backing field. DataContract serialization with
' IsReference:=True writes shared objects once, so a Division reached twice is not duplicated.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Xml.Serialization
Imports System.Runtime.Serialization

'''<summary>
''' No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyDivisionHistoryItem")>
<Serializable()>
<DataContractAttribute(IsReference:=True)>
Public Class FamilyDivisionHistoryItem
    Inherits EntityObject
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    '''<param name="transferDate">Initial value of the TransferDate property.</param>
    '''<param name="familyID">Initial value of the FamilyID property.</param>
    '''<param name="waiveFee">Initial value of the WaiveFee property.</param>
    '''<param name="spanish">Initial value of the Spanish property.</param>
    '''<param name="singleParent">Initial value of the SingleParent property.</param>
    '''<param name="divisionID">Initial value of the DivisionID property.</param>
    '''<param name="sSNConsent">Initial value of the SSNConsent property.</param>
    '''<param name="certified">Initial value of the Certified property.</param>
    '''<param name="onAid">Initial value of the OnAid property.</param>
    '''<param name="noLongerOnAid">Initial value of the NoLongerOnAid property.</param>
    '''<param name="twoParent">Initial value of the TwoParent property.</param>
    '''<param name="entryDate">Initial value of the EntryDate property.</param>
    Public Shared Function CreateFamilyDivisionHistoryItem(id As Integer, transferDate As Date, familyID As Integer, waiveFee As Boolean, spanish As Boolean, singleParent As Boolean, divisionID As Integer, sSNConsent As Boolean, certified As Boolean, onAid As Boolean, noLongerOnAid As Boolean, twoParent As Boolean, entryDate As Date) As FamilyDivisionHistoryItem
        ' The object initializer assigns through the public setters, not the backing fields, so
        ' construction runs the same change reports and SetValidValue calls as later edits. The
        ' thirteen parameters match exactly the properties whose attribute says IsNullable:=False.
        ' A caller therefore supplies every required Date and Boolean up front and cannot leave
        ' one at its type default by accident. Every nullable and string property starts as
        ' Nothing. When id is 0, the ID setter compares 0 with the field's default 0, finds no
        ' change and raises no reports.
        Dim historyItem As New FamilyDivisionHistoryItem() With {.ID = id, .TransferDate = transferDate, .FamilyID = familyID, .WaiveFee = waiveFee, .Spanish = spanish, .SingleParent = singleParent, .DivisionID = divisionID, .SSNConsent = sSNConsent, .Certified = certified, .OnAid = onAid, .NoLongerOnAid = noLongerOnAid, .TwoParent = twoParent, .EntryDate = entryDate}
        ' The new instance is not attached to a context here, so it is saved only after the caller
        ' adds it to an ObjectContext.
        Return historyItem
    End Function

#Region "Primitive Properties"

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID As Integer
        Get
            ' ID is the only property in this class whose attribute sets EntityKeyProperty:=True,
            ' so it alone forms the EntityKey that the context uses to identify this row.
            Return _ID
        End Get
        Set(value As Integer)
            ' This is the only setter here that compares before writing, so assigning the value
            ' already held leaves the entity untouched and reports nothing. A tracked entity's key
            ' may not be changed through the tracker, so this guard lets code that copies every
            ' field reassign the current key harmlessly. A different value still reaches
            ' ReportPropertyChanging and is judged there.
            If _ID <> value Then
                ' The Changing report has to come before the field is overwritten so the tracker
                ' can still see the value being replaced; swapping this with the write would hand
                ' it the new value twice.
                ReportPropertyChanging("ID")
                ' The Integer overload of SetValidValue hands the value straight back; the call
                ' keeps this setter shaped like the nullable and string setters that do rely on
                ' it.
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Backing field for the key; it is 0 until first assigned, which is the value the inequality
    ''' guard above compares a first assignment against.
    ''' </summary>
    Private _ID As Integer
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property TransferDate As Date
        Get
            ' TransferDate is a plain Date, not Nullable(Of Date). Assigning Nothing to it in
            ' Visual Basic therefore stores the Date type's default value, never an empty one, and
            ' readers cannot tell "not given" apart from that default.
            Return _TransferDate
        End Get
        Set(value As Date)
            ' Non-key setters have no equality guard, so assigning the same date again still
            ' raises a Changing and Changed pair. Changing is called first so the tracker sees the
            ' prior value before the field is replaced.
            ReportPropertyChanging("TransferDate")
            _TransferDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("TransferDate")
        End Set
    End Property
    ''' <summary>
    ''' Backing field for TransferDate; it is filled by the factory's transferDate argument, or left
    ''' at the Date default when the entity is built with New and never assigned.
    ''' </summary>
    Private _TransferDate As Date
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property FamilyID As Integer
        Get
            ' FamilyID is a bare required Integer. This class declares no Family navigation
            ' property beside it, so changing the number loads, checks or relinks no related
            ' object.
            Return _FamilyID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("FamilyID")
            ' Setting FamilyID goes through the same unguarded report pair as other non-key
            ' columns, so a caller re-pointing a history row to another family is seen by the
            ' tracker like any other edit.
            _FamilyID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyID")
        End Set
    End Property
    Private _FamilyID As Integer
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FirstServedDate As Nullable(Of Date)
        Get
            ' FirstServedDate is nullable in both the CLR type and the EDM attribute. An unset
            ' value reads back with HasValue False, and callers must test that before touching
            ' .Value, which throws on an empty Nullable.
            Return _FirstServedDate
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("FirstServedDate")
            ' The Nullable(Of Date) overload of SetValidValue accepts Nothing and returns it
            ' unchanged, so clearing this column is a normal assignment rather than an error.
            _FirstServedDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FirstServedDate")
        End Set
    End Property
    Private _FirstServedDate As Nullable(Of Date)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CertStartDate As Nullable(Of Date)
        Get
            ' CertStartDate and CertStopDate are separate nullable columns. Neither setter reads
            ' the other, so any combination is stored as given, including a stop with no start or
            ' a stop earlier than the start.
            Return _CertStartDate
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("CertStartDate")
            _CertStartDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CertStartDate")
        End Set
    End Property
    Private _CertStartDate As Nullable(Of Date)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CertStopDate As Nullable(Of Date)
        Get
            ' Same handling as CertStartDate; callers needing the two dates in order must compare
            ' them before assigning, since this setter does not.
            Return _CertStopDate
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("CertStopDate")
            _CertStopDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CertStopDate")
        End Set
    End Property
    Private _CertStopDate As Nullable(Of Date)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TermDate As Nullable(Of Date)
        Get
            ' TermDate is an independent nullable date. It is not tied by any code in this class
            ' to TerminationReasonID further down, so either can be set while the other stays
            ' Nothing.
            Return _TermDate
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("TermDate")
            _TermDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("TermDate")
        End Set
    End Property
    Private _TermDate As Nullable(Of Date)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property PrimaryRelationshipID As Nullable(Of Byte)
        Get
            ' The relationship value is a Nullable(Of Byte), so it holds 0 to 255 or Nothing. A
            ' caller converting a larger number, such as CByte(300), fails with an overflow before
            ' this setter is reached.
            Return _PrimaryRelationshipID
        End Get
        Set(value As Nullable(Of Byte))
            ReportPropertyChanging("PrimaryRelationshipID")
            _PrimaryRelationshipID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PrimaryRelationshipID")
        End Set
    End Property
    Private _PrimaryRelationshipID As Nullable(Of Byte)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property PrimaryFirstName As String
        Get
            ' The name fields are plain nullable strings. The getter returns the stored reference
            ' as is, with no trimming or case change applied on the way in or out.
            Return _PrimaryFirstName
        End Get
        Set(value As String)
            ReportPropertyChanging("PrimaryFirstName")
            ' Every string property in this class passes True as the second argument to
            ' SetValidValue, matching its IsNullable:=True attribute, so Nothing is stored as
            ' Nothing. Passing False would make the same call raise a constraint error for
            ' Nothing.
            _PrimaryFirstName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PrimaryFirstName")
        End Set
    End Property
    Private _PrimaryFirstName As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property PrimaryLastName As String
        Get
            ' PrimaryLastName follows the same nullable string handling as PrimaryFirstName; no
            ' length or format check is applied by the setter.
            Return _PrimaryLastName
        End Get
        Set(value As String)
            ReportPropertyChanging("PrimaryLastName")
            _PrimaryLastName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PrimaryLastName")
        End Set
    End Property
    Private _PrimaryLastName As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property PrimarySSN As String
        Get
            ' PrimarySSN is free text. The setter applies no format, length or masking step, so
            ' the string a caller passes is stored and, through DataMemberAttribute, included when
            ' the entity is serialized with a DataContract serializer.
            Return _PrimarySSN
        End Get
        Set(value As String)
            ReportPropertyChanging("PrimarySSN")
            _PrimarySSN = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PrimarySSN")
        End Set
    End Property
    Private _PrimarySSN As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property PrimaryDOB As Nullable(Of Date)
        Get
            ' PrimaryDOB is nullable, so an unknown birth date is stored as Nothing. Age
            ' calculations built on it need a HasValue check first.
            Return _PrimaryDOB
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("PrimaryDOB")
            _PrimaryDOB = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PrimaryDOB")
        End Set
    End Property
    Private _PrimaryDOB As Nullable(Of Date)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property PrimaryGenderID As Nullable(Of Byte)
        Get
            ' Byte-sized like PrimaryRelationshipID, so the value range is 0 to 255 plus Nothing.
            ' A widened lookup key would require changing the CLR type here and in the model
            ' together.
            Return _PrimaryGenderID
        End Get
        Set(value As Nullable(Of Byte))
            ReportPropertyChanging("PrimaryGenderID")
            _PrimaryGenderID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PrimaryGenderID")
        End Set
    End Property
    Private _PrimaryGenderID As Nullable(Of Byte)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property PrimaryEthnicityID As Nullable(Of Byte)
        Get
            ' PrimaryEthnicityID shares the Nullable(Of Byte) type and range of the gender and
            ' relationship values.
            Return _PrimaryEthnicityID
        End Get
        Set(value As Nullable(Of Byte))
            ReportPropertyChanging("PrimaryEthnicityID")
            _PrimaryEthnicityID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PrimaryEthnicityID")
        End Set
    End Property
    Private _PrimaryEthnicityID As Nullable(Of Byte)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property PrimaryNativeLanguageID As Nullable(Of Integer)
        Get
            ' Unlike the Byte-typed relationship, gender and ethnicity values, this lookup is a
            ' full Nullable(Of Integer). Code that copies between these properties cannot assume
            ' one numeric type.
            Return _PrimaryNativeLanguageID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("PrimaryNativeLanguageID")
            _PrimaryNativeLanguageID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PrimaryNativeLanguageID")
        End Set
    End Property
    Private _PrimaryNativeLanguageID As Nullable(Of Integer)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property PrimaryHomePhone As String
        Get
            ' The phone number is a nullable string, so separators, extensions and leading zeros
            ' are kept exactly as entered; no normalization happens in the setter.
            Return _PrimaryHomePhone
        End Get
        Set(value As String)
            ReportPropertyChanging("PrimaryHomePhone")
            _PrimaryHomePhone = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PrimaryHomePhone")
        End Set
    End Property
    Private _PrimaryHomePhone As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property PrimaryAttendanceCode As String
        Get
            ' PrimaryAttendanceCode is stored as a nullable string with no format enforcement.
            Return _PrimaryAttendanceCode
        End Get
        Set(value As String)
            ReportPropertyChanging("PrimaryAttendanceCode")
            _PrimaryAttendanceCode = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PrimaryAttendanceCode")
        End Set
    End Property
    Private _PrimaryAttendanceCode As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property PrimaryBillingCategoryID As Nullable(Of Integer)
        Get
            ' PrimaryBillingCategoryID is a Nullable(Of Integer). Nothing and 0 are distinct
            ' stored values, so "no category" checks must test HasValue rather than compare with
            ' 0.
            Return _PrimaryBillingCategoryID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("PrimaryBillingCategoryID")
            _PrimaryBillingCategoryID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PrimaryBillingCategoryID")
        End Set
    End Property
    Private _PrimaryBillingCategoryID As Nullable(Of Integer)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SecondaryRelationshipID As Nullable(Of Byte)
        Get
            ' The Secondary properties repeat the Primary set field for field, from RelationshipID
            ' through BillingCategoryID, with identical CLR types and nullability. Code that
            ' copies one person's block to the other can therefore map names one to one by
            ' swapping the prefix.
            Return _SecondaryRelationshipID
        End Get
        Set(value As Nullable(Of Byte))
            ReportPropertyChanging("SecondaryRelationshipID")
            _SecondaryRelationshipID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SecondaryRelationshipID")
        End Set
    End Property
    Private _SecondaryRelationshipID As Nullable(Of Byte)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SecondaryFirstName As String
        Get
            ' SecondaryFirstName behaves like PrimaryFirstName: nullable, untrimmed, passed
            ' through SetValidValue with nulls allowed.
            Return _SecondaryFirstName
        End Get
        Set(value As String)
            ReportPropertyChanging("SecondaryFirstName")
            _SecondaryFirstName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SecondaryFirstName")
        End Set
    End Property
    Private _SecondaryFirstName As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SecondaryLastName As String
        Get
            Return _SecondaryLastName
        End Get
        Set(value As String)
            ReportPropertyChanging("SecondaryLastName")
            _SecondaryLastName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SecondaryLastName")
        End Set
    End Property
    Private _SecondaryLastName As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SecondarySSN As String
        Get
            Return _SecondarySSN
        End Get
        Set(value As String)
            ReportPropertyChanging("SecondarySSN")
            ' SecondarySSN gets the same unvalidated string handling as PrimarySSN and is likewise
            ' serialized through DataMemberAttribute.
            _SecondarySSN = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SecondarySSN")
        End Set
    End Property
    Private _SecondarySSN As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SecondaryDOB As Nullable(Of Date)
        Get
            ' Nullable like PrimaryDOB. A record with only one person filled in leaves this at
            ' Nothing.
            Return _SecondaryDOB
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("SecondaryDOB")
            _SecondaryDOB = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SecondaryDOB")
        End Set
    End Property
    Private _SecondaryDOB As Nullable(Of Date)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SecondaryGenderID As Nullable(Of Byte)
        Get
            Return _SecondaryGenderID
        End Get
        Set(value As Nullable(Of Byte))
            ReportPropertyChanging("SecondaryGenderID")
            _SecondaryGenderID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SecondaryGenderID")
        End Set
    End Property
    Private _SecondaryGenderID As Nullable(Of Byte)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SecondaryEthnicityID As Nullable(Of Byte)
        Get
            Return _SecondaryEthnicityID
        End Get
        Set(value As Nullable(Of Byte))
            ReportPropertyChanging("SecondaryEthnicityID")
            _SecondaryEthnicityID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SecondaryEthnicityID")
        End Set
    End Property
    Private _SecondaryEthnicityID As Nullable(Of Byte)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SecondaryNativeLanguageID As Nullable(Of Integer)
        Get
            ' Integer-typed like its Primary counterpart, unlike the Byte-typed Secondary gender
            ' and ethnicity values above it.
            Return _SecondaryNativeLanguageID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("SecondaryNativeLanguageID")
            _SecondaryNativeLanguageID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SecondaryNativeLanguageID")
        End Set
    End Property
    Private _SecondaryNativeLanguageID As Nullable(Of Integer)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SecondaryHomePhone As String
        Get
            Return _SecondaryHomePhone
        End Get
        Set(value As String)
            ReportPropertyChanging("SecondaryHomePhone")
            _SecondaryHomePhone = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SecondaryHomePhone")
        End Set
    End Property
    Private _SecondaryHomePhone As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SecondaryAttendanceCode As String
        Get
            Return _SecondaryAttendanceCode
        End Get
        Set(value As String)
            ReportPropertyChanging("SecondaryAttendanceCode")
            _SecondaryAttendanceCode = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SecondaryAttendanceCode")
        End Set
    End Property
    Private _SecondaryAttendanceCode As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SecondaryBillingCategoryID As Nullable(Of Integer)
        Get
            Return _SecondaryBillingCategoryID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("SecondaryBillingCategoryID")
            ' SecondaryBillingCategoryID is nullable and independent of the Primary value, so the
            ' two people can carry different categories or none.
            _SecondaryBillingCategoryID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SecondaryBillingCategoryID")
        End Set
    End Property
    Private _SecondaryBillingCategoryID As Nullable(Of Integer)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Address1 As String
        Get
            ' Address1 through ZipCode and MailAddress1 through MailZipCode are two independent
            ' sets of five nullable strings. Nothing in this class copies the street address into
            ' the mailing fields when the latter are empty, so readers decide which set to use.
            Return _Address1
        End Get
        Set(value As String)
            ReportPropertyChanging("Address1")
            _Address1 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Address1")
        End Set
    End Property
    Private _Address1 As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Address2 As String
        Get
            Return _Address2
        End Get
        Set(value As String)
            ReportPropertyChanging("Address2")
            _Address2 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Address2")
        End Set
    End Property
    Private _Address2 As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property City As String
        Get
            Return _City
        End Get
        Set(value As String)
            ReportPropertyChanging("City")
            _City = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("City")
        End Set
    End Property
    Private _City As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property State As String
        Get
            ' State is free text rather than a lookup ID, so no list of allowed values is applied
            ' here.
            Return _State
        End Get
        Set(value As String)
            ReportPropertyChanging("State")
            _State = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("State")
        End Set
    End Property
    Private _State As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property ZipCode As String
        Get
            ' ZipCode is a string, so leading zeros survive. For example, a five-digit code
            ' beginning with 0 keeps all five characters, whereas an Integer would drop that first
            ' digit.
            Return _ZipCode
        End Get
        Set(value As String)
            ReportPropertyChanging("ZipCode")
            _ZipCode = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ZipCode")
        End Set
    End Property
    Private _ZipCode As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property MailAddress1 As String
        Get
            ' MailAddress1 is the first of the mailing-address set; each mailing field is set
            ' independently of its street counterpart.
            Return _MailAddress1
        End Get
        Set(value As String)
            ReportPropertyChanging("MailAddress1")
            _MailAddress1 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("MailAddress1")
        End Set
    End Property
    Private _MailAddress1 As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property MailAddress2 As String
        Get
            Return _MailAddress2
        End Get
        Set(value As String)
            ReportPropertyChanging("MailAddress2")
            _MailAddress2 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("MailAddress2")
        End Set
    End Property
    Private _MailAddress2 As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property MailCity As String
        Get
            Return _MailCity
        End Get
        Set(value As String)
            ReportPropertyChanging("MailCity")
            _MailCity = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("MailCity")
        End Set
    End Property
    Private _MailCity As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property MailState As String
        Get
            Return _MailState
        End Get
        Set(value As String)
            ReportPropertyChanging("MailState")
            _MailState = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("MailState")
        End Set
    End Property
    Private _MailState As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property MailZipCode As String
        Get
            Return _MailZipCode
        End Get
        Set(value As String)
            ReportPropertyChanging("MailZipCode")
            ' MailZipCode is a string for the same reason as ZipCode: leading zeros and any
            ' extension formatting are kept.
            _MailZipCode = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("MailZipCode")
        End Set
    End Property
    Private _MailZipCode As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property PrimaryEmailAddress As String
        Get
            ' Both email addresses are nullable strings with no format check, so an empty string
            ' and Nothing are both possible and are stored differently.
            Return _PrimaryEmailAddress
        End Get
        Set(value As String)
            ReportPropertyChanging("PrimaryEmailAddress")
            _PrimaryEmailAddress = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PrimaryEmailAddress")
        End Set
    End Property
    Private _PrimaryEmailAddress As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SecondaryEmailAddress As String
        Get
            Return _SecondaryEmailAddress
        End Get
        Set(value As String)
            ReportPropertyChanging("SecondaryEmailAddress")
            _SecondaryEmailAddress = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SecondaryEmailAddress")
        End Set
    End Property
    Private _SecondaryEmailAddress As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FIPSCountyID As Nullable(Of Integer)
        Get
            ' FIPSCountyID is a Nullable(Of Integer), so it has no leading zeros of its own.
            ' Nothing and 0 are distinct values, and an unset county must be tested with HasValue.
            Return _FIPSCountyID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("FIPSCountyID")
            _FIPSCountyID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FIPSCountyID")
        End Set
    End Property
    Private _FIPSCountyID As Nullable(Of Integer)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property WaiveFee As Boolean
        Get
            ' WaiveFee is a required Boolean. An instance built with New starts at False, which
            ' cannot be told apart from an explicit False; the factory avoids that ambiguity by
            ' requiring the value.
            Return _WaiveFee
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("WaiveFee")
            _WaiveFee = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("WaiveFee")
        End Set
    End Property
    Private _WaiveFee As Boolean
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Spanish As Boolean
        Get
            ' Spanish is another required Boolean taken by the factory; like WaiveFee, it has no
            ' Nothing state.
            Return _Spanish
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("Spanish")
            _Spanish = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Spanish")
        End Set
    End Property
    Private _Spanish As Boolean
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property SingleParent As Boolean
        Get
            ' SingleParent and TwoParent further down are separate required Booleans. Neither
            ' setter reads or clears the other, so both can be True or both False at once.
            Return _SingleParent
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("SingleParent")
            _SingleParent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SingleParent")
        End Set
    End Property
    Private _SingleParent As Boolean
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CaseNumber As String
        Get
            ' The identifier columns CaseNumber, PID, FoodProgramCaseNumber, CalWORKsID, FDPIRID
            ' and KINGAPID are nullable strings. Identifiers with letters, dashes or leading zeros
            ' are kept exactly as given.
            Return _CaseNumber
        End Get
        Set(value As String)
            ReportPropertyChanging("CaseNumber")
            _CaseNumber = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("CaseNumber")
        End Set
    End Property
    Private _CaseNumber As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property PID As String
        Get
            Return _PID
        End Get
        Set(value As String)
            ReportPropertyChanging("PID")
            _PID = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PID")
        End Set
    End Property
    Private _PID As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FoodProgramCaseNumber As String
        Get
            Return _FoodProgramCaseNumber
        End Get
        Set(value As String)
            ReportPropertyChanging("FoodProgramCaseNumber")
            _FoodProgramCaseNumber = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("FoodProgramCaseNumber")
        End Set
    End Property
    Private _FoodProgramCaseNumber As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CalWORKsID As String
        Get
            Return _CalWORKsID
        End Get
        Set(value As String)
            ReportPropertyChanging("CalWORKsID")
            _CalWORKsID = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("CalWORKsID")
        End Set
    End Property
    Private _CalWORKsID As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FDPIRID As String
        Get
            Return _FDPIRID
        End Get
        Set(value As String)
            ReportPropertyChanging("FDPIRID")
            _FDPIRID = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("FDPIRID")
        End Set
    End Property
    Private _FDPIRID As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property KINGAPID As String
        Get
            Return _KINGAPID
        End Get
        Set(value As String)
            ReportPropertyChanging("KINGAPID")
            _KINGAPID = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("KINGAPID")
        End Set
    End Property
    Private _KINGAPID As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property PaymentPlanDate As Nullable(Of Date)
        Get
            ' PaymentPlanDate is nullable; Nothing here means the column is empty in the stored
            ' row.
            Return _PaymentPlanDate
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("PaymentPlanDate")
            _PaymentPlanDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PaymentPlanDate")
        End Set
    End Property
    Private _PaymentPlanDate As Nullable(Of Date)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FamilyWaitingListID As Nullable(Of Integer)
        Get
            ' FamilyWaitingListID is a bare nullable Integer; this class declares no navigation
            ' property for it, so no related row is loaded through it.
            Return _FamilyWaitingListID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("FamilyWaitingListID")
            _FamilyWaitingListID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyWaitingListID")
        End Set
    End Property
    Private _FamilyWaitingListID As Nullable(Of Integer)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property DivisionID As Integer
        Get
            ' DivisionID is the required Integer sitting beside the Division navigation property
            ' below. This setter writes only the number and makes no RelationshipManager call
            ' itself, so code changing the division should keep the scalar and the reference
            ' pointing at the same row.
            Return _DivisionID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("DivisionID")
            ' Same unguarded report pair as other non-key columns: reassigning the current
            ' division number still notifies the tracker.
            _DivisionID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DivisionID")
        End Set
    End Property
    Private _DivisionID As Integer
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property SSNConsent As Boolean
        Get
            ' SSNConsent is a required Boolean, separate from the SSN strings. No setter here
            ' clears PrimarySSN or SecondarySSN when consent is False.
            Return _SSNConsent
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("SSNConsent")
            _SSNConsent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SSNConsent")
        End Set
    End Property
    Private _SSNConsent As Boolean
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Certified As Boolean
        Get
            ' Certified is a required Boolean and is not derived from CertStartDate or
            ' CertStopDate; the three are set independently.
            Return _Certified
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("Certified")
            _Certified = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Certified")
        End Set
    End Property
    Private _Certified As Boolean
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FamilyFeeSchedule As Nullable(Of Integer)
        Get
            ' FamilyFeeSchedule is a nullable Integer with no range check, so negative values or 0
            ' are accepted as given.
            Return _FamilyFeeSchedule
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("FamilyFeeSchedule")
            _FamilyFeeSchedule = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyFeeSchedule")
        End Set
    End Property
    Private _FamilyFeeSchedule As Nullable(Of Integer)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Activity As String
        Get
            ' Activity and Diversion are nullable free-text strings. DiversionDate below is a
            ' separate nullable date that no setter here links to them.
            Return _Activity
        End Get
        Set(value As String)
            ReportPropertyChanging("Activity")
            _Activity = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Activity")
        End Set
    End Property
    Private _Activity As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Diversion As String
        Get
            Return _Diversion
        End Get
        Set(value As String)
            ReportPropertyChanging("Diversion")
            _Diversion = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Diversion")
        End Set
    End Property
    Private _Diversion As String
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CashAidTermDate As Nullable(Of Date)
        Get
            ' CashAidTermDate and IneligibilityDate are independent nullable dates; no code in
            ' this class compares them with each other or with TermDate.
            Return _CashAidTermDate
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("CashAidTermDate")
            _CashAidTermDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CashAidTermDate")
        End Set
    End Property
    Private _CashAidTermDate As Nullable(Of Date)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IneligibilityDate As Nullable(Of Date)
        Get
            Return _IneligibilityDate
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("IneligibilityDate")
            _IneligibilityDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("IneligibilityDate")
        End Set
    End Property
    Private _IneligibilityDate As Nullable(Of Date)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Stage1Date As Nullable(Of Date)
        Get
            ' Stage1Date through Stage3Date pair by name with Stage1Stop through Stage3Stop. All
            ' six are independent nullable columns and no setter reads another, so a stop can be
            ' stored without its start, and stages can overlap.
            Return _Stage1Date
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("Stage1Date")
            _Stage1Date = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Stage1Date")
        End Set
    End Property
    Private _Stage1Date As Nullable(Of Date)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Stage2Date As Nullable(Of Date)
        Get
            Return _Stage2Date
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("Stage2Date")
            _Stage2Date = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Stage2Date")
        End Set
    End Property
    Private _Stage2Date As Nullable(Of Date)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Stage3Date As Nullable(Of Date)
        Get
            Return _Stage3Date
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("Stage3Date")
            _Stage3Date = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Stage3Date")
        End Set
    End Property
    Private _Stage3Date As Nullable(Of Date)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property DiversionDate As Nullable(Of Date)
        Get
            ' DiversionDate is a nullable date accepted as given, with no link to the Diversion
            ' string enforced here.
            Return _DiversionDate
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("DiversionDate")
            _DiversionDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DiversionDate")
        End Set
    End Property
    Private _DiversionDate As Nullable(Of Date)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Stage1Stop As Nullable(Of Date)
        Get
            ' Stage1Stop is the stop column for stage 1. It accepts Nothing, so an unset stop is
            ' distinguishable from any real date.
            Return _Stage1Stop
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("Stage1Stop")
            _Stage1Stop = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Stage1Stop")
        End Set
    End Property
    Private _Stage1Stop As Nullable(Of Date)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Stage2Stop As Nullable(Of Date)
        Get
            Return _Stage2Stop
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("Stage2Stop")
            _Stage2Stop = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Stage2Stop")
        End Set
    End Property
    Private _Stage2Stop As Nullable(Of Date)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Stage3Stop As Nullable(Of Date)
        Get
            Return _Stage3Stop
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("Stage3Stop")
            _Stage3Stop = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Stage3Stop")
        End Set
    End Property
    Private _Stage3Stop As Nullable(Of Date)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property OnAid As Boolean
        Get
            ' OnAid and NoLongerOnAid are two separate required Booleans, not one value and its
            ' negation. Both can be True or both False, since neither setter touches the other.
            Return _OnAid
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("OnAid")
            _OnAid = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("OnAid")
        End Set
    End Property
    Private _OnAid As Boolean
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property NoLongerOnAid As Boolean
        Get
            ' NoLongerOnAid is a required Boolean set independently of OnAid and of
            ' CashAidTermDate.
            Return _NoLongerOnAid
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("NoLongerOnAid")
            _NoLongerOnAid = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("NoLongerOnAid")
        End Set
    End Property
    Private _NoLongerOnAid As Boolean
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property TwoParent As Boolean
        Get
            ' TwoParent is a required Boolean taken by the factory; see SingleParent for how the
            ' two relate.
            Return _TwoParent
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("TwoParent")
            _TwoParent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("TwoParent")
        End Set
    End Property
    Private _TwoParent As Boolean
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property TerminationReasonID As Nullable(Of Integer)
        Get
            ' TerminationReasonID is a nullable Integer with no navigation property in this class,
            ' so the reason row behind it is not loaded through this entity.
            Return _TerminationReasonID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("TerminationReasonID")
            _TerminationReasonID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("TerminationReasonID")
        End Set
    End Property
    Private _TerminationReasonID As Nullable(Of Integer)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property SpecialistID As Nullable(Of Integer)
        Get
            ' SpecialistID is a nullable Integer reference kept as a bare number, with no related
            ' object exposed here.
            Return _SpecialistID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("SpecialistID")
            _SpecialistID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SpecialistID")
        End Set
    End Property
    Private _SpecialistID As Nullable(Of Integer)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IntakeIDP1 As Nullable(Of Integer)
        Get
            ' IntakeIDP1 and IntakeIDP2 are two independent nullable Integers. Either, both or
            ' neither may be set.
            Return _IntakeIDP1
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("IntakeIDP1")
            _IntakeIDP1 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("IntakeIDP1")
        End Set
    End Property
    Private _IntakeIDP1 As Nullable(Of Integer)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property IntakeIDP2 As Nullable(Of Integer)
        Get
            Return _IntakeIDP2
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("IntakeIDP2")
            _IntakeIDP2 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("IntakeIDP2")
        End Set
    End Property
    Private _IntakeIDP2 As Nullable(Of Integer)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property UpdateUserID As Nullable(Of Integer)
        Get
            ' UpdateUserID, UpdateDate, EntryUserID and EntryDate are ordinary settable
            ' properties. Nothing in this class fills them automatically, so the code that saves
            ' the entity must assign them itself.
            Return _UpdateUserID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("UpdateUserID")
            _UpdateUserID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UpdateUserID")
        End Set
    End Property
    Private _UpdateUserID As Nullable(Of Integer)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property UpdateDate As Nullable(Of Date)
        Get
            ' UpdateDate is nullable, so a record never updated after entry can leave it as
            ' Nothing.
            Return _UpdateDate
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("UpdateDate")
            _UpdateDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UpdateDate")
        End Set
    End Property
    Private _UpdateDate As Nullable(Of Date)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property EntryUserID As Nullable(Of Integer)
        Get
            Return _EntryUserID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("EntryUserID")
            _EntryUserID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EntryUserID")
        End Set
    End Property
    Private _EntryUserID As Nullable(Of Integer)
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property EntryDate As Date
        Get
            ' EntryDate and TransferDate are the only non-nullable Date properties. The factory
            ' takes EntryDate as entryDate, while an instance built with New leaves it at the Date
            ' default until assigned.
            Return _EntryDate
        End Get
        Set(value As Date)
            ReportPropertyChanging("EntryDate")
            _EntryDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EntryDate")
        End Set
    End Property
    ''' <summary>
    ''' Backing field for EntryDate; its type default is what a never-assigned instance reports.
    ''' </summary>
    Private _EntryDate As Date

#End Region
#Region "Navigation Properties"

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute()>
    <SoapIgnoreAttribute()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyDivisionHistory_tlkpDivision", "Division")>
    Public Property Division As Division
        Get
            ' The getter fetches the Division end of the FK_tblFamilyDivisionHistory_tlkpDivision
            ' relationship and returns its Value. If the related Division has not been loaded or
            ' attached, Value is Nothing even though DivisionID holds a number.
            ' DivisionReference.Load, or including the navigation in the query, populates it. XML
            ' and SOAP serializers skip this property, while DataContract serialization includes
            ' it.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Division)("CAREData.FK_tblFamilyDivisionHistory_tlkpDivision", "Division").Value
        End Get
        Set(value As Division)
            ' Assigning through the EntityReference lets the relationship manager record the
            ' association change. Assigning Nothing removes the link to the current Division.
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Division)("CAREData.FK_tblFamilyDivisionHistory_tlkpDivision", "Division").Value = value
        End Set
    End Property
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(False)>
    <DataMemberAttribute()>
    Public Property DivisionReference As EntityReference(Of Division)
        Get
            ' Returns the EntityReference object itself rather than the related entity. Callers
            ' use it for Load, IsLoaded and the related EntityKey. It is hidden from designer
            ' property grids but still written by DataContract serialization.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Division)("CAREData.FK_tblFamilyDivisionHistory_tlkpDivision", "Division")
        End Get
        Set(value As EntityReference(Of Division))
            ' A Nothing value is ignored, so deserializing data without this member leaves the
            ' relationship manager's own reference in place instead of erasing it.
            If value IsNot Nothing Then
                ' InitializeRelatedReference grafts a deserialized EntityReference onto this
                ' entity's relationship manager under the same relationship and role names as the
                ' getter. It is meant for objects being rebuilt from serialized data, before they
                ' are attached to a context.
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Division)("CAREData.FK_tblFamilyDivisionHistory_tlkpDivision", "Division", value)
            End If
        End Set
    End Property

#End Region
End Class
