Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Drawing
Imports System.Drawing
Imports DDCssLib

Partial Public Class FoodProgramApplicationReport
    Inherits GrapeCity.ActiveReports.SectionReport

#Region " ActiveReports Designer generated code "

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FoodProgramApplicationReport))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtSSIncome = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box499 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtDetailType = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box517 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtChildLastNameTop = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOtherIncome = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildSupportIncome = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box515 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtChildFirstNameTop = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box516 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtWorkIncome = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Shape4 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box508 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box518 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtDetailTypeDetail = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCounter = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildMInitialTop = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box507 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtFosterChild = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.FamilyIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label46 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label466 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text384 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCenterAddress = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCenterPhone = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCenterName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyIDHeader = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label380 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label381 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label382 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label383 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label385 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label387 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label388 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line389 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line390 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label402 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line403 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label464 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Box463 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.FamilyIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtCategoricallyFreeYes = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label222 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtTotalHouseHoldIncome = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label408 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label190 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label411 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label415 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label486 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label492 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label493 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label221 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label223 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label416 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label417 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label234 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label236 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label220 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line18 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label33 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label34 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label39 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label40 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label41 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label42 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label43 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label44 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label45 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtCategoricallyFreeNo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtFosterChildYes = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFosterChildNo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtFree = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtReducedPrice = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtBase = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label32 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.DetailTypeHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.TextBox6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPageThree = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label393 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label419 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtDetailTypeHeader = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label392 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label36 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box468 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtCaseNumber = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label37 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box469 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtCalWORKsID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label38 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box470 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label47 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFDPIRID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line13 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Shape5 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box71 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box70 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box69 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box56 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label76 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label78 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label80 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label79 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box54 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label55 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.DetailTypeFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtDetailTypeFooter = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PrimaryLastNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.PrimaryLastNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.gfPageThree = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupHeader2 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.MessageFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label459 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label161 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label159 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label160 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label406 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label407 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPrimarySSN = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label177 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label162 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label179 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.txtSSIncome, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDetailType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildLastNameTop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOtherIncome, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildSupportIncome, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildFirstNameTop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWorkIncome, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDetailTypeDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCounter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildMInitialTop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFosterChild, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label466, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text384, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCenterAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCenterPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCenterName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyIDHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label380, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label381, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label382, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label383, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label385, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label387, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label388, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label402, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label464, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCategoricallyFreeYes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label222, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalHouseHoldIncome, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label408, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label190, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label411, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label415, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label486, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label492, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label493, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label221, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label223, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label416, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label417, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label234, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label236, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label220, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCategoricallyFreeNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFosterChildYes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFosterChildNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFree, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReducedPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBase, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPageThree, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label393, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label419, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDetailTypeHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label392, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCaseNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalWORKsID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFDPIRID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDetailTypeFooter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label459, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label161, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label159, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label160, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label406, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label407, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrimarySSN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label177, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label162, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label179, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box507, Me.Shape3, Me.txtSSIncome, Me.Box499, Me.txtDetailType, Me.Box517, Me.txtChildLastNameTop, Me.txtChildName, Me.txtOtherIncome, Me.txtChildSupportIncome, Me.Box515, Me.txtChildFirstNameTop, Me.Box516, Me.txtWorkIncome, Me.Shape4, Me.Box508, Me.Box518, Me.txtDetailTypeDetail, Me.txtCounter, Me.Label8, Me.Label9, Me.Label10, Me.Label11, Me.txtChildMInitialTop, Me.txtFosterChild})
        Me.Detail.Height = 0.34!
        Me.Detail.Name = "Detail"
        '
        'Shape3
        '
        Me.Shape3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape3.Height = 0.3326389!
        Me.Shape3.Left = 5.875!
        Me.Shape3.LineWeight = 0.0!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape3.Tag = "DetailType=1"
        Me.Shape3.Top = 1.024455E-08!
        Me.Shape3.Width = 1.623!
        '
        'txtSSIncome
        '
        Me.txtSSIncome.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSSIncome.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSSIncome.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSSIncome.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSSIncome.Height = 0.3333333!
        Me.txtSSIncome.Left = 4.917!
        Me.txtSSIncome.Name = "txtSSIncome"
        Me.txtSSIncome.OutputFormat = resources.GetString("txtSSIncome.OutputFormat")
        Me.txtSSIncome.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right"
        Me.txtSSIncome.Tag = "DetailType=2"
        Me.txtSSIncome.Text = "SSIncome"
        Me.txtSSIncome.Top = 0.0!
        Me.txtSSIncome.Width = 1.3!
        '
        'Box499
        '
        Me.Box499.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box499.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box499.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box499.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box499.Height = 0.333!
        Me.Box499.Left = 0.02!
        Me.Box499.LineWeight = 0.0!
        Me.Box499.Name = "Box499"
        Me.Box499.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box499.Tag = "DetailType=1"
        Me.Box499.Top = 0.0!
        Me.Box499.Width = 2.376!
        '
        'txtDetailType
        '
        Me.txtDetailType.DataField = "DetailType"
        Me.txtDetailType.Height = 0.15625!
        Me.txtDetailType.Left = 5.542!
        Me.txtDetailType.Name = "txtDetailType"
        Me.txtDetailType.Style = "background-color: Turquoise; color: Black; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left; white-space: nowrap"
        Me.txtDetailType.Tag = ""
        Me.txtDetailType.Text = "DetailType"
        Me.txtDetailType.Top = 0.082!
        Me.txtDetailType.Width = 1.5!
        '
        'Box517
        '
        Me.Box517.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box517.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box517.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box517.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box517.Height = 0.3333333!
        Me.Box517.Left = 4.915!
        Me.Box517.LineWeight = 0.0!
        Me.Box517.Name = "Box517"
        Me.Box517.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box517.Tag = "DetailType=2"
        Me.Box517.Top = 0.0!
        Me.Box517.Width = 1.302083!
        '
        'txtChildLastNameTop
        '
        Me.txtChildLastNameTop.DataField = "MemberLastName"
        Me.txtChildLastNameTop.Height = 0.1875!
        Me.txtChildLastNameTop.Left = 0.218!
        Me.txtChildLastNameTop.Name = "txtChildLastNameTop"
        Me.txtChildLastNameTop.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; wh" &
    "ite-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtChildLastNameTop.Tag = "DetailType=1"
        Me.txtChildLastNameTop.Text = "MemberLastName"
        Me.txtChildLastNameTop.Top = 0.051!
        Me.txtChildLastNameTop.Width = 2.022!
        '
        'txtChildName
        '
        Me.txtChildName.DataField = "="" "" + [MemberName]"
        Me.txtChildName.Height = 0.272!
        Me.txtChildName.Left = 0.218!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap"
        Me.txtChildName.Tag = "DetailType=2"
        Me.txtChildName.Text = "="" "" & [MemberName]"
        Me.txtChildName.Top = 0.0!
        Me.txtChildName.Width = 1.912!
        '
        'txtOtherIncome
        '
        Me.txtOtherIncome.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtOtherIncome.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtOtherIncome.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtOtherIncome.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtOtherIncome.Height = 0.3333333!
        Me.txtOtherIncome.Left = 6.219!
        Me.txtOtherIncome.Name = "txtOtherIncome"
        Me.txtOtherIncome.OutputFormat = resources.GetString("txtOtherIncome.OutputFormat")
        Me.txtOtherIncome.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtOtherIncome.Tag = "DetailType=2"
        Me.txtOtherIncome.Text = "OtherIncome"
        Me.txtOtherIncome.Top = 0.0!
        Me.txtOtherIncome.Width = 1.281!
        '
        'txtChildSupportIncome
        '
        Me.txtChildSupportIncome.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildSupportIncome.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildSupportIncome.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildSupportIncome.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildSupportIncome.Height = 0.3330001!
        Me.txtChildSupportIncome.Left = 3.603!
        Me.txtChildSupportIncome.Name = "txtChildSupportIncome"
        Me.txtChildSupportIncome.OutputFormat = resources.GetString("txtChildSupportIncome.OutputFormat")
        Me.txtChildSupportIncome.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right"
        Me.txtChildSupportIncome.Tag = "DetailType=2"
        Me.txtChildSupportIncome.Text = "ChildSupportIncome"
        Me.txtChildSupportIncome.Top = 0.0!
        Me.txtChildSupportIncome.Width = 1.312!
        '
        'Box515
        '
        Me.Box515.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box515.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box515.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box515.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box515.Height = 0.3333333!
        Me.Box515.Left = 2.313!
        Me.Box515.LineWeight = 0.0!
        Me.Box515.Name = "Box515"
        Me.Box515.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box515.Tag = "DetailType=2"
        Me.Box515.Top = 0.0!
        Me.Box515.Width = 1.3!
        '
        'txtChildFirstNameTop
        '
        Me.txtChildFirstNameTop.DataField = "MemberFirstName"
        Me.txtChildFirstNameTop.Height = 0.1875!
        Me.txtChildFirstNameTop.Left = 2.428!
        Me.txtChildFirstNameTop.Name = "txtChildFirstNameTop"
        Me.txtChildFirstNameTop.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; wh" &
    "ite-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtChildFirstNameTop.Tag = "DetailType=1"
        Me.txtChildFirstNameTop.Text = "MemberFirstName"
        Me.txtChildFirstNameTop.Top = 0.05100001!
        Me.txtChildFirstNameTop.Width = 2.322!
        '
        'Box516
        '
        Me.Box516.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box516.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box516.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box516.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box516.Height = 0.3330001!
        Me.Box516.Left = 3.613!
        Me.Box516.LineWeight = 0.0!
        Me.Box516.Name = "Box516"
        Me.Box516.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box516.Tag = "DetailType=2"
        Me.Box516.Top = 0.0!
        Me.Box516.Width = 1.304!
        '
        'txtWorkIncome
        '
        Me.txtWorkIncome.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWorkIncome.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWorkIncome.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWorkIncome.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWorkIncome.Height = 0.333!
        Me.txtWorkIncome.Left = 2.313!
        Me.txtWorkIncome.Name = "txtWorkIncome"
        Me.txtWorkIncome.OutputFormat = resources.GetString("txtWorkIncome.OutputFormat")
        Me.txtWorkIncome.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right; white-space: nowrap; ddo-char-set: 1"
        Me.txtWorkIncome.Tag = "DetailType=2"
        Me.txtWorkIncome.Text = "WorkerIncome"
        Me.txtWorkIncome.Top = 0.0!
        Me.txtWorkIncome.Width = 1.3!
        '
        'Shape4
        '
        Me.Shape4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape4.Height = 0.333!
        Me.Shape4.Left = 2.405!
        Me.Shape4.LineWeight = 0.0!
        Me.Shape4.Name = "Shape4"
        Me.Shape4.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape4.Tag = "DetailType=1"
        Me.Shape4.Top = 0.0!
        Me.Shape4.Width = 2.489!
        '
        'Box508
        '
        Me.Box508.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box508.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box508.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box508.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box508.Height = 0.3326389!
        Me.Box508.Left = 4.903!
        Me.Box508.LineWeight = 0.0!
        Me.Box508.Name = "Box508"
        Me.Box508.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box508.Tag = "DetailType=1"
        Me.Box508.Top = 0.0!
        Me.Box508.Width = 0.9720001!
        '
        'Box518
        '
        Me.Box518.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box518.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box518.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box518.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box518.Height = 0.3333333!
        Me.Box518.Left = 6.217!
        Me.Box518.LineWeight = 0.0!
        Me.Box518.Name = "Box518"
        Me.Box518.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box518.Tag = "DetailType=2"
        Me.Box518.Top = 0.0!
        Me.Box518.Width = 1.272!
        '
        'txtDetailTypeDetail
        '
        Me.txtDetailTypeDetail.DataField = "DetailType"
        Me.txtDetailTypeDetail.Height = 0.15625!
        Me.txtDetailTypeDetail.Left = 0.05!
        Me.txtDetailTypeDetail.Name = "txtDetailTypeDetail"
        Me.txtDetailTypeDetail.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtDetailTypeDetail.Tag = ""
        Me.txtDetailTypeDetail.Text = "DetailType"
        Me.txtDetailTypeDetail.Top = 0.051!
        Me.txtDetailTypeDetail.Visible = False
        Me.txtDetailTypeDetail.Width = 0.08333334!
        '
        'txtCounter
        '
        Me.txtCounter.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCounter.DataField = "MemberName"
        Me.txtCounter.Height = 0.146!
        Me.txtCounter.Left = 0.537!
        Me.txtCounter.Name = "txtCounter"
        Me.txtCounter.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.txtCounter.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.txtCounter.SummaryGroup = "DetailTypeHeader"
        Me.txtCounter.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtCounter.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtCounter.Tag = "DetailType=2"
        Me.txtCounter.Text = "=1"
        Me.txtCounter.Top = 0.072!
        Me.txtCounter.Width = 0.198!
        '
        'Label8
        '
        Me.Label8.Height = 0.1666667!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 3.667!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label8.Tag = "DetailType=2"
        Me.Label8.Text = "$"
        Me.Label8.Top = 0.02000004!
        Me.Label8.Width = 0.1670001!
        '
        'Label9
        '
        Me.Label9.Height = 0.1666667!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 4.979167!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label9.Tag = "DetailType=2"
        Me.Label9.Text = "$"
        Me.Label9.Top = 0.01999998!
        Me.Label9.Width = 0.1670001!
        '
        'Label10
        '
        Me.Label10.Height = 0.1666667!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 6.309!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label10.Tag = "DetailType=2"
        Me.Label10.Text = "$"
        Me.Label10.Top = 0.02000004!
        Me.Label10.Width = 0.1670001!
        '
        'Label11
        '
        Me.Label11.Height = 0.1666667!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 2.32!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label11.Tag = "DetailType=2"
        Me.Label11.Text = "$"
        Me.Label11.Top = 0.02000004!
        Me.Label11.Width = 0.1670001!
        '
        'txtChildMInitialTop
        '
        Me.txtChildMInitialTop.DataField = "MemberMiddleInitial"
        Me.txtChildMInitialTop.Height = 0.1875!
        Me.txtChildMInitialTop.Left = 4.983!
        Me.txtChildMInitialTop.Name = "txtChildMInitialTop"
        Me.txtChildMInitialTop.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; wh" &
    "ite-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtChildMInitialTop.Tag = "DetailType=1"
        Me.txtChildMInitialTop.Text = "MemberMiddleInitial"
        Me.txtChildMInitialTop.Top = 0.07200001!
        Me.txtChildMInitialTop.Width = 0.802!
        '
        'Box507
        '
        Me.Box507.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box507.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box507.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box507.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box507.Height = 0.3333333!
        Me.Box507.Left = 0.021!
        Me.Box507.LineWeight = 0.0!
        Me.Box507.Name = "Box507"
        Me.Box507.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box507.Tag = "DetailType=2"
        Me.Box507.Top = 0.0!
        Me.Box507.Width = 2.292!
        '
        'txtFosterChild
        '
        Me.txtFosterChild.DataField = "FosterChildYes"
        Me.txtFosterChild.Height = 0.208!
        Me.txtFosterChild.Left = 5.968!
        Me.txtFosterChild.Name = "txtFosterChild"
        Me.txtFosterChild.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left; white-space: n" &
    "owrap"
        Me.txtFosterChild.Tag = "DetailType=1"
        Me.txtFosterChild.Text = "FosterChild"
        Me.txtFosterChild.Top = 0.082!
        Me.txtFosterChild.Width = 1.199!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'FamilyIDHeader
        '
        Me.FamilyIDHeader.BackColor = System.Drawing.Color.White
        Me.FamilyIDHeader.CanGrow = False
        Me.FamilyIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1, Me.Label46, Me.Label466, Me.Text384, Me.txtCenterAddress, Me.txtCenterPhone, Me.txtCenterName, Me.txtFamilyIDHeader, Me.Label380, Me.Label381, Me.Label382, Me.Label383, Me.Label385, Me.Label387, Me.Label388, Me.Line389, Me.Line390, Me.Label402, Me.Line403, Me.Label13, Me.Label464, Me.Line9, Me.Line10, Me.Line11, Me.Box463})
        Me.FamilyIDHeader.DataField = "FamilyID"
        Me.FamilyIDHeader.Height = 3.207916!
        Me.FamilyIDHeader.Name = "FamilyIDHeader"
        '
        'Label1
        '
        Me.Label1.Height = 0.188!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 2.751!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "PROGRAM YEAR"
        Me.Label1.Top = 1.261!
        Me.Label1.Width = 4.708!
        '
        'Label46
        '
        Me.Label46.Height = 0.1979167!
        Me.Label46.HyperLink = Nothing
        Me.Label46.Left = 0.071!
        Me.Label46.Name = "Label46"
        Me.Label46.Style = "color: Black; font-size: 9.75pt; font-weight: bold; text-align: left; ddo-char-set" &
    ": 0"
        Me.Label46.Tag = "DetailType=1"
        Me.Label46.Text = "Last Name                                               First Name                                               Middle Initial"
        Me.Label46.Top = 3.011!
        Me.Label46.Width = 5.854!
        '
        'Label466
        '
        Me.Label466.Height = 0.1879999!
        Me.Label466.HyperLink = Nothing
        Me.Label466.Left = 5.968!
        Me.Label466.Name = "Label466"
        Me.Label466.Style = "color: Black; font-size: 9.75pt; font-weight: bold; text-align: left; ddo-char-set" &
    ": 0"
        Me.Label466.Tag = "DetailType=1"
        Me.Label466.Text = "Foster Child?"
        Me.Label466.Top = 3.02!
        Me.Label466.Width = 1.198999!
        '
        'Text384
        '
        Me.Text384.DataField = "ReportYear"
        Me.Text384.Height = 0.188!
        Me.Text384.Left = 3.975!
        Me.Text384.Name = "Text384"
        Me.Text384.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: normal; text" &
    "-align: left"
        Me.Text384.Tag = ""
        Me.Text384.Text = "ReportYear"
        Me.Text384.Top = 1.261!
        Me.Text384.Width = 1.567!
        '
        'txtCenterAddress
        '
        Me.txtCenterAddress.DistinctField = ""
        Me.txtCenterAddress.Height = 0.1666667!
        Me.txtCenterAddress.Left = 2.164!
        Me.txtCenterAddress.Name = "txtCenterAddress"
        Me.txtCenterAddress.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtCenterAddress.SummaryGroup = ""
        Me.txtCenterAddress.Tag = ""
        Me.txtCenterAddress.Text = Nothing
        Me.txtCenterAddress.Top = 2.063!
        Me.txtCenterAddress.Width = 5.252!
        '
        'txtCenterPhone
        '
        Me.txtCenterPhone.DistinctField = ""
        Me.txtCenterPhone.Height = 0.1666667!
        Me.txtCenterPhone.Left = 4.453!
        Me.txtCenterPhone.Name = "txtCenterPhone"
        Me.txtCenterPhone.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtCenterPhone.SummaryGroup = ""
        Me.txtCenterPhone.Tag = ""
        Me.txtCenterPhone.Text = Nothing
        Me.txtCenterPhone.Top = 1.823!
        Me.txtCenterPhone.Width = 2.964!
        '
        'txtCenterName
        '
        Me.txtCenterName.DistinctField = ""
        Me.txtCenterName.Height = 0.1666667!
        Me.txtCenterName.Left = 1.884!
        Me.txtCenterName.Name = "txtCenterName"
        Me.txtCenterName.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtCenterName.SummaryGroup = ""
        Me.txtCenterName.Tag = ""
        Me.txtCenterName.Text = Nothing
        Me.txtCenterName.Top = 1.573!
        Me.txtCenterName.Width = 5.558001!
        '
        'txtFamilyIDHeader
        '
        Me.txtFamilyIDHeader.DataField = "DetailType"
        Me.txtFamilyIDHeader.Height = 0.15625!
        Me.txtFamilyIDHeader.Left = 5.666667!
        Me.txtFamilyIDHeader.Name = "txtFamilyIDHeader"
        Me.txtFamilyIDHeader.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtFamilyIDHeader.Tag = ""
        Me.txtFamilyIDHeader.Text = "DetailType"
        Me.txtFamilyIDHeader.Top = 1.031667!
        Me.txtFamilyIDHeader.Visible = False
        Me.txtFamilyIDHeader.Width = 1.5!
        '
        'Label380
        '
        Me.Label380.Height = 0.1666667!
        Me.Label380.HyperLink = Nothing
        Me.Label380.Left = 0.0!
        Me.Label380.Name = "Label380"
        Me.Label380.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label380.Tag = ""
        Me.Label380.Text = "CALIFORNIA DEPARTMENT OF EDUCATION"
        Me.Label380.Top = 0.0!
        Me.Label380.Width = 2.395833!
        '
        'Label381
        '
        Me.Label381.Height = 0.1666667!
        Me.Label381.HyperLink = Nothing
        Me.Label381.Left = 0.0!
        Me.Label381.Name = "Label381"
        Me.Label381.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label381.Tag = ""
        Me.Label381.Text = "NUTRITION SERVICES DIVISION"
        Me.Label381.Top = 0.1666667!
        Me.Label381.Width = 2.395833!
        '
        'Label382
        '
        Me.Label382.Height = 0.1666667!
        Me.Label382.HyperLink = Nothing
        Me.Label382.Left = 5.083333!
        Me.Label382.Name = "Label382"
        Me.Label382.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label382.Tag = ""
        Me.Label382.Text = "CHILD AND ADULT CARE FOOD PROGRAM"
        Me.Label382.Top = 0.0!
        Me.Label382.Width = 2.416667!
        '
        'Label383
        '
        Me.Label383.Height = 0.1666667!
        Me.Label383.HyperLink = Nothing
        Me.Label383.Left = 5.083333!
        Me.Label383.Name = "Label383"
        Me.Label383.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label383.Tag = ""
        Me.Label383.Text = "CACFP 29 (REV. 8/2018)                                                                                                                      "
        Me.Label383.Top = 0.1666667!
        Me.Label383.Width = 2.416667!
        '
        'Label385
        '
        Me.Label385.Height = 0.2709997!
        Me.Label385.HyperLink = Nothing
        Me.Label385.Left = 0.02100003!
        Me.Label385.Name = "Label385"
        Me.Label385.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label385.Tag = ""
        Me.Label385.Text = "MEAL BENEFIT FORM FOR CHILDREN"
        Me.Label385.Top = 0.9900001!
        Me.Label385.Width = 7.427001!
        '
        'Label387
        '
        Me.Label387.Height = 0.249667!
        Me.Label387.HyperLink = Nothing
        Me.Label387.Left = 0.0!
        Me.Label387.Name = "Label387"
        Me.Label387.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label387.Tag = ""
        Me.Label387.Text = "Name of Child Care Center:"
        Me.Label387.Top = 1.573333!
        Me.Label387.Width = 1.823!
        '
        'Label388
        '
        Me.Label388.Height = 0.2396671!
        Me.Label388.HyperLink = Nothing
        Me.Label388.Left = 0.0!
        Me.Label388.Name = "Label388"
        Me.Label388.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label388.Tag = ""
        Me.Label388.Text = "Please read the instructions.  If you need help completing this form, call:"
        Me.Label388.Top = 1.823333!
        Me.Label388.Width = 4.465!
        '
        'Line389
        '
        Me.Line389.Height = 0.0!
        Me.Line389.Left = 1.884!
        Me.Line389.LineWeight = 0.0!
        Me.Line389.Name = "Line389"
        Me.Line389.Tag = ""
        Me.Line389.Top = 1.74!
        Me.Line389.Width = 5.616!
        Me.Line389.X1 = 1.884!
        Me.Line389.X2 = 7.5!
        Me.Line389.Y1 = 1.74!
        Me.Line389.Y2 = 1.74!
        '
        'Line390
        '
        Me.Line390.Height = 0.0!
        Me.Line390.Left = 4.453!
        Me.Line390.LineWeight = 0.0!
        Me.Line390.Name = "Line390"
        Me.Line390.Tag = ""
        Me.Line390.Top = 1.99!
        Me.Line390.Width = 3.047!
        Me.Line390.X1 = 4.453!
        Me.Line390.X2 = 7.5!
        Me.Line390.Y1 = 1.99!
        Me.Line390.Y2 = 1.99!
        '
        'Label402
        '
        Me.Label402.Height = 0.229083!
        Me.Label402.HyperLink = Nothing
        Me.Label402.Left = 0.0!
        Me.Label402.Name = "Label402"
        Me.Label402.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label402.Tag = ""
        Me.Label402.Text = "Complete, sign, and return form to:"
        Me.Label402.Top = 2.062917!
        Me.Label402.Width = 2.164!
        '
        'Line403
        '
        Me.Line403.Height = 0.0004169941!
        Me.Line403.Left = 2.164!
        Me.Line403.LineWeight = 0.0!
        Me.Line403.Name = "Line403"
        Me.Line403.Tag = ""
        Me.Line403.Top = 2.229583!
        Me.Line403.Width = 5.336!
        Me.Line403.X1 = 2.164!
        Me.Line403.X2 = 7.5!
        Me.Line403.Y1 = 2.23!
        Me.Line403.Y2 = 2.229583!
        '
        'Label13
        '
        Me.Label13.Height = 0.1666667!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0.0!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set: " &
    "1"
        Me.Label13.Tag = "DetailType=1"
        Me.Label13.Text = "1.  CHILD INFORMATION"
        Me.Label13.Top = 2.396!
        Me.Label13.Width = 2.875!
        '
        'Label464
        '
        Me.Label464.Height = 0.1979167!
        Me.Label464.HyperLink = Nothing
        Me.Label464.Left = 0.0!
        Me.Label464.Name = "Label464"
        Me.Label464.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label464.Tag = "DetailType=1"
        Me.Label464.Text = "List names of all children enrolled for care"
        Me.Label464.Top = 2.739!
        Me.Label464.Width = 2.875!
        '
        'Line9
        '
        Me.Line9.Height = 0.1978331!
        Me.Line9.Left = 5.875!
        Me.Line9.LineWeight = 1.5!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 3.0205!
        Me.Line9.Width = 0.0!
        Me.Line9.X1 = 5.875!
        Me.Line9.X2 = 5.875!
        Me.Line9.Y1 = 3.218333!
        Me.Line9.Y2 = 3.0205!
        '
        'Line10
        '
        Me.Line10.Height = 0.1978321!
        Me.Line10.Left = 4.894!
        Me.Line10.LineWeight = 1.5!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 3.010501!
        Me.Line10.Width = 0.0!
        Me.Line10.X1 = 4.894!
        Me.Line10.X2 = 4.894!
        Me.Line10.Y1 = 3.208333!
        Me.Line10.Y2 = 3.010501!
        '
        'Line11
        '
        Me.Line11.Height = 0.1978331!
        Me.Line11.Left = 2.396!
        Me.Line11.LineWeight = 1.5!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 3.0105!
        Me.Line11.Width = 0.0!
        Me.Line11.X1 = 2.396!
        Me.Line11.X2 = 2.396!
        Me.Line11.Y1 = 3.208333!
        Me.Line11.Y2 = 3.0105!
        '
        'Box463
        '
        Me.Box463.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box463.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box463.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box463.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box463.Height = 0.1979997!
        Me.Box463.Left = 0.02!
        Me.Box463.LineWeight = 0.0!
        Me.Box463.Name = "Box463"
        Me.Box463.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box463.Tag = ""
        Me.Box463.Top = 3.01!
        Me.Box463.Width = 7.469!
        '
        'FamilyIDFooter
        '
        Me.FamilyIDFooter.BackColor = System.Drawing.Color.White
        Me.FamilyIDFooter.CanGrow = False
        Me.FamilyIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtCategoricallyFreeYes, Me.Label222, Me.txtTotalHouseHoldIncome, Me.Label408, Me.Label190, Me.Label411, Me.Label415, Me.Label486, Me.Label492, Me.Label493, Me.Label221, Me.Label223, Me.Label416, Me.Label417, Me.Label234, Me.Label236, Me.Label220, Me.Label29, Me.Line18, Me.Label30, Me.Line2, Me.Label33, Me.Label34, Me.Label35, Me.Label39, Me.Label40, Me.Label41, Me.Line1, Me.Label42, Me.Label43, Me.Label44, Me.Label45, Me.txtCategoricallyFreeNo, Me.Line3, Me.txtFosterChildYes, Me.Label14, Me.Line4, Me.Label20, Me.txtFosterChildNo, Me.Line5, Me.txtFree, Me.txtReducedPrice, Me.txtBase, Me.Label31, Me.TextBox4, Me.Line6, Me.Label32})
        Me.FamilyIDFooter.Height = 5.697248!
        Me.FamilyIDFooter.KeepTogether = True
        Me.FamilyIDFooter.Name = "FamilyIDFooter"
        '
        'txtCategoricallyFreeYes
        '
        Me.txtCategoricallyFreeYes.Height = 0.1549999!
        Me.txtCategoricallyFreeYes.Left = 4.286001!
        Me.txtCategoricallyFreeYes.Name = "txtCategoricallyFreeYes"
        Me.txtCategoricallyFreeYes.Text = "X"
        Me.txtCategoricallyFreeYes.Top = 2.843999!
        Me.txtCategoricallyFreeYes.Visible = False
        Me.txtCategoricallyFreeYes.Width = 0.3230004!
        '
        'Label222
        '
        Me.Label222.Height = 0.1666667!
        Me.Label222.HyperLink = Nothing
        Me.Label222.Left = 0.1150011!
        Me.Label222.Name = "Label222"
        Me.Label222.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label222.Tag = ""
        Me.Label222.Text = "Total Household Income and Frequency:"
        Me.Label222.Top = 3.958001!
        Me.Label222.Width = 2.983!
        '
        'txtTotalHouseHoldIncome
        '
        Me.txtTotalHouseHoldIncome.DataField = "TotalHouseHoldIncome"
        Me.txtTotalHouseHoldIncome.Height = 0.166333!
        Me.txtTotalHouseHoldIncome.Left = 2.668001!
        Me.txtTotalHouseHoldIncome.Name = "txtTotalHouseHoldIncome"
        Me.txtTotalHouseHoldIncome.OutputFormat = resources.GetString("txtTotalHouseHoldIncome.OutputFormat")
        Me.txtTotalHouseHoldIncome.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtTotalHouseHoldIncome.Tag = ""
        Me.txtTotalHouseHoldIncome.Text = "TotalHouseHoldIncome"
        Me.txtTotalHouseHoldIncome.Top = 3.957999!
        Me.txtTotalHouseHoldIncome.Width = 1.0!
        '
        'Label408
        '
        Me.Label408.Height = 0.3229994!
        Me.Label408.HyperLink = Nothing
        Me.Label408.Left = 0.115!
        Me.Label408.Name = "Label408"
        Me.Label408.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label408.Tag = ""
        Me.Label408.Text = "You are not required to answer these questions. If you choose to do so, please ma" &
    "rk one or  more of the following" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " racial identities:  "
        Me.Label408.Top = 0.261!
        Me.Label408.Width = 7.887001!
        '
        'Label190
        '
        Me.Label190.Height = 0.261!
        Me.Label190.HyperLink = Nothing
        Me.Label190.Left = 0.105!
        Me.Label190.Name = "Label190"
        Me.Label190.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label190.Tag = ""
        Me.Label190.Text = "5.  RACIAL/ETHNIC IDENTITY"
        Me.Label190.Top = 0.0!
        Me.Label190.Width = 2.323!
        '
        'Label411
        '
        Me.Label411.Height = 0.1666667!
        Me.Label411.HyperLink = Nothing
        Me.Label411.Left = 0.126!
        Me.Label411.Name = "Label411"
        Me.Label411.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label411.Tag = ""
        Me.Label411.Text = "Please mark one of the following ethnic identities: "
        Me.Label411.Top = 1.508!
        Me.Label411.Width = 3.124667!
        '
        'Label415
        '
        Me.Label415.Height = 0.2720008!
        Me.Label415.HyperLink = Nothing
        Me.Label415.Left = 0.1150011!
        Me.Label415.Name = "Label415"
        Me.Label415.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label415.Tag = ""
        Me.Label415.Text = "CalFresh/CalWORKS/FDPIR household categorically eligible?"
        Me.Label415.Top = 2.843999!
        Me.Label415.Width = 4.047!
        '
        'Label486
        '
        Me.Label486.Height = 0.1770013!
        Me.Label486.HyperLink = Nothing
        Me.Label486.Left = 0.1150011!
        Me.Label486.Name = "Label486"
        Me.Label486.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label486.Tag = ""
        Me.Label486.Text = "Foster child automatically eligible free?"
        Me.Label486.Top = 3.051998!
        Me.Label486.Width = 2.786!
        '
        'Label492
        '
        Me.Label492.Height = 0.2810004!
        Me.Label492.HyperLink = Nothing
        Me.Label492.Left = 0.1146677!
        Me.Label492.Name = "Label492"
        Me.Label492.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label492.Tag = ""
        Me.Label492.Text = "CATEGORICAL ELIGIBILITY"
        Me.Label492.Top = 2.489998!
        Me.Label492.Width = 2.271333!
        '
        'Label493
        '
        Me.Label493.Height = 0.2500008!
        Me.Label493.HyperLink = Nothing
        Me.Label493.Left = 0.1150011!
        Me.Label493.Name = "Label493"
        Me.Label493.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label493.Tag = ""
        Me.Label493.Text = "INCOME ELIGIBILITY"
        Me.Label493.Top = 3.322997!
        Me.Label493.Width = 1.791667!
        '
        'Label221
        '
        Me.Label221.Height = 0.3329164!
        Me.Label221.HyperLink = Nothing
        Me.Label221.Left = 0.1150011!
        Me.Label221.Name = "Label221"
        Me.Label221.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label221.Tag = ""
        Me.Label221.Text = "Annual Conversion (required if household reports various pay frequencies in Secti" &
    "on 3): " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Weekly times (x) 52, Every 2 Weeks x 26, Twice a Month x 24, Monthly x " &
    "12 "
        Me.Label221.Top = 3.573083!
        Me.Label221.Width = 6.208333!
        '
        'Label223
        '
        Me.Label223.Height = 0.265999!
        Me.Label223.HyperLink = Nothing
        Me.Label223.Left = 3.707001!
        Me.Label223.Name = "Label223"
        Me.Label223.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label223.Tag = ""
        Me.Label223.Text = "per"
        Me.Label223.Top = 3.957999!
        Me.Label223.Width = 0.268!
        '
        'Label416
        '
        Me.Label416.Height = 0.2400004!
        Me.Label416.HyperLink = Nothing
        Me.Label416.Left = 0.07400118!
        Me.Label416.Name = "Label416"
        Me.Label416.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label416.Tag = ""
        Me.Label416.Text = "Eligibility Classification:"
        Me.Label416.Top = 4.780997!
        Me.Label416.Width = 1.615!
        '
        'Label417
        '
        Me.Label417.Height = 0.2700002!
        Me.Label417.HyperLink = Nothing
        Me.Label417.Left = 0.05200119!
        Me.Label417.Name = "Label417"
        Me.Label417.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label417.Tag = ""
        Me.Label417.Text = "Determining Official (Print Name): ________________________________________"
        Me.Label417.Top = 5.145999!
        Me.Label417.Width = 5.411!
        '
        'Label234
        '
        Me.Label234.Height = 0.2500002!
        Me.Label234.HyperLink = Nothing
        Me.Label234.Left = 0.06500117!
        Me.Label234.Name = "Label234"
        Me.Label234.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label234.Tag = ""
        Me.Label234.Text = "Determining Official Signature: ___________________________________________"
        Me.Label234.Top = 5.415998!
        Me.Label234.Width = 5.41075!
        '
        'Label236
        '
        Me.Label236.Height = 0.2500002!
        Me.Label236.HyperLink = Nothing
        Me.Label236.Left = 5.476751!
        Me.Label236.Name = "Label236"
        Me.Label236.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label236.Tag = ""
        Me.Label236.Text = "Date: _______________"
        Me.Label236.Top = 5.415998!
        Me.Label236.Width = 1.993!
        '
        'Label220
        '
        Me.Label220.Height = 0.2210004!
        Me.Label220.HyperLink = Nothing
        Me.Label220.Left = 3.032!
        Me.Label220.Name = "Label220"
        Me.Label220.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center"
        Me.Label220.Tag = ""
        Me.Label220.Text = "FOR AGENCY USE ONLY"
        Me.Label220.Top = 2.311!
        Me.Label220.Width = 2.114002!
        '
        'Label29
        '
        Me.Label29.Height = 0.15625!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 3.890001!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 1"
        Me.Label29.Tag = ""
        Me.Label29.Text = "Yes"
        Me.Label29.Top = 2.843!
        Me.Label29.Width = 0.3279998!
        '
        'Line18
        '
        Me.Line18.Height = 0.0!
        Me.Line18.Left = 4.250001!
        Me.Line18.LineWeight = 0.0!
        Me.Line18.Name = "Line18"
        Me.Line18.Tag = ""
        Me.Line18.Top = 2.998998!
        Me.Line18.Width = 0.3910003!
        Me.Line18.X1 = 4.250001!
        Me.Line18.X2 = 4.641001!
        Me.Line18.Y1 = 2.998998!
        Me.Line18.Y2 = 2.998998!
        '
        'Label30
        '
        Me.Label30.Height = 0.15625!
        Me.Label30.HyperLink = Nothing
        Me.Label30.Left = 4.656001!
        Me.Label30.Name = "Label30"
        Me.Label30.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 1"
        Me.Label30.Tag = ""
        Me.Label30.Text = "No"
        Me.Label30.Top = 2.843!
        Me.Label30.Width = 0.3279999!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 2.668001!
        Me.Line2.LineWeight = 0.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 4.124997!
        Me.Line2.Width = 1.0!
        Me.Line2.X1 = 2.668001!
        Me.Line2.X2 = 3.668001!
        Me.Line2.Y1 = 4.124997!
        Me.Line2.Y2 = 4.124997!
        '
        'Label33
        '
        Me.Label33.Height = 0.1770002!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 0.126!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label33.Tag = ""
        Me.Label33.Text = "American Indian or Alaska Native  ____"
        Me.Label33.Top = 0.6990001!
        Me.Label33.Width = 2.562!
        '
        'Label34
        '
        Me.Label34.Height = 0.1770002!
        Me.Label34.HyperLink = Nothing
        Me.Label34.Left = 0.126!
        Me.Label34.Name = "Label34"
        Me.Label34.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label34.Tag = ""
        Me.Label34.Text = "Asian ____"
        Me.Label34.Top = 0.876!
        Me.Label34.Width = 1.187!
        '
        'Label35
        '
        Me.Label35.Height = 0.1770002!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 0.126!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label35.Tag = ""
        Me.Label35.Text = "Black or African American ____"
        Me.Label35.Top = 1.053!
        Me.Label35.Width = 2.49!
        '
        'Label39
        '
        Me.Label39.Height = 0.1770002!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 0.126!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label39.Tag = ""
        Me.Label39.Text = "Native Hawaiian or Other Pacific Islander  ____"
        Me.Label39.Top = 1.272001!
        Me.Label39.Width = 3.536!
        '
        'Label40
        '
        Me.Label40.Height = 0.1770002!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 0.126!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label40.Tag = ""
        Me.Label40.Text = "Hispanic or Latino ____"
        Me.Label40.Top = 1.738!
        Me.Label40.Width = 1.711!
        '
        'Label41
        '
        Me.Label41.Height = 0.1770002!
        Me.Label41.HyperLink = Nothing
        Me.Label41.Left = 0.126!
        Me.Label41.Name = "Label41"
        Me.Label41.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label41.Tag = ""
        Me.Label41.Text = "Not Hispanic or Latino ____"
        Me.Label41.Top = 1.967001!
        Me.Label41.Width = 1.94!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 4.019001!
        Me.Line1.LineWeight = 0.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 4.124997!
        Me.Line1.Width = 1.0!
        Me.Line1.X1 = 4.019001!
        Me.Line1.X2 = 5.019001!
        Me.Line1.Y1 = 4.124997!
        Me.Line1.Y2 = 4.124997!
        '
        'Label42
        '
        Me.Label42.Height = 0.2499998!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 0.09400105!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set: " &
    "1"
        Me.Label42.Tag = ""
        Me.Label42.Text = "ELIGIBILITY CLASSIFICATION"
        Me.Label42.Top = 4.431998!
        Me.Label42.Width = 2.292!
        '
        'Label43
        '
        Me.Label43.Height = 0.2400004!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 1.714001!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label43.Tag = ""
        Me.Label43.Text = "Free ____________"
        Me.Label43.Top = 4.780997!
        Me.Label43.Width = 1.384!
        '
        'Label44
        '
        Me.Label44.Height = 0.2400004!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 3.168001!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label44.Tag = ""
        Me.Label44.Text = "Reduced-price _________"
        Me.Label44.Top = 4.780997!
        Me.Label44.Width = 1.724!
        '
        'Label45
        '
        Me.Label45.Height = 0.2400004!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 4.959001!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label45.Tag = ""
        Me.Label45.Text = "Base __________"
        Me.Label45.Top = 4.780997!
        Me.Label45.Width = 1.573!
        '
        'txtCategoricallyFreeNo
        '
        Me.txtCategoricallyFreeNo.Height = 0.1549999!
        Me.txtCategoricallyFreeNo.Left = 5.020001!
        Me.txtCategoricallyFreeNo.Name = "txtCategoricallyFreeNo"
        Me.txtCategoricallyFreeNo.Text = "X"
        Me.txtCategoricallyFreeNo.Top = 2.842999!
        Me.txtCategoricallyFreeNo.Visible = False
        Me.txtCategoricallyFreeNo.Width = 0.3230004!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 4.984002!
        Me.Line3.LineWeight = 0.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Tag = ""
        Me.Line3.Top = 2.997999!
        Me.Line3.Width = 0.3910007!
        Me.Line3.X1 = 4.984002!
        Me.Line3.X2 = 5.375003!
        Me.Line3.Y1 = 2.997999!
        Me.Line3.Y2 = 2.997999!
        '
        'txtFosterChildYes
        '
        Me.txtFosterChildYes.Height = 0.1549999!
        Me.txtFosterChildYes.Left = 3.009001!
        Me.txtFosterChildYes.Name = "txtFosterChildYes"
        Me.txtFosterChildYes.Text = "X"
        Me.txtFosterChildYes.Top = 3.074998!
        Me.txtFosterChildYes.Visible = False
        Me.txtFosterChildYes.Width = 0.3230004!
        '
        'Label14
        '
        Me.Label14.Height = 0.15625!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 2.613001!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 1"
        Me.Label14.Tag = ""
        Me.Label14.Text = "Yes"
        Me.Label14.Top = 3.073999!
        Me.Label14.Width = 0.3279998!
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 2.973001!
        Me.Line4.LineWeight = 0.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Tag = ""
        Me.Line4.Top = 3.229998!
        Me.Line4.Width = 0.391001!
        Me.Line4.X1 = 2.973001!
        Me.Line4.X2 = 3.364002!
        Me.Line4.Y1 = 3.229998!
        Me.Line4.Y2 = 3.229998!
        '
        'Label20
        '
        Me.Label20.Height = 0.15625!
        Me.Label20.HyperLink = Nothing
        Me.Label20.Left = 3.379001!
        Me.Label20.Name = "Label20"
        Me.Label20.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 1"
        Me.Label20.Tag = ""
        Me.Label20.Text = "No"
        Me.Label20.Top = 3.073999!
        Me.Label20.Width = 0.3279999!
        '
        'txtFosterChildNo
        '
        Me.txtFosterChildNo.Height = 0.1549999!
        Me.txtFosterChildNo.Left = 3.743002!
        Me.txtFosterChildNo.Name = "txtFosterChildNo"
        Me.txtFosterChildNo.Text = "X"
        Me.txtFosterChildNo.Top = 3.073999!
        Me.txtFosterChildNo.Visible = False
        Me.txtFosterChildNo.Width = 0.3230004!
        '
        'Line5
        '
        Me.Line5.Height = 0.0!
        Me.Line5.Left = 3.707002!
        Me.Line5.LineWeight = 0.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Tag = ""
        Me.Line5.Top = 3.228999!
        Me.Line5.Width = 0.391001!
        Me.Line5.X1 = 3.707002!
        Me.Line5.X2 = 4.098003!
        Me.Line5.Y1 = 3.228999!
        Me.Line5.Y2 = 3.228999!
        '
        'txtFree
        '
        Me.txtFree.Height = 0.1549999!
        Me.txtFree.Left = 2.271001!
        Me.txtFree.Name = "txtFree"
        Me.txtFree.Text = "X"
        Me.txtFree.Top = 4.780998!
        Me.txtFree.Visible = False
        Me.txtFree.Width = 0.3230004!
        '
        'txtReducedPrice
        '
        Me.txtReducedPrice.Height = 0.1549999!
        Me.txtReducedPrice.Left = 4.333001!
        Me.txtReducedPrice.Name = "txtReducedPrice"
        Me.txtReducedPrice.Text = "X"
        Me.txtReducedPrice.Top = 4.780998!
        Me.txtReducedPrice.Visible = False
        Me.txtReducedPrice.Width = 0.3230004!
        '
        'txtBase
        '
        Me.txtBase.Height = 0.1549999!
        Me.txtBase.Left = 5.645001!
        Me.txtBase.Name = "txtBase"
        Me.txtBase.Text = "X"
        Me.txtBase.Top = 4.780998!
        Me.txtBase.Visible = False
        Me.txtBase.Width = 0.3230004!
        '
        'Label31
        '
        Me.Label31.Height = 0.1666667!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 0.1150011!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label31.Tag = ""
        Me.Label31.Text = "Household Size:"
        Me.Label31.Top = 4.172998!
        Me.Label31.Width = 1.066!
        '
        'TextBox4
        '
        Me.TextBox4.DataField = "HouseHoldSize"
        Me.TextBox4.Height = 0.166333!
        Me.TextBox4.Left = 1.219001!
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.OutputFormat = resources.GetString("TextBox4.OutputFormat")
        Me.TextBox4.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.TextBox4.Tag = ""
        Me.TextBox4.Text = "TotalHouseHoldSize"
        Me.TextBox4.Top = 4.172998!
        Me.TextBox4.Width = 1.0!
        '
        'Line6
        '
        Me.Line6.Height = 0.0!
        Me.Line6.Left = 1.219001!
        Me.Line6.LineWeight = 0.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Tag = ""
        Me.Line6.Top = 4.339996!
        Me.Line6.Width = 1.0!
        Me.Line6.X1 = 1.219001!
        Me.Line6.X2 = 2.219001!
        Me.Line6.Y1 = 4.339996!
        Me.Line6.Y2 = 4.339996!
        '
        'Label32
        '
        Me.Label32.Height = 0.1770002!
        Me.Label32.HyperLink = Nothing
        Me.Label32.Left = 0.115!
        Me.Label32.Name = "Label32"
        Me.Label32.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label32.Tag = ""
        Me.Label32.Text = "White ____"
        Me.Label32.Top = 2.203!
        Me.Label32.Width = 1.94!
        '
        'Label2
        '
        Me.Label2.Height = 1.929!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.05299999!
        Me.Label2.LineSpacing = 1.0!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label2.Tag = "DetailType=2"
        Me.Label2.Text = resources.GetString("Label2.Text")
        Me.Label2.Top = 4.884!
        Me.Label2.Width = 7.417!
        '
        'DetailTypeHeader
        '
        Me.DetailTypeHeader.BackColor = System.Drawing.Color.White
        Me.DetailTypeHeader.CanShrink = True
        Me.DetailTypeHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox6, Me.Label27, Me.Label28, Me.Label12, Me.txtPageThree, Me.TextBox3, Me.Label393, Me.Label419, Me.txtDetailTypeHeader, Me.Label392, Me.Label36, Me.Box468, Me.txtCaseNumber, Me.Label37, Me.Box469, Me.txtCalWORKsID, Me.Label38, Me.Box470, Me.Label47, Me.txtFDPIRID, Me.Line13, Me.Label3, Me.Shape5, Me.Box71, Me.Box70, Me.Box69, Me.Box56, Me.Label76, Me.Label78, Me.Label80, Me.Label79, Me.Box54, Me.Label55, Me.Label21})
        Me.DetailTypeHeader.DataField = "DetailType"
        Me.DetailTypeHeader.Height = 4.890418!
        Me.DetailTypeHeader.Name = "DetailTypeHeader"
        '
        'TextBox6
        '
        Me.TextBox6.Height = 0.167!
        Me.TextBox6.Left = 5.633!
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Style = "font-size: 9pt; font-weight: bold; text-align: right; ddo-char-set: 1"
        Me.TextBox6.Text = "do not"
        Me.TextBox6.Top = 0.665!
        Me.TextBox6.Width = 0.46!
        '
        'Label27
        '
        Me.Label27.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label27.Height = 0.1980007!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 0.208!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; white-space: n" &
    "owrap; ddo-char-set: 1"
        Me.Label27.Tag = "DetailType=1"
        Me.Label27.Text = "Program"
        Me.Label27.Top = 1.263!
        Me.Label27.Width = 2.802!
        '
        'Label28
        '
        Me.Label28.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label28.Height = 0.1980007!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 3.167!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; white-space: n" &
    "owrap; ddo-char-set: 1"
        Me.Label28.Tag = "DetailType=1"
        Me.Label28.Text = "Case Number"
        Me.Label28.Top = 1.263!
        Me.Label28.Width = 2.969!
        '
        'Label12
        '
        Me.Label12.Height = 0.5000002!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 2.514571E-07!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label12.Tag = ""
        Me.Label12.Text = resources.GetString("Label12.Text")
        Me.Label12.Top = 3.673!
        Me.Label12.Width = 7.375!
        '
        'txtPageThree
        '
        Me.txtPageThree.Height = 0.167!
        Me.txtPageThree.Left = 3.220001!
        Me.txtPageThree.Name = "txtPageThree"
        Me.txtPageThree.Style = "font-size: 9pt; font-weight: bold; text-align: left; ddo-char-set: 1"
        Me.txtPageThree.Text = "zero"
        Me.txtPageThree.Top = 3.673!
        Me.txtPageThree.Width = 0.348!
        '
        'TextBox3
        '
        Me.TextBox3.Height = 0.167!
        Me.TextBox3.Left = 5.432002!
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "font-size: 9pt; font-weight: bold; text-align: left; ddo-char-set: 1"
        Me.TextBox3.Text = "no  income"
        Me.TextBox3.Top = 3.673!
        Me.TextBox3.Width = 0.7190003!
        '
        'Label393
        '
        Me.Label393.Height = 0.5209998!
        Me.Label393.HyperLink = Nothing
        Me.Label393.Left = 2.523884E-07!
        Me.Label393.Name = "Label393"
        Me.Label393.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label393.Tag = ""
        Me.Label393.Text = resources.GetString("Label393.Text")
        Me.Label393.Top = 2.605!
        Me.Label393.Width = 7.375!
        '
        'Label419
        '
        Me.Label419.Height = 0.636!
        Me.Label419.HyperLink = Nothing
        Me.Label419.Left = 0.027!
        Me.Label419.Name = "Label419"
        Me.Label419.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label419.Tag = ""
        Me.Label419.Text = resources.GetString("Label419.Text")
        Me.Label419.Top = 0.5!
        Me.Label419.Width = 7.400001!
        '
        'txtDetailTypeHeader
        '
        Me.txtDetailTypeHeader.DataField = "DetailType"
        Me.txtDetailTypeHeader.Height = 0.15625!
        Me.txtDetailTypeHeader.Left = 5.910001!
        Me.txtDetailTypeHeader.Name = "txtDetailTypeHeader"
        Me.txtDetailTypeHeader.Style = "background-color: Chartreuse; color: Black; font-size: 8pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap"
        Me.txtDetailTypeHeader.Tag = ""
        Me.txtDetailTypeHeader.Text = "DetailType"
        Me.txtDetailTypeHeader.Top = 0.01000001!
        Me.txtDetailTypeHeader.Visible = False
        Me.txtDetailTypeHeader.Width = 1.5!
        '
        'Label392
        '
        Me.Label392.Height = 0.1666667!
        Me.Label392.HyperLink = Nothing
        Me.Label392.Left = 2.514571E-07!
        Me.Label392.Name = "Label392"
        Me.Label392.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label392.Tag = ""
        Me.Label392.Text = "3. INCOME"
        Me.Label392.Top = 2.335!
        Me.Label392.Width = 2.3125!
        '
        'Label36
        '
        Me.Label36.Height = 0.1666667!
        Me.Label36.HyperLink = Nothing
        Me.Label36.Left = 0.027!
        Me.Label36.Name = "Label36"
        Me.Label36.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set: " &
    "1"
        Me.Label36.Tag = ""
        Me.Label36.Text = "2.  BENEFITS"
        Me.Label36.Top = 0.271!
        Me.Label36.Width = 1.446!
        '
        'Box468
        '
        Me.Box468.BackColor = System.Drawing.Color.White
        Me.Box468.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box468.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box468.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box468.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box468.Height = 0.25!
        Me.Box468.Left = 0.01!
        Me.Box468.LineWeight = 0.0!
        Me.Box468.Name = "Box468"
        Me.Box468.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box468.Tag = ""
        Me.Box468.Top = 1.461167!
        Me.Box468.Width = 7.5!
        '
        'txtCaseNumber
        '
        Me.txtCaseNumber.DataField = "FoodProgramCaseNumber"
        Me.txtCaseNumber.Height = 0.1666667!
        Me.txtCaseNumber.Left = 3.167!
        Me.txtCaseNumber.Name = "txtCaseNumber"
        Me.txtCaseNumber.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.txtCaseNumber.Tag = ""
        Me.txtCaseNumber.Text = "FoodProgramCaseNumber"
        Me.txtCaseNumber.Top = 1.492!
        Me.txtCaseNumber.Width = 1.875!
        '
        'Label37
        '
        Me.Label37.Height = 0.15625!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 0.2079168!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label37.Tag = ""
        Me.Label37.Text = "CalFresh"
        Me.Label37.Top = 1.492417!
        Me.Label37.Width = 1.385417!
        '
        'Box469
        '
        Me.Box469.BackColor = System.Drawing.Color.White
        Me.Box469.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box469.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box469.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box469.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box469.Height = 0.25!
        Me.Box469.Left = 0.01!
        Me.Box469.LineWeight = 0.0!
        Me.Box469.Name = "Box469"
        Me.Box469.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box469.Tag = ""
        Me.Box469.Top = 1.711167!
        Me.Box469.Width = 7.498!
        '
        'txtCalWORKsID
        '
        Me.txtCalWORKsID.DataField = "CalWORKsID"
        Me.txtCalWORKsID.Height = 0.1666667!
        Me.txtCalWORKsID.Left = 3.167!
        Me.txtCalWORKsID.Name = "txtCalWORKsID"
        Me.txtCalWORKsID.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.txtCalWORKsID.Tag = ""
        Me.txtCalWORKsID.Text = "CalWORKsID"
        Me.txtCalWORKsID.Top = 1.752!
        Me.txtCalWORKsID.Width = 1.875!
        '
        'Label38
        '
        Me.Label38.Height = 0.1666667!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 0.2079168!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label38.Tag = ""
        Me.Label38.Text = "CalWORKs"
        Me.Label38.Top = 1.742417!
        Me.Label38.Width = 1.385417!
        '
        'Box470
        '
        Me.Box470.BackColor = System.Drawing.Color.White
        Me.Box470.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box470.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box470.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box470.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box470.Height = 0.25!
        Me.Box470.Left = 0.01!
        Me.Box470.LineWeight = 0.0!
        Me.Box470.Name = "Box470"
        Me.Box470.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box470.Tag = ""
        Me.Box470.Top = 1.961167!
        Me.Box470.Width = 7.498!
        '
        'Label47
        '
        Me.Label47.Height = 0.1666667!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 0.2079168!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label47.Tag = ""
        Me.Label47.Text = "FDPIR"
        Me.Label47.Top = 1.992417!
        Me.Label47.Width = 1.385417!
        '
        'txtFDPIRID
        '
        Me.txtFDPIRID.DataField = "FDPIRID"
        Me.txtFDPIRID.Height = 0.1666667!
        Me.txtFDPIRID.Left = 3.167!
        Me.txtFDPIRID.Name = "txtFDPIRID"
        Me.txtFDPIRID.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.txtFDPIRID.Tag = ""
        Me.txtFDPIRID.Text = "FDPIRID"
        Me.txtFDPIRID.Top = 1.992!
        Me.txtFDPIRID.Width = 3.385!
        '
        'Line13
        '
        Me.Line13.Height = 0.947832!
        Me.Line13.Left = 3.091!
        Me.Line13.LineWeight = 1.5!
        Me.Line13.Name = "Line13"
        Me.Line13.Top = 1.263168!
        Me.Line13.Width = 0.0!
        Me.Line13.X1 = 3.091!
        Me.Line13.X2 = 3.091!
        Me.Line13.Y1 = 2.211!
        Me.Line13.Y2 = 1.263168!
        '
        'Label3
        '
        Me.Label3.Height = 0.3329996!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 2.514571E-07!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label3.Tag = ""
        Me.Label3.Text = "Check here if this household receives no income. __________________________________________Go to Section 4. "
        Me.Label3.Top = 3.231!
        Me.Label3.Width = 7.375!
        '
        'Shape5
        '
        Me.Shape5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape5.Height = 0.1979997!
        Me.Shape5.Left = 0.01000001!
        Me.Shape5.LineWeight = 0.0!
        Me.Shape5.Name = "Shape5"
        Me.Shape5.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape5.Tag = ""
        Me.Shape5.Top = 1.263!
        Me.Shape5.Width = 7.5!
        '
        'Box71
        '
        Me.Box71.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box71.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box71.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box71.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box71.Height = 0.58!
        Me.Box71.Left = 6.218585!
        Me.Box71.LineWeight = 0.0!
        Me.Box71.Name = "Box71"
        Me.Box71.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box71.Tag = "DetailType=2"
        Me.Box71.Top = 4.299584!
        Me.Box71.Width = 1.271084!
        '
        'Box70
        '
        Me.Box70.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box70.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box70.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box70.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box70.Height = 0.58!
        Me.Box70.Left = 4.916501!
        Me.Box70.LineWeight = 0.0!
        Me.Box70.Name = "Box70"
        Me.Box70.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box70.Tag = ""
        Me.Box70.Top = 4.299584!
        Me.Box70.Width = 1.3!
        '
        'Box69
        '
        Me.Box69.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box69.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box69.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box69.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box69.Height = 0.58!
        Me.Box69.Left = 3.614417!
        Me.Box69.LineWeight = 0.0!
        Me.Box69.Name = "Box69"
        Me.Box69.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box69.Tag = "DetailType=2"
        Me.Box69.Top = 4.299584!
        Me.Box69.Width = 1.3!
        '
        'Box56
        '
        Me.Box56.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box56.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box56.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box56.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box56.Height = 0.58!
        Me.Box56.Left = 2.312334!
        Me.Box56.LineWeight = 0.0!
        Me.Box56.Name = "Box56"
        Me.Box56.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box56.Tag = "DetailType=2"
        Me.Box56.Top = 4.299584!
        Me.Box56.Width = 1.3!
        '
        'Label76
        '
        Me.Label76.Height = 0.4583333!
        Me.Label76.HyperLink = Nothing
        Me.Label76.Left = 2.375667!
        Me.Label76.Name = "Label76"
        Me.Label76.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center; ddo-char-set" &
    ": 1"
        Me.Label76.Tag = "DetailType=2"
        Me.Label76.Text = "EARNINGS FROM WORK BEFORE DEDUCTIONS"
        Me.Label76.Top = 4.361999!
        Me.Label76.Width = 1.15!
        '
        'Label78
        '
        Me.Label78.Height = 0.4583333!
        Me.Label78.HyperLink = Nothing
        Me.Label78.Left = 3.666667!
        Me.Label78.Name = "Label78"
        Me.Label78.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center; ddo-char-set:" &
    " 1"
        Me.Label78.Tag = "DetailType=2"
        Me.Label78.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CHILD SUPPORT, ALIMONY"
        Me.Label78.Top = 4.361999!
        Me.Label78.Width = 1.15!
        '
        'Label80
        '
        Me.Label80.Height = 0.4583333!
        Me.Label80.HyperLink = Nothing
        Me.Label80.Left = 6.308669!
        Me.Label80.Name = "Label80"
        Me.Label80.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center; ddo-char-set" &
    ": 1"
        Me.Label80.Tag = "DetailType=2"
        Me.Label80.Text = "EARNINGS FROM ANY OTHER INCOME"
        Me.Label80.Top = 4.361999!
        Me.Label80.Width = 1.15!
        '
        'Label79
        '
        Me.Label79.Height = 0.58!
        Me.Label79.HyperLink = Nothing
        Me.Label79.Left = 4.979001!
        Me.Label79.Name = "Label79"
        Me.Label79.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center; ddo-char-set:" &
    " 1"
        Me.Label79.Tag = "DetailType=2"
        Me.Label79.Text = "PAYMENTS FROM PENSIONS, RETIREMENT,      SOCIAL SECURITY"
        Me.Label79.Top = 4.31!
        Me.Label79.Width = 1.15!
        '
        'Box54
        '
        Me.Box54.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box54.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box54.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box54.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box54.Height = 0.58!
        Me.Box54.Left = 0.02000025!
        Me.Box54.LineWeight = 0.0!
        Me.Box54.Name = "Box54"
        Me.Box54.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box54.Tag = "DetailType=2"
        Me.Box54.Top = 4.3!
        Me.Box54.Width = 2.291667!
        '
        'Label55
        '
        Me.Label55.Height = 0.4058328!
        Me.Label55.HyperLink = Nothing
        Me.Label55.Left = 0.06233402!
        Me.Label55.Name = "Label55"
        Me.Label55.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center; ddo-char-set:" &
    " 1"
        Me.Label55.Tag = "DetailType=2"
        Me.Label55.Text = "NAMES OF ALL HOUSEHOLD MEMBERS (INCLUDE THE CHILDREN LISTED ABOVE)"
        Me.Label55.Top = 4.414167!
        Me.Label55.Width = 2.208333!
        '
        'Label21
        '
        Me.Label21.Height = 0.1979167!
        Me.Label21.HyperLink = Nothing
        Me.Label21.Left = 0.05!
        Me.Label21.Name = "Label21"
        Me.Label21.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label21.Tag = "DetailType=1"
        Me.Label21.Text = "*If all children listed are foster children, go to Section 4."
        Me.Label21.Top = 0.01!
        Me.Label21.Width = 4.092!
        '
        'DetailTypeFooter
        '
        Me.DetailTypeFooter.BackColor = System.Drawing.Color.White
        Me.DetailTypeFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtDetailTypeFooter, Me.txtFamilyID, Me.txtChildID})
        Me.DetailTypeFooter.Height = 0.375!
        Me.DetailTypeFooter.Name = "DetailTypeFooter"
        '
        'txtDetailTypeFooter
        '
        Me.txtDetailTypeFooter.DataField = "DetailType"
        Me.txtDetailTypeFooter.Height = 0.15625!
        Me.txtDetailTypeFooter.Left = 5.541667!
        Me.txtDetailTypeFooter.Name = "txtDetailTypeFooter"
        Me.txtDetailTypeFooter.Style = "background-color: PaleGreen; color: Black; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.txtDetailTypeFooter.Tag = ""
        Me.txtDetailTypeFooter.Text = "DetailType"
        Me.txtDetailTypeFooter.Top = 0.0!
        Me.txtDetailTypeFooter.Visible = False
        Me.txtDetailTypeFooter.Width = 1.5!
        '
        'txtFamilyID
        '
        Me.txtFamilyID.DataField = "FamilyID"
        Me.txtFamilyID.Height = 0.1666667!
        Me.txtFamilyID.Left = 4.25!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtFamilyID.Tag = ""
        Me.txtFamilyID.Text = "FamilyID"
        Me.txtFamilyID.Top = 0.0!
        Me.txtFamilyID.Visible = False
        Me.txtFamilyID.Width = 0.5833333!
        '
        'txtChildID
        '
        Me.txtChildID.DataField = "ChildID"
        Me.txtChildID.Height = 0.1666667!
        Me.txtChildID.Left = 4.833333!
        Me.txtChildID.Name = "txtChildID"
        Me.txtChildID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtChildID.Tag = ""
        Me.txtChildID.Text = "ChildID"
        Me.txtChildID.Top = 0.0!
        Me.txtChildID.Visible = False
        Me.txtChildID.Width = 0.5416667!
        '
        'PrimaryLastNameHeader
        '
        Me.PrimaryLastNameHeader.DataField = "PrimaryLastName"
        Me.PrimaryLastNameHeader.Height = 0.0!
        Me.PrimaryLastNameHeader.Name = "PrimaryLastNameHeader"
        '
        'PrimaryLastNameFooter
        '
        Me.PrimaryLastNameFooter.Height = 0.0!
        Me.PrimaryLastNameFooter.KeepTogether = True
        Me.PrimaryLastNameFooter.Name = "PrimaryLastNameFooter"
        Me.PrimaryLastNameFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Height = 0.0!
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.Visible = False
        '
        'gfPageThree
        '
        Me.gfPageThree.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox1, Me.Label19, Me.Label6, Me.Label4, Me.Label16, Me.TextBox2, Me.Label5, Me.Label7, Me.Label17, Me.Label18, Me.Label22, Me.Label23, Me.Label24, Me.Label25, Me.Label26})
        Me.gfPageThree.Height = 5.00009!
        Me.gfPageThree.Name = "gfPageThree"
        Me.gfPageThree.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.Before
        '
        'TextBox1
        '
        Me.TextBox1.Height = 2.237!
        Me.TextBox1.Left = 0.071!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "font-size: 10pt; ddo-char-set: 1"
        Me.TextBox1.Text = resources.GetString("TextBox1.Text")
        Me.TextBox1.Top = 0.707!
        Me.TextBox1.Width = 7.397!
        '
        'Label19
        '
        Me.Label19.Height = 0.3130001!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 3.75!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "color: MediumBlue; font-size: 10pt; font-weight: normal; text-align: left; text-d" &
    "ecoration: underline; ddo-char-set: 1"
        Me.Label19.Tag = ""
        Me.Label19.Text = "USDA Program Discrimination Complaint Form"
        Me.Label19.Top = 2.631!
        Me.Label19.Width = 3.085!
        '
        'Label6
        '
        Me.Label6.Height = 0.6590001!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.01!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label6.Tag = ""
        Me.Label6.Text = resources.GetString("Label6.Text")
        Me.Label6.Top = 2.777!
        Me.Label6.Width = 7.442!
        '
        'Label4
        '
        Me.Label4.Height = 0.2189998!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 1.473!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: MediumBlue; font-size: 10pt; font-weight: normal; text-align: left; text-de" &
    "coration: underline; ddo-char-set: 1"
        Me.Label4.Tag = ""
        Me.Label4.Text = "http://www.ascr.usda.gov/complaint_filing_cust.html "
        Me.Label4.Top = 2.777!
        Me.Label4.Width = 3.235!
        '
        'Label16
        '
        Me.Label16.Height = 0.177!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 1.202!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label16.Tag = ""
        Me.Label16.Text = "(1)       Mail:     " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label16.Top = 3.36!
        Me.Label16.Width = 0.7959998!
        '
        'TextBox2
        '
        Me.TextBox2.Height = 0.335!
        Me.TextBox2.Left = 0.0!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "font-size: 10pt; font-weight: bold; text-align: center; ddo-char-set: 1"
        Me.TextBox2.Text = "U.S. DEPARTMENT OF AGRICULTURE NONDISCRIMINATION STATEMENT"
        Me.TextBox2.Top = 0.237!
        Me.TextBox2.Width = 7.5!
        '
        'Label5
        '
        Me.Label5.Height = 0.2190005!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 2.292!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: MediumBlue; font-size: 9.75pt; font-weight: normal; text-align: left; text-" &
    "decoration: none; ddo-char-set: 0"
        Me.Label5.Tag = ""
        Me.Label5.Text = "program.intake@usda.gov"
        Me.Label5.Top = 4.316!
        Me.Label5.Width = 2.395833!
        '
        'Label7
        '
        Me.Label7.Height = 0.1666667!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 2.483!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label7.Tag = ""
        Me.Label7.Text = "This institution is an equal opportunity provider."
        Me.Label7.Top = 4.593!
        Me.Label7.Width = 4.66!
        '
        'Label17
        '
        Me.Label17.Height = 0.1770001!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 1.202!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label17.Tag = ""
        Me.Label17.Text = "(2)       Fax:     " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label17.Top = 4.055!
        Me.Label17.Width = 0.796!
        '
        'Label18
        '
        Me.Label18.Height = 0.1770001!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 1.202!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label18.Tag = ""
        Me.Label18.Text = "(3)       E-Mail:     " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label18.Top = 4.306!
        Me.Label18.Width = 0.982!
        '
        'Label22
        '
        Me.Label22.Height = 0.1770001!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 2.292!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label22.Tag = ""
        Me.Label22.Text = "U.S. Department of Agriculture"
        Me.Label22.Top = 3.37!
        Me.Label22.Width = 2.691!
        '
        'Label23
        '
        Me.Label23.Height = 0.1770001!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 2.292!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label23.Tag = ""
        Me.Label23.Text = "Office of the Assistant Secretary for Civil Rights"
        Me.Label23.Top = 3.517!
        Me.Label23.Width = 2.691!
        '
        'Label24
        '
        Me.Label24.Height = 0.1770001!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 2.292!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label24.Tag = ""
        Me.Label24.Text = "1400 Independence Avenue, SW"
        Me.Label24.Top = 3.664!
        Me.Label24.Width = 2.691!
        '
        'Label25
        '
        Me.Label25.Height = 0.1770001!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 2.292!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label25.Tag = ""
        Me.Label25.Text = "Washington, D.C. 20250-9410"
        Me.Label25.Top = 3.811!
        Me.Label25.Width = 2.691!
        '
        'Label26
        '
        Me.Label26.Height = 0.1770001!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 2.292!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label26.Tag = ""
        Me.Label26.Text = "202-690-7442"
        Me.Label26.Top = 4.065001!
        Me.Label26.Width = 2.691!
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Height = 0.0!
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'MessageFooter
        '
        Me.MessageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label459, Me.Label2, Me.Label161, Me.Label159, Me.Label160, Me.Label406, Me.Label407, Me.txtPrimarySSN, Me.Label177, Me.Label162, Me.Label179, Me.Label15})
        Me.MessageFooter.Height = 6.813!
        Me.MessageFooter.Name = "MessageFooter"
        '
        'Label459
        '
        Me.Label459.Height = 0.219!
        Me.Label459.HyperLink = Nothing
        Me.Label459.Left = 0.01999999!
        Me.Label459.Name = "Label459"
        Me.Label459.Style = "color: Black; font-family: Arial; font-size: 9.75pt; font-weight: bold; text-alig" &
    "n: left; ddo-char-set: 0"
        Me.Label459.Tag = "DetailType=2"
        Me.Label459.Text = "Last Four Digits of SSN:  ___________________________________________"
        Me.Label459.Top = 1.743!
        Me.Label459.Width = 4.926001!
        '
        'Label161
        '
        Me.Label161.Height = 0.9580001!
        Me.Label161.HyperLink = Nothing
        Me.Label161.Left = 0.03099999!
        Me.Label161.Name = "Label161"
        Me.Label161.Style = "color: Black; font-size: 10pt; font-style: normal; font-weight: normal; text-align" &
    ": left; ddo-char-set: 1"
        Me.Label161.Tag = "DetailType=2"
        Me.Label161.Text = resources.GetString("Label161.Text")
        Me.Label161.Top = 0.396!
        Me.Label161.Width = 7.416667!
        '
        'Label159
        '
        Me.Label159.Height = 0.1666667!
        Me.Label159.HyperLink = Nothing
        Me.Label159.Left = 0.05199999!
        Me.Label159.Name = "Label159"
        Me.Label159.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label159.Tag = "DetailType=2"
        Me.Label159.Text = "4.  LAST FOUR DIGITS OF SOCIAL SECURITY NUMBER (SSN) AND SIGNATURE"
        Me.Label159.Top = 0.0!
        Me.Label159.Width = 7.375!
        '
        'Label160
        '
        Me.Label160.Height = 0.1666667!
        Me.Label160.HyperLink = Nothing
        Me.Label160.Left = 0.03099999!
        Me.Label160.Name = "Label160"
        Me.Label160.Style = "color: Black; font-size: 10pt; font-style: normal; font-weight: normal; text-align" &
    ": left; ddo-char-set: 1"
        Me.Label160.Tag = "DetailType=2"
        Me.Label160.Text = "PENALTIES FOR MISREPRESENTATION:"
        Me.Label160.Top = 0.396!
        Me.Label160.Width = 3.06!
        '
        'Label406
        '
        Me.Label406.Height = 2.013!
        Me.Label406.HyperLink = Nothing
        Me.Label406.Left = 0.03099999!
        Me.Label406.LineSpacing = 1.0!
        Me.Label406.Name = "Label406"
        Me.Label406.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label406.Tag = "DetailType=2"
        Me.Label406.Text = resources.GetString("Label406.Text")
        Me.Label406.Top = 2.686!
        Me.Label406.Width = 7.417!
        '
        'Label407
        '
        Me.Label407.Height = 0.1666667!
        Me.Label407.HyperLink = Nothing
        Me.Label407.Left = -7.450581E-09!
        Me.Label407.Name = "Label407"
        Me.Label407.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center; ddo-char-set" &
    ": 1"
        Me.Label407.Tag = "DetailType=2"
        Me.Label407.Text = "PRIVACY ACT STATEMENT"
        Me.Label407.Top = 2.519!
        Me.Label407.Width = 7.416!
        '
        'txtPrimarySSN
        '
        Me.txtPrimarySSN.DataField = "PrimarySSN"
        Me.txtPrimarySSN.Height = 0.157!
        Me.txtPrimarySSN.Left = 1.624!
        Me.txtPrimarySSN.Name = "txtPrimarySSN"
        Me.txtPrimarySSN.Style = "color: Black; font-family: Arial; font-size: 9.75pt; font-weight: bold; text-alig" &
    "n: left; ddo-char-set: 0"
        Me.txtPrimarySSN.Tag = "DetailType=2"
        Me.txtPrimarySSN.Text = "=IIf(Len(FormatField([PrimarySSN],""SSN""))>4,Right(FormatField([PrimarySSN],""SSN" &
    """),4),'')"
        Me.txtPrimarySSN.Top = 1.722!
        Me.txtPrimarySSN.Width = 2.041667!
        '
        'Label177
        '
        Me.Label177.Height = 0.2389999!
        Me.Label177.HyperLink = Nothing
        Me.Label177.Left = 0.03199998!
        Me.Label177.Name = "Label177"
        Me.Label177.Style = "color: Black; font-family: Arial; font-size: 9.75pt; font-weight: bold; text-alig" &
    "n: left; ddo-char-set: 0"
        Me.Label177.Tag = "DetailType=2"
        Me.Label177.Text = "Printed Name: _________________________________________________________________________________"
        Me.Label177.Top = 1.483!
        Me.Label177.Width = 7.2285!
        '
        'Label162
        '
        Me.Label162.Height = 0.2600002!
        Me.Label162.HyperLink = Nothing
        Me.Label162.Left = 0.01999999!
        Me.Label162.Name = "Label162"
        Me.Label162.Style = "color: Black; font-family: Arial; font-size: 9.75pt; font-weight: bold; text-alig" &
    "n: left; ddo-char-set: 0"
        Me.Label162.Tag = "DetailType=2"
        Me.Label162.Text = "Signature of Parent/Guardian: ____________________________________________________________________"
        Me.Label162.Top = 1.962!
        Me.Label162.Width = 7.2295!
        '
        'Label179
        '
        Me.Label179.Height = 0.24!
        Me.Label179.HyperLink = Nothing
        Me.Label179.Left = 0.01999999!
        Me.Label179.Name = "Label179"
        Me.Label179.Style = "color: Black; font-family: Arial; font-size: 9.75pt; font-weight: bold; text-alig" &
    "n: left; ddo-char-set: 0"
        Me.Label179.Tag = "DetailType=2"
        Me.Label179.Text = "Date: _________________________________________________________________________________________"
        Me.Label179.Top = 2.129!
        Me.Label179.Width = 7.229001!
        '
        'Label15
        '
        Me.Label15.Height = 0.1779996!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 4.874!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "color: Black; font-family: Arial; font-size: 9.75pt; font-weight: bold; text-align" &
    ": left; ddo-char-set: 0"
        Me.Label15.Tag = "DetailType=2"
        Me.Label15.Text = "No SSN: _____________________"
        Me.Label15.Top = 1.743!
        Me.Label15.Width = 2.374501!
        '
        'FoodProgramApplicationReport
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ZalbeTo\Documents\CARERepor" &
    "ts2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFoodProgramApplication]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.55!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.533251!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.PrimaryLastNameHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.FamilyIDHeader)
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.DetailTypeHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.DetailTypeFooter)
        Me.Sections.Add(Me.MessageFooter)
        Me.Sections.Add(Me.FamilyIDFooter)
        Me.Sections.Add(Me.gfPageThree)
        Me.Sections.Add(Me.PrimaryLastNameFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-" &
            "size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtSSIncome, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDetailType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildLastNameTop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherIncome, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildSupportIncome, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildFirstNameTop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWorkIncome, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDetailTypeDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCounter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildMInitialTop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFosterChild, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label466, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text384, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCenterAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCenterPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCenterName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyIDHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label380, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label381, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label382, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label383, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label385, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label387, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label388, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label402, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label464, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCategoricallyFreeYes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label222, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalHouseHoldIncome, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label408, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label190, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label411, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label415, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label486, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label492, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label493, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label221, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label223, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label416, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label417, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label234, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label236, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label220, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCategoricallyFreeNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFosterChildYes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFosterChildNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReducedPrice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBase, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPageThree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label393, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label419, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDetailTypeHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label392, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCaseNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalWORKsID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFDPIRID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDetailTypeFooter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label459, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label161, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label159, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label160, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label406, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label407, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrimarySSN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label177, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label162, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label179, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

#End Region

End Class
