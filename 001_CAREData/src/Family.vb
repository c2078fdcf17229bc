' Maps one Family row of the CAREData entity model onto an EntityObject subclass. Scalar
' properties hold the columns, reference properties reach single related rows, and collection
' properties reach the sets of related rows that point back at this one. Every scalar setter calls
' ReportPropertyChanging, writes its field and then calls ReportPropertyChanged, in that order, so
' an owning context hears about each change; only the key setter skips unchanged values.
' Navigation members keep no fields of their own: each call goes to the RelationshipManager with
' the association and role names from its attribute, and those strings are the real link to the
' model. CreateFamily and the constructor set the starting state, and the read-only properties at
' the end build display strings from the other members without being mapped or serialized.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' Entity class for one family record, mapped to the CAREData conceptual model through EF6
''' attributes. It derives from EntityObject, so change tracking runs through the
''' ReportPropertyChanging and ReportPropertyChanged calls in each setter, and related entities live
''' in the RelationshipManager rather than in fields. DataContract with IsReference set to True
''' makes the DataContractSerializer keep object identity. The graph needs that: a Family holds
''' Children and other collections whose members can point back to it, and without reference
''' preservation that cycle cannot be serialized. Serializable also admits the type to binary
''' serialization.
''' </summary>
<Serializable()>
<EdmEntityType(NamespaceName:="CAREData", Name:="Family")>
<DataContract(IsReference:=True)>
Public Class Family
    Inherits EntityObject

    ''' <summary>
    ''' Factory that sets the key and every scalar the model marks as not nullable, except
    ''' DivisionID, which keeps the constructor's default of 1. Every nullable member starts as
    ''' Nothing. Eleven Boolean parameters sit side by side, so a call that swaps two of them still
    ''' compiles. The parameter order is therefore part of the contract.
    ''' </summary>
    Public Shared Function CreateFamily(id As Integer, waiveFee As Boolean, spanish As Boolean, singleParent As Boolean, sSNConsent As Boolean, certified As Boolean, onAid As Boolean, noLongerOnAid As Boolean, twoParent As Boolean, paperless As Boolean, secondaryAddSMS As Boolean, primaryAddSMS As Boolean) As Family
        ' New runs the constructor, so DivisionID is already 1 before any value below is assigned.
        Dim newFamily As New Family
        ' Inside this With block, a leading dot binds to newFamily and a bare name binds to the
        ' parameter. VB names ignore case, so written without the dot, ID = id would assign the id
        ' parameter to itself and leave the entity's key at 0.
        With newFamily
            ' This goes through the ID setter. On a fresh object the equality guard skips the
            ' change events only when id is 0, the field's default.
            .ID = id
            ' No context tracks newFamily yet, so the ReportPropertyChanging and
            ' ReportPropertyChanged calls in these setters have no state entry to update. They
            ' could only notify PropertyChanged listeners, and none can be attached to an object
            ' created two lines earlier.
            .WaiveFee = waiveFee
            .Spanish = spanish
            .SingleParent = singleParent
            .SSNConsent = sSNConsent
            .Certified = certified
            .OnAid = onAid
            .NoLongerOnAid = noLongerOnAid
            .TwoParent = twoParent
            .Paperless = paperless
            ' The parameter list ends with secondaryAddSMS before primaryAddSMS, the reverse of
            ' the Primary-then-Secondary order the members use everywhere else. A positional call
            ' written in Primary-then-Secondary order puts each value in the other column, and it
            ' compiles because both are Boolean.
            .SecondaryAddSMS = secondaryAddSMS
            .PrimaryAddSMS = primaryAddSMS
        End With
        ' The returned object is detached. It joins a context only when a caller adds or attaches
        ' it, and until then a relationship set through the navigation members exists only in
        ' memory, so nothing is saved.
        Return newFamily
    End Function

    ''' <summary>
    ''' Every instance starts with DivisionID 1, including instances the framework creates when
    ''' materializing a query. For a loaded row, the stored value then overwrites the default.
    ''' </summary>
    Public Sub New()
        ' This writes the backing field directly, so no change events fire from inside the
        ' constructor, before the object has any state entry.
        _DivisionID = 1
    End Sub

    ''' <summary>
    ''' This is the only key property. The model finds its key through this attribute and this
    ''' property name, so renaming the property or dropping EntityKeyProperty breaks the mapping.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Property ID() As Integer
        Get
            ' The getter reads the backing field and makes no tracking call, so reading a property
            ' never marks the entity changed. Every scalar getter in this class has this shape.
            Return _ID
        End Get
        Set(ByVal value As Integer)
            ' Only the key setter compares first. EF rejects a change to a key member of an entity
            ' it already tracks as saved. The guard lets code assign the current value again
            ' without raising events, while a real change still goes through
            ' ReportPropertyChanging.
            If _ID <> value Then
                ' Changing must come before the field write, because EF records the original value
                ' at this point. Changed afterwards marks the member modified. Swapping the two
                ' calls would record the new value as the original.
                ReportPropertyChanging("ID")
                ' For a non-nullable Integer, SetValidValue returns the value unchanged.
                _ID = StructuralObject.SetValidValue(value)
                ' The string is matched against the model's property name at run time, not by the
                ' compiler. If the property is renamed but "ID" is left in these two calls, the
                ' change tracker is told about a member it does not know.
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    ''' <summary>
    ''' The field has no attribute. EF reads and writes the value through the ID property, and
    ''' DataContractSerializer does the same because DataMember sits on the property. Deserializing
    ''' a Family therefore runs this setter, guard included, instead of writing the field directly.
    ''' </summary>
    Private _ID As Integer

    ''' <summary>
    ''' Nullable Date: Nothing means no date is recorded, and it is stored as NULL.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property FirstServedDate() As Global.System.Nullable(Of Date)
        Get
            ' The getter returns Nothing both for a new Family and for a loaded row whose column
            ' is NULL, and nothing on the entity records which case applies.
            Return _FirstServedDate
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            ' There is no equality check here, unlike ID. Every assignment raises both change
            ' events, even when the new value equals the old one. The same holds for every other
            ' scalar setter in this class.
            ReportPropertyChanging("FirstServedDate")
            ' The Nullable overload accepts Nothing. No range check is applied to the date.
            _FirstServedDate = StructuralObject.SetValidValue(value)
            ' Changed fires after the field holds the new value, so a PropertyChanged handler that
            ' reads FirstServedDate sees the date just assigned, not the previous one.
            ReportPropertyChanged("FirstServedDate")
        End Set
    End Property
    ''' <summary>
    ''' A Date carries a time of day, and no setter here removes it. Two values on the same calendar
    ''' day can therefore compare as different when one of them was assigned with a time part.
    ''' </summary>
    Private _FirstServedDate As Global.System.Nullable(Of Date)

    ''' <summary>
    ''' CertStartDate and CertStopDate are separate from the non-nullable Certified flag further
    ''' down. No setter here sets or clears Certified when either date changes, and the dates do not
    ''' read the flag.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property CertStartDate() As Global.System.Nullable(Of Date)
        Get
            ' The getter returns Nothing for an unset start. In VB a comparison such as
            ' CertStartDate < Today then yields Nothing instead of throwing, and an If treats that
            ' as False, so an unset start never passes a before-today test.
            Return _CertStartDate
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            ' If ReportPropertyChanging throws, the assignment below never runs: the field keeps
            ' its old value and no Changed event follows. Every setter in this class uses the same
            ' Changing, write, Changed order.
            ReportPropertyChanging("CertStartDate")
            _CertStartDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CertStartDate")
        End Set
    End Property
    Private _CertStartDate As Global.System.Nullable(Of Date)

    ''' <summary>
    ''' This is set independently of CertStartDate, and nothing here keeps the stop date on or after
    ''' the start date.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property CertStopDate() As Global.System.Nullable(Of Date)
        Get
            Return _CertStopDate
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            ReportPropertyChanging("CertStopDate")
            ' For a Nullable Date, SetValidValue returns the value as passed. Nothing is stored as
            ' Nothing, not replaced by a default date such as Date.MinValue.
            _CertStopDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CertStopDate")
        End Set
    End Property
    Private _CertStopDate As Global.System.Nullable(Of Date)

    ''' <summary>
    ''' Setting TermDate leaves TerminationReasonID and TerminationReason as they are. No setter
    ''' here updates the others.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property TermDate() As Global.System.Nullable(Of Date)
        Get
            ' The getter returns the stored termination date or Nothing. Nothing here checks that
            ' the date falls after FirstServedDate or CertStartDate, so any order among these
            ' dates is kept as assigned.
            Return _TermDate
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            ReportPropertyChanging("TermDate")
            _TermDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("TermDate")
        End Set
    End Property
    Private _TermDate As Global.System.Nullable(Of Date)

    ''' <summary>
    ''' All string columns follow this shape. IsNullable True in the attribute matches the True
    ''' passed to SetValidValue in the setter. With False there, assigning Nothing would throw a
    ''' ConstraintException.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property PrimaryFirstName() As String
        Get
            ' The getter returns exactly what was stored, whether Nothing, an empty string or a
            ' string with padding. PrimaryName below joins whatever this returns, with no
            ' trimming.
            Return _PrimaryFirstName
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("PrimaryFirstName")
            ' The second argument, True, allows Nothing. No trimming, length check or format check
            ' happens here.
            _PrimaryFirstName = StructuralObject.SetValidValue(value, True)
            ' Only the name PrimaryFirstName is reported. PrimaryName depends on this value, but
            ' no call here reports PrimaryName, so a binding to PrimaryName gets no notice when
            ' the first name changes.
            ReportPropertyChanged("PrimaryFirstName")
        End Set
    End Property
    ''' <summary>
    ''' An empty string and Nothing both pass the setter and stay distinct in this field, so
    ''' assigning "" stores an empty value rather than NULL.
    ''' </summary>
    Private _PrimaryFirstName As String

    ''' <summary>
    ''' This is set independently of PrimaryFirstName, and either one can be Nothing without the
    ''' other. That is the case PrimaryName turns into a string with a leading or trailing space.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property PrimaryLastName() As String
        Get
            Return _PrimaryLastName
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("PrimaryLastName")
            _PrimaryLastName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PrimaryLastName")
        End Set
    End Property
    Private _PrimaryLastName As String

    ''' <summary>
    ''' This is held as a String, so leading zeros and any separators are kept exactly as assigned.
    ''' No format is checked.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property PrimarySSN() As String
        Get
            ' The getter returns the string exactly as stored. A value with separators and the
            ' same digits without them are different strings, so a match on this column compares
            ' text, not numbers.
            Return _PrimarySSN
        End Get
        Set(ByVal value As String)
            ' The setter does not read SSNConsent. A value is stored whether that flag is True or
            ' False, and changing the flag later leaves this value as it is.
            ReportPropertyChanging("PrimarySSN")
            _PrimarySSN = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PrimarySSN")
        End Set
    End Property
    Private _PrimarySSN As String

    ''' <summary>
    ''' This is a nullable Date, and its time part is kept. Nothing here derives an age from it,
    ''' requires it to lie in the past, or compares it with SecondaryDOB.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property PrimaryDOB() As Global.System.Nullable(Of Date)
        Get
            Return _PrimaryDOB
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            ReportPropertyChanging("PrimaryDOB")
            _PrimaryDOB = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PrimaryDOB")
        End Set
    End Property
    Private _PrimaryDOB As Global.System.Nullable(Of Date)

    ''' <summary>
    ''' This is a free-form string with no format check. PrimaryCellPhone and PrimaryWorkPhone are
    ''' separate columns, and nothing here picks one of the three as the main number or copies
    ''' between them.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property PrimaryHomePhone() As String
        Get
            Return _PrimaryHomePhone
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("PrimaryHomePhone")
            _PrimaryHomePhone = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PrimaryHomePhone")
        End Set
    End Property
    Private _PrimaryHomePhone As String

    ''' <summary>
    ''' The value is stored as given. Nothing here checks that it is unique across families, and
    ''' nothing links it to PrimaryAttendancePassword, which has its own setter.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property PrimaryAttendanceCode() As String
        Get
            Return _PrimaryAttendanceCode
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("PrimaryAttendanceCode")
            _PrimaryAttendanceCode = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PrimaryAttendanceCode")
        End Set
    End Property
    Private _PrimaryAttendanceCode As String

    ''' <summary>
    ''' The Secondary fields mirror the Primary ones one for one. All are nullable, so a record with
    ''' no second parent can leave every one of them Nothing.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property SecondaryFirstName() As String
        Get
            Return _SecondaryFirstName
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("SecondaryFirstName")
            _SecondaryFirstName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SecondaryFirstName")
        End Set
    End Property
    Private _SecondaryFirstName As String

    ''' <summary>
    ''' This is set independently of SecondaryFirstName, so a record can hold a secondary last name
    ''' with no first name. SecondaryName then begins with a space, for example " Lee".
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property SecondaryLastName() As String
        Get
            Return _SecondaryLastName
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("SecondaryLastName")
            _SecondaryLastName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SecondaryLastName")
        End Set
    End Property
    Private _SecondaryLastName As String

    ''' <summary>
    ''' This has the same shape as PrimarySSN. Nothing here compares the two, so the same string can
    ''' be stored in both.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property SecondarySSN() As String
        Get
            Return _SecondarySSN
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("SecondarySSN")
            _SecondarySSN = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SecondarySSN")
        End Set
    End Property
    Private _SecondarySSN As String

    ''' <summary>
    ''' A Nothing here does not mean the other Secondary members are empty. Each Secondary column
    ''' has its own setter, and none of them clears or checks the others.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property SecondaryDOB() As Global.System.Nullable(Of Date)
        Get
            Return _SecondaryDOB
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            ReportPropertyChanging("SecondaryDOB")
            _SecondaryDOB = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SecondaryDOB")
        End Set
    End Property
    Private _SecondaryDOB As Global.System.Nullable(Of Date)

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property SecondaryHomePhone() As String
        Get
            Return _SecondaryHomePhone
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("SecondaryHomePhone")
            _SecondaryHomePhone = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SecondaryHomePhone")
        End Set
    End Property
    Private _SecondaryHomePhone As String

    ''' <summary>
    ''' This is independent of PrimaryAttendanceCode, and nothing here keeps the two values
    ''' different.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property SecondaryAttendanceCode() As String
        Get
            Return _SecondaryAttendanceCode
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("SecondaryAttendanceCode")
            _SecondaryAttendanceCode = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SecondaryAttendanceCode")
        End Set
    End Property
    Private _SecondaryAttendanceCode As String

    ''' <summary>
    ''' Residence address. The Mail fields below are a separate set, and nothing here copies values
    ''' between the two.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Address1() As String
        Get
            Return _Address1
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Address1")
            _Address1 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Address1")
        End Set
    End Property
    Private _Address1 As String

    ''' <summary>
    ''' This is an optional second line. Both Nothing and "" pass the setter, so code that prints an
    ''' address meets two kinds of blank, and a test for Nothing alone misses the empty string.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Address2() As String
        Get
            Return _Address2
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Address2")
            _Address2 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Address2")
        End Set
    End Property
    Private _Address2 As String

    ''' <summary>
    ''' City is a plain string. Assigning it does not touch CountyID or the County navigation, and
    ''' those do not change it.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property City() As String
        Get
            Return _City
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("City")
            _City = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("City")
        End Set
    End Property
    Private _City As String

    ''' <summary>
    ''' This is a plain string with no length or code check, so a two-letter abbreviation and a full
    ''' name are both accepted.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property State() As String
        Get
            Return _State
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("State")
            _State = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("State")
        End Set
    End Property
    Private _State As String

    ''' <summary>
    ''' This is typed as String, so leading zeros survive. "01234" is stored as written, while an
    ''' Integer column would hold 1234.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property ZipCode() As String
        Get
            Return _ZipCode
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ZipCode")
            _ZipCode = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ZipCode")
        End Set
    End Property
    Private _ZipCode As String

    ''' <summary>
    ''' The Mail fields have no fallback to Address1 through ZipCode. When MailAddress1 is Nothing,
    ''' the getter returns Nothing, not the residence line.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property MailAddress1() As String
        Get
            Return _MailAddress1
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("MailAddress1")
            _MailAddress1 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("MailAddress1")
        End Set
    End Property
    Private _MailAddress1 As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property MailAddress2() As String
        Get
            Return _MailAddress2
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("MailAddress2")
            _MailAddress2 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("MailAddress2")
        End Set
    End Property
    Private _MailAddress2 As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property MailCity() As String
        Get
            Return _MailCity
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("MailCity")
            _MailCity = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("MailCity")
        End Set
    End Property
    Private _MailCity As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property MailState() As String
        Get
            Return _MailState
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("MailState")
            _MailState = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("MailState")
        End Set
    End Property
    Private _MailState As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property MailZipCode() As String
        Get
            Return _MailZipCode
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("MailZipCode")
            _MailZipCode = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("MailZipCode")
        End Set
    End Property
    Private _MailZipCode As String

    ''' <summary>
    ''' No format check is made, so any string is stored, including one with no @ sign.
    ''' SecondaryEmailAddress has its own setter, and nothing keeps the two addresses different.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property PrimaryEmailAddress() As String
        Get
            Return _PrimaryEmailAddress
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("PrimaryEmailAddress")
            _PrimaryEmailAddress = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PrimaryEmailAddress")
        End Set
    End Property
    Private _PrimaryEmailAddress As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property SecondaryEmailAddress() As String
        Get
            Return _SecondaryEmailAddress
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("SecondaryEmailAddress")
            _SecondaryEmailAddress = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SecondaryEmailAddress")
        End Set
    End Property
    Private _SecondaryEmailAddress As String

    ''' <summary>
    ''' Non-nullable Boolean: the column cannot hold NULL, and CreateFamily must be given a value.
    ''' SetValidValue passes it through.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property WaiveFee() As Boolean
        Get
            ' Every non-nullable Boolean in this class is a CreateFamily parameter. A Family built
            ' with New alone starts each of them at False until a setter runs.
            Return _WaiveFee
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("WaiveFee")
            _WaiveFee = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("WaiveFee")
        End Set
    End Property
    Private _WaiveFee As Boolean

    ''' <summary>
    ''' This flag is independent of DocumentLanguageID and the native language IDs, and nothing here
    ''' keeps them consistent.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property Spanish() As Boolean
        Get
            Return _Spanish
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("Spanish")
            _Spanish = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Spanish")
        End Set
    End Property
    Private _Spanish As Boolean

    ''' <summary>
    ''' SingleParent and TwoParent are separate columns. Both can be True or both False, because
    ''' nothing here links them.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property SingleParent() As Boolean
        Get
            Return _SingleParent
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("SingleParent")
            _SingleParent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SingleParent")
        End Set
    End Property
    Private _SingleParent As Boolean

    ''' <summary>
    ''' The case and program identifiers from here down to KINGAPID are all nullable strings. Each
    ''' has its own setter, with no format check and no uniqueness check, and none depends on
    ''' another.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property CaseNumber() As String
        Get
            Return _CaseNumber
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("CaseNumber")
            _CaseNumber = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("CaseNumber")
        End Set
    End Property
    Private _CaseNumber As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property PID() As String
        Get
            Return _PID
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("PID")
            _PID = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PID")
        End Set
    End Property
    Private _PID As String

    ''' <summary>
    ''' This is independent of ExcludeFromFoodProgram. A number can be stored while that flag is
    ''' True, and clearing the number leaves the flag as it is.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property FoodProgramCaseNumber() As String
        Get
            Return _FoodProgramCaseNumber
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("FoodProgramCaseNumber")
            _FoodProgramCaseNumber = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("FoodProgramCaseNumber")
        End Set
    End Property
    Private _FoodProgramCaseNumber As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property CalWORKsID() As String
        Get
            Return _CalWORKsID
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("CalWORKsID")
            _CalWORKsID = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("CalWORKsID")
        End Set
    End Property
    Private _CalWORKsID As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property FDPIRID() As String
        Get
            Return _FDPIRID
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("FDPIRID")
            _FDPIRID = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("FDPIRID")
        End Set
    End Property
    Private _FDPIRID As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property KINGAPID() As String
        Get
            Return _KINGAPID
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("KINGAPID")
            _KINGAPID = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("KINGAPID")
        End Set
    End Property
    Private _KINGAPID As String

    ''' <summary>
    ''' This is a single date on the Family row, separate from the tblFamilyPaymentPlans collection.
    ''' Nothing here keeps it in step with that collection's rows, or with
    ''' tblFamilyPaymentPlanQueues.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property PaymentPlanDate() As Global.System.Nullable(Of Date)
        Get
            Return _PaymentPlanDate
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            ReportPropertyChanging("PaymentPlanDate")
            _PaymentPlanDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PaymentPlanDate")
        End Set
    End Property
    Private _PaymentPlanDate As Global.System.Nullable(Of Date)

    ''' <summary>
    ''' Plain nullable scalar. This class has no navigation property for it, so no related entity is
    ''' loaded or kept in step with it.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property FamilyWaitingListID() As Global.System.Nullable(Of Integer)
        Get
            Return _FamilyWaitingListID
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            ReportPropertyChanging("FamilyWaitingListID")
            _FamilyWaitingListID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyWaitingListID")
        End Set
    End Property
    Private _FamilyWaitingListID As Global.System.Nullable(Of Integer)

    ''' <summary>
    ''' This is non-nullable, so consent holds only True or False. Unlike the nullable Boolean flags
    ''' further down, it has no unknown state, and a new Family reads False until CreateFamily or a
    ''' setter assigns it.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property SSNConsent() As Boolean
        Get
            Return _SSNConsent
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("SSNConsent")
            _SSNConsent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SSNConsent")
        End Set
    End Property
    Private _SSNConsent As Boolean

    ''' <summary>
    ''' This is independent of CertStartDate and CertStopDate. Setting it True requires neither
    ''' date, and setting it False leaves both as they are.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property Certified() As Boolean
        Get
            Return _Certified
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("Certified")
            _Certified = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Certified")
        End Set
    End Property
    Private _Certified As Boolean

    ''' <summary>
    ''' Nullable Integer, so Nothing and 0 are different stored values.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property FamilyFeeSchedule() As Global.System.Nullable(Of Integer)
        Get
            ' For example, Nothing means no value is recorded, while 0 is a stored number. Code
            ' that calls GetValueOrDefault turns both into 0 and loses that difference, so tests
            ' for a missing schedule need HasValue.
            Return _FamilyFeeSchedule
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            ReportPropertyChanging("FamilyFeeSchedule")
            _FamilyFeeSchedule = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyFeeSchedule")
        End Set
    End Property
    Private _FamilyFeeSchedule As Global.System.Nullable(Of Integer)

    ''' <summary>
    ''' This is separate from TermDate and from the OnAid and NoLongerOnAid flags. Setting a date
    ''' here changes neither flag, and changing either flag leaves this date as it is.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property CashAidTermDate() As Global.System.Nullable(Of Date)
        Get
            Return _CashAidTermDate
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            ReportPropertyChanging("CashAidTermDate")
            _CashAidTermDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CashAidTermDate")
        End Set
    End Property
    Private _CashAidTermDate As Global.System.Nullable(Of Date)

    ''' <summary>
    ''' This is set on its own. No setter here writes TermDate, Certified or the FamilyEligibilities
    ''' collection when this date changes.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property IneligibilityDate() As Global.System.Nullable(Of Date)
        Get
            Return _IneligibilityDate
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            ReportPropertyChanging("IneligibilityDate")
            _IneligibilityDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("IneligibilityDate")
        End Set
    End Property
    Private _IneligibilityDate As Global.System.Nullable(Of Date)

    ''' <summary>
    ''' Each stage has its own start and stop columns. Nothing here orders a stop after its start or
    ''' limits how many stages are open at once.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Stage1Date() As Global.System.Nullable(Of Date)
        Get
            ' The getter returns the stored value, time part included. Stage1Date, Stage2Date and
            ' Stage3Date are not required to rise in that order, so a later stage can carry an
            ' earlier date.
            Return _Stage1Date
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            ReportPropertyChanging("Stage1Date")
            _Stage1Date = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Stage1Date")
        End Set
    End Property
    Private _Stage1Date As Global.System.Nullable(Of Date)

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Stage2Date() As Global.System.Nullable(Of Date)
        Get
            Return _Stage2Date
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            ReportPropertyChanging("Stage2Date")
            _Stage2Date = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Stage2Date")
        End Set
    End Property
    Private _Stage2Date As Global.System.Nullable(Of Date)

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Stage3Date() As Global.System.Nullable(Of Date)
        Get
            Return _Stage3Date
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            ReportPropertyChanging("Stage3Date")
            _Stage3Date = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Stage3Date")
        End Set
    End Property
    Private _Stage3Date As Global.System.Nullable(Of Date)

    ''' <summary>
    ''' This is separate from the DiversionP, DiversionS and DiversionC flags. A date can be stored
    ''' while all three flags are Nothing, and setting a flag does not fill the date.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property DiversionDate() As Global.System.Nullable(Of Date)
        Get
            Return _DiversionDate
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            ReportPropertyChanging("DiversionDate")
            _DiversionDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DiversionDate")
        End Set
    End Property
    Private _DiversionDate As Global.System.Nullable(Of Date)

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Stage1Stop() As Global.System.Nullable(Of Date)
        Get
            Return _Stage1Stop
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            ReportPropertyChanging("Stage1Stop")
            _Stage1Stop = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Stage1Stop")
        End Set
    End Property
    Private _Stage1Stop As Global.System.Nullable(Of Date)

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Stage2Stop() As Global.System.Nullable(Of Date)
        Get
            Return _Stage2Stop
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            ReportPropertyChanging("Stage2Stop")
            _Stage2Stop = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Stage2Stop")
        End Set
    End Property
    Private _Stage2Stop As Global.System.Nullable(Of Date)

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Stage3Stop() As Global.System.Nullable(Of Date)
        Get
            Return _Stage3Stop
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            ReportPropertyChanging("Stage3Stop")
            _Stage3Stop = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Stage3Stop")
        End Set
    End Property
    Private _Stage3Stop As Global.System.Nullable(Of Date)

    ''' <summary>
    ''' OnAid and NoLongerOnAid are stored separately and can both be True. No rule here makes them
    ''' exclusive.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property OnAid() As Boolean
        Get
            Return _OnAid
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("OnAid")
            _OnAid = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("OnAid")
        End Set
    End Property
    Private _OnAid As Boolean

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property NoLongerOnAid() As Boolean
        Get
            Return _NoLongerOnAid
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("NoLongerOnAid")
            _NoLongerOnAid = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("NoLongerOnAid")
        End Set
    End Property
    Private _NoLongerOnAid As Boolean

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property TwoParent() As Boolean
        Get
            Return _TwoParent
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("TwoParent")
            _TwoParent = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("TwoParent")
        End Set
    End Property
    Private _TwoParent As Boolean

    ''' <summary>
    ''' No navigation property pairs with IntakeIDP1 or IntakeIDP2 in this class.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property IntakeIDP1() As Global.System.Nullable(Of Integer)
        Get
            ' These are Integer IDs with no lookup member here. IntakeIDP1 and IntakeIDP2 can hold
            ' the same number, because nothing compares them.
            Return _IntakeIDP1
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            ReportPropertyChanging("IntakeIDP1")
            _IntakeIDP1 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("IntakeIDP1")
        End Set
    End Property
    Private _IntakeIDP1 As Global.System.Nullable(Of Integer)

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property IntakeIDP2() As Global.System.Nullable(Of Integer)
        Get
            Return _IntakeIDP2
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            ReportPropertyChanging("IntakeIDP2")
            _IntakeIDP2 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("IntakeIDP2")
        End Set
    End Property
    Private _IntakeIDP2 As Global.System.Nullable(Of Integer)

    ''' <summary>
    ''' Nothing in this class fills the Update and Entry columns. Callers must set them before
    ''' saving if they are wanted.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property UpdateUserID() As Global.System.Nullable(Of Integer)
        Get
            Return _UpdateUserID
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            ReportPropertyChanging("UpdateUserID")
            _UpdateUserID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UpdateUserID")
        End Set
    End Property
    Private _UpdateUserID As Global.System.Nullable(Of Integer)

    ''' <summary>
    ''' Setting UpdateDate does not touch UpdateUserID. That pair, and EntryUserID with EntryDate,
    ''' can each be half filled, for example a date with a Nothing user.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property UpdateDate() As Global.System.Nullable(Of Date)
        Get
            Return _UpdateDate
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            ReportPropertyChanging("UpdateDate")
            _UpdateDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UpdateDate")
        End Set
    End Property
    Private _UpdateDate As Global.System.Nullable(Of Date)

    ''' <summary>
    ''' The Entry columns can be written like every other scalar here. Nothing stops a later
    ''' assignment from replacing EntryUserID or EntryDate on a loaded row, and the next save would
    ''' store the new values.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property EntryUserID() As Global.System.Nullable(Of Integer)
        Get
            Return _EntryUserID
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            ReportPropertyChanging("EntryUserID")
            _EntryUserID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EntryUserID")
        End Set
    End Property
    Private _EntryUserID As Global.System.Nullable(Of Integer)

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property EntryDate() As Global.System.Nullable(Of Date)
        Get
            Return _EntryDate
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            ReportPropertyChanging("EntryDate")
            _EntryDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EntryDate")
        End Set
    End Property
    Private _EntryDate As Global.System.Nullable(Of Date)

    ''' <summary>
    ''' Despite its name, this is nullable and unchecked. Nothing here generates a value for it or
    ''' tests it against other families, so duplicates and Nothing are both accepted.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property FamilyUniqueID() As String
        Get
            Return _FamilyUniqueID
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("FamilyUniqueID")
            _FamilyUniqueID = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("FamilyUniqueID")
        End Set
    End Property
    Private _FamilyUniqueID As String

    ''' <summary>
    ''' Nullable Boolean: Nothing, False and True are three distinct stored states. A VB If test on
    ''' Nothing takes the False branch, so code that must tell Nothing from False has to check
    ''' HasValue.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property ActivityP() As Global.System.Nullable(Of Boolean)
        Get
            Return _ActivityP
        End Get
        Set(ByVal value As Global.System.Nullable(Of Boolean))
            ReportPropertyChanging("ActivityP")
            _ActivityP = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ActivityP")
        End Set
    End Property
    Private _ActivityP As Global.System.Nullable(Of Boolean)

    ''' <summary>
    ''' The P, S and C flags for Activity and for Diversion are six independent nullable Booleans.
    ''' Nothing derives one from another, so any mix of True, False and Nothing can be stored.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property ActivityS() As Global.System.Nullable(Of Boolean)
        Get
            Return _ActivityS
        End Get
        Set(ByVal value As Global.System.Nullable(Of Boolean))
            ReportPropertyChanging("ActivityS")
            _ActivityS = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ActivityS")
        End Set
    End Property
    Private _ActivityS As Global.System.Nullable(Of Boolean)

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property ActivityC() As Global.System.Nullable(Of Boolean)
        Get
            Return _ActivityC
        End Get
        Set(ByVal value As Global.System.Nullable(Of Boolean))
            ReportPropertyChanging("ActivityC")
            _ActivityC = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ActivityC")
        End Set
    End Property
    Private _ActivityC As Global.System.Nullable(Of Boolean)

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property DiversionP() As Global.System.Nullable(Of Boolean)
        Get
            Return _DiversionP
        End Get
        Set(ByVal value As Global.System.Nullable(Of Boolean))
            ReportPropertyChanging("DiversionP")
            _DiversionP = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DiversionP")
        End Set
    End Property
    Private _DiversionP As Global.System.Nullable(Of Boolean)

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property DiversionS() As Global.System.Nullable(Of Boolean)
        Get
            Return _DiversionS
        End Get
        Set(ByVal value As Global.System.Nullable(Of Boolean))
            ReportPropertyChanging("DiversionS")
            _DiversionS = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DiversionS")
        End Set
    End Property
    Private _DiversionS As Global.System.Nullable(Of Boolean)

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property DiversionC() As Global.System.Nullable(Of Boolean)
        Get
            Return _DiversionC
        End Get
        Set(ByVal value As Global.System.Nullable(Of Boolean))
            ReportPropertyChanging("DiversionC")
            _DiversionC = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DiversionC")
        End Set
    End Property
    Private _DiversionC As Global.System.Nullable(Of Boolean)

    ''' <summary>
    ''' Non-nullable and left out of CreateFamily. The constructor's default of 1 fills it. Like the
    ''' other setters, this one raises both events even when 1 is assigned again.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property DivisionID() As Integer
        Get
            ' For example, a new Family reads 1 here before any assignment, while Division still
            ' returns Nothing, because no relationship has been set or loaded yet. The scalar
            ' default does not create one.
            Return _DivisionID
        End Get
        Set(ByVal value As Integer)
            ReportPropertyChanging("DivisionID")
            ' This writes only the scalar. Division and DivisionReference are read from the
            ' RelationshipManager, and no line in this setter touches them.
            _DivisionID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DivisionID")
        End Set
    End Property
    ''' <summary>
    ''' DataContractSerializer creates objects without running New, so a deserialized Family does
    ''' not get the constructor's 1 here. This field takes its value from the serialized DivisionID
    ''' member instead, because DataMember sits on the property.
    ''' </summary>
    Private _DivisionID As Integer

    ''' <summary>
    ''' This scalar and the PrimaryBillingCategory navigation further down are separate members.
    ''' Neither setter writes the other, so any agreement between them comes from outside this
    ''' class.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property PrimaryBillingCategoryID() As Global.System.Nullable(Of Integer)
        Get
            Return _PrimaryBillingCategoryID
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            ReportPropertyChanging("PrimaryBillingCategoryID")
            _PrimaryBillingCategoryID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PrimaryBillingCategoryID")
        End Set
    End Property
    Private _PrimaryBillingCategoryID As Global.System.Nullable(Of Integer)

    ''' <summary>
    ''' This can equal PrimaryBillingCategoryID. Nothing here requires the primary and secondary
    ''' categories to differ, or requires the secondary one to be Nothing when there is no second
    ''' adult.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property SecondaryBillingCategoryID() As Global.System.Nullable(Of Integer)
        Get
            Return _SecondaryBillingCategoryID
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            ReportPropertyChanging("SecondaryBillingCategoryID")
            _SecondaryBillingCategoryID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SecondaryBillingCategoryID")
        End Set
    End Property
    Private _SecondaryBillingCategoryID As Global.System.Nullable(Of Integer)

    ''' <summary>
    ''' Byte-typed, so values run from 0 to 255. An Integer above 255 cannot be stored, because its
    ''' conversion to Byte overflows.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property PrimaryEthnicityID() As Global.System.Nullable(Of Byte)
        Get
            Return _PrimaryEthnicityID
        End Get
        Set(ByVal value As Global.System.Nullable(Of Byte))
            ReportPropertyChanging("PrimaryEthnicityID")
            _PrimaryEthnicityID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PrimaryEthnicityID")
        End Set
    End Property
    Private _PrimaryEthnicityID As Global.System.Nullable(Of Byte)

    ''' <summary>
    ''' This uses the same 0 to 255 Byte range as PrimaryEthnicityID. It pairs by name with the
    ''' SecondaryEthnicity navigation, and this setter does not update that navigation.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property SecondaryEthnicityID() As Global.System.Nullable(Of Byte)
        Get
            Return _SecondaryEthnicityID
        End Get
        Set(ByVal value As Global.System.Nullable(Of Byte))
            ReportPropertyChanging("SecondaryEthnicityID")
            _SecondaryEthnicityID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SecondaryEthnicityID")
        End Set
    End Property
    Private _SecondaryEthnicityID As Global.System.Nullable(Of Byte)

    ''' <summary>
    ''' This is Byte-typed like the ethnicity IDs, with the same 0 to 255 range. The PrimaryGender
    ''' navigation is read through its own association and is not written here.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property PrimaryGenderID() As Global.System.Nullable(Of Byte)
        Get
            Return _PrimaryGenderID
        End Get
        Set(ByVal value As Global.System.Nullable(Of Byte))
            ReportPropertyChanging("PrimaryGenderID")
            _PrimaryGenderID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PrimaryGenderID")
        End Set
    End Property
    Private _PrimaryGenderID As Global.System.Nullable(Of Byte)

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property SecondaryGenderID() As Global.System.Nullable(Of Byte)
        Get
            Return _SecondaryGenderID
        End Get
        Set(ByVal value As Global.System.Nullable(Of Byte))
            ReportPropertyChanging("SecondaryGenderID")
            _SecondaryGenderID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SecondaryGenderID")
        End Set
    End Property
    Private _SecondaryGenderID As Global.System.Nullable(Of Byte)

    ''' <summary>
    ''' This is Integer-typed, unlike the Byte-typed ethnicity, gender and relationship IDs, so
    ''' values above 255 fit here. The PrimaryNativeLanguage navigation is a separate member.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property PrimaryNativeLanguageID() As Global.System.Nullable(Of Integer)
        Get
            Return _PrimaryNativeLanguageID
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            ReportPropertyChanging("PrimaryNativeLanguageID")
            _PrimaryNativeLanguageID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PrimaryNativeLanguageID")
        End Set
    End Property
    Private _PrimaryNativeLanguageID As Global.System.Nullable(Of Integer)

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property SecondaryNativeLanguageID() As Global.System.Nullable(Of Integer)
        Get
            Return _SecondaryNativeLanguageID
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            ReportPropertyChanging("SecondaryNativeLanguageID")
            _SecondaryNativeLanguageID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SecondaryNativeLanguageID")
        End Set
    End Property
    Private _SecondaryNativeLanguageID As Global.System.Nullable(Of Integer)

    ''' <summary>
    ''' This is Byte-typed like the gender and ethnicity IDs. The PrimaryRelationship navigation is
    ''' a separate member, and this setter writes only the scalar.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property PrimaryRelationshipID() As Global.System.Nullable(Of Byte)
        Get
            Return _PrimaryRelationshipID
        End Get
        Set(ByVal value As Global.System.Nullable(Of Byte))
            ReportPropertyChanging("PrimaryRelationshipID")
            _PrimaryRelationshipID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PrimaryRelationshipID")
        End Set
    End Property
    Private _PrimaryRelationshipID As Global.System.Nullable(Of Byte)

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property SecondaryRelationshipID() As Global.System.Nullable(Of Byte)
        Get
            Return _SecondaryRelationshipID
        End Get
        Set(ByVal value As Global.System.Nullable(Of Byte))
            ReportPropertyChanging("SecondaryRelationshipID")
            _SecondaryRelationshipID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SecondaryRelationshipID")
        End Set
    End Property
    Private _SecondaryRelationshipID As Global.System.Nullable(Of Byte)

    ''' <summary>
    ''' The reason can be set while TermDate is Nothing, and a date can be set with no reason.
    ''' Neither setter checks the other, and the TerminationReason navigation is not updated here.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property TerminationReasonID() As Global.System.Nullable(Of Integer)
        Get
            Return _TerminationReasonID
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            ReportPropertyChanging("TerminationReasonID")
            _TerminationReasonID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("TerminationReasonID")
        End Set
    End Property
    Private _TerminationReasonID As Global.System.Nullable(Of Integer)

    ''' <summary>
    ''' This pairs with the County navigation through the association FK_tblFamily_tsysFIPSCounty.
    ''' The setter writes only the scalar, and City, State and ZipCode are not compared with it.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property CountyID() As Global.System.Nullable(Of Integer)
        Get
            Return _CountyID
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            ReportPropertyChanging("CountyID")
            _CountyID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CountyID")
        End Set
    End Property
    Private _CountyID As Global.System.Nullable(Of Integer)

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property PrimaryGEARSClientID() As String
        Get
            Return _PrimaryGEARSClientID
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("PrimaryGEARSClientID")
            _PrimaryGEARSClientID = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PrimaryGEARSClientID")
        End Set
    End Property
    Private _PrimaryGEARSClientID As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property SecondaryGEARSClientID() As String
        Get
            Return _SecondaryGEARSClientID
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("SecondaryGEARSClientID")
            _SecondaryGEARSClientID = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SecondaryGEARSClientID")
        End Set
    End Property
    Private _SecondaryGEARSClientID As String

    ''' <summary>
    ''' This is independent of the email address columns. True is accepted even when both email
    ''' addresses are Nothing, and nothing here checks that they are present.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property Paperless() As Boolean
        Get
            Return _Paperless
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("Paperless")
            _Paperless = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Paperless")
        End Set
    End Property
    Private _Paperless As Boolean

    ''' <summary>
    ''' The setter stores the string exactly as assigned and does not transform it.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property PrimaryAttendancePassword() As String
        Get
            Return _PrimaryAttendancePassword
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("PrimaryAttendancePassword")
            _PrimaryAttendancePassword = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PrimaryAttendancePassword")
        End Set
    End Property
    Private _PrimaryAttendancePassword As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property SecondaryAttendancePassword() As String
        Get
            Return _SecondaryAttendancePassword
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("SecondaryAttendancePassword")
            _SecondaryAttendancePassword = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SecondaryAttendancePassword")
        End Set
    End Property
    Private _SecondaryAttendancePassword As String

    ''' <summary>
    ''' This is not part of PrimaryName, which joins only the first and last names, so a stored
    ''' middle name never appears in that string.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property PrimaryMiddleName() As String
        Get
            Return _PrimaryMiddleName
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("PrimaryMiddleName")
            _PrimaryMiddleName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PrimaryMiddleName")
        End Set
    End Property
    Private _PrimaryMiddleName As String

    ''' <summary>
    ''' This is typed as String despite the ID suffix, unlike the Byte and Integer IDs around it.
    ''' Comparing it with a numeric lookup key needs a conversion.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property PrimaryEducationLevelID() As String
        Get
            ' Because this is a String, "3" and "03" are different stored values, and both pass
            ' the setter. A match against a lookup row must bring both sides to one form.
            Return _PrimaryEducationLevelID
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("PrimaryEducationLevelID")
            _PrimaryEducationLevelID = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PrimaryEducationLevelID")
        End Set
    End Property
    Private _PrimaryEducationLevelID As String

    ''' <summary>
    ''' String-typed, like PrimaryEducationLevelID.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property PrimaryMaritalStatusID() As String
        Get
            ' The same holds as for PrimaryEducationLevelID: a text value with no range check, so
            ' a value absent from any lookup table is still stored.
            Return _PrimaryMaritalStatusID
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("PrimaryMaritalStatusID")
            _PrimaryMaritalStatusID = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PrimaryMaritalStatusID")
        End Set
    End Property
    Private _PrimaryMaritalStatusID As String

    ''' <summary>
    ''' The name stands as it is in the model. EdmScalarProperty carries no separate name, so
    ''' renaming this property breaks the mapping.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property PrimaryActiveUSMilitan() As Global.System.Nullable(Of Boolean)
        Get
            Return _PrimaryActiveUSMilitan
        End Get
        Set(ByVal value As Global.System.Nullable(Of Boolean))
            ReportPropertyChanging("PrimaryActiveUSMilitan")
            _PrimaryActiveUSMilitan = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PrimaryActiveUSMilitan")
        End Set
    End Property
    Private _PrimaryActiveUSMilitan As Global.System.Nullable(Of Boolean)

    ''' <summary>
    ''' The name is spelled as it is on the Primary member. The property name and both strings in
    ''' the setter must match the model exactly as written.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property SecondaryActiveUSMilitan() As Global.System.Nullable(Of Boolean)
        Get
            Return _SecondaryActiveUSMilitan
        End Get
        Set(ByVal value As Global.System.Nullable(Of Boolean))
            ReportPropertyChanging("SecondaryActiveUSMilitan")
            _SecondaryActiveUSMilitan = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SecondaryActiveUSMilitan")
        End Set
    End Property
    Private _SecondaryActiveUSMilitan As Global.System.Nullable(Of Boolean)

    ''' <summary>
    ''' This is independent of PrimaryActiveUSMilitan. The two can both be True, both False or both
    ''' Nothing, and neither setter reads the other.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property PrimaryActiveNationalGuard() As Global.System.Nullable(Of Boolean)
        Get
            Return _PrimaryActiveNationalGuard
        End Get
        Set(ByVal value As Global.System.Nullable(Of Boolean))
            ReportPropertyChanging("PrimaryActiveNationalGuard")
            _PrimaryActiveNationalGuard = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PrimaryActiveNationalGuard")
        End Set
    End Property
    Private _PrimaryActiveNationalGuard As Global.System.Nullable(Of Boolean)

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property SecondaryActiveNationalGuard() As Global.System.Nullable(Of Boolean)
        Get
            Return _SecondaryActiveNationalGuard
        End Get
        Set(ByVal value As Global.System.Nullable(Of Boolean))
            ReportPropertyChanging("SecondaryActiveNationalGuard")
            _SecondaryActiveNationalGuard = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SecondaryActiveNationalGuard")
        End Set
    End Property
    Private _SecondaryActiveNationalGuard As Global.System.Nullable(Of Boolean)

    ''' <summary>
    ''' This is a plain nullable Integer with no navigation member in this class, so no lookup row
    ''' is reached from it here, unlike the native language IDs.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property DocumentLanguageID() As Global.System.Nullable(Of Integer)
        Get
            Return _DocumentLanguageID
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            ReportPropertyChanging("DocumentLanguageID")
            _DocumentLanguageID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DocumentLanguageID")
        End Set
    End Property
    Private _DocumentLanguageID As Global.System.Nullable(Of Integer)

    ''' <summary>
    ''' Nullable, unlike PrimaryAddSMS and SecondaryAddSMS, which are non-nullable. The three are
    ''' separate columns, and no link between them is enforced here.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property ReceiveTextMessages() As Global.System.Nullable(Of Boolean)
        Get
            Return _ReceiveTextMessages
        End Get
        Set(ByVal value As Global.System.Nullable(Of Boolean))
            ReportPropertyChanging("ReceiveTextMessages")
            _ReceiveTextMessages = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ReceiveTextMessages")
        End Set
    End Property
    Private _ReceiveTextMessages As Global.System.Nullable(Of Boolean)

    ''' <summary>
    ''' Nothing here requires a cell number when PrimaryAddSMS or ReceiveTextMessages is True. The
    ''' flags and this string are set independently.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property PrimaryCellPhone() As String
        Get
            Return _PrimaryCellPhone
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("PrimaryCellPhone")
            _PrimaryCellPhone = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PrimaryCellPhone")
        End Set
    End Property
    Private _PrimaryCellPhone As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property SecondaryCellPhone() As String
        Get
            Return _SecondaryCellPhone
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("SecondaryCellPhone")
            _SecondaryCellPhone = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SecondaryCellPhone")
        End Set
    End Property
    Private _SecondaryCellPhone As String

    ''' <summary>
    ''' Non-nullable, so CreateFamily must supply it.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property SecondaryAddSMS() As Boolean
        Get
            Return _SecondaryAddSMS
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("SecondaryAddSMS")
            _SecondaryAddSMS = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SecondaryAddSMS")
        End Set
    End Property
    Private _SecondaryAddSMS As Boolean

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property PrimaryAddSMS() As Boolean
        Get
            Return _PrimaryAddSMS
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("PrimaryAddSMS")
            _PrimaryAddSMS = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PrimaryAddSMS")
        End Set
    End Property
    Private _PrimaryAddSMS As Boolean

    ''' <summary>
    ''' Nullable Boolean rather than a code, so only two choices plus Nothing can be stored.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property PreferredContactType() As Global.System.Nullable(Of Boolean)
        Get
            ' Only this member lacks a Primary prefix, while its partner is
            ' SecondaryPreferredContactType. Code that pairs members by their Primary and
            ' Secondary prefixes must treat this one by its full name.
            Return _PreferredContactType
        End Get
        Set(ByVal value As Global.System.Nullable(Of Boolean))
            ReportPropertyChanging("PreferredContactType")
            _PreferredContactType = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PreferredContactType")
        End Set
    End Property
    Private _PreferredContactType As Global.System.Nullable(Of Boolean)

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property SecondaryPreferredContactType() As Global.System.Nullable(Of Boolean)
        Get
            Return _SecondaryPreferredContactType
        End Get
        Set(ByVal value As Global.System.Nullable(Of Boolean))
            ReportPropertyChanging("SecondaryPreferredContactType")
            _SecondaryPreferredContactType = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SecondaryPreferredContactType")
        End Set
    End Property
    Private _SecondaryPreferredContactType As Global.System.Nullable(Of Boolean)

    ''' <summary>
    ''' The extension is a separate column. This value is stored without it, and nothing here joins
    ''' the two into one number.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property PrimaryWorkPhone() As String
        Get
            Return _PrimaryWorkPhone
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("PrimaryWorkPhone")
            _PrimaryWorkPhone = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PrimaryWorkPhone")
        End Set
    End Property
    Private _PrimaryWorkPhone As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property PrimaryWorkPhoneExtension() As String
        Get
            Return _PrimaryWorkPhoneExtension
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("PrimaryWorkPhoneExtension")
            _PrimaryWorkPhoneExtension = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PrimaryWorkPhoneExtension")
        End Set
    End Property
    Private _PrimaryWorkPhoneExtension As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property SecondaryWorkPhone() As String
        Get
            Return _SecondaryWorkPhone
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("SecondaryWorkPhone")
            _SecondaryWorkPhone = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SecondaryWorkPhone")
        End Set
    End Property
    Private _SecondaryWorkPhone As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property SecondaryWorkPhoneExtension() As String
        Get
            Return _SecondaryWorkPhoneExtension
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("SecondaryWorkPhoneExtension")
            _SecondaryWorkPhoneExtension = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SecondaryWorkPhoneExtension")
        End Set
    End Property
    Private _SecondaryWorkPhoneExtension As String

    ''' <summary>
    ''' This is nullable, so If ExcludeFromFoodProgram Then treats Nothing like False. A family with
    ''' no recorded value is handled as not excluded by such code.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property ExcludeFromFoodProgram() As Global.System.Nullable(Of Boolean)
        Get
            Return _ExcludeFromFoodProgram
        End Get
        Set(ByVal value As Global.System.Nullable(Of Boolean))
            ReportPropertyChanging("ExcludeFromFoodProgram")
            _ExcludeFromFoodProgram = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ExcludeFromFoodProgram")
        End Set
    End Property
    Private _ExcludeFromFoodProgram As Global.System.Nullable(Of Boolean)

    ''' <summary>
    ''' Opaque string. It is not parsed or format-checked here.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property PrimaryMetaData() As String
        Get
            Return _PrimaryMetaData
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("PrimaryMetaData")
            _PrimaryMetaData = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PrimaryMetaData")
        End Set
    End Property
    Private _PrimaryMetaData As String

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property SecondaryMetaData() As String
        Get
            Return _SecondaryMetaData
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("SecondaryMetaData")
            _SecondaryMetaData = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SecondaryMetaData")
        End Set
    End Property
    Private _SecondaryMetaData As String

    ''' <summary>
    ''' Navigation to the billing category through the Primary association. XmlIgnore and SoapIgnore
    ''' keep it out of XML and SOAP output. DataMember keeps it in DataContract output.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblFamily_tlkpBillingCategory_Primary", "tlkpBillingCategory")>
    Public Property PrimaryBillingCategory() As BillingCategory
        Get
            ' The relationship name must be "CAREData." followed by the association name in the
            ' attribute above. A typo only shows up at run time. Value is Nothing when no category
            ' is related or the related entity has not been loaded.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of BillingCategory)("CAREData.FK_tblFamily_tlkpBillingCategory_Primary", "tlkpBillingCategory").Value
        End Get
        Set(value As BillingCategory)
            ' Assigning Nothing here clears the relationship. This differs from the Reference
            ' setter below, which ignores Nothing.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of BillingCategory)("CAREData.FK_tblFamily_tlkpBillingCategory_Primary", "tlkpBillingCategory").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Browsable False hides the EntityReference from property grids and designers. It is a
    ''' DataMember so that DataContract serialization can carry the reference with its key.
    ''' </summary>
    <Browsable(False)>
    <DataMember()>
    Public Property PrimaryBillingCategoryReference() As EntityReference(Of BillingCategory)
        Get
            ' This returns the EntityReference even when nothing is loaded. Its EntityKey can
            ' identify the related row without loading it.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of BillingCategory)("CAREData.FK_tblFamily_tlkpBillingCategory_Primary", "tlkpBillingCategory")
        End Get
        Set(value As EntityReference(Of BillingCategory))
            ' Nothing is ignored, so passing Nothing, as a deserializer may do, cannot replace the
            ' existing reference.
            If value IsNot Nothing Then
                ' This hands the given EntityReference to the RelationshipManager as this entity's
                ' end of the association. A deserialized reference that carries an EntityKey is
                ' reattached to the Family this way.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of BillingCategory)("CAREData.FK_tblFamily_tlkpBillingCategory_Primary", "tlkpBillingCategory", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same target type as PrimaryBillingCategory, and only the association name tells the two
    ''' apart. Code copied between them must change that string in all four places.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblFamily_tlkpBillingCategory_Secondary", "tlkpBillingCategory")>
    Public Property SecondaryBillingCategory() As BillingCategory
        Get
            ' The CType to IEntityWithRelationships reaches the RelationshipManager, which
            ' EntityObject provides through that interface. The same lookup as
            ' PrimaryBillingCategory with the _Secondary association means the two can name one
            ' BillingCategory row or two.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of BillingCategory)("CAREData.FK_tblFamily_tlkpBillingCategory_Secondary", "tlkpBillingCategory").Value
        End Get
        Set(value As BillingCategory)
            ' When this Family is attached and the assigned BillingCategory is not, setting Value
            ' brings that category into the context as Added, so a later save would insert it.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of BillingCategory)("CAREData.FK_tblFamily_tlkpBillingCategory_Secondary", "tlkpBillingCategory").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMember()>
    Public Property SecondaryBillingCategoryReference() As EntityReference(Of BillingCategory)
        Get
            ' No field here caches the reference. The RelationshipManager owns it and returns it
            ' for this association and role on every call.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of BillingCategory)("CAREData.FK_tblFamily_tlkpBillingCategory_Secondary", "tlkpBillingCategory")
        End Get
        Set(value As EntityReference(Of BillingCategory))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of BillingCategory)("CAREData.FK_tblFamily_tlkpBillingCategory_Secondary", "tlkpBillingCategory", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' This pairs with the DivisionID scalar, which the constructor presets to 1. That preset does
    ''' not load or create a Division, so this navigation stays Nothing until a relationship is set
    ''' or loaded.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblFamily_tlkpDivision", "tlkpDivision")>
    Public Property Division() As Division
        Get
            ' Whether reading Value runs a query depends on the lazy-loading option of the context
            ' that tracks this Family, and this class does not set that option.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Division)("CAREData.FK_tblFamily_tlkpDivision", "tlkpDivision").Value
        End Get
        Set(value As Division)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Division)("CAREData.FK_tblFamily_tlkpDivision", "tlkpDivision").Value = value
        End Set
    End Property

    ''' <summary>
    ''' DivisionName reads this reference's EntityKey to tell an unset division from one that is
    ''' set.
    ''' </summary>
    <Browsable(False)>
    <DataMember()>
    Public Property DivisionReference() As EntityReference(Of Division)
        Get
            ' For a Family tracked by a context, calling Load on this reference fetches the
            ' Division row. Until then, EntityKey can be set while Division returns Nothing, and
            ' DivisionName returns "".
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Division)("CAREData.FK_tblFamily_tlkpDivision", "tlkpDivision")
        End Get
        Set(value As EntityReference(Of Division))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Division)("CAREData.FK_tblFamily_tlkpDivision", "tlkpDivision", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' This is the navigation counterpart of the Byte-typed PrimaryEthnicityID, bound through
    ''' FK_tblFamily_tlkpEthnicity_Primary.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblFamily_tlkpEthnicity_Primary", "tlkpEthnicity")>
    Public Property PrimaryEthnicity() As Ethnicity
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Ethnicity)("CAREData.FK_tblFamily_tlkpEthnicity_Primary", "tlkpEthnicity").Value
        End Get
        Set(value As Ethnicity)
            ' This assigns only the relationship. No line here writes PrimaryEthnicityID, so the
            ' scalar and the navigation can be set by separate calls.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Ethnicity)("CAREData.FK_tblFamily_tlkpEthnicity_Primary", "tlkpEthnicity").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMember()>
    Public Property PrimaryEthnicityReference() As EntityReference(Of Ethnicity)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Ethnicity)("CAREData.FK_tblFamily_tlkpEthnicity_Primary", "tlkpEthnicity")
        End Get
        Set(value As EntityReference(Of Ethnicity))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Ethnicity)("CAREData.FK_tblFamily_tlkpEthnicity_Primary", "tlkpEthnicity", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' This has the same Ethnicity target as PrimaryEthnicity. Only the association name ending in
    ''' _Secondary tells the two apart, and a swap of those strings swaps the two values.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblFamily_tlkpEthnicity_Secondary", "tlkpEthnicity")>
    Public Property SecondaryEthnicity() As Ethnicity
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Ethnicity)("CAREData.FK_tblFamily_tlkpEthnicity_Secondary", "tlkpEthnicity").Value
        End Get
        Set(value As Ethnicity)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Ethnicity)("CAREData.FK_tblFamily_tlkpEthnicity_Secondary", "tlkpEthnicity").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMember()>
    Public Property SecondaryEthnicityReference() As EntityReference(Of Ethnicity)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Ethnicity)("CAREData.FK_tblFamily_tlkpEthnicity_Secondary", "tlkpEthnicity")
        End Get
        Set(value As EntityReference(Of Ethnicity))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Ethnicity)("CAREData.FK_tblFamily_tlkpEthnicity_Secondary", "tlkpEthnicity", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' This is the navigation counterpart of the Byte-typed PrimaryGenderID. SecondaryGender uses
    ''' the _Secondary association to the same Gender type.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblFamily_tlkpGender_Primary", "tlkpGender")>
    Public Property PrimaryGender() As Gender
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Gender)("CAREData.FK_tblFamily_tlkpGender_Primary", "tlkpGender").Value
        End Get
        Set(value As Gender)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Gender)("CAREData.FK_tblFamily_tlkpGender_Primary", "tlkpGender").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMember()>
    Public Property PrimaryGenderReference() As EntityReference(Of Gender)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Gender)("CAREData.FK_tblFamily_tlkpGender_Primary", "tlkpGender")
        End Get
        Set(value As EntityReference(Of Gender))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Gender)("CAREData.FK_tblFamily_tlkpGender_Primary", "tlkpGender", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblFamily_tlkpGender_Secondary", "tlkpGender")>
    Public Property SecondaryGender() As Gender
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Gender)("CAREData.FK_tblFamily_tlkpGender_Secondary", "tlkpGender").Value
        End Get
        Set(value As Gender)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Gender)("CAREData.FK_tblFamily_tlkpGender_Secondary", "tlkpGender").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMember()>
    Public Property SecondaryGenderReference() As EntityReference(Of Gender)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Gender)("CAREData.FK_tblFamily_tlkpGender_Secondary", "tlkpGender")
        End Get
        Set(value As EntityReference(Of Gender))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Gender)("CAREData.FK_tblFamily_tlkpGender_Secondary", "tlkpGender", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' This is the navigation for PrimaryNativeLanguageID. DocumentLanguageID has no such member,
    ''' so in this class only the native language IDs reach a NativeLanguage row.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblFamily_tlkpNativeLanguage_Primary", "tlkpNativeLanguage")>
    Public Property PrimaryNativeLanguage() As NativeLanguage
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NativeLanguage)("CAREData.FK_tblFamily_tlkpNativeLanguage_Primary", "tlkpNativeLanguage").Value
        End Get
        Set(value As NativeLanguage)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NativeLanguage)("CAREData.FK_tblFamily_tlkpNativeLanguage_Primary", "tlkpNativeLanguage").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMember()>
    Public Property PrimaryNativeLanguageReference() As EntityReference(Of NativeLanguage)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NativeLanguage)("CAREData.FK_tblFamily_tlkpNativeLanguage_Primary", "tlkpNativeLanguage")
        End Get
        Set(value As EntityReference(Of NativeLanguage))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of NativeLanguage)("CAREData.FK_tblFamily_tlkpNativeLanguage_Primary", "tlkpNativeLanguage", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblFamily_tlkpNativeLanguage_Secondary", "tlkpNativeLanguage")>
    Public Property SecondaryNativeLanguage() As NativeLanguage
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NativeLanguage)("CAREData.FK_tblFamily_tlkpNativeLanguage_Secondary", "tlkpNativeLanguage").Value
        End Get
        Set(value As NativeLanguage)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NativeLanguage)("CAREData.FK_tblFamily_tlkpNativeLanguage_Secondary", "tlkpNativeLanguage").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMember()>
    Public Property SecondaryNativeLanguageReference() As EntityReference(Of NativeLanguage)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NativeLanguage)("CAREData.FK_tblFamily_tlkpNativeLanguage_Secondary", "tlkpNativeLanguage")
        End Get
        Set(value As EntityReference(Of NativeLanguage))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of NativeLanguage)("CAREData.FK_tblFamily_tlkpNativeLanguage_Secondary", "tlkpNativeLanguage", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The target type is the model entity named Relationship. Apart from the name it has no link
    ''' to the RelationshipManager these calls use.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblFamily_tlkpRelationship_Primary", "tlkpRelationship")>
    Public Property PrimaryRelationship() As Relationship
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Relationship)("CAREData.FK_tblFamily_tlkpRelationship_Primary", "tlkpRelationship").Value
        End Get
        Set(value As Relationship)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Relationship)("CAREData.FK_tblFamily_tlkpRelationship_Primary", "tlkpRelationship").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMember()>
    Public Property PrimaryRelationshipReference() As EntityReference(Of Relationship)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Relationship)("CAREData.FK_tblFamily_tlkpRelationship_Primary", "tlkpRelationship")
        End Get
        Set(value As EntityReference(Of Relationship))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Relationship)("CAREData.FK_tblFamily_tlkpRelationship_Primary", "tlkpRelationship", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblFamily_tlkpRelationship_Secondary", "tlkpRelationship")>
    Public Property SecondaryRelationship() As Relationship
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Relationship)("CAREData.FK_tblFamily_tlkpRelationship_Secondary", "tlkpRelationship").Value
        End Get
        Set(value As Relationship)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Relationship)("CAREData.FK_tblFamily_tlkpRelationship_Secondary", "tlkpRelationship").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMember()>
    Public Property SecondaryRelationshipReference() As EntityReference(Of Relationship)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Relationship)("CAREData.FK_tblFamily_tlkpRelationship_Secondary", "tlkpRelationship")
        End Get
        Set(value As EntityReference(Of Relationship))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Relationship)("CAREData.FK_tblFamily_tlkpRelationship_Secondary", "tlkpRelationship", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' This is the navigation counterpart of TerminationReasonID. Reading it does not consult
    ''' TermDate, and setting it does not change that date.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblFamily_tlkpTerminationReason", "tlkpTerminationReason")>
    Public Property TerminationReason() As TerminationReason
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TerminationReason)("CAREData.FK_tblFamily_tlkpTerminationReason", "tlkpTerminationReason").Value
        End Get
        Set(value As TerminationReason)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TerminationReason)("CAREData.FK_tblFamily_tlkpTerminationReason", "tlkpTerminationReason").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMember()>
    Public Property TerminationReasonReference() As EntityReference(Of TerminationReason)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TerminationReason)("CAREData.FK_tblFamily_tlkpTerminationReason", "tlkpTerminationReason")
        End Get
        Set(value As EntityReference(Of TerminationReason))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of TerminationReason)("CAREData.FK_tblFamily_tlkpTerminationReason", "tlkpTerminationReason", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The association and role names use tsysFIPSCounty, while the property and the type are named
    ''' County. The strings bind the relationship.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblFamily_tsysFIPSCounty", "tsysFIPSCounty")>
    Public Property County() As County
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of County)("CAREData.FK_tblFamily_tsysFIPSCounty", "tsysFIPSCounty").Value
        End Get
        Set(value As County)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of County)("CAREData.FK_tblFamily_tsysFIPSCounty", "tsysFIPSCounty").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMember()>
    Public Property CountyReference() As EntityReference(Of County)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of County)("CAREData.FK_tblFamily_tsysFIPSCounty", "tsysFIPSCounty")
        End Get
        Set(value As EntityReference(Of County))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of County)("CAREData.FK_tblFamily_tsysFIPSCounty", "tsysFIPSCounty", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Collection navigation. The getter always returns an EntityCollection, never Nothing. It
    ''' holds only the entries added or loaded so far.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblFamilyIncomeFeeHistory_tblFamily", "tblFamilyIncomeFeeHistory")>
    Public Property FamilyIncomeFeeHistories() As EntityCollection(Of FamilyIncomeFeeHistory)
        Get
            ' IsLoaded on the returned collection stays False until Load runs or an Include query
            ' fills it. Before that, Count reports only the entries in memory.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyIncomeFeeHistory)("CAREData.FK_tblFamilyIncomeFeeHistory_tblFamily", "tblFamilyIncomeFeeHistory")
        End Get
        Set(value As EntityCollection(Of FamilyIncomeFeeHistory))
            ' The same Nothing guard as the references: a Nothing assignment leaves the existing
            ' collection in place. A non-Nothing value is handed to InitializeRelatedCollection,
            ' which is how a deserialized collection gets attached.
            If value IsNot Nothing Then
                ' This hands a collection built outside this entity, such as one from
                ' deserialization, to the RelationshipManager as this Family's end of the
                ' association.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyIncomeFeeHistory)("CAREData.FK_tblFamilyIncomeFeeHistory_tblFamily", "tblFamilyIncomeFeeHistory", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Child rows are reached through the association name given here. The Child type alone does
    ''' not select them.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblChild_tblFamily", "tblChild")>
    Public Property Children() As EntityCollection(Of Child)
        Get
            ' Children.Add links a Child to this Family in memory. On an attached Family, a
            ' detached Child added this way also joins the context as Added.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Child)("CAREData.FK_tblChild_tblFamily", "tblChild")
        End Get
        Set(value As EntityCollection(Of Child))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Child)("CAREData.FK_tblChild_tblFamily", "tblChild", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The property name and the association name differ. The association string is what binds this
    ''' collection, so it must stay as it is even though the property name does not match it.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblTimeSheetResult_tblFamily", "tblTimeSheetResult")>
    Public Property ProviderPaymentEntries() As EntityCollection(Of ProviderPaymentEntry)
        Get
            ' The role name tblTimeSheetResult, not the property name, selects the related end.
            ' ProviderPaymentQueues and tblAPLedgers use other associations and other types.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderPaymentEntry)("CAREData.FK_tblTimeSheetResult_tblFamily", "tblTimeSheetResult")
        End Get
        Set(value As EntityCollection(Of ProviderPaymentEntry))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderPaymentEntry)("CAREData.FK_tblTimeSheetResult_tblFamily", "tblTimeSheetResult", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tlnkFamilyNeedStatus_tblFamily", "tlnkFamilyNeedStatus")>
    Public Property FamilyNeedStatuses() As EntityCollection(Of FamilyNeedStatus)
        Get
            ' The compiler does not check the Of type argument against the model; only the
            ' run-time lookup does. A wrong type compiles and fails only when this getter runs.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyNeedStatus)("CAREData.FK_tlnkFamilyNeedStatus_tblFamily", "tlnkFamilyNeedStatus")
        End Get
        Set(value As EntityCollection(Of FamilyNeedStatus))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyNeedStatus)("CAREData.FK_tlnkFamilyNeedStatus_tblFamily", "tlnkFamilyNeedStatus", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tlnkFamilyStatus_tblFamily", "tlnkFamilyStatus")>
    Public Property FamilyStatusEntries() As EntityCollection(Of FamilyStatusEntry)
        Get
            ' Entries come back in whatever order the collection holds them, with no sorting here.
            ' Finding the latest status needs an explicit order on some member of
            ' FamilyStatusEntry.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyStatusEntry)("CAREData.FK_tlnkFamilyStatus_tblFamily", "tlnkFamilyStatus")
        End Get
        Set(value As EntityCollection(Of FamilyStatusEntry))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyStatusEntry)("CAREData.FK_tlnkFamilyStatus_tblFamily", "tlnkFamilyStatus", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tlnkFamilyCommunication_tblFamily", "tlnkFamilyCommunication")>
    Public Property FamilyContacts() As EntityCollection(Of FamilyContact)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyContact)("CAREData.FK_tlnkFamilyCommunication_tblFamily", "tlnkFamilyCommunication")
        End Get
        Set(value As EntityCollection(Of FamilyContact))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyContact)("CAREData.FK_tlnkFamilyCommunication_tblFamily", "tlnkFamilyCommunication", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblFamilyCompliance_tblFamily", "tblFamilyCompliance")>
    Public Property FamilyCompliances() As EntityCollection(Of FamilyCompliance)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyCompliance)("CAREData.FK_tblFamilyCompliance_tblFamily", "tblFamilyCompliance")
        End Get
        Set(value As EntityCollection(Of FamilyCompliance))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyCompliance)("CAREData.FK_tblFamilyCompliance_tblFamily", "tblFamilyCompliance", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tlnkFamilySpecialist_tblFamily", "tlnkFamilySpecialist")>
    Public Property FamilySpecialists() As EntityCollection(Of FamilySpecialist)
        Get
            ' PrimarySpecialistName below searches this collection.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilySpecialist)("CAREData.FK_tlnkFamilySpecialist_tblFamily", "tlnkFamilySpecialist")
        End Get
        Set(value As EntityCollection(Of FamilySpecialist))
            ' After a Nothing assignment the getter still returns the earlier collection, so
            ' PrimarySpecialistName keeps searching the same entries.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilySpecialist)("CAREData.FK_tlnkFamilySpecialist_tblFamily", "tlnkFamilySpecialist", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblFamilyDocument_tblFamily", "tblFamilyDocument")>
    Public Property FamilyDocuments() As EntityCollection(Of FamilyDocument)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyDocument)("CAREData.FK_tblFamilyDocument_tblFamily", "tblFamilyDocument")
        End Get
        Set(value As EntityCollection(Of FamilyDocument))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyDocument)("CAREData.FK_tblFamilyDocument_tblFamily", "tblFamilyDocument", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblFamilyEmployment_tblFamily", "tblFamilyEmployment")>
    Public Property FamilyEmployments() As EntityCollection(Of FamilyEmployment)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyEmployment)("CAREData.FK_tblFamilyEmployment_tblFamily", "tblFamilyEmployment")
        End Get
        Set(value As EntityCollection(Of FamilyEmployment))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyEmployment)("CAREData.FK_tblFamilyEmployment_tblFamily", "tblFamilyEmployment", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblFamilySchool_tblFamily", "tblFamilySchool")>
    Public Property FamilySchools() As EntityCollection(Of FamilySchool)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilySchool)("CAREData.FK_tblFamilySchool_tblFamily", "tblFamilySchool")
        End Get
        Set(value As EntityCollection(Of FamilySchool))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilySchool)("CAREData.FK_tblFamilySchool_tblFamily", "tblFamilySchool", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' A single reference, not a collection: the model allows at most one related
    ''' FamilySocialWorker from this side.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblFamilySocialWorker_tblFamily", "tblFamilySocialWorker")>
    Public Property FamilySocialWorker() As FamilySocialWorker
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilySocialWorker)("CAREData.FK_tblFamilySocialWorker_tblFamily", "tblFamilySocialWorker").Value
        End Get
        Set(value As FamilySocialWorker)
            ' This is a single-valued reference, so assigning a different FamilySocialWorker
            ' replaces the one related through this association. Assigning Nothing clears it.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilySocialWorker)("CAREData.FK_tblFamilySocialWorker_tblFamily", "tblFamilySocialWorker").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMember()>
    Public Property FamilySocialWorkerReference() As EntityReference(Of FamilySocialWorker)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilySocialWorker)("CAREData.FK_tblFamilySocialWorker_tblFamily", "tblFamilySocialWorker")
        End Get
        Set(value As EntityReference(Of FamilySocialWorker))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilySocialWorker)("CAREData.FK_tblFamilySocialWorker_tblFamily", "tblFamilySocialWorker", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblFamilyFeeResult_tblFamily", "tblFamilyFeeResult")>
    Public Property FamilyFeeEntries() As EntityCollection(Of FamilyFeeEntry)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeEntry)("CAREData.FK_tblFamilyFeeResult_tblFamily", "tblFamilyFeeResult")
        End Get
        Set(value As EntityCollection(Of FamilyFeeEntry))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeEntry)("CAREData.FK_tblFamilyFeeResult_tblFamily", "tblFamilyFeeResult", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblProviderPaymentQueue_tblFamily", "tblProviderPaymentQueue")>
    Public Property ProviderPaymentQueues() As EntityCollection(Of ProviderPaymentQueueItem)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderPaymentQueueItem)("CAREData.FK_tblProviderPaymentQueue_tblFamily", "tblProviderPaymentQueue")
        End Get
        Set(value As EntityCollection(Of ProviderPaymentQueueItem))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderPaymentQueueItem)("CAREData.FK_tblProviderPaymentQueue_tblFamily", "tblProviderPaymentQueue", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tlnkFamilyEligibility_tblFamily", "tlnkFamilyEligibility")>
    Public Property FamilyEligibilities() As EntityCollection(Of FamilyEligibility)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyEligibility)("CAREData.FK_tlnkFamilyEligibility_tblFamily", "tlnkFamilyEligibility")
        End Get
        Set(value As EntityCollection(Of FamilyEligibility))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyEligibility)("CAREData.FK_tlnkFamilyEligibility_tblFamily", "tlnkFamilyEligibility", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tlnkFamilyNotes_tblFamily", "tlnkFamilyNote")>
    Public Property FamilyCaseNotes() As EntityCollection(Of FamilyCaseNote)
        Get
            ' The role name is singular, tlnkFamilyNote, while the association name uses Notes.
            ' Each string must match the model as written.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyCaseNote)("CAREData.FK_tlnkFamilyNotes_tblFamily", "tlnkFamilyNote")
        End Get
        Set(value As EntityCollection(Of FamilyCaseNote))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyCaseNote)("CAREData.FK_tlnkFamilyNotes_tblFamily", "tlnkFamilyNote", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tlnkFamilyReviewDate_tblFamily", "tlnkFamilyReviewDate")>
    Public Property FamilyReviewDates() As EntityCollection(Of FamilyReviewDate)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyReviewDate)("CAREData.FK_tlnkFamilyReviewDate_tblFamily", "tlnkFamilyReviewDate")
        End Get
        Set(value As EntityCollection(Of FamilyReviewDate))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyReviewDate)("CAREData.FK_tlnkFamilyReviewDate_tblFamily", "tlnkFamilyReviewDate", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tlnkFamilyNOA_tblFamily", "tlnkFamilyNOA")>
    Public Property tlnkFamilyNOAs() As EntityCollection(Of FamilyNOA)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_tblFamily", "tlnkFamilyNOA")
        End Get
        Set(value As EntityCollection(Of FamilyNOA))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_tblFamily", "tlnkFamilyNOA", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The name is singular, but this is a collection.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tlnkFamilyST101_tblFamily", "tlnkFamilyST101")>
    Public Property tlnkFamilyST101() As EntityCollection(Of FamilyCalWorksHistory_Detail)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyCalWorksHistory_Detail)("CAREData.FK_tlnkFamilyST101_tblFamily", "tlnkFamilyST101")
        End Get
        Set(value As EntityCollection(Of FamilyCalWorksHistory_Detail))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyCalWorksHistory_Detail)("CAREData.FK_tlnkFamilyST101_tblFamily", "tlnkFamilyST101", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' ChildTransfersFrom and ChildTransfersTo both hold ChildTransfer items and use the same role
    ''' name. Only the association names, one ending in 1, separate them. Swapping those strings
    ''' swaps the two lists.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblChildTransfer_tblFamily", "tblChildTransfer")>
    Public Property ChildTransfersFrom() As EntityCollection(Of ChildTransfer)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ChildTransfer)("CAREData.FK_tblChildTransfer_tblFamily", "tblChildTransfer")
        End Get
        Set(value As EntityCollection(Of ChildTransfer))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ChildTransfer)("CAREData.FK_tblChildTransfer_tblFamily", "tblChildTransfer", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblChildTransfer_tblFamily1", "tblChildTransfer")>
    Public Property ChildTransfersTo() As EntityCollection(Of ChildTransfer)
        Get
            ' A ChildTransfer that refers to this Family through both associations appears in this
            ' list and in ChildTransfersFrom.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ChildTransfer)("CAREData.FK_tblChildTransfer_tblFamily1", "tblChildTransfer")
        End Get
        Set(value As EntityCollection(Of ChildTransfer))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ChildTransfer)("CAREData.FK_tblChildTransfer_tblFamily1", "tblChildTransfer", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblARLedger_tblFamily", "tblARLedger")>
    Public Property FamilyFeeHistoryItems() As EntityCollection(Of FamilyFeeHistoryItem)
        Get
            ' This is mapped through tblARLedger. tarcARLedgers and tarcARLedgers1 hold
            ' FamilyFeeHistoryArchiveItem, a different type, and nothing here moves items between
            ' them.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeHistoryItem)("CAREData.FK_tblARLedger_tblFamily", "tblARLedger")
        End Get
        Set(value As EntityCollection(Of FamilyFeeHistoryItem))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeHistoryItem)("CAREData.FK_tblARLedger_tblFamily", "tblARLedger", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblCashReceiptResult_tblFamily", "tblCashReceiptResult")>
    Public Property CashReceiptEntries() As EntityCollection(Of CashReceiptEntry)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of CashReceiptEntry)("CAREData.FK_tblCashReceiptResult_tblFamily", "tblCashReceiptResult")
        End Get
        Set(value As EntityCollection(Of CashReceiptEntry))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of CashReceiptEntry)("CAREData.FK_tblCashReceiptResult_tblFamily", "tblCashReceiptResult", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblAuditLog_tblFamily", "tblAuditLog")>
    Public Property AuditLogEntries() As EntityCollection(Of AuditLogEntry)
        Get
            ' Entries are linked to this Family only when code adds them. No setter in this class
            ' writes to this collection when a property changes.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of AuditLogEntry)("CAREData.FK_tblAuditLog_tblFamily", "tblAuditLog")
        End Get
        Set(value As EntityCollection(Of AuditLogEntry))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of AuditLogEntry)("CAREData.FK_tblAuditLog_tblFamily", "tblAuditLog", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblAPLedger_tblFamily", "tblAPLedger")>
    Public Property tblAPLedgers() As EntityCollection(Of ProviderPaymentHistoryItem)
        Get
            ' This holds ProviderPaymentHistoryItem, while tarcAPLedgers holds
            ' ProviderPaymentHistoryArchiveItem through its own association. No code here moves
            ' items from one to the other.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderPaymentHistoryItem)("CAREData.FK_tblAPLedger_tblFamily", "tblAPLedger")
        End Get
        Set(value As EntityCollection(Of ProviderPaymentHistoryItem))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderPaymentHistoryItem)("CAREData.FK_tblAPLedger_tblFamily", "tblAPLedger", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblFamilyFeeQueue_tblFamily", "tblFamilyFeeQueue")>
    Public Property tblFamilyFeeQueues() As EntityCollection(Of FamilyFeeQueueItem)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeQueueItem)("CAREData.FK_tblFamilyFeeQueue_tblFamily", "tblFamilyFeeQueue")
        End Get
        Set(value As EntityCollection(Of FamilyFeeQueueItem))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeQueueItem)("CAREData.FK_tblFamilyFeeQueue_tblFamily", "tblFamilyFeeQueue", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblFamilyFeeAdjustmentResult_tblFamily", "tblFamilyFeeAdjustmentResult")>
    Public Property tblFamilyFeeAdjustmentResults() As EntityCollection(Of FamilyFeeAdjustmentItem)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeAdjustmentItem)("CAREData.FK_tblFamilyFeeAdjustmentResult_tblFamily", "tblFamilyFeeAdjustmentResult")
        End Get
        Set(value As EntityCollection(Of FamilyFeeAdjustmentItem))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeAdjustmentItem)("CAREData.FK_tblFamilyFeeAdjustmentResult_tblFamily", "tblFamilyFeeAdjustmentResult", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tarcAPLedger_tblFamily", "tarcAPLedger")>
    Public Property tarcAPLedgers() As EntityCollection(Of ProviderPaymentHistoryArchiveItem)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderPaymentHistoryArchiveItem)("CAREData.FK_tarcAPLedger_tblFamily", "tarcAPLedger")
        End Get
        Set(value As EntityCollection(Of ProviderPaymentHistoryArchiveItem))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderPaymentHistoryArchiveItem)("CAREData.FK_tarcAPLedger_tblFamily", "tarcAPLedger", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tarcARLedger_tblFamily", "tarcARLedger")>
    Public Property tarcARLedgers() As EntityCollection(Of FamilyFeeHistoryArchiveItem)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeHistoryArchiveItem)("CAREData.FK_tarcARLedger_tblFamily", "tarcARLedger")
        End Get
        Set(value As EntityCollection(Of FamilyFeeHistoryArchiveItem))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeHistoryArchiveItem)("CAREData.FK_tarcARLedger_tblFamily", "tarcARLedger", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Second association to the same archive type. tarcARLedgers and tarcARLedgers1 differ only by
    ''' the association name.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tarcARLedger_tblFamily1", "tarcARLedger")>
    Public Property tarcARLedgers1() As EntityCollection(Of FamilyFeeHistoryArchiveItem)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeHistoryArchiveItem)("CAREData.FK_tarcARLedger_tblFamily1", "tarcARLedger")
        End Get
        Set(value As EntityCollection(Of FamilyFeeHistoryArchiveItem))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeHistoryArchiveItem)("CAREData.FK_tarcARLedger_tblFamily1", "tarcARLedger", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tlnkFamilyReminder_tblFamily", "tlnkFamilyReminder")>
    Public Property tlnkFamilyReminders() As EntityCollection(Of FamilyReminder)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyReminder)("CAREData.FK_tlnkFamilyReminder_tblFamily", "tlnkFamilyReminder")
        End Get
        Set(value As EntityCollection(Of FamilyReminder))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyReminder)("CAREData.FK_tlnkFamilyReminder_tblFamily", "tlnkFamilyReminder", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblFamilyPaymentPlan_tblFamily", "tblFamilyPaymentPlan")>
    Public Property tblFamilyPaymentPlans() As EntityCollection(Of FamilyPaymentPlan)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyPaymentPlan)("CAREData.FK_tblFamilyPaymentPlan_tblFamily", "tblFamilyPaymentPlan")
        End Get
        Set(value As EntityCollection(Of FamilyPaymentPlan))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyPaymentPlan)("CAREData.FK_tblFamilyPaymentPlan_tblFamily", "tblFamilyPaymentPlan", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblFixedPaymentResult_tblFamily", "tblFixedPaymentResult")>
    Public Property tblFixedPaymentResults() As EntityCollection(Of FixedPaymentResult)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FixedPaymentResult)("CAREData.FK_tblFixedPaymentResult_tblFamily", "tblFixedPaymentResult")
        End Get
        Set(value As EntityCollection(Of FixedPaymentResult))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FixedPaymentResult)("CAREData.FK_tblFixedPaymentResult_tblFamily", "tblFixedPaymentResult", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tATSFamilyLogin_tblFamily", "tATSFamilyLogin")>
    Public Property ATSFamilyLogins() As EntityCollection(Of FamilyATSLogin)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyATSLogin)("CAREData.FK_tATSFamilyLogin_tblFamily", "tATSFamilyLogin")
        End Get
        Set(value As EntityCollection(Of FamilyATSLogin))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyATSLogin)("CAREData.FK_tATSFamilyLogin_tblFamily", "tATSFamilyLogin", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tlnkFamilySecurity_tblFamily", "tlnkFamilySecurity")>
    Public Property tlnkFamilySecurities() As EntityCollection(Of FamilySecurity)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilySecurity)("CAREData.FK_tlnkFamilySecurity_tblFamily", "tlnkFamilySecurity")
        End Get
        Set(value As EntityCollection(Of FamilySecurity))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilySecurity)("CAREData.FK_tlnkFamilySecurity_tblFamily", "tlnkFamilySecurity", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblFamilyServiceNeed_tblFamily", "tblFamilyServiceNeed")>
    Public Property tblFamilyServiceNeeds() As EntityCollection(Of FamilyServiceNeed)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyServiceNeed)("CAREData.FK_tblFamilyServiceNeed_tblFamily", "tblFamilyServiceNeed")
        End Get
        Set(value As EntityCollection(Of FamilyServiceNeed))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyServiceNeed)("CAREData.FK_tblFamilyServiceNeed_tblFamily", "tblFamilyServiceNeed", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblFamilyPaymentPlanQueue_tblFamily", "tblFamilyPaymentPlanQueue")>
    Public Property tblFamilyPaymentPlanQueues() As EntityCollection(Of FamilyPaymentPlanQueue)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyPaymentPlanQueue)("CAREData.FK_tblFamilyPaymentPlanQueue_tblFamily", "tblFamilyPaymentPlanQueue")
        End Get
        Set(value As EntityCollection(Of FamilyPaymentPlanQueue))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyPaymentPlanQueue)("CAREData.FK_tblFamilyPaymentPlanQueue_tblFamily", "tblFamilyPaymentPlanQueue", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblFamilyFeeProjectionResult_tblFamily", "tblFamilyFeeProjectionResult")>
    Public Property tblFamilyFeeProjectionResults() As EntityCollection(Of FamilyFeeProjectionResult)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeProjectionResult)("CAREData.FK_tblFamilyFeeProjectionResult_tblFamily", "tblFamilyFeeProjectionResult")
        End Get
        Set(value As EntityCollection(Of FamilyFeeProjectionResult))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeProjectionResult)("CAREData.FK_tblFamilyFeeProjectionResult_tblFamily", "tblFamilyFeeProjectionResult", value)
            End If
        End Set
    End Property

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tblFENVARIO8501Queue_tblFamily", "FENVARIO8501Queue")>
    Public Property tblFENVARIO8501Queue() As EntityCollection(Of FENVARIO8501Queue)
        Get
            ' The name is singular, but this is a collection.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FENVARIO8501Queue)("CAREData.FK_tblFENVARIO8501Queue_tblFamily", "FENVARIO8501Queue")
        End Get
        Set(value As EntityCollection(Of FENVARIO8501Queue))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FENVARIO8501Queue)("CAREData.FK_tblFENVARIO8501Queue_tblFamily", "FENVARIO8501Queue", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Computed and not mapped. It has no EdmScalarProperty and no DataMember, so it is neither
    ''' stored nor included in DataContract output.
    ''' </summary>
    Public ReadOnly Property DivisionName() As String
        Get
            ' A Nothing EntityKey means no division is linked, so "" comes back without touching
            ' Division. With a key set, Division can still be Nothing when it has not been loaded,
            ' and that also gives "".
            Return If(DivisionReference.EntityKey Is Nothing, "", If(Division Is Nothing, "", Division.Name))
        End Get
    End Property
    ''' <summary>
    ''' First and last name joined by one space, and the &amp; operator treats Nothing as an empty
    ''' string. For example, "First" and "Last" give "First Last". "First" with a Nothing last name
    ''' gives "First " with a trailing space. Two Nothing parts give " ", never "", so code that
    ''' tests for a missing name must trim first.
    ''' </summary>
    Public ReadOnly Property PrimaryName() As String
        Get
            ' No trimming happens. A first name stored as "Ann " with "Lee" gives "Ann  Lee" with
            ' two spaces, and a Nothing first name with "Lee" gives " Lee".
            Return PrimaryFirstName & " " & PrimaryLastName
        End Get
    End Property
    ''' <summary>
    ''' Joined the same way as PrimaryName, so a record with no secondary names gives " " rather
    ''' than "".
    ''' </summary>
    Public ReadOnly Property SecondaryName() As String
        Get
            ' The value is built from SecondaryFirstName and SecondaryLastName on each read. It
            ' has no attribute, so it is neither mapped nor sent by DataContractSerializer, and a
            ' deserialized copy rebuilds it from the names it receives.
            Return SecondaryFirstName & " " & SecondaryLastName
        End Get
    End Property
    ''' <summary>
    ''' Computed and not serialized, like DivisionName.
    ''' </summary>
    Public ReadOnly Property PrimarySpecialistName() As String
        Get
            ' Where runs as LINQ to Objects over the EntityCollection, not as a translated
            ' database query. FirstOrDefault takes the first flagged entry in the collection's
            ' order. If several entries are flagged, the others are ignored, and if none is
            ' flagged the result is Nothing.
            Dim primarySpecialist = FamilySpecialists.Where(Function(ps) ps.PrimarySpecialist = True).FirstOrDefault
            ' When no flagged entry is found, the result is "". Otherwise the name comes from the
            ' Specialist navigation on that entry.
            Return If(primarySpecialist Is Nothing, "", If(primarySpecialist.Specialist Is Nothing, "", primarySpecialist.Specialist.Name))
        End Get
    End Property
End Class
