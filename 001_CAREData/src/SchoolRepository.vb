' Reads, creates and deletes school records through the entity context, requiring the matching
' view, add or delete right first in every method except the child-school check. The constructor
' builds a separate CAREDataRepository over the same context to reach the school district
' repository, which New uses to attach the parent district. Find and both listing methods
' eager-load each school's district and tracks, and lists are sorted by name. Delete registers a
' SchoolDeletionValidator and removes the school only when that validator passes.
Imports System.Linq.Expressions
Imports CAREData.ModelValidation

Public Class SchoolRepository
    Inherits EntityListRepository(Of School)

    Public SchoolValidator As SchoolValidator
    Public SchoolDistrictRepository As SchoolDistrictRepository

    Public Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        SchoolDistrictRepository = CAREDataRepository.SchoolDistrictRepository
        ObjectName = "SchoolForm"
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."
        SchoolValidator = New SchoolValidator(Me)
        PrimaryValidator = SchoolValidator
        EntityGroup = "Schools"
        ' Initialize runs last, after the messages, the primary validator and the entity group
        ' have all been assigned.
        Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As School
        If Not SecurityValidations.HasViewRights(CannotViewMessage) Then Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        Dim result = Entities.Schools.Include("SchoolDistrict").Include("SchoolTracks").FirstOrDefault(Function(i) i.ID = id)
        Return result
    End Function

    Public Overrides Function List(Optional id As Integer = 0) As List(Of School)

        If Not SecurityValidations.HasViewRights(CannotViewMessage) Then Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        ' Any id of zero or more filters by that district ID, so the default of 0 returns only
        ' schools whose SchoolDistrictID is 0; only a negative id lists every school.
        If id > -1 Then
            Dim result = Entities.Schools.Include("SchoolDistrict").Include("SchoolTracks").Where(Function(e) e.SchoolDistrictID = id).OrderBy(Function(n) n.Name).ToList
            Return result
        Else
            Dim result = Entities.Schools.Include("SchoolDistrict").Include("SchoolTracks").OrderBy(Function(n) n.Name).ToList
            Return result
        End If
    End Function

    Public Function SchoolList(Optional parentid As Integer? = 0, Optional id As Integer? = 0) As List(Of School)
        If Not SecurityValidations.HasViewRights(CannotViewMessage) Then Throw New ModelValidationException(SecurityValidations.ErrorSummary)

        ' These flags are nullable, so a Nothing id or parentid yields Nothing, which If treats as
        ' false. Example: parentid 5 with id 12 returns school 12 only if it belongs to district
        ' 5, while parentid 5 with id 0 returns all of district 5's schools.
        Dim schoolmode As Boolean? = (id > 0)
        Dim schooldistrictmode As Boolean? = (parentid > 0)
        Dim districtschoolmode As Boolean? = schoolmode AndAlso schooldistrictmode
        If districtschoolmode Then
            Return Entities.Schools.Include("SchoolDistrict").Include("SchoolTracks").Where(Function(e) e.SchoolDistrictID = parentid And e.ID = id).OrderBy(Function(n) n.Name).ToList
        Else
            Return Entities.Schools.Include("SchoolDistrict").Include("SchoolTracks").Where(Function(e) e.SchoolDistrictID = parentid).OrderBy(Function(n) n.Name).ToList
        End If
    End Function

    Public Overloads Function [New](id As Integer?) As School
        If Not SecurityValidations.HasAddRights(CannotAddMessage) Then Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        ' The returned school is not added to the context or saved; it only carries the parent
        ' district ID and the district loaded by Find.
        Dim Parent = SchoolDistrictRepository.Find(id)
        Return New School With {.SchoolDistrictID = id, .SchoolDistrict = Parent}
    End Function

    Public Overrides Function Delete(record As School) As Boolean
        Dim SchoolDeletionValidator = New SchoolDeletionValidator(Me)
        ' The deletion validator is added to Validators on every call, before the delete-right
        ' check, so repeated deletes keep adding entries to that list.
        Validators.Add(SchoolDeletionValidator)
        If Not SecurityValidations.HasDeleteRights(CannotDeleteMessage) Then Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        If SchoolDeletionValidator.Validate(record) Then
            Entities.DeleteObject(record)
            ' SaveChanges returns the number of written entries, which converts to True when it is
            ' nonzero.
            Return Entities.SaveChanges
        Else
            Throw New ModelValidationException(SchoolDeletionValidator.Message)
        End If
    End Function

    Public Function HasChildrenInSchool(SchoolID As Integer) As Boolean
        ' True as soon as one ChildSchools row points at the school; FirstOrDefault stops at the
        ' first match instead of loading every row.
        Return (Entities.ChildSchools.FirstOrDefault(Function(e) e.SchoolID = SchoolID) IsNot Nothing)
    End Function

    Public Function Search(SchoolID As Integer?, SchoolName As String, StreetAddress As String, City As String) As List(Of SchoolSearch)
        If Not SecurityValidations.HasViewRights(CannotViewMessage) Then Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        Return Entities.SearchSchool(SchoolID, SchoolName, StreetAddress, City).Where(Function(e) e.School_Name IsNot Nothing).ToList
    End Function
End Class
