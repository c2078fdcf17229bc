' Holds a Dispose override that only passes disposal on to the base class.
Imports GrapeCity.ActiveReports

Public Class SetupFoodProgramEligibilityReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)

        ' Passing the disposing flag through unchanged lets the base class run its own cleanup.
        MyBase.Dispose(disposing)

    End Sub

End Class
