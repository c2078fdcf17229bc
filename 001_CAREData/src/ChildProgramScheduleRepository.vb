''' <summary>
''' Manages a child's program schedule rows. It reads and updates them through database routines on
''' the entity context, sets a child's default program, and builds family notices from stored
''' templates. Every read and write first passes a security check held by the base class, and a
''' failed check throws a ModelValidationException with the matching message. The constructor must
''' run before any other member, because it wires the shared data repository, the validators and the
''' family division that the rights checks use. Update runs the rights checks first, then
''' custom-property validation, then the schedule validator, and only then calls the stored update.
''' </summary>
Public Class ChildProgramScheduleRepository
    Inherits EntityListRepository(Of ChildProgramSchedule)

    Public ChildProgramValidations As ChildProgramScheduleValidator
    Public FamilyNOARepository As FamilyNOARepository

    ''' <summary>
    ''' childID defaults to 0. When no child has that ID, the family division and family fields stay
    ''' unset.
    ''' </summary>
    Sub New(ByRef EntityData As CAREEntities, Username As String, Optional childID As Integer = 0)
        MyBase.New(EntityData, Username)
        ' The shared data repository supplies the child and notice repositories used later, so it
        ' must exist before FamilyNOARepository is read from it.
        Me.CAREDataRepository = New CAREDataRepository(EntityData, Username)
        Me.FamilyNOARepository = CAREDataRepository.FamilyNOARepository

        ObjectName = "ChildProgramsForm"

        CannotAddMessage = "You do not have permission to add child programs."
        CannotDeleteMessage = "You do not have permission to remove child programs."
        CannotEditMessage = "You do not have permission to edit child programs."
        CannotViewMessage = "You do not have permission to view child programs."

        CustomPropertiesValidations = New ModelValidation.CustomPropertiesValidator(CAREDataRepository, ObjectName)
        Me.Validators.Add(CustomPropertiesValidations)
        ' Passing Me lets the validator keep a reference back to this repository.
        ChildProgramValidations = New ChildProgramScheduleValidator(Me)

        ' PrimaryValidator is the validator that Update runs after the custom-property check
        ' passes.
        Me.PrimaryValidator = ChildProgramValidations
        EntityGroup = "ChildPrograms"
        SetFamilyDivisionID(childID)

        ' Initialize runs last, after the object name, the messages, the validators and the
        ' division are all set.
        Me.Initialize()
    End Sub

    ''' <summary>
    ''' Uses the same stored query as List, with the schedule ID in the first argument, and returns
    ''' only the first row, or Nothing when no row matches.
    ''' </summary>
    Public Overrides Function Find(id As Integer) As ChildProgramSchedule
        If SecurityValidations.HasViewRights(Me.CannotViewMessage) Then

            Find = Entities.ChildProgramSchedules(id, Nothing).FirstOrDefault()
        Else
            Throw New CAREData.ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function List(Optional childID As Integer = 0) As List(Of ChildProgramSchedule)
        If SecurityValidations.HasViewRights(Me.CannotViewMessage) Then
            List = Entities.ChildProgramSchedules(childID, Nothing).ToList
        Else
            Throw New CAREData.ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' OldProgramID goes to the stored update together with the record's new ProgramID. Each failed
    ''' check throws, and the checks run in order, so a record is validated only after both rights
    ''' checks pass.
    ''' </summary>
    Public Overloads Function Update(record As ChildProgramSchedule, OldProgramID As Integer, Optional childID As Integer = 0) As ChildProgramSchedule
        'Validate record
        Dim recordToValidate = New ChildProgramSchedule
        recordToValidate = record

        If SecurityValidations.HasEditRights(Me.CannotEditMessage) Then
            ' The division comes from the schedule's child's family. An unknown ScheduleID passes
            ' division 0 to the check.
            If SecurityValidations.CheckDivisionRights(UserID, GetFamilyDivisionID(record.ScheduleID), "Edit") Then
                If CustomPropertiesValidations.Validate(recordToValidate) Then
                    If Me.PrimaryValidator.Validate(record) Then
                        'Pay type to R=01 or P=02
                        Dim payType As String = IIf(recordToValidate.PaymentType = "R", "01", "02")
                        Entities.UpdateChildProgramSchedule(recordToValidate.ScheduleID, childID, recordToValidate.StartDate, recordToValidate.StopDate, payType, OldProgramID, recordToValidate.ProgramID, UserID)
                        ' Re-reading after the update returns the stored state rather than the
                        ' record passed in. The result is Nothing when the schedule is not in that
                        ' child's list.
                        Update = List(childID).Where(Function(s) s.ScheduleID = recordToValidate.ScheduleID).FirstOrDefault()
                    Else
                        Throw New CAREData.ModelValidation.ModelValidationException(Me.UpdateExceptionMessage)
                    End If
                Else
                    Throw New CAREData.ModelValidation.ModelValidationException(CustomPropertiesValidations.ErrorSummary)
                End If
            Else
                Throw New CAREData.ModelValidation.ModelValidationException("You do not have permission to edit data for families outside of your division.")
            End If
        Else

            Throw New CAREData.ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Returns the row count that the stored routine reports. A null ProgramID is passed through
    ''' unchanged. The child is loaded through ChildRepository.Find, which applies its own view
    ''' check.
    ''' </summary>
    Function UpdateDefaultProgram(ChildID As Integer, ProgramID As Integer?) As Integer

        Dim child As Child = Me.CAREDataRepository.ChildRepository.Find(ChildID)

        ' The edit right is checked against the child's family rather than against the division.
        If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", , child.FamilyID) Then

            Dim RowsUpdated As Integer = Entities.Child_DefaultProgram(ChildID, ProgramID, UserID)
            Return RowsUpdated
        Else
            Throw New CAREData.ModelValidation.ModelValidationException("You do not have permission to edit data for this child.")
        End If

    End Function

    ''' <summary>
    ''' Loads the schedule together with its child and family to read the family's division. Returns
    ''' 0 when no schedule has that ID.
    ''' </summary>
    Private Function GetFamilyDivisionID(scheduleID As Integer) As Integer

        Dim dvid As Integer
        Dim ScheduleResult = Entities.Schedules.Include("Child.Family").Where(Function(c) c.ID = scheduleID).FirstOrDefault
        If ScheduleResult IsNot Nothing Then

            dvid = ScheduleResult.Child.Family.DivisionID
        Else
            dvid = 0
        End If

        Return dvid

    End Function

    ''' <summary>
    ''' Stores the child's family division and family ID on the base class for later rights checks.
    ''' When no child matches, both fields keep their previous values.
    ''' </summary>
    Private Sub SetFamilyDivisionID(childID As Integer)

        Dim ChildResult = Entities.Children.Include("Family").Where(Function(c) c.ID = childID).FirstOrDefault
        If ChildResult IsNot Nothing Then

            Me.familyDivisionID = ChildResult.Family.DivisionID
            Me.UserFamilyID = ChildResult.FamilyID
        End If

    End Sub

    ''' <summary>
    ''' Reads the system option GenerateNewProgramNOA and returns 0 when the option is empty.
    ''' </summary>
    Public Function GenerateNewProgramNOA() As Integer
        Dim dbUtil As New DatabaseUtilities(Entities.Connection)
        Return DefaultIfEmpty(dbUtil.GetSystemOption("GenerateNewProgramNOA"), 0)
    End Function

    ''' <summary>
    ''' Same as GenerateNewProgramNOA, but reads the GenerateChangeProgramNOA option.
    ''' </summary>
    Public Function GenerateChangeProgramNOA() As Integer
        Dim dbUtil As New DatabaseUtilities(Entities.Connection)
        Return DefaultIfEmpty(dbUtil.GetSystemOption("GenerateChangeProgramNOA"), 0)
    End Function

    ''' <summary>
    ''' The family is found from the child, and 0 is used when no child matches. The count is the
    ''' first value the stored query returns.
    ''' </summary>
    Public Function NOATemplateCount(ChildID As Integer, EffectiveDate As Date, NOACategoryCode As String) As Integer
        Dim FamilyID As Integer = If(Entities.Children.Where(Function(e) e.ID = ChildID).FirstOrDefault Is Nothing, 0, Entities.Children.Where(Function(e) e.ID = ChildID).FirstOrDefault.FamilyID)
        Return Entities.NOATemplateCount(FamilyID, EffectiveDate, NOACategoryCode).FirstOrDefault
    End Function

    ''' <summary>
    ''' Uses the same family lookup as NOATemplateCount and returns the first template ID from the
    ''' stored query.
    ''' </summary>
    Public Function NOATemplateID(ChildID As Integer, EffectiveDate As Date, NOACategoryCode As String) As Integer
        Dim FamilyID As Integer = If(Entities.Children.Where(Function(e) e.ID = ChildID).FirstOrDefault Is Nothing, 0, Entities.Children.Where(Function(e) e.ID = ChildID).FirstOrDefault.FamilyID)
        Return Entities.GetNOATemplateID(FamilyID, EffectiveDate, NOACategoryCode).FirstOrDefault
    End Function

    ''' <summary>
    ''' Uses the same family lookup and returns every template item the stored query yields for that
    ''' family, date and category.
    ''' </summary>
    Public Function NOATemplateList(ChildID As Integer, EffectiveDate As Date, NOACategoryCode As String) As List(Of NOATemplateItem)
        Dim FamilyID As Integer = If(Entities.Children.Where(Function(e) e.ID = ChildID).FirstOrDefault Is Nothing, 0, Entities.Children.Where(Function(e) e.ID = ChildID).FirstOrDefault.FamilyID)
        Return Entities.NOATemplateList(FamilyID, EffectiveDate, NOACategoryCode).ToList
    End Function

    ''' <summary>
    ''' Builds a new family notice from the template's type, text and flags, adds the notice options
    ''' from FamilyNOARepository, then saves it with Create and returns that result.
    ''' </summary>
    Public Function GenerateNOA(ChildID As Integer, EffectiveDate As Date, TemplateID As Integer) As FamilyNOA
        Dim FamilyID As Integer = If(Entities.Children.Where(Function(e) e.ID = ChildID).FirstOrDefault Is Nothing, 0, Entities.Children.Where(Function(e) e.ID = ChildID).FirstOrDefault.FamilyID)
        ' The template is looked up by ID and must exist, because its fields are read below.
        Dim Template As FamilyNOATemplate = Entities.FamilyNOATemplates.Where(Function(e) e.ID = TemplateID).FirstOrDefault
        Dim NOA As FamilyNOA = FamilyNOARepository.[New]()
        Dim DefaultMethodOption As Integer = FamilyNOARepository.GetDefaultMethodOption
        Dim PrintAddress As Boolean = FamilyNOARepository.GetPrintAddressOption

        NOA.FamilyNOATypeID = Template.FamilyNOATypeID
        NOA.FamilyID = FamilyID
        NOA.NOADate = Date.Today
        NOA.EffectiveDate = EffectiveDate
        ' The appeal date is 19 days after today; for example, a notice made on the 1st gets an
        ' appeal date of the 20th.
        NOA.AppealDate = DateAdd("d", 19, Date.Today)
        NOA.NOAText = Template.NOAText
        NOA.Determination = Template.Determination
        NOA.InitialApproval = Template.InitialApproval
        NOA.Change = Template.Change
        NOA.Recertification = Template.Recertification
        NOA.Denied = Template.Denied
        NOA.Terminated = Template.Terminated
        NOA.PaymentChange = Template.PaymentChange
        NOA.DelinquentFee = Template.DelinquentFee
        NOA.Referral = Template.Referral
        NOA.Ineligibility = Template.Ineligibility
        NOA.ReqRcpt = Template.ReqRcpt
        NOA.ReqChange = Template.ReqChange
        NOA.Checklist = Template.Checklist
        NOA.ActionJustification = Template.ActionJustification
        NOA.PrintAddress = PrintAddress
        ' The give date is today only when the default method option is 1, 2 or 3. Any other
        ' option leaves it as Nothing.
        NOA.GiveDate = IIf(DefaultMethodOption = 1 Or DefaultMethodOption = 2 Or DefaultMethodOption = 3, Date.Today, Nothing)
        NOA.EntryUserID = UserID

        Return FamilyNOARepository.Create(NOA)

    End Function
End Class
