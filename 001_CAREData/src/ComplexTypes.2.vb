' Defines Entity Framework complex types registered under the CAREData model namespace; each is a
' keyless record of scalar values that can be filled by the framework or built in code, and sent
' through data-contract or binary serialization. Every property setter follows one fixed sequence:
' a partial Changing hook, ReportPropertyChanging, validation through
' StructuralObject.SetValidValue, the field write, ReportPropertyChanged, then a partial Changed
' hook. Where a Create factory exists, it takes exactly the members marked non-nullable and
' assigns them through their setters, so the same hooks and checks run as for later edits. The
' classes share no state; each instance owns its own backing fields.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="sfrmNewTimeSheetID_cmbProgram_Result"), DataContract(IsReference:=True), Serializable()>
Partial Public Class sfrmNewTimeSheetID_cmbProgram_Result
    Inherits ComplexObject

#Region "Factory Method"

    ''' <summary>
    ''' Create a new sfrmNewTimeSheetID_cmbProgram_Result object.
    ''' </summary>
    ''' <param name="programID">Initial value of the ProgramID property.</param>
    Public Shared Function CreatesfrmNewTimeSheetID_cmbProgram_Result(programID As Integer) As sfrmNewTimeSheetID_cmbProgram_Result
        ' The factory assigns through the ProgramID property rather than the field, so the
        ' Changing hook, validation and change notification all run during construction.
        ' ProgramName is not a parameter because it is mapped as nullable and may stay Nothing.
        Dim sfrmNewTimeSheetID_cmbProgram_Result As New sfrmNewTimeSheetID_cmbProgram_Result()
        sfrmNewTimeSheetID_cmbProgram_Result.ProgramID = programID
        ' The local variable shares the class's name; inside this function that name refers to the
        ' new instance, which is returned with its one required member set.
        Return sfrmNewTimeSheetID_cmbProgram_Result
    End Function

#End Region

#Region "Complex Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property ProgramID() As Integer
        Get
            ' The getter returns the field as is; an instance built with New and never assigned
            ' reports 0, the Integer default, because nothing initialises the field.
            Return _ProgramID
        End Get
        Set(value As Integer)
            ' The partial Changing hook runs before anything else. If a body for
            ' OnProgramIDChanging is supplied, it can inspect the incoming value or reject it by
            ' throwing, and the field and listeners stay untouched; with no body the call does
            ' nothing.
            Me.OnProgramIDChanging(value)
            ' Announces the change before the field is written. ComplexObject passes the notice on
            ' to its owning entity when the instance is attached to one, so the entity's tracker
            ' can capture the original value first. The string must match the declared property
            ' name.
            Me.ReportPropertyChanging("ProgramID")
            ' For a plain Integer, SetValidValue returns the value unchanged, so every Integer,
            ' zero and negatives included, is stored. No comparison with the old value is made:
            ' assigning 5 when the field already holds 5 still raises both notifications.
            _ProgramID = StructuralObject.SetValidValue(value)
            ' Raised only after the write, so a PropertyChanged listener that reads ProgramID sees
            ' the new number rather than the old one.
            Me.ReportPropertyChanged("ProgramID")
            ' The Changed hook comes last, after notification, so any logic placed there observes
            ' the committed value and can rely on the Changing hook having already accepted it.
            Me.OnProgramIDChanged()
        End Set
    End Property
    ''' <summary>
    ''' Backing field for ProgramID. Writing it directly would skip both hooks and both
    ''' notifications, so code that needs change tracking to notice an edit should go through the
    ''' property.
    ''' </summary>
    Private _ProgramID As Integer
    Partial Private Sub OnProgramIDChanging(value As Integer)
    End Sub
    Partial Private Sub OnProgramIDChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property ProgramName() As String
        Get
            Return _ProgramName
        End Get
        Set(value As String)
            Me.OnProgramNameChanging(value)
            Me.ReportPropertyChanging("ProgramName")
            ' The second argument True tells SetValidValue that the mapping allows null, so
            ' ProgramName = Nothing is stored as Nothing without error. Passing False makes the
            ' same assignment throw, which is how Rate_Book_Name and School_District_Name behave
            ' further down.
            _ProgramName = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("ProgramName")
            Me.OnProgramNameChanged()
        End Set
    End Property
    ''' <summary>
    ''' Starts as Nothing and stays so unless assigned, which the nullable mapping on ProgramName
    ''' permits.
    ''' </summary>
    Private _ProgramName As String
    Partial Private Sub OnProgramNameChanging(value As String)
    End Sub
    Partial Private Sub OnProgramNameChanged()
    End Sub

#End Region

End Class

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="sfrmNewTimeSheetID_lstProvider_Result"), DataContract(IsReference:=True), Serializable()>
Partial Public Class sfrmNewTimeSheetID_lstProvider_Result
    Inherits ComplexObject

#Region "Factory Method"

    ''' <summary>
    ''' Create a new sfrmNewTimeSheetID_lstProvider_Result object.
    ''' </summary>
    ''' <param name="providerID">Initial value of the ProviderID property.</param>
    Public Shared Function CreatesfrmNewTimeSheetID_lstProvider_Result(providerID As Integer) As sfrmNewTimeSheetID_lstProvider_Result
        ' Creates an instance whose ProviderID is set through its setter; ProviderName, mapped as
        ' nullable, is left at Nothing for the caller to fill in or ignore.
        Dim sfrmNewTimeSheetID_lstProvider_Result As New sfrmNewTimeSheetID_lstProvider_Result()
        sfrmNewTimeSheetID_lstProvider_Result.ProviderID = providerID
        Return sfrmNewTimeSheetID_lstProvider_Result
    End Function

#End Region

#Region "Complex Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property ProviderID() As Integer
        Get
            ' Reports 0 until assigned, because the Integer field has no initializer; a reader
            ' cannot tell an unset ProviderID from an explicit 0.
            Return _ProviderID
        End Get
        Set(value As Integer)
            ' Hook before notification: if an implementation of OnProviderIDChanging throws,
            ' ReportPropertyChanging has not yet run, so no listener hears of a change that did
            ' not happen.
            Me.OnProviderIDChanging(value)
            Me.ReportPropertyChanging("ProviderID")
            ' Integers pass through SetValidValue without any range check; a caller that wants
            ' only positive IDs must enforce that in the Changing hook or before assignment.
            _ProviderID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProviderID")
            Me.OnProviderIDChanged()
        End Set
    End Property
    ''' <summary>
    ''' Data-contract serialization reads and writes this value through the DataMember-marked
    ''' property, while binary serialization under the Serializable attribute copies the field
    ''' itself.
    ''' </summary>
    Private _ProviderID As Integer
    Partial Private Sub OnProviderIDChanging(value As Integer)
    End Sub
    Partial Private Sub OnProviderIDChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property ProviderName() As String
        Get
            Return _ProviderName
        End Get
        Set(value As String)
            Me.OnProviderNameChanging(value)
            Me.ReportPropertyChanging("ProviderName")
            ' Nothing is allowed here; setting ProviderName = Nothing on a populated instance
            ' clears it and still raises the usual Changing and Changed notifications.
            _ProviderName = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("ProviderName")
            Me.OnProviderNameChanged()
        End Set
    End Property
    Private _ProviderName As String
    Partial Private Sub OnProviderNameChanging(value As String)
    End Sub
    Partial Private Sub OnProviderNameChanged()
    End Sub

#End Region

End Class

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="sfrmProvider_subLogNotes_Result"), DataContract(IsReference:=True), Serializable()>
Partial Public Class sfrmProvider_subLogNotes_Result
    Inherits ComplexObject

#Region "Factory Method"

    ''' <summary>
    ''' Create a new sfrmProvider_subLogNotes_Result object.
    ''' </summary>
    ''' <param name="iD">Initial value of the ID property.</param>
    ''' <param name="providerID">Initial value of the ProviderID property.</param>
    Public Shared Function CreatesfrmProvider_subLogNotes_Result(iD As Integer, providerID As Integer) As sfrmProvider_subLogNotes_Result
        ' Takes both non-nullable members, ID and ProviderID; the seven nullable members, LogDate
        ' through ProviderNoteTypeID, start as Nothing.
        Dim sfrmProvider_subLogNotes_Result As New sfrmProvider_subLogNotes_Result()
        ' ID is assigned before ProviderID. If a Changing hook on ID throws, ProviderID is never
        ' set and the half-built instance is lost, because the exception leaves the function
        ' before Return.
        sfrmProvider_subLogNotes_Result.ID = iD
        sfrmProvider_subLogNotes_Result.ProviderID = providerID
        Return sfrmProvider_subLogNotes_Result
    End Function

#End Region

#Region "Complex Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            ' ID here is a plain column of the result shape, not an entity key: the attribute sets
            ' EntityKeyProperty to False, and a complex type has no identity of its own.
            Return _ID
        End Get
        Set(value As Integer)
            Me.OnIDChanging(value)
            Me.ReportPropertyChanging("ID")
            _ID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ID")
            Me.OnIDChanged()
        End Set
    End Property
    Private _ID As Integer
    Partial Private Sub OnIDChanging(value As Integer)
    End Sub
    Partial Private Sub OnIDChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property ProviderID() As Integer
        Get
            Return _ProviderID
        End Get
        Set(value As Integer)
            Me.OnProviderIDChanging(value)
            Me.ReportPropertyChanging("ProviderID")
            _ProviderID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProviderID")
            Me.OnProviderIDChanged()
        End Set
    End Property
    Private _ProviderID As Integer
    Partial Private Sub OnProviderIDChanging(value As Integer)
    End Sub
    Partial Private Sub OnProviderIDChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property LogDate() As Global.System.Nullable(Of Date)
        Get
            ' Returns a Nullable(Of Date); callers should check HasValue before reading Value,
            ' since Value on an empty LogDate throws InvalidOperationException.
            Return _LogDate
        End Get
        Set(value As Global.System.Nullable(Of Date))
            Me.OnLogDateChanging(value)
            Me.ReportPropertyChanging("LogDate")
            ' SetValidValue passes a Nullable(Of Date) through unchanged, including Nothing;
            ' assigning Nothing to a LogDate that held a date leaves HasValue False afterwards. No
            ' bounds are applied to the date itself.
            _LogDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("LogDate")
            Me.OnLogDateChanged()
        End Set
    End Property
    Private _LogDate As Global.System.Nullable(Of Date)
    Partial Private Sub OnLogDateChanging(value As Global.System.Nullable(Of Date))
    End Sub
    Partial Private Sub OnLogDateChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property LogNotes() As String
        Get
            Return _LogNotes
        End Get
        Set(value As String)
            Me.OnLogNotesChanging(value)
            Me.ReportPropertyChanging("LogNotes")
            ' The True argument lets LogNotes hold Nothing, and this setter imposes no length
            ' limit on the text.
            _LogNotes = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("LogNotes")
            Me.OnLogNotesChanged()
        End Set
    End Property
    Private _LogNotes As String
    Partial Private Sub OnLogNotesChanging(value As String)
    End Sub
    Partial Private Sub OnLogNotesChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property UpdateUserID() As Global.System.Nullable(Of Integer)
        Get
            Return _UpdateUserID
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            Me.OnUpdateUserIDChanging(value)
            Me.ReportPropertyChanging("UpdateUserID")
            ' Both Nothing and any Integer are stored. Nothing is distinct from 0: UpdateUserID =
            ' 0 gives HasValue True with Value 0, whereas UpdateUserID = Nothing gives HasValue
            ' False.
            _UpdateUserID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UpdateUserID")
            Me.OnUpdateUserIDChanged()
        End Set
    End Property
    Private _UpdateUserID As Global.System.Nullable(Of Integer)
    Partial Private Sub OnUpdateUserIDChanging(value As Global.System.Nullable(Of Integer))
    End Sub
    Partial Private Sub OnUpdateUserIDChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property UpdateDate() As Global.System.Nullable(Of Date)
        Get
            Return _UpdateDate
        End Get
        Set(value As Global.System.Nullable(Of Date))
            Me.OnUpdateDateChanging(value)
            Me.ReportPropertyChanging("UpdateDate")
            ' UpdateDate and UpdateUserID are independent properties; setting one never touches
            ' the other, so keeping them consistent falls to the caller. EntryDate and EntryUserID
            ' below behave the same way.
            _UpdateDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UpdateDate")
            Me.OnUpdateDateChanged()
        End Set
    End Property
    Private _UpdateDate As Global.System.Nullable(Of Date)
    Partial Private Sub OnUpdateDateChanging(value As Global.System.Nullable(Of Date))
    End Sub
    Partial Private Sub OnUpdateDateChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property EntryUserID() As Global.System.Nullable(Of Integer)
        Get
            Return _EntryUserID
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            Me.OnEntryUserIDChanging(value)
            Me.ReportPropertyChanging("EntryUserID")
            ' Validated only for its own type, like UpdateUserID; nothing here links EntryUserID
            ' to EntryDate.
            _EntryUserID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EntryUserID")
            Me.OnEntryUserIDChanged()
        End Set
    End Property
    Private _EntryUserID As Global.System.Nullable(Of Integer)
    Partial Private Sub OnEntryUserIDChanging(value As Global.System.Nullable(Of Integer))
    End Sub
    Partial Private Sub OnEntryUserIDChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property EntryDate() As Global.System.Nullable(Of Date)
        Get
            Return _EntryDate
        End Get
        Set(value As Global.System.Nullable(Of Date))
            Me.OnEntryDateChanging(value)
            Me.ReportPropertyChanging("EntryDate")
            _EntryDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EntryDate")
            Me.OnEntryDateChanged()
        End Set
    End Property
    Private _EntryDate As Global.System.Nullable(Of Date)
    Partial Private Sub OnEntryDateChanging(value As Global.System.Nullable(Of Date))
    End Sub
    Partial Private Sub OnEntryDateChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property ProviderNoteTypeID() As Global.System.Nullable(Of Integer)
        Get
            Return _ProviderNoteTypeID
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            Me.OnProviderNoteTypeIDChanging(value)
            Me.ReportPropertyChanging("ProviderNoteTypeID")
            ' Stored as given. The setter does not check that the number refers to anything; it
            ' only records the value and announces it.
            _ProviderNoteTypeID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProviderNoteTypeID")
            Me.OnProviderNoteTypeIDChanged()
        End Set
    End Property
    Private _ProviderNoteTypeID As Global.System.Nullable(Of Integer)
    Partial Private Sub OnProviderNoteTypeIDChanging(value As Global.System.Nullable(Of Integer))
    End Sub
    Partial Private Sub OnProviderNoteTypeIDChanged()
    End Sub

#End Region

End Class

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="sfrmProviderPaymentAlert_lstAlerts_Result"), DataContract(IsReference:=True), Serializable()>
Partial Public Class sfrmProviderPaymentAlert_lstAlerts_Result
    Inherits ComplexObject

#Region "Factory Method"

    ''' <summary>
    ''' Create a new sfrmProviderPaymentAlert_lstAlerts_Result object.
    ''' </summary>
    ''' <param name="iD">Initial value of the ID property.</param>
    ''' <param name="providerID">Initial value of the providerID property.</param>
    Public Shared Function CreatesfrmProviderPaymentAlert_lstAlerts_Result(iD As Integer, providerID As Integer) As sfrmProviderPaymentAlert_lstAlerts_Result
        ' Requires ID and providerID; StartDate, StopDate and Description stay Nothing until
        ' assigned.
        Dim sfrmProviderPaymentAlert_lstAlerts_Result As New sfrmProviderPaymentAlert_lstAlerts_Result()
        sfrmProviderPaymentAlert_lstAlerts_Result.ID = iD
        ' The member name providerID begins in lowercase, unlike ProviderID in the other classes.
        ' Visual Basic resolves names without regard to case, so this line binds to the property
        ' either way, but the string passed to ReportPropertyChanging keeps the declared casing.
        sfrmProviderPaymentAlert_lstAlerts_Result.providerID = providerID
        Return sfrmProviderPaymentAlert_lstAlerts_Result
    End Function

#End Region

#Region "Complex Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            Me.OnIDChanging(value)
            Me.ReportPropertyChanging("ID")
            _ID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ID")
            Me.OnIDChanged()
        End Set
    End Property
    Private _ID As Integer
    Partial Private Sub OnIDChanging(value As Integer)
    End Sub
    Partial Private Sub OnIDChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property providerID() As Integer
        Get
            Return _providerID
        End Get
        Set(value As Integer)
            Me.OnproviderIDChanging(value)
            ' The notification string is spelled providerID exactly as the property is declared,
            ' so code that matches on the property name must use this casing for this class.
            Me.ReportPropertyChanging("providerID")
            _providerID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("providerID")
            Me.OnproviderIDChanged()
        End Set
    End Property
    Private _providerID As Integer
    Partial Private Sub OnproviderIDChanging(value As Integer)
    End Sub
    Partial Private Sub OnproviderIDChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property StartDate() As Global.System.Nullable(Of Date)
        Get
            Return _StartDate
        End Get
        Set(value As Global.System.Nullable(Of Date))
            Me.OnStartDateChanging(value)
            Me.ReportPropertyChanging("StartDate")
            ' Each date setter validates only its own value: a StopDate earlier than StartDate is
            ' stored without complaint, and either date may be Nothing while the other holds a
            ' value.
            _StartDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StartDate")
            Me.OnStartDateChanged()
        End Set
    End Property
    Private _StartDate As Global.System.Nullable(Of Date)
    Partial Private Sub OnStartDateChanging(value As Global.System.Nullable(Of Date))
    End Sub
    Partial Private Sub OnStartDateChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property StopDate() As Global.System.Nullable(Of Date)
        Get
            Return _StopDate
        End Get
        Set(value As Global.System.Nullable(Of Date))
            Me.OnStopDateChanging(value)
            Me.ReportPropertyChanging("StopDate")
            ' Because the two dates are independent, the order in which StartDate and StopDate are
            ' assigned makes no difference to the stored result.
            _StopDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StopDate")
            Me.OnStopDateChanged()
        End Set
    End Property
    Private _StopDate As Global.System.Nullable(Of Date)
    Partial Private Sub OnStopDateChanging(value As Global.System.Nullable(Of Date))
    End Sub
    Partial Private Sub OnStopDateChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property Description() As String
        Get
            Return _Description
        End Get
        Set(value As String)
            Me.OnDescriptionChanging(value)
            Me.ReportPropertyChanging("Description")
            ' Description accepts Nothing because the True argument marks it nullable.
            _Description = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Description")
            Me.OnDescriptionChanged()
        End Set
    End Property
    Private _Description As String
    Partial Private Sub OnDescriptionChanging(value As String)
    End Sub
    Partial Private Sub OnDescriptionChanged()
    End Sub

#End Region

End Class

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="sfrmSchedule_subFixedFee_Program_Result"), DataContract(IsReference:=True), Serializable()>
Partial Public Class sfrmSchedule_subFixedFee_Program_Result
    Inherits ComplexObject

#Region "Complex Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property ProgramID() As Global.System.Nullable(Of Integer)
        Get
            ' This class has no factory method; every member is mapped as nullable, so New alone
            ' yields an instance with ProgramID and ProgramName both Nothing.
            Return _ProgramID
        End Get
        Set(value As Global.System.Nullable(Of Integer))
            Me.OnProgramIDChanging(value)
            Me.ReportPropertyChanging("ProgramID")
            ' Unlike the Integer ProgramID in sfrmNewTimeSheetID_cmbProgram_Result, this ProgramID
            ' is Nullable(Of Integer), so Nothing is a legal value and readers must test HasValue
            ' before using it.
            _ProgramID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProgramID")
            Me.OnProgramIDChanged()
        End Set
    End Property
    Private _ProgramID As Global.System.Nullable(Of Integer)
    Partial Private Sub OnProgramIDChanging(value As Global.System.Nullable(Of Integer))
    End Sub
    Partial Private Sub OnProgramIDChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property ProgramName() As String
        Get
            Return _ProgramName
        End Get
        Set(value As String)
            Me.OnProgramNameChanging(value)
            Me.ReportPropertyChanging("ProgramName")
            _ProgramName = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("ProgramName")
            Me.OnProgramNameChanged()
        End Set
    End Property
    Private _ProgramName As String
    Partial Private Sub OnProgramNameChanging(value As String)
    End Sub
    Partial Private Sub OnProgramNameChanged()
    End Sub

#End Region

End Class

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="sfrmSchedule_ValidateFamilyLock_Result"), DataContract(IsReference:=True), Serializable()>
Partial Public Class sfrmSchedule_ValidateFamilyLock_Result
    Inherits ComplexObject

#Region "Complex Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property IsValid() As Global.System.Nullable(Of Boolean)
        Get
            ' Three states are possible: True, False and Nothing. In Visual Basic, If
            ' result.IsValid Then treats Nothing as False, and If Not result.IsValid Then also
            ' skips its body for Nothing, because Not Nothing is still Nothing; test HasValue
            ' first when the Nothing case must be handled.
            Return _IsValid
        End Get
        Set(value As Global.System.Nullable(Of Boolean))
            Me.OnIsValidChanging(value)
            Me.ReportPropertyChanging("IsValid")
            ' Nothing is kept as Nothing rather than turned into False, so the three-state value
            ' survives assignment through the setter.
            _IsValid = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("IsValid")
            Me.OnIsValidChanged()
        End Set
    End Property
    Private _IsValid As Global.System.Nullable(Of Boolean)
    Partial Private Sub OnIsValidChanging(value As Global.System.Nullable(Of Boolean))
    End Sub
    Partial Private Sub OnIsValidChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property ErrorMessage() As String
        Get
            ' ErrorMessage is read independently of IsValid; this class does not enforce any
            ' relation between them, such as a message being present only when IsValid is False.
            Return _ErrorMessage
        End Get
        Set(value As String)
            Me.OnErrorMessageChanging(value)
            Me.ReportPropertyChanging("ErrorMessage")
            _ErrorMessage = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("ErrorMessage")
            Me.OnErrorMessageChanged()
        End Set
    End Property
    Private _ErrorMessage As String
    Partial Private Sub OnErrorMessageChanging(value As String)
    End Sub
    Partial Private Sub OnErrorMessageChanged()
    End Sub

#End Region

End Class

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="sfrmSearch_Program_Result"), DataContract(IsReference:=True), Serializable()>
Partial Public Class sfrmSearch_Program_Result
    Inherits ComplexObject

#Region "Factory Method"

    ''' <summary>
    ''' Create a new sfrmSearch_Program_Result object.
    ''' </summary>
    ''' <param name="prog_ID">Initial value of the Prog_ID property.</param>
    Public Shared Function CreatesfrmSearch_Program_Result(prog_ID As Integer) As sfrmSearch_Program_Result
        ' Only Prog_ID is required; Program_Name is nullable and starts as Nothing. The
        ' underscore-separated names appear unchanged in the notification strings as well.
        Dim sfrmSearch_Program_Result As New sfrmSearch_Program_Result()
        sfrmSearch_Program_Result.Prog_ID = prog_ID
        Return sfrmSearch_Program_Result
    End Function

#End Region

#Region "Complex Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property Prog_ID() As Integer
        Get
            Return _Prog_ID
        End Get
        Set(value As Integer)
            Me.OnProg_IDChanging(value)
            Me.ReportPropertyChanging("Prog_ID")
            _Prog_ID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Prog_ID")
            Me.OnProg_IDChanged()
        End Set
    End Property
    Private _Prog_ID As Integer
    Partial Private Sub OnProg_IDChanging(value As Integer)
    End Sub
    Partial Private Sub OnProg_IDChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property Program_Name() As String
        Get
            Return _Program_Name
        End Get
        Set(value As String)
            Me.OnProgram_NameChanging(value)
            Me.ReportPropertyChanging("Program_Name")
            _Program_Name = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Program_Name")
            Me.OnProgram_NameChanged()
        End Set
    End Property
    Private _Program_Name As String
    Partial Private Sub OnProgram_NameChanging(value As String)
    End Sub
    Partial Private Sub OnProgram_NameChanged()
    End Sub

#End Region

End Class

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="sfrmSearch_RateBook_Result"), DataContract(IsReference:=True), Serializable()>
Partial Public Class sfrmSearch_RateBook_Result
    Inherits ComplexObject

#Region "Factory Method"

    ''' <summary>
    ''' Create a new sfrmSearch_RateBook_Result object.
    ''' </summary>
    ''' <param name="iD">Initial value of the ID property.</param>
    ''' <param name="rate_Book_Name">Initial value of the Rate_Book_Name property.</param>
    Public Shared Function CreatesfrmSearch_RateBook_Result(iD As Integer, rate_Book_Name As String) As sfrmSearch_RateBook_Result
        ' Both parameters are required. The null check on the name happens in the Rate_Book_Name
        ' setter, so passing Nothing for rate_Book_Name makes this factory throw after ID has
        ' already been set; the exception leaves the function and no instance is returned.
        Dim sfrmSearch_RateBook_Result As New sfrmSearch_RateBook_Result()
        sfrmSearch_RateBook_Result.ID = iD
        sfrmSearch_RateBook_Result.Rate_Book_Name = rate_Book_Name
        Return sfrmSearch_RateBook_Result
    End Function

#End Region

#Region "Complex Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            Me.OnIDChanging(value)
            Me.ReportPropertyChanging("ID")
            _ID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ID")
            Me.OnIDChanged()
        End Set
    End Property
    Private _ID As Integer
    Partial Private Sub OnIDChanging(value As Integer)
    End Sub
    Partial Private Sub OnIDChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property Rate_Book_Name() As String
        Get
            Return _Rate_Book_Name
        End Get
        Set(value As String)
            Me.OnRate_Book_NameChanging(value)
            Me.ReportPropertyChanging("Rate_Book_Name")
            ' False marks the string as non-nullable: SetValidValue throws a ConstraintException
            ' when value is Nothing, and the field keeps its previous value.
            ' ReportPropertyChanging on the line above has already run by then, so listeners can
            ' receive a Changing notice with no matching Changed notice.
            _Rate_Book_Name = StructuralObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("Rate_Book_Name")
            Me.OnRate_Book_NameChanged()
        End Set
    End Property
    ''' <summary>
    ''' An instance created with New holds Nothing here until assigned, since the null check runs
    ''' only in the setter; the factory is the path that guarantees a value.
    ''' </summary>
    Private _Rate_Book_Name As String
    Partial Private Sub OnRate_Book_NameChanging(value As String)
    End Sub
    Partial Private Sub OnRate_Book_NameChanged()
    End Sub

#End Region

End Class

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="sfrmSearch_School_Result"), DataContract(IsReference:=True), Serializable()>
Partial Public Class sfrmSearch_School_Result
    Inherits ComplexObject

#Region "Factory Method"

    ''' <summary>
    ''' Create a new sfrmSearch_School_Result object.
    ''' </summary>
    ''' <param name="school_ID">Initial value of the School_ID property.</param>
    Public Shared Function CreatesfrmSearch_School_Result(school_ID As Integer) As sfrmSearch_School_Result
        ' Only School_ID is required; School_Name, Street_Address and City are nullable strings
        ' left at Nothing.
        Dim sfrmSearch_School_Result As New sfrmSearch_School_Result()
        sfrmSearch_School_Result.School_ID = school_ID
        Return sfrmSearch_School_Result
    End Function

#End Region

#Region "Complex Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property School_ID() As Integer
        Get
            Return _School_ID
        End Get
        Set(value As Integer)
            Me.OnSchool_IDChanging(value)
            Me.ReportPropertyChanging("School_ID")
            _School_ID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("School_ID")
            Me.OnSchool_IDChanged()
        End Set
    End Property
    Private _School_ID As Integer
    Partial Private Sub OnSchool_IDChanging(value As Integer)
    End Sub
    Partial Private Sub OnSchool_IDChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property School_Name() As String
        Get
            Return _School_Name
        End Get
        Set(value As String)
            Me.OnSchool_NameChanging(value)
            Me.ReportPropertyChanging("School_Name")
            ' All three string members of this class pass True, so each may be Nothing on its own;
            ' no combined check ties School_Name, Street_Address and City together.
            _School_Name = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("School_Name")
            Me.OnSchool_NameChanged()
        End Set
    End Property
    Private _School_Name As String
    Partial Private Sub OnSchool_NameChanging(value As String)
    End Sub
    Partial Private Sub OnSchool_NameChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property Street_Address() As String
        Get
            Return _Street_Address
        End Get
        Set(value As String)
            Me.OnStreet_AddressChanging(value)
            Me.ReportPropertyChanging("Street_Address")
            _Street_Address = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Street_Address")
            Me.OnStreet_AddressChanged()
        End Set
    End Property
    Private _Street_Address As String
    Partial Private Sub OnStreet_AddressChanging(value As String)
    End Sub
    Partial Private Sub OnStreet_AddressChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property City() As String
        Get
            Return _City
        End Get
        Set(value As String)
            Me.OnCityChanging(value)
            Me.ReportPropertyChanging("City")
            _City = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("City")
            Me.OnCityChanged()
        End Set
    End Property
    Private _City As String
    Partial Private Sub OnCityChanging(value As String)
    End Sub
    Partial Private Sub OnCityChanged()
    End Sub

#End Region

End Class

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="sfrmSearch_SchoolDistrict_Result"), DataContract(IsReference:=True), Serializable()>
Partial Public Class sfrmSearch_SchoolDistrict_Result
    Inherits ComplexObject

#Region "Factory Method"

    ''' <summary>
    ''' Create a new sfrmSearch_SchoolDistrict_Result object.
    ''' </summary>
    ''' <param name="dist_ID">Initial value of the Dist_ID property.</param>
    ''' <param name="school_District_Name">Initial value of the School_District_Name property.</param>
    Public Shared Function CreatesfrmSearch_SchoolDistrict_Result(dist_ID As Integer, school_District_Name As String) As sfrmSearch_SchoolDistrict_Result
        ' Follows the same rule as the RateBook factory: both arguments are required, and a
        ' Nothing name makes the School_District_Name setter throw after Dist_ID has already been
        ' assigned.
        Dim sfrmSearch_SchoolDistrict_Result As New sfrmSearch_SchoolDistrict_Result()
        sfrmSearch_SchoolDistrict_Result.Dist_ID = dist_ID
        sfrmSearch_SchoolDistrict_Result.School_District_Name = school_District_Name
        Return sfrmSearch_SchoolDistrict_Result
    End Function

#End Region

#Region "Complex Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property Dist_ID() As Integer
        Get
            Return _Dist_ID
        End Get
        Set(value As Integer)
            Me.OnDist_IDChanging(value)
            Me.ReportPropertyChanging("Dist_ID")
            ' Dist_ID, like the other Integer IDs in these classes, is stored without a range
            ' check.
            _Dist_ID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Dist_ID")
            Me.OnDist_IDChanged()
        End Set
    End Property
    Private _Dist_ID As Integer
    Partial Private Sub OnDist_IDChanging(value As Integer)
    End Sub
    Partial Private Sub OnDist_IDChanged()
    End Sub

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property School_District_Name() As String
        Get
            Return _School_District_Name
        End Get
        Set(value As String)
            Me.OnSchool_District_NameChanging(value)
            Me.ReportPropertyChanging("School_District_Name")
            ' Non-nullable string: SetValidValue with False rejects Nothing with a
            ' ConstraintException. The Changing hook and ReportPropertyChanging have already run
            ' by then, while the field keeps its previous value and ReportPropertyChanged is never
            ' reached.
            _School_District_Name = StructuralObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("School_District_Name")
            Me.OnSchool_District_NameChanged()
        End Set
    End Property
    ''' <summary>
    ''' Holds the district name; although the mapping is non-nullable, the value is only certain to
    ''' be non-Nothing once it has been assigned through the property or the factory.
    ''' </summary>
    Private _School_District_Name As String
    Partial Private Sub OnSchool_District_NameChanging(value As String)
    End Sub
    Partial Private Sub OnSchool_District_NameChanged()
    End Sub

#End Region

End Class
