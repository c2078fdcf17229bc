' Prints a bulk batch of food program application forms, one form for each row of this report's
' own data source. Rows are grouped by FamilyID. The report draws nothing itself: every section
' except Detail has zero height, and Detail holds only hidden bound fields and one subreport. For
' each row, Detail_Format reads the hidden fields and passes them as parameters to the
' srptFoodProgramApplication procedure. The returned data set feeds a new English or Spanish form,
' which also gets the center details from this report's parameters, and that form is placed in
' subNOA.
Imports System.Data.SqlClient
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class FoodProgramApplicationReport_Bulk
	Inherits GrapeCity.ActiveReports.SectionReport

	''' <summary>
	''' The page header and footer stay at zero height, so all of the printable area goes to the
	''' form subreport.
	''' </summary>
	Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
	Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
	Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
	''' <summary>
	''' Grouping on FamilyID, with a new page after each group footer, gives every family its own
	''' page.
	''' </summary>
	Private WithEvents FamilyIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
	''' <summary>
	''' The zero-height footer exists only to carry the page break that closes each FamilyID group.
	''' </summary>
	Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
	''' <summary>
	''' Covers the full 8-inch print width. Its Report is Nothing at design time and is assigned for
	''' each row in Detail_Format.
	''' </summary>
	Private WithEvents subNOA As GrapeCity.ActiveReports.SectionReportModel.SubReport
	''' <summary>
	''' These hidden fields only carry each row's values into Detail_Format; renaming a DataField
	''' breaks the lookup there.
	''' </summary>
	Private WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents chkSpanish As GrapeCity.ActiveReports.SectionReportModel.CheckBox
	Private WithEvents txtChildID As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents txtProviderID As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents txtDivisionID As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents txtClassroomID As GrapeCity.ActiveReports.SectionReportModel.TextBox
	Private WithEvents chckExcludeNoIncomeFamilies As GrapeCity.ActiveReports.SectionReportModel.CheckBox
	Private WithEvents txtEffectiveDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
	''' <summary>
	''' Replaced on every detail row and holds only the latest form.
	''' </summary>
	Private WithEvents subReport As GrapeCity.ActiveReports.SectionReport

	Public Sub New()
		InitializeComponent()
	End Sub

	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		MyBase.Dispose(disposing)
	End Sub

	'NOTE: The following procedure is required by the ActiveReports Designer
	'It can be modified using the ActiveReports Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FoodProgramApplicationReport_Bulk))
		Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
		Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
		Me.subNOA = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
		Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.chkSpanish = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
		Me.txtChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtProviderID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtDivisionID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.txtClassroomID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.chckExcludeNoIncomeFamilies = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
		Me.txtEffectiveDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
		Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
		Me.FamilyIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
		Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
		CType(Me.txtFamilyID,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.chkSpanish,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.txtChildID,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.txtProviderID,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.txtDivisionID,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.txtClassroomID,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.chckExcludeNoIncomeFamilies,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me.txtEffectiveDate,System.ComponentModel.ISupportInitialize).BeginInit
		CType(Me,System.ComponentModel.ISupportInitialize).BeginInit
		'
		'PageHeader
		'
		Me.PageHeader.Height = 0!
		Me.PageHeader.Name = "PageHeader"
		'
		'Detail
		'
		Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.subNOA, Me.txtFamilyID, Me.chkSpanish, Me.txtChildID, Me.txtProviderID, Me.txtDivisionID, Me.txtClassroomID, Me.chckExcludeNoIncomeFamilies, Me.txtEffectiveDate})
		Me.Detail.Height = 1.041667!
		Me.Detail.Name = "Detail"
		'
		'subNOA
		'
		Me.subNOA.CloseBorder = false
		Me.subNOA.Height = 1!
		Me.subNOA.Left = 0!
		Me.subNOA.Name = "subNOA"
		Me.subNOA.Report = Nothing
		Me.subNOA.ReportName = "subNOA"
		Me.subNOA.Top = 0!
		Me.subNOA.Width = 8!
		'
		'txtFamilyID
		'
		Me.txtFamilyID.DataField = "FamilyID"
		Me.txtFamilyID.Height = 0.1979167!
		Me.txtFamilyID.Left = 0!
		Me.txtFamilyID.Name = "txtFamilyID"
		Me.txtFamilyID.Style = "background-color: DimGray"
		Me.txtFamilyID.Text = "FamilyID"
		Me.txtFamilyID.Top = 0.2599999!
		Me.txtFamilyID.Visible = false
		Me.txtFamilyID.Width = 1!
		'
		'chkSpanish
		'
		Me.chkSpanish.DataField = "Spanish"
		Me.chkSpanish.Height = 0.1979167!
		Me.chkSpanish.Left = 0!
		Me.chkSpanish.Name = "chkSpanish"
		Me.chkSpanish.Style = "background-color: DimGray"
		Me.chkSpanish.Text = "Spanish"
		Me.chkSpanish.Top = 0.521!
		Me.chkSpanish.Visible = false
		Me.chkSpanish.Width = 1!
		'
		'txtChildID
		'
		Me.txtChildID.DataField = "ChildID"
		Me.txtChildID.Height = 0.1979167!
		Me.txtChildID.Left = 1.25!
		Me.txtChildID.Name = "txtChildID"
		Me.txtChildID.Style = "background-color: DimGray"
		Me.txtChildID.Text = "ChildID"
		Me.txtChildID.Top = 0.26!
		Me.txtChildID.Visible = false
		Me.txtChildID.Width = 1!
		'
		'txtProviderID
		'
		Me.txtProviderID.DataField = "ProviderID"
		Me.txtProviderID.Height = 0.1979167!
		Me.txtProviderID.Left = 2.677!
		Me.txtProviderID.Name = "txtProviderID"
		Me.txtProviderID.Style = "background-color: DimGray"
		Me.txtProviderID.Text = "ProviderID"
		Me.txtProviderID.Top = 0.26!
		Me.txtProviderID.Visible = false
		Me.txtProviderID.Width = 1!
		'
		'txtDivisionID
		'
		Me.txtDivisionID.DataField = "DivisionID"
		Me.txtDivisionID.Height = 0.1979167!
		Me.txtDivisionID.Left = 3.99!
		Me.txtDivisionID.Name = "txtDivisionID"
		Me.txtDivisionID.Style = "background-color: DimGray"
		Me.txtDivisionID.Text = "DivisionID"
		Me.txtDivisionID.Top = 0.26!
		Me.txtDivisionID.Visible = false
		Me.txtDivisionID.Width = 1!
		'
		'txtClassroomID
		'
		Me.txtClassroomID.DataField = "ClassroomID"
		Me.txtClassroomID.Height = 0.1979167!
		Me.txtClassroomID.Left = 2.677!
		Me.txtClassroomID.Name = "txtClassroomID"
		Me.txtClassroomID.Style = "background-color: DimGray"
		Me.txtClassroomID.Text = "ClassroomID"
		Me.txtClassroomID.Top = 0.521!
		Me.txtClassroomID.Visible = false
		Me.txtClassroomID.Width = 1!
		'
		'chckExcludeNoIncomeFamilies
		'
		Me.chckExcludeNoIncomeFamilies.DataField = "ExcludeNoIncomeFamilies"
		Me.chckExcludeNoIncomeFamilies.Height = 0.1979167!
		Me.chckExcludeNoIncomeFamilies.Left = 3.99!
		Me.chckExcludeNoIncomeFamilies.Name = "chckExcludeNoIncomeFamilies"
		Me.chckExcludeNoIncomeFamilies.Style = "background-color: DimGray"
		Me.chckExcludeNoIncomeFamilies.Text = "ExcludeNoIncomeFamilies"
		Me.chckExcludeNoIncomeFamilies.Top = 0.521!
		Me.chckExcludeNoIncomeFamilies.Visible = false
		Me.chckExcludeNoIncomeFamilies.Width = 1!
		'
		'txtEffectiveDate
		'
		Me.txtEffectiveDate.DataField = "EffectiveDate"
		Me.txtEffectiveDate.Height = 0.1979167!
		Me.txtEffectiveDate.Left = 1.25!
		Me.txtEffectiveDate.Name = "txtEffectiveDate"
		Me.txtEffectiveDate.Style = "background-color: DimGray"
		Me.txtEffectiveDate.Text = "EffectiveDate"
		Me.txtEffectiveDate.Top = 0.521!
		Me.txtEffectiveDate.Visible = false
		Me.txtEffectiveDate.Width = 1!
		'
		'PageFooter
		'
		Me.PageFooter.Height = 0!
		Me.PageFooter.Name = "PageFooter"
		'
		'FamilyIDHeader
		'
		Me.FamilyIDHeader.DataField = "FamilyID"
		Me.FamilyIDHeader.Height = 0!
		Me.FamilyIDHeader.Name = "FamilyIDHeader"
		'
		'GroupFooter1
		'
		Me.GroupFooter1.Height = 0!
		Me.GroupFooter1.Name = "GroupFooter1"
		Me.GroupFooter1.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
		'
		'FoodProgramApplicationReport_Bulk
		'
		Me.MasterReport = false
		Me.PageSettings.Margins.Bottom = 0.55!
		Me.PageSettings.Margins.Left = 0.5!
		Me.PageSettings.Margins.Right = 0.5!
		Me.PageSettings.Margins.Top = 0.5!
		Me.PageSettings.PaperHeight = 11!
		Me.PageSettings.PaperWidth = 8.5!
		Me.PrintWidth = 8!
		Me.Sections.Add(Me.PageHeader)
		Me.Sections.Add(Me.FamilyIDHeader)
		Me.Sections.Add(Me.Detail)
		Me.Sections.Add(Me.GroupFooter1)
		Me.Sections.Add(Me.PageFooter)
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma"& _ 
				"l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita"& _ 
				"lic", "Heading2", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
		CType(Me.txtFamilyID,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.chkSpanish,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtChildID,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtProviderID,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtDivisionID,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtClassroomID,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.chckExcludeNoIncomeFamilies,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.txtEffectiveDate,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me,System.ComponentModel.ISupportInitialize).EndInit

	End Sub

    ''' <summary>
    ''' Runs once per detail row, so each row costs one stored procedure call and one new subreport.
    ''' </summary>
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        ' Each Value is an Object that VB converts implicitly here, so a field that cannot convert
        ' to Integer throws and stops the whole report.
        Dim FamilyID As Integer = txtFamilyID.Value
        Dim ChildID As Integer = txtChildID.Value
        Dim DivisionID As Integer = txtDivisionID.Value
        Dim ProviderID As Integer = txtProviderID.Value
        Dim ClassroomID As Integer = txtClassroomID.Value
        ' A checked box converts to -1 in VB, not 1, so the procedure receives -1 or 0.
        Dim ExcludeNoIncomeFamilies As Integer = chckExcludeNoIncomeFamilies.Checked
        ' This choice decides which form class is built below, so it decides the language of the
        ' form.
        Dim IsSpanish As Boolean = chkSpanish.Checked
        ' The effective date travels with each row rather than being set once, so rows in one run
        ' may carry different dates.
        Dim EffectiveDate As Date = txtEffectiveDate.Value
        Dim ProcedureName As String = ""

        Dim params As List(Of SqlParameter) = New List(Of SqlParameter)()

        ' These names must match the stored procedure's parameter names. The values are taken from
        ' the current row only.
        params.Add(New SqlParameter("@criEffectiveDate", EffectiveDate))
        params.Add(New SqlParameter("@criDivisionID", DivisionID))
        params.Add(New SqlParameter("@criChildID", ChildID))
        params.Add(New SqlParameter("@criFamilyID", FamilyID))
        params.Add(New SqlParameter("@criProviderID", ProviderID))
        params.Add(New SqlParameter("@criClassroomID", ClassroomID))
        params.Add(New SqlParameter("@criExcludeNoIncomeFamilies", ExcludeNoIncomeFamilies))
        ' A new instance for each row keeps parameters from repeating; adding the same keys to a
        ' reused report would duplicate them.
        If IsSpanish Then
            subReport = New FoodProgramApplicationReport_Spanish
        Else
            subReport = New FoodProgramApplicationReport
        End If

        ProcedureName = "srptFoodProgramApplication"
        ' A fresh DatabaseUtilities and a separate database round trip are made for every row, so
        ' run time grows with the row count.
        Dim srptDataSet = (New CAREData.DatabaseUtilities()).ExecuteProcedureReturnDataSet(ProcedureName, 5600, params.ToArray())
        subReport.DataSource = srptDataSet
        ' This must match the table name inside the returned data set, or the form prints without
        ' data.
        subReport.DataMember = "TableName"

        ' The caller must set these six parameters on this report first; copying them here puts
        ' the center's details on every form.
        subReport.Parameters.Add(New GrapeCity.ActiveReports.SectionReportModel.Parameter With {.Key = "_CenterName", .Type = GrapeCity.ActiveReports.SectionReportModel.Parameter.DataType.String, .Value = Parameters("_CenterName").Value, .PromptUser = False})
        ' Each of these reads throws if the caller did not define the key on this report.
        subReport.Parameters.Add(New GrapeCity.ActiveReports.SectionReportModel.Parameter With {.Key = "_Address", .Type = GrapeCity.ActiveReports.SectionReportModel.Parameter.DataType.String, .Value = Parameters("_Address").Value, .PromptUser = False})
        subReport.Parameters.Add(New GrapeCity.ActiveReports.SectionReportModel.Parameter With {.Key = "_City", .Type = GrapeCity.ActiveReports.SectionReportModel.Parameter.DataType.String, .Value = Parameters("_City").Value, .PromptUser = False})
        subReport.Parameters.Add(New GrapeCity.ActiveReports.SectionReportModel.Parameter With {.Key = "_ZipCode", .Type = GrapeCity.ActiveReports.SectionReportModel.Parameter.DataType.String, .Value = Parameters("_ZipCode").Value, .PromptUser = False})
        subReport.Parameters.Add(New GrapeCity.ActiveReports.SectionReportModel.Parameter With {.Key = "_PhoneNumber", .Type = GrapeCity.ActiveReports.SectionReportModel.Parameter.DataType.String, .Value = Parameters("_PhoneNumber").Value, .PromptUser = False})
        subReport.Parameters.Add(New GrapeCity.ActiveReports.SectionReportModel.Parameter With {.Key = "_CalledForm", .Type = GrapeCity.ActiveReports.SectionReportModel.Parameter.DataType.String, .Value = Parameters("_CalledForm").Value, .PromptUser = False})
        ' The form is attached only after its data and parameters are set, so it runs with the
        ' current row's values.
        subNOA.Report = subReport
    End Sub

End Class
