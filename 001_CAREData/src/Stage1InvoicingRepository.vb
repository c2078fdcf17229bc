' Imports Stage 1 invoicing data. After an edit-rights check, a DataTable is bulk-loaded into a
' staging table, and a stored procedure then processes it and signals success by returning zero.
' The constructor sets up rights and validators for the "Stage1InvoicingForm" object, and the
' import, find, edit and update paths check them first. The record type is plain Object, so Create
' and New hand back empty placeholders, Delete always reports False and the finders search the
' Objects set.
Imports System.Data.Entity
Imports CAREData.ModelValidation
Imports System.Data.SqlClient

Public Class Stage1InvoicingRepository
    Inherits CAREData.SecureRecordRepository(Of Object)


#Region " Constructor/Destructor "

    Public Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)
        'Set the repository scope
        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        'Initialize Strings
        ObjectName = "Stage1InvoicingForm"
        CannotAddMessage = "You do not have permission to add new Stage 1 Invoicing."
        CannotDeleteMessage = "You do not have permission to delete Stage 1 Invoicing."
        CannotEditMessage = "You do not have permission to edit Stage 1 Invoicing."
        CannotViewMessage = "You do not have permission to view Stage 1 Invoicing."
        'Create the list of rights allowed for this object
        Rights = SecurityRepository.FindObjectRights(ObjectName)
        'Define the SecurityValidator
        SecurityValidations = New SecurityValidator(Me.CAREDataRepository, ObjectName, Rights, "")
        'Define the CustomPropertiesValidator
        CustomPropertiesValidations = New CustomPropertiesValidator(Me.CAREDataRepository, ObjectName, "")
        'Add the validators to the validators collection
        Validators.Add(SecurityValidations)
        Validators.Add(CustomPropertiesValidations)
    End Sub

#End Region


#Region " Methods "

    ''' <summary>
    ''' Works on the connection of the shared entity context. The procedure runs only if the staging
    ''' load succeeds; a failed load returns False without running it, and a nonzero procedure
    ''' result also gives False.
    ''' </summary>
    Public Function Import(ByVal dt As DataTable) As Boolean
        Dim results As Boolean = False
        ' we need security rights
        If Me.SecurityValidations.HasEditRights(CannotEditMessage, 0) Then

            Dim dbu As New DatabaseUtilities(CType(Entities.Connection, Data.Entity.Core.EntityClient.EntityConnection))
            If dbu.Import(dt, "tblStage1Invoicing_Import") Then
                ' The procedure takes no parameters, so an empty array is passed; it works from
                ' the staging table that was just filled.
                Dim params As New List(Of SqlParameter)
                results = dbu.ExecuteProcedure("sinsStage1Invoicing", params.ToArray) = 0 ' no error
            End If
        Else
            Throw New ModelValidationException(Me.SecurityValidations.ErrorSummary)
        End If
        Return results
    End Function

#End Region


#Region " CRUD Operations "

    Public Overrides Function Create(record As Object) As Object
        'Define default record
        Dim Stage1Invoicing As New Object
        'Set the return object
        Return Stage1Invoicing

    End Function

    Public Overrides Function Delete(record As Object) As Boolean
        Return False
    End Function

    Public Overrides Function Edit(id As Integer) As Object
        ' Edit needs edit rights, and the Find it calls then checks view rights as well, so a user
        ' needs both.
        If Me.SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
            Return Find(id)
        Else
            Throw New ModelValidationException(Me.SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Find(id As Integer) As Object
        If Me.SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Return Entities.Objects _
                    .Where(Function(i) i.ID = id) _
                    .FirstOrDefault
        Else
            Throw New ModelValidationException(Me.SecurityValidations.ErrorSummary)
        End If

    End Function

    ''' <summary>
    ''' Matches on Name and returns the first hit, or Nothing.
    ''' </summary>
    Public Overloads Function Find(name As String) As Object
        If Me.SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Return Entities.Objects _
                    .Where(Function(n) n.Name = name) _
                    .FirstOrDefault

        Else
            Throw New ModelValidationException(Me.SecurityValidations.ErrorSummary)
        End If

    End Function

    Public Overrides Function [New]() As Object
        'Define default record
        Dim Stage1Invoicing As New Object
        'Set the return object
        Return Stage1Invoicing

    End Function


    ''' <summary>
    ''' The record itself is not inspected; SaveChanges persists whatever changes the context is
    ''' tracking.
    ''' </summary>
    Public Overrides Function Update(record As Object) As Object
        If Me.SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
            SaveChanges()
            Return record
        Else
            Throw New ModelValidationException(Me.SecurityValidations.ErrorSummary)
        End If
    End Function

#End Region

End Class
