' Provides data access for family case numbers and adds per-form security on top of the shared
' list repository. The constructor reads the form's object rights and narrows them by any
' per-family restriction. It then hands the result to the security validator, creates the
' validator and calls Initialize. Find and List check view rights and throw a
' ModelValidationException when those rights are denied. Create, Update and Delete first load the
' family's division ID into repository state and then defer to the base class. DateRangeOverlap
' asks the entity context whether a case number's dates clash with others in the same family.
Imports System.Data.Entity
Imports System.Data.Entity.Core.Objects
Imports System.Linq.Expressions

Public Class FamilyCaseNumberRepository
    Inherits EntityListRepository(Of FamilyCaseNumber)

    Public FamilyCaseNumberValidator As FamilyCaseNumberValidator

    ''' <summary>
    ''' familyID defaults to Nothing, which for an Integer is 0, so callers that leave it out get no
    ''' per-family narrowing below.
    ''' </summary>
    Sub New(ByRef EntityData As CAREEntities, Username As String, Optional ByVal familyID As Integer = Nothing)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)

        ObjectName = "FamilyCaseNumberForm"
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."

        'Get rights and check security
        Rights = SecurityRepository.FindObjectRights(ObjectName)
        SecurityValidations = New ModelValidation.SecurityValidator(CAREDataRepository, ObjectName, Rights)

        'Does user have additional restrictions based on the family?
        UserFamilyID = familyID
        If UserFamilyID <> Nothing Then
            Dim UserCanView As Boolean = Me.SecurityValidations.CheckUserDataRestrictionRights(UserID, "View", , UserFamilyID)
            Dim UserCanAdd As Boolean = Me.SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", , UserFamilyID)
            Dim UserCanEdit As Boolean = Me.SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", , UserFamilyID)
            Dim UserCanDelete As Boolean = Me.SecurityValidations.CheckUserDataRestrictionRights(UserID, "Delete", , UserFamilyID)

            ' Each right survives only if both the form-level rights and the family restriction
            ' allow it; for example, CanEdit True combined with UserCanEdit False leaves CanEdit
            ' False.
            Rights.CanView = Rights.CanView And UserCanView
            Rights.CanAdd = Rights.CanAdd And UserCanAdd
            Rights.CanEdit = Rights.CanEdit And UserCanEdit
            Rights.CanDelete = Rights.CanDelete And UserCanDelete

            ' One denied action is enough to set the error summary, even when the other three are
            ' allowed.
            If Not UserCanView Or Not UserCanAdd Or Not UserCanEdit Or Not UserCanDelete Then
                SecurityValidations.ErrorSummary = "Security rights for this form have not been granted."
            End If
        End If

        ' Assigned after the narrowing so that later HasViewRights and similar checks see the
        ' combined rights.
        SecurityValidations.SecurityRights = Rights

        FamilyCaseNumberValidator = New FamilyCaseNumberValidator(Me)
        PrimaryValidator = FamilyCaseNumberValidator

        EntityGroup = "FamilyCaseNumbers"
        Initialize()
    End Sub

    Public Overloads Overrides Function Find(ByVal id As Integer) As FamilyCaseNumber
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            Return (
                    From i In Entities.FamilyCaseNumbers
                    Where i.ID = id
                    Select i
                ).FirstOrDefault
        Else
            ' Find returns Nothing when no row has the ID; this exception is raised only when view
            ' rights are denied.
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    ''' <summary>
    ''' The id parameter is matched against FamilyID, and results are sorted by start date and then
    ''' by stop date.
    ''' </summary>
    Public Overloads Overrides Function List(Optional id As Integer = Nothing) As List(Of FamilyCaseNumber)
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            Return (
                    From i In Entities.FamilyCaseNumbers
                    Where i.FamilyID = id
                    Order By i.StartDate, i.StopDate
                    Select i
                ).ToList
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    Public Overrides Function Create(ByVal record As FamilyCaseNumber) As FamilyCaseNumber
        SetFamilyDivisionID(record.FamilyID)
        Return MyBase.Create(record)
    End Function

    Public Overrides Function Delete(ByVal record As FamilyCaseNumber) As Boolean
        SetFamilyDivisionID(record.FamilyID)
        Return MyBase.Delete(record)
    End Function

    Public Overrides Function Update(ByVal record As FamilyCaseNumber) As FamilyCaseNumber
        SetFamilyDivisionID(record.FamilyID)
        Return MyBase.Update(record)
    End Function

    Public Function DateRangeOverlap(StartDate As String, StopDate As String, ID As Integer, FamilyID As Integer) As Integer

        ' Empty strings become null dates; any other text goes through CDate, which throws if it
        ' cannot be parsed.
        Dim SDate As Date? = If(StartDate = "", CType(Nothing, Date?), CDate(StartDate))
        Dim EDate As Date? = If(StopDate = "", CType(Nothing, Date?), CDate(StopDate))

        ' Returns the first integer that ValidateCaseNumberDates yields, or 0 if it yields none.
        Return Entities.ValidateCaseNumberDates(FamilyID, If(SDate = Nothing, Nothing, SDate),
                                    If(EDate = Nothing, Nothing, EDate), ID).FirstOrDefault
    End Function
    ''' <summary>
    ''' If no family has this ID, the division ID stored earlier is left unchanged and carried into
    ''' the base call.
    ''' </summary>
    Private Sub SetFamilyDivisionID(ByVal familyID As Integer)
        Dim FamilyDivision = (
                            From f In Entities.Families
                            Where f.ID = familyID
                            Select f
                        ).FirstOrDefault

        If FamilyDivision IsNot Nothing Then
            Me.familyDivisionID = FamilyDivision.DivisionID
        End If
    End Sub

End Class
