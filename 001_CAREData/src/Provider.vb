' Maps one provider row of the CAREData model onto an Entity Framework EntityObject that an object
' context can track and save. Each scalar property keeps a private backing field and wraps every
' write in ReportPropertyChanging and ReportPropertyChanged. These calls let the state manager
' record the old value and mark the member modified. Navigation properties keep no fields of their
' own; they reach related entities through the RelationshipManager, using association and role
' names from the model. CreateProvider fills every non-nullable scalar except RMRDescriptionID,
' whose field starts at 1.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' Serializable lets binary formatters copy the private fields, and EdmEntityType binds this class
''' by name to the Provider entity type in the CAREData model. IsReference on DataContract makes the
''' data contract serializer write each object once and refer back to it afterwards. This matters
''' because collections such as Schedules lead to entities that can lead back to this same provider.
''' Without reference tracking, that loop would make DataContract serialization of a provider graph
''' fail.
''' </summary>
<Serializable()>  _
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="Provider")>  _
<DataContractAttribute(IsReference:=true)>  _
Public Class Provider
    Inherits EntityObject

    #Region "Factory Method"

    ''' <summary>
    ''' Create a new Provider object.
    ''' </summary>
    ''' <param name="id">Initial value of the ID property.</param>
    ''' <param name="category">Initial value of the Category property.</param>
    ''' <param name="holdPayments">Initial value of the HoldPayments property.</param>
    ''' <param name="absenceCharge">Initial value of the AbsenceCharge property.</param>
    ''' <param name="fCCNetwork">Initial value of the FCCNetwork property.</param>
    ''' <param name="relative">Initial value of the Relative property.</param>
    ''' <param name="denied">Initial value of the Denied property.</param>
    ''' <param name="spanishSpeaking">Initial value of the SpanishSpeaking property.</param>
    ''' <param name="trustlineApproval">Initial value of the TrustlineApproval property.</param>
    ''' <param name="agencyOwnedCenter">Initial value of the AgencyOwnedCenter property.</param>
    ''' <param name="purge">Initial value of the Purge property.</param>
    ''' <param name="iCReport">Initial value of the ICReport property.</param>
    ''' <param name="limitPrograms">Initial value of the LimitPrograms property.</param>
    ''' <param name="paperless">Initial value of the Paperless property.</param>
    ''' <param name="initialSave">Initial value of the InitialSave property.</param>
    Public Shared Function CreateProvider(id As Integer, category As Integer, holdPayments As Boolean, absenceCharge As Boolean, fCCNetwork As Boolean, relative As Boolean, denied As Boolean, spanishSpeaking As Boolean, trustlineApproval As Boolean, agencyOwnedCenter As Boolean, purge As Boolean, iCReport As Boolean, limitPrograms As Byte, paperless As Boolean, initialSave As Boolean) As Provider
        ' The object starts detached, so the setter calls below raise their notifications with no
        ' state manager listening and simply fill the fields. The fifteen parameters match the
        ' fifteen non-nullable scalars other than RMRDescriptionID, so a provider built here
        ' already has a value for each non-null column. Every nullable string, date and flag stays
        ' Nothing until a caller sets it.
        Dim newProvider As New Provider()
        ' This goes through the only guarded setter. If id is 0, the field already holds 0, the
        ' comparison finds no change, and no notification is raised at all.
        newProvider.ID = id
        ' Category gets no default from the class beyond 0, so the caller's value is what a new
        ' row will carry.
        newProvider.Category = category
        newProvider.HoldPayments = holdPayments
        newProvider.AbsenceCharge = absenceCharge
        newProvider.FCCNetwork = fCCNetwork
        newProvider.Relative = relative
        newProvider.Denied = denied
        newProvider.SpanishSpeaking = spanishSpeaking
        newProvider.TrustlineApproval = trustlineApproval
        newProvider.AgencyOwnedCenter = agencyOwnedCenter
        newProvider.Purge = purge
        newProvider.ICReport = iCReport
        ' LimitPrograms is a Byte, so the argument must already lie between 0 and 255. A wider
        ' value fails at the caller's conversion, before this method runs, rather than being
        ' clipped here.
        newProvider.LimitPrograms = limitPrograms
        newProvider.Paperless = paperless
        ' InitialSave is the last required flag. After this line, every property declared with
        ' IsNullable false holds either a caller value or, for RMRDescriptionID, the field
        ' initializer's 1.
        newProvider.InitialSave = initialSave
        ' The entity is returned unattached. Nothing is inserted until a caller adds it to an
        ' object context and saves, and only then does ID take part in identity resolution.
        Return newProvider
    End Function

    #End Region


    #Region "Primitive Properties"

    ''' <summary>
    ''' There are no comments for Property ID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=false)>  _
    <DataMemberAttribute()> _
    Public Property ID As Integer
        Get
            ' ID is the only member marked EntityKeyProperty, so once the provider is attached its
            ' EntityKey is built from this value alone. No two attached providers may share it.
            Return _ID
        End Get
        Set
            ' Only this setter compares before reporting. Assigning the unchanged key to an
            ' attached provider therefore does nothing, which matters because Entity Framework
            ' rejects reported changes to a key member of a tracked entity.
            If _ID <> Value Then
                ' This must run before the field write so the tracker can capture the old value.
                ' It pairs with the ReportPropertyChanged call below, and both must name the model
                ' property exactly.
                ReportPropertyChanging("ID")
                ' For an Integer, SetValidValue returns the value unchanged and adds no range or
                ' sign check, so a negative ID is stored as given.
                _ID = StructuralObject.SetValidValue(Value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Starts at 0, which is the value the guard compares against on a new object before
    ''' CreateProvider or any other caller assigns a key.
    ''' </summary>
    Private _ID As Integer

    ''' <summary>
    ''' There are no comments for Property Category in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=false)>  _
    <DataMemberAttribute()> _
    Public Property Category As Integer
        Get
            ' Returned straight from the field. As a scalar it arrives with the row, so, unlike
            ' the navigation properties further down, it never triggers a separate load.
            Return _Category
        End Get
        Set
            ' There is no equality check here. Assigning the current value still raises both
            ' notifications, so on an attached provider the member can be recorded as modified
            ' even though its value did not change.
            ReportPropertyChanging("Category")
            _Category = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("Category")
        End Set
    End Property
    ''' <summary>
    ''' Non-nullable Integer that defaults to 0. CreateProvider always assigns it, and nothing in
    ''' this class limits which integers count as a valid category.
    ''' </summary>
    Private _Category As Integer

    ''' <summary>
    ''' There are no comments for Property Name in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property Name As String
        Get
            ' Reading never touches the change tracker; only the setter reports. Repeated reads
            ' are therefore plain field reads with no side effects.
            Return _Name
        End Get
        Set
            ' Raises PropertyChanging for Name before the write, through the
            ' INotifyPropertyChanging support that EntityObject inherits. Listeners therefore
            ' still see the old value at that moment.
            ReportPropertyChanging("Name")
            ' The True argument is SetValidValue's isNullable flag, matching IsNullable:=true on
            ' the attribute, so Nothing is stored as Nothing. Passing False would make a Nothing
            ' assignment throw a ConstraintException instead.
            _Name = StructuralObject.SetValidValue(Value, True)
            ' Raises PropertyChanged after the field holds the new value. Data-bound controls
            ' reading Name in their handler therefore see the updated text.
            ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String

    ''' <summary>
    ''' There are no comments for Property AttendancePassword in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property AttendancePassword As String
        Get
            ' Returns the string exactly as the setter received it, because the class applies no
            ' transformation on read or write.
            Return _AttendancePassword
        End Get
        Set
            ReportPropertyChanging("AttendancePassword")
            ' Like every scalar here, this property carries DataMemberAttribute, and the class is
            ' Serializable. DataContract or binary serialization of a provider therefore includes
            ' this value along with the rest of the row.
            _AttendancePassword = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("AttendancePassword")
        End Set
    End Property
    Private _AttendancePassword As String

    ''' <summary>
    ''' There are no comments for Property ChildRegistrationPassword in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property ChildRegistrationPassword As String
        Get
            Return _ChildRegistrationPassword
        End Get
        Set
            ReportPropertyChanging("ChildRegistrationPassword")
            ' Follows the same nullable path as AttendancePassword: SetValidValue passes the value
            ' through, and the value is reported on every assignment, including one that repeats
            ' the current text.
            _ChildRegistrationPassword = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("ChildRegistrationPassword")
        End Set
    End Property
    ''' <summary>
    ''' Separate from _AttendancePassword, so changing one never alters the other, and each is
    ''' tracked as its own modified column.
    ''' </summary>
    Private _ChildRegistrationPassword As String

    ''' <summary>
    ''' There are no comments for Property Address1 in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property Address1 As String
        Get
            Return _Address1
        End Get
        Set
            ReportPropertyChanging("Address1")
            ' Nothing here checks length, so any limit on the underlying column surfaces only as
            ' an error when the context saves.
            _Address1 = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("Address1")
        End Set
    End Property
    Private _Address1 As String

    ''' <summary>
    ''' There are no comments for Property Address2 in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property Address2 As String
        Get
            Return _Address2
        End Get
        Set
            ReportPropertyChanging("Address2")
            ' Independent of Address1. Clearing one leaves the other as it was, and each
            ' assignment reports only its own property name to the tracker.
            _Address2 = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("Address2")
        End Set
    End Property
    Private _Address2 As String

    ''' <summary>
    ''' There are no comments for Property City in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property City As String
        Get
            Return _City
        End Get
        Set
            ReportPropertyChanging("City")
            ' The name passed to both notifications must match the model member, because the state
            ' manager looks the member up by this string. A mismatch after a rename fails at
            ' runtime, not at compile time.
            _City = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("City")
        End Set
    End Property
    Private _City As String

    ''' <summary>
    ''' There are no comments for Property State in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property State As String
        Get
            Return _State
        End Get
        Set
            ReportPropertyChanging("State")
            ' Any text is accepted. Nothing restricts the value to a fixed list or a two-letter
            ' form, and Nothing is allowed.
            _State = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("State")
        End Set
    End Property
    Private _State As String

    ''' <summary>
    ''' There are no comments for Property ZipCode in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property ZipCode As String
        Get
            Return _ZipCode
        End Get
        Set
            ReportPropertyChanging("ZipCode")
            ' Kept as a String rather than a number, so a code written as 01234 keeps its leading
            ' zero, and longer hyphenated forms also fit.
            _ZipCode = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("ZipCode")
        End Set
    End Property
    Private _ZipCode As String

    ''' <summary>
    ''' There are no comments for Property MailAddress1 in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property MailAddress1 As String
        Get
            Return _MailAddress1
        End Get
        Set
            ReportPropertyChanging("MailAddress1")
            ' The mailing fields are stored apart from Address1 through ZipCode. Setting one group
            ' never copies values into the other; that is left to callers.
            _MailAddress1 = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("MailAddress1")
        End Set
    End Property
    Private _MailAddress1 As String

    ''' <summary>
    ''' There are no comments for Property MailAddress2 in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property MailAddress2 As String
        Get
            Return _MailAddress2
        End Get
        Set
            ReportPropertyChanging("MailAddress2")
            ' Reported under its own name, so on save only the columns whose setters actually ran
            ' are marked modified, rather than the whole mailing block.
            _MailAddress2 = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("MailAddress2")
        End Set
    End Property
    Private _MailAddress2 As String

    ''' <summary>
    ''' There are no comments for Property MailCity in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property MailCity As String
        Get
            Return _MailCity
        End Get
        Set
            ReportPropertyChanging("MailCity")
            ' Same nullable-string rule as City: assigning Nothing clears the stored value.
            _MailCity = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("MailCity")
        End Set
    End Property
    Private _MailCity As String

    ''' <summary>
    ''' There are no comments for Property MailState in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property MailState As String
        Get
            Return _MailState
        End Get
        Set
            ReportPropertyChanging("MailState")
            ' Free text like State. No cross-check ties it to MailZipCode or MailCity.
            _MailState = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("MailState")
        End Set
    End Property
    Private _MailState As String

    ''' <summary>
    ''' There are no comments for Property MailZipCode in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property MailZipCode As String
        Get
            Return _MailZipCode
        End Get
        Set
            ReportPropertyChanging("MailZipCode")
            ' A String, like ZipCode, so leading zeros survive a round trip through the entity.
            _MailZipCode = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("MailZipCode")
        End Set
    End Property
    Private _MailZipCode As String

    ''' <summary>
    ''' There are no comments for Property Phone in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property Phone As String
        Get
            Return _Phone
        End Get
        Set
            ReportPropertyChanging("Phone")
            ' Stored as free text. Digits, punctuation and spacing are kept as typed, because this
            ' setter does no normalization.
            _Phone = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("Phone")
        End Set
    End Property
    Private _Phone As String

    ''' <summary>
    ''' There are no comments for Property Extension in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property Extension As String
        Get
            Return _Extension
        End Get
        Set
            ReportPropertyChanging("Extension")
            ' Kept apart from Phone, so any display that joins the number and extension must
            ' combine the two itself.
            _Extension = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("Extension")
        End Set
    End Property
    Private _Extension As String

    ''' <summary>
    ''' There are no comments for Property CellPhone in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property CellPhone As String
        Get
            Return _CellPhone
        End Get
        Set
            ReportPropertyChanging("CellPhone")
            ' Independent of Phone. Both may be set, or both may be Nothing, without either
            ' affecting the other.
            _CellPhone = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("CellPhone")
        End Set
    End Property
    Private _CellPhone As String

    ''' <summary>
    ''' There are no comments for Property Fax in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property Fax As String
        Get
            Return _Fax
        End Get
        Set
            ReportPropertyChanging("Fax")
            ' Plain nullable text with no format rule applied here.
            _Fax = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("Fax")
        End Set
    End Property
    Private _Fax As String

    ''' <summary>
    ''' There are no comments for Property Email in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property Email As String
        Get
            Return _Email
        End Get
        Set
            ReportPropertyChanging("Email")
            ' No address format check runs here. Any string, or Nothing, is accepted and later
            ' saved as given.
            _Email = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("Email")
        End Set
    End Property
    Private _Email As String

    ''' <summary>
    ''' There are no comments for Property APID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property APID As String
        Get
            Return _APID
        End Get
        Set
            ReportPropertyChanging("APID")
            ' Despite its suffix, this is a String outside the key. The EntityKey is built from ID
            ' alone, so APID values may repeat as far as this class is concerned.
            _APID = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("APID")
        End Set
    End Property
    Private _APID As String

    ''' <summary>
    ''' There are no comments for Property TaxID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property TaxID As String
        Get
            Return _TaxID
        End Get
        Set
            ReportPropertyChanging("TaxID")
            ' Also a String outside the key. This class does nothing to prevent two providers from
            ' holding the same TaxID.
            _TaxID = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("TaxID")
        End Set
    End Property
    Private _TaxID As String

    ''' <summary>
    ''' There are no comments for Property VacationsAllowed in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property VacationsAllowed As Nullable(Of Byte)
        Get
            Return _VacationsAllowed
        End Get
        Set
            ReportPropertyChanging("VacationsAllowed")
            ' Nullable Byte, so it holds Nothing or a whole number from 0 to 255. For example, a
            ' caller converting 300 with CByte gets an OverflowException before this setter is
            ' reached.
            _VacationsAllowed = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("VacationsAllowed")
        End Set
    End Property
    ''' <summary>
    ''' Starts as Nothing on a new object; CreateProvider does not assign it.
    ''' </summary>
    Private _VacationsAllowed As Nullable(Of Byte)

    ''' <summary>
    ''' There are no comments for Property TermNotices in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property TermNotices As Nullable(Of Byte)
        Get
            Return _TermNotices
        End Get
        Set
            ReportPropertyChanging("TermNotices")
            ' Same Byte range as VacationsAllowed. Nothing stays distinct from 0, so code that
            ' treats an unset count as zero must say so explicitly.
            _TermNotices = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("TermNotices")
        End Set
    End Property
    Private _TermNotices As Nullable(Of Byte)

    ''' <summary>
    ''' There are no comments for Property HoldPayments in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=false)>  _
    <DataMemberAttribute()> _
    Public Property HoldPayments As Boolean
        Get
            Return _HoldPayments
        End Get
        Set
            ReportPropertyChanging("HoldPayments")
            ' Non-nullable Boolean that defaults to False until CreateProvider or a caller sets
            ' it. The type cannot hold Nothing.
            _HoldPayments = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("HoldPayments")
        End Set
    End Property
    Private _HoldPayments As Boolean

    ''' <summary>
    ''' There are no comments for Property AbsenceCharge in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=false)>  _
    <DataMemberAttribute()> _
    Public Property AbsenceCharge As Boolean
        Get
            Return _AbsenceCharge
        End Get
        Set
            ReportPropertyChanging("AbsenceCharge")
            ' Required flag. Because the setter has no change guard, writing False over False
            ' still reports a modification on an attached provider.
            _AbsenceCharge = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("AbsenceCharge")
        End Set
    End Property
    Private _AbsenceCharge As Boolean

    ''' <summary>
    ''' There are no comments for Property FCCNetwork in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=false)>  _
    <DataMemberAttribute()> _
    Public Property FCCNetwork As Boolean
        Get
            Return _FCCNetwork
        End Get
        Set
            ReportPropertyChanging("FCCNetwork")
            ' Required flag set by CreateProvider. It lives apart from any license or capacity
            ' fields, none of which this setter reads or updates.
            _FCCNetwork = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("FCCNetwork")
        End Set
    End Property
    Private _FCCNetwork As Boolean

    ''' <summary>
    ''' There are no comments for Property Relative in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=false)>  _
    <DataMemberAttribute()> _
    Public Property Relative As Boolean
        Get
            Return _Relative
        End Get
        Set
            ReportPropertyChanging("Relative")
            ' Plain required Boolean. No other property is derived from it inside this class.
            _Relative = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("Relative")
        End Set
    End Property
    Private _Relative As Boolean

    ''' <summary>
    ''' There are no comments for Property Contact in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property Contact As String
        Get
            Return _Contact
        End Get
        Set
            ReportPropertyChanging("Contact")
            ' Nullable text with no link to the contact collections further down. Those use their
            ' own associations, and this setter touches only _Contact.
            _Contact = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("Contact")
        End Set
    End Property
    Private _Contact As String

    ''' <summary>
    ''' There are no comments for Property PayeeName in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property PayeeName As String
        Get
            Return _PayeeName
        End Get
        Set
            ReportPropertyChanging("PayeeName")
            ' Held separately from Name. Nothing here copies one into the other when either is
            ' blank.
            _PayeeName = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("PayeeName")
        End Set
    End Property
    Private _PayeeName As String

    ''' <summary>
    ''' There are no comments for Property Denied in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=false)>  _
    <DataMemberAttribute()> _
    Public Property Denied As Boolean
        Get
            Return _Denied
        End Get
        Set
            ReportPropertyChanging("Denied")
            ' Setting this flag does not fill DenialDate. That date is a separate nullable
            ' property that must be assigned on its own.
            _Denied = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("Denied")
        End Set
    End Property
    Private _Denied As Boolean

    ''' <summary>
    ''' There are no comments for Property DenialDate in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property DenialDate As Nullable(Of Date)
        Get
            Return _DenialDate
        End Get
        Set
            ReportPropertyChanging("DenialDate")
            ' Nullable Date, where Nothing means no date. SetValidValue returns the value
            ' unchanged, keeping both its time part and its Kind.
            _DenialDate = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("DenialDate")
        End Set
    End Property
    Private _DenialDate As Nullable(Of Date)

    ''' <summary>
    ''' There are no comments for Property ContractDate in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property ContractDate As Nullable(Of Date)
        Get
            Return _ContractDate
        End Get
        Set
            ReportPropertyChanging("ContractDate")
            ' Independent nullable Date. No comparison with ServiceStartDate or LicenseDate is
            ' made here.
            _ContractDate = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("ContractDate")
        End Set
    End Property
    Private _ContractDate As Nullable(Of Date)

    ''' <summary>
    ''' There are no comments for Property Description in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property Description As String
        Get
            Return _Description
        End Get
        Set
            ReportPropertyChanging("Description")
            ' Nullable free text with no length check in the setter; any column limit shows up
            ' only at save.
            _Description = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("Description")
        End Set
    End Property
    Private _Description As String

    ''' <summary>
    ''' There are no comments for Property SpanishSpeaking in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=false)>  _
    <DataMemberAttribute()> _
    Public Property SpanishSpeaking As Boolean
        Get
            Return _SpanishSpeaking
        End Get
        Set
            ReportPropertyChanging("SpanishSpeaking")
            ' Required Boolean set through CreateProvider, and False until then.
            _SpanishSpeaking = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SpanishSpeaking")
        End Set
    End Property
    Private _SpanishSpeaking As Boolean

    ''' <summary>
    ''' There are no comments for Property SecondaryID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property SecondaryID As String
        Get
            Return _SecondaryID
        End Get
        Set
            ReportPropertyChanging("SecondaryID")
            ' A second identifier stored as text. It is not part of the EntityKey and is not
            ' checked for uniqueness here.
            _SecondaryID = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("SecondaryID")
        End Set
    End Property
    Private _SecondaryID As String

    ''' <summary>
    ''' There are no comments for Property TrustlinePacketDueDate in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property TrustlinePacketDueDate As Nullable(Of Date)
        Get
            Return _TrustlinePacketDueDate
        End Get
        Set
            ReportPropertyChanging("TrustlinePacketDueDate")
            ' Nullable Date. The setter imposes no ordering between this due date and
            ' TrustlineReturnedDate.
            _TrustlinePacketDueDate = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("TrustlinePacketDueDate")
        End Set
    End Property
    Private _TrustlinePacketDueDate As Nullable(Of Date)

    ''' <summary>
    ''' There are no comments for Property TrustlineReturnedDate in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property TrustlineReturnedDate As Nullable(Of Date)
        Get
            Return _TrustlineReturnedDate
        End Get
        Set
            ReportPropertyChanging("TrustlineReturnedDate")
            ' Assigned independently of the due date, so a returned date earlier than the due date
            ' is accepted as given.
            _TrustlineReturnedDate = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("TrustlineReturnedDate")
        End Set
    End Property
    Private _TrustlineReturnedDate As Nullable(Of Date)

    ''' <summary>
    ''' There are no comments for Property TrustlineResultID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property TrustlineResultID As Nullable(Of Integer)
        Get
            Return _TrustlineResultID
        End Get
        Set
            ReportPropertyChanging("TrustlineResultID")
            ' The TrustlineResult navigation property further down reaches its entity through the
            ' relationship manager. This setter writes only _TrustlineResultID and does not touch
            ' that reference.
            _TrustlineResultID = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("TrustlineResultID")
        End Set
    End Property
    Private _TrustlineResultID As Nullable(Of Integer)

    ''' <summary>
    ''' There are no comments for Property TrustlineResultDate in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property TrustlineResultDate As Nullable(Of Date)
        Get
            Return _TrustlineResultDate
        End Get
        Set
            ReportPropertyChanging("TrustlineResultDate")
            ' Nullable Date that is not derived from TrustlineResultID. Setting a result does not
            ' stamp this date automatically.
            _TrustlineResultDate = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("TrustlineResultDate")
        End Set
    End Property
    Private _TrustlineResultDate As Nullable(Of Date)

    ''' <summary>
    ''' There are no comments for Property TrustlineReAppDate in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property TrustlineReAppDate As Nullable(Of Date)
        Get
            Return _TrustlineReAppDate
        End Get
        Set
            ReportPropertyChanging("TrustlineReAppDate")
            ' Nullable Date kept apart from the other Trustline dates. No sequence among them is
            ' enforced in this class.
            _TrustlineReAppDate = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("TrustlineReAppDate")
        End Set
    End Property
    Private _TrustlineReAppDate As Nullable(Of Date)

    ''' <summary>
    ''' There are no comments for Property TrustlineReturnedForCorrectionDate in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property TrustlineReturnedForCorrectionDate As Nullable(Of Date)
        Get
            Return _TrustlineReturnedForCorrectionDate
        End Get
        Set
            ReportPropertyChanging("TrustlineReturnedForCorrectionDate")
            ' Nullable Date. Nothing means the value is unset, and SetValidValue neither rounds
            ' nor converts it.
            _TrustlineReturnedForCorrectionDate = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("TrustlineReturnedForCorrectionDate")
        End Set
    End Property
    Private _TrustlineReturnedForCorrectionDate As Nullable(Of Date)

    ''' <summary>
    ''' There are no comments for Property TrustlineForwardToDOJDate in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property TrustlineForwardToDOJDate As Nullable(Of Date)
        Get
            Return _TrustlineForwardToDOJDate
        End Get
        Set
            ReportPropertyChanging("TrustlineForwardToDOJDate")
            ' Nullable Date reported under its own name, so saving after changing only this member
            ' updates only this column.
            _TrustlineForwardToDOJDate = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("TrustlineForwardToDOJDate")
        End Set
    End Property
    Private _TrustlineForwardToDOJDate As Nullable(Of Date)

    ''' <summary>
    ''' There are no comments for Property TrustlineNotes in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property TrustlineNotes As String
        Get
            Return _TrustlineNotes
        End Get
        Set
            ReportPropertyChanging("TrustlineNotes")
            ' Nullable free text. Like every string setter here, it passes True so that Nothing is
            ' accepted.
            _TrustlineNotes = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("TrustlineNotes")
        End Set
    End Property
    Private _TrustlineNotes As String

    ''' <summary>
    ''' There are no comments for Property TrustlineApproval in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=false)>  _
    <DataMemberAttribute()> _
    Public Property TrustlineApproval As Boolean
        Get
            Return _TrustlineApproval
        End Get
        Set
            ReportPropertyChanging("TrustlineApproval")
            ' Required Boolean, independent of the Trustline dates and TrustlineResultID. None of
            ' those setters change it.
            _TrustlineApproval = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("TrustlineApproval")
        End Set
    End Property
    Private _TrustlineApproval As Boolean

    ''' <summary>
    ''' There are no comments for Property AgencyOwnedCenter in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=false)>  _
    <DataMemberAttribute()> _
    Public Property AgencyOwnedCenter As Boolean
        Get
            Return _AgencyOwnedCenter
        End Get
        Set
            ReportPropertyChanging("AgencyOwnedCenter")
            ' Required flag set by CreateProvider. No other member reads it inside this class.
            _AgencyOwnedCenter = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("AgencyOwnedCenter")
        End Set
    End Property
    Private _AgencyOwnedCenter As Boolean

    ''' <summary>
    ''' There are no comments for Property MaximumEnrollment in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property MaximumEnrollment As Nullable(Of Integer)
        Get
            Return _MaximumEnrollment
        End Get
        Set
            ReportPropertyChanging("MaximumEnrollment")
            ' Nullable Integer, where Nothing differs from 0. In VB, MaximumEnrollment > 0 yields
            ' Nothing when the value is unset, and an If treats that as False.
            _MaximumEnrollment = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("MaximumEnrollment")
        End Set
    End Property
    Private _MaximumEnrollment As Nullable(Of Integer)

    ''' <summary>
    ''' There are no comments for Property RateBookID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property RateBookID As Nullable(Of Integer)
        Get
            Return _RateBookID
        End Get
        Set
            ReportPropertyChanging("RateBookID")
            ' Written independently of the RateBook reference and the RateBooks collection below,
            ' which use two different associations.
            _RateBookID = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("RateBookID")
        End Set
    End Property
    Private _RateBookID As Nullable(Of Integer)

    ''' <summary>
    ''' There are no comments for Property Purge in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=false)>  _
    <DataMemberAttribute()> _
    Public Property Purge As Boolean
        Get
            Return _Purge
        End Get
        Set
            ReportPropertyChanging("Purge")
            ' Required flag. Setting it removes nothing; this class only stores the value and
            ' reports the change.
            _Purge = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("Purge")
        End Set
    End Property
    Private _Purge As Boolean

    ''' <summary>
    ''' There are no comments for Property DatePacketGiven in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property DatePacketGiven As Nullable(Of Date)
        Get
            Return _DatePacketGiven
        End Get
        Set
            ReportPropertyChanging("DatePacketGiven")
            ' Nullable Date with no relation enforced to the other dates here.
            _DatePacketGiven = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("DatePacketGiven")
        End Set
    End Property
    Private _DatePacketGiven As Nullable(Of Date)

    ''' <summary>
    ''' There are no comments for Property CaseNumber in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property CaseNumber As String
        Get
            Return _CaseNumber
        End Get
        Set
            ReportPropertyChanging("CaseNumber")
            ' Nullable text outside the key. Duplicates across providers are not checked by this
            ' class.
            _CaseNumber = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("CaseNumber")
        End Set
    End Property
    Private _CaseNumber As String

    ''' <summary>
    ''' There are no comments for Property ServiceStartDate in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property ServiceStartDate As Nullable(Of Date)
        Get
            Return _ServiceStartDate
        End Get
        Set
            ReportPropertyChanging("ServiceStartDate")
            ' No check against ServiceStopDate runs here. A start later than the stop is stored as
            ' given, so any ordering rule is left to callers.
            _ServiceStartDate = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("ServiceStartDate")
        End Set
    End Property
    Private _ServiceStartDate As Nullable(Of Date)

    ''' <summary>
    ''' There are no comments for Property ServiceStopDate in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property ServiceStopDate As Nullable(Of Date)
        Get
            Return _ServiceStopDate
        End Get
        Set
            ReportPropertyChanging("ServiceStopDate")
            ' Nothing leaves the stop open. The setter does not compare the value with
            ' ServiceStartDate.
            _ServiceStopDate = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("ServiceStopDate")
        End Set
    End Property
    Private _ServiceStopDate As Nullable(Of Date)

    ''' <summary>
    ''' There are no comments for Property ICReport in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=false)>  _
    <DataMemberAttribute()> _
    Public Property ICReport As Boolean
        Get
            Return _ICReport
        End Get
        Set
            ReportPropertyChanging("ICReport")
            ' Required Boolean set by CreateProvider, and False until then.
            _ICReport = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("ICReport")
        End Set
    End Property
    Private _ICReport As Boolean

    ''' <summary>
    ''' There are no comments for Property DateUpdated in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property DateUpdated As Nullable(Of Date)
        Get
            Return _DateUpdated
        End Get
        Set
            ReportPropertyChanging("DateUpdated")
            ' Set only when a caller assigns it. This class does not stamp it when other members
            ' change or on save, and UpdateDate below is a separate column.
            _DateUpdated = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("DateUpdated")
        End Set
    End Property
    Private _DateUpdated As Nullable(Of Date)

    ''' <summary>
    ''' There are no comments for Property HoursFrom in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property HoursFrom As Nullable(Of Date)
        Get
            Return _HoursFrom
        End Get
        Set
            ReportPropertyChanging("HoursFrom")
            ' Held as a full Date, so the setter keeps whatever date part the caller supplies
            ' along with the time of day.
            _HoursFrom = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("HoursFrom")
        End Set
    End Property
    Private _HoursFrom As Nullable(Of Date)

    ''' <summary>
    ''' There are no comments for Property HoursTo in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property HoursTo As Nullable(Of Date)
        Get
            Return _HoursTo
        End Get
        Set
            ReportPropertyChanging("HoursTo")
            ' No comparison with HoursFrom is made, so a value earlier than HoursFrom is accepted.
            _HoursTo = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("HoursTo")
        End Set
    End Property
    Private _HoursTo As Nullable(Of Date)

    ''' <summary>
    ''' There are no comments for Property HoursMonday in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property HoursMonday As Nullable(Of Boolean)
        Get
            Return _HoursMonday
        End Get
        Set
            ReportPropertyChanging("HoursMonday")
            ' Nullable Boolean with three states. In a VB If, Nothing behaves like False, so code
            ' that must tell an unset day from False should test HasValue first.
            _HoursMonday = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("HoursMonday")
        End Set
    End Property
    Private _HoursMonday As Nullable(Of Boolean)

    ''' <summary>
    ''' There are no comments for Property HoursTuesday in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property HoursTuesday As Nullable(Of Boolean)
        Get
            Return _HoursTuesday
        End Get
        Set
            ReportPropertyChanging("HoursTuesday")
            ' Three-state flag that is independent of the TuesdayHoursFrom and TuesdayHoursTo
            ' times; setting one does not set the others.
            _HoursTuesday = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("HoursTuesday")
        End Set
    End Property
    Private _HoursTuesday As Nullable(Of Boolean)

    ''' <summary>
    ''' There are no comments for Property HoursWednesday in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property HoursWednesday As Nullable(Of Boolean)
        Get
            Return _HoursWednesday
        End Get
        Set
            ReportPropertyChanging("HoursWednesday")
            ' Nothing, True and False are all stored distinctly and saved as null, 1 or 0
            ' respectively.
            _HoursWednesday = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("HoursWednesday")
        End Set
    End Property
    Private _HoursWednesday As Nullable(Of Boolean)

    ''' <summary>
    ''' There are no comments for Property HoursThursday in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property HoursThursday As Nullable(Of Boolean)
        Get
            Return _HoursThursday
        End Get
        Set
            ReportPropertyChanging("HoursThursday")
            ' Each weekday flag is its own column. Changing this one reports only HoursThursday to
            ' the tracker.
            _HoursThursday = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("HoursThursday")
        End Set
    End Property
    Private _HoursThursday As Nullable(Of Boolean)

    ''' <summary>
    ''' There are no comments for Property HoursFriday in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property HoursFriday As Nullable(Of Boolean)
        Get
            Return _HoursFriday
        End Get
        Set
            ReportPropertyChanging("HoursFriday")
            ' Three-state flag. GetValueOrDefault() turns Nothing into False when a two-state
            ' answer is needed.
            _HoursFriday = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("HoursFriday")
        End Set
    End Property
    Private _HoursFriday As Nullable(Of Boolean)

    ''' <summary>
    ''' There are no comments for Property HoursSaturday in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property HoursSaturday As Nullable(Of Boolean)
        Get
            Return _HoursSaturday
        End Get
        Set
            ReportPropertyChanging("HoursSaturday")
            ' Nullable flag with no link to SaturdayHoursFrom or SaturdayHoursTo inside this
            ' class.
            _HoursSaturday = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("HoursSaturday")
        End Set
    End Property
    Private _HoursSaturday As Nullable(Of Boolean)

    ''' <summary>
    ''' There are no comments for Property HoursSunday in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property HoursSunday As Nullable(Of Boolean)
        Get
            Return _HoursSunday
        End Get
        Set
            ReportPropertyChanging("HoursSunday")
            ' Nullable flag, independent of SundayHoursFrom and SundayHoursTo.
            _HoursSunday = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("HoursSunday")
        End Set
    End Property
    Private _HoursSunday As Nullable(Of Boolean)

    ''' <summary>
    ''' There are no comments for Property HoursFlex in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property HoursFlex As Nullable(Of Boolean)
        Get
            Return _HoursFlex
        End Get
        Set
            ReportPropertyChanging("HoursFlex")
            ' Nullable flag that no other property here reads or derives from.
            _HoursFlex = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("HoursFlex")
        End Set
    End Property
    Private _HoursFlex As Nullable(Of Boolean)

    ''' <summary>
    ''' There are no comments for Property Hours24 in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property Hours24 As Nullable(Of Boolean)
        Get
            Return _Hours24
        End Get
        Set
            ReportPropertyChanging("Hours24")
            ' Not reconciled with HoursFrom, HoursTo or the per-day times; any combination of
            ' values is stored as given.
            _Hours24 = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("Hours24")
        End Set
    End Property
    Private _Hours24 As Nullable(Of Boolean)

    ''' <summary>
    ''' There are no comments for Property NonTraditionalHours in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property NonTraditionalHours As Nullable(Of Boolean)
        Get
            Return _NonTraditionalHours
        End Get
        Set
            ReportPropertyChanging("NonTraditionalHours")
            ' Nullable three-state flag reported under its own name.
            _NonTraditionalHours = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("NonTraditionalHours")
        End Set
    End Property
    Private _NonTraditionalHours As Nullable(Of Boolean)

    ''' <summary>
    ''' There are no comments for Property SchoolAgeOption in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property SchoolAgeOption As Nullable(Of Boolean)
        Get
            Return _SchoolAgeOption
        End Get
        Set
            ReportPropertyChanging("SchoolAgeOption")
            ' Nullable flag with no effect on AgesFrom or AgesTo in this class.
            _SchoolAgeOption = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SchoolAgeOption")
        End Set
    End Property
    Private _SchoolAgeOption As Nullable(Of Boolean)

    ''' <summary>
    ''' There are no comments for Property AgesFrom in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property AgesFrom As Nullable(Of Short)
        Get
            Return _AgesFrom
        End Get
        Set
            ReportPropertyChanging("AgesFrom")
            ' Nullable Short, so the range is -32768 to 32767. Nothing keeps it non-negative or
            ' below AgesTo.
            _AgesFrom = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("AgesFrom")
        End Set
    End Property
    Private _AgesFrom As Nullable(Of Short)

    ''' <summary>
    ''' There are no comments for Property AgesFromMonths in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property AgesFromMonths As Nullable(Of Short)
        Get
            Return _AgesFromMonths
        End Get
        Set
            ReportPropertyChanging("AgesFromMonths")
            ' A separate Short from AgesFrom. This class does not combine the two values or cap
            ' this one at any maximum.
            _AgesFromMonths = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("AgesFromMonths")
        End Set
    End Property
    Private _AgesFromMonths As Nullable(Of Short)

    ''' <summary>
    ''' There are no comments for Property AgesTo in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property AgesTo As Nullable(Of Short)
        Get
            Return _AgesTo
        End Get
        Set
            ReportPropertyChanging("AgesTo")
            ' No comparison with AgesFrom runs here, so a range whose upper end is below its lower
            ' end is stored as given.
            _AgesTo = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("AgesTo")
        End Set
    End Property
    Private _AgesTo As Nullable(Of Short)

    ''' <summary>
    ''' There are no comments for Property AgesToMonths in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property AgesToMonths As Nullable(Of Short)
        Get
            Return _AgesToMonths
        End Get
        Set
            ReportPropertyChanging("AgesToMonths")
            ' Nullable Short kept apart from AgesTo. Any total built from the two is computed by
            ' callers, not here.
            _AgesToMonths = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("AgesToMonths")
        End Set
    End Property
    Private _AgesToMonths As Nullable(Of Short)

    ''' <summary>
    ''' There are no comments for Property ReasonClosed in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property ReasonClosed As String
        Get
            Return _ReasonClosed
        End Get
        Set
            ReportPropertyChanging("ReasonClosed")
            ' Nullable free text, independent of ServiceStopDate and the Purge flag.
            _ReasonClosed = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("ReasonClosed")
        End Set
    End Property
    Private _ReasonClosed As String

    ''' <summary>
    ''' There are no comments for Property LicCapInf in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property LicCapInf As String
        Get
            Return _LicCapInf
        End Get
        Set
            ReportPropertyChanging("LicCapInf")
            ' Stored as text. Any numeric use requires the caller to parse it and handle values
            ' that do not parse.
            _LicCapInf = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("LicCapInf")
        End Set
    End Property
    Private _LicCapInf As String

    ''' <summary>
    ''' There are no comments for Property LicenseNoInfant in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property LicenseNoInfant As String
        Get
            Return _LicenseNoInfant
        End Get
        Set
            ReportPropertyChanging("LicenseNoInfant")
            ' Nullable text outside the key, with no uniqueness check in this class.
            _LicenseNoInfant = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("LicenseNoInfant")
        End Set
    End Property
    Private _LicenseNoInfant As String

    ''' <summary>
    ''' There are no comments for Property LicCapPS in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property LicCapPS As String
        Get
            Return _LicCapPS
        End Get
        Set
            ReportPropertyChanging("LicCapPS")
            ' Text, like LicCapInf. The setter keeps whatever characters it receives.
            _LicCapPS = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("LicCapPS")
        End Set
    End Property
    Private _LicCapPS As String

    ''' <summary>
    ''' There are no comments for Property LicenseNoPreSchool in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property LicenseNoPreSchool As String
        Get
            Return _LicenseNoPreSchool
        End Get
        Set
            ReportPropertyChanging("LicenseNoPreSchool")
            ' Nullable text reported under its own name, independent of the other license number
            ' fields.
            _LicenseNoPreSchool = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("LicenseNoPreSchool")
        End Set
    End Property
    Private _LicenseNoPreSchool As String

    ''' <summary>
    ''' There are no comments for Property LicCapSA in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property LicCapSA As String
        Get
            Return _LicCapSA
        End Get
        Set
            ReportPropertyChanging("LicCapSA")
            ' Held as text, so a numeric comparison needs parsing by the caller.
            _LicCapSA = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("LicCapSA")
        End Set
    End Property
    Private _LicCapSA As String

    ''' <summary>
    ''' There are no comments for Property LicenseNoSchool in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property LicenseNoSchool As String
        Get
            Return _LicenseNoSchool
        End Get
        Set
            ReportPropertyChanging("LicenseNoSchool")
            ' Nullable text with no format rule in this setter.
            _LicenseNoSchool = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("LicenseNoSchool")
        End Set
    End Property
    Private _LicenseNoSchool As String

    ''' <summary>
    ''' There are no comments for Property LicCapFCC in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property LicCapFCC As String
        Get
            Return _LicCapFCC
        End Get
        Set
            ReportPropertyChanging("LicCapFCC")
            ' Stored as text like the other capacity fields. Nothing is passed through as a null
            ' column.
            _LicCapFCC = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("LicCapFCC")
        End Set
    End Property
    Private _LicCapFCC As String

    ''' <summary>
    ''' There are no comments for Property LicenseNoFCC in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property LicenseNoFCC As String
        Get
            Return _LicenseNoFCC
        End Get
        Set
            ReportPropertyChanging("LicenseNoFCC")
            ' Nullable text, separate from the other license number fields; setting it leaves them
            ' untouched.
            _LicenseNoFCC = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("LicenseNoFCC")
        End Set
    End Property
    Private _LicenseNoFCC As String

    ''' <summary>
    ''' There are no comments for Property LicenseDate in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property LicenseDate As Nullable(Of Date)
        Get
            Return _LicenseDate
        End Get
        Set
            ReportPropertyChanging("LicenseDate")
            ' Single nullable Date that this class does not compare with any other date.
            _LicenseDate = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("LicenseDate")
        End Set
    End Property
    Private _LicenseDate As Nullable(Of Date)

    ''' <summary>
    ''' There are no comments for Property DirectDeposit in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property DirectDeposit As Nullable(Of Boolean)
        Get
            Return _DirectDeposit
        End Get
        Set
            ReportPropertyChanging("DirectDeposit")
            ' Turning this on does not set DirectDepositStartDate or any bank field; each must be
            ' assigned separately.
            _DirectDeposit = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("DirectDeposit")
        End Set
    End Property
    Private _DirectDeposit As Nullable(Of Boolean)

    ''' <summary>
    ''' There are no comments for Property DirectDepositStartDate in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property DirectDepositStartDate As Nullable(Of Date)
        Get
            Return _DirectDepositStartDate
        End Get
        Set
            ReportPropertyChanging("DirectDepositStartDate")
            ' Nullable Date with no check that DirectDeposit is True when it is set.
            _DirectDepositStartDate = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("DirectDepositStartDate")
        End Set
    End Property
    Private _DirectDepositStartDate As Nullable(Of Date)

    ''' <summary>
    ''' There are no comments for Property DirectDepositStopDate in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property DirectDepositStopDate As Nullable(Of Date)
        Get
            Return _DirectDepositStopDate
        End Get
        Set
            ReportPropertyChanging("DirectDepositStopDate")
            ' Nullable Date that is not compared with DirectDepositStartDate.
            _DirectDepositStopDate = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("DirectDepositStopDate")
        End Set
    End Property
    Private _DirectDepositStopDate As Nullable(Of Date)

    ''' <summary>
    ''' There are no comments for Property BankTransitNumber in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property BankTransitNumber As String
        Get
            Return _BankTransitNumber
        End Get
        Set
            ReportPropertyChanging("BankTransitNumber")
            ' Kept as a String so leading zeros are preserved. It is stored verbatim and carries
            ' DataMemberAttribute like every other scalar.
            _BankTransitNumber = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("BankTransitNumber")
        End Set
    End Property
    Private _BankTransitNumber As String

    ''' <summary>
    ''' There are no comments for Property BankAccountNumber in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property BankAccountNumber As String
        Get
            Return _BankAccountNumber
        End Get
        Set
            ReportPropertyChanging("BankAccountNumber")
            ' A String, so an account number longer than any integer type can hold fits unchanged.
            _BankAccountNumber = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("BankAccountNumber")
        End Set
    End Property
    Private _BankAccountNumber As String

    ''' <summary>
    ''' There are no comments for Property ZENROVEXPayment in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property ZENROVEXPayment As Nullable(Of Boolean)
        Get
            Return _ZENROVEXPayment
        End Get
        Set
            ReportPropertyChanging("ZENROVEXPayment")
            ' Nullable three-state flag. Nothing is stored as null, not as False.
            _ZENROVEXPayment = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("ZENROVEXPayment")
        End Set
    End Property
    Private _ZENROVEXPayment As Nullable(Of Boolean)

    ''' <summary>
    ''' There are no comments for Property Stage1Payment in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property Stage1Payment As Nullable(Of Boolean)
        Get
            Return _Stage1Payment
        End Get
        Set
            ReportPropertyChanging("Stage1Payment")
            ' Nullable flag set independently of ZENROVEXPayment. This class does not make the two
            ' exclusive.
            _Stage1Payment = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("Stage1Payment")
        End Set
    End Property
    Private _Stage1Payment As Nullable(Of Boolean)

    ''' <summary>
    ''' There are no comments for Property InHomeCare in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property InHomeCare As Nullable(Of Boolean)
        Get
            Return _InHomeCare
        End Get
        Set
            ReportPropertyChanging("InHomeCare")
            ' Nullable flag that no other member here reads.
            _InHomeCare = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("InHomeCare")
        End Set
    End Property
    Private _InHomeCare As Nullable(Of Boolean)

    ''' <summary>
    ''' There are no comments for Property SectarianCare in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property SectarianCare As Nullable(Of Boolean)
        Get
            Return _SectarianCare
        End Get
        Set
            ReportPropertyChanging("SectarianCare")
            ' Nullable three-state flag reported under its own name.
            _SectarianCare = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SectarianCare")
        End Set
    End Property
    Private _SectarianCare As Nullable(Of Boolean)

    ''' <summary>
    ''' There are no comments for Property DataTransferID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property DataTransferID As Nullable(Of Integer)
        Get
            Return _DataTransferID
        End Get
        Set
            ReportPropertyChanging("DataTransferID")
            ' Nullable Integer with no navigation property tied to it in this class.
            _DataTransferID = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("DataTransferID")
        End Set
    End Property
    Private _DataTransferID As Nullable(Of Integer)

    ''' <summary>
    ''' There are no comments for Property UpdateUserID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property UpdateUserID As Nullable(Of Integer)
        Get
            Return _UpdateUserID
        End Get
        Set
            ReportPropertyChanging("UpdateUserID")
            ' Nullable Integer that callers must set themselves. Nothing here fills it from the
            ' current user.
            _UpdateUserID = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("UpdateUserID")
        End Set
    End Property
    Private _UpdateUserID As Nullable(Of Integer)

    ''' <summary>
    ''' There are no comments for Property UpdateDate in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property UpdateDate As Nullable(Of Date)
        Get
            Return _UpdateDate
        End Get
        Set
            ReportPropertyChanging("UpdateDate")
            ' Separate from DateUpdated. Assigning one leaves the other unchanged.
            _UpdateDate = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("UpdateDate")
        End Set
    End Property
    Private _UpdateDate As Nullable(Of Date)

    ''' <summary>
    ''' There are no comments for Property EntryUserID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property EntryUserID As Nullable(Of Integer)
        Get
            Return _EntryUserID
        End Get
        Set
            ReportPropertyChanging("EntryUserID")
            ' Nullable Integer that a caller sets. This class gives it no default.
            _EntryUserID = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("EntryUserID")
        End Set
    End Property
    Private _EntryUserID As Nullable(Of Integer)

    ''' <summary>
    ''' There are no comments for Property EntryDate in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property EntryDate As Nullable(Of Date)
        Get
            Return _EntryDate
        End Get
        Set
            ReportPropertyChanging("EntryDate")
            ' Not stamped automatically. A new provider from CreateProvider has Nothing here until
            ' a caller assigns it.
            _EntryDate = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("EntryDate")
        End Set
    End Property
    Private _EntryDate As Nullable(Of Date)

    ''' <summary>
    ''' There are no comments for Property DirectDepositAccountTypeID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property DirectDepositAccountTypeID As Nullable(Of Integer)
        Get
            Return _DirectDepositAccountTypeID
        End Get
        Set
            ReportPropertyChanging("DirectDepositAccountTypeID")
            ' Nullable Integer with no navigation property exposed for it in this class.
            _DirectDepositAccountTypeID = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("DirectDepositAccountTypeID")
        End Set
    End Property
    Private _DirectDepositAccountTypeID As Nullable(Of Integer)

    ''' <summary>
    ''' There are no comments for Property RemittanceDeliveryTypeID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property RemittanceDeliveryTypeID As Nullable(Of Byte)
        Get
            Return _RemittanceDeliveryTypeID
        End Get
        Set
            ReportPropertyChanging("RemittanceDeliveryTypeID")
            ' A nullable Byte rather than an Integer. The RemittanceDeliveryType reference below
            ' is reached through the relationship manager and is not written by this setter.
            _RemittanceDeliveryTypeID = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("RemittanceDeliveryTypeID")
        End Set
    End Property
    Private _RemittanceDeliveryTypeID As Nullable(Of Byte)

    ''' <summary>
    ''' There are no comments for Property LimitPrograms in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=false)>  _
    <DataMemberAttribute()> _
    Public Property LimitPrograms As Byte
        Get
            Return _LimitPrograms
        End Get
        Set
            ReportPropertyChanging("LimitPrograms")
            ' Required Byte supplied by CreateProvider, ranging from 0 to 255, and 0 on a bare new
            ' object.
            _LimitPrograms = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("LimitPrograms")
        End Set
    End Property
    Private _LimitPrograms As Byte

    ''' <summary>
    ''' There are no comments for Property ProviderTypeID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property ProviderTypeID As Nullable(Of Integer)
        Get
            Return _ProviderTypeID
        End Get
        Set
            ReportPropertyChanging("ProviderTypeID")
            ' Writes only _ProviderTypeID. The ProviderType reference below goes through the
            ' relationship manager and is not updated here.
            _ProviderTypeID = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("ProviderTypeID")
        End Set
    End Property
    Private _ProviderTypeID As Nullable(Of Integer)

    ''' <summary>
    ''' There are no comments for Property RMRDescriptionID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=false)>  _
    <DataMemberAttribute()> _
    Public Property RMRDescriptionID As Integer
        Get
            Return _RMRDescriptionID
        End Get
        Set
            ' Non-nullable, yet not a CreateProvider parameter. A new provider keeps the initial
            ' value of its field unless a caller changes it.
            ReportPropertyChanging("RMRDescriptionID")
            _RMRDescriptionID = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("RMRDescriptionID")
        End Set
    End Property
    ''' <summary>
    ''' The only backing field given a starting value. It is what a freshly created provider carries
    ''' into its first save unless it is reassigned.
    ''' </summary>
    Private _RMRDescriptionID As Integer = 1

    ''' <summary>
    ''' There are no comments for Property NativeLanguageID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property NativeLanguageID As Nullable(Of Integer)
        Get
            Return _NativeLanguageID
        End Get
        Set
            ReportPropertyChanging("NativeLanguageID")
            ' Writes only the field. The NativeLanguage navigation property below is a separate
            ' path and is not touched here.
            _NativeLanguageID = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("NativeLanguageID")
        End Set
    End Property
    Private _NativeLanguageID As Nullable(Of Integer)

    ''' <summary>
    ''' There are no comments for Property SpecialistID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property SpecialistID As Nullable(Of Integer)
        Get
            Return _SpecialistID
        End Get
        Set
            ReportPropertyChanging("SpecialistID")
            ' Feeds nothing else in this class. The Specialist reference below is read and written
            ' through the relationship manager instead.
            _SpecialistID = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SpecialistID")
        End Set
    End Property
    Private _SpecialistID As Nullable(Of Integer)

    ''' <summary>
    ''' There are no comments for Property ClassificationID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property ClassificationID As Nullable(Of Integer)
        Get
            Return _ClassificationID
        End Get
        Set
            ReportPropertyChanging("ClassificationID")
            ' Sets only _ClassificationID. The Classification navigation property uses its own
            ' association.
            _ClassificationID = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("ClassificationID")
        End Set
    End Property
    Private _ClassificationID As Nullable(Of Integer)

    ''' <summary>
    ''' There are no comments for Property TrustlineSpecialistID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property TrustlineSpecialistID As Nullable(Of Integer)
        Get
            Return _TrustlineSpecialistID
        End Get
        Set
            ReportPropertyChanging("TrustlineSpecialistID")
            ' Kept apart from SpecialistID. The two hold different values for the two separate
            ' Specialist associations below.
            _TrustlineSpecialistID = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("TrustlineSpecialistID")
        End Set
    End Property
    Private _TrustlineSpecialistID As Nullable(Of Integer)

    ''' <summary>
    ''' There are no comments for Property CountyID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property CountyID As Nullable(Of Integer)
        Get
            Return _CountyID
        End Get
        Set
            ReportPropertyChanging("CountyID")
            ' Nullable Integer with no change guard, so repeated assignments each report a change.
            _CountyID = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("CountyID")
        End Set
    End Property
    Private _CountyID As Nullable(Of Integer)

    ''' <summary>
    ''' There are no comments for Property QRISParticipationStatusID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property QRISParticipationStatusID As Nullable(Of Integer)
        Get
            Return _QRISParticipationStatusID
        End Get
        Set
            ReportPropertyChanging("QRISParticipationStatusID")
            ' Sets only the field. The QRISParticipationStatus reference below is reached through
            ' its own association.
            _QRISParticipationStatusID = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("QRISParticipationStatusID")
        End Set
    End Property
    Private _QRISParticipationStatusID As Nullable(Of Integer)

    ''' <summary>
    ''' There are no comments for Property AccreditationStatusID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property AccreditationStatusID As Nullable(Of Integer)
        Get
            Return _AccreditationStatusID
        End Get
        Set
            ReportPropertyChanging("AccreditationStatusID")
            ' Independent of the AccreditationStatus reference, which this setter neither reads
            ' nor updates.
            _AccreditationStatusID = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("AccreditationStatusID")
        End Set
    End Property
    Private _AccreditationStatusID As Nullable(Of Integer)

    ''' <summary>
    ''' There are no comments for Property Paperless in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=false)>  _
    <DataMemberAttribute()> _
    Public Property Paperless As Boolean
        Get
            Return _Paperless
        End Get
        Set
            ReportPropertyChanging("Paperless")
            ' Required Boolean set through CreateProvider, and False until then.
            _Paperless = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("Paperless")
        End Set
    End Property
    Private _Paperless As Boolean

    ''' <summary>
    ''' There are no comments for Property AttendanceLogin in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property AttendanceLogin As String
        Get
            Return _AttendanceLogin
        End Get
        Set
            ReportPropertyChanging("AttendanceLogin")
            ' Nullable text, stored exactly as given and not compared with any other provider's
            ' value here.
            _AttendanceLogin = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("AttendanceLogin")
        End Set
    End Property
    Private _AttendanceLogin As String

    ''' <summary>
    ''' There are no comments for Property InitialSave in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=false)>  _
    <DataMemberAttribute()> _
    Public Property InitialSave As Boolean
        Get
            Return _InitialSave
        End Get
        Set
            ReportPropertyChanging("InitialSave")
            ' Required flag passed into CreateProvider. This class never flips it on its own.
            _InitialSave = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("InitialSave")
        End Set
    End Property
    Private _InitialSave As Boolean

    ''' <summary>
    ''' There are no comments for Property ReceiveTextMessages in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property ReceiveTextMessages As Nullable(Of Boolean)
        Get
            Return _ReceiveTextMessages
        End Get
        Set
            ReportPropertyChanging("ReceiveTextMessages")
            ' Three-state flag, set independently of AddSMS and CellPhone.
            _ReceiveTextMessages = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("ReceiveTextMessages")
        End Set
    End Property
    Private _ReceiveTextMessages As Nullable(Of Boolean)

    ''' <summary>
    ''' There are no comments for Property AddressCode in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property AddressCode As String
        Get
            Return _AddressCode
        End Get
        Set
            ReportPropertyChanging("AddressCode")
            ' Nullable text with no link to the address fields inside this class.
            _AddressCode = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("AddressCode")
        End Set
    End Property
    Private _AddressCode As String

    ''' <summary>
    ''' There are no comments for Property AddSMS in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property AddSMS As Nullable(Of Boolean)
        Get
            Return _AddSMS
        End Get
        Set
            ReportPropertyChanging("AddSMS")
            ' Nullable flag with no effect on ReceiveTextMessages.
            _AddSMS = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("AddSMS")
        End Set
    End Property
    Private _AddSMS As Nullable(Of Boolean)

    ''' <summary>
    ''' There are no comments for Property PaymentTechnician in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property PaymentTechnician As Nullable(Of Integer)
        Get
            Return _PaymentTechnician
        End Get
        Set
            ReportPropertyChanging("PaymentTechnician")
            ' A nullable Integer with no navigation property exposed for it in this class.
            _PaymentTechnician = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("PaymentTechnician")
        End Set
    End Property
    Private _PaymentTechnician As Nullable(Of Integer)

    ''' <summary>
    ''' There are no comments for Property MailFIPSCountyID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property MailFIPSCountyID As Nullable(Of Integer)
        Get
            Return _MailFIPSCountyID
        End Get
        Set
            ReportPropertyChanging("MailFIPSCountyID")
            ' Separate from CountyID. Setting one leaves the other as it was.
            _MailFIPSCountyID = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("MailFIPSCountyID")
        End Set
    End Property
    Private _MailFIPSCountyID As Nullable(Of Integer)

    ''' <summary>
    ''' There are no comments for Property FRPMSite in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property FRPMSite As Nullable(Of Boolean)
        Get
            Return _FRPMSite
        End Get
        Set
            ReportPropertyChanging("FRPMSite")
            ' Nullable three-state flag, where Nothing means unset rather than False.
            _FRPMSite = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("FRPMSite")
        End Set
    End Property
    Private _FRPMSite As Nullable(Of Boolean)

    ''' <summary>
    ''' There are no comments for Property SubsidyStartDate in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property SubsidyStartDate As Nullable(Of Date)
        Get
            Return _SubsidyStartDate
        End Get
        Set
            ReportPropertyChanging("SubsidyStartDate")
            ' Nullable Date that is not compared with SubsidyStopDate.
            _SubsidyStartDate = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SubsidyStartDate")
        End Set
    End Property
    Private _SubsidyStartDate As Nullable(Of Date)

    ''' <summary>
    ''' There are no comments for Property SubsidyStopDate in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property SubsidyStopDate As Nullable(Of Date)
        Get
            Return _SubsidyStopDate
        End Get
        Set
            ReportPropertyChanging("SubsidyStopDate")
            ' Stored as given, even if it is earlier than SubsidyStartDate.
            _SubsidyStopDate = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SubsidyStopDate")
        End Set
    End Property
    Private _SubsidyStopDate As Nullable(Of Date)

    ''' <summary>
    ''' There are no comments for Property SundayHoursFrom in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property SundayHoursFrom As Nullable(Of Date)
        Get
            Return _SundayHoursFrom
        End Get
        Set
            ReportPropertyChanging("SundayHoursFrom")
            ' Like HoursFrom, this holds a full Date, so both the date and time parts the caller
            ' supplies are kept.
            _SundayHoursFrom = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SundayHoursFrom")
        End Set
    End Property
    Private _SundayHoursFrom As Nullable(Of Date)

    ''' <summary>
    ''' There are no comments for Property SundayHoursTo in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property SundayHoursTo As Nullable(Of Date)
        Get
            Return _SundayHoursTo
        End Get
        Set
            ReportPropertyChanging("SundayHoursTo")
            ' No ordering check against SundayHoursFrom is made here.
            _SundayHoursTo = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SundayHoursTo")
        End Set
    End Property
    Private _SundayHoursTo As Nullable(Of Date)

    ''' <summary>
    ''' There are no comments for Property MondayHoursFrom in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property MondayHoursFrom As Nullable(Of Date)
        Get
            Return _MondayHoursFrom
        End Get
        Set
            ReportPropertyChanging("MondayHoursFrom")
            ' Per-day time that is independent of HoursMonday and the shared HoursFrom.
            _MondayHoursFrom = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("MondayHoursFrom")
        End Set
    End Property
    Private _MondayHoursFrom As Nullable(Of Date)

    ''' <summary>
    ''' There are no comments for Property MondayHoursTo in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property MondayHoursTo As Nullable(Of Date)
        Get
            Return _MondayHoursTo
        End Get
        Set
            ReportPropertyChanging("MondayHoursTo")
            ' Nullable Date that is not compared with MondayHoursFrom.
            _MondayHoursTo = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("MondayHoursTo")
        End Set
    End Property
    Private _MondayHoursTo As Nullable(Of Date)

    ''' <summary>
    ''' There are no comments for Property TuesdayHoursFrom in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property TuesdayHoursFrom As Nullable(Of Date)
        Get
            Return _TuesdayHoursFrom
        End Get
        Set
            ReportPropertyChanging("TuesdayHoursFrom")
            ' Each day has its own pair of columns, and changing this one reports only
            ' TuesdayHoursFrom.
            _TuesdayHoursFrom = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("TuesdayHoursFrom")
        End Set
    End Property
    Private _TuesdayHoursFrom As Nullable(Of Date)

    ''' <summary>
    ''' There are no comments for Property TuesdayHoursTo in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property TuesdayHoursTo As Nullable(Of Date)
        Get
            Return _TuesdayHoursTo
        End Get
        Set
            ReportPropertyChanging("TuesdayHoursTo")
            ' Accepted as given, with no check against TuesdayHoursFrom.
            _TuesdayHoursTo = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("TuesdayHoursTo")
        End Set
    End Property
    Private _TuesdayHoursTo As Nullable(Of Date)

    ''' <summary>
    ''' There are no comments for Property WednesdayHoursFrom in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property WednesdayHoursFrom As Nullable(Of Date)
        Get
            Return _WednesdayHoursFrom
        End Get
        Set
            ReportPropertyChanging("WednesdayHoursFrom")
            ' Nullable Date, where Nothing leaves the day's opening time unset.
            _WednesdayHoursFrom = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("WednesdayHoursFrom")
        End Set
    End Property
    Private _WednesdayHoursFrom As Nullable(Of Date)

    ''' <summary>
    ''' There are no comments for Property WednesdayHoursTo in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property WednesdayHoursTo As Nullable(Of Date)
        Get
            Return _WednesdayHoursTo
        End Get
        Set
            ReportPropertyChanging("WednesdayHoursTo")
            ' Not compared with WednesdayHoursFrom.
            _WednesdayHoursTo = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("WednesdayHoursTo")
        End Set
    End Property
    Private _WednesdayHoursTo As Nullable(Of Date)

    ''' <summary>
    ''' There are no comments for Property ThursdayHoursFrom in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property ThursdayHoursFrom As Nullable(Of Date)
        Get
            Return _ThursdayHoursFrom
        End Get
        Set
            ReportPropertyChanging("ThursdayHoursFrom")
            ' Independent of HoursThursday; setting a time does not mark the day as open.
            _ThursdayHoursFrom = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("ThursdayHoursFrom")
        End Set
    End Property
    Private _ThursdayHoursFrom As Nullable(Of Date)

    ''' <summary>
    ''' There are no comments for Property ThursdayHoursTo in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property ThursdayHoursTo As Nullable(Of Date)
        Get
            Return _ThursdayHoursTo
        End Get
        Set
            ReportPropertyChanging("ThursdayHoursTo")
            ' Stored as given, whatever its relation to ThursdayHoursFrom.
            _ThursdayHoursTo = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("ThursdayHoursTo")
        End Set
    End Property
    Private _ThursdayHoursTo As Nullable(Of Date)

    ''' <summary>
    ''' There are no comments for Property FridayHoursFrom in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property FridayHoursFrom As Nullable(Of Date)
        Get
            Return _FridayHoursFrom
        End Get
        Set
            ReportPropertyChanging("FridayHoursFrom")
            ' Nullable Date that keeps the full value the caller passes.
            _FridayHoursFrom = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("FridayHoursFrom")
        End Set
    End Property
    Private _FridayHoursFrom As Nullable(Of Date)

    ''' <summary>
    ''' There are no comments for Property FridayHoursTo in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property FridayHoursTo As Nullable(Of Date)
        Get
            Return _FridayHoursTo
        End Get
        Set
            ReportPropertyChanging("FridayHoursTo")
            ' No ordering rule is applied against FridayHoursFrom.
            _FridayHoursTo = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("FridayHoursTo")
        End Set
    End Property
    Private _FridayHoursTo As Nullable(Of Date)

    ''' <summary>
    ''' There are no comments for Property SaturdayHoursFrom in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property SaturdayHoursFrom As Nullable(Of Date)
        Get
            Return _SaturdayHoursFrom
        End Get
        Set
            ReportPropertyChanging("SaturdayHoursFrom")
            ' Separate from HoursSaturday, so the flag and the times can disagree.
            _SaturdayHoursFrom = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SaturdayHoursFrom")
        End Set
    End Property
    Private _SaturdayHoursFrom As Nullable(Of Date)

    ''' <summary>
    ''' There are no comments for Property SaturdayHoursTo in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property SaturdayHoursTo As Nullable(Of Date)
        Get
            Return _SaturdayHoursTo
        End Get
        Set
            ReportPropertyChanging("SaturdayHoursTo")
            ' Stored as given, with no check against SaturdayHoursFrom.
            _SaturdayHoursTo = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("SaturdayHoursTo")
        End Set
    End Property
    Private _SaturdayHoursTo As Nullable(Of Date)

    ''' <summary>
    ''' There are no comments for Property AlternativeProviderID in the schema.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=true)>  _
    <DataMemberAttribute()> _
    Public Property AlternativeProviderID As String
        Get
            Return _AlternativeProviderID
        End Get
        Set
            ReportPropertyChanging("AlternativeProviderID")
            ' Nullable text outside the key. It does not replace ID for identity or lookups inside
            ' this class.
            _AlternativeProviderID = StructuralObject.SetValidValue(Value, True)
            ReportPropertyChanged("AlternativeProviderID")
        End Set
    End Property
    Private _AlternativeProviderID As String

    #End Region

    #Region "Navigation Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProvider_tlkpNativeLanguage", "NativeLanguage")>  _
    Public Property NativeLanguage As NativeLanguage
        Get
            ' Reads Value from the EntityReference for this association. The related row is
            ' fetched on demand only if the owning context has lazy loading enabled; otherwise
            ' Value stays Nothing until a Load or Include brings it in.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NativeLanguage)("CAREData.FK_tblProvider_tlkpNativeLanguage", "NativeLanguage").Value
        End Get
        Set
            ' Assigning Value changes the link through the relationship manager, and assigning
            ' Nothing removes it. This setter does not write _NativeLanguageID.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NativeLanguage)("CAREData.FK_tblProvider_tlkpNativeLanguage", "NativeLanguage").Value = value
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property NativeLanguageReference As EntityReference(Of NativeLanguage)
        Get
            ' Exposes the EntityReference itself, so callers can call Load, test IsLoaded or read
            ' its EntityKey without fetching the related entity.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NativeLanguage)("CAREData.FK_tblProvider_tlkpNativeLanguage", "NativeLanguage")
        End Get
        Set
            ' A Nothing value is ignored silently, so this setter can never clear the reference.
            ' Any other value is wired in as this end of the association, as deserialization does
            ' when rebuilding the graph.
            If ((Not (value) Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of NativeLanguage)("CAREData.FK_tblProvider_tlkpNativeLanguage", "NativeLanguage", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProvider_tsysFIPSCounty", "County")>  _
    Public Property County As County
        Get
            ' The association and role strings come from the model, not from the CLR names.
            ' Renaming this property leaves the lookup intact, but changing these literals breaks
            ' it at runtime.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of County)("CAREData.FK_tblProvider_tsysFIPSCounty", "County").Value
        End Get
        Set
            ' Goes through the relationship manager rather than a field, so an attached provider's
            ' change is tracked as a relationship change on save.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of County)("CAREData.FK_tblProvider_tsysFIPSCounty", "County").Value = value
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property CountyReference As EntityReference(Of County)
        Get
            ' Browsable(false) hides this reference from property grids and design-time binding
            ' lists, while DataMemberAttribute still carries it in DataContract serialization.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of County)("CAREData.FK_tblProvider_tsysFIPSCounty", "County")
        End Get
        Set
            ' Nothing is ignored, as with every reference setter here. A non-null value replaces
            ' how this end of the association is initialized.
            If ((Not (value) Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of County)("CAREData.FK_tblProvider_tsysFIPSCounty", "County", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblSchedule_tblProvider", "Schedule")>  _
    Public Property Schedules() As EntityCollection(Of Schedule)
        Get
            ' Returns the live EntityCollection for this association. Adding or removing items
            ' through it changes the relationship itself rather than a copy.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Schedule)("CAREData.FK_tblSchedule_tblProvider", "Schedule")
        End Get
        Set
            ' Nothing is ignored. Otherwise the given collection becomes this end of the
            ' association, which is how a deserialized provider gets its schedules back.
            If ((Not (value) Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Schedule)("CAREData.FK_tblSchedule_tblProvider", "Schedule", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblTimeSheetResult_tblProvider", "tblTimeSheetResult")>  _
    Public Property ProviderPaymentEntries() As EntityCollection(Of ProviderPaymentEntry)
        Get
            ' The CLR name differs from the model here: the role is named tblTimeSheetResult. Only
            ' the two string literals decide which association is read.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderPaymentEntry)("CAREData.FK_tblTimeSheetResult_tblProvider", "tblTimeSheetResult")
        End Get
        Set
            ' Skips Nothing. A non-null collection is initialized as this provider's end of the
            ' association.
            If ((Not (value) Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderPaymentEntry)("CAREData.FK_tblTimeSheetResult_tblProvider", "tblTimeSheetResult", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProvider_tlkpProviderType", "tlkpProviderType")>  _
    Public Property ProviderType As ProviderType
        Get
            ' Returns the related ProviderType through the relationship manager. Unless it has
            ' been loaded or lazy loading fetches it, the result is Nothing.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProviderType)("CAREData.FK_tblProvider_tlkpProviderType", "tlkpProviderType").Value
        End Get
        Set
            ' Changes the link, not _ProviderTypeID, so code that reads the scalar right after
            ' this assignment goes through a different path.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProviderType)("CAREData.FK_tblProvider_tlkpProviderType", "tlkpProviderType").Value = value
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ProviderTypeReference As EntityReference(Of ProviderType)
        Get
            ' Use this to check IsLoaded or call Load when lazy loading is off, before reading
            ' ProviderType.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProviderType)("CAREData.FK_tblProvider_tlkpProviderType", "tlkpProviderType")
        End Get
        Set
            ' Ignores Nothing, so it cannot be used to remove the reference. Assign ProviderType =
            ' Nothing for that.
            If ((Not (value) Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ProviderType)("CAREData.FK_tblProvider_tlkpProviderType", "tlkpProviderType", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProvider_tlkpSpecialist", "tlkpSpecialist")>  _
    Public Property Specialist As Specialist
        Get
            ' Shares its role name with TrustlineSpecialist. Only the relationship name keeps the
            ' two associations apart.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Specialist)("CAREData.FK_tblProvider_tlkpSpecialist", "tlkpSpecialist").Value
        End Get
        Set
            ' Writes through the FK_tblProvider_tlkpSpecialist association only.
            ' TrustlineSpecialist is not affected.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Specialist)("CAREData.FK_tblProvider_tlkpSpecialist", "tlkpSpecialist").Value = value
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property SpecialistReference As EntityReference(Of Specialist)
        Get
            ' Returns the EntityReference for this specialist link alone, so Load here never
            ' fetches the Trustline specialist.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Specialist)("CAREData.FK_tblProvider_tlkpSpecialist", "tlkpSpecialist")
        End Get
        Set
            ' Nothing is skipped, and any other reference is wired in for this association.
            If ((Not (value) Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Specialist)("CAREData.FK_tblProvider_tlkpSpecialist", "tlkpSpecialist", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProvider_tlkpSpecialist_Trustline", "tlkpSpecialist")>  _
    Public Property TrustlineSpecialist As Specialist
        Get
            ' Same target type and role name as Specialist, but a separate association. Swapping
            ' the relationship strings would silently read the other specialist.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Specialist)("CAREData.FK_tblProvider_tlkpSpecialist_Trustline", "tlkpSpecialist").Value
        End Get
        Set
            ' Changes only the Trustline association's link, and does not write
            ' _TrustlineSpecialistID.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Specialist)("CAREData.FK_tblProvider_tlkpSpecialist_Trustline", "tlkpSpecialist").Value = value
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property TrustlineSpecialistReference As EntityReference(Of Specialist)
        Get
            ' Separate EntityReference from SpecialistReference. Each has its own IsLoaded state.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Specialist)("CAREData.FK_tblProvider_tlkpSpecialist_Trustline", "tlkpSpecialist")
        End Get
        Set
            ' Ignores Nothing, like every Reference setter in this class.
            If ((Not (value) Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Specialist)("CAREData.FK_tblProvider_tlkpSpecialist_Trustline", "tlkpSpecialist", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProviderCompliance_tblProvider", "tblProviderCompliance")>  _
    Public Property ProviderCompliances() As EntityCollection(Of ProviderCompliance)
        Get
            ' Live collection for this association. Counting it includes only the items already
            ' loaded or added, not every row the database may hold.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderCompliance)("CAREData.FK_tblProviderCompliance_tblProvider", "tblProviderCompliance")
        End Get
        Set
            ' Nothing is ignored. A given collection is initialized as this end, replacing nothing
            ' that is already loaded.
            If ((Not (value) Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderCompliance)("CAREData.FK_tblProviderCompliance_tblProvider", "tblProviderCompliance", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProviderDocument_tblProvider", "tblProviderDocument")>  _
    Public Property ProviderDocuments() As EntityCollection(Of ProviderDocument)
        Get
            ' XmlIgnore and SoapIgnore keep the XML and SOAP serializers off this collection,
            ' while DataMemberAttribute keeps it in DataContract output.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderDocument)("CAREData.FK_tblProviderDocument_tblProvider", "tblProviderDocument")
        End Get
        Set
            ' Skips Nothing, and wires any other collection in as this provider's documents.
            If ((Not (value) Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderDocument)("CAREData.FK_tblProviderDocument_tblProvider", "tblProviderDocument", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProviderGAIN_tblProvider", "tblProviderGAIN")>  _
    Public Property ProviderGAINs() As EntityCollection(Of ProviderGAIN)
        Get
            ' Removing an item through this collection breaks the link to this provider; whether
            ' the dependent row may exist without it is decided by the model at save time.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderGAIN)("CAREData.FK_tblProviderGAIN_tblProvider", "tblProviderGAIN")
        End Get
        Set
            ' Nothing is ignored, and a non-null collection is initialized for this association.
            If ((Not (value) Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderGAIN)("CAREData.FK_tblProviderGAIN_tblProvider", "tblProviderGAIN", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProviderGarnishment_tblProvider", "tblProviderGarnishment")>  _
    Public Property ProviderGarnishments() As EntityCollection(Of ProviderGarnishment)
        Get
            ' One of two garnishment associations. This one uses
            ' FK_tblProviderGarnishment_tblProvider, and ProviderGarnishments_Vended further down
            ' uses the other.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderGarnishment)("CAREData.FK_tblProviderGarnishment_tblProvider", "tblProviderGarnishment")
        End Get
        Set
            ' Ignores Nothing and otherwise initializes this end of the first garnishment
            ' association.
            If ((Not (value) Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderGarnishment)("CAREData.FK_tblProviderGarnishment_tblProvider", "tblProviderGarnishment", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyFeeResult_tblProvider", "tblFamilyFeeResult")>  _
    Public Property FamilyFeeEntries() As EntityCollection(Of FamilyFeeEntry)
        Get
            ' The model role name is tblFamilyFeeResult even though items are typed as
            ' FamilyFeeEntry. The string literal, not the type name, selects the association.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeEntry)("CAREData.FK_tblFamilyFeeResult_tblProvider", "tblFamilyFeeResult")
        End Get
        Set
            ' Nothing is skipped, and any other collection is wired in.
            If ((Not (value) Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeEntry)("CAREData.FK_tblFamilyFeeResult_tblProvider", "tblFamilyFeeResult", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProviderPaymentQueue_tblProvider", "tblProviderPaymentQueue")>  _
    Public Property ProviderPaymentQueues() As EntityCollection(Of ProviderPaymentQueueItem)
        Get
            ' Enumerating this for many providers can issue one query per provider when lazy
            ' loading is on, unless the items were loaded with Include up front.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderPaymentQueueItem)("CAREData.FK_tblProviderPaymentQueue_tblProvider", "tblProviderPaymentQueue")
        End Get
        Set
            ' Skips Nothing and otherwise initializes the payment queue end.
            If ((Not (value) Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderPaymentQueueItem)("CAREData.FK_tblProviderPaymentQueue_tblProvider", "tblProviderPaymentQueue", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAttendance_tblProvider", "tblAttendance")>  _
    Public Property AttendanceEntries() As EntityCollection(Of AttendanceEntry)
        Get
            ' The role string is tblAttendance while the items are AttendanceEntry objects. Both
            ' the literals must stay exactly as the model spells them.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of AttendanceEntry)("CAREData.FK_tblAttendance_tblProvider", "tblAttendance")
        End Get
        Set
            ' Ignores Nothing, and otherwise initializes this provider's attendance collection.
            If ((Not (value) Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of AttendanceEntry)("CAREData.FK_tblAttendance_tblProvider", "tblAttendance", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkProviderStatus_tblProvider", "tlnkProviderStatus")>  _
    Public Property ProviderStatusEntries() As EntityCollection(Of ProviderStatusEntry)
        Get
            ' Live collection. Adding an entry attached to another context fails, because an
            ' association cannot span two contexts.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderStatusEntry)("CAREData.FK_tlnkProviderStatus_tblProvider", "tlnkProviderStatus")
        End Get
        Set
            ' Nothing is ignored, and a non-null collection is wired in as this end.
            If ((Not (value) Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderStatusEntry)("CAREData.FK_tlnkProviderStatus_tblProvider", "tlnkProviderStatus", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblClassroom_tblProvider", "Classroom")>  _
    Public Property Classrooms() As EntityCollection(Of Classroom)
        Get
            ' Returned from the relationship manager each time rather than from a field, so there
            ' is no collection for this class to reset.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Classroom)("CAREData.FK_tblClassroom_tblProvider", "Classroom")
        End Get
        Set
            ' Skips Nothing, and otherwise initializes the classroom collection.
            If ((Not (value) Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Classroom)("CAREData.FK_tblClassroom_tblProvider", "Classroom", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProvider_tlkpProviderClassification", "tlkpProviderClassification")>  _
    Public Property Classification As ProviderClassification
        Get
            ' The ProviderClassification entity for this link. It is Nothing until loaded, unless
            ' lazy loading fetches it.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProviderClassification)("CAREData.FK_tblProvider_tlkpProviderClassification", "tlkpProviderClassification").Value
        End Get
        Set
            ' Writes the relationship, not _ClassificationID.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProviderClassification)("CAREData.FK_tblProvider_tlkpProviderClassification", "tlkpProviderClassification").Value = value
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ClassificationReference As EntityReference(Of ProviderClassification)
        Get
            ' Gives access to Load and IsLoaded for the classification link without reading its
            ' Value.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProviderClassification)("CAREData.FK_tblProvider_tlkpProviderClassification", "tlkpProviderClassification")
        End Get
        Set
            ' Nothing is skipped, so this setter never clears the link.
            If ((Not (value) Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ProviderClassification)("CAREData.FK_tblProvider_tlkpProviderClassification", "tlkpProviderClassification", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProvider_tlkpRMRDescription", "tlkpRMRDescription")>  _
    Public Property RMRDescription As RMRDescription
        Get
            ' Reached through the relationship manager. Its presence does not depend on
            ' RMRDescriptionID's starting value of 1 unless the model ties the two.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RMRDescription)("CAREData.FK_tblProvider_tlkpRMRDescription", "tlkpRMRDescription").Value
        End Get
        Set
            ' Setting this does not update _RMRDescriptionID inside this class; the two go through
            ' separate paths.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RMRDescription)("CAREData.FK_tblProvider_tlkpRMRDescription", "tlkpRMRDescription").Value = value
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property RMRDescriptionReference As EntityReference(Of RMRDescription)
        Get
            ' Exposes the EntityReference for the RMRDescription link, for explicit loading.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RMRDescription)("CAREData.FK_tblProvider_tlkpRMRDescription", "tlkpRMRDescription")
        End Get
        Set
            ' Ignores Nothing, and otherwise initializes this reference.
            If ((Not (value) Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of RMRDescription)("CAREData.FK_tblProvider_tlkpRMRDescription", "tlkpRMRDescription", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOAChildProvider_tblProvider", "tlnkFamilyNOAChildProvider")>  _
    Public Property tlnkFamilyNOAChildProviders() As EntityCollection(Of tlnkFamilyNOAChildProvider)
        Get
            ' Model names are used verbatim here, including the tlnk prefix kept in the CLR
            ' property name.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of tlnkFamilyNOAChildProvider)("CAREData.FK_tlnkFamilyNOAChildProvider_tblProvider", "tlnkFamilyNOAChildProvider")
        End Get
        Set
            ' Nothing is skipped, and any other collection is wired in.
            If ((Not (value) Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of tlnkFamilyNOAChildProvider)("CAREData.FK_tlnkFamilyNOAChildProvider_tblProvider", "tlnkFamilyNOAChildProvider", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkProviderNonOperationalDays_tblProvider", "tlnkProviderNonOperationalDay")>  _
    Public Property ProviderNonOperationalDays() As EntityCollection(Of ProviderNonOperationalDay)
        Get
            ' The relationship name uses the plural NonOperationalDays while the role is singular.
            ' Both must match the model character for character.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderNonOperationalDay)("CAREData.FK_tlnkProviderNonOperationalDays_tblProvider", "tlnkProviderNonOperationalDay")
        End Get
        Set
            ' Skips Nothing and otherwise initializes this end.
            If ((Not (value) Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderNonOperationalDay)("CAREData.FK_tlnkProviderNonOperationalDays_tblProvider", "tlnkProviderNonOperationalDay", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblARLedger_tblProvider", "tblARLedger")>  _
    Public Property FamilyFeeHistoryItems() As EntityCollection(Of FamilyFeeHistoryItem)
        Get
            ' The association literal names tblARLedger, while the items are FamilyFeeHistoryItem
            ' objects; only the literal drives the lookup.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeHistoryItem)("CAREData.FK_tblARLedger_tblProvider", "tblARLedger")
        End Get
        Set
            ' Ignores Nothing, and otherwise initializes the collection.
            If ((Not (value) Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeHistoryItem)("CAREData.FK_tblARLedger_tblProvider", "tblARLedger", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAuditLog_tblProvider", "tblAuditLog")>  _
    Public Property AuditLogEntries() As EntityCollection(Of AuditLogEntry)
        Get
            ' Live collection. Items added here join the relationship and are saved along with the
            ' context.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of AuditLogEntry)("CAREData.FK_tblAuditLog_tblProvider", "tblAuditLog")
        End Get
        Set
            ' Nothing is skipped.
            If ((Not (value) Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of AuditLogEntry)("CAREData.FK_tblAuditLog_tblProvider", "tblAuditLog", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAPLedger_tblProvider", "tblAPLedger")>  _
    Public Property ProviderPaymentHistoryItems() As EntityCollection(Of ProviderPaymentHistoryItem)
        Get
            ' The association literal names tblAPLedger, while the items are
            ' ProviderPaymentHistoryItem objects. Keep the literal unchanged when renaming the
            ' property.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderPaymentHistoryItem)("CAREData.FK_tblAPLedger_tblProvider", "tblAPLedger")
        End Get
        Set
            ' Ignores Nothing, and otherwise wires the collection in.
            If ((Not (value) Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderPaymentHistoryItem)("CAREData.FK_tblAPLedger_tblProvider", "tblAPLedger", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyFeeQueue_tblProvider", "tblFamilyFeeQueue")>  _
    Public Property FamilyFeeQueueItems() As EntityCollection(Of FamilyFeeQueueItem)
        Get
            ' Separate from ProviderPaymentQueues, since each uses its own association and returns
            ' its own collection.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeQueueItem)("CAREData.FK_tblFamilyFeeQueue_tblProvider", "tblFamilyFeeQueue")
        End Get
        Set
            ' Nothing is skipped.
            If ((Not (value) Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeQueueItem)("CAREData.FK_tblFamilyFeeQueue_tblProvider", "tblFamilyFeeQueue", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkProviderLog_tblProvider", "tlnkProviderLog")>  _
    Public Property tlnkProviderLogs() As EntityCollection(Of ProviderLog)
        Get
            ' The CLR name keeps the tlnk prefix, but the item type is ProviderLog. Only the
            ' literals choose the association.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderLog)("CAREData.FK_tlnkProviderLog_tblProvider", "tlnkProviderLog")
        End Get
        Set
            ' Ignores Nothing, and otherwise initializes this end.
            If ((Not (value) Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderLog)("CAREData.FK_tlnkProviderLog_tblProvider", "tlnkProviderLog", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblTimeSheet_tblProvider", "tblTimeSheet")>  _
    Public Property AttendanceSheets() As EntityCollection(Of AttendanceSheet)
        Get
            ' The association literal names tblTimeSheet, while the items are AttendanceSheet
            ' objects.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of AttendanceSheet)("CAREData.FK_tblTimeSheet_tblProvider", "tblTimeSheet")
        End Get
        Set
            ' Skips Nothing and otherwise initializes the collection.
            If ((Not (value) Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of AttendanceSheet)("CAREData.FK_tblTimeSheet_tblProvider", "tblTimeSheet", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpAccountCode_tblProvider", "tlkpAccountCode")>  _
    Public Property AccountCodes() As EntityCollection(Of AccountCode)
        Get
            ' Unlike most collections here, the association runs from a lookup-named table to this
            ' provider. It is still read as a collection on this side.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of AccountCode)("CAREData.FK_tlkpAccountCode_tblProvider", "tlkpAccountCode")
        End Get
        Set
            ' Nothing is ignored.
            If ((Not (value) Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of AccountCode)("CAREData.FK_tlkpAccountCode_tblProvider", "tlkpAccountCode", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProvider_tblRateBook", "tblRateBook")>  _
    Public Property RateBook As RateBook
        Get
            ' Single RateBook over FK_tblProvider_tblRateBook. This is a different association
            ' from the RateBooks collection below, even though both reach the same type.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateBook)("CAREData.FK_tblProvider_tblRateBook", "tblRateBook").Value
        End Get
        Set
            ' Changes only this reference. The RateBooks collection and _RateBookID are left as
            ' they were.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateBook)("CAREData.FK_tblProvider_tblRateBook", "tblRateBook").Value = value
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property RateBookReference As EntityReference(Of RateBook)
        Get
            ' The EntityReference for the single rate book link, with its own IsLoaded state.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateBook)("CAREData.FK_tblProvider_tblRateBook", "tblRateBook")
        End Get
        Set
            ' Ignores Nothing, so the rate book link cannot be cleared here.
            If ((Not (value) Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of RateBook)("CAREData.FK_tblProvider_tblRateBook", "tblRateBook", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblRateBook_tblProvider", "RateBook")>  _
    Public Property RateBooks() As EntityCollection(Of RateBook)
        Get
            ' Collection over FK_tblRateBook_tblProvider. An item here need not be the rate book
            ' returned by RateBook above.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of RateBook)("CAREData.FK_tblRateBook_tblProvider", "RateBook")
        End Get
        Set
            ' Nothing is skipped.
            If ((Not (value) Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of RateBook)("CAREData.FK_tblRateBook_tblProvider", "RateBook", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProvider_tlkpTrustlineResults", "tlkpTrustlineResult")>  _
    Public Property TrustlineResult As TrustlineResult
        Get
            ' The entity form of the Trustline result link. It is Nothing until loaded, unless
            ' lazy loading fetches it.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TrustlineResult)("CAREData.FK_tblProvider_tlkpTrustlineResults", "tlkpTrustlineResult").Value
        End Get
        Set
            ' Writes the relationship only. _TrustlineResultID is untouched here.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TrustlineResult)("CAREData.FK_tblProvider_tlkpTrustlineResults", "tlkpTrustlineResult").Value = value
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property TrustlineResultReference As EntityReference(Of TrustlineResult)
        Get
            ' Lets callers load the Trustline result explicitly, or read its key.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TrustlineResult)("CAREData.FK_tblProvider_tlkpTrustlineResults", "tlkpTrustlineResult")
        End Get
        Set
            ' Ignores Nothing, and otherwise initializes the reference.
            If ((Not (value) Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of TrustlineResult)("CAREData.FK_tblProvider_tlkpTrustlineResults", "tlkpTrustlineResult", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tcertSchedule_tblProvider", "tcertSchedule")>  _
    Public Property tcertSchedules() As EntityCollection(Of CertificateSchedule)
        Get
            ' The property name keeps the tcert prefix, while the items are CertificateSchedule
            ' objects.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of CertificateSchedule)("CAREData.FK_tcertSchedule_tblProvider", "tcertSchedule")
        End Get
        Set
            ' Nothing is skipped.
            If ((Not (value) Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of CertificateSchedule)("CAREData.FK_tcertSchedule_tblProvider", "tcertSchedule", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAttendanceHistory_tblProvider", "tblAttendanceHistory")>  _
    Public Property tblAttendanceHistories() As EntityCollection(Of AttendanceHistoryItem)
        Get
            ' The items are AttendanceHistoryItem objects, and the association is separate from
            ' AttendanceEntries.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of AttendanceHistoryItem)("CAREData.FK_tblAttendanceHistory_tblProvider", "tblAttendanceHistory")
        End Get
        Set
            ' Ignores Nothing.
            If ((Not (value) Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of AttendanceHistoryItem)("CAREData.FK_tblAttendanceHistory_tblProvider", "tblAttendanceHistory", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyFeeAdjustmentResult_tblProvider", "tblFamilyFeeAdjustmentResult")>  _
    Public Property tblFamilyFeeAdjustmentResults() As EntityCollection(Of FamilyFeeAdjustmentItem)
        Get
            ' The items are FamilyFeeAdjustmentItem objects under a result-named role. The
            ' literals must match the model exactly.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeAdjustmentItem)("CAREData.FK_tblFamilyFeeAdjustmentResult_tblProvider", "tblFamilyFeeAdjustmentResult")
        End Get
        Set
            ' Nothing is skipped, and any other collection is wired in.
            If ((Not (value) Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeAdjustmentItem)("CAREData.FK_tblFamilyFeeAdjustmentResult_tblProvider", "tblFamilyFeeAdjustmentResult", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkProviderProgram_tblProvider", "tlnkProviderProgram")>  _
    Public Property tlnkProviderPrograms() As EntityCollection(Of ProviderProgram)
        Get
            ' The items are ProviderProgram objects. This class does not relate them to
            ' LimitPrograms.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderProgram)("CAREData.FK_tlnkProviderProgram_tblProvider", "tlnkProviderProgram")
        End Get
        Set
            ' Ignores Nothing.
            If ((Not (value) Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderProgram)("CAREData.FK_tlnkProviderProgram_tblProvider", "tlnkProviderProgram", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tarcAPLedger_tblProvider", "tarcAPLedger")>  _
    Public Property tarcAPLedgers() As EntityCollection(Of ProviderPaymentHistoryArchiveItem)
        Get
            ' The items are ProviderPaymentHistoryArchiveItem objects, separate from
            ' ProviderPaymentHistoryItems.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderPaymentHistoryArchiveItem)("CAREData.FK_tarcAPLedger_tblProvider", "tarcAPLedger")
        End Get
        Set
            ' Nothing is skipped.
            If ((Not (value) Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderPaymentHistoryArchiveItem)("CAREData.FK_tarcAPLedger_tblProvider", "tarcAPLedger", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tarcARLedger_tblProvider", "tarcARLedger")>  _
    Public Property tarcARLedgers() As EntityCollection(Of FamilyFeeHistoryArchiveItem)
        Get
            ' First of two archive ledger associations with FamilyFeeHistoryArchiveItem.
            ' tarcARLedgers1 further down uses the one suffixed 1.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeHistoryArchiveItem)("CAREData.FK_tarcARLedger_tblProvider", "tarcARLedger")
        End Get
        Set
            ' Ignores Nothing, and otherwise initializes this end.
            If ((Not (value) Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeHistoryArchiveItem)("CAREData.FK_tarcARLedger_tblProvider", "tarcARLedger", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProviderGarnishment_tblProvider2", "ProviderGarnishment")>  _
    Public Property ProviderGarnishments_Vended() As EntityCollection(Of ProviderGarnishment)
        Get
            ' Second garnishment association, suffixed 2, so an item can relate to this provider
            ' through either or both collections.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderGarnishment)("CAREData.FK_tblProviderGarnishment_tblProvider2", "ProviderGarnishment")
        End Get
        Set
            ' Nothing is skipped.
            If ((Not (value) Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderGarnishment)("CAREData.FK_tblProviderGarnishment_tblProvider2", "ProviderGarnishment", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProvider_tlkpAccreditation", "tlkpAccreditation")>  _
    Public Property AccreditationStatus As AccreditationStatus
        Get
            ' The AccreditationStatus entity for this link. It is Nothing until it has been
            ' loaded.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AccreditationStatus)("CAREData.FK_tblProvider_tlkpAccreditation", "tlkpAccreditation").Value
        End Get
        Set
            ' Writes the relationship, not _AccreditationStatusID.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AccreditationStatus)("CAREData.FK_tblProvider_tlkpAccreditation", "tlkpAccreditation").Value = value
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property AccreditationStatusReference As EntityReference(Of AccreditationStatus)
        Get
            ' Exposes the EntityReference so callers can load it explicitly.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of AccreditationStatus)("CAREData.FK_tblProvider_tlkpAccreditation", "tlkpAccreditation")
        End Get
        Set
            ' Ignores Nothing.
            If ((Not (value) Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of AccreditationStatus)("CAREData.FK_tblProvider_tlkpAccreditation", "tlkpAccreditation", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProvider_tlkpQRISParticipation", "tlkpQRISParticipation")>  _
    Public Property QRISParticipationStatus As QRISParticipationStatus
        Get
            ' Reached through its own association. It is Nothing until loaded, unless lazy loading
            ' fetches it.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of QRISParticipationStatus)("CAREData.FK_tblProvider_tlkpQRISParticipation", "tlkpQRISParticipation").Value
        End Get
        Set
            ' Writes only the relationship, not _QRISParticipationStatusID.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of QRISParticipationStatus)("CAREData.FK_tblProvider_tlkpQRISParticipation", "tlkpQRISParticipation").Value = value
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property QRISParticipationStatusReference As EntityReference(Of QRISParticipationStatus)
        Get
            ' The EntityReference for the QRIS link, with its own IsLoaded state.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of QRISParticipationStatus)("CAREData.FK_tblProvider_tlkpQRISParticipation", "tlkpQRISParticipation")
        End Get
        Set
            ' Nothing is skipped.
            If ((Not (value) Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of QRISParticipationStatus)("CAREData.FK_tblProvider_tlkpQRISParticipation", "tlkpQRISParticipation", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkProviderRequestDocumentation_tblProvider", "tlnkProviderRequestDocumentation")>  _
    Public Property ProviderRequestsForDocumentation() As EntityCollection(Of ProviderRequestForDocumentation)
        Get
            ' The items are ProviderRequestForDocumentation objects, and this collection is
            ' separate from ProviderDocuments.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderRequestForDocumentation)("CAREData.FK_tlnkProviderRequestDocumentation_tblProvider", "tlnkProviderRequestDocumentation")
        End Get
        Set
            ' Ignores Nothing.
            If ((Not (value) Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderRequestForDocumentation)("CAREData.FK_tlnkProviderRequestDocumentation_tblProvider", "tlnkProviderRequestDocumentation", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProvider_tlkpRemittanceDelivery", "tlkpRemittanceDelivery")>  _
    Public Property RemittanceDeliveryType As RemittanceDeliveryType
        Get
            ' The related RemittanceDeliveryType entity. It is Nothing until loaded, unless lazy
            ' loading fetches it.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RemittanceDeliveryType)("CAREData.FK_tblProvider_tlkpRemittanceDelivery", "tlkpRemittanceDelivery").Value
        End Get
        Set
            ' Writes the link only. The Byte field _RemittanceDeliveryTypeID stays as it was.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RemittanceDeliveryType)("CAREData.FK_tblProvider_tlkpRemittanceDelivery", "tlkpRemittanceDelivery").Value = value
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property RemittanceDeliveryTypeReference As EntityReference(Of RemittanceDeliveryType)
        Get
            ' Exposes the EntityReference for explicit loading of the delivery type.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RemittanceDeliveryType)("CAREData.FK_tblProvider_tlkpRemittanceDelivery", "tlkpRemittanceDelivery")
        End Get
        Set
            ' Nothing is skipped.
            If ((Not (value) Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of RemittanceDeliveryType)("CAREData.FK_tblProvider_tlkpRemittanceDelivery", "tlkpRemittanceDelivery", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkProviderReminder_tblProvider", "tlnkProviderReminder")>  _
    Public Property tlnkProviderReminders() As EntityCollection(Of ProviderReminder)
        Get
            ' The items are ProviderReminder objects under a tlnk-named role.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderReminder)("CAREData.FK_tlnkProviderReminder_tblProvider", "tlnkProviderReminder")
        End Get
        Set
            ' Ignores Nothing.
            If ((Not (value) Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderReminder)("CAREData.FK_tlnkProviderReminder_tblProvider", "tlnkProviderReminder", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFixedPayment_tblProvider", "tblFixedPayment")>  _
    Public Property FixedPayments() As EntityCollection(Of FixedPayment)
        Get
            ' Separate from FixedPaymentResults, since each association returns its own
            ' collection.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FixedPayment)("CAREData.FK_tblFixedPayment_tblProvider", "tblFixedPayment")
        End Get
        Set
            ' Nothing is skipped.
            If ((Not (value) Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FixedPayment)("CAREData.FK_tblFixedPayment_tblProvider", "tblFixedPayment", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFixedPaymentResult_tblProvider", "tblFixedPaymentResult")>  _
    Public Property FixedPaymentResults() As EntityCollection(Of FixedPaymentResult)
        Get
            ' The items are FixedPaymentResult objects over their own association.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FixedPaymentResult)("CAREData.FK_tblFixedPaymentResult_tblProvider", "tblFixedPaymentResult")
        End Get
        Set
            ' Ignores Nothing.
            If ((Not (value) Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FixedPaymentResult)("CAREData.FK_tblFixedPaymentResult_tblProvider", "tblFixedPaymentResult", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tarcARLedger_tblProvider1", "FamilyFeeHistoryArchiveItem")>  _
    Public Property tarcARLedgers1() As EntityCollection(Of FamilyFeeHistoryArchiveItem)
        Get
            ' The archive ledger association suffixed 1. It uses the item type name as its role,
            ' unlike tarcARLedgers above.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeHistoryArchiveItem)("CAREData.FK_tarcARLedger_tblProvider1", "FamilyFeeHistoryArchiveItem")
        End Get
        Set
            ' Nothing is skipped.
            If ((Not (value) Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeHistoryArchiveItem)("CAREData.FK_tarcARLedger_tblProvider1", "FamilyFeeHistoryArchiveItem", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkProviderPaymentAlert_tblProvider", "tlnkProviderPaymentAlert")>  _
    Public Property tlnkProviderPaymentAlerts() As EntityCollection(Of ProviderPaymentAlert)
        Get
            ' The items are ProviderPaymentAlert objects. Adding one links it to this provider on
            ' save.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderPaymentAlert)("CAREData.FK_tlnkProviderPaymentAlert_tblProvider", "tlnkProviderPaymentAlert")
        End Get
        Set
            If ((Not (value) Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderPaymentAlert)("CAREData.FK_tlnkProviderPaymentAlert_tblProvider", "tlnkProviderPaymentAlert", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tATSProviderLogin_tblProvider", "tATSProviderLogin")>  _
    Public Property ATSProviderLogins() As EntityCollection(Of ProviderATSLogin)
        Get
            ' The items are ProviderATSLogin objects, separate from the AttendanceLogin string
            ' property.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderATSLogin)("CAREData.FK_tATSProviderLogin_tblProvider", "tATSProviderLogin")
        End Get
        Set
            ' Ignores Nothing.
            If ((Not (value) Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderATSLogin)("CAREData.FK_tATSProviderLogin_tblProvider", "tATSProviderLogin", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkProviderSecurity_tblProvider", "tlnkProviderSecurity")>  _
    Public Property tlnkProviderSecurities() As EntityCollection(Of ProviderSecurity)
        Get
            ' The items are ProviderSecurity objects under a tlnk-named role.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderSecurity)("CAREData.FK_tlnkProviderSecurity_tblProvider", "tlnkProviderSecurity")
        End Get
        Set
            ' Nothing is skipped.
            If ((Not (value) Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderSecurity)("CAREData.FK_tlnkProviderSecurity_tblProvider", "tlnkProviderSecurity", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkproviderCommunication_tblprovider", "tlnkproviderCommunication")>  _
    Public Property tlnkproviderCommunications() As EntityCollection(Of ProviderContact)
        Get
            ' The lowercase spelling in these literals must be kept as is, because metadata names
            ' are matched exactly.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderContact)("CAREData.FK_tlnkproviderCommunication_tblprovider", "tlnkproviderCommunication")
        End Get
        Set
            ' Ignores Nothing.
            If ((Not (value) Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderContact)("CAREData.FK_tlnkproviderCommunication_tblprovider", "tlnkproviderCommunication", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProviderPaymentWaivedDelinquentFee_tblProvider", "tblProviderPaymentWaivedDelinquentFee")>  _
    Public Property tblProviderPaymentWaivedDelinquentFees() As EntityCollection(Of ProviderPaymentWaivedDelinquentFee)
        Get
            ' The items are ProviderPaymentWaivedDelinquentFee objects over their own association.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderPaymentWaivedDelinquentFee)("CAREData.FK_tblProviderPaymentWaivedDelinquentFee_tblProvider", "tblProviderPaymentWaivedDelinquentFee")
        End Get
        Set
            ' Nothing is skipped.
            If ((Not (value) Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderPaymentWaivedDelinquentFee)("CAREData.FK_tblProviderPaymentWaivedDelinquentFee_tblProvider", "tblProviderPaymentWaivedDelinquentFee", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyFeeProjectionResult_tblProvider", "tblFamilyFeeProjectionResult")>  _
    Public Property tblFamilyFeeProjectionResults() As EntityCollection(Of FamilyFeeProjectionResult)
        Get
            ' Separate from FamilyFeeEntries and the adjustment results, each of which returns its
            ' own collection.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeProjectionResult)("CAREData.FK_tblFamilyFeeProjectionResult_tblProvider", "tblFamilyFeeProjectionResult")
        End Get
        Set
            ' Ignores Nothing.
            If ((Not (value) Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeProjectionResult)("CAREData.FK_tblFamilyFeeProjectionResult_tblProvider", "tblFamilyFeeProjectionResult", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblproviderDirectDeposit_tblProvider", "tblProviderDirectDepositNotification")>  _
    Public Property tblProviderDirectDepositNotifications() As EntityCollection(Of ProviderDirectDepositNotification)
        Get
            ' The relationship literal starts with lowercase tblproviderDirectDeposit while the
            ' role is mixed case. Both must match the model exactly.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderDirectDepositNotification)("CAREData.FK_tblproviderDirectDeposit_tblProvider", "tblProviderDirectDepositNotification")
        End Get
        Set
            ' Nothing is skipped. A non-null collection becomes this provider's end of the direct
            ' deposit notification association.
            If ((Not (value) Is Nothing)) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderDirectDepositNotification)("CAREData.FK_tblproviderDirectDeposit_tblProvider", "tblProviderDirectDepositNotification", value)
            End If
        End Set
    End Property

    #End Region

End Class
