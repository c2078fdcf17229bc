' Manages records of a child moving from one family to another. Reads check view rights and
' eagerly load both families and the child. NewRecord prefills a transfer from the child's current
' family. Create resolves the child's division and family, then runs division, add-rights,
' data-restriction and validation checks. It hands only the child, the destination family and the
' user to the context's ChildTransfer call, then rereads the newest transfer for that child.
Imports System.Data.Entity
Imports System.Web
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

Public Class ChildTransferRepository
    Inherits EntityListRepository(Of ChildTransfer)

    Private ChildRepository As ChildRepository

    Public ChildTransferValidations As ChildTransferValidator
    Public Sub New(ByRef EntityData As CAREEntities, Username As String, Optional childID As Integer = 0)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)

        ' Obtained with 0, this child repository is used by NewRecord to load the child being
        ' transferred.
        ChildRepository = CAREDataRepository.ChildRepository(0)

        ' Define the text objects that will display in the UI.
        ObjectName = "ChildTransferForm"
        CannotAddMessage = "You do not have permission to add a new child transfer record."
        CannotDeleteMessage = "You do not have permission to delete child transfer records."
        CannotEditMessage = "You do not have permission to edit child transfer records."
        CannotViewMessage = "You do not have permission to view child transfer records."

        ' Set the Primary Validator for the Child Transfer Repository.
        ChildTransferValidations = New ChildTransferValidator(Me)
        PrimaryValidator = ChildTransferValidations

        ' Set the Group for the list.
        EntityGroup = "ChildTransfers"

        ' Set the Division ID to enforce security.
        SetFamilyDivisionID(childID)

        Initialize()
    End Sub

    Public Overrides Function Find(ID As Integer) As ChildTransfer

        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            Return (From e In Entities.ChildTransfers.Include("FromFamily").Include("ToFamily").Include("Child")
                    Where e.ID = ID
                    Select e).FirstOrDefault
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    Public Overrides Function List(Optional parentId As Integer = 0) As List(Of ChildTransfer)
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            Return (From e In Entities.ChildTransfers.Include("FromFamily").Include("ToFamily").Include("Child")
                    Where e.ChildID = parentId
                    Select e).ToList
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    ''' <summary>
    ''' Matches transfers out of the given family. When EffectiveDate is Nothing, the date test is
    ''' dropped and every such transfer is returned; otherwise only those dated on or before it are
    ''' returned. For example, with transfers on day 1 and day 20 and an EffectiveDate of day 10,
    ''' only the first is returned.
    ''' </summary>
    Public Function ListByFamily(FamilyID As Integer, EffectiveDate? As Date) As List(Of ChildTransfer)
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            Return (From e In Entities.ChildTransfers.Include("FromFamily").Include("ToFamily").Include("Child")
                    Where (e.FamilyIDFrom = FamilyID And (e.TransferDate <= EffectiveDate Or EffectiveDate Is Nothing))
                    Select e).ToList
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' ChildID has no declared type, so it reaches ChildRepository.Find as Object. FamilyIDFrom and
    ''' FromFamily come from the child's current family. A child that is not found yields a blank
    ''' record with neither set.
    ''' </summary>
    Public Function NewRecord(ChildID) As ChildTransfer
        Dim child = ChildRepository.Find(ChildID)

        If child IsNot Nothing Then
            ' Child exists, so return an object with required data.
            Return New ChildTransfer With {.ChildID = child.ID, .Child = child, .FamilyIDFrom = child.Family.ID, .FromFamily = child.Family}
        Else
            ' Child doesn't exist yet, so just return a blank object.
            Return New ChildTransfer
        End If

    End Function

    Public Overrides Function Create(record As ChildTransfer) As ChildTransfer
        Dim newFamily As ChildTransfer
        Dim UserCanCreateRecord As Boolean

        Dim ModelToValidate As New Object
        ModelToValidate = record

        ' The division and family are refreshed from record.ChildID before any check, because the
        ' checks below read familyDivisionID and UserFamilyID.
        UserCanCreateRecord = True

        ' Set the Division ID for this family.
        SetFamilyDivisionID(record.ChildID)

        ' Make sure the user has rights to edit this family.
        If SecurityValidations.CheckDivisionRights(UserID, familyDivisionID, "Add") = False Then
            UserCanCreateRecord = False
        End If

        ' The division result was computed first but is acted on only after add rights pass. A
        ' user lacking add rights therefore gets the add-rights message, not the division one.
        If SecurityValidations.HasAddRights(CannotAddMessage) Then

            If UserCanCreateRecord Then

                ' The data restriction check uses the family resolved from the child, which is the
                ' source family, not FamilyIDTo.
                If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", Nothing, UserFamilyID) Then

                    If CustomPropertiesValidations.Validate(ModelToValidate) Then
                        If PrimaryValidator.Validate(record) Then
                            ' Only ChildID, FamilyIDTo and UserID are passed to the context call.
                            ' Other values set on the record, such as TransferDate, are not handed
                            ' to it.
                            Entities.ChildTransfer(record.ChildID, record.FamilyIDTo, UserID)

                            ' The new transfer is reread through List, which needs view rights,
                            ' and the highest ID is taken as the newest. For example, with
                            ' transfers 4 and 9 for the child, 9 is returned. If none is found,
                            ' Nothing is returned.
                            newFamily = List(record.ChildID).OrderBy(Function(t) t.ID).LastOrDefault
                        Else
                            Throw New ModelValidation.ModelValidationException(CreateExceptionMessage)
                        End If
                    Else
                        Throw New ModelValidation.ModelValidationException(CustomPropertiesValidations.ErrorSummary)
                    End If

                Else
                    Throw New ModelValidation.ModelValidationException("You do not have permission to add this family.")
                End If

            Else
                Throw New ModelValidation.ModelValidationException("You do not have permission to add data for families outside of your division.")
            End If

        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If

        ' Every failed check throws a ModelValidationException, so reaching this line means all
        ' checks passed.
        Return newFamily

    End Function

    ''' <summary>
    ''' Same lookup as in ChildRaceRepository. A childID with no match leaves the earlier division
    ''' and family values in place.
    ''' </summary>
    Private Sub SetFamilyDivisionID(childID As Integer)
        ' Get a child object so we can get the DivisionID.
        Dim child As Child = (From c In Entities.Children.Include("Family") Where c.ID = childID).FirstOrDefault

        If child IsNot Nothing Then
            ' Found child, so assign the DivisionID to a global variable.
            Me.familyDivisionID = child.Family.DivisionID
            Me.UserFamilyID = child.FamilyID
        End If

    End Sub
End Class

''' <summary>
''' The constructor adds no validations, so Validate returns True.
''' </summary>
Public Class ChildTransferValidator
    Inherits ValidatorBase

    Implements ICustomEntityValidator(Of ChildTransfer)

    Private repository As ChildTransferRepository
    Private race As ChildTransfer

    Public Sub New(ByRef repository As ChildTransferRepository)
        IsValid = True
        Validations = New List(Of ValidationBase)

        Me.repository = repository
    End Sub

    ''' <summary>
    ''' IsValid is reset and the record is stored in the race field on each call. Any rule later
    ''' added to Validations runs in full, without stopping at the first failure.
    ''' </summary>
    Public Shadows Function Validate(ByRef eligibilityToValidate As ChildTransfer) As Boolean Implements ICustomEntityValidator(Of ChildTransfer).Validate
        IsValid = True
        race = eligibilityToValidate

        For Each v In Validations

            If Not v.Validate(race) Then
                IsValid = False
            End If

        Next

        Return IsValid
    End Function

End Class
