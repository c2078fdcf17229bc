''' <summary>
''' Reads and changes family need status records through the CAREEntities context. Find, List and
''' the change methods check permissions through SecurityValidations. The constructor sets the
''' permission messages, installs FamilyNeedStatusValidator as the primary validator and records the
''' family's division before calling Initialize. Create and Delete first look up the division of the
''' record's family, then require rights in a fixed order and throw a ModelValidationException at
''' the first failure. Helper lookups turn member and need status codes into IDs and build the
''' parent choices for a family.
''' </summary>
Public Class FamilyNeedStatusRepository
    Inherits EntityListRepository(Of FamilyNeedStatus)
    Public FamilyNeedStatusValidations As FamilyNeedStatusValidator

    ''' <summary>
    ''' familyID defaults to 0 and is stored as UserFamilyID; familyDivisionID is left unchanged
    ''' when no family has that ID.
    ''' </summary>
    Public Sub New(ByRef EntityData As CAREEntities, Username As String, Optional familyID As Integer = 0)
        MyBase.New(EntityData, Username)

        ObjectName = "FamilyNeedStatusForm"
        CannotAddMessage = "You do not have permission to add a new need status record."
        CannotDeleteMessage = "You do not have permission to delete need status records."
        CannotEditMessage = "You do not have permission to edit need status records."
        CannotViewMessage = "You do not have permission to view need status records."
        ' The same validator instance serves as FamilyNeedStatusValidations and as
        ' PrimaryValidator, which Create runs after the custom property checks.
        FamilyNeedStatusValidations = New FamilyNeedStatusValidator(Me)
        PrimaryValidator = FamilyNeedStatusValidations
        EntityGroup = "FamilyNeedStatuses"
        UserFamilyID = familyID
        SetFamilyDivisionID(familyID)
        Initialize()
    End Sub

    ''' <summary>
    ''' Loads one record with its NeedStatus, Family and FamilyMember data, or Nothing when no ID
    ''' matches; throws instead when view rights are missing.
    ''' </summary>
    Public Overrides Function Find(id As Integer) As FamilyNeedStatus
        Dim mynewItem As FamilyNeedStatus
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            mynewitem = Entities.FamilyNeedStatuses.Include("NeedStatus").Include("Family").Include("FamilyMember").Where(Function(e) e.ID = id).Select(Function(e) e).FirstOrDefault
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
        Return mynewitem
    End Function

    Public Overrides Function List(Optional id As Integer = 0) As List(Of FamilyNeedStatus)
        Dim mylist As List(Of FamilyNeedStatus)
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            ' Records with a stop date sort first, since True precedes False when descending. Then
            ' come the newest start dates, then member ID, then need status ID. For example, a
            ' stopped record started last year comes before an open one started today.
            mylist = Entities.FamilyNeedStatuses.Include("NeedStatus").Include("Family").Include("FamilyMember") _
                .Where(Function(e) e.Family.ID = id).Select(Function(e) e) _
                .OrderByDescending(Function(e) e.StatusStopDate.HasValue) _
                .ThenByDescending(Function(e) e.StatusStartDate) _
                .ThenBy(Function(e) e.FamilyMemberID) _
                .ThenBy(Function(e) e.NeedStatusID).ToList
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
        Return mylist
    End Function

    Public Function NeedStatusList(Optional familyID As Integer = 0) As List(Of FamilyNeedStatusList_Item)
        Dim mylist As List(Of FamilyNeedStatusList_Item)
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            ' Rows come from the FamilyNeedStatusList function on the entity context, not from the
            ' FamilyNeedStatuses set.
            mylist = Entities.FamilyNeedStatusList(familyID).ToList
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
        Return mylist
    End Function

    Public Function DashboardNeedStatusList(Optional familyID As Integer = 0) As List(Of FamilyNeedStatusList_Item)
        Dim mylist As List(Of FamilyNeedStatusList_Item)
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            mylist = Entities.FamilyNeedStatusList(familyID).ToList
        Else
            ' Unlike NeedStatusList, missing view rights give an empty list rather than an
            ' exception.
            mylist = New List(Of FamilyNeedStatusList_Item)
        End If
        Return mylist
    End Function

    Public Overrides Function Create(Record As FamilyNeedStatus) As FamilyNeedStatus
        Dim mynewitem As FamilyNeedStatus
        ' Holding the record as Object lets EntryUserID, EntryDate and ID be reached by late
        ' binding.
        Dim myobject As Object = New Object
        myobject = Record
        Dim divisionOK As Boolean = True

        ' This runs first so that familyDivisionID reflects this record's family rather than the
        ' constructor's.
        SetFamilyDivisionID(Record.FamilyID)

        ' Division rights are checked here but reported only after add rights pass, so a user
        ' lacking both sees the add-rights message.
        If Not (SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "Add")) Then
            divisionOK = False
        End If

        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            If divisionOK Then
                If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", , Record.FamilyID) Then
                    If CustomPropertiesValidations.Validate(myobject) Then
                        If PrimaryValidator.Validate(Record) Then
                            ' Audit fields are stamped only when the entity type has them, and
                            ' only after both validators pass.
                            If myobject.GetType.GetProperty("EntryUserID") IsNot Nothing Then
                                myobject.EntryUserID = UserID
                            End If
                            If myobject.GetType.GetProperty("EntryDate") IsNot Nothing Then
                                myobject.EntryDate = Date.Now
                            End If
                            Entities.AddToFamilyNeedStatuses(myobject)
                            SaveChanges()
                            ' Reloading through Find returns the record with its included data,
                            ' and it repeats the view-rights check.
                            mynewitem = Find(myobject.ID)
                        Else
                            Throw New ModelValidation.ModelValidationException(CreateExceptionMessage)
                        End If
                    Else
                        Throw New ModelValidation.ModelValidationException(CustomPropertiesValidations.ErrorSummary)
                    End If
                Else
                    Throw New ModelValidation.ModelValidationException("You do not have permission to add data for this family.")
                End If
            Else
                Throw New ModelValidation.ModelValidationException("You do not have permission to add data for families outside of your division.")
            End If

        Else
                Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
        Return mynewItem
    End Function

    Public Overrides Function Update(Record As FamilyNeedStatus) As FamilyNeedStatus
        ' Only the division ID is refreshed here; all other checks come from the base Update.
        SetFamilyDivisionID(Record.FamilyID)
        Return MyBase.Update(Record)
    End Function

    Public Overrides Function Delete(Record As FamilyNeedStatus) As Boolean
        Dim divisionOK As Boolean = True

        SetFamilyDivisionID(Record.FamilyID)

        If Not (SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "Delete")) Then
            divisionOK = False
        End If

        ' The order matches Create: delete rights, then division rights, then the family data
        ' restriction. The record is removed and saved only when all three pass.
        If SecurityValidations.HasDeleteRights(CannotDeleteMessage) Then
            If divisionOK Then
                If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", , Record.FamilyID) Then
                    Entities.DeleteObject(Record)
                    SaveChanges()
                    Return True
                Else
                    Throw New ModelValidation.ModelValidationException("You do not have permission to delete data for this family.")
                End If
            Else
                Throw New ModelValidation.ModelValidationException("You do not have permission to delete data for families outside of your division.")
            End If
        Else
            SecurityValidations.IsValid = False
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Builds an unsaved record and applies each SetDefaultValueProperty rule, where Field names
    ''' the property and Message holds the value.
    ''' </summary>
    Public Overrides Function [New]() As FamilyNeedStatus
        Dim mynewitem As FamilyNeedStatus
        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            Dim mytempitem As FamilyNeedStatus = New FamilyNeedStatus
            Dim myobject As Object = New Object
            myobject = mytempitem
            For Each myitem In CustomPropertiesValidations.Validations.AsQueryable.Where(Function(t) t.GetType.Name = "SetDefaultValueProperty")
                ' If a default cannot be set, for example because the property name is unknown,
                ' the error is ignored and the property keeps its initial value.
                Try
                    CallByName(myobject, myitem.Field, CallType.Set, myitem.Message)
                Catch
                End Try
            Next
            mynewItem = myobject
        Else
            SecurityValidations.IsValid = False
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
        Return mynewItem
    End Function

    Private Sub SetFamilyDivisionID(familyID As Integer)
        ' When no family has this ID, FirstOrDefault returns Nothing and familyDivisionID keeps
        ' its previous value.
        Dim mydata As Family = Entities.Families.Where(Function(f) f.ID = familyID).FirstOrDefault
        If mydata IsNot Nothing Then
            familyDivisionID = mydata.DivisionID
        End If
    End Sub

    Public Function CountyCELinsFamilyNeedStatus(FamilyID As Integer, FamilyMemberCode As String, NeedStatusCode As String) As Integer
        Return Entities.CountyCELinsFamilyNeedStatus(FamilyID, FamilyMemberCode, NeedStatusCode)
    End Function

    Public Function FamilyMemberIDFromCode(FamilyMemberCode As String) As Byte
        ' FirstOrDefault gives the Byte default, so an unmatched code returns 0.
        Return Entities.FamilyMembers.Where(Function(e) e.Code = FamilyMemberCode).Select(Function(e) e.ID).FirstOrDefault
    End Function

    Public Function InactiveSpecialistOption() As Integer
        Dim myDbUtilities As DatabaseUtilities = New DatabaseUtilities(Entities.Connection)
        ' 0 is passed as the fallback when the InactiveSpecialistValidation option is empty.
        Return Utilities.DefaultIfEmpty(myDbUtilities.GetSystemOption("InactiveSpecialistValidation"), 0)
    End Function

    Public Function NeedStatusIdFromCode(NeedStatusCode As String) As Integer
        ' An unmatched code returns 0.
        Return Entities.NeedStatuses.Where(Function(e) e.Code = NeedStatusCode).Select(Function(e) e.ID).FirstOrDefault
    End Function

    ''' <summary>
    ''' Returns three entries in fixed order, for member codes A, B and C, each with an ID and a
    ''' display name. It expects the family and all three codes to exist. A parent name equal to a
    ''' single space becomes a bracketed placeholder.
    ''' </summary>
    Public Function ParentsList(FamilyID As Integer) As List(Of Object)
        Dim thisFamily As Family = Entities.Families.Where(Function(e) e.ID = FamilyID).FirstOrDefault
        Dim familymembers As List(Of FamilyMember) = CAREDataRepository.FamilyMembers
        Dim familyparents As List(Of Object) = New List(Of Object)
        familyparents.Add(
            New With {
                .ID = familymembers.Find(Function(e) e.Code = "A").ID,
                .Name = If(thisFamily.PrimaryName <> " ", thisFamily.PrimaryName, "[Primary Parent]")
            }
        )
        familyparents.Add(
            New With {
                .ID = familymembers.Find(Function(e) e.Code = "B").ID,
                .Name = If(thisFamily.SecondaryName <> " ", thisFamily.SecondaryName, "[Secondary Parent]")
            }
        )
        familyparents.Add(
            New With {
                .ID = familymembers.Find(Function(e) e.Code = "C").ID,
                .Name = "[Child]"
            }
        )
        Return familyparents
    End Function

    Public Function PrimaryParentNeedStatus(familyId As Integer) As FamilyNeedStatus
        ' Returns the first code-A record for the family, or Nothing. No ordering or view-rights
        ' check is applied.
        Return Entities.FamilyNeedStatuses.Where(Function(e) e.FamilyID = familyId And e.FamilyMember.Code = "A").FirstOrDefault()
    End Function

End Class
