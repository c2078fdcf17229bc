' Declares a class with no members of its own, alongside an ActiveReports namespace import.
Imports GrapeCity.ActiveReports


Public Class EssentialWorkerReport_Eligibility


End Class
