''' <summary>
''' A one-band report that prints one rounded box per record showing three need statuses side by
''' side: Parent A, Parent B and Child. InitializeComponent places the headings, the two vertical
''' dividers and the text boxes bound to the PrimaryNeedStatus, SecondaryNeedStatus and
''' ChildNeedStatus fields. It reads rows from an OLE DB query. The page header and footer have zero
''' height, and the detail band neither grows nor splits across pages. Detail1_Format then adjusts,
''' for each record, which headings and dividers show.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class FamilyNOAReport_ZENROVEX_DradaBex_Need
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub
    'Required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only hands disposal to the base report; no extra resources are released here.
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FamilyNOAReport_ZENROVEX_DradaBex_Need))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Box254 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtNeedStatus = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblParentA = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box42 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label183 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblParentB = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.lblChild = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lnC = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.lnB = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        CType(Me.txtNeedStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblParentA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label183, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblParentB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblChild, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box254, Me.txtNeedStatus, Me.lblParentA, Me.Box42, Me.Label183, Me.TextBox1, Me.lblParentB, Me.TextBox2, Me.lblChild, Me.lnC, Me.lnB})
        Me.Detail1.Height = 0.3854167!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'Box254
        '
        Me.Box254.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box254.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box254.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box254.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box254.Height = 0.385!
        Me.Box254.Left = 0.0!
        Me.Box254.Name = "Box254"
        Me.Box254.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10.0!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box254.Tag = ""
        Me.Box254.Top = 0.0!
        Me.Box254.Width = 7.916667!
        '
        'txtNeedStatus
        '
        Me.txtNeedStatus.CanGrow = False
        Me.txtNeedStatus.DataField = "PrimaryNeedStatus"
        Me.txtNeedStatus.Height = 0.1458333!
        Me.txtNeedStatus.Left = 1.520834!
        Me.txtNeedStatus.Name = "txtNeedStatus"
        Me.txtNeedStatus.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtNeedStatus.Tag = ""
        Me.txtNeedStatus.Text = "PrimaryNeedStatus"
        Me.txtNeedStatus.Top = 0.1666667!
        Me.txtNeedStatus.Width = 1.854166!
        '
        'lblParentA
        '
        Me.lblParentA.Height = 0.1666667!
        Me.lblParentA.HyperLink = Nothing
        Me.lblParentA.Left = 1.416667!
        Me.lblParentA.Name = "lblParentA"
        Me.lblParentA.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.lblParentA.Tag = ""
        Me.lblParentA.Text = "Parent (A) "
        Me.lblParentA.Top = 0.0!
        Me.lblParentA.Width = 0.7916667!
        '
        'Box42
        '
        Me.Box42.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box42.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box42.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box42.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box42.Height = 0.4!
        Me.Box42.Left = 0.0!
        Me.Box42.Name = "Box42"
        Me.Box42.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10.0!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box42.Tag = ""
        Me.Box42.Top = 0.0!
        Me.Box42.Width = 1.375!
        '
        'Label183
        '
        Me.Label183.Height = 0.1666667!
        Me.Label183.HyperLink = Nothing
        Me.Label183.Left = 0.04166668!
        Me.Label183.Name = "Label183"
        Me.Label183.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.Label183.Tag = ""
        Me.Label183.Text = "Need:"
        Me.Label183.Top = 0.08333334!
        Me.Label183.Width = 0.8333333!
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = False
        Me.TextBox1.DataField = "SecondaryNeedStatus"
        Me.TextBox1.Height = 0.1458333!
        Me.TextBox1.Left = 3.573!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "SecondaryNeedStatus"
        Me.TextBox1.Top = 0.177!
        Me.TextBox1.Width = 1.916667!
        '
        'lblParentB
        '
        Me.lblParentB.Height = 0.1666667!
        Me.lblParentB.HyperLink = Nothing
        Me.lblParentB.Left = 3.489!
        Me.lblParentB.Name = "lblParentB"
        Me.lblParentB.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.lblParentB.Tag = ""
        Me.lblParentB.Text = "Parent (B) "
        Me.lblParentB.Top = 0.01!
        Me.lblParentB.Width = 0.5520833!
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = False
        Me.TextBox2.DataField = "ChildNeedStatus"
        Me.TextBox2.Height = 0.1458333!
        Me.TextBox2.Left = 5.724166!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "ChildNeedStatus"
        Me.TextBox2.Top = 0.1666667!
        Me.TextBox2.Width = 2.103835!
        '
        'lblChild
        '
        Me.lblChild.Height = 0.1666667!
        Me.lblChild.HyperLink = Nothing
        Me.lblChild.Left = 5.62!
        Me.lblChild.Name = "lblChild"
        Me.lblChild.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left; ddo-char-set: 1"
        Me.lblChild.Tag = ""
        Me.lblChild.Text = "Child "
        Me.lblChild.Top = 0.0!
        Me.lblChild.Width = 0.5625!
        '
        'lnC
        '
        Me.lnC.Height = 0.4!
        Me.lnC.Left = 5.599166!
        Me.lnC.LineWeight = 0.0!
        Me.lnC.Name = "lnC"
        Me.lnC.Tag = ""
        Me.lnC.Top = 0.0!
        Me.lnC.Width = 0.0!
        Me.lnC.X1 = 5.599166!
        Me.lnC.X2 = 5.599166!
        Me.lnC.Y1 = 0.0!
        Me.lnC.Y2 = 0.4!
        '
        'lnB
        '
        Me.lnB.Height = 0.4!
        Me.lnB.Left = 3.459!
        Me.lnB.LineWeight = 0.0!
        Me.lnB.Name = "lnB"
        Me.lnB.Tag = ""
        Me.lnB.Top = 0.0!
        Me.lnB.Width = 0.0!
        Me.lnB.X1 = 3.459!
        Me.lnB.X2 = 3.459!
        Me.lnB.Y1 = 0.0!
        Me.lnB.Y2 = 0.4!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'FamilyNOAReport_ZENROVEX_DradaBex_Need
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CARERep" &
    "ort2000(5.18).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyNOA_MIRATIX_NeedPrimary]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.958333!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-s" &
            "ize: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtNeedStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblParentA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label183, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblParentB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblChild, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents txtNeedStatus As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents lblParentA As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Box254 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box42 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Label183 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' TextBox1 shows SecondaryNeedStatus and TextBox2 shows ChildNeedStatus, as their DataField
    ''' settings give.
    ''' </summary>
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblParentB As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblChild As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' lnC sits just left of the Child heading (5.599 vs 5.62), and lnB just left of Parent B
    ''' (3.459 vs 3.489).
    ''' </summary>
    Private WithEvents lnC As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents lnB As GrapeCity.ActiveReports.SectionReportModel.Line

    ''' <summary>
    ''' Runs before each detail record is laid out. Every heading and divider starts visible for
    ''' each record, then those its empty statuses call for are hidden.
    ''' </summary>
    Private Sub Detail1_Format(sender As Object, e As EventArgs) Handles Detail1.Format
        ' The same controls serve every record, so without this reset a heading hidden for one
        ' record would stay hidden for all later ones.
        lblParentA.Visible = True
        lblParentB.Visible = True
        lblChild.Visible = True
        lnB.Visible = True
        lnC.Visible = True

        ' Each status counts as empty when DefaultIfEmpty, given a "" fallback, yields a value
        ' whose text is "".
        If Utilities.DefaultIfEmpty(Fields("PrimaryNeedStatus").Value, "").ToString = "" Then
            lblParentA.Visible = False
        End If
        ' lnB stays here because Parent B may still have a status.
        If Utilities.DefaultIfEmpty(Fields("PrimaryNeedStatus").Value, "").ToString = "" And Utilities.DefaultIfEmpty(Fields("ChildNeedStatus").Value, "").ToString = "" Then
            ' Example: Primary empty, Secondary "X", Child empty: only the Parent B heading and
            ' lnB end up visible.
            lblParentA.Visible = False
            lnC.Visible = False
            lblChild.Visible = False
        End If
        ' With Parent A and Child present but no Parent B, only the B heading is hidden. lnB stays
        ' as the divider beside the empty B column.
        If Utilities.DefaultIfEmpty(Fields("PrimaryNeedStatus").Value, "").ToString <> "" And Utilities.DefaultIfEmpty(Fields("ChildNeedStatus").Value, "").ToString <> "" And Utilities.DefaultIfEmpty(Fields("SecondaryNeedStatus").Value, "").ToString = "" Then
            lblParentB.Visible = False
        End If
        ' With neither Parent B nor Child, both dividers go, leaving Parent A's column alone in
        ' the box.
        If Utilities.DefaultIfEmpty(Fields("SecondaryNeedStatus").Value, "").ToString = "" And Utilities.DefaultIfEmpty(Fields("ChildNeedStatus").Value, "").ToString = "" Then
            lblParentB.Visible = False
            lnB.Visible = False
            lnC.Visible = False
            lblChild.Visible = False
        End If
        ' This runs after every branch above, so an empty Child status always hides its heading.
        ' With Primary and Secondary both set, no earlier block fires, and lnC stays visible
        ' beside the blank Child column.
        If Utilities.DefaultIfEmpty(Fields("ChildNeedStatus").Value, "").ToString = "" Then
            lblChild.Visible = False
        End If
    End Sub
End Class
