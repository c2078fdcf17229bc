' Constructs a section report by running InitializeComponent and leaves all disposal work to the
' base SectionReport.
Imports GrapeCity.ActiveReports

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FamilyNOAReport_ZENROVEX_DefaultOriginal
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        '
        ' Required for Windows Forms Designer support
        '
        Me.InitializeComponent()

    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)

        ' No members are released here; the base report handles disposal.
        MyBase.Dispose(disposing)
    End Sub
End Class
