' Handles fixed payment records for one child, using EntityListRepository for the shared create,
' update and delete work. The constructor sets the permission messages, the validator and the
' family and division context. Create, Update and Delete first take that context from the record's
' child, then pass the record to the base class. Find and List check view rights first and throw
' ModelValidationException with the security error summary when the user lacks them. They also
' eager-load the child, program, provider and user links.
Imports Microsoft.VisualBasic
Imports CAREData.ModelValidation
Imports System.Linq
Imports System.Linq.Expressions

Public Class FixedPaymentRepository
	Inherits EntityListRepository(Of FixedPayment)

	Public FixedPaymentValidations As FixedPaymentValidator

	Public Sub New(ByRef EntityData As CAREEntities,
					  Username As String,
					  Optional childID As Integer = 0)

		MyBase.New(EntityData, Username)
		Me.CAREDataRepository = New CAREDataRepository(EntityData, Username)

		Me.ObjectName = "ChildFixedPaymentForm"
		Me.CannotAddMessage = "You do not have permission to add a new fixed payment record."
		Me.CannotDeleteMessage = "You do not have permission to delete fixed payment records."
		Me.CannotEditMessage = "You do not have permission to edit fixed payment records."
		Me.CannotViewMessage = "You do not have permission to view fixed payment records."
		' The validator keeps a reference to this repository. It must be created before the next
		' line, which reuses it as the PrimaryValidator.
		Me.FixedPaymentValidations = New FixedPaymentValidator(Me)
		Me.PrimaryValidator = FixedPaymentValidations
		Me.EntityGroup = "FixedPayments"

		' This runs before Initialize, so the family and division values are already set when
		' Initialize runs. With the default childID of 0, the values stay as they are unless a
		' child with ID 0 exists.
		Me.SetFamilyDivisionID(childID)

		Me.Initialize()
	End Sub

	Public Overrides Function Create(ByVal record As FixedPayment) As FixedPayment

		' The context is recomputed from each record's own ChildID, so it follows that record's
		' child rather than the child given to the constructor.
		Me.SetFamilyDivisionID(record.ChildID)

		Return MyBase.Create(record)
	End Function

	Public Overrides Function Delete(ByVal record As FixedPayment) As Boolean

		Me.SetFamilyDivisionID(record.ChildID)

		Return MyBase.Delete(record)
	End Function

	Public Overrides Function Find(ByVal id As Integer) As FixedPayment
		Dim result As FixedPayment

		If Me.SecurityValidations.HasViewRights(Me.CannotViewMessage, 0) Then
			' FirstOrDefault returns Nothing when no payment has this id.
			result = (From e In Me.Entities.FixedPayments.Include("Child").Include("Program").Include("Provider").Include("EntryUser").Include("UpdateUser")
					  Where (e.ID = id)
					  Select e).FirstOrDefault
		Else
			Throw New ModelValidationException(Me.SecurityValidations.ErrorSummary)
		End If

		Return result
	End Function

	''' <summary>
	''' Here parentId is a child ID. With the default of 0, only payments whose ChildID is 0 are
	''' returned.
	''' </summary>
	Public Overrides Function List(Optional ByVal parentId As Integer = 0) As List(Of FixedPayment)
		Dim result As List(Of FixedPayment)

		If Me.SecurityValidations.HasViewRights(Me.CannotViewMessage, 0) Then
			' Results come back newest StartDate first.
			result = (From e In Me.Entities.FixedPayments.Include("Child").Include("Program").Include("Provider").Include("EntryUser").Include("UpdateUser")
					  Where (e.ChildID = parentId)
					  Order By e.StartDate Descending
					  Select e).ToList
		Else
			Throw New ModelValidationException(Me.SecurityValidations.ErrorSummary)
		End If

		Return result

	End Function

	Public Overrides Function Update(ByVal record As FixedPayment) As FixedPayment

		Me.SetFamilyDivisionID(record.ChildID)

		Return MyBase.Update(record)
	End Function

	Private Sub SetFamilyDivisionID(ByVal childID As Integer)

		' Family is included so that Family.DivisionID can be read below.
		Dim ChildRecord = (From c In Me.Entities.Children.Include("Family") Where c.ID = childID).FirstOrDefault

		' When no child matches, familyDivisionID and UserFamilyID keep whatever values they
		' already had, which may come from an earlier record.
		If ChildRecord IsNot Nothing Then
			familyDivisionID = ChildRecord.Family.DivisionID
			UserFamilyID = ChildRecord.FamilyID
		End If

	End Sub
End Class
