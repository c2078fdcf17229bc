Partial Public Class ProjectionReport
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProjectionReport))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        Me.txtProgramOctActual.Height = 0.1666667!
        Me.txtProgramOctActual.Left = 4.541667!
        Me.txtProgramOctActual.Name = "txtProgramOctActual"
        Me.txtProgramOctActual.OutputFormat = resources.GetString("txtProgramOctActual.OutputFormat")
        Me.txtProgramOctActual.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" &
    "e: nowrap; ddo-char-set: 1"
        Me.txtProgramOctActual.SummaryGroup = "ProgramIDHeader"
        Me.txtProgramOctActual.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtProgramOctActual.Tag = ""
        Me.txtProgramOctActual.Text = "=Sum([OctActual])"
        Me.txtProgramOctActual.Top = 0.2083333!
        Me.txtProgramOctActual.Width = 0.8402778!
        '
        'txtProgramOctProj
        '
        Me.txtProgramOctProj.CanGrow = False
        Me.txtProgramOctProj.DataField = "OctProj"
        Me.txtProgramOctProj.Height = 0.1666667!
        Me.txtProgramOctProj.Left = 4.541667!
        Me.txtProgramOctProj.Name = "txtProgramOctProj"
        Me.txtProgramOctProj.OutputFormat = resources.GetString("txtProgramOctProj.OutputFormat")
        Me.txtProgramOctProj.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" &
    "e: nowrap; ddo-char-set: 1"
        Me.txtProgramOctProj.SummaryGroup = "ProgramIDHeader"
        Me.txtProgramOctProj.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtProgramOctProj.Tag = ""
        Me.txtProgramOctProj.Text = "=Sum([OctProj])"
        Me.txtProgramOctProj.Top = 0.4166667!
        Me.txtProgramOctProj.Width = 0.8402778!
        '
        'txtProgramNovActual
        '
        Me.txtProgramNovActual.CanGrow = False
        Me.txtProgramNovActual.DataField = "NovActual"
        Me.txtProgramNovActual.Height = 0.1666667!
        Me.txtProgramNovActual.Left = 5.375!
        Me.txtProgramNovActual.Name = "txtProgramNovActual"
        Me.txtProgramNovActual.OutputFormat = resources.GetString("txtProgramNovActual.OutputFormat")
        Me.txtProgramNovActual.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" &
    "e: nowrap; ddo-char-set: 1"
        Me.txtProgramNovActual.SummaryGroup = "ProgramIDHeader"
        Me.txtProgramNovActual.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtProgramNovActual.Tag = ""
        Me.txtProgramNovActual.Text = "=Sum([NovActual])"
        Me.txtProgramNovActual.Top = 0.2083333!
        Me.txtProgramNovActual.Width = 0.8402778!
        '
        'txtProgramNovProj
        '
        Me.txtProgramNovProj.CanGrow = False
        Me.txtProgramNovProj.DataField = "NovProj"
        Me.txtProgramNovProj.Height = 0.1666667!
        Me.txtProgramNovProj.Left = 5.375!
        Me.txtProgramNovProj.Name = "txtProgramNovProj"
        Me.txtProgramNovProj.OutputFormat = resources.GetString("txtProgramNovProj.OutputFormat")
        Me.txtProgramNovProj.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" &
    "e: nowrap; ddo-char-set: 1"
        Me.txtProgramNovProj.SummaryGroup = "ProgramIDHeader"
        Me.txtProgramNovProj.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtProgramNovProj.Tag = ""
        Me.txtProgramNovProj.Text = "=Sum([NovProj])"
        Me.txtProgramNovProj.Top = 0.4166667!
        Me.txtProgramNovProj.Width = 0.8402778!
        '
        'txtProgramDecActual
        '
        Me.txtProgramDecActual.CanGrow = False
        Me.txtProgramDecActual.DataField = "DecActual"
        Me.txtProgramDecActual.Height = 0.1666667!
        Me.txtProgramDecActual.Left = 6.208333!
        Me.txtProgramDecActual.Name = "txtProgramDecActual"
        Me.txtProgramDecActual.OutputFormat = resources.GetString("txtProgramDecActual.OutputFormat")
        Me.txtProgramDecActual.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" &
    "e: nowrap; ddo-char-set: 1"
        Me.txtProgramDecActual.SummaryGroup = "ProgramIDHeader"
        Me.txtProgramDecActual.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtProgramDecActual.Tag = ""
        Me.txtProgramDecActual.Text = "=Sum([DecActual])"
        Me.txtProgramDecActual.Top = 0.2083333!
        Me.txtProgramDecActual.Width = 0.8402778!
        '
        'txtProgramDecProj
        '
        Me.txtProgramDecProj.CanGrow = False
        Me.txtProgramDecProj.DataField = "DecProj"
        Me.txtProgramDecProj.Height = 0.1666667!
        Me.txtProgramDecProj.Left = 6.208333!
        Me.txtProgramDecProj.Name = "txtProgramDecProj"
        Me.txtProgramDecProj.OutputFormat = resources.GetString("txtProgramDecProj.OutputFormat")
        Me.txtProgramDecProj.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" &
    "e: nowrap; ddo-char-set: 1"
        Me.txtProgramDecProj.SummaryGroup = "ProgramIDHeader"
        Me.txtProgramDecProj.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtProgramDecProj.Tag = ""
        Me.txtProgramDecProj.Text = "=Sum([DecProj])"
        Me.txtProgramDecProj.Top = 0.4166667!
        Me.txtProgramDecProj.Width = 0.8402778!
        '
        'txtProgramJanActual
        '
        Me.txtProgramJanActual.CanGrow = False
        Me.txtProgramJanActual.DataField = "JanActual"
        Me.txtProgramJanActual.Height = 0.1666667!
        Me.txtProgramJanActual.Left = 7.041667!
        Me.txtProgramJanActual.Name = "txtProgramJanActual"
        Me.txtProgramJanActual.OutputFormat = resources.GetString("txtProgramJanActual.OutputFormat")
        Me.txtProgramJanActual.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" &
    "e: nowrap; ddo-char-set: 1"
        Me.txtProgramJanActual.SummaryGroup = "ProgramIDHeader"
        Me.txtProgramJanActual.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtProgramJanActual.Tag = ""
        Me.txtProgramJanActual.Text = "=Sum([JanActual])"
        Me.txtProgramJanActual.Top = 0.2083333!
        Me.txtProgramJanActual.Width = 0.8402778!
        '
        'txtProgramJanProj
        '
        Me.txtProgramJanProj.CanGrow = False
        Me.txtProgramJanProj.DataField = "JanProj"
        Me.txtProgramJanProj.Height = 0.1666667!
        Me.txtProgramJanProj.Left = 7.041667!
        Me.txtProgramJanProj.Name = "txtProgramJanProj"
        Me.txtProgramJanProj.OutputFormat = resources.GetString("txtProgramJanProj.OutputFormat")
        Me.txtProgramJanProj.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" &
    "e: nowrap; ddo-char-set: 1"
        Me.txtProgramJanProj.SummaryGroup = "ProgramIDHeader"
        Me.txtProgramJanProj.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtProgramJanProj.Tag = ""
        Me.txtProgramJanProj.Text = "=Sum([JanProj])"
        Me.txtProgramJanProj.Top = 0.4166667!
        Me.txtProgramJanProj.Width = 0.8402778!
        '
        'txtProgramFebActual
        '
        Me.txtProgramFebActual.CanGrow = False
        Me.txtProgramFebActual.DataField = "FebActual"
        Me.txtProgramFebActual.Height = 0.1666667!
        Me.txtProgramFebActual.Left = 7.875!
        Me.txtProgramFebActual.Name = "txtProgramFebActual"
        Me.txtProgramFebActual.OutputFormat = resources.GetString("txtProgramFebActual.OutputFormat")
        Me.txtProgramFebActual.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" &
    "e: nowrap; ddo-char-set: 1"
        Me.txtProgramFebActual.SummaryGroup = "ProgramIDHeader"
        Me.txtProgramFebActual.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtProgramFebActual.Tag = ""
        Me.txtProgramFebActual.Text = "=Sum([FebActual])"
        Me.txtProgramFebActual.Top = 0.2083333!
        Me.txtProgramFebActual.Width = 0.8402778!
        '
        'txtProgramFebProj
        '
        Me.txtProgramFebProj.CanGrow = False
        Me.txtProgramFebProj.DataField = "FebProj"
        Me.txtProgramFebProj.Height = 0.1666667!
        Me.txtProgramFebProj.Left = 7.875!
        Me.txtProgramFebProj.Name = "txtProgramFebProj"
        Me.txtProgramFebProj.OutputFormat = resources.GetString("txtProgramFebProj.OutputFormat")
        Me.txtProgramFebProj.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" &
    "e: nowrap; ddo-char-set: 1"
        Me.txtProgramFebProj.SummaryGroup = "ProgramIDHeader"
        Me.txtProgramFebProj.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtProgramFebProj.Tag = ""
        Me.txtProgramFebProj.Text = "=Sum([FebProj])"
        Me.txtProgramFebProj.Top = 0.4166667!
        Me.txtProgramFebProj.Width = 0.8402778!
        '
        'txtProgramMarActual
        '
        Me.txtProgramMarActual.CanGrow = False
        Me.txtProgramMarActual.DataField = "MarActual"
        Me.txtProgramMarActual.Height = 0.1666667!
        Me.txtProgramMarActual.Left = 8.708333!
        Me.txtProgramMarActual.Name = "txtProgramMarActual"
        Me.txtProgramMarActual.OutputFormat = resources.GetString("txtProgramMarActual.OutputFormat")
        Me.txtProgramMarActual.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" &
    "e: nowrap; ddo-char-set: 1"
        Me.txtProgramMarActual.SummaryGroup = "ProgramIDHeader"
        Me.txtProgramMarActual.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtProgramMarActual.Tag = ""
        Me.txtProgramMarActual.Text = "=Sum([MarActual])"
        Me.txtProgramMarActual.Top = 0.2083333!
        Me.txtProgramMarActual.Width = 0.8402778!
        '
        'txtProgramMarProj
        '
        Me.txtProgramMarProj.CanGrow = False
        Me.txtProgramMarProj.DataField = "MarProj"
        Me.txtProgramMarProj.Height = 0.1666667!
        Me.txtProgramMarProj.Left = 8.708333!
        Me.txtProgramMarProj.Name = "txtProgramMarProj"
        Me.txtProgramMarProj.OutputFormat = resources.GetString("txtProgramMarProj.OutputFormat")
        Me.txtProgramMarProj.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" &
    "e: nowrap; ddo-char-set: 1"
        Me.txtProgramMarProj.SummaryGroup = "ProgramIDHeader"
        Me.txtProgramMarProj.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtProgramMarProj.Tag = ""
        Me.txtProgramMarProj.Text = "=Sum([MarProj])"
        Me.txtProgramMarProj.Top = 0.4166667!
        Me.txtProgramMarProj.Width = 0.8402778!
        '
        'txtProgramAprActual
        '
        Me.txtProgramAprActual.CanGrow = False
        Me.txtProgramAprActual.DataField = "AprActual"
        Me.txtProgramAprActual.Height = 0.1666667!
        Me.txtProgramAprActual.Left = 9.541667!
        Me.txtProgramAprActual.Name = "txtProgramAprActual"
        Me.txtProgramAprActual.OutputFormat = resources.GetString("txtProgramAprActual.OutputFormat")
        Me.txtProgramAprActual.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" &
    "e: nowrap; ddo-char-set: 1"
        Me.txtProgramAprActual.SummaryGroup = "ProgramIDHeader"
        Me.txtProgramAprActual.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtProgramAprActual.Tag = ""
        Me.txtProgramAprActual.Text = "=Sum([AprActual])"
        Me.txtProgramAprActual.Top = 0.2083333!
        Me.txtProgramAprActual.Width = 0.8402778!
        '
        'txtProgramAprProj
        '
        Me.txtProgramAprProj.CanGrow = False
        Me.txtProgramAprProj.DataField = "AprProj"
        Me.txtProgramAprProj.Height = 0.1666667!
        Me.txtProgramAprProj.Left = 9.541667!
        Me.txtProgramAprProj.Name = "txtProgramAprProj"
        Me.txtProgramAprProj.OutputFormat = resources.GetString("txtProgramAprProj.OutputFormat")
        Me.txtProgramAprProj.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" &
    "e: nowrap; ddo-char-set: 1"
        Me.txtProgramAprProj.SummaryGroup = "ProgramIDHeader"
        Me.txtProgramAprProj.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtProgramAprProj.Tag = ""
        Me.txtProgramAprProj.Text = "=Sum([AprProj])"
        Me.txtProgramAprProj.Top = 0.4166667!
        Me.txtProgramAprProj.Width = 0.8402778!
        '
        'txtProgramMayActual
        '
        Me.txtProgramMayActual.CanGrow = False
        Me.txtProgramMayActual.DataField = "MayActual"
        Me.txtProgramMayActual.Height = 0.1666667!
        Me.txtProgramMayActual.Left = 10.375!
        Me.txtProgramMayActual.Name = "txtProgramMayActual"
        Me.txtProgramMayActual.OutputFormat = resources.GetString("txtProgramMayActual.OutputFormat")
        Me.txtProgramMayActual.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" &
    "e: nowrap; ddo-char-set: 1"
        Me.txtProgramMayActual.SummaryGroup = "ProgramIDHeader"
        Me.txtProgramMayActual.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtProgramMayActual.Tag = ""
        Me.txtProgramMayActual.Text = "=Sum([MayActual])"
        Me.txtProgramMayActual.Top = 0.2083333!
        Me.txtProgramMayActual.Width = 0.8402778!
        '
        'txtProgramMayProj
        '
        Me.txtProgramMayProj.CanGrow = False
        Me.txtProgramMayProj.DataField = "MayProj"
        Me.txtProgramMayProj.Height = 0.1666667!
        Me.txtProgramMayProj.Left = 10.375!
        Me.txtProgramMayProj.Name = "txtProgramMayProj"
        Me.txtProgramMayProj.OutputFormat = resources.GetString("txtProgramMayProj.OutputFormat")
        Me.txtProgramMayProj.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" &
    "e: nowrap; ddo-char-set: 1"
        Me.txtProgramMayProj.SummaryGroup = "ProgramIDHeader"
        Me.txtProgramMayProj.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtProgramMayProj.Tag = ""
        Me.txtProgramMayProj.Text = "=Sum([MayProj])"
        Me.txtProgramMayProj.Top = 0.4166667!
        Me.txtProgramMayProj.Width = 0.8402778!
        '
        'txtProgramJunActual
        '
        Me.txtProgramJunActual.CanGrow = False
        Me.txtProgramJunActual.DataField = "JunActual"
        Me.txtProgramJunActual.Height = 0.1666667!
        Me.txtProgramJunActual.Left = 11.20833!
        Me.txtProgramJunActual.Name = "txtProgramJunActual"
        Me.txtProgramJunActual.OutputFormat = resources.GetString("txtProgramJunActual.OutputFormat")
        Me.txtProgramJunActual.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" &
    "e: nowrap; ddo-char-set: 1"
        Me.txtProgramJunActual.SummaryGroup = "ProgramIDHeader"
        Me.txtProgramJunActual.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtProgramJunActual.Tag = ""
        Me.txtProgramJunActual.Text = "=Sum([JunActual])"
        Me.txtProgramJunActual.Top = 0.2083333!
        Me.txtProgramJunActual.Width = 0.8402778!
        '
        'txtProgramJunProj
        '
        Me.txtProgramJunProj.CanGrow = False
        Me.txtProgramJunProj.DataField = "JunProj"
        Me.txtProgramJunProj.Height = 0.1666667!
        Me.txtProgramJunProj.Left = 11.20833!
        Me.txtProgramJunProj.Name = "txtProgramJunProj"
        Me.txtProgramJunProj.OutputFormat = resources.GetString("txtProgramJunProj.OutputFormat")
        Me.txtProgramJunProj.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" &
    "e: nowrap; ddo-char-set: 1"
        Me.txtProgramJunProj.SummaryGroup = "ProgramIDHeader"
        Me.txtProgramJunProj.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtProgramJunProj.Tag = ""
        Me.txtProgramJunProj.Text = "=Sum([JunProj])"
        Me.txtProgramJunProj.Top = 0.4166667!
        Me.txtProgramJunProj.Width = 0.8402778!
        '
        'txtProgramTotalActual
        '
        Me.txtProgramTotalActual.CanGrow = False
        Me.txtProgramTotalActual.DataField = "TotalActual"
        Me.txtProgramTotalActual.Height = 0.1666667!
        Me.txtProgramTotalActual.Left = 12.29167!
        Me.txtProgramTotalActual.Name = "txtProgramTotalActual"
        Me.txtProgramTotalActual.OutputFormat = resources.GetString("txtProgramTotalActual.OutputFormat")
        Me.txtProgramTotalActual.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" &
    "e: nowrap; ddo-char-set: 1"
        Me.txtProgramTotalActual.SummaryGroup = "ProgramIDHeader"
        Me.txtProgramTotalActual.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtProgramTotalActual.Tag = ""
        Me.txtProgramTotalActual.Text = "=Sum([TotalActual])"
        Me.txtProgramTotalActual.Top = 0.2083333!
        Me.txtProgramTotalActual.Width = 1.038194!
        '
        'txtProgramTotalProj
        '
        Me.txtProgramTotalProj.CanGrow = False
        Me.txtProgramTotalProj.DataField = "TotalProj"
        Me.txtProgramTotalProj.Height = 0.1666667!
        Me.txtProgramTotalProj.Left = 12.29167!
        Me.txtProgramTotalProj.Name = "txtProgramTotalProj"
        Me.txtProgramTotalProj.OutputFormat = resources.GetString("txtProgramTotalProj.OutputFormat")
        Me.txtProgramTotalProj.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" &
    "e: nowrap; ddo-char-set: 1"
        Me.txtProgramTotalProj.SummaryGroup = "ProgramIDHeader"
        Me.txtProgramTotalProj.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtProgramTotalProj.Tag = ""
        Me.txtProgramTotalProj.Text = "=Sum([TotalProj])"
        Me.txtProgramTotalProj.Top = 0.4166667!
        Me.txtProgramTotalProj.Width = 1.038194!
        '
        'lblProgramActual
        '
        Me.lblProgramActual.Height = 0.1666667!
        Me.lblProgramActual.HyperLink = Nothing
        Me.lblProgramActual.Left = 1.25!
        Me.lblProgramActual.Name = "lblProgramActual"
        Me.lblProgramActual.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.lblProgramActual.Tag = ""
        Me.lblProgramActual.Text = "Actual"
        Me.lblProgramActual.Top = 0.2083333!
        Me.lblProgramActual.Width = 0.7916667!
        '
        'lblProgramProj
        '
        Me.lblProgramProj.Height = 0.1666667!
        Me.lblProgramProj.HyperLink = Nothing
        Me.lblProgramProj.Left = 1.25!
        Me.lblProgramProj.Name = "lblProgramProj"
        Me.lblProgramProj.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.lblProgramProj.Tag = ""
        Me.lblProgramProj.Text = "Projected"
        Me.lblProgramProj.Top = 0.4166667!
        Me.lblProgramProj.Width = 0.7916667!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0!
        Me.Line1.Width = 13.375!
        Me.Line1.X1 = 0!
        Me.Line1.X2 = 13.375!
        Me.Line1.Y1 = 0!
        Me.Line1.Y2 = 0!
        '
        'FamilyNameHeader
        '
        Me.FamilyNameHeader.DataField = "FamilyName"
        Me.FamilyNameHeader.Height = 0!
        Me.FamilyNameHeader.Name = "FamilyNameHeader"
        '
        'FamilyNameFooter
        '
        Me.FamilyNameFooter.Height = 0!
        Me.FamilyNameFooter.Name = "FamilyNameFooter"
        '
        'FamilyIDHeader
        '
        Me.FamilyIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtFamilyName, Me.txtFamilyID})
        Me.FamilyIDHeader.DataField = "FamilyID"
        Me.FamilyIDHeader.Name = "FamilyIDHeader"
        '
        'txtFamilyName
        '
        Me.txtFamilyName.DataField = "FamilyName"
        Me.txtFamilyName.Height = 0.1666667!
        Me.txtFamilyName.Left = 0.6670001!
        Me.txtFamilyName.Name = "txtFamilyName"
        Me.txtFamilyName.Style = "color: Black; font-family: Times New Roman; font-style: italic; font-weight: bold" &
    "; text-align: left"
        Me.txtFamilyName.Tag = ""
        Me.txtFamilyName.Text = "FamilyName"
        Me.txtFamilyName.Top = 0.0417!
        Me.txtFamilyName.Width = 6.333333!
        '
        'txtFamilyID
        '
        Me.txtFamilyID.DataField = "FamilyID"
        Me.txtFamilyID.Height = 0.1666667!
        Me.txtFamilyID.Left = 0.04200006!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.txtFamilyID.Tag = ""
        Me.txtFamilyID.Text = "FamilyID"
        Me.txtFamilyID.Top = 0.0417!
        Me.txtFamilyID.Width = 0.5416667!
        '
        'FamilyIDFooter
        '
        Me.FamilyIDFooter.Height = 0!
        Me.FamilyIDFooter.Name = "FamilyIDFooter"
        '
        'ChildNameHeader
        '
        Me.ChildNameHeader.DataField = "ChildName"
        Me.ChildNameHeader.Height = 0!
        Me.ChildNameHeader.Name = "ChildNameHeader"
        '
        'ChildNameFooter
        '
        Me.ChildNameFooter.Height = 0!
        Me.ChildNameFooter.Name = "ChildNameFooter"
        '
        'ChildIDHeader
        '
        Me.ChildIDHeader.DataField = "ChildID"
        Me.ChildIDHeader.Height = 0!
        Me.ChildIDHeader.Name = "ChildIDHeader"
        '
        'ChildIDFooter
        '
        Me.ChildIDFooter.Height = 0!
        Me.ChildIDFooter.Name = "ChildIDFooter"
        '
        'PendingHeader
        '
        Me.PendingHeader.Height = 0!
        Me.PendingHeader.Name = "PendingHeader"
        '
        'PendingFooter
        '
        Me.PendingFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label295, Me.txtJulPending, Me.txtAugPending, Me.txtSepPending, Me.txtOctPending, Me.txtNovPending, Me.txtDecPending, Me.txtJanPending, Me.txtFebPending, Me.txtMarPending, Me.txtAprPending, Me.txtMayPending, Me.txtJunPending, Me.txtTotalPending, Me.txtRevisedAnnualProjection, Me.Label378})
        Me.PendingFooter.Height = 0.375!
        Me.PendingFooter.Name = "PendingFooter"
        '
        'Label295
        '
        Me.Label295.Height = 0.1666667!
        Me.Label295.HyperLink = Nothing
        Me.Label295.Left = 1.25!
        Me.Label295.Name = "Label295"
        Me.Label295.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label295.Tag = ""
        Me.Label295.Text = "Pending"
        Me.Label295.Top = 0!
        Me.Label295.Width = 0.8333333!
        '
        'txtJulPending
        '
        Me.txtJulPending.CanGrow = False
        Me.txtJulPending.DataField = "JulPending"
        Me.txtJulPending.Height = 0.1666667!
        Me.txtJulPending.Left = 2.291667!
        Me.txtJulPending.Name = "txtJulPending"
        Me.txtJulPending.OutputFormat = resources.GetString("txtJulPending.OutputFormat")
        Me.txtJulPending.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-weight: normal; te" &
    "xt-align: right; white-space: nowrap; ddo-char-set: 1"
        Me.txtJulPending.Tag = ""
        Me.txtJulPending.Text = "JulPending"
        Me.txtJulPending.Top = 0!
        Me.txtJulPending.Width = 0.6215278!
        '
        'txtAugPending
        '
        Me.txtAugPending.CanGrow = False
        Me.txtAugPending.DataField = "AugPending"
        Me.txtAugPending.Height = 0.1666667!
        Me.txtAugPending.Left = 3.125!
        Me.txtAugPending.Name = "txtAugPending"
        Me.txtAugPending.OutputFormat = resources.GetString("txtAugPending.OutputFormat")
        Me.txtAugPending.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-weight: normal; te" &
    "xt-align: right; white-space: nowrap; ddo-char-set: 1"
        Me.txtAugPending.Tag = ""
        Me.txtAugPending.Text = "AugPending"
        Me.txtAugPending.Top = 0!
        Me.txtAugPending.Width = 0.5729167!
        '
        'txtSepPending
        '
        Me.txtSepPending.CanGrow = False
        Me.txtSepPending.DataField = "SepPending"
        Me.txtSepPending.Height = 0.1666667!
        Me.txtSepPending.Left = 3.916667!
        Me.txtSepPending.Name = "txtSepPending"
        Me.txtSepPending.OutputFormat = resources.GetString("txtSepPending.OutputFormat")
        Me.txtSepPending.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-weight: normal; te" &
    "xt-align: right; white-space: nowrap; ddo-char-set: 1"
        Me.txtSepPending.Tag = ""
        Me.txtSepPending.Text = "SepPending"
        Me.txtSepPending.Top = 0!
        Me.txtSepPending.Width = 0.6215278!
        '
        'txtOctPending
        '
        Me.txtOctPending.CanGrow = False
        Me.txtOctPending.DataField = "OctPending"
        Me.txtOctPending.Height = 0.1666667!
        Me.txtOctPending.Left = 4.75!
        Me.txtOctPending.Name = "txtOctPending"
        Me.txtOctPending.OutputFormat = resources.GetString("txtOctPending.OutputFormat")
        Me.txtOctPending.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-weight: normal; te" &
    "xt-align: right; white-space: nowrap; ddo-char-set: 1"
        Me.txtOctPending.Tag = ""
        Me.txtOctPending.Text = "OctPending"
        Me.txtOctPending.Top = 0!
        Me.txtOctPending.Width = 0.6215278!
        '
        'txtNovPending
        '
        Me.txtNovPending.CanGrow = False
        Me.txtNovPending.DataField = "NovPending"
        Me.txtNovPending.Height = 0.1666667!
        Me.txtNovPending.Left = 5.583333!
        Me.txtNovPending.Name = "txtNovPending"
        Me.txtNovPending.OutputFormat = resources.GetString("txtNovPending.OutputFormat")
        Me.txtNovPending.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-weight: normal; te" &
    "xt-align: right; white-space: nowrap; ddo-char-set: 1"
        Me.txtNovPending.Tag = ""
        Me.txtNovPending.Text = "NovPending"
        Me.txtNovPending.Top = 0!
        Me.txtNovPending.Width = 0.6215278!
        '
        'txtDecPending
        '
        Me.txtDecPending.CanGrow = False
        Me.txtDecPending.DataField = "DecPending"
        Me.txtDecPending.Height = 0.1666667!
        Me.txtDecPending.Left = 6.416667!
        Me.txtDecPending.Name = "txtDecPending"
        Me.txtDecPending.OutputFormat = resources.GetString("txtDecPending.OutputFormat")
        Me.txtDecPending.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-weight: normal; te" &
    "xt-align: right; white-space: nowrap; ddo-char-set: 1"
        Me.txtDecPending.Tag = ""
        Me.txtDecPending.Text = "DecPending"
        Me.txtDecPending.Top = 0!
        Me.txtDecPending.Width = 0.6215278!
        '
        'txtJanPending
        '
        Me.txtJanPending.CanGrow = False
        Me.txtJanPending.DataField = "JanPending"
        Me.txtJanPending.Height = 0.1666667!
        Me.txtJanPending.Left = 7.25!
        Me.txtJanPending.Name = "txtJanPending"
        Me.txtJanPending.OutputFormat = resources.GetString("txtJanPending.OutputFormat")
        Me.txtJanPending.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-weight: normal; te" &
    "xt-align: right; white-space: nowrap; ddo-char-set: 1"
        Me.txtJanPending.Tag = ""
        Me.txtJanPending.Text = "JanPending"
        Me.txtJanPending.Top = 0!
        Me.txtJanPending.Width = 0.6215278!
        '
        'txtFebPending
        '
        Me.txtFebPending.CanGrow = False
        Me.txtFebPending.DataField = "FebPending"
        Me.txtFebPending.Height = 0.1666667!
        Me.txtFebPending.Left = 8.083333!
        Me.txtFebPending.Name = "txtFebPending"
        Me.txtFebPending.OutputFormat = resources.GetString("txtFebPending.OutputFormat")
        Me.txtFebPending.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-weight: normal; te" &
    "xt-align: right; white-space: nowrap; ddo-char-set: 1"
        Me.txtFebPending.Tag = ""
        Me.txtFebPending.Text = "FebPending"
        Me.txtFebPending.Top = 0!
        Me.txtFebPending.Width = 0.6215278!
        '
        'txtMarPending
        '
        Me.txtMarPending.CanGrow = False
        Me.txtMarPending.DataField = "MarPending"
        Me.txtMarPending.Height = 0.1666667!
        Me.txtMarPending.Left = 8.916667!
        Me.txtMarPending.Name = "txtMarPending"
        Me.txtMarPending.OutputFormat = resources.GetString("txtMarPending.OutputFormat")
        Me.txtMarPending.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-weight: normal; te" &
    "xt-align: right; white-space: nowrap; ddo-char-set: 1"
        Me.txtMarPending.Tag = ""
        Me.txtMarPending.Text = "MarPending"
        Me.txtMarPending.Top = 0!
        Me.txtMarPending.Width = 0.6215278!
        '
        'txtAprPending
        '
        Me.txtAprPending.CanGrow = False
        Me.txtAprPending.DataField = "AprPending"
        Me.txtAprPending.Height = 0.1666667!
        Me.txtAprPending.Left = 9.75!
        Me.txtAprPending.Name = "txtAprPending"
        Me.txtAprPending.OutputFormat = resources.GetString("txtAprPending.OutputFormat")
        Me.txtAprPending.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-weight: normal; te" &
    "xt-align: right; white-space: nowrap; ddo-char-set: 1"
        Me.txtAprPending.Tag = ""
        Me.txtAprPending.Text = "AprPending"
        Me.txtAprPending.Top = 0!
        Me.txtAprPending.Width = 0.6215278!
        '
        'txtMayPending
        '
        Me.txtMayPending.CanGrow = False
        Me.txtMayPending.DataField = "MayPending"
        Me.txtMayPending.Height = 0.1666667!
        Me.txtMayPending.Left = 10.58333!
        Me.txtMayPending.Name = "txtMayPending"
        Me.txtMayPending.OutputFormat = resources.GetString("txtMayPending.OutputFormat")
        Me.txtMayPending.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-weight: normal; te" &
    "xt-align: right; white-space: nowrap; ddo-char-set: 1"
        Me.txtMayPending.Tag = ""
        Me.txtMayPending.Text = "MayPending"
        Me.txtMayPending.Top = 0!
        Me.txtMayPending.Width = 0.6215278!
        '
        'txtJunPending
        '
        Me.txtJunPending.CanGrow = False
        Me.txtJunPending.DataField = "JunPending"
        Me.txtJunPending.Height = 0.1666667!
        Me.txtJunPending.Left = 11.41667!
        Me.txtJunPending.Name = "txtJunPending"
        Me.txtJunPending.OutputFormat = resources.GetString("txtJunPending.OutputFormat")
        Me.txtJunPending.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-weight: normal; te" &
    "xt-align: right; white-space: nowrap; ddo-char-set: 1"
        Me.txtJunPending.Tag = ""
        Me.txtJunPending.Text = "JunPending"
        Me.txtJunPending.Top = 0!
        Me.txtJunPending.Width = 0.6215278!
        '
        'txtTotalPending
        '
        Me.txtTotalPending.CanGrow = False
        Me.txtTotalPending.DataField = "=JulPending+AugPending+SepPending+OctPending+NovPending+DecPending+JanPending+Fe" &
    "bPending+MarPending+AprPending+MayPending+JunPending"
        Me.txtTotalPending.Height = 0.1666667!
        Me.txtTotalPending.Left = 12.25!
        Me.txtTotalPending.Name = "txtTotalPending"
        Me.txtTotalPending.OutputFormat = resources.GetString("txtTotalPending.OutputFormat")
        Me.txtTotalPending.Style = "color: Black; font-family: Arial; font-size: 8pt; font-weight: normal; text-alig" &
    "n: right; white-space: nowrap; ddo-char-set: 1"
        Me.txtTotalPending.Tag = ""
        Me.txtTotalPending.Text = resources.GetString("txtTotalPending.Text")
        Me.txtTotalPending.Top = 0!
        Me.txtTotalPending.Width = 1.083333!
        '
        'txtRevisedAnnualProjection
        '
        Me.txtRevisedAnnualProjection.CanGrow = False
        Me.txtRevisedAnnualProjection.DataField = "RevisedAnnualProjection"
        Me.txtRevisedAnnualProjection.Height = 0.1666667!
        Me.txtRevisedAnnualProjection.Left = 0.04166668!
        Me.txtRevisedAnnualProjection.Name = "txtRevisedAnnualProjection"
        Me.txtRevisedAnnualProjection.OutputFormat = resources.GetString("txtRevisedAnnualProjection.OutputFormat")
        Me.txtRevisedAnnualProjection.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" &
    "e: nowrap; ddo-char-set: 1"
        Me.txtRevisedAnnualProjection.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtRevisedAnnualProjection.Tag = ""
        Me.txtRevisedAnnualProjection.Text = "RevisedAnnualProjection"
        Me.txtRevisedAnnualProjection.Top = 0.1666667!
        Me.txtRevisedAnnualProjection.Width = 1.000333!
        '
        'Label378
        '
        Me.Label378.Height = 0.1666667!
        Me.Label378.HyperLink = Nothing
        Me.Label378.Left = 0.042!
        Me.Label378.Name = "Label378"
        Me.Label378.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: right"
        Me.Label378.Tag = ""
        Me.Label378.Text = "Rev. Annual Proj."
        Me.Label378.Top = 0!
        Me.Label378.Width = 1.0!
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 6.330059!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; f" &
    "ont-weight: normal; text-align: left"
        Me.Label119.Tag = ""
        Me.Label119.Text = "CARE"
        Me.Label119.Top = 0.04166666!
        Me.Label119.Width = 0.7565833!
        '
        'ProjectionReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReport" &
    "s2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptProjection]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.3!
        Me.PageSettings.Margins.Left = 0.325!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 14.0!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Legal
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 13.4167!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.ProgramNameHeader)
        Me.Sections.Add(Me.PendingProgramTotalHeader)
        Me.Sections.Add(Me.ProgramIDHeader)
        Me.Sections.Add(Me.FamilyNameHeader)
        Me.Sections.Add(Me.FamilyIDHeader)
        Me.Sections.Add(Me.ChildNameHeader)
        Me.Sections.Add(Me.ChildIDHeader)
        Me.Sections.Add(Me.PendingHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PendingFooter)
        Me.Sections.Add(Me.ChildIDFooter)
        Me.Sections.Add(Me.ChildNameFooter)
        Me.Sections.Add(Me.FamilyIDFooter)
        Me.Sections.Add(Me.FamilyNameFooter)
        Me.Sections.Add(Me.ProgramIDFooter)
        Me.Sections.Add(Me.PendingProgramTotalFooter)
        Me.Sections.Add(Me.ProgramNameFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: nor" &
            "mal; text-decoration: none; font-weight: normal; font-size: 10pt; color: Black;" &
            " ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-s" &
            "ize: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJul, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAug, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSep, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNov, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFeb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblApr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblJun, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblProgramID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text293, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJulActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAugActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSepActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOctActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNovActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDecActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJanActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFebActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMarActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAprActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMayActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJunActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalActual, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJulActualErr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAugActualErr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSepActualErr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOctActualErr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNovActualErr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDecActualErr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJanActualErr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFebActualErr, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
