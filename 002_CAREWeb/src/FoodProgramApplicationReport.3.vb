' Sets which controls show in the family footer and the detail-type header each time those
' sections are formatted, based on the current record's values.
Imports GrapeCity.ActiveReports
Imports System.Drawing
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports GrapeCity.ActiveReports.Export.Pdf.Section
Imports GrapeCity.ActiveReports.Data


Partial Public Class FoodProgramApplicationReport
    Inherits GrapeCity.ActiveReports.SectionReport

#Region "FamilyIDFooterHandlers"

    Private Sub FamilyIDFooter_Format(sender As Object, e As EventArgs) Handles FamilyIDFooter.Format
        ' If any of the three ID boxes holds a value, the total household income is hidden; it
        ' shows only when all three are DBNull.
        If Not IsDBNull(txtFDPIRID.Value) Or Not IsDBNull(txtCalWORKsID.Value) Or Not IsDBNull(txtCaseNumber.Value) Then
            txtTotalHouseHoldIncome.Visible = False
        Else
            txtTotalHouseHoldIncome.Visible = True
        End If

        ' Each field value is converted to Boolean, so 0 (the default passed when the field is
        ' empty) hides the mark and a nonzero value shows it.
        txtCategoricallyFreeYes.Visible = Utilities.DefaultIfEmpty(Me.Fields("CategoricallyFreeYes").Value, 0)
        txtCategoricallyFreeNo.Visible = Utilities.DefaultIfEmpty(Me.Fields("CategoricallyFreeNo").Value, 0)
        txtFosterChildYes.Visible = Utilities.DefaultIfEmpty(Me.Fields("FosterChildEligibilityYes").Value, 0)
        txtFosterChildNo.Visible = Utilities.DefaultIfEmpty(Me.Fields("FosterChildEligibilityNo").Value, 0)
        txtFree.Visible = Utilities.DefaultIfEmpty(Me.Fields("Free").Value, 0)
        txtReducedPrice.Visible = Utilities.DefaultIfEmpty(Me.Fields("ReducedPrice").Value, 0)
        txtBase.Visible = Utilities.DefaultIfEmpty(Me.Fields("Base").Value, 0)

    End Sub


#End Region

#Region "DetailTypeHeaderHandlers"

    Private Sub DetailTypeHeader_Format(sender As Object, e As EventArgs) Handles DetailTypeHeader.Format

        ' The header shows only for detail type 2; any other value hides it.
        DetailTypeHeader.Visible = (txtDetailTypeHeader.Value = 2)

    End Sub

#End Region

End Class
