''' <summary>The daily meal count report; its designer part lays it out. The code part, which only builds it, was not in the project.</summary>
Partial Class DailyMealCountReport
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
