''' <summary>
''' Declares a public class with no members, fields or behavior.
''' </summary>
Public Class FamilyNOAReport_ZENROVEX_DradaBex_Secondary

End Class
