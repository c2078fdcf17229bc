Imports System.ComponentModel
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class ProjectionReport
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProjectionReport))
        '
        'txtAugActual
        '
        Me.txtAugActual.Width = 0.5729167!
        '
        'txtSepActual
        '
        Me.txtSepActual.DataField = "SepActual"
        Me.txtSepActual.Height = 0.1666667!
        Me.txtSepActual.Left = 3.916667!
        Me.txtSepActual.Name = "txtSepActual"
        Me.txtSepActual.OutputFormat = resources.GetString("txtSepActual.OutputFormat")
        Me.txtSepActual.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-weight: normal; tex" &
    "t-align: right"
        Me.txtSepActual.Tag = ""
        Me.txtSepActual.Text = "SepActual"
        Me.txtSepActual.Top = 0.04166667!
        Me.txtSepActual.Width = 0.6215278!
        '
        'txtOctActual
        '
        Me.txtOctActual.DataField = "OctActual"
        Me.txtOctActual.Height = 0.1666667!
        Me.txtOctActual.Left = 4.75!
        Me.txtOctActual.Name = "txtOctActual"
        Me.txtOctActual.OutputFormat = resources.GetString("txtOctActual.OutputFormat")
        Me.txtOctActual.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-weight: normal; tex" &
    "t-align: right"
        Me.txtOctActual.Tag = ""
        Me.txtOctActual.Text = "OctActual"
        Me.txtOctActual.Top = 0.04166667!
        Me.txtOctActual.Width = 0.6215278!
        '
        'txtNovActual
        '
        Me.txtNovActual.DataField = "NovActual"
        Me.txtNovActual.Height = 0.1666667!
        Me.txtNovActual.Left = 5.583333!
        Me.txtNovActual.Name = "txtNovActual"
        Me.txtNovActual.OutputFormat = resources.GetString("txtNovActual.OutputFormat")
        Me.txtNovActual.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-weight: normal; tex" &
    "t-align: right"
        Me.txtNovActual.Tag = ""
        Me.txtNovActual.Text = "NovActual"
        Me.txtNovActual.Top = 0.04166667!
        Me.txtNovActual.Width = 0.6215278!
        '
        'txtDecActual
        '
        Me.txtDecActual.DataField = "DecActual"
        Me.txtDecActual.Height = 0.1666667!
        Me.txtDecActual.Left = 6.416667!
        Me.txtDecActual.Name = "txtDecActual"
        Me.txtDecActual.OutputFormat = resources.GetString("txtDecActual.OutputFormat")
        Me.txtDecActual.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-weight: normal; tex" &
    "t-align: right"
        Me.txtDecActual.Tag = ""
        Me.txtDecActual.Text = "DecActual"
        Me.txtDecActual.Top = 0.04166667!
        Me.txtDecActual.Width = 0.6215278!
        '
        'txtJanActual
        '
        Me.txtJanActual.DataField = "JanActual"
        Me.txtJanActual.Height = 0.1666667!
        Me.txtJanActual.Left = 7.25!
        Me.txtJanActual.Name = "txtJanActual"
        Me.txtJanActual.OutputFormat = resources.GetString("txtJanActual.OutputFormat")
        Me.txtJanActual.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-weight: normal; tex" &
    "t-align: right"
        Me.txtJanActual.Tag = ""
        Me.txtJanActual.Text = "JanActual"
        Me.txtJanActual.Top = 0.04166667!
        Me.txtJanActual.Width = 0.6215278!
        '
        'txtFebActual
        '
        Me.txtFebActual.DataField = "FebActual"
        Me.txtFebActual.Height = 0.1666667!
        Me.txtFebActual.Left = 8.083333!
        Me.txtFebActual.Name = "txtFebActual"
        Me.txtFebActual.OutputFormat = resources.GetString("txtFebActual.OutputFormat")
        Me.txtFebActual.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-weight: normal; tex" &
    "t-align: right"
        Me.txtFebActual.Tag = ""
        Me.txtFebActual.Text = "FebActual"
        Me.txtFebActual.Top = 0.04166667!
        Me.txtFebActual.Width = 0.6215278!
        '
        'txtMarActual
        '
        Me.txtMarActual.DataField = "MarActual"
        Me.txtMarActual.Height = 0.1666667!
        Me.txtMarActual.Left = 8.916667!
        Me.txtMarActual.Name = "txtMarActual"
        Me.txtMarActual.OutputFormat = resources.GetString("txtMarActual.OutputFormat")
        Me.txtMarActual.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-weight: normal; tex" &
    "t-align: right"
        Me.txtMarActual.Tag = ""
        Me.txtMarActual.Text = "MarActual"
        Me.txtMarActual.Top = 0.04166667!
        Me.txtMarActual.Width = 0.6215278!
        '
        'txtAprActual
        '
        Me.txtAprActual.DataField = "AprActual"
        Me.txtAprActual.Height = 0.1666667!
        Me.txtAprActual.Left = 9.75!
        Me.txtAprActual.Name = "txtAprActual"
        Me.txtAprActual.OutputFormat = resources.GetString("txtAprActual.OutputFormat")
        Me.txtAprActual.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-weight: normal; tex" &
    "t-align: right"
        Me.txtAprActual.Tag = ""
        Me.txtAprActual.Text = "AprActual"
        Me.txtAprActual.Top = 0.04166667!
        Me.txtAprActual.Width = 0.6215278!
        '
        'txtMayActual
        '
        Me.txtMayActual.DataField = "MayActual"
        Me.txtMayActual.Height = 0.1666667!
        Me.txtMayActual.Left = 10.58333!
        Me.txtMayActual.Name = "txtMayActual"
        Me.txtMayActual.OutputFormat = resources.GetString("txtMayActual.OutputFormat")
        Me.txtMayActual.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-weight: normal; tex" &
    "t-align: right"
        Me.txtMayActual.Tag = ""
        Me.txtMayActual.Text = "MayActual"
        Me.txtMayActual.Top = 0.04166667!
        Me.txtMayActual.Width = 0.6215278!
        '
        'txtJunActual
        '
        Me.txtJunActual.DataField = "JunActual"
        Me.txtJunActual.Height = 0.1666667!
        Me.txtJunActual.Left = 11.41667!
        Me.txtJunActual.Name = "txtJunActual"
        Me.txtJunActual.OutputFormat = resources.GetString("txtJunActual.OutputFormat")
        Me.txtJunActual.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-weight: normal; tex" &
    "t-align: right"
        Me.txtJunActual.Tag = ""
        Me.txtJunActual.Text = "JunActual"
        Me.txtJunActual.Top = 0.04166667!
        Me.txtJunActual.Width = 0.6215278!
        '
        'txtTotalActual
        '
        Me.txtTotalActual.DataField = "TotalActual"
        Me.txtTotalActual.Height = 0.1666667!
        Me.txtTotalActual.Left = 12.25!
        Me.txtTotalActual.Name = "txtTotalActual"
        Me.txtTotalActual.OutputFormat = resources.GetString("txtTotalActual.OutputFormat")
        Me.txtTotalActual.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.txtTotalActual.Tag = ""
        Me.txtTotalActual.Text = "TotalActual"
        Me.txtTotalActual.Top = 0.04166667!
        Me.txtTotalActual.Width = 1.083333!
        '
        'txtChildName
        '
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.1666667!
        Me.txtChildName.Left = 0.04166667!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left; white-space: n" &
    "owrap; ddo-wrap-mode: nowrap"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "ChildName"
        Me.txtChildName.Top = 0.04166667!
        Me.txtChildName.Width = 1.166667!
        '
        'txtJulActualErr
        '
        Me.txtJulActualErr.DataField = "JulErr"
        Me.txtJulActualErr.Height = 0.1666667!
        Me.txtJulActualErr.Left = 2.916667!
        Me.txtJulActualErr.Name = "txtJulActualErr"
        Me.txtJulActualErr.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.txtJulActualErr.Tag = ""
        Me.txtJulActualErr.Text = "JulErr"
        Me.txtJulActualErr.Top = 0.04166667!
        Me.txtJulActualErr.Width = 0.2152778!
        '
        'txtAugActualErr
        '
        Me.txtAugActualErr.DataField = "AugErr"
        Me.txtAugActualErr.Height = 0.1666667!
        Me.txtAugActualErr.Left = 3.708333!
        Me.txtAugActualErr.Name = "txtAugActualErr"
        Me.txtAugActualErr.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.txtAugActualErr.Tag = ""
        Me.txtAugActualErr.Text = "AugErr"
        Me.txtAugActualErr.Top = 0.04166667!
        Me.txtAugActualErr.Width = 0.2083333!
        '
        'txtSepActualErr
        '
        Me.txtSepActualErr.DataField = "SepErr"
        Me.txtSepActualErr.Height = 0.1666667!
        Me.txtSepActualErr.Left = 4.541667!
        Me.txtSepActualErr.Name = "txtSepActualErr"
        Me.txtSepActualErr.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.txtSepActualErr.Tag = ""
        Me.txtSepActualErr.Text = "SepErr"
        Me.txtSepActualErr.Top = 0.04166667!
        Me.txtSepActualErr.Width = 0.2152778!
        '
        'txtOctActualErr
        '
        Me.txtOctActualErr.DataField = "OctErr"
        Me.txtOctActualErr.Height = 0.1666667!
        Me.txtOctActualErr.Left = 5.375!
        Me.txtOctActualErr.Name = "txtOctActualErr"
        Me.txtOctActualErr.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.txtOctActualErr.Tag = ""
        Me.txtOctActualErr.Text = "OctErr"
        Me.txtOctActualErr.Top = 0.04166667!
        Me.txtOctActualErr.Width = 0.2152778!
        '
        'txtNovActualErr
        '
        Me.txtNovActualErr.DataField = "NovErr"
        Me.txtNovActualErr.Height = 0.1666667!
        Me.txtNovActualErr.Left = 6.208333!
        Me.txtNovActualErr.Name = "txtNovActualErr"
        Me.txtNovActualErr.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.txtNovActualErr.Tag = ""
        Me.txtNovActualErr.Text = "NovErr"
        Me.txtNovActualErr.Top = 0.04166667!
        Me.txtNovActualErr.Width = 0.2152778!
        '
        'txtDecActualErr
        '
        Me.txtDecActualErr.DataField = "DecErr"
        Me.txtDecActualErr.Height = 0.1666667!
        Me.txtDecActualErr.Left = 7.041667!
        Me.txtDecActualErr.Name = "txtDecActualErr"
        Me.txtDecActualErr.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.txtDecActualErr.Tag = ""
        Me.txtDecActualErr.Text = "DecErr"
        Me.txtDecActualErr.Top = 0.04166667!
        Me.txtDecActualErr.Width = 0.2152778!
        '
        'txtJanActualErr
        '
        Me.txtJanActualErr.DataField = "JanErr"
        Me.txtJanActualErr.Height = 0.1666667!
        Me.txtJanActualErr.Left = 7.875!
        Me.txtJanActualErr.Name = "txtJanActualErr"
        Me.txtJanActualErr.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.txtJanActualErr.Tag = ""
        Me.txtJanActualErr.Text = "JanErr"
        Me.txtJanActualErr.Top = 0.04166667!
        Me.txtJanActualErr.Width = 0.2152778!
        '
        'txtFebActualErr
        '
        Me.txtFebActualErr.DataField = "FebErr"
        Me.txtFebActualErr.Height = 0.1666667!
        Me.txtFebActualErr.Left = 8.708333!
        Me.txtFebActualErr.Name = "txtFebActualErr"
        Me.txtFebActualErr.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.txtFebActualErr.Tag = ""
        Me.txtFebActualErr.Text = "FebErr"
        Me.txtFebActualErr.Top = 0.04166667!
        Me.txtFebActualErr.Width = 0.2152778!
        '
        'txtMarActualErr
        '
        Me.txtMarActualErr.DataField = "MarErr"
        Me.txtMarActualErr.Height = 0.1666667!
        Me.txtMarActualErr.Left = 9.541667!
        Me.txtMarActualErr.Name = "txtMarActualErr"
        Me.txtMarActualErr.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.txtMarActualErr.Tag = ""
        Me.txtMarActualErr.Text = "MarErr"
        Me.txtMarActualErr.Top = 0.04166667!
        Me.txtMarActualErr.Width = 0.2152778!
        '
        'txtAprActualErr
        '
        Me.txtAprActualErr.DataField = "AprErr"
        Me.txtAprActualErr.Height = 0.1666667!
        Me.txtAprActualErr.Left = 10.375!
        Me.txtAprActualErr.Name = "txtAprActualErr"
        Me.txtAprActualErr.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.txtAprActualErr.Tag = ""
        Me.txtAprActualErr.Text = "AprErr"
        Me.txtAprActualErr.Top = 0.04166667!
        Me.txtAprActualErr.Width = 0.2152778!
        '
        'txtMayActualErr
        '
        Me.txtMayActualErr.DataField = "MayErr"
        Me.txtMayActualErr.Height = 0.1666667!
        Me.txtMayActualErr.Left = 11.20833!
        Me.txtMayActualErr.Name = "txtMayActualErr"
        Me.txtMayActualErr.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.txtMayActualErr.Tag = ""
        Me.txtMayActualErr.Text = "MayErr"
        Me.txtMayActualErr.Top = 0.04166667!
        Me.txtMayActualErr.Width = 0.2152778!
        '
        'txtJunActualErr
        '
        Me.txtJunActualErr.DataField = "JunErr"
        Me.txtJunActualErr.Height = 0.1666667!
        Me.txtJunActualErr.Left = 12.04167!
        Me.txtJunActualErr.Name = "txtJunActualErr"
        Me.txtJunActualErr.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.txtJunActualErr.Tag = ""
        Me.txtJunActualErr.Text = "JunErr"
        Me.txtJunActualErr.Top = 0.04166667!
        Me.txtJunActualErr.Width = 0.2152778!
        '
        'lblActual
        '
        Me.lblActual.Height = 0.1666667!
        Me.lblActual.HyperLink = Nothing
        Me.lblActual.Left = 1.25!
        Me.lblActual.Name = "lblActual"
        Me.lblActual.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblActual.Tag = ""
        Me.lblActual.Text = "Actual"
        Me.lblActual.Top = 0.04166667!
        Me.lblActual.Width = 0.8333333!
        '
        'lblProj
        '
        Me.lblProj.Height = 0.15625!
        Me.lblProj.HyperLink = Nothing
        Me.lblProj.Left = 1.25!
        Me.lblProj.Name = "lblProj"
        Me.lblProj.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.lblProj.Tag = ""
        Me.lblProj.Text = "Projected"
        Me.lblProj.Top = 0.25!
        Me.lblProj.Width = 0.8333333!
        '
        'txtJulProj
        '
        Me.txtJulProj.CanGrow = False
        Me.txtJulProj.DataField = "JulProj"
        Me.txtJulProj.Height = 0.1666667!
        Me.txtJulProj.Left = 2.291667!
        Me.txtJulProj.Name = "txtJulProj"
        Me.txtJulProj.OutputFormat = resources.GetString("txtJulProj.OutputFormat")
        Me.txtJulProj.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-weight: normal; tex" &
    "t-align: right; white-space: nowrap"
        Me.txtJulProj.Tag = ""
        Me.txtJulProj.Text = "JulProj"
        Me.txtJulProj.Top = 0.25!
        Me.txtJulProj.Width = 0.6215278!
        '
        'txtAugProj
        '
        Me.txtAugProj.CanGrow = False
        Me.txtAugProj.DataField = "AugProj"
        Me.txtAugProj.Height = 0.1666667!
        Me.txtAugProj.Left = 3.125!
        Me.txtAugProj.Name = "txtAugProj"
        Me.txtAugProj.OutputFormat = resources.GetString("txtAugProj.OutputFormat")
        Me.txtAugProj.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-weight: normal; tex" &
    "t-align: right; white-space: nowrap"
        Me.txtAugProj.Tag = ""
        Me.txtAugProj.Text = "AugProj"
        Me.txtAugProj.Top = 0.25!
        Me.txtAugProj.Width = 0.5729167!
        '
        'txtSepProj
        '
        Me.txtSepProj.CanGrow = False
        Me.txtSepProj.DataField = "SepProj"
        Me.txtSepProj.Height = 0.1666667!
        Me.txtSepProj.Left = 3.916667!
        Me.txtSepProj.Name = "txtSepProj"
        Me.txtSepProj.OutputFormat = resources.GetString("txtSepProj.OutputFormat")
        Me.txtSepProj.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-weight: normal; tex" &
    "t-align: right; white-space: nowrap"
        Me.txtSepProj.Tag = ""
        Me.txtSepProj.Text = "SepProj"
        Me.txtSepProj.Top = 0.25!
        Me.txtSepProj.Width = 0.6215278!
        '
        'txtOctProj
        '
        Me.txtOctProj.CanGrow = False
        Me.txtOctProj.DataField = "OctProj"
        Me.txtOctProj.Height = 0.1666667!
        Me.txtOctProj.Left = 4.75!
        Me.txtOctProj.Name = "txtOctProj"
        Me.txtOctProj.OutputFormat = resources.GetString("txtOctProj.OutputFormat")
        Me.txtOctProj.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-weight: normal; tex" &
    "t-align: right; white-space: nowrap"
        Me.txtOctProj.Tag = ""
        Me.txtOctProj.Text = "OctProj"
        Me.txtOctProj.Top = 0.25!
        Me.txtOctProj.Width = 0.6215278!
        '
        'txtNovProj
        '
        Me.txtNovProj.CanGrow = False
        Me.txtNovProj.DataField = "NovProj"
        Me.txtNovProj.Height = 0.1666667!
        Me.txtNovProj.Left = 5.583333!
        Me.txtNovProj.Name = "txtNovProj"
        Me.txtNovProj.OutputFormat = resources.GetString("txtNovProj.OutputFormat")
        Me.txtNovProj.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-weight: normal; tex" &
    "t-align: right; white-space: nowrap"
        Me.txtNovProj.Tag = ""
        Me.txtNovProj.Text = "NovProj"
        Me.txtNovProj.Top = 0.25!
        Me.txtNovProj.Width = 0.6215278!
        '
        'txtDecProj
        '
        Me.txtDecProj.CanGrow = False
        Me.txtDecProj.DataField = "DecProj"
        Me.txtDecProj.Height = 0.1666667!
        Me.txtDecProj.Left = 6.416667!
        Me.txtDecProj.Name = "txtDecProj"
        Me.txtDecProj.OutputFormat = resources.GetString("txtDecProj.OutputFormat")
        Me.txtDecProj.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-weight: normal; tex" &
    "t-align: right; white-space: nowrap"
        Me.txtDecProj.Tag = ""
        Me.txtDecProj.Text = "DecProj"
        Me.txtDecProj.Top = 0.25!
        Me.txtDecProj.Width = 0.6215278!
        '
        'txtJanProj
        '
        Me.txtJanProj.CanGrow = False
        Me.txtJanProj.DataField = "JanProj"
        Me.txtJanProj.Height = 0.1666667!
        Me.txtJanProj.Left = 7.25!
        Me.txtJanProj.Name = "txtJanProj"
        Me.txtJanProj.OutputFormat = resources.GetString("txtJanProj.OutputFormat")
        Me.txtJanProj.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-weight: normal; tex" &
    "t-align: right; white-space: nowrap"
        Me.txtJanProj.Tag = ""
        Me.txtJanProj.Text = "JanProj"
        Me.txtJanProj.Top = 0.25!
        Me.txtJanProj.Width = 0.6215278!
        '
        'txtFebProj
        '
        Me.txtFebProj.CanGrow = False
        Me.txtFebProj.DataField = "FebProj"
        Me.txtFebProj.Height = 0.1666667!
        Me.txtFebProj.Left = 8.083333!
        Me.txtFebProj.Name = "txtFebProj"
        Me.txtFebProj.OutputFormat = resources.GetString("txtFebProj.OutputFormat")
        Me.txtFebProj.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-weight: normal; tex" &
    "t-align: right; white-space: nowrap"
        Me.txtFebProj.Tag = ""
        Me.txtFebProj.Text = "FebProj"
        Me.txtFebProj.Top = 0.25!
        Me.txtFebProj.Width = 0.6215278!
        '
        'txtMarProj
        '
        Me.txtMarProj.CanGrow = False
        Me.txtMarProj.DataField = "MarProj"
        Me.txtMarProj.Height = 0.1666667!
        Me.txtMarProj.Left = 8.916667!
        Me.txtMarProj.Name = "txtMarProj"
        Me.txtMarProj.OutputFormat = resources.GetString("txtMarProj.OutputFormat")
        Me.txtMarProj.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-weight: normal; tex" &
    "t-align: right; white-space: nowrap"
        Me.txtMarProj.Tag = ""
        Me.txtMarProj.Text = "MarProj"
        Me.txtMarProj.Top = 0.25!
        Me.txtMarProj.Width = 0.6215278!
        '
        'txtAprProj
        '
        Me.txtAprProj.CanGrow = False
        Me.txtAprProj.DataField = "AprProj"
        Me.txtAprProj.Height = 0.1666667!
        Me.txtAprProj.Left = 9.75!
        Me.txtAprProj.Name = "txtAprProj"
        Me.txtAprProj.OutputFormat = resources.GetString("txtAprProj.OutputFormat")
        Me.txtAprProj.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-weight: normal; tex" &
    "t-align: right; white-space: nowrap"
        Me.txtAprProj.Tag = ""
        Me.txtAprProj.Text = "AprProj"
        Me.txtAprProj.Top = 0.25!
        Me.txtAprProj.Width = 0.6215278!
        '
        'txtMayProj
        '
        Me.txtMayProj.CanGrow = False
        Me.txtMayProj.DataField = "MayProj"
        Me.txtMayProj.Height = 0.1666667!
        Me.txtMayProj.Left = 10.58333!
        Me.txtMayProj.Name = "txtMayProj"
        Me.txtMayProj.OutputFormat = resources.GetString("txtMayProj.OutputFormat")
        Me.txtMayProj.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-weight: normal; tex" &
    "t-align: right; white-space: nowrap"
        Me.txtMayProj.Tag = ""
        Me.txtMayProj.Text = "MayProj"
        Me.txtMayProj.Top = 0.25!
        Me.txtMayProj.Width = 0.6215278!
        '
        'txtJunProj
        '
        Me.txtJunProj.CanGrow = False
        Me.txtJunProj.DataField = "JunProj"
        Me.txtJunProj.Height = 0.1666667!
        Me.txtJunProj.Left = 11.41667!
        Me.txtJunProj.Name = "txtJunProj"
        Me.txtJunProj.OutputFormat = resources.GetString("txtJunProj.OutputFormat")
        Me.txtJunProj.Style = "color: Black; font-family: Arial Narrow; font-size: 8pt; font-weight: normal; tex" &
    "t-align: right; white-space: nowrap"
        Me.txtJunProj.Tag = ""
        Me.txtJunProj.Text = "JunProj"
        Me.txtJunProj.Top = 0.25!
        Me.txtJunProj.Width = 0.6215278!
        '
        'txtTotalProj
        '
        Me.txtTotalProj.CanGrow = False
        Me.txtTotalProj.DataField = "TotalProj"
        Me.txtTotalProj.Height = 0.1666667!
        Me.txtTotalProj.Left = 12.25!
        Me.txtTotalProj.Name = "txtTotalProj"
        Me.txtTotalProj.OutputFormat = resources.GetString("txtTotalProj.OutputFormat")
        Me.txtTotalProj.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-space" &
    ": nowrap"
        Me.txtTotalProj.Tag = ""
        Me.txtTotalProj.Text = "TotalProj"
        Me.txtTotalProj.Top = 0.25!
        Me.txtTotalProj.Width = 1.083333!
        '
        'txtJulProjErr
        '
        Me.txtJulProjErr.DataField = "JulErr"
        Me.txtJulProjErr.Height = 0.1666667!
        Me.txtJulProjErr.Left = 2.916667!
        Me.txtJulProjErr.Name = "txtJulProjErr"
        Me.txtJulProjErr.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.txtJulProjErr.Tag = ""
        Me.txtJulProjErr.Text = "JulErr"
        Me.txtJulProjErr.Top = 0.25!
        Me.txtJulProjErr.Width = 0.2152778!
        '
        'txtAugProjErr
        '
        Me.txtAugProjErr.DataField = "AugErr"
        Me.txtAugProjErr.Height = 0.1666667!
        Me.txtAugProjErr.Left = 3.708333!
        Me.txtAugProjErr.Name = "txtAugProjErr"
        Me.txtAugProjErr.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.txtAugProjErr.Tag = ""
        Me.txtAugProjErr.Text = "AugErr"
        Me.txtAugProjErr.Top = 0.25!
        Me.txtAugProjErr.Width = 0.2083333!
        '
        'txtSepProjErr
        '
        Me.txtSepProjErr.DataField = "SepErr"
        Me.txtSepProjErr.Height = 0.1666667!
        Me.txtSepProjErr.Left = 4.541667!
        Me.txtSepProjErr.Name = "txtSepProjErr"
        Me.txtSepProjErr.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.txtSepProjErr.Tag = ""
        Me.txtSepProjErr.Text = "SepErr"
        Me.txtSepProjErr.Top = 0.25!
        Me.txtSepProjErr.Width = 0.2152778!
        '
        'txtOctProjErr
        '
        Me.txtOctProjErr.DataField = "OctErr"
        Me.txtOctProjErr.Height = 0.1666667!
        Me.txtOctProjErr.Left = 5.375!
        Me.txtOctProjErr.Name = "txtOctProjErr"
        Me.txtOctProjErr.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.txtOctProjErr.Tag = ""
        Me.txtOctProjErr.Text = "OctErr"
        Me.txtOctProjErr.Top = 0.25!
        Me.txtOctProjErr.Width = 0.2152778!
        '
        'txtNovProjErr
        '
        Me.txtNovProjErr.DataField = "NovErr"
        Me.txtNovProjErr.Height = 0.1666667!
        Me.txtNovProjErr.Left = 6.208333!
        Me.txtNovProjErr.Name = "txtNovProjErr"
        Me.txtNovProjErr.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.txtNovProjErr.Tag = ""
        Me.txtNovProjErr.Text = "NovErr"
        Me.txtNovProjErr.Top = 0.25!
        Me.txtNovProjErr.Width = 0.2152778!
        '
        'txtDecProjErr
        '
        Me.txtDecProjErr.DataField = "DecErr"
        Me.txtDecProjErr.Height = 0.1666667!
        Me.txtDecProjErr.Left = 7.041667!
        Me.txtDecProjErr.Name = "txtDecProjErr"
        Me.txtDecProjErr.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.txtDecProjErr.Tag = ""
        Me.txtDecProjErr.Text = "DecErr"
        Me.txtDecProjErr.Top = 0.25!
        Me.txtDecProjErr.Width = 0.2152778!
        '
        'txtJanProjErr
        '
        Me.txtJanProjErr.DataField = "JanErr"
        Me.txtJanProjErr.Height = 0.1666667!
        Me.txtJanProjErr.Left = 7.875!
        Me.txtJanProjErr.Name = "txtJanProjErr"
        Me.txtJanProjErr.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.txtJanProjErr.Tag = ""
        Me.txtJanProjErr.Text = "JanErr"
        Me.txtJanProjErr.Top = 0.25!
        Me.txtJanProjErr.Width = 0.2152778!
        '
        'txtFebProjErr
        '
        Me.txtFebProjErr.DataField = "FebErr"
        Me.txtFebProjErr.Height = 0.1666667!
        Me.txtFebProjErr.Left = 8.708333!
        Me.txtFebProjErr.Name = "txtFebProjErr"
        Me.txtFebProjErr.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.txtFebProjErr.Tag = ""
        Me.txtFebProjErr.Text = "FebErr"
        Me.txtFebProjErr.Top = 0.25!
        Me.txtFebProjErr.Width = 0.2152778!
        '
        'txtMarProjErr
        '
        Me.txtMarProjErr.DataField = "MarErr"
        Me.txtMarProjErr.Height = 0.1666667!
        Me.txtMarProjErr.Left = 9.541667!
        Me.txtMarProjErr.Name = "txtMarProjErr"
        Me.txtMarProjErr.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.txtMarProjErr.Tag = ""
        Me.txtMarProjErr.Text = "MarErr"
        Me.txtMarProjErr.Top = 0.25!
        Me.txtMarProjErr.Width = 0.2152778!
        '
        'txtAprProjErr
        '
        Me.txtAprProjErr.DataField = "AprErr"
        Me.txtAprProjErr.Height = 0.1666667!
        Me.txtAprProjErr.Left = 10.375!
        Me.txtAprProjErr.Name = "txtAprProjErr"
        Me.txtAprProjErr.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.txtAprProjErr.Tag = ""
        Me.txtAprProjErr.Text = "AprErr"
        Me.txtAprProjErr.Top = 0.25!
        Me.txtAprProjErr.Width = 0.2152778!
        '
        'txtMayProjErr
        '
        Me.txtMayProjErr.DataField = "MayErr"
        Me.txtMayProjErr.Height = 0.1666667!
        Me.txtMayProjErr.Left = 11.20833!
        Me.txtMayProjErr.Name = "txtMayProjErr"
        Me.txtMayProjErr.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.txtMayProjErr.Tag = ""
        Me.txtMayProjErr.Text = "MayErr"
        Me.txtMayProjErr.Top = 0.25!
        Me.txtMayProjErr.Width = 0.2152778!
        '
        'txtJunProjErr
        '
        Me.txtJunProjErr.DataField = "JunErr"
        Me.txtJunProjErr.Height = 0.1666667!
        Me.txtJunProjErr.Left = 12.04167!
        Me.txtJunProjErr.Name = "txtJunProjErr"
        Me.txtJunProjErr.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.txtJunProjErr.Tag = ""
        Me.txtJunProjErr.Text = "JunErr"
        Me.txtJunProjErr.Top = 0.25!
        Me.txtJunProjErr.Width = 0.2152778!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.ReportInfo1, Me.ReportInfo2, Me.Label119})
        Me.PageFooter.Name = "PageFooter"
        '
        'ReportInfo1
        '
        Me.ReportInfo1.CanShrink = True
        Me.ReportInfo1.FormatString = "{RunDateTime:M/d/yyyy h:mm tt}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal"
        Me.ReportInfo1.Top = 0!
        Me.ReportInfo1.Width = 3.1667!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = True
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.2!
        Me.ReportInfo2.Left = 10.205!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0!
        Me.ReportInfo2.Width = 3.125!
        '
        'ReportHeader
        '
        Me.ReportHeader.BackColor = System.Drawing.Color.White
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Height = 0!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.BackColor = System.Drawing.Color.White
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label96, Me.txtOverallProgramCount, Me.lblOverallActual, Me.lblOverallProj, Me.txtOverallJulActual, Me.txtOverallJulProj, Me.txtOverallAugActual, Me.txtOverallAugProj, Me.txtOverallSepActual, Me.txtOverallSepProj, Me.txtOverallOctActual, Me.txtOverallOctProj, Me.txtOverallNovActual, Me.txtOverallNovProj, Me.txtOverallDecActual, Me.txtOverallDecProj, Me.txtOverallJanActual, Me.txtOverallJanProj, Me.txtOverallFebActual, Me.txtOverallFebProj, Me.txtOverallMarActual, Me.txtOverallMarProj, Me.txtOverallAprActual, Me.txtOverallAprProj, Me.txtOverallMayActual, Me.txtOverallMayProj, Me.txtOverallJunActual, Me.txtOverallJunProj, Me.txtOverallTotalActual, Me.txtOverallTotalProj, Me.txtOverallJulPending, Me.txtOverallAugPending, Me.txtOverallSepPending, Me.txtOverallOctPending, Me.txtOverallNovPending, Me.txtOverallDecPending, Me.txtOverallJanPending, Me.txtOverallFebPending, Me.txtOverallMarPending, Me.txtOverallAprPending, Me.txtOverallMayPending, Me.txtOverallJunPending, Me.txtOverallTotalPending, Me.lblOverallPending, Me.txtOverallJulYTDPending, Me.txtOverallAugYTDPending, Me.txtOverallSepYTDPending, Me.txtOverallOctYTDPending, Me.txtOverallNovYTDPending, Me.txtOverallDecYTDPending, Me.txtOverallJanYTDPending, Me.txtOverallFebYTDPending, Me.txtOverallMarYTDPending, Me.txtOverallAprYTDPending, Me.txtOverallMayYTDPending, Me.txtOverallJunYTDPending, Me.txtOverallTotalYTDPending, Me.lblOverallYTDPending, Me.txtRevisedAnnualProjectionGrandTotal, Me.lblRevisedAnnualProjectionGrandTotal, Me.txtProgramCounter})
        Me.ReportFooter.Height = 1.208333!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'Label96
        '
        Me.Label96.Height = 0.1666667!
        Me.Label96.HyperLink = Nothing
        Me.Label96.Left = 0.08333334!
        Me.Label96.Name = "Label96"
        Me.Label96.Style = "color: Navy; font-size: 8pt; font-style: italic; font-weight: bold; text-align: le" &
    "ft"
        Me.Label96.Tag = ""
        Me.Label96.Text = "Grand Total:"
        Me.Label96.Top = 0!
        Me.Label96.Width = 0.8333333!
        '
        'txtOverallProgramCount
        '
        Me.txtOverallProgramCount.CanGrow = False
        Me.txtOverallProgramCount.DataField = "OverallProgramCount"
        Me.txtOverallProgramCount.Height = 0.1666667!
        Me.txtOverallProgramCount.Left = 1.125!
        Me.txtOverallProgramCount.Name = "txtOverallProgramCount"
        Me.txtOverallProgramCount.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap; ddo-char-set: 1"
        Me.txtOverallProgramCount.Tag = ""
        Me.txtOverallProgramCount.Text = "=IIf([txtProgramCounter]=1,CStr([txtProgramCounter]) & "" Program"",CStr([txtProgra" &
    "mCounter]) & "" Programs"")"
        Me.txtOverallProgramCount.Top = 0!
        Me.txtOverallProgramCount.Width = 0.875!
        '
        'lblOverallActual
        '
        Me.lblOverallActual.Height = 0.1666667!
        Me.lblOverallActual.HyperLink = Nothing
        Me.lblOverallActual.Left = 1.25!
        Me.lblOverallActual.Name = "lblOverallActual"
        Me.lblOverallActual.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.lblOverallActual.Tag = ""
        Me.lblOverallActual.Text = "Actual"
        Me.lblOverallActual.Top = 0.2083333!
        Me.lblOverallActual.Width = 0.7916667!
        '
        'lblOverallProj
        '
        Me.lblOverallProj.Height = 0.1666667!
        Me.lblOverallProj.HyperLink = Nothing
        Me.lblOverallProj.Left = 1.25!
        Me.lblOverallProj.Name = "lblOverallProj"
        Me.lblOverallProj.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.lblOverallProj.Tag = ""
        Me.lblOverallProj.Text = "Projected"
        Me.lblOverallProj.Top = 0.4166667!
        Me.lblOverallProj.Width = 0.7916667!
        '
        'txtOverallJulActual
        '
        Me.txtOverallJulActual.CanGrow = False
        Me.txtOverallJulActual.DataField = "JulActual"
        Me.txtOverallJulActual.Height = 0.1666667!
        Me.txtOverallJulActual.Left = 2.041667!
        Me.txtOverallJulActual.Name = "txtOverallJulActual"
        Me.txtOverallJulActual.OutputFormat = resources.GetString("txtOverallJulActual.OutputFormat")
        Me.txtOverallJulActual.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" &
    "e: nowrap; ddo-char-set: 1"
        Me.txtOverallJulActual.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtOverallJulActual.Tag = ""
        Me.txtOverallJulActual.Text = "=Sum([JulActual])"
        Me.txtOverallJulActual.Top = 0.2083333!
        Me.txtOverallJulActual.Width = 0.8402778!
        '
        'txtOverallJulProj
        '
        Me.txtOverallJulProj.CanGrow = False
        Me.txtOverallJulProj.DataField = "JulProj"
        Me.txtOverallJulProj.Height = 0.1666667!
        Me.txtOverallJulProj.Left = 2.041667!
        Me.txtOverallJulProj.Name = "txtOverallJulProj"
        Me.txtOverallJulProj.OutputFormat = resources.GetString("txtOverallJulProj.OutputFormat")
        Me.txtOverallJulProj.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" &
    "e: nowrap; ddo-char-set: 1"
        Me.txtOverallJulProj.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtOverallJulProj.Tag = ""
        Me.txtOverallJulProj.Text = "=Sum([JulProj])"
        Me.txtOverallJulProj.Top = 0.4166667!
        Me.txtOverallJulProj.Width = 0.8402778!
        '
        'txtOverallAugActual
        '
        Me.txtOverallAugActual.CanGrow = False
        Me.txtOverallAugActual.DataField = "AugActual"
        Me.txtOverallAugActual.Height = 0.1666667!
        Me.txtOverallAugActual.Left = 2.875!
        Me.txtOverallAugActual.Name = "txtOverallAugActual"
        Me.txtOverallAugActual.OutputFormat = resources.GetString("txtOverallAugActual.OutputFormat")
        Me.txtOverallAugActual.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" &
    "e: nowrap; ddo-char-set: 1"
        Me.txtOverallAugActual.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtOverallAugActual.Tag = ""
        Me.txtOverallAugActual.Text = "=Sum([AugActual])"
        Me.txtOverallAugActual.Top = 0.2083333!
        Me.txtOverallAugActual.Width = 0.8402778!
        '
        'txtOverallAugProj
        '
        Me.txtOverallAugProj.CanGrow = False
        Me.txtOverallAugProj.DataField = "AugProj"
        Me.txtOverallAugProj.Height = 0.1666667!
        Me.txtOverallAugProj.Left = 2.875!
        Me.txtOverallAugProj.Name = "txtOverallAugProj"
        Me.txtOverallAugProj.OutputFormat = resources.GetString("txtOverallAugProj.OutputFormat")
        Me.txtOverallAugProj.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" &
    "e: nowrap; ddo-char-set: 1"
        Me.txtOverallAugProj.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtOverallAugProj.Tag = ""
        Me.txtOverallAugProj.Text = "=Sum([AugProj])"
        Me.txtOverallAugProj.Top = 0.4166667!
        Me.txtOverallAugProj.Width = 0.8402778!
        '
        'txtOverallSepActual
        '
        Me.txtOverallSepActual.CanGrow = False
        Me.txtOverallSepActual.DataField = "SepActual"
        Me.txtOverallSepActual.Height = 0.1666667!
        Me.txtOverallSepActual.Left = 3.708333!
        Me.txtOverallSepActual.Name = "txtOverallSepActual"
        Me.txtOverallSepActual.OutputFormat = resources.GetString("txtOverallSepActual.OutputFormat")
        Me.txtOverallSepActual.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; white-spac" &
    "e: nowrap; ddo-char-set: 1"
        Me.txtOverallSepActual.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.GrandTotal
        Me.txtOverallSepActual.Tag = ""
        Me.txtOverallSepActual.Text = "=Sum([SepActual])"
        Me.txtOverallSepActual.Top = 0.2083333!
        Me.txtOverallSepActual.Width = 0.8402778!
    End Sub

End Class
