Partial Public Class FoodProgramApplicationReport_Spanish
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FoodProgramApplicationReport_Spanish))
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box507 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box499 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtChildFirstNameTop = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildLastNameTop = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box518 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box517 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box508 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box516 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box515 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtDetailTypeDetail = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtWorkIncome = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCounter = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOtherIncome = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtSSIncome = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildSupportIncome = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtAllFosterChild = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.chkFosterChild = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.PrimaryLastNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.PrimaryLastNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.FamilyIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label465 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label464 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box463 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label466 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text384 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label385 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line386 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label387 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label388 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label402 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line403 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtCenterName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtPhoneNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line389 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line390 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtFamilyIDHeader = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.FamilyIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Shape6 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label161 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label190 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label160 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label408 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox7 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox6 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox5 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox4 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox3 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label159 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label406 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label407 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label411 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box472 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box473 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label459 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPrimarySSN = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label177 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box474 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line475 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label162 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label179 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label484 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox8 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.gfPageThree = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box445 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label415 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label486 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box491 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label492 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label493 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label221 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box494 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label222 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label223 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtTotalHouseHoldIncome = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilySize = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box495 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label416 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box496 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label417 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box497 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label234 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label236 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line498 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.CheckBox9 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox10 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox11 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox12 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox13 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox14 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox15 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Shape7 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label220 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.DetailTypeHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Box56 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label76 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box71 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box70 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box262 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box391 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label81 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box69 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box54 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label55 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label78 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label79 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label80 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label77 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line275 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label392 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label393 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label419 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box468 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtCaseNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label37 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box469 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label38 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box470 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label47 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFDPIRID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCalWORKsID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Shape2 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape5 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtDetailTypeHeader = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.DetailTypeFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtDetailTypeFooter = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildFirstNameTop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildLastNameTop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDetailTypeDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWorkIncome, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCounter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOtherIncome, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSSIncome, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildSupportIncome, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAllFosterChild, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkFosterChild, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label465, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label464, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label466, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text384, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label385, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label387, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label388, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label402, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCenterName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPhoneNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyIDHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label161, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label190, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label160, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label408, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label159, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label406, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label407, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label411, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label459, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrimarySSN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label177, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label162, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label179, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label484, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label415, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label486, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label492, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label493, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label221, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label222, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label223, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalHouseHoldIncome, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilySize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label416, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label417, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label234, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label236, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label220, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label392, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label393, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label419, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCaseNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFDPIRID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalWORKsID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDetailTypeHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDetailTypeFooter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0!
        Me.PageHeader.Name = "PageHeaderSpanish"
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtChildName, Me.Box507, Me.Box499, Me.txtChildFirstNameTop, Me.txtChildLastNameTop, Me.Box518, Me.Box517, Me.Box508, Me.Box516, Me.Box515, Me.txtDetailTypeDetail, Me.txtWorkIncome, Me.txtCounter, Me.txtOtherIncome, Me.txtSSIncome, Me.txtChildSupportIncome, Me.txtAllFosterChild, Me.chkFosterChild})
        Me.Detail.Height = 0.3333333!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "DetailSpanish"
        '
        'txtChildName
        '
        Me.txtChildName.DataField = "="" "" + [MemberName]"
        Me.txtChildName.Height = 0.272!
        Me.txtChildName.Left = 0.15!
        Me.txtChildName.Name = "txtChildNameSpanish"
        Me.txtChildName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap"
        Me.txtChildName.Tag = "DetailType=2"
        Me.txtChildName.Text = "="" "" & [MemberName]"
        Me.txtChildName.Top = 0.02000001!
        Me.txtChildName.Width = 2.417!
        '
        'Box507
        '
        Me.Box507.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box507.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box507.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box507.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box507.Height = 0.3333333!
        Me.Box507.Left = 0!
        Me.Box507.LineWeight = 0!
        Me.Box507.Name = "Box507Spanish"
        Me.Box507.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box507.Tag = "DetailType=2"
        Me.Box507.Top = 0!
        Me.Box507.Width = 2.291667!
        '
        'Box499
        '
        Me.Box499.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box499.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box499.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box499.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box499.Height = 0.333!
        Me.Box499.Left = 0!
        Me.Box499.LineWeight = 0!
        Me.Box499.Name = "Box499Spanish"
        Me.Box499.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box499.Tag = "DetailType=1"
        Me.Box499.Top = 0!
        Me.Box499.Width = 3.75!
        '
        'txtChildFirstNameTop
        '
        Me.txtChildFirstNameTop.DataField = "MemberFirstName"
        Me.txtChildFirstNameTop.Height = 0.1875!
        Me.txtChildFirstNameTop.Left = 1.489!
        Me.txtChildFirstNameTop.Name = "txtChildFirstNameTopSpanish"
        Me.txtChildFirstNameTop.Style = "color: Black; font-weight: normal; text-align: left; white-space: nowrap; ddo-w" &
    "rap-mode: nowrap"
        Me.txtChildFirstNameTop.Tag = "DetailType=1"
        Me.txtChildFirstNameTop.Text = "MemberFirstName"
        Me.txtChildFirstNameTop.Top = 0.051!
        Me.txtChildFirstNameTop.Width = 1.458!
        '
        'txtChildLastNameTop
        '
        Me.txtChildLastNameTop.DataField = "MemberLastName"
        Me.txtChildLastNameTop.Height = 0.1875!
        Me.txtChildLastNameTop.Left = 0.02!
        Me.txtChildLastNameTop.Name = "txtChildLastNameTopSpanish"
        Me.txtChildLastNameTop.Style = "color: Black; font-weight: normal; text-align: left; white-space: nowrap; ddo-w" &
    "rap-mode: nowrap"
        Me.txtChildLastNameTop.Tag = "DetailType=1"
        Me.txtChildLastNameTop.Text = "MemberLastName"
        Me.txtChildLastNameTop.Top = 0.051!
        Me.txtChildLastNameTop.Width = 1.443!
        '
        'Box518
        '
        Me.Box518.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box518.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box518.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box518.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box518.Height = 0.3333333!
        Me.Box518.Left = 6.197917!
        Me.Box518.LineWeight = 0!
        Me.Box518.Name = "Box518Spanish"
        Me.Box518.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box518.Tag = "DetailType=2"
        Me.Box518.Top = 0!
        Me.Box518.Width = 1.302083!
        '
        'Box517
        '
        Me.Box517.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box517.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box517.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box517.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box517.Height = 0.3333333!
        Me.Box517.Left = 4.895833!
        Me.Box517.LineWeight = 0!
        Me.Box517.Name = "Box517Spanish"
        Me.Box517.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box517.Tag = "DetailType=2"
        Me.Box517.Top = 0!
        Me.Box517.Width = 1.302083!
        '
        'Box508
        '
        Me.Box508.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box508.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box508.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box508.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box508.Height = 0.3326389!
        Me.Box508.Left = 3.75!
        Me.Box508.LineWeight = 0!
        Me.Box508.Name = "Box508Spanish"
        Me.Box508.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box508.Tag = "DetailType=1"
        Me.Box508.Top = 0!
        Me.Box508.Width = 3.75!
        '
        'Box516
        '
        Me.Box516.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box516.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box516.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box516.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box516.Height = 0.3333333!
        Me.Box516.Left = 3.594!
        Me.Box516.LineWeight = 0!
        Me.Box516.Name = "Box516Spanish"
        Me.Box516.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box516.Tag = "DetailType=2"
        Me.Box516.Top = 0!
        Me.Box516.Width = 1.302083!
        '
        'Box515
        '
        Me.Box515.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box515.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box515.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box515.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box515.Height = 0.3333333!
        Me.Box515.Left = 2.29!
        Me.Box515.LineWeight = 0!
        Me.Box515.Name = "Box515Spanish"
        Me.Box515.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box515.Tag = "DetailType=2"
        Me.Box515.Top = 0!
        Me.Box515.Width = 1.302083!
        '
        'txtDetailTypeDetail
        '
        Me.txtDetailTypeDetail.DataField = "DetailType"
        Me.txtDetailTypeDetail.Height = 0.15625!
        Me.txtDetailTypeDetail.Left = 0.016!
        Me.txtDetailTypeDetail.Name = "txtDetailTypeDetail_S"
        Me.txtDetailTypeDetail.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtDetailTypeDetail.Tag = ""
        Me.txtDetailTypeDetail.Text = "DetailType"
        Me.txtDetailTypeDetail.Top = 0.051!
        Me.txtDetailTypeDetail.Visible = False
        Me.txtDetailTypeDetail.Width = 0.08333334!
        '
        'txtWorkIncome
        '
        Me.txtWorkIncome.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWorkIncome.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWorkIncome.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWorkIncome.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWorkIncome.Height = 0.333!
        Me.txtWorkIncome.Left = 2.292!
        Me.txtWorkIncome.Name = "txtWorkIncomeSpanish"
        Me.txtWorkIncome.OutputFormat = resources.GetString("txtWorkIncome.OutputFormat")
        Me.txtWorkIncome.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: right; white-space: nowrap; ddo-char-set: 1"
        Me.txtWorkIncome.Tag = "DetailType=2"
        Me.txtWorkIncome.Text = "WorkerIncome"
        Me.txtWorkIncome.Top = 0!
        Me.txtWorkIncome.Width = 1.310417!
        '
        'txtCounter
        '
        Me.txtCounter.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCounter.DataField = "MemberName"
        Me.txtCounter.Height = 0.146!
        Me.txtCounter.Left = 0!
        Me.txtCounter.Name = "txtCounterSpanish"
        Me.txtCounter.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtCounter.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.txtCounter.SummaryGroup = "DetailTypeHeaderSpanish"
        Me.txtCounter.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtCounter.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtCounter.Tag = "DetailType=2"
        Me.txtCounter.Text = "=1"
        Me.txtCounter.Top = 0.051!
        Me.txtCounter.Width = 0.198!
        '
        'txtOtherIncome
        '
        Me.txtOtherIncome.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtOtherIncome.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtOtherIncome.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtOtherIncome.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtOtherIncome.Height = 0.3333333!
        Me.txtOtherIncome.Left = 6.197917!
        Me.txtOtherIncome.Name = "txtOtherIncomeSpanish"
        Me.txtOtherIncome.OutputFormat = resources.GetString("txtOtherIncome.OutputFormat")
        Me.txtOtherIncome.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center"
        Me.txtOtherIncome.Tag = "DetailType=2"
        Me.txtOtherIncome.Text = "OtherIncome"
        Me.txtOtherIncome.Top = 0!
        Me.txtOtherIncome.Width = 1.3!
        '
        'txtSSIncome
        '
        Me.txtSSIncome.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSSIncome.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSSIncome.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSSIncome.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSSIncome.Height = 0.3333333!
        Me.txtSSIncome.Left = 4.895833!
        Me.txtSSIncome.Name = "txtSSIncomeSpanish"
        Me.txtSSIncome.OutputFormat = resources.GetString("txtSSIncome.OutputFormat")
        Me.txtSSIncome.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: right"
        Me.txtSSIncome.Tag = "DetailType=2"
        Me.txtSSIncome.Text = "SSIncome"
        Me.txtSSIncome.Top = 0!
        Me.txtSSIncome.Width = 1.3!
        '
        'txtChildSupportIncome
        '
        Me.txtChildSupportIncome.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildSupportIncome.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildSupportIncome.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildSupportIncome.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildSupportIncome.Height = 0.3333333!
        Me.txtChildSupportIncome.Left = 3.59375!
        Me.txtChildSupportIncome.Name = "txtChildSupportIncomeSpanish"
        Me.txtChildSupportIncome.OutputFormat = resources.GetString("txtChildSupportIncome.OutputFormat")
        Me.txtChildSupportIncome.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: right"
        Me.txtChildSupportIncome.Tag = "DetailType=2"
        Me.txtChildSupportIncome.Text = "ChildSupportIncome"
        Me.txtChildSupportIncome.Top = 0!
        Me.txtChildSupportIncome.Width = 1.3!
        '
        'txtAllFosterChild
        '
        Me.txtAllFosterChild.DataField = "AllFosterChild"
        Me.txtAllFosterChild.Height = 0.125!
        Me.txtAllFosterChild.Left = 6.25!
        Me.txtAllFosterChild.Name = "txtAllFosterChild_S"
        Me.txtAllFosterChild.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text" &
    "-align: left; white-space: nowrap"
        Me.txtAllFosterChild.Tag = ""
        Me.txtAllFosterChild.Text = "=Abs([AllFosterChild])"
        Me.txtAllFosterChild.Top = 0.1666667!
        Me.txtAllFosterChild.Visible = False
        Me.txtAllFosterChild.Width = 0.625!
        '
        'chkFosterChild
        '
        Me.chkFosterChild.DataField = "FosterChild"
        Me.chkFosterChild.Height = 0.1458333!
        Me.chkFosterChild.Left = 3.937!
        Me.chkFosterChild.Name = "chkFosterChildSpanish"
        Me.chkFosterChild.Style = ""
        Me.chkFosterChild.Tag = "DetailType=1"
        Me.chkFosterChild.Text = ""
        Me.chkFosterChild.Top = 0.146!
        Me.chkFosterChild.Width = 0.1875!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0!
        Me.PageFooter.Name = "PageFooterSpanish"
        '
        'PrimaryLastNameHeader
        '
        Me.PrimaryLastNameHeader.DataField = "PrimaryLastName"
        Me.PrimaryLastNameHeader.Height = 0!
        Me.PrimaryLastNameHeader.Name = "PrimaryLastNameHeaderSpanish"
        '
        'PrimaryLastNameFooter
        '
        Me.PrimaryLastNameFooter.Height = 0!
        Me.PrimaryLastNameFooter.KeepTogether = True
        Me.PrimaryLastNameFooter.Name = "PrimaryLastNameFooterSpanish"
        '
        'FamilyIDHeader
        '
        Me.FamilyIDHeader.CanGrow = False
        Me.FamilyIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Text384, Me.Label465, Me.Label464, Me.Box463, Me.Label466, Me.txtAddress, Me.Label385, Me.Line386, Me.Label387, Me.Label388, Me.Label402, Me.Line403, Me.Label13, Me.Label2, Me.Line9, Me.txtCenterName, Me.txtPhoneNumber, Me.Line389, Me.Line390, Me.txtFamilyIDHeader, Me.Label9, Me.Label10})
        Me.FamilyIDHeader.DataField = "FamilyID"
        Me.FamilyIDHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.FamilyIDHeader.Height = 2.611417!
        Me.FamilyIDHeader.Name = "FamilyIDHeaderSpanish"
        '
        'Label1
        '
        Me.Label1.Height = 0.188!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0!
        Me.Label1.Name = "Label1Spanish"
        Me.Label1.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label1.Tag = ""
        Me.Label1.Text = "AÑO DEL PROGRAMA "
        Me.Label1.Top = 0.7086667!
        Me.Label1.Width = 7.468!
        '
        'Label465
        '
        Me.Label465.Height = 0.2916667!
        Me.Label465.HyperLink = Nothing
        Me.Label465.Left = 3.775!
        Me.Label465.Name = "Label465Spanish"
        Me.Label465.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label465.Tag = "DetailType=1"
        Me.Label465.Text = "Marque la casilla si el niño está bajo cuidado adoptivo temporal (""foster child"")" &
    " (es responsabilidad legar de una agencia de bienestar o tribunal)."
        Me.Label465.Top = 1.874667!
        Me.Label465.Width = 3.666667!
        '
        'Label464
        '
        Me.Label464.Height = 0.271666!
        Me.Label464.HyperLink = Nothing
        Me.Label464.Left = 0!
        Me.Label464.Name = "Label464Spanish"
        Me.Label464.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label464.Tag = "DetailType=1"
        Me.Label464.Text = "(Anote los nombres de todos los niños que reciben cuidado infantil)"
        Me.Label464.Top = 1.968334!
        Me.Label464.Width = 3.0!
        '
        'Box463
        '
        Me.Box463.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.Box463.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box463.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box463.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box463.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box463.Height = 0.35!
        Me.Box463.Left = 0!
        Me.Box463.LineWeight = 0!
        Me.Box463.Name = "Box463Spanish"
        Me.Box463.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box463.Tag = ""
        Me.Box463.Top = 2.25!
        Me.Box463.Width = 7.5!
        '
        'Label466
        '
        Me.Label466.Height = 0.27!
        Me.Label466.HyperLink = Nothing
        Me.Label466.Left = 3.817!
        Me.Label466.Name = "Label466Spanish"
        Me.Label466.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label466.Tag = "DetailType=1"
        Me.Label466.Text = "Si el menor está bajo cuidado adoptivo temporal, vaya a la sección 4 y firme el f" &
    "ormulario."
        Me.Label466.Top = 2.282!
        Me.Label466.Width = 3.625332!
        '
        'txtAddress
        '
        Me.txtAddress.DataField = ""
        Me.txtAddress.DistinctField = ""
        Me.txtAddress.Height = 0.1666667!
        Me.txtAddress.Left = 2.417!
        Me.txtAddress.Name = "txtAddressSpanish"
        Me.txtAddress.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtAddress.SummaryGroup = ""
        Me.txtAddress.Tag = ""
        Me.txtAddress.Text = Nothing
        Me.txtAddress.Top = 1.510667!
        Me.txtAddress.Width = 4.999001!
        '
        'Text384
        '
        Me.Text384.DataField = "ReportYear"
        Me.Text384.Height = 0.1666667!
        Me.Text384.Left = 4.55!
        Me.Text384.Name = "Text384Spanish"
        Me.Text384.Style = "background-color: White; color: Black; font-size: 9.75pt; font-weight: bold; tex" &
    "t-align: left"
        Me.Text384.Tag = ""
        Me.Text384.Text = "ReportYear"
        Me.Text384.Top = 0.719!
        Me.Text384.Width = 1.567!
        '
        'Label385
        '
        Me.Label385.Height = 0.1876667!
        Me.Label385.HyperLink = Nothing
        Me.Label385.Left = 0!
        Me.Label385.Name = "Label385Spanish"
        Me.Label385.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label385.Tag = ""
        Me.Label385.Text = "FORMULARIO DE ASISTENCIA PARA COMIDAS PARA "
        Me.Label385.Top = 0.521!
        Me.Label385.Width = 7.525001!
        '
        'Line386
        '
        Me.Line386.Height = 0!
        Me.Line386.Left = 4.5!
        Me.Line386.LineWeight = 0!
        Me.Line386.Name = "Line386Spanish"
        Me.Line386.Tag = ""
        Me.Line386.Top = 0.876!
        Me.Line386.Width = 1.74!
        Me.Line386.X1 = 4.5!
        Me.Line386.X2 = 6.24!
        Me.Line386.Y1 = 0.876!
        Me.Line386.Y2 = 0.876!
        '
        'Label387
        '
        Me.Label387.Height = 0.1666667!
        Me.Label387.HyperLink = Nothing
        Me.Label387.Left = 0!
        Me.Label387.Name = "Label387Spanish"
        Me.Label387.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label387.Tag = ""
        Me.Label387.Text = "Nombre del centro de cuidado infantil: "
        Me.Label387.Top = 1.021!
        Me.Label387.Width = 2.0!
        '
        'Label388
        '
        Me.Label388.Height = 0.1666667!
        Me.Label388.HyperLink = Nothing
        Me.Label388.Left = 0!
        Me.Label388.Name = "Label388Spanish"
        Me.Label388.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label388.Tag = ""
        Me.Label388.Text = "Lea las instrucciones. Si necesita ayuda para completar este formulario, llame a:" &
    " "
        Me.Label388.Top = 1.271!
        Me.Label388.Width = 4.0!
        '
        'Label402
        '
        Me.Label402.Height = 0.1666667!
        Me.Label402.HyperLink = Nothing
        Me.Label402.Left = 0!
        Me.Label402.Name = "Label402Spanish"
        Me.Label402.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label402.Tag = ""
        Me.Label402.Text = "Llene, firme y devuelva el formulario a:"
        Me.Label402.Top = 1.510583!
        Me.Label402.Width = 2.5!
        '
        'Line403
        '
        Me.Line403.Height = 0.0004169941!
        Me.Line403.Left = 2.35!
        Me.Line403.LineWeight = 0!
        Me.Line403.Name = "Line403Spanish"
        Me.Line403.Tag = ""
        Me.Line403.Top = 1.67725!
        Me.Line403.Width = 5.15!
        Me.Line403.X1 = 2.35!
        Me.Line403.X2 = 7.5!
        Me.Line403.Y1 = 1.677667!
        Me.Line403.Y2 = 1.67725!
        '
        'Label13
        '
        Me.Label13.Height = 0.1666667!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0!
        Me.Label13.Name = "Label13Spanish"
        Me.Label13.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label13.Tag = "DetailType=1"
        Me.Label13.Text = "1.   INFORMACIÓN DE SUS HIJOS        "
        Me.Label13.Top = 1.801667!
        Me.Label13.Width = 2.875!
        '
        'Label2
        '
        Me.Label2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label2.Height = 0.1560006!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0!
        Me.Label2.Name = "Label2Spanish"
        Me.Label2.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left; white-space: no" &
    "wrap"
        Me.Label2.Tag = "DetailType=1"
        Me.Label2.Text = "Apellido                                    Nombre                     Inicia" &
    "l del 2.º nombre"
        Me.Label2.Top = 2.444!
        Me.Label2.Width = 3.775!
        '
        'Line9
        '
        Me.Line9.Height = 0.3600001!
        Me.Line9.Left = 3.775!
        Me.Line9.LineWeight = 1.5!
        Me.Line9.Name = "Line9Spanish"
        Me.Line9.Top = 2.241!
        Me.Line9.Width = 0!
        Me.Line9.X1 = 3.775!
        Me.Line9.X2 = 3.775!
        Me.Line9.Y1 = 2.601!
        Me.Line9.Y2 = 2.241!
        '
        'txtCenterName
        '
        Me.txtCenterName.DistinctField = ""
        Me.txtCenterName.Height = 0.1666667!
        Me.txtCenterName.Left = 1.917!
        Me.txtCenterName.Name = "txtCenterNameSpanish"
        Me.txtCenterName.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtCenterName.SummaryGroup = ""
        Me.txtCenterName.Tag = ""
        Me.txtCenterName.Text = Nothing
        Me.txtCenterName.Top = 1.020667!
        Me.txtCenterName.Width = 5.525!
        '
        'txtPhoneNumber
        '
        Me.txtPhoneNumber.DistinctField = ""
        Me.txtPhoneNumber.Height = 0.1666667!
        Me.txtPhoneNumber.Left = 4.075!
        Me.txtPhoneNumber.Name = "txtPhoneNumberSpanish"
        Me.txtPhoneNumber.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtPhoneNumber.SummaryGroup = ""
        Me.txtPhoneNumber.Tag = ""
        Me.txtPhoneNumber.Text = Nothing
        Me.txtPhoneNumber.Top = 1.270667!
        Me.txtPhoneNumber.Width = 3.342!
        '
        'Line389
        '
        Me.Line389.Height = 0.0003329515!
        Me.Line389.Left = 2.011!
        Me.Line389.LineWeight = 0!
        Me.Line389.Name = "Line389Spanish"
        Me.Line389.Tag = ""
        Me.Line389.Top = 1.187667!
        Me.Line389.Width = 5.489!
        Me.Line389.X1 = 2.011!
        Me.Line389.X2 = 7.5!
        Me.Line389.Y1 = 1.188!
        Me.Line389.Y2 = 1.187667!
        '
        'Line390
        '
        Me.Line390.Height = 0!
        Me.Line390.Left = 4.05!
        Me.Line390.LineWeight = 0!
        Me.Line390.Name = "Line390Spanish"
        Me.Line390.Tag = ""
        Me.Line390.Top = 1.437667!
        Me.Line390.Width = 3.45!
        Me.Line390.X1 = 4.05!
        Me.Line390.X2 = 7.5!
        Me.Line390.Y1 = 1.437667!
        Me.Line390.Y2 = 1.437667!
        '
        'txtFamilyIDHeader
        '
        Me.txtFamilyIDHeader.DataField = "DetailType"
        Me.txtFamilyIDHeader.Height = 0.15625!
        Me.txtFamilyIDHeader.Left = 5.65!
        Me.txtFamilyIDHeader.Name = "txtFamilyIDHeaderSpanish"
        Me.txtFamilyIDHeader.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtFamilyIDHeader.Tag = ""
        Me.txtFamilyIDHeader.Text = "DetailType"
        Me.txtFamilyIDHeader.Top = 0.521!
        Me.txtFamilyIDHeader.Visible = False
        Me.txtFamilyIDHeader.Width = 1.5!
        '
        'Label9
        '
        Me.Label9.Height = 0.1666667!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0!
        Me.Label9.Name = "Label9Spanish"
        Me.Label9.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label9.Tag = ""
        Me.Label9.Text = "Meal Benefit Form NSD 3101, ZENROVEX Child and Adult Care Food Program (February 2017)"
        Me.Label9.Top = 0!
        Me.Label9.Width = 4.958!
        '
        'Label10
        '
        Me.Label10.Height = 0.1666667!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0!
        Me.Label10.Name = "Label10Spanish"
        Me.Label10.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label10.Tag = ""
        Me.Label10.Text = "T16-685 Spanish"
        Me.Label10.Top = 0.1666666!
        Me.Label10.Width = 2.416667!
        '
        'FamilyIDFooter
        '
        Me.FamilyIDFooter.CanGrow = False
        Me.FamilyIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape6, Me.Label161, Me.Label190, Me.Label160, Me.Label408, Me.CheckBox7, Me.CheckBox6, Me.CheckBox5, Me.CheckBox4, Me.CheckBox3, Me.CheckBox1, Me.Label159, Me.Label406, Me.Label407, Me.Label411, Me.Box472, Me.Box473, Me.Label459, Me.txtPrimarySSN, Me.Label177, Me.Box474, Me.Line475, Me.Label162, Me.Label179, Me.Label484, Me.CheckBox2, Me.CheckBox8, Me.Line1, Me.Line3, Me.Line4, Me.Line5, Me.Line6, Me.Line7, Me.Line8, Me.Label15, Me.Label16, Me.Label21, Me.Label11, Me.Label12})
        Me.FamilyIDFooter.Height = 8.308584!
        Me.FamilyIDFooter.KeepTogether = True
        Me.FamilyIDFooter.Name = "FamilyIDFooterSpanish"
        Me.FamilyIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.Before
        '
        'Shape6
        '
        Me.Shape6.Height = 1.32!
        Me.Shape6.Left = 0.01!
        Me.Shape6.Name = "Shape6Spanish"
        Me.Shape6.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape6.Top = 6.943!
        Me.Shape6.Width = 7.496!
        '
        'Label161
        '
        Me.Label161.Height = 0.7599167!
        Me.Label161.HyperLink = Nothing
        Me.Label161.Left = 0.02!
        Me.Label161.Name = "Label161Spanish"
        Me.Label161.Style = "color: Black; font-size: 8.25pt; font-style: normal; font-weight: normal; text-a" &
    "lign: left"
        Me.Label161.Tag = "DetailType=2"
        Me.Label161.Text = resources.GetString("Label161.Text")
        Me.Label161.Top = 1.025!
        Me.Label161.Width = 7.416667!
        '
        'Label190
        '
        Me.Label190.Height = 0.1666667!
        Me.Label190.HyperLink = Nothing
        Me.Label190.Left = 0.01!
        Me.Label190.Name = "Label190Spanish"
        Me.Label190.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label190.Tag = ""
        Me.Label190.Text = "5. IDENTIDADES RACIAL/ÉTNICA: "
        Me.Label190.Top = 6.396!
        Me.Label190.Width = 1.967792!
        '
        'Label160
        '
        Me.Label160.Height = 0.1666667!
        Me.Label160.HyperLink = Nothing
        Me.Label160.Left = 0!
        Me.Label160.Name = "Label160Spanish"
        Me.Label160.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: bold; text-align: " &
    "left"
        Me.Label160.Tag = "DetailType=2"
        Me.Label160.Text = "(SANCIONES POR DECLARACIONES FALSAS: "
        Me.Label160.Top = 1.035!
        Me.Label160.Width = 2.567!
        '
        'Label408
        '
        Me.Label408.Height = 0.1666667!
        Me.Label408.HyperLink = Nothing
        Me.Label408.Left = 0.01720804!
        Me.Label408.Name = "Label408Spanish"
        Me.Label408.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label408.Tag = ""
        Me.Label408.Text = "Si elije hacerlo, marque una o más de las siguientes identidades"
        Me.Label408.Top = 6.994665!
        Me.Label408.Width = 3.228792!
        '
        'CheckBox7
        '
        Me.CheckBox7.Height = 0.1979167!
        Me.CheckBox7.Left = 0.157!
        Me.CheckBox7.Name = "CheckBox7Spanish"
        Me.CheckBox7.Style = "font-size: 8pt; ddo-char-set: 1"
        Me.CheckBox7.Text = "Nativo de Hawái u otras islas del Pacífico "
        Me.CheckBox7.Top = 7.551666!
        Me.CheckBox7.Width = 2.291!
        '
        'CheckBox6
        '
        Me.CheckBox6.Height = 0.2679999!
        Me.CheckBox6.Left = 0.157!
        Me.CheckBox6.Name = "CheckBox6Spanish"
        Me.CheckBox6.Style = "font-size: 8pt; ddo-char-set: 1"
        Me.CheckBox6.Text = "Indígena estadounidense o nativo de Alaska "
        Me.CheckBox6.Top = 7.224665!
        Me.CheckBox6.Width = 2.291!
        '
        'CheckBox5
        '
        Me.CheckBox5.Height = 0.1979167!
        Me.CheckBox5.Left = 0.147!
        Me.CheckBox5.Name = "CheckBox5Spanish"
        Me.CheckBox5.Style = "font-size: 8pt; ddo-char-set: 1"
        Me.CheckBox5.Text = "Hispano o latino"
        Me.CheckBox5.Top = 8.032667!
        Me.CheckBox5.Width = 1.406!
        '
        'CheckBox4
        '
        Me.CheckBox4.Height = 0.1979167!
        Me.CheckBox4.Left = 4.292!
        Me.CheckBox4.Name = "CheckBox4Spanish"
        Me.CheckBox4.Style = "font-size: 8pt; ddo-char-set: 1"
        Me.CheckBox4.Text = "Blanco"
        Me.CheckBox4.Top = 7.551666!
        Me.CheckBox4.Width = 1.406!
        '
        'CheckBox3
        '
        Me.CheckBox3.Height = 0.1979167!
        Me.CheckBox3.Left = 2.657!
        Me.CheckBox3.Name = "CheckBox3Spanish"
        Me.CheckBox3.Style = "font-size: 8pt; ddo-char-set: 1"
        Me.CheckBox3.Text = "Asiático"
        Me.CheckBox3.Top = 7.224665!
        Me.CheckBox3.Width = 1.406!
        '
        'CheckBox1
        '
        Me.CheckBox1.Height = 0.1979167!
        Me.CheckBox1.Left = 1.781993!
        Me.CheckBox1.Name = "CheckBox1Spanish"
        Me.CheckBox1.Style = "font-size: 8pt; ddo-char-set: 1"
        Me.CheckBox1.Text = "No hispano o latino"
        Me.CheckBox1.Top = 8.032667!
        Me.CheckBox1.Width = 1.406!
        '
        'Label159
        '
        Me.Label159.Height = 0.1666667!
        Me.Label159.HyperLink = Nothing
        Me.Label159.Left = 0!
        Me.Label159.Name = "Label159Spanish"
        Me.Label159.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label159.Tag = "DetailType=2"
        Me.Label159.Text = "4. CUATRO ÚLTIMOS DÍGITOS DEL NÚMERO DEL SEGURO SOCIAL (SSN) Y FIRMA"
        Me.Label159.Top = 0.708!
        Me.Label159.Width = 6.191208!
        '
        'Label406
        '
        Me.Label406.Height = 1.355!
        Me.Label406.HyperLink = Nothing
        Me.Label406.Left = 0.035!
        Me.Label406.Name = "Label406Spanish"
        Me.Label406.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label406.Tag = "DetailType=2"
        Me.Label406.Text = resources.GetString("Label406.Text")
        Me.Label406.Top = 3.123!
        Me.Label406.Width = 7.417!
        '
        'Label407
        '
        Me.Label407.Height = 0.1666667!
        Me.Label407.HyperLink = Nothing
        Me.Label407.Left = 0.025!
        Me.Label407.Name = "Label407Spanish"
        Me.Label407.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label407.Tag = "DetailType=2"
        Me.Label407.Text = "DECLARACION DE LA LEY DE PRIVACIDAD"
        Me.Label407.Top = 2.786!
        Me.Label407.Width = 2.485208!
        '
        'Label411
        '
        Me.Label411.Height = 0.1666667!
        Me.Label411.HyperLink = Nothing
        Me.Label411.Left = 0.1403332!
        Me.Label411.Name = "Label411Spanish"
        Me.Label411.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label411.Tag = ""
        Me.Label411.Text = "Marque una de las siguientes identidades"
        Me.Label411.Top = 7.835665!
        Me.Label411.Width = 2.276875!
        '
        'Box472
        '
        Me.Box472.BackColor = System.Drawing.Color.White
        Me.Box472.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box472.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box472.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box472.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box472.Height = 0.2083333!
        Me.Box472.Left = 0.025!
        Me.Box472.LineWeight = 0!
        Me.Box472.Name = "Box472Spanish"
        Me.Box472.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box472.Tag = ""
        Me.Box472.Top = 1.902!
        Me.Box472.Width = 7.5!
        '
        'Box473
        '
        Me.Box473.BackColor = System.Drawing.Color.White
        Me.Box473.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box473.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box473.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box473.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box473.Height = 0.2083333!
        Me.Box473.Left = 0.025!
        Me.Box473.LineWeight = 0!
        Me.Box473.Name = "Box473Spanish"
        Me.Box473.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box473.Tag = ""
        Me.Box473.Top = 2.110333!
        Me.Box473.Width = 7.5!
        '
        'Label459
        '
        Me.Label459.Height = 0.15625!
        Me.Label459.HyperLink = Nothing
        Me.Label459.Left = 0.3375!
        Me.Label459.Name = "Label459Spanish"
        Me.Label459.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label459.Tag = "DetailType=2"
        Me.Label459.Text = "Últimos cuatro dígitos del SSN: "
        Me.Label459.Top = 2.131166!
        Me.Label459.Width = 1.640708!
        '
        'txtPrimarySSN
        '
        Me.txtPrimarySSN.DataField = "PrimarySSN"
        Me.txtPrimarySSN.Height = 0.1666667!
        Me.txtPrimarySSN.Left = 1.978208!
        Me.txtPrimarySSN.Name = "txtPrimarySSNSpanish"
        Me.txtPrimarySSN.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtPrimarySSN.Tag = "DetailType=2"
        Me.txtPrimarySSN.Text = "=IIf(Len(FormatField([PrimarySSN],""SSN""))>4,Right(FormatField([PrimarySSN],""SSN" &
    """),4),'')"
        Me.txtPrimarySSN.Top = 2.152333!
        Me.txtPrimarySSN.Width = 1.786459!
        '
        'Label177
        '
        Me.Label177.Height = 0.1666667!
        Me.Label177.HyperLink = Nothing
        Me.Label177.Left = 0.3375!
        Me.Label177.Name = "Label177Spanish"
        Me.Label177.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label177.Tag = "DetailType=2"
        Me.Label177.Text = "Nombre en letra de molde: "
        Me.Label177.Top = 1.922833!
        Me.Label177.Width = 1.504708!
        '
        'Box474
        '
        Me.Box474.BackColor = System.Drawing.Color.White
        Me.Box474.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box474.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box474.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box474.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box474.Height = 0.2083333!
        Me.Box474.Left = 0.025!
        Me.Box474.LineWeight = 0!
        Me.Box474.Name = "Box474Spanish"
        Me.Box474.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box474.Tag = ""
        Me.Box474.Top = 2.318666!
        Me.Box474.Width = 7.5!
        '
        'Line475
        '
        Me.Line475.Height = 0.208334!
        Me.Line475.Left = 4.598!
        Me.Line475.LineWeight = 0!
        Me.Line475.Name = "Line475Spanish"
        Me.Line475.Tag = ""
        Me.Line475.Top = 2.329333!
        Me.Line475.Width = 0!
        Me.Line475.X1 = 4.598!
        Me.Line475.X2 = 4.598!
        Me.Line475.Y1 = 2.329333!
        Me.Line475.Y2 = 2.537667!
        '
        'Label162
        '
        Me.Label162.Height = 0.1666667!
        Me.Label162.HyperLink = Nothing
        Me.Label162.Left = 0.337!
        Me.Label162.Name = "Label162Spanish"
        Me.Label162.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label162.Tag = "DetailType=2"
        Me.Label162.Text = "Firma del adulto: "
        Me.Label162.Top = 2.329333!
        Me.Label162.Width = 1.0!
        '
        'Label179
        '
        Me.Label179.Height = 0.1666667!
        Me.Label179.HyperLink = Nothing
        Me.Label179.Left = 4.65!
        Me.Label179.Name = "Label179Spanish"
        Me.Label179.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label179.Tag = "DetailType=2"
        Me.Label179.Text = "Fecha:"
        Me.Label179.Top = 2.329333!
        Me.Label179.Width = 0.4542082!
        '
        'Label484
        '
        Me.Label484.Height = 0.1666667!
        Me.Label484.HyperLink = Nothing
        Me.Label484.Left = 2.262208!
        Me.Label484.Name = "Label484Spanish"
        Me.Label484.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label484.Tag = ""
        Me.Label484.Text = "étnicas:"
        Me.Label484.Top = 7.835665!
        Me.Label484.Width = 0.6707922!
        '
        'CheckBox2
        '
        Me.CheckBox2.Height = 0.1979167!
        Me.CheckBox2.Left = 4.292!
        Me.CheckBox2.Name = "CheckBox2Spanish"
        Me.CheckBox2.Style = "font-size: 8pt; ddo-char-set: 1"
        Me.CheckBox2.Text = "Negro o afroestadounidense"
        Me.CheckBox2.Top = 7.224665!
        Me.CheckBox2.Width = 1.948!
        '
        'CheckBox8
        '
        Me.CheckBox8.Height = 0.1979167!
        Me.CheckBox8.Left = 4.598!
        Me.CheckBox8.Name = "CheckBox8Spanish"
        Me.CheckBox8.Style = "font-size: 8pt; ddo-char-set: 1"
        Me.CheckBox8.Text = "Marque aquí si no tiene SSN "
        Me.CheckBox8.Top = 2.131333!
        Me.CheckBox8.Width = 2.802!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0.01!
        Me.Line1.LineWeight = 2!
        Me.Line1.Name = "Line1Spanish"
        Me.Line1.Tag = ""
        Me.Line1.Top = 7.799665!
        Me.Line1.Width = 7.496!
        Me.Line1.X1 = 0.01!
        Me.Line1.X2 = 7.506!
        Me.Line1.Y1 = 7.799665!
        Me.Line1.Y2 = 7.799665!
        '
        'Line3
        '
        Me.Line3.Height = 0!
        Me.Line3.Left = 0.01!
        Me.Line3.LineWeight = 2!
        Me.Line3.Name = "Line3Spanish"
        Me.Line3.Tag = ""
        Me.Line3.Top = 7.492666!
        Me.Line3.Width = 7.496!
        Me.Line3.X1 = 0.01!
        Me.Line3.X2 = 7.506!
        Me.Line3.Y1 = 7.492666!
        Me.Line3.Y2 = 7.492666!
        '
        'Line4
        '
        Me.Line4.Height = 0!
        Me.Line4.Left = 0.01!
        Me.Line4.LineWeight = 2!
        Me.Line4.Name = "Line4Spanish"
        Me.Line4.Tag = ""
        Me.Line4.Top = 8.002001!
        Me.Line4.Width = 7.496333!
        Me.Line4.X1 = 0.01!
        Me.Line4.X2 = 7.506333!
        Me.Line4.Y1 = 8.002001!
        Me.Line4.Y2 = 8.002001!
        '
        'Line5
        '
        Me.Line5.Height = 0!
        Me.Line5.Left = 0.01!
        Me.Line5.LineWeight = 2!
        Me.Line5.Name = "Line5Spanish"
        Me.Line5.Tag = ""
        Me.Line5.Top = 7.162667!
        Me.Line5.Width = 7.496!
        Me.Line5.X1 = 0.01!
        Me.Line5.X2 = 7.506!
        Me.Line5.Y1 = 7.162667!
        Me.Line5.Y2 = 7.162667!
        '
        'Line6
        '
        Me.Line6.Height = 0.6377492!
        Me.Line6.Left = 4.115!
        Me.Line6.LineWeight = 1!
        Me.Line6.Name = "Line6Spanish"
        Me.Line6.Top = 7.161916!
        Me.Line6.Width = 0.005166054!
        Me.Line6.X1 = 4.115!
        Me.Line6.X2 = 4.120166!
        Me.Line6.Y1 = 7.799665!
        Me.Line6.Y2 = 7.161916!
        '
        'Line7
        '
        Me.Line7.Height = 0.2610073!
        Me.Line7.Left = 1.615!
        Me.Line7.LineWeight = 1!
        Me.Line7.Name = "Line7Spanish"
        Me.Line7.Top = 8.001665!
        Me.Line7.Width = 0!
        Me.Line7.X1 = 1.615!
        Me.Line7.X2 = 1.615!
        Me.Line7.Y1 = 8.262672!
        Me.Line7.Y2 = 8.001665!
        '
        'Line8
        '
        Me.Line8.Height = 0.3509994!
        Me.Line8.Left = 2.537!
        Me.Line8.LineWeight = 1!
        Me.Line8.Name = "Line8Spanish"
        Me.Line8.Top = 7.161667!
        Me.Line8.Width = 0.00999999!
        Me.Line8.X1 = 2.547!
        Me.Line8.X2 = 2.537!
        Me.Line8.Y1 = 7.512666!
        Me.Line8.Y2 = 7.161667!
        '
        'Label15
        '
        Me.Label15.Height = 1.261!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.034!
        Me.Label15.Name = "Label15Spanish"
        Me.Label15.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label15.Tag = "DetailType=2"
        Me.Label15.Text = resources.GetString("Label15.Text")
        Me.Label15.Top = 4.549!
        Me.Label15.Width = 7.417!
        '
        'Label16
        '
        Me.Label16.Height = 0.1666667!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 0!
        Me.Label16.Name = "Label16Spanish"
        Me.Label16.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label16.Tag = ""
        Me.Label16.Text = "Usted no está obligado a contestar estas preguntas."
        Me.Label16.Top = 6.673!
        Me.Label16.Width = 4.958001!
        '
        'Label21
        '
        Me.Label21.Height = 0.165!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 3.209!
        Me.Label21.Name = "Label21Spanish"
        Me.Label21.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label21.Tag = ""
        Me.Label21.Text = "raciales:"
        Me.Label21.Top = 6.996!
        Me.Label21.Width = 0.6707922!
        '
        'Label11
        '
        Me.Label11.Height = 0.1666667!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0.001000047!
        Me.Label11.Name = "Label11Spanish"
        Me.Label11.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label11.Tag = ""
        Me.Label11.Text = "Meal Benefit Form NSD 3101, ZENROVEX Child and Adult Care Food Program (February 2017)"
        Me.Label11.Top = 0!
        Me.Label11.Width = 4.958001!
        '
        'Label12
        '
        Me.Label12.Height = 0.1666667!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0.001000047!
        Me.Label12.Name = "Label12Spanish"
        Me.Label12.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label12.Tag = ""
        Me.Label12.Text = "T16-685 Spanish"
        Me.Label12.Top = 0.1666665!
        Me.Label12.Width = 2.416667!
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Height = 0.0!
        Me.GroupHeader1.Name = "GroupHeader1Spanish"
        Me.GroupHeader1.Visible = False
        '
        'gfPageThree
        '
        Me.gfPageThree.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label8, Me.Box445, Me.Label415, Me.Label486, Me.Box491, Me.Label492, Me.Label493, Me.Label221, Me.Box494, Me.Label222, Me.Label223, Me.txtTotalHouseHoldIncome, Me.txtFamilySize, Me.Box495, Me.Label416, Me.Box496, Me.Label417, Me.Box497, Me.Label234, Me.Label236, Me.Line498, Me.CheckBox9, Me.CheckBox10, Me.CheckBox11, Me.CheckBox12, Me.CheckBox13, Me.CheckBox14, Me.CheckBox15, Me.Shape7, Me.Label220, Me.Line2, Me.Label17, Me.Label18, Me.Label19, Me.Label20, Me.Label14})
        Me.gfPageThree.Height = 6.864841!
        Me.gfPageThree.Name = "gfPageThreeSpanish"
        Me.gfPageThree.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.Before
        '
        'Label8
        '
        Me.Label8.Height = 3.16!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0!
        Me.Label8.Name = "Label8Spanish"
        Me.Label8.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left"
        Me.Label8.Tag = ""
        Me.Label8.Text = resources.GetString("Label8.Text")
        Me.Label8.Top = 0.62!
        Me.Label8.Width = 7.5!
        '
        'Box445
        '
        Me.Box445.BackColor = System.Drawing.Color.White
        Me.Box445.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box445.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box445.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box445.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box445.Height = 0.9273333!
        Me.Box445.Left = 0!
        Me.Box445.LineWeight = 0!
        Me.Box445.Name = "Box445Spanish"
        Me.Box445.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box445.Tag = ""
        Me.Box445.Top = 4.515!
        Me.Box445.Width = 7.458333!
        '
        'Label415
        '
        Me.Label415.Height = 0.15625!
        Me.Label415.HyperLink = Nothing
        Me.Label415.Left = 0.04166669!
        Me.Label415.Name = "Label415Spanish"
        Me.Label415.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label415.Tag = ""
        Me.Label415.Text = "CalFresh/CalWORKs/ FDPIR household categorically eligible free:"
        Me.Label415.Top = 5.036097!
        Me.Label415.Width = 3.838042!
        '
        'Label486
        '
        Me.Label486.Height = 0.15625!
        Me.Label486.HyperLink = Nothing
        Me.Label486.Left = 0.04166669!
        Me.Label486.Name = "Label486Spanish"
        Me.Label486.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label486.Tag = ""
        Me.Label486.Text = "Foster child automatically eligible free:"
        Me.Label486.Top = 5.244432!
        Me.Label486.Width = 2.166667!
        '
        'Box491
        '
        Me.Box491.BackColor = System.Drawing.Color.White
        Me.Box491.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box491.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box491.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box491.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box491.Height = 0.4270833!
        Me.Box491.Left = 0!
        Me.Box491.LineWeight = 0!
        Me.Box491.Name = "Box491Spanish"
        Me.Box491.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box491.Tag = ""
        Me.Box491.Top = 5.431945!
        Me.Box491.Width = 7.458333!
        '
        'Label492
        '
        Me.Label492.Height = 0.1770833!
        Me.Label492.HyperLink = Nothing
        Me.Label492.Left = 0.04166669!
        Me.Label492.Name = "Label492Spanish"
        Me.Label492.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label492.Tag = ""
        Me.Label492.Text = "CATEGORICAL ELIGIBILITY"
        Me.Label492.Top = 4.806923!
        Me.Label492.Width = 1.791667!
        '
        'Label493
        '
        Me.Label493.Height = 0.1770833!
        Me.Label493.HyperLink = Nothing
        Me.Label493.Left = 0.03125001!
        Me.Label493.Name = "Label493Spanish"
        Me.Label493.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label493.Tag = ""
        Me.Label493.Text = "INCOME ELIGIBILITY"
        Me.Label493.Top = 5.473613!
        Me.Label493.Width = 1.791667!
        '
        'Label221
        '
        Me.Label221.Height = 0.1666667!
        Me.Label221.HyperLink = Nothing
        Me.Label221.Left = 0.03125001!
        Me.Label221.Name = "Label221Spanish"
        Me.Label221.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label221.Tag = ""
        Me.Label221.Text = "Annual Conversion: Weekly X 52, Every 2 Weeks X 26, Twice a Month X 24, Monthly x" &
    " 12"
        Me.Label221.Top = 5.650701!
        Me.Label221.Width = 6.208333!
        '
        'Box494
        '
        Me.Box494.BackColor = System.Drawing.Color.White
        Me.Box494.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box494.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box494.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box494.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box494.Height = 0.25!
        Me.Box494.Left = 0!
        Me.Box494.LineWeight = 0!
        Me.Box494.Name = "Box494Spanish"
        Me.Box494.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box494.Tag = ""
        Me.Box494.Top = 5.859038!
        Me.Box494.Width = 7.458333!
        '
        'Label222
        '
        Me.Label222.Height = 0.1666667!
        Me.Label222.HyperLink = Nothing
        Me.Label222.Left = 0.03125001!
        Me.Label222.Name = "Label222Spanish"
        Me.Label222.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label222.Tag = ""
        Me.Label222.Text = "Total Income:"
        Me.Label222.Top = 5.900705!
        Me.Label222.Width = 1.1875!
        '
        'Label223
        '
        Me.Label223.Height = 0.1666667!
        Me.Label223.HyperLink = Nothing
        Me.Label223.Left = 3!
        Me.Label223.Name = "Label223Spanish"
        Me.Label223.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label223.Tag = ""
        Me.Label223.Text = "Household Size:"
        Me.Label223.Top = 5.900705!
        Me.Label223.Width = 1.028708!
        '
        'txtTotalHouseHoldIncome
        '
        Me.txtTotalHouseHoldIncome.DataField = "TotalHouseHoldIncome"
        Me.txtTotalHouseHoldIncome.Height = 0.2083333!
        Me.txtTotalHouseHoldIncome.Left = 1.21875!
        Me.txtTotalHouseHoldIncome.Name = "txtTotalHouseHoldIncomeSpanish"
        Me.txtTotalHouseHoldIncome.OutputFormat = resources.GetString("txtTotalHouseHoldIncome.OutputFormat")
        Me.txtTotalHouseHoldIncome.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtTotalHouseHoldIncome.Tag = ""
        Me.txtTotalHouseHoldIncome.Text = "TotalHouseHoldIncome"
        Me.txtTotalHouseHoldIncome.Top = 5.879872!
        Me.txtTotalHouseHoldIncome.Width = 1.0!
        '
        'txtFamilySize
        '
        Me.txtFamilySize.DataField = "FoodProgramSize"
        Me.txtFamilySize.Height = 0.2083333!
        Me.txtFamilySize.Left = 3.833333!
        Me.txtFamilySize.Name = "txtFamilySizeSpanish"
        Me.txtFamilySize.Style = "background-color: White; color: Black; font-weight: normal; text-align: right"
        Me.txtFamilySize.Tag = ""
        Me.txtFamilySize.Text = "FoodProgramSize"
        Me.txtFamilySize.Top = 5.879872!
        Me.txtFamilySize.Width = 1.0!
        '
        'Box495
        '
        Me.Box495.BackColor = System.Drawing.Color.White
        Me.Box495.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box495.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box495.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box495.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box495.Height = 0.25!
        Me.Box495.Left = 0!
        Me.Box495.LineWeight = 0!
        Me.Box495.Name = "Box495Spanish"
        Me.Box495.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box495.Tag = ""
        Me.Box495.Top = 6.109044!
        Me.Box495.Width = 7.458333!
        '
        'Label416
        '
        Me.Label416.Height = 0.1666667!
        Me.Label416.HyperLink = Nothing
        Me.Label416.Left = 0.03125001!
        Me.Label416.Name = "Label416Spanish"
        Me.Label416.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label416.Tag = ""
        Me.Label416.Text = "Eligibility Classification:"
        Me.Label416.Top = 6.150711!
        Me.Label416.Width = 1.208333!
        '
        'Box496
        '
        Me.Box496.BackColor = System.Drawing.Color.White
        Me.Box496.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box496.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box496.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box496.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box496.Height = 0.25!
        Me.Box496.Left = 0!
        Me.Box496.LineWeight = 0!
        Me.Box496.Name = "Box496Spanish"
        Me.Box496.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box496.Tag = ""
        Me.Box496.Top = 6.35905!
        Me.Box496.Width = 7.458333!
        '
        'Label417
        '
        Me.Label417.Height = 0.1666667!
        Me.Label417.HyperLink = Nothing
        Me.Label417.Left = 0.03125001!
        Me.Label417.Name = "Label417Spanish"
        Me.Label417.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label417.Tag = ""
        Me.Label417.Text = "Determining Official (Print Name):"
        Me.Label417.Top = 6.400717!
        Me.Label417.Width = 1.869459!
        '
        'Box497
        '
        Me.Box497.BackColor = System.Drawing.Color.White
        Me.Box497.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box497.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box497.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box497.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box497.Height = 0.25!
        Me.Box497.Left = 0!
        Me.Box497.LineWeight = 0!
        Me.Box497.Name = "Box497Spanish"
        Me.Box497.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box497.Tag = ""
        Me.Box497.Top = 6.609055!
        Me.Box497.Width = 7.458333!
        '
        'Label234
        '
        Me.Label234.Height = 0.1666667!
        Me.Label234.HyperLink = Nothing
        Me.Label234.Left = 0.03125001!
        Me.Label234.Name = "Label234Spanish"
        Me.Label234.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label234.Tag = ""
        Me.Label234.Text = "Determining Official Signature:"
        Me.Label234.Top = 6.650723!
        Me.Label234.Width = 1.92675!
        '
        'Label236
        '
        Me.Label236.Height = 0.1666667!
        Me.Label236.HyperLink = Nothing
        Me.Label236.Left = 4.75!
        Me.Label236.Name = "Label236Spanish"
        Me.Label236.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label236.Tag = ""
        Me.Label236.Text = "Certification Date:"
        Me.Label236.Top = 6.650723!
        Me.Label236.Width = 0.958!
        '
        'Line498
        '
        Me.Line498.Height = 0.2500048!
        Me.Line498.Left = 4.666667!
        Me.Line498.LineWeight = 0!
        Me.Line498.Name = "Line498Spanish"
        Me.Line498.Tag = ""
        Me.Line498.Top = 6.609055!
        Me.Line498.Width = 0!
        Me.Line498.X1 = 4.666667!
        Me.Line498.X2 = 4.666667!
        Me.Line498.Y1 = 6.609055!
        Me.Line498.Y2 = 6.85906!
        '
        'CheckBox9
        '
        Me.CheckBox9.DataField = "CategoricallyFreeYes"
        Me.CheckBox9.Height = 0.1979167!
        Me.CheckBox9.Left = 4.008709!
        Me.CheckBox9.Name = "CheckBox9Spanish"
        Me.CheckBox9.Style = "font-size: 8pt; ddo-char-set: 1"
        Me.CheckBox9.Text = " Yes"
        Me.CheckBox9.Top = 4.994012!
        Me.CheckBox9.Width = 0.5939997!
        '
        'CheckBox10
        '
        Me.CheckBox10.DataField = "CategoricallyFreeNo"
        Me.CheckBox10.Height = 0.1979167!
        Me.CheckBox10.Left = 4.749709!
        Me.CheckBox10.Name = "CheckBox10Spanish"
        Me.CheckBox10.Style = "font-size: 8pt; ddo-char-set: 1"
        Me.CheckBox10.Text = " No"
        Me.CheckBox10.Top = 4.994012!
        Me.CheckBox10.Width = 0.5939997!
        '
        'CheckBox11
        '
        Me.CheckBox11.DataField = "FosterChildYes"
        Me.CheckBox11.Height = 0.1979167!
        Me.CheckBox11.Left = 2.365001!
        Me.CheckBox11.Name = "CheckBox11Spanish"
        Me.CheckBox11.Style = "font-size: 8pt; ddo-char-set: 1"
        Me.CheckBox11.Text = " Yes"
        Me.CheckBox11.Top = 5.244018!
        Me.CheckBox11.Width = 0.5939997!
        '
        'CheckBox12
        '
        Me.CheckBox12.DataField = "FosterChildNo"
        Me.CheckBox12.Height = 0.1979167!
        Me.CheckBox12.Left = 3.140709!
        Me.CheckBox12.Name = "CheckBox12Spanish"
        Me.CheckBox12.Style = "font-size: 8pt; ddo-char-set: 1"
        Me.CheckBox12.Text = " No"
        Me.CheckBox12.Top = 5.244018!
        Me.CheckBox12.Width = 0.5939997!
        '
        'CheckBox13
        '
        Me.CheckBox13.DataField = "Free"
        Me.CheckBox13.Height = 0.1979167!
        Me.CheckBox13.Left = 1.416999!
        Me.CheckBox13.Name = "CheckBox13Spanish"
        Me.CheckBox13.Style = "font-size: 8pt; ddo-char-set: 1"
        Me.CheckBox13.Text = " Free"
        Me.CheckBox13.Top = 6.151046!
        Me.CheckBox13.Width = 0.5939997!
        '
        'CheckBox14
        '
        Me.CheckBox14.DataField = "ReducedPrice"
        Me.CheckBox14.Height = 0.1979167!
        Me.CheckBox14.Left = 2.791001!
        Me.CheckBox14.Name = "CheckBox14Spanish"
        Me.CheckBox14.Style = "font-size: 8pt; ddo-char-set: 1"
        Me.CheckBox14.Text = " Reduced Price"
        Me.CheckBox14.Top = 6.151046!
        Me.CheckBox14.Width = 1.199!
        '
        'CheckBox15
        '
        Me.CheckBox15.DataField = "Base"
        Me.CheckBox15.Height = 0.1979167!
        Me.CheckBox15.Left = 4.573!
        Me.CheckBox15.Name = "CheckBox15Spanish"
        Me.CheckBox15.Style = "font-size: 8pt; ddo-char-set: 1"
        Me.CheckBox15.Text = " Base"
        Me.CheckBox15.Top = 6.151046!
        Me.CheckBox15.Width = 0.5939997!
        '
        'Shape7
        '
        Me.Shape7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Shape7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape7.Height = 0.24!
        Me.Shape7.Left = 0.01000001!
        Me.Shape7.LineWeight = 0!
        Me.Shape7.Name = "Shape7Spanish"
        Me.Shape7.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape7.Tag = ""
        Me.Shape7.Top = 4.515!
        Me.Shape7.Width = 7.458!
        '
        'Label220
        '
        Me.Label220.Height = 0.2210004!
        Me.Label220.HyperLink = Nothing
        Me.Label220.Left = 0.04200006!
        Me.Label220.Name = "Label220Spanish"
        Me.Label220.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center"
        Me.Label220.Tag = ""
        Me.Label220.Text = "FOR AGENCY USE ONLY (PARA USO DE LA AGENCIA SOLAMENTE)"
        Me.Label220.Top = 4.524!
        Me.Label220.Width = 7.395!
        '
        'Line2
        '
        Me.Line2.Height = 0.2500048!
        Me.Line2.Left = 2.958709!
        Me.Line2.LineWeight = 0!
        Me.Line2.Name = "Line2Spanish"
        Me.Line2.Tag = ""
        Me.Line2.Top = 5.859032!
        Me.Line2.Width = 0!
        Me.Line2.X1 = 2.958709!
        Me.Line2.X2 = 2.958709!
        Me.Line2.Y1 = 5.859032!
        Me.Line2.Y2 = 6.109037!
        '
        'Label17
        '
        Me.Label17.Height = 0.1666667!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0!
        Me.Label17.Name = "Label17Spanish"
        Me.Label17.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label17.Tag = ""
        Me.Label17.Text = "DECLARACION DE NO DISCRIMINACIÓN DEL DEPARTAMENTO DE AGRICULTURA DE EE.UU."
        Me.Label17.Top = 0.313!
        Me.Label17.Width = 7.498!
        '
        'Label18
        '
        Me.Label18.Height = 0.1666667!
        Me.Label18.HyperLink = "http://www.ascr.usda.gov/complaint_filing_cust.html"
        Me.Label18.Left = 3.807!
        Me.Label18.Name = "Label18Spanish"
        Me.Label18.Style = "color: MediumBlue; font-size: 8.25pt; font-weight: normal; text-align: left; tex" &
    "t-decoration: underline"
        Me.Label18.Tag = ""
        Me.Label18.Text = "http://www.ascr.usda.gov/complaint_filing_cust.html"
        Me.Label18.Top = 2.198!
        Me.Label18.Width = 2.653501!
        '
        'Label19
        '
        Me.Label19.Height = 0.1666667!
        Me.Label19.HyperLink = ""
        Me.Label19.Left = 1.18!
        Me.Label19.Name = "Label19Spanish"
        Me.Label19.Style = "color: MediumBlue; font-size: 8.25pt; font-weight: normal; text-align: left; tex" &
    "t-decoration: underline"
        Me.Label19.Tag = ""
        Me.Label19.Text = "program.intake@usda.gov"
        Me.Label19.Top = 3.643!
        Me.Label19.Width = 2.653501!
        '
        'Label20
        '
        Me.Label20.Height = 0.1666667!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 0!
        Me.Label20.Name = "Label20Spanish"
        Me.Label20.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.Label20.Tag = ""
        Me.Label20.Text = "Esta institución es un proveedor que ofrece igualdad de oportunidades."
        Me.Label20.Top = 4.031!
        Me.Label20.Width = 7.498!
        '
        'Label14
        '
        Me.Label14.Height = 0.1666667!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 0!
        Me.Label14.Name = "Label14Spanish"
        Me.Label14.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label14.Tag = ""
        Me.Label14.Text = "Meal Benefit Form NSD 3101, ZENROVEX Child and Adult Care Food Program (February 2017)"
        Me.Label14.Top = 0!
        Me.Label14.Width = 4.958001!
        '
        'DetailTypeHeader
        '
        Me.DetailTypeHeader.CanShrink = True
        Me.DetailTypeHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box56, Me.Shape1, Me.Label3, Me.Label76, Me.Box71, Me.Box70, Me.Box262, Me.Box391, Me.Label81, Me.Box69, Me.Box54, Me.Label55, Me.Label78, Me.Label79, Me.Label80, Me.Label77, Me.Line275, Me.Label392, Me.Label393, Me.Label36, Me.Label419, Me.Box468, Me.txtCaseNumber, Me.Label37, Me.Box469, Me.Label38, Me.Box470, Me.Label47, Me.txtFDPIRID, Me.txtCalWORKsID, Me.Shape2, Me.Shape3, Me.Shape4, Me.Shape5, Me.Label4, Me.Label5, Me.Label6, Me.Label7, Me.txtDetailTypeHeader, Me.Label22, Me.Label23, Me.Label24, Me.Label25})
        Me.DetailTypeHeader.DataField = "DetailType"
        Me.DetailTypeHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.DetailTypeHeader.Height = 3.546083!
        Me.DetailTypeHeader.Name = "DetailTypeHeaderSpanish"
        '
        'Box56
        '
        Me.Box56.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box56.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box56.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box56.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box56.Height = 0.5!
        Me.Box56.Left = 2.292!
        Me.Box56.LineWeight = 0!
        Me.Box56.Name = "Box56Spanish"
        Me.Box56.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box56.Tag = ""
        Me.Box56.Top = 2.742!
        Me.Box56.Width = 1.3!
        '
        'Shape1
        '
        Me.Shape1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape1.Height = 0.3!
        Me.Shape1.Left = 0.0003330708!
        Me.Shape1.LineWeight = 0!
        Me.Shape1.Name = "Shape1Spanish"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Tag = ""
        Me.Shape1.Top = 3.242334!
        Me.Shape1.Width = 2.291667!
        '
        'Label3
        '
        Me.Label3.Height = 0.28!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.04233307!
        Me.Label3.Name = "Label3Spanish"
        Me.Label3.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Ejemplo: Jane Smith"
        Me.Label3.Top = 3.242334!
        Me.Label3.Width = 2.208333!
        '
        'Label76
        '
        Me.Label76.Height = 0.4583333!
        Me.Label76.HyperLink = Nothing
        Me.Label76.Left = 2.364916!
        Me.Label76.Name = "Label76Spanish"
        Me.Label76.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
        Me.Label76.Tag = ""
        Me.Label76.Text = "INGRESOS DEL TRABAJO ANTES DE DEDUCCIONES"
        Me.Label76.Top = 2.752416!
        Me.Label76.Width = 1.15!
        '
        'Box71
        '
        Me.Box71.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box71.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box71.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box71.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box71.Height = 0.5!
        Me.Box71.Left = 6.19825!
        Me.Box71.LineWeight = 0!
        Me.Box71.Name = "Box71Spanish"
        Me.Box71.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box71.Tag = ""
        Me.Box71.Top = 2.742!
        Me.Box71.Width = 1.3!
        '
        'Box70
        '
        Me.Box70.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box70.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box70.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box70.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box70.Height = 0.5!
        Me.Box70.Left = 4.896166!
        Me.Box70.LineWeight = 0!
        Me.Box70.Name = "Box70Spanish"
        Me.Box70.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box70.Tag = ""
        Me.Box70.Top = 2.742!
        Me.Box70.Width = 1.3!
        '
        'Box262
        '
        Me.Box262.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.Box262.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box262.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box262.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box262.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box262.Height = 0.37025!
        Me.Box262.Left = 2.291667!
        Me.Box262.LineWeight = 0!
        Me.Box262.Name = "Box262Spanish"
        Me.Box262.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box262.Tag = ""
        Me.Box262.Top = 2.37175!
        Me.Box262.Width = 5.208333!
        '
        'Box391
        '
        Me.Box391.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.Box391.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box391.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box391.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box391.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box391.Height = 0.37025!
        Me.Box391.Left = 0!
        Me.Box391.LineWeight = 0!
        Me.Box391.Name = "Box391Spanish"
        Me.Box391.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box391.Tag = ""
        Me.Box391.Top = 2.37175!
        Me.Box391.Width = 2.291667!
        '
        'Label81
        '
        Me.Label81.Height = 0.345!
        Me.Label81.HyperLink = Nothing
        Me.Label81.Left = 2.324!
        Me.Label81.Name = "Label81Spanish"
        Me.Label81.Style = "background-color: LightGrey; color: Black; font-size: 8pt; font-weight: bold; te" &
    "xt-align: left"
        Me.Label81.Tag = ""
        Me.Label81.Text = "INGRESOS BRUTOS"
        Me.Label81.Top = 2.387!
        Me.Label81.Width = 1.159!
        '
        'Box69
        '
        Me.Box69.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box69.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box69.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box69.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box69.Height = 0.5!
        Me.Box69.Left = 3.594083!
        Me.Box69.LineWeight = 0!
        Me.Box69.Name = "Box69Spanish"
        Me.Box69.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box69.Tag = ""
        Me.Box69.Top = 2.742!
        Me.Box69.Width = 1.3!
        '
        'Box54
        '
        Me.Box54.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box54.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box54.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box54.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box54.Height = 0.5!
        Me.Box54.Left = 0.0003330708!
        Me.Box54.LineWeight = 0!
        Me.Box54.Name = "Box54Spanish"
        Me.Box54.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box54.Tag = ""
        Me.Box54.Top = 2.742!
        Me.Box54.Width = 2.291667!
        '
        'Label55
        '
        Me.Label55.Height = 0.3537502!
        Me.Label55.HyperLink = Nothing
        Me.Label55.Left = 0.04199976!
        Me.Label55.Name = "Label55Spanish"
        Me.Label55.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
        Me.Label55.Tag = ""
        Me.Label55.Text = "NOMBRES DE TODOS LOS MIEMBROS DEL HOGAR (INCLUYA A LOS MENORES ANOTADOS ANTERIORME" &
    "NTE)"
        Me.Label55.Top = 2.856583!
        Me.Label55.Width = 2.208333!
        '
        'Label78
        '
        Me.Label78.Height = 0.4583333!
        Me.Label78.HyperLink = Nothing
        Me.Label78.Left = 3.656583!
        Me.Label78.Name = "Label78Spanish"
        Me.Label78.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
        Me.Label78.Tag = ""
        Me.Label78.Text = "MANUNTENCIÓN DE  HIJOS, PENSIÓN ALIMENTICIA"
        Me.Label78.Top = 2.752416!
        Me.Label78.Width = 1.15!
        '
        'Label79
        '
        Me.Label79.Height = 0.4583333!
        Me.Label79.HyperLink = Nothing
        Me.Label79.Left = 4.958666!
        Me.Label79.Name = "Label79Spanish"
        Me.Label79.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
        Me.Label79.Tag = ""
        Me.Label79.Text = "PAGOS DE PENSIONES, RETIRO,  SEGURO SOCIAL"
        Me.Label79.Top = 2.752416!
        Me.Label79.Width = 1.15!
        '
        'Label80
        '
        Me.Label80.Height = 0.4583333!
        Me.Label80.HyperLink = Nothing
        Me.Label80.Left = 6.292!
        Me.Label80.Name = "Label80Spanish"
        Me.Label80.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
        Me.Label80.Tag = ""
        Me.Label80.Text = "OTROS INGRESOS"
        Me.Label80.Top = 2.752416!
        Me.Label80.Width = 1.15!
        '
        'Label77
        '
        Me.Label77.Height = 0.1666667!
        Me.Label77.HyperLink = Nothing
        Me.Label77.Left = 0.04166669!
        Me.Label77.Name = "Label77Spanish"
        Me.Label77.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label77.Tag = ""
        Me.Label77.Text = "NOMBRES"
        Me.Label77.Top = 2.413416!
        Me.Label77.Width = 2.073333!
        '
        'Line275
        '
        Me.Line275.Height = 0.166667!
        Me.Line275.Left = 2.291667!
        Me.Line275.LineWeight = 0!
        Me.Line275.Name = "Line275Spanish"
        Me.Line275.Tag = ""
        Me.Line275.Top = 2.413416!
        Me.Line275.Width = 0!
        Me.Line275.X1 = 2.291667!
        Me.Line275.X2 = 2.291667!
        Me.Line275.Y1 = 2.413416!
        Me.Line275.Y2 = 2.580083!
        '
        'Label392
        '
        Me.Label392.Height = 0.2600002!
        Me.Label392.HyperLink = Nothing
        Me.Label392.Left = 0!
        Me.Label392.Name = "Label392Spanish"
        Me.Label392.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label392.Tag = ""
        Me.Label392.Text = "3. TODOS LOS MIEMBROS DEL HOGAR "
        Me.Label392.Top = 1.820084!
        Me.Label392.Width = 3.667!
        '
        'Label393
        '
        Me.Label393.Height = 0.28!
        Me.Label393.HyperLink = Nothing
        Me.Label393.Left = 0!
        Me.Label393.Name = "Label393Spanish"
        Me.Label393.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label393.Tag = ""
        Me.Label393.Text = "(Llene esta sección si      llenó la sección 2. Anote a todos los miembros del hog" &
    "ar.  Anote todos los ingresos. Vaya a la sección 4)."
        Me.Label393.Top = 2.079833!
        Me.Label393.Width = 6.698!
        '
        'Label36
        '
        Me.Label36.Height = 0.1666667!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 0!
        Me.Label36.Name = "Label36Spanish"
        Me.Label36.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label36.Tag = ""
        Me.Label36.Text = "2. BENEFICIOS: "
        Me.Label36.Top = 0.323!
        Me.Label36.Width = 0.9583334!
        '
        'Label419
        '
        Me.Label419.Height = 0.219!
        Me.Label419.HyperLink = Nothing
        Me.Label419.Left = 0!
        Me.Label419.Name = "Label419Spanish"
        Me.Label419.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label419.Tag = ""
        Me.Label419.Text = "(Si recibe beneficios de CalFresh, CalWORKs o FDPIR para su hijo,  anote el númer" &
    "o de caso y       llene la sección 3. Vaya a la sección 4. )"
        Me.Label419.Top = 0.49!
        Me.Label419.Width = 7.4!
        '
        'Box468
        '
        Me.Box468.BackColor = System.Drawing.Color.White
        Me.Box468.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box468.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box468.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box468.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box468.Height = 0.25!
        Me.Box468.Left = 0!
        Me.Box468.LineWeight = 0!
        Me.Box468.Name = "Box468Spanish"
        Me.Box468.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box468.Tag = ""
        Me.Box468.Top = 0.778!
        Me.Box468.Width = 7.5!
        '
        'txtCaseNumber
        '
        Me.txtCaseNumber.DataField = "FoodProgramCaseNumber"
        Me.txtCaseNumber.Height = 0.1666667!
        Me.txtCaseNumber.Left = 1.655!
        Me.txtCaseNumber.Name = "txtCaseNumberSpanish"
        Me.txtCaseNumber.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtCaseNumber.Tag = ""
        Me.txtCaseNumber.Text = "FoodProgramCaseNumber"
        Me.txtCaseNumber.Top = 0.799!
        Me.txtCaseNumber.Width = 1.875!
        '
        'Label37
        '
        Me.Label37.Height = 0.15625!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 0.02!
        Me.Label37.Name = "Label37Spanish"
        Me.Label37.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label37.Tag = ""
        Me.Label37.Text = "Número de caso de CalFresh: "
        Me.Label37.Top = 0.809!
        Me.Label37.Width = 1.583333!
        '
        'Box469
        '
        Me.Box469.BackColor = System.Drawing.Color.White
        Me.Box469.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box469.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box469.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box469.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box469.Height = 0.25!
        Me.Box469.Left = 0!
        Me.Box469.LineWeight = 0!
        Me.Box469.Name = "Box469Spanish"
        Me.Box469.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box469.Tag = ""
        Me.Box469.Top = 1.028!
        Me.Box469.Width = 7.5!
        '
        'Label38
        '
        Me.Label38.Height = 0.1666667!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 0.02000001!
        Me.Label38.Name = "Label38Spanish"
        Me.Label38.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label38.Tag = ""
        Me.Label38.Text = "Número de caso de CalWORKs: "
        Me.Label38.Top = 1.05925!
        Me.Label38.Width = 1.98!
        '
        'Box470
        '
        Me.Box470.BackColor = System.Drawing.Color.White
        Me.Box470.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box470.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box470.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box470.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box470.Height = 0.25!
        Me.Box470.Left = 0!
        Me.Box470.LineWeight = 0!
        Me.Box470.Name = "Box470Spanish"
        Me.Box470.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box470.Tag = ""
        Me.Box470.Top = 1.278!
        Me.Box470.Width = 7.5!
        '
        'Label47
        '
        Me.Label47.Height = 0.1666667!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 0.02000001!
        Me.Label47.Name = "Label47Spanish"
        Me.Label47.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label47.Tag = ""
        Me.Label47.Text = "Número de caso de FDPIR: "
        Me.Label47.Top = 1.30925!
        Me.Label47.Width = 1.563333!
        '
        'txtFDPIRID
        '
        Me.txtFDPIRID.DataField = "FDPIRID"
        Me.txtFDPIRID.Height = 0.1666667!
        Me.txtFDPIRID.Left = 1.645!
        Me.txtFDPIRID.Name = "txtFDPIRIDSpanish"
        Me.txtFDPIRID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtFDPIRID.Tag = ""
        Me.txtFDPIRID.Text = "FDPIRID"
        Me.txtFDPIRID.Top = 1.299!
        Me.txtFDPIRID.Width = 1.875!
        '
        'txtCalWORKsID
        '
        Me.txtCalWORKsID.DataField = "CalWORKsID"
        Me.txtCalWORKsID.Height = 0.1666667!
        Me.txtCalWORKsID.Left = 1.645!
        Me.txtCalWORKsID.Name = "txtCalWORKsIDSpanish"
        Me.txtCalWORKsID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtCalWORKsID.Tag = ""
        Me.txtCalWORKsID.Text = "CalWORKsID"
        Me.txtCalWORKsID.Top = 1.059!
        Me.txtCalWORKsID.Width = 1.875!
        '
        'Shape2
        '
        Me.Shape2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Height = 0.3!
        Me.Shape2.Left = 2.292333!
        Me.Shape2.LineWeight = 0!
        Me.Shape2.Name = "Shape2Spanish"
        Me.Shape2.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape2.Tag = ""
        Me.Shape2.Top = 3.242334!
        Me.Shape2.Width = 1.3!
        '
        'Shape3
        '
        Me.Shape3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape3.Height = 0.3!
        Me.Shape3.Left = 3.594333!
        Me.Shape3.LineWeight = 0!
        Me.Shape3.Name = "Shape3Spanish"
        Me.Shape3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape3.Tag = ""
        Me.Shape3.Top = 3.242334!
        Me.Shape3.Width = 1.3!
        '
        'Shape4
        '
        Me.Shape4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape4.Height = 0.3!
        Me.Shape4.Left = 4.894333!
        Me.Shape4.LineWeight = 0!
        Me.Shape4.Name = "Shape4Spanish"
        Me.Shape4.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape4.Tag = ""
        Me.Shape4.Top = 3.242334!
        Me.Shape4.Width = 1.3!
        '
        'Shape5
        '
        Me.Shape5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape5.Height = 0.3!
        Me.Shape5.Left = 6.200333!
        Me.Shape5.LineWeight = 0!
        Me.Shape5.Name = "Shape5Spanish"
        Me.Shape5.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape5.Tag = ""
        Me.Shape5.Top = 3.242334!
        Me.Shape5.Width = 1.3!
        '
        'Label4
        '
        Me.Label4.Height = 0.25!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 2.333333!
        Me.Label4.Name = "Label4Spanish"
        Me.Label4.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
        Me.Label4.Tag = ""
        Me.Label4.Text = "$200 / semanales"
        Me.Label4.Top = 3.272333!
        Me.Label4.Width = 1.15!
        '
        'Label5
        '
        Me.Label5.Height = 0.25!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 3.667333!
        Me.Label5.Name = "Label5Spanish"
        Me.Label5.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
        Me.Label5.Tag = ""
        Me.Label5.Text = "$150 / cada 2 semanas"
        Me.Label5.Top = 3.272333!
        Me.Label5.Width = 1.15!
        '
        'Label6
        '
        Me.Label6.Height = 0.25!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 4.958333!
        Me.Label6.Name = "Label6Spanish"
        Me.Label6.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
        Me.Label6.Tag = ""
        Me.Label6.Text = "$100 / dos veces al mes"
        Me.Label6.Top = 3.272333!
        Me.Label6.Width = 1.15!
        '
        'Label7
        '
        Me.Label7.Height = 0.2199998!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 6.292333!
        Me.Label7.Name = "Label7Spanish"
        Me.Label7.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
        Me.Label7.Tag = ""
        Me.Label7.Text = "$50 / mensuales"
        Me.Label7.Top = 3.272333!
        Me.Label7.Width = 1.15!
        '
        'txtDetailTypeHeader
        '
        Me.txtDetailTypeHeader.DataField = "DetailType"
        Me.txtDetailTypeHeader.Height = 0.15625!
        Me.txtDetailTypeHeader.Left = 6.0!
        Me.txtDetailTypeHeader.Name = "txtDetailTypeHeader_S"
        Me.txtDetailTypeHeader.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left; white-space: nowrap"
        Me.txtDetailTypeHeader.Tag = ""
        Me.txtDetailTypeHeader.Text = "DetailType"
        Me.txtDetailTypeHeader.Top = 0!
        Me.txtDetailTypeHeader.Visible = False
        Me.txtDetailTypeHeader.Width = 1.5!
        '
        'Label22
        '
        Me.Label22.Height = 0.1666667!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 4.753!
        Me.Label22.Name = "Label22Spanish"
        Me.Label22.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label22.Tag = ""
        Me.Label22.Text = "no"
        Me.Label22.Top = 0.49!
        Me.Label22.Width = 0.2398962!
        '
        'Label23
        '
        Me.Label23.Height = 0.1666667!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 1.087!
        Me.Label23.Name = "Label23Spanish"
        Me.Label23.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label23.Tag = ""
        Me.Label23.Text = "no"
        Me.Label23.Top = 2.08!
        Me.Label23.Width = 0.2398962!
        '
        'Label24
        '
        Me.Label24.Height = 0.1666667!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 3.483!
        Me.Label24.Name = "Label24Spanish"
        Me.Label24.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label24.Tag = ""
        Me.Label24.Text = "y la frecuencia con que se reciben ( por ejemplo, semanalmente, cada dos"
        Me.Label24.Top = 2.382!
        Me.Label24.Width = 3.954!
        '
        'Label25
        '
        Me.Label25.Height = 0.1666667!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 2.306!
        Me.Label25.Name = "Label25Spanish"
        Me.Label25.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label25.Tag = ""
        Me.Label25.Text = "semanas, dos veces por mes, mensualmente o anualmente)"
        Me.Label25.Top = 2.549!
        Me.Label25.Width = 3.0575!
        '
        'DetailTypeFooter
        '
        Me.DetailTypeFooter.CanGrow = False
        Me.DetailTypeFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtDetailTypeFooter, Me.txtFamilyID, Me.txtChildID})
        Me.DetailTypeFooter.Height = 0.1666667!
        Me.DetailTypeFooter.KeepTogether = True
        Me.DetailTypeFooter.Name = "DetailTypeFooterSpanish"
        '
        'txtDetailTypeFooter
        '
        Me.txtDetailTypeFooter.DataField = "DetailType"
        Me.txtDetailTypeFooter.Height = 0.15625!
        Me.txtDetailTypeFooter.Left = 5.999667!
        Me.txtDetailTypeFooter.Name = "txtDetailTypeFooterSpanish"
        Me.txtDetailTypeFooter.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtDetailTypeFooter.Tag = ""
        Me.txtDetailTypeFooter.Text = "DetailType"
        Me.txtDetailTypeFooter.Top = 0!
        Me.txtDetailTypeFooter.Visible = False
        Me.txtDetailTypeFooter.Width = 1.5!
        '
        'txtFamilyID
        '
        Me.txtFamilyID.DataField = "FamilyID"
        Me.txtFamilyID.Height = 0.1666667!
        Me.txtFamilyID.Left = 4.708!
        Me.txtFamilyID.Name = "txtFamilyID_S"
        Me.txtFamilyID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtFamilyID.Tag = ""
        Me.txtFamilyID.Text = "FamilyID"
        Me.txtFamilyID.Top = 0!
        Me.txtFamilyID.Visible = False
        Me.txtFamilyID.Width = 0.5833333!
        '
        'txtChildID
        '
        Me.txtChildID.DataField = "ChildID"
        Me.txtChildID.Height = 0.1666667!
        Me.txtChildID.Left = 5.291334!
        Me.txtChildID.Name = "txtChildID_S"
        Me.txtChildID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtChildID.Tag = ""
        Me.txtChildID.Text = "ChildID"
        Me.txtChildID.Top = 0!
        Me.txtChildID.Visible = False
        Me.txtChildID.Width = 0.5416667!
        '
        'FoodProgramApplicationReport_Spanish
        '
        Me.MasterReport = False
        Me.PageSettings.Margins.Bottom = 0.55!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.525!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.PrimaryLastNameHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.FamilyIDHeader)
        Me.Sections.Add(Me.DetailTypeHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.DetailTypeFooter)
        Me.Sections.Add(Me.FamilyIDFooter)
        Me.Sections.Add(Me.gfPageThree)
        Me.Sections.Add(Me.PrimaryLastNameFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size" &
            ": 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading" &
            "2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildFirstNameTop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildLastNameTop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDetailTypeDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWorkIncome, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCounter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherIncome, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSSIncome, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildSupportIncome, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAllFosterChild, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkFosterChild, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label465, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label464, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label466, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text384, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label385, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label387, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label388, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label402, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCenterName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPhoneNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyIDHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label161, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label190, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label160, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label408, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label159, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label406, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label407, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label411, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label459, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrimarySSN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label177, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label162, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label179, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label484, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label415, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label486, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label492, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label493, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label221, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label222, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label223, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalHouseHoldIncome, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilySize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label416, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label417, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label234, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label236, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label220, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label392, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label393, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label419, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCaseNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFDPIRID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalWORKsID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDetailTypeHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDetailTypeFooter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
