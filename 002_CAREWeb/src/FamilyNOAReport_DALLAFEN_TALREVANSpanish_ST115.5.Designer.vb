Partial Public Class FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST115
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_TALREVANSpanish_ST115))
        Dim OleDBDataSource4 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        CType(Me.CheckBox20, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.CheckBox20, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.43!
        CType(Me.CheckBox20, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox20"
        Me.CheckBox20.Style = ""
        Me.CheckBox20.Text = ""
        CType(Me.CheckBox20, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.083733!
        CType(Me.CheckBox20, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.CheckBox21, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Days1"
        CType(Me.CheckBox21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.CheckBox21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.94!
        CType(Me.CheckBox21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox21"
        Me.CheckBox21.Style = ""
        Me.CheckBox21.Text = ""
        CType(Me.CheckBox21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.084433!
        CType(Me.CheckBox21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.CheckBox22, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Weeks1"
        CType(Me.CheckBox22, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.CheckBox22, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.36!
        CType(Me.CheckBox22, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox22"
        Me.CheckBox22.Style = ""
        Me.CheckBox22.Text = ""
        CType(Me.CheckBox22, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.084433!
        CType(Me.CheckBox22, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.CheckBox23, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Months1"
        CType(Me.CheckBox23, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.CheckBox23, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.98!
        CType(Me.CheckBox23, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox23"
        Me.CheckBox23.Style = ""
        Me.CheckBox23.Text = ""
        CType(Me.CheckBox23, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.083733!
        CType(Me.CheckBox23, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.CheckBox35, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "LicensedCenter2"
        CType(Me.CheckBox35, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.CheckBox35, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.98!
        CType(Me.CheckBox35, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox35"
        Me.CheckBox35.Style = ""
        Me.CheckBox35.Text = ""
        CType(Me.CheckBox35, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.843333!
        CType(Me.CheckBox35, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.CheckBox36, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "LicenseExempt2"
        CType(Me.CheckBox36, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.CheckBox36, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.98!
        CType(Me.CheckBox36, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox36"
        Me.CheckBox36.Style = ""
        Me.CheckBox36.Text = ""
        CType(Me.CheckBox36, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.023332!
        CType(Me.CheckBox36, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.CheckBox37, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "LicensedFamilyChildCare2"
        CType(Me.CheckBox37, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.CheckBox37, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.822999!
        CType(Me.CheckBox37, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox37"
        Me.CheckBox37.Style = ""
        Me.CheckBox37.Text = ""
        CType(Me.CheckBox37, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.843333!
        CType(Me.CheckBox37, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.CheckBox28, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Hours3"
        CType(Me.CheckBox28, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.CheckBox28, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.43!
        CType(Me.CheckBox28, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox28"
        Me.CheckBox28.Style = ""
        Me.CheckBox28.Text = ""
        CType(Me.CheckBox28, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.673333!
        CType(Me.CheckBox28, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.CheckBox29, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Days3"
        CType(Me.CheckBox29, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.CheckBox29, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.94!
        CType(Me.CheckBox29, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox29"
        Me.CheckBox29.Style = ""
        Me.CheckBox29.Text = ""
        CType(Me.CheckBox29, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.673333!
        CType(Me.CheckBox29, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.CheckBox30, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Weeks3"
        CType(Me.CheckBox30, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.CheckBox30, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.36!
        CType(Me.CheckBox30, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox30"
        Me.CheckBox30.Style = ""
        Me.CheckBox30.Text = ""
        CType(Me.CheckBox30, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.673333!
        CType(Me.CheckBox30, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.CheckBox31, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Months3"
        CType(Me.CheckBox31, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.CheckBox31, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.98!
        CType(Me.CheckBox31, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox31"
        Me.CheckBox31.Style = ""
        Me.CheckBox31.Text = ""
        CType(Me.CheckBox31, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.673333!
        CType(Me.CheckBox31, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.CheckBox38, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "LicensedCenter3"
        CType(Me.CheckBox38, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.CheckBox38, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.98!
        CType(Me.CheckBox38, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox38"
        Me.CheckBox38.Style = ""
        Me.CheckBox38.Text = ""
        CType(Me.CheckBox38, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 8.623332!
        CType(Me.CheckBox38, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.CheckBox39, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "LicenseExempt3"
        CType(Me.CheckBox39, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.CheckBox39, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.98!
        CType(Me.CheckBox39, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox39"
        Me.CheckBox39.Style = ""
        Me.CheckBox39.Text = ""
        CType(Me.CheckBox39, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 8.803332!
        CType(Me.CheckBox39, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.CheckBox40, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "LicensedFamilyChildCare3"
        CType(Me.CheckBox40, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.125!
        CType(Me.CheckBox40, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.821999!
        CType(Me.CheckBox40, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox40"
        Me.CheckBox40.Style = ""
        Me.CheckBox40.Text = ""
        CType(Me.CheckBox40, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 8.623332!
        CType(Me.CheckBox40, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.125!
        CType(Me.CheckBox11, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ChangePaymentAmount"
        CType(Me.CheckBox11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1667!
        CType(Me.CheckBox11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.006999969!
        CType(Me.CheckBox11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox11"
        Me.CheckBox11.Style = ""
        Me.CheckBox11.Text = ""
        CType(Me.CheckBox11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.285332!
        CType(Me.CheckBox11, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1806!
        CType(Me.CheckBox12, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ChangeCalWORKsPaymentMethod"
        CType(Me.CheckBox12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1667!
        CType(Me.CheckBox12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.006999969!
        CType(Me.CheckBox12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox12"
        Me.CheckBox12.Style = ""
        Me.CheckBox12.Text = ""
        CType(Me.CheckBox12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 4.795333!
        CType(Me.CheckBox12, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1806!
        CType(Me.CheckBox13, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ChangeProvider"
        CType(Me.CheckBox13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1667!
        CType(Me.CheckBox13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.006999969!
        CType(Me.CheckBox13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox13"
        Me.CheckBox13.Style = ""
        Me.CheckBox13.Text = ""
        CType(Me.CheckBox13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 5.335333!
        CType(Me.CheckBox13, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1806!
        CType(Me.CheckBox14, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ChangeRequested"
        CType(Me.CheckBox14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1667!
        CType(Me.CheckBox14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.006999969!
        CType(Me.CheckBox14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox14"
        Me.CheckBox14.Style = ""
        Me.CheckBox14.Text = ""
        CType(Me.CheckBox14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.115333!
        CType(Me.CheckBox14, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1806!
        CType(Me.CheckBox15, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ChangedPaymentLimits"
        CType(Me.CheckBox15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1667!
        CType(Me.CheckBox15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.006999969!
        CType(Me.CheckBox15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox15"
        Me.CheckBox15.Style = ""
        Me.CheckBox15.Text = ""
        CType(Me.CheckBox15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.935333!
        CType(Me.CheckBox15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1806!
        CType(Me.CheckBox16, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "HoursChanged"
        CType(Me.CheckBox16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1667!
        CType(Me.CheckBox16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.006999969!
        CType(Me.CheckBox16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox16"
        Me.CheckBox16.Style = ""
        Me.CheckBox16.Text = ""
        CType(Me.CheckBox16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.755335!
        CType(Me.CheckBox16, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1806!
        CType(Me.CheckBox17, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "RateChanged"
        CType(Me.CheckBox17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1667!
        CType(Me.CheckBox17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.006999969!
        CType(Me.CheckBox17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox17"
        Me.CheckBox17.Style = ""
        Me.CheckBox17.Text = ""
        CType(Me.CheckBox17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.225333!
        CType(Me.CheckBox17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1806!
        CType(Me.CheckBox18, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ProviderChanged"
        CType(Me.CheckBox18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1667!
        CType(Me.CheckBox18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.006999969!
        CType(Me.CheckBox18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox18"
        Me.CheckBox18.Style = ""
        Me.CheckBox18.Text = ""
        CType(Me.CheckBox18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.405334!
        CType(Me.CheckBox18, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1806!
        CType(Me.CheckBox19, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "AgeChanged"
        CType(Me.CheckBox19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1667!
        CType(Me.CheckBox19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.006999969!
        CType(Me.CheckBox19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox19"
        Me.CheckBox19.Style = ""
        Me.CheckBox19.Text = ""
        CType(Me.CheckBox19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 6.585334!
        CType(Me.CheckBox19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1806!
        CType(Me.CheckBox41, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Other"
        CType(Me.CheckBox41, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1667!
        CType(Me.CheckBox41, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.006999969!
        CType(Me.CheckBox41, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "CheckBox41"
        Me.CheckBox41.Style = ""
        Me.CheckBox41.Text = ""
        CType(Me.CheckBox41, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 7.295333!
        CType(Me.CheckBox41, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.1806!
        CType(Me.TextBox1, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "NOADate"
        CType(Me.TextBox1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        CType(Me.TextBox1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.281583!
        CType(Me.TextBox1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox1"
        Me.TextBox1.OutputFormat = resources.GetString("TextBox1.OutputFormat")
        Me.TextBox1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        CType(Me.TextBox1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.TextBox1.Text = "NOADate"
        CType(Me.TextBox1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.375!
        CType(Me.TextBox1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.760417!
        CType(Me.Label21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label21.HyperLink = Nothing
        CType(Me.Label21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.000333!
        CType(Me.Label21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label21"
        Me.Label21.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        CType(Me.Label21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label21.Text = "Fecha:"
        CType(Me.Label21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.40625!
        CType(Me.Label21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.75!
        CType(Me.Line1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0!
        CType(Me.Line1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.239916!
        Me.Line1.LineWeight = 0!
        CType(Me.Line1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line1"
        CType(Me.Line1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.53125!
        CType(Me.Line1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.802084!
        Me.Line1.X1 = 5.239916!
        Me.Line1.X2 = 8.042!
        Me.Line1.Y1 = 0.53125!
        Me.Line1.Y2 = 0.53125!
        CType(Me.Label22, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label22.HyperLink = Nothing
        CType(Me.Label22, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.000333!
        CType(Me.Label22, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label22"
        Me.Label22.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        CType(Me.Label22, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label22.Text = "Nobre del Caso:"
        CType(Me.Label22, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.6145835!
        CType(Me.Label22, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.875!
        CType(Me.Line2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0!
        CType(Me.Line2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.239916!
        Me.Line2.LineWeight = 0!
        CType(Me.Line2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line2"
        CType(Me.Line2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.7395835!
        CType(Me.Line2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.802084!
        Me.Line2.X1 = 5.239916!
        Me.Line2.X2 = 8.042!
        Me.Line2.Y1 = 0.7395835!
        Me.Line2.Y2 = 0.7395835!
        CType(Me.Label24, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label24.HyperLink = Nothing
        CType(Me.Label24, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.000333!
        CType(Me.Label24, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label24"
        Me.Label24.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        CType(Me.Label24, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label24.Text = "Número del Caso:"
        CType(Me.Label24, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.8229165!
        CType(Me.Label24, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.9166667!
        CType(Me.Line3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0!
        CType(Me.Line3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.239916!
        Me.Line3.LineWeight = 0!
        CType(Me.Line3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line3"
        CType(Me.Line3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.9479165!
        CType(Me.Line3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.802084!
        Me.Line3.X1 = 5.239916!
        Me.Line3.X2 = 8.042!
        Me.Line3.Y1 = 0.9479165!
        Me.Line3.Y2 = 0.9479165!
        CType(Me.Label26, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label26.HyperLink = Nothing
        CType(Me.Label26, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.000333!
        CType(Me.Label26, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label26"
        Me.Label26.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        CType(Me.Label26, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label26.Text = "Nombre del Representante:"
        CType(Me.Label26, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.03125!
        CType(Me.Label26, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.28125!
        CType(Me.Line4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0!
        CType(Me.Line4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.239916!
        Me.Line4.LineWeight = 0!
        CType(Me.Line4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line4"
        CType(Me.Line4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.15625!
        CType(Me.Line4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.802084!
        Me.Line4.X1 = 5.239916!
        Me.Line4.X2 = 8.042!
        Me.Line4.Y1 = 1.15625!
        Me.Line4.Y2 = 1.15625!
        CType(Me.Label39, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label39.HyperLink = Nothing
        CType(Me.Label39, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.000333!
        CType(Me.Label39, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label39"
        Me.Label39.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        CType(Me.Label39, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label39.Text = "Firma del Representante:"
        CType(Me.Label39, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.239583!
        CType(Me.Label39, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.208333!
        CType(Me.Line5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0!
        CType(Me.Line5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.239916!
        Me.Line5.LineWeight = 0!
        CType(Me.Line5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line5"
        CType(Me.Line5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.364583!
        CType(Me.Line5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.802084!
        Me.Line5.X1 = 5.239916!
        Me.Line5.X2 = 8.042!
        Me.Line5.Y1 = 1.364583!
        Me.Line5.Y2 = 1.364583!
        CType(Me.Label40, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label40.HyperLink = Nothing
        CType(Me.Label40, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.000333!
        CType(Me.Label40, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label40"
        Me.Label40.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        CType(Me.Label40, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label40.Text = "Agencia:"
        CType(Me.Label40, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.447917!
        CType(Me.Label40, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.75!
        CType(Me.Line6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0!
        CType(Me.Line6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.239916!
        Me.Line6.LineWeight = 0!
        CType(Me.Line6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line6"
        CType(Me.Line6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.572917!
        CType(Me.Line6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.802084!
        Me.Line6.X1 = 5.239916!
        Me.Line6.X2 = 8.042!
        Me.Line6.Y1 = 1.572917!
        Me.Line6.Y2 = 1.572917!
        CType(Me.Label42, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label42.HyperLink = Nothing
        CType(Me.Label42, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.000333!
        CType(Me.Label42, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label42"
        Me.Label42.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        CType(Me.Label42, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label42.Text = "Teléfono:"
        CType(Me.Label42, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.65625!
        CType(Me.Label42, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.75!
        CType(Me.Line7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0!
        CType(Me.Line7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.239916!
        Me.Line7.LineWeight = 0!
        CType(Me.Line7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line7"
        CType(Me.Line7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.78125!
        CType(Me.Line7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.802084!
        Me.Line7.X1 = 5.239916!
        Me.Line7.X2 = 8.042!
        Me.Line7.Y1 = 1.78125!
        Me.Line7.Y2 = 1.78125!
        CType(Me.Label44, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label44.HyperLink = Nothing
        CType(Me.Label44, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.000333!
        CType(Me.Label44, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label44"
        Me.Label44.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        CType(Me.Label44, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label44.Text = "Dirección:"
        CType(Me.Label44, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.864583!
        CType(Me.Label44, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.75!
        CType(Me.Line8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0!
        CType(Me.Line8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.239916!
        Me.Line8.LineWeight = 0!
        CType(Me.Line8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line8"
        CType(Me.Line8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.020833!
        CType(Me.Line8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.802084!
        Me.Line8.X1 = 5.239916!
        Me.Line8.X2 = 8.042!
        Me.Line8.Y1 = 2.020833!
        Me.Line8.Y2 = 2.020833!
        Me.TextBox2.CanGrow = False
        CType(Me.TextBox2, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "FamilyName"
        CType(Me.TextBox2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        CType(Me.TextBox2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.281583!
        CType(Me.TextBox2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox2"
        Me.TextBox2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        CType(Me.TextBox2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.TextBox2.Text = "FamilyName"
        CType(Me.TextBox2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.5833335!
        CType(Me.TextBox2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.760417!
        Me.TextBox3.CanGrow = False
        CType(Me.TextBox3, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "CaseNumber"
        CType(Me.TextBox3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        CType(Me.TextBox3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.281583!
        CType(Me.TextBox3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox3"
        Me.TextBox3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        CType(Me.TextBox3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.TextBox3.Text = "CaseNumber"
        CType(Me.TextBox3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.7916665!
        CType(Me.TextBox3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.760417!
        Me.TextBox4.CanGrow = False
        CType(Me.TextBox4, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "SpecialistName"
        CType(Me.TextBox4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        CType(Me.TextBox4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.281583!
        CType(Me.TextBox4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox4"
        Me.TextBox4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        CType(Me.TextBox4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.TextBox4.Text = "SpecialistName"
        CType(Me.TextBox4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.0!
        CType(Me.TextBox4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.760417!
        Me.TextBox5.CanGrow = False
        CType(Me.TextBox5, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "AgencyName"
        CType(Me.TextBox5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        CType(Me.TextBox5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.280889!
        CType(Me.TextBox5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox5"
        Me.TextBox5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        CType(Me.TextBox5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.TextBox5.Text = "AgencyName"
        CType(Me.TextBox5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.416667!
        CType(Me.TextBox5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.761111!
        Me.TextBox6.CanGrow = False
        CType(Me.TextBox6, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "AgencyPhone"
        CType(Me.TextBox6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        CType(Me.TextBox6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.280889!
        CType(Me.TextBox6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox6"
        Me.TextBox6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        CType(Me.TextBox6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.TextBox6.Text = "=FormatField([AgencyPhone],""PhoneNumber"")"
        CType(Me.TextBox6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.625!
        CType(Me.TextBox6, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.761111!
        Me.TextBox7.CanGrow = False
        CType(Me.TextBox7, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "AgencyStreetAddress"
        CType(Me.TextBox7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        CType(Me.TextBox7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.280889!
        CType(Me.TextBox7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox7"
        Me.TextBox7.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        CType(Me.TextBox7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.TextBox7.Text = "AgencyStreetAddress"
        CType(Me.TextBox7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.864583!
        CType(Me.TextBox7, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.761111!
        Me.TextBox8.CanGrow = False
        CType(Me.TextBox8, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "AgencyCityStateZip"
        CType(Me.TextBox8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1458333!
        CType(Me.TextBox8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.280889!
        CType(Me.TextBox8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox8"
        Me.TextBox8.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        CType(Me.TextBox8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.TextBox8.Text = "AgencyCityStateZip"
        CType(Me.TextBox8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.072917!
        CType(Me.TextBox8, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.761111!
        CType(Me.Label47, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.3541667!
        Me.Label47.HyperLink = Nothing
        CType(Me.Label47, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.042!
        CType(Me.Label47, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label47"
        Me.Label47.Style = "color: Black; font-size: 20pt; font-weight: bold; text-align: left"
        CType(Me.Label47, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label47.Text = "NOTIFICACION DE ACCIÓN"
        CType(Me.Label47, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0!
        CType(Me.Label47, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.84375!
        CType(Me.Label53, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.2083333!
        Me.Label53.HyperLink = Nothing
        CType(Me.Label53, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.2295!
        CType(Me.Label53, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label53"
        Me.Label53.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: right"
        CType(Me.Label53, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label53.Text = "CALWORKS Cuidado Infantil - STAGE 1"
        CType(Me.Label53, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.08333349!
        CType(Me.Label53, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.208333!
        CType(Me.Line9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0!
        CType(Me.Line9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.239916!
        Me.Line9.LineWeight = 0!
        CType(Me.Line9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line9"
        CType(Me.Line9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 2.239583!
        CType(Me.Line9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.802084!
        Me.Line9.X1 = 5.239916!
        Me.Line9.X2 = 8.042!
        Me.Line9.Y1 = 2.239583!
        Me.Line9.Y2 = 2.239583!
        CType(Me.TextBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "NOAText"
        CType(Me.TextBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 1.541667!
        CType(Me.TextBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.2295!
        CType(Me.TextBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox9"
        Me.TextBox9.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        CType(Me.TextBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.TextBox9.Text = "=UCase([NOAText])"
        CType(Me.TextBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.46875!
        CType(Me.TextBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.572917!
        Me.GroupCounterFooter.Height = 0.0!
        CType(Me.GroupCounterFooter, GrapeCity.ActiveReports.SectionReportModel.Section).Name = "GroupCounterFooter"
        Me.MasterReport = False
        OleDBDataSource4.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReport2" &
    "000(5.18).mdb"
        OleDBDataSource4.SQL = "Select * from [qrptFamilyNOA_TALREVAN_ST115]"
        Me.DataSource = OleDBDataSource4
        Me.PageSettings.Margins.Bottom = 0.4!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.4!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.031251!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.NOAHeader)
        Me.Sections.Add(Me.GroupCounterHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupCounterFooter)
        Me.Sections.Add(Me.NOAFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; fo" &
            "nt-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label109, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label311, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label313, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label102, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label104, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label105, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label110, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label120, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label121, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label122, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label123, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label124, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label125, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label126, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label127, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label128, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label131, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label132, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label137, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label138, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label139, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label140, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label141, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHearingAddress1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHearingAddress2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHearingCityStateZipCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLocalLegalAidAddress1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLocalLegalAidAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLocalLegalAidCityStateZipCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label314, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
