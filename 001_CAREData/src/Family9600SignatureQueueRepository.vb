''' <summary>
''' Provides access to 9600 report signature records (MELRATIA9600) scoped to one family, plus the
''' validator that checks them. The constructor sets the permission messages, builds a validator and
''' installs it as the primary validator, and stores the family and its division before calling
''' Initialize. List asks Entities.Family_lstELCD9600 for the family's report IDs and returns the
''' matching records, newest EffectiveDate first, while ListOf9600 returns those rows unchanged. The
''' validator runs each registered validation against the record passed to Validate.
''' </summary>
Public Class Family9600SignatureQueueRepository
    Inherits EntityListRepository(Of MELRATIA9600)

    Public SignatureValidator As Family9600SignatureQueueValidator
    Public MELRATIA9600SecurityValidations As ModelValidation.SecurityValidator

    ''' <summary>
    ''' familyDivisionID is looked up after MyBase.New and before Initialize.
    ''' </summary>
    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String, Optional familyID As Integer = Nothing)
        MyBase.New(EntityData, Username)
        ObjectName = "Family9600QueueForm"
        CannotAddMessage = "You do not have permission to add a new family 9600 report signature record."
        CannotDeleteMessage = "You do not have permission to delete family 9600 report signature records."
        CannotEditMessage = "You do not have permission to edit family 9600 report signature records."
        CannotViewMessage = "You do not have permission to view family 9600 report signature records."
        ' The validator starts with an empty Validations list, so Validate returns True until
        ' validations are added to it.
        SignatureValidator = New Family9600SignatureQueueValidator(Me)
        MyBase.PrimaryValidator = SignatureValidator
        EntityGroup = "FamilyForm"
        ' Nothing for an Integer is 0, so an omitted familyID stores and looks up 0.
        Me.UserFamilyID = familyID
        SetFamilyDivisionID(familyID)
        Me.Initialize()
    End Sub

    ''' <summary>
    ''' Returns Nothing when no record has this ID.
    ''' </summary>
    Public Overrides Function Find(id As Integer) As MELRATIA9600
        Return (From l In Entities.MELRATIA9600
                Where l.ID = id
                Select l).FirstOrDefault
    End Function

    Public Overrides Function List(Optional ByVal familyID As Integer = Nothing) As List(Of MELRATIA9600)
        ' familyID goes straight to Family_lstELCD9600, so an omitted value passes 0.
        Dim TempList = Entities.Family_lstELCD9600(familyID).Select(Function(r) r.C9600ReportID).ToList
        ' Contains filters by membership, so a repeated ID yields one record: report IDs {7, 3, 7}
        ' give records 3 and 7 once each, ordered by EffectiveDate descending.
        Dim result = From l In Entities.MELRATIA9600
                     Where TempList.Contains(l.ID)
                     Order By l.EffectiveDate Descending
                     Select l
        Return result.ToList
    End Function
    Public Function ListOf9600(Optional ByVal familyID As Integer = Nothing) As List(Of Family_lstELCD9600_Result)
        ' The rows are returned as they come, without matching them to MELRATIA9600 records or
        ' sorting them.
        Dim TempList = Entities.Family_lstELCD9600(familyID).ToList
        Dim result = TempList
        Return result
    End Function
    ''' <summary>
    ''' When no family has this ID, for example 0, familyDivisionID is left as it was.
    ''' </summary>
    Private Sub SetFamilyDivisionID(ByVal familyID As Integer)
        Dim family = (From f In Entities.Families
                      Where f.ID = familyID).FirstOrDefault
        If family IsNot Nothing Then familyDivisionID = family.DivisionID
    End Sub
End Class

''' <summary>
''' This follows the same pattern as the 8501 validator.
''' </summary>
Public Class Family9600SignatureQueueValidator
    Inherits ModelValidation.ValidatorBase
    Implements ModelValidation.ICustomEntityValidator(Of MELRATIA9600)

    Private repository As Family9600SignatureQueueRepository

    ''' <summary>
    ''' Holds the record from the latest Validate call and is replaced on each call.
    ''' </summary>
    Private MELRATIA9600 As MELRATIA9600

    Public Sub New(ByRef repository As Family9600SignatureQueueRepository)
        IsValid = True
        Validations = New List(Of ModelValidation.ValidationBase)
        Me.repository = repository
    End Sub

    Public Function Validate(ByRef Formvalidate As MELRATIA9600) As Boolean Implements ModelValidation.ICustomEntityValidator(Of MELRATIA9600).Validate
        ' Resetting here keeps a failure from an earlier call from carrying into this result.
        IsValid = True

        Me.MELRATIA9600 = Formvalidate

        ' Every validation runs, and one failure does not stop the rest.
        For Each Validation In Validations
            If Not Validation.Validate(Me.MELRATIA9600) Then IsValid = False
        Next

        Return IsValid

    End Function

End Class
