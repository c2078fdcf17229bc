' Maps one child record onto the CAREData Entity Framework model as an EntityObject. Each column
' is a scalar property whose setter wraps the field write in ReportPropertyChanging and
' ReportPropertyChanged, so the owning context can track edits. Related rows are reached through
' navigation properties that look up the relationship manager by association name and role name.
' CreateChild fills the non-nullable columns through those same setters. A few members at the end
' sit outside the model: they build display names from the child's and family's names, and they
' pick a current program from the child's program links or schedules. FindCurrentProgram must run
' before CurrentProgramID and CurrentProgramName hold anything.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' The EdmEntityType attribute ties this class to the Child entity type of the CAREData model,
''' which is how the object-context mapping finds it. DataContract with IsReference set makes the
''' DataContractSerializer write each instance once and refer back to it. Cycles such as a child
''' pointing to its family and back then serialize instead of recursing. Only members marked
''' DataMember take part in that serializer, so the helper properties at the end of the class are
''' left out of it.
''' </summary>
<Serializable(), EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="Child"), DataContract(IsReference:=True)>
Public Class Child
    Inherits EntityObject

#Region "Factory Method"

    '''<summary>
    ''' Create a new Child object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="concurrentCare">Initial value of the ConcurrentCare property.</param>
    '''<param name="lOA">Initial value of the LOA property.</param>
    '''<param name="fosterChild">Initial value of the FosterChild property.</param>
    '''<param name="exclude9600">Initial value of the Exclude9600 property.</param>
    '''<param name="cD9608OnFile">Initial value of the CD9608OnFile property.</param>
    '''<param name="entryDate">Initial value of the EntryDate property.</param>
    '''<param name="familyID">Initial value of the FamilyID property.</param>
    '''<param name="guardianChild">Initial value of the GuardianChild property.</param>
    '''<param name="excludeFromFoodProgram">Initial value of the ExcludeFromFoodProgram property.</param>
    Public Shared Function CreateChild(id As Int32, concurrentCare As Boolean, lOA As Boolean, fosterChild As Boolean, exclude9600 As Boolean, cD9608OnFile As Boolean, entryDate As Date, familyID As Int32, guardianChild As Boolean, excludeFromFoodProgram As Boolean) As Child
        ' The factory takes exactly the ten scalar properties marked IsNullable False. Every other
        ' property stays at its default, which is Nothing for strings and nullable types. Each
        ' assignment below goes through the property setter, so the change notifications fire on
        ' an object that no context tracks yet.
        Dim newChild As New Child()
        ' On a fresh object _ID is 0, so passing an id of 0 hits the equality guard in the ID
        ' setter and raises no notifications; any other value raises both.
        newChild.ID = id
        newChild.ConcurrentCare = concurrentCare
        newChild.LOA = lOA
        newChild.FosterChild = fosterChild
        newChild.Exclude9600 = exclude9600
        newChild.CD9608OnFile = cD9608OnFile
        ' EntryDate is a non-nullable Date. A Child built with New instead of this factory keeps
        ' Date's default value here until something assigns it.
        newChild.EntryDate = entryDate
        newChild.FamilyID = familyID
        newChild.GuardianChild = guardianChild
        newChild.ExcludeFromFoodProgram = excludeFromFoodProgram
        ' The returned object is not attached to any context; it is tracked, and later saved, only
        ' once the caller adds it to one.
        Return newChild
    End Function

#End Region

#Region "Primitive Properties"

    ''' <summary>
    ''' ID is the only property marked as the entity key, so it is what identifies this row to the
    ''' context and to identity resolution.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()>
    Public Property ID As Int32
        Get
            Return _ID
        End Get
        Set(value As Int32)
            ' Unlike every other setter in this class, ID skips both notifications when the value
            ' is unchanged, so reassigning the current key leaves change tracking untouched.
            ' Entity Framework does not let the key of a tracked entity change, so a new key
            ' belongs on the object before it is attached.
            If _ID <> value Then
                ' Changing is raised before the field write so the tracker can record the old
                ' value, and Changed is raised after it. Swapping the order or dropping either
                ' call would leave the context with a wrong or missing original value.
                ReportPropertyChanging("ID")
                ' For a value type, SetValidValue hands the value straight back, so this is a
                ' plain assignment routed through the library helper.
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Backing field for ID; writing it directly bypasses change tracking, so code in this class
    ''' goes through the property instead.
    ''' </summary>
    Private _ID As Int32

    ''' <summary>
    ''' String columns such as this one are IsNullable True in the model. Their setters pass True to
    ''' SetValidValue to match, so Nothing is stored as it is.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property UniqueIdentifier As String
        Get
            Return _UniqueIdentifier
        End Get
        Set(value As String)
            ' There is no equality check here, so assigning the same string again still raises
            ' both notifications.
            ReportPropertyChanging("UniqueIdentifier")
            ' The second argument marks Nothing as allowed. With False, SetValidValue throws a
            ' ConstraintException when given Nothing.
            _UniqueIdentifier = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("UniqueIdentifier")
        End Set
    End Property
    Private _UniqueIdentifier As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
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
    Private _CaseNumber As String

    ''' <summary>
    ''' FirstName and LastName feed both Name and ChildName near the end of the class, and those
    ''' treat Nothing and the empty string alike.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property FirstName As String
        Get
            Return _FirstName
        End Get
        Set(value As String)
            ReportPropertyChanging("FirstName")
            _FirstName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("FirstName")
        End Set
    End Property
    Private _FirstName As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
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
    Private _LastName As String

    ''' <summary>
    ''' Nullable dates use the single-argument SetValidValue overload. The Nullable(Of Date) type
    ''' itself carries the no-value state, so Nothing passes through unchanged.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property BirthDate As Nullable(Of Date)
        Get
            Return _BirthDate
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("BirthDate")
            _BirthDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("BirthDate")
        End Set
    End Property
    Private _BirthDate As Nullable(Of Date)

    ''' <summary>
    ''' Boolean columns are non-nullable in the model, so an unset flag reads False rather than
    ''' Nothing. All seven Boolean properties are parameters of CreateChild for that reason.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property ConcurrentCare As Boolean
        Get
            Return _ConcurrentCare
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("ConcurrentCare")
            _ConcurrentCare = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ConcurrentCare")
        End Set
    End Property
    Private _ConcurrentCare As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property FirstEnrolled As Nullable(Of Date)
        Get
            Return _FirstEnrolled
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("FirstEnrolled")
            _FirstEnrolled = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FirstEnrolled")
        End Set
    End Property
    Private _FirstEnrolled As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property TermDate As Nullable(Of Date)
        Get
            Return _TermDate
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("TermDate")
            _TermDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("TermDate")
        End Set
    End Property
    Private _TermDate As Nullable(Of Date)

    ''' <summary>
    ''' LOA is stored apart from LOAStartDate and LOAStopDate. No setter cross-checks them, so
    ''' keeping the flag and the two dates consistent is left to the caller.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property LOA As Boolean
        Get
            Return _LOA
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("LOA")
            _LOA = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("LOA")
        End Set
    End Property
    Private _LOA As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property LOAStartDate As Nullable(Of Date)
        Get
            Return _LOAStartDate
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("LOAStartDate")
            _LOAStartDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("LOAStartDate")
        End Set
    End Property
    Private _LOAStartDate As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property LOAStopDate As Nullable(Of Date)
        Get
            Return _LOAStopDate
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("LOAStopDate")
            _LOAStopDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("LOAStopDate")
        End Set
    End Property
    Private _LOAStopDate As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property SSN As String
        Get
            Return _SSN
        End Get
        Set(value As String)
            ReportPropertyChanging("SSN")
            _SSN = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SSN")
        End Set
    End Property
    Private _SSN As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property SecondaryID As String
        Get
            Return _SecondaryID
        End Get
        Set(value As String)
            ReportPropertyChanging("SecondaryID")
            _SecondaryID = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SecondaryID")
        End Set
    End Property
    Private _SecondaryID As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property FosterChild As Boolean
        Get
            Return _FosterChild
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("FosterChild")
            _FosterChild = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FosterChild")
        End Set
    End Property
    Private _FosterChild As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property Exclude9600 As Boolean
        Get
            Return _Exclude9600
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("Exclude9600")
            _Exclude9600 = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Exclude9600")
        End Set
    End Property
    Private _Exclude9600 As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property CD9608OnFile As Boolean
        Get
            Return _CD9608OnFile
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("CD9608OnFile")
            _CD9608OnFile = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CD9608OnFile")
        End Set
    End Property
    Private _CD9608OnFile As Boolean

    ''' <summary>
    ''' Nullable(Of Byte) holds 0 to 255 or Nothing. A wider number has to be converted at the
    ''' caller, and VB raises an overflow error there when it is out of range.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property CD9608Transfer As Nullable(Of Byte)
        Get
            Return _CD9608Transfer
        End Get
        Set(value As Nullable(Of Byte))
            ReportPropertyChanging("CD9608Transfer")
            _CD9608Transfer = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CD9608Transfer")
        End Set
    End Property
    Private _CD9608Transfer As Nullable(Of Byte)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property CD9608TransferDate As Nullable(Of Date)
        Get
            Return _CD9608TransferDate
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("CD9608TransferDate")
            _CD9608TransferDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CD9608TransferDate")
        End Set
    End Property
    Private _CD9608TransferDate As Nullable(Of Date)

    ''' <summary>
    ''' Decimal keeps the amount exact. Nothing means no value was stored, which callers have to
    ''' tell apart from zero.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property CD9608EstimatedMonthlySavings As Nullable(Of Decimal)
        Get
            Return _CD9608EstimatedMonthlySavings
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("CD9608EstimatedMonthlySavings")
            _CD9608EstimatedMonthlySavings = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CD9608EstimatedMonthlySavings")
        End Set
    End Property
    Private _CD9608EstimatedMonthlySavings As Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property CD9608ReasonForRemainingInSubsidizedCare As Nullable(Of Int32)
        Get
            Return _CD9608ReasonForRemainingInSubsidizedCare
        End Get
        Set(value As Nullable(Of Int32))
            ReportPropertyChanging("CD9608ReasonForRemainingInSubsidizedCare")
            _CD9608ReasonForRemainingInSubsidizedCare = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CD9608ReasonForRemainingInSubsidizedCare")
        End Set
    End Property
    Private _CD9608ReasonForRemainingInSubsidizedCare As Nullable(Of Int32)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property IntakeIDCH As Nullable(Of Int32)
        Get
            Return _IntakeIDCH
        End Get
        Set(value As Nullable(Of Int32))
            ReportPropertyChanging("IntakeIDCH")
            _IntakeIDCH = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("IntakeIDCH")
        End Set
    End Property
    Private _IntakeIDCH As Nullable(Of Int32)

    ''' <summary>
    ''' UpdateUserID, UpdateDate, EntryUserID and EntryDate are ordinary columns. Nothing in this
    ''' class fills them automatically, so whatever code saves the entity has to set them.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property UpdateUserID As Nullable(Of Int32)
        Get
            Return _UpdateUserID
        End Get
        Set(value As Nullable(Of Int32))
            ReportPropertyChanging("UpdateUserID")
            _UpdateUserID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UpdateUserID")
        End Set
    End Property
    Private _UpdateUserID As Nullable(Of Int32)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property UpdateDate As Nullable(Of Date)
        Get
            Return _UpdateDate
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("UpdateDate")
            _UpdateDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UpdateDate")
        End Set
    End Property
    Private _UpdateDate As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property EntryUserID As Nullable(Of Int32)
        Get
            Return _EntryUserID
        End Get
        Set(value As Nullable(Of Int32))
            ReportPropertyChanging("EntryUserID")
            _EntryUserID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EntryUserID")
        End Set
    End Property
    Private _EntryUserID As Nullable(Of Int32)

    ''' <summary>
    ''' This is the only Date column marked non-nullable, so it always has a value even when the
    ''' caller never chose one.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property EntryDate As Date
        Get
            Return _EntryDate
        End Get
        Set(value As Date)
            ReportPropertyChanging("EntryDate")
            _EntryDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EntryDate")
        End Set
    End Property
    Private _EntryDate As Date

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property UniqueID As String
        Get
            Return _UniqueID
        End Get
        Set(value As String)
            ReportPropertyChanging("UniqueID")
            _UniqueID = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("UniqueID")
        End Set
    End Property
    Private _UniqueID As String

    ''' <summary>
    ''' FamilyID is a required Int32 kept as its own scalar. The Family navigation property below is
    ''' resolved separately through the relationship manager, and this class does not copy either
    ''' one into the other.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property FamilyID As Int32
        Get
            Return _FamilyID
        End Get
        Set(value As Int32)
            ReportPropertyChanging("FamilyID")
            _FamilyID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyID")
        End Set
    End Property
    Private _FamilyID As Int32

    ''' <summary>
    ''' Byte-sized lookup id, nullable so a child can have no value recorded; the Ethnicity
    ''' navigation property is a separate member.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property EthnicityID As Nullable(Of Byte)
        Get
            Return _EthnicityID
        End Get
        Set(value As Nullable(Of Byte))
            ReportPropertyChanging("EthnicityID")
            _EthnicityID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EthnicityID")
        End Set
    End Property
    Private _EthnicityID As Nullable(Of Byte)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property GenderID As Nullable(Of Byte)
        Get
            Return _GenderID
        End Get
        Set(value As Nullable(Of Byte))
            ReportPropertyChanging("GenderID")
            _GenderID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("GenderID")
        End Set
    End Property
    Private _GenderID As Nullable(Of Byte)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property NativeLanguageID As Nullable(Of Int32)
        Get
            Return _NativeLanguageID
        End Get
        Set(value As Nullable(Of Int32))
            ReportPropertyChanging("NativeLanguageID")
            _NativeLanguageID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("NativeLanguageID")
        End Set
    End Property
    Private _NativeLanguageID As Nullable(Of Int32)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property TerminationReasonID As Nullable(Of Int32)
        Get
            Return _TerminationReasonID
        End Get
        Set(value As Nullable(Of Int32))
            ReportPropertyChanging("TerminationReasonID")
            _TerminationReasonID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("TerminationReasonID")
        End Set
    End Property
    Private _TerminationReasonID As Nullable(Of Int32)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property DefaultProgramID As Nullable(Of Int32)
        Get
            Return _DefaultProgramID
        End Get
        Set(value As Nullable(Of Int32))
            ReportPropertyChanging("DefaultProgramID")
            _DefaultProgramID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("DefaultProgramID")
        End Set
    End Property
    Private _DefaultProgramID As Nullable(Of Int32)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property GEARSClientID As String
        Get
            Return _GEARSClientID
        End Get
        Set(value As String)
            ReportPropertyChanging("GEARSClientID")
            _GEARSClientID = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("GEARSClientID")
        End Set
    End Property
    Private _GEARSClientID As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property GuardianChild As Boolean
        Get
            Return _GuardianChild
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("GuardianChild")
            _GuardianChild = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("GuardianChild")
        End Set
    End Property
    Private _GuardianChild As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property PhysicianName As String
        Get
            Return _PhysicianName
        End Get
        Set(value As String)
            ReportPropertyChanging("PhysicianName")
            _PhysicianName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PhysicianName")
        End Set
    End Property
    Private _PhysicianName As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property PhysicianPhoneNumber As String
        Get
            Return _PhysicianPhoneNumber
        End Get
        Set(value As String)
            ReportPropertyChanging("PhysicianPhoneNumber")
            _PhysicianPhoneNumber = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PhysicianPhoneNumber")
        End Set
    End Property
    Private _PhysicianPhoneNumber As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property MiddleName As String
        Get
            Return _MiddleName
        End Get
        Set(value As String)
            ReportPropertyChanging("MiddleName")
            _MiddleName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("MiddleName")
        End Set
    End Property
    Private _MiddleName As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property ExcludeFromFoodProgram As Boolean
        Get
            Return _ExcludeFromFoodProgram
        End Get
        Set(value As Boolean)
            ReportPropertyChanging("ExcludeFromFoodProgram")
            _ExcludeFromFoodProgram = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ExcludeFromFoodProgram")
        End Set
    End Property
    Private _ExcludeFromFoodProgram As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property AVS_StateID As String
        Get
            Return _AVS_StateID
        End Get
        Set(value As String)
            ReportPropertyChanging("AVS_StateID")
            _AVS_StateID = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("AVS_StateID")
        End Set
    End Property
    Private _AVS_StateID As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property AVS_PersonID As String
        Get
            Return _AVS_PersonID
        End Get
        Set(value As String)
            ReportPropertyChanging("AVS_PersonID")
            _AVS_PersonID = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("AVS_PersonID")
        End Set
    End Property
    Private _AVS_PersonID As String

    ''' <summary>
    ''' Last scalar column. A column added to the model needs the same attribute, the same
    ''' notification pair and a backing field to be tracked like the others.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property GradeLevelID As Nullable(Of Int32)
        Get
            Return _GradeLevelID
        End Get
        Set(value As Nullable(Of Int32))
            ReportPropertyChanging("GradeLevelID")
            _GradeLevelID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("GradeLevelID")
        End Set
    End Property
    Private _GradeLevelID As Nullable(Of Int32)

#End Region

#Region "Navigation Properties"

    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep the related Family out of XML and SOAP serialization, while
    ''' DataMember still includes it in DataContract serialization. The
    ''' EdmRelationshipNavigationProperty attribute names the association and the target role that
    ''' the relationship manager looks up.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblChild_tblFamily", "Family")>
    Public Property Family As Family
        Get
            ' Reads Value from the EntityReference held by the relationship manager. The result is
            ' the related Family, or Nothing when none is attached to this reference.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblChild_tblFamily", "Family").Value
        End Get
        Set(value As Family)
            ' Assigning through Value changes the relationship itself, and assigning Nothing
            ' removes it. The association and role strings must stay identical to those in the
            ' getter and in FamilyReference.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblChild_tblFamily", "Family").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Exposes the EntityReference itself, so callers can call Load or read EntityKey without going
    ''' through Value. Browsable False hides it from designer property grids.
    ''' </summary>
    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property FamilyReference As EntityReference(Of Family)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblChild_tblFamily", "Family")
        End Get
        Set(value As EntityReference(Of Family))
            ' A Nothing value is ignored, so a serializer that writes Nothing leaves in place the
            ' reference the manager already holds.
            If value IsNot Nothing Then
                ' InitializeRelatedReference hands a supplied EntityReference, such as one rebuilt
                ' by the DataContract serializer, to this entity's relationship manager under the
                ' same association and role.
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Family)("CAREData.FK_tblChild_tblFamily", "Family", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same reference pattern as Family, keyed by the FK_tblChild_tlkpEthnicity association.
    ''' Because lookups go by string, a typo in the name still compiles and fails only at run time.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblChild_tlkpEthnicity", "Ethnicity")>
    Public Property Ethnicity As Ethnicity
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Ethnicity)("CAREData.FK_tblChild_tlkpEthnicity", "Ethnicity").Value
        End Get
        Set(value As Ethnicity)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Ethnicity)("CAREData.FK_tblChild_tlkpEthnicity", "Ethnicity").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property EthnicityReference As EntityReference(Of Ethnicity)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Ethnicity)("CAREData.FK_tblChild_tlkpEthnicity", "Ethnicity")
        End Get
        Set(value As EntityReference(Of Ethnicity))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Ethnicity)("CAREData.FK_tblChild_tlkpEthnicity", "Ethnicity", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Gender follows the same pattern again; the getter, the setter and GenderReference all repeat
    ''' one association string and must change together.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblChild_tlkpGender", "Gender")>
    Public Property Gender As Gender
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Gender)("CAREData.FK_tblChild_tlkpGender", "Gender").Value
        End Get
        Set(value As Gender)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Gender)("CAREData.FK_tblChild_tlkpGender", "Gender").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property GenderReference As EntityReference(Of Gender)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Gender)("CAREData.FK_tblChild_tlkpGender", "Gender")
        End Get
        Set(value As EntityReference(Of Gender))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Gender)("CAREData.FK_tblChild_tlkpGender", "Gender", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblChild_tlkpNativeLanguage", "NativeLanguage")>
    Public Property NativeLanguage As NativeLanguage
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NativeLanguage)("CAREData.FK_tblChild_tlkpNativeLanguage", "NativeLanguage").Value
        End Get
        Set(value As NativeLanguage)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NativeLanguage)("CAREData.FK_tblChild_tlkpNativeLanguage", "NativeLanguage").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property NativeLanguageReference As EntityReference(Of NativeLanguage)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NativeLanguage)("CAREData.FK_tblChild_tlkpNativeLanguage", "NativeLanguage")
        End Get
        Set(value As EntityReference(Of NativeLanguage))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of NativeLanguage)("CAREData.FK_tblChild_tlkpNativeLanguage", "NativeLanguage", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblChild_tlkpTerminationReason", "TerminationReason")>
    Public Property TerminationReason As TerminationReason
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TerminationReason)("CAREData.FK_tblChild_tlkpTerminationReason", "TerminationReason").Value
        End Get
        Set(value As TerminationReason)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TerminationReason)("CAREData.FK_tblChild_tlkpTerminationReason", "TerminationReason").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property TerminationReasonReference As EntityReference(Of TerminationReason)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of TerminationReason)("CAREData.FK_tblChild_tlkpTerminationReason", "TerminationReason")
        End Get
        Set(value As EntityReference(Of TerminationReason))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of TerminationReason)("CAREData.FK_tblChild_tlkpTerminationReason", "TerminationReason", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' This is a collection navigation. The getter returns the live EntityCollection from the
    ''' relationship manager, so Add and Remove on it change the relationship rather than a copy.
    ''' FindCurrentProgram filters this collection in its schedule branch.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblSchedule_tblChild", "Schedule")>
    Public Property Schedules As EntityCollection(Of Schedule)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Schedule)("CAREData.FK_tblSchedule_tblChild", "Schedule")
        End Get
        Set(value As EntityCollection(Of Schedule))
            ' As with the references, a Nothing value is ignored, and a supplied collection is
            ' installed through InitializeRelatedCollection.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Schedule)("CAREData.FK_tblSchedule_tblChild", "Schedule", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The role name here is tblTimeSheetResult, not the property or type name. Renaming the
    ''' property is harmless, but the association and role strings must match the model exactly.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblTimeSheetResult_tblChild", "tblTimeSheetResult")>
    Public Property ProviderPaymentEntries As EntityCollection(Of ProviderPaymentEntry)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderPaymentEntry)("CAREData.FK_tblTimeSheetResult_tblChild", "tblTimeSheetResult")
        End Get
        Set(value As EntityCollection(Of ProviderPaymentEntry))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderPaymentEntry)("CAREData.FK_tblTimeSheetResult_tblChild", "tblTimeSheetResult", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkChildStatus_tblChild", "tlnkChildStatus")>
    Public Property ChildStatusEntries As EntityCollection(Of ChildStatusEntry)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ChildStatusEntry)("CAREData.FK_tlnkChildStatus_tblChild", "tlnkChildStatus")
        End Get
        Set(value As EntityCollection(Of ChildStatusEntry))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ChildStatusEntry)("CAREData.FK_tlnkChildStatus_tblChild", "tlnkChildStatus", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkChildSchool_tblChild", "tlnkChildSchool")>
    Public Property ChildSchools As EntityCollection(Of ChildSchool)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ChildSchool)("CAREData.FK_tlnkChildSchool_tblChild", "tlnkChildSchool")
        End Get
        Set(value As EntityCollection(Of ChildSchool))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ChildSchool)("CAREData.FK_tlnkChildSchool_tblChild", "tlnkChildSchool", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' DefaultProgram uses the role tblProgram and is a single reference. FindCurrentProgram does
    ''' not read it; it looks at ChildPrograms or Schedules instead.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblChild_tblProgram", "tblProgram")>
    Public Property DefaultProgram As Program
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tblChild_tblProgram", "tblProgram").Value
        End Get
        Set(value As Program)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tblChild_tblProgram", "tblProgram").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property DefaultProgramReference As EntityReference(Of Program)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tblChild_tblProgram", "tblProgram")
        End Get
        Set(value As EntityReference(Of Program))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Program)("CAREData.FK_tblChild_tblProgram", "tblProgram", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyFeeResult_tblChild", "tblFamilyFeeResult")>
    Public Property FamilyFeeEntries As EntityCollection(Of FamilyFeeEntry)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeEntry)("CAREData.FK_tblFamilyFeeResult_tblChild", "tblFamilyFeeResult")
        End Get
        Set(value As EntityCollection(Of FamilyFeeEntry))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeEntry)("CAREData.FK_tblFamilyFeeResult_tblChild", "tblFamilyFeeResult", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProviderPaymentQueue_tblChild", "tblProviderPaymentQueue")>
    Public Property ProviderPaymentQueues As EntityCollection(Of ProviderPaymentQueueItem)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderPaymentQueueItem)("CAREData.FK_tblProviderPaymentQueue_tblChild", "tblProviderPaymentQueue")
        End Get
        Set(value As EntityCollection(Of ProviderPaymentQueueItem))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderPaymentQueueItem)("CAREData.FK_tblProviderPaymentQueue_tblChild", "tblProviderPaymentQueue", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAttendance_tblChild", "tblAttendance")>
    Public Property AttendanceEntries As EntityCollection(Of AttendanceEntry)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of AttendanceEntry)("CAREData.FK_tblAttendance_tblChild", "tblAttendance")
        End Get
        Set(value As EntityCollection(Of AttendanceEntry))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of AttendanceEntry)("CAREData.FK_tblAttendance_tblChild", "tblAttendance", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblChildAbsence_tblChild", "tblChildAbsence")>
    Public Property ChildAbsences As EntityCollection(Of ChildAbsence)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ChildAbsence)("CAREData.FK_tblChildAbsence_tblChild", "tblChildAbsence")
        End Get
        Set(value As EntityCollection(Of ChildAbsence))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ChildAbsence)("CAREData.FK_tblChildAbsence_tblChild", "tblChildAbsence", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOAChildProvider_tblChild", "tlnkFamilyNOAChildProvider")>
    Public Property FamilyNOAChildProviders As EntityCollection(Of tlnkFamilyNOAChildProvider)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of tlnkFamilyNOAChildProvider)("CAREData.FK_tlnkFamilyNOAChildProvider_tblChild", "tlnkFamilyNOAChildProvider")
        End Get
        Set(value As EntityCollection(Of tlnkFamilyNOAChildProvider))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of tlnkFamilyNOAChildProvider)("CAREData.FK_tlnkFamilyNOAChildProvider_tblChild", "tlnkFamilyNOAChildProvider", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkChildNoCareReason_tblChild", "tlnkChildNoCareReason")>
    Public Property ChildNoCareReasons As EntityCollection(Of ChildNoCareReason)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ChildNoCareReason)("CAREData.FK_tlnkChildNoCareReason_tblChild", "tlnkChildNoCareReason")
        End Get
        Set(value As EntityCollection(Of ChildNoCareReason))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ChildNoCareReason)("CAREData.FK_tlnkChildNoCareReason_tblChild", "tlnkChildNoCareReason", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblChildTransfer_tblChild", "tblChildTransfer")>
    Public Property ChildTransfers As EntityCollection(Of ChildTransfer)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ChildTransfer)("CAREData.FK_tblChildTransfer_tblChild", "tblChildTransfer")
        End Get
        Set(value As EntityCollection(Of ChildTransfer))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ChildTransfer)("CAREData.FK_tblChildTransfer_tblChild", "tblChildTransfer", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkChildLOA_tblChild", "tlnkChildLOA")>
    Public Property ChildLOAs As EntityCollection(Of ChildLOA)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ChildLOA)("CAREData.FK_tlnkChildLOA_tblChild", "tlnkChildLOA")
        End Get
        Set(value As EntityCollection(Of ChildLOA))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ChildLOA)("CAREData.FK_tlnkChildLOA_tblChild", "tlnkChildLOA", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkChildImmunization_tblChild", "tlnkChildImmunization")>
    Public Property ChildImmunizations As EntityCollection(Of ChildImmunization)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ChildImmunization)("CAREData.FK_tlnkChildImmunization_tblChild", "tlnkChildImmunization")
        End Get
        Set(value As EntityCollection(Of ChildImmunization))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ChildImmunization)("CAREData.FK_tlnkChildImmunization_tblChild", "tlnkChildImmunization", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkChildSpecialNeed_tblChild", "tlnkChildSpecialNeed")>
    Public Property ChildSpecialNeeds As EntityCollection(Of ChildSpecialNeed)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ChildSpecialNeed)("CAREData.FK_tlnkChildSpecialNeed_tblChild", "tlnkChildSpecialNeed")
        End Get
        Set(value As EntityCollection(Of ChildSpecialNeed))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ChildSpecialNeed)("CAREData.FK_tlnkChildSpecialNeed_tblChild", "tlnkChildSpecialNeed", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' FindCurrentProgram searches this collection when the source is
    ''' ProgramConstant.Source.tblChild, so whatever the collection holds at call time decides the
    ''' result.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkChildProgram_tblChild", "tlnkChildProgram")>
    Public Property ChildPrograms As EntityCollection(Of ChildProgram)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ChildProgram)("CAREData.FK_tlnkChildProgram_tblChild", "tlnkChildProgram")
        End Get
        Set(value As EntityCollection(Of ChildProgram))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ChildProgram)("CAREData.FK_tlnkChildProgram_tblChild", "tlnkChildProgram", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblARLedger_tblChild", "tblARLedger")>
    Public Property FamilyFeeHistoryItems As EntityCollection(Of FamilyFeeHistoryItem)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeHistoryItem)("CAREData.FK_tblARLedger_tblChild", "tblARLedger")
        End Get
        Set(value As EntityCollection(Of FamilyFeeHistoryItem))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeHistoryItem)("CAREData.FK_tblARLedger_tblChild", "tblARLedger", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAuditLog_tblChild", "tblAuditLog")>
    Public Property AuditLogEntries As EntityCollection(Of AuditLogEntry)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of AuditLogEntry)("CAREData.FK_tblAuditLog_tblChild", "tblAuditLog")
        End Get
        Set(value As EntityCollection(Of AuditLogEntry))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of AuditLogEntry)("CAREData.FK_tblAuditLog_tblChild", "tblAuditLog", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAPLedger_tblChild", "tblAPLedger")>
    Public Property ProviderPaymentHistoryItems As EntityCollection(Of ProviderPaymentHistoryItem)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderPaymentHistoryItem)("CAREData.FK_tblAPLedger_tblChild", "tblAPLedger")
        End Get
        Set(value As EntityCollection(Of ProviderPaymentHistoryItem))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderPaymentHistoryItem)("CAREData.FK_tblAPLedger_tblChild", "tblAPLedger", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyFeeQueue_tblChild", "tblFamilyFeeQueue")>
    Public Property FamilyFeeQueueItems As EntityCollection(Of FamilyFeeQueueItem)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeQueueItem)("CAREData.FK_tblFamilyFeeQueue_tblChild", "tblFamilyFeeQueue")
        End Get
        Set(value As EntityCollection(Of FamilyFeeQueueItem))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeQueueItem)("CAREData.FK_tblFamilyFeeQueue_tblChild", "tblFamilyFeeQueue", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblTimeSheet_tblChild", "tblTimeSheet")>
    Public Property AttendanceSheets As EntityCollection(Of AttendanceSheet)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of AttendanceSheet)("CAREData.FK_tblTimeSheet_tblChild", "tblTimeSheet")
        End Get
        Set(value As EntityCollection(Of AttendanceSheet))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of AttendanceSheet)("CAREData.FK_tblTimeSheet_tblChild", "tblTimeSheet", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Reference to the tlkpCD9608Reason role. It is a separate member from the scalar
    ''' CD9608ReasonForRemainingInSubsidizedCare, and nothing in this class keeps the two in step.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblChild_tlkpCD9608Reason", "tlkpCD9608Reason")>
    Public Property CD9608Reason As CD9608Reason
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CD9608Reason)("CAREData.FK_tblChild_tlkpCD9608Reason", "tlkpCD9608Reason").Value
        End Get
        Set(value As CD9608Reason)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CD9608Reason)("CAREData.FK_tblChild_tlkpCD9608Reason", "tlkpCD9608Reason").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property CD9608ReasonReference As EntityReference(Of CD9608Reason)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of CD9608Reason)("CAREData.FK_tblChild_tlkpCD9608Reason", "tlkpCD9608Reason")
        End Get
        Set(value As EntityReference(Of CD9608Reason))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of CD9608Reason)("CAREData.FK_tblChild_tlkpCD9608Reason", "tlkpCD9608Reason", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tcertSchedule_tblChild", "tcertSchedule")>
    Public Property tcertSchedules As EntityCollection(Of CertificateSchedule)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of CertificateSchedule)("CAREData.FK_tcertSchedule_tblChild", "tcertSchedule")
        End Get
        Set(value As EntityCollection(Of CertificateSchedule))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of CertificateSchedule)("CAREData.FK_tcertSchedule_tblChild", "tcertSchedule", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Several collections from here on keep table-style property names such as
    ''' tblAttendanceHistories. Callers and bindings refer to them by these exact names.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblAttendanceHistory_tblChild", "tblAttendanceHistory")>
    Public Property tblAttendanceHistories As EntityCollection(Of AttendanceHistoryItem)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of AttendanceHistoryItem)("CAREData.FK_tblAttendanceHistory_tblChild", "tblAttendanceHistory")
        End Get
        Set(value As EntityCollection(Of AttendanceHistoryItem))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of AttendanceHistoryItem)("CAREData.FK_tblAttendanceHistory_tblChild", "tblAttendanceHistory", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyFeeAdjustmentResult_tblChild", "tblFamilyFeeAdjustmentResult")>
    Public Property tblFamilyFeeAdjustmentResults As EntityCollection(Of FamilyFeeAdjustmentItem)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeAdjustmentItem)("CAREData.FK_tblFamilyFeeAdjustmentResult_tblChild", "tblFamilyFeeAdjustmentResult")
        End Get
        Set(value As EntityCollection(Of FamilyFeeAdjustmentItem))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeAdjustmentItem)("CAREData.FK_tblFamilyFeeAdjustmentResult_tblChild", "tblFamilyFeeAdjustmentResult", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkChildRace_tblChild", "tlnkChildRace")>
    Public Property tlnkChildRaces As EntityCollection(Of ChildRace)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ChildRace)("CAREData.FK_tlnkChildRace_tblChild", "tlnkChildRace")
        End Get
        Set(value As EntityCollection(Of ChildRace))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ChildRace)("CAREData.FK_tlnkChildRace_tblChild", "tlnkChildRace", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tarcAPLedger_tblChild", "tarcAPLedger")>
    Public Property tarcAPLedgers As EntityCollection(Of ProviderPaymentHistoryArchiveItem)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderPaymentHistoryArchiveItem)("CAREData.FK_tarcAPLedger_tblChild", "tarcAPLedger")
        End Get
        Set(value As EntityCollection(Of ProviderPaymentHistoryArchiveItem))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderPaymentHistoryArchiveItem)("CAREData.FK_tarcAPLedger_tblChild", "tarcAPLedger", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tarcARLedger_tblChild", "tarcARLedger")>
    Public Property tarcARLedgers As EntityCollection(Of FamilyFeeHistoryArchiveItem)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeHistoryArchiveItem)("CAREData.FK_tarcARLedger_tblChild", "tarcARLedger")
        End Get
        Set(value As EntityCollection(Of FamilyFeeHistoryArchiveItem))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeHistoryArchiveItem)("CAREData.FK_tarcARLedger_tblChild", "tarcARLedger", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFixedPayment_tblChild", "tblFixedPayment")>
    Public Property FixedPayments As EntityCollection(Of FixedPayment)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FixedPayment)("CAREData.FK_tblFixedPayment_tblChild", "tblFixedPayment")
        End Get
        Set(value As EntityCollection(Of FixedPayment))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FixedPayment)("CAREData.FK_tblFixedPayment_tblChild", "tblFixedPayment", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFixedPaymentResult_tblChild", "tblFixedPaymentResult")>
    Public Property FixedPaymentResults As EntityCollection(Of FixedPaymentResult)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FixedPaymentResult)("CAREData.FK_tblFixedPaymentResult_tblChild", "tblFixedPaymentResult")
        End Get
        Set(value As EntityCollection(Of FixedPaymentResult))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FixedPaymentResult)("CAREData.FK_tblFixedPaymentResult_tblChild", "tblFixedPaymentResult", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkChildEmergencyContact_tblChild", "tlnkChildEmergencyContact")>
    Public Property tlnkChildEmergencyContacts As EntityCollection(Of ChildEmergencyContact)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ChildEmergencyContact)("CAREData.FK_tlnkChildEmergencyContact_tblChild", "tlnkChildEmergencyContact")
        End Get
        Set(value As EntityCollection(Of ChildEmergencyContact))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ChildEmergencyContact)("CAREData.FK_tlnkChildEmergencyContact_tblChild", "tlnkChildEmergencyContact", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProviderPaymentWaivedDelinquentFee_tblChild", "tblProviderPaymentWaivedDelinquentFee")>
    Public Property tblProviderPaymentWaivedDelinquentFees As EntityCollection(Of ProviderPaymentWaivedDelinquentFee)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProviderPaymentWaivedDelinquentFee)("CAREData.FK_tblProviderPaymentWaivedDelinquentFee_tblChild", "tblProviderPaymentWaivedDelinquentFee")
        End Get
        Set(value As EntityCollection(Of ProviderPaymentWaivedDelinquentFee))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProviderPaymentWaivedDelinquentFee)("CAREData.FK_tblProviderPaymentWaivedDelinquentFee_tblChild", "tblProviderPaymentWaivedDelinquentFee", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Last navigation property. Each one repeats its association string in the getter and the
    ''' setter, so adding or renaming an association means editing both places.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyFeeProjectionResult_tblChild", "tblFamilyFeeProjectionResult")>
    Public Property tblFamilyFeeProjectionResults As EntityCollection(Of FamilyFeeProjectionResult)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyFeeProjectionResult)("CAREData.FK_tblFamilyFeeProjectionResult_tblChild", "tblFamilyFeeProjectionResult")
        End Get
        Set(value As EntityCollection(Of FamilyFeeProjectionResult))
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyFeeProjectionResult)("CAREData.FK_tblFamilyFeeProjectionResult_tblChild", "tblFamilyFeeProjectionResult", value)
            End If
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Not part of the model and not a DataMember, so it is neither stored nor sent by the
    ''' DataContract serializer; it reads through to the related Family.
    ''' </summary>
    Public ReadOnly Property PrimaryParentFirstName As String
        Get
            ' With no entity key on the reference there is no family to point at, so an empty
            ' string is returned before Family is touched.
            If Me.FamilyReference.EntityKey Is Nothing Then Return ""
            ' Family can still be Nothing even when a key exists, for example when the family
            ' entity is not in memory. Returning an empty string here avoids a
            ' NullReferenceException on the next line.
            If Me.Family Is Nothing Then Return ""
            Return Me.Family.PrimaryFirstName
        End Get
    End Property

    ''' <summary>
    ''' Mirrors PrimaryParentFirstName with the same two guards in the same order, returning the
    ''' family's PrimaryLastName.
    ''' </summary>
    Public ReadOnly Property PrimaryParentLastName As String
        Get
            If Me.FamilyReference.EntityKey Is Nothing Then Return ""
            If Me.Family Is Nothing Then Return ""
            Return Me.Family.PrimaryLastName
        End Get
    End Property

    ''' <summary>
    ''' Holds whatever was last assigned to Name. It is read only when both FirstName and LastName
    ''' are empty.
    ''' </summary>
    Private fullName As String

    ''' <summary>
    ''' Name is computed from FirstName and LastName whenever either is present, so assigning to it
    ''' has no visible effect for a child that already has a name.
    ''' </summary>
    Public Property Name As String
        Get
            ' In VB, a Nothing string compared with the empty string counts as equal, so Nothing
            ' and empty names take the same branch.
            If FirstName <> "" Then
                If LastName <> "" Then
                    ' With FirstName "X" and LastName "Y" this returns "Y, X". With only FirstName
                    ' set, the next branch returns just "X".
                    Return String.Format("{0}, {1}", LastName, FirstName)
                Else
                    Return FirstName
                End If
            ElseIf LastName <> "" Then
                Return LastName
            ElseIf fullName <> "" Then
                ' Reached only when both name fields are empty. It returns the value stored by the
                ' setter, and falls through to an empty string when that too is Nothing or empty.
                Return fullName
            Else
                Return ""
            End If
        End Get
        Set(value As String)
            ' Stores the value with no change notification. fullName is not a model column, so
            ' nothing assigned here is saved.
            fullName = value
        End Set
    End Property

    ''' <summary>
    ''' Unlike Name, this joins first name then last name with a single space and has no fallback.
    ''' </summary>
    Public ReadOnly Property ChildName As String
        Get
            ' With FirstName "X" and LastName Nothing, the result is "X " with a trailing space,
            ' because & treats Nothing as an empty string. With both unset, the result is a lone
            ' space.
            Return FirstName & " " & LastName
        End Get
    End Property

    ''' <summary>
    ''' Filled only by FindCurrentProgram. Both keep their last values, or Nothing, until that
    ''' method finds a match.
    ''' </summary>
    Public Property CurrentProgramID As Integer?
    Public Property CurrentProgramName As String

    ''' <summary>
    ''' programSource picks where the current program comes from: the child's own program links or
    ''' its schedules. A row is current when its start date is on or before today or missing, and
    ''' its stop date is on or after today or missing. The first match wins, with no ordering
    ''' applied. When nothing matches, the two current-program properties are left as they were
    ''' rather than cleared.
    ''' </summary>
    Public Sub FindCurrentProgram(programSource As Byte)
        Dim currentProgram As ChildProgram
        ' A source value that matches neither case falls through the Select without changing
        ' anything.
        Select Case programSource

            Case ProgramConstant.Source.tblChild
                ' Or rather than OrElse still works with a nullable date: a missing StartDate
                ' makes the comparison Nothing, and Nothing Or True is True. For example, a
                ' StartDate one week ago with StopDate Nothing passes both filters, while a
                ' StopDate of yesterday fails the second. A StopDate equal to today still counts.
                currentProgram = Me.ChildPrograms.Where(Function(d) d.StartDate <= Date.Today Or d.StartDate Is Nothing).Where(Function(d) d.StopDate >= Date.Today Or d.StopDate Is Nothing).FirstOrDefault
                ' No active link: CurrentProgramID and CurrentProgramName stay untouched and the
                ' method returns.
                If IsNothing(currentProgram) Then Exit Sub
                ' The matched link's Program must be available, because its ID and Name are read
                ' directly with no Nothing check.
                Me.CurrentProgramID = currentProgram.Program.ID
                Me.CurrentProgramName = currentProgram.Program.Name

            Case ProgramConstant.Source.tblSchedule
                ' AsQueryable wraps the in-memory collection, so the filters still run over it in
                ' memory. This pass keeps only active schedules and takes the first whose
                ' PrimaryProvider is True.
                Dim primarySchedule = Me.Schedules.AsQueryable.Where(Function(d) d.StartDate <= Date.Today Or d.StartDate Is Nothing).Where(Function(d) d.StopDate >= Date.Today Or d.StopDate Is Nothing).FirstOrDefault(Function(e) e.PrimaryProvider = True)
                ' A second pass with the same date filters but without the PrimaryProvider test,
                ' used as the fallback.
                Dim firstSchedule = Me.Schedules.AsQueryable.Where(Function(d) d.StartDate <= Date.Today Or d.StartDate Is Nothing).Where(Function(d) d.StopDate >= Date.Today Or d.StopDate Is Nothing).FirstOrDefault()

                ' For example, with active schedules A (PrimaryProvider False) and then B (True),
                ' B is used. If neither is primary, A is used because it comes first.
                Dim currentSchedule = If(primarySchedule IsNot Nothing, primarySchedule, firstSchedule)

                If Not IsNothing(currentSchedule) Then
                    ' Within the chosen schedule, details without a Program are skipped and the
                    ' first remaining one supplies the program. If no detail has a program,
                    ' nothing changes.
                    Dim currentScheduleDetail = currentSchedule.ScheduleDetails.Where(Function(p) p.Program IsNot Nothing).FirstOrDefault
                    If Not IsNothing(currentScheduleDetail) Then
                        ' Both values are taken from the same Program, so the ID and the name
                        ' always describe one program.
                        Me.CurrentProgramID = currentScheduleDetail.Program.ID
                        Me.CurrentProgramName = currentScheduleDetail.Program.Name
                    End If
                End If
        End Select
    End Sub

End Class
