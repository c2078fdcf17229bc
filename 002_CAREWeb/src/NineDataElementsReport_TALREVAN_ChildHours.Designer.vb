<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class NineDataElementsReport_TALREVAN_ChildHours
    Inherits GrapeCity.ActiveReports.SectionReport

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NineDataElementsReport_TALREVAN_ChildHours))
		Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
		Me.txtMonday = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtTuesday = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtWednesday = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtThursday = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtFriday = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtSaturday = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtSunday = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
		Me.txtPaymentType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtVariable = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		CType(Me.txtMonday, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtTuesday, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtWednesday, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtThursday, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtFriday, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtSaturday, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtSunday, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtPaymentType, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.txtVariable, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
		'
		'Detail
		'
		Me.Detail.BackColor = System.Drawing.Color.White
		Me.Detail.ColumnSpacing = 0!
		Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtMonday, Me.txtTuesday, Me.txtWednesday, Me.txtThursday, Me.txtFriday, Me.txtSaturday, Me.txtSunday, Me.txtChildName, Me.Label4, Me.txtPaymentType, Me.txtVariable})
		Me.Detail.Height = 0.1666667!
		Me.Detail.KeepTogether = True
		Me.Detail.Name = "Detail"
		'
		'txtMonday
		'
		Me.txtMonday.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txtMonday.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txtMonday.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txtMonday.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txtMonday.DataField = "Monday"
		Me.txtMonday.Height = 0.1666667!
		Me.txtMonday.Left = 2.083333!
		Me.txtMonday.Name = "txtMonday"
		Me.txtMonday.OutputFormat = resources.GetString("txtMonday.OutputFormat")
		Me.txtMonday.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7p" &
	"t; font-weight: normal; text-align: center; ddo-char-set: 1"
		Me.txtMonday.Tag = "Source=rMonday"
		Me.txtMonday.Text = "Monday"
		Me.txtMonday.Top = 0!
		Me.txtMonday.Width = 0.6666667!
		'
		'txtTuesday
		'
		Me.txtTuesday.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txtTuesday.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txtTuesday.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txtTuesday.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txtTuesday.DataField = "Tuesday"
		Me.txtTuesday.Height = 0.1666667!
		Me.txtTuesday.Left = 2.75!
		Me.txtTuesday.Name = "txtTuesday"
		Me.txtTuesday.OutputFormat = resources.GetString("txtTuesday.OutputFormat")
		Me.txtTuesday.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7p" &
	"t; font-weight: normal; text-align: center; ddo-char-set: 1"
		Me.txtTuesday.Tag = "Source=rTuesday"
		Me.txtTuesday.Text = "Tuesday"
		Me.txtTuesday.Top = 0!
		Me.txtTuesday.Width = 0.6666667!
		'
		'txtWednesday
		'
		Me.txtWednesday.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txtWednesday.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txtWednesday.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txtWednesday.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txtWednesday.DataField = "Wednesday"
		Me.txtWednesday.Height = 0.1666667!
		Me.txtWednesday.Left = 3.416667!
		Me.txtWednesday.Name = "txtWednesday"
		Me.txtWednesday.OutputFormat = resources.GetString("txtWednesday.OutputFormat")
		Me.txtWednesday.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7p" &
	"t; font-weight: normal; text-align: center; ddo-char-set: 1"
		Me.txtWednesday.Tag = "Source=rWednesday"
		Me.txtWednesday.Text = "Wednesday"
		Me.txtWednesday.Top = 0!
		Me.txtWednesday.Width = 0.6666667!
		'
		'txtThursday
		'
		Me.txtThursday.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txtThursday.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txtThursday.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txtThursday.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txtThursday.DataField = "Thursday"
		Me.txtThursday.Height = 0.1666667!
		Me.txtThursday.Left = 4.083333!
		Me.txtThursday.Name = "txtThursday"
		Me.txtThursday.OutputFormat = resources.GetString("txtThursday.OutputFormat")
		Me.txtThursday.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7p" &
	"t; font-weight: normal; text-align: center; ddo-char-set: 1"
		Me.txtThursday.Tag = "Source=rThursday"
		Me.txtThursday.Text = "Thursday"
		Me.txtThursday.Top = 0!
		Me.txtThursday.Width = 0.6666667!
		'
		'txtFriday
		'
		Me.txtFriday.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txtFriday.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txtFriday.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txtFriday.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txtFriday.DataField = "Friday"
		Me.txtFriday.Height = 0.1666667!
		Me.txtFriday.Left = 4.75!
		Me.txtFriday.Name = "txtFriday"
		Me.txtFriday.OutputFormat = resources.GetString("txtFriday.OutputFormat")
		Me.txtFriday.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7p" &
	"t; font-weight: normal; text-align: center; ddo-char-set: 1"
		Me.txtFriday.Tag = "Source=rFriday"
		Me.txtFriday.Text = "Friday"
		Me.txtFriday.Top = 0!
		Me.txtFriday.Width = 0.6666667!
		'
		'txtSaturday
		'
		Me.txtSaturday.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txtSaturday.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txtSaturday.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txtSaturday.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txtSaturday.DataField = "Saturday"
		Me.txtSaturday.Height = 0.1666667!
		Me.txtSaturday.Left = 5.416667!
		Me.txtSaturday.Name = "txtSaturday"
		Me.txtSaturday.OutputFormat = resources.GetString("txtSaturday.OutputFormat")
		Me.txtSaturday.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7p" &
	"t; font-weight: normal; text-align: center; ddo-char-set: 1"
		Me.txtSaturday.Tag = "Source=rSaturday"
		Me.txtSaturday.Text = "Saturday"
		Me.txtSaturday.Top = 0!
		Me.txtSaturday.Width = 0.6666667!
		'
		'txtSunday
		'
		Me.txtSunday.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txtSunday.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txtSunday.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txtSunday.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txtSunday.DataField = "Sunday"
		Me.txtSunday.Height = 0.1666667!
		Me.txtSunday.Left = 6.083333!
		Me.txtSunday.Name = "txtSunday"
		Me.txtSunday.OutputFormat = resources.GetString("txtSunday.OutputFormat")
		Me.txtSunday.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 7p" &
	"t; font-weight: normal; text-align: center; ddo-char-set: 1"
		Me.txtSunday.Tag = "Source=rSunday"
		Me.txtSunday.Text = "Sunday"
		Me.txtSunday.Top = 0!
		Me.txtSunday.Width = 0.6666667!
		'
		'txtChildName
		'
		Me.txtChildName.DataField = "ChildName"
		Me.txtChildName.Height = 0.1666667!
		Me.txtChildName.Left = 0.375!
		Me.txtChildName.Name = "txtChildName"
		Me.txtChildName.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
	"t; font-weight: normal; text-align: left; text-decoration: underline; ddo-char-s" &
	"et: 1"
		Me.txtChildName.Tag = "Source=FirstName"
		Me.txtChildName.Text = "ChildName"
		Me.txtChildName.Top = 0!
		Me.txtChildName.Width = 1.5!
		'
		'Label4
		'
		Me.Label4.Height = 0.1666667!
		Me.Label4.HyperLink = Nothing
		Me.Label4.Left = 0!
		Me.Label4.Name = "Label4"
		Me.Label4.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
	"ext-align: left; ddo-char-set: 1"
		Me.Label4.Tag = ""
		Me.Label4.Text = "Child:"
		Me.Label4.Top = 0!
		Me.Label4.Width = 0.3333333!
		'
		'txtPaymentType
		'
		Me.txtPaymentType.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txtPaymentType.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txtPaymentType.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txtPaymentType.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txtPaymentType.DataField = "PaymentType"
		Me.txtPaymentType.Height = 0.1666667!
		Me.txtPaymentType.Left = 1.916667!
		Me.txtPaymentType.Name = "txtPaymentType"
		Me.txtPaymentType.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
	"t; font-weight: normal; text-align: center; ddo-char-set: 1"
		Me.txtPaymentType.Tag = ""
		Me.txtPaymentType.Text = "PaymentType"
		Me.txtPaymentType.Top = 0!
		Me.txtPaymentType.Width = 0.1666667!
		'
		'txtVariable
		'
		Me.txtVariable.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txtVariable.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txtVariable.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txtVariable.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
		Me.txtVariable.DataField = "Variable"
		Me.txtVariable.Height = 0.1666667!
		Me.txtVariable.Left = 6.75!
		Me.txtVariable.Name = "txtVariable"
		Me.txtVariable.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8p" &
	"t; font-weight: normal; text-align: center; ddo-char-set: 1"
		Me.txtVariable.Tag = ""
		Me.txtVariable.Text = "Variable"
		Me.txtVariable.Top = 0!
		Me.txtVariable.Width = 0.2916667!
		'
		'NineDataElementsReport_TALREVAN_ChildHours
		'
		Me.MasterReport = False
		OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\MGarvedex\Documents\CARERepor" &
	"t2000(5.18p1).mdb"
		OleDBDataSource1.SQL = "Select * from [qrptNineDataElements_TALREVAN_Child]"
		Me.DataSource = OleDBDataSource1
		Me.PageSettings.PaperHeight = 11.0!
		Me.PageSettings.PaperWidth = 8.5!
		Me.PrintWidth = 7.0417!
		Me.Script = resources.GetString("$this.Script")
		Me.Sections.Add(Me.Detail)
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" &
            "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
		CType(Me.txtMonday, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtTuesday, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtWednesday, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtThursday, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtFriday, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtSaturday, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtSunday, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtPaymentType, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.txtVariable, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

	End Sub
	Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
	Friend WithEvents txtMonday As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txtTuesday As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txtWednesday As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txtThursday As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txtFriday As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txtSaturday As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txtSunday As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txtChildName As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
	Friend WithEvents txtPaymentType As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Friend WithEvents txtVariable As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
