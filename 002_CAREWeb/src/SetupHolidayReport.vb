''' <summary>
''' Declares a public class that currently defines no members, state or behavior.
''' </summary>
Public Class SetupHolidayReport

End Class
