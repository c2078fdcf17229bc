''' <summary>
''' Builds its designer-defined components when constructed and adds no other behavior.
''' </summary>
Public Class TransferFundingSourceReport_Transmittal

    ''' <summary>
    ''' InitializeComponent runs first, so components exist before anything uses them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
