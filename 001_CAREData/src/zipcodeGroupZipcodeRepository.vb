' Repository for the rows that tie zip codes to zip code groups, with the same rights gating as
' the group repository: a missing view right throws ModelValidationException carrying the security
' summary. Both queries eager-load the parent ZipCodeGroup, and a zipcodeGroupzipcodeValidator is
' the primary validator.
Imports System.Data.Entity

Public Class zipcodeGroupzipcodeRepository
    Inherits EntityListRepository(Of ZipcodeGroupZip)

    Public zipcodeGroupzipcodeValidator As zipcodeGroupzipcodeValidator

    Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)
        Me.CAREDataRepository = New CAREDataRepository(EntityData, Username)


        Me.ObjectName = "SetupzipcodeGroupzipcodeForm"
        Me.CannotAddMessage = "You do not have permission to add a new entry."
        Me.CannotDeleteMessage = "You do not have permission to delete entries."
        Me.CannotEditMessage = "You do not have permission to edit entries."
        Me.CannotViewMessage = "You do not have permission to view entries."
        Me.zipcodeGroupzipcodeValidator = New zipcodeGroupzipcodeValidator(Me)
        Me.PrimaryValidator = zipcodeGroupzipcodeValidator
        Me.EntityGroup = "zipcodeGroupzipcodes"
        MyBase.Initialize()
    End Sub
    Public Overrides Function Find(id As Integer) As ZipcodeGroupZip
        If SecurityValidations.HasViewRights(Me.CannotViewMessage, 0) Then
            ' Include loads the parent group with the row so callers can read it without another
            ' query; FirstOrDefault yields Nothing when the ID is absent.
            Return Entities.ZipcodeGroupZips.Include("ZipCodeGroup").Where(Function(i) i.ID = id).FirstOrDefault
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If


    End Function
    Public Overrides Function List(Optional id As Integer = 0) As List(Of ZipcodeGroupZip)
        If SecurityValidations.HasViewRights(Me.CannotViewMessage, 0) Then
            ' Rows are sorted by their group's name, so zips of the same group sit together.
            Return Entities.ZipcodeGroupZips.Include("ZipCodeGroup").OrderBy(Function(n) n.ZipCodeGroup.Name).ToList()
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function
End Class
