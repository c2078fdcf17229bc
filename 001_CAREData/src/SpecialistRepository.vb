' Repository for Specialist records, plus wrappers over stored functions on Entities for moving
' families between specialists. Create and Update reduce the phone to digits, check add or edit
' rights, run the custom property rules and then SpecialistValidator. Only after that do they save
' and return the matching row from the SetupSpecialist_SpecialistList display function. Most
' transfer wrappers pass the current UserID, so each user works with their own pending family
' list.
Imports System.Text.RegularExpressions
Imports CAREData.ModelValidation
Imports System.Data.Entity.Core.Objects
Imports System.Linq.Expressions

Public Class SpecialistRepository
    Inherits EntityListRepository(Of Specialist)

    Public SpecialistValidator As SpecialistValidator

    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)

        ObjectName = "SetupSpecialistForm"
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."

        SpecialistValidator = New SpecialistValidator(Me)

        PrimaryValidator = SpecialistValidator

        EntityGroup = "Specialists"

        Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As Specialist
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            ' Include loads the related Agency in the same query. The result is Nothing when no
            ' specialist has this ID.
            Return Entities.Specialists.Include("Agency").FirstOrDefault(Function(i) i.ID = id)
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function List(Optional id As Integer = 0) As List(Of Specialist)
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            ' Sorted by LastName, then by FirstName for specialists who share a last name.
            Return Entities.Specialists.Include("Agency").OrderBy(Function(n) n.LastName).ThenBy(Function(n) n.FirstName).ToList()
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Returns the display-list row for the new specialist rather than the entity itself.
    ''' </summary>
    Public Function Create(ByVal record As Specialist) As SetupSpecialist_SpecialistListItem
        Dim object_ As New Object

        ' Strips every non-digit, so "(555) 010-2000" becomes "5550102000" before validation. VB
        ' treats an empty string as equal to Nothing, so an empty Phone is stored as Nothing.
        record.Phone = If(record.Phone <> Nothing, Regex.Replace(record.Phone, "[^0-9]", ""), Nothing)

        ' object_ is typed Object, so AddToSpecialists and the ID lookup below are bound at run
        ' time.
        object_ = record

        If SecurityValidations.HasAddRights(CannotAddMessage) Then
            If CustomPropertiesValidations.Validate(object_) Then
                If PrimaryValidator.Validate(record) Then
                    Entities.AddToSpecialists(object_)
                    ' The new row is looked up by the ID the record holds after the save.
                    SaveChanges()

                    ' Find returns Nothing when no display row has this SpecialistID.
                    Return SpecialistDisplayList(2).Find(Function(e) e.SpecialistID = object_.ID)
                Else
                    Throw New ModelValidationException(CreateExceptionMessage)
                End If
            Else
                Throw New ModelValidationException(CustomPropertiesValidations.ErrorSummary)
            End If
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    ''' <summary>
    ''' Same sequence as Create, but the record is not added again; SaveChanges persists its changes
    ''' through the context.
    ''' </summary>
    Public Function Update(ByVal record As Specialist) As SetupSpecialist_SpecialistListItem
        Dim object_ As New Object

        record.Phone = If(record.Phone <> Nothing, Regex.Replace(record.Phone, "[^0-9]", ""), Nothing)

        object_ = record

        If SecurityValidations.HasEditRights(CannotEditMessage) Then
            If CustomPropertiesValidations.Validate(object_) Then
                If PrimaryValidator.Validate(record) Then
                    SaveChanges()

                    Return SpecialistDisplayList(2).Find(Function(e) e.SpecialistID = object_.ID)
                Else
                    Throw New ModelValidationException(UpdateExceptionMessage)
                End If
            Else
                Throw New ModelValidationException(CustomPropertiesValidations.ErrorSummary)
            End If
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Function SpecialistDisplayList(ByVal display As Integer?) As List(Of SetupSpecialist_SpecialistListItem)
        ' The nullable display value is passed unchanged to the function import.
        Return Entities.SetupSpecialist_SpecialistList(display).ToList()
    End Function

    Public Function ClearFamilyList() As Boolean
        ' Clears the transfer family list belonging to the current UserID.
        Return Entities.ClearSpecialsitTransferFamilyList(UserID)
    End Function

    Public Function InsertSpecialistTransfer(ByVal SpecialistID As Integer, ByVal TermOption As Integer?, ByVal TermDate As Date?, ByVal TransferTypeID As Integer?) As Boolean
        ' Adds a transfer entry under the current UserID; the term and transfer-type values may be
        ' Nothing.
        Return Entities.InsertTransferSpecialist(UserID, SpecialistID, TermOption, TermDate, TransferTypeID)
    End Function

    Public Function SpecialistAssignedFamilies(ByVal TransferTypeID As Integer?) As List(Of SpecialistFamilies)
        Return Entities.SpecialistAssignedList(UserID, TransferTypeID).ToList()
    End Function

    Public Function SpecialistTransferFamilies(ByVal TransferTypeID As Integer?) As List(Of SpecialistFamilies)
        ' Distinct removes repeated rows using the result type's default equality before the list
        ' is built.
        Return Entities.SpecialistTransferList(UserID, TransferTypeID).Distinct.ToList()
    End Function

    Public Function Transfer(ByVal FromSpecialistID As Integer, ByVal ToSpecialistID As Integer, ByVal FamilyIDs As String, ByVal TransferTypeID As Integer?) As Boolean
        ' FamilyIDs is passed as one string to the stored function. Unlike the other transfer
        ' wrappers, no UserID is passed.
        Return Entities.TransferSpecialist_Transfer(FromSpecialistID, ToSpecialistID, FamilyIDs, TransferTypeID)
    End Function

End Class
