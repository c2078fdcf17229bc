Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports System.ComponentModel
Imports System.Drawing

Partial Class ACF700Report
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ACF700Report))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Box164 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label165 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label166 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box167 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label168 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label169 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label170 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line171 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label172 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line192 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label207 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label208 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label209 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label210 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label211 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label212 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label213 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label214 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label215 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label216 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label217 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label218 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label219 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label220 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label221 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label222 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label223 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label224 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label225 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label226 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label227 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label228 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label229 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label230 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label231 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label232 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line233 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line234 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line236 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line237 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line238 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line239 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line240 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line241 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line242 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label243 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line244 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line245 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line246 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line247 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label248 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label249 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label426 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label427 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label428 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box429 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box252 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box254 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box250 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.FamilyCount = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text467 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label257 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtHeaderSum = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildHomeRelativeSum = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildHomeNonRelativeSum = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyHomeRelativeSum = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyHomeNonRelativeSum = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtGroupHomeRelativeSum = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtGroupHomeNonRelativeSum = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCenterSum = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildHomeSum = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyHomeSum = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtGroupHomeSum = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtLicensedCenterSum = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text548 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text549 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text551 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text554 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text555 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text556 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line558 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line559 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line560 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line561 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line562 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line563 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line564 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line565 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line566 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line567 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line568 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line569 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Box256 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line323 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line324 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtChildHomeRelative = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildHomeNonRelative = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyHomeRelative = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyHomeNonRelative = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtGroupHomeRelative = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtGroupHomeNonRelative = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCenter = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyHome = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtGroupHome = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtLicensedCenter = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.d = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtBreakDownSum = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildHome = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line557 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line571 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line572 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line573 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line575 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line576 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line577 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line578 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line579 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line580 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line581 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line582 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line583 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line584 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Shape2 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line13 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line14 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape5 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape6 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line15 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line17 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line18 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.Label165, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label166, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label168, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label169, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label170, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label172, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label207, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label208, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label209, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label210, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label211, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label212, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label213, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label214, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label215, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label216, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label217, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label218, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label219, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label220, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label221, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label222, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label223, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label224, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label225, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label226, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label227, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label228, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label229, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label230, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label231, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label232, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label243, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label248, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label249, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label426, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label427, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label428, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FamilyCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text467, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label257, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHeaderSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildHomeRelativeSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildHomeNonRelativeSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyHomeRelativeSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyHomeNonRelativeSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGroupHomeRelativeSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGroupHomeNonRelativeSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCenterSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildHomeSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyHomeSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGroupHomeSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLicensedCenterSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text548, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text549, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text551, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text554, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text555, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text556, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildHomeRelative, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildHomeNonRelative, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyHomeRelative, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyHomeNonRelative, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGroupHomeRelative, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGroupHomeNonRelative, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCenter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyHome, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGroupHome, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLicensedCenter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.d, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBreakDownSum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildHome, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box164, Me.Label165, Me.Label166, Me.Box167, Me.Label168, Me.Label169, Me.Label170, Me.Line171, Me.Label172, Me.Line192, Me.Label207, Me.Label208, Me.Label209, Me.Label210, Me.Label211, Me.Label212, Me.Label213, Me.Label214, Me.Label215, Me.Label216, Me.Label217, Me.Label218, Me.Label219, Me.Label220, Me.Label221, Me.Label222, Me.Label223, Me.Label224, Me.Label225, Me.Label226, Me.Label227, Me.Label228, Me.Label229, Me.Label230, Me.Label231, Me.Label232, Me.Line233, Me.Line234, Me.Line236, Me.Line237, Me.Line238, Me.Line239, Me.Line240, Me.Line241, Me.Line242, Me.Label243, Me.Line244, Me.Line245, Me.Line246, Me.Line247, Me.Label248, Me.Label249, Me.Label426, Me.Label427, Me.Label428, Me.Box429, Me.Box252, Me.Box254, Me.Box250, Me.FamilyCount, Me.Text467, Me.Label257, Me.txtHeaderSum, Me.txtChildHomeRelativeSum, Me.txtChildHomeNonRelativeSum, Me.txtFamilyHomeRelativeSum, Me.txtFamilyHomeNonRelativeSum, Me.txtGroupHomeRelativeSum, Me.txtGroupHomeNonRelativeSum, Me.txtCenterSum, Me.txtChildHomeSum, Me.txtFamilyHomeSum, Me.txtGroupHomeSum, Me.txtLicensedCenterSum, Me.Text548, Me.Text549, Me.Text551, Me.Text554, Me.Text555, Me.Text556, Me.Line558, Me.Line559, Me.Line560, Me.Line561, Me.Line562, Me.Line563, Me.Line564, Me.Line565, Me.Line566, Me.Line567, Me.Line568, Me.Line569})
        Me.PageHeader.Height = 2.552083!
        Me.PageHeader.Name = "PageHeader"
        '
        'Box164
        '
        Me.Box164.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box164.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box164.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box164.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box164.Height = 0.3333333!
        Me.Box164.Left = 0.0!
        Me.Box164.LineWeight = 0.0!
        Me.Box164.Name = "Box164"
        Me.Box164.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box164.Tag = ""
        Me.Box164.Top = 0.0!
        Me.Box164.Width = 10.47917!
        '
        'Label165
        '
        Me.Label165.Height = 0.3333333!
        Me.Label165.HyperLink = Nothing
        Me.Label165.Left = 0.04166667!
        Me.Label165.Name = "Label165"
        Me.Label165.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label165.Tag = ""
        Me.Label165.Text = "CHILD CARE AND DEVELOPMENT FUND ANNUAL REPORT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ON SERVICES PROVIDED F" &
            "ROM..."
        Me.Label165.Top = 0.0!
        Me.Label165.Width = 6.208333!
        '
        'Label166
        '
        Me.Label166.Height = 0.1875!
        Me.Label166.HyperLink = Nothing
        Me.Label166.Left = 8.239583!
        Me.Label166.Name = "Label166"
        Me.Label166.Style = "color: Black; font-weight: normal; text-align: right"
        Me.Label166.Tag = ""
        Me.Label166.Text = "OMB Approval Number: 0980-0241" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label166.Top = 0.0!
        Me.Label166.Width = 2.21875!
        '
        'Box167
        '
        Me.Box167.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box167.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box167.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box167.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box167.Height = 1.375!
        Me.Box167.Left = 0.0!
        Me.Box167.LineWeight = 0.0!
        Me.Box167.Name = "Box167"
        Me.Box167.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box167.Tag = ""
        Me.Box167.Top = 0.3333333!
        Me.Box167.Width = 10.47917!
        '
        'Label168
        '
        Me.Label168.Height = 0.1666667!
        Me.Label168.HyperLink = Nothing
        Me.Label168.Left = 0.04166667!
        Me.Label168.Name = "Label168"
        Me.Label168.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label168.Tag = ""
        Me.Label168.Text = "COMPLETE NAME OF TRIBAL LEAD AGENCY:"
        Me.Label168.Top = 0.3333333!
        Me.Label168.Width = 2.447917!
        '
        'Label169
        '
        Me.Label169.Height = 0.1666667!
        Me.Label169.HyperLink = Nothing
        Me.Label169.Left = 0.04166667!
        Me.Label169.Name = "Label169"
        Me.Label169.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label169.Tag = ""
        Me.Label169.Text = "ADDRESS:"
        Me.Label169.Top = 0.7916667!
        Me.Label169.Width = 0.625!
        '
        'Label170
        '
        Me.Label170.Height = 0.1666667!
        Me.Label170.HyperLink = Nothing
        Me.Label170.Left = 0.04166667!
        Me.Label170.Name = "Label170"
        Me.Label170.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label170.Tag = ""
        Me.Label170.Text = "CONTACT PERSON/PHONE/E-mail:"
        Me.Label170.Top = 1.375!
        Me.Label170.Width = 1.864583!
        '
        'Line171
        '
        Me.Line171.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line171.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line171.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line171.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line171.Height = 2.21875!
        Me.Line171.Left = 2.958333!
        Me.Line171.LineWeight = 0.0!
        Me.Line171.Name = "Line171"
        Me.Line171.Tag = ""
        Me.Line171.Top = 0.3333333!
        Me.Line171.Width = 0.0!
        Me.Line171.X1 = 2.958333!
        Me.Line171.X2 = 2.958333!
        Me.Line171.Y1 = 0.3333333!
        Me.Line171.Y2 = 2.552083!
        '
        'Label172
        '
        Me.Label172.Height = 0.1666667!
        Me.Label172.HyperLink = Nothing
        Me.Label172.Left = 2.958333!
        Me.Label172.Name = "Label172"
        Me.Label172.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label172.Tag = ""
        Me.Label172.Text = "(A)"
        Me.Label172.Top = 1.416667!
        Me.Label172.Width = 0.625!
        '
        'Line192
        '
        Me.Line192.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line192.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line192.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line192.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line192.Height = 1.208333!
        Me.Line192.Left = 7.958333!
        Me.Line192.LineWeight = 0.0!
        Me.Line192.Name = "Line192"
        Me.Line192.Tag = ""
        Me.Line192.Top = 0.5!
        Me.Line192.Width = 0.0!
        Me.Line192.X1 = 7.958333!
        Me.Line192.X2 = 7.958333!
        Me.Line192.Y1 = 0.5!
        Me.Line192.Y2 = 1.708333!
        '
        'Label207
        '
        Me.Label207.Height = 0.1666667!
        Me.Label207.HyperLink = Nothing
        Me.Label207.Left = 3.588194!
        Me.Label207.Name = "Label207"
        Me.Label207.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label207.Tag = ""
        Me.Label207.Text = "(B)"
        Me.Label207.Top = 1.416667!
        Me.Label207.Width = 0.625!
        '
        'Label208
        '
        Me.Label208.Height = 0.1666667!
        Me.Label208.HyperLink = Nothing
        Me.Label208.Left = 4.208333!
        Me.Label208.Name = "Label208"
        Me.Label208.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label208.Tag = ""
        Me.Label208.Text = "(C)"
        Me.Label208.Top = 1.416667!
        Me.Label208.Width = 0.625!
        '
        'Label209
        '
        Me.Label209.Height = 0.1666667!
        Me.Label209.HyperLink = Nothing
        Me.Label209.Left = 4.833333!
        Me.Label209.Name = "Label209"
        Me.Label209.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label209.Tag = ""
        Me.Label209.Text = "(D)"
        Me.Label209.Top = 1.416667!
        Me.Label209.Width = 0.625!
        '
        'Label210
        '
        Me.Label210.Height = 0.1666667!
        Me.Label210.HyperLink = Nothing
        Me.Label210.Left = 5.458333!
        Me.Label210.Name = "Label210"
        Me.Label210.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label210.Tag = ""
        Me.Label210.Text = "(E)"
        Me.Label210.Top = 1.416667!
        Me.Label210.Width = 0.625!
        '
        'Label211
        '
        Me.Label211.Height = 0.1666667!
        Me.Label211.HyperLink = Nothing
        Me.Label211.Left = 6.083333!
        Me.Label211.Name = "Label211"
        Me.Label211.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label211.Tag = ""
        Me.Label211.Text = "(F)"
        Me.Label211.Top = 1.416667!
        Me.Label211.Width = 0.625!
        '
        'Label212
        '
        Me.Label212.Height = 0.1666667!
        Me.Label212.HyperLink = Nothing
        Me.Label212.Left = 6.708333!
        Me.Label212.Name = "Label212"
        Me.Label212.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label212.Tag = ""
        Me.Label212.Text = "(G)"
        Me.Label212.Top = 1.416667!
        Me.Label212.Width = 0.625!
        '
        'Label213
        '
        Me.Label213.Height = 0.1666667!
        Me.Label213.HyperLink = Nothing
        Me.Label213.Left = 7.333333!
        Me.Label213.Name = "Label213"
        Me.Label213.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label213.Tag = ""
        Me.Label213.Text = "(H)"
        Me.Label213.Top = 1.416667!
        Me.Label213.Width = 0.625!
        '
        'Label214
        '
        Me.Label214.Height = 0.1666667!
        Me.Label214.HyperLink = Nothing
        Me.Label214.Left = 8.0!
        Me.Label214.Name = "Label214"
        Me.Label214.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label214.Tag = ""
        Me.Label214.Text = "(I)"
        Me.Label214.Top = 1.417!
        Me.Label214.Width = 0.625!
        '
        'Label215
        '
        Me.Label215.Height = 0.1666667!
        Me.Label215.HyperLink = Nothing
        Me.Label215.Left = 8.583333!
        Me.Label215.Name = "Label215"
        Me.Label215.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label215.Tag = ""
        Me.Label215.Text = "(J)"
        Me.Label215.Top = 1.416667!
        Me.Label215.Width = 0.625!
        '
        'Label216
        '
        Me.Label216.Height = 0.1666667!
        Me.Label216.HyperLink = Nothing
        Me.Label216.Left = 9.208333!
        Me.Label216.Name = "Label216"
        Me.Label216.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label216.Tag = ""
        Me.Label216.Text = "(K)"
        Me.Label216.Top = 1.416667!
        Me.Label216.Width = 0.625!
        '
        'Label217
        '
        Me.Label217.Height = 0.1666667!
        Me.Label217.HyperLink = Nothing
        Me.Label217.Left = 9.833333!
        Me.Label217.Name = "Label217"
        Me.Label217.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label217.Tag = ""
        Me.Label217.Text = "(L)"
        Me.Label217.Top = 1.416667!
        Me.Label217.Width = 0.6458333!
        '
        'Label218
        '
        Me.Label218.Height = 0.125!
        Me.Label218.HyperLink = Nothing
        Me.Label218.Left = 2.958333!
        Me.Label218.Name = "Label218"
        Me.Label218.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
        Me.Label218.Tag = ""
        Me.Label218.Text = "TOTAL"
        Me.Label218.Top = 1.583333!
        Me.Label218.Width = 0.625!
        '
        'Label219
        '
        Me.Label219.Height = 0.125!
        Me.Label219.HyperLink = Nothing
        Me.Label219.Left = 3.583333!
        Me.Label219.Name = "Label219"
        Me.Label219.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label219.Tag = ""
        Me.Label219.Text = "Relative"
        Me.Label219.Top = 1.583333!
        Me.Label219.Width = 0.625!
        '
        'Label220
        '
        Me.Label220.Height = 0.125!
        Me.Label220.HyperLink = Nothing
        Me.Label220.Left = 4.208333!
        Me.Label220.Name = "Label220"
        Me.Label220.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label220.Tag = ""
        Me.Label220.Text = "Non-relative"
        Me.Label220.Top = 1.583333!
        Me.Label220.Width = 0.625!
        '
        'Label221
        '
        Me.Label221.Height = 0.125!
        Me.Label221.HyperLink = Nothing
        Me.Label221.Left = 4.833333!
        Me.Label221.Name = "Label221"
        Me.Label221.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label221.Tag = ""
        Me.Label221.Text = "Relative"
        Me.Label221.Top = 1.583333!
        Me.Label221.Width = 0.625!
        '
        'Label222
        '
        Me.Label222.Height = 0.125!
        Me.Label222.HyperLink = Nothing
        Me.Label222.Left = 5.458333!
        Me.Label222.Name = "Label222"
        Me.Label222.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label222.Tag = ""
        Me.Label222.Text = "Non-relative"
        Me.Label222.Top = 1.583333!
        Me.Label222.Width = 0.625!
        '
        'Label223
        '
        Me.Label223.Height = 0.125!
        Me.Label223.HyperLink = Nothing
        Me.Label223.Left = 6.083333!
        Me.Label223.Name = "Label223"
        Me.Label223.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label223.Tag = ""
        Me.Label223.Text = "Relative"
        Me.Label223.Top = 1.583333!
        Me.Label223.Width = 0.625!
        '
        'Label224
        '
        Me.Label224.Height = 0.125!
        Me.Label224.HyperLink = Nothing
        Me.Label224.Left = 6.708333!
        Me.Label224.Name = "Label224"
        Me.Label224.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label224.Tag = ""
        Me.Label224.Text = "Non-relative"
        Me.Label224.Top = 1.583333!
        Me.Label224.Width = 0.625!
        '
        'Label225
        '
        Me.Label225.Height = 0.125!
        Me.Label225.HyperLink = Nothing
        Me.Label225.Left = 7.333333!
        Me.Label225.Name = "Label225"
        Me.Label225.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label225.Tag = ""
        Me.Label225.Text = "Center"
        Me.Label225.Top = 1.583333!
        Me.Label225.Width = 0.625!
        '
        'Label226
        '
        Me.Label226.Height = 0.125!
        Me.Label226.HyperLink = Nothing
        Me.Label226.Left = 7.958333!
        Me.Label226.Name = "Label226"
        Me.Label226.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label226.Tag = ""
        Me.Label226.Text = "Child's Home"
        Me.Label226.Top = 1.583333!
        Me.Label226.Width = 0.625!
        '
        'Label227
        '
        Me.Label227.Height = 0.125!
        Me.Label227.HyperLink = Nothing
        Me.Label227.Left = 8.583333!
        Me.Label227.Name = "Label227"
        Me.Label227.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label227.Tag = ""
        Me.Label227.Text = "Family Home"
        Me.Label227.Top = 1.583333!
        Me.Label227.Width = 0.625!
        '
        'Label228
        '
        Me.Label228.Height = 0.125!
        Me.Label228.HyperLink = Nothing
        Me.Label228.Left = 9.208333!
        Me.Label228.Name = "Label228"
        Me.Label228.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label228.Tag = ""
        Me.Label228.Text = "Group Home"
        Me.Label228.Top = 1.583333!
        Me.Label228.Width = 0.625!
        '
        'Label229
        '
        Me.Label229.Height = 0.125!
        Me.Label229.HyperLink = Nothing
        Me.Label229.Left = 9.838195!
        Me.Label229.Name = "Label229"
        Me.Label229.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label229.Tag = ""
        Me.Label229.Text = "Center"
        Me.Label229.Top = 1.583333!
        Me.Label229.Width = 0.6458333!
        '
        'Label230
        '
        Me.Label230.Height = 0.1666667!
        Me.Label230.HyperLink = Nothing
        Me.Label230.Left = 3.583333!
        Me.Label230.Name = "Label230"
        Me.Label230.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label230.Tag = ""
        Me.Label230.Text = "CHILD'S HOME BY A"
        Me.Label230.Top = 1.25!
        Me.Label230.Width = 1.25!
        '
        'Label231
        '
        Me.Label231.Height = 0.1666667!
        Me.Label231.HyperLink = Nothing
        Me.Label231.Left = 4.833333!
        Me.Label231.Name = "Label231"
        Me.Label231.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label231.Tag = ""
        Me.Label231.Text = "FAMILY HOME BY A"
        Me.Label231.Top = 1.25!
        Me.Label231.Width = 1.25!
        '
        'Label232
        '
        Me.Label232.Height = 0.1666667!
        Me.Label232.HyperLink = Nothing
        Me.Label232.Left = 6.083333!
        Me.Label232.Name = "Label232"
        Me.Label232.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label232.Tag = ""
        Me.Label232.Text = "GROUP HOME BY A"
        Me.Label232.Top = 1.25!
        Me.Label232.Width = 1.25!
        '
        'Line233
        '
        Me.Line233.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line233.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line233.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line233.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line233.Height = 0.0!
        Me.Line233.Left = 3.583333!
        Me.Line233.LineWeight = 0.0!
        Me.Line233.Name = "Line233"
        Me.Line233.Tag = ""
        Me.Line233.Top = 1.25!
        Me.Line233.Width = 6.895837!
        Me.Line233.X1 = 3.583333!
        Me.Line233.X2 = 10.47917!
        Me.Line233.Y1 = 1.25!
        Me.Line233.Y2 = 1.25!
        '
        'Line234
        '
        Me.Line234.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line234.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line234.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line234.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line234.Height = 0.0!
        Me.Line234.Left = 3.583333!
        Me.Line234.LineWeight = 0.0!
        Me.Line234.Name = "Line234"
        Me.Line234.Tag = ""
        Me.Line234.Top = 1.416667!
        Me.Line234.Width = 3.75!
        Me.Line234.X1 = 3.583333!
        Me.Line234.X2 = 7.333333!
        Me.Line234.Y1 = 1.416667!
        Me.Line234.Y2 = 1.416667!
        '
        'Line236
        '
        Me.Line236.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line236.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line236.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line236.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line236.Height = 0.291666!
        Me.Line236.Left = 4.208333!
        Me.Line236.LineWeight = 0.0!
        Me.Line236.Name = "Line236"
        Me.Line236.Tag = ""
        Me.Line236.Top = 1.416667!
        Me.Line236.Width = 0.0!
        Me.Line236.X1 = 4.208333!
        Me.Line236.X2 = 4.208333!
        Me.Line236.Y1 = 1.416667!
        Me.Line236.Y2 = 1.708333!
        '
        'Line237
        '
        Me.Line237.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line237.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line237.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line237.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line237.Height = 0.291666!
        Me.Line237.Left = 5.458333!
        Me.Line237.LineWeight = 0.0!
        Me.Line237.Name = "Line237"
        Me.Line237.Tag = ""
        Me.Line237.Top = 1.416667!
        Me.Line237.Width = 0.0!
        Me.Line237.X1 = 5.458333!
        Me.Line237.X2 = 5.458333!
        Me.Line237.Y1 = 1.416667!
        Me.Line237.Y2 = 1.708333!
        '
        'Line238
        '
        Me.Line238.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line238.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line238.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line238.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line238.Height = 0.291666!
        Me.Line238.Left = 6.708333!
        Me.Line238.LineWeight = 0.0!
        Me.Line238.Name = "Line238"
        Me.Line238.Tag = ""
        Me.Line238.Top = 1.416667!
        Me.Line238.Width = 0.0!
        Me.Line238.X1 = 6.708333!
        Me.Line238.X2 = 6.708333!
        Me.Line238.Y1 = 1.416667!
        Me.Line238.Y2 = 1.708333!
        '
        'Line239
        '
        Me.Line239.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line239.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line239.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line239.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line239.Height = 2.21875!
        Me.Line239.Left = 3.583333!
        Me.Line239.LineWeight = 0.0!
        Me.Line239.Name = "Line239"
        Me.Line239.Tag = ""
        Me.Line239.Top = 0.3333333!
        Me.Line239.Width = 0.0!
        Me.Line239.X1 = 3.583333!
        Me.Line239.X2 = 3.583333!
        Me.Line239.Y1 = 0.3333333!
        Me.Line239.Y2 = 2.552083!
        '
        'Line240
        '
        Me.Line240.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line240.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line240.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line240.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line240.Height = 0.458333!
        Me.Line240.Left = 4.833333!
        Me.Line240.LineWeight = 0.0!
        Me.Line240.Name = "Line240"
        Me.Line240.Tag = ""
        Me.Line240.Top = 1.25!
        Me.Line240.Width = 0.0!
        Me.Line240.X1 = 4.833333!
        Me.Line240.X2 = 4.833333!
        Me.Line240.Y1 = 1.25!
        Me.Line240.Y2 = 1.708333!
        '
        'Line241
        '
        Me.Line241.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line241.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line241.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line241.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line241.Height = 0.458333!
        Me.Line241.Left = 6.083333!
        Me.Line241.LineWeight = 0.0!
        Me.Line241.Name = "Line241"
        Me.Line241.Tag = ""
        Me.Line241.Top = 1.25!
        Me.Line241.Width = 0.0!
        Me.Line241.X1 = 6.083333!
        Me.Line241.X2 = 6.083333!
        Me.Line241.Y1 = 1.25!
        Me.Line241.Y2 = 1.708333!
        '
        'Line242
        '
        Me.Line242.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line242.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line242.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line242.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line242.Height = 0.458333!
        Me.Line242.Left = 7.333333!
        Me.Line242.LineWeight = 0.0!
        Me.Line242.Name = "Line242"
        Me.Line242.Tag = ""
        Me.Line242.Top = 1.25!
        Me.Line242.Width = 0.0!
        Me.Line242.X1 = 7.333333!
        Me.Line242.X2 = 7.333333!
        Me.Line242.Y1 = 1.25!
        Me.Line242.Y2 = 1.708333!
        '
        'Label243
        '
        Me.Label243.Height = 0.75!
        Me.Label243.HyperLink = Nothing
        Me.Label243.Left = 3.583333!
        Me.Label243.Name = "Label243"
        Me.Label243.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label243.Tag = ""
        Me.Label243.Text = "CARE PROVIDED BY" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "A CCDF PROVIDER " &
            "-- NO LICENSE CATEGORY AVAILABLE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "IN A"
        Me.Label243.Top = 0.5!
        Me.Label243.Width = 4.375!
        '
        'Line244
        '
        Me.Line244.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line244.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line244.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line244.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line244.Height = 0.458333!
        Me.Line244.Left = 8.583333!
        Me.Line244.LineWeight = 0.0!
        Me.Line244.Name = "Line244"
        Me.Line244.Tag = ""
        Me.Line244.Top = 1.25!
        Me.Line244.Width = 0.0!
        Me.Line244.X1 = 8.583333!
        Me.Line244.X2 = 8.583333!
        Me.Line244.Y1 = 1.25!
        Me.Line244.Y2 = 1.708333!
        '
        'Line245
        '
        Me.Line245.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line245.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line245.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line245.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line245.Height = 0.458333!
        Me.Line245.Left = 9.833333!
        Me.Line245.LineWeight = 0.0!
        Me.Line245.Name = "Line245"
        Me.Line245.Tag = ""
        Me.Line245.Top = 1.25!
        Me.Line245.Width = 0.0!
        Me.Line245.X1 = 9.833333!
        Me.Line245.X2 = 9.833333!
        Me.Line245.Y1 = 1.25!
        Me.Line245.Y2 = 1.708333!
        '
        'Line246
        '
        Me.Line246.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line246.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line246.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line246.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line246.Height = 0.458333!
        Me.Line246.Left = 9.208333!
        Me.Line246.LineWeight = 0.0!
        Me.Line246.Name = "Line246"
        Me.Line246.Tag = ""
        Me.Line246.Top = 1.25!
        Me.Line246.Width = 0.0!
        Me.Line246.X1 = 9.208333!
        Me.Line246.X2 = 9.208333!
        Me.Line246.Y1 = 1.25!
        Me.Line246.Y2 = 1.708333!
        '
        'Line247
        '
        Me.Line247.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line247.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line247.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line247.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line247.Height = 0.0!
        Me.Line247.Left = 3.583333!
        Me.Line247.LineWeight = 0.0!
        Me.Line247.Name = "Line247"
        Me.Line247.Tag = ""
        Me.Line247.Top = 0.5!
        Me.Line247.Width = 6.895837!
        Me.Line247.X1 = 3.583333!
        Me.Line247.X2 = 10.47917!
        Me.Line247.Y1 = 0.5!
        Me.Line247.Y2 = 0.5!
        '
        'Label248
        '
        Me.Label248.Height = 0.75!
        Me.Label248.HyperLink = Nothing
        Me.Label248.Left = 7.958333!
        Me.Label248.Name = "Label248"
        Me.Label248.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label248.Tag = ""
        Me.Label248.Text = "CARE PROVIDED BY CCDF PROVIDER --" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "LIC" &
            "ENSED OR REGULATED" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "IN A"
        Me.Label248.Top = 0.5!
        Me.Label248.Width = 2.520833!
        '
        'Label249
        '
        Me.Label249.Height = 0.1666667!
        Me.Label249.HyperLink = Nothing
        Me.Label249.Left = 3.583333!
        Me.Label249.Name = "Label249"
        Me.Label249.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label249.Tag = ""
        Me.Label249.Text = "CATEGORY/TYPE OF CHILD CARE"
        Me.Label249.Top = 0.3333333!
        Me.Label249.Width = 6.895833!
        '
        'Label426
        '
        Me.Label426.Height = 0.1458333!
        Me.Label426.HyperLink = Nothing
        Me.Label426.Left = 0.04166667!
        Me.Label426.Name = "Label426"
        Me.Label426.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: left"
        Me.Label426.Tag = ""
        Me.Label426.Text = "1. Number of families receiving child care services"
        Me.Label426.Top = 1.75!
        Me.Label426.Width = 2.875!
        '
        'Label427
        '
        Me.Label427.Height = 0.1458333!
        Me.Label427.HyperLink = Nothing
        Me.Label427.Left = 0.04166667!
        Me.Label427.Name = "Label427"
        Me.Label427.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: left"
        Me.Label427.Tag = ""
        Me.Label427.Text = "2a. Average number of children served per month"
        Me.Label427.Top = 1.958333!
        Me.Label427.Width = 2.875!
        '
        'Label428
        '
        Me.Label428.Height = 0.1458333!
        Me.Label428.HyperLink = Nothing
        Me.Label428.Left = 0.04166667!
        Me.Label428.Name = "Label428"
        Me.Label428.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: left"
        Me.Label428.Tag = ""
        Me.Label428.Text = "2b. Total number of children receiving child care services"
        Me.Label428.Top = 2.166667!
        Me.Label428.Width = 2.875!
        '
        'Box429
        '
        Me.Box429.BackColor = System.Drawing.Color.Silver
        Me.Box429.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box429.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box429.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box429.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box429.Height = 0.4166667!
        Me.Box429.Left = 3.583333!
        Me.Box429.LineWeight = 0.0!
        Me.Box429.Name = "Box429"
        Me.Box429.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box429.Tag = ""
        Me.Box429.Top = 1.708333!
        Me.Box429.Width = 6.895833!
        '
        'Box252
        '
        Me.Box252.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box252.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box252.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box252.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box252.Height = 0.2083333!
        Me.Box252.Left = 0.0!
        Me.Box252.LineWeight = 0.0!
        Me.Box252.Name = "Box252"
        Me.Box252.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box252.Tag = ""
        Me.Box252.Top = 1.708333!
        Me.Box252.Width = 3.583333!
        '
        'Box254
        '
        Me.Box254.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box254.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box254.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box254.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box254.Height = 0.2083333!
        Me.Box254.Left = 0.0!
        Me.Box254.LineWeight = 0.0!
        Me.Box254.Name = "Box254"
        Me.Box254.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box254.Tag = ""
        Me.Box254.Top = 2.125!
        Me.Box254.Width = 10.47917!
        '
        'Box250
        '
        Me.Box250.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box250.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box250.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box250.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box250.Height = 0.2083333!
        Me.Box250.Left = 0.0!
        Me.Box250.LineWeight = 0.0!
        Me.Box250.Name = "Box250"
        Me.Box250.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box250.Tag = ""
        Me.Box250.Top = 1.916667!
        Me.Box250.Width = 3.583333!
        '
        'FamilyCount
        '
        Me.FamilyCount.DataField = "FamilyCount"
        Me.FamilyCount.Height = 0.1666667!
        Me.FamilyCount.Left = 3.0!
        Me.FamilyCount.Name = "FamilyCount"
        Me.FamilyCount.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" &
            "lign: center"
        Me.FamilyCount.Tag = ""
        Me.FamilyCount.Text = "FamilyCount"
        Me.FamilyCount.Top = 1.739583!
        Me.FamilyCount.Width = 0.5416667!
        '
        'Text467
        '
        Me.Text467.DataField = "AvgChildCount"
        Me.Text467.Height = 0.1666667!
        Me.Text467.Left = 3.0!
        Me.Text467.Name = "Text467"
        Me.Text467.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-al" &
            "ign: center"
        Me.Text467.Tag = ""
        Me.Text467.Text = "AvgChildCount"
        Me.Text467.Top = 1.947917!
        Me.Text467.Width = 0.5416667!
        '
        'Label257
        '
        Me.Label257.Height = 0.1458333!
        Me.Label257.HyperLink = Nothing
        Me.Label257.Left = 0.04166667!
        Me.Label257.Name = "Label257"
        Me.Label257.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label257.Tag = ""
        Me.Label257.Text = "3. Age breakdown of children receiving child care services"
        Me.Label257.Top = 2.385417!
        Me.Label257.Width = 2.875!
        '
        'txtHeaderSum
        '
        Me.txtHeaderSum.Height = 0.1666667!
        Me.txtHeaderSum.Left = 3.0!
        Me.txtHeaderSum.Name = "txtHeaderSum"
        Me.txtHeaderSum.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-a" &
            "lign: center"
        Me.txtHeaderSum.Tag = ""
        Me.txtHeaderSum.Text = Nothing
        Me.txtHeaderSum.Top = 2.15625!
        Me.txtHeaderSum.Width = 0.5416667!
        '
        'txtChildHomeRelativeSum
        '
        Me.txtChildHomeRelativeSum.DataField = "ChildHomeRelativeSum"
        Me.txtChildHomeRelativeSum.Height = 0.1666667!
        Me.txtChildHomeRelativeSum.Left = 3.625!
        Me.txtChildHomeRelativeSum.Name = "txtChildHomeRelativeSum"
        Me.txtChildHomeRelativeSum.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; tex" &
            "t-align: center"
        Me.txtChildHomeRelativeSum.Tag = ""
        Me.txtChildHomeRelativeSum.Text = "ChildHomeRelativeSum"
        Me.txtChildHomeRelativeSum.Top = 2.145833!
        Me.txtChildHomeRelativeSum.Width = 0.5416667!
        '
        'txtChildHomeNonRelativeSum
        '
        Me.txtChildHomeNonRelativeSum.DataField = "ChildHomeNonRelativeSum"
        Me.txtChildHomeNonRelativeSum.Height = 0.1666667!
        Me.txtChildHomeNonRelativeSum.Left = 4.25!
        Me.txtChildHomeNonRelativeSum.Name = "txtChildHomeNonRelativeSum"
        Me.txtChildHomeNonRelativeSum.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; tex" &
            "t-align: center"
        Me.txtChildHomeNonRelativeSum.Tag = ""
        Me.txtChildHomeNonRelativeSum.Text = "ChildHomeNonRelativeSum"
        Me.txtChildHomeNonRelativeSum.Top = 2.145833!
        Me.txtChildHomeNonRelativeSum.Width = 0.5416667!
        '
        'txtFamilyHomeRelativeSum
        '
        Me.txtFamilyHomeRelativeSum.DataField = "FamilyHomeRelativeSum"
        Me.txtFamilyHomeRelativeSum.Height = 0.1666667!
        Me.txtFamilyHomeRelativeSum.Left = 4.875!
        Me.txtFamilyHomeRelativeSum.Name = "txtFamilyHomeRelativeSum"
        Me.txtFamilyHomeRelativeSum.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; tex" &
            "t-align: center"
        Me.txtFamilyHomeRelativeSum.Tag = ""
        Me.txtFamilyHomeRelativeSum.Text = "FamilyHomeRelativeSum"
        Me.txtFamilyHomeRelativeSum.Top = 2.145833!
        Me.txtFamilyHomeRelativeSum.Width = 0.5416667!
        '
        'txtFamilyHomeNonRelativeSum
        '
        Me.txtFamilyHomeNonRelativeSum.DataField = "FamilyHomeNonRelativeSum"
        Me.txtFamilyHomeNonRelativeSum.Height = 0.1666667!
        Me.txtFamilyHomeNonRelativeSum.Left = 5.5!
        Me.txtFamilyHomeNonRelativeSum.Name = "txtFamilyHomeNonRelativeSum"
        Me.txtFamilyHomeNonRelativeSum.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; tex" &
            "t-align: center"
        Me.txtFamilyHomeNonRelativeSum.Tag = ""
        Me.txtFamilyHomeNonRelativeSum.Text = "FamilyHomeNonRelativeSum"
        Me.txtFamilyHomeNonRelativeSum.Top = 2.145833!
        Me.txtFamilyHomeNonRelativeSum.Width = 0.5416667!
        '
        'txtGroupHomeRelativeSum
        '
        Me.txtGroupHomeRelativeSum.DataField = "GroupHomeRelativeSum"
        Me.txtGroupHomeRelativeSum.Height = 0.1666667!
        Me.txtGroupHomeRelativeSum.Left = 6.125!
        Me.txtGroupHomeRelativeSum.Name = "txtGroupHomeRelativeSum"
        Me.txtGroupHomeRelativeSum.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; tex" &
            "t-align: center"
        Me.txtGroupHomeRelativeSum.Tag = ""
        Me.txtGroupHomeRelativeSum.Text = "GroupHomeRelativeSum"
        Me.txtGroupHomeRelativeSum.Top = 2.145833!
        Me.txtGroupHomeRelativeSum.Width = 0.5416667!
        '
        'txtGroupHomeNonRelativeSum
        '
        Me.txtGroupHomeNonRelativeSum.DataField = "GroupHomeNonRelativeSum"
        Me.txtGroupHomeNonRelativeSum.Height = 0.1666667!
        Me.txtGroupHomeNonRelativeSum.Left = 6.75!
        Me.txtGroupHomeNonRelativeSum.Name = "txtGroupHomeNonRelativeSum"
        Me.txtGroupHomeNonRelativeSum.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; tex" &
            "t-align: center"
        Me.txtGroupHomeNonRelativeSum.Tag = ""
        Me.txtGroupHomeNonRelativeSum.Text = "GroupHomeNonRelativeSum"
        Me.txtGroupHomeNonRelativeSum.Top = 2.145833!
        Me.txtGroupHomeNonRelativeSum.Width = 0.5416667!
        '
        'txtCenterSum
        '
        Me.txtCenterSum.DataField = "CenterSum"
        Me.txtCenterSum.Height = 0.1666667!
        Me.txtCenterSum.Left = 7.375!
        Me.txtCenterSum.Name = "txtCenterSum"
        Me.txtCenterSum.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; tex" &
            "t-align: center"
        Me.txtCenterSum.Tag = ""
        Me.txtCenterSum.Text = "CenterSum"
        Me.txtCenterSum.Top = 2.145833!
        Me.txtCenterSum.Width = 0.5416667!
        '
        'txtChildHomeSum
        '
        Me.txtChildHomeSum.DataField = "ChildHomeSum"
        Me.txtChildHomeSum.Height = 0.1666667!
        Me.txtChildHomeSum.Left = 8.0!
        Me.txtChildHomeSum.Name = "txtChildHomeSum"
        Me.txtChildHomeSum.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; tex" &
            "t-align: center"
        Me.txtChildHomeSum.Tag = ""
        Me.txtChildHomeSum.Text = "ChildHomeSum"
        Me.txtChildHomeSum.Top = 2.145833!
        Me.txtChildHomeSum.Width = 0.5416667!
        '
        'txtFamilyHomeSum
        '
        Me.txtFamilyHomeSum.DataField = "FamilyHomeSum"
        Me.txtFamilyHomeSum.Height = 0.1666667!
        Me.txtFamilyHomeSum.Left = 8.625!
        Me.txtFamilyHomeSum.Name = "txtFamilyHomeSum"
        Me.txtFamilyHomeSum.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; tex" &
            "t-align: center"
        Me.txtFamilyHomeSum.Tag = ""
        Me.txtFamilyHomeSum.Text = "FamilyHomeSum"
        Me.txtFamilyHomeSum.Top = 2.145833!
        Me.txtFamilyHomeSum.Width = 0.5416667!
        '
        'txtGroupHomeSum
        '
        Me.txtGroupHomeSum.DataField = "GroupHomeSum"
        Me.txtGroupHomeSum.Height = 0.1666667!
        Me.txtGroupHomeSum.Left = 9.25!
        Me.txtGroupHomeSum.Name = "txtGroupHomeSum"
        Me.txtGroupHomeSum.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; tex" &
            "t-align: center"
        Me.txtGroupHomeSum.Tag = ""
        Me.txtGroupHomeSum.Text = "GroupHomeSum"
        Me.txtGroupHomeSum.Top = 2.145833!
        Me.txtGroupHomeSum.Width = 0.5416667!
        '
        'txtLicensedCenterSum
        '
        Me.txtLicensedCenterSum.DataField = "LicensedCenterSum"
        Me.txtLicensedCenterSum.Height = 0.1666667!
        Me.txtLicensedCenterSum.Left = 9.875!
        Me.txtLicensedCenterSum.Name = "txtLicensedCenterSum"
        Me.txtLicensedCenterSum.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; tex" &
            "t-align: center"
        Me.txtLicensedCenterSum.Tag = ""
        Me.txtLicensedCenterSum.Text = "LicensedCenterSum"
        Me.txtLicensedCenterSum.Top = 2.145833!
        Me.txtLicensedCenterSum.Width = 0.5416667!
        '
        'Text548
        '
        Me.Text548.DataField = "AgencyName"
        Me.Text548.Height = 0.1666667!
        Me.Text548.Left = 0.04166667!
        Me.Text548.Name = "Text548"
        Me.Text548.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: left"
        Me.Text548.Tag = ""
        Me.Text548.Text = "AgencyName"
        Me.Text548.Top = 0.5416667!
        Me.Text548.Width = 1.666667!
        '
        'Text549
        '
        Me.Text549.DataField = "Address1"
        Me.Text549.Height = 0.1666667!
        Me.Text549.Left = 0.04166667!
        Me.Text549.Name = "Text549"
        Me.Text549.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: left"
        Me.Text549.Tag = ""
        Me.Text549.Text = "Address1"
        Me.Text549.Top = 1.0!
        Me.Text549.Width = 1.916667!
        '
        'Text551
        '
        Me.Text551.DataField = "AgencyCityStateZip"
        Me.Text551.Height = 0.1666667!
        Me.Text551.Left = 0.04166667!
        Me.Text551.Name = "Text551"
        Me.Text551.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: left"
        Me.Text551.Tag = ""
        Me.Text551.Text = "=[City] & "", "" & [State] & "" "" & [ZipCode]"
        Me.Text551.Top = 1.197917!
        Me.Text551.Width = 1.916667!
        '
        'Text554
        '
        Me.Text554.DataField = "Contact"
        Me.Text554.Height = 0.1667!
        Me.Text554.Left = 0.0417!
        Me.Text554.Name = "Text554"
        Me.Text554.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: left"
        Me.Text554.Tag = ""
        Me.Text554.Text = "Contact"
        Me.Text554.Top = 1.5417!
        Me.Text554.Width = 1.5417!
        '
        'Text555
        '
        Me.Text555.DataField = "Phone"
        Me.Text555.Height = 0.1666667!
        Me.Text555.Left = 1.583333!
        Me.Text555.Name = "Text555"
        Me.Text555.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: left"
        Me.Text555.Tag = ""
        Me.Text555.Text = "=FormatField([Phone],""PhoneNumber"")"
        Me.Text555.Top = 1.541667!
        Me.Text555.Width = 0.8333333!
        '
        'Text556
        '
        Me.Text556.DataField = "Extension"
        Me.Text556.Height = 0.1666667!
        Me.Text556.Left = 2.458333!
        Me.Text556.Name = "Text556"
        Me.Text556.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
            "-align: left"
        Me.Text556.Tag = ""
        Me.Text556.Text = "Extension"
        Me.Text556.Top = 1.541667!
        Me.Text556.Width = 0.375!
        '
        'Line558
        '
        Me.Line558.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line558.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line558.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line558.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line558.Height = 0.21875!
        Me.Line558.Left = 4.208333!
        Me.Line558.LineWeight = 0.0!
        Me.Line558.Name = "Line558"
        Me.Line558.Tag = ""
        Me.Line558.Top = 2.125!
        Me.Line558.Width = 0.0!
        Me.Line558.X1 = 4.208333!
        Me.Line558.X2 = 4.208333!
        Me.Line558.Y1 = 2.125!
        Me.Line558.Y2 = 2.34375!
        '
        'Line559
        '
        Me.Line559.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line559.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line559.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line559.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line559.Height = 0.21875!
        Me.Line559.Left = 4.833333!
        Me.Line559.LineWeight = 0.0!
        Me.Line559.Name = "Line559"
        Me.Line559.Tag = ""
        Me.Line559.Top = 2.125!
        Me.Line559.Width = 0.0!
        Me.Line559.X1 = 4.833333!
        Me.Line559.X2 = 4.833333!
        Me.Line559.Y1 = 2.125!
        Me.Line559.Y2 = 2.34375!
        '
        'Line560
        '
        Me.Line560.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line560.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line560.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line560.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line560.Height = 0.21875!
        Me.Line560.Left = 5.458333!
        Me.Line560.LineWeight = 0.0!
        Me.Line560.Name = "Line560"
        Me.Line560.Tag = ""
        Me.Line560.Top = 2.125!
        Me.Line560.Width = 0.0!
        Me.Line560.X1 = 5.458333!
        Me.Line560.X2 = 5.458333!
        Me.Line560.Y1 = 2.125!
        Me.Line560.Y2 = 2.34375!
        '
        'Line561
        '
        Me.Line561.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line561.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line561.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line561.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line561.Height = 0.21875!
        Me.Line561.Left = 6.083333!
        Me.Line561.LineWeight = 0.0!
        Me.Line561.Name = "Line561"
        Me.Line561.Tag = ""
        Me.Line561.Top = 2.125!
        Me.Line561.Width = 0.0!
        Me.Line561.X1 = 6.083333!
        Me.Line561.X2 = 6.083333!
        Me.Line561.Y1 = 2.125!
        Me.Line561.Y2 = 2.34375!
        '
        'Line562
        '
        Me.Line562.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line562.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line562.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line562.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line562.Height = 0.21875!
        Me.Line562.Left = 6.708333!
        Me.Line562.LineWeight = 0.0!
        Me.Line562.Name = "Line562"
        Me.Line562.Tag = ""
        Me.Line562.Top = 2.125!
        Me.Line562.Width = 0.0!
        Me.Line562.X1 = 6.708333!
        Me.Line562.X2 = 6.708333!
        Me.Line562.Y1 = 2.125!
        Me.Line562.Y2 = 2.34375!
        '
        'Line563
        '
        Me.Line563.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line563.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line563.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line563.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line563.Height = 0.21875!
        Me.Line563.Left = 7.333333!
        Me.Line563.LineWeight = 0.0!
        Me.Line563.Name = "Line563"
        Me.Line563.Tag = ""
        Me.Line563.Top = 2.125!
        Me.Line563.Width = 0.0!
        Me.Line563.X1 = 7.333333!
        Me.Line563.X2 = 7.333333!
        Me.Line563.Y1 = 2.125!
        Me.Line563.Y2 = 2.34375!
        '
        'Line564
        '
        Me.Line564.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line564.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line564.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line564.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line564.Height = 0.21875!
        Me.Line564.Left = 7.958333!
        Me.Line564.LineWeight = 0.0!
        Me.Line564.Name = "Line564"
        Me.Line564.Tag = ""
        Me.Line564.Top = 2.125!
        Me.Line564.Width = 0.0!
        Me.Line564.X1 = 7.958333!
        Me.Line564.X2 = 7.958333!
        Me.Line564.Y1 = 2.125!
        Me.Line564.Y2 = 2.34375!
        '
        'Line565
        '
        Me.Line565.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line565.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line565.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line565.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line565.Height = 0.21875!
        Me.Line565.Left = 8.583333!
        Me.Line565.LineWeight = 0.0!
        Me.Line565.Name = "Line565"
        Me.Line565.Tag = ""
        Me.Line565.Top = 2.125!
        Me.Line565.Width = 0.0!
        Me.Line565.X1 = 8.583333!
        Me.Line565.X2 = 8.583333!
        Me.Line565.Y1 = 2.125!
        Me.Line565.Y2 = 2.34375!
        '
        'Line566
        '
        Me.Line566.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line566.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line566.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line566.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line566.Height = 0.21875!
        Me.Line566.Left = 9.208333!
        Me.Line566.LineWeight = 0.0!
        Me.Line566.Name = "Line566"
        Me.Line566.Tag = ""
        Me.Line566.Top = 2.125!
        Me.Line566.Width = 0.0!
        Me.Line566.X1 = 9.208333!
        Me.Line566.X2 = 9.208333!
        Me.Line566.Y1 = 2.125!
        Me.Line566.Y2 = 2.34375!
        '
        'Line567
        '
        Me.Line567.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line567.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line567.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line567.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line567.Height = 0.21875!
        Me.Line567.Left = 9.833333!
        Me.Line567.LineWeight = 0.0!
        Me.Line567.Name = "Line567"
        Me.Line567.Tag = ""
        Me.Line567.Top = 2.125!
        Me.Line567.Width = 0.0!
        Me.Line567.X1 = 9.833333!
        Me.Line567.X2 = 9.833333!
        Me.Line567.Y1 = 2.125!
        Me.Line567.Y2 = 2.34375!
        '
        'Line568
        '
        Me.Line568.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line568.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line568.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line568.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line568.Height = 0.427083!
        Me.Line568.Left = 10.47917!
        Me.Line568.LineWeight = 0.0!
        Me.Line568.Name = "Line568"
        Me.Line568.Tag = ""
        Me.Line568.Top = 2.125!
        Me.Line568.Width = 0.0!
        Me.Line568.X1 = 10.47917!
        Me.Line568.X2 = 10.47917!
        Me.Line568.Y1 = 2.125!
        Me.Line568.Y2 = 2.552083!
        '
        'Line569
        '
        Me.Line569.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line569.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line569.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line569.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line569.Height = 0.21875!
        Me.Line569.Left = 0.0!
        Me.Line569.LineWeight = 0.0!
        Me.Line569.Name = "Line569"
        Me.Line569.Tag = ""
        Me.Line569.Top = 2.333333!
        Me.Line569.Width = 0.0!
        Me.Line569.X1 = 0.0!
        Me.Line569.X2 = 0.0!
        Me.Line569.Y1 = 2.333333!
        Me.Line569.Y2 = 2.552083!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.ColumnSpacing = 0.0!
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box256, Me.Line323, Me.Line324, Me.txtChildHomeRelative, Me.txtChildHomeNonRelative, Me.txtFamilyHomeRelative, Me.txtFamilyHomeNonRelative, Me.txtGroupHomeRelative, Me.txtGroupHomeNonRelative, Me.txtCenter, Me.txtFamilyHome, Me.txtGroupHome, Me.txtLicensedCenter, Me.d, Me.txtBreakDownSum, Me.txtChildHome, Me.Line557, Me.Line571, Me.Line572, Me.Line573, Me.Line575, Me.Line576, Me.Line577, Me.Line578, Me.Line579, Me.Line580, Me.Line581, Me.Line582, Me.Line583, Me.Line584})
        Me.Detail1.Height = 0.1770833!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'Box256
        '
        Me.Box256.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box256.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box256.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box256.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box256.Height = 0.1770833!
        Me.Box256.Left = 0.0!
        Me.Box256.LineWeight = 0.0!
        Me.Box256.Name = "Box256"
        Me.Box256.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Box256.Tag = ""
        Me.Box256.Top = 0.0!
        Me.Box256.Width = 3.583333!
        '
        'Line323
        '
        Me.Line323.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line323.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line323.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line323.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line323.Height = 0.0!
        Me.Line323.Left = 2.958333!
        Me.Line323.LineWeight = 0.0!
        Me.Line323.Name = "Line323"
        Me.Line323.Tag = ""
        Me.Line323.Top = 0.0!
        Me.Line323.Width = 7.520837!
        Me.Line323.X1 = 2.958333!
        Me.Line323.X2 = 10.47917!
        Me.Line323.Y1 = 0.0!
        Me.Line323.Y2 = 0.0!
        '
        'Line324
        '
        Me.Line324.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line324.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line324.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line324.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line324.Height = 0.0!
        Me.Line324.Left = 3.583333!
        Me.Line324.LineWeight = 0.0!
        Me.Line324.Name = "Line324"
        Me.Line324.Tag = ""
        Me.Line324.Top = 0.1770833!
        Me.Line324.Width = 6.906247!
        Me.Line324.X1 = 3.583333!
        Me.Line324.X2 = 10.48958!
        Me.Line324.Y1 = 0.1770833!
        Me.Line324.Y2 = 0.1770833!
        '
        'txtChildHomeRelative
        '
        Me.txtChildHomeRelative.DataField = "ChildHomeRelative"
        Me.txtChildHomeRelative.Height = 0.1451389!
        Me.txtChildHomeRelative.Left = 3.625!
        Me.txtChildHomeRelative.Name = "txtChildHomeRelative"
        Me.txtChildHomeRelative.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; tex" &
            "t-align: center"
        Me.txtChildHomeRelative.Tag = ""
        Me.txtChildHomeRelative.Text = "ChildHomeRelative"
        Me.txtChildHomeRelative.Top = 0.02083333!
        Me.txtChildHomeRelative.Width = 0.5416667!
        '
        'txtChildHomeNonRelative
        '
        Me.txtChildHomeNonRelative.DataField = "ChildHomeNonRelative"
        Me.txtChildHomeNonRelative.Height = 0.1451389!
        Me.txtChildHomeNonRelative.Left = 4.25!
        Me.txtChildHomeNonRelative.Name = "txtChildHomeNonRelative"
        Me.txtChildHomeNonRelative.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; tex" &
            "t-align: center"
        Me.txtChildHomeNonRelative.Tag = ""
        Me.txtChildHomeNonRelative.Text = "ChildHomeNonRelative"
        Me.txtChildHomeNonRelative.Top = 0.02083333!
        Me.txtChildHomeNonRelative.Width = 0.5416667!
        '
        'txtFamilyHomeRelative
        '
        Me.txtFamilyHomeRelative.DataField = "FamilyHomeRelative"
        Me.txtFamilyHomeRelative.Height = 0.1451389!
        Me.txtFamilyHomeRelative.Left = 4.875!
        Me.txtFamilyHomeRelative.Name = "txtFamilyHomeRelative"
        Me.txtFamilyHomeRelative.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; tex" &
            "t-align: center"
        Me.txtFamilyHomeRelative.Tag = ""
        Me.txtFamilyHomeRelative.Text = "FamilyHomeRelative"
        Me.txtFamilyHomeRelative.Top = 0.02083333!
        Me.txtFamilyHomeRelative.Width = 0.5416667!
        '
        'txtFamilyHomeNonRelative
        '
        Me.txtFamilyHomeNonRelative.DataField = "FamilyHomeNonRelative"
        Me.txtFamilyHomeNonRelative.Height = 0.1451389!
        Me.txtFamilyHomeNonRelative.Left = 5.5!
        Me.txtFamilyHomeNonRelative.Name = "txtFamilyHomeNonRelative"
        Me.txtFamilyHomeNonRelative.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; tex" &
            "t-align: center"
        Me.txtFamilyHomeNonRelative.Tag = ""
        Me.txtFamilyHomeNonRelative.Text = "FamilyHomeNonRelative"
        Me.txtFamilyHomeNonRelative.Top = 0.02083333!
        Me.txtFamilyHomeNonRelative.Width = 0.5416667!
        '
        'txtGroupHomeRelative
        '
        Me.txtGroupHomeRelative.DataField = "GroupHomeRelative"
        Me.txtGroupHomeRelative.Height = 0.1451389!
        Me.txtGroupHomeRelative.Left = 6.125!
        Me.txtGroupHomeRelative.Name = "txtGroupHomeRelative"
        Me.txtGroupHomeRelative.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; tex" &
            "t-align: center"
        Me.txtGroupHomeRelative.Tag = ""
        Me.txtGroupHomeRelative.Text = "GroupHomeRelative"
        Me.txtGroupHomeRelative.Top = 0.02083333!
        Me.txtGroupHomeRelative.Width = 0.5416667!
        '
        'txtGroupHomeNonRelative
        '
        Me.txtGroupHomeNonRelative.DataField = "GroupHomeNonRelative"
        Me.txtGroupHomeNonRelative.Height = 0.1451389!
        Me.txtGroupHomeNonRelative.Left = 6.75!
        Me.txtGroupHomeNonRelative.Name = "txtGroupHomeNonRelative"
        Me.txtGroupHomeNonRelative.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; tex" &
            "t-align: center"
        Me.txtGroupHomeNonRelative.Tag = ""
        Me.txtGroupHomeNonRelative.Text = "GroupHomeNonRelative"
        Me.txtGroupHomeNonRelative.Top = 0.02083333!
        Me.txtGroupHomeNonRelative.Width = 0.5416667!
        '
        'txtCenter
        '
        Me.txtCenter.DataField = "Center"
        Me.txtCenter.Height = 0.1451389!
        Me.txtCenter.Left = 7.375!
        Me.txtCenter.Name = "txtCenter"
        Me.txtCenter.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; tex" &
            "t-align: center"
        Me.txtCenter.Tag = ""
        Me.txtCenter.Text = "Center"
        Me.txtCenter.Top = 0.02083333!
        Me.txtCenter.Width = 0.5416667!
        '
        'txtFamilyHome
        '
        Me.txtFamilyHome.DataField = "FamilyHome"
        Me.txtFamilyHome.Height = 0.1451389!
        Me.txtFamilyHome.Left = 8.625!
        Me.txtFamilyHome.Name = "txtFamilyHome"
        Me.txtFamilyHome.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; tex" &
            "t-align: center"
        Me.txtFamilyHome.Tag = ""
        Me.txtFamilyHome.Text = "FamilyHome"
        Me.txtFamilyHome.Top = 0.02083333!
        Me.txtFamilyHome.Width = 0.5416667!
        '
        'txtGroupHome
        '
        Me.txtGroupHome.DataField = "GroupHome"
        Me.txtGroupHome.Height = 0.1451389!
        Me.txtGroupHome.Left = 9.25!
        Me.txtGroupHome.Name = "txtGroupHome"
        Me.txtGroupHome.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; tex" &
            "t-align: center"
        Me.txtGroupHome.Tag = ""
        Me.txtGroupHome.Text = "GroupHome"
        Me.txtGroupHome.Top = 0.02083333!
        Me.txtGroupHome.Width = 0.5416667!
        '
        'txtLicensedCenter
        '
        Me.txtLicensedCenter.DataField = "LicensedCenter"
        Me.txtLicensedCenter.Height = 0.1451389!
        Me.txtLicensedCenter.Left = 9.875!
        Me.txtLicensedCenter.Name = "txtLicensedCenter"
        Me.txtLicensedCenter.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; tex" &
            "t-align: center"
        Me.txtLicensedCenter.Tag = ""
        Me.txtLicensedCenter.Text = "LicensedCenter"
        Me.txtLicensedCenter.Top = 0.02083333!
        Me.txtLicensedCenter.Width = 0.5416667!
        '
        'd
        '
        Me.d.DataField = "Description"
        Me.d.Height = 0.1458333!
        Me.d.Left = 0.1666667!
        Me.d.Name = "d"
        Me.d.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; tex" &
            "t-align: left"
        Me.d.Tag = ""
        Me.d.Text = "Description"
        Me.d.Top = 0.02083333!
        Me.d.Width = 2.75!
        '
        'txtBreakDownSum
        '
        Me.txtBreakDownSum.Height = 0.1458333!
        Me.txtBreakDownSum.Left = 3.0!
        Me.txtBreakDownSum.Name = "txtBreakDownSum"
        Me.txtBreakDownSum.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: bold; text-" &
            "align: center"
        Me.txtBreakDownSum.Tag = ""
        Me.txtBreakDownSum.Text = Nothing
        Me.txtBreakDownSum.Top = 0.02083333!
        Me.txtBreakDownSum.Width = 0.5416667!
        '
        'txtChildHome
        '
        Me.txtChildHome.DataField = "ChildHome"
        Me.txtChildHome.Height = 0.1451389!
        Me.txtChildHome.Left = 8.0!
        Me.txtChildHome.Name = "txtChildHome"
        Me.txtChildHome.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; tex" &
            "t-align: center"
        Me.txtChildHome.Tag = ""
        Me.txtChildHome.Text = "ChildHome"
        Me.txtChildHome.Top = 0.02083333!
        Me.txtChildHome.Width = 0.5416667!
        '
        'Line557
        '
        Me.Line557.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line557.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line557.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line557.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line557.Height = 0.1770833!
        Me.Line557.Left = 2.958333!
        Me.Line557.LineWeight = 0.0!
        Me.Line557.Name = "Line557"
        Me.Line557.Tag = ""
        Me.Line557.Top = 0.0!
        Me.Line557.Width = 0.0!
        Me.Line557.X1 = 2.958333!
        Me.Line557.X2 = 2.958333!
        Me.Line557.Y1 = 0.0!
        Me.Line557.Y2 = 0.1770833!
        '
        'Line571
        '
        Me.Line571.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line571.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line571.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line571.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line571.Height = 0.1770833!
        Me.Line571.Left = 4.208333!
        Me.Line571.LineWeight = 0.0!
        Me.Line571.Name = "Line571"
        Me.Line571.Tag = ""
        Me.Line571.Top = 0.0!
        Me.Line571.Width = 0.0!
        Me.Line571.X1 = 4.208333!
        Me.Line571.X2 = 4.208333!
        Me.Line571.Y1 = 0.0!
        Me.Line571.Y2 = 0.1770833!
        '
        'Line572
        '
        Me.Line572.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line572.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line572.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line572.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line572.Height = 0.1770833!
        Me.Line572.Left = 4.833333!
        Me.Line572.LineWeight = 0.0!
        Me.Line572.Name = "Line572"
        Me.Line572.Tag = ""
        Me.Line572.Top = 0.0!
        Me.Line572.Width = 0.0!
        Me.Line572.X1 = 4.833333!
        Me.Line572.X2 = 4.833333!
        Me.Line572.Y1 = 0.0!
        Me.Line572.Y2 = 0.1770833!
        '
        'Line573
        '
        Me.Line573.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line573.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line573.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line573.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line573.Height = 0.1770833!
        Me.Line573.Left = 5.458333!
        Me.Line573.LineWeight = 0.0!
        Me.Line573.Name = "Line573"
        Me.Line573.Tag = ""
        Me.Line573.Top = 0.0!
        Me.Line573.Width = 0.0!
        Me.Line573.X1 = 5.458333!
        Me.Line573.X2 = 5.458333!
        Me.Line573.Y1 = 0.0!
        Me.Line573.Y2 = 0.1770833!
        '
        'Line575
        '
        Me.Line575.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line575.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line575.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line575.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line575.Height = 0.1770833!
        Me.Line575.Left = 0.0!
        Me.Line575.LineWeight = 0.0!
        Me.Line575.Name = "Line575"
        Me.Line575.Tag = ""
        Me.Line575.Top = 0.0!
        Me.Line575.Width = 0.0!
        Me.Line575.X1 = 0.0!
        Me.Line575.X2 = 0.0!
        Me.Line575.Y1 = 0.0!
        Me.Line575.Y2 = 0.1770833!
        '
        'Line576
        '
        Me.Line576.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line576.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line576.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line576.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line576.Height = 0.1770833!
        Me.Line576.Left = 6.083333!
        Me.Line576.LineWeight = 0.0!
        Me.Line576.Name = "Line576"
        Me.Line576.Tag = ""
        Me.Line576.Top = 0.0!
        Me.Line576.Width = 0.0!
        Me.Line576.X1 = 6.083333!
        Me.Line576.X2 = 6.083333!
        Me.Line576.Y1 = 0.0!
        Me.Line576.Y2 = 0.1770833!
        '
        'Line577
        '
        Me.Line577.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line577.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line577.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line577.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line577.Height = 0.1770833!
        Me.Line577.Left = 0.0!
        Me.Line577.LineWeight = 0.0!
        Me.Line577.Name = "Line577"
        Me.Line577.Tag = ""
        Me.Line577.Top = 0.0!
        Me.Line577.Width = 0.0!
        Me.Line577.X1 = 0.0!
        Me.Line577.X2 = 0.0!
        Me.Line577.Y1 = 0.0!
        Me.Line577.Y2 = 0.1770833!
        '
        'Line578
        '
        Me.Line578.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line578.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line578.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line578.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line578.Height = 0.1770833!
        Me.Line578.Left = 6.708333!
        Me.Line578.LineWeight = 0.0!
        Me.Line578.Name = "Line578"
        Me.Line578.Tag = ""
        Me.Line578.Top = 0.0!
        Me.Line578.Width = 0.0!
        Me.Line578.X1 = 6.708333!
        Me.Line578.X2 = 6.708333!
        Me.Line578.Y1 = 0.0!
        Me.Line578.Y2 = 0.1770833!
        '
        'Line579
        '
        Me.Line579.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line579.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line579.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line579.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line579.Height = 0.1770833!
        Me.Line579.Left = 7.333333!
        Me.Line579.LineWeight = 0.0!
        Me.Line579.Name = "Line579"
        Me.Line579.Tag = ""
        Me.Line579.Top = 0.0!
        Me.Line579.Width = 0.0!
        Me.Line579.X1 = 7.333333!
        Me.Line579.X2 = 7.333333!
        Me.Line579.Y1 = 0.0!
        Me.Line579.Y2 = 0.1770833!
        '
        'Line580
        '
        Me.Line580.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line580.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line580.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line580.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line580.Height = 0.1770833!
        Me.Line580.Left = 7.958333!
        Me.Line580.LineWeight = 0.0!
        Me.Line580.Name = "Line580"
        Me.Line580.Tag = ""
        Me.Line580.Top = 0.0!
        Me.Line580.Width = 0.0!
        Me.Line580.X1 = 7.958333!
        Me.Line580.X2 = 7.958333!
        Me.Line580.Y1 = 0.0!
        Me.Line580.Y2 = 0.1770833!
        '
        'Line581
        '
        Me.Line581.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line581.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line581.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line581.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line581.Height = 0.1770833!
        Me.Line581.Left = 8.583333!
        Me.Line581.LineWeight = 0.0!
        Me.Line581.Name = "Line581"
        Me.Line581.Tag = ""
        Me.Line581.Top = 0.0!
        Me.Line581.Width = 0.0!
        Me.Line581.X1 = 8.583333!
        Me.Line581.X2 = 8.583333!
        Me.Line581.Y1 = 0.0!
        Me.Line581.Y2 = 0.1770833!
        '
        'Line582
        '
        Me.Line582.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line582.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line582.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line582.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line582.Height = 0.1770833!
        Me.Line582.Left = 9.208333!
        Me.Line582.LineWeight = 0.0!
        Me.Line582.Name = "Line582"
        Me.Line582.Tag = ""
        Me.Line582.Top = 0.0!
        Me.Line582.Width = 0.0!
        Me.Line582.X1 = 9.208333!
        Me.Line582.X2 = 9.208333!
        Me.Line582.Y1 = 0.0!
        Me.Line582.Y2 = 0.1770833!
        '
        'Line583
        '
        Me.Line583.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line583.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line583.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line583.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line583.Height = 0.1770833!
        Me.Line583.Left = 9.833333!
        Me.Line583.LineWeight = 0.0!
        Me.Line583.Name = "Line583"
        Me.Line583.Tag = ""
        Me.Line583.Top = 0.0!
        Me.Line583.Width = 0.0!
        Me.Line583.X1 = 9.833333!
        Me.Line583.X2 = 9.833333!
        Me.Line583.Y1 = 0.0!
        Me.Line583.Y2 = 0.1770833!
        '
        'Line584
        '
        Me.Line584.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line584.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line584.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line584.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Line584.Height = 0.1770833!
        Me.Line584.Left = 10.47917!
        Me.Line584.LineWeight = 0.0!
        Me.Line584.Name = "Line584"
        Me.Line584.Tag = ""
        Me.Line584.Top = 0.0!
        Me.Line584.Width = 0.0!
        Me.Line584.X1 = 10.47917!
        Me.Line584.X2 = 10.47917!
        Me.Line584.Y1 = 0.0!
        Me.Line584.Y2 = 0.1770833!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Height = 0.5208333!
        Me.PageFooter.Name = "PageFooter"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Height = 0.0!
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.Visible = False
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.Label6, Me.Label7, Me.Label8, Me.Label9, Me.Label10, Me.Label11, Me.Label12, Me.Label13, Me.Label14, Me.Label15, Me.Label16, Me.Label17, Me.Label18, Me.Line1, Me.Line2, Me.Line3, Me.Line4, Me.Line5, Me.Line6, Me.Line7, Me.Line8, Me.Line9, Me.Line10, Me.Line11, Me.Shape1, Me.Line12, Me.Shape2, Me.Line13, Me.Line14, Me.Shape3, Me.Shape4, Me.Shape5, Me.Shape6, Me.Line15, Me.Line16, Me.Line17, Me.TextBox1, Me.Line18, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.TextBox7, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.TextBox11, Me.TextBox12, Me.TextBox13, Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.TextBox17, Me.TextBox18, Me.TextBox19})
        Me.GroupFooter1.Height = 3.895867!
        Me.GroupFooter1.KeepTogether = True
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'Label1
        '
        Me.Label1.Height = 0.1458!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0417!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-size: 7pt"
        Me.Label1.Text = "4. Number of children receiving child care services because:"
        Me.Label1.Top = 0.0729!
        Me.Label1.Width = 2.875!
        '
        'Label2
        '
        Me.Label2.Height = 0.1458!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.1667!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-size: 7pt"
        Me.Label2.Text = "a. Parent is (or parents are) working"
        Me.Label2.Top = 0.2604!
        Me.Label2.Width = 2.75!
        '
        'Label3
        '
        Me.Label3.Height = 0.1458!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.1667!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-size: 7pt"
        Me.Label3.Text = "b. Parent is (or parents are) in training or education program"
        Me.Label3.Top = 0.4479!
        Me.Label3.Width = 2.75!
        '
        'Label4
        '
        Me.Label4.Height = 0.1458!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.1667!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-size: 7pt"
        Me.Label4.Text = "c. Child is receiving or in need of protective services"
        Me.Label4.Top = 0.6354!
        Me.Label4.Width = 2.75!
        '
        'Label5
        '
        Me.Label5.Height = 0.1458!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.0417!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-size: 7pt"
        Me.Label5.Text = "5. Average number of hours of child care service provided"
        Me.Label5.Top = 0.8854!
        Me.Label5.Width = 2.875!
        '
        'Label6
        '
        Me.Label6.Height = 0.1458!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.1667!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-size: 7pt"
        Me.Label6.Text = "per child per month"
        Me.Label6.Top = 1.0938!
        Me.Label6.Width = 2.75!
        '
        'Label7
        '
        Me.Label7.Height = 0.1458!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.0417!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-size: 7pt"
        Me.Label7.Text = "6. Average monthly amount paid for child care service per child"
        Me.Label7.Top = 1.3229!
        Me.Label7.Width = 2.875!
        '
        'Label8
        '
        Me.Label8.Height = 0.1458!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0.1667!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-size: 7pt"
        Me.Label8.Text = "a. Average monthly CCDF subsidy"
        Me.Label8.Top = 1.5313!
        Me.Label8.Width = 2.75!
        '
        'Label9
        '
        Me.Label9.Height = 0.1458!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.1667!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-size: 7pt"
        Me.Label9.Text = "b. Average monthly parent copayment"
        Me.Label9.Top = 1.7188!
        Me.Label9.Width = 2.75!
        '
        'Label10
        '
        Me.Label10.Height = 0.1458!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0.0417!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-size: 7pt"
        Me.Label10.Text = "7. Number of children receiving child care services from families"
        Me.Label10.Top = 1.9688!
        Me.Label10.Width = 2.875!
        '
        'Label11
        '
        Me.Label11.Height = 0.1458!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0.1667!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "font-size: 7pt"
        Me.Label11.Text = "with income"
        Me.Label11.Top = 2.1563!
        Me.Label11.Width = 2.75!
        '
        'Label12
        '
        Me.Label12.Height = 0.1458!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0.1667!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-size: 7pt"
        Me.Label12.Text = "a. At or below the poverty threshold for families of the same size"
        Me.Label12.Top = 2.3438!
        Me.Label12.Width = 2.7917!
        '
        'Label13
        '
        Me.Label13.Height = 0.1458!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0.1667!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-size: 7pt"
        Me.Label13.Text = "b. Above the poverty threshold but at or below the 150 percent"
        Me.Label13.Top = 2.5313!
        Me.Label13.Width = 2.75!
        '
        'Label14
        '
        Me.Label14.Height = 0.1458!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 0.1667!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-size: 7pt"
        Me.Label14.Text = "c. Above 150 percent of the poverty threshold but at or below"
        Me.Label14.Top = 2.9063!
        Me.Label14.Width = 2.75!
        '
        'Label15
        '
        Me.Label15.Height = 0.1458!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.2917!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-size: 7pt"
        Me.Label15.Text = "200 percent of the poverty threshold for families of the same"
        Me.Label15.Top = 3.0938!
        Me.Label15.Width = 2.625!
        '
        'Label16
        '
        Me.Label16.Height = 0.1458!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 0.1667!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "font-size: 7pt"
        Me.Label16.Text = "d. Above 200 percent of the poverty threshold for families of"
        Me.Label16.Top = 3.2813!
        Me.Label16.Width = 2.75!
        '
        'Label17
        '
        Me.Label17.Height = 0.1458!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.2917!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "font-size: 7pt"
        Me.Label17.Text = "of the the poverty threshold for families of the same size"
        Me.Label17.Top = 2.7083!
        Me.Label17.Width = 2.62!
        '
        'Label18
        '
        Me.Label18.Height = 0.1458!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 0.2917!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "font-size: 7pt"
        Me.Label18.Text = "the same size"
        Me.Label18.Top = 3.4688!
        Me.Label18.Width = 2.75!
        '
        'Line1
        '
        Me.Line1.Height = 3.667!
        Me.Line1.Left = 2.9583!
        Me.Line1.LineWeight = 0.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.0!
        Me.Line1.Width = 0.0!
        Me.Line1.X1 = 2.9583!
        Me.Line1.X2 = 2.9583!
        Me.Line1.Y1 = 0.0!
        Me.Line1.Y2 = 3.667!
        '
        'Line2
        '
        Me.Line2.Height = 1.9167!
        Me.Line2.Left = 4.2083!
        Me.Line2.LineWeight = 0.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 0.0!
        Me.Line2.Width = 0.0!
        Me.Line2.X1 = 4.2083!
        Me.Line2.X2 = 4.2083!
        Me.Line2.Y1 = 0.0!
        Me.Line2.Y2 = 1.9167!
        '
        'Line3
        '
        Me.Line3.Height = 1.9167!
        Me.Line3.Left = 4.8333!
        Me.Line3.LineWeight = 0.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 0.0!
        Me.Line3.Width = 0.0!
        Me.Line3.X1 = 4.8333!
        Me.Line3.X2 = 4.8333!
        Me.Line3.Y1 = 0.0!
        Me.Line3.Y2 = 1.9167!
        '
        'Line4
        '
        Me.Line4.Height = 1.9167!
        Me.Line4.Left = 5.4583!
        Me.Line4.LineWeight = 0.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 0.0!
        Me.Line4.Width = 0.0!
        Me.Line4.X1 = 5.4583!
        Me.Line4.X2 = 5.4583!
        Me.Line4.Y1 = 0.0!
        Me.Line4.Y2 = 1.9167!
        '
        'Line5
        '
        Me.Line5.Height = 1.9167!
        Me.Line5.Left = 6.0833!
        Me.Line5.LineWeight = 0.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 0.0!
        Me.Line5.Width = 0.0!
        Me.Line5.X1 = 6.0833!
        Me.Line5.X2 = 6.0833!
        Me.Line5.Y1 = 0.0!
        Me.Line5.Y2 = 1.9167!
        '
        'Line6
        '
        Me.Line6.Height = 1.9167!
        Me.Line6.Left = 6.7083!
        Me.Line6.LineWeight = 0.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 0.0!
        Me.Line6.Width = 0.0!
        Me.Line6.X1 = 6.7083!
        Me.Line6.X2 = 6.7083!
        Me.Line6.Y1 = 0.0!
        Me.Line6.Y2 = 1.9167!
        '
        'Line7
        '
        Me.Line7.Height = 1.9167!
        Me.Line7.Left = 7.333!
        Me.Line7.LineWeight = 0.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 0.0!
        Me.Line7.Width = 0.0002999306!
        Me.Line7.X1 = 7.333!
        Me.Line7.X2 = 7.3333!
        Me.Line7.Y1 = 0.0!
        Me.Line7.Y2 = 1.9167!
        '
        'Line8
        '
        Me.Line8.Height = 1.9167!
        Me.Line8.Left = 7.9583!
        Me.Line8.LineWeight = 0.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 0.0!
        Me.Line8.Width = 0.0!
        Me.Line8.X1 = 7.9583!
        Me.Line8.X2 = 7.9583!
        Me.Line8.Y1 = 0.0!
        Me.Line8.Y2 = 1.9167!
        '
        'Line9
        '
        Me.Line9.Height = 1.9167!
        Me.Line9.Left = 8.5833!
        Me.Line9.LineWeight = 0.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 0.0!
        Me.Line9.Width = 0.0!
        Me.Line9.X1 = 8.5833!
        Me.Line9.X2 = 8.5833!
        Me.Line9.Y1 = 0.0!
        Me.Line9.Y2 = 1.9167!
        '
        'Line10
        '
        Me.Line10.Height = 1.9167!
        Me.Line10.Left = 9.2083!
        Me.Line10.LineWeight = 0.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 0.0!
        Me.Line10.Width = 0.0!
        Me.Line10.X1 = 9.2083!
        Me.Line10.X2 = 9.2083!
        Me.Line10.Y1 = 0.0!
        Me.Line10.Y2 = 1.9167!
        '
        'Line11
        '
        Me.Line11.Height = 1.9167!
        Me.Line11.Left = 9.8333!
        Me.Line11.LineWeight = 0.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 0.0!
        Me.Line11.Width = 0.0!
        Me.Line11.X1 = 9.8333!
        Me.Line11.X2 = 9.8333!
        Me.Line11.Y1 = 0.0!
        Me.Line11.Y2 = 1.9167!
        '
        'Shape1
        '
        Me.Shape1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Height = 1.75!
        Me.Shape1.Left = 0.0!
        Me.Shape1.LineColor = System.Drawing.Color.White
        Me.Shape1.LineWeight = 0.0!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Shape1.Tag = ""
        Me.Shape1.Top = 1.9167!
        Me.Shape1.Width = 3.5833!
        '
        'Line12
        '
        Me.Line12.Height = 0.0!
        Me.Line12.Left = 0.0!
        Me.Line12.LineWeight = 0.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Top = 1.7083!
        Me.Line12.Width = 10.4792!
        Me.Line12.X1 = 0.0!
        Me.Line12.X2 = 10.4792!
        Me.Line12.Y1 = 1.7083!
        Me.Line12.Y2 = 1.7083!
        '
        'Shape2
        '
        Me.Shape2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Height = 0.625!
        Me.Shape2.Left = 0.0!
        Me.Shape2.LineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Shape2.LineWeight = 0.0!
        Me.Shape2.Name = "Shape2"
        Me.Shape2.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Shape2.Tag = ""
        Me.Shape2.Top = 1.2917!
        Me.Shape2.Width = 3.5833!
        '
        'Line13
        '
        Me.Line13.Height = 0.0!
        Me.Line13.Left = 0.0!
        Me.Line13.LineWeight = 0.0!
        Me.Line13.Name = "Line13"
        Me.Line13.Top = 0.4167!
        Me.Line13.Width = 3.5833!
        Me.Line13.X1 = 0.0!
        Me.Line13.X2 = 3.5833!
        Me.Line13.Y1 = 0.4167!
        Me.Line13.Y2 = 0.4167!
        '
        'Line14
        '
        Me.Line14.Height = 0.0!
        Me.Line14.Left = 0.0!
        Me.Line14.LineWeight = 0.0!
        Me.Line14.Name = "Line14"
        Me.Line14.Top = 0.625!
        Me.Line14.Width = 3.5833!
        Me.Line14.X1 = 0.0!
        Me.Line14.X2 = 3.5833!
        Me.Line14.Y1 = 0.625!
        Me.Line14.Y2 = 0.625!
        '
        'Shape3
        '
        Me.Shape3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape3.Height = 0.4583!
        Me.Shape3.Left = 0.0!
        Me.Shape3.LineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Shape3.LineWeight = 0.0!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Shape3.Tag = ""
        Me.Shape3.Top = 0.8333!
        Me.Shape3.Width = 3.5833!
        '
        'Shape4
        '
        Me.Shape4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape4.Height = 0.8333!
        Me.Shape4.Left = 0.0!
        Me.Shape4.LineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Shape4.LineWeight = 0.0!
        Me.Shape4.Name = "Shape4"
        Me.Shape4.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Shape4.Tag = ""
        Me.Shape4.Top = 0.0!
        Me.Shape4.Width = 3.5833!
        '
        'Shape5
        '
        Me.Shape5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Shape5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape5.Height = 0.8333!
        Me.Shape5.Left = 3.5833!
        Me.Shape5.LineWeight = 0.0!
        Me.Shape5.Name = "Shape5"
        Me.Shape5.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Shape5.Tag = ""
        Me.Shape5.Top = 0.0!
        Me.Shape5.Width = 6.8958!
        '
        'Shape6
        '
        Me.Shape6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Shape6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape6.Height = 1.75!
        Me.Shape6.Left = 3.5833!
        Me.Shape6.LineWeight = 0.0!
        Me.Shape6.Name = "Shape6"
        Me.Shape6.RoundingRadius = CType(9.999999!, GrapeCity.ActiveReports.Controls.CornersRadius)
        Me.Shape6.Tag = ""
        Me.Shape6.Top = 1.9167!
        Me.Shape6.Width = 6.8958!
        '
        'Line15
        '
        Me.Line15.Height = 0.005000114!
        Me.Line15.Left = 0.0!
        Me.Line15.LineWeight = 0.0!
        Me.Line15.Name = "Line15"
        Me.Line15.Top = 2.875!
        Me.Line15.Width = 3.5833!
        Me.Line15.X1 = 0.0!
        Me.Line15.X2 = 3.5833!
        Me.Line15.Y1 = 2.875!
        Me.Line15.Y2 = 2.88!
        '
        'Line16
        '
        Me.Line16.Height = 0.0!
        Me.Line16.Left = 0.0!
        Me.Line16.LineWeight = 0.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Top = 3.25!
        Me.Line16.Width = 3.5833!
        Me.Line16.X1 = 0.0!
        Me.Line16.X2 = 3.5833!
        Me.Line16.Y1 = 3.25!
        Me.Line16.Y2 = 3.25!
        '
        'Line17
        '
        Me.Line17.Height = 0.0!
        Me.Line17.Left = 0.0!
        Me.Line17.LineWeight = 0.0!
        Me.Line17.Name = "Line17"
        Me.Line17.Top = 2.5!
        Me.Line17.Width = 3.5833!
        Me.Line17.X1 = 0.0!
        Me.Line17.X2 = 3.5833!
        Me.Line17.Y1 = 2.5!
        Me.Line17.Y2 = 2.5!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "WorkingParents"
        Me.TextBox1.Height = 0.1666667!
        Me.TextBox1.Left = 3.0!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
            "-align: center"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "Working Parents"
        Me.TextBox1.Top = 0.2396!
        Me.TextBox1.Width = 0.5416667!
        '
        'Line18
        '
        Me.Line18.Height = 1.9167!
        Me.Line18.Left = 10.4792!
        Me.Line18.LineWeight = 0.0!
        Me.Line18.Name = "Line18"
        Me.Line18.Top = 0.0!
        Me.Line18.Width = 0.01279926!
        Me.Line18.X1 = 10.4792!
        Me.Line18.X2 = 10.492!
        Me.Line18.Y1 = 0.0!
        Me.Line18.Y2 = 1.9167!
        '
        'TextBox2
        '
        Me.TextBox2.DataField = "TrainingParents"
        Me.TextBox2.Height = 0.1666667!
        Me.TextBox2.Left = 3.0!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
            "-align: center"
        Me.TextBox2.Tag = ""
        Me.TextBox2.Text = "Training Parents"
        Me.TextBox2.Top = 0.4479!
        Me.TextBox2.Width = 0.5416667!
        '
        'TextBox3
        '
        Me.TextBox3.DataField = "ChildPS"
        Me.TextBox3.Height = 0.1666667!
        Me.TextBox3.Left = 3.0!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
            "-align: center"
        Me.TextBox3.Tag = ""
        Me.TextBox3.Text = "Child PS"
        Me.TextBox3.Top = 0.6563!
        Me.TextBox3.Width = 0.5416667!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "PovertyAndBelow"
        Me.TextBox4.Height = 0.1666667!
        Me.TextBox4.Left = 3.0!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
            "-align: center"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "Poverty And Below"
        Me.TextBox4.Top = 2.3229!
        Me.TextBox4.Width = 0.5416667!
        '
        'TextBox5
        '
        Me.TextBox5.DataField = "AbovePoverty150AndBelow"
        Me.TextBox5.Height = 0.1666667!
        Me.TextBox5.Left = 3.0!
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
            "-align: center"
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "Above Poverty 150 And Below"
        Me.TextBox5.Top = 2.6979!
        Me.TextBox5.Width = 0.5416667!
        '
        'TextBox6
        '
        Me.TextBox6.DataField = "Above150_200AndBelow"
        Me.TextBox6.Height = 0.1666667!
        Me.TextBox6.Left = 3.0!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
            "-align: center"
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "Above 150_200AndBelow"
        Me.TextBox6.Top = 3.0729!
        Me.TextBox6.Width = 0.5416667!
        '
        'TextBox7
        '
        Me.TextBox7.DataField = "Above200"
        Me.TextBox7.Height = 0.1666667!
        Me.TextBox7.Left = 3.0!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
            "-align: center"
        Me.TextBox7.Tag = ""
        Me.TextBox7.Text = "Above200"
        Me.TextBox7.Top = 3.4583!
        Me.TextBox7.Width = 0.5416667!
        '
        'TextBox8
        '
        Me.TextBox8.CanGrow = False
        Me.TextBox8.DataField = "ChildHomeRelativeAvgHours"
        Me.TextBox8.Height = 0.1666667!
        Me.TextBox8.Left = 3.625!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
            "-align: center"
        Me.TextBox8.Tag = ""
        Me.TextBox8.Text = "avgChildHomeRelativeAvgHours"
        Me.TextBox8.Top = 1.0!
        Me.TextBox8.Width = 0.5416667!
        '
        'TextBox9
        '
        Me.TextBox9.CanGrow = False
        Me.TextBox9.DataField = "ChildHomeNonRelativeAvgHours"
        Me.TextBox9.Height = 0.1666667!
        Me.TextBox9.Left = 4.25!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
            "-align: center"
        Me.TextBox9.Tag = ""
        Me.TextBox9.Text = "avgChildHomeNonRelativeAvgHours"
        Me.TextBox9.Top = 1.0!
        Me.TextBox9.Width = 0.5416667!
        '
        'TextBox10
        '
        Me.TextBox10.CanGrow = False
        Me.TextBox10.DataField = "FamilyHomeRelativeAvgHours"
        Me.TextBox10.Height = 0.1666667!
        Me.TextBox10.Left = 4.875!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
            "-align: center"
        Me.TextBox10.Tag = ""
        Me.TextBox10.Text = "avgFamilyHomeRelativeAvgHours"
        Me.TextBox10.Top = 1.0!
        Me.TextBox10.Width = 0.5416667!
        '
        'TextBox11
        '
        Me.TextBox11.CanGrow = False
        Me.TextBox11.DataField = "FamilyHomeNonRelativeAvgHours"
        Me.TextBox11.Height = 0.1666667!
        Me.TextBox11.Left = 5.5!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
            "-align: center"
        Me.TextBox11.Tag = ""
        Me.TextBox11.Text = "avgFamilyHomeNonRelativeAvgHours"
        Me.TextBox11.Top = 1.0!
        Me.TextBox11.Width = 0.5416667!
        '
        'TextBox12
        '
        Me.TextBox12.CanGrow = False
        Me.TextBox12.DataField = "GroupHomeRelativeAvgHours"
        Me.TextBox12.Height = 0.1666667!
        Me.TextBox12.Left = 6.125!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
            "-align: center"
        Me.TextBox12.Tag = ""
        Me.TextBox12.Text = "avgGroupHomeRelativeAvgHours"
        Me.TextBox12.Top = 1.0!
        Me.TextBox12.Width = 0.5416667!
        '
        'TextBox13
        '
        Me.TextBox13.CanGrow = False
        Me.TextBox13.DataField = "GroupHomeNonRelativeAvgHours"
        Me.TextBox13.Height = 0.1666667!
        Me.TextBox13.Left = 6.75!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
            "-align: center"
        Me.TextBox13.Tag = ""
        Me.TextBox13.Text = "avgGroupHomeNonRelativeAvgHours"
        Me.TextBox13.Top = 1.0!
        Me.TextBox13.Width = 0.5416667!
        '
        'TextBox14
        '
        Me.TextBox14.CanGrow = False
        Me.TextBox14.DataField = "CenterAvgHours"
        Me.TextBox14.Height = 0.1666667!
        Me.TextBox14.Left = 7.375!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
            "-align: center"
        Me.TextBox14.Tag = ""
        Me.TextBox14.Text = "avgCenterAvgHours"
        Me.TextBox14.Top = 1.0!
        Me.TextBox14.Width = 0.5416667!
        '
        'TextBox15
        '
        Me.TextBox15.CanGrow = False
        Me.TextBox15.DataField = "ChildHomeAvgHours"
        Me.TextBox15.Height = 0.1666667!
        Me.TextBox15.Left = 8.0!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
            "-align: center"
        Me.TextBox15.Tag = ""
        Me.TextBox15.Text = "avgChildHomeAvgHours"
        Me.TextBox15.Top = 1.0!
        Me.TextBox15.Width = 0.5416667!
        '
        'TextBox16
        '
        Me.TextBox16.CanGrow = False
        Me.TextBox16.DataField = "=nz([FamilyHomeAvgHours],0)"
        Me.TextBox16.Height = 0.1666667!
        Me.TextBox16.Left = 8.625!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
            "-align: center"
        Me.TextBox16.Tag = ""
        Me.TextBox16.Text = "avgFamilyHomeAvgHours"
        Me.TextBox16.Top = 1.0!
        Me.TextBox16.Width = 0.5416667!
        '
        'TextBox17
        '
        Me.TextBox17.CanGrow = False
        Me.TextBox17.DataField = "FamilyHomeAvgHours"
        Me.TextBox17.Height = 0.1666667!
        Me.TextBox17.Left = 8.625!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
            "-align: center"
        Me.TextBox17.Tag = ""
        Me.TextBox17.Text = "avgFamilyHomeAvgHours"
        Me.TextBox17.Top = 1.0!
        Me.TextBox17.Width = 0.5416667!
        '
        'TextBox18
        '
        Me.TextBox18.CanGrow = False
        Me.TextBox18.DataField = "GroupHomeAvgHours"
        Me.TextBox18.Height = 0.1666667!
        Me.TextBox18.Left = 9.25!
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
            "-align: center"
        Me.TextBox18.Tag = ""
        Me.TextBox18.Text = "avgGroupHomeAvgHours"
        Me.TextBox18.Top = 1.0!
        Me.TextBox18.Width = 0.5416667!
        '
        'TextBox19
        '
        Me.TextBox19.CanGrow = False
        Me.TextBox19.DataField = "LicensedCenterAvgHours"
        Me.TextBox19.Height = 0.1666667!
        Me.TextBox19.Left = 9.875!
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Style = "background-color: White; color: Black; font-size: 7pt; font-weight: normal; text" &
            "-align: center"
        Me.TextBox19.Tag = ""
        Me.TextBox19.Text = "avgLicensedCenterAvgHours"
        Me.TextBox19.Top = 1.0!
        Me.TextBox19.Width = 0.5416667!
        '
        'ACF700Report
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jdoe\Documents\CareRepo" &
            "rts2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptACF700]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.259!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10.5!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" &
            "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label165, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label166, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label168, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label169, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label170, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label172, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label207, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label208, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label209, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label210, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label211, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label212, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label213, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label214, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label215, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label216, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label217, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label218, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label219, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label220, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label221, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label222, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label223, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label224, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label225, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label226, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label227, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label228, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label229, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label230, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label231, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label232, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label243, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label248, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label249, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label426, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label427, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label428, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FamilyCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text467, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label257, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHeaderSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildHomeRelativeSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildHomeNonRelativeSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyHomeRelativeSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyHomeNonRelativeSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGroupHomeRelativeSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGroupHomeNonRelativeSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCenterSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildHomeSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyHomeSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGroupHomeSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLicensedCenterSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text548, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text549, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text551, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text554, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text555, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text556, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildHomeRelative, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildHomeNonRelative, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyHomeRelative, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyHomeNonRelative, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGroupHomeRelative, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGroupHomeNonRelative, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCenter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyHome, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGroupHome, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLicensedCenter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.d, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBreakDownSum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildHome, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
