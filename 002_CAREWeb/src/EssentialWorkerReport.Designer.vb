Partial Public Class EssentialWorkerReport

    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EssentialWorkerReport))
        Dim oleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label72 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtCity = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSecondaryHomePhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label83 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label81 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label61 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label91 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label88 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label85 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label65 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label48 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label55 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPrimaryParent = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSecondaryOtherPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPrimaryOtherPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label78 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPrimaryHomePhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label77 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtZipCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAgencyName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtCaseNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtInitialServiceDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtSecondaryParent = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFIPSCountyCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtState = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label52 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label181 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label226 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line27 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line29 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line36 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.CheckBox6 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label47 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.CheckBox16 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtPrimaryParentName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label221 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label210 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label211 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label212 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label213 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label214 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label215 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label218 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label220 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label222 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label223 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label225 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line239 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label274 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line275 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label276 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line278 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.CheckBox9 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox12 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label97 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label177 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label60 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label94 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label176 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label58 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label93 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox17 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label197 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter2 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label153 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label143 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label279 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAgencyPhoneExtension = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label154 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtTitle = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label152 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox7 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label141 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label142 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label145 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label147 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label148 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label149 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label150 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label151 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label155 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label156 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label157 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label158 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label159 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFirstEnrolled = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtTermDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label280 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox8 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label59 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.PrimaryParentEmploymentSchoolHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.subEmploymentSchool1 = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label0 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter3 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.SecondaryParentEmploymentSchoolHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.subEmploymentSchool2 = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.Label166 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label167 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label39 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label42 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label168 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupFooter4 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label263 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label267 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label266 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label265 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label264 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox3 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.lblSigClauseEnglish2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.lblSigClauseEnglish1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label123 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label126 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox4 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox5 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox10 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox11 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox13 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox14 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox15 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label45 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label127 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupHeader5 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label104 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFamilySize = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label114 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.GroupFooter5 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label120 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label121 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.subChild = New GrapeCity.ActiveReports.SectionReportModel.SubReport()
        Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSecondaryHomePhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrimaryParent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSecondaryOtherPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrimaryOtherPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrimaryHomePhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZipCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCaseNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInitialServiceDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSecondaryParent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFIPSCountyCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtState, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label181, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label226, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrimaryParentName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label221, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label210, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label211, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label212, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label213, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label214, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label215, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label218, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label220, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label222, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label223, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label225, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label274, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label276, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label97, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label177, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label176, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label93, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label197, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label153, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label143, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label279, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAgencyPhoneExtension, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label154, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label152, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label141, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label142, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label145, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label147, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label148, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label149, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label150, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label151, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label155, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label156, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label157, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label158, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label159, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFirstEnrolled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTermDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label280, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label166, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label167, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label168, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label263, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label267, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label266, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label265, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label264, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSigClauseEnglish2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSigClauseEnglish1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label123, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label126, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label127, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label104, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilySize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label114, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label120, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label121, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Height = 0.0!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        Me.Detail1.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'GroupHeader1
        '
        Me.GroupHeader1.BackColor = System.Drawing.Color.White
        Me.GroupHeader1.CanGrow = False
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label72, Me.txtCity, Me.txtSecondaryHomePhone, Me.Label83, Me.Label81, Me.Label61, Me.Label91, Me.Label88, Me.Label85, Me.Label65, Me.Label30, Me.Label48, Me.Label55, Me.txtPrimaryParent, Me.txtSecondaryOtherPhone, Me.txtPrimaryOtherPhone, Me.Label78, Me.txtPrimaryHomePhone, Me.Label77, Me.txtZipCode, Me.txtAgencyName, Me.Label26, Me.txtCaseNumber, Me.Label28, Me.txtInitialServiceDate, Me.Label32, Me.txtSecondaryParent, Me.txtAddress, Me.txtFIPSCountyCode, Me.txtState, Me.Label6, Me.Label52, Me.Label181, Me.Label33, Me.Label226, Me.Line27, Me.Line29, Me.Line36, Me.CheckBox6, Me.Line2, Me.Line3, Me.Label47, Me.Line1, Me.CheckBox16, Me.Line7})
        Me.GroupHeader1.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.GroupHeader1.Height = 3.413!
        Me.GroupHeader1.KeepTogether = True
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'Label72
        '
        Me.Label72.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label72.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label72.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label72.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label72.Height = 0.4336671!
        Me.Label72.HyperLink = Nothing
        Me.Label72.Left = 3.041667!
        Me.Label72.Name = "Label72"
        Me.Label72.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label72.Tag = ""
        Me.Label72.Text = "City"
        Me.Label72.Top = 2.781!
        Me.Label72.Width = 2.25!
        '
        'txtCity
        '
        Me.txtCity.DataField = "City"
        Me.txtCity.Height = 0.1666667!
        Me.txtCity.Left = 3.091!
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap"
        Me.txtCity.Tag = "Source=FamilyCity"
        Me.txtCity.Text = "City"
        Me.txtCity.Top = 2.964!
        Me.txtCity.Width = 2.2!
        '
        'txtSecondaryHomePhone
        '
        Me.txtSecondaryHomePhone.DataField = "SecondaryHomePhone"
        Me.txtSecondaryHomePhone.Height = 0.1666667!
        Me.txtSecondaryHomePhone.Left = 4.198!
        Me.txtSecondaryHomePhone.Name = "txtSecondaryHomePhone"
        Me.txtSecondaryHomePhone.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtSecondaryHomePhone.Tag = "Source=SecondaryHomePhone;Format=PhoneNumber"
        Me.txtSecondaryHomePhone.Text = "SecondaryHomePhone"
        Me.txtSecondaryHomePhone.Top = 2.547!
        Me.txtSecondaryHomePhone.Width = 2.125!
        '
        'Label83
        '
        Me.Label83.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label83.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label83.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label83.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label83.Height = 0.434!
        Me.Label83.HyperLink = Nothing
        Me.Label83.Left = 6.347!
        Me.Label83.Name = "Label83"
        Me.Label83.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label83.Tag = ""
        Me.Label83.Text = "Phone No.(Work/School)"
        Me.Label83.Top = 2.347!
        Me.Label83.Width = 1.667!
        '
        'Label81
        '
        Me.Label81.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label81.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label81.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label81.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label81.Height = 0.434!
        Me.Label81.HyperLink = Nothing
        Me.Label81.Left = 4.198!
        Me.Label81.Name = "Label81"
        Me.Label81.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label81.Tag = ""
        Me.Label81.Text = "Phone No. (cell or home)"
        Me.Label81.Top = 2.347!
        Me.Label81.Width = 2.149!
        '
        'Label61
        '
        Me.Label61.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label61.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label61.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label61.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label61.Height = 0.434!
        Me.Label61.HyperLink = Nothing
        Me.Label61.Left = 0!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label61.Tag = ""
        Me.Label61.Text = "            Name of parent/Caretaker: Full name including middle initial" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " B"
        Me.Label61.Top = 2.347!
        Me.Label61.Width = 4.198!
        '
        'Label91
        '
        Me.Label91.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label91.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label91.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label91.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label91.Height = 0.4336671!
        Me.Label91.HyperLink = Nothing
        Me.Label91.Left = 6.625!
        Me.Label91.Name = "Label91"
        Me.Label91.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label91.Tag = ""
        Me.Label91.Text = "FIPS Code"
        Me.Label91.Top = 2.781!
        Me.Label91.Width = 1.375!
        '
        'Label88
        '
        Me.Label88.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label88.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label88.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label88.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label88.Height = 0.4336671!
        Me.Label88.HyperLink = Nothing
        Me.Label88.Left = 5.708333!
        Me.Label88.Name = "Label88"
        Me.Label88.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label88.Tag = ""
        Me.Label88.Text = "Zip"
        Me.Label88.Top = 2.781!
        Me.Label88.Width = 0.9166667!
        '
        'Label85
        '
        Me.Label85.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label85.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label85.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label85.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label85.Height = 0.4336671!
        Me.Label85.HyperLink = Nothing
        Me.Label85.Left = 5.291667!
        Me.Label85.Name = "Label85"
        Me.Label85.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label85.Tag = ""
        Me.Label85.Text = "State"
        Me.Label85.Top = 2.781!
        Me.Label85.Width = 0.4166667!
        '
        'Label65
        '
        Me.Label65.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label65.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label65.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label65.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label65.Height = 0.4336671!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 0!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label65.Tag = ""
        Me.Label65.Text = "Street Address"
        Me.Label65.Top = 2.781!
        Me.Label65.Width = 3.041667!
        '
        'Label30
        '
        Me.Label30.Height = 0.14!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 0!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "color: Black; font-size: 8.25pt; font-style: italic; font-weight: bold; text-alig" &
    "n: left"
        Me.Label30.Tag = ""
        Me.Label30.Text = " for the completion of this form. "
        Me.Label30.Top = 1.05!
        Me.Label30.Width = 3.675!
        '
        'Label48
        '
        Me.Label48.Height = 0.14!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 5.635!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "color: Black; font-size: 8.25pt; font-style: italic; font-weight: bold; text-alig" &
    "n: left"
        Me.Label48.Tag = ""
        Me.Label48.Text = "Refer to the attached instructions"
        Me.Label48.Top = 0.952!
        Me.Label48.Width = 2.282!
        '
        'Label55
        '
        Me.Label55.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label55.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label55.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label55.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label55.Height = 0.434!
        Me.Label55.HyperLink = Nothing
        Me.Label55.Left = 0!
        Me.Label55.Name = "Label55"
        Me.Label55.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label55.Tag = ""
        Me.Label55.Text = "              Name of parent/Caretaker: Full name including middle initial" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " A"
        Me.Label55.Top = 1.913!
        Me.Label55.Width = 4.198!
        '
        'txtPrimaryParent
        '
        Me.txtPrimaryParent.DataField = "PrimaryParent"
        Me.txtPrimaryParent.Height = 0.1666667!
        Me.txtPrimaryParent.Left = 0.452!
        Me.txtPrimaryParent.Name = "txtPrimaryParent"
        Me.txtPrimaryParent.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap"
        Me.txtPrimaryParent.Tag = "Source=PrimaryParentName"
        Me.txtPrimaryParent.Text = "PrimaryParent"
        Me.txtPrimaryParent.Top = 2.096!
        Me.txtPrimaryParent.Width = 3.625!
        '
        'txtSecondaryOtherPhone
        '
        Me.txtSecondaryOtherPhone.DataField = "SecondaryOtherPhone"
        Me.txtSecondaryOtherPhone.Height = 0.1666667!
        Me.txtSecondaryOtherPhone.Left = 6.375!
        Me.txtSecondaryOtherPhone.Name = "txtSecondaryOtherPhone"
        Me.txtSecondaryOtherPhone.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtSecondaryOtherPhone.Tag = "Source=SecondaryNumber;Format=PhoneNumber"
        Me.txtSecondaryOtherPhone.Text = "SecondaryOtherPhone"
        Me.txtSecondaryOtherPhone.Top = 2.547!
        Me.txtSecondaryOtherPhone.Width = 1.542!
        '
        'txtPrimaryOtherPhone
        '
        Me.txtPrimaryOtherPhone.DataField = "PrimaryOtherPhone"
        Me.txtPrimaryOtherPhone.Height = 0.1666667!
        Me.txtPrimaryOtherPhone.Left = 6.333!
        Me.txtPrimaryOtherPhone.Name = "txtPrimaryOtherPhone"
        Me.txtPrimaryOtherPhone.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtPrimaryOtherPhone.Tag = "Source=PrimaryNumber;Format=PhoneNumber"
        Me.txtPrimaryOtherPhone.Text = "PrimaryOtherPhone"
        Me.txtPrimaryOtherPhone.Top = 2.038!
        Me.txtPrimaryOtherPhone.Width = 1.542!
        '
        'Label78
        '
        Me.Label78.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label78.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label78.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label78.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label78.Height = 0.4340002!
        Me.Label78.HyperLink = Nothing
        Me.Label78.Left = 6.333!
        Me.Label78.Name = "Label78"
        Me.Label78.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label78.Tag = ""
        Me.Label78.Text = "Phone No.(Work/School)"
        Me.Label78.Top = 1.913!
        Me.Label78.Width = 1.667!
        '
        'txtPrimaryHomePhone
        '
        Me.txtPrimaryHomePhone.DataField = "PrimaryHomePhone"
        Me.txtPrimaryHomePhone.Height = 0.1666667!
        Me.txtPrimaryHomePhone.Left = 4.198!
        Me.txtPrimaryHomePhone.Name = "txtPrimaryHomePhone"
        Me.txtPrimaryHomePhone.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtPrimaryHomePhone.Tag = "Source=PrimaryHomePhone;Format=PhoneNumber"
        Me.txtPrimaryHomePhone.Text = "PrimaryHomePhone"
        Me.txtPrimaryHomePhone.Top = 2.037833!
        Me.txtPrimaryHomePhone.Width = 2.125!
        '
        'Label77
        '
        Me.Label77.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label77.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label77.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label77.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label77.Height = 0.4341671!
        Me.Label77.HyperLink = Nothing
        Me.Label77.Left = 4.198!
        Me.Label77.Name = "Label77"
        Me.Label77.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label77.Tag = ""
        Me.Label77.Text = "Phone No. (cell or home)"
        Me.Label77.Top = 1.912833!
        Me.Label77.Width = 2.135!
        '
        'txtZipCode
        '
        Me.txtZipCode.Height = 0.1666667!
        Me.txtZipCode.Left = 5.708!
        Me.txtZipCode.Name = "txtZipCode"
        Me.txtZipCode.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtZipCode.Tag = "Source=FamilyZipCode;Format=ZipCode"
        Me.txtZipCode.Text = "ZipCode"
        Me.txtZipCode.Top = 2.964!
        Me.txtZipCode.Width = 0.9166667!
        '
        'txtAgencyName
        '
        Me.txtAgencyName.DataField = "AgencyName"
        Me.txtAgencyName.Height = 0.1666667!
        Me.txtAgencyName.Left = 6.25!
        Me.txtAgencyName.Name = "txtAgencyName"
        Me.txtAgencyName.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtAgencyName.Tag = "Source=AgencyName"
        Me.txtAgencyName.Text = "AgencyName"
        Me.txtAgencyName.Top = 0.083!
        Me.txtAgencyName.Width = 1.667!
        '
        'Label26
        '
        Me.Label26.Height = 0.1666667!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 4.584!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label26.Tag = ""
        Me.Label26.Text = "Agency Name:"
        Me.Label26.Top = 0.083!
        Me.Label26.Width = 0.9586675!
        '
        'txtCaseNumber
        '
        Me.txtCaseNumber.DataField = "FamilyID"
        Me.txtCaseNumber.Height = 0.1666667!
        Me.txtCaseNumber.Left = 6.25!
        Me.txtCaseNumber.Name = "txtCaseNumber"
        Me.txtCaseNumber.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtCaseNumber.Tag = "Source=FamilyCaseNo"
        Me.txtCaseNumber.Text = "CaseNumber"
        Me.txtCaseNumber.Top = 0.26!
        Me.txtCaseNumber.Width = 0.8650002!
        '
        'Label28
        '
        Me.Label28.Height = 0.1666667!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 4.595!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label28.Tag = ""
        Me.Label28.Text = "Family Identification/Case No.:"
        Me.Label28.Top = 0.26!
        Me.Label28.Width = 1.624!
        '
        'txtInitialServiceDate
        '
        Me.txtInitialServiceDate.DataField = "InitialServiceDate"
        Me.txtInitialServiceDate.Height = 0.1666667!
        Me.txtInitialServiceDate.Left = 6.25!
        Me.txtInitialServiceDate.Name = "txtInitialServiceDate"
        Me.txtInitialServiceDate.OutputFormat = resources.GetString("txtInitialServiceDate.OutputFormat")
        Me.txtInitialServiceDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtInitialServiceDate.Tag = "Source=FirstServedDate"
        Me.txtInitialServiceDate.Text = "InitialServiceDate"
        Me.txtInitialServiceDate.Top = 0.4166667!
        Me.txtInitialServiceDate.Width = 1.65625!
        '
        'Label32
        '
        Me.Label32.Height = 0.1666667!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 4.584!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label32.Tag = ""
        Me.Label32.Text = "Initial Subsidized Service Date:"
        Me.Label32.Top = 0.4166667!
        Me.Label32.Width = 1.586999!
        '
        'txtSecondaryParent
        '
        Me.txtSecondaryParent.DataField = "SecondaryParent"
        Me.txtSecondaryParent.Height = 0.1666667!
        Me.txtSecondaryParent.Left = 0.407!
        Me.txtSecondaryParent.Name = "txtSecondaryParent"
        Me.txtSecondaryParent.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap"
        Me.txtSecondaryParent.Tag = "Source=SecondaryParentName"
        Me.txtSecondaryParent.Text = "SecondaryParent"
        Me.txtSecondaryParent.Top = 2.547!
        Me.txtSecondaryParent.Width = 3.687417!
        '
        'txtAddress
        '
        Me.txtAddress.DataField = "Address"
        Me.txtAddress.Height = 0.1666667!
        Me.txtAddress.Left = 0!
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space" &
    ": nowrap"
        Me.txtAddress.Tag = "Source=FamilyAddress"
        Me.txtAddress.Text = "Address"
        Me.txtAddress.Top = 2.964!
        Me.txtAddress.Width = 2.967!
        '
        'txtFIPSCountyCode
        '
        Me.txtFIPSCountyCode.DataField = "FIPSCountyCode"
        Me.txtFIPSCountyCode.Height = 0.1666667!
        Me.txtFIPSCountyCode.Left = 6.625!
        Me.txtFIPSCountyCode.Name = "txtFIPSCountyCode"
        Me.txtFIPSCountyCode.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtFIPSCountyCode.Tag = "Source=FIPSCode"
        Me.txtFIPSCountyCode.Text = "FIPSCountyCode"
        Me.txtFIPSCountyCode.Top = 2.964!
        Me.txtFIPSCountyCode.Width = 1.25!
        '
        'txtState
        '
        Me.txtState.DataField = "State"
        Me.txtState.Height = 0.1666667!
        Me.txtState.Left = 5.281!
        Me.txtState.Name = "txtState"
        Me.txtState.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtState.Tag = "Source=FamilyState"
        Me.txtState.Text = "State"
        Me.txtState.Top = 2.964!
        Me.txtState.Width = 0.4166667!
        '
        'Label6
        '
        Me.Label6.Height = 0.4105!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label6.Tag = ""
        Me.Label6.Text = resources.GetString("Label6.Text")
        Me.Label6.Top = 0.8125!
        Me.Label6.Width = 7.916667!
        '
        'Label52
        '
        Me.Label52.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label52.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label52.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label52.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label52.Height = 0.723!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 0!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "background-color: Silver; color: Black; font-size: 11pt; font-weight: bold; text" &
    "-align: left"
        Me.Label52.Tag = ""
        Me.Label52.Text = " Section  I.  Family  Identification." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If you are eligible for Em" &
    "ergency Childcare due to COVID-19, check this box:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "If you are a si" &
    "ngle parent/caretaker, check this box:"
        Me.Label52.Top = 1.19!
        Me.Label52.Width = 8.0!
        '
        'Label181
        '
        Me.Label181.Height = 0.7450001!
        Me.Label181.HyperLink = Nothing
        Me.Label181.Left = 0!
        Me.Label181.Name = "Label181"
        Me.Label181.Style = "color: Black; font-size: 11pt; font-weight: bold; text-align: left"
        Me.Label181.Tag = ""
        Me.Label181.Text = "Form COVID-19 2020 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Confidential Application  for  Early Learning and Care Se" &
    "rvices and Certification of Eligibility for Essential Workers"
        Me.Label181.Top = 0.0!
        Me.Label181.Width = 4.512!
        '
        'Label33
        '
        Me.Label33.Height = 0.28125!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = -5.072222!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.Label33.Tag = ""
        Me.Label33.Text = "CERTIFICATION OF ELIGIBILITY"
        Me.Label33.Top = 0.375!
        Me.Label33.Width = 5.113889!
        '
        'Label226
        '
        Me.Label226.Height = 0.1980001!
        Me.Label226.HyperLink = Nothing
        Me.Label226.Left = 2.448!
        Me.Label226.Name = "Label226"
        Me.Label226.Style = "color: Black; font-size: 9pt; font-style: italic; font-weight: bold; text-align:" &
    " left; ddo-char-set: 1"
        Me.Label226.Tag = ""
        Me.Label226.Text = "see instructions section 1"
        Me.Label226.Top = 1.223!
        Me.Label226.Width = 1.921!
        '
        'Line27
        '
        Me.Line27.Height = 0.0!
        Me.Line27.Left = 4.584!
        Me.Line27.LineWeight = 0.0!
        Me.Line27.Name = "Line27"
        Me.Line27.Tag = ""
        Me.Line27.Top = 0.25!
        Me.Line27.Width = 3.415001!
        Me.Line27.X1 = 4.584!
        Me.Line27.X2 = 7.999001!
        Me.Line27.Y1 = 0.25!
        Me.Line27.Y2 = 0.25!
        '
        'Line29
        '
        Me.Line29.Height = 0.0!
        Me.Line29.Left = 4.584!
        Me.Line29.LineWeight = 0.0!
        Me.Line29.Name = "Line29"
        Me.Line29.Tag = ""
        Me.Line29.Top = 0.417!
        Me.Line29.Width = 3.415001!
        Me.Line29.X1 = 4.584!
        Me.Line29.X2 = 7.999001!
        Me.Line29.Y1 = 0.417!
        Me.Line29.Y2 = 0.417!
        '
        'Line36
        '
        Me.Line36.Height = 0.0!
        Me.Line36.Left = 4.584!
        Me.Line36.LineWeight = 0.0!
        Me.Line36.Name = "Line36"
        Me.Line36.Tag = ""
        Me.Line36.Top = 0.6!
        Me.Line36.Width = 3.415001!
        Me.Line36.X1 = 4.584!
        Me.Line36.X2 = 7.999001!
        Me.Line36.Y1 = 0.6!
        Me.Line36.Y2 = 0.6!
        '
        'CheckBox6
        '
        Me.CheckBox6.DataField = "SingleParent"
        Me.CheckBox6.Height = 0.145!
        Me.CheckBox6.Left = 3.833!
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Style = "background-color: White"
        Me.CheckBox6.Text = ""
        Me.CheckBox6.Top = 1.599!
        Me.CheckBox6.Width = 0.1349998!
        '
        'Line2
        '
        Me.Line2.Height = 0.517!
        Me.Line2.Left = 4.584!
        Me.Line2.LineWeight = 0.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 0.083!
        Me.Line2.Width = 0.0!
        Me.Line2.X1 = 4.584!
        Me.Line2.X2 = 4.584!
        Me.Line2.Y1 = 0.083!
        Me.Line2.Y2 = 0.6!
        '
        'Line3
        '
        Me.Line3.Height = 0.517!
        Me.Line3.Left = 7.999!
        Me.Line3.LineWeight = 0.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Tag = ""
        Me.Line3.Top = 0.083!
        Me.Line3.Width = 9.536743E-07!
        Me.Line3.X1 = 7.999001!
        Me.Line3.X2 = 7.999!
        Me.Line3.Y1 = 0.083!
        Me.Line3.Y2 = 0.6!
        '
        'Label47
        '
        Me.Label47.Height = 0.14!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 0!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "color: Black; font-size: 8.25pt; font-weight: bold; text-align: right"
        Me.Label47.Tag = ""
        Me.Label47.Text = "Note:"
        Me.Label47.Top = 0.812!
        Me.Label47.Width = 0.3329997!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 4.584!
        Me.Line1.LineWeight = 0.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 0.083!
        Me.Line1.Width = 3.415001!
        Me.Line1.X1 = 4.584!
        Me.Line1.X2 = 7.999001!
        Me.Line1.Y1 = 0.083!
        Me.Line1.Y2 = 0.083!
        '
        'CheckBox16
        '
        Me.CheckBox16.Height = 0.145!
        Me.CheckBox16.Left = 5.563!
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Style = "background-color: White"
        Me.CheckBox16.Text = ""
        Me.CheckBox16.Top = 1.379!
        Me.CheckBox16.Width = 0.1349998!
        '
        'Line7
        '
        Me.Line7.Height = 0.8679999!
        Me.Line7.Left = 0.3329998!
        Me.Line7.LineWeight = 1.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 1.913!
        Me.Line7.Width = 2.086163E-07!
        Me.Line7.X1 = 0.333!
        Me.Line7.X2 = 0.3329998!
        Me.Line7.Y1 = 2.781!
        Me.Line7.Y2 = 1.913!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.BackColor = System.Drawing.Color.White
        Me.GroupFooter1.CanGrow = False
        Me.GroupFooter1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtPrimaryParentName, Me.Label221, Me.Label210, Me.Label211, Me.Label212, Me.Label213, Me.Label214, Me.Label215, Me.Label218, Me.Label220, Me.Label222, Me.Label223, Me.Label225, Me.Line239, Me.Label274, Me.Line275, Me.Label276, Me.Line278, Me.CheckBox9, Me.CheckBox12})
        Me.GroupFooter1.Height = 8.833333!
        Me.GroupFooter1.KeepTogether = True
        Me.GroupFooter1.Name = "GroupFooter1"
        Me.GroupFooter1.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.Before
        Me.GroupFooter1.Visible = False
        '
        'txtPrimaryParentName
        '
        Me.txtPrimaryParentName.DataField = "PrimaryParent"
        Me.txtPrimaryParentName.Height = 0.1875!
        Me.txtPrimaryParentName.Left = 1.5!
        Me.txtPrimaryParentName.Name = "txtPrimaryParentName"
        Me.txtPrimaryParentName.Style = "background-color: White; color: Black; font-size: 11pt; font-weight: normal; te" &
    "xt-align: left"
        Me.txtPrimaryParentName.Tag = ""
        Me.txtPrimaryParentName.Text = "PrimaryParent"
        Me.txtPrimaryParentName.Top = 7.552083!
        Me.txtPrimaryParentName.Width = 2.416667!
        '
        'Label221
        '
        Me.Label221.Height = 0.3541667!
        Me.Label221.HyperLink = Nothing
        Me.Label221.Left = 1.458333!
        Me.Label221.Name = "Label221"
        Me.Label221.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label221.Tag = ""
        Me.Label221.Text = "_________________________________       Signature of the Head of Household"
        Me.Label221.Top = 7.166667!
        Me.Label221.Width = 3.125667!
        '
        'Label210
        '
        Me.Label210.Height = 0.5!
        Me.Label210.HyperLink = Nothing
        Me.Label210.Left = 1.0!
        Me.Label210.Name = "Label210"
        Me.Label210.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label210.Tag = ""
        Me.Label210.Text = "California Department Of Education CD9600A (Rev. 01/04)"
        Me.Label210.Top = 0.625!
        Me.Label210.Width = 2.5!
        '
        'Label211
        '
        Me.Label211.Height = 0.4583333!
        Me.Label211.HyperLink = Nothing
        Me.Label211.Left = 2.5!
        Me.Label211.Name = "Label211"
        Me.Label211.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: center"
        Me.Label211.Tag = ""
        Me.Label211.Text = "CHILD CARE DATA COLLECTION PRIVACY NOTICE AND CONSENT FORM"
        Me.Label211.Top = 1.25!
        Me.Label211.Width = 3.458333!
        '
        'Label212
        '
        Me.Label212.Height = 0.9166667!
        Me.Label212.HyperLink = Nothing
        Me.Label212.Left = 1.166667!
        Me.Label212.Name = "Label212"
        Me.Label212.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label212.Tag = ""
        Me.Label212.Text = resources.GetString("Label212.Text")
        Me.Label212.Top = 1.958333!
        Me.Label212.Width = 6.166667!
        '
        'Label213
        '
        Me.Label213.Height = 0.5833333!
        Me.Label213.HyperLink = Nothing
        Me.Label213.Left = 1.166667!
        Me.Label213.Name = "Label213"
        Me.Label213.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label213.Tag = ""
        Me.Label213.Text = resources.GetString("Label213.Text")
        Me.Label213.Top = 3.0!
        Me.Label213.Width = 6.208333!
        '
        'Label214
        '
        Me.Label214.Height = 1.583667!
        Me.Label214.HyperLink = Nothing
        Me.Label214.Left = 1.166667!
        Me.Label214.Name = "Label214"
        Me.Label214.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label214.Tag = ""
        Me.Label214.Text = resources.GetString("Label214.Text")
        Me.Label214.Top = 3.708333!
        Me.Label214.Width = 6.208333!
        '
        'Label215
        '
        Me.Label215.Height = 0.5833333!
        Me.Label215.HyperLink = Nothing
        Me.Label215.Left = 1.833333!
        Me.Label215.Name = "Label215"
        Me.Label215.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label215.Tag = ""
        Me.Label215.Text = "I have been informed of the way my Social Security Number will be used. I understa" &
    "nd that if I do not wish to give my number, I can still receive child care assis" &
    "tance."
        Me.Label215.Top = 5.46875!
        Me.Label215.Width = 4.833333!
        '
        'Label218
        '
        Me.Label218.Height = 0.2083333!
        Me.Label218.HyperLink = Nothing
        Me.Label218.Left = 1.989583!
        Me.Label218.Name = "Label218"
        Me.Label218.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label218.Tag = ""
        Me.Label218.Text = "YES, my Social Security Number may be used:"
        Me.Label218.Top = 6.177083!
        Me.Label218.Width = 4.677083!
        '
        'Label220
        '
        Me.Label220.Height = 0.2083333!
        Me.Label220.HyperLink = Nothing
        Me.Label220.Left = 1.993056!
        Me.Label220.Name = "Label220"
        Me.Label220.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label220.Tag = ""
        Me.Label220.Text = "NO, I do not wish to give my Social Security Number for this purpose."
        Me.Label220.Top = 6.552083!
        Me.Label220.Width = 4.677083!
        '
        'Label222
        '
        Me.Label222.Height = 0.3333333!
        Me.Label222.HyperLink = Nothing
        Me.Label222.Left = 1.458333!
        Me.Label222.Name = "Label222"
        Me.Label222.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label222.Tag = ""
        Me.Label222.Text = "__________________________________                   Type or Print Name"
        Me.Label222.Top = 7.583333!
        Me.Label222.Width = 3.125667!
        '
        'Label223
        '
        Me.Label223.Height = 0.3333333!
        Me.Label223.HyperLink = Nothing
        Me.Label223.Left = 4.916667!
        Me.Label223.Name = "Label223"
        Me.Label223.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label223.Tag = ""
        Me.Label223.Text = "______________                      Date"
        Me.Label223.Top = 7.166667!
        Me.Label223.Width = 1.625!
        '
        'Label225
        '
        Me.Label225.Height = 0.5!
        Me.Label225.HyperLink = Nothing
        Me.Label225.Left = 1.166667!
        Me.Label225.Name = "Label225"
        Me.Label225.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label225.Tag = ""
        Me.Label225.Text = resources.GetString("Label225.Text")
        Me.Label225.Top = 8.333333!
        Me.Label225.Width = 6.166667!
        '
        'Line239
        '
        Me.Line239.Height = 0.0!
        Me.Line239.Left = 5.093416!
        Me.Line239.LineWeight = 0.0!
        Me.Line239.Name = "Line239"
        Me.Line239.Tag = ""
        Me.Line239.Top = 6.34!
        Me.Line239.Width = 0.427084!
        Me.Line239.X1 = 5.093416!
        Me.Line239.X2 = 5.5205!
        Me.Line239.Y1 = 6.34!
        Me.Line239.Y2 = 6.34!
        '
        'Label274
        '
        Me.Label274.Height = 0.1666667!
        Me.Label274.HyperLink = Nothing
        Me.Label274.Left = 5.530916!
        Me.Label274.Name = "Label274"
        Me.Label274.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label274.Tag = ""
        Me.Label274.Text = "-"
        Me.Label274.Top = 6.219!
        Me.Label274.Width = 0.1041667!
        '
        'Line275
        '
        Me.Line275.Height = 0.0!
        Me.Line275.Left = 5.635083!
        Me.Line275.LineWeight = 0.0!
        Me.Line275.Name = "Line275"
        Me.Line275.Tag = ""
        Me.Line275.Top = 6.344!
        Me.Line275.Width = 0.333333!
        Me.Line275.X1 = 5.635083!
        Me.Line275.X2 = 5.968416!
        Me.Line275.Y1 = 6.344!
        Me.Line275.Y2 = 6.344!
        '
        'Label276
        '
        Me.Label276.Height = 0.1666667!
        Me.Label276.HyperLink = Nothing
        Me.Label276.Left = 5.968416!
        Me.Label276.Name = "Label276"
        Me.Label276.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label276.Tag = ""
        Me.Label276.Text = "-"
        Me.Label276.Top = 6.219!
        Me.Label276.Width = 0.1041667!
        '
        'Line278
        '
        Me.Line278.Height = 0.0!
        Me.Line278.Left = 6.083!
        Me.Line278.LineWeight = 0.0!
        Me.Line278.Name = "Line278"
        Me.Line278.Tag = ""
        Me.Line278.Top = 6.344!
        Me.Line278.Width = 0.427083!
        Me.Line278.X1 = 6.083!
        Me.Line278.X2 = 6.510083!
        Me.Line278.Y1 = 6.344!
        Me.Line278.Y2 = 6.344!
        '
        'CheckBox9
        '
        Me.CheckBox9.Height = 0.125!
        Me.CheckBox9.Left = 1.8333!
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Style = ""
        Me.CheckBox9.Text = "CheckBox9"
        Me.CheckBox9.Top = 6.5729!
        Me.CheckBox9.Width = 0.125!
        '
        'CheckBox12
        '
        Me.CheckBox12.Height = 0.1667!
        Me.CheckBox12.Left = 1.8333!
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Style = ""
        Me.CheckBox12.Text = "CheckBox9"
        Me.CheckBox12.Top = 6.1979!
        Me.CheckBox12.Width = 0.1806!
        '
        'GroupHeader2
        '
        Me.GroupHeader2.BackColor = System.Drawing.Color.White
        Me.GroupHeader2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label97, Me.Label177, Me.Label16, Me.Label8, Me.Label5, Me.Label60, Me.Label94, Me.Label176, Me.Label58, Me.Label93, Me.Label7, Me.TextBox7, Me.Line11, Me.Line12, Me.Label12, Me.CheckBox17, Me.Label197})
        Me.GroupHeader2.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.GroupHeader2.Height = 1.084!
        Me.GroupHeader2.KeepTogether = True
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'Label97
        '
        Me.Label97.Height = 0.1499999!
        Me.Label97.HyperLink = Nothing
        Me.Label97.Left = 1.25!
        Me.Label97.Name = "Label97"
        Me.Label97.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label97.Tag = ""
        Me.Label97.Text = "       Must be completed for each adult listed in Section I above if the basis of ne" &
    "ed is essential worker (Attach documentation.)"
        Me.Label97.Top = 0.877!
        Me.Label97.Width = 6.747001!
        '
        'Label177
        '
        Me.Label177.Height = 0.15625!
        Me.Label177.HyperLink = Nothing
        Me.Label177.Left = 2.910383E-11!
        Me.Label177.Name = "Label177"
        Me.Label177.Style = "color: Black; font-size: 7.8pt; font-weight: bold; text-align: left"
        Me.Label177.Tag = ""
        Me.Label177.Text = "2."
        Me.Label177.Top = 0.877!
        Me.Label177.Width = 0.2606675!
        '
        'Label16
        '
        Me.Label16.Height = 0.162!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 2.014!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label16.Tag = ""
        Me.Label16.Text = "Parent Initials ______________"
        Me.Label16.Top = 0.715!
        Me.Label16.Width = 2.861!
        '
        'Label8
        '
        Me.Label8.Height = 0.298!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 2.014!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label8.Tag = ""
        Me.Label8.Text = "I certify that the total family income stated is true and correct. "
        Me.Label8.Top = 0.417!
        Me.Label8.Width = 2.861!
        '
        'Label5
        '
        Me.Label5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label5.Height = 0.1900001!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: center"
        Me.Label5.Tag = ""
        Me.Label5.Text = ""
        Me.Label5.Top = 0.877!
        Me.Label5.Width = 8.0!
        '
        'Label60
        '
        Me.Label60.Height = 0.1496667!
        Me.Label60.HyperLink = Nothing
        Me.Label60.Left = 0.204!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "color: Black; font-size: 7.8pt; font-weight: bold; text-align: left"
        Me.Label60.Tag = ""
        Me.Label60.Text = "Employer Information"
        Me.Label60.Top = 0.877!
        Me.Label60.Width = 1.188!
        '
        'Label94
        '
        Me.Label94.Height = 0.1666667!
        Me.Label94.HyperLink = Nothing
        Me.Label94.Left = 0.1666667!
        Me.Label94.Name = "Label94"
        Me.Label94.Style = "color: Black; font-size: 7.8pt; font-weight: bold; text-align: left"
        Me.Label94.Tag = ""
        Me.Label94.Text = "Income and Eligibility Information (Complete all boxes):"
        Me.Label94.Top = 0.25!
        Me.Label94.Width = 3.0!
        '
        'Label176
        '
        Me.Label176.Height = 0.15625!
        Me.Label176.HyperLink = Nothing
        Me.Label176.Left = 0!
        Me.Label176.Name = "Label176"
        Me.Label176.Style = "color: Black; font-size: 7.8pt; font-weight: bold; text-align: left"
        Me.Label176.Tag = ""
        Me.Label176.Text = "1."
        Me.Label176.Top = 0.25!
        Me.Label176.Width = 0.1666667!
        '
        'Label58
        '
        Me.Label58.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label58.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label58.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label58.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label58.Height = 0.46!
        Me.Label58.HyperLink = Nothing
        Me.Label58.Left = 0!
        Me.Label58.Name = "Label58"
        Me.Label58.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: center"
        Me.Label58.Tag = ""
        Me.Label58.Text = ""
        Me.Label58.Top = 0.4170001!
        Me.Label58.Width = 8.0!
        '
        'Label93
        '
        Me.Label93.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label93.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label93.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label93.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label93.Height = 0.25!
        Me.Label93.HyperLink = Nothing
        Me.Label93.Left = 0!
        Me.Label93.Name = "Label93"
        Me.Label93.Style = "background-color: Silver; color: Black; font-size: 11pt; font-weight: bold; text" &
    "-align: left; ddo-char-set: 1"
        Me.Label93.Tag = ""
        Me.Label93.Text = "Section II. Family Income and Eligibility"
        Me.Label93.Top = 0.0!
        Me.Label93.Width = 8.0!
        '
        'Label7
        '
        Me.Label7.Height = 0.398!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label7.Tag = ""
        Me.Label7.Text = "Total  Family " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Income            "
        Me.Label7.Top = 0.417!
        Me.Label7.Width = 0.7820001!
        '
        'TextBox7
        '
        Me.TextBox7.Height = 0.1666667!
        Me.TextBox7.Left = 0.8700001!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.OutputFormat = resources.GetString("TextBox7.OutputFormat")
        Me.TextBox7.Style = "color: Black; font-weight: normal; text-align: left"
        Me.TextBox7.Tag = "Source=IncomeTotal"
        Me.TextBox7.Text = "$"
        Me.TextBox7.Top = 0.509!
        Me.TextBox7.Width = 0.917!
        '
        'Line11
        '
        Me.Line11.Height = 0.4600001!
        Me.Line11.Left = 1.99!
        Me.Line11.LineWeight = 1.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 0.417!
        Me.Line11.Width = 0.003000021!
        Me.Line11.X1 = 1.993!
        Me.Line11.X2 = 1.99!
        Me.Line11.Y1 = 0.417!
        Me.Line11.Y2 = 0.8770001!
        '
        'Line12
        '
        Me.Line12.Height = 0.46!
        Me.Line12.Left = 4.914!
        Me.Line12.LineWeight = 1.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Top = 0.417!
        Me.Line12.Width = 0.002999783!
        Me.Line12.X1 = 4.917!
        Me.Line12.X2 = 4.914!
        Me.Line12.Y1 = 0.417!
        Me.Line12.Y2 = 0.877!
        '
        'Label12
        '
        Me.Label12.Height = 0.348!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 5.003!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label12.Tag = ""
        Me.Label12.Text = "COVID-19 Emergency Childcare Self-Certification (Attach Documentation)"
        Me.Label12.Top = 0.467!
        Me.Label12.Width = 2.861!
        '
        'CheckBox17
        '
        Me.CheckBox17.Height = 0.145!
        Me.CheckBox17.Left = 7.542!
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Style = "background-color: White"
        Me.CheckBox17.Text = ""
        Me.CheckBox17.Top = 0.5700001!
        Me.CheckBox17.Width = 0.1349998!
        '
        'Label197
        '
        Me.Label197.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label197.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label197.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label197.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label197.Height = 0.167!
        Me.Label197.HyperLink = Nothing
        Me.Label197.Left = 0!
        Me.Label197.Name = "Label197"
        Me.Label197.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: center"
        Me.Label197.Tag = ""
        Me.Label197.Text = ""
        Me.Label197.Top = 0.25!
        Me.Label197.Width = 8.0!
        '
        'GroupFooter2
        '
        Me.GroupFooter2.BackColor = System.Drawing.Color.White
        Me.GroupFooter2.CanGrow = False
        Me.GroupFooter2.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label153, Me.Label143, Me.Label279, Me.txtAgencyPhoneExtension, Me.txtTitle, Me.Label152, Me.CheckBox7, Me.Label141, Me.Label142, Me.Label145, Me.Label147, Me.Label148, Me.Label149, Me.Label150, Me.Label151, Me.Label155, Me.Label156, Me.Label157, Me.Label158, Me.Label159, Me.txtFirstEnrolled, Me.txtTermDate, Me.Label280, Me.CheckBox8, Me.Line10, Me.Label59, Me.Label154})
        Me.GroupFooter2.Height = 1.4!
        Me.GroupFooter2.KeepTogether = True
        Me.GroupFooter2.Name = "GroupFooter2"
        '
        'Label153
        '
        Me.Label153.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label153.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label153.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label153.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label153.Height = 0.363!
        Me.Label153.HyperLink = Nothing
        Me.Label153.Left = 3.675!
        Me.Label153.Name = "Label153"
        Me.Label153.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label153.Tag = ""
        Me.Label153.Text = "Title"
        Me.Label153.Top = 0.71!
        Me.Label153.Width = 1.418!
        '
        'Label143
        '
        Me.Label143.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label143.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label143.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label143.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label143.Height = 0.46!
        Me.Label143.HyperLink = Nothing
        Me.Label143.Left = 0!
        Me.Label143.Name = "Label143"
        Me.Label143.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label143.Tag = ""
        Me.Label143.Text = "Eligibility Status:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label143.Top = 0.25!
        Me.Label143.Width = 2.267!
        '
        'Label279
        '
        Me.Label279.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label279.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label279.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label279.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label279.Height = 0.46!
        Me.Label279.HyperLink = Nothing
        Me.Label279.Left = 2.267!
        Me.Label279.Name = "Label279"
        Me.Label279.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label279.Tag = ""
        Me.Label279.Text = "Date Notice of Action Sent"
        Me.Label279.Top = 0.25!
        Me.Label279.Width = 1.408!
        '
        'txtAgencyPhoneExtension
        '
        Me.txtAgencyPhoneExtension.DataField = "AgencyPhoneExtension"
        Me.txtAgencyPhoneExtension.Height = 0.188!
        Me.txtAgencyPhoneExtension.Left = 5.158!
        Me.txtAgencyPhoneExtension.Name = "txtAgencyPhoneExtension"
        Me.txtAgencyPhoneExtension.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; white-spa" &
    "ce: nowrap; ddo-wrap-mode: nowrap"
        Me.txtAgencyPhoneExtension.Tag = ""
        Me.txtAgencyPhoneExtension.Text = Nothing
        Me.txtAgencyPhoneExtension.Top = 0.8850001!
        Me.txtAgencyPhoneExtension.Width = 1.541333!
        '
        'Label154
        '
        Me.Label154.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label154.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label154.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label154.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label154.Height = 0.363!
        Me.Label154.HyperLink = Nothing
        Me.Label154.Left = 5.093!
        Me.Label154.Name = "Label154"
        Me.Label154.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label154.Tag = ""
        Me.Label154.Text = "Telephone Number"
        Me.Label154.Top = 0.71!
        Me.Label154.Width = 1.626334!
        '
        'txtTitle
        '
        Me.txtTitle.Height = 0.188!
        Me.txtTitle.Left = 3.74!
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.txtTitle.Tag = ""
        Me.txtTitle.Text = Nothing
        Me.txtTitle.Top = 0.8430001!
        Me.txtTitle.Visible = False
        Me.txtTitle.Width = 1.208333!
        '
        'Label152
        '
        Me.Label152.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label152.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label152.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label152.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label152.Height = 0.3630001!
        Me.Label152.HyperLink = Nothing
        Me.Label152.Left = 0!
        Me.Label152.Name = "Label152"
        Me.Label152.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label152.Tag = ""
        Me.Label152.Text = "Signature of Authorized Agency Representative "
        Me.Label152.Top = 0.71!
        Me.Label152.Width = 3.675!
        '
        'CheckBox7
        '
        Me.CheckBox7.DataField = "SectionVIIEligibilityAccepted"
        Me.CheckBox7.Height = 0.177!
        Me.CheckBox7.Left = 1.468!
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Style = ""
        Me.CheckBox7.Text = ""
        Me.CheckBox7.Top = 0.24!
        Me.CheckBox7.Width = 0.2403332!
        '
        'Label141
        '
        Me.Label141.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label141.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label141.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label141.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label141.Height = 0.25!
        Me.Label141.HyperLink = Nothing
        Me.Label141.Left = 0!
        Me.Label141.Name = "Label141"
        Me.Label141.Style = "background-color: Silver; color: Black; font-size: 11pt; font-weight: bold; text" &
    "-align: left; ddo-char-set: 1"
        Me.Label141.Tag = ""
        Me.Label141.Text = "Section VII. For Office Use Only   "
        Me.Label141.Top = 0.0!
        Me.Label141.Width = 8.0!
        '
        'Label142
        '
        Me.Label142.Height = 0.1666667!
        Me.Label142.HyperLink = Nothing
        Me.Label142.Left = 2.366!
        Me.Label142.Name = "Label142"
        Me.Label142.Style = "color: Black; font-size: 7.8pt; font-style: italic; font-weight: bold; text-align" &
    ": left; ddo-char-set: 0"
        Me.Label142.Tag = ""
        Me.Label142.Text = "(Certification is not complete until eligibility is reviewed, signed, and dated by" &
    " an agency representative.) "
        Me.Label142.Top = 0.042!
        Me.Label142.Width = 5.551!
        '
        'Label145
        '
        Me.Label145.Height = 0.1780001!
        Me.Label145.HyperLink = Nothing
        Me.Label145.Left = 1.637!
        Me.Label145.Name = "Label145"
        Me.Label145.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label145.Tag = ""
        Me.Label145.Text = "Accepted"
        Me.Label145.Top = 0.25!
        Me.Label145.Width = 1.012!
        '
        'Label147
        '
        Me.Label147.Height = 0.15625!
        Me.Label147.HyperLink = Nothing
        Me.Label147.Left = 1.037!
        Me.Label147.Name = "Label147"
        Me.Label147.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label147.Tag = ""
        Me.Label147.Text = "Denied"
        Me.Label147.Top = 0.261!
        Me.Label147.Width = 0.421!
        '
        'Label148
        '
        Me.Label148.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label148.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label148.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label148.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label148.Height = 0.46!
        Me.Label148.HyperLink = Nothing
        Me.Label148.Left = 3.675!
        Me.Label148.Name = "Label148"
        Me.Label148.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label148.Tag = ""
        Me.Label148.Text = "Date Notice of Action Given"
        Me.Label148.Top = 0.25!
        Me.Label148.Width = 1.418!
        '
        'Label149
        '
        Me.Label149.Height = 0.125!
        Me.Label149.HyperLink = Nothing
        Me.Label149.Left = 3.917!
        Me.Label149.Name = "Label149"
        Me.Label149.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label149.Tag = ""
        Me.Label149.Text = "(Attach copy)"
        Me.Label149.Top = 0.417!
        Me.Label149.Width = 0.6875!
        '
        'Label150
        '
        Me.Label150.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label150.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label150.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label150.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label150.Height = 0.46!
        Me.Label150.HyperLink = Nothing
        Me.Label150.Left = 5.093!
        Me.Label150.Name = "Label150"
        Me.Label150.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label150.Tag = ""
        Me.Label150.Text = "First date of subsidized service"
        Me.Label150.Top = 0.25!
        Me.Label150.Width = 1.615334!
        '
        'Label151
        '
        Me.Label151.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label151.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label151.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label151.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label151.Height = 0.46!
        Me.Label151.HyperLink = Nothing
        Me.Label151.Left = 6.719!
        Me.Label151.Name = "Label151"
        Me.Label151.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label151.Tag = ""
        Me.Label151.Text = "Last date of enrollment"
        Me.Label151.Top = 0.25!
        Me.Label151.Width = 1.281!
        '
        'Label155
        '
        Me.Label155.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label155.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label155.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label155.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label155.Height = 0.302!
        Me.Label155.HyperLink = Nothing
        Me.Label155.Left = 5.093!
        Me.Label155.Name = "Label155"
        Me.Label155.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label155.Tag = ""
        Me.Label155.Text = "Telephone Number"
        Me.Label155.Top = 1.073!
        Me.Label155.Width = 1.626334!
        '
        'Label156
        '
        Me.Label156.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label156.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label156.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label156.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label156.Height = 0.363!
        Me.Label156.HyperLink = Nothing
        Me.Label156.Left = 6.719333!
        Me.Label156.Name = "Label156"
        Me.Label156.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label156.Tag = ""
        Me.Label156.Text = "Date"
        Me.Label156.Top = 0.71!
        Me.Label156.Width = 1.291667!
        '
        'Label157
        '
        Me.Label157.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label157.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label157.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label157.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label157.Height = 0.302!
        Me.Label157.HyperLink = Nothing
        Me.Label157.Left = 6.719333!
        Me.Label157.Name = "Label157"
        Me.Label157.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label157.Tag = ""
        Me.Label157.Text = "Date"
        Me.Label157.Top = 1.073!
        Me.Label157.Width = 1.291667!
        '
        'Label158
        '
        Me.Label158.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label158.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label158.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label158.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label158.Height = 0.302!
        Me.Label158.HyperLink = Nothing
        Me.Label158.Left = 3.675!
        Me.Label158.Name = "Label158"
        Me.Label158.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label158.Tag = ""
        Me.Label158.Text = "Title"
        Me.Label158.Top = 1.073!
        Me.Label158.Width = 1.418!
        '
        'Label159
        '
        Me.Label159.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label159.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label159.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label159.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label159.Height = 0.3019998!
        Me.Label159.HyperLink = Nothing
        Me.Label159.Left = 0!
        Me.Label159.Name = "Label159"
        Me.Label159.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label159.Tag = ""
        Me.Label159.Text = "Signature of Supervisor (Optional) "
        Me.Label159.Top = 1.073!
        Me.Label159.Width = 3.675!
        '
        'txtFirstEnrolled
        '
        Me.txtFirstEnrolled.DataField = "InitialServiceDate"
        Me.txtFirstEnrolled.Height = 0.1666667!
        Me.txtFirstEnrolled.Left = 5.875!
        Me.txtFirstEnrolled.Name = "txtFirstEnrolled"
        Me.txtFirstEnrolled.OutputFormat = resources.GetString("txtFirstEnrolled.OutputFormat")
        Me.txtFirstEnrolled.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtFirstEnrolled.Tag = ""
        Me.txtFirstEnrolled.Text = "InitialServiceDate"
        Me.txtFirstEnrolled.Top = 0.4166667!
        Me.txtFirstEnrolled.Width = 0.791666!
        '
        'txtTermDate
        '
        Me.txtTermDate.DataField = "TermDate"
        Me.txtTermDate.Height = 0.1666667!
        Me.txtTermDate.Left = 6.875!
        Me.txtTermDate.Name = "txtTermDate"
        Me.txtTermDate.OutputFormat = resources.GetString("txtTermDate.OutputFormat")
        Me.txtTermDate.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtTermDate.Tag = ""
        Me.txtTermDate.Text = "TermDate"
        Me.txtTermDate.Top = 0.4166667!
        Me.txtTermDate.Width = 1.0!
        '
        'Label280
        '
        Me.Label280.Height = 0.125!
        Me.Label280.HyperLink = Nothing
        Me.Label280.Left = 2.354!
        Me.Label280.Name = "Label280"
        Me.Label280.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label280.Tag = ""
        Me.Label280.Text = "(Attach copy)"
        Me.Label280.Top = 0.417!
        Me.Label280.Width = 0.6875!
        '
        'CheckBox8
        '
        Me.CheckBox8.DataField = "SectionVIIEligibilityDenied"
        Me.CheckBox8.Height = 0.177!
        Me.CheckBox8.Left = 0.8700001!
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Style = ""
        Me.CheckBox8.Text = ""
        Me.CheckBox8.Top = 0.251!
        Me.CheckBox8.Width = 0.1669999!
        '
        'Line10
        '
        Me.Line10.Height = 0.0!
        Me.Line10.Left = 0.573!
        Me.Line10.LineWeight = 0.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Tag = ""
        Me.Line10.Top = 0.583!
        Me.Line10.Width = 1.609!
        Me.Line10.X1 = 0.573!
        Me.Line10.X2 = 2.182!
        Me.Line10.Y1 = 0.583!
        Me.Line10.Y2 = 0.583!
        '
        'Label59
        '
        Me.Label59.Height = 0.1780001!
        Me.Label59.HyperLink = Nothing
        Me.Label59.Left = 0!
        Me.Label59.Name = "Label59"
        Me.Label59.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label59.Tag = ""
        Me.Label59.Text = "Site Name:"
        Me.Label59.Top = 0.4689999!
        Me.Label59.Width = 1.097!
        '
        'PrimaryParentEmploymentSchoolHeader
        '
        Me.PrimaryParentEmploymentSchoolHeader.BackColor = System.Drawing.Color.White
        Me.PrimaryParentEmploymentSchoolHeader.CanShrink = True
        Me.PrimaryParentEmploymentSchoolHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.subEmploymentSchool1, Me.Label15, Me.Label0, Me.Label3, Me.Label11, Me.Label14})
        Me.PrimaryParentEmploymentSchoolHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.PrimaryParentEmploymentSchoolHeader.Height = 0.5006945!
        Me.PrimaryParentEmploymentSchoolHeader.KeepTogether = True
        Me.PrimaryParentEmploymentSchoolHeader.Name = "PrimaryParentEmploymentSchoolHeader"
        '
        'subEmploymentSchool1
        '
        Me.subEmploymentSchool1.CloseBorder = False
        Me.subEmploymentSchool1.Height = 0.2506945!
        Me.subEmploymentSchool1.Left = 0!
        Me.subEmploymentSchool1.Name = "subEmploymentSchool1"
        Me.subEmploymentSchool1.Report = Nothing
        Me.subEmploymentSchool1.ReportName = "rptCD9600_EmploymentSchool1"
        Me.subEmploymentSchool1.Top = 0.25!
        Me.subEmploymentSchool1.Width = 8.0!
        '
        'Label15
        '
        Me.Label15.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label15.Height = 0.25!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 7.166667!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "background-color: LightGrey; color: Black; font-size: 7.8pt; font-weight: bold; t" &
    "ext-align: center"
        Me.Label15.Tag = ""
        Me.Label15.Text = "Zip"
        Me.Label15.Top = 0.0!
        Me.Label15.Width = 0.8333333!
        '
        'Label0
        '
        Me.Label0.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label0.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label0.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label0.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label0.Height = 0.25!
        Me.Label0.HyperLink = Nothing
        Me.Label0.Left = 0!
        Me.Label0.Name = "Label0"
        Me.Label0.Style = "background-color: LightGrey; color: Black; font-size: 6pt; font-weight: bold; tex" &
    "t-align: center"
        Me.Label0.Tag = ""
        Me.Label0.Text = "Parent/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Caretaker"
        Me.Label0.Top = 0.0!
        Me.Label0.Width = 0.5!
        '
        'Label3
        '
        Me.Label3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label3.Height = 0.25!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.5!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "background-color: LightGrey; color: Black; font-size: 7.8pt; font-weight: bold; t" &
    "ext-align: center"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Employer"
        Me.Label3.Top = 0.0!
        Me.Label3.Width = 3.333333!
        '
        'Label11
        '
        Me.Label11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label11.Height = 0.25!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 3.833333!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "background-color: LightGrey; color: Black; font-size: 7.8pt; font-weight: bold; t" &
    "ext-align: center"
        Me.Label11.Tag = ""
        Me.Label11.Text = "Street Address"
        Me.Label11.Top = 0.0!
        Me.Label11.Width = 2.5!
        '
        'Label14
        '
        Me.Label14.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label14.Height = 0.25!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 6.333333!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "background-color: LightGrey; color: Black; font-size: 7.8pt; font-weight: bold; t" &
    "ext-align: center"
        Me.Label14.Tag = ""
        Me.Label14.Text = "City"
        Me.Label14.Top = 0.0!
        Me.Label14.Width = 0.8333333!
        '
        'GroupFooter3
        '
        Me.GroupFooter3.BackColor = System.Drawing.Color.White
        Me.GroupFooter3.CanGrow = False
        Me.GroupFooter3.Height = 0.0!
        Me.GroupFooter3.KeepTogether = True
        Me.GroupFooter3.Name = "GroupFooter3"
        '
        'SecondaryParentEmploymentSchoolHeader
        '
        Me.SecondaryParentEmploymentSchoolHeader.BackColor = System.Drawing.Color.White
        Me.SecondaryParentEmploymentSchoolHeader.CanShrink = True
        Me.SecondaryParentEmploymentSchoolHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.subEmploymentSchool2, Me.Label166, Me.Label167, Me.Label39, Me.Label42, Me.Label168})
        Me.SecondaryParentEmploymentSchoolHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.SecondaryParentEmploymentSchoolHeader.Height = 0.5076389!
        Me.SecondaryParentEmploymentSchoolHeader.KeepTogether = True
        Me.SecondaryParentEmploymentSchoolHeader.Name = "SecondaryParentEmploymentSchoolHeader"
        '
        'subEmploymentSchool2
        '
        Me.subEmploymentSchool2.CloseBorder = False
        Me.subEmploymentSchool2.Height = 0.2493056!
        Me.subEmploymentSchool2.Left = 0!
        Me.subEmploymentSchool2.Name = "subEmploymentSchool2"
        Me.subEmploymentSchool2.Report = Nothing
        Me.subEmploymentSchool2.ReportName = "rptCD9600_EmploymentSchool2"
        Me.subEmploymentSchool2.Top = 0.25!
        Me.subEmploymentSchool2.Width = 8.0!
        '
        'Label166
        '
        Me.Label166.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label166.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label166.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label166.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label166.Height = 0.25!
        Me.Label166.HyperLink = Nothing
        Me.Label166.Left = 0!
        Me.Label166.Name = "Label166"
        Me.Label166.Style = "background-color: LightGrey; color: Black; font-size: 6pt; font-weight: bold; tex" &
    "t-align: center; ddo-char-set: 0"
        Me.Label166.Tag = ""
        Me.Label166.Text = "Parent/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Caretaker"
        Me.Label166.Top = 0.0!
        Me.Label166.Width = 0.5!
        '
        'Label167
        '
        Me.Label167.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label167.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label167.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label167.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label167.Height = 0.25!
        Me.Label167.HyperLink = Nothing
        Me.Label167.Left = 0.5!
        Me.Label167.Name = "Label167"
        Me.Label167.Style = "background-color: LightGrey; color: Black; font-size: 7.8pt; font-weight: bold; t" &
    "ext-align: center"
        Me.Label167.Tag = ""
        Me.Label167.Text = "Employer"
        Me.Label167.Top = 0.0!
        Me.Label167.Width = 3.333333!
        '
        'Label39
        '
        Me.Label39.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label39.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label39.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label39.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label39.Height = 0.25!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 3.833333!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "background-color: LightGrey; color: Black; font-size: 7.8pt; font-weight: bold; t" &
    "ext-align: center"
        Me.Label39.Tag = ""
        Me.Label39.Text = "Street Address"
        Me.Label39.Top = 0.0!
        Me.Label39.Width = 2.5!
        '
        'Label42
        '
        Me.Label42.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label42.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label42.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label42.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label42.Height = 0.25!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 6.333333!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "background-color: LightGrey; color: Black; font-size: 7.8pt; font-weight: bold; t" &
    "ext-align: center"
        Me.Label42.Tag = ""
        Me.Label42.Text = "City"
        Me.Label42.Top = 0.0!
        Me.Label42.Width = 0.8333333!
        '
        'Label168
        '
        Me.Label168.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label168.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label168.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label168.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label168.Height = 0.25!
        Me.Label168.HyperLink = Nothing
        Me.Label168.Left = 7.166667!
        Me.Label168.Name = "Label168"
        Me.Label168.Style = "background-color: LightGrey; color: Black; font-size: 7.8pt; font-weight: bold; t" &
    "ext-align: center"
        Me.Label168.Tag = ""
        Me.Label168.Text = "Zip"
        Me.Label168.Top = 0.0!
        Me.Label168.Width = 0.8333333!
        '
        'GroupFooter4
        '
        Me.GroupFooter4.BackColor = System.Drawing.Color.White
        Me.GroupFooter4.CanGrow = False
        Me.GroupFooter4.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label2, Me.Label9, Me.Label263, Me.Label267, Me.Label266, Me.Label265, Me.Label264, Me.CheckBox3, Me.CheckBox2, Me.CheckBox1, Me.lblSigClauseEnglish2, Me.lblSigClauseEnglish1, Me.Label123, Me.Label126, Me.CheckBox4, Me.CheckBox5, Me.Label4, Me.Label13, Me.Label17, Me.CheckBox10, Me.CheckBox11, Me.CheckBox13, Me.CheckBox14, Me.CheckBox15, Me.Label20, Me.Line4, Me.Line5, Me.Label1, Me.Label45, Me.Label127})
        Me.GroupFooter4.Height = 2.836333!
        Me.GroupFooter4.KeepTogether = True
        Me.GroupFooter4.Name = "GroupFooter4"
        '
        'Label2
        '
        Me.Label2.Height = 0.15625!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 4.253222!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Other: Please describe"
        Me.Label2.Top = 2.168083!
        Me.Label2.Width = 1.552083!
        '
        'Label9
        '
        Me.Label9.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label9.Height = 0.495!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 4.011!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label9.Tag = ""
        Me.Label9.Text = "Relationship to child:                          " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      "
        Me.Label9.Top = 1.833!
        Me.Label9.Width = 4.0!
        '
        'Label263
        '
        Me.Label263.Height = 0.15625!
        Me.Label263.HyperLink = Nothing
        Me.Label263.Left = 4.218833!
        Me.Label263.Name = "Label263"
        Me.Label263.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label263.Tag = ""
        Me.Label263.Text = "Parent"
        Me.Label263.Top = 2.485!
        Me.Label263.Width = 0.5104167!
        '
        'Label267
        '
        Me.Label267.Height = 0.15625!
        Me.Label267.HyperLink = Nothing
        Me.Label267.Left = 4.228223!
        Me.Label267.Name = "Label267"
        Me.Label267.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label267.Tag = ""
        Me.Label267.Text = "Other: Please describe"
        Me.Label267.Top = 2.667083!
        Me.Label267.Width = 1.552083!
        '
        'Label266
        '
        Me.Label266.Height = 0.15625!
        Me.Label266.HyperLink = Nothing
        Me.Label266.Left = 6.950056!
        Me.Label266.Name = "Label266"
        Me.Label266.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label266.Tag = ""
        Me.Label266.Text = "Foster Parent"
        Me.Label266.Top = 2.487083!
        Me.Label266.Width = 0.9895835!
        '
        'Label265
        '
        Me.Label265.Height = 0.15625!
        Me.Label265.HyperLink = Nothing
        Me.Label265.Left = 6.062583!
        Me.Label265.Name = "Label265"
        Me.Label265.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label265.Tag = ""
        Me.Label265.Text = "Guardian"
        Me.Label265.Top = 2.485!
        Me.Label265.Width = 0.6458333!
        '
        'Label264
        '
        Me.Label264.Height = 0.15625!
        Me.Label264.HyperLink = Nothing
        Me.Label264.Left = 4.948!
        Me.Label264.Name = "Label264"
        Me.Label264.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label264.Tag = ""
        Me.Label264.Text = "Grandparent"
        Me.Label264.Top = 2.485!
        Me.Label264.Width = 0.9375!
        '
        'CheckBox3
        '
        Me.CheckBox3.DataField = "SecondaryRelationshipGuardian"
        Me.CheckBox3.Height = 0.145!
        Me.CheckBox3.Left = 5.886001!
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Style = ""
        Me.CheckBox3.Text = ""
        Me.CheckBox3.Top = 2.498!
        Me.CheckBox3.Width = 0.1349997!
        '
        'CheckBox2
        '
        Me.CheckBox2.DataField = "SecondaryRelationshipGrandparent"
        Me.CheckBox2.Height = 0.145!
        Me.CheckBox2.Left = 4.768001!
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Style = ""
        Me.CheckBox2.Text = ""
        Me.CheckBox2.Top = 2.498!
        Me.CheckBox2.Width = 0.1349997!
        '
        'CheckBox1
        '
        Me.CheckBox1.DataField = "SecondaryRelationshipParent"
        Me.CheckBox1.Height = 0.145!
        Me.CheckBox1.Left = 4.043001!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = ""
        Me.CheckBox1.Text = ""
        Me.CheckBox1.Top = 2.498!
        Me.CheckBox1.Width = 0.1349997!
        '
        'lblSigClauseEnglish2
        '
        Me.lblSigClauseEnglish2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblSigClauseEnglish2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblSigClauseEnglish2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblSigClauseEnglish2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblSigClauseEnglish2.Height = 1.419667!
        Me.lblSigClauseEnglish2.HyperLink = Nothing
        Me.lblSigClauseEnglish2.Left = 4.0!
        Me.lblSigClauseEnglish2.Name = "lblSigClauseEnglish2"
        Me.lblSigClauseEnglish2.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.lblSigClauseEnglish2.Tag = ""
        Me.lblSigClauseEnglish2.Text = resources.GetString("lblSigClauseEnglish2.Text")
        Me.lblSigClauseEnglish2.Top = 0.2083333!
        Me.lblSigClauseEnglish2.Width = 4.0!
        '
        'lblSigClauseEnglish1
        '
        Me.lblSigClauseEnglish1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblSigClauseEnglish1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblSigClauseEnglish1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblSigClauseEnglish1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblSigClauseEnglish1.Height = 1.42!
        Me.lblSigClauseEnglish1.HyperLink = Nothing
        Me.lblSigClauseEnglish1.Left = 0!
        Me.lblSigClauseEnglish1.Name = "lblSigClauseEnglish1"
        Me.lblSigClauseEnglish1.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.lblSigClauseEnglish1.Tag = ""
        Me.lblSigClauseEnglish1.Text = resources.GetString("lblSigClauseEnglish1.Text")
        Me.lblSigClauseEnglish1.Top = 0.208!
        Me.lblSigClauseEnglish1.Width = 4.0!
        '
        'Label123
        '
        Me.Label123.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label123.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label123.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label123.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label123.Height = 0.2083333!
        Me.Label123.HyperLink = Nothing
        Me.Label123.Left = 0!
        Me.Label123.Name = "Label123"
        Me.Label123.Style = "background-color: Silver; color: Black; font-size: 11pt; font-weight: bold; text" &
    "-align: left; ddo-char-set: 1"
        Me.Label123.Tag = ""
        Me.Label123.Text = "Section V. Certification and Signature of Parent/Caretaker."
        Me.Label123.Top = 0.0!
        Me.Label123.Width = 8.0!
        '
        'Label126
        '
        Me.Label126.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label126.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label126.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label126.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label126.Height = 0.4949998!
        Me.Label126.HyperLink = Nothing
        Me.Label126.Left = 0!
        Me.Label126.Name = "Label126"
        Me.Label126.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label126.Tag = ""
        Me.Label126.Text = "Signature                                                                                                  DATE"
        Me.Label126.Top = 2.328!
        Me.Label126.Width = 4.0!
        '
        'CheckBox4
        '
        Me.CheckBox4.DataField = "SecondaryRelationshipFosterParent"
        Me.CheckBox4.Height = 0.145!
        Me.CheckBox4.Left = 6.759001!
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Style = ""
        Me.CheckBox4.Text = ""
        Me.CheckBox4.Top = 2.487!
        Me.CheckBox4.Width = 0.1349997!
        '
        'CheckBox5
        '
        Me.CheckBox5.DataField = "SecondaryRelationshipOther"
        Me.CheckBox5.Height = 0.145!
        Me.CheckBox5.Left = 4.048001!
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Style = ""
        Me.CheckBox5.Text = ""
        Me.CheckBox5.Top = 2.667!
        Me.CheckBox5.Width = 0.1349997!
        '
        'Label4
        '
        Me.Label4.Height = 0.15625!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 6.95!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Foster Parent"
        Me.Label4.Top = 1.968!
        Me.Label4.Width = 0.9895833!
        '
        'Label13
        '
        Me.Label13.Height = 0.15625!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 6.062583!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label13.Tag = ""
        Me.Label13.Text = "Guardian"
        Me.Label13.Top = 1.968!
        Me.Label13.Width = 0.6458333!
        '
        'Label17
        '
        Me.Label17.Height = 0.15625!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 4.948!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label17.Tag = ""
        Me.Label17.Text = "Grandparent"
        Me.Label17.Top = 1.968!
        Me.Label17.Width = 0.9375!
        '
        'CheckBox10
        '
        Me.CheckBox10.DataField = "RelationshipGuardian"
        Me.CheckBox10.Height = 0.145!
        Me.CheckBox10.Left = 5.886!
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Style = ""
        Me.CheckBox10.Text = ""
        Me.CheckBox10.Top = 1.981!
        Me.CheckBox10.Width = 0.1349997!
        '
        'CheckBox11
        '
        Me.CheckBox11.DataField = "RelationshipGrandparent"
        Me.CheckBox11.Height = 0.145!
        Me.CheckBox11.Left = 4.768!
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Style = ""
        Me.CheckBox11.Text = ""
        Me.CheckBox11.Top = 1.981!
        Me.CheckBox11.Width = 0.1349997!
        '
        'CheckBox13
        '
        Me.CheckBox13.DataField = "RelationshipParent"
        Me.CheckBox13.Height = 0.145!
        Me.CheckBox13.Left = 4.077!
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Style = ""
        Me.CheckBox13.Text = ""
        Me.CheckBox13.Top = 1.994!
        Me.CheckBox13.Width = 0.1349997!
        '
        'CheckBox14
        '
        Me.CheckBox14.DataField = "RelationshipFosterParent"
        Me.CheckBox14.Height = 0.145!
        Me.CheckBox14.Left = 6.758945!
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Style = ""
        Me.CheckBox14.Text = ""
        Me.CheckBox14.Top = 1.967917!
        Me.CheckBox14.Width = 0.1349997!
        '
        'CheckBox15
        '
        Me.CheckBox15.DataField = "RelationshipOther"
        Me.CheckBox15.Height = 0.145!
        Me.CheckBox15.Left = 4.073!
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Style = ""
        Me.CheckBox15.Text = ""
        Me.CheckBox15.Top = 2.168!
        Me.CheckBox15.Width = 0.1349997!
        '
        'Label20
        '
        Me.Label20.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label20.Height = 0.495!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 0!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        Me.Label20.Tag = ""
        Me.Label20.Text = "Signature                                                                                                   DATE"
        Me.Label20.Top = 1.833!
        Me.Label20.Width = 4.0!
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 5.776001!
        Me.Line4.LineWeight = 0.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Tag = ""
        Me.Line4.Top = 2.767667!
        Me.Line4.Width = 0.697001!
        Me.Line4.X1 = 5.776001!
        Me.Line4.X2 = 6.473002!
        Me.Line4.Y1 = 2.767667!
        Me.Line4.Y2 = 2.767667!
        '
        'Line5
        '
        Me.Line5.Height = 0.0!
        Me.Line5.Left = 5.812!
        Me.Line5.LineWeight = 0.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Tag = ""
        Me.Line5.Top = 2.270667!
        Me.Line5.Width = 0.697!
        Me.Line5.X1 = 5.812!
        Me.Line5.X2 = 6.509!
        Me.Line5.Y1 = 2.270667!
        Me.Line5.Y2 = 2.270667!
        '
        'Label1
        '
        Me.Label1.Height = 0.15625!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 4.252833!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "Parent"
        Me.Label1.Top = 1.981!
        Me.Label1.Width = 0.5104167!
        '
        'Label45
        '
        Me.Label45.Height = 0.2083333!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 0!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "background-color: Black; color: White; font-size: 8.25pt; font-style: italic; fon" &
    "t-weight: normal; text-align: left; ddo-char-set: 0"
        Me.Label45.Tag = ""
        Me.Label45.Text = "I DECLARE UNER PENALTY OF PERJURY THAT THE ABOVE INFORMAITON IS TRUE AND CORRECT T" &
    "O THE BEST OF MY KNOWLEDGE."
        Me.Label45.Top = 1.628!
        Me.Label45.Width = 8.0!
        '
        'Label127
        '
        Me.Label127.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label127.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label127.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label127.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label127.Height = 0.4949998!
        Me.Label127.HyperLink = Nothing
        Me.Label127.Left = 4.011!
        Me.Label127.Name = "Label127"
        Me.Label127.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label127.Tag = ""
        Me.Label127.Text = "Relationship to child:                          " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      "
        Me.Label127.Top = 2.328!
        Me.Label127.Width = 4.0!
        '
        'GroupHeader5
        '
        Me.GroupHeader5.BackColor = System.Drawing.Color.White
        Me.GroupHeader5.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label104, Me.txtFamilySize, Me.Label114, Me.Line6})
        Me.GroupHeader5.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.GroupHeader5.Height = 0.592667!
        Me.GroupHeader5.KeepTogether = True
        Me.GroupHeader5.Name = "GroupHeader5"
        '
        'Label104
        '
        Me.Label104.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label104.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label104.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label104.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label104.Height = 0.468!
        Me.Label104.HyperLink = Nothing
        Me.Label104.Left = 0!
        Me.Label104.Name = "Label104"
        Me.Label104.Style = "background-color: Silver; color: Black; font-size: 11pt; font-weight: bold; text" &
    "-align: left; ddo-char-set: 1"
        Me.Label104.Tag = ""
        Me.Label104.Text = "SECTION III. Family Size"
        Me.Label104.Top = 0.09999999!
        Me.Label104.Width = 8.0!
        '
        'txtFamilySize
        '
        Me.txtFamilySize.DataField = "FamilySize"
        Me.txtFamilySize.Height = 0.1666667!
        Me.txtFamilySize.Left = 4.584!
        Me.txtFamilySize.Name = "txtFamilySize"
        Me.txtFamilySize.Style = "color: Black; font-size: 10.2pt; font-weight: normal; text-align: left; text-dec" &
    "oration: underline"
        Me.txtFamilySize.Tag = "Source=Size"
        Me.txtFamilySize.Text = "FamilySize"
        Me.txtFamilySize.Top = 0.351!
        Me.txtFamilySize.Width = 0.6559995!
        '
        'Label114
        '
        Me.Label114.Height = 0.1666667!
        Me.Label114.HyperLink = Nothing
        Me.Label114.Left = 0!
        Me.Label114.Name = "Label114"
        Me.Label114.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label114.Tag = ""
        Me.Label114.Text = "Family size (See ""Funding Terms and Conditions"" for instructions on calculating " &
    "family size.):"
        Me.Label114.Top = 0.351!
        Me.Label114.Width = 4.783!
        '
        'Line6
        '
        Me.Line6.Height = 0.0!
        Me.Line6.Left = 0!
        Me.Line6.LineWeight = 2.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 0.308!
        Me.Line6.Width = 7.997!
        Me.Line6.X1 = 0!
        Me.Line6.X2 = 7.997!
        Me.Line6.Y1 = 0.308!
        Me.Line6.Y2 = 0.308!
        '
        'GroupFooter5
        '
        Me.GroupFooter5.BackColor = System.Drawing.Color.White
        Me.GroupFooter5.CanShrink = True
        Me.GroupFooter5.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label120, Me.Label121, Me.subChild, Me.Label31})
        Me.GroupFooter5.Height = 1.637501!
        Me.GroupFooter5.KeepTogether = True
        Me.GroupFooter5.Name = "GroupFooter5"
        Me.GroupFooter5.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.Before
        '
        'Label120
        '
        Me.Label120.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label120.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label120.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label120.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label120.Height = 0.2395833!
        Me.Label120.HyperLink = Nothing
        Me.Label120.Left = 0!
        Me.Label120.Name = "Label120"
        Me.Label120.Style = "background-color: Silver; color: Black; font-size: 11pt; font-weight: bold; text" &
    "-align: left; ddo-char-set: 1"
        Me.Label120.Tag = ""
        Me.Label120.Text = "SECTION IV. Data on Children. "
        Me.Label120.Top = 0.483!
        Me.Label120.Width = 8.0!
        '
        'Label121
        '
        Me.Label121.Height = 0.2083333!
        Me.Label121.HyperLink = Nothing
        Me.Label121.Left = 2.448!
        Me.Label121.Name = "Label121"
        Me.Label121.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label121.Tag = ""
        Me.Label121.Text = "List ALL children residing in the home and counted in the family size." & Global.Microsoft.VisualBasic.ChrW(9)
        Me.Label121.Top = 0.5140001!
        Me.Label121.Width = 4.958333!
        '
        'subChild
        '
        Me.subChild.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.subChild.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.subChild.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.subChild.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.subChild.CloseBorder = False
        Me.subChild.Height = 0.896!
        Me.subChild.Left = 0!
        Me.subChild.Name = "subChild"
        Me.subChild.Report = Nothing
        Me.subChild.ReportName = "rptCD9600_Child"
        Me.subChild.Top = 0.733!
        Me.subChild.Width = 8.0!
        '
        'Label31
        '
        Me.Label31.Height = 0.483!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 0!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left"
        Me.Label31.Tag = ""
        Me.Label31.Text = "Form COVID-19 2020 Confidential Application for Child Development " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Se" &
    "rvices and Certification of Eligibility for Essential Workers"
        Me.Label31.Top = 0.0!
        Me.Label31.Width = 6.219!
        '
        'EssentialWorkerReport
        '
        Me.MasterReport = False
        Dim StyleRule1 As DDCssLib.StyleSheetRule = New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weig" &
            "ht: normal; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal")
        Dim StyleRule2 As DDCssLib.StyleSheetRule = New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal")
        Dim StyleRule3 As DDCssLib.StyleSheetRule = New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-s" &
            "tyle: italic", "Heading2", "Normal")
        Dim StyleRule4 As DDCssLib.StyleSheetRule = New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal")
        oleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Documents and Settings\reportdev\D" &
            "esktop\CARE2003_512.mdb"
        oleDBDataSource1.SQL = "Select * from [qrptCD9600]"
        Me.DataSource = oleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.2736111!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.014!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.PrimaryParentEmploymentSchoolHeader)
        Me.Sections.Add(Me.SecondaryParentEmploymentSchoolHeader)
        Me.Sections.Add(Me.GroupHeader5)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter5)
        Me.Sections.Add(Me.GroupFooter4)
        Me.Sections.Add(Me.GroupFooter3)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter1)
        Me.StyleSheet.Add(StyleRule1)
        Me.StyleSheet.Add(StyleRule2)
        Me.StyleSheet.Add(StyleRule3)
        Me.StyleSheet.Add(StyleRule4)
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSecondaryHomePhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrimaryParent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSecondaryOtherPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrimaryOtherPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrimaryHomePhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZipCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCaseNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInitialServiceDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSecondaryParent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFIPSCountyCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtState, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label181, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label226, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrimaryParentName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label221, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label210, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label211, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label212, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label213, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label214, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label215, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label218, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label220, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label222, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label223, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label225, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label274, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label276, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label97, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label177, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label176, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label197, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label153, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label143, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label279, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyPhoneExtension, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label154, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label152, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label141, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label142, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label145, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label147, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label148, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label149, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label150, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label151, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label155, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label156, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label157, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label158, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label159, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFirstEnrolled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTermDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label280, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label166, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label167, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label168, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label263, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label267, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label266, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label265, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label264, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSigClauseEnglish2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSigClauseEnglish1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label123, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label126, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label127, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label104, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilySize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label114, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label120, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label121, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
