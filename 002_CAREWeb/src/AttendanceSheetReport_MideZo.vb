<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class AttendanceSheetReport_MideZo
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Until InitializeComponent runs, every WithEvents field in this class is Nothing, so nothing
    ''' should read a control before it is called.
    ''' </summary>
    Public Sub New()

        ' Visual Basic requires MyBase.New to be the first statement in a derived constructor. Any
        ' setup added here must come after it.
        MyBase.New()

        'This call is required by the designer.
        InitializeComponent()

    End Sub

    'The report overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Passing the disposing flag through lets the base SectionReport release what it owns.
        ' Dropping this call would skip that cleanup.
        MyBase.Dispose(disposing)
    End Sub

End Class
