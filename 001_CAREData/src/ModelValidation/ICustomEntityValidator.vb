' Declares a custom validation contract whose Validate takes the entity ByRef, so implementations
' may reassign the caller's variable.
Namespace ModelValidation
	Public Interface ICustomEntityValidator(Of T)

		Function Validate(ByRef Entity As T) As Boolean

	End Interface
End Namespace
