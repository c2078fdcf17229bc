Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FENVARIO9500APReport
    Inherits SectionReport

    Private WithEvents Label89 As Label
    Private WithEvents Label90 As Label
    Private WithEvents Label91 As Label
    Private WithEvents Label92 As Label
    Private WithEvents Line93 As Line
    Private WithEvents Box94 As Shape
    Private WithEvents Box95 As Shape
    Private WithEvents Box96 As Shape
    Private WithEvents Label109 As Label
    Private WithEvents Label110 As Label
    Private WithEvents Label111 As Label
    Private WithEvents Line118 As Line
    Private WithEvents Label126 As Label
    Private WithEvents Box131 As Shape
    Private WithEvents Label134 As Label
    Private WithEvents Label135 As Label
    Private WithEvents Label136 As Label
    Private WithEvents Label137 As Label
    Private WithEvents Label138 As Label
    Private WithEvents Label139 As Label
    Private WithEvents Label140 As Label
    Private WithEvents Line141 As Line
    Private WithEvents Line142 As Line
    Private WithEvents Line143 As Line
    Private WithEvents Label145 As Label
    Private WithEvents Label146 As Label
    Private WithEvents Label147 As Label
    Private WithEvents Label148 As Label
    Private WithEvents Label149 As Label
    Private WithEvents Label150 As Label
    Private WithEvents txtStage2ServicesStatePrior As TextBox
    Private WithEvents txtStage2ServicesFederalPrior As TextBox
    Private WithEvents txtStage2TransferFromStage1Prior As TextBox
    Private WithEvents txtStage2NonTransferFromStage1Prior As TextBox
    Private WithEvents txtStage2PaymentPrior As TextBox
    Private WithEvents txtStage2PaymentChildrenPrior As TextBox
    Private WithEvents txtStage2ServicesStateCurrent As TextBox
    Private WithEvents txtStage2ServicesFederalCurrent As TextBox
    Private WithEvents txtStage2TransferFromStage1Current As TextBox
    Private WithEvents txtStage2NonTransferFromStage1Current As TextBox
    Private WithEvents txtInsufficientFundsCurrent As TextBox
    Private WithEvents txtEnrollIfFundsCurrent As TextBox
    Private WithEvents txtStage2PaymentCurrent As TextBox
    Private WithEvents txtStage2PaymentChildrenCurrent As TextBox
    Private WithEvents txtStage2ServicesStateCumulative As TextBox
    Private WithEvents txtStage2ServicesFederalCumulative As TextBox
    Private WithEvents txtStage2TransferFromStage1Cumulative As TextBox
    Private WithEvents txtStage2NonTransferFromStage1Cumulative As TextBox
    Private WithEvents txtStage2PaymentCumulative As TextBox
    Private WithEvents txtStage2PaymentChildrenCumulative As TextBox
    Private WithEvents txtStage3ServicesStatePrior As TextBox
    Private WithEvents txtStage3ServicesFederalPrior As TextBox
    Private WithEvents txtStage3PaymentPrior As TextBox
    Private WithEvents txtStage3PaymentChildrenPrior As TextBox
    Private WithEvents txtStage3ServicesStateCurrent As TextBox
    Private WithEvents txtStage3ServicesFederalCurrent As TextBox
    Private WithEvents txtStage3PaymentCurrent As TextBox
    Private WithEvents txtStage3PaymentChildrenCurrent As TextBox
    Private WithEvents txtStage3ServicesStateCumulative As TextBox
    Private WithEvents txtStage3ServicesFederalCumulative As TextBox
    Private WithEvents txtStage3PaymentCumulative As TextBox
    Private WithEvents txtStage3PaymentChildrenCumulative As TextBox
    Private WithEvents Label152 As Label
    Private WithEvents Label153 As Label
    Private WithEvents Label160 As Label
    Private WithEvents Label161 As Label
    Private WithEvents Label162 As Label
    Private WithEvents Label163 As Label
    Private WithEvents Label169 As Label
End Class
