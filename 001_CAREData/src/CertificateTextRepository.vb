' Gives permission-checked read access to certificate texts, with a CertificateTextValidator as
' the primary validator. The constructor assigns its settings, keyed to the CertificateTextReport
' object name rather than a setup form, then calls Initialize last. Find and List first check view
' rights. When those rights are refused, they throw a ModelValidationException with the security
' error summary.
Imports CAREData.ModelValidation
Imports CAREData.ModelValidation.Validations

''' <summary> Used to validate/save the certificate texts ... </summary>
Public Class CertificateTextRepository
    Inherits EntityListRepository(Of CertificateText)

    Public CertificateTextValidator As CertificateTextValidator


 
    Public Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ObjectName = "CertificateTextReport"
        CannotAddMessage = "You do not have permission to add a new entry."
        CannotDeleteMessage = "You do not have permission to delete entries."
        CannotEditMessage = "You do not have permission to edit entries."
        CannotViewMessage = "You do not have permission to view entries."
        CertificateTextValidator = New CertificateTextValidator(Me)
        PrimaryValidator = CertificateTextValidator
        EntityGroup = "CertificateTexts"
        Initialize()
    End Sub

    ''' <summary>
    ''' Returns Nothing when no text has the given ID.
    ''' </summary>
    Public Overrides Function Find(id As Integer) As CertificateText
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            Return (From i In Entities.CertificateTexts
                    Where i.ID = id).FirstOrDefault()
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    Public Overrides Function List(Optional id As Integer = 0) As List(Of CertificateText)
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            ' Sorted by ID rather than by a name, so texts come back in key order.
            Return (From n In Entities.CertificateTexts
                    Order By n.ID).ToList()
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function



End Class
