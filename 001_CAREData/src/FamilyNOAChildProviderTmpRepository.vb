''' <summary>
''' Wraps the temporary child-provider rows of a family NOA in the inherited entity repository. Each
''' create or update must pass a permission check and then a custom-properties check before the
''' shared context saves. The constructor reads the "FamilyNOAEditForm" rights once and hands them
''' to the validators. Both write methods return the row re-read through Find.
''' </summary>
Public Class FamilyNOAChildProviderTmpRepository
    Inherits EntityListRepository(Of tmpFamilyNOAChildProvider)

    Public Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ObjectName = "FamilyNOAEditForm"
        CannotAddMessage = "You do not have permission to add a new family NOA record."
        CannotDeleteMessage = "You do not have permission to delete family NOA records."
        CannotEditMessage = "You do not have permission to edit family NOA records."
        CannotViewMessage = "You do not have permission to view family NOA records."
        ' Rights must be loaded before the security validator is built, since they are passed to
        ' its constructor.
        Rights = SecurityRepository.FindObjectRights(ObjectName)
        SecurityValidations = New ModelValidation.SecurityValidator(CAREDataRepository, ObjectName, Rights, "")
        CustomPropertiesValidations = New ModelValidation.CustomPropertiesValidator(CAREDataRepository, ObjectName, "")
    End Sub

    Public Overrides Function Update([record] As tmpFamilyNOAChildProvider) As tmpFamilyNOAChildProvider
        Dim obj As Object = New Object
        obj = [record]

        ' Rights are checked before field validation, and either failure throws with that
        ' validator's ErrorSummary instead of returning Nothing.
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
    Public Overrides Function Create([record] As tmpFamilyNOAChildProvider) As tmpFamilyNOAChildProvider
        Dim obj As Object = New Object
        obj = [record]
        ' Because obj is typed Object, obj.ID is resolved late-bound; the runtime type name picks
        ' the entity set, and First throws if no set matches.
        Dim RecordType = obj.GetType.Name 'Get the record type

        'Get the Entity Set
        Dim entitySet = Entities.MetadataWorkspace.GetEntityContainer(Entities.DefaultContainerName, System.Data.Entity.Core.Metadata.Edm.DataSpace.CSpace).BaseEntitySets.Where(Function(meta) meta.ElementType.Name = RecordType).[Select](Function(meta) meta.Name).First()

        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            If CustomPropertiesValidations.Validate(obj) Then
                Entities.AddObject(entitySet, obj)
                MyBase.SaveChanges()
                Return Find(obj.ID)
            Else
                Throw New ModelValidation.ModelValidationException(CustomPropertiesValidations.ErrorSummary)
            End If
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function



    Public Overrides Function List(Optional id As Integer = 0) As List(Of tmpFamilyNOAChildProvider)
        ' Matches ID exactly, so the default id of 0 returns only rows whose ID is 0.
        Return (From e In Entities.tmpFamilyNOAChildProviders Where e.ID = id).ToList
    End Function

    Public Function ChildrenSelectionList(ByVal familyNOAID As Integer) As List(Of FamilyNOAChildProvider_ChildrenListing_Item)
        ' Passes the inherited UserID with the NOA id to the model's listing function.
        Return Entities.FamilyNOAChildProvider_ChildrenListing(UserID, familyNOAID).ToList()
    End Function


    Public Overrides Function Find(ByVal id As Integer) As tmpFamilyNOAChildProvider
        Return (From e In Entities.tmpFamilyNOAChildProviders Where e.ID = id).FirstOrDefault
    End Function

    Public Function FindByNOAID(ByVal FamilyNOAID As Integer) As tmpFamilyNOAChildProvider
        ' With several rows for one FamilyNOAID, the first the query yields is returned; Nothing
        ' when none match.
        Return (From e In Entities.tmpFamilyNOAChildProviders Where e.FamilyNOAID = FamilyNOAID).FirstOrDefault
    End Function
End Class
