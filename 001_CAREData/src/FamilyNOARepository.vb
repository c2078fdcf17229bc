' Reads and writes family NOA records and the per-format detail rows that hang off each notice, on
' top of SecureRecordRepository and an Entity Framework context held in Entities. The constructor
' resolves the user's rights for the FamilyNOAEditForm object and narrows them by any family-level
' data restriction. It also registers the validators. Guarded methods then ask SecurityValidations
' first and throw ModelValidationException when refused. Each detail format follows one cycle:
' Create adds the row and saves, Update saves changes already tracked on the context, and both
' re-read the row by FamilyNOAID through the matching Find. Child lists, document links and system
' options come from stored procedures run through DatabaseUtilities over the context's
' EntityConnection, or from function imports on Entities.
Imports System.Data.SqlClient
Imports System.Data.Entity.Core.EntityClient

Public Class FamilyNOARepository
    Inherits SecureRecordRepository(Of FamilyNOA)

    ''' <summary>
    ''' Public so callers can reach the notice validator directly; the constructor builds it around
    ''' this repository and adds it last to Validators, after the security and custom-property
    ''' validators.
    ''' </summary>
    Public FamilyNOAValidator As FamilyNOAValidator

    ''' <summary>
    ''' EntityData is the context shared by the base class and by CAREDataRepository, so every query
    ''' and save here runs on one context. A familyID of 0, the default, normally resolves no
    ''' family, and then the family-level restriction step below is skipped.
    ''' </summary>
    Public Sub New(ByRef EntityData As CAREEntities, Username As String, Optional ByVal familyID As Integer = 0)
        MyBase.New(EntityData, Username)
        ' A second repository on the same context and user. It feeds the security and
        ' custom-property validators, and it supplies the connection for the two termination
        ' procedures further down.
        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ' ObjectName must be set before FindObjectRights and the two validators read it; every
        ' rights lookup in this class is keyed on this one form name.
        ObjectName = "FamilyNOAEditForm"
        CannotAddMessage = "You do not have permission to add a new family NOA record."
        CannotDeleteMessage = "You do not have permission to delete family NOA records."
        CannotEditMessage = "You do not have permission to edit family NOA records."
        CannotViewMessage = "You do not have permission to view family NOA records."
        ' The validator gets a reference to this repository, so it can query through the same
        ' context once it is registered in Validators.
        FamilyNOAValidator = New FamilyNOAValidator(Me)
        ' Object-level grant for the form; the family restriction below can only take rights away
        ' from this, never add them.
        Rights = SecurityRepository.FindObjectRights(ObjectName)
        SecurityValidations = New ModelValidation.SecurityValidator(CAREDataRepository, ObjectName, Rights)
        ' Must run before the UserFamilyID test below, because it is the only code shown that sets
        ' UserFamilyID and familyDivisionID.
        SetFamilyDivisionID(familyID)
        ' The data-restriction checks apply only when a family was found; otherwise the
        ' object-level Rights stand as loaded.
        If (UserFamilyID <> 0) Then
            Dim ViewRights As Boolean, AddRights As Boolean, EditRights As Boolean, DeleteRights As Boolean
            ' The four checks share the same arguments and differ only in the action name; each
            ' result is a plain allow or deny for this user and family.
            ViewRights = SecurityValidations.CheckUserDataRestrictionRights(UserID, "View", 0, UserFamilyID)
            AddRights = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", 0, UserFamilyID)
            EditRights = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", 0, UserFamilyID)
            DeleteRights = SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", 0, UserFamilyID)
            ' Each right becomes the AND of the form grant and the family restriction. Example:
            ' the form grants view, add, edit and delete, but the family check denies edit;
            ' CanEdit becomes False and the other three stay True.
            Rights.CanView = Rights.CanView And ViewRights
            Rights.CanAdd = Rights.CanAdd And AddRights
            Rights.CanEdit = Rights.CanEdit And EditRights
            Rights.CanDelete = Rights.CanDelete And DeleteRights
            ' A single denied action is enough to set ErrorSummary, even though the rights that
            ' were not denied stay usable; guarded methods that are refused later throw with this
            ' summary.
            If (Not ViewRights Or Not AddRights Or Not EditRights Or Not DeleteRights) Then
                SecurityValidations.ErrorSummary = "Security rights for this form have not been granted."
            End If
        End If
        ' Assigned only after the narrowing above, so the validator checks the family-restricted
        ' rights and not the raw form grant.
        SecurityValidations.SecurityRights = Rights
        CustomPropertiesValidations = New ModelValidation.CustomPropertiesValidator(CAREDataRepository, ObjectName)
        ' Validators run in the order they are added: security, then custom properties, then the
        ' notice validator.
        Validators.Add(SecurityValidations)
        Validators.Add(CustomPropertiesValidations)
        Validators.Add(FamilyNOAValidator)
    End Sub

    ''' <summary>
    ''' Adds a new notice after the add-rights check and returns the same instance, now saved;
    ''' without add rights it throws with the validator's error summary.
    ''' </summary>
    Public Overrides Function Create(familyNOA As FamilyNOA) As FamilyNOA
        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            ' A notice generated from an income, program or schedule change comes without a key: it takes the
            ' next FamilyNOAID, as the notice form's does.
            If familyNOA.ID = 0 Then familyNOA.ID = NextID("FamilyNOAID")
            ' The entity is tracked first; the audit stamps set on the next two lines are still
            ' picked up, because SaveChanges writes the tracked state as it is at save time.
            Entities.FamilyNOAs.AddObject(familyNOA)
            ' The reflection test lets the stamp run only when the entity type exposes the
            ' property; the same guard is used for the update stamps in Update.
            If familyNOA.GetType().GetProperty("EntryUserID") IsNot Nothing Then familyNOA.EntryUserID = UserID
            If familyNOA.GetType().GetProperty("EntryDate") IsNot Nothing Then familyNOA.EntryDate = Now
            ' ObjectContext.CommandTimeout is in seconds, so 5600 allows about 93 minutes per
            ' command. The value stays on the shared context and applies to later commands as
            ' well.
            Entities.CommandTimeout = 5600
            Entities.SaveChanges()
            Return familyNOA
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    ''' <summary>
    ''' Deletes a notice after the delete-rights check, then reports success as a Boolean.
    ''' </summary>
    Public Overrides Function Delete(familyNOA As FamilyNOA) As Boolean
        If SecurityValidations.HasDeleteRights(CannotDeleteMessage) Then
            ' The row is reloaded through Find, so the caller's object only supplies the ID. Find
            ' applies its own view-rights check, so a user needs view rights as well as delete
            ' rights.
            Dim objectToDelete As FamilyNOA = Find(familyNOA.ID)
            Entities.DeleteObject(objectToDelete)
            ' The audit procedure receives the notice ID and the acting user before SaveChanges
            ' removes the row.
            Entities.FamilyNOADelete_Audit(familyNOA.ID, UserID)
            Entities.CommandTimeout = 5600
            ' SaveChanges returns the number of affected rows; VB converts it to Boolean, so 1 or
            ' more gives True and 0 gives False.
            Return Entities.SaveChanges
        Else
            ' Unlike the other refusals in this class, this one throws the fixed delete message
            ' rather than ErrorSummary.
            Throw New ModelValidation.ModelValidationException(CannotDeleteMessage)
        End If
    End Function
    ''' <summary>
    ''' Removes a notice through Find and SaveChanges alone. HasDeleteRights and
    ''' FamilyNOADelete_Audit are not called here, so the only rights gate is the view check inside
    ''' Find.
    ''' </summary>
    Public Function DeleteNOACreatedFromAdd(familyNOA As FamilyNOA) As Boolean
        Dim objectToDelete As FamilyNOA = Find(familyNOA.ID)
        Entities.DeleteObject(objectToDelete)
        Return Entities.SaveChanges
    End Function
    ''' <summary>
    ''' Loads a notice for editing. It needs edit rights here and view rights inside Find; a missing
    ''' ID returns Nothing.
    ''' </summary>
    Public Overrides Function Edit(id As Integer) As FamilyNOA
        If SecurityValidations.HasEditRights(CannotAddMessage) Then
            Return Find(id)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    ''' <summary>
    ''' Returns a blank, untracked FamilyNOA after the add-rights check; nothing is written until
    ''' Create is called with it.
    ''' </summary>
    Public Overrides Function [New]() As FamilyNOA
        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            Return New FamilyNOA()
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    ''' <summary>
    ''' Saves edits to a notice that Entities already tracks, normally one loaded through Find or
    ''' Edit; an object that is not attached to this context is not written by SaveChanges.
    ''' </summary>
    Public Overrides Function Update(familyNOA As FamilyNOA) As FamilyNOA
        If SecurityValidations.HasEditRights(CannotEditMessage) Then
            ' Stamps the updating user and time just before the save, under the same reflection
            ' guard that Create uses.
            If familyNOA.GetType().GetProperty("UpdateUserID") IsNot Nothing Then familyNOA.UpdateUserID = UserID
            If familyNOA.GetType().GetProperty("UpdateDate") IsNot Nothing Then familyNOA.UpdateDate = Now
            Entities.CommandTimeout = 5600
            Entities.SaveChanges()
            Return familyNOA
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    ''' <summary>
    ''' Single lookup for notices, guarded by view rights; Delete, Edit and DeleteNOACreatedFromAdd
    ''' all go through it.
    ''' </summary>
    Public Overrides Function Find(id As Integer) As FamilyNOA
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            ' An ID of 0 yields a new, untracked notice instead of a query, so a blank form can be
            ' served by the same call.
            If id = 0 Then
                Return New FamilyNOA
            Else
                ' Family and Specialist are loaded eagerly with the notice; an ID with no row
                ' returns Nothing.
                Return Entities.FamilyNOAs.Include("Family").Include("Specialist").FirstOrDefault(Function(i) i.ID = id)
            End If
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    ''' <summary>
    ''' Returns the NOAText of every template, unfiltered and in query order, as an untyped Array of
    ''' strings.
    ''' </summary>
    Public Function FindTemplates() As Array
        Return (From fr In Entities.FamilyNOATemplates Select fr.NOAText).ToArray
    End Function
    ''' <summary>
    ''' Formats the user as "LastName, FirstName"; an unknown ID returns Nothing.
    ''' </summary>
    Public Function FindUser(EntryUserID As Integer) As String
        Return (From us In Entities.Users Where us.ID = EntryUserID Select us.LastName + ", " + us.FirstName).FirstOrDefault
    End Function
    ''' <summary>
    ''' An unknown logon returns 0, the Integer default of FirstOrDefault, so callers must treat 0
    ''' as not found.
    ''' </summary>
    Public Function FindUserID(Logon As String) As Integer
        Return (From us In Entities.Users Where us.Logon = Logon Select us.ID).FirstOrDefault
    End Function
    ''' <summary>
    ''' Every child of the family, with no schedule or date filtering; getActiveChildren applies the
    ''' date window.
    ''' </summary>
    Public Function getFamilyChildren(ByVal familyID As Integer) As List(Of Child)
        Return Entities.Children.Where(Function(e) e.FamilyID = familyID).ToList
    End Function
    ''' <summary>
    ''' Builds the children who hold at least one schedule covering EffectiveDate. It issues one
    ''' schedule query per child of the family, then deduplicates by child ID.
    ''' </summary>
    Public Function getActiveChildren(ByVal familyID As Integer, ByVal EffectiveDate As DateTime) As List(Of Child)
        Dim cs As List(Of Child) = Entities.Children.Where(Function(e) e.FamilyID = familyID).ToList
        Dim sl As New List(Of Schedule)
        Dim ch As New List(Of Child)
        For Each c As Child In cs
            ' The query is composed per child; it only runs when ToList is called below, so each
            ' child costs one database round trip.
            Dim csc As IQueryable(Of Schedule) = Entities.Schedules.Include("Child").Where(Function(s) s.ChildID = c.ID)
            ' A schedule matches when it stops on or after EffectiveDate, or its StopDate equals
            ' Nothing; the next line applies the same test to StartDate on the other side.
            csc = csc.Where(Function(s) s.StopDate >= EffectiveDate Or s.StopDate = Nothing)
            ' Example: a schedule that starts before EffectiveDate and stops after it passes both
            ' filters. A schedule that stopped the day before EffectiveDate is dropped by the
            ' StopDate filter.
            csc = csc.Where(Function(s) s.StartDate <= EffectiveDate Or s.StartDate = Nothing)
            If Not csc Is Nothing Then
                sl.AddRange(csc.ToList)
            End If
        Next
        ' Children with no matching schedule never enter sl, so a family with none returns an
        ' empty list.
        If Not sl Is Nothing AndAlso sl.Count > 0 Then
            For Each s As Schedule In sl
                ' A child with two matching schedules is added once, because Exists checks the ID
                ' first. The new Child objects are untracked and carry only the ID and the names
                ' stored on the schedule.
                If Not ch.Exists(Function(e) e.ID = s.ChildID) Then ch.Add(New Child() With {.ID = s.ChildID, .FirstName = s.ChildFirstName, .LastName = s.ChildLastName})
            Next
        End If
        Return ch
    End Function

    ''' <summary>
    ''' Runs the children procedure for the notice and maps each row to an untracked Child carrying
    ''' only names; the lookup uses familyNOAID alone.
    ''' </summary>
    Public Function getFamilyActiveChildren_ELRATIA(ByVal familyID As Integer, ByVal familyNOAID As Integer) As List(Of Child)
        Dim children As New List(Of Child)
        Dim params As New List(Of SqlParameter)
        params.Add(New SqlParameter("@criFamilyNOAID", familyNOAID))
        ' The procedure must return at least one result set, because Tables(0) is read directly;
        ' an empty first table gives an empty list.
        Dim ds As DataSet = New DatabaseUtilities(CType(Entities.Connection, EntityConnection)).ExecuteProcedureReturnDataSet("srptFamilyNOA_ELRATIA_ST114_Children", params.ToArray)
        If ds.Tables(0).Rows.Count > 0 Then
            For Each row As DataRow In ds.Tables(0).Rows
                Dim r() As Object = row.ItemArray
                ' Columns are read by position: column 0 is the last name and column 1 is the
                ' first name.
                children.Add(New Child With {.FirstName = r(1), .LastName = r(0)})
            Next
        End If
        Return children.ToList
    End Function

    Public Function getFamilyActiveChildren_DALLAFEN(ByVal familyID As Integer, ByVal familyNOAID As Integer) As List(Of Child)
        Dim children As New List(Of Child)
        Dim params As New List(Of SqlParameter)
        params.Add(New SqlParameter("@criNOAID", familyNOAID))
        Dim ds As DataSet = New DatabaseUtilities(CType(Entities.Connection, EntityConnection)).ExecuteProcedureReturnDataSet("srptFamilyNOA_TALREVAN_ST111_Children", params.ToArray)
        If ds.Tables(0).Rows.Count > 0 Then
            For Each row As DataRow In ds.Tables(0).Rows
                ' The column order is the reverse of the ELRATIA variant: column 0 is the first
                ' name and column 1 is the last name.
                children.Add(New Child With {.FirstName = row(0), .LastName = row(1)})
            Next
        End If
        Return children.ToList
    End Function

    ''' <summary>
    ''' Each option getter follows one pattern. It reads a named system option through a fresh
    ''' DatabaseUtilities, passes it to DefaultIfEmpty with a fallback of 0, and casts the result to
    ''' Integer. A stored "1" returns 1, and a value that CType cannot turn into an Integer throws
    ''' InvalidCastException.
    ''' </summary>
    Public Function GenerateReminderAtRequestForDoc() As Integer
        ' Nothing is cached, so every call reads the option again; callers that test an option in
        ' a loop pay one round trip per call.
        Return CType(Utilities.DefaultIfEmpty(New DatabaseUtilities(CType(Entities.Connection, EntityConnection)).GetSystemOption("RequestForDocumentationGenerateReviewDate"), 0), Integer)
    End Function

    Public Function GenerateCaseNotesAtRequestForDoc() As Integer
        Return CType(Utilities.DefaultIfEmpty(New DatabaseUtilities(CType(Entities.Connection, EntityConnection)).GetSystemOption("RequestForDocumentationGenerateGeneralNote"), 0), Integer)
    End Function

    ''' <summary>
    ''' The plain and the ZALDEMEX address options are separate settings with separate keys.
    ''' </summary>
    Public Function GetPrintAddressOption() As Integer
        Return CType(Utilities.DefaultIfEmpty(New DatabaseUtilities(CType(Entities.Connection, EntityConnection)).GetSystemOption("PrintAddressNOA"), 0), Integer)
    End Function

    Public Function GetZALDEMEXPrintAddressOption() As Integer
        Return CType(Utilities.DefaultIfEmpty(New DatabaseUtilities(CType(Entities.Connection, EntityConnection)).GetSystemOption("PrintAddressNOA_ZALDEMEX"), 0), Integer)
    End Function

    Public Function GetDefaultMethodOption() As Integer
        Return CType(Utilities.DefaultIfEmpty(New DatabaseUtilities(CType(Entities.Connection, EntityConnection)).GetSystemOption("DefaultMethodNOA"), 0), Integer)
    End Function

    Public Function GetDisplayHoursTextOption() As Integer
        Return CType(Utilities.DefaultIfEmpty(New DatabaseUtilities(CType(Entities.Connection, EntityConnection)).GetSystemOption("FamilyNOADisplayHoursText"), 0), Integer)
    End Function

    ''' <summary>
    ''' The two day-count options are returned as raw integers; this class does no date arithmetic
    ''' with them.
    ''' </summary>
    Public Function GetDaysPastNOAEffectiveDateDays() As Integer
        Return CType(Utilities.DefaultIfEmpty(New DatabaseUtilities(CType(Entities.Connection, EntityConnection)).GetSystemOption("DaysPastNOAEffectiveDate"), 0), Integer)
    End Function

    Public Function GetDaysPastNOAAppealDateDays() As Integer
        Return CType(Utilities.DefaultIfEmpty(New DatabaseUtilities(CType(Entities.Connection, EntityConnection)).GetSystemOption("DaysPastNOAAppealDate"), 0), Integer)
    End Function

    ''' <summary>
    ''' Unlike its neighbours, this getter returns the uncast Object from DefaultIfEmpty, so the
    ''' caller must convert it.
    ''' </summary>
    Public Function GetCopyScheduleMemoTextToHoursTextNotice() As Object
        Return Utilities.DefaultIfEmpty(New DatabaseUtilities(CType(Entities.Connection, EntityConnection)).GetSystemOption("CopyScheduleMemoTextToHoursTextForNewFamilyNOA"), 0)
    End Function

    ''' <summary>
    ''' The method name and the option key differ: GetDPSSNOAFormat reads FamilyNOAFormatDALLAFEN.
    ''' </summary>
    Public Function GetDPSSNOAFormat() As Integer
        Return CType(Utilities.DefaultIfEmpty(New DatabaseUtilities(CType(Entities.Connection, EntityConnection)).GetSystemOption("FamilyNOAFormatDALLAFEN"), 0), Integer)
    End Function

    ''' <summary>
    ''' The method name and the option key differ here too: GetCDENOAFormat reads
    ''' FamilyNOAFormatZENROVEX.
    ''' </summary>
    Public Function GetCDENOAFormat() As Integer
        Return CType(Utilities.DefaultIfEmpty(New DatabaseUtilities(CType(Entities.Connection, EntityConnection)).GetSystemOption("FamilyNOAFormatZENROVEX"), 0), Integer)
    End Function

    Public Function GetNOATabFormat() As Integer
        Return CType(Utilities.DefaultIfEmpty(New DatabaseUtilities(CType(Entities.Connection, EntityConnection)).GetSystemOption("FamilyNOATabFormat"), 0), Integer)
    End Function

    ''' <summary>
    ''' Runs the fee-projection insert function import for the given notice ID; nothing is read
    ''' back.
    ''' </summary>
    Private Sub SaveFamilyFeeProjection(ID As Integer)
        Entities.FamilyNOA_FamilyFeeProjectionInsert(ID)
    End Sub
    ''' <summary>
    ''' Looks up the family and, only when it exists, records its DivisionID and makes it the
    ''' UserFamilyID that the constructor tests; an unknown ID leaves both untouched.
    ''' </summary>
    Private Sub SetFamilyDivisionID(ByVal familyID As Integer)
        Dim f As Family = Entities.Families.FirstOrDefault(Function(e) e.ID = familyID)
        If f IsNot Nothing Then
            familyDivisionID = f.DivisionID
            UserFamilyID = familyID
        End If
    End Sub

    ''' <summary>
    ''' Runs the copy function import with the acting user and returns the first value it yields, or
    ''' 0 when it yields none.
    ''' </summary>
    Public Function CopyNOA(ID As Integer) As Integer
        Return Entities.FamilyNOA_Copy(ID, UserID).FirstOrDefault
    End Function

    ''' <summary>
    ''' Returns the first memo text that the function import yields for the family and date, or
    ''' Nothing when there is none.
    ''' </summary>
    Public Function CopyScheduleMemoTextToHoursText(FamilyID As Integer, EffectiveDate As DateTime) As String
        Return Entities.GetScheduleMemoForYoungestChildForFamilyNOA(FamilyID, EffectiveDate).FirstOrDefault
    End Function
    ''' <summary>
    ''' Passes the notice ID to the reminder procedure and returns its integer result unchanged;
    ''' GenerateReminderAtRequestForDoc reads the matching system option.
    ''' </summary>
    Public Function FamilyReviewDate_RequestForDocumentation(NOAID As Integer) As Integer
        Return Entities.FamilyReminder_RequestForDocumentation(NOAID)
    End Function
    ''' <summary>
    ''' Passes the notice ID to the notes procedure and returns its integer result unchanged;
    ''' GenerateCaseNotesAtRequestForDoc reads the matching system option.
    ''' </summary>
    Public Function FamilyNotes_RequestForDocumentation(NOAID As Integer) As Integer
        Return Entities.FamilyNotes_RequestForDocumentation(NOAID)
    End Function
    ''' <summary>
    ''' Filters templates on both the type and the Spanish flag, so a type with only one language's
    ''' template returns an empty list for the other.
    ''' </summary>
    Public Function LetterTemplates(NOATypeID As Integer, Spanish As Boolean) As List(Of FamilyNOATemplate)
        Return Entities.FamilyNOATemplates.Where(Function(e) e.FamilyNOATypeID = NOATypeID And e.Spanish = Spanish).ToList
    End Function
    ''' <summary>
    ''' Returns the template items for the given flags, family, date, program and language.
    ''' </summary>
    Public Function NOATemplates(FamilyID As Integer, NOATypeID As Integer, programID As Nullable(Of Integer), EffectiveDate As DateTime, Determination As Boolean, InitialApproval As Boolean, Change As Boolean, Recertification As Boolean, Denied As Boolean, Terminated As Boolean, PaymentChange As Boolean, DelinquentFee As Boolean, Referral As Boolean, Ineligibility As Boolean, ReqRcpt As Boolean, ReqChange As Boolean, Checklist As Boolean, Spanish As Boolean, Language As Integer) As List(Of CopyNOATemplateItem)
        ' The function import takes its arguments in a different order from this method: the flags
        ' come first, followed by FamilyID, EffectiveDate, programID, Spanish and Language. Keep
        ' this call aligned with the import's signature if either one changes.
        Return Entities.CopyNOATemplate(NOATypeID, Determination, InitialApproval, Change, Recertification, Denied, Terminated, PaymentChange, DelinquentFee, Referral, Ineligibility, ReqRcpt, ReqChange, Checklist, FamilyID, EffectiveDate, programID, Spanish, Language).ToList
    End Function

    ''' <summary>
    ''' The assigned flag is sent to the procedure as 1 or 0.
    ''' </summary>
    Public Function RequiredDocuments(familyRequestForDocumentationID As Integer?, languageID As Integer?, assigned As Boolean) As List(Of FamilyRequiredDocument)
        If assigned Then
            ' Sorted by Code, then Name, then ID, so entries with the same code and name still
            ' come out in a fixed order.
            Return Entities.FamilyRequestDocumentation_RequiredDocuments(familyRequestForDocumentationID, languageID, 1).OrderBy(Function(n) n.Code).ThenBy(Function(n) n.Name).ThenBy(Function(n) n.ID).ToList
        Else
            Return Entities.FamilyRequestDocumentation_RequiredDocuments(familyRequestForDocumentationID, languageID, 0).OrderBy(Function(n) n.Code).ThenBy(Function(n) n.Name).ThenBy(Function(n) n.ID).ToList
        End If
    End Function
    ''' <summary>
    ''' Replaces the whole set of required-document links for a notice with documentIDs and always
    ''' returns True. documentIDs must not be Nothing, because its Count is read.
    ''' </summary>
    Public Function UpdateDocuments(familyRequestForDocumentationID As Integer?, documentIDs As String(), Optional FamilyNOAID As Integer = 0) As Boolean
        ' familyRequestForDocumentationID is matched against FamilyNOAID, so it must be the notice
        ' ID; the optional FamilyNOAID parameter is not read.
        Dim requiredDocuments As IQueryable(Of tlnkFamilyNOARequiredDocument) = Entities.tlnkFamilyNOARequiredDocuments.Where(Function(e) e.FamilyNOAID = familyRequestForDocumentationID)
        ' Every existing link is marked for deletion first, so no link survives unless its ID is
        ' in documentIDs.
        For Each rd As tlnkFamilyNOARequiredDocument In requiredDocuments
            Entities.DeleteObject(rd)
        Next
        ' An empty array skips the inserts, so the save below just clears every link for the
        ' notice.
        If documentIDs.Count > 0 Then
            Dim newRequiredDocument As tlnkFamilyNOARequiredDocument
            For Each d As String In documentIDs
                ' Each string is converted implicitly to RequiredDocumentID; a value that cannot
                ' be converted throws before anything is saved.
                newRequiredDocument = New tlnkFamilyNOARequiredDocument With {.FamilyNOAID = familyRequestForDocumentationID,
                                                                              .RequiredDocumentID = d}
                Entities.tlnkFamilyNOARequiredDocuments.AddObject(newRequiredDocument)
            Next
        End If

        ' The deletes and inserts go to the database in one SaveChanges. Example: existing links
        ' {3, 5} and input {"5", "8"} delete both rows and insert rows for 5 and 8.
        Entities.SaveChanges()

        Return True
    End Function
    ''' <summary>
    ''' Passes the notice ID and the acting user to the child-provider save procedure and returns
    ''' its integer result.
    ''' </summary>
    Public Function UpdateChildProviderSelectionList(ByVal id As Integer) As Integer
        Return Entities.FamilyNOAChildProvider_Save(id, UserID)
    End Function
    ''' <summary>
    ''' Same as the provider variant, but runs the child-schedule save procedure.
    ''' </summary>
    Public Function UpdateChildScheduleSelectionList(ByVal id As Integer) As Integer
        Return Entities.FamilyNOAChildSchedule_Save(id, UserID)
    End Function

    ''' <summary>
    ''' The assigned flag becomes 1 or 0 for the procedure; results come back in the order the
    ''' procedure gives them, with no sorting added here.
    ''' </summary>
    Public Function ProviderOtherDocuments(familyNOAID As Integer, assigned As Boolean) As List(Of FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument)
        If assigned Then
            Return Entities.ProviderOtherDocuments_ST110A_RequiredDocuments(familyNOAID, 1).ToList
        Else
            Return Entities.ProviderOtherDocuments_ST110A_RequiredDocuments(familyNOAID, 0).ToList
        End If
    End Function

    ''' <summary>
    ''' Participant counterpart of ProviderOtherDocuments, with the same 1 or 0 flag and no sorting
    ''' added.
    ''' </summary>
    Public Function participantOtherDocuments(familyNOAID As Integer, assigned As Boolean) As List(Of FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocument)
        If assigned Then
            Return Entities.ParticipantOtherDocuments_ST110A_RequiredDocuments(familyNOAID, 1).ToList
        Else
            Return Entities.ParticipantOtherDocuments_ST110A_RequiredDocuments(familyNOAID, 0).ToList
        End If
    End Function

    ''' <summary>
    ''' Uses the same replace-all pattern as UpdateDocuments, keyed directly on FamilyNOAID. With no
    ''' As clause the function returns Object, and it always returns a boxed True.
    ''' </summary>
    Public Function UpdateProviderDocuments(FamilyNOAID As Integer, documentIDs As String(), Optional FamilyID As Integer = 0)
        ' The existing provider links for the notice are removed before the new set is added;
        ' FamilyID is not read.
        Dim requiredDocuments As IQueryable(Of FamilyNOAProviderOtherDocuments_ST110A) = Entities.FamilyNOAProviderOtherDocuments_ST110A.Where(Function(e) e.FamilyNOAID = FamilyNOAID)
        For Each rd As FamilyNOAProviderOtherDocuments_ST110A In requiredDocuments
            Entities.DeleteObject(rd)
        Next
        If documentIDs.Count > 0 Then
            Dim newRequiredDocument As FamilyNOAProviderOtherDocuments_ST110A
            For Each d As String In documentIDs
                newRequiredDocument = New FamilyNOAProviderOtherDocuments_ST110A With {.FamilyNOAID = FamilyNOAID,
                                                                                      .ProviderOtherDocumentsID = d}
                Entities.FamilyNOAProviderOtherDocuments_ST110A.AddObject(newRequiredDocument)
            Next
        End If

        ' The deletes and inserts are saved together, and an empty documentIDs array just clears
        ' the set.
        Entities.SaveChanges()

        Return True
    End Function

    ''' <summary>
    ''' Participant counterpart of UpdateProviderDocuments. It also returns Object, always a boxed
    ''' True, and documentIDs must not be Nothing.
    ''' </summary>
    Public Function UpdateParticipantDocuments(FamilyNOAID As Integer, documentIDs As String(), Optional FamilyID As Integer = 0)
        Dim requiredDocuments As IQueryable(Of FamilyNOAParticipantOtherDocuments_ST110A) = Entities.FamilyNOAParticipantOtherDocuments_ST110A.Where(Function(e) e.FamilyNOAID = FamilyNOAID)
        For Each rd As FamilyNOAParticipantOtherDocuments_ST110A In requiredDocuments
            Entities.DeleteObject(rd)
        Next
        If documentIDs.Count > 0 Then
            Dim newRequiredDocument As FamilyNOAParticipantOtherDocuments_ST110A
            For Each d As String In documentIDs
                newRequiredDocument = New FamilyNOAParticipantOtherDocuments_ST110A With {.FamilyNOAID = FamilyNOAID,
                                                                                      .ParticipantOtherDocumentsID = d}
                Entities.FamilyNOAParticipantOtherDocuments_ST110A.AddObject(newRequiredDocument)
            Next
        End If

        ' One SaveChanges commits both the removal and the new links.
        Entities.SaveChanges()

        Return True
    End Function

    ''' <summary>
    ''' Each Find for a detail format returns the first row whose FamilyNOAID matches, or Nothing.
    ''' So one detail row per notice per format is assumed, and any extra row with the same
    ''' FamilyNOAID is never returned.
    ''' </summary>
    Public Function FindDALLAFEN_TALREVAN_ST106_InitialApproval(FamilyNOAID As Integer) As FamilyNOA_TALREVAN_ST106_InitialApproval
        Return Entities.FamilyNOA_TALREVAN_ST106_InitialApproval.FirstOrDefault(Function(e) e.FamilyNOAID = FamilyNOAID)
    End Function
    Public Function FindDALLAFEN_TALREVAN_ST106_Denied(FamilyNOAID As Integer) As FamilyNOA_TALREVAN_ST106_Denied
        Return Entities.FamilyNOA_TALREVAN_ST106_Denied.FirstOrDefault(Function(e) e.FamilyNOAID = FamilyNOAID)
    End Function
    Public Function FindDALLAFEN_TALREVAN_ST106_Termination(FamilyNOAID As Integer) As FamilyNOA_TALREVAN_ST106_Termination
        Return Entities.FamilyNOA_TALREVAN_ST106_Termination.FirstOrDefault(Function(e) e.FamilyNOAID = FamilyNOAID)
    End Function

    Public Function FindDALLAFEN_TALREVAN_ST109(FamilyNOAID As Integer) As FamilyNOA_DALLAFEN_TALREVAN_ST109
        Return Entities.FamilyNOA_DALLAFEN_TALREVAN_ST109.FirstOrDefault(Function(e) e.FamilyNOAID = FamilyNOAID)
    End Function

    Public Function FindDALLAFEN_TALREVAN_ST110(FamilyNOAID As Integer) As FamilyNOA_DALLAFEN_TALREVAN_ST110
        Return Entities.FamilyNOA_DALLAFEN_TALREVAN_ST110.FirstOrDefault(Function(e) e.FamilyNOAID = FamilyNOAID)
    End Function

    Public Function FindDALLAFEN_TALREVAN_ST110A(FamilyNOAID As Integer) As FamilyNOA_DALLAFEN_TALREVAN_ST110A
        Return Entities.FamilyNOA_DALLAFEN_TALREVAN_ST110A.FirstOrDefault(Function(e) e.FamilyNOAID = FamilyNOAID)
    End Function

    Public Function FindDALLAFEN_TALREVAN_ST110B(FamilyNOAID As Integer) As FamilyNOA_DALLAFEN_TALREVAN_ST110B
        Return Entities.FamilyNOA_DALLAFEN_TALREVAN_ST110B.FirstOrDefault(Function(e) e.FamilyNOAID = FamilyNOAID)
    End Function

    Public Function FindDALLAFEN_TALREVAN_ST111(FamilyNOAID As Integer) As FamilyNOA_DALLAFEN_TALREVAN_ST111
        Return Entities.FamilyNOA_DALLAFEN_TALREVAN_ST111.FirstOrDefault(Function(e) e.FamilyNOAID = FamilyNOAID)
    End Function
    Public Function FindDALLAFEN_TALREVAN_ST112(FamilyNOAID As Integer) As FamilyNOA_DALLAFEN_TALREVAN_ST112
        Return Entities.FamilyNOA_DALLAFEN_TALREVAN_ST112.FirstOrDefault(Function(e) e.FamilyNOAID = FamilyNOAID)
    End Function
    Public Function FindDALLAFEN_TALREVAN_ST113(FamilyNOAID As Integer) As FamilyNOA_DALLAFEN_TALREVAN_ST113
        Return Entities.FamilyNOA_DALLAFEN_TALREVAN_ST113.FirstOrDefault(Function(e) e.FamilyNOAID = FamilyNOAID)
    End Function

    Public Function FindDALLAFEN_TALREVAN_ST114(FamilyNOAID As Integer) As FamilyNOA_DALLAFEN_TALREVAN_ST114
        Return Entities.FamilyNOA_DALLAFEN_TALREVAN_ST114.FirstOrDefault(Function(e) e.FamilyNOAID = FamilyNOAID)
    End Function
    Public Function FindDALLAFEN_TALREVAN_ST115(FamilyNOAID As Integer) As FamilyNOA_DALLAFEN_TALREVAN_ST115
        Return Entities.FamilyNOA_DALLAFEN_TALREVAN_ST115.FirstOrDefault(Function(e) e.FamilyNOAID = FamilyNOAID)
    End Function

    ''' <summary>
    ''' Each Create for a detail format checks add rights, tracks the row, saves, and then returns
    ''' the row re-read by FamilyNOAID. The caller must set FamilyNOAID before calling, or the
    ''' re-read cannot find the row.
    ''' </summary>
    Public Function CreateDALLAFEN_TALREVAN_ST106_InitialApproval(record As FamilyNOA_TALREVAN_ST106_InitialApproval) As FamilyNOA_TALREVAN_ST106_InitialApproval
        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            Entities.FamilyNOA_TALREVAN_ST106_InitialApproval.AddObject(record)
            SaveChanges()
            Return FindDALLAFEN_TALREVAN_ST106_InitialApproval(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Function CreateDALLAFEN_TALREVAN_ST106_Denied(record As FamilyNOA_TALREVAN_ST106_Denied) As FamilyNOA_TALREVAN_ST106_Denied
        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            Entities.FamilyNOA_TALREVAN_ST106_Denied.AddObject(record)
            SaveChanges()
            Return FindDALLAFEN_TALREVAN_ST106_Denied(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    ''' <summary>
    ''' Unlike the other Create methods, this takes only the notice ID and has a stored procedure
    ''' insert the row. It passes a null last day of service and the acting user, then reads the
    ''' result back.
    ''' </summary>
    Public Function CreateDALLAFEN_TALREVAN_ST106_Termination(FamilyNOAID As Integer) As FamilyNOA_TALREVAN_ST106_Termination
        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            Dim params As New List(Of SqlParameter)
            params.Add(New SqlParameter("@criFamilyNOAID", FamilyNOAID))
            params.Add(New SqlParameter("@criLastDayOfService", DBNull.Value))
            params.Add(New SqlParameter("@criUserID", UserID))
            ' The procedure runs over CAREDataRepository's connection, while the read-back on the
            ' next line queries Entities; the integer result of the procedure is not used.
            Dim record As Integer = New DatabaseUtilities(CType(CAREDataRepository.Entities.Connection, EntityConnection)).ExecuteProcedure("sinsFamilyNOA_TALREVAN_ST106_Termination", True, params.ToArray)
            Return FindDALLAFEN_TALREVAN_ST106_Termination(FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Sets fixed starting values before the insert, overwriting whatever the caller placed in
    ''' these two fields.
    ''' </summary>
    Public Function CreateDALLAFEN_TALREVAN_ST109(record As FamilyNOA_DALLAFEN_TALREVAN_ST109) As FamilyNOA_DALLAFEN_TALREVAN_ST109
        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            ' DueDate starts as today's date with no time part, and Providername starts as an
            ' empty string.
            record.DueDate = Date.Today
            record.Providername = ""
            Entities.FamilyNOA_DALLAFEN_TALREVAN_ST109.AddObject(record)
            SaveChanges()
            Return FindDALLAFEN_TALREVAN_ST109(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Function CreateDALLAFEN_TALREVAN_ST110(record As FamilyNOA_DALLAFEN_TALREVAN_ST110) As FamilyNOA_DALLAFEN_TALREVAN_ST110
        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            Entities.FamilyNOA_DALLAFEN_TALREVAN_ST110.AddObject(record)
            SaveChanges()
            Return FindDALLAFEN_TALREVAN_ST110(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Function CreateDALLAFEN_TALREVAN_ST110A(record As FamilyNOA_DALLAFEN_TALREVAN_ST110A) As FamilyNOA_DALLAFEN_TALREVAN_ST110A
        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            Entities.FamilyNOA_DALLAFEN_TALREVAN_ST110A.AddObject(record)
            SaveChanges()
            Return FindDALLAFEN_TALREVAN_ST110A(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Function CreateDALLAFEN_TALREVAN_ST110B(record As FamilyNOA_DALLAFEN_TALREVAN_ST110B) As FamilyNOA_DALLAFEN_TALREVAN_ST110B
        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            Entities.FamilyNOA_DALLAFEN_TALREVAN_ST110B.AddObject(record)
            SaveChanges()
            Return FindDALLAFEN_TALREVAN_ST110B(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Function CreateDALLAFEN_TALREVAN_ST111(record As FamilyNOA_DALLAFEN_TALREVAN_ST111) As FamilyNOA_DALLAFEN_TALREVAN_ST111
        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            Entities.FamilyNOA_DALLAFEN_TALREVAN_ST111.AddObject(record)
            SaveChanges()
            Return FindDALLAFEN_TALREVAN_ST111(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Function CreateDALLAFEN_TALREVAN_ST112(record As FamilyNOA_DALLAFEN_TALREVAN_ST112) As FamilyNOA_DALLAFEN_TALREVAN_ST112
        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            Entities.FamilyNOA_DALLAFEN_TALREVAN_ST112.AddObject(record)
            SaveChanges()
            Return FindDALLAFEN_TALREVAN_ST112(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Function CreateDALLAFEN_TALREVAN_ST113(record As FamilyNOA_DALLAFEN_TALREVAN_ST113) As FamilyNOA_DALLAFEN_TALREVAN_ST113
        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            Entities.FamilyNOA_DALLAFEN_TALREVAN_ST113.AddObject(record)
            SaveChanges()
            Return FindDALLAFEN_TALREVAN_ST113(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Function CreateDALLAFEN_TALREVAN_ST114(record As FamilyNOA_DALLAFEN_TALREVAN_ST114) As FamilyNOA_DALLAFEN_TALREVAN_ST114
        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            Entities.FamilyNOA_DALLAFEN_TALREVAN_ST114.AddObject(record)
            SaveChanges()
            Return FindDALLAFEN_TALREVAN_ST114(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Function CreateDALLAFEN_TALREVAN_ST115(record As FamilyNOA_DALLAFEN_TALREVAN_ST115) As FamilyNOA_DALLAFEN_TALREVAN_ST115
        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            Entities.FamilyNOA_DALLAFEN_TALREVAN_ST115.AddObject(record)
            SaveChanges()
            Return FindDALLAFEN_TALREVAN_ST115(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Each Update for a detail format just saves the context and re-reads by FamilyNOAID. The
    ''' record is used only for its key, so its changes are written only if Entities already tracks
    ''' that same object, typically one returned by the matching Find.
    ''' </summary>
    Public Function UpdateDALLAFEN_TALREVAN_ST106_InitialApproval(record As FamilyNOA_TALREVAN_ST106_InitialApproval) As FamilyNOA_TALREVAN_ST106_InitialApproval
        If SecurityValidations.HasEditRights(CannotEditMessage) Then
            SaveChanges()
            Return FindDALLAFEN_TALREVAN_ST106_InitialApproval(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Function UpdateDALLAFEN_TALREVAN_ST106_Denied(record As FamilyNOA_TALREVAN_ST106_Denied) As FamilyNOA_TALREVAN_ST106_Denied
        If SecurityValidations.HasEditRights(CannotEditMessage) Then
            SaveChanges()
            Return FindDALLAFEN_TALREVAN_ST106_Denied(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Function UpdateDALLAFEN_TALREVAN_ST106_Terminated(record As FamilyNOA_TALREVAN_ST106_Termination) As FamilyNOA_TALREVAN_ST106_Termination
        If SecurityValidations.HasEditRights(CannotEditMessage) Then
            SaveChanges()
            Return FindDALLAFEN_TALREVAN_ST106_Termination(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Function UpdateDALLAFEN_TALREVAN_ST109(record As FamilyNOA_DALLAFEN_TALREVAN_ST109) As FamilyNOA_DALLAFEN_TALREVAN_ST109
        If SecurityValidations.HasEditRights(CannotEditMessage) Then
            SaveChanges()
            Return FindDALLAFEN_TALREVAN_ST109(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Function UpdateDALLAFEN_TALREVAN_ST110(record As FamilyNOA_DALLAFEN_TALREVAN_ST110) As FamilyNOA_DALLAFEN_TALREVAN_ST110
        If SecurityValidations.HasEditRights(CannotEditMessage) Then
            SaveChanges()
            Return FindDALLAFEN_TALREVAN_ST110(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Function UpdateDALLAFEN_TALREVAN_ST110A(record As FamilyNOA_DALLAFEN_TALREVAN_ST110A) As FamilyNOA_DALLAFEN_TALREVAN_ST110A
        If SecurityValidations.HasEditRights(CannotEditMessage) Then
            ' The acting user is stamped on the row just before the save.
            record.UserID = UserID
            SaveChanges()
            Return FindDALLAFEN_TALREVAN_ST110A(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Function UpdateDALLAFEN_TALREVAN_ST110B(record As FamilyNOA_DALLAFEN_TALREVAN_ST110B) As FamilyNOA_DALLAFEN_TALREVAN_ST110B
        If SecurityValidations.HasEditRights(CannotEditMessage) Then
            ' Hyphens are stripped before saving: "98765-4321" becomes "987654321", and Nothing
            ' stays Nothing.
            record.AgencyZipCode = If(record.AgencyZipCode IsNot Nothing, record.AgencyZipCode.Replace("-", ""), Nothing)
            SaveChanges()
            Return FindDALLAFEN_TALREVAN_ST110B(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Function UpdateDALLAFEN_TALREVAN_ST111(record As FamilyNOA_DALLAFEN_TALREVAN_ST111) As FamilyNOA_DALLAFEN_TALREVAN_ST111
        If SecurityValidations.HasEditRights(CannotEditMessage) Then
            SaveChanges()
            Return FindDALLAFEN_TALREVAN_ST111(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Function UpdateDALLAFEN_TALREVAN_ST112(record As FamilyNOA_DALLAFEN_TALREVAN_ST112) As FamilyNOA_DALLAFEN_TALREVAN_ST112
        If SecurityValidations.HasEditRights(CannotEditMessage) Then
            SaveChanges()
            Return FindDALLAFEN_TALREVAN_ST112(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Function UpdateDALLAFEN_TALREVAN_ST113(record As FamilyNOA_DALLAFEN_TALREVAN_ST113) As FamilyNOA_DALLAFEN_TALREVAN_ST113
        If SecurityValidations.HasEditRights(CannotEditMessage) Then
            SaveChanges()
            Return FindDALLAFEN_TALREVAN_ST113(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Function UpdateDALLAFEN_TALREVAN_ST114(record As FamilyNOA_DALLAFEN_TALREVAN_ST114) As FamilyNOA_DALLAFEN_TALREVAN_ST114
        If SecurityValidations.HasEditRights(CannotEditMessage) Then
            SaveChanges()
            Return FindDALLAFEN_TALREVAN_ST114(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Function UpdateDALLAFEN_TALREVAN_ST115(record As FamilyNOA_DALLAFEN_TALREVAN_ST115) As FamilyNOA_DALLAFEN_TALREVAN_ST115
        If SecurityValidations.HasEditRights(CannotEditMessage) Then
            SaveChanges()
            Return FindDALLAFEN_TALREVAN_ST115(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' The ELRATIA detail Finds follow the same FamilyNOAID lookup, with Nothing when no row
    ''' exists.
    ''' </summary>
    Public Function FindDALLAFEN_ELRATIA_ST106_InitialApproval(FamilyNOAID As Integer) As FamilyNOA_ELRATIA_ST106_InitialApproval
        Return Entities.FamilyNOA_ELRATIA_ST106_InitialApproval.FirstOrDefault(Function(e) e.FamilyNOAID = FamilyNOAID)
    End Function
    Public Function FindDALLAFEN_ELRATIA_ST106_Denied(FamilyNOAID As Integer) As FamilyNOA_ELRATIA_ST106_Denied
        Return Entities.FamilyNOA_ELRATIA_ST106_Denied.FirstOrDefault(Function(e) e.FamilyNOAID = FamilyNOAID)
    End Function

    Public Function FindDALLAFEN_ELRATIA_ST110(FamilyNOAID As Integer) As FamilyNOA_DALLAFEN_ELRATIA_ST110
        Return Entities.FamilyNOA_DALLAFEN_ELRATIA_ST110.FirstOrDefault(Function(e) e.FamilyNOAID = FamilyNOAID)
    End Function
    Public Function FindDALLAFEN_ELRATIA_ST111(FamilyNOAID As Integer) As FamilyNOA_DALLAFEN_ELRATIA_ST111
        Return Entities.FamilyNOA_DALLAFEN_ELRATIA_ST111.FirstOrDefault(Function(e) e.FamilyNOAID = FamilyNOAID)
    End Function
    Public Function FindDALLAFEN_ELRATIA_ST112(FamilyNOAID As Integer) As FamilyNOA_DALLAFEN_ELRATIA_ST112
        Return Entities.FamilyNOA_DALLAFEN_ELRATIA_ST112.FirstOrDefault(Function(e) e.FamilyNOAID = FamilyNOAID)
    End Function
    Public Function FindDALLAFEN_ELRATIA_ST113(FamilyNOAID As Integer) As FamilyNOA_DALLAFEN_ELRATIA_ST113
        Return Entities.FamilyNOA_DALLAFEN_ELRATIA_ST113.FirstOrDefault(Function(e) e.FamilyNOAID = FamilyNOAID)
    End Function
    Public Function FindDALLAFEN_ELRATIA_ST114(FamilyNOAID As Integer) As FamilyNOA_DALLAFEN_ELRATIA_ST114
        Return Entities.FamilyNOA_DALLAFEN_ELRATIA_ST114.FirstOrDefault(Function(e) e.FamilyNOAID = FamilyNOAID)
    End Function
    Public Function FindDALLAFEN_ELRATIA_ST115(FamilyNOAID As Integer) As FamilyNOA_DALLAFEN_ELRATIA_ST115
        Return Entities.FamilyNOA_DALLAFEN_ELRATIA_ST115.FirstOrDefault(Function(e) e.FamilyNOAID = FamilyNOAID)
    End Function

    ''' <summary>
    ''' The ELRATIA Create methods use the same add, save and re-read cycle, so FamilyNOAID must be
    ''' set on the record.
    ''' </summary>
    Public Function CreateDALLAFEN_ELRATIA_ST106_InitialApproval(record As FamilyNOA_ELRATIA_ST106_InitialApproval) As FamilyNOA_ELRATIA_ST106_InitialApproval
        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            Entities.FamilyNOA_ELRATIA_ST106_InitialApproval.AddObject(record)
            SaveChanges()
            Return FindDALLAFEN_ELRATIA_ST106_InitialApproval(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Function CreateDALLAFEN_ELRATIA_ST106_Denied(record As FamilyNOA_ELRATIA_ST106_Denied) As FamilyNOA_ELRATIA_ST106_Denied
        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            Entities.FamilyNOA_ELRATIA_ST106_Denied.AddObject(record)
            SaveChanges()
            Return FindDALLAFEN_ELRATIA_ST106_Denied(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Function CreateDALLAFEN_ELRATIA_ST110(record As FamilyNOA_DALLAFEN_ELRATIA_ST110) As FamilyNOA_DALLAFEN_ELRATIA_ST110
        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            Entities.FamilyNOA_DALLAFEN_ELRATIA_ST110.AddObject(record)
            SaveChanges()
            Return FindDALLAFEN_ELRATIA_ST110(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Function CreateDALLAFEN_ELRATIA_ST111(record As FamilyNOA_DALLAFEN_ELRATIA_ST111) As FamilyNOA_DALLAFEN_ELRATIA_ST111
        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            Entities.FamilyNOA_DALLAFEN_ELRATIA_ST111.AddObject(record)
            SaveChanges()
            Return FindDALLAFEN_ELRATIA_ST111(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Function CreateDALLAFEN_ELRATIA_ST112(record As FamilyNOA_DALLAFEN_ELRATIA_ST112) As FamilyNOA_DALLAFEN_ELRATIA_ST112
        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            Entities.FamilyNOA_DALLAFEN_ELRATIA_ST112.AddObject(record)
            SaveChanges()
            Return FindDALLAFEN_ELRATIA_ST112(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Function CreateDALLAFEN_ELRATIA_ST113(record As FamilyNOA_DALLAFEN_ELRATIA_ST113) As FamilyNOA_DALLAFEN_ELRATIA_ST113
        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            Entities.FamilyNOA_DALLAFEN_ELRATIA_ST113.AddObject(record)
            SaveChanges()
            Return FindDALLAFEN_ELRATIA_ST113(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Function CreateDALLAFEN_ELRATIA_ST114(record As FamilyNOA_DALLAFEN_ELRATIA_ST114) As FamilyNOA_DALLAFEN_ELRATIA_ST114
        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            Entities.FamilyNOA_DALLAFEN_ELRATIA_ST114.AddObject(record)
            SaveChanges()
            Return FindDALLAFEN_ELRATIA_ST114(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Function CreateDALLAFEN_ELRATIA_ST115(record As FamilyNOA_DALLAFEN_ELRATIA_ST115) As FamilyNOA_DALLAFEN_ELRATIA_ST115
        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            Entities.FamilyNOA_DALLAFEN_ELRATIA_ST115.AddObject(record)
            SaveChanges()
            Return FindDALLAFEN_ELRATIA_ST115(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' The ELRATIA Update methods save only what the context already tracks; the record parameter
    ''' supplies just FamilyNOAID.
    ''' </summary>
    Public Function UpdateDALLAFEN_ELRATIA_ST106_InitialApproval(record As FamilyNOA_ELRATIA_ST106_InitialApproval) As FamilyNOA_ELRATIA_ST106_InitialApproval
        If SecurityValidations.HasEditRights(CannotEditMessage) Then
            SaveChanges()
            Return FindDALLAFEN_ELRATIA_ST106_InitialApproval(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Function UpdateDALLAFEN_ELRATIA_ST106_Denied(record As FamilyNOA_ELRATIA_ST106_Denied) As FamilyNOA_ELRATIA_ST106_Denied
        If SecurityValidations.HasEditRights(CannotEditMessage) Then
            SaveChanges()
            Return FindDALLAFEN_ELRATIA_ST106_Denied(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Function UpdateDALLAFEN_ELRATIA_ST110(record As FamilyNOA_DALLAFEN_ELRATIA_ST110) As FamilyNOA_DALLAFEN_ELRATIA_ST110
        If SecurityValidations.HasEditRights(CannotEditMessage) Then
            SaveChanges()
            Return FindDALLAFEN_ELRATIA_ST110(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Function UpdateDALLAFEN_ELRATIA_ST111(record As FamilyNOA_DALLAFEN_ELRATIA_ST111) As FamilyNOA_DALLAFEN_ELRATIA_ST111
        If SecurityValidations.HasEditRights(CannotEditMessage) Then
            SaveChanges()
            Return FindDALLAFEN_ELRATIA_ST111(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Function UpdateDALLAFEN_ELRATIA_ST112(record As FamilyNOA_DALLAFEN_ELRATIA_ST112) As FamilyNOA_DALLAFEN_ELRATIA_ST112
        If SecurityValidations.HasEditRights(CannotEditMessage) Then
            SaveChanges()
            Return FindDALLAFEN_ELRATIA_ST112(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Function UpdateDALLAFEN_ELRATIA_ST113(record As FamilyNOA_DALLAFEN_ELRATIA_ST113) As FamilyNOA_DALLAFEN_ELRATIA_ST113
        If SecurityValidations.HasEditRights(CannotEditMessage) Then
            SaveChanges()
            Return FindDALLAFEN_ELRATIA_ST113(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Function UpdateDALLAFEN_ELRATIA_ST114(record As FamilyNOA_DALLAFEN_ELRATIA_ST114) As FamilyNOA_DALLAFEN_ELRATIA_ST114
        If SecurityValidations.HasEditRights(CannotEditMessage) Then
            SaveChanges()
            Return FindDALLAFEN_ELRATIA_ST114(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Function UpdateDALLAFEN_ELRATIA_ST115(record As FamilyNOA_DALLAFEN_ELRATIA_ST115) As FamilyNOA_DALLAFEN_ELRATIA_ST115
        If SecurityValidations.HasEditRights(CannotEditMessage) Then
            SaveChanges()
            Return FindDALLAFEN_ELRATIA_ST115(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' The VALSATRO detail Finds return the first row matching FamilyNOAID, or Nothing.
    ''' </summary>
    Public Function FindDALLAFEN_VALSATRO_ST106(FamilyNOAID As Integer) As FamilyNOA_VALSATRO_ST106
        Return Entities.FamilyNOA_VALSATRO_ST106.FirstOrDefault(Function(e) e.FamilyNOAID = FamilyNOAID)
    End Function
    Public Function FindDALLAFEN_VALSATRO_ST106_Denied(FamilyNOAID As Integer) As FamilyNOA_VALSATRO_ST106_Denied
        Return Entities.FamilyNOA_VALSATRO_ST106_Denied.FirstOrDefault(Function(e) e.FamilyNOAID = FamilyNOAID)
    End Function
    Public Function FindDALLAFEN_VALSATRO_ST106_Termination(FamilyNOAID As Integer) As FamilyNOA_VALSATRO_ST106_Termination
        Return Entities.FamilyNOA_VALSATRO_ST106_Termination.FirstOrDefault(Function(e) e.FamilyNOAID = FamilyNOAID)
    End Function

    ''' <summary>
    ''' Same add, save and re-read cycle as the other detail formats, guarded by add rights.
    ''' </summary>
    Public Function CreateDALLAFEN_VALSATRO_ST106(record As FamilyNOA_VALSATRO_ST106) As FamilyNOA_VALSATRO_ST106
        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            Entities.FamilyNOA_VALSATRO_ST106.AddObject(record)
            SaveChanges()
            Return FindDALLAFEN_VALSATRO_ST106(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Function CreateDALLAFEN_VALSATRO_ST106_Denied(record As FamilyNOA_VALSATRO_ST106_Denied) As FamilyNOA_VALSATRO_ST106_Denied
        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            Entities.FamilyNOA_VALSATRO_ST106_Denied.AddObject(record)
            SaveChanges()
            Return FindDALLAFEN_VALSATRO_ST106_Denied(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    ''' <summary>
    ''' Mirrors the TALREVAN termination: a procedure inserts the row with a null last day of
    ''' service and the acting user, and the row is then found by FamilyNOAID.
    ''' </summary>
    Public Function CreateDALLAFEN_VALSATRO_ST106_Termination(FamilyNOAID As Integer) As FamilyNOA_VALSATRO_ST106_Termination
        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            Dim params As New List(Of SqlParameter)
            params.Add(New SqlParameter("@criFamilyNOAID", FamilyNOAID))
            params.Add(New SqlParameter("@criLastDayOfService", DBNull.Value))
            params.Add(New SqlParameter("@criUserID", UserID))
            Dim record As Integer = New DatabaseUtilities(CType(CAREDataRepository.Entities.Connection, EntityConnection)).ExecuteProcedure("sinsFamilyNOA_VALSATRO_ST106_Termination", True, params.ToArray)
            Return FindDALLAFEN_VALSATRO_ST106_Termination(FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    ''' <summary>
    ''' Saves tracked changes and re-reads the row; it needs edit rights.
    ''' </summary>
    Public Function UpdateDALLAFEN_VALSATRO_ST106(record As FamilyNOA_VALSATRO_ST106) As FamilyNOA_VALSATRO_ST106
        If SecurityValidations.HasEditRights(CannotEditMessage) Then
            SaveChanges()
            Return FindDALLAFEN_VALSATRO_ST106(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Function UpdateDALLAFEN_VALSATRO_ST106_Denied(record As FamilyNOA_VALSATRO_ST106_Denied) As FamilyNOA_VALSATRO_ST106_Denied
        If SecurityValidations.HasEditRights(CannotEditMessage) Then
            SaveChanges()
            Return FindDALLAFEN_VALSATRO_ST106_Denied(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Function UpdateDALLAFEN_VALSATRO_ST106_Terminated(record As FamilyNOA_VALSATRO_ST106_Termination) As FamilyNOA_VALSATRO_ST106_Termination
        If SecurityValidations.HasEditRights(CannotEditMessage) Then
            SaveChanges()
            Return FindDALLAFEN_VALSATRO_ST106_Termination(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Builds one entry per row of the procedure's first result set, mapping columns by name. Its
    ''' ID is the row key that UpdateDALLAFEN_VALSATRO_ST106_Child expects.
    ''' </summary>
    Public Function GetDALLAFEN_VALSATRO_ST106_ChildList(familyNOAID As Integer) As List(Of FamilyNOA_DALLAFEN_VALSATRO_Child)
        Dim params As New List(Of SqlParameter)
        params.Add(New SqlParameter("@criFamilyNOAID", familyNOAID))
        Dim ds As DataSet = New DatabaseUtilities(CType(Entities.Connection, EntityConnection)).ExecuteProcedureReturnDataSet("sfrmFamilyNOA_VALSATRO_ST106_Child", params.ToArray)
        Dim nc As New List(Of FamilyNOA_DALLAFEN_VALSATRO_Child)
        ' An empty result set gives an empty list; the procedure must still return a first table,
        ' because Tables(0) is read directly.
        For Each r As DataRow In ds.Tables(0).Rows
            Dim c As New FamilyNOA_DALLAFEN_VALSATRO_Child
            ' These five columns are assigned directly, so a DBNull in any of them fails the
            ' implicit conversion and throws.
            c.ID = r("FamilyNOAST106ChildID")
            c.ChildID = r("ChildID")
            c.ChildName = r("ChildName")
            c.ProviderID = r("ProviderID")
            c.ProviderName = r("ProviderName")
            ' Only days and hours of care go through DefaultIfEmpty with an empty-string fallback.
            c.DaysOfCare = Utilities.DefaultIfEmpty(r("DaysOfCare"), "")
            c.HoursOfCare = Utilities.DefaultIfEmpty(r("HoursOfCare"), "")
            nc.Add(c)
        Next
        Return nc
    End Function
    ''' <summary>
    ''' The id is the FamilyNOAST106ChildID row key, which is returned as ID by
    ''' GetDALLAFEN_VALSATRO_ST106_ChildList. It is not the ChildID.
    ''' </summary>
    Public Function UpdateDALLAFEN_VALSATRO_ST106_Child(id As Integer, daysOfCare As String, hoursOfCare As String) As Boolean
        ' Only the row key and the two care texts are sent, so this call cannot change the child
        ' or the provider on the row.
        Dim params As New List(Of SqlParameter)
        params.Add(New SqlParameter("@criFamilyNOAST106ChildID", id))
        params.Add(New SqlParameter("@criDaysOfCare", daysOfCare))
        params.Add(New SqlParameter("@criHoursOfCare", hoursOfCare))
        ' The result of ExecuteProcedure is returned as this method's Boolean; no rights check or
        ' context save is involved, because the procedure writes directly.
        Return New DatabaseUtilities(CType(Entities.Connection, EntityConnection)).ExecuteProcedure("supdFamilyNOA_VALSATRO_ST106_Child", params.ToArray)
    End Function

    ''' <summary>
    ''' Returns the first VALSATRO ST112 row for the notice, or Nothing.
    ''' </summary>
    Public Function FindDALLAFEN_VALSATRO_ST112(FamilyNOAID As Integer) As FamilyNOA_VALSATRO_ST112
        Return Entities.FamilyNOA_VALSATRO_ST112.FirstOrDefault(Function(e) e.FamilyNOAID = FamilyNOAID)
    End Function

    ''' <summary>
    ''' Same add, save and re-read cycle; FamilyNOAID must be set on the record beforehand.
    ''' </summary>
    Public Function CreateDALLAFEN_VALSATRO_ST112(record As FamilyNOA_VALSATRO_ST112) As FamilyNOA_VALSATRO_ST112
        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            Entities.FamilyNOA_VALSATRO_ST112.AddObject(record)
            SaveChanges()
            Return FindDALLAFEN_VALSATRO_ST112(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Saves tracked changes and returns the row re-read by FamilyNOAID.
    ''' </summary>
    Public Function UpdateDALLAFEN_VALSATRO_ST112(record As FamilyNOA_VALSATRO_ST112) As FamilyNOA_VALSATRO_ST112
        If SecurityValidations.HasEditRights(CannotEditMessage) Then
            SaveChanges()
            Return FindDALLAFEN_VALSATRO_ST112(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Same mapping as the ST106 child list, but it runs the ST112 procedure and takes its key from
    ''' the FamilyNOAST112ChildID column.
    ''' </summary>
    Public Function GetDALLAFEN_VALSATRO_ST112_ChildList(familyNOAID As Integer) As List(Of FamilyNOA_DALLAFEN_VALSATRO_Child)
        Dim params As New List(Of SqlParameter)
        params.Add(New SqlParameter("@criFamilyNOAID", familyNOAID))
        Dim ds As DataSet = New DatabaseUtilities(CType(Entities.Connection, EntityConnection)).ExecuteProcedureReturnDataSet("sfrmFamilyNOA_VALSATRO_ST112_Child", params.ToArray)
        Dim nc As New List(Of FamilyNOA_DALLAFEN_VALSATRO_Child)
        For Each r As DataRow In ds.Tables(0).Rows
            Dim c As New FamilyNOA_DALLAFEN_VALSATRO_Child
            ' This key, not ChildID, is what UpdateDALLAFEN_VALSATRO_ST112_Child takes; the name,
            ' provider and ID columns must be non-null for the direct assignments to succeed.
            c.ID = r("FamilyNOAST112ChildID")
            c.ChildID = r("ChildID")
            c.ChildName = r("ChildName")
            c.ProviderID = r("ProviderID")
            c.ProviderName = r("ProviderName")
            c.DaysOfCare = Utilities.DefaultIfEmpty(r("DaysOfCare"), "")
            c.HoursOfCare = Utilities.DefaultIfEmpty(r("HoursOfCare"), "")
            nc.Add(c)
        Next
        Return nc
    End Function
    ''' <summary>
    ''' The id is the FamilyNOAST112ChildID row key, which is returned as ID by
    ''' GetDALLAFEN_VALSATRO_ST112_ChildList. It is not the ChildID.
    ''' </summary>
    Public Function UpdateDALLAFEN_VALSATRO_ST112_Child(id As Integer, daysOfCare As String, hoursOfCare As String) As Boolean
        ' Sends the ST112 row key and both care texts to the ST112 update procedure, in the same
        ' shape as the ST106 version.
        Dim params As New List(Of SqlParameter)
        params.Add(New SqlParameter("@criFamilyNOAST112ChildID", id))
        params.Add(New SqlParameter("@criDaysOfCare", daysOfCare))
        params.Add(New SqlParameter("@criHoursOfCare", hoursOfCare))
        Return New DatabaseUtilities(CType(Entities.Connection, EntityConnection)).ExecuteProcedure("supdFamilyNOA_VALSATRO_ST112_Child", params.ToArray)
    End Function

    ''' <summary>
    ''' The ZENROVEX Default Finds look up each template type's row by FamilyNOAID and return
    ''' Nothing when none exists.
    ''' </summary>
    Public Function FindZENROVEX_Default_Approval(FamilyNOAID As Integer) As FamilyNOA_ZENROVEX_Default_Approval
        Return Entities.FamilyNOA_ZENROVEX_Default_Approval.FirstOrDefault(Function(e) e.FamilyNOAID = FamilyNOAID)
    End Function
    Public Function FindZENROVEX_Default_Change(FamilyNOAID As Integer) As FamilyNOA_ZENROVEX_Default_Change
        Return Entities.FamilyNOA_ZENROVEX_Default_Change.FirstOrDefault(Function(e) e.FamilyNOAID = FamilyNOAID)
    End Function
    Public Function FindZENROVEX_Default_DelinquentFee(FamilyNOAID As Integer) As FamilyNOA_ZENROVEX_Default_DelinquentFee
        Return Entities.FamilyNOA_ZENROVEX_Default_DelinquentFee.FirstOrDefault(Function(e) e.FamilyNOAID = FamilyNOAID)
    End Function
    Public Function FindZENROVEX_Default_Denial(FamilyNOAID As Integer) As FamilyNOA_ZENROVEX_Default_Denial
        Return Entities.FamilyNOA_ZENROVEX_Default_Denial.FirstOrDefault(Function(e) e.FamilyNOAID = FamilyNOAID)
    End Function
    Public Function FindZENROVEX_Default_Recertification(FamilyNOAID As Integer) As FamilyNOA_ZENROVEX_Default_Recertification
        Return Entities.FamilyNOA_ZENROVEX_Default_Recertification.FirstOrDefault(Function(e) e.FamilyNOAID = FamilyNOAID)
    End Function
    Public Function FindZENROVEX_Default_Termination(FamilyNOAID As Integer) As FamilyNOA_ZENROVEX_Default_Termination
        Return Entities.FamilyNOA_ZENROVEX_Default_Termination.FirstOrDefault(Function(e) e.FamilyNOAID = FamilyNOAID)
    End Function

    ''' <summary>
    ''' The ZENROVEX Default Create methods use the shared add-rights, add, save and re-read
    ''' sequence.
    ''' </summary>
    Public Function CreateZENROVEX_Default_Approval(record As FamilyNOA_ZENROVEX_Default_Approval) As FamilyNOA_ZENROVEX_Default_Approval
        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            Entities.FamilyNOA_ZENROVEX_Default_Approval.AddObject(record)
            SaveChanges()
            Return FindZENROVEX_Default_Approval(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Function CreateZENROVEX_Default_Change(record As FamilyNOA_ZENROVEX_Default_Change) As FamilyNOA_ZENROVEX_Default_Change
        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            Entities.FamilyNOA_ZENROVEX_Default_Change.AddObject(record)
            SaveChanges()
            Return FindZENROVEX_Default_Change(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Function CreateZENROVEX_Default_DelinquentFee(record As FamilyNOA_ZENROVEX_Default_DelinquentFee) As FamilyNOA_ZENROVEX_Default_DelinquentFee
        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            Entities.FamilyNOA_ZENROVEX_Default_DelinquentFee.AddObject(record)
            SaveChanges()
            Return FindZENROVEX_Default_DelinquentFee(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Function CreateZENROVEX_Default_Denial(record As FamilyNOA_ZENROVEX_Default_Denial) As FamilyNOA_ZENROVEX_Default_Denial
        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            Entities.FamilyNOA_ZENROVEX_Default_Denial.AddObject(record)
            SaveChanges()
            Return FindZENROVEX_Default_Denial(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Function CreateZENROVEX_Default_Recertification(record As FamilyNOA_ZENROVEX_Default_Recertification) As FamilyNOA_ZENROVEX_Default_Recertification
        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            Entities.FamilyNOA_ZENROVEX_Default_Recertification.AddObject(record)
            SaveChanges()
            Return FindZENROVEX_Default_Recertification(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Function CreateZENROVEX_Default_Termination(record As FamilyNOA_ZENROVEX_Default_Termination) As FamilyNOA_ZENROVEX_Default_Termination
        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            Entities.FamilyNOA_ZENROVEX_Default_Termination.AddObject(record)
            SaveChanges()
            Return FindZENROVEX_Default_Termination(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' The ZENROVEX Default Update methods write only changes already tracked on Entities and
    ''' return the row re-read by FamilyNOAID.
    ''' </summary>
    Public Function UpdateZENROVEX_Default_Approval(record As FamilyNOA_ZENROVEX_Default_Approval) As FamilyNOA_ZENROVEX_Default_Approval
        If SecurityValidations.HasEditRights(CannotEditMessage) Then
            SaveChanges()
            Return FindZENROVEX_Default_Approval(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Function UpdateZENROVEX_Default_Change(record As FamilyNOA_ZENROVEX_Default_Change) As FamilyNOA_ZENROVEX_Default_Change
        If SecurityValidations.HasEditRights(CannotEditMessage) Then
            SaveChanges()
            Return FindZENROVEX_Default_Change(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Function UpdateZENROVEX_Default_DelinquentFee(record As FamilyNOA_ZENROVEX_Default_DelinquentFee) As FamilyNOA_ZENROVEX_Default_DelinquentFee
        If SecurityValidations.HasEditRights(CannotEditMessage) Then
            SaveChanges()
            Return FindZENROVEX_Default_DelinquentFee(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Function UpdateZENROVEX_Default_Denial(record As FamilyNOA_ZENROVEX_Default_Denial) As FamilyNOA_ZENROVEX_Default_Denial
        If SecurityValidations.HasEditRights(CannotEditMessage) Then
            SaveChanges()
            Return FindZENROVEX_Default_Denial(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Function UpdateZENROVEX_Default_Recertification(record As FamilyNOA_ZENROVEX_Default_Recertification) As FamilyNOA_ZENROVEX_Default_Recertification
        If SecurityValidations.HasEditRights(CannotEditMessage) Then
            SaveChanges()
            Return FindZENROVEX_Default_Recertification(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Function UpdateZENROVEX_Default_Termination(record As FamilyNOA_ZENROVEX_Default_Termination) As FamilyNOA_ZENROVEX_Default_Termination
        If SecurityValidations.HasEditRights(CannotEditMessage) Then
            SaveChanges()
            Return FindZENROVEX_Default_Termination(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' The DALLAFEN Default Finds use the same first-match lookup on FamilyNOAID.
    ''' </summary>
    Public Function FindDALLAFEN_Default_ST110(FamilyNOAID As Integer) As FamilyNOA_DALLAFEN_Default_ST110
        Return Entities.FamilyNOA_DALLAFEN_Default_ST110.FirstOrDefault(Function(e) e.FamilyNOAID = FamilyNOAID)
    End Function
    Public Function FindDALLAFEN_Default_ST111(FamilyNOAID As Integer) As FamilyNOA_DALLAFEN_Default_ST111
        Return Entities.FamilyNOA_DALLAFEN_Default_ST111.FirstOrDefault(Function(e) e.FamilyNOAID = FamilyNOAID)
    End Function
    Public Function FindDALLAFEN_Default_ST112(FamilyNOAID As Integer) As FamilyNOA_DALLAFEN_Default_ST112
        Return Entities.FamilyNOA_DALLAFEN_Default_ST112.FirstOrDefault(Function(e) e.FamilyNOAID = FamilyNOAID)
    End Function
    Public Function FindDALLAFEN_Default_ST113(FamilyNOAID As Integer) As FamilyNOA_DALLAFEN_Default_ST113
        Return Entities.FamilyNOA_DALLAFEN_Default_ST113.FirstOrDefault(Function(e) e.FamilyNOAID = FamilyNOAID)
    End Function
    Public Function FindDALLAFEN_Default_ST114(FamilyNOAID As Integer) As FamilyNOA_DALLAFEN_Default_ST114
        Return Entities.FamilyNOA_DALLAFEN_Default_ST114.FirstOrDefault(Function(e) e.FamilyNOAID = FamilyNOAID)
    End Function
    Public Function FindDALLAFEN_Default_ST115(FamilyNOAID As Integer) As FamilyNOA_DALLAFEN_Default_ST115
        Return Entities.FamilyNOA_DALLAFEN_Default_ST115.FirstOrDefault(Function(e) e.FamilyNOAID = FamilyNOAID)
    End Function

    ''' <summary>
    ''' The DALLAFEN Default Create methods save the new row and return it re-read by FamilyNOAID; a
    ''' refusal throws with ErrorSummary.
    ''' </summary>
    Public Function CreateDALLAFEN_Default_ST110(record As FamilyNOA_DALLAFEN_Default_ST110) As FamilyNOA_DALLAFEN_Default_ST110
        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            Entities.FamilyNOA_DALLAFEN_Default_ST110.AddObject(record)
            SaveChanges()
            Return FindDALLAFEN_Default_ST110(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Function CreateDALLAFEN_Default_ST111(record As FamilyNOA_DALLAFEN_Default_ST111) As FamilyNOA_DALLAFEN_Default_ST111
        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            Entities.FamilyNOA_DALLAFEN_Default_ST111.AddObject(record)
            SaveChanges()
            Return FindDALLAFEN_Default_ST111(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Function CreateDALLAFEN_Default_ST112(record As FamilyNOA_DALLAFEN_Default_ST112) As FamilyNOA_DALLAFEN_Default_ST112
        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            Entities.FamilyNOA_DALLAFEN_Default_ST112.AddObject(record)
            SaveChanges()
            Return FindDALLAFEN_Default_ST112(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Function CreateDALLAFEN_Default_ST113(record As FamilyNOA_DALLAFEN_Default_ST113) As FamilyNOA_DALLAFEN_Default_ST113
        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            Entities.FamilyNOA_DALLAFEN_Default_ST113.AddObject(record)
            SaveChanges()
            Return FindDALLAFEN_Default_ST113(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Function CreateDALLAFEN_Default_ST114(record As FamilyNOA_DALLAFEN_Default_ST114) As FamilyNOA_DALLAFEN_Default_ST114
        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            Entities.FamilyNOA_DALLAFEN_Default_ST114.AddObject(record)
            SaveChanges()
            Return FindDALLAFEN_Default_ST114(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Function CreateDALLAFEN_Default_ST115(record As FamilyNOA_DALLAFEN_Default_ST115) As FamilyNOA_DALLAFEN_Default_ST115
        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            Entities.FamilyNOA_DALLAFEN_Default_ST115.AddObject(record)
            SaveChanges()
            Return FindDALLAFEN_Default_ST115(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' The DALLAFEN Default Update methods need edit rights and save whatever the context tracks,
    ''' not just the passed record.
    ''' </summary>
    Public Function UpdateDALLAFEN_Default_ST110(record As FamilyNOA_DALLAFEN_Default_ST110) As FamilyNOA_DALLAFEN_Default_ST110
        If SecurityValidations.HasEditRights(CannotEditMessage) Then
            SaveChanges()
            Return FindDALLAFEN_Default_ST110(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Function UpdateDALLAFEN_Default_ST111(record As FamilyNOA_DALLAFEN_Default_ST111) As FamilyNOA_DALLAFEN_Default_ST111
        If SecurityValidations.HasEditRights(CannotEditMessage) Then
            SaveChanges()
            Return FindDALLAFEN_Default_ST111(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Function UpdateDALLAFEN_Default_ST112(record As FamilyNOA_DALLAFEN_Default_ST112) As FamilyNOA_DALLAFEN_Default_ST112
        If SecurityValidations.HasEditRights(CannotEditMessage) Then
            SaveChanges()
            Return FindDALLAFEN_Default_ST112(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Function UpdateDALLAFEN_Default_ST113(record As FamilyNOA_DALLAFEN_Default_ST113) As FamilyNOA_DALLAFEN_Default_ST113
        If SecurityValidations.HasEditRights(CannotEditMessage) Then
            SaveChanges()
            Return FindDALLAFEN_Default_ST113(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Function UpdateDALLAFEN_Default_ST114(record As FamilyNOA_DALLAFEN_Default_ST114) As FamilyNOA_DALLAFEN_Default_ST114
        If SecurityValidations.HasEditRights(CannotEditMessage) Then
            SaveChanges()
            Return FindDALLAFEN_Default_ST114(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    ''' <summary>
    ''' As with every Update here, the save also writes any other pending changes on the shared
    ''' context, not only this record's.
    ''' </summary>
    Public Function UpdateDALLAFEN_Default_ST115(record As FamilyNOA_DALLAFEN_Default_ST115) As FamilyNOA_DALLAFEN_Default_ST115
        If SecurityValidations.HasEditRights(CannotEditMessage) Then
            SaveChanges()
            Return FindDALLAFEN_Default_ST115(record.FamilyNOAID)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

End Class
