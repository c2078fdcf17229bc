' Holds no validation rules, and the constructor ignores the repository it receives.
Imports CAREData.ModelValidation
Public Class FamilyDivisionHistoryValidator
    Inherits ValidatorBase
Public Sub New(ByRef repository As FamilyDivisionHistoryRepository)
        MyBase.New()
    End Sub

End Class
