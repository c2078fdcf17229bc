Partial Class ImmunizationRecordReport_Copy
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ImmunizationRecordReport_Copy))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Box158 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box164 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.CheckBox6 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox4 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Text244 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label187 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text249 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text260 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtStudentName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text245 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text246 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text248 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text247 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text218 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text223 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text229 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text231 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text235 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text238 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text240 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text219 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text224 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text230 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text232 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text236 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text239 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text241 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text220 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text221 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text222 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text225 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text226 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text227 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text234 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text228 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text233 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text237 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box186 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box159 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.lblStudentName = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line18 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line20 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line22 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line24 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line26 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line37 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label38 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label39 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label40 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label42 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label43 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label44 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label45 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label46 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label47 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label48 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label49 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label50 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label51 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label52 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label41 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label53 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label54 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label55 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label56 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label57 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label84 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label85 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label86 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line87 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label88 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line89 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label90 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label92 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label95 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label97 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label98 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line99 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label100 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label103 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label104 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line105 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label108 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label109 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label111 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label113 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label115 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label116 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label118 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line120 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line121 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label122 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label123 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label127 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line128 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line129 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label130 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label131 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label134 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label135 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label136 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label137 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label138 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box160 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box161 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box162 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box163 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box166 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label171 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label173 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line174 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label175 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label185 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line250 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line251 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line252 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line253 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line254 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line255 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label188 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label189 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label264 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box265 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box266 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox3 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox5 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox24 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox23 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox21 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox22 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox27 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox28 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox25 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox26 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox17 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox18 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox19 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox20 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox29 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox16 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox30 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox31 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox32 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox33 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox34 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox35 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox36 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox10 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.RecordHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.RecordFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.InstructionsHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.InstructionsFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label37 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label58 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.LastNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.LastNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.FirstNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.FirstNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ChildIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ChildIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text244, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label187, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text249, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text260, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStudentName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text245, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text246, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text248, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text247, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text218, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text223, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text229, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text231, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text235, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text238, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text240, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text219, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text224, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text230, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text232, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text236, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text239, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text241, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text220, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text221, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text222, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text225, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text226, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text227, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text234, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text228, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text233, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text237, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblStudentName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label95, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label97, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label98, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label103, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label108, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label109, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label111, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label113, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label115, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label116, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label118, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label122, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label123, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label127, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label130, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label131, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label134, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label135, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label136, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label137, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label138, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label171, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label173, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label175, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label185, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label188, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label189, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label264, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box158, Me.Box164, Me.CheckBox6, Me.CheckBox4, Me.Text244, Me.Label187, Me.Text249, Me.Text260, Me.txtStudentName, Me.Text245, Me.Text246, Me.Text248, Me.Text247, Me.Text218, Me.Text223, Me.Text229, Me.Text231, Me.Text235, Me.Text238, Me.Text240, Me.Text219, Me.Text224, Me.Text230, Me.Text232, Me.Text236, Me.Text239, Me.Text241, Me.Text220, Me.Text221, Me.Text222, Me.Text225, Me.Text226, Me.Text227, Me.Text234, Me.Text228, Me.Text233, Me.Text237, Me.Box186, Me.Box159, Me.lblStudentName, Me.Label4, Me.Label5, Me.Line6, Me.Line7, Me.Line8, Me.Label9, Me.Label10, Me.Label11, Me.Label13, Me.Label16, Me.Label17, Me.Line18, Me.Label19, Me.Line20, Me.Label21, Me.Line22, Me.Label23, Me.Line24, Me.Label25, Me.Line26, Me.Label27, Me.Line37, Me.Label38, Me.Label39, Me.Label40, Me.Label42, Me.Label43, Me.Label44, Me.Label45, Me.Label46, Me.Label47, Me.Label48, Me.Label49, Me.Label50, Me.Label51, Me.Label52, Me.Label41, Me.Label53, Me.Label54, Me.Label55, Me.Label56, Me.Label57, Me.Label84, Me.Label85, Me.Label86, Me.Line87, Me.Label88, Me.Line89, Me.Label90, Me.Label92, Me.Label95, Me.Label97, Me.Label98, Me.Line99, Me.Label100, Me.Label103, Me.Label104, Me.Line105, Me.Label108, Me.Label109, Me.Label111, Me.Label113, Me.Label115, Me.Label116, Me.Label118, Me.Line120, Me.Line121, Me.Label122, Me.Label123, Me.Label127, Me.Line128, Me.Line129, Me.Label130, Me.Label131, Me.Label134, Me.Label135, Me.Label136, Me.Label137, Me.Label138, Me.Box160, Me.Box161, Me.Box162, Me.Box163, Me.Box166, Me.Label171, Me.Label173, Me.Line174, Me.Label175, Me.Label185, Me.Line250, Me.Line251, Me.Line252, Me.Line253, Me.Line254, Me.Line255, Me.Label188, Me.Label189, Me.Label264, Me.Box265, Me.Box266, Me.CheckBox1, Me.CheckBox2, Me.CheckBox3, Me.CheckBox5, Me.CheckBox24, Me.CheckBox23, Me.CheckBox21, Me.CheckBox22, Me.CheckBox27, Me.CheckBox28, Me.CheckBox25, Me.CheckBox26, Me.CheckBox17, Me.CheckBox18, Me.CheckBox19, Me.CheckBox20, Me.CheckBox29, Me.CheckBox16, Me.CheckBox30, Me.CheckBox31, Me.CheckBox32, Me.CheckBox33, Me.CheckBox34, Me.CheckBox35, Me.CheckBox36, Me.CheckBox10})
        Me.Detail.Height = 6.166667!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'Box158
        '
        Me.Box158.BackColor = System.Drawing.Color.White
        Me.Box158.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box158.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box158.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box158.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box158.Height = 0.3333333!
        Me.Box158.Left = 0.3854167!
        Me.Box158.Name = "Box158"
        Me.Box158.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box158.Tag = ""
        Me.Box158.Top = 4.916667!
        Me.Box158.Width = 0.9166667!
        '
        'Box164
        '
        Me.Box164.BackColor = System.Drawing.Color.White
        Me.Box164.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box164.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box164.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box164.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box164.Height = 0.3333333!
        Me.Box164.Left = 2.9375!
        Me.Box164.Name = "Box164"
        Me.Box164.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box164.Tag = ""
        Me.Box164.Top = 4.916667!
        Me.Box164.Width = 0.75!
        '
        'CheckBox6
        '
        Me.CheckBox6.DataField = "Other"
        Me.CheckBox6.Height = 0.157!
        Me.CheckBox6.Left = 3.687!
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Style = "font-size: 8pt; font-weight: bold; ddo-char-set: 1"
        Me.CheckBox6.Text = "Other:"
        Me.CheckBox6.Top = 0.929!
        Me.CheckBox6.Width = 0.6259999!
        '
        'CheckBox4
        '
        Me.CheckBox4.DataField = "Hispanic"
        Me.CheckBox4.Height = 0.157!
        Me.CheckBox4.Left = 3.687!
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Style = "font-size: 8pt; font-weight: bold; ddo-char-set: 1"
        Me.CheckBox4.Text = "Hispanic"
        Me.CheckBox4.Top = 0.615!
        Me.CheckBox4.Width = 1.355!
        '
        'Text244
        '
        Me.Text244.DataField = "OtherDescription"
        Me.Text244.Height = 0.1666667!
        Me.Text244.Left = 4.291667!
        Me.Text244.Name = "Text244"
        Me.Text244.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.Text244.Tag = ""
        Me.Text244.Text = "OtherDescription"
        Me.Text244.Top = 0.9166667!
        Me.Text244.Width = 1.104167!
        '
        'Label187
        '
        Me.Label187.Height = 0.2083333!
        Me.Label187.HyperLink = Nothing
        Me.Label187.Left = 0.375!
        Me.Label187.Name = "Label187"
        Me.Label187.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label187.Tag = ""
        Me.Label187.Text = "*If required for school entry, must be Mantoux unless exception granted by local " &
    "health department."
        Me.Label187.Top = 5.583333!
        Me.Label187.Width = 6.239583!
        '
        'Text249
        '
        Me.Text249.DataField = "PrimaryHomePhone_formatted"
        Me.Text249.Height = 0.1666667!
        Me.Text249.Left = 0.7916667!
        Me.Text249.Name = "Text249"
        Me.Text249.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.Text249.Tag = ""
        Me.Text249.Text = "PrimaryHomePhone_formatted"
        Me.Text249.Top = 0.4791667!
        Me.Text249.Width = 0.8020833!
        '
        'Text260
        '
        Me.Text260.DataField = "ParentName"
        Me.Text260.Height = 0.1666667!
        Me.Text260.Left = 1.625!
        Me.Text260.Name = "Text260"
        Me.Text260.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap"
        Me.Text260.Tag = ""
        Me.Text260.Text = "ParentName"
        Me.Text260.Top = 0.25!
        Me.Text260.Width = 1.708333!
        '
        'txtStudentName
        '
        Me.txtStudentName.DataField = "StudentName"
        Me.txtStudentName.Height = 0.1666667!
        Me.txtStudentName.Left = 0.8645833!
        Me.txtStudentName.Name = "txtStudentName"
        Me.txtStudentName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap"
        Me.txtStudentName.Tag = ""
        Me.txtStudentName.Text = "StudentName" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.txtStudentName.Top = 0.0!
        Me.txtStudentName.Width = 2.125!
        '
        'Text245
        '
        Me.Text245.DataField = "BirthDate"
        Me.Text245.Height = 0.1666667!
        Me.Text245.Left = 6.072917!
        Me.Text245.Name = "Text245"
        Me.Text245.OutputFormat = resources.GetString("Text245.OutputFormat")
        Me.Text245.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right"
        Me.Text245.Tag = ""
        Me.Text245.Text = "BirthDate"
        Me.Text245.Top = 0.0!
        Me.Text245.Width = 0.78125!
        '
        'Text246
        '
        Me.Text246.DataField = "FamilyAddress"
        Me.Text246.Height = 0.1666667!
        Me.Text246.Left = 6.072917!
        Me.Text246.Name = "Text246"
        Me.Text246.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.Text246.Tag = ""
        Me.Text246.Text = "FamilyAddress"
        Me.Text246.Top = 0.25!
        Me.Text246.Width = 2.84375!
        '
        'Text248
        '
        Me.Text248.DataField = "ZipCode_formatted"
        Me.Text248.Height = 0.1666667!
        Me.Text248.Left = 8.1875!
        Me.Text248.Name = "Text248"
        Me.Text248.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.Text248.Tag = ""
        Me.Text248.Text = "ZipCode_formatted"
        Me.Text248.Top = 0.5!
        Me.Text248.Width = 0.8020833!
        '
        'Text247
        '
        Me.Text247.DataField = "City"
        Me.Text247.Height = 0.1666667!
        Me.Text247.Left = 6.104167!
        Me.Text247.Name = "Text247"
        Me.Text247.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap"
        Me.Text247.Tag = ""
        Me.Text247.Text = "City"
        Me.Text247.Top = 0.5!
        Me.Text247.Width = 1.59375!
        '
        'Text218
        '
        Me.Text218.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text218.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text218.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text218.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text218.DataField = "Polio1"
        Me.Text218.Height = 0.3125!
        Me.Text218.Left = 2.708333!
        Me.Text218.Name = "Text218"
        Me.Text218.OutputFormat = resources.GetString("Text218.OutputFormat")
        Me.Text218.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.Text218.Tag = ""
        Me.Text218.Text = "Polio1"
        Me.Text218.Top = 1.65625!
        Me.Text218.Width = 0.7291667!
        '
        'Text223
        '
        Me.Text223.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text223.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text223.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text223.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text223.DataField = "DTD1"
        Me.Text223.Height = 0.3125!
        Me.Text223.Left = 2.708333!
        Me.Text223.Name = "Text223"
        Me.Text223.OutputFormat = resources.GetString("Text223.OutputFormat")
        Me.Text223.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.Text223.Tag = ""
        Me.Text223.Text = "DTD1"
        Me.Text223.Top = 1.96875!
        Me.Text223.Width = 0.7291667!
        '
        'Text229
        '
        Me.Text229.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text229.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text229.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text229.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text229.DataField = "MMR1"
        Me.Text229.Height = 0.3125!
        Me.Text229.Left = 2.708333!
        Me.Text229.Name = "Text229"
        Me.Text229.OutputFormat = resources.GetString("Text229.OutputFormat")
        Me.Text229.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.Text229.Tag = ""
        Me.Text229.Text = "MMR1"
        Me.Text229.Top = 2.28125!
        Me.Text229.Width = 0.7291667!
        '
        'Text231
        '
        Me.Text231.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text231.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text231.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text231.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text231.DataField = "HIB1"
        Me.Text231.Height = 0.3125!
        Me.Text231.Left = 2.708333!
        Me.Text231.Name = "Text231"
        Me.Text231.OutputFormat = resources.GetString("Text231.OutputFormat")
        Me.Text231.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.Text231.Tag = ""
        Me.Text231.Text = "HIB1"
        Me.Text231.Top = 2.59375!
        Me.Text231.Width = 0.7291667!
        '
        'Text235
        '
        Me.Text235.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text235.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text235.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text235.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text235.DataField = "HEPB1"
        Me.Text235.Height = 0.3125!
        Me.Text235.Left = 2.708333!
        Me.Text235.Name = "Text235"
        Me.Text235.OutputFormat = resources.GetString("Text235.OutputFormat")
        Me.Text235.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.Text235.Tag = ""
        Me.Text235.Text = "HEPB1"
        Me.Text235.Top = 2.90625!
        Me.Text235.Width = 0.7291667!
        '
        'Text238
        '
        Me.Text238.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text238.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text238.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text238.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text238.DataField = "Varicella1"
        Me.Text238.Height = 0.3125!
        Me.Text238.Left = 2.708333!
        Me.Text238.Name = "Text238"
        Me.Text238.OutputFormat = resources.GetString("Text238.OutputFormat")
        Me.Text238.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.Text238.Tag = ""
        Me.Text238.Text = "Varicella1"
        Me.Text238.Top = 3.21875!
        Me.Text238.Width = 0.7291667!
        '
        'Text240
        '
        Me.Text240.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text240.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text240.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text240.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text240.DataField = "HEPA1"
        Me.Text240.Height = 0.3125!
        Me.Text240.Left = 2.708333!
        Me.Text240.Name = "Text240"
        Me.Text240.OutputFormat = resources.GetString("Text240.OutputFormat")
        Me.Text240.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.Text240.Tag = ""
        Me.Text240.Text = "HEPA1"
        Me.Text240.Top = 3.53125!
        Me.Text240.Width = 0.7291667!
        '
        'Text219
        '
        Me.Text219.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text219.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text219.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text219.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text219.DataField = "Polio2"
        Me.Text219.Height = 0.3125!
        Me.Text219.Left = 3.4375!
        Me.Text219.Name = "Text219"
        Me.Text219.OutputFormat = resources.GetString("Text219.OutputFormat")
        Me.Text219.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.Text219.Tag = ""
        Me.Text219.Text = "Polio2"
        Me.Text219.Top = 1.65625!
        Me.Text219.Width = 0.7291667!
        '
        'Text224
        '
        Me.Text224.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text224.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text224.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text224.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text224.DataField = "DTD2"
        Me.Text224.Height = 0.3125!
        Me.Text224.Left = 3.4375!
        Me.Text224.Name = "Text224"
        Me.Text224.OutputFormat = resources.GetString("Text224.OutputFormat")
        Me.Text224.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.Text224.Tag = ""
        Me.Text224.Text = "DTD2"
        Me.Text224.Top = 1.96875!
        Me.Text224.Width = 0.7291667!
        '
        'Text230
        '
        Me.Text230.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text230.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text230.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text230.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text230.DataField = "MMR2"
        Me.Text230.Height = 0.3125!
        Me.Text230.Left = 3.4375!
        Me.Text230.Name = "Text230"
        Me.Text230.OutputFormat = resources.GetString("Text230.OutputFormat")
        Me.Text230.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.Text230.Tag = ""
        Me.Text230.Text = "MMR2"
        Me.Text230.Top = 2.28125!
        Me.Text230.Width = 0.7291667!
        '
        'Text232
        '
        Me.Text232.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text232.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text232.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text232.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text232.DataField = "HIB2"
        Me.Text232.Height = 0.3125!
        Me.Text232.Left = 3.4375!
        Me.Text232.Name = "Text232"
        Me.Text232.OutputFormat = resources.GetString("Text232.OutputFormat")
        Me.Text232.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.Text232.Tag = ""
        Me.Text232.Text = "HIB2"
        Me.Text232.Top = 2.59375!
        Me.Text232.Width = 0.7291667!
        '
        'Text236
        '
        Me.Text236.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text236.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text236.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text236.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text236.DataField = "HEPB2"
        Me.Text236.Height = 0.3125!
        Me.Text236.Left = 3.4375!
        Me.Text236.Name = "Text236"
        Me.Text236.OutputFormat = resources.GetString("Text236.OutputFormat")
        Me.Text236.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.Text236.Tag = ""
        Me.Text236.Text = "HEPB2"
        Me.Text236.Top = 2.90625!
        Me.Text236.Width = 0.7291667!
        '
        'Text239
        '
        Me.Text239.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text239.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text239.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text239.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text239.DataField = "Varicella2"
        Me.Text239.Height = 0.3125!
        Me.Text239.Left = 3.4375!
        Me.Text239.Name = "Text239"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub

End Class
