' Manages ProviderSecurity rows that link a user to a provider, using the base SecurityValidations
' rights for the ProviderForm object. Create and Update add a second check: when familyDivisionID
' is positive, the user's division rights must allow the action. After saving, both return the
' record re-read by provider and user ID. Find looks up by provider ID, FindByUser by provider and
' user, and List by user, ordered by provider name. Delete passes straight to the base
' implementation.
Imports System.Data.Entity.Core.Metadata.Edm
Imports System.Data.Entity.Core.EntityClient
Imports System.Reflection
Imports System.Random
Imports System.Linq
Imports System.Data.Entity
Imports System.Data.Entity.Core.Objects
Imports CAREData.ModelValidation

Public Class ProviderSecurityRepository : Inherits EntityListRepository(Of ProviderSecurity)

    Sub New(ByRef EntityData As CAREEntities, Username As String, Optional ProviderID As Integer = 0)
        MyBase.New(EntityData, Username)

        Me.ObjectName = "ProviderForm"
        Me.CannotAddMessage = "You do not have permission to add a new family Status Entry record."
        Me.CannotDeleteMessage = "You do not have permission to delete family Status Entry records."
        Me.CannotEditMessage = "You do not have permission to edit family Status Entry records."
        Me.CannotViewMessage = "You do not have permission to view family Status Entry records."
        Me.EntityGroup = "ProviderSecurityEntries"
        Initialize()
    End Sub

    Public Overrides Function Create(ByVal record As ProviderSecurity) As ProviderSecurity

        Dim entity As Object = New Object
        ' Holding the record as Object makes later member access, such as ProviderID and UserID,
        ' late-bound.
        entity = record
        Dim EntityTypeName As String = entity.GetType().Name
        ' Finds the entity set by matching the runtime type's name against the conceptual-model
        ' container's sets. First throws if no set matches.
        Dim EntitySetName As String = (From meta In Entities.MetadataWorkspace.GetEntityContainer(Entities.DefaultContainerName, DataSpace.CSpace).BaseEntitySets Where meta.ElementType.Name = EntityTypeName Select meta.Name).First()

        Dim CreateAllowed As Boolean = True

        ' The division check runs only for a positive familyDivisionID. Otherwise CreateAllowed
        ' stays True.
        If Me.familyDivisionID > 0 Then
            CreateAllowed = SecurityValidations.CheckDivisionRights(Me.UserID, Me.familyDivisionID, "Add")
        End If

        ' Add rights are tested before the division result, so a user who lacks both gets the
        ' rights summary, not the division message.
        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then
            If CreateAllowed Then
                ' AddObject needs the entity set name found above.
                Entities.AddObject(EntitySetName, entity)
                SaveChanges()
                ' The saved row is re-read through FindByUser, so the caller also needs view rights.
                Create = FindByUser(entity.ProviderID, entity.UserID)
            Else
                Throw New ModelValidationException(("You do not have permission to add data for families outside of your division."))
            End If
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

    Public Overrides Function Delete(record As ProviderSecurity) As Boolean
        Return MyBase.Delete(record)
    End Function

    Public Overrides Function Find(id As Integer) As ProviderSecurity
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' The id here is a ProviderID, not a row ID. With no ordering, which user's row comes
            ' back for a provider that has several is not fixed by this query.
            Return (From e In Entities.ProviderSecurities.Include("Provider") Where e.ProviderID = id Select e).FirstOrDefault

        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)

        End If
    End Function
    Public Function FindByUser(id As Integer, ByVal userid As Integer) As ProviderSecurity
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' Both the provider and the user must match. Returns Nothing when no row links them.
            Return (From e In Entities.ProviderSecurities.Include("Provider") Where e.ProviderID = id And e.UserID = userid Select e).FirstOrDefault

        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)

        End If
    End Function


    Public Overrides Function List(Optional UserID As Integer = 0) As List(Of ProviderSecurity)
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' Filters on the user and orders by the related provider's name.
            Dim result = (From e In Entities.ProviderSecurities Where e.UserID = UserID Select e).OrderBy(Function(e) e.Provider.Name)
            Return result.ToList
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Update(record As ProviderSecurity) As ProviderSecurity

        Dim entity As Object = New Object
        entity = record
        Dim UpdateAllowed As Boolean = True

        ' Mirrors Create: division rights are checked only for a positive familyDivisionID, here
        ' for the "Edit" action.
        If Me.familyDivisionID > 0 Then
            UpdateAllowed = SecurityValidations.CheckDivisionRights(Me.UserID, Me.familyDivisionID, "Edit")
        End If

        If SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
            If UpdateAllowed Then
                ' Reflection checks that the audit properties exist before setting them through
                ' late binding.
                If (entity.GetType().GetProperty("UpdateUserID") IsNot Nothing) Then
                    entity.UpdateUserID = Me.UserID
                End If
                If (entity.GetType().GetProperty("UpdateDate") IsNot Nothing) Then
                    entity.UpdateDate = Date.Now
                End If
                ' SaveChanges writes whatever changes the context is tracking for the record. No
                ' attach step happens here.
                SaveChanges()
                ' The re-read goes through FindByUser, so view rights are required as well as edit
                ' rights.
                Update = FindByUser(entity.ProviderID, entity.UserID)
            Else
                Throw New ModelValidationException(("You do not have permission to edit data for families outside of your division."))
            End If
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

    End Function

End Class
