Partial Class ImmunizationRecordReport
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ImmunizationRecordReport))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.CheckBox50 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Shape2 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label77 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label75 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox58 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox55 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label74 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtStudentName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CheckBox51 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label65 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label46 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label42 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label85 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label57 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label92 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label93 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label188 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label41 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label61 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text245 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label89 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text240 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label66 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text229 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label67 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text226 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label69 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text225 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label68 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text220 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label70 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label63 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label64 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label62 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label56 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label54 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label53 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox6 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox4 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Text244 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text218 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text223 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text231 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text235 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text238 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text219 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text224 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text230 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text232 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text236 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text239 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text221 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text227 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text228 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text233 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text237 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line37 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label38 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label39 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label40 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label45 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label47 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label48 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label49 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label50 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label55 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label88 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line250 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.CheckBox3 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox5 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Line485 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.CheckBox7 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox8 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox9 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox11 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label59 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line482 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label60 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line252 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line13 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox12 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox13 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox14 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox15 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox37 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Line21 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line15 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line251 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label71 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label72 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label73 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label76 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label78 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label79 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label80 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line19 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line20 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line18 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line22 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label81 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label82 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line24 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line23 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.CheckBox38 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox39 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox40 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox41 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox42 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox43 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox44 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox45 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox46 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox47 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox48 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox49 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label83 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label87 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label91 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox53 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox54 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox52 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox56 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox57 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label84 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text260 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label58 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label86 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label90 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label96 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label97 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label98 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label94 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label51 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label43 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label44 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line17 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Box530 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.TextBox18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox21 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox22 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.RecordHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.RecordFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.InstructionsHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.InstructionsFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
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
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label37 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.LastNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.LastNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.FirstNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.FirstNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ChildIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ChildIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        CType(Me.CheckBox50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtStudentName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label92, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label188, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text245, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text240, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text229, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text226, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text225, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text220, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text244, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text218, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text223, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text231, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text235, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text238, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text219, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text224, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text230, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text232, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text236, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text239, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text221, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text227, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text228, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text233, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text237, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text260, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label97, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label98, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape2, Me.CheckBox50, Me.TextBox7, Me.Label77, Me.Label75, Me.CheckBox58, Me.CheckBox55, Me.Label74, Me.txtStudentName, Me.CheckBox51, Me.Shape1, Me.Label65, Me.Label46, Me.Label42, Me.Label23, Me.Label85, Me.Label57, Me.Label92, Me.Label93, Me.Label188, Me.Label41, Me.Label61, Me.TextBox8, Me.Text245, Me.Label89, Me.Text240, Me.Label66, Me.Text229, Me.Label67, Me.Text226, Me.Label69, Me.Text225, Me.Label68, Me.Text220, Me.Label70, Me.Label63, Me.Label64, Me.Label62, Me.Label56, Me.Label54, Me.Label17, Me.Label16, Me.Label53, Me.CheckBox6, Me.CheckBox4, Me.Text244, Me.Text218, Me.Text223, Me.Text231, Me.Text235, Me.Text238, Me.Text219, Me.Text224, Me.Text230, Me.Text232, Me.Text236, Me.Text239, Me.Text221, Me.Text227, Me.Text228, Me.Text233, Me.Text237, Me.Label11, Me.Label27, Me.Line37, Me.Label38, Me.Label39, Me.Label40, Me.Label45, Me.Label47, Me.Label48, Me.Label49, Me.Label50, Me.Label55, Me.Label88, Me.Line250, Me.CheckBox3, Me.CheckBox5, Me.Line485, Me.Line3, Me.CheckBox7, Me.CheckBox8, Me.Line4, Me.Line5, Me.Label34, Me.CheckBox9, Me.CheckBox11, Me.Label36, Me.Line9, Me.Label59, Me.Line10, Me.Line482, Me.Label60, Me.TextBox2, Me.TextBox3, Me.TextBox4, Me.TextBox5, Me.TextBox6, Me.Label4, Me.Label5, Me.Label9, Me.Label10, Me.Label13, Me.Label19, Me.Label21, Me.Line252, Me.Label25, Me.Line6, Me.Line7, Me.Line8, Me.Line11, Me.Line13, Me.CheckBox1, Me.CheckBox2, Me.CheckBox12, Me.CheckBox13, Me.CheckBox14, Me.CheckBox15, Me.CheckBox37, Me.Line21, Me.Line16, Me.Line15, Me.Line251, Me.Label71, Me.Label72, Me.Label73, Me.Label76, Me.Label78, Me.Label79, Me.Label80, Me.Line19, Me.Line20, Me.Line18, Me.Line22, Me.Label81, Me.Label82, Me.Line24, Me.Line23, Me.CheckBox38, Me.CheckBox39, Me.CheckBox40, Me.CheckBox41, Me.CheckBox42, Me.CheckBox43, Me.CheckBox44, Me.CheckBox45, Me.CheckBox46, Me.CheckBox47, Me.CheckBox48, Me.CheckBox49, Me.Label83, Me.Label87, Me.Label91, Me.CheckBox53, Me.CheckBox54, Me.CheckBox52, Me.CheckBox56, Me.CheckBox57, Me.Label84, Me.Text260, Me.Label58, Me.Label86, Me.Label90, Me.Label96, Me.Label97, Me.Label98, Me.Label94, Me.Label51, Me.Line1, Me.Label43, Me.Label44, Me.Line17, Me.Box530, Me.TextBox18, Me.TextBox19, Me.TextBox20, Me.TextBox21, Me.TextBox22})
        Me.Detail.Height = 7.532166!
        Me.Detail.Name = "Detail"
        '
        'CheckBox50
        '
        Me.CheckBox50.DataField = "IEPChildCare"
        Me.CheckBox50.Height = 0.2!
        Me.CheckBox50.Left = 7.878!
        Me.CheckBox50.Name = "CheckBox50"
        Me.CheckBox50.Style = "font-size: 7pt; ddo-char-set: 1"
        Me.CheckBox50.Text = "IEP"
        Me.CheckBox50.Top = 5.070999!
        Me.CheckBox50.Width = 1.112!
        '
        'TextBox7
        '
        Me.TextBox7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox7.Height = 0.6490002!
        Me.TextBox7.Left = 0.0!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.OutputFormat = resources.GetString("TextBox7.OutputFormat")
        Me.TextBox7.Style = "background-color: LightGrey; color: Black; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.TextBox7.Tag = ""
        Me.TextBox7.Text = Nothing
        Me.TextBox7.Top = 4.422!
        Me.TextBox7.Width = 10.437!
        '
        'Shape2
        '
        Me.Shape2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Height = 2.402!
        Me.Shape2.Left = 0.0!
        Me.Shape2.Name = "Shape2"
        Me.Shape2.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape2.Tag = ""
        Me.Shape2.Top = 4.417!
        Me.Shape2.Width = 10.437!
        '
        'Label77
        '
        Me.Label77.Height = 0.406!
        Me.Label77.HyperLink = Nothing
        Me.Label77.Left = 5.158!
        Me.Label77.Name = "Label77"
        Me.Label77.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center; ddo-char-set" &
    ": 1"
        Me.Label77.Tag = ""
        Me.Label77.Text = "Missing Doses Are" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Overdue—Needs" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Doses Now"
        Me.Label77.Top = 4.651!
        Me.Label77.Width = 1.043!
        '
        'Label75
        '
        Me.Label75.Height = 0.406!
        Me.Label75.HyperLink = Nothing
        Me.Label75.Left = 3.164!
        Me.Label75.Name = "Label75"
        Me.Label75.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center; ddo-char-set" &
    ": 1"
        Me.Label75.Tag = ""
        Me.Label75.Text = "Temporary" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Medical" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Exemption"
        Me.Label75.Top = 4.651!
        Me.Label75.Width = 0.729!
        '
        'CheckBox58
        '
        Me.CheckBox58.DataField = "HOME7thGrade"
        Me.CheckBox58.Height = 0.2!
        Me.CheckBox58.Left = 7.894001!
        Me.CheckBox58.Name = "CheckBox58"
        Me.CheckBox58.Style = "font-size: 7pt; ddo-char-set: 1"
        Me.CheckBox58.Text = "Home"
        Me.CheckBox58.Top = 6.619!
        Me.CheckBox58.Width = 1.112!
        '
        'CheckBox55
        '
        Me.CheckBox55.DataField = "PBEKtoTwelve"
        Me.CheckBox55.Height = 0.2!
        Me.CheckBox55.Left = 7.878!
        Me.CheckBox55.Name = "CheckBox55"
        Me.CheckBox55.Style = "font-size: 7pt; ddo-char-set: 1"
        Me.CheckBox55.Text = "PBE (pre-2016)"
        Me.CheckBox55.Top = 5.966!
        Me.CheckBox55.Width = 1.341!
        '
        'Label74
        '
        Me.Label74.Height = 0.2289999!
        Me.Label74.HyperLink = Nothing
        Me.Label74.Left = 3.164!
        Me.Label74.Name = "Label74"
        Me.Label74.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center; ddo-char-set" &
    ": 1"
        Me.Label74.Tag = ""
        Me.Label74.Text = "Requires Follow-up"
        Me.Label74.Top = 4.457!
        Me.Label74.Width = 3.107!
        '
        'txtStudentName
        '
        Me.txtStudentName.DataField = "StudentName"
        Me.txtStudentName.Height = 0.2679999!
        Me.txtStudentName.Left = 0.07200003!
        Me.txtStudentName.Name = "txtStudentName"
        Me.txtStudentName.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.txtStudentName.Tag = ""
        Me.txtStudentName.Text = "StudentName" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.txtStudentName.Top = 0.3540003!
        Me.txtStudentName.Width = 3.121!
        '
        'CheckBox51
        '
        Me.CheckBox51.DataField = "PBEChildCare"
        Me.CheckBox51.Height = 0.2!
        Me.CheckBox51.Left = 7.878!
        Me.CheckBox51.Name = "CheckBox51"
        Me.CheckBox51.Style = "font-size: 7pt; ddo-char-set: 1"
        Me.CheckBox51.Text = "PBE (pre-2016)"
        Me.CheckBox51.Top = 5.219!
        Me.CheckBox51.Width = 1.341!
        '
        'Shape1
        '
        Me.Shape1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Height = 2.97!
        Me.Shape1.Left = 6.062!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Tag = ""
        Me.Shape1.Top = 1.354!
        Me.Shape1.Width = 4.414001!
        '
        'Label65
        '
        Me.Label65.Height = 0.4140002!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 7.852!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label65.Tag = ""
        Me.Label65.Text = "1 dose given at age ≥7 years meets" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "requirement for 7th grade ad" &
    "vancement and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "7th-12th grade admission"
        Me.Label65.Top = 3.93!
        Me.Label65.Width = 2.743!
        '
        'Label46
        '
        Me.Label46.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label46.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label46.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label46.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label46.Height = 0.3125!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 0!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; ddo-char-set: 1"
        Me.Label46.Tag = ""
        Me.Label46.Text = " Hep B"
        Me.Label46.Top = 3.303!
        Me.Label46.Width = 2.152!
        '
        'Label42
        '
        Me.Label42.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label42.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label42.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label42.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label42.Height = 0.3125!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 0!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; ddo-char-set: 1"
        Me.Label42.Tag = ""
        Me.Label42.Text = " MMR"
        Me.Label42.Top = 2.678!
        Me.Label42.Width = 2.152!
        '
        'Label23
        '
        Me.Label23.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label23.Height = 0.4479167!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 7.033!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "background-color: LightGrey; color: Black; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label23.Tag = ""
        Me.Label23.Text = ""
        Me.Label23.Top = 1.354!
        Me.Label23.Width = 3.443001!
        '
        'Label85
        '
        Me.Label85.Height = 0.3123333!
        Me.Label85.HyperLink = Nothing
        Me.Label85.Left = 7.831001!
        Me.Label85.Name = "Label85"
        Me.Label85.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label85.Tag = ""
        Me.Label85.Text = "4 doses meet TK/K-12 requirement, as do:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3 doses, if ≥1 dose give" &
    "n at age ≥4 years."
        Me.Label85.Top = 1.802!
        Me.Label85.Width = 2.762!
        '
        'Label57
        '
        Me.Label57.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label57.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label57.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label57.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label57.Height = 0.2604166!
        Me.Label57.HyperLink = Nothing
        Me.Label57.Left = 2.152!
        Me.Label57.Name = "Label57"
        Me.Label57.Style = "background-color: LightGrey; color: Black; font-size: 8pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label57.Tag = ""
        Me.Label57.Text = ""
        Me.Label57.Top = 1.354!
        Me.Label57.Width = 4.879!
        '
        'Label92
        '
        Me.Label92.Height = 0.135!
        Me.Label92.HyperLink = Nothing
        Me.Label92.Left = 5.05!
        Me.Label92.Name = "Label92"
        Me.Label92.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label92.Tag = ""
        Me.Label92.Text = "(MM/DD/YY)"
        Me.Label92.Top = 1.416!
        Me.Label92.Width = 0.6930833!
        '
        'Label93
        '
        Me.Label93.Height = 0.2179998!
        Me.Label93.HyperLink = Nothing
        Me.Label93.Left = 0.105!
        Me.Label93.Name = "Label93"
        Me.Label93.Style = "color: Black; font-size: 7pt; font-style: normal; font-weight: normal; text-align:" &
    " center; ddo-char-set: 1"
        Me.Label93.Tag = ""
        Me.Label93.Text = "(Advancement or admission)"
        Me.Label93.Top = 6.419!
        Me.Label93.Width = 1.276!
        '
        'Label188
        '
        Me.Label188.Height = 0.5410005!
        Me.Label188.HyperLink = Nothing
        Me.Label188.Left = 0.03!
        Me.Label188.Name = "Label188"
        Me.Label188.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label188.Tag = ""
        Me.Label188.Text = resources.GetString("Label188.Text")
        Me.Label188.Top = 6.819!
        Me.Label188.Width = 10.428!
        '
        'Label41
        '
        Me.Label41.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label41.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label41.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label41.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label41.Height = 0.4479999!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 7.8!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label41.Tag = ""
        Me.Label41.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Notes for School Requirements"
        Me.Label41.Top = 1.354!
        Me.Label41.Width = 2.676001!
        '
        'Label61
        '
        Me.Label61.Height = 0.1666667!
        Me.Label61.HyperLink = Nothing
        Me.Label61.Left = 0.008999825!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label61.Tag = ""
        Me.Label61.Text = "PUPIL NAME (LAST, FIRST, MIDDLE)"
        Me.Label61.Top = 0.0!
        Me.Label61.Width = 3.184!
        '
        'TextBox8
        '
        Me.TextBox8.DataField = "Gender"
        Me.TextBox8.Height = 0.1666667!
        Me.TextBox8.Left = 5.958001!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.TextBox8.Tag = ""
        Me.TextBox8.Text = "txtGender"
        Me.TextBox8.Top = 1.007!
        Me.TextBox8.Width = 1.802!
        '
        'Text245
        '
        Me.Text245.DataField = "BirthDate"
        Me.Text245.Height = 0.1666667!
        Me.Text245.Left = 3.401!
        Me.Text245.Name = "Text245"
        Me.Text245.OutputFormat = resources.GetString("Text245.OutputFormat")
        Me.Text245.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Text245.Tag = ""
        Me.Text245.Text = "BirthDate"
        Me.Text245.Top = 1.011!
        Me.Text245.Width = 2.366!
        '
        'Label89
        '
        Me.Label89.Height = 0.3949994!
        Me.Label89.HyperLink = Nothing
        Me.Label89.Left = 0.117!
        Me.Label89.Name = "Label89"
        Me.Label89.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center; ddo-char-set:" &
    " 1"
        Me.Label89.Tag = ""
        Me.Label89.Text = "7th Grade"
        Me.Label89.Top = 6.194!
        Me.Label89.Width = 1.196!
        '
        'Text240
        '
        Me.Text240.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text240.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text240.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text240.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text240.DataField = "DTD6"
        Me.Text240.Height = 0.3960004!
        Me.Text240.Left = 2.152!
        Me.Text240.Name = "Text240"
        Me.Text240.OutputFormat = resources.GetString("Text240.OutputFormat")
        Me.Text240.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.Text240.Tag = ""
        Me.Text240.Text = "Tdap1"
        Me.Text240.Top = 3.928!
        Me.Text240.Width = 1.012!
        '
        'Label66
        '
        Me.Label66.Height = 0.1666667!
        Me.Label66.HyperLink = Nothing
        Me.Label66.Left = 2.152!
        Me.Label66.Name = "Label66"
        Me.Label66.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label66.Tag = ""
        Me.Label66.Text = "Age:_____ years"
        Me.Label66.Top = 4.095!
        Me.Label66.Width = 0.994833!
        '
        'Text229
        '
        Me.Text229.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text229.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text229.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text229.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text229.DataField = "MMR1"
        Me.Text229.Height = 0.3125!
        Me.Text229.Left = 2.152!
        Me.Text229.Name = "Text229"
        Me.Text229.OutputFormat = resources.GetString("Text229.OutputFormat")
        Me.Text229.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        Me.Text229.Tag = ""
        Me.Text229.Text = "MMR1"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub
End Class
