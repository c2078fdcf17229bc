' Reads and writes ChildNoCareReason records for one child, checking view rights before reads and
' passing create, update and delete on to the base class. Before each write, and once at
' construction, it loads the record's child with its family and copies the family's division and
' the family ID into fields inherited from the base. The constructor sets the permission messages,
' makes a ChildNoCareReasonValidator over this repository as the primary validator, sets the
' entity group, and then calls Initialize.
Imports System.Collections.Generic
Imports System.Linq
Public Class ChildNoCareReasonRepository
    Inherits EntityListRepository(Of ChildNoCareReason)

    Public ChildNoCareReasonValidator As ChildNoCareReasonValidator

    Public Sub New(ByRef EntityData As CAREEntities, Username As String, Optional ByVal childID As Integer = 0)
        MyBase.New(EntityData, Username)

        Me.CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ObjectName = "ChildNoCareReasonForm"
        CannotAddMessage = "You do not have permission to add a new child no care reason record."
        CannotDeleteMessage = "You do not have permission to delete child no care reason records."
        CannotEditMessage = "You do not have permission to edit child no care reason records."
        CannotViewMessage = "You do not have permission to view child no care reason records."

        ChildNoCareReasonValidator = New ChildNoCareReasonValidator(Me)
        PrimaryValidator = ChildNoCareReasonValidator
        EntityGroup = "ChildNoCareReasons"
        ' If no child matches, for example the default childID of 0 when no child row has that ID,
        ' the family fields stay as they were.
        SetFamilyDivisionID(childID)

        Initialize()
    End Sub

    ''' <summary>
    ''' The linked NoCareReason is eager-loaded with the record, and Nothing is returned when the ID
    ''' matches no row.
    ''' </summary>
    Public Overrides Function Find(ByVal id As Integer) As ChildNoCareReason
        If (SecurityValidations.HasViewRights(CannotViewMessage, 0)) = True Then
            Dim recordList = (From e In Entities.ChildNoCareReasons.Include("NoCareReason")
                          Where e.ID = id
                          Select e).FirstOrDefault()
            Return recordList
        Else
            ' Missing view rights end the call with an exception that carries the security error
            ' summary.
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    ''' <summary>
    ''' Only rows for the given child are returned, newest StartDate first, and childID 0 returns
    ''' rows whose ChildID is 0.
    ''' </summary>
    Public Overrides Function List(Optional ByVal childID As Integer = 0) As List(Of ChildNoCareReason)
        If (SecurityValidations.HasViewRights(CannotViewMessage, 0)) = True Then
            Dim recordList = (From e In Entities.ChildNoCareReasons.Include("NoCareReason")
                          Where e.ChildID = childID
                          Select e).OrderByDescending(Function(e) e.StartDate).ToList()
            Return recordList
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Overrides Function Create(ByVal record As ChildNoCareReason) As ChildNoCareReason
        ' The record's own ChildID sets the family fields, so writes for a different child than
        ' the one given at construction use that child's family.
        SetFamilyDivisionID(record.ChildID)
        Return MyBase.Create(record)
    End Function
    Public Overrides Function Update(ByVal record As ChildNoCareReason) As ChildNoCareReason
        SetFamilyDivisionID(record.ChildID)
        Return MyBase.Update(record)
    End Function
    Public Overrides Function Delete(ByVal record As ChildNoCareReason) As Boolean
        SetFamilyDivisionID(record.ChildID)
        Return MyBase.Delete(record)
    End Function
    ''' <summary>
    ''' Loads the child with its Family in one query, and leaves the fields untouched when the child
    ''' is not found.
    ''' </summary>
    Private Sub SetFamilyDivisionID(childID As Integer)
        Dim child As Child = (From c In Entities.Children.Include("Family")
                              Where c.ID = childID).FirstOrDefault

        If (child IsNot Nothing) Then
            familyDivisionID = child.Family.DivisionID
            UserFamilyID = child.FamilyID
        End If
    End Sub
End Class
