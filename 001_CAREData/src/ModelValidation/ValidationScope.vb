' Lists validation scopes starting at 1, so the default value 0 names no member.
Namespace ModelValidation
Public Enum ValidationScope
	Client = 1
	Server = 2
	Security = 3
	CustomProperties = 4
End Enum

End Namespace
