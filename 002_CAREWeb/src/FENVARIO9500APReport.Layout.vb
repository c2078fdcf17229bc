Partial Class FENVARIO9500APReport
    ' The designer code that creates and places this report's controls is not in the project.
    Private Sub InitializeComponent()
        DesignerLayout.CreateDeclaredControls(Me)
        DesignerLayout.LayOutDeclaredControls(Me)
        ' The cumulative boxes show what FetchData adds up, not a column of the procedure.
        For Each box In {txtStage2ServicesStateCumulative, txtStage2ServicesFederalCumulative, txtStage2TransferFromStage1Cumulative, txtStage2NonTransferFromStage1Cumulative,
                         txtStage2PaymentChildrenCumulative, txtStage2PaymentCumulative, txtStage3ServicesStateCumulative, txtStage3ServicesFederalCumulative,
                         txtStage3PaymentCumulative, txtStage3PaymentChildrenCumulative}
            box.DataField = ""
        Next
    End Sub
End Class
