' Runs the CAREData repositories and DatabaseUtilities against a live database, and each test
' makes its own rows and users so that no test depends on another's data. The TestData module does
' that setup. NewUser creates a user whose group carries the logon as its name and holds every
' right on the named security objects. Withhold then clears one right across that group, and
' NextID draws keys from a spGetNextID counter. A refusal test either names no security object or
' withholds the one right the call needs, and it expects ModelValidationException.
Imports System.Data
Imports System.Data.SqlClient
Imports CAREData
Imports CAREData.ModelValidation

''' <summary>
''' The data layer on PostgreSQL (started and loaded by tools/db.sh): a setup repository through CAREEntities,
''' a function import with a complex result, and procedures run through DatabaseUtilities.
''' </summary>
Public Class DataLayerTests

    <Fact>
    Public Sub AbsenceTypeRepositoryCreatesFindsUpdatesAndDeletes()
        ' The user gets all four rights on SetupAbsenceTypeForm, and its logon is unique on each
        ' run, so rows made here never collide with earlier runs.
        Dim logon = TestData.NewUser("SetupAbsenceTypeForm")
        Dim name = "Absence " & TestData.UniqueText()
        Using db As New CAREEntities
            ' The validator refuses a type with no name (it keeps refusing afterwards, so a fresh repository follows).
            Dim refusing As New AbsenceTypeRepository(db, logon)
            ' The type has a Code but no Name, so Create throws, and the exception's message must
            ' be the repository's own CreateExceptionMessage.
            Dim unnamed = Assert.Throws(Of ModelValidationException)(Function() refusing.Create(New AbsenceType With {.Code = "T"}))
            Assert.Equal(refusing.CreateExceptionMessage, unnamed.Message)

            Dim repository As New AbsenceTypeRepository(db, logon)
            Dim created = repository.Create(New AbsenceType With {.Name = name, .Code = "T", .Excused = True})
            Assert.NotNull(created)
            Assert.Equal(name, repository.Find(created.ID).Name)
            Assert.Contains(repository.List(), Function(a) a.ID = created.ID)

            created.Name = name & " changed"
            repository.Update(created)
            ' A second context reads the row from the database, not from the first context's
            ' tracked object, so this proves that Update saved the change.
            Using other As New CAREEntities
                Assert.Equal(name & " changed", other.AbsenceTypes.Single(Function(a) a.ID = created.ID).Name)
            End Using

            ' Delete reports success with True, and after it Find gives Nothing for the same ID.
            Assert.True(repository.Delete(created))
            Assert.Null(repository.Find(created.ID))
        End Using
    End Sub

    <Fact>
    Public Sub AbsenceTypeRepositoryRefusesAUserWithoutRights()
        ' With no object names, the user's group has no security rights at all, so both Create and
        ' List are refused.
        Dim logon = TestData.NewUser()
        Using db As New CAREEntities
            Dim repository As New AbsenceTypeRepository(db, logon)
            Assert.Throws(Of ModelValidationException)(Function() repository.Create(New AbsenceType With {.Name = "Absence " & TestData.UniqueText()}))
            Assert.Throws(Of ModelValidationException)(Function() repository.List())
        End Using
    End Sub

    <Fact>
    Public Sub FamilyNOAFormRecordsAreUpdatedOnEditRightsNotAddRights()
        ' Both users start with every right on FamilyNOAEditForm, and the next two lines take Edit
        ' from one and Add from the other.
        Dim addOnly = TestData.NewUser("FamilyNOAEditForm"), editOnly = TestData.NewUser("FamilyNOAEditForm")
        TestData.Withhold(addOnly, "Edit")
        TestData.Withhold(editOnly, "Add")
        Dim record As New FamilyNOA_ZENROVEX_Default_Approval
        Using db As New CAREEntities
            Assert.Throws(Of ModelValidationException)(Function() New FamilyNOARepository(db, addOnly).UpdateZENROVEX_Default_Approval(record))
            ' With Edit kept, the rights check passes and the call returns Nothing for this empty
            ' record instead of throwing, so Add rights alone do not decide updates.
            Assert.Null(New FamilyNOARepository(db, editOnly).UpdateZENROVEX_Default_Approval(record))
        End Using
    End Sub

    <Fact>
    Public Sub CustomPropertyDeleteNeedsDeleteRights()
        Dim logon = TestData.NewUser("SetupCustomPropertyForm")
        TestData.Withhold(logon, "Delete")
        Using db As New CAREEntities
            Dim repository As New ObjectControlPropertyRepository(db, logon)
            ' The refusal's message equals SecurityValidations.ErrorSummary, which shows that the
            ' rights check, not validation of the empty property, rejected the delete.
            Dim refused = Assert.Throws(Of ModelValidationException)(Function() repository.Delete(New ObjectControlProperty))
            Assert.Equal(repository.SecurityValidations.ErrorSummary, refused.Message)
        End Using
    End Sub

    <Fact>
    Public Sub CCB18ReportHeaderNeedsEditRightsToChangeAndViewRightsToRead()
        Dim noEdit = TestData.NewUser("CCB18Report"), noView = TestData.NewUser("CCB18Report")
        TestData.Withhold(noEdit, "Edit")
        TestData.Withhold(noView, "View")
        Using db As New CAREEntities
            ' noEdit keeps View, so the refusals of Update and Edit come from the missing Edit
            ' right; noView keeps Edit, so Find's refusal comes from the missing View right.
            Assert.Throws(Of ModelValidationException)(Function() New CCB18ReportHeaderRepository(db, noEdit).Update(New CCB18ReportHeader With {.DivisionID = 1}))
            Assert.Throws(Of ModelValidationException)(Function() New CCB18ReportHeaderRepository(db, noEdit).Edit(1))
            Assert.Throws(Of ModelValidationException)(Function() New CCB18ReportHeaderRepository(db, noView).Find(1))
        End Using
    End Sub

    <Fact>
    Public Sub FamilyContactInformationIsReadOnTheContactFormsRights()
        Using db As New CAREEntities
            ' Rights on FamilyCommunicationForm are enough, and family 0 gives an empty list;
            ' rights on FamilyDocumentForm are refused.
            Assert.Empty(New FamilyRepository(db, TestData.NewUser("FamilyCommunicationForm")).FamilyContacts(0))
            Assert.Throws(Of ModelValidationException)(Function() New FamilyRepository(db, TestData.NewUser("FamilyDocumentForm")).FamilyContacts(0))
        End Using
    End Sub

    <Fact>
    Public Sub SchoolDistrictSearchReturnsTheComplexRowsOfItsFunctionImport()
        Dim logon = TestData.NewUser("SchoolDistrictForm")
        Dim name = "District " & TestData.UniqueText()
        Using db As New CAREEntities
            Dim repository As New SchoolDistrictRepository(db, logon)
            ' As SchoolDistrictController does: the key comes from spGetNextID.
            Dim district = repository.Create(New SchoolDistrict With {.ID = TestData.NextID("SchoolDistrictID"), .Name = name})

            ' Substring(9) drops the "District " prefix and leaves the 12 unique characters, for
            ' example "1a2b3c4d5e6f" becomes "1A2B3C4D5E6F", so the match shows that the name
            ' search ignores case and finds part of a name.
            Dim byName = repository.Search(Nothing, name.Substring(9).ToUpper())
            Assert.Equal(district.ID, byName.Single().Dist_ID)
            Assert.Equal(name, byName.Single().School_District_Name)
            Assert.Equal(name, repository.Search(district.ID, Nothing).Single().School_District_Name)
            ' When both an ID and a name are given, a name that does not match returns no rows, so
            ' the two criteria must both hold.
            Assert.Empty(repository.Search(district.ID, "no such district"))
        End Using
    End Sub

    <Fact>
    Public Sub DatabaseUtilitiesReadsProcedureOutputs()
        ' spGetNextID as CAREWeb's Utilities.GetNextID runs it: each call gives the next number of its counter.
        Dim counter = "Test" & TestData.UniqueText()
        ' The counter name is new, so this call starts a fresh counter, and the next call must
        ' return exactly one more.
        Dim first = TestData.NextID(counter)
        Assert.Equal(first + 1, TestData.NextID(counter))

        ' spGetSetupOption: the option's value, or DBNull when there is none.
        Dim optionName = "Option" & TestData.UniqueText()
        Using db As New CAREEntities
            db.SystemOptions.AddObject(New SystemOption With {.Name = optionName, .Value = "42"})
            db.SaveChanges()
            ' The utilities run on the context's own connection, where the option saved above is
            ' visible.
            Dim utilities As New DatabaseUtilities(db.Connection)
            Assert.Equal("42", utilities.GetSystemOption(optionName))
            ' Adding "x" gives a name with no option row, and for it the procedure's output comes
            ' back as DBNull, not Nothing.
            Assert.Equal(DBNull.Value, utilities.GetSystemOption(optionName & "x"))
        End Using
    End Sub

    <Fact>
    Public Sub EListInsertFunctionsGiveTheRowsTheyAdd()
        ' The E-List import's eligibility and child functions, as the repositories run them: each gives its function's count.
        Dim data As New AttendanceFeeData()
        Dim code = TestData.UniqueText().Substring(0, 8), logon = TestData.NewUser()
        ' The eligibility row with this code must exist before the function is given the same code
        ' below.
        AttendanceFeeData.Execute("INSERT INTO ""tlkpEligibility"" (""Eligibility"", ""EligibilityCode"") VALUES ('E-List eligibility', @p0)", code)
        Using db As New CAREEntities
            ' Each insert function returns the number of rows it added, which is one for a single
            ' family or child.
            Assert.Equal(1, New FamilyEligibilityRepository(db, logon).CountyCELinsFamilyEligibility(data.FamilyID, code))
            Assert.Equal(1, New ChildRepository(db, logon).CountyCELinsChild(data.FamilyID, TestData.NextID("ChildID"), "Cody", "Child", New Date(2021, 5, 6),
                                                                            False, Nothing, False, False, False, False, Nothing, Nothing, ""))
        End Using
    End Sub

    <Fact>
    Public Sub DatabaseUtilitiesReturnsMinusOneWhenTheProcedureFails()
        Dim utilities As New DatabaseUtilities()
        ' A procedure run with its real parameter returns 0, and a parameter it does not declare
        ' makes it fail, which ExecuteProcedure reports as -1 instead of throwing.
        Assert.Equal(0, utilities.ExecuteProcedure("spSetUserContextInfo", New SqlParameter("@criUserID", 1)))
        Assert.Equal(-1, utilities.ExecuteProcedure("spSetUserContextInfo", New SqlParameter("@criNoSuchParameter", 1)))
    End Sub

    <Fact>
    Public Sub OldChildProgramListGivesTheDetailsOfTheChildsSchedules()
        Dim data As New AttendanceFeeData()
        Using db As New CAREEntities
            ' Single also asserts that the data's child has exactly one schedule.
            Assert.Equal(data.ProgramID, New ChildProgramScheduleRepository_Old(db, TestData.NewUser("ChildForm")).List(data.ChildID).Single().Program.ID)
        End Using
    End Sub

    <Fact>
    Public Sub The9600QueueListsAndFindsTheFamilysReports()
        Dim data As New AttendanceFeeData()
        ' RETURNING gives back the new report's key, which both List and Find must return.
        Dim reportID = AttendanceFeeData.Scalar("INSERT INTO ""tbl9600Report"" (""FamilyID"") VALUES (@p0) RETURNING ""9600ReportID""", data.FamilyID)
        Using db As New CAREEntities
            Dim repository As New Family9600SignatureQueueRepository(db, TestData.NewUser(), data.FamilyID)
            Assert.Equal(reportID, repository.List(data.FamilyID).Single().ID)
            Assert.Equal(reportID, repository.Find(reportID).ID)
        End Using
    End Sub

    <Fact>
    Public Sub UserDivisionsReplacesTheUsersDivisions()
        Using db As New CAREEntities
            Dim logon = TestData.NewUser()
            Dim user = db.Users.Single(Function(u) u.Logon = logon)
            Dim repository As New UserRepository(db, logon)
            ' The second call with the same list still leaves one row, so the divisions are
            ' replaced, not appended.
            repository.UserDivisions(user.ID, New List(Of Integer) From {1})
            repository.UserDivisions(user.ID, New List(Of Integer) From {1})
            Assert.Equal(1, db.UserDivisions.Where(Function(d) d.UserID = user.ID).ToList().Single().DivisionID)
        End Using
    End Sub
End Class

''' <summary>Data the tests make for themselves.</summary>
Friend Module TestData

    Function UniqueText() As String
        ' Format "N" gives 32 hex digits with no dashes, and the first 12 are kept, for example
        ' "9f3c2a7b1d04".
        Return Guid.NewGuid().ToString("N").Substring(0, 12)
    End Function

    ''' <summary>A new user in a new group that has view/add/edit/delete rights on the named security objects.</summary>
    Function NewUser(ParamArray objectNames() As String) As String
        ' The logon also names the user's group and division, and Withhold finds the group by that
        ' name.
        Dim logon = "test" & UniqueText()
        Using db As New CAREEntities
            Dim group As New Group With {.Name = logon}
            db.Users.AddObject(New User With {.Logon = logon, .PasswordDate = Date.Today, .Group = group, .Division = New Division With {.Name = logon}})
            For Each objectName In objectNames
                ' First throws when no security object has this name, so a misspelled name fails
                ' the test instead of silently granting nothing.
                Dim securityObject = db.Objects.First(Function(o) o.CARENETObjectName = objectName)
                db.SecurityRights.AddObject(New SecurityRight With {.Group = group, .ObjectID = securityObject.ID, .CanView = True, .CanAdd = True, .CanEdit = True, .CanDelete = True})
            Next
            db.SaveChanges()
        End Using
        Return logon
    End Function

    ''' <summary>Takes one right ("View", "Add", "Edit" or "Delete") from a NewUser's group on all its objects.</summary>
    Sub Withhold(logon As String, right As String)
        Using db As New CAREEntities
            ' ToList reads the rights before any are changed, and all of them belong to the one
            ' group NewUser made.
            For Each granted In db.SecurityRights.Where(Function(r) r.Group.Name = logon).ToList()
                ' Late binding sets the property "Can" plus right, so "Edit" clears CanEdit; a
                ' word other than the four rights fails here at run time.
                CallByName(granted, "Can" & right, CallType.Let, False)
            Next
            db.SaveChanges()
        End Using
    End Sub

    ''' <summary>The next number of a spGetNextID counter, the way CAREWeb's Utilities.GetNextID asks for it.</summary>
    Function NextID(fieldName As String) As Integer
        ' The procedure writes the next number into this output parameter, and
        ' ExecuteProcedureReturnOutput returns that value.
        Dim id As New SqlParameter With {.ParameterName = "@ID", .DbType = DbType.Int32, .Direction = ParameterDirection.Output}
        Return New DatabaseUtilities().ExecuteProcedureReturnOutput("spGetNextID", New SqlParameter("@FieldName", fieldName), id)
    End Function
End Module
