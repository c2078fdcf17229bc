''' <summary>
''' Gives rights-checked access to Program records, and every read or write asks SecurityValidations
''' for the matching view, add, edit or delete right first, throwing ModelValidationException with
''' its ErrorSummary when refused. Create and Update then run CustomPropertiesValidations and the
''' ProgramValidator set as PrimaryValidator. Delete runs ProgramDeletionValidator, which calls back
''' into this repository's Has* queries to refuse programs that still have linked rows. Create and
''' Update return the saved program's row from ProgramDisplayList rather than the entity.
''' </summary>
Public Class ProgramRepository
    Inherits EntityListRepository(Of Program)

    ''' <summary>
    ''' Runs the field-level checks and is also assigned to PrimaryValidator, so Create and Update
    ''' reach the same instance through either name.
    ''' </summary>
    Public ProgramValidator As ProgramValidator
    ''' <summary>
    ''' Kept as a typed field so Delete can call it directly and read its Message after a refusal.
    ''' </summary>
    Public ProgramDeletionValidations As ProgramDeletionValidator

    ''' <summary>
    ''' Both validators take Me, so they are built here, after MyBase.New has set up the entity
    ''' context their queries depend on.
    ''' </summary>
    Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)
        MyBase.CAREDataRepository = New CAREDataRepository(EntityData, Username)
        Me.ObjectName = "SetupProgramForm"
        Me.CannotAddMessage = "You do not have permission to add a new entry."
        Me.CannotDeleteMessage = "You do not have permission to delete entries."
        Me.CannotEditMessage = "You do not have permission to edit entries."
        Me.CannotViewMessage = "You do not have permission to view entries."

        ' The deletion validator goes into the base Validators collection and is also held in its
        ' own field.
        Me.ProgramDeletionValidations = New ProgramDeletionValidator(Me)
        Me.Validators.Add(Me.ProgramDeletionValidations)
        Me.ProgramValidator = New ProgramValidator(Me)
        Me.PrimaryValidator = Me.ProgramValidator
        Me.EntityGroup = "Programs"
        ' Called last, once the messages, validators and EntityGroup have been assigned.
        Me.Initialize()
    End Sub

#Region "Overrides"

    ''' <summary>
    ''' The rights check passes 0 as its second argument; a missing ID gives Nothing rather than an
    ''' exception.
    ''' </summary>
    Public Overrides Function Find(id As Integer) As Program
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Return Entities.Programs.FirstOrDefault(Function(i) i.ID = id)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Same lookup as Find but skips HasViewRights, so it never throws for lack of view rights.
    ''' </summary>
    Public Function FindWithoutRightsCheck(id As Integer) As Program
        Return Entities.Programs.FirstOrDefault(Function(i) i.ID = id)
    End Function

    ''' <summary>
    ''' The optional id is not used in the query, so all programs are returned, sorted by Name.
    ''' </summary>
    Public Overrides Function List(Optional id As Integer = Nothing) As List(Of Program)
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Return Entities.Programs.OrderBy(Function(n) n.Name).ToList()
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    ''' <summary>
    ''' Returns True or throws; a refused right or a failing linked-record check never yields False.
    ''' </summary>
    Public Overrides Function Delete([record] As Program) As Boolean
        If SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0) Then
            ' The linked-record checks run before DeleteObject, so a blocked program is never
            ' removed from the context.
            If Me.ProgramDeletionValidations.Validate([record]) Then
                Me.Entities.DeleteObject([record])
                Me.SaveChanges()
                Return True
            Else
                ' The message names the first kind of linked data found, as set by
                ' ValidateLinkedRecords.
                Throw New ModelValidation.ModelValidationException(Me.ProgramDeletionValidations.Message)
            End If
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Shadows hides the base Create, so only calls made through a ProgramRepository-typed
    ''' reference reach this version.
    ''' </summary>
    Public Shadows Function Create([record] As Program) As SetupProgram_ProgramListItem
        Dim entityRecord As Object = New Object()
        ' The record is held as Object so that AddToPrograms and the later .ID lookup bind at run
        ' time.
        entityRecord = [record]
        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            ' Custom properties are checked before the ProgramValidator rules, so their
            ' ErrorSummary wins when both would fail.
            If CustomPropertiesValidations.Validate(entityRecord) Then
                If Me.PrimaryValidator.Validate([record]) Then
                    Me.Entities.AddToPrograms(entityRecord)
                    Me.SaveChanges()
                    ' After SaveChanges the new ID is filled in. The display list built with
                    ' argument 2 is searched for the row whose ProgramID matches, and Nothing
                    ' comes back if no row has it.
                    Return Me.ProgramDisplayList(2).Find(Function(e) e.ProgramID = entityRecord.ID)
                Else
                    Throw New ModelValidation.ModelValidationException(Me.CreateExceptionMessage)
                End If
            Else
                Throw New ModelValidation.ModelValidationException(CustomPropertiesValidations.ErrorSummary)
            End If
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Unlike Create, nothing is added to the context; SaveChanges persists whatever changes
    ''' Entities already holds for the record.
    ''' </summary>
    Public Shadows Function Update([record] As Program) As SetupProgram_ProgramListItem
        Dim entityRecord As Object = New Object()
        entityRecord = [record]
        If SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
            If CustomPropertiesValidations.Validate(entityRecord) Then
                If Me.PrimaryValidator.Validate([record]) Then
                    Me.SaveChanges()
                    Return ProgramDisplayList(2).Find(Function(e) e.ProgramID = entityRecord.ID)
                Else
                    Throw New ModelValidation.ModelValidationException(Me.UpdateExceptionMessage)
                End If
            Else
                Throw New ModelValidation.ModelValidationException(CustomPropertiesValidations.ErrorSummary)
            End If

        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

#End Region

#Region "Lists"

    ''' <summary>
    ''' Materialises the SetupProgram_ProgramList result with ToList, so every call runs the query
    ''' again.
    ''' </summary>
    Public Function ProgramDisplayList(ByVal display? As Integer) As List(Of SetupProgram_ProgramListItem)
        Return Me.Entities.SetupProgram_ProgramList(display).ToList
    End Function

#End Region

#Region "Check For Children"

    Public Function SearchProgram(ProgramID? As Integer, ProgramName As String) As IQueryable(Of SearchProgramResult)
        ' ToList runs the search at once, and AsQueryable only wraps the in-memory list, so
        ' further filtering by callers happens in memory.
        Return Me.Entities.SearchProgram(ProgramID, ProgramName).ToList.AsQueryable
    End Function

    Public Function HasChildrenEnrolled(ProgramID As Integer) As Boolean
        ' FirstOrDefault returning a row means at least one ScheduleDetails entry points at this
        ' program. This check goes through the Program navigation property, whereas the others
        ' compare a ProgramID column.
        Return Not Me.Entities.ScheduleDetails.FirstOrDefault(Function(e) e.Program.ID = ProgramID) Is Nothing
    End Function

    Public Function HasProviderPaymentHistoryItems(programID As Integer) As Boolean
        ' True as soon as any payment history row carries this ProgramID; archived rows are
        ' checked separately below.
        Return Not Me.Entities.ProviderPaymentHistoryItems.FirstOrDefault(Function(e) e.ProgramID = programID) Is Nothing
    End Function

    Public Function HasProviderPaymentHistoryArchiveItems(programID As Integer) As Boolean
        Return Not Me.Entities.ProviderPaymentHistoryArchiveItems.FirstOrDefault(Function(e) e.ProgramID = programID) Is Nothing
    End Function

    Public Function HasFamilyFeeHistoryItems(programID As Integer) As Boolean
        Return Not Me.Entities.FamilyFeeHistoryItems.FirstOrDefault(Function(e) e.ProgramID = programID) Is Nothing
    End Function

    Public Function HasFamilyFeeHistoryArchivedItems(programID As Integer) As Boolean
        Return Not Me.Entities.FamilyFeeHistoryArchiveItems.FirstOrDefault(Function(e) e.ProgramID = programID) Is Nothing
    End Function

#End Region


End Class

''' <summary>
''' Runs every configured field rule against a Program and reports overall validity through IsValid.
''' </summary>
Public Class ProgramValidator
    Inherits ModelValidation.ValidatorBase
    Implements ModelValidation.ICustomEntityValidator(Of Program)

    Private repository As ProgramRepository
    ''' <summary>
    ''' Holds the record from the most recent Validate call.
    ''' </summary>
    Private entityRecord As Program

    Sub New(ByRef repository As ProgramRepository)
        Me.IsValid = True
        Me.Validations = New List(Of ModelValidation.ValidationBase)
        Me.repository = repository
        ' Each rule is given a property name and the message shown when that property fails.
        Me.Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("Name", "You must enter a name."))
        Me.Validations.Add(New ModelValidation.Validations.ValidateNumeric("MaxAgeLimit", "The max age has to be numeric value."))
        Me.Validations.Add(New ModelValidation.Validations.ValidateNumeric("TotalEncumb", "The total Encumbrance has to be a numeric value."))
        Me.Validations.Add(New ModelValidation.Validations.ValidateNumeric("ReimbursementRate", "The Reimbursement Rate has to be a numeric value."))
        Me.Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("FamilyFeeSchedule", "You must select a Family Fee Schedule."))
        Me.Validations.Add(New ModelValidation.Validations.ValidateNotEmpty("RMRDescriptionID", "You must select a RMR Description."))
        Me.Validations.Add(New ModelValidation.Validations.ValidateDate("ContractServicePeriodStartDate", "A valid date is required."))
        Me.Validations.Add(New ModelValidation.Validations.ValidateDate("ContractServicePeriodStopDate", "A valid date is required."))

    End Sub

    ''' <summary>
    ''' Every rule is run even after one fails, so all failing rules get to record their messages.
    ''' IsValid is reset first, so an earlier failure doesn't carry over to this call.
    ''' </summary>
    Public Overloads Function Validate(ByRef recordToValidate As Program) As Boolean Implements ModelValidation.ICustomEntityValidator(Of Program).Validate
        IsValid = True
        Me.entityRecord = recordToValidate
        For Each v As ModelValidation.ValidationBase In Me.Validations
            If Not v.Validate(Me.entityRecord) Then
                Me.IsValid = False
            End If
        Next
        Return Me.IsValid
    End Function

End Class

''' <summary>
''' Decides whether a Program may be deleted by running ValidateLinkedRecords, which asks the
''' repository for dependent data.
''' </summary>
Public Class ProgramDeletionValidator
    Inherits ModelValidation.ValidatorBase
    Implements ModelValidation.ICustomEntityValidator(Of Program)
    ''' <summary>
    ''' Holds the message of the failing rule so that Delete can put it in the exception it throws.
    ''' </summary>
    Public Message As String = ""

    Private repository As ProgramRepository
    Private recordToValidate As Program

    Sub New(ByRef repository As ProgramRepository)
        Me.IsValid = True
        Me.Validations = New List(Of ModelValidation.ValidationBase)
        Me.repository = repository
        Me.Validations.Add(New ValidateLinkedRecords("ProgramID", Me.repository))
    End Sub

    ''' <summary>
    ''' One rule that tests five kinds of dependent data in a fixed order and fails on the first one
    ''' found.
    ''' </summary>
    Public Class ValidateLinkedRecords
        Inherits ModelValidation.ValidationBase
        Private repository As ProgramRepository

        Sub New(_field As String, ByRef repository As ProgramRepository)
            ' The message is left empty here because it depends on which check fails;
            ' ValidateLinkedRecords fills it in at validation time.
            MyBase.New(_field, "", ModelValidation.ValidationScope.Server)
            Me.repository = repository
        End Sub

        ''' <summary>
        ''' dataObject is typed Object, so .Name and the calls to the Check functions below are
        ''' resolved at run time. The ElseIf chain stops at the first match: a program with both
        ''' enrolled children and payments reports only the children.
        ''' </summary>
        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            If Me.CheckChildrenEnrolled(dataObject) Then
                Me.Message = "The " + dataObject.Name + " program has children enrolled.  The program cannot be deleted."
                Return False
            ElseIf Me.CheckProviderPaymentHistoryItems(dataObject) Then
                Me.Message = "The " + dataObject.Name + " program has payments in the system.  The program cannot be deleted."
                Return False
            ElseIf Me.CheckProviderPaymentHistoryArchiveItems(dataObject) Then
                Me.Message = "The " + dataObject.Name + " program has archived payments in the system.  The program cannot be deleted."
                Return False
            ElseIf Me.CheckFamilyFeeHistoryItems(dataObject) Then
                Me.Message = "The " + dataObject.Name + " program has Program fees in the system.  The Program cannot be deleted."
                Return False
            ElseIf Me.CheckFamilyFeeHistoryArchivedItems(dataObject) Then
                Me.Message = "The " + dataObject.Name + " program has Program archived fees in the system.  The Program cannot be deleted."
                Return False
            Else
                Return True
            End If

        End Function

        ''' <summary>
        ''' Each Check function forwards the program's ID to the matching repository query.
        ''' </summary>
        Public Function CheckChildrenEnrolled(ByRef program As Program) As Boolean
            Return Me.repository.HasChildrenEnrolled(program.ID)
        End Function

        Public Function CheckProviderPaymentHistoryItems(ByRef program As Program) As Boolean
            Return Me.repository.HasProviderPaymentHistoryItems(program.ID)
        End Function

        Public Function CheckProviderPaymentHistoryArchiveItems(ByRef program As Program) As Boolean
            Return Me.repository.HasProviderPaymentHistoryArchiveItems(program.ID)
        End Function

        Public Function CheckFamilyFeeHistoryItems(ByRef program As Program) As Boolean
            Return Me.repository.HasFamilyFeeHistoryItems(program.ID)
        End Function

        Public Function CheckFamilyFeeHistoryArchivedItems(ByRef program As Program) As Boolean
            Return Me.repository.HasFamilyFeeHistoryArchivedItems(program.ID)
        End Function

    End Class

    ''' <summary>
    ''' If a rule fails, Message takes that rule's message; with several failing rules, the last
    ''' one's message is kept.
    ''' </summary>
    Public Overloads Function Validate(ByRef recordToValidate As Program) As Boolean Implements ModelValidation.ICustomEntityValidator(Of Program).Validate
        IsValid = True
        Me.recordToValidate = recordToValidate
        For Each v As ModelValidation.ValidationBase In Me.Validations
            If Not v.Validate(Me.recordToValidate) Then
                Me.Message = v.Message
                Me.IsValid = False
            End If
        Next
        Return Me.IsValid
    End Function

End Class
