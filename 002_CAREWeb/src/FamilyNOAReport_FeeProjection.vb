' Lays out a section report that prints one row per record of the [qrptFamilyNOA_Child] query,
' with fields Proj1 to Proj12 placed left to right. A bold caption heads each page, and a rule
' underlines each row. InitializeComponent, called from the constructor, builds every section and
' control and binds the OLE DB source.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel
''' <summary>
''' The designer rewrites InitializeComponent, so keep hand-written code outside it.
''' </summary>
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Public Class FamilyNOAReport_FeeProjection

    Inherits SectionReport

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    ''' <summary>
    ''' Rows are fixed at 0.186 in and cannot grow. Fields end at 0.178 in (0.011 + 0.167), where
    ''' the row rule sits, so a row never stretches to fit longer content.
    ''' </summary>
    Private WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    ''' <summary>
    ''' Zero height, so the footer takes no space on the page.
    ''' </summary>
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()

        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FamilyNOAReport_FeeProjection))
        Dim oleDBDataSource As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()

        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox12})

        Me.PageHeader.Height = 0.2496667!
        Me.PageHeader.Name = "PageHeader"
        '
        'TextBox12
        '
        Me.TextBox12.DataField = ""
        Me.TextBox12.Height = 0.25!
        Me.TextBox12.Left = 0.09599996!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.TextBox12.Tag = ""
        Me.TextBox12.Text = "Family Fees Projection:"
        Me.TextBox12.Top = 0!
        Me.TextBox12.Width = 1.88!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox9, Me.TextBox8, Me.txtChildID, Me.TextBox2, Me.TextBox7, Me.TextBox10, Me.TextBox11, Me.TextBox6, Me.TextBox4, Me.TextBox5, Me.TextBox3, Me.TextBox1, Me.Line1})

        Me.Detail1.Height = 0.1864583!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'TextBox9
        '
        Me.TextBox9.DataField = "Proj10"
        Me.TextBox9.Height = 0.1666667!
        Me.TextBox9.Left = 5.977!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "color: Black; font-size: 6.5pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.TextBox9.Tag = ""
        Me.TextBox9.Text = "Proj10"
        Me.TextBox9.Top = 0.011!
        Me.TextBox9.Width = 0.734!
        '
        'TextBox8
        '
        Me.TextBox8.DataField = "Proj8"
        Me.TextBox8.Height = 0.1666667!
        Me.TextBox8.Left = 4.635!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "color: Black; font-size: 6.5pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.TextBox8.Tag = ""
        Me.TextBox8.Text = "Proj8"
        Me.TextBox8.Top = 0!
        Me.TextBox8.Width = 0.734!
        '
        'txtChildID
        '
        Me.txtChildID.DataField = "Proj1"
        Me.txtChildID.Height = 0.1666667!
        Me.txtChildID.Left = 0!
        Me.txtChildID.Name = "txtChildID"
        Me.txtChildID.Style = "color: Black; font-size: 6.5pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.txtChildID.Tag = ""
        Me.txtChildID.Text = "Proj1"
        Me.txtChildID.Top = 0!
        Me.txtChildID.Width = 0.734!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "Proj2"
        Me.TextBox2.Height = 0.1666667!
        Me.TextBox2.Left = 0.659!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "color: Black; font-size: 6.5pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "Proj2"
        Me.TextBox2.Top = 0.011!
        Me.TextBox2.Width = 0.734!
        '
        'TextBox7
        '
        Me.TextBox7.DataField = "Proj9"
        Me.TextBox7.Height = 0.1666667!
        Me.TextBox7.Left = 5.318!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "color: Black; font-size: 6.5pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.TextBox7.Tag = ""
        Me.TextBox7.Text = "Proj9"
        Me.TextBox7.Top = 0.011!
        Me.TextBox7.Width = 0.734!
        '
        'TextBox10
        '
        Me.TextBox10.DataField = "Proj12"
        Me.TextBox10.Height = 0.1666667!
        Me.TextBox10.Left = 7.394!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "color: Black; font-size: 6.5pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.TextBox10.Tag = ""
        Me.TextBox10.Text = "Proj12"
        Me.TextBox10.Top = 0!
        Me.TextBox10.Width = 0.734!
        '
        'TextBox11
        '
        Me.TextBox11.DataField = "Proj11"
        Me.TextBox11.Height = 0.1666667!
        Me.TextBox11.Left = 6.660001!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "color: Black; font-size: 6.5pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.TextBox11.Tag = ""
        Me.TextBox11.Text = "Proj11"
        Me.TextBox11.Top = 0.011!
        Me.TextBox11.Width = 0.734!
        '
        'TextBox6
        '
        Me.TextBox6.DataField = "Proj7"
        Me.TextBox6.Height = 0.1666667!
        Me.TextBox6.Left = 4.009!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "color: Black; font-size: 6.5pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "Proj7"
        Me.TextBox6.Top = 0!
        Me.TextBox6.Width = 0.734!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "Proj6"
        Me.TextBox4.Height = 0.1666667!
        Me.TextBox4.Left = 3.409!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "color: Black; font-size: 6.5pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "Proj6"
        Me.TextBox4.Top = 0!
        Me.TextBox4.Width = 0.734!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "Proj5"
        Me.TextBox5.Height = 0.1666667!
        Me.TextBox5.Left = 2.784!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "color: Black; font-size: 6.5pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "Proj5"
        Me.TextBox5.Top = 0!
        Me.TextBox5.Width = 0.734!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "Proj4"
        Me.TextBox3.Height = 0.1666667!
        Me.TextBox3.Left = 2.068!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "color: Black; font-size: 6.5pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "Proj4"
        Me.TextBox3.Top = 0!
        Me.TextBox3.Width = 0.734!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "Proj3"
        Me.TextBox1.Height = 0.1666667!
        Me.TextBox1.Left = 1.318!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "color: Black; font-size: 6.5pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "Proj3"
        Me.TextBox1.Top = 0.011!
        Me.TextBox1.Width = 0.734!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.178!
        Me.Line1.Width = 7.977!
        Me.Line1.X1 = 0!
        Me.Line1.X2 = 7.977!
        Me.Line1.Y1 = 0.178!
        Me.Line1.Y2 = 0.178!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'FamilyNOAReport_FeeProjection
        '
        Me.MasterReport = False
        oleDBDataSource.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\JSample\Documents\CAREReport" &
    "2000(5.18).mdb"
        oleDBDataSource.SQL = "Select * from [qrptFamilyNOA_Child]"
        Me.DataSource = oleDBDataSource
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.977!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" &
            "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: i" &
            "talic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    ''' <summary>
    ''' Bound to Proj1, the leftmost column, whatever its name says.
    ''' </summary>
    Friend WithEvents txtChildID As SectionReportModel.TextBox
    ''' <summary>
    ''' The numbers in these names don't match the bound fields: TextBox1 shows Proj3, TextBox2
    ''' shows Proj2, and TextBox12 is the header caption, so check DataField before moving a column.
    ''' </summary>
    Friend WithEvents TextBox1 As SectionReportModel.TextBox
    Friend WithEvents TextBox2 As SectionReportModel.TextBox
    Friend WithEvents TextBox3 As SectionReportModel.TextBox
    Friend WithEvents TextBox4 As SectionReportModel.TextBox
    Friend WithEvents TextBox5 As SectionReportModel.TextBox
    Friend WithEvents TextBox6 As SectionReportModel.TextBox
    Friend WithEvents TextBox7 As SectionReportModel.TextBox
    Friend WithEvents TextBox8 As SectionReportModel.TextBox
    Friend WithEvents TextBox9 As SectionReportModel.TextBox
    Friend WithEvents TextBox10 As SectionReportModel.TextBox
    Friend WithEvents TextBox11 As SectionReportModel.TextBox
    Private WithEvents Line1 As SectionReportModel.Line
    Friend WithEvents TextBox12 As SectionReportModel.TextBox
End Class
