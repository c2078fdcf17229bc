' Loads, validates, saves and deletes Provider records, and answers lookups about a provider's
' children, schedules, programs, documents, red-flag statuses and duplicate identifiers. The
' constructor builds one security validator per sub-form, plus the provider validators, on top of
' the base EntityRepository, and stores the provider ID used for data-restriction checks. Update
' runs its checks in a fixed order (sub-form edit rights, locked custom properties, data
' restriction, primary validator) before it stamps the record, strips non-digits, saves and
' re-reads through Find. Each failed check throws ModelValidationException with the matching
' message. Most reads are LINQ queries or function imports on the shared Entities context.
Imports System.Data.Entity
Imports System.Linq.Expressions
Imports System.Text.RegularExpressions
Imports CAREData.ModelValidation
Imports System.Data.SqlClient
Imports System.Data.Entity.Infrastructure
Public Class ProviderRepository
    Inherits EntityRepository(Of Provider)
    ''' <summary>
    ''' Document rights are checked directly by the document methods; unlike the programs, rate book
    ''' and trustline validators, this one is not added to Validators.
    ''' </summary>
    Public DocumentsSecurityValidations As ModelValidation.SecurityValidator
    Public ProgramsSecurityValidations As ModelValidation.SecurityValidator
    Public RateBookSecurityValidations As ModelValidation.SecurityValidator
    Public TrustlineSecurityValidations As ModelValidation.SecurityValidator
    ''' <summary>
    ''' ProviderValidations becomes PrimaryValidator, which Update runs last before saving; the
    ''' other provider validators are kept in these fields so methods such as Delete can call them
    ''' by name.
    ''' </summary>
    Public ProviderValidations As ProviderValidator
    Public ProviderDeletionValidations As ProviderDeletionValidator
    Public ProviderCharacteristicsValidations As ProviderCharacteristicsValidator
    Public ProviderGeneralValidations As ProviderGeneralValidator
    Public ProviderTrustlineValidations As ProviderTrustlineValidator
    ''' <summary>
    ''' providerID defaults to 0 and is stored as UserProviderID, which Update, Delete, Children and
    ''' ChildrenList pass to CheckUserDataRestrictionRights.
    ''' </summary>
    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String, Optional ByVal providerID As Integer = 0)
        ' CAREDataRepository gets its own new CAREEntities context, separate from EntityData, and
        ' is shared by all the security validators built below.
        MyBase.New(EntityData, Username)
        ' Forms Repository for tables
        CAREDataRepository = New CAREDataRepository(New CAREEntities, Username)

        ' Set Properties
        Me.ObjectName = "ProviderForm"
        Me.CannotAddMessage = "You do not have permission to add a new provider record."
        Me.CannotDeleteMessage = "You do not have permission to delete provider records."
        Me.CannotEditMessage = "You do not have permission to edit provider records."
        Me.CannotViewMessage = "You do not have permission to view provider records."

        ' Build Security Validation Rules
        Me.DocumentsSecurityValidations = New ModelValidation.SecurityValidator(Me.CAREDataRepository, "ProviderDocumentForm", Me.SecurityRepository.FindObjectRights("ProviderDocumentForm"), "")
        ' Each sub-form validator is built from the rights that
        ' SecurityRepository.FindObjectRights returns for that form's object name.
        Me.ProgramsSecurityValidations = New ModelValidation.SecurityValidator(Me.CAREDataRepository, "Provider_subProgramsForm", Me.SecurityRepository.FindObjectRights("Provider_subProgramsForm"), "")
        Me.Validators.Add(Me.ProgramsSecurityValidations)
        Me.RateBookSecurityValidations = New ModelValidation.SecurityValidator(Me.CAREDataRepository, "Provider_subRatebookForm", Me.SecurityRepository.FindObjectRights("Provider_subRatebookForm"), "")
        Me.Validators.Add(Me.RateBookSecurityValidations)
        Me.TrustlineSecurityValidations = New ModelValidation.SecurityValidator(Me.CAREDataRepository, "Provider_subTrustlineForm", Me.SecurityRepository.FindObjectRights("Provider_subTrustlineForm"), "")
        Me.Validators.Add(Me.TrustlineSecurityValidations)

        ' Assign unique validators
        Me.ProviderValidations = New ProviderValidator(Me)
        ' PrimaryValidator is assigned rather than added to Validators; Update calls it through
        ' PrimaryValidator.
        Me.PrimaryValidator = Me.ProviderValidations

        Me.ProviderDeletionValidations = New ProviderDeletionValidator(Me)
        Me.Validators.Add(Me.ProviderDeletionValidations)

        Me.ProviderCharacteristicsValidations = New ProviderCharacteristicsValidator(Me)
        Me.Validators.Add(Me.ProviderCharacteristicsValidations)

        Me.ProviderGeneralValidations = New ProviderGeneralValidator(Me)
        Me.Validators.Add(Me.ProviderGeneralValidations)

        Me.ProviderTrustlineValidations = New ProviderTrustlineValidator(Me)
        Me.Validators.Add(Me.ProviderTrustlineValidations)

        ' EntityGroup and UserProviderID are set before Initialize runs.
        Me.EntityGroup = "Providers"
        Me.UserProviderID = providerID
        Me.Initialize()
        ' The system option is read through the entity connection once the base setup is done.
        Dim dbt As New DatabaseUtilities(Entities.Connection)

        ' When OverridePacketDueDate is off, a SetLockedProperty rule is added for
        ' TrustlinePacketDueDate, so Update's CustomPropertiesValidations check rejects edits to
        ' that field with "This field is locked."
        If dbt.GetSystemOption("OverridePacketDueDate") = False Then
            Me.CustomPropertiesValidations.Validations.Add(New CustomPropertiesValidator.SetLockedProperty("TrustlinePacketDueDate", "This field is locked."))
        End If

    End Sub
    ''' <summary>
    ''' CalledForm picks which sub-form's edit rights apply: "TrustLine" uses the trustline
    ''' validator, "RateBook" uses the rate book validator, and Nothing or any other value uses the
    ''' default SecurityValidations.
    ''' </summary>
    Public Overloads Function Update(ByVal record As Provider, Optional ByVal CalledForm As String = Nothing) As Provider
        ' oldRecord is declared As Object and then refers to the same Provider as record, so the
        ' late-bound UpdateUserID and UpdateDate assignments below land on record itself.
        Dim oldRecord As New Object
        oldRecord = record
        Dim securityValidationCheck As SecurityValidator
        If CalledForm = "TrustLine" Then
            securityValidationCheck = TrustlineSecurityValidations
        ElseIf CalledForm = "RateBook" Then
            securityValidationCheck = RateBookSecurityValidations
        Else
            securityValidationCheck = Me.SecurityValidations
        End If

        ' The checks nest in order: edit rights, locked properties, data restriction for
        ' UserProviderID, then the primary validator. Only when all pass are the fields stamped
        ' and saved; otherwise the innermost failing check's message is thrown.
        If securityValidationCheck.HasEditRights(Me.CannotEditMessage, 0) Then
            If Me.CustomPropertiesValidations.Validate(oldRecord) Then
                If Me.Securityvalidations.CheckUserDataRestrictionRights(Me.UserID, "Edit", 1, Me.UserProviderID) Then
                    If Me.PrimaryValidator.Validate(record) Then
                        ' The property is looked up by reflection first, so the stamp is only
                        ' written when the type exposes it.
                        If oldRecord.GetType.GetProperty("UpdateUserID") IsNot Nothing Then
                            oldRecord.UpdateUserID = Me.UserID
                        End If
                        If oldRecord.GetType.GetProperty("UpdateDate") IsNot Nothing Then
                            oldRecord.UpdateDate = Date.Now
                        End If
                        ' StripChars
                        record.MailZipCode = If(record.MailZipCode <> Nothing, System.Text.RegularExpressions.Regex.Replace(record.MailZipCode, "[^0-9]", ""), Nothing)

                        record.ZipCode = If(record.ZipCode <> Nothing, System.Text.RegularExpressions.Regex.Replace(record.ZipCode, "[^0-9]", ""), Nothing)

                        record.MailZipCode = If(record.MailZipCode <> Nothing, System.Text.RegularExpressions.Regex.Replace(record.MailZipCode, "[^0-9]", ""), Nothing)

                        record.Phone = If(record.Phone <> Nothing, System.Text.RegularExpressions.Regex.Replace(record.Phone, "[^0-9]", ""), Nothing)

                        record.CellPhone = If(record.CellPhone <> Nothing, System.Text.RegularExpressions.Regex.Replace(record.CellPhone, "[^0-9]", ""), Nothing)

                        ' CaseNumber gets the same digits-only treatment, so a value such as
                        ' "TL-00123" is saved as "00123".
                        record.CaseNumber = If(record.CaseNumber <> Nothing, System.Text.RegularExpressions.Regex.Replace(record.CaseNumber, "[^0-9]", ""), Nothing)

                        Me.SaveChanges()
                        ' The record is re-read through Find, so the caller also needs view rights
                        ' and data-restriction view access; otherwise Find throws after the save
                        ' has already happened.
                        Update = Me.Find(oldRecord.ID)
                    Else
                        Throw New ModelValidationException(Me.UpdateExceptionMessage)
                    End If
                Else
                    Throw New ModelValidationException("You do not have permission to edit data for this provider.")
                End If
            Else
                Throw New ModelValidationException(Me.CustomPropertiesValidations.ErrorSummary)
            End If
        Else
            Throw New ModelValidationException(securityValidationCheck.ErrorSummary)
        End If
        Return Update
    End Function
    ''' <summary>
    ''' Only the rate book edit right is checked here. There is no locked-property, data-restriction
    ''' or primary validation and no digit stripping, so the record is stamped and saved as given.
    ''' </summary>
    Public Function UpdateRateBook(ByVal record As Provider) As Provider
        ' This is a special function because the RateBook form 
        'was designed with it's own data connection and its own
        'unique validation and security groups
        If Me.RateBookSecurityValidations.HasEditRights(Me.CannotEditMessage, 0) Then
            If record.GetType.GetProperty("UpdateUserID") IsNot Nothing Then
                record.UpdateUserID = Me.UserID
            End If
            If record.GetType.GetProperty("UpdateDate") IsNot Nothing Then
                record.UpdateDate = Date.Now
            End If
            Me.SaveChanges()
            ' The result comes back through Find and is subject to its view checks.
            UpdateRateBook = Me.Find(record.ID)
        Else
            Throw New ModelValidation.ModelValidationException(Me.RateBookSecurityValidations.ErrorSummary)
        End If
        Return UpdateRateBook
    End Function
    Public Overrides Function Delete(ByVal record As Provider) As Boolean
        If Me.ProviderDeletionValidations.Validate(record) Then
            If Me.Securityvalidations.CheckUserDataRestrictionRights(Me.UserID, "Delete", 1, Me.UserProviderID) Then
                Dim params As New List(Of SqlParameter)
                params.Add(New SqlParameter("@criProviderID", record.ID))
                Dim dbt As New DatabaseUtilities(Entities.Connection)
                ' The procedure is executed before MyBase.Delete, so its rows are handled ahead of
                ' the provider removal.
                dbt.ExecuteProcedure("sdelProvider_ProviderGarnishmentPayTo", params.ToArray())
                Return MyBase.Delete(record)
            Else
                Throw New ModelValidationException("You do not have permission to delete data for this provider.")
            End If
        Else
            Throw New ModelValidationException(Me.ProviderDeletionValidations.Message)
        End If
    End Function
    ''' <summary>
    ''' The result comes from the AssignedProviderPrograms function import, materialized into a
    ''' list; a Nothing result is replaced by an empty list.
    ''' </summary>
    Public Function AssignedPrograms(ByVal ProviderID As Integer) As List(Of ProviderProgramListItem)
        Dim z As List(Of ProviderProgramListItem) = Me.Entities.AssignedProviderPrograms(ProviderID).ToList
        If Not z Is Nothing Then
            AssignedPrograms = z
        Else
            AssignedPrograms = New List(Of ProviderProgramListItem)
        End If
        Return AssignedPrograms
    End Function
    Public Function Classifications() As List(Of ProviderClassification)
        ' All classifications are returned sorted by Name, with no rights check.
        Return (From c In MyBase.Entities.ProviderClassifications Order By c.Name).ToList
    End Function
    ''' <summary>
    ''' The two modes use 0 = active, 1 = inactive, 2 = all. ScheduleActiveMode filters on the
    ''' schedule row's StopDate, and ChildTermMode filters on the child's TermDate through
    ''' ChildrenList.
    ''' </summary>
    Public Function Children(ByVal ProviderID As Integer, Optional ByVal ChildTermMode As Integer = 2, Optional ScheduleActiveMode As Integer = 2) As List(Of Provider_Child)
        If Me.SecurityValidations.CheckUserDataRestrictionRights(Me.UserID, "View", 1, Me.UserProviderID) Then
            Dim activeMode As Integer = 0
            Dim inactiveMode As Integer = 1
            Dim allMode As Integer = 2
            ' Provider_ChildList is materialized first, so the filters below run in memory.
            Dim z As List(Of Provider_Child) = Entities.Provider_ChildList(ProviderID).ToList()
            If ScheduleActiveMode <> allMode Then
                If ScheduleActiveMode = activeMode Then
                    ' Active means StopDate is today or later, or is empty. For example, a row
                    ' that stopped yesterday is dropped here and kept by the inactive branch,
                    ' which is the exact complement.
                    z = (From c In z Where c.StopDate >= Today() Or c.StopDate Is Nothing).ToList
                End If
                If ScheduleActiveMode = inactiveMode Then
                    z = (From c In z Where (c.StopDate >= Today() Or c.StopDate Is Nothing) = False).ToList
                End If
            End If
            If ChildTermMode <> allMode Then 'need to constrain by term
                If ChildTermMode = activeMode Then
                    Dim activChilds As List(Of Integer)
                    ' The mode numbers are inverted when calling ChildrenList: active (0 here)
                    ' asks ChildrenList for mode 1, and inactive (1 here) asks for mode 0. The
                    ' child IDs returned limit rows by ChildID.
                    activChilds = ChildrenList(ProviderID, 1).Select(Function(c) c.ID).ToList()
                    z = (From c In z Where activChilds.Contains(c.ChildID)).ToList
                End If
                If ChildTermMode = inactiveMode Then
                    Dim InactiveChilds As List(Of Integer)
                    InactiveChilds = ChildrenList(ProviderID, 0).Select(Function(c) c.ID).ToList()
                    z = (From c In z Where InactiveChilds.Contains(c.ChildID)).ToList
                End If
            End If
            ' With both modes at 2, the unfiltered function-import list is returned.
            Children = z
        Else
            Throw New ModelValidationException("You do not have permission to view data for this provider.")
        End If
    End Function
    ''' <summary>
    ''' ChildInactiveMode here uses 2 = all, 1 = TermDate today or later or empty, 0 = TermDate
    ''' before today. This differs from the numbering used by Children.
    ''' </summary>
    Public Function ChildrenList(ByVal ProviderID As Integer, Optional ByVal ChildInactiveMode As Integer = 2) As List(Of Child)
        If Me.SecurityValidations.CheckUserDataRestrictionRights(Me.UserID, "View", 1, Me.UserProviderID) Then
            Const allMode As Integer = 2
            ' Children are reached through the provider's schedules, so a child with several
            ' schedules appears once after Distinct. Family, specialists and specialist details
            ' are eager-loaded, and results are ordered by last name, first name, then ID.
            Dim query = From s In Entities.Schedules.Include("Child").Include("Child.Family").Include("Child.Family.FamilySpecialists").Include("Child.Family.FamilySpecialists.Specialist") Where (s.Provider.ID = ProviderID And (ChildInactiveMode = allMode Or (ChildInactiveMode = 1 And (s.Child.TermDate >= Today() Or s.Child.TermDate Is Nothing)) Or (ChildInactiveMode = 0 And s.Child.TermDate < Today))) Select c = s.Child Distinct Order By c.LastName, c.FirstName, c.ID
            Return query.ToList
        Else
            Throw New ModelValidationException("You do not have permission to view data for this provider.")
        End If
    End Function
    Public Function Classrooms(ByVal ProviderID As Integer) As List(Of Classroom)
        ' Classrooms are filtered to the provider and sorted by Name, with no rights check.
        Return (From n In Entities.Classrooms Where n.ProviderID = ProviderID Order By n.Name).ToList
    End Function
    Public Function DirectDepositAccountTypes() As List(Of DirectDepositAccountType)
        Return (From n In Entities.DirectDepositAccountTypes Order By n.Name).ToList
    End Function
    ''' <summary>
    ''' The result is True only when some SpecialistUser row for the provider's SpecialistID has the
    ''' repository's UserID. When the provider is not found, SpecialistID stays Nothing and no row
    ''' matches.
    ''' </summary>
    Public Function IsSpecialistUser(ByVal ProviderID As Integer) As Boolean
        Dim queryObj = Entities.Providers.Where(Function(p) p.ID = ProviderID).FirstOrDefault()
        Dim specilistID As Integer? = Nothing

        If IsNothing(queryObj) = False Then
            specilistID = queryObj.SpecialistID
        End If

        ' ToList loads every SpecialistUser row before filtering, so the SpecialistID comparison
        ' runs in memory rather than in SQL.
        Dim query = Entities.SpecialistUsers.ToList().Where(Function(e) e.SpecialistID = specilistID)
        Dim user = Nothing

        ' The loop keeps the last matching row, but only whether any match exists affects the
        ' result.
        For Each item In query
            If item.userID = UserID Then
                user = item
            End If
        Next

        If user Is Nothing Then
            Return False
        End If

        Return True
    End Function
    Public Function NativeLanguages() As List(Of NativeLanguage)
        Return (From nl In Entities.NativeLanguages Select nl).ToList
    End Function
    Public Function ProviderTypes() As List(Of ProviderType)
        Return (From pt In Entities.ProviderTypes Order By pt.Name Select pt).ToList
    End Function
    ''' <summary>
    ''' The first ProviderType whose Code equals the argument supplies the ID. If no code matches,
    ''' FirstOrDefault returns Nothing and reading ID throws.
    ''' </summary>
    Public Function ProvtypeCodeToID(ByVal ProviderTypecode As String) As Integer
        Return (From e In Entities.ProviderTypes Where e.Code = ProviderTypecode).FirstOrDefault.ID
    End Function
    ''' <summary>
    ''' A provider is red-flagged when any status entry whose ProviderStatus has RedFlag set covers
    ''' today. An empty start or stop date leaves that side open, so an entry that started earlier
    ''' with no stop date counts.
    ''' </summary>
    Public Function RedFlagStatus(ByVal ProviderID As Integer) As Boolean
        Dim q = Entities.ProviderStatusEntries.Include("ProviderStatus").Select(Function(s) s)
        Dim r = q.Where(Function(s) s.ProviderID = ProviderID And s.ProviderStatus.RedFlag = True)
        Dim q2 = r.Where(Function(s) s.StatusStopDate >= Date.Today Or s.StatusStopDate = Nothing)
        If IsNothing(q2.Where(Function(s) s.StatusStartDate <= Date.Today Or s.StatusStartDate = Nothing).FirstOrDefault) Then
            Return False
        Else
            Return True
        End If
    End Function
    ''' <summary>
    ''' Red-flag status entries overlapping the given window are returned as display lines; a
    ''' missing StartDate or StopDate leaves that side of the window unbounded.
    ''' </summary>
    Public Function RedFlagStatusForSchedule(ByVal ProviderID As Integer, StartDate As Date?, StopDate As Date?) As List(Of String)
        Dim returnList As New List(Of String)
        Dim allScheduleFoundStatuses As New List(Of ProviderStatusEntry)
        Dim q = Entities.ProviderStatusEntries.Include("ProviderStatus").Select(Function(s) s)
        Dim filteredHistoryQuery = q.Where(Function(s) s.ProviderID = ProviderID And s.ProviderStatus.RedFlag = True)

        If StartDate.HasValue Then
            ' An entry is kept if it stops on or after the window start, or has no stop. For
            ' example, with a window from day 10 to day 20, an entry from day 1 to day 5 is
            ' dropped.
            filteredHistoryQuery = filteredHistoryQuery.Where(Function(s) StartDate <= s.StatusStopDate Or s.StatusStopDate = Nothing)
        End If

        If StopDate.HasValue Then
            ' An entry is kept if it starts on or before the window end, or has no start. In the
            ' same example, an entry starting on day 25 is dropped, while one from day 15 onward
            ' stays.
            filteredHistoryQuery = filteredHistoryQuery.Where(Function(s) StopDate >= s.StatusStartDate Or s.StatusStartDate = Nothing)
        End If

        allScheduleFoundStatuses = filteredHistoryQuery.ToList()

        If allScheduleFoundStatuses.Count <> 0 Then
            For i = 0 To allScheduleFoundStatuses.Count - 1
                ' A missing date is shown as "[No Date Entered]" instead of a date value.
                Dim scheduleStartDate = If(allScheduleFoundStatuses(i).StatusStartDate Is Nothing, "[No Date Entered]", allScheduleFoundStatuses(i).StatusStartDate)
                Dim scheduleStopDate = If(allScheduleFoundStatuses(i).StatusStopDate Is Nothing, "[No Date Entered]", allScheduleFoundStatuses(i).StatusStopDate)
                Dim name = allScheduleFoundStatuses(i).ProviderStatus.Name
                ' Each line reads "From <start> to <stop>: <status name>", one per entry, in query
                ' order.
                returnList.Add("From " + scheduleStartDate + " to " + scheduleStopDate + ": " + name)
            Next
        End If

        Return returnList

    End Function
    Public Function RMRDescriptions() As List(Of RMRDescription)
        Return (From n In Entities.RMRDescriptions Order By n.Name).ToList
    End Function
    Public Function TrustLineCaseNumberListing(ByVal ProviderID As Integer) As List(Of ProviderCaseNumberHistoryItem)
        ' The case number history comes straight from the ProviderCaseNumberHistory function
        ' import, with no rights check.
        Return Me.Entities.ProviderCaseNumberHistory(ProviderID).ToList
    End Function
    Public Function Specialists() As List(Of Specialist)
        Return (From s In Entities.Specialists Order By s.LastName, s.FirstName Select s).ToList
    End Function
    Public Function UnassignedPrograms(ByVal ProviderID As Integer) As List(Of ProviderProgramListItem)
        Dim z As List(Of ProviderProgramListItem) = Me.Entities.UnassignedProviderPrograms(ProviderID).ToList
        If Not z Is Nothing Then
            UnassignedPrograms = z
        Else
            UnassignedPrograms = New List(Of ProviderProgramListItem)
        End If
        Return UnassignedPrograms
    End Function
    ''' <summary>
    ''' The provider's program list is replaced as a whole. Every existing ProviderProgram row is
    ''' deleted, one row is added per entry in ProgramIDs, and a single SaveChanges applies both
    ''' together.
    ''' </summary>
    Public Function UpdatePrograms(ByVal ProviderID As Integer, ByVal ProgramIDs() As String) As Boolean
        If Me.ProgramsSecurityValidations.HasEditRights("You do not have permission to Edit Provider Programs.", 0) Then
            For Each program In (From e In Entities.ProviderPrograms Where e.ProviderID = ProviderID)
                Entities.DeleteObject(program)
            Next
            ' An empty ProgramIDs array skips the loop, so the save leaves the provider with no
            ' programs.
            If ProgramIDs.Count > 0 Then
                For Each p In ProgramIDs
                    Dim x As New ProviderProgram
                    ' Each ID arrives as a string and is assigned straight to ProgramID.
                    x.ProgramID = p
                    x.ProviderID = ProviderID
                    Entities.ProviderPrograms.AddObject(x)
                Next
            End If
            Entities.SaveChanges()
            Return True
        Else
            Throw New ModelValidationException(Me.ProgramsSecurityValidations.ErrorSummary)
        End If
    End Function
    ''' <summary>
    ''' Distinct ChildIDs are counted among the provider's schedules active today, with empty start
    ''' or stop dates treated as open. A child with two overlapping schedules counts once.
    ''' </summary>
    Public Function CurrentEnrollment(ByVal ProviderID As Integer) As Integer
        Return (From e In MyBase.Entities.Schedules _
        Where e.ProviderID = ProviderID And (e.StartDate <= Date.Today Or e.StartDate = Nothing) _
        And (e.StopDate >= Date.Today Or e.StopDate = Nothing)).Select(Function(e) e.ChildID).Distinct.Count
    End Function
    ''' <summary>
    ''' View rights are checked first, then data restriction against the requested id rather than
    ''' UserProviderID. An id of 0 returns a new, unsaved Provider without querying.
    ''' </summary>
    Public Overrides Function Find(ByVal id As Integer) As Provider
        If Me.SecurityValidations.HasViewRights(Me.CannotViewMessage, 0) Then
            If Me.Securityvalidations.CheckUserDataRestrictionRights(Me.UserID, "View", 1, id) Then
                If id = 0 Then
                    Return New Provider
                Else
                    ' ProviderType, NativeLanguage and Specialist are eager-loaded with the
                    ' provider.
                    Dim returnRecord As Provider = Me.Entities.Providers.Include("ProviderType").Include("NativeLanguage").Include("Specialist").Where(Function(p) p.ID = id).FirstOrDefault
                    ' An id that matches no row also yields a new, empty Provider rather than
                    ' Nothing, so callers cannot tell it apart from id 0 by a null check.
                    If returnRecord Is Nothing Then returnRecord = New Provider
                    Return returnRecord
                End If
            Else
                Throw New ModelValidationException("You do not have permission to view data for this provider.")
            End If
        Else
            Throw New ModelValidationException(Me.SecurityValidations.ErrorSummary)
        End If
    End Function
    ''' <summary>
    ''' Other providers sharing the email are listed only when AllowDuplicateEmail returns 0; any
    ''' other setting returns an empty list, so no duplicates are reported.
    ''' </summary>
    Public Function FindDuplicateEmailAddresses(ByVal EmailAddress As String, ByVal providerIDToExclude As Integer) As List(Of Provider)
        If Me.AllowDuplicateEmail = 0 Then
            Return (From e In MyBase.Entities.Providers Where e.Email = EmailAddress _
                                                    And e.ID <> providerIDToExclude).ToList
        Else
            Return New List(Of Provider)
        End If
    End Function
    ''' <summary>
    ''' Providers with the same APID are listed. When IDToExclude is 0 nothing is excluded;
    ''' otherwise the provider being edited is left out of its own duplicate check.
    ''' </summary>
    Public Function FindByAPID(ByVal APID As String, ByVal IDToExclude As Integer) As List(Of Provider)
        If Me.SecurityValidations.HasViewRights(Me.CannotViewMessage, 0) Then
            Dim z = Me.Entities.Providers.Where(Function(a) a.APID = APID)
            If IDToExclude <> 0 Then
                z = z.Where(Function(i) i.ID <> IDToExclude)
            End If
            Return z.ToList
        Else
            Throw New ModelValidationException(Me.SecurityValidations.ErrorSummary)
        End If
    End Function
    ''' <summary>
    ''' Providers sharing the bank account number are listed. The ID exclusion is always applied and
    ''' there is no rights check.
    ''' </summary>
    Public Function FindByBankAccountNumber(ByVal bankAccountNumber As String, ByVal IDToExclude As Integer) As List(Of Provider)
        Return (From e In MyBase.Entities.Providers Where e.BankAccountNumber = bankAccountNumber _
                                                    And e.ID <> IDToExclude).ToList
    End Function
    ''' <summary>
    ''' Dashes are removed from both sides before comparing, so "12-3456789" matches a stored
    ''' "123456789". IDToExclude 0 means no exclusion.
    ''' </summary>
    Public Function FindByTaxID(ByVal TaxID As String, Optional ByVal IDToExclude As Integer = 0) As List(Of Provider)
        If Me.SecurityValidations.HasViewRights(Me.CannotViewMessage, 0) Then
            Dim q = From f In Entities.Providers Select f
            If IDToExclude <> 0 Then
                q = q.Where(Function(s) s.TaxID.Replace("-", "") = TaxID.Replace("-", "") And s.ID <> IDToExclude)
            Else
                q = q.Where(Function(s) s.TaxID.Replace("-", "") = TaxID.Replace("-", ""))
            End If

            Return q.ToList
        Else
            Throw New ModelValidationException(Me.SecurityValidations.ErrorSummary)
        End If

    End Function

    ''' <summary>
    ''' The SearchProvider function import is called with every filter and flag passed through as
    ''' given.
    ''' </summary>
    Public Function Search(ByVal providerID? As Integer, ByVal providerName As String, ByVal payeeName As String, ByVal APID As String, ByVal taxID As String, ByVal licenseNumber As String,
                           ByVal phoneNumber As String, ByVal CellphoneNumber As String, ByVal email As String, ByVal streetAddress As String, ByVal state As String, ByVal city As String, ByVal zipCode As String, ByVal denied As Short, ByVal searchString As String, ByVal searchByProviderID As Boolean,
                           ByVal searchByProviderName As Boolean, ByVal searchByPayeeName As Boolean, ByVal searchByAPID As Boolean, ByVal searchByTaxID As Boolean, ByVal searchByAltID As Boolean, ByVal searchBySecondaryID As Boolean,
                           ByVal searchByLicenseNumber As Boolean, ByVal searchByPhoneNumber As Boolean, ByVal searchByAddress As Boolean, ByVal searchByCity As Boolean, ByVal searchByState As Boolean, ByVal searchByZipCode As Boolean,
                           ByVal searchByEmail As Boolean, ByVal searchByCellNumber As Boolean, ByVal limitByUser As Boolean, ByVal userID As Integer?) As IQueryable(Of SearchProviderResult)

        ' ToList runs the search at once, and AsQueryable wraps the in-memory list, so later LINQ
        ' on the result runs in memory, not in SQL.
        Return Me.Entities.SearchProvider(providerID, providerName, payeeName, APID, taxID, licenseNumber, phoneNumber, CellphoneNumber, email, streetAddress, city, state, zipCode, denied, searchString, searchByProviderID, searchByProviderName, searchByPayeeName, searchByAPID,
                                          searchByTaxID, searchByAltID, searchBySecondaryID, searchByLicenseNumber, searchByPhoneNumber, searchByAddress, searchByCity, searchByState,
                                          searchByZipCode, searchByEmail, searchByCellNumber, limitByUser, userID).ToList.AsQueryable
    End Function
    Public Function Search_TrustLine(ByVal providerID? As Integer, ByVal secondaryID As String, ByVal providerName As String, ByVal CaseNumber As String) As IQueryable(Of SearchProviderTrustLineResult)
        ' Like Search, the trustline search is materialized and then wrapped as an in-memory
        ' queryable.
        Return Me.Entities.SearchProviderTrustline(providerID, secondaryID, providerName, CaseNumber).ToList().AsQueryable()
    End Function
    ''' <summary>
    ''' The query is returned unexecuted, so it runs on this repository's context when enumerated.
    ''' Names are prefix-matched and sorted by Name, with no rights check.
    ''' </summary>
    Public Function SearchByProviderName(ByVal ProviderName As String) As IQueryable(Of Provider)
        Return (From provider As Provider In MyBase.Entities.Providers
                Where provider.Name.StartsWith(ProviderName)
                Order By provider.Name
                Select provider)
    End Function
    Public Function ProviderDocument(ByVal ProviderDocumentID As Integer) As ProviderDocument
        If Me.DocumentsSecurityValidations.HasViewRights("You do not have permission to view provider document.", 0) Then
            ' The document is returned with its Provider and DocumentCategory, or Nothing when the
            ' ID is not found.
            Return (From fd In Me.Entities.ProviderDocuments.Include("Provider").Include("DocumentCategory") Where fd.ID = ProviderDocumentID Select fd).FirstOrDefault
        Else
            Throw New ModelValidationException(Me.DocumentsSecurityValidations.ErrorSummary)
        End If
    End Function
    Public Function ProviderDocuments(ByVal ProviderID As Integer) As List(Of ProviderDocument)
        ' Returns all provider documents
        ' based on access rights
        If Me.DocumentsSecurityValidations.HasViewRights("You do not have permission to view provider documents.", 0) Then
            Dim pd As List(Of ProviderDocument) = (From fd In Me.Entities.ProviderDocuments.Include("Provider").Include("DocumentCategory") Where fd.Provider.ID = ProviderID Select fd).ToList
            Return pd
        Else
            Throw New ModelValidationException(Me.DocumentsSecurityValidations.ErrorSummary)
        End If
    End Function
    ''' <summary>
    ''' The document is attached through the provider's collection so the save links it to that
    ''' provider. It is then re-read by its new ID, which also requires document view rights.
    ''' </summary>
    Public Function AddProviderDocument(ByVal provider As Provider, ByVal providerDocument As ProviderDocument) As ProviderDocument
        If Me.DocumentsSecurityValidations.HasAddRights("You do not have permission to add new family documents.", 0) Then
            provider.ProviderDocuments.Add(providerDocument)
            Me.SaveChanges()
            Return Me.ProviderDocument(providerDocument.ID)
        Else
            Throw New ModelValidationException(Me.DocumentsSecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' The result is True when any of the provider's schedules covers today, with empty start or
    ''' stop dates treated as open.
    ''' </summary>
    Public Function HasChildrenWithActiveSchedules(ByVal ProviderID As Integer) As Boolean
        Return (From e In MyBase.Entities.Schedules
                Where e.ProviderID = ProviderID _
                    And (e.StartDate <= Date.Today Or e.StartDate Is Nothing) _
                    And (e.StopDate >= Date.Today Or e.StopDate Is Nothing)
                Select e).FirstOrDefault IsNot Nothing
    End Function
    Public Function HasAttendanceHistoryItems(ByVal ProviderID As Integer) As Boolean
        Return (From e In MyBase.Entities.AttendanceHistoryItems
                Where e.ProviderID = ProviderID
                Select e).FirstOrDefault IsNot Nothing
    End Function
    ''' <summary>
    ''' Unlike HasChildrenWithActiveSchedules, any schedule counts regardless of its dates.
    ''' </summary>
    Public Function HasChildrenEnrolled(ByVal ProviderID As Integer) As Boolean
        Return (From e In MyBase.Entities.Schedules
                Where e.ProviderID = ProviderID
                Select e).FirstOrDefault IsNot Nothing
    End Function
    Public Function HasProviderPaymentHistoryItems(ByVal ProviderID As Integer) As Boolean
        Return (From e In MyBase.Entities.ProviderPaymentHistoryItems
                Where e.ProviderID = ProviderID
                Select e).FirstOrDefault IsNot Nothing
    End Function
    Public Function HasProviderPaymentHistoryArchiveItems(ByVal ProviderID As Integer) As Boolean
        Return (From e In MyBase.Entities.ProviderPaymentHistoryArchiveItems
                Where e.ProviderID = ProviderID
                Select e).FirstOrDefault IsNot Nothing
    End Function
    Public Function HasFamilyFeeHistoryItems(ByVal ProviderID As Integer) As Boolean
        Return (From e In MyBase.Entities.FamilyFeeHistoryItems
                Where e.ProviderID = ProviderID
                Select e).FirstOrDefault IsNot Nothing
    End Function
    Public Function HasFamilyFeeHistoryArchivedItems(ByVal ProviderID As Integer) As Boolean
        Return (From e In MyBase.Entities.FamilyFeeHistoryArchiveItems
                Where e.ProviderID = ProviderID
                Select e).FirstOrDefault IsNot Nothing
    End Function
    ''' <summary>
    ''' The AllowDupProviderEmail system option is read, passed through Utilities.DefaultIfEmpty
    ''' with 0 as the fallback, and converted with CInt. FindDuplicateEmailAddresses treats 0 as
    ''' duplicates not allowed.
    ''' </summary>
    Public Function AllowDuplicateEmail() As Integer
        Dim dbt As New DatabaseUtilities(Entities.Connection)
        Return CInt(Utilities.DefaultIfEmpty(dbt.GetSystemOption("AllowDupProviderEmail"), 0))
    End Function
End Class
