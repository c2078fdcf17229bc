Partial Class ProviderPaymentRequestReport_VALSATRO
    Inherits GrapeCity.ActiveReports.SectionReport

    Public Sub New()
        ' Base report must be constructed before InitializeComponent adds the designer sections.
        MyBase.New()

        'This call is required by the Microsoft  Windows Form Designer.
        InitializeComponent()
    End Sub

    'GrapeCity report overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

End Class
