Partial Public Class AnnualImmunizationReport_Worksheet_Copy
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AnnualImmunizationReport_Worksheet_Copy))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.Label361.Text = "2b."
        CType(Me.Label361, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.25!
        CType(Me.Label361, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.25!
        CType(Me.Label362, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.15625!
        Me.Label362.HyperLink = Nothing
        CType(Me.Label362, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 9.047168!
        CType(Me.Label362, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label362"
        Me.Label362.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: center; ddo-char-s" & _
    "et: 1"
        CType(Me.Label362, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label362.Text = "2b(i)"
        CType(Me.Label362, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.25!
        CType(Me.Label362, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.25!
        CType(Me.Label363, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.15625!
        Me.Label363.HyperLink = Nothing
        CType(Me.Label363, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 9.5055!
        CType(Me.Label363, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label363"
        Me.Label363.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: center; ddo-char-s" & _
    "et: 1"
        CType(Me.Label363, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label363.Text = "2b(ii)"
        CType(Me.Label363, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.25!
        CType(Me.Label363, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.25!
        CType(Me.Label364, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.15625!
        Me.Label364.HyperLink = Nothing
        CType(Me.Label364, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 10.04717!
        CType(Me.Label364, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label364"
        Me.Label364.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: center; ddo-char-s" & _
    "et: 1"
        CType(Me.Label364, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label364.Text = "2b(iii)"
        CType(Me.Label364, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.25!
        CType(Me.Label364, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.25!
        CType(Me.Label367, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.15625!
        Me.Label367.HyperLink = Nothing
        CType(Me.Label367, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.5055!
        CType(Me.Label367, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label367"
        Me.Label367.Style = "color: Black; font-size: 5pt; font-weight: normal; text-align: center; ddo-char-s" & _
    "et: 1"
        CType(Me.Label367, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label367.Text = "3a."
        CType(Me.Label367, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.25!
        CType(Me.Label367, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.25!
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jdoe\Documents\CAREReport" & _
    "s2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptAnnualImmunizationWorksheet]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10.44791!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.ghVaccinesCount)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.gfVaccinesCount)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norm" & _
                    "al; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ital" & _
                    "ic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label181, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label179, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label180, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label182, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label183, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPageCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label366, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label368, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text129, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label130, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label131, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label132, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label133, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label134, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label135, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label136, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label137, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label138, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label139, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label140, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label141, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label142, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label143, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label144, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label145, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label146, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label147, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label148, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label149, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text150, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text128, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text186, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text187, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text184, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label177, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label178, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text151, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text152, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text153, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text154, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text155, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text156, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text157, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text158, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text159, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text160, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text161, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text162, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text163, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text164, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text165, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text166, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text167, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text168, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text169, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text170, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label171, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text188, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text189, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text190, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text335, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text336, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label339, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label340, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label341, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label342, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label343, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label344, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label345, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label346, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label347, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label349, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label350, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label351, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label352, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label353, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label354, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label355, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label356, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label357, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label358, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label359, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label360, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label361, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label362, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label363, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label364, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label367, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
