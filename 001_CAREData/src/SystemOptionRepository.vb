' Reads and saves system options for the "SetupOptionsForm" object, with each find, edit and
' update gated on the rights fetched in the constructor. Options are looked up by ID or by name,
' edited on the tracked entity and persisted by Update, while Delete refuses by returning False.
' Update writes no audit row, so auditing is a separate AuditUpdate call that needs the value held
' before the edit. One helper also reads the case-number mask setting straight from the database.
Imports System.Data.Entity
Imports System.Data.Entity.Core.EntityClient
Imports CAREData.ModelValidation
Imports System.Data.SqlClient

Public Class SystemOptionRepository
    Inherits CAREData.SecureRecordRepository(Of SystemOption)


#Region " Constructor/Destructor "

    Public Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)
        'Set the repository scope
        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        'Initialize Strings
        ObjectName = "SetupOptionsForm"
        CannotAddMessage = "You do not have permission to add new system options."
        CannotDeleteMessage = "You do not have permission to delete system options."
        CannotEditMessage = "You do not have permission to edit system options."
        CannotViewMessage = "You do not have permission to view system options."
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


#Region " CRUD Operations "

    ''' <summary>
    ''' Ignores its argument and returns a fresh unsaved SystemOption, just like New.
    ''' </summary>
    Public Overrides Function Create(record As SystemOption) As SystemOption
        'Define default record
        Dim SystemOption As New SystemOption
        'Set the return object
        Return SystemOption
    End Function

    Public Overrides Function Delete(record As SystemOption) As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Needs edit rights, and then view rights as well through Find.
    ''' </summary>
    Public Overrides Function Edit(id As Integer) As SystemOption
        If Me.SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
            Return Find(id)
        Else
            Throw New ModelValidationException(Me.SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function Find(id As Integer) As SystemOption
        If Me.SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Return Entities.SystemOptions _
                    .Where(Function(i) i.ID = id) _
                    .FirstOrDefault
        Else
            Throw New ModelValidationException(Me.SecurityValidations.ErrorSummary)
        End If

    End Function

    Public Overloads Function Find(name As String) As SystemOption
        If Me.SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            Return Entities.SystemOptions _
                    .Where(Function(n) n.Name = name) _
                    .FirstOrDefault

        Else
            Throw New ModelValidationException(Me.SecurityValidations.ErrorSummary)
        End If

    End Function

    Public Overrides Function [New]() As SystemOption
        'Define default record
        Dim SystemOption As New SystemOption
        'Set the return object
        Return SystemOption

    End Function


    ''' <summary>
    ''' Saves all pending context changes; no audit entry is written here.
    ''' </summary>
    Public Overrides Function Update(record As SystemOption) As SystemOption
        If Me.SecurityValidations.HasEditRights(CannotEditMessage, 0) Then
            SaveChanges()
            Return record
        Else
            Throw New ModelValidationException(Me.SecurityValidations.ErrorSummary)
        End If
    End Function

#End Region


#Region " Methods "


    ''' <summary>
    ''' Fetches the "MultipleCaseNumberMask" setting through DatabaseUtilities and converts it with
    ''' CBool, so a stored "True" or 1 gives True.
    ''' </summary>
    Public Function GetCaseNumberInputMaskSysOpt() As Boolean
        Dim dbu As New DatabaseUtilities(CType(Entities.Connection, Data.Entity.Core.EntityClient.EntityConnection))

        'Get the system option
        Return CBool(dbu.GetSystemOption("MultipleCaseNumberMask"))
    End Function

    ''' <summary>
    ''' record.Value is read as the new value, so call this after changing the option and pass the
    ''' value it held before. The procedure records the user, the option name and both values.
    ''' </summary>
    Public Sub AuditUpdate(record As SystemOption, priorValue As String)
        'SystemOptions are converted to NVarchar for audit purposes
        Entities.SystemOption_Audit(UserID, record.Name, priorValue, record.Value)
    End Sub

#End Region

End Class
