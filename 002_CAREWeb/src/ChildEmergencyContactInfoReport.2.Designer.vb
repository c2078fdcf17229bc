Partial Public Class ChildEmergencyContactInfoReport
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ChildEmergencyContactInfoReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox41 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label51 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblTitle = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line25 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line26 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox23 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox25 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox26 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label37 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox27 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox28 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label38 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label39 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox29 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox24 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label40 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label41 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox30 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox31 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox32 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label42 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox33 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label43 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label44 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox34 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox35 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label45 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label46 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox36 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label47 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox37 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line23 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line24 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label48 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox38 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label49 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label50 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox39 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox40 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line27 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label52 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox42 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line28 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.TextBox17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line13 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line14 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line15 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label119 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line32 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ReportInfo2 = New GrapeCity.ActiveReports.SectionReportModel.ReportInfo()
        Me.TextBox19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label53 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line29 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line31 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label54 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox43 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label56 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label57 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox45 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox46 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label61 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line33 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line30 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox44 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label55 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox47 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label58 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label59 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox48 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox49 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label60 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line34 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtOtherReason = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line18 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.chckOther = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.chckHospital = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Line17 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line19 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line22 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line20 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupHeader3 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter3 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label62 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtTime = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line35 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label66 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label68 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line37 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line42 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line43 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line44 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GroupHeader4 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Line41 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GroupFooter4 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Line36 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label63 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line38 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line39 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line40 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label64 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label65 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.TextBox41,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label51,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox7,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lblTitle,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox10,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label14,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label30,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label31,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label32,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label15,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label20,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label16,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label17,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label4,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label5,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label6,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox3,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox4,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox5,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label7,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label8,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox6,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label9,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label10,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox8,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox9,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label11,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label12,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox11,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label13,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox14,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label19,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label28,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label33,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox16,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox23,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox25,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label34,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox26,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label36,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label37,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox27,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox28,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label38,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label39,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox29,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label18,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox12,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label29,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox24,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label35,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label40,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label41,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox30,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox31,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox32,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label42,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox33,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label43,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label44,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox34,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox35,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label45,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label46,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox36,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label47,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox37,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label48,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox38,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label49,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label50,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox39,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox40,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label52,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox42,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox17,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox13,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox15,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label27,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label119,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.ReportInfo2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox19,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label53,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label54,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox43,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label56,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label57,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox45,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox46,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label61,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox44,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label55,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox47,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label58,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label59,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox48,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.TextBox49,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label60,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label21,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtOtherReason,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label22,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.chckOther,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.chckHospital,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label23,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label24,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label25,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label26,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label62,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtTime,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label66,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label68,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label63,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label64,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.Label65,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me,System.ComponentModel.ISupportInitialize).BeginInit
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line6})
        Me.PageHeader.Height = 0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Line6
        '
        Me.Line6.Height = 0.0003318787!
        Me.Line6.Left = 0!
        Me.Line6.LineWeight = 1!
        Me.Line6.Name = "Line6"
        Me.Line6.Tag = ""
        Me.Line6.Top = 5.255001!
        Me.Line6.Width = 8!
        Me.Line6.X1 = 0!
        Me.Line6.X2 = 8!
        Me.Line6.Y1 = 5.255001!
        Me.Line6.Y2 = 5.255333!
        '
        'TextBox41
        '
        Me.TextBox41.CanGrow = false
        Me.TextBox41.DataField = "PrimaryWorkNumber"
        Me.TextBox41.Height = 0.186!
        Me.TextBox41.Left = 6.538!
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.OutputFormat = resources.GetString("TextBox41.OutputFormat")
        Me.TextBox41.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal" &
    "; text-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox41.Tag = ""
        Me.TextBox41.Text = "PrimaryWorkNumber"
        Me.TextBox41.Top = 4.056!
        Me.TextBox41.Width = 1.462001!
        '
        'Label51
        '
        Me.Label51.Height = 0.1320001!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 6.538!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label51.Tag = "DetachedLabel"
        Me.Label51.Text = "BUSINESS TELEPHONE"
        Me.Label51.Top = 3.865!
        Me.Label51.Width = 1.462!
        '
        'TextBox7
        '
        Me.TextBox7.CanGrow = false
        Me.TextBox7.DataField = "BirthDate"
        Me.TextBox7.Height = 0.1849999!
        Me.TextBox7.Left = 6.538!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.OutputFormat = resources.GetString("TextBox7.OutputFormat")
        Me.TextBox7.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox7.Tag = ""
        Me.TextBox7.Text = "BirthDate"
        Me.TextBox7.Top = 1.95!
        Me.TextBox7.Width = 1.399001!
        '
        'Label1
        '
        Me.Label1.Height = 0.1320001!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label1.Tag = "DetachedLabel"
        Me.Label1.Text = "CHILD’S NAME"
        Me.Label1.Top = 1.378!
        Me.Label1.Width = 1.506!
        '
        'lblTitle
        '
        Me.lblTitle.Height = 0.483!
        Me.lblTitle.HyperLink = Nothing
        Me.lblTitle.Left = 0!
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 1" &
    "2pt; font-weight: bold; text-align: left; ddo-char-set: 1"
        Me.lblTitle.Tag = ""
        Me.lblTitle.Text = "IDENTIFICATION AND EMERGENCY INFORMATION" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CHILD CARE CENTERS/FAMILY CHILD CARE" &
    " HOMES" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lblTitle.Top = 0.384!
        Me.lblTitle.Width = 4.378!
        '
        'TextBox10
        '
        Me.TextBox10.CanGrow = false
        Me.TextBox10.DataField = "LastName"
        Me.TextBox10.Height = 0.1859999!
        Me.TextBox10.Left = 0!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.OutputFormat = resources.GetString("TextBox10.OutputFormat")
        Me.TextBox10.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal" &
    "; text-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox10.Tag = ""
        Me.TextBox10.Text = "LastName"
        Me.TextBox10.Top = 1.569!
        Me.TextBox10.Width = 2.829!
        '
        'Label14
        '
        Me.Label14.Height = 0.219!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 0.09899998!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: center; ddo-char-set: 1"
        Me.Label14.Tag = "DetachedLabel"
        Me.Label14.Text = "ADDITIONAL PERSONS WHO MAY BE CALLED IN AN EMERGENCY"
        Me.Label14.Top = 4.298!
        Me.Label14.Width = 7.818!
        '
        'Label30
        '
        Me.Label30.Height = 0.2604167!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 0.00999999!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label30.Tag = "DetachedLabel"
        Me.Label30.Text = "STATE OF CALIFORNIA" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "HEALTH AND HUMAN SERVICES AGENCY"
        Me.Label30.Top = 0!
        Me.Label30.Width = 2.052!
        '
        'Label31
        '
        Me.Label31.Height = 0.384!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 4.668!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: right; ddo-char-set: 1"
        Me.Label31.Tag = "DetachedLabel"
        Me.Label31.Text = "CALIFORNIA DEPARTMENT OF SOCIAL SERVICES" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "COM" &
    "MUNITY CARE LICENSING DIVISION"
        Me.Label31.Top = 0!
        Me.Label31.Width = 3.332!
        '
        'Label32
        '
        Me.Label32.Height = 0.2604167!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 0!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label32.Tag = "DetachedLabel"
        Me.Label32.Text = "To Be Completed by Parent or Authorized Representative"
        Me.Label32.Top = 0.998!
        Me.Label32.Width = 4.378!
        '
        'Line25
        '
        Me.Line25.Height = 0!
        Me.Line25.Left = 0!
        Me.Line25.LineWeight = 1!
        Me.Line25.Name = "Line25"
        Me.Line25.Tag = ""
        Me.Line25.Top = 1.316!
        Me.Line25.Width = 8!
        Me.Line25.X1 = 0!
        Me.Line25.X2 = 8!
        Me.Line25.Y1 = 1.316!
        Me.Line25.Y2 = 1.316!
        '
        'Line2
        '
        Me.Line2.Height = 0.0003333092!
        Me.Line2.Left = 0!
        Me.Line2.LineWeight = 1!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 4.298!
        Me.Line2.Width = 8!
        Me.Line2.X1 = 0!
        Me.Line2.X2 = 8!
        Me.Line2.Y1 = 4.298!
        Me.Line2.Y2 = 4.298333!
        '
        'Label15
        '
        Me.Label15.Height = 0.2109992!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.093!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: center; ddo-char-set: 1"
        Me.Label15.Tag = "DetachedLabel"
        Me.Label15.Text = "NAME"
        Me.Label15.Top = 4.616001!
        Me.Label15.Width = 1.785!
        '
        'Label20
        '
        Me.Label20.Height = 0.2109992!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 6.431!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: center; ddo-char-set: 1"
        Me.Label20.Tag = "DetachedLabel"
        Me.Label20.Text = "RELATIONSHIP"
        Me.Label20.Top = 4.616001!
        Me.Label20.Width = 1.569!
        '
        'Label16
        '
        Me.Label16.Height = 0.2109992!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 4.668!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: center; ddo-char-set: 1"
        Me.Label16.Tag = "DetachedLabel"
        Me.Label16.Text = "TELEPHONE"
        Me.Label16.Top = 4.616001!
        Me.Label16.Width = 1.763!
        '
        'Label17
        '
        Me.Label17.Height = 0.2109992!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 2.042!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: center; ddo-char-set: 1"
        Me.Label17.Tag = "DetachedLabel"
        Me.Label17.Text = "ADDRESS" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label17.Top = 4.616001!
        Me.Label17.Width = 2.626!
        '
        'Line8
        '
        Me.Line8.Height = 0.210999!
        Me.Line8.Left = 6.421!
        Me.Line8.LineWeight = 1!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 4.616001!
        Me.Line8.Width = 0!
        Me.Line8.X1 = 6.421!
        Me.Line8.X2 = 6.421!
        Me.Line8.Y1 = 4.616001!
        Me.Line8.Y2 = 4.827!
        '
        'Line9
        '
        Me.Line9.Height = 0.210999!
        Me.Line9.Left = 4.668!
        Me.Line9.LineWeight = 1!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 4.616001!
        Me.Line9.Width = 9.536743E-07!
        Me.Line9.X1 = 4.668!
        Me.Line9.X2 = 4.668001!
        Me.Line9.Y1 = 4.616001!
        Me.Line9.Y2 = 4.827!
        '
        'Line11
        '
        Me.Line11.Height = 0.210999!
        Me.Line11.Left = 1.878!
        Me.Line11.LineWeight = 1!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 4.616001!
        Me.Line11.Width = 0!
        Me.Line11.X1 = 1.878!
        Me.Line11.X2 = 1.878!
        Me.Line11.Y1 = 4.616001!
        Me.Line11.Y2 = 4.827!
        '
        'Label2
        '
        Me.Label2.Height = 0.1320001!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 1.506!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label2.Tag = "DetachedLabel"
        Me.Label2.Text = "LAST"
        Me.Label2.Top = 1.378!
        Me.Label2.Width = 1.506!
        '
        'Label3
        '
        Me.Label3.Height = 0.1320001!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 3.012!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label3.Tag = "DetachedLabel"
        Me.Label3.Text = "MIDDLE"
        Me.Label3.Top = 1.378!
        Me.Label3.Width = 1.289!
        '
        'Label4
        '
        Me.Label4.Height = 0.1320001!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 4.301!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label4.Tag = "DetachedLabel"
        Me.Label4.Text = "FIRST"
        Me.Label4.Top = 1.378!
        Me.Label4.Width = 1.414!
        '
        'Label5
        '
        Me.Label5.Height = 0.1320001!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 5.782!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label5.Tag = "DetachedLabel"
        Me.Label5.Text = "SEX"
        Me.Label5.Top = 1.378!
        Me.Label5.Width = 0.5890002!
        '
        'Label6
        '
        Me.Label6.Height = 0.1320001!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 6.538!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label6.Tag = "DetachedLabel"
        Me.Label6.Text = "TELEPHONE"
        Me.Label6.Top = 1.378!
        Me.Label6.Width = 1.462!
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = false
        Me.TextBox2.DataField = "MiddleName"
        Me.TextBox2.Height = 0.1859999!
        Me.TextBox2.Left = 3.012!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.OutputFormat = resources.GetString("TextBox2.OutputFormat")
        Me.TextBox2.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: center; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "MiddleName"
        Me.TextBox2.Top = 1.569!
        Me.TextBox2.Width = 1.289!
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = false
        Me.TextBox3.DataField = "FirstName"
        Me.TextBox3.Height = 0.1859999!
        Me.TextBox3.Left = 4.301!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.OutputFormat = resources.GetString("TextBox3.OutputFormat")
        Me.TextBox3.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: center; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "FirstName"
        Me.TextBox3.Top = 1.569!
        Me.TextBox3.Width = 1.414!
        '
        'TextBox4
        '
        Me.TextBox4.CanGrow = false
        Me.TextBox4.DataField = "Gender"
        Me.TextBox4.Height = 0.1859999!
        Me.TextBox4.Left = 5.782!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.OutputFormat = resources.GetString("TextBox4.OutputFormat")
        Me.TextBox4.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "Gender"
        Me.TextBox4.Top = 1.569!
        Me.TextBox4.Width = 0.7210002!
        '
        'Line26
        '
        Me.Line26.Height = 0!
        Me.Line26.Left = 0!
        Me.Line26.LineWeight = 1!
        Me.Line26.Name = "Line26"
        Me.Line26.Tag = ""
        Me.Line26.Top = 1.378!
        Me.Line26.Width = 7.999999!
        Me.Line26.X1 = 0!
        Me.Line26.X2 = 7.999999!
        Me.Line26.Y1 = 1.378!
        Me.Line26.Y2 = 1.378!
        '
        'TextBox5
        '
        Me.TextBox5.CanGrow = false
        Me.TextBox5.DataField = "PrimaryHomeNumber"
        Me.TextBox5.Height = 0.186!
        Me.TextBox5.Left = 6.538!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.OutputFormat = resources.GetString("TextBox5.OutputFormat")
        Me.TextBox5.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "PrimaryHomeNumber"
        Me.TextBox5.Top = 1.569!
        Me.TextBox5.Width = 1.462001!
        '
        'Label7
        '
        Me.Label7.Height = 0.1320001!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 5.782!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label7.Tag = "DetachedLabel"
        Me.Label7.Text = "ZIP"
        Me.Label7.Top = 1.755!
        Me.Label7.Width = 0.5890002!
        '
        'Label8
        '
        Me.Label8.Height = 0.1320001!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 6.538!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label8.Tag = "DetachedLabel"
        Me.Label8.Text = "BIRTHDATE"
        Me.Label8.Top = 1.759!
        Me.Label8.Width = 1.462!
        '
        'TextBox6
        '
        Me.TextBox6.CanGrow = false
        Me.TextBox6.DataField = "ZipCode"
        Me.TextBox6.Height = 0.1859999!
        Me.TextBox6.Left = 5.782!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.OutputFormat = resources.GetString("TextBox6.OutputFormat")
        Me.TextBox6.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "Zip"
        Me.TextBox6.Top = 1.95!
        Me.TextBox6.Width = 0.756!
        '
        'Label9
        '
        Me.Label9.Height = 0.1320001!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 3.491!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label9.Tag = "DetachedLabel"
        Me.Label9.Text = "CITY"
        Me.Label9.Top = 1.755!
        Me.Label9.Width = 1.506!
        '
        'Label10
        '
        Me.Label10.Height = 0.1320001!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 5.244!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label10.Tag = "DetachedLabel"
        Me.Label10.Text = "STATE"
        Me.Label10.Top = 1.755!
        Me.Label10.Width = 0.4710002!
        '
        'TextBox8
        '
        Me.TextBox8.CanGrow = false
        Me.TextBox8.DataField = "City"
        Me.TextBox8.Height = 0.1859999!
        Me.TextBox8.Left = 3.491!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.OutputFormat = resources.GetString("TextBox8.OutputFormat")
        Me.TextBox8.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox8.Tag = ""
        Me.TextBox8.Text = "City"
        Me.TextBox8.Top = 1.946!
        Me.TextBox8.Width = 1.689!
        '
        'TextBox9
        '
        Me.TextBox9.CanGrow = false
        Me.TextBox9.DataField = "State"
        Me.TextBox9.Height = 0.1859999!
        Me.TextBox9.Left = 5.244!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.OutputFormat = resources.GetString("TextBox9.OutputFormat")
        Me.TextBox9.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox9.Tag = ""
        Me.TextBox9.Text = "State"
        Me.TextBox9.Top = 1.946!
        Me.TextBox9.Width = 0.4710002!
        '
        'Label11
        '
        Me.Label11.Height = 0.1320001!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label11.Tag = "DetachedLabel"
        Me.Label11.Text = "ADDRESS                    NUMBER"
        Me.Label11.Top = 1.759!
        Me.Label11.Width = 1.798!
        '
        'Label12
        '
        Me.Label12.Height = 0.1320001!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 1.798!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label12.Tag = "DetachedLabel"
        Me.Label12.Text = "STREET"
        Me.Label12.Top = 1.759!
        Me.Label12.Width = 1.214!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0!
        Me.Line1.LineWeight = 1!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 1.755!
        Me.Line1.Width = 8!
        Me.Line1.X1 = 0!
        Me.Line1.X2 = 8!
        Me.Line1.Y1 = 1.755!
        Me.Line1.Y2 = 1.755!
        '
        'TextBox11
        '
        Me.TextBox11.CanGrow = false
        Me.TextBox11.DataField = "Address"
        Me.TextBox11.Height = 0.1859999!
        Me.TextBox11.Left = 0!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.OutputFormat = resources.GetString("TextBox11.OutputFormat")
        Me.TextBox11.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox11.Tag = ""
        Me.TextBox11.Text = "Address"
        Me.TextBox11.Top = 1.949!
        Me.TextBox11.Width = 3.429!
        '
        'Line3
        '
        Me.Line3.Height = 0.0003330708!
        Me.Line3.Left = 0!
        Me.Line3.LineWeight = 1!
        Me.Line3.Name = "Line3"
        Me.Line3.Tag = ""
        Me.Line3.Top = 2.135334!
        Me.Line3.Width = 8!
        Me.Line3.X1 = 0!
        Me.Line3.X2 = 8!
        Me.Line3.Y1 = 2.135334!
        Me.Line3.Y2 = 2.135667!
        '
        'Label13
        '
        Me.Label13.Height = 0.1320001!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label13.Tag = "DetachedLabel"
        Me.Label13.Text = "FATHER’S/GUARDIAN’S/FATHER’S DOMESTIC PARTNER’S NAME    LAST"
        Me.Label13.Top = 2.208!
        Me.Label13.Width = 3.948!
        '
        'TextBox14
        '
        Me.TextBox14.CanGrow = false
        Me.TextBox14.DataField = "PrimaryParentLastName"
        Me.TextBox14.Height = 0.1859999!
        Me.TextBox14.Left = 0!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.OutputFormat = resources.GetString("TextBox14.OutputFormat")
        Me.TextBox14.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox14.Tag = ""
        Me.TextBox14.Text = "PrimaryLastName"
        Me.TextBox14.Top = 2.399!
        Me.TextBox14.Width = 3.622!
        '
        'Label19
        '
        Me.Label19.Height = 0.1320001!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 3.708!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label19.Tag = "DetachedLabel"
        Me.Label19.Text = "MIDDLE"
        Me.Label19.Top = 2.208!
        Me.Label19.Width = 1.289!
        '
        'Label28
        '
        Me.Label28.Height = 0.1320001!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 4.997!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label28.Tag = "DetachedLabel"
        Me.Label28.Text = "FIRST"
        Me.Label28.Top = 2.208!
        Me.Label28.Width = 1.506!
        '
        'Label33
        '
        Me.Label33.Height = 0.1909999!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 6.538!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label33.Tag = "DetachedLabel"
        Me.Label33.Text = "BUSINESS TELEPHONE"
        Me.Label33.Top = 2.208!
        Me.Label33.Width = 1.462!
        '
        'TextBox16
        '
        Me.TextBox16.CanGrow = false
        Me.TextBox16.DataField = "PrimaryParentMiddleName"
        Me.TextBox16.Height = 0.1859999!
        Me.TextBox16.Left = 3.708!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.OutputFormat = resources.GetString("TextBox16.OutputFormat")
        Me.TextBox16.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: center; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox16.Tag = ""
        Me.TextBox16.Text = "PrimaryParentMiddleName"
        Me.TextBox16.Top = 2.399!
        Me.TextBox16.Width = 1.289!
        '
        'TextBox23
        '
        Me.TextBox23.CanGrow = false
        Me.TextBox23.DataField = "PrimaryParentFirstName"
        Me.TextBox23.Height = 0.1859999!
        Me.TextBox23.Left = 5.089!
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.OutputFormat = resources.GetString("TextBox23.OutputFormat")
        Me.TextBox23.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: center; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox23.Tag = ""
        Me.TextBox23.Text = "PrimaryParentFirstName"
        Me.TextBox23.Top = 2.399!
        Me.TextBox23.Width = 1.414!
        '
        'TextBox25
        '
        Me.TextBox25.CanGrow = false
        Me.TextBox25.DataField = "PrimaryWorkNumber"
        Me.TextBox25.Height = 0.186!
        Me.TextBox25.Left = 6.538!
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.OutputFormat = resources.GetString("TextBox25.OutputFormat")
        Me.TextBox25.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox25.Tag = ""
        Me.TextBox25.Text = "PrimaryWorkNumber"
        Me.TextBox25.Top = 2.399!
        Me.TextBox25.Width = 1.462001!
        '
        'Label34
        '
        Me.Label34.Height = 0.1320001!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 5.782!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label34.Tag = "DetachedLabel"
        Me.Label34.Text = "ZIP"
        Me.Label34.Top = 2.589!
        Me.Label34.Width = 0.756!
        '
        'TextBox26
        '
        Me.TextBox26.CanGrow = false
        Me.TextBox26.DataField = "ZipCode"
        Me.TextBox26.Height = 0.1859999!
        Me.TextBox26.Left = 5.782!
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.OutputFormat = resources.GetString("TextBox26.OutputFormat")
        Me.TextBox26.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox26.Tag = ""
        Me.TextBox26.Text = "Zip"
        Me.TextBox26.Top = 2.78!
        Me.TextBox26.Width = 0.756!
        '
        'Label36
        '
        Me.Label36.Height = 0.1320001!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 3.491!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label36.Tag = "DetachedLabel"
        Me.Label36.Text = "CITY"
        Me.Label36.Top = 2.585!
        Me.Label36.Width = 1.506!
        '
        'Label37
        '
        Me.Label37.Height = 0.1320001!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 5.18!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label37.Tag = "DetachedLabel"
        Me.Label37.Text = "STATE"
        Me.Label37.Top = 2.589!
        Me.Label37.Width = 0.4710002!
        '
        'TextBox27
        '
        Me.TextBox27.CanGrow = false
        Me.TextBox27.DataField = "City"
        Me.TextBox27.Height = 0.1859999!
        Me.TextBox27.Left = 3.491!
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.OutputFormat = resources.GetString("TextBox27.OutputFormat")
        Me.TextBox27.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox27.Tag = ""
        Me.TextBox27.Text = "City"
        Me.TextBox27.Top = 2.776!
        Me.TextBox27.Width = 1.689!
        '
        'TextBox28
        '
        Me.TextBox28.CanGrow = false
        Me.TextBox28.DataField = "State"
        Me.TextBox28.Height = 0.1859999!
        Me.TextBox28.Left = 5.18!
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.OutputFormat = resources.GetString("TextBox28.OutputFormat")
        Me.TextBox28.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox28.Tag = ""
        Me.TextBox28.Text = "State"
        Me.TextBox28.Top = 2.78!
        Me.TextBox28.Width = 0.5349998!
        '
        'Label38
        '
        Me.Label38.Height = 0.1320001!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 0!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label38.Tag = "DetachedLabel"
        Me.Label38.Text = "HOME ADDRESS               NUMBER"
        Me.Label38.Top = 2.589!
        Me.Label38.Width = 1.798!
        '
        'Label39
        '
        Me.Label39.Height = 0.1320001!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 1.798!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label39.Tag = "DetachedLabel"
        Me.Label39.Text = "STREET"
        Me.Label39.Top = 2.589!
        Me.Label39.Width = 1.214!
        '
        'Line4
        '
        Me.Line4.Height = 0!
        Me.Line4.Left = 0!
        Me.Line4.LineWeight = 1!
        Me.Line4.Name = "Line4"
        Me.Line4.Tag = ""
        Me.Line4.Top = 2.585!
        Me.Line4.Width = 8!
        Me.Line4.X1 = 0!
        Me.Line4.X2 = 8!
        Me.Line4.Y1 = 2.585!
        Me.Line4.Y2 = 2.585!
        '
        'TextBox29
        '
        Me.TextBox29.CanGrow = false
        Me.TextBox29.DataField = "Address"
        Me.TextBox29.Height = 0.1859999!
        Me.TextBox29.Left = 0!
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.OutputFormat = resources.GetString("TextBox29.OutputFormat")
        Me.TextBox29.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox29.Tag = ""
        Me.TextBox29.Text = "PrimaryAddress"
        Me.TextBox29.Top = 2.779!
        Me.TextBox29.Width = 3.429!
        '
        'Label18
        '
        Me.Label18.Height = 0.1320001!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 6.538!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label18.Tag = "DetachedLabel"
        Me.Label18.Text = "TELEPHONE"
        Me.Label18.Top = 2.589!
        Me.Label18.Width = 1.462!
        '
        'TextBox12
        '
        Me.TextBox12.CanGrow = false
        Me.TextBox12.DataField = "PrimaryHomeNumber"
        Me.TextBox12.Height = 0.186!
        Me.TextBox12.Left = 6.538!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.OutputFormat = resources.GetString("TextBox12.OutputFormat")
        Me.TextBox12.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox12.Tag = ""
        Me.TextBox12.Text = "PrimaryHomeNumber"
        Me.TextBox12.Top = 2.78!
        Me.TextBox12.Width = 1.462002!
        '
        'Line7
        '
        Me.Line7.Height = 0.0003340244!
        Me.Line7.Left = 0!
        Me.Line7.LineWeight = 1!
        Me.Line7.Name = "Line7"
        Me.Line7.Tag = ""
        Me.Line7.Top = 2.965333!
        Me.Line7.Width = 8!
        Me.Line7.X1 = 0!
        Me.Line7.X2 = 8!
        Me.Line7.Y1 = 2.965333!
        Me.Line7.Y2 = 2.965667!
        '
        'Label29
        '
        Me.Label29.Height = 0.1320001!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 0!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label29.Tag = "DetachedLabel"
        Me.Label29.Text = "MOTHER’S/GUARDIAN’S/MOTHER’S DOMESTIC PARTNER’S NAME    LAST"
        Me.Label29.Top = 3.049!
        Me.Label29.Width = 3.948!
        '
        'TextBox24
        '
        Me.TextBox24.CanGrow = false
        Me.TextBox24.DataField = "SecondaryParentLastName"
        Me.TextBox24.Height = 0.1859999!
        Me.TextBox24.Left = 0!
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.OutputFormat = resources.GetString("TextBox24.OutputFormat")
        Me.TextBox24.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox24.Tag = ""
        Me.TextBox24.Text = "SecondaryLastName"
        Me.TextBox24.Top = 3.24!
        Me.TextBox24.Width = 3.622!
        '
        'Label35
        '
        Me.Label35.Height = 0.1320001!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 3.708001!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label35.Tag = "DetachedLabel"
        Me.Label35.Text = "MIDDLE"
        Me.Label35.Top = 3.049!
        Me.Label35.Width = 1.288999!
        '
        'Label40
        '
        Me.Label40.Height = 0.1320001!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 4.997!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label40.Tag = "DetachedLabel"
        Me.Label40.Text = "FIRST"
        Me.Label40.Top = 3.049!
        Me.Label40.Width = 1.506!
        '
        'Label41
        '
        Me.Label41.Height = 0.1910001!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 6.538!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label41.Tag = "DetachedLabel"
        Me.Label41.Text = "BUSINESS TELEPHONE"
        Me.Label41.Top = 3.049!
        Me.Label41.Width = 1.462!
        '
        'TextBox30
        '
        Me.TextBox30.CanGrow = false
        Me.TextBox30.DataField = "SecondaryParentMiddleName"
        Me.TextBox30.Height = 0.1859999!
        Me.TextBox30.Left = 3.708001!
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.OutputFormat = resources.GetString("TextBox30.OutputFormat")
        Me.TextBox30.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: center; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox30.Tag = ""
        Me.TextBox30.Text = "SecondaryParentMiddleName"
        Me.TextBox30.Top = 3.24!
        Me.TextBox30.Width = 1.288999!
        '
        'TextBox31
        '
        Me.TextBox31.CanGrow = false
        Me.TextBox31.DataField = "SecondaryParentFirstName"
        Me.TextBox31.Height = 0.1859999!
        Me.TextBox31.Left = 5.089!
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.OutputFormat = resources.GetString("TextBox31.OutputFormat")
        Me.TextBox31.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: center; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox31.Tag = ""
        Me.TextBox31.Text = "SecondaryParentFirstName"
        Me.TextBox31.Top = 3.24!
        Me.TextBox31.Width = 1.414!
        '
        'TextBox32
        '
        Me.TextBox32.CanGrow = false
        Me.TextBox32.DataField = "SecondaryWorkNumber"
        Me.TextBox32.Height = 0.186!
        Me.TextBox32.Left = 6.538!
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.OutputFormat = resources.GetString("TextBox32.OutputFormat")
        Me.TextBox32.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox32.Tag = ""
        Me.TextBox32.Text = "SecondaryWorkNumber"
        Me.TextBox32.Top = 3.24!
        Me.TextBox32.Width = 1.462001!
        '
        'Label42
        '
        Me.Label42.Height = 0.1320001!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 5.782!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label42.Tag = "DetachedLabel"
        Me.Label42.Text = "ZIP"
        Me.Label42.Top = 3.43!
        Me.Label42.Width = 0.756!
        '
        'TextBox33
        '
        Me.TextBox33.CanGrow = false
        Me.TextBox33.DataField = "ZipCode"
        Me.TextBox33.Height = 0.1859999!
        Me.TextBox33.Left = 5.782!
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.OutputFormat = resources.GetString("TextBox33.OutputFormat")
        Me.TextBox33.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox33.Tag = ""
        Me.TextBox33.Text = "Zip"
        Me.TextBox33.Top = 3.621!
        Me.TextBox33.Width = 0.756!
        '
        'Label43
        '
        Me.Label43.Height = 0.1320001!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 3.491!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label43.Tag = "DetachedLabel"
        Me.Label43.Text = "CITY"
        Me.Label43.Top = 3.426!
        Me.Label43.Width = 1.506!
        '
        'Label44
        '
        Me.Label44.Height = 0.1320001!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 5.18!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label44.Tag = "DetachedLabel"
        Me.Label44.Text = "STATE"
        Me.Label44.Top = 3.43!
        Me.Label44.Width = 0.5349998!
        '
        'TextBox34
        '
        Me.TextBox34.CanGrow = false
        Me.TextBox34.DataField = "City"
        Me.TextBox34.Height = 0.1859999!
        Me.TextBox34.Left = 3.491!
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.OutputFormat = resources.GetString("TextBox34.OutputFormat")
        Me.TextBox34.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox34.Tag = ""
        Me.TextBox34.Text = "City"
        Me.TextBox34.Top = 3.617!
        Me.TextBox34.Width = 1.689!
        '
        'TextBox35
        '
        Me.TextBox35.CanGrow = false
        Me.TextBox35.DataField = "State"
        Me.TextBox35.Height = 0.1859999!
        Me.TextBox35.Left = 5.18!
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.OutputFormat = resources.GetString("TextBox35.OutputFormat")
        Me.TextBox35.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox35.Tag = ""
        Me.TextBox35.Text = "State"
        Me.TextBox35.Top = 3.621!
        Me.TextBox35.Width = 0.5349998!
        '
        'Label45
        '
        Me.Label45.Height = 0.1320001!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 0!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label45.Tag = "DetachedLabel"
        Me.Label45.Text = "HOME ADDRESS               NUMBER"
        Me.Label45.Top = 3.43!
        Me.Label45.Width = 1.798!
        '
        'Label46
        '
        Me.Label46.Height = 0.1320001!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 1.798!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label46.Tag = "DetachedLabel"
        Me.Label46.Text = "STREET"
        Me.Label46.Top = 3.43!
        Me.Label46.Width = 1.214!
        '
        'Line10
        '
        Me.Line10.Height = 0!
        Me.Line10.Left = 0!
        Me.Line10.LineWeight = 1!
        Me.Line10.Name = "Line10"
        Me.Line10.Tag = ""
        Me.Line10.Top = 3.426!
        Me.Line10.Width = 8!
        Me.Line10.X1 = 0!
        Me.Line10.X2 = 8!
        Me.Line10.Y1 = 3.426!
        Me.Line10.Y2 = 3.426!
        '
        'TextBox36
        '
        Me.TextBox36.CanGrow = false
        Me.TextBox36.DataField = "Address"
        Me.TextBox36.Height = 0.1859999!
        Me.TextBox36.Left = 0!
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.OutputFormat = resources.GetString("TextBox36.OutputFormat")
        Me.TextBox36.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox36.Tag = ""
        Me.TextBox36.Text = "PrimaryAddress"
        Me.TextBox36.Top = 3.62!
        Me.TextBox36.Width = 3.429!
        '
        'Label47
        '
        Me.Label47.Height = 0.1320001!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 6.538!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label47.Tag = "DetachedLabel"
        Me.Label47.Text = "TELEPHONE"
        Me.Label47.Top = 3.43!
        Me.Label47.Width = 1.462!
        '
        'TextBox37
        '
        Me.TextBox37.CanGrow = false
        Me.TextBox37.DataField = "SecondaryHomeNumber"
        Me.TextBox37.Height = 0.186!
        Me.TextBox37.Left = 6.538!
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.OutputFormat = resources.GetString("TextBox37.OutputFormat")
        Me.TextBox37.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox37.Tag = ""
        Me.TextBox37.Text = "SecondaryHomeNumber"
        Me.TextBox37.Top = 3.621001!
        Me.TextBox37.Width = 1.462001!
        '
        'Line16
        '
        Me.Line16.Height = 0.0003340244!
        Me.Line16.Left = 0!
        Me.Line16.LineWeight = 1!
        Me.Line16.Name = "Line16"
        Me.Line16.Tag = ""
        Me.Line16.Top = 3.806334!
        Me.Line16.Width = 8!
        Me.Line16.X1 = 0!
        Me.Line16.X2 = 8!
        Me.Line16.Y1 = 3.806334!
        Me.Line16.Y2 = 3.806668!
        '
        'Line23
        '
        Me.Line23.Height = 2.92!
        Me.Line23.Left = 6.538!
        Me.Line23.LineWeight = 1!
        Me.Line23.Name = "Line23"
        Me.Line23.Top = 1.378!
        Me.Line23.Width = 0!
        Me.Line23.X1 = 6.538!
        Me.Line23.X2 = 6.538!
        Me.Line23.Y1 = 1.378!
        Me.Line23.Y2 = 4.298!
        '
        'Line24
        '
        Me.Line24.Height = 0.377!
        Me.Line24.Left = 5.782!
        Me.Line24.LineWeight = 1!
        Me.Line24.Name = "Line24"
        Me.Line24.Top = 1.382!
        Me.Line24.Width = 0!
        Me.Line24.X1 = 5.782!
        Me.Line24.X2 = 5.782!
        Me.Line24.Y1 = 1.382!
        Me.Line24.Y2 = 1.759!
        '
        'Label48
        '
        Me.Label48.Height = 0.1320001!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 0!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label48.Tag = "DetachedLabel"
        Me.Label48.Text = "PERSON RESPONSIBLE FOR CHILD    LAST"
        Me.Label48.Top = 3.865!
        Me.Label48.Width = 2.273!
        '
        'TextBox38
        '
        Me.TextBox38.CanGrow = false
        Me.TextBox38.DataField = "PrimaryParentLastName"
        Me.TextBox38.Height = 0.1859999!
        Me.TextBox38.Left = 0!
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.OutputFormat = resources.GetString("TextBox38.OutputFormat")
        Me.TextBox38.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox38.Tag = ""
        Me.TextBox38.Text = "PrimaryParentLastName"
        Me.TextBox38.Top = 4.056!
        Me.TextBox38.Width = 2.273!
        '
        'Label49
        '
        Me.Label49.Height = 0.1320001!
        Me.Label49.HyperLink = Nothing
        Me.Label49.Left = 2.327!
        Me.Label49.Name = "Label49"
        Me.Label49.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label49.Tag = "DetachedLabel"
        Me.Label49.Text = "MIDDLE"
        Me.Label49.Top = 3.865!
        Me.Label49.Width = 1.189!
        '
        'Label50
        '
        Me.Label50.Height = 0.1320001!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 3.53!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label50.Tag = "DetachedLabel"
        Me.Label50.Text = "FIRST"
        Me.Label50.Top = 3.865!
        Me.Label50.Width = 1.506!
        '
        'TextBox39
        '
        Me.TextBox39.CanGrow = false
        Me.TextBox39.DataField = "PrimaryParentMiddleName"
        Me.TextBox39.Height = 0.1859999!
        Me.TextBox39.Left = 2.327!
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.OutputFormat = resources.GetString("TextBox39.OutputFormat")
        Me.TextBox39.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: center; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox39.Tag = ""
        Me.TextBox39.Text = "PrimaryParentMiddleName"
        Me.TextBox39.Top = 4.056!
        Me.TextBox39.Width = 1.189!
        '
        'TextBox40
        '
        Me.TextBox40.CanGrow = false
        Me.TextBox40.DataField = "PrimaryParentFirstName"
        Me.TextBox40.Height = 0.1859999!
        Me.TextBox40.Left = 3.53!
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.OutputFormat = resources.GetString("TextBox40.OutputFormat")
        Me.TextBox40.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: center; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox40.Tag = ""
        Me.TextBox40.Text = "PrimaryParentFirstName"
        Me.TextBox40.Top = 4.056!
        Me.TextBox40.Width = 1.506!
        '
        'Line5
        '
        Me.Line5.Height = 0.0003328323!
        Me.Line5.Left = 0!
        Me.Line5.LineWeight = 1!
        Me.Line5.Name = "Line5"
        Me.Line5.Tag = ""
        Me.Line5.Top = 4.616!
        Me.Line5.Width = 8!
        Me.Line5.X1 = 0!
        Me.Line5.X2 = 8!
        Me.Line5.Y1 = 4.616!
        Me.Line5.Y2 = 4.616333!
        '
        'Line27
        '
        Me.Line27.Height = 0.0003342628!
        Me.Line27.Left = 0!
        Me.Line27.LineWeight = 1!
        Me.Line27.Name = "Line27"
        Me.Line27.Tag = ""
        Me.Line27.Top = 4.298!
        Me.Line27.Width = 8!
        Me.Line27.X1 = 0!
        Me.Line27.X2 = 8!
        Me.Line27.Y1 = 4.298!
        Me.Line27.Y2 = 4.298334!
        '
        'Label52
        '
        Me.Label52.Height = 0.1320001!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 5.076!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label52.Tag = "DetachedLabel"
        Me.Label52.Text = "TELEPHONE"
        Me.Label52.Top = 3.865!
        Me.Label52.Width = 1.462!
        '
        'TextBox42
        '
        Me.TextBox42.CanGrow = false
        Me.TextBox42.DataField = "PrimaryHomeNumber"
        Me.TextBox42.Height = 0.186!
        Me.TextBox42.Left = 5.076!
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.OutputFormat = resources.GetString("TextBox42.OutputFormat")
        Me.TextBox42.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox42.Tag = ""
        Me.TextBox42.Text = "PrimaryHomeNumber"
        Me.TextBox42.Top = 4.056001!
        Me.TextBox42.Width = 1.462001!
        '
        'Line28
        '
        Me.Line28.Height = 0.4909999!
        Me.Line28.Left = 5.076!
        Me.Line28.LineWeight = 1!
        Me.Line28.Name = "Line28"
        Me.Line28.Top = 3.807!
        Me.Line28.Width = 0!
        Me.Line28.X1 = 5.076!
        Me.Line28.X2 = 5.076!
        Me.Line28.Y1 = 3.807!
        Me.Line28.Y2 = 4.298!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox17, Me.TextBox1, Me.TextBox13, Me.TextBox15, Me.Line12, Me.Line13, Me.Line14, Me.Line15})
        Me.Detail1.Height = 0.245!
        Me.Detail1.KeepTogether = true
        Me.Detail1.Name = "Detail1"
        '
        'TextBox17
        '
        Me.TextBox17.CanGrow = false
        Me.TextBox17.DataField = "Address"
        Me.TextBox17.Height = 0.23!
        Me.TextBox17.Left = 1.894!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.OutputFormat = resources.GetString("TextBox17.OutputFormat")
        Me.TextBox17.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox17.Tag = ""
        Me.TextBox17.Text = "Address"
        Me.TextBox17.Top = 0!
        Me.TextBox17.Width = 2.679!
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = false
        Me.TextBox1.DataField = "ContactName"
        Me.TextBox1.Height = 0.23!
        Me.TextBox1.Left = 0.093!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: center; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "ContactName"
        Me.TextBox1.Top = 0!
        Me.TextBox1.Width = 1.785!
        '
        'TextBox13
        '
        Me.TextBox13.CanGrow = false
        Me.TextBox13.DataField = "HomeNumber"
        Me.TextBox13.Height = 0.23!
        Me.TextBox13.Left = 4.668!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.OutputFormat = resources.GetString("TextBox13.OutputFormat")
        Me.TextBox13.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: center; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox13.Tag = ""
        Me.TextBox13.Text = "HomeNumber"
        Me.TextBox13.Top = 0!
        Me.TextBox13.Width = 1.753!
        '
        'TextBox15
        '
        Me.TextBox15.CanGrow = false
        Me.TextBox15.DataField = "RelationShip"
        Me.TextBox15.Height = 0.23!
        Me.TextBox15.Left = 6.431!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.OutputFormat = resources.GetString("TextBox15.OutputFormat")
        Me.TextBox15.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: center; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox15.Tag = ""
        Me.TextBox15.Text = "RelationShip"
        Me.TextBox15.Top = 0!
        Me.TextBox15.Width = 1.506001!
        '
        'Line12
        '
        Me.Line12.Height = 0.245!
        Me.Line12.Left = 1.878!
        Me.Line12.LineWeight = 1!
        Me.Line12.Name = "Line12"
        Me.Line12.Top = 0!
        Me.Line12.Width = 0!
        Me.Line12.X1 = 1.878!
        Me.Line12.X2 = 1.878!
        Me.Line12.Y1 = 0!
        Me.Line12.Y2 = 0.245!
        '
        'Line13
        '
        Me.Line13.Height = 0.245!
        Me.Line13.Left = 4.668!
        Me.Line13.LineWeight = 1!
        Me.Line13.Name = "Line13"
        Me.Line13.Top = 0!
        Me.Line13.Width = 0!
        Me.Line13.X1 = 4.668!
        Me.Line13.X2 = 4.668!
        Me.Line13.Y1 = 0!
        Me.Line13.Y2 = 0.245!
        '
        'Line14
        '
        Me.Line14.Height = 0.245!
        Me.Line14.Left = 6.421!
        Me.Line14.LineWeight = 1!
        Me.Line14.Name = "Line14"
        Me.Line14.Top = 0!
        Me.Line14.Width = 0!
        Me.Line14.X1 = 6.421!
        Me.Line14.X2 = 6.421!
        Me.Line14.Y1 = 0!
        Me.Line14.Y2 = 0.245!
        '
        'Line15
        '
        Me.Line15.Height = 0.0003324002!
        Me.Line15.Left = 0!
        Me.Line15.LineWeight = 1!
        Me.Line15.Name = "Line15"
        Me.Line15.Tag = ""
        Me.Line15.Top = 0.245!
        Me.Line15.Width = 8!
        Me.Line15.X1 = 0!
        Me.Line15.X2 = 8!
        Me.Line15.Y1 = 0.245!
        Me.Line15.Y2 = 0.2453324!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label27, Me.Label119, Me.Line32, Me.ReportInfo2})
        Me.PageFooter.Height = 0.2106667!
        Me.PageFooter.Name = "PageFooter"
        '
        'Label27
        '
        Me.Label27.Height = 0.1666667!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 0!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; fo" &
    "nt-weight: normal; text-align: left"
        Me.Label27.Tag = ""
        Me.Label27.Text = "LIC 700 (8/08)(CONFIDENTIAL)"
        Me.Label27.Top = 0.0003331006!
        Me.Label27.Width = 2.219!
        '
        'Label119
        '
        Me.Label119.Height = 0.1666667!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 3.621708!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-style: italic; fo" &
    "nt-weight: normal; text-align: left"
        Me.Label119.Tag = ""
        Me.Label119.Text = "CARE"
        Me.Label119.Top = 0!
        Me.Label119.Width = 0.7565833!
        '
        'Line32
        '
        Me.Line32.Height = 0!
        Me.Line32.Left = 0!
        Me.Line32.LineWeight = 0!
        Me.Line32.Name = "Line32"
        Me.Line32.Tag = ""
        Me.Line32.Top = 0.0003330112!
        Me.Line32.Width = 8!
        Me.Line32.X1 = 0!
        Me.Line32.X2 = 8!
        Me.Line32.Y1 = 0.0003330112!
        Me.Line32.Y2 = 0.0003330112!
        '
        'ReportInfo2
        '
        Me.ReportInfo2.CanShrink = true
        Me.ReportInfo2.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo2.Height = 0.158667!
        Me.ReportInfo2.Left = 4.792!
        Me.ReportInfo2.Name = "ReportInfo2"
        Me.ReportInfo2.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-style: italic; f" &
    "ont-weight: normal; text-align: right"
        Me.ReportInfo2.Top = 0.008332998!
        Me.ReportInfo2.Width = 3.125!
        '
        'TextBox19
        '
        Me.TextBox19.CanGrow = false
        Me.TextBox19.DataField = "PhysicianAddress"
        Me.TextBox19.Height = 0.186!
        Me.TextBox19.Left = 1.798!
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.OutputFormat = resources.GetString("TextBox19.OutputFormat")
        Me.TextBox19.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox19.Tag = ""
        Me.TextBox19.Text = "PhysicianAddress"
        Me.TextBox19.Top = 0.467!
        Me.TextBox19.Width = 2.936!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.DataField = "ChildEmergencyContactID"
        Me.GroupHeader1.Height = 0!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Height = 0!
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'GroupFooter2
        '
        Me.GroupFooter2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox19, Me.Label53, Me.Line29, Me.Line31, Me.Label54, Me.TextBox43, Me.Label56, Me.Label57, Me.TextBox45, Me.TextBox46, Me.Label61, Me.Line33, Me.Line30, Me.TextBox44, Me.Label55, Me.TextBox47, Me.Label58, Me.Label59, Me.TextBox48, Me.TextBox49, Me.Label60, Me.Line34, Me.Label21, Me.txtOtherReason, Me.Label22, Me.Line18, Me.chckOther, Me.chckHospital})
        Me.GroupFooter2.Height = 1.615333!
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'Label53
        '
        Me.Label53.Height = 0.219!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 0.09900001!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: center; ddo-char-set: 1"
        Me.Label53.Tag = "DetachedLabel"
        Me.Label53.Text = "PHYSICIAN OR DENTIST TO BE CALLED IN AN EMERGENCY"
        Me.Label53.Top = 0!
        Me.Label53.Width = 7.818!
        '
        'Line29
        '
        Me.Line29.Height = 0.0003323555!
        Me.Line29.Left = 0!
        Me.Line29.LineWeight = 1!
        Me.Line29.Name = "Line29"
        Me.Line29.Tag = ""
        Me.Line29.Top = 0!
        Me.Line29.Width = 8!
        Me.Line29.X1 = 0!
        Me.Line29.X2 = 8!
        Me.Line29.Y1 = 0!
        Me.Line29.Y2 = 0.0003323555!
        '
        'Line31
        '
        Me.Line31.Height = 0.0003333092!
        Me.Line31.Left = 0!
        Me.Line31.LineWeight = 1!
        Me.Line31.Name = "Line31"
        Me.Line31.Tag = ""
        Me.Line31.Top = 0!
        Me.Line31.Width = 8!
        Me.Line31.X1 = 0!
        Me.Line31.X2 = 8!
        Me.Line31.Y1 = 0!
        Me.Line31.Y2 = 0.0003333092!
        '
        'Label54
        '
        Me.Label54.Height = 0.1320001!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 0!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label54.Tag = "DetachedLabel"
        Me.Label54.Text = "PHYSICIAN"
        Me.Label54.Top = 0.276!
        Me.Label54.Width = 1.723!
        '
        'TextBox43
        '
        Me.TextBox43.CanGrow = false
        Me.TextBox43.DataField = "PhysicianName"
        Me.TextBox43.Height = 0.1859999!
        Me.TextBox43.Left = 0!
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.OutputFormat = resources.GetString("TextBox43.OutputFormat")
        Me.TextBox43.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox43.Tag = ""
        Me.TextBox43.Text = "PhysicianName"
        Me.TextBox43.Top = 0.4670001!
        Me.TextBox43.Width = 1.723!
        '
        'Label56
        '
        Me.Label56.Height = 0.1320001!
        Me.Label56.HyperLink = Nothing
        Me.Label56.Left = 4.792!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label56.Tag = "DetachedLabel"
        Me.Label56.Text = "MEDICAL PLAN AND NUMBER"
        Me.Label56.Top = 0.276!
        Me.Label56.Width = 1.711!
        '
        'Label57
        '
        Me.Label57.Height = 0.1320001!
        Me.Label57.HyperLink = Nothing
        Me.Label57.Left = 6.538!
        Me.Label57.Name = "Label57"
        Me.Label57.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label57.Tag = "DetachedLabel"
        Me.Label57.Text = "TELEPHONE"
        Me.Label57.Top = 0.276!
        Me.Label57.Width = 1.462!
        '
        'TextBox45
        '
        Me.TextBox45.CanGrow = false
        Me.TextBox45.DataField = ""
        Me.TextBox45.Height = 0.1859999!
        Me.TextBox45.Left = 4.792!
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.OutputFormat = resources.GetString("TextBox45.OutputFormat")
        Me.TextBox45.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: center; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox45.Tag = ""
        Me.TextBox45.Text = Nothing
        Me.TextBox45.Top = 0.4670001!
        Me.TextBox45.Width = 1.711!
        '
        'TextBox46
        '
        Me.TextBox46.CanGrow = false
        Me.TextBox46.DataField = "PhysicianNumber"
        Me.TextBox46.Height = 0.186!
        Me.TextBox46.Left = 6.538!
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.OutputFormat = resources.GetString("TextBox46.OutputFormat")
        Me.TextBox46.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox46.Tag = ""
        Me.TextBox46.Text = "PhysicianNumber"
        Me.TextBox46.Top = 0.4670001!
        Me.TextBox46.Width = 1.462001!
        '
        'Label61
        '
        Me.Label61.Height = 0.1320001!
        Me.Label61.HyperLink = Nothing
        Me.Label61.Left = 1.798!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label61.Tag = "DetachedLabel"
        Me.Label61.Text = "ADDRESS            "
        Me.Label61.Top = 0.276!
        Me.Label61.Width = 2.936!
        '
        'Line33
        '
        Me.Line33.Height = 0!
        Me.Line33.Left = 0!
        Me.Line33.LineWeight = 1!
        Me.Line33.Name = "Line33"
        Me.Line33.Tag = ""
        Me.Line33.Top = 0.6529992!
        Me.Line33.Width = 8!
        Me.Line33.X1 = 0!
        Me.Line33.X2 = 8!
        Me.Line33.Y1 = 0.6529992!
        Me.Line33.Y2 = 0.6529992!
        '
        'Line30
        '
        Me.Line30.Height = 0.0003324002!
        Me.Line30.Left = 0!
        Me.Line30.LineWeight = 1!
        Me.Line30.Name = "Line30"
        Me.Line30.Tag = ""
        Me.Line30.Top = 0.219!
        Me.Line30.Width = 8!
        Me.Line30.X1 = 0!
        Me.Line30.X2 = 8!
        Me.Line30.Y1 = 0.219!
        Me.Line30.Y2 = 0.2193324!
        '
        'TextBox44
        '
        Me.TextBox44.CanGrow = false
        Me.TextBox44.DataField = "DentistAddress"
        Me.TextBox44.Height = 0.1860001!
        Me.TextBox44.Left = 1.798!
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.OutputFormat = resources.GetString("TextBox44.OutputFormat")
        Me.TextBox44.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox44.Tag = ""
        Me.TextBox44.Text = "DentistAddress"
        Me.TextBox44.Top = 0.915!
        Me.TextBox44.Width = 2.936!
        '
        'Label55
        '
        Me.Label55.Height = 0.1320001!
        Me.Label55.HyperLink = Nothing
        Me.Label55.Left = 0!
        Me.Label55.Name = "Label55"
        Me.Label55.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label55.Tag = "DetachedLabel"
        Me.Label55.Text = "DENTIST"
        Me.Label55.Top = 0.724!
        Me.Label55.Width = 1.723!
        '
        'TextBox47
        '
        Me.TextBox47.CanGrow = false
        Me.TextBox47.DataField = "DentistName"
        Me.TextBox47.Height = 0.1859999!
        Me.TextBox47.Left = 0!
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.OutputFormat = resources.GetString("TextBox47.OutputFormat")
        Me.TextBox47.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox47.Tag = ""
        Me.TextBox47.Text = "DentistName"
        Me.TextBox47.Top = 0.9150001!
        Me.TextBox47.Width = 1.723!
        '
        'Label58
        '
        Me.Label58.Height = 0.1320001!
        Me.Label58.HyperLink = Nothing
        Me.Label58.Left = 4.792!
        Me.Label58.Name = "Label58"
        Me.Label58.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 1"
        Me.Label58.Tag = "DetachedLabel"
        Me.Label58.Text = "MEDICAL PLAN AND NUMBER"
        Me.Label58.Top = 0.724!
        Me.Label58.Width = 1.711!
        '
        'Label59
        '
        Me.Label59.Height = 0.1320001!
        Me.Label59.HyperLink = Nothing
        Me.Label59.Left = 6.538!
        Me.Label59.Name = "Label59"
        Me.Label59.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label59.Tag = "DetachedLabel"
        Me.Label59.Text = "TELEPHONE"
        Me.Label59.Top = 0.724!
        Me.Label59.Width = 1.462!
        '
        'TextBox48
        '
        Me.TextBox48.CanGrow = false
        Me.TextBox48.DataField = ""
        Me.TextBox48.Height = 0.1859999!
        Me.TextBox48.Left = 4.792!
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.OutputFormat = resources.GetString("TextBox48.OutputFormat")
        Me.TextBox48.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: center; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox48.Tag = ""
        Me.TextBox48.Text = Nothing
        Me.TextBox48.Top = 0.9150001!
        Me.TextBox48.Width = 1.711!
        '
        'TextBox49
        '
        Me.TextBox49.CanGrow = false
        Me.TextBox49.DataField = "DentistNumber"
        Me.TextBox49.Height = 0.186!
        Me.TextBox49.Left = 6.538!
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.OutputFormat = resources.GetString("TextBox49.OutputFormat")
        Me.TextBox49.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox49.Tag = ""
        Me.TextBox49.Text = "DentistNumber"
        Me.TextBox49.Top = 0.9150001!
        Me.TextBox49.Width = 1.462001!
        '
        'Label60
        '
        Me.Label60.Height = 0.1320001!
        Me.Label60.HyperLink = Nothing
        Me.Label60.Left = 1.798!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label60.Tag = "DetachedLabel"
        Me.Label60.Text = "ADDRESS            "
        Me.Label60.Top = 0.724!
        Me.Label60.Width = 2.936!
        '
        'Line34
        '
        Me.Line34.Height = 0!
        Me.Line34.Left = 0!
        Me.Line34.LineWeight = 1!
        Me.Line34.Name = "Line34"
        Me.Line34.Tag = ""
        Me.Line34.Top = 1.101!
        Me.Line34.Width = 8!
        Me.Line34.X1 = 0!
        Me.Line34.X2 = 8!
        Me.Line34.Y1 = 1.101!
        Me.Line34.Y2 = 1.101!
        '
        'Label21
        '
        Me.Label21.Height = 0.1320001!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 0!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label21.Tag = "DetachedLabel"
        Me.Label21.Text = "IF PHYSICIAN CANNOT BE REACHED, WHAT ACTION SHOULD BE TAKEN?"
        Me.Label21.Top = 1.182!
        Me.Label21.Width = 4.25!
        '
        'txtOtherReason
        '
        Me.txtOtherReason.CanGrow = false
        Me.txtOtherReason.Height = 0.186!
        Me.txtOtherReason.Left = 4.613!
        Me.txtOtherReason.Name = "txtOtherReason"
        Me.txtOtherReason.OutputFormat = resources.GetString("txtOtherReason.OutputFormat")
        Me.txtOtherReason.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.txtOtherReason.Tag = ""
        Me.txtOtherReason.Text = "OtherInstructions"
        Me.txtOtherReason.Top = 1.373!
        Me.txtOtherReason.Width = 3.387!
        '
        'Label22
        '
        Me.Label22.Height = 0.1999999!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 3.948!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label22.Tag = "DetachedLabel"
        Me.Label22.Text = "EXPLAIN:"
        Me.Label22.Top = 1.359!
        Me.Label22.Width = 0.5860002!
        '
        'Line18
        '
        Me.Line18.Height = 0!
        Me.Line18.Left = 4.613!
        Me.Line18.LineWeight = 1!
        Me.Line18.Name = "Line18"
        Me.Line18.Tag = ""
        Me.Line18.Top = 1.559!
        Me.Line18.Width = 3.387!
        Me.Line18.X1 = 4.613!
        Me.Line18.X2 = 8!
        Me.Line18.Y1 = 1.559!
        Me.Line18.Y2 = 1.559!
        '
        'chckOther
        '
        Me.chckOther.Height = 0.2!
        Me.chckOther.Left = 2.622!
        Me.chckOther.Name = "chckOther"
        Me.chckOther.Style = "font-family: Times New Roman; font-size: 8pt; ddo-char-set: 1"
        Me.chckOther.Text = " OTHER"
        Me.chckOther.Top = 1.359!
        Me.chckOther.Width = 1!
        '
        'chckHospital
        '
        Me.chckHospital.Height = 0.2!
        Me.chckHospital.Left = 0.186!
        Me.chckHospital.Name = "chckHospital"
        Me.chckHospital.Style = "font-family: Times New Roman; font-size: 8pt; ddo-char-set: 1"
        Me.chckHospital.Text = "CALL EMERGENCY HOSPITAL"
        Me.chckHospital.Top = 1.359!
        Me.chckHospital.Width = 2.033!
        '
        'Line17
        '
        Me.Line17.Height = 0!
        Me.Line17.Left = 0!
        Me.Line17.LineWeight = 1!
        Me.Line17.Name = "Line17"
        Me.Line17.Tag = ""
        Me.Line17.Top = 0!
        Me.Line17.Width = 8!
        Me.Line17.X1 = 0!
        Me.Line17.X2 = 8!
        Me.Line17.Y1 = 0!
        Me.Line17.Y2 = 0!
        '
        'Label23
        '
        Me.Label23.Height = 0.219!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 0.09900001!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Black; font-family: Times New Roman; font-size: 12pt; font-weight: bold; t" &
    "ext-align: center; ddo-char-set: 1"
        Me.Label23.Tag = "DetachedLabel"
        Me.Label23.Text = "NAMES OF PERSONS AUTHORIZED TO TAKE CHILD FROM THE FACILITY"
        Me.Label23.Top = 0!
        Me.Label23.Width = 7.818!
        '
        'Label24
        '
        Me.Label24.Height = 0.2599999!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 0.009999998!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: center; ddo-char-set: 1"
        Me.Label24.Tag = "DetachedLabel"
        Me.Label24.Text = "NAME"
        Me.Label24.Top = 0.502!
        Me.Label24.Width = 5.17!
        '
        'Label25
        '
        Me.Label25.Height = 0.2599999!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 5.323!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: center; ddo-char-set: 1"
        Me.Label25.Tag = "DetachedLabel"
        Me.Label25.Text = "RELATIONSHIP"
        Me.Label25.Top = 0.502!
        Me.Label25.Width = 2.677!
        '
        'Line19
        '
        Me.Line19.Height = 0.844!
        Me.Line19.Left = 5.244!
        Me.Line19.LineWeight = 1!
        Me.Line19.Name = "Line19"
        Me.Line19.Top = 0.438!
        Me.Line19.Width = 0!
        Me.Line19.X1 = 5.244!
        Me.Line19.X2 = 5.244!
        Me.Line19.Y1 = 0.438!
        Me.Line19.Y2 = 1.282!
        '
        'Line22
        '
        Me.Line22.Height = 0.0003322959!
        Me.Line22.Left = 0!
        Me.Line22.LineWeight = 1!
        Me.Line22.Name = "Line22"
        Me.Line22.Tag = ""
        Me.Line22.Top = 0.438!
        Me.Line22.Width = 8!
        Me.Line22.X1 = 0!
        Me.Line22.X2 = 8!
        Me.Line22.Y1 = 0.438!
        Me.Line22.Y2 = 0.4383323!
        '
        'Line20
        '
        Me.Line20.Height = 0.0003328919!
        Me.Line20.Left = 0!
        Me.Line20.LineWeight = 1!
        Me.Line20.Name = "Line20"
        Me.Line20.Tag = ""
        Me.Line20.Top = 0.762!
        Me.Line20.Width = 8!
        Me.Line20.X1 = 0!
        Me.Line20.X2 = 8!
        Me.Line20.Y1 = 0.762!
        Me.Line20.Y2 = 0.7623329!
        '
        'Label26
        '
        Me.Label26.Height = 0.161!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 0.119!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: bold; te" &
    "xt-align: center; ddo-char-set: 1"
        Me.Label26.Tag = "DetachedLabel"
        Me.Label26.Text = "(CHILD WILL NOT BE ALLOWED TO LEAVE WITH ANY OTHER PERSON WITHOUT WRITTEN AUTHOR" &
    "IZATION FROM PARENT OR AUTHORIZED REPRESENTATIVE)"
        Me.Label26.Top = 0.277!
        Me.Label26.Width = 7.818!
        '
        'GroupHeader3
        '
        Me.GroupHeader3.Height = 0!
        Me.GroupHeader3.Name = "GroupHeader3"
        '
        'GroupFooter3
        '
        Me.GroupFooter3.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label23, Me.Label24, Me.Label25, Me.Line19, Me.Line22, Me.Line20, Me.Label26, Me.Label62, Me.txtTime, Me.Line35, Me.Label66, Me.Label68, Me.Line37, Me.Line42, Me.Line43, Me.Line44, Me.Line17})
        Me.GroupFooter3.Height = 2.073!
        Me.GroupFooter3.Name = "GroupFooter3"
        '
        'Label62
        '
        Me.Label62.Height = 0.1320001!
        Me.Label62.HyperLink = Nothing
        Me.Label62.Left = 0!
        Me.Label62.Name = "Label62"
        Me.Label62.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label62.Tag = "DetachedLabel"
        Me.Label62.Text = "TIME CHILD WILL BE CALLED FOR"
        Me.Label62.Top = 1.282!
        Me.Label62.Width = 3.081!
        '
        'txtTime
        '
        Me.txtTime.CanGrow = false
        Me.txtTime.Height = 0.1859999!
        Me.txtTime.Left = 0!
        Me.txtTime.Name = "txtTime"
        Me.txtTime.OutputFormat = resources.GetString("txtTime.OutputFormat")
        Me.txtTime.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.txtTime.Tag = ""
        Me.txtTime.Text = Nothing
        Me.txtTime.Top = 1.414!
        Me.txtTime.Width = 6.64!
        '
        'Line35
        '
        Me.Line35.Height = 0!
        Me.Line35.Left = 0!
        Me.Line35.LineWeight = 1!
        Me.Line35.Name = "Line35"
        Me.Line35.Tag = ""
        Me.Line35.Top = 1.599999!
        Me.Line35.Width = 8!
        Me.Line35.X1 = 0!
        Me.Line35.X2 = 8!
        Me.Line35.Y1 = 1.599999!
        Me.Line35.Y2 = 1.599999!
        '
        'Label66
        '
        Me.Label66.Height = 0.1320001!
        Me.Label66.HyperLink = Nothing
        Me.Label66.Left = 0!
        Me.Label66.Name = "Label66"
        Me.Label66.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label66.Tag = "DetachedLabel"
        Me.Label66.Text = "SIGNATURE OF PARENT/GUARDIAN OR AUTHORIZED REPRESENTATIVE"
        Me.Label66.Top = 1.671!
        Me.Label66.Width = 4.613!
        '
        'Label68
        '
        Me.Label68.Height = 0.1320001!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 6.538!
        Me.Label68.Name = "Label68"
        Me.Label68.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label68.Tag = "DetachedLabel"
        Me.Label68.Text = "DATE"
        Me.Label68.Top = 1.671!
        Me.Label68.Width = 1.462!
        '
        'Line37
        '
        Me.Line37.Height = 0.4470001!
        Me.Line37.Left = 6.431!
        Me.Line37.LineWeight = 1!
        Me.Line37.Name = "Line37"
        Me.Line37.Top = 1.601!
        Me.Line37.Width = 0!
        Me.Line37.X1 = 6.431!
        Me.Line37.X2 = 6.431!
        Me.Line37.Y1 = 1.601!
        Me.Line37.Y2 = 2.048!
        '
        'Line42
        '
        Me.Line42.Height = 0!
        Me.Line42.Left = 0!
        Me.Line42.LineWeight = 1!
        Me.Line42.Name = "Line42"
        Me.Line42.Tag = ""
        Me.Line42.Top = 2.048!
        Me.Line42.Width = 8!
        Me.Line42.X1 = 0!
        Me.Line42.X2 = 8!
        Me.Line42.Y1 = 2.048!
        Me.Line42.Y2 = 2.048!
        '
        'Line43
        '
        Me.Line43.Height = 0.0003319979!
        Me.Line43.Left = 0.01000023!
        Me.Line43.LineWeight = 1!
        Me.Line43.Name = "Line43"
        Me.Line43.Tag = ""
        Me.Line43.Top = 1.036334!
        Me.Line43.Width = 8!
        Me.Line43.X1 = 0.01000023!
        Me.Line43.X2 = 8.01!
        Me.Line43.Y1 = 1.036334!
        Me.Line43.Y2 = 1.036666!
        '
        'Line44
        '
        Me.Line44.Height = 0.0003330708!
        Me.Line44.Left = 0!
        Me.Line44.LineWeight = 1!
        Me.Line44.Name = "Line44"
        Me.Line44.Tag = ""
        Me.Line44.Top = 1.282!
        Me.Line44.Width = 8!
        Me.Line44.X1 = 0!
        Me.Line44.X2 = 8!
        Me.Line44.Y1 = 1.282!
        Me.Line44.Y2 = 1.282333!
        '
        'GroupHeader4
        '
        Me.GroupHeader4.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox41, Me.Label51, Me.TextBox7, Me.Label1, Me.lblTitle, Me.TextBox10, Me.Label14, Me.Label30, Me.Label31, Me.Label32, Me.Line25, Me.Line2, Me.Label15, Me.Label20, Me.Label16, Me.Label17, Me.Line8, Me.Line9, Me.Line11, Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.Label6, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.Line26, Me.TextBox5, Me.Label7, Me.Label8, Me.TextBox6, Me.Label9, Me.Label10, Me.TextBox8, Me.TextBox9, Me.Label11, Me.Label12, Me.Line1, Me.TextBox11, Me.Line3, Me.Label13, Me.TextBox14, Me.Label19, Me.Label28, Me.Label33, Me.TextBox16, Me.TextBox23, Me.TextBox25, Me.Label34, Me.TextBox26, Me.Label36, Me.Label37, Me.TextBox27, Me.TextBox28, Me.Label38, Me.Label39, Me.Line4, Me.TextBox29, Me.Label18, Me.TextBox12, Me.Line7, Me.Label29, Me.TextBox24, Me.Label35, Me.Label40, Me.Label41, Me.TextBox30, Me.TextBox31, Me.TextBox32, Me.Label42, Me.TextBox33, Me.Label43, Me.Label44, Me.TextBox34, Me.TextBox35, Me.Label45, Me.Label46, Me.Line10, Me.TextBox36, Me.Label47, Me.TextBox37, Me.Line16, Me.Line23, Me.Line24, Me.Label48, Me.TextBox38, Me.Label49, Me.Label50, Me.TextBox39, Me.TextBox40, Me.Line5, Me.Line27, Me.Label52, Me.TextBox42, Me.Line28, Me.Line41})
        Me.GroupHeader4.Height = 4.827666!
        Me.GroupHeader4.Name = "GroupHeader4"
        '
        'Line41
        '
        Me.Line41.Height = 0.0003328323!
        Me.Line41.Left = 0!
        Me.Line41.LineWeight = 1!
        Me.Line41.Name = "Line41"
        Me.Line41.Tag = ""
        Me.Line41.Top = 4.827!
        Me.Line41.Width = 8!
        Me.Line41.X1 = 0!
        Me.Line41.X2 = 8!
        Me.Line41.Y1 = 4.827!
        Me.Line41.Y2 = 4.827333!
        '
        'GroupFooter4
        '
        Me.GroupFooter4.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line36, Me.Label63, Me.Line38, Me.Line39, Me.Line40, Me.Label64, Me.Label65})
        Me.GroupFooter4.Height = 0.7619994!
        Me.GroupFooter4.KeepTogether = true
        Me.GroupFooter4.Name = "GroupFooter4"
        '
        'Line36
        '
        Me.Line36.Height = 0!
        Me.Line36.Left = 0!
        Me.Line36.LineWeight = 1!
        Me.Line36.Name = "Line36"
        Me.Line36.Tag = ""
        Me.Line36.Top = 0!
        Me.Line36.Width = 8!
        Me.Line36.X1 = 0!
        Me.Line36.X2 = 8!
        Me.Line36.Y1 = 0!
        Me.Line36.Y2 = 0!
        '
        'Label63
        '
        Me.Label63.Height = 0.219!
        Me.Label63.HyperLink = Nothing
        Me.Label63.Left = 0.009999998!
        Me.Label63.Name = "Label63"
        Me.Label63.Style = "color: Black; font-family: Times New Roman; font-size: 10pt; font-weight: bold; t" &
    "ext-align: center; ddo-char-set: 1"
        Me.Label63.Tag = "DetachedLabel"
        Me.Label63.Text = "TO BE COMPLETED BY FACILITY DIRECTOR/ADMINISTRATOR/FAMILY CHILD CARE HOMES LICENS" &
    "EE"
        Me.Label63.Top = 0.08300018!
        Me.Label63.Width = 7.907!
        '
        'Line38
        '
        Me.Line38.Height = 0!
        Me.Line38.Left = 0.01!
        Me.Line38.LineWeight = 1!
        Me.Line38.Name = "Line38"
        Me.Line38.Tag = ""
        Me.Line38.Top = 0.7560002!
        Me.Line38.Width = 8!
        Me.Line38.X1 = 0.01!
        Me.Line38.X2 = 8.01!
        Me.Line38.Y1 = 0.7560002!
        Me.Line38.Y2 = 0.7560002!
        '
        'Line39
        '
        Me.Line39.Height = 0.0003320277!
        Me.Line39.Left = 0!
        Me.Line39.LineWeight = 1!
        Me.Line39.Name = "Line39"
        Me.Line39.Tag = ""
        Me.Line39.Top = 0.3590001!
        Me.Line39.Width = 8!
        Me.Line39.X1 = 0!
        Me.Line39.X2 = 8!
        Me.Line39.Y1 = 0.3590001!
        Me.Line39.Y2 = 0.3593321!
        '
        'Line40
        '
        Me.Line40.Height = 0.3970001!
        Me.Line40.Left = 4.007!
        Me.Line40.LineWeight = 1!
        Me.Line40.Name = "Line40"
        Me.Line40.Top = 0.3590001!
        Me.Line40.Width = 0!
        Me.Line40.X1 = 4.007!
        Me.Line40.X2 = 4.007!
        Me.Line40.Y1 = 0.3590001!
        Me.Line40.Y2 = 0.7560002!
        '
        'Label64
        '
        Me.Label64.Height = 0.1320001!
        Me.Label64.HyperLink = Nothing
        Me.Label64.Left = 4.109!
        Me.Label64.Name = "Label64"
        Me.Label64.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label64.Tag = "DetachedLabel"
        Me.Label64.Text = "DATE LEFT"
        Me.Label64.Top = 0.3790001!
        Me.Label64.Width = 1.462!
        '
        'Label65
        '
        Me.Label65.Height = 0.1320001!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 0.009999998!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label65.Tag = "DetachedLabel"
        Me.Label65.Text = "DATE OF ADMISSION"
        Me.Label65.Top = 0.3720001!
        Me.Label65.Width = 1.629!
        '
        'ChildEmergencyContactInfoReport
        '
        Me.MasterReport = false
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREREPOR" &
    "TS2000 (5.18.1).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptChildEmergencyContact]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.1!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.1!
        Me.PageSettings.PaperHeight = 11!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.02!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader4)
        Me.Sections.Add(Me.GroupHeader3)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter3)
        Me.Sections.Add(Me.GroupFooter4)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; f" &
            "ont-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.TextBox41,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label51,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox7,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lblTitle,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox10,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label14,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label30,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label31,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label32,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label15,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label20,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label16,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label17,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label6,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox3,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox4,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label7,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label8,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox6,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label9,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label10,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox8,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox9,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label11,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label12,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox11,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label13,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox14,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label19,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label28,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label33,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox16,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox23,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox25,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label34,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox26,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label36,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label37,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox27,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox28,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label38,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label39,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox29,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label18,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox12,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label29,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox24,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label35,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label40,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label41,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox30,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox31,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox32,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label42,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox33,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label43,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label44,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox34,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox35,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label45,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label46,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox36,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label47,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox37,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label48,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox38,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label49,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label50,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox39,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox40,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label52,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox42,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox17,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox13,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox15,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label27,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label119,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.ReportInfo2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox19,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label53,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label54,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox43,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label56,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label57,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox45,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox46,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label61,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox44,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label55,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox47,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label58,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label59,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox48,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.TextBox49,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label60,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label21,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtOtherReason,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label22,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.chckOther,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.chckHospital,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label23,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label24,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label25,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label26,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label62,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTime,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label66,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label68,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label63,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label64,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.Label65,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me,System.ComponentModel.ISupportInitialize).EndInit

    End Sub
End Class
