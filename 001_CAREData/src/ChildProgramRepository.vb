' Manages child program records on top of the generic entity list repository, and adds
' family-based security context and NOA generation. Before each create, update or delete, the
' child's family division and family ID are looked up so that the base class's permission checks
' apply to that child's family. Reads first check view rights and then load each program with its
' related Program. The NOA helpers map a child to its family, query template data, and build a new
' FamilyNOA from a chosen template through the shared FamilyNOARepository. The overlap query here
' backs the validator's rule that a child may not hold concurrent programs.
Imports System.Data.Entity.Core.EntityClient
Imports CAREData.ModelValidation

Public Class ChildProgramRepository
    Inherits EntityListRepository(Of ChildProgram)


    Public ChildProgramValidations As ChildProgramValidator
    Public FamilyNOARepository As FamilyNOARepository

    Sub New(ByRef EntityData As CAREEntities, Username As String, Optional childID As Integer = 0)
        MyBase.New(EntityData, Username)
        ' The data repository must be built first, because both the FamilyNOARepository and the
        ' custom properties validator below are taken from it.
        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        FamilyNOARepository = CAREDataRepository.FamilyNOARepository(0)
        'Permission messages by object
        ObjectName = "ChildProgramsForm"
        CannotAddMessage = "You do not have permission to add child programs."
        CannotDeleteMessage = "You do not have permission to remove child programs."
        CannotEditMessage = "You do not have permission to edit child programs."
        CannotViewMessage = "You do not have permission to view child programs."
        CustomPropertiesValidations = New ModelValidation.CustomPropertiesValidator(CAREDataRepository, ObjectName, "")
        Validators.Add(CustomPropertiesValidations)
        ' The validator receives this repository so that its overlap rule can query existing
        ' programs through FindOverlappingPrograms.
        ChildProgramValidations = New ChildProgramValidator(Me)

        'Set the primary validator since this repository is used in many places
        PrimaryValidator = ChildProgramValidations

        EntityGroup = "ChildPrograms"
        ' With the default childID of 0, the lookup finds no match and the family security context
        ' stays unset until a record is created, updated or deleted.
        SetFamilyDivisionID(childID)
        ' Runs last, after the object name, messages, validators and entity group are all in
        ' place.
        Initialize()
    End Sub

    Public Overrides Function Create(record As ChildProgram) As ChildProgram
        ' The security context is refreshed from the record's own child before the base class runs
        ' its permission checks, so one repository instance can serve children from different
        ' families.
        SetFamilyDivisionID(record.ChildID)
        Return MyBase.Create(record)
    End Function

    Public Overrides Function Delete(record As ChildProgram) As Boolean
        SetFamilyDivisionID(record.ChildID)
        Return MyBase.Delete(record)
    End Function

    Public Overrides Function Find(id As Integer) As ChildProgram
        Dim queryResult As ChildProgram
        ' The view check runs before any query, and a denial surfaces as a
        ' ModelValidationException that carries the security error summary; when no row matches
        ' the id, the result is Nothing.
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            queryResult = (From childProgram In Entities.ChildPrograms.Include("Program")
                           Where childProgram.ID = id
                           Select childProgram).FirstOrDefault
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
        Return queryResult
    End Function
    Public Overrides Function List(Optional childID As Integer = 0) As List(Of ChildProgram)
        Dim childPrograms As List(Of ChildProgram)
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' The filter is always applied, so calling List with the default childID of 0 returns
            ' only programs whose ChildID is 0.
            childPrograms = (From e In Entities.ChildPrograms.Include("Program")
                      Where e.ChildID = childID
                      Select e).ToList
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
        Return childPrograms
    End Function
    Public Overrides Function Update(record As ChildProgram) As ChildProgram
        SetFamilyDivisionID(record.ChildID)
        Return MyBase.Update(record)
    End Function
    Public Function GenerateNewProgramNOA() As Integer
        Dim conn As EntityConnection = Entities.Connection
        Dim DBU = New DatabaseUtilities(conn)
        Dim GenNOA As Integer
        ' The system option falls back to 0 when it is empty, so an unset option yields 0.
        GenNOA = DefaultIfEmpty(DBU.GetSystemOption("GenerateNewProgramNOA"), 0)
        Return GenNOA
    End Function
    Public Function GenerateChangeProgramNOA() As Integer
        Dim conn As EntityConnection = Entities.Connection
        Dim DBU = New DatabaseUtilities(conn)
        Dim GenNOA As Integer
        GenNOA = DefaultIfEmpty(DBU.GetSystemOption("GenerateChangeProgramNOA"), 0)
        Return GenNOA
    End Function
    Public Function NOATemplateCount(ChildID As Integer, EffectiveDate As Date, NOACategoryCode As String) As Integer

        Dim CurrentChild = (From e In Entities.Children
                            Where e.ID = ChildID
                            Select e).FirstOrDefault
        ' When no child matches, FamilyID 0 is passed on to the template query rather than raising
        ' an error.
        Dim FamilyID As Integer = If(CurrentChild IsNot Nothing, CurrentChild.FamilyID, 0)

        ' Reads the count from the first row of the function's result.
        Return Entities.NOATemplateCount(FamilyID, EffectiveDate, NOACategoryCode).FirstOrDefault.Value

    End Function
    Public Function NOATemplateID(ChildID As Integer, EffectiveDate As Date, NOACategoryCode As String) As Integer

        Dim CurrentChild = (From e In Entities.Children
                            Where e.ID = ChildID
                            Select e).FirstOrDefault
        Dim FamilyID As Integer = If(CurrentChild IsNot Nothing, CurrentChild.FamilyID, 0)

        Return Entities.GetNOATemplateID(FamilyID, EffectiveDate, NOACategoryCode).FirstOrDefault.Value

    End Function
    Public Function NOATemplateList(ChildID As Integer, EffectiveDate As Date, NOACategoryCode As String) As List(Of NOATemplateItem)

        Dim CurrentChild = (From e In Entities.Children
                            Where e.ID = ChildID
                            Select e).FirstOrDefault
        Dim FamilyID As Integer = If(CurrentChild IsNot Nothing, CurrentChild.FamilyID, 0)

        Return Entities.NOATemplateList(FamilyID, EffectiveDate, NOACategoryCode).ToList

    End Function
    Public Function GenerateNOA(ChildID As Integer, EffectiveDate As Date, TemplateID As Integer) As FamilyNOA

        Dim CurrentChild = (From e In Entities.Children
                            Where e.ID = ChildID
                            Select e).FirstOrDefault
        Dim FamilyID As Integer = If(CurrentChild IsNot Nothing, CurrentChild.FamilyID, 0)

        ' The template supplies the NOA type, the text and all of the flag fields that are copied
        ' below.
        Dim CurrentFamilyNOATemplate = (From e In Entities.FamilyNOATemplates
                                            Where e.ID = TemplateID
                                            Select e).FirstOrDefault

        Dim NewNOA = FamilyNOARepository.[New]()
        Dim DefaultMethodOption = FamilyNOARepository.GetDefaultMethodOption()
        Dim isPrintAddressOptionChecked = FamilyNOARepository.GetPrintAddressOption() <> 0

        'NewNOA with properties from Template and Child    
        With NewNOA
            .FamilyNOATypeID = CurrentFamilyNOATemplate.FamilyNOATypeID
            .FamilyID = FamilyID
            .NOADate = Date.Today
            .EffectiveDate = EffectiveDate
            ' The appeal date is today plus 19 days, so a notice made on day 1 of a month gets an
            ' appeal date on day 20.
            .AppealDate = DateAdd("d", 19, Date.Today)
            .NOAText = CurrentFamilyNOATemplate.NOAText
            .Determination = CurrentFamilyNOATemplate.Determination
            .InitialApproval = CurrentFamilyNOATemplate.InitialApproval
            .Change = CurrentFamilyNOATemplate.Change
            .Recertification = CurrentFamilyNOATemplate.Recertification
            .Denied = CurrentFamilyNOATemplate.Denied
            .Terminated = CurrentFamilyNOATemplate.Terminated
            .PaymentChange = CurrentFamilyNOATemplate.PaymentChange
            .DelinquentFee = CurrentFamilyNOATemplate.DelinquentFee
            .Referral = CurrentFamilyNOATemplate.Referral
            .Ineligibility = CurrentFamilyNOATemplate.Ineligibility
            .ReqRcpt = CurrentFamilyNOATemplate.ReqRcpt
            .ReqChange = CurrentFamilyNOATemplate.ReqChange
            .Checklist = CurrentFamilyNOATemplate.Checklist
            .ActionJustification = CurrentFamilyNOATemplate.ActionJustification
            .PrintAddress = isPrintAddressOptionChecked
            ' GiveDate is set to today only when the default method option is 1, 2 or 3; for any
            ' other value it is left as Nothing.
            .GiveDate = IIf(DefaultMethodOption = 1 Or DefaultMethodOption = 2 Or DefaultMethodOption = 3, Date.Today, Nothing)
            .EntryUserID = UserID
        End With

        ' The new notice is persisted through the FamilyNOARepository, so that repository's own
        ' validation and permission rules apply.
        Return FamilyNOARepository.Create(NewNOA)

    End Function

    ''' <summary>
    ''' Builds a deferred query that each filter narrows, and it runs only at ToList. A missing
    ''' start or stop date drops its filter, which widens the match. For example, a program running
    ''' from day 10 to day 20 matches an existing program from day 15 to day 30, or one with no stop
    ''' date, but it does not match one that stopped on day 5.
    ''' </summary>
    Public Function FindOverlappingPrograms(childPrg As ChildProgram) As List(Of ChildProgram)

        Dim startDate = childPrg.StartDate
        Dim stopDate = childPrg.StopDate
        With Me
            ' All programs
            Dim overlapPrograms = From s In Entities.ChildPrograms
            ' Do not include the current program in the overlap list
            overlapPrograms = overlapPrograms.Where(Function(s) s.ID <> childPrg.ID And s.ChildID = childPrg.ChildID)
            ' Current program start date is between existing program start and stop dates
            If startDate.HasValue Then
                ' An existing program with no stop date is open-ended, so it overlaps any later
                ' start.
                overlapPrograms = overlapPrograms.Where(Function(s) startDate <= s.StopDate Or s.StopDate Is Nothing)
            End If
            ' Current program stop date is between existing program start and stop dates
            If stopDate.HasValue Then
                ' An existing program with no start date counts as overlapping whenever the new
                ' program has a stop date.
                overlapPrograms = overlapPrograms.Where(Function(s) stopDate >= s.StartDate Or s.StartDate Is Nothing)
            End If

            Return overlapPrograms.ToList
        End With

    End Function

    Private Sub SetFamilyDivisionID(childID As Integer)
        Dim queryResult = (From c In Entities.Children.Include("Family")
                 Where c.ID = childID
                 Select c).FirstOrDefault
        'This is needed for the security checks
        If queryResult IsNot Nothing Then
            ' Both values are left unchanged when the child is not found.
            familyDivisionID = queryResult.Family.DivisionID
            UserFamilyID = queryResult.FamilyID
        End If
    End Sub

End Class
