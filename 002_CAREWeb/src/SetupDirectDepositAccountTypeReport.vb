Partial Public Class SetupDirectDepositAccountTypeReport

End Class
