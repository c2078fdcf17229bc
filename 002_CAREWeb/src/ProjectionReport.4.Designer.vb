Partial Public Class ProjectionReport
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProjectionReport))
        Me.txtOverallSepProj.CanGrow = False
        Me.txtOverallSepProj.DataField = "SepProj"
        Me.txtOverallSepProj.Height = 0.1666667!
        Me.txtOverallSepProj.Left = 3.708333!
        Me.txtOverallSepProj.Name = "txtOverallSepProj"
        Me.txtOverallSepProj.OutputFormat = resources.GetString("txtOverallSepProj.OutputFormat")
        Me.txtOverallSepProj.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtOverallSepProj.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtOverallSepProj.Tag = ""
        Me.txtOverallSepProj.Text = "=Sum([SepProj])"
        Me.txtOverallSepProj.Top = 0.4166667!
        Me.txtOverallSepProj.Width = 0.8402778!
        '
        'txtOverallOctActual
        '
        Me.txtOverallOctActual.CanGrow = False
        Me.txtOverallOctActual.DataField = "OctActual"
        Me.txtOverallOctActual.Height = 0.1666667!
        Me.txtOverallOctActual.Left = 4.541667!
        Me.txtOverallOctActual.Name = "txtOverallOctActual"
        Me.txtOverallOctActual.OutputFormat = resources.GetString("txtOverallOctActual.OutputFormat")
        Me.txtOverallOctActual.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtOverallOctActual.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtOverallOctActual.Tag = ""
        Me.txtOverallOctActual.Text = "=Sum([OctActual])"
        Me.txtOverallOctActual.Top = 0.2083333!
        Me.txtOverallOctActual.Width = 0.8402778!
        '
        'txtOverallOctProj
        '
        Me.txtOverallOctProj.CanGrow = False
        Me.txtOverallOctProj.DataField = "OctProj"
        Me.txtOverallOctProj.Height = 0.1666667!
        Me.txtOverallOctProj.Left = 4.541667!
        Me.txtOverallOctProj.Name = "txtOverallOctProj"
        Me.txtOverallOctProj.OutputFormat = resources.GetString("txtOverallOctProj.OutputFormat")
        Me.txtOverallOctProj.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtOverallOctProj.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtOverallOctProj.Tag = ""
        Me.txtOverallOctProj.Text = "=Sum([OctProj])"
        Me.txtOverallOctProj.Top = 0.4166667!
        Me.txtOverallOctProj.Width = 0.8402778!
        '
        'txtOverallNovActual
        '
        Me.txtOverallNovActual.CanGrow = False
        Me.txtOverallNovActual.DataField = "NovActual"
        Me.txtOverallNovActual.Height = 0.1666667!
        Me.txtOverallNovActual.Left = 5.375!
        Me.txtOverallNovActual.Name = "txtOverallNovActual"
        Me.txtOverallNovActual.OutputFormat = resources.GetString("txtOverallNovActual.OutputFormat")
        Me.txtOverallNovActual.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtOverallNovActual.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtOverallNovActual.Tag = ""
        Me.txtOverallNovActual.Text = "=Sum([NovActual])"
        Me.txtOverallNovActual.Top = 0.2083333!
        Me.txtOverallNovActual.Width = 0.8402778!
        '
        'txtOverallNovProj
        '
        Me.txtOverallNovProj.CanGrow = False
        Me.txtOverallNovProj.DataField = "NovProj"
        Me.txtOverallNovProj.Height = 0.1666667!
        Me.txtOverallNovProj.Left = 5.375!
        Me.txtOverallNovProj.Name = "txtOverallNovProj"
        Me.txtOverallNovProj.OutputFormat = resources.GetString("txtOverallNovProj.OutputFormat")
        Me.txtOverallNovProj.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtOverallNovProj.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtOverallNovProj.Tag = ""
        Me.txtOverallNovProj.Text = "=Sum([NovProj])"
        Me.txtOverallNovProj.Top = 0.4166667!
        Me.txtOverallNovProj.Width = 0.8402778!
        '
        'txtOverallDecActual
        '
        Me.txtOverallDecActual.CanGrow = False
        Me.txtOverallDecActual.DataField = "DecActual"
        Me.txtOverallDecActual.Height = 0.1666667!
        Me.txtOverallDecActual.Left = 6.208333!
        Me.txtOverallDecActual.Name = "txtOverallDecActual"
        Me.txtOverallDecActual.OutputFormat = resources.GetString("txtOverallDecActual.OutputFormat")
        Me.txtOverallDecActual.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtOverallDecActual.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtOverallDecActual.Tag = ""
        Me.txtOverallDecActual.Text = "=Sum([DecActual])"
        Me.txtOverallDecActual.Top = 0.2083333!
        Me.txtOverallDecActual.Width = 0.8402778!
        '
        'txtOverallDecProj
        '
        Me.txtOverallDecProj.CanGrow = False
        Me.txtOverallDecProj.DataField = "DecProj"
        Me.txtOverallDecProj.Height = 0.1666667!
        Me.txtOverallDecProj.Left = 6.208333!
        Me.txtOverallDecProj.Name = "txtOverallDecProj"
        Me.txtOverallDecProj.OutputFormat = resources.GetString("txtOverallDecProj.OutputFormat")
        Me.txtOverallDecProj.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtOverallDecProj.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtOverallDecProj.Tag = ""
        Me.txtOverallDecProj.Text = "=Sum([DecProj])"
        Me.txtOverallDecProj.Top = 0.4166667!
        Me.txtOverallDecProj.Width = 0.8402778!
        '
        'txtOverallJanActual
        '
        Me.txtOverallJanActual.CanGrow = False
        Me.txtOverallJanActual.DataField = "JanActual"
        Me.txtOverallJanActual.Height = 0.1666667!
        Me.txtOverallJanActual.Left = 7.041667!
        Me.txtOverallJanActual.Name = "txtOverallJanActual"
        Me.txtOverallJanActual.OutputFormat = resources.GetString("txtOverallJanActual.OutputFormat")
        Me.txtOverallJanActual.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtOverallJanActual.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtOverallJanActual.Tag = ""
        Me.txtOverallJanActual.Text = "=Sum([JanActual])"
        Me.txtOverallJanActual.Top = 0.2083333!
        Me.txtOverallJanActual.Width = 0.8402778!
        '
        'txtOverallJanProj
        '
        Me.txtOverallJanProj.CanGrow = False
        Me.txtOverallJanProj.DataField = "JanProj"
        Me.txtOverallJanProj.Height = 0.1666667!
        Me.txtOverallJanProj.Left = 7.041667!
        Me.txtOverallJanProj.Name = "txtOverallJanProj"
        Me.txtOverallJanProj.OutputFormat = resources.GetString("txtOverallJanProj.OutputFormat")
        Me.txtOverallJanProj.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtOverallJanProj.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtOverallJanProj.Tag = ""
        Me.txtOverallJanProj.Text = "=Sum([JanProj])"
        Me.txtOverallJanProj.Top = 0.4166667!
        Me.txtOverallJanProj.Width = 0.8402778!
        '
        'txtOverallFebActual
        '
        Me.txtOverallFebActual.CanGrow = False
        Me.txtOverallFebActual.DataField = "FebActual"
        Me.txtOverallFebActual.Height = 0.1666667!
        Me.txtOverallFebActual.Left = 7.875!
        Me.txtOverallFebActual.Name = "txtOverallFebActual"
        Me.txtOverallFebActual.OutputFormat = resources.GetString("txtOverallFebActual.OutputFormat")
        Me.txtOverallFebActual.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtOverallFebActual.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtOverallFebActual.Tag = ""
        Me.txtOverallFebActual.Text = "=Sum([FebActual])"
        Me.txtOverallFebActual.Top = 0.2083333!
        Me.txtOverallFebActual.Width = 0.8402778!
        '
        'txtOverallFebProj
        '
        Me.txtOverallFebProj.CanGrow = False
        Me.txtOverallFebProj.DataField = "FebProj"
        Me.txtOverallFebProj.Height = 0.1666667!
        Me.txtOverallFebProj.Left = 7.875!
        Me.txtOverallFebProj.Name = "txtOverallFebProj"
        Me.txtOverallFebProj.OutputFormat = resources.GetString("txtOverallFebProj.OutputFormat")
        Me.txtOverallFebProj.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtOverallFebProj.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtOverallFebProj.Tag = ""
        Me.txtOverallFebProj.Text = "=Sum([FebProj])"
        Me.txtOverallFebProj.Top = 0.4166667!
        Me.txtOverallFebProj.Width = 0.8402778!
        '
        'txtOverallMarActual
        '
        Me.txtOverallMarActual.CanGrow = False
        Me.txtOverallMarActual.DataField = "MarActual"
        Me.txtOverallMarActual.Height = 0.1666667!
        Me.txtOverallMarActual.Left = 8.708333!
        Me.txtOverallMarActual.Name = "txtOverallMarActual"
        Me.txtOverallMarActual.OutputFormat = resources.GetString("txtOverallMarActual.OutputFormat")
        Me.txtOverallMarActual.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtOverallMarActual.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtOverallMarActual.Tag = ""
        Me.txtOverallMarActual.Text = "=Sum([MarActual])"
        Me.txtOverallMarActual.Top = 0.2083333!
        Me.txtOverallMarActual.Width = 0.8402778!
        '
        'txtOverallMarProj
        '
        Me.txtOverallMarProj.CanGrow = False
        Me.txtOverallMarProj.DataField = "MarProj"
        Me.txtOverallMarProj.Height = 0.1666667!
        Me.txtOverallMarProj.Left = 8.708333!
        Me.txtOverallMarProj.Name = "txtOverallMarProj"
        Me.txtOverallMarProj.OutputFormat = resources.GetString("txtOverallMarProj.OutputFormat")
        Me.txtOverallMarProj.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtOverallMarProj.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtOverallMarProj.Tag = ""
        Me.txtOverallMarProj.Text = "=Sum([MarProj])"
        Me.txtOverallMarProj.Top = 0.4166667!
        Me.txtOverallMarProj.Width = 0.8402778!
        '
        'txtOverallAprActual
        '
        Me.txtOverallAprActual.CanGrow = False
        Me.txtOverallAprActual.DataField = "AprActual"
        Me.txtOverallAprActual.Height = 0.1666667!
        Me.txtOverallAprActual.Left = 9.541667!
        Me.txtOverallAprActual.Name = "txtOverallAprActual"
        Me.txtOverallAprActual.OutputFormat = resources.GetString("txtOverallAprActual.OutputFormat")
        Me.txtOverallAprActual.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtOverallAprActual.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtOverallAprActual.Tag = ""
        Me.txtOverallAprActual.Text = "=Sum([AprActual])"
        Me.txtOverallAprActual.Top = 0.2083333!
        Me.txtOverallAprActual.Width = 0.8402778!
        '
        'txtOverallAprProj
        '
        Me.txtOverallAprProj.CanGrow = False
        Me.txtOverallAprProj.DataField = "AprProj"
        Me.txtOverallAprProj.Height = 0.1666667!
        Me.txtOverallAprProj.Left = 9.541667!
        Me.txtOverallAprProj.Name = "txtOverallAprProj"
        Me.txtOverallAprProj.OutputFormat = resources.GetString("txtOverallAprProj.OutputFormat")
        Me.txtOverallAprProj.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtOverallAprProj.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtOverallAprProj.Tag = ""
        Me.txtOverallAprProj.Text = "=Sum([AprProj])"
        Me.txtOverallAprProj.Top = 0.4166667!
        Me.txtOverallAprProj.Width = 0.8402778!
        '
        'txtOverallMayActual
        '
        Me.txtOverallMayActual.CanGrow = False
        Me.txtOverallMayActual.DataField = "MayActual"
        Me.txtOverallMayActual.Height = 0.1666667!
        Me.txtOverallMayActual.Left = 10.375!
        Me.txtOverallMayActual.Name = "txtOverallMayActual"
        Me.txtOverallMayActual.OutputFormat = resources.GetString("txtOverallMayActual.OutputFormat")
        Me.txtOverallMayActual.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtOverallMayActual.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtOverallMayActual.Tag = ""
        Me.txtOverallMayActual.Text = "=Sum([MayActual])"
        Me.txtOverallMayActual.Top = 0.2083333!
        Me.txtOverallMayActual.Width = 0.8402778!
        '
        'txtOverallMayProj
        '
        Me.txtOverallMayProj.CanGrow = False
        Me.txtOverallMayProj.DataField = "MayProj"
        Me.txtOverallMayProj.Height = 0.1666667!
        Me.txtOverallMayProj.Left = 10.375!
        Me.txtOverallMayProj.Name = "txtOverallMayProj"
        Me.txtOverallMayProj.OutputFormat = resources.GetString("txtOverallMayProj.OutputFormat")
        Me.txtOverallMayProj.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtOverallMayProj.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtOverallMayProj.Tag = ""
        Me.txtOverallMayProj.Text = "=Sum([MayProj])"
        Me.txtOverallMayProj.Top = 0.4166667!
        Me.txtOverallMayProj.Width = 0.8402778!
        '
        'txtOverallJunActual
        '
        Me.txtOverallJunActual.CanGrow = False
        Me.txtOverallJunActual.DataField = "JunActual"
        Me.txtOverallJunActual.Height = 0.1666667!
        Me.txtOverallJunActual.Left = 11.20833!
        Me.txtOverallJunActual.Name = "txtOverallJunActual"
        Me.txtOverallJunActual.OutputFormat = resources.GetString("txtOverallJunActual.OutputFormat")
        Me.txtOverallJunActual.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtOverallJunActual.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtOverallJunActual.Tag = ""
        Me.txtOverallJunActual.Text = "=Sum([JunActual])"
        Me.txtOverallJunActual.Top = 0.2083333!
        Me.txtOverallJunActual.Width = 0.8402778!
        '
        'txtOverallJunProj
        '
        Me.txtOverallJunProj.CanGrow = False
        Me.txtOverallJunProj.DataField = "JunProj"
        Me.txtOverallJunProj.Height = 0.1666667!
        Me.txtOverallJunProj.Left = 11.20833!
        Me.txtOverallJunProj.Name = "txtOverallJunProj"
        Me.txtOverallJunProj.OutputFormat = resources.GetString("txtOverallJunProj.OutputFormat")
        Me.txtOverallJunProj.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtOverallJunProj.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtOverallJunProj.Tag = ""
        Me.txtOverallJunProj.Text = "=Sum([JunProj])"
        Me.txtOverallJunProj.Top = 0.4166667!
        Me.txtOverallJunProj.Width = 0.8402778!
        '
        'txtOverallTotalActual
        '
        Me.txtOverallTotalActual.CanGrow = False
        Me.txtOverallTotalActual.DataField = "TotalActual"
        Me.txtOverallTotalActual.Height = 0.1666667!
        Me.txtOverallTotalActual.Left = 12.29167!
        Me.txtOverallTotalActual.Name = "txtOverallTotalActual"
        Me.txtOverallTotalActual.OutputFormat = resources.GetString("txtOverallTotalActual.OutputFormat")
        Me.txtOverallTotalActual.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtOverallTotalActual.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtOverallTotalActual.Tag = ""
        Me.txtOverallTotalActual.Text = "=Sum([TotalActual])"
        Me.txtOverallTotalActual.Top = 0.2083333!
        Me.txtOverallTotalActual.Width = 1.038194!
        '
        'txtOverallTotalProj
        '
        Me.txtOverallTotalProj.CanGrow = False
        Me.txtOverallTotalProj.DataField = "TotalProj"
        Me.txtOverallTotalProj.Height = 0.1666667!
        Me.txtOverallTotalProj.Left = 12.29167!
        Me.txtOverallTotalProj.Name = "txtOverallTotalProj"
        Me.txtOverallTotalProj.OutputFormat = resources.GetString("txtOverallTotalProj.OutputFormat")
        Me.txtOverallTotalProj.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtOverallTotalProj.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtOverallTotalProj.Tag = ""
        Me.txtOverallTotalProj.Text = "=Sum([TotalProj])"
        Me.txtOverallTotalProj.Top = 0.4166667!
        Me.txtOverallTotalProj.Width = 1.038194!
        '
        'txtOverallJulPending
        '
        Me.txtOverallJulPending.CanGrow = False
        Me.txtOverallJulPending.DataField = "JulPending"
        Me.txtOverallJulPending.Height = 0.1666667!
        Me.txtOverallJulPending.Left = 2.041667!
        Me.txtOverallJulPending.Name = "txtOverallJulPending"
        Me.txtOverallJulPending.OutputFormat = resources.GetString("txtOverallJulPending.OutputFormat")
        Me.txtOverallJulPending.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtOverallJulPending.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtOverallJulPending.Tag = ""
        Me.txtOverallJulPending.Text = "=Sum([JulPending])"
        Me.txtOverallJulPending.Top = 0.625!
        Me.txtOverallJulPending.Width = 0.8402778!
        '
        'txtOverallAugPending
        '
        Me.txtOverallAugPending.CanGrow = False
        Me.txtOverallAugPending.DataField = "AugPending"
        Me.txtOverallAugPending.Height = 0.1666667!
        Me.txtOverallAugPending.Left = 2.875!
        Me.txtOverallAugPending.Name = "txtOverallAugPending"
        Me.txtOverallAugPending.OutputFormat = resources.GetString("txtOverallAugPending.OutputFormat")
        Me.txtOverallAugPending.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtOverallAugPending.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtOverallAugPending.Tag = ""
        Me.txtOverallAugPending.Text = "=Sum([AugPending])"
        Me.txtOverallAugPending.Top = 0.625!
        Me.txtOverallAugPending.Width = 0.8402778!
        '
        'txtOverallSepPending
        '
        Me.txtOverallSepPending.CanGrow = False
        Me.txtOverallSepPending.DataField = "SepPending"
        Me.txtOverallSepPending.Height = 0.1666667!
        Me.txtOverallSepPending.Left = 3.708333!
        Me.txtOverallSepPending.Name = "txtOverallSepPending"
        Me.txtOverallSepPending.OutputFormat = resources.GetString("txtOverallSepPending.OutputFormat")
        Me.txtOverallSepPending.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtOverallSepPending.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtOverallSepPending.Tag = ""
        Me.txtOverallSepPending.Text = "=Sum([SepPending])"
        Me.txtOverallSepPending.Top = 0.625!
        Me.txtOverallSepPending.Width = 0.8402778!
        '
        'txtOverallOctPending
        '
        Me.txtOverallOctPending.CanGrow = False
        Me.txtOverallOctPending.DataField = "OctPending"
        Me.txtOverallOctPending.Height = 0.1666667!
        Me.txtOverallOctPending.Left = 4.541667!
        Me.txtOverallOctPending.Name = "txtOverallOctPending"
        Me.txtOverallOctPending.OutputFormat = resources.GetString("txtOverallOctPending.OutputFormat")
        Me.txtOverallOctPending.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtOverallOctPending.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtOverallOctPending.Tag = ""
        Me.txtOverallOctPending.Text = "=Sum([OctPending])"
        Me.txtOverallOctPending.Top = 0.625!
        Me.txtOverallOctPending.Width = 0.8402778!
        '
        'txtOverallNovPending
        '
        Me.txtOverallNovPending.CanGrow = False
        Me.txtOverallNovPending.DataField = "NovPending"
        Me.txtOverallNovPending.Height = 0.1666667!
        Me.txtOverallNovPending.Left = 5.375!
        Me.txtOverallNovPending.Name = "txtOverallNovPending"
        Me.txtOverallNovPending.OutputFormat = resources.GetString("txtOverallNovPending.OutputFormat")
        Me.txtOverallNovPending.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtOverallNovPending.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtOverallNovPending.Tag = ""
        Me.txtOverallNovPending.Text = "=Sum([NovPending])"
        Me.txtOverallNovPending.Top = 0.625!
        Me.txtOverallNovPending.Width = 0.8402778!
        '
        'txtOverallDecPending
        '
        Me.txtOverallDecPending.CanGrow = False
        Me.txtOverallDecPending.DataField = "DecPending"
        Me.txtOverallDecPending.Height = 0.1666667!
        Me.txtOverallDecPending.Left = 6.208333!
        Me.txtOverallDecPending.Name = "txtOverallDecPending"
        Me.txtOverallDecPending.OutputFormat = resources.GetString("txtOverallDecPending.OutputFormat")
        Me.txtOverallDecPending.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtOverallDecPending.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtOverallDecPending.Tag = ""
        Me.txtOverallDecPending.Text = "=Sum([DecPending])"
        Me.txtOverallDecPending.Top = 0.625!
        Me.txtOverallDecPending.Width = 0.8402778!
        '
        'txtOverallJanPending
        '
        Me.txtOverallJanPending.CanGrow = False
        Me.txtOverallJanPending.DataField = "JanPending"
        Me.txtOverallJanPending.Height = 0.1666667!
        Me.txtOverallJanPending.Left = 7.041667!
        Me.txtOverallJanPending.Name = "txtOverallJanPending"
        Me.txtOverallJanPending.OutputFormat = resources.GetString("txtOverallJanPending.OutputFormat")
        Me.txtOverallJanPending.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtOverallJanPending.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtOverallJanPending.Tag = ""
        Me.txtOverallJanPending.Text = "=Sum([JanPending])"
        Me.txtOverallJanPending.Top = 0.625!
        Me.txtOverallJanPending.Width = 0.8402778!
        '
        'txtOverallFebPending
        '
        Me.txtOverallFebPending.CanGrow = False
        Me.txtOverallFebPending.DataField = "FebPending"
        Me.txtOverallFebPending.Height = 0.1666667!
        Me.txtOverallFebPending.Left = 7.875!
        Me.txtOverallFebPending.Name = "txtOverallFebPending"
        Me.txtOverallFebPending.OutputFormat = resources.GetString("txtOverallFebPending.OutputFormat")
        Me.txtOverallFebPending.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtOverallFebPending.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtOverallFebPending.Tag = ""
        Me.txtOverallFebPending.Text = "=Sum([FebPending])"
        Me.txtOverallFebPending.Top = 0.625!
        Me.txtOverallFebPending.Width = 0.8402778!
        '
        'txtOverallMarPending
        '
        Me.txtOverallMarPending.CanGrow = False
        Me.txtOverallMarPending.DataField = "MarPending"
        Me.txtOverallMarPending.Height = 0.1666667!
        Me.txtOverallMarPending.Left = 8.708333!
        Me.txtOverallMarPending.Name = "txtOverallMarPending"
        Me.txtOverallMarPending.OutputFormat = resources.GetString("txtOverallMarPending.OutputFormat")
        Me.txtOverallMarPending.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtOverallMarPending.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtOverallMarPending.Tag = ""
        Me.txtOverallMarPending.Text = "=Sum([MarPending])"
        Me.txtOverallMarPending.Top = 0.625!
        Me.txtOverallMarPending.Width = 0.8402778!
        '
        'txtOverallAprPending
        '
        Me.txtOverallAprPending.CanGrow = False
        Me.txtOverallAprPending.DataField = "AprPending"
        Me.txtOverallAprPending.Height = 0.1666667!
        Me.txtOverallAprPending.Left = 9.541667!
        Me.txtOverallAprPending.Name = "txtOverallAprPending"
        Me.txtOverallAprPending.OutputFormat = resources.GetString("txtOverallAprPending.OutputFormat")
        Me.txtOverallAprPending.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtOverallAprPending.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtOverallAprPending.Tag = ""
        Me.txtOverallAprPending.Text = "=Sum([AprPending])"
        Me.txtOverallAprPending.Top = 0.625!
        Me.txtOverallAprPending.Width = 0.8402778!
        '
        'txtOverallMayPending
        '
        Me.txtOverallMayPending.CanGrow = False
        Me.txtOverallMayPending.DataField = "MayPending"
        Me.txtOverallMayPending.Height = 0.1666667!
        Me.txtOverallMayPending.Left = 10.375!
        Me.txtOverallMayPending.Name = "txtOverallMayPending"
        Me.txtOverallMayPending.OutputFormat = resources.GetString("txtOverallMayPending.OutputFormat")
        Me.txtOverallMayPending.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtOverallMayPending.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtOverallMayPending.Tag = ""
        Me.txtOverallMayPending.Text = "=Sum([MayPending])"
        Me.txtOverallMayPending.Top = 0.625!
        Me.txtOverallMayPending.Width = 0.8402778!
        '
        'txtOverallJunPending
        '
        Me.txtOverallJunPending.CanGrow = False
        Me.txtOverallJunPending.DataField = "JunPending"
        Me.txtOverallJunPending.Height = 0.1666667!
        Me.txtOverallJunPending.Left = 11.20833!
        Me.txtOverallJunPending.Name = "txtOverallJunPending"
        Me.txtOverallJunPending.OutputFormat = resources.GetString("txtOverallJunPending.OutputFormat")
        Me.txtOverallJunPending.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtOverallJunPending.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtOverallJunPending.Tag = ""
        Me.txtOverallJunPending.Text = "=Sum([JunPending])"
        Me.txtOverallJunPending.Top = 0.625!
        Me.txtOverallJunPending.Width = 0.8402778!
        '
        'txtOverallTotalPending
        '
        Me.txtOverallTotalPending.CanGrow = False
        Me.txtOverallTotalPending.DataField = "TotalPending"
        Me.txtOverallTotalPending.Height = 0.1666667!
        Me.txtOverallTotalPending.Left = 12.29167!
        Me.txtOverallTotalPending.Name = "txtOverallTotalPending"
        Me.txtOverallTotalPending.OutputFormat = resources.GetString("txtOverallTotalPending.OutputFormat")
        Me.txtOverallTotalPending.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtOverallTotalPending.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtOverallTotalPending.Tag = ""
        Me.txtOverallTotalPending.Text = resources.GetString("txtOverallTotalPending.Text")
        Me.txtOverallTotalPending.Top = 0.625!
        Me.txtOverallTotalPending.Width = 1.038194!
        '
        'lblOverallPending
        '
        Me.lblOverallPending.Height = 0.15625!
        Me.lblOverallPending.HyperLink = Nothing
        Me.lblOverallPending.Left = 1.25!
        Me.lblOverallPending.Name = "lblOverallPending"
        Me.lblOverallPending.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.lblOverallPending.Tag = ""
        Me.lblOverallPending.Text = "Pending"
        Me.lblOverallPending.Top = 0.625!
        Me.lblOverallPending.Width = 0.7916667!
        '
        'txtOverallJulYTDPending
        '
        Me.txtOverallJulYTDPending.CanGrow = False
        Me.txtOverallJulYTDPending.DataField = "JulYTDPending"
        Me.txtOverallJulYTDPending.Height = 0.1666667!
        Me.txtOverallJulYTDPending.Left = 2.041667!
        Me.txtOverallJulYTDPending.Name = "txtOverallJulYTDPending"
        Me.txtOverallJulYTDPending.OutputFormat = resources.GetString("txtOverallJulYTDPending.OutputFormat")
        Me.txtOverallJulYTDPending.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtOverallJulYTDPending.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtOverallJulYTDPending.Tag = ""
        Me.txtOverallJulYTDPending.Text = "=[txtOverallJulPending]"
        Me.txtOverallJulYTDPending.Top = 0.8333333!
        Me.txtOverallJulYTDPending.Width = 0.8402778!
        '
        'txtOverallAugYTDPending
        '
        Me.txtOverallAugYTDPending.CanGrow = False
        Me.txtOverallAugYTDPending.DataField = "AugYTDPending"
        Me.txtOverallAugYTDPending.Height = 0.1666667!
        Me.txtOverallAugYTDPending.Left = 2.875!
        Me.txtOverallAugYTDPending.Name = "txtOverallAugYTDPending"
        Me.txtOverallAugYTDPending.OutputFormat = resources.GetString("txtOverallAugYTDPending.OutputFormat")
        Me.txtOverallAugYTDPending.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtOverallAugYTDPending.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtOverallAugYTDPending.Tag = ""
        Me.txtOverallAugYTDPending.Text = "=[txtOverallJulPending]+[txtOverallAugPending]"
        Me.txtOverallAugYTDPending.Top = 0.8333333!
        Me.txtOverallAugYTDPending.Width = 0.8402778!
        '
        'txtOverallSepYTDPending
        '
        Me.txtOverallSepYTDPending.CanGrow = False
        Me.txtOverallSepYTDPending.DataField = "SepYTDPending"
        Me.txtOverallSepYTDPending.Height = 0.1666667!
        Me.txtOverallSepYTDPending.Left = 3.708333!
        Me.txtOverallSepYTDPending.Name = "txtOverallSepYTDPending"
        Me.txtOverallSepYTDPending.OutputFormat = resources.GetString("txtOverallSepYTDPending.OutputFormat")
        Me.txtOverallSepYTDPending.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtOverallSepYTDPending.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtOverallSepYTDPending.Tag = ""
        Me.txtOverallSepYTDPending.Text = "=[txtOverallJulPending]+[txtOverallAugPending]+[txtOverallSepPending]"
        Me.txtOverallSepYTDPending.Top = 0.8333333!
        Me.txtOverallSepYTDPending.Width = 0.8402778!
        '
        'txtOverallOctYTDPending
        '
        Me.txtOverallOctYTDPending.CanGrow = False
        Me.txtOverallOctYTDPending.DataField = "OctYTDPending"
        Me.txtOverallOctYTDPending.Height = 0.1666667!
        Me.txtOverallOctYTDPending.Left = 4.541667!
        Me.txtOverallOctYTDPending.Name = "txtOverallOctYTDPending"
        Me.txtOverallOctYTDPending.OutputFormat = resources.GetString("txtOverallOctYTDPending.OutputFormat")
        Me.txtOverallOctYTDPending.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtOverallOctYTDPending.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtOverallOctYTDPending.Tag = ""
        Me.txtOverallOctYTDPending.Text = "=[txtOverallJulPending]+[txtOverallAugPending]+[txtOverallSepPending]+[txtOveral" &
    "lOctPending]"
        Me.txtOverallOctYTDPending.Top = 0.8333333!
        Me.txtOverallOctYTDPending.Width = 0.8402778!
        '
        'txtOverallNovYTDPending
        '
        Me.txtOverallNovYTDPending.CanGrow = False
        Me.txtOverallNovYTDPending.DataField = "NovYTDPending"
        Me.txtOverallNovYTDPending.Height = 0.1666667!
        Me.txtOverallNovYTDPending.Left = 5.375!
        Me.txtOverallNovYTDPending.Name = "txtOverallNovYTDPending"
        Me.txtOverallNovYTDPending.OutputFormat = resources.GetString("txtOverallNovYTDPending.OutputFormat")
        Me.txtOverallNovYTDPending.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtOverallNovYTDPending.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtOverallNovYTDPending.Tag = ""
        Me.txtOverallNovYTDPending.Text = "=[txtOverallJulPending]+[txtOverallAugPending]+[txtOverallSepPending]+[txtOveral" &
    "lOctPending]+[txtOverallNovPending]"
        Me.txtOverallNovYTDPending.Top = 0.8333333!
        Me.txtOverallNovYTDPending.Width = 0.8402778!
        '
        'txtOverallDecYTDPending
        '
        Me.txtOverallDecYTDPending.CanGrow = False
        Me.txtOverallDecYTDPending.DataField = "DecYTDPending"
        Me.txtOverallDecYTDPending.Height = 0.1666667!
        Me.txtOverallDecYTDPending.Left = 6.208333!
        Me.txtOverallDecYTDPending.Name = "txtOverallDecYTDPending"
        Me.txtOverallDecYTDPending.OutputFormat = resources.GetString("txtOverallDecYTDPending.OutputFormat")
        Me.txtOverallDecYTDPending.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtOverallDecYTDPending.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtOverallDecYTDPending.Tag = ""
        Me.txtOverallDecYTDPending.Text = "=[txtOverallJulPending]+[txtOverallAugPending]+[txtOverallSepPending]+[txtOveral" &
    "lOctPending]+[txtOverallNovPending]+[txtOverallDecPending]"
        Me.txtOverallDecYTDPending.Top = 0.8333333!
        Me.txtOverallDecYTDPending.Width = 0.8402778!
        '
        'txtOverallJanYTDPending
        '
        Me.txtOverallJanYTDPending.CanGrow = False
        Me.txtOverallJanYTDPending.DataField = "JanYTDPending"
        Me.txtOverallJanYTDPending.Height = 0.1666667!
        Me.txtOverallJanYTDPending.Left = 7.041667!
        Me.txtOverallJanYTDPending.Name = "txtOverallJanYTDPending"
        Me.txtOverallJanYTDPending.OutputFormat = resources.GetString("txtOverallJanYTDPending.OutputFormat")
        Me.txtOverallJanYTDPending.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtOverallJanYTDPending.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtOverallJanYTDPending.Tag = ""
        Me.txtOverallJanYTDPending.Text = "=[txtOverallJulPending]+[txtOverallAugPending]+[txtOverallSepPending]+[txtOveral" &
    "lOctPending]+[txtOverallNovPending]+[txtOverallDecPending]+[txtOverallJanPending]" &
    ""
        Me.txtOverallJanYTDPending.Top = 0.8333333!
        Me.txtOverallJanYTDPending.Width = 0.8402778!
        '
        'txtOverallFebYTDPending
        '
        Me.txtOverallFebYTDPending.CanGrow = False
        Me.txtOverallFebYTDPending.DataField = "FebYTDPending"
        Me.txtOverallFebYTDPending.Height = 0.1666667!
        Me.txtOverallFebYTDPending.Left = 7.875!
        Me.txtOverallFebYTDPending.Name = "txtOverallFebYTDPending"
        Me.txtOverallFebYTDPending.OutputFormat = resources.GetString("txtOverallFebYTDPending.OutputFormat")
        Me.txtOverallFebYTDPending.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtOverallFebYTDPending.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtOverallFebYTDPending.Tag = ""
        Me.txtOverallFebYTDPending.Text = "=[txtOverallJulPending]+[txtOverallAugPending]+[txtOverallSepPending]+[txtOveral" &
    "lOctPending]+[txtOverallNovPending]+[txtOverallDecPending]+[txtOverallJanPending" &
    "]+[txtOverallFebPending]"
        Me.txtOverallFebYTDPending.Top = 0.8333333!
        Me.txtOverallFebYTDPending.Width = 0.8402778!
        '
        'txtOverallMarYTDPending
        '
        Me.txtOverallMarYTDPending.CanGrow = False
        Me.txtOverallMarYTDPending.DataField = "MarYTDPending"
        Me.txtOverallMarYTDPending.Height = 0.1666667!
        Me.txtOverallMarYTDPending.Left = 8.708333!
        Me.txtOverallMarYTDPending.Name = "txtOverallMarYTDPending"
        Me.txtOverallMarYTDPending.OutputFormat = resources.GetString("txtOverallMarYTDPending.OutputFormat")
        Me.txtOverallMarYTDPending.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtOverallMarYTDPending.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtOverallMarYTDPending.Tag = ""
        Me.txtOverallMarYTDPending.Text = resources.GetString("txtOverallMarYTDPending.Text")
        Me.txtOverallMarYTDPending.Top = 0.8333333!
        Me.txtOverallMarYTDPending.Width = 0.8402778!
        '
        'txtOverallAprYTDPending
        '
        Me.txtOverallAprYTDPending.CanGrow = False
        Me.txtOverallAprYTDPending.DataField = "AprYTDPending"
        Me.txtOverallAprYTDPending.Height = 0.1666667!
        Me.txtOverallAprYTDPending.Left = 9.541667!
        Me.txtOverallAprYTDPending.Name = "txtOverallAprYTDPending"
        Me.txtOverallAprYTDPending.OutputFormat = resources.GetString("txtOverallAprYTDPending.OutputFormat")
        Me.txtOverallAprYTDPending.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtOverallAprYTDPending.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtOverallAprYTDPending.Tag = ""
        Me.txtOverallAprYTDPending.Text = resources.GetString("txtOverallAprYTDPending.Text")
        Me.txtOverallAprYTDPending.Top = 0.8333333!
        Me.txtOverallAprYTDPending.Width = 0.8402778!
        '
        'txtOverallMayYTDPending
        '
        Me.txtOverallMayYTDPending.CanGrow = False
        Me.txtOverallMayYTDPending.DataField = "MayYTDPending"
        Me.txtOverallMayYTDPending.Height = 0.1666667!
        Me.txtOverallMayYTDPending.Left = 10.375!
        Me.txtOverallMayYTDPending.Name = "txtOverallMayYTDPending"
        Me.txtOverallMayYTDPending.OutputFormat = resources.GetString("txtOverallMayYTDPending.OutputFormat")
        Me.txtOverallMayYTDPending.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtOverallMayYTDPending.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtOverallMayYTDPending.Tag = ""
        Me.txtOverallMayYTDPending.Text = resources.GetString("txtOverallMayYTDPending.Text")
        Me.txtOverallMayYTDPending.Top = 0.8333333!
        Me.txtOverallMayYTDPending.Width = 0.8402778!
        '
        'txtOverallJunYTDPending
        '
        Me.txtOverallJunYTDPending.CanGrow = False
        Me.txtOverallJunYTDPending.DataField = "JunYTDPending"
        Me.txtOverallJunYTDPending.Height = 0.1666667!
        Me.txtOverallJunYTDPending.Left = 11.20833!
        Me.txtOverallJunYTDPending.Name = "txtOverallJunYTDPending"
        Me.txtOverallJunYTDPending.OutputFormat = resources.GetString("txtOverallJunYTDPending.OutputFormat")
        Me.txtOverallJunYTDPending.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtOverallJunYTDPending.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtOverallJunYTDPending.Tag = ""
        Me.txtOverallJunYTDPending.Text = resources.GetString("txtOverallJunYTDPending.Text")
        Me.txtOverallJunYTDPending.Top = 0.8333333!
        Me.txtOverallJunYTDPending.Width = 0.8402778!
        '
        'txtOverallTotalYTDPending
        '
        Me.txtOverallTotalYTDPending.CanGrow = False
        Me.txtOverallTotalYTDPending.DataField = "TotalPending"
        Me.txtOverallTotalYTDPending.Height = 0.1666667!
        Me.txtOverallTotalYTDPending.Left = 12.29167!
        Me.txtOverallTotalYTDPending.Name = "txtOverallTotalYTDPending"
        Me.txtOverallTotalYTDPending.OutputFormat = resources.GetString("txtOverallTotalYTDPending.OutputFormat")
        Me.txtOverallTotalYTDPending.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtOverallTotalYTDPending.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtOverallTotalYTDPending.Tag = ""
        Me.txtOverallTotalYTDPending.Text = resources.GetString("txtOverallTotalYTDPending.Text")
        Me.txtOverallTotalYTDPending.Top = 0.8333333!
        Me.txtOverallTotalYTDPending.Width = 1.038194!
        '
        'lblOverallYTDPending
        '
        Me.lblOverallYTDPending.Height = 0.1666667!
        Me.lblOverallYTDPending.HyperLink = Nothing
        Me.lblOverallYTDPending.Left = 1.25!
        Me.lblOverallYTDPending.Name = "lblOverallYTDPending"
        Me.lblOverallYTDPending.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.lblOverallYTDPending.Tag = ""
        Me.lblOverallYTDPending.Text = "YTD Pending"
        Me.lblOverallYTDPending.Top = 0.8333333!
    End Sub

End Class
