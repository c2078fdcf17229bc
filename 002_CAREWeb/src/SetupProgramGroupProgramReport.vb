''' <summary>
''' Declares this public class without adding any fields, properties or methods.
''' </summary>
Public Class SetupProgramGroupProgramReport

End Class
