''' <summary>
''' Provides data access for school districts, with a permission check in front of each operation.
''' Find, List and Search need view rights. Delete needs delete rights and then passes the record
''' through SchoolDistrictDeletionValidator, which calls back into
''' HasChildrenInSchoolWithSchoolDistrict. Every refusal is thrown as a ModelValidationException
''' carrying either the security error summary or the deletion message.
''' </summary>
Public Class SchoolDistrictRepository
    Inherits EntityListRepository(Of SchoolDistrict)

    Public SchoolDistrictValidator As SchoolDistrictValidator

    Public Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)
        Me.CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ObjectName = "SchoolDistrictForm"
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."

        ' The validator receives this same repository instance, and PrimaryValidator and
        ' EntityGroup are assigned before Initialize is called.
        SchoolDistrictValidator = New SchoolDistrictValidator(Me)
        PrimaryValidator = SchoolDistrictValidator
        EntityGroup = "SchoolDistricts"
        Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As SchoolDistrict
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' If no district has the given ID, this returns Nothing rather than throwing.
            Return Entities.SchoolDistricts.FirstOrDefault(Function(i) i.ID = id)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function List(Optional id As Integer = 0) As List(Of SchoolDistrict)
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Return Entities.SchoolDistricts.OrderBy(Function(n) n.Name).ToList
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Delete([record] As SchoolDistrict) As Boolean
        Dim DeletionValidator As New SchoolDistrictDeletionValidator(Me)
        ' The validator is added to Validators before the rights check, so it is registered even
        ' when delete rights are missing.
        Validators.Add(DeletionValidator)

        If SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0) Then
            If DeletionValidator.Validate([record]) Then
                Entities.DeleteObject([record])
                ' SaveChanges returns a count, which is converted to Boolean. Any nonzero count,
                ' such as 1 deleted row, gives True.
                Return Entities.SaveChanges()
            Else
                Throw New ModelValidation.ModelValidationException(DeletionValidator.Message)
            End If
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Function HasChildrenInSchoolWithSchoolDistrict(SchoolDistrictID As Integer) As Boolean
        ' Include loads each child school's school and district. FirstOrDefault stops at the first
        ' child school whose school has this SchoolDistrictID.
        Dim ChildrenInSchoolWithSchoolDistrict = (From e In Entities.ChildSchools.Include("School.SchoolDistrict")
                                                  Where e.School.SchoolDistrictID = SchoolDistrictID
                                                  Select e).FirstOrDefault()

        Return ChildrenInSchoolWithSchoolDistrict IsNot Nothing
    End Function

    Public Function Search(SchoolDistrictID As Integer?, SchoolDistrictName As String) As List(Of SchoolDistrictSearch)
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' Both filters are passed to SearchSchoolDistrict exactly as given, including a
            ' Nothing ID or name.
            Return Entities.SearchSchoolDistrict(SchoolDistrictID, SchoolDistrictName).ToList()
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
End Class
