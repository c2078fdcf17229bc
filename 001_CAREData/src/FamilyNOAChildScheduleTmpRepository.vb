''' <summary>
''' Wraps the temporary child-schedule rows of a family NOA in the inherited entity repository,
''' using the same "FamilyNOAEditForm" rights and messages as the provider repository. Creates and
''' updates pass a permission check, then a custom-properties check, before the shared context
''' saves, and return the row re-read by Find. The schedule listing comes from a model function and
''' is sorted here in memory.
''' </summary>
Public Class FamilyNOAChildScheduleTmpRepository
    Inherits EntityListRepository(Of tmpFamilyNOAChildSchedule)

    Public Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ObjectName = "FamilyNOAEditForm"
        CannotAddMessage = "You do not have permission to add a new family NOA record."
        CannotDeleteMessage = "You do not have permission to delete family NOA records."
        CannotEditMessage = "You do not have permission to edit family NOA records."
        CannotViewMessage = "You do not have permission to view family NOA records."
        ' Loaded once per repository instance, so later rights checks use this snapshot.
        Rights = SecurityRepository.FindObjectRights(ObjectName)
        SecurityValidations = New ModelValidation.SecurityValidator(CAREDataRepository, ObjectName, Rights, "")
        CustomPropertiesValidations = New ModelValidation.CustomPropertiesValidator(CAREDataRepository, ObjectName, "")
    End Sub

    Public Overrides Function Update([record] As tmpFamilyNOAChildSchedule) As tmpFamilyNOAChildSchedule
        Dim obj As Object = New Object
        obj = [record]

        ' A user without edit rights gets the security error even when the data would also fail
        ' validation.
        If SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
            If CustomPropertiesValidations.Validate(obj) Then
                MyBase.SaveChanges()
                Return Find(obj.ID)
            Else
                Throw New ModelValidation.ModelValidationException(CustomPropertiesValidations.ErrorSummary)
            End If
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Overrides Function Create([record] As tmpFamilyNOAChildSchedule) As tmpFamilyNOAChildSchedule
        Dim obj As Object = New Object
        obj = [record]
        ' The conceptual entity set whose element type carries this name is where AddObject will
        ' insert the record.
        Dim RecordType = obj.GetType.Name 'Get the record type

        'Get the Entity Set
        Dim entitySet = Entities.MetadataWorkspace.GetEntityContainer(Entities.DefaultContainerName, System.Data.Entity.Core.Metadata.Edm.DataSpace.CSpace).BaseEntitySets.Where(Function(meta) meta.ElementType.Name = RecordType).[Select](Function(meta) meta.Name).First()

        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            If CustomPropertiesValidations.Validate(obj) Then
                Entities.AddObject(entitySet, obj)
                MyBase.SaveChanges()
                ' The ID is read late-bound from the saved object, and Find returns Nothing if no
                ' row has it.
                Return Find(obj.ID)
            Else
                Throw New ModelValidation.ModelValidationException(CustomPropertiesValidations.ErrorSummary)
            End If
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function



    Public Overrides Function List(Optional id As Integer = 0) As List(Of tmpFamilyNOAChildSchedule)
        ' Filters on exact ID, so the default of 0 lists only rows whose ID is 0.
        Return (From e In Entities.tmpFamilyNOAChildSchedules Where e.ID = id).ToList
    End Function

    Public Function ScheduleSelectionList(ByVal familyNOAID As Integer, ByVal IncludeClosedSchedules As Byte) As List(Of FamilyNOAChildSchedule_ScheduleListing_Item)
        ' Newest StartDate comes first, and ties are broken by earliest StopDate: starts of 1 Mar,
        ' 1 Mar and 1 Jan, with stops 30 Jun and 31 May on the March rows, list as 1 Mar–31 May, 1
        ' Mar–30 Jun, then 1 Jan.
        Return Entities.FamilyNOAChildSchedule_ScheduleListing(UserID, familyNOAID, IncludeClosedSchedules).OrderByDescending(Function(e) e.StartDate).ThenBy(Function(e) e.StopDate).ToList()
    End Function


    Public Overrides Function Find(ByVal id As Integer) As tmpFamilyNOAChildSchedule
        Return (From e In Entities.tmpFamilyNOAChildSchedules Where e.ID = id).FirstOrDefault
    End Function

    Public Function FindByNOAID(ByVal FamilyNOAID As Integer) As tmpFamilyNOAChildSchedule
        ' Unordered, so among several rows for one FamilyNOAID any may be returned; Nothing when
        ' none match.
        Return (From e In Entities.tmpFamilyNOAChildSchedules Where e.FamilyNOAID = FamilyNOAID).FirstOrDefault
    End Function
End Class
