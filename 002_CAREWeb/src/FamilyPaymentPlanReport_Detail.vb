''' <summary>
''' The installment rows of a family payment plan (srptFamilyPaymentPlanQueue), the subreport of
''' FamilyPaymentPlanReport, laid out as the template report does.
''' </summary>
Public Class FamilyPaymentPlanReport_Detail
    Inherits TemplateReport
End Class
