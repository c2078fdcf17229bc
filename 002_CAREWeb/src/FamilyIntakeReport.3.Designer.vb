Partial Class FamilyIntakeReport
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyIntakeReport))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Box166 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box173 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box69 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label63 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box62 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label74 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label73 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label72 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box75 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label206 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text113 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text112 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text111 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text110 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text109 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label64 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label66 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label68 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label70 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label71 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label82 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line83 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line84 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line85 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line86 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line87 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line88 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line89 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line90 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label129 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label130 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label131 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label132 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label133 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label134 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label136 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label137 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line139 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line140 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line141 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line142 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line143 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line144 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line147 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line148 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line149 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line150 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line151 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line152 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line153 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line154 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line155 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line156 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line157 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line158 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line159 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line160 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line161 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line162 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line163 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line164 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line165 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label167 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line168 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label169 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label170 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line171 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Box175 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label176 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line188 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line189 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line190 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label191 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label192 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label193 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label194 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label195 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label196 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label197 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label198 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label199 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label200 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label202 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label205 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box138 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.CheckBox6 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox7 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Box172 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box174 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.ReportHeader = New GrapeCity.ActiveReports.SectionReportModel.ReportHeader()
        Me.ReportFooter = New GrapeCity.ActiveReports.SectionReportModel.ReportFooter()
        Me.PageHeaderSection = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Box39 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box47 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.PageFooterSection = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Box33 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Text98 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text97 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text96 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text95 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text99 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box26 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label37 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label38 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box40 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label41 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label42 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label43 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label44 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label45 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line54 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line55 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line56 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line57 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line58 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line59 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line60 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text101 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text102 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text103 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text104 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text105 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text106 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text107 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text108 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label120 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label122 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label208 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label210 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox3 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox4 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox5 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Text178 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label179 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line180 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line181 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line182 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label183 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label184 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label186 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text187 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box177 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box20 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line21 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line22 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line23 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text91 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text93 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text94 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label123 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label125 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text126 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label206, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text113, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text112, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text111, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text110, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text109, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label129, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label130, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label131, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label132, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label133, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label134, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label136, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label137, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label167, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label169, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label170, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label176, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label191, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label192, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label193, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label194, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label195, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label196, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label197, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label198, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label199, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label200, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label202, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label205, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text98, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text97, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text95, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text99, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text103, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text108, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label120, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label122, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label208, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label210, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text178, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label179, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label183, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label184, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label186, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text187, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label123, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label125, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text126, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box166, Me.Box173, Me.Box69, Me.Label63, Me.Box62, Me.Label74, Me.Label73, Me.Label72, Me.Box75, Me.Label206, Me.Text113, Me.Text112, Me.Text111, Me.Text110, Me.Text109, Me.txtChildNumber, Me.Label64, Me.Label66, Me.Label68, Me.Label70, Me.Label71, Me.Label82, Me.Line83, Me.Line84, Me.Line85, Me.Line86, Me.Line87, Me.Line88, Me.Line89, Me.Line90, Me.Label129, Me.Label130, Me.Label131, Me.Label132, Me.Label133, Me.Label134, Me.Label136, Me.Label137, Me.Line139, Me.Line140, Me.Line141, Me.Line142, Me.Line143, Me.Line144, Me.Line147, Me.Line148, Me.Line149, Me.Line150, Me.Line151, Me.Line152, Me.Line153, Me.Line154, Me.Line155, Me.Line156, Me.Line157, Me.Line158, Me.Line159, Me.Line160, Me.Line161, Me.Line162, Me.Line163, Me.Line164, Me.Line165, Me.Label167, Me.Line168, Me.Label169, Me.Label170, Me.Line171, Me.Box175, Me.Label176, Me.Line188, Me.Line189, Me.Line190, Me.Label191, Me.Label192, Me.Label193, Me.Label194, Me.Label195, Me.Label196, Me.Label197, Me.Label198, Me.Label199, Me.Label200, Me.Label202, Me.Label205, Me.Box138, Me.CheckBox6, Me.CheckBox7, Me.Box172, Me.Box174})
        Me.Detail.Height = 3.75!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'Box166
        '
        Me.Box166.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box166.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box166.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box166.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box166.Height = 0.6666667!
        Me.Box166.Left = 0!
        Me.Box166.Name = "Box166"
        Me.Box166.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box166.Tag = ""
        Me.Box166.Top = 2.416667!
        Me.Box166.Width = 7.5!
        '
        'Box173
        '
        Me.Box173.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box173.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box173.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box173.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box173.Height = 0.5000002!
        Me.Box173.Left = 5.5!
        Me.Box173.Name = "Box173"
        Me.Box173.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box173.Tag = ""
        Me.Box173.Top = 2.583!
        Me.Box173.Width = 1.0!
        '
        'Box69
        '
        Me.Box69.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box69.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box69.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box69.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box69.Height = 0.375!
        Me.Box69.Left = 0!
        Me.Box69.Name = "Box69"
        Me.Box69.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box69.Tag = ""
        Me.Box69.Top = 0.1666667!
        Me.Box69.Width = 7.5!
        '
        'Label63
        '
        Me.Label63.DataField = "ChildSectionLbl"
        Me.Label63.Height = 0.1666667!
        Me.Label63.Left = 0.04166667!
        Me.Label63.Name = "Label63"
        Me.Label63.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; text" &
    "-align: left"
        Me.Label63.Tag = ""
        Me.Label63.Text = "=""Section "" & [SectionNumber] & "": Child & Contracted Information"""
        Me.Label63.Top = 0.0!
        Me.Label63.Width = 7.416667!
        '
        'Box62
        '
        Me.Box62.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box62.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box62.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box62.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box62.Height = 0.1666667!
        Me.Box62.Left = 0!
        Me.Box62.Name = "Box62"
        Me.Box62.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box62.Tag = ""
        Me.Box62.Top = 0!
        Me.Box62.Width = 7.5!
        '
        'Label74
        '
        Me.Label74.Height = 0.1666667!
        Me.Label74.HyperLink = Nothing
        Me.Label74.Left = 5.541667!
        Me.Label74.Name = "Label74"
        Me.Label74.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label74.Tag = ""
        Me.Label74.Text = "Travel Time:"
        Me.Label74.Top = 0.5416667!
        Me.Label74.Width = 1.916667!
        '
        'Label73
        '
        Me.Label73.Height = 0.1666667!
        Me.Label73.HyperLink = Nothing
        Me.Label73.Left = 2.708333!
        Me.Label73.Name = "Label73"
        Me.Label73.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label73.Tag = ""
        Me.Label73.Text = "Method of Transportation:"
        Me.Label73.Top = 0.5416667!
        Me.Label73.Width = 2.75!
        '
        'Label72
        '
        Me.Label72.Height = 0.1666667!
        Me.Label72.HyperLink = Nothing
        Me.Label72.Left = 1.333333!
        Me.Label72.Name = "Label72"
        Me.Label72.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label72.Tag = ""
        Me.Label72.Text = "End Date:"
        Me.Label72.Top = 0.5416667!
        Me.Label72.Width = 1.291667!
        '
        'Box75
        '
        Me.Box75.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box75.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box75.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box75.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box75.Height = 0.375!
        Me.Box75.Left = 0!
        Me.Box75.Name = "Box75"
        Me.Box75.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box75.Tag = ""
        Me.Box75.Top = 0.5420001!
        Me.Box75.Width = 7.5!
        '
        'Label206
        '
        Me.Label206.Height = 0.1666667!
        Me.Label206.HyperLink = Nothing
        Me.Label206.Left = 0.042!
        Me.Label206.Name = "Label206"
        Me.Label206.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label206.Tag = ""
        Me.Label206.Text = "Approved Start Date:"
        Me.Label206.Top = 0.5420001!
        Me.Label206.Width = 1.208333!
        '
        'Text113
        '
        Me.Text113.DataField = "ChildAge"
        Me.Text113.Height = 0.1666667!
        Me.Text113.Left = 4.916667!
        Me.Text113.Name = "Text113"
        Me.Text113.OutputFormat = resources.GetString("Text113.OutputFormat")
        Me.Text113.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Text113.Tag = ""
        Me.Text113.Text = "ChildAge"
        Me.Text113.Top = 0.3333333!
        Me.Text113.Width = 0.5003333!
        '
        'Text112
        '
        Me.Text112.DataField = "ChildDOB"
        Me.Text112.Height = 0.1666667!
        Me.Text112.Left = 4.25!
        Me.Text112.Name = "Text112"
        Me.Text112.OutputFormat = resources.GetString("Text112.OutputFormat")
        Me.Text112.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Text112.Tag = ""
        Me.Text112.Text = "ChildDOB"
        Me.Text112.Top = 0.3333333!
        Me.Text112.Width = 0.5833333!
        '
        'Text111
        '
        Me.Text111.DataField = "ChildID"
        Me.Text111.Height = 0.1666667!
        Me.Text111.Left = 3.541667!
        Me.Text111.Name = "Text111"
        Me.Text111.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Text111.Tag = ""
        Me.Text111.Text = "ChildID"
        Me.Text111.Top = 0.3333333!
        Me.Text111.Width = 0.625!
        '
        'Text110
        '
        Me.Text110.DataField = "GEARSCID"
        Me.Text110.Height = 0.1666667!
        Me.Text110.Left = 2.708333!
        Me.Text110.Name = "Text110"
        Me.Text110.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Text110.Tag = ""
        Me.Text110.Text = "GEARSCID"
        Me.Text110.Top = 0.3333333!
        Me.Text110.Width = 0.75!
        '
        'Text109
        '
        Me.Text109.DataField = "ChildName"
        Me.Text109.Height = 0.1666667!
        Me.Text109.Left = 0.04166667!
        Me.Text109.Name = "Text109"
        Me.Text109.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Text109.Tag = ""
        Me.Text109.Text = "=FixName([ChildFirstName],[ChildLastName],2)"
        Me.Text109.Top = 0.3333333!
        Me.Text109.Width = 2.583333!
        '
        'txtChildNumber
        '
        Me.txtChildNumber.DataField = "ChildNameLbl"
        Me.txtChildNumber.Height = 0.1666667!
        Me.txtChildNumber.Left = 0.04166667!
        Me.txtChildNumber.Name = "txtChildNumber"
        Me.txtChildNumber.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; " &
    "text-align: left"
        Me.txtChildNumber.Tag = ""
        Me.txtChildNumber.Text = "=[ChildNumber] & "". Child's Name (Last, First):"""
        Me.txtChildNumber.Top = 0.1666667!
        Me.txtChildNumber.Width = 2.583333!
        '
        'Label64
        '
        Me.Label64.Height = 0.1666667!
        Me.Label64.HyperLink = Nothing
        Me.Label64.Left = 2.708333!
        Me.Label64.Name = "Label64"
        Me.Label64.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label64.Tag = ""
        Me.Label64.Text = "GEARS CID:"
        Me.Label64.Top = 0.1666667!
        Me.Label64.Width = 0.75!
        '
        'Label66
        '
        Me.Label66.Height = 0.1666667!
        Me.Label66.HyperLink = Nothing
        Me.Label66.Left = 3.541667!
        Me.Label66.Name = "Label66"
        Me.Label66.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label66.Tag = ""
        Me.Label66.Text = "Velnezo CID:"
        Me.Label66.Top = 0.1666667!
        Me.Label66.Width = 0.625!
        '
        'Label68
        '
        Me.Label68.Height = 0.1666667!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 5.542!
        Me.Label68.Name = "Label68"
        Me.Label68.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label68.Tag = ""
        Me.Label68.Text = "Child's School Hrs.:"
        Me.Label68.Top = 0.1666667!
        Me.Label68.Width = 1.916333!
        '
        'Label70
        '
        Me.Label70.Height = 0.1666667!
        Me.Label70.HyperLink = Nothing
        Me.Label70.Left = 0.5!
        Me.Label70.Name = "Label70"
        Me.Label70.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label70.Tag = ""
        Me.Label70.Text = "Sunday:"
        Me.Label70.Top = 0.9166667!
        Me.Label70.Width = 1.0!
        '
        'Label71
        '
        Me.Label71.Height = 0.1666667!
        Me.Label71.HyperLink = Nothing
        Me.Label71.Left = 4.25!
        Me.Label71.Name = "Label71"
        Me.Label71.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label71.Tag = ""
        Me.Label71.Text = "DOB:"
        Me.Label71.Top = 0.1666667!
        Me.Label71.Width = 0.5833333!
        '
        'Label82
        '
        Me.Label82.Height = 0.1666667!
        Me.Label82.HyperLink = Nothing
        Me.Label82.Left = 4.916667!
        Me.Label82.Name = "Label82"
        Me.Label82.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label82.Tag = ""
        Me.Label82.Text = "Age:"
        Me.Label82.Top = 0.1666667!
        Me.Label82.Width = 0.25!
        '
        'Line83
        '
        Me.Line83.Height = 0.375!
        Me.Line83.Left = 2.666667!
        Me.Line83.LineWeight = 0.0!
        Me.Line83.Name = "Line83"
        Me.Line83.Tag = ""
        Me.Line83.Top = 0.1666667!
        Me.Line83.Width = 0.0!
        Me.Line83.X1 = 2.666667!
        Me.Line83.X2 = 2.666667!
        Me.Line83.Y1 = 0.1666667!
        Me.Line83.Y2 = 0.5416667!
        '
        'Line84
        '
        Me.Line84.Height = 0.375!
        Me.Line84.Left = 3.5!
        Me.Line84.LineWeight = 0.0!
        Me.Line84.Name = "Line84"
        Me.Line84.Tag = ""
        Me.Line84.Top = 0.1666667!
        Me.Line84.Width = 0.0!
        Me.Line84.X1 = 3.5!
        Me.Line84.X2 = 3.5!
        Me.Line84.Y1 = 0.1666667!
        Me.Line84.Y2 = 0.5416667!
        '
        'Line85
        '
        Me.Line85.Height = 0.375!
        Me.Line85.Left = 4.208333!
        Me.Line85.LineWeight = 0.0!
        Me.Line85.Name = "Line85"
        Me.Line85.Tag = ""
        Me.Line85.Top = 0.1666667!
        Me.Line85.Width = 0.0!
        Me.Line85.X1 = 4.208333!
        Me.Line85.X2 = 4.208333!
        Me.Line85.Y1 = 0.1666667!
        Me.Line85.Y2 = 0.5416667!
        '
        'Line86
        '
        Me.Line86.Height = 0.375!
        Me.Line86.Left = 4.875!
        Me.Line86.LineWeight = 0.0!
        Me.Line86.Name = "Line86"
        Me.Line86.Tag = ""
        Me.Line86.Top = 0.1666667!
        Me.Line86.Width = 0.0!
        Me.Line86.X1 = 4.875!
        Me.Line86.X2 = 4.875!
        Me.Line86.Y1 = 0.1666667!
        Me.Line86.Y2 = 0.5416667!
        '
        'Line87
        '
        Me.Line87.Height = 0.375!
        Me.Line87.Left = 5.5!
        Me.Line87.LineWeight = 0.0!
        Me.Line87.Name = "Line87"
        Me.Line87.Tag = ""
        Me.Line87.Top = 0.167!
        Me.Line87.Width = 0.0!
        Me.Line87.X1 = 5.5!
        Me.Line87.X2 = 5.5!
        Me.Line87.Y1 = 0.167!
        Me.Line87.Y2 = 0.542!
        '
        'Line88
        '
        Me.Line88.Height = 0.375!
        Me.Line88.Left = 1.291667!
        Me.Line88.LineWeight = 0.0!
        Me.Line88.Name = "Line88"
        Me.Line88.Tag = ""
        Me.Line88.Top = 0.5416667!
        Me.Line88.Width = 0.0!
        Me.Line88.X1 = 1.291667!
        Me.Line88.X2 = 1.291667!
        Me.Line88.Y1 = 0.5416667!
        Me.Line88.Y2 = 0.9166667!
        '
        'Line89
        '
        Me.Line89.Height = 0.375!
        Me.Line89.Left = 2.666667!
        Me.Line89.LineWeight = 0.0!
        Me.Line89.Name = "Line89"
        Me.Line89.Tag = ""
        Me.Line89.Top = 0.5416667!
        Me.Line89.Width = 0.0!
        Me.Line89.X1 = 2.666667!
        Me.Line89.X2 = 2.666667!
        Me.Line89.Y1 = 0.5416667!
        Me.Line89.Y2 = 0.9166667!
        '
        'Line90
        '
        Me.Line90.Height = 0.375!
        Me.Line90.Left = 5.5!
        Me.Line90.LineWeight = 0.0!
        Me.Line90.Name = "Line90"
        Me.Line90.Tag = ""
        Me.Line90.Top = 0.5416667!
        Me.Line90.Width = 0.0!
        Me.Line90.X1 = 5.5!
        Me.Line90.X2 = 5.5!
        Me.Line90.Y1 = 0.5416667!
        Me.Line90.Y2 = 0.9166667!
        '
        'Label129
        '
        Me.Label129.Height = 0.1666667!
        Me.Label129.HyperLink = Nothing
        Me.Label129.Left = 1.5!
        Me.Label129.Name = "Label129"
        Me.Label129.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label129.Tag = ""
        Me.Label129.Text = "Monday:"
        Me.Label129.Top = 0.9166667!
        Me.Label129.Width = 1.0!
        '
        'Label130
        '
        Me.Label130.Height = 0.1666667!
        Me.Label130.HyperLink = Nothing
        Me.Label130.Left = 2.5!
        Me.Label130.Name = "Label130"
        Me.Label130.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label130.Tag = ""
        Me.Label130.Text = "Tuesday:"
        Me.Label130.Top = 0.9166667!
        Me.Label130.Width = 1.0!
        '
        'Label131
        '
        Me.Label131.Height = 0.1666667!
        Me.Label131.HyperLink = Nothing
        Me.Label131.Left = 3.5!
        Me.Label131.Name = "Label131"
        Me.Label131.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label131.Tag = ""
        Me.Label131.Text = "Wednesday:"
        Me.Label131.Top = 0.9166667!
        Me.Label131.Width = 1.0!
        '
        'Label132
        '
        Me.Label132.Height = 0.1666667!
        Me.Label132.HyperLink = Nothing
        Me.Label132.Left = 4.5!
        Me.Label132.Name = "Label132"
        Me.Label132.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label132.Tag = ""
        Me.Label132.Text = "Thursday:"
        Me.Label132.Top = 0.9166667!
        Me.Label132.Width = 1.0!
        '
        'Label133
        '
        Me.Label133.Height = 0.1666667!
        Me.Label133.HyperLink = Nothing
        Me.Label133.Left = 5.5!
        Me.Label133.Name = "Label133"
        Me.Label133.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label133.Tag = ""
        Me.Label133.Text = "Friday:"
        Me.Label133.Top = 0.9166667!
        Me.Label133.Width = 1.0!
        '
        'Label134
        '
        Me.Label134.Height = 0.1666667!
        Me.Label134.HyperLink = Nothing
        Me.Label134.Left = 6.5!
        Me.Label134.Name = "Label134"
        Me.Label134.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: center"
        Me.Label134.Tag = ""
        Me.Label134.Text = "Saturday:"
        Me.Label134.Top = 0.9166667!
        Me.Label134.Width = 1.0!
        '
        'Label136
        '
        Me.Label136.Height = 0.1666667!
        Me.Label136.HyperLink = Nothing
        Me.Label136.Left = 0.0!
        Me.Label136.Name = "Label136"
        Me.Label136.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label136.Tag = ""
        Me.Label136.Text = "Regular"
        Me.Label136.Top = 1.416667!
        Me.Label136.Width = 0.5!
        '
        'Label137
        '
        Me.Label137.Height = 0.1666667!
        Me.Label137.HyperLink = Nothing
        Me.Label137.Left = 0.0!
        Me.Label137.Name = "Label137"
        Me.Label137.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label137.Tag = ""
        Me.Label137.Text = "Vacation"
        Me.Label137.Top = 2.083333!
        Me.Label137.Width = 0.5!
        '
        'Line139
        '
        Me.Line139.Height = 0.0!
        Me.Line139.Left = 0.0!
        Me.Line139.LineWeight = 0.0!
        Me.Line139.Name = "Line139"
        Me.Line139.Tag = ""
        Me.Line139.Top = 1.083333!
        Me.Line139.Width = 7.5!
        Me.Line139.X1 = 0.0!
        Me.Line139.X2 = 7.5!
        Me.Line139.Y1 = 1.083333!
        Me.Line139.Y2 = 1.083333!
        '
        'Line140
        '
        Me.Line140.Height = 0.0!
        Me.Line140.Left = 0.0!
        Me.Line140.LineWeight = 0.0!
        Me.Line140.Name = "Line140"
        Me.Line140.Tag = ""
        Me.Line140.Top = 1.25!
        Me.Line140.Width = 7.5!
        Me.Line140.X1 = 0.0!
        Me.Line140.X2 = 7.5!
        Me.Line140.Y1 = 1.25!
        Me.Line140.Y2 = 1.25!
        '
        'Line141
        '
        Me.Line141.Height = 0.0!
        Me.Line141.Left = 0.0!
        Me.Line141.LineWeight = 0.0!
        Me.Line141.Name = "Line141"
        Me.Line141.Tag = ""
        Me.Line141.Top = 1.75!
        Me.Line141.Width = 7.5!
        Me.Line141.X1 = 0.0!
        Me.Line141.X2 = 7.5!
        Me.Line141.Y1 = 1.75!
        Me.Line141.Y2 = 1.75!
        '
        'Line142
        '
        Me.Line142.Height = 0.0!
        Me.Line142.Left = 0.0!
        Me.Line142.LineWeight = 0.0!
        Me.Line142.Name = "Line142"
        Me.Line142.Tag = ""
        Me.Line142.Top = 1.916667!
        Me.Line142.Width = 7.5!
        Me.Line142.X1 = 0.0!
        Me.Line142.X2 = 7.5!
        Me.Line142.Y1 = 1.916667!
        Me.Line142.Y2 = 1.916667!
        '
        'Line143
        '
        Me.Line143.Height = 0.5!
        Me.Line143.Left = 0.5!
        Me.Line143.LineWeight = 0.0!
        Me.Line143.Name = "Line143"
        Me.Line143.Tag = ""
        Me.Line143.Top = 1.25!
        Me.Line143.Width = 0.0!
        Me.Line143.X1 = 0.5!
        Me.Line143.X2 = 0.5!
        Me.Line143.Y1 = 1.25!
        Me.Line143.Y2 = 1.75!
        '
        'Line144
        '
        Me.Line144.Height = 0.5!
        Me.Line144.Left = 0.5!
        Me.Line144.LineWeight = 0.0!
        Me.Line144.Name = "Line144"
        Me.Line144.Tag = ""
        Me.Line144.Top = 1.916667!
        Me.Line144.Width = 0.0!
        Me.Line144.X1 = 0.5!
        Me.Line144.X2 = 0.5!
        Me.Line144.Y1 = 1.916667!
        Me.Line144.Y2 = 2.416667!
        '
        'Line147
        '
        Me.Line147.Height = 0.1666663!
        Me.Line147.Left = 0.5!
        Me.Line147.LineWeight = 0.0!
        Me.Line147.Name = "Line147"
        Me.Line147.Tag = ""
        Me.Line147.Top = 0.9166667!
        Me.Line147.Width = 0.0!
        Me.Line147.X1 = 0.5!
        Me.Line147.X2 = 0.5!
        Me.Line147.Y1 = 0.9166667!
        Me.Line147.Y2 = 1.083333!
        '
        'Line148
        '
        Me.Line148.Height = 0.5!
        Me.Line148.Left = 1.5!
        Me.Line148.LineWeight = 0.0!
        Me.Line148.Name = "Line148"
        Me.Line148.Tag = ""
        Me.Line148.Top = 1.25!
        Me.Line148.Width = 0.0!
        Me.Line148.X1 = 1.5!
        Me.Line148.X2 = 1.5!
        Me.Line148.Y1 = 1.25!
        Me.Line148.Y2 = 1.75!
        '
        'Line149
        '
        Me.Line149.Height = 0.5!
        Me.Line149.Left = 1.5!
        Me.Line149.LineWeight = 0.0!
        Me.Line149.Name = "Line149"
        Me.Line149.Tag = ""
        Me.Line149.Top = 1.916667!
        Me.Line149.Width = 0.0!
        Me.Line149.X1 = 1.5!
        Me.Line149.X2 = 1.5!
        Me.Line149.Y1 = 1.916667!
        Me.Line149.Y2 = 2.416667!
        '
        'Line150
        '
        Me.Line150.Height = 0.1666663!
        Me.Line150.Left = 1.5!
        Me.Line150.LineWeight = 0.0!
        Me.Line150.Name = "Line150"
        Me.Line150.Tag = ""
        Me.Line150.Top = 0.9166667!
        Me.Line150.Width = 0.0!
        Me.Line150.X1 = 1.5!
        Me.Line150.X2 = 1.5!
        Me.Line150.Y1 = 0.9166667!
        Me.Line150.Y2 = 1.083333!
        '
        'Line151
        '
        Me.Line151.Height = 0.5!
        Me.Line151.Left = 2.5!
        Me.Line151.LineWeight = 0.0!
        Me.Line151.Name = "Line151"
        Me.Line151.Tag = ""
        Me.Line151.Top = 1.25!
        Me.Line151.Width = 0.0!
        Me.Line151.X1 = 2.5!
        Me.Line151.X2 = 2.5!
        Me.Line151.Y1 = 1.25!
        Me.Line151.Y2 = 1.75!
        '
        'Line152
        '
        Me.Line152.Height = 0.5!
        Me.Line152.Left = 2.5!
        Me.Line152.LineWeight = 0.0!
        Me.Line152.Name = "Line152"
        Me.Line152.Tag = ""
        Me.Line152.Top = 1.916667!
        Me.Line152.Width = 0.0!
        Me.Line152.X1 = 2.5!
        Me.Line152.X2 = 2.5!
        Me.Line152.Y1 = 1.916667!
        Me.Line152.Y2 = 2.416667!
        '
        'Line153
        '
        Me.Line153.Height = 0.1666663!
        Me.Line153.Left = 2.5!
        Me.Line153.LineWeight = 0.0!
        Me.Line153.Name = "Line153"
        Me.Line153.Tag = ""
        Me.Line153.Top = 0.9166667!
        Me.Line153.Width = 0.0!
        Me.Line153.X1 = 2.5!
        Me.Line153.X2 = 2.5!
        Me.Line153.Y1 = 0.9166667!
        Me.Line153.Y2 = 1.083333!
        '
        'Line154
        '
        Me.Line154.Height = 0.5!
        Me.Line154.Left = 3.5!
        Me.Line154.LineWeight = 0.0!
        Me.Line154.Name = "Line154"
        Me.Line154.Tag = ""
        Me.Line154.Top = 1.25!
        Me.Line154.Width = 0.0!
        Me.Line154.X1 = 3.5!
        Me.Line154.X2 = 3.5!
        Me.Line154.Y1 = 1.25!
        Me.Line154.Y2 = 1.75!
        '
        'Line155
        '
        Me.Line155.Height = 0.5!
        Me.Line155.Left = 3.5!
        Me.Line155.LineWeight = 0.0!
        Me.Line155.Name = "Line155"
        Me.Line155.Tag = ""
        Me.Line155.Top = 1.916667!
        Me.Line155.Width = 0.0!
        Me.Line155.X1 = 3.5!
        Me.Line155.X2 = 3.5!
        Me.Line155.Y1 = 1.916667!
        Me.Line155.Y2 = 2.416667!
        '
        'Line156
        '
        Me.Line156.Height = 0.1666663!
        Me.Line156.Left = 3.5!
        Me.Line156.LineWeight = 0.0!
        Me.Line156.Name = "Line156"
        Me.Line156.Tag = ""
        Me.Line156.Top = 0.9166667!
        Me.Line156.Width = 0.0!
        Me.Line156.X1 = 3.5!
        Me.Line156.X2 = 3.5!
        Me.Line156.Y1 = 0.9166667!
        Me.Line156.Y2 = 1.083333!
        '
        'Line157
        '
        Me.Line157.Height = 0.5!
        Me.Line157.Left = 4.5!
        Me.Line157.LineWeight = 0.0!
        Me.Line157.Name = "Line157"
        Me.Line157.Tag = ""
        Me.Line157.Top = 1.25!
        Me.Line157.Width = 0.0!
        Me.Line157.X1 = 4.5!
        Me.Line157.X2 = 4.5!
        Me.Line157.Y1 = 1.25!
        Me.Line157.Y2 = 1.75!
        '
        'Line158
        '
        Me.Line158.Height = 0.5!
        Me.Line158.Left = 4.5!
        Me.Line158.LineWeight = 0.0!
        Me.Line158.Name = "Line158"
        Me.Line158.Tag = ""
        Me.Line158.Top = 1.916667!
        Me.Line158.Width = 0.0!
        Me.Line158.X1 = 4.5!
        Me.Line158.X2 = 4.5!
        Me.Line158.Y1 = 1.916667!
        Me.Line158.Y2 = 2.416667!
        '
        'Line159
        '
        Me.Line159.Height = 0.1666663!
        Me.Line159.Left = 4.5!
        Me.Line159.LineWeight = 0.0!
        Me.Line159.Name = "Line159"
        Me.Line159.Tag = ""
        Me.Line159.Top = 0.9166667!
        Me.Line159.Width = 0.0!
        Me.Line159.X1 = 4.5!
        Me.Line159.X2 = 4.5!
        Me.Line159.Y1 = 0.9166667!
        Me.Line159.Y2 = 1.083333!
        '
        'Line160
        '
        Me.Line160.Height = 0.5!
        Me.Line160.Left = 5.5!
        Me.Line160.LineWeight = 0.0!
        Me.Line160.Name = "Line160"
        Me.Line160.Tag = ""
        Me.Line160.Top = 1.25!
        Me.Line160.Width = 0.0!
        Me.Line160.X1 = 5.5!
        Me.Line160.X2 = 5.5!
        Me.Line160.Y1 = 1.25!
        Me.Line160.Y2 = 1.75!
        '
        'Line161
        '
        Me.Line161.Height = 0.5!
        Me.Line161.Left = 5.5!
        Me.Line161.LineWeight = 0.0!
        Me.Line161.Name = "Line161"
        Me.Line161.Tag = ""
        Me.Line161.Top = 1.916667!
        Me.Line161.Width = 0.0!
        Me.Line161.X1 = 5.5!
        Me.Line161.X2 = 5.5!
        Me.Line161.Y1 = 1.916667!
        Me.Line161.Y2 = 2.416667!
        '
        'Line162
        '
        Me.Line162.Height = 0.1666663!
        Me.Line162.Left = 5.5!
        Me.Line162.LineWeight = 0.0!
        Me.Line162.Name = "Line162"
        Me.Line162.Tag = ""
        Me.Line162.Top = 0.9166667!
        Me.Line162.Width = 0.0!
        Me.Line162.X1 = 5.5!
        Me.Line162.X2 = 5.5!
        Me.Line162.Y1 = 0.9166667!
        Me.Line162.Y2 = 1.083333!
        '
        'Line163
        '
        Me.Line163.Height = 0.5!
        Me.Line163.Left = 6.5!
        Me.Line163.LineWeight = 0.0!
        Me.Line163.Name = "Line163"
        Me.Line163.Tag = ""
        Me.Line163.Top = 1.25!
        Me.Line163.Width = 0.0!
        Me.Line163.X1 = 6.5!
        Me.Line163.X2 = 6.5!
        Me.Line163.Y1 = 1.25!
        Me.Line163.Y2 = 1.75!
        '
        'Line164
        '
        Me.Line164.Height = 0.5!
        Me.Line164.Left = 6.5!
        Me.Line164.LineWeight = 0.0!
        Me.Line164.Name = "Line164"
        Me.Line164.Tag = ""
        Me.Line164.Top = 1.916667!
        Me.Line164.Width = 0.0!
        Me.Line164.X1 = 6.5!
        Me.Line164.X2 = 6.5!
        Me.Line164.Y1 = 1.916667!
        Me.Line164.Y2 = 2.416667!
        '
        'Line165
        '
        Me.Line165.Height = 0.1666663!
        Me.Line165.Left = 6.5!
        Me.Line165.LineWeight = 0.0!
        Me.Line165.Name = "Line165"
        Me.Line165.Tag = ""
        Me.Line165.Top = 0.9166667!
        Me.Line165.Width = 0.0!
        Me.Line165.X1 = 6.5!
        Me.Line165.X2 = 6.5!
        Me.Line165.Y1 = 0.9166667!
        Me.Line165.Y2 = 1.083333!
        '
        'Label167
        '
        Me.Label167.Height = 0.1666667!
        Me.Label167.HyperLink = Nothing
        Me.Label167.Left = 0.04166667!
        Me.Label167.Name = "Label167"
        Me.Label167.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label167.Tag = ""
        Me.Label167.Text = "Rate, Type, and P/T (first row) or F/T (second row)"
        Me.Label167.Top = 2.416667!
        Me.Label167.Width = 2.78125!
        '
        'Line168
        '
        Me.Line168.Height = 0.0!
        Me.Line168.Left = 0.0!
        Me.Line168.LineWeight = 0.0!
        Me.Line168.Name = "Line168"
        Me.Line168.Tag = ""
        Me.Line168.Top = 2.583333!
        Me.Line168.Width = 7.5!
        Me.Line168.X1 = 0.0!
        Me.Line168.X2 = 7.5!
        Me.Line168.Y1 = 2.583333!
        Me.Line168.Y2 = 2.583333!
        '
        'Label169
        '
        Me.Label169.Height = 0.1666667!
        Me.Label169.HyperLink = Nothing
        Me.Label169.Left = 0.04166667!
        Me.Label169.Name = "Label169"
        Me.Label169.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label169.Tag = ""
        Me.Label169.Text = "P/T"
        Me.Label169.Top = 2.583333!
        Me.Label169.Width = 0.25!
        '
        'Label170
        '
        Me.Label170.Height = 0.1666667!
        Me.Label170.HyperLink = Nothing
        Me.Label170.Left = 0.04166667!
        Me.Label170.Name = "Label170"
        Me.Label170.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label170.Tag = ""
        Me.Label170.Text = "F/T"
        Me.Label170.Top = 2.833333!
        Me.Label170.Width = 0.25!
        '
        'Line171
        '
        Me.Line171.Height = 0.0!
        Me.Line171.Left = 0.0!
        Me.Line171.LineWeight = 0.0!
        Me.Line171.Name = "Line171"
        Me.Line171.Tag = ""
        Me.Line171.Top = 2.833333!
        Me.Line171.Width = 4.5!
        Me.Line171.X1 = 0.0!
        Me.Line171.X2 = 4.5!
        Me.Line171.Y1 = 2.833333!
        Me.Line171.Y2 = 2.833333!
        '
        'Box175
        '
        Me.Box175.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box175.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box175.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box175.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box175.Height = 0.6669995!
        Me.Box175.Left = 0!
        Me.Box175.Name = "Box175"
        Me.Box175.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box175.Tag = ""
        Me.Box175.Top = 3.083!
        Me.Box175.Width = 7.5!
        '
        'Label176
        '
        Me.Label176.Height = 0.1666667!
        Me.Label176.HyperLink = Nothing
        Me.Label176.Left = 0.04166667!
        Me.Label176.Name = "Label176"
        Me.Label176.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label176.Tag = ""
        Me.Label176.Text = "Notes:"
        Me.Label176.Top = 3.083333!
        Me.Label176.Width = 0.4166667!
        '
        'Line188
        '
        Me.Line188.Height = 0.5!
        Me.Line188.Left = 3.166667!
        Me.Line188.LineWeight = 0.0!
        Me.Line188.Name = "Line188"
        Me.Line188.Tag = ""
        Me.Line188.Top = 2.583333!
        Me.Line188.Width = 0.0!
        Me.Line188.X1 = 3.166667!
        Me.Line188.X2 = 3.166667!
        Me.Line188.Y1 = 2.583333!
        Me.Line188.Y2 = 3.083333!
        '
        'Line189
        '
        Me.Line189.Height = 0.5!
        Me.Line189.Left = 1.791667!
        Me.Line189.LineWeight = 0.0!
        Me.Line189.Name = "Line189"
        Me.Line189.Tag = ""
        Me.Line189.Top = 2.583333!
        Me.Line189.Width = 0.0!
        Me.Line189.X1 = 1.791667!
        Me.Line189.X2 = 1.791667!
        Me.Line189.Y1 = 2.583333!
        Me.Line189.Y2 = 3.083333!
        '
        'Line190
        '
        Me.Line190.Height = 0.5!
        Me.Line190.Left = 0.5!
        Me.Line190.LineWeight = 0.0!
        Me.Line190.Name = "Line190"
        Me.Line190.Tag = ""
        Me.Line190.Top = 2.583333!
        Me.Line190.Width = 0.0!
        Me.Line190.X1 = 0.5!
        Me.Line190.X2 = 0.5!
        Me.Line190.Y1 = 2.583333!
        Me.Line190.Y2 = 3.083333!
        '
        'Label191
        '
        Me.Label191.Height = 0.1666667!
        Me.Label191.HyperLink = Nothing
        Me.Label191.Left = 0.5416667!
        Me.Label191.Name = "Label191"
        Me.Label191.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label191.Tag = ""
        Me.Label191.Text = "$"
        Me.Label191.Top = 2.583333!
        Me.Label191.Width = 0.125!
        '
        'Label192
        '
        Me.Label192.Height = 0.1666667!
        Me.Label192.HyperLink = Nothing
        Me.Label192.Left = 1.833333!
        Me.Label192.Name = "Label192"
        Me.Label192.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label192.Tag = ""
        Me.Label192.Text = "$"
        Me.Label192.Top = 2.583333!
        Me.Label192.Width = 0.125!
        '
        'Label193
        '
        Me.Label193.Height = 0.1666667!
        Me.Label193.HyperLink = Nothing
        Me.Label193.Left = 3.208333!
        Me.Label193.Name = "Label193"
        Me.Label193.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label193.Tag = ""
        Me.Label193.Text = "$"
        Me.Label193.Top = 2.583333!
        Me.Label193.Width = 0.125!
        '
        'Label194
        '
        Me.Label194.Height = 0.1666667!
        Me.Label194.HyperLink = Nothing
        Me.Label194.Left = 0.5416667!
        Me.Label194.Name = "Label194"
        Me.Label194.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label194.Tag = ""
        Me.Label194.Text = "$"
        Me.Label194.Top = 2.833333!
        Me.Label194.Width = 0.125!
        '
        'Label195
        '
        Me.Label195.Height = 0.1666667!
        Me.Label195.HyperLink = Nothing
        Me.Label195.Left = 1.833333!
        Me.Label195.Name = "Label195"
        Me.Label195.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label195.Tag = ""
        Me.Label195.Text = "$"
        Me.Label195.Top = 2.833333!
        Me.Label195.Width = 0.125!
        '
        'Label196
        '
        Me.Label196.Height = 0.1666667!
        Me.Label196.HyperLink = Nothing
        Me.Label196.Left = 3.208333!
        Me.Label196.Name = "Label196"
        Me.Label196.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label196.Tag = ""
        Me.Label196.Text = "$"
        Me.Label196.Top = 2.833333!
        Me.Label196.Width = 0.125!
        '
        'Label197
        '
        Me.Label197.Height = 0.1666667!
        Me.Label197.HyperLink = Nothing
        Me.Label197.Left = 4.541667!
        Me.Label197.Name = "Label197"
        Me.Label197.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label197.Tag = ""
        Me.Label197.Text = "$"
        Me.Label197.Top = 2.75!
        Me.Label197.Width = 0.125!
        '
        'Label198
        '
        Me.Label198.Height = 0.1666667!
        Me.Label198.HyperLink = Nothing
        Me.Label198.Left = 4.541667!
        Me.Label198.Name = "Label198"
        Me.Label198.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label198.Tag = ""
        Me.Label198.Text = "Reg Fee:"
        Me.Label198.Top = 2.583333!
        Me.Label198.Width = 0.5!
        '
        'Label199
        '
        Me.Label199.Height = 0.1666667!
        Me.Label199.HyperLink = Nothing
        Me.Label199.Left = 5.541667!
        Me.Label199.Name = "Label199"
        Me.Label199.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label199.Tag = ""
        Me.Label199.Text = "Rate:"
        Me.Label199.Top = 2.583333!
        Me.Label199.Width = 0.5!
        '
        'Label200
        '
        Me.Label200.Height = 0.1666667!
        Me.Label200.HyperLink = Nothing
        Me.Label200.Left = 6.541667!
        Me.Label200.Name = "Label200"
        Me.Label200.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label200.Tag = ""
        Me.Label200.Text = "ST1-05 used:"
        Me.Label200.Top = 2.583333!
        Me.Label200.Width = 0.8333333!
        '
        'Label202
        '
        Me.Label202.Height = 0.1560001!
        Me.Label202.HyperLink = Nothing
        Me.Label202.Left = 5.701389!
        Me.Label202.Name = "Label202"
        Me.Label202.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label202.Tag = ""
        Me.Label202.Text = "ST1-05"
        Me.Label202.Top = 2.75!
        Me.Label202.Width = 0.4270833!
        '
        'Label205
        '
        Me.Label205.Height = 0.1663331!
        Me.Label205.HyperLink = Nothing
        Me.Label205.Left = 5.701389!
        Me.Label205.Name = "Label205"
        Me.Label205.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label205.Tag = ""
        Me.Label205.Text = "RMR"
        Me.Label205.Top = 2.916667!
        Me.Label205.Width = 0.4270833!
        '
        'Box138
        '
        Me.Box138.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box138.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box138.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box138.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box138.Height = 1.5!
        Me.Box138.Left = 0.0!
        Me.Box138.Name = "Box138"
        Me.Box138.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box138.Tag = ""
        Me.Box138.Top = 0.9166667!
        Me.Box138.Width = 7.5!
        '
        'CheckBox6
        '
        Me.CheckBox6.DataField = "TrustlinePending"
        Me.CheckBox6.Height = 0.177!
        Me.CheckBox6.Left = 5.524!
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Style = ""
        Me.CheckBox6.Text = ""
        Me.CheckBox6.Top = 2.74!
        Me.CheckBox6.Width = 0.177!
        '
        'CheckBox7
        '
        Me.CheckBox7.DataField = "TrustlinePending"
        Me.CheckBox7.Height = 0.1359999!
        Me.CheckBox7.Left = 5.524!
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Style = ""
        Me.CheckBox7.Text = ""
        Me.CheckBox7.Top = 2.906!
        Me.CheckBox7.Width = 0.177!
        '
        'Box172
        '
        Me.Box172.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box172.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box172.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box172.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box172.Height = 0.5!
        Me.Box172.Left = 4.5!
        Me.Box172.Name = "Box172"
        Me.Box172.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box172.Tag = ""
        Me.Box172.Top = 2.583333!
        Me.Box172.Width = 1.0!
        '
        'Box174
        '
        Me.Box174.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box174.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box174.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box174.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box174.Height = 0.5!
        Me.Box174.Left = 6.5!
        Me.Box174.Name = "Box174"
        Me.Box174.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box174.Tag = ""
        Me.Box174.Top = 2.583333!
        Me.Box174.Width = 1.0!
        '
        'ReportHeader
        '
        Me.ReportHeader.CanGrow = False
        Me.ReportHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box20, Me.Label19, Me.Line21, Me.Line22, Me.Line23, Me.Label24, Me.Label25, Me.Text91, Me.Text93, Me.Text94, Me.Label123, Me.Label125, Me.Text126, Me.CheckBox1})
        Me.ReportHeader.Height = 0.5!
        Me.ReportHeader.Name = "ReportHeader"
        '
        'ReportFooter
        '
        Me.ReportFooter.CanGrow = False
        Me.ReportFooter.Height = 0.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'PageHeaderSection
        '
        Me.PageHeaderSection.Height = 0.0!
        Me.PageHeaderSection.Name = "PageHeaderSection"
        '
        'Box39
        '
        Me.Box39.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box39.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box39.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box39.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box39.Height = 0.375!
        Me.Box39.Left = 0!
        Me.Box39.Name = "Box39"
        Me.Box39.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box39.Tag = ""
        Me.Box39.Top = 0.167!
        Me.Box39.Width = 7.5!
        '
        'Box47
        '
        Me.Box47.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box47.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box47.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box47.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box47.Height = 0.375!
        Me.Box47.Left = 0!
        Me.Box47.Name = "Box47"
        Me.Box47.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box47.Tag = ""
        Me.Box47.Top = 0.5420001!
        Me.Box47.Width = 7.5!
        '
        'PageFooterSection
        '
        Me.PageFooterSection.Height = 0.0!
        Me.PageFooterSection.Name = "PageFooterSection"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box33, Me.Box47, Me.Box39, Me.Text98, Me.Text97, Me.Text96, Me.Text95, Me.Text99, Me.Box26, Me.Label27, Me.Label28, Me.Label29, Me.Label30, Me.Label31, Me.Label32, Me.Label34, Me.Label35, Me.Label36, Me.Label37, Me.Label38, Me.Box40, Me.Label41, Me.Label42, Me.Label43, Me.Label44, Me.Label45, Me.Line54, Me.Line55, Me.Line56, Me.Line57, Me.Line58, Me.Line59, Me.Line60, Me.Text101, Me.Text102, Me.Text103, Me.Text104, Me.Text105, Me.Text106, Me.Text107, Me.Text108, Me.Label120, Me.Label122, Me.Label208, Me.Label210, Me.CheckBox2, Me.CheckBox3, Me.CheckBox4, Me.CheckBox5})
        Me.GroupHeader1.DataField = "FamilyID"
        Me.GroupHeader1.Height = 1.46875!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'Box33
        '
        Me.Box33.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box33.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box33.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box33.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box33.Height = 0.375!
        Me.Box33.Left = 7.450581E-09!
        Me.Box33.Name = "Box33"
        Me.Box33.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box33.Tag = ""
        Me.Box33.Top = 1.083!
        Me.Box33.Width = 7.5!
        '
        'Text98
        '
        Me.Text98.DataField = "PrimaryParentName"
        Me.Text98.Height = 0.1666667!
        Me.Text98.Left = 3.375!
        Me.Text98.Name = "Text98"
        Me.Text98.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Text98.Tag = ""
        Me.Text98.Text = "=FixName([PrimaryFirstName],[PrimaryLastName],2)"
        Me.Text98.Top = 0.3333333!
        Me.Text98.Width = 2.541667!
        '
        'Text97
        '
        Me.Text97.DataField = "PrimaryPID"
        Me.Text97.Height = 0.1666667!
        Me.Text97.Left = 2.041667!
        Me.Text97.Name = "Text97"
        Me.Text97.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Text97.Tag = ""
        Me.Text97.Text = "PrimaryPID"
        Me.Text97.Top = 0.3333333!
        Me.Text97.Width = 1.25!
        '
        'Text96
        '
        Me.Text96.DataField = "CaseNumber"
        Me.Text96.Height = 0.1666667!
        Me.Text96.Left = 1.083333!
        Me.Text96.Name = "Text96"
        Me.Text96.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Text96.Tag = ""
        Me.Text96.Text = "CaseNumber"
        Me.Text96.Top = 0.3333333!
        Me.Text96.Width = 0.875!
        '
        'Text95
        '
        Me.Text95.DataField = "FamilyID"
        Me.Text95.Height = 0.1666667!
        Me.Text95.Left = 0.04166667!
        Me.Text95.Name = "Text95"
        Me.Text95.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Text95.Tag = ""
        Me.Text95.Text = "FamilyID"
        Me.Text95.Top = 0.3333333!
        Me.Text95.Width = 0.9583333!
        '
        'Text99
        '
        Me.Text99.DataField = "PrimaryActivity"
        Me.Text99.Height = 0.1666667!
        Me.Text99.Left = 6.0!
        Me.Text99.Name = "Text99"
        Me.Text99.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text99.Tag = ""
        Me.Text99.Text = "PrimaryActivity"
        Me.Text99.Top = 0.3333333!
        Me.Text99.Width = 1.458333!
        '
        'Box26
        '
        Me.Box26.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box26.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box26.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box26.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box26.Height = 0.1666667!
        Me.Box26.Left = 0!
        Me.Box26.Name = "Box26"
        Me.Box26.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box26.Tag = ""
        Me.Box26.Top = 0!
        Me.Box26.Width = 7.5!
        '
        'Label27
        '
        Me.Label27.Height = 0.1770833!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 0.04166667!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label27.Tag = ""
        Me.Label27.Text = "Section 1: Parent Information"
        Me.Label27.Top = 0!
        Me.Label27.Width = 1.635417!
        '
        'Label28
        '
        Me.Label28.Height = 0.1666667!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 0.04166667!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label28.Tag = ""
        Me.Label28.Text = "FID:"
        Me.Label28.Top = 0.1666667!
        Me.Label28.Width = 0.2916667!
        '
        'Label29
        '
        Me.Label29.Height = 0.1666667!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 1.083333!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label29.Tag = ""
        Me.Label29.Text = "Case Number:"
        Me.Label29.Top = 0.1666667!
        Me.Label29.Width = 0.8333333!
        '
        'Label30
        '
        Me.Label30.Height = 0.1666667!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 2.041667!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label30.Tag = ""
        Me.Label30.Text = "Primary Pt's PID:"
        Me.Label30.Top = 0.1666667!
        Me.Label30.Width = 1.25!
        '
        'Label31
        '
        Me.Label31.Height = 0.1666667!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 3.375!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label31.Tag = ""
        Me.Label31.Text = "Primary Parent's Name (Last, First):"
        Me.Label31.Top = 0.1666667!
        Me.Label31.Width = 2.229!
        '
        'Label32
        '
        Me.Label32.Height = 0.1666667!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 6.0!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label32.Tag = ""
        Me.Label32.Text = "Primary Parent's Activity:"
        Me.Label32.Top = 0.1666667!
        Me.Label32.Width = 1.458333!
        '
        'Label34
        '
        Me.Label34.Height = 0.1666667!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 0.04166667!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label34.Tag = ""
        Me.Label34.Text = "Cal Learn Case:"
        Me.Label34.Top = 0.5416667!
        Me.Label34.Width = 0.9583333!
        '
        'Label35
        '
        Me.Label35.Height = 0.1666667!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 1.083333!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label35.Tag = ""
        Me.Label35.Text = "Lang. Code:"
        Me.Label35.Top = 0.5416667!
        Me.Label35.Width = 0.8333333!
        '
        'Label36
        '
        Me.Label36.Height = 0.1666667!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 2.041667!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label36.Tag = ""
        Me.Label36.Text = "Secondary Pt's PID:"
        Me.Label36.Top = 0.5416667!
        Me.Label36.Width = 1.25!
        '
        'Label37
        '
        Me.Label37.Height = 0.1666667!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 3.375!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label37.Tag = ""
        Me.Label37.Text = "Secondary Parent's Name (Last, First):"
        Me.Label37.Top = 0.5416667!
        Me.Label37.Width = 2.0!
        '
        'Label38
        '
        Me.Label38.Height = 0.1666667!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 6.0!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label38.Tag = ""
        Me.Label38.Text = "Secondary Parent's Activity:"
        Me.Label38.Top = 0.5416667!
        Me.Label38.Width = 1.458333!
        '
        'Box40
        '
        Me.Box40.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box40.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box40.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box40.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box40.Height = 0.1666667!
        Me.Box40.Left = 0!
        Me.Box40.Name = "Box40"
        Me.Box40.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box40.Tag = ""
        Me.Box40.Top = 0.9166667!
        Me.Box40.Width = 7.5!
        '
        'Label41
        '
        Me.Label41.Height = 0.1770833!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 0.04166667!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label41.Tag = ""
        Me.Label41.Text = "Section 2: Provider Information"
        Me.Label41.Top = 0.9166667!
        Me.Label41.Width = 1.739583!
        '
        'Label42
        '
        Me.Label42.Height = 0.1666667!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 0.04166667!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label42.Tag = ""
        Me.Label42.Text = "PID:"
        Me.Label42.Top = 1.083333!
        Me.Label42.Width = 0.2916667!
        '
        'Label43
        '
        Me.Label43.Height = 0.1666667!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 1.083333!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label43.Tag = ""
        Me.Label43.Text = "Provider Name:"
        Me.Label43.Top = 1.083333!
        Me.Label43.Width = 0.8333333!
        '
        'Label44
        '
        Me.Label44.Height = 0.1666667!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 3.375!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label44.Tag = ""
        Me.Label44.Text = "Provider Type:"
        Me.Label44.Top = 1.083333!
        Me.Label44.Width = 1.333333!
        '
        'Label45
        '
        Me.Label45.Height = 0.1666667!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 6.0!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label45.Tag = ""
        Me.Label45.Text = "Provider GEARS ID:"
        Me.Label45.Top = 1.083333!
        Me.Label45.Width = 1.458333!
        '
        'Line54
        '
        Me.Line54.Height = 0.75!
        Me.Line54.Left = 5.958333!
        Me.Line54.LineWeight = 0.0!
        Me.Line54.Name = "Line54"
        Me.Line54.Tag = ""
        Me.Line54.Top = 0.1666667!
        Me.Line54.Width = 0.0!
        Me.Line54.X1 = 5.958333!
        Me.Line54.X2 = 5.958333!
        Me.Line54.Y1 = 0.1666667!
        Me.Line54.Y2 = 0.9166667!
        '
        'Line55
        '
        Me.Line55.Height = 0.75!
        Me.Line55.Left = 1.041667!
        Me.Line55.LineWeight = 0.0!
        Me.Line55.Name = "Line55"
        Me.Line55.Tag = ""
        Me.Line55.Top = 0.1666667!
        Me.Line55.Width = 0.0!
        Me.Line55.X1 = 1.041667!
        Me.Line55.X2 = 1.041667!
        Me.Line55.Y1 = 0.1666667!
        Me.Line55.Y2 = 0.9166667!
        '
        'Line56
        '
        Me.Line56.Height = 0.75!
        Me.Line56.Left = 2.0!
        Me.Line56.LineWeight = 0.0!
        Me.Line56.Name = "Line56"
        Me.Line56.Tag = ""
        Me.Line56.Top = 0.1666667!
        Me.Line56.Width = 0.0!
        Me.Line56.X1 = 2.0!
        Me.Line56.X2 = 2.0!
        Me.Line56.Y1 = 0.1666667!
        Me.Line56.Y2 = 0.9166667!
        '
        'Line57
        '
        Me.Line57.Height = 0.75!
        Me.Line57.Left = 3.333333!
        Me.Line57.LineWeight = 0.0!
        Me.Line57.Name = "Line57"
        Me.Line57.Tag = ""
        Me.Line57.Top = 0.1666667!
        Me.Line57.Width = 0.0!
        Me.Line57.X1 = 3.333333!
        Me.Line57.X2 = 3.333333!
        Me.Line57.Y1 = 0.1666667!
        Me.Line57.Y2 = 0.9166667!
        '
        'Line58
        '
        Me.Line58.Height = 0.375!
        Me.Line58.Left = 5.958333!
        Me.Line58.LineWeight = 0.0!
        Me.Line58.Name = "Line58"
        Me.Line58.Tag = ""
        Me.Line58.Top = 1.083333!
        Me.Line58.Width = 0.0!
        Me.Line58.X1 = 5.958333!
        Me.Line58.X2 = 5.958333!
        Me.Line58.Y1 = 1.083333!
        Me.Line58.Y2 = 1.458333!
        '
        'Line59
        '
        Me.Line59.Height = 0.375!
        Me.Line59.Left = 3.333333!
        Me.Line59.LineWeight = 0.0!
        Me.Line59.Name = "Line59"
        Me.Line59.Tag = ""
        Me.Line59.Top = 1.083333!
        Me.Line59.Width = 0.0!
        Me.Line59.X1 = 3.333333!
        Me.Line59.X2 = 3.333333!
        Me.Line59.Y1 = 1.083333!
        Me.Line59.Y2 = 1.458333!
        '
        'Line60
        '
        Me.Line60.Height = 0.375!
        Me.Line60.Left = 1.041667!
        Me.Line60.LineWeight = 0.0!
        Me.Line60.Name = "Line60"
        Me.Line60.Tag = ""
        Me.Line60.Top = 1.083333!
        Me.Line60.Width = 0.0!
        Me.Line60.X1 = 1.041667!
        Me.Line60.X2 = 1.041667!
        Me.Line60.Y1 = 1.083333!
        Me.Line60.Y2 = 1.458333!
        '
        'Text101
        '
        Me.Text101.DataField = "NativeLanguageCode"
        Me.Text101.Height = 0.1666667!
        Me.Text101.Left = 1.083333!
        Me.Text101.Name = "Text101"
        Me.Text101.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Text101.Tag = ""
        Me.Text101.Text = "NativeLanguageCode"
        Me.Text101.Top = 0.7083333!
        Me.Text101.Width = 0.875!
        '
        'Text102
        '
        Me.Text102.DataField = "SecondaryPID"
        Me.Text102.Height = 0.1666667!
        Me.Text102.Left = 2.041667!
        Me.Text102.Name = "Text102"
        Me.Text102.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Text102.Tag = ""
        Me.Text102.Text = "SecondaryPID"
        Me.Text102.Top = 0.7083333!
        Me.Text102.Width = 1.25!
        '
        'Text103
        '
        Me.Text103.DataField = "SecondaryParentName"
        Me.Text103.Height = 0.1666667!
        Me.Text103.Left = 3.375!
        Me.Text103.Name = "Text103"
        Me.Text103.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Text103.Tag = ""
        Me.Text103.Text = "=FixName([SecondaryFirstName],[SecondaryLastName],2)"
        Me.Text103.Top = 0.7083333!
        Me.Text103.Width = 2.541667!
        '
        'Text104
        '
        Me.Text104.DataField = "SecondaryActivity"
        Me.Text104.Height = 0.1666667!
        Me.Text104.Left = 6.0!
        Me.Text104.Name = "Text104"
        Me.Text104.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text104.Tag = ""
        Me.Text104.Text = "SecondaryActivity"
        Me.Text104.Top = 0.7083333!
        Me.Text104.Width = 1.458333!
        '
        'Text105
        '
        Me.Text105.DataField = "ProviderID"
        Me.Text105.Height = 0.1666667!
        Me.Text105.Left = 0.04166667!
        Me.Text105.Name = "Text105"
        Me.Text105.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Text105.Tag = ""
        Me.Text105.Text = "ProviderID"
        Me.Text105.Top = 1.25!
        Me.Text105.Width = 0.9583333!
        '
        'Text106
        '
        Me.Text106.DataField = "ProviderName"
        Me.Text106.Height = 0.1666667!
        Me.Text106.Left = 1.083333!
        Me.Text106.Name = "Text106"
        Me.Text106.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text106.Tag = ""
        Me.Text106.Text = "ProviderName"
        Me.Text106.Top = 1.25!
        Me.Text106.Width = 2.208333!
        '
        'Text107
        '
        Me.Text107.DataField = "ProviderType"
        Me.Text107.Height = 0.1666667!
        Me.Text107.Left = 3.375!
        Me.Text107.Name = "Text107"
        Me.Text107.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text107.Tag = ""
        Me.Text107.Text = "ProviderType"
        Me.Text107.Top = 1.25!
        Me.Text107.Width = 2.541667!
        '
        'Text108
        '
        Me.Text108.DataField = "GAINNumber"
        Me.Text108.Height = 0.1666667!
        Me.Text108.Left = 6.0!
        Me.Text108.Name = "Text108"
        Me.Text108.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Text108.Tag = ""
        Me.Text108.Text = "GAINNumber"
        Me.Text108.Top = 1.25!
        Me.Text108.Width = 0.625!
        '
        'Label120
        '
        Me.Label120.Height = 0.1770833!
        Me.Label120.HyperLink = Nothing
        Me.Label120.Left = 6.826389!
        Me.Label120.Name = "Label120"
        Me.Label120.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label120.Tag = ""
        Me.Label120.Text = "EC"
        Me.Label120.Top = 1.25!
        Me.Label120.Width = 0.21875!
        '
        'Label122
        '
        Me.Label122.Height = 0.1770833!
        Me.Label122.HyperLink = Nothing
        Me.Label122.Left = 7.243055!
        Me.Label122.Name = "Label122"
        Me.Label122.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label122.Tag = ""
        Me.Label122.Text = "LC"
        Me.Label122.Top = 1.25!
        Me.Label122.Width = 0.21875!
        '
        'Label208
        '
        Me.Label208.Height = 0.1770833!
        Me.Label208.HyperLink = Nothing
        Me.Label208.Left = 0.218!
        Me.Label208.Name = "Label208"
        Me.Label208.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label208.Tag = ""
        Me.Label208.Text = "Yes"
        Me.Label208.Top = 0.7083333!
        Me.Label208.Width = 0.2854722!
        '
        'Label210
        '
        Me.Label210.Height = 0.1770833!
        Me.Label210.HyperLink = Nothing
        Me.Label210.Left = 0.7013889!
        Me.Label210.Name = "Label210"
        Me.Label210.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label210.Tag = ""
        Me.Label210.Text = "No"
        Me.Label210.Top = 0.7083333!
        Me.Label210.Width = 0.21875!
        '
        'CheckBox2
        '
        Me.CheckBox2.DataField = "CalLearnCaseYes"
        Me.CheckBox2.Height = 0.169!
        Me.CheckBox2.Left = 0.06200004!
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Style = ""
        Me.CheckBox2.Text = ""
        Me.CheckBox2.Top = 0.716!
        Me.CheckBox2.Width = 0.1560001!
        '
        'CheckBox3
        '
        Me.CheckBox3.DataField = "CalLearnCaseNo"
        Me.CheckBox3.Height = 0.169!
        Me.CheckBox3.Left = 0.5420001!
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Style = ""
        Me.CheckBox3.Text = ""
        Me.CheckBox3.Top = 0.716!
        Me.CheckBox3.Width = 0.1560001!
        '
        'CheckBox4
        '
        Me.CheckBox4.DataField = "ExemptCenter"
        Me.CheckBox4.Height = 0.1690001!
        Me.CheckBox4.Left = 6.670001!
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Style = ""
        Me.CheckBox4.Text = ""
        Me.CheckBox4.Top = 1.258!
        Me.CheckBox4.Width = 0.1560001!
        '
        'CheckBox5
        '
        Me.CheckBox5.DataField = "LicensedCenter"
        Me.CheckBox5.Height = 0.1690001!
        Me.CheckBox5.Left = 7.087!
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Style = ""
        Me.CheckBox5.Text = ""
        Me.CheckBox5.Top = 1.258!
        Me.CheckBox5.Width = 0.1560001!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.CanGrow = False
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Text178, Me.Label179, Me.Line180, Me.Line181, Me.Line182, Me.Label183, Me.Label184, Me.Label186, Me.Text187, Me.Box177})
        Me.GroupFooter1.Height = 0.4583333!
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'Text178
        '
        Me.Text178.DataField = "SpecialistName"
        Me.Text178.Height = 0.1666667!
        Me.Text178.Left = 0.04166667!
        Me.Text178.Name = "Text178"
        Me.Text178.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Text178.Tag = ""
        Me.Text178.Text = "=FixName([SpecialistFirstName],[SpecialistLastName])"
        Me.Text178.Top = 0.2083333!
        Me.Text178.Width = 2.666667!
        '
        'Label179
        '
        Me.Label179.Height = 0.1666667!
        Me.Label179.HyperLink = Nothing
        Me.Label179.Left = 0.04166667!
        Me.Label179.Name = "Label179"
        Me.Label179.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label179.Tag = ""
        Me.Label179.Text = "Intake CS:"
        Me.Label179.Top = 0.0!
        Me.Label179.Width = 0.5833333!
        '
        'Line180
        '
        Me.Line180.Height = 0.4583333!
        Me.Line180.Left = 2.75!
        Me.Line180.LineWeight = 0.0!
        Me.Line180.Name = "Line180"
        Me.Line180.Tag = ""
        Me.Line180.Top = 0.0!
        Me.Line180.Width = 0.0!
        Me.Line180.X1 = 2.75!
        Me.Line180.X2 = 2.75!
        Me.Line180.Y1 = 0.0!
        Me.Line180.Y2 = 0.4583333!
        '
        'Line181
        '
        Me.Line181.Height = 0.4583333!
        Me.Line181.Left = 3.75!
        Me.Line181.LineWeight = 0.0!
        Me.Line181.Name = "Line181"
        Me.Line181.Tag = ""
        Me.Line181.Top = 0.0!
        Me.Line181.Width = 0.0!
        Me.Line181.X1 = 3.75!
        Me.Line181.X2 = 3.75!
        Me.Line181.Y1 = 0.0!
        Me.Line181.Y2 = 0.4583333!
        '
        'Line182
        '
        Me.Line182.Height = 0.4583333!
        Me.Line182.Left = 6.5!
        Me.Line182.LineWeight = 0.0!
        Me.Line182.Name = "Line182"
        Me.Line182.Tag = ""
        Me.Line182.Top = 0.0!
        Me.Line182.Width = 0.0!
        Me.Line182.X1 = 6.5!
        Me.Line182.X2 = 6.5!
        Me.Line182.Y1 = 0.0!
        Me.Line182.Y2 = 0.4583333!
        '
        'Label183
        '
        Me.Label183.Height = 0.1666667!
        Me.Label183.HyperLink = Nothing
        Me.Label183.Left = 2.791667!
        Me.Label183.Name = "Label183"
        Me.Label183.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label183.Tag = ""
        Me.Label183.Text = "Date:"
        Me.Label183.Top = 0.0!
        Me.Label183.Width = 0.3333333!
        '
        'Label184
        '
        Me.Label184.Height = 0.1666667!
        Me.Label184.HyperLink = Nothing
        Me.Label184.Left = 6.583333!
        Me.Label184.Name = "Label184"
        Me.Label184.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label184.Tag = ""
        Me.Label184.Text = "Date:"
        Me.Label184.Top = 0.0!
        Me.Label184.Width = 0.3333333!
        '
        'Label186
        '
        Me.Label186.Height = 0.1666667!
        Me.Label186.HyperLink = Nothing
        Me.Label186.Left = 3.791667!
        Me.Label186.Name = "Label186"
        Me.Label186.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label186.Tag = ""
        Me.Label186.Text = "Authorized By:"
        Me.Label186.Top = 0.0!
        Me.Label186.Width = 1.5!
        '
        'Text187
        '
        Me.Text187.DataField = "IntakeDate"
        Me.Text187.Height = 0.1666667!
        Me.Text187.Left = 2.791667!
        Me.Text187.Name = "Text187"
        Me.Text187.OutputFormat = resources.GetString("Text187.OutputFormat")
        Me.Text187.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Text187.Tag = ""
        Me.Text187.Text = "IntakeDate"
        Me.Text187.Top = 0.2083333!
        Me.Text187.Width = 0.9166667!
        '
        'Box177
        '
        Me.Box177.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box177.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box177.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box177.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box177.Height = 0.4583333!
        Me.Box177.Left = 0.0!
        Me.Box177.Name = "Box177"
        Me.Box177.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box177.Tag = ""
        Me.Box177.Top = 0.0!
        Me.Box177.Width = 7.5!
        '
        'Box20
        '
        Me.Box20.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box20.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box20.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box20.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box20.Height = 0.5!
        Me.Box20.Left = 0.005208492!
        Me.Box20.Name = "Box20"
        Me.Box20.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Box20.Tag = ""
        Me.Box20.Top = 0.0!
        Me.Box20.Width = 7.5!
        '
        'Label19
        '
        Me.Label19.Height = 0.1666667!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 0.04720849!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label19.Tag = ""
        Me.Label19.Text = "MCCR add date:"
        Me.Label19.Top = 0.0!
        Me.Label19.Width = 0.9583333!
        '
        'Line21
        '
        Me.Line21.Height = 0.5!
        Me.Line21.Left = 1.078125!
        Me.Line21.LineWeight = 0.0!
        Me.Line21.Name = "Line21"
        Me.Line21.Tag = ""
        Me.Line21.Top = 0.0!
        Me.Line21.Width = 0.0!
        Me.Line21.X1 = 1.078125!
        Me.Line21.X2 = 1.078125!
        Me.Line21.Y1 = 0.0!
        Me.Line21.Y2 = 0.5!
        '
        'Line22
        '
        Me.Line22.Height = 0.5!
        Me.Line22.Left = 4.744792!
        Me.Line22.LineWeight = 0.0!
        Me.Line22.Name = "Line22"
        Me.Line22.Tag = ""
        Me.Line22.Top = 0.0!
        Me.Line22.Width = 0.0!
        Me.Line22.X1 = 4.744792!
        Me.Line22.X2 = 4.744792!
        Me.Line22.Y1 = 0.0!
        Me.Line22.Y2 = 0.5!
        '
        'Line23
        '
        Me.Line23.Height = 0.5!
        Me.Line23.Left = 5.994792!
        Me.Line23.LineWeight = 0.0!
        Me.Line23.Name = "Line23"
        Me.Line23.Tag = ""
        Me.Line23.Top = 0.0!
        Me.Line23.Width = 0.0!
        Me.Line23.X1 = 5.994792!
        Me.Line23.X2 = 5.994792!
        Me.Line23.Y1 = 0.0!
        Me.Line23.Y2 = 0.5!
        '
        'Label24
        '
        Me.Label24.Height = 0.1666667!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 4.755208!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label24.Tag = ""
        Me.Label24.Text = "Cash Aid Term date:"
        Me.Label24.Top = 0.0!
        Me.Label24.Width = 1.166667!
        '
        'Label25
        '
        Me.Label25.Height = 0.1666667!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 6.047207!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label25.Tag = ""
        Me.Label25.Text = "Authorization Due Date:"
        Me.Label25.Top = 0.01!
        Me.Label25.Width = 1.416667!
        '
        'Text91
        '
        Me.Text91.DataField = "MCCRAddDate"
        Me.Text91.Height = 0.1666667!
        Me.Text91.Left = 0.005541824!
        Me.Text91.Name = "Text91"
        Me.Text91.OutputFormat = resources.GetString("Text91.OutputFormat")
        Me.Text91.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Text91.Tag = ""
        Me.Text91.Text = "MCCRAddDate"
        Me.Text91.Top = 0.25!
        Me.Text91.Width = 1.0!
        '
        'Text93
        '
        Me.Text93.DataField = "CashAidTermDate"
        Me.Text93.Height = 0.1666667!
        Me.Text93.Left = 4.755208!
        Me.Text93.Name = "Text93"
        Me.Text93.OutputFormat = resources.GetString("Text93.OutputFormat")
        Me.Text93.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Text93.Tag = ""
        Me.Text93.Text = "CashAidTermDate"
        Me.Text93.Top = 0.25!
        Me.Text93.Width = 1.208!
        '
        'Text94
        '
        Me.Text94.DataField = "AuthorizationDueDate"
        Me.Text94.Height = 0.1666667!
        Me.Text94.Left = 6.047207!
        Me.Text94.Name = "Text94"
        Me.Text94.OutputFormat = resources.GetString("Text94.OutputFormat")
        Me.Text94.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Text94.Tag = ""
        Me.Text94.Text = "AuthorizationDueDate"
        Me.Text94.Top = 0.25!
        Me.Text94.Width = 1.416!
        '
        'Label123
        '
        Me.Label123.Height = 0.1666667!
        Me.Label123.HyperLink = Nothing
        Me.Label123.Left = 1.119792!
        Me.Label123.Name = "Label123"
        Me.Label123.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label123.Tag = ""
        Me.Label123.Text = "Transaction Type:"
        Me.Label123.Top = 0.0!
        Me.Label123.Width = 1.03125!
        '
        'Label125
        '
        Me.Label125.Height = 0.1770833!
        Me.Label125.HyperLink = Nothing
        Me.Label125.Left = 2.821181!
        Me.Label125.Name = "Label125"
        Me.Label125.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Label125.Tag = ""
        Me.Label125.Text = "TRUSTLINE PENDING"
        Me.Label125.Top = 0.0!
        Me.Label125.Width = 1.385417!
        '
        'Text126
        '
        Me.Text126.DataField = "IntakeTransactionType"
        Me.Text126.Height = 0.25!
        Me.Text126.Left = 1.119792!
        Me.Text126.Name = "Text126"
        Me.Text126.Style = "color: Black; font-family: Times New Roman; font-size: 14pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Text126.Tag = ""
        Me.Text126.Text = "IntakeTransactionType"
        Me.Text126.Top = 0.2083333!
        Me.Text126.Width = 3.583333!
        '
        'CheckBox1
        '
        Me.CheckBox1.DataField = "TrustlinePending"
        Me.CheckBox1.Height = 0.177!
        Me.CheckBox1.Left = 2.644459!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = ""
        Me.CheckBox1.Text = ""
        Me.CheckBox1.Top = 0.0!
        Me.CheckBox1.Width = 0.177!
        '
        'FamilyIntakeReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=\\fileserver.example\Users\jdoe\TimeShtBat" &
    "ch.mdb"
        OleDBDataSource1.SQL = "Select * From [qrptContractingData]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.510417!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeaderSection)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooterSection)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size:" &
                    " 10pt; color: Black; text-align: left; vertical-align: top; ddo-char-set: 1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-size: 16pt; font-style: normal; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-style: italic; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-size: 13pt; font-style: normal; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label206, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text113, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text112, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text111, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text110, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text109, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label129, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label130, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label131, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label132, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label133, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label134, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label136, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label137, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label167, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label169, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label170, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label176, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label191, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label192, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label193, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label194, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label195, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label196, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label197, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label198, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label199, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label200, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label202, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label205, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text98, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text97, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text96, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text95, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text99, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text101, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text102, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text103, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text104, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text105, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text106, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text107, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text108, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label120, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label122, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label208, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label210, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text178, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label179, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label183, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label184, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label186, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text187, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text94, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label123, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label125, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text126, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
