' Gives read access to certificate report types, and each call is gated on the user's view rights.
' The constructor sets the permission messages and makes a validator that requires a name the
' primary validator. It calls Initialize last, after every field it sets. Find and List throw a
' ModelValidationException carrying the security error summary when view rights are missing.
Imports CAREData.ModelValidation

Public Class CertificateReportTypeRepository
    Inherits EntityListRepository(Of CertificateReportType)

    Public CertificateReportTypeValidator As CertificateReportTypeValidator

    Public Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)

        CAREDataRepository = New CAREDataRepository(EntityData, Username)

        ObjectName = "SetupCertificateTypeForm"
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."

        CertificateReportTypeValidator = New CertificateReportTypeValidator(Me)
        PrimaryValidator = CertificateReportTypeValidator
        EntityGroup = "CertificateReportTypes"

        Initialize()
    End Sub

    Public Overrides Function Find(id As Integer) As CertificateReportType
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' FirstOrDefault yields Nothing when no row has the id, so callers get Nothing rather
            ' than an exception.
            Return Entities.CertificateReportTypes.FirstOrDefault(Function(i) i.ID = id)
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function List(Optional id As Integer = 0) As List(Of CertificateReportType)
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then
            ' The optional id plays no part here; every row comes back, sorted by Name.
            Return Entities.CertificateReportTypes.OrderBy(Function(n) n.Name).ToList
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
End Class
