''' <summary>
''' Supplies vendor type records and refuses reads without view rights. The constructor sets the
''' form name, the permission messages, the "VendorTypes" group and a VendorTypeValidator as the
''' primary validator, and only then calls Initialize. Find and List throw a
''' ModelValidationException with the security error summary when rights are missing.
''' </summary>
Public Class VendorTypeRepository
    Inherits EntityListRepository(Of VendorType)

    Public VendorTypeValidator As VendorTypeValidator

    Public Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)

        CAREDataRepository = New CAREDataRepository(EntityData, Username)

        ObjectName = "SetupVendorTypeForm"
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."
        VendorTypeValidator = New VendorTypeValidator(Me)

        PrimaryValidator = VendorTypeValidator
        EntityGroup = "VendorTypes"

        Initialize()
    End Sub

    Public Overrides Function Find(ByVal id As Integer) As VendorType
        If Not SecurityValidations.HasViewRights(CannotViewMessage) Then Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)

        ' An ID that matches no row gives Nothing.
        Return Entities.VendorTypes.FirstOrDefault(Function(i) i.ID = id)
    End Function

    Public Overrides Function List(Optional ByVal id As Integer = Nothing) As List(Of VendorType)
        If Not SecurityValidations.HasViewRights(CannotViewMessage) Then Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)

        ' id is not used; all vendor types come back sorted by Name.
        Return Entities.VendorTypes.OrderBy(Function(n) n.Name).ToList
    End Function

End Class
