''' <summary>
''' Provides access to family eligibility records.
''' </summary>
Public Class FamilyCalWORKsHistoryRepository
    Inherits EntityListRepository(Of FamilyCalWorksHistory_Detail)

    Public FamilyCalWorksHistoryValidator As FamilyCalWorksHistoryValidator

    ''' <summary>
    ''' The validator is attached and the family's division looked up before Initialize runs. With
    ''' familyID left at 0, a division is set only if a Family with ID 0 exists.
    ''' </summary>
    Public Sub New(ByRef EntityData As CAREEntities, Username As String, Optional ByVal familyID As Integer = 0)
        MyBase.New(EntityData, Username)
        ObjectName = "Family_subCalWORKsForm"
        CannotAddMessage = "You do not have permission to add a new family eligibility record."
        CannotDeleteMessage = "You do not have permission to delete family eligibility records."
        CannotEditMessage = "You do not have permission to edit family eligibility records."
        CannotViewMessage = "You do not have permission to view family eligibility records."
        Me.FamilyCalWorksHistoryValidator = New FamilyCalWorksHistoryValidator(Me)
        Me.PrimaryValidator = Me.FamilyCalWorksHistoryValidator
        EntityGroup = "FamilyCalWorksHistory"
        Me.UserFamilyID = familyID
        SetFamilyDivisionID(familyID)
        Initialize()
    End Sub

#Region "Standard Repository Methods"

    ''' <summary>
    ''' Retrieves an individual family eligibility record by ID.
    ''' </summary>
    ''' <param name="id">The ID of the record to retrieve.</param>
    ''' <returns>The ferral's info as a family eligibility record.</returns>
    Public Overrides Function Find(ByVal id As Integer) As FamilyCalWorksHistory_Detail
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Dim familyCalWorksHistoryID As Integer = id

            ' Matches on FamilyST101ID, the key that Create and Update pass back in. Returns
            ' Nothing when no row matches.
            Return (From e In Entities.FamilyCalWorksHistory_Details
                    Where e.FamilyST101ID = familyCalWorksHistoryID
                    ).FirstOrDefault
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Retrieves all family calworks history records regardless of the session variable. The returned results can be filtered further as needed.
    ''' </summary>
    ''' <returns>List of historical family calworks history records regardless of whether they are active or not.</returns>
    ''' <remarks>NOTE: THIS IS INTENTIONAL IT NEEDS TO GET ALL RECORDS. Records from any time must be accessible.</remarks>
    Public Overrides Function List(Optional ByVal familyID As Integer = 0) As System.Collections.Generic.List(Of FamilyCalWorksHistory_Detail)
        Dim famID As Integer = familyID

        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' Family and Program are loaded with each row. Only rows for famID come back, so the
            ' default of 0 matches only a family with ID 0.
            Return (From e In Entities.FamilyCalWorksHistory_Details.Include("Family").Include("Program")
                    Where e.Family.ID = famID
                    Select e).ToList
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

#End Region

#Region "Division Methods"

    ''' <summary>
    ''' Gets the division ID of a family for verifying rights.
    ''' </summary>
    ''' <param name="familyID">The family ID to search by</param>
    Private Sub SetFamilyDivisionID(familyID As Integer)
        Dim tmpFamilyID As Integer = familyID

        Dim family As Family = (From f In Entities.Families
                                Where f.ID = tmpFamilyID
                                ).FirstOrDefault

        ' When no family matches, familyDivisionID keeps whatever value it already had, possibly
        ' one from an earlier record.
        If family IsNot Nothing Then
            familyDivisionID = family.DivisionID
        End If
    End Sub

#End Region

#Region "Create / Delete / Update Methods"

    ''' <summary>
    ''' Creates a new family calworks record and returns the new object.
    ''' </summary>
    ''' <param name="record">The record object to be created</param>
    ''' <returns>The created record object</returns>
    Public Overrides Function Create(ByVal record As FamilyCalWorksHistory_Detail) As FamilyCalWorksHistory_Detail
        Dim newRecord As New Object
        newRecord = record

        Dim objectName As String = newRecord.GetType.Name

        ' The entity set is found by matching the CLR type name to a conceptual-model entity set.
        ' First throws if none matches.
        Dim entitySetName As String = (From meta In Entities.MetadataWorkspace.GetEntityContainer(Entities.DefaultContainerName, System.Data.Entity.Core.Metadata.Edm.DataSpace.CSpace).BaseEntitySets
                                       Where meta.ElementType.Name = objectName
                                       Select meta.Name).First


        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            'Set divisionID rights.
            SetFamilyDivisionID(record.FamilyID)
            ' The division was just reloaded from the record's own family, since the constructor's
            ' familyID may be a different family.
            If SecurityValidations.CheckDivisionRights(UserID, Me.familyDivisionID, "Add") Then
                If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Add", 0, record.FamilyID) Then
                    ' Checks run in this order: add rights, division, per-family data restriction,
                    ' custom properties, then field validation. The first failure throws, and
                    ' nothing is saved.
                    If CustomPropertiesValidations.Validate(newRecord) Then
                        If PrimaryValidator.Validate(record) Then
                            ' newRecord is typed Object, so these assignments are late-bound. Each
                            ' stamp is set only when the entity has that property.
                            If newRecord.GetType.GetProperty("EntryUserID") IsNot Nothing Then
                                newRecord.EntryUserID = UserID
                            End If
                            If newRecord.GetType.GetProperty("EntryDate") IsNot Nothing Then
                                newRecord.EntryDate = Date.Now
                            End If

                            Entities.AddObject(entitySetName, newRecord)
                            SaveChanges()

                            ' FamilyST101ID is read after SaveChanges, once Entity Framework has
                            ' filled in a store-generated key. Find checks view rights again, so a
                            ' user without them gets an exception after the row is already saved.
                            Return Find(newRecord.FamilyST101ID)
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
    End Function

    ''' <summary>
    ''' Delete the selected record.
    ''' </summary>
    ''' <param name="record">Data record to delete.</param>
    ''' <returns>True if delete is successful; otherwise false.</returns>
    Public Overrides Function Delete(ByVal record As FamilyCalWorksHistory_Detail) As Boolean
        'Set divisionID rights.
        SetFamilyDivisionID(record.FamilyID)

        ' familyDivisionID is set from this record's family just before MyBase.Delete is called.
        Return MyBase.Delete(record)
    End Function

    ''' <summary>
    ''' Update the modified record.
    ''' </summary>
    ''' <param name="record">The data record to update.</param>
    ''' <returns>The updated record object if update is successful.</returns>
    Public Overrides Function Update(ByVal record As FamilyCalWorksHistory_Detail) As FamilyCalWorksHistory_Detail

        Dim updatedRecord As New Object
        updatedRecord = record

        If SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
            'Set divisionID rights.
            SetFamilyDivisionID(record.FamilyID)
            ' Same check order as Create, with edit rights in place of add rights.
            If SecurityValidations.CheckDivisionRights(UserID, Me.familyDivisionID, "Edit") Then
                If SecurityValidations.CheckUserDataRestrictionRights(UserID, "Edit", 0, record.FamilyID) Then
                    If CustomPropertiesValidations.Validate(updatedRecord) Then
                        If PrimaryValidator.Validate(record) Then
                            If updatedRecord.GetType.GetProperty("UpdateUserID") IsNot Nothing Then
                                updatedRecord.UpdateUserID = UserID
                            End If
                            If updatedRecord.GetType.GetProperty("UpdateDate") IsNot Nothing Then
                                updatedRecord.UpdateDate = Date.Now
                            End If

                            ' The record is not attached here. SaveChanges writes only what
                            ' Entities already tracks, including the stamps set above.
                            SaveChanges()

                            ' Find checks view rights again, after the changes are already saved.
                            Return Find(updatedRecord.FamilyST101ID)
                        Else
                            Throw New ModelValidation.ModelValidationException(UpdateExceptionMessage)
                        End If
                    Else
                        Throw New ModelValidation.ModelValidationException(CustomPropertiesValidations.ErrorSummary)
                    End If
                Else
                    Throw New ModelValidation.ModelValidationException("You do not have permission to edit data for this family.")
                End If
            Else
                Throw New ModelValidation.ModelValidationException("You do not have permission to edit data for families outside of your division.")
            End If
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

#End Region

End Class
