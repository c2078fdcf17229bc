Partial Class FoodProgramApplicationReport_English
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Required method for Designer support - do not modify
    ''' the contents of this method with the code editor.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FoodProgramApplicationReport_English))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.DetailEnglish = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Box507English = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Shape3English = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtSSIncomeEnglish = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box499English = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtDetailTypeEnglish = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box517English = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtChildLastNameTopEnglish = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildNameEnglish = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtOtherIncomeEnglish = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildSupportIncomeEnglish = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box515English = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtChildFirstNameTopEnglish = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box516English = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtWorkIncomeEnglish = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Shape4English = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box508English = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box518English = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtDetailTypeDetailEnglish = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCounterEnglish = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label8English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label9English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtChildMInitialTopEnglish = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFosterChildEnglish = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PageFooterEnglish = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.FamilyIDHeaderEnglish = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Label1English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label46English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label466English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text384English = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCenterAddressEnglish = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCenterPhoneEnglish = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtCenterNameEnglish = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyIDHeaderEnglish = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label380English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label381English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label382English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label383English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label385English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label387English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label388English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line389English = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line390English = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label402English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line403English = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label13English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label464English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line9English = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line10English = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line11English = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Box463English = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.FamilyIDFooterEnglish = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtCategoricallyFreeYesEnglish = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label222English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtTotalHouseHoldIncomeEnglish = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label408English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label190English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label411English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label415English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label486English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label492English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label493English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label221English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label223English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label416English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label417English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label234English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label236English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label220English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label29English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line18English = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label30English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2English = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label33English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label34English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label35English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label39English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label40English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label41English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1English = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label42English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label43English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label44English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label45English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtCategoricallyFreeNo = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line3English = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtFosterChildYesEnglish = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label14English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line4English = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label20English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFosterChildNoEnglish = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line5English = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtFreeEnglish = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtReducedPriceEnglish = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtBaseEnglish = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label31English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox4English = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line6English = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label32English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.DetailTypeHeaderEnglish = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.TextBox6English = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label27English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label28English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label12English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPageThreeEnglish = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3English = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label393English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label419English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtDetailTypeHeaderEnglish = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label392English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label36English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box468English = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtCaseNumberEnglish = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label37English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box469English = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.txtCalWORKsIDEnglish = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label38English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box470English = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label47English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtFDPIRIDEnglish = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line13English = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label3English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Shape5English = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box71English = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box70English = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box69English = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Box56English = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label76English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label78English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label80English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label79English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box54English = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label55English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label21English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.DetailTypeFooterEnglish = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.txtDetailTypeFooterEnglish = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtFamilyIDEnglish = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtChildIDEnglish = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.PrimaryLastNameHeaderEnglish = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.PrimaryLastNameFooterEnglish = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.GroupHeader1English = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.gfPageThreeEnglish = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.TextBox1English = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label19English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label16English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.TextBox2English = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label5English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label22English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label23English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label24English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label25English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label26English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.GroupHeader2English = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.MessageFooterEnglish = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label459English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label161English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label159English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label160English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label406English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label407English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.txtPrimarySSNEnglish = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label177English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label162English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label179English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label15English = New GrapeCity.ActiveReports.SectionReportModel.Label()
        CType(Me.txtSSIncomeEnglish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDetailTypeEnglish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildLastNameTopEnglish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildNameEnglish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOtherIncomeEnglish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildSupportIncomeEnglish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildFirstNameTopEnglish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWorkIncomeEnglish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDetailTypeDetailEnglish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCounterEnglish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildMInitialTopEnglish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFosterChildEnglish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label466English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text384English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCenterAddressEnglish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCenterPhoneEnglish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCenterNameEnglish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyIDHeaderEnglish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label380English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label381English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label382English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label383English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label385English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label387English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label388English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label402English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label464English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCategoricallyFreeYesEnglish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label222English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalHouseHoldIncomeEnglish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label408English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label190English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label411English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label415English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label486English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label492English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label493English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label221English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label223English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label416English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label417English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label234English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label236English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label220English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label40English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCategoricallyFreeNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFosterChildYesEnglish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFosterChildNoEnglish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFreeEnglish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReducedPriceEnglish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBaseEnglish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox4English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox6English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPageThreeEnglish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label393English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label419English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDetailTypeHeaderEnglish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label392English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCaseNumberEnglish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCalWORKsIDEnglish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label47English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFDPIRIDEnglish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label76English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label78English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label80English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label79English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label55English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDetailTypeFooterEnglish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyIDEnglish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildIDEnglish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label459English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label161English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label159English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label160English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label406English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label407English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPrimarySSNEnglish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label177English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label162English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label179English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.BackColor = System.Drawing.Color.White
        Me.PageHeader.Height = 0!
        Me.PageHeader.Name = "PageHeader"
        '
        'DetailEnglish
        '
        Me.DetailEnglish.BackColor = System.Drawing.Color.White
        Me.DetailEnglish.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box507English, Me.Shape3English, Me.txtSSIncomeEnglish, Me.txtDetailTypeEnglish, Me.Box517English, Me.txtChildLastNameTopEnglish, Me.txtChildNameEnglish, Me.txtOtherIncomeEnglish, Me.txtChildSupportIncomeEnglish, Me.Box515English, Me.txtChildFirstNameTopEnglish, Me.Box516English, Me.txtWorkIncomeEnglish, Me.Shape4English, Me.Box508English, Me.Box518English, Me.txtDetailTypeDetailEnglish, Me.txtCounterEnglish, Me.Label8English, Me.Label9English, Me.Label10English, Me.Label11English, Me.txtChildMInitialTopEnglish, Me.txtFosterChildEnglish, Me.Box499English})
        Me.DetailEnglish.Height = 0.34!
        Me.DetailEnglish.Name = "DetailEnglish"
        '
        'Box507English
        '
        Me.Box507English.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box507English.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box507English.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box507English.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box507English.Height = 0.3333333!
        Me.Box507English.Left = 0.021!
        Me.Box507English.LineWeight = 0!
        Me.Box507English.Name = "Box507English"
        Me.Box507English.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box507English.Tag = "DetailType_E=2"
        Me.Box507English.Top = 0!
        Me.Box507English.Width = 2.292!
        '
        'Shape3English
        '
        Me.Shape3English.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape3English.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape3English.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape3English.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape3English.Height = 0.3326389!
        Me.Shape3English.Left = 5.875!
        Me.Shape3English.LineWeight = 0!
        Me.Shape3English.Name = "Shape3English"
        Me.Shape3English.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape3English.Tag = "DetailType_E=1"
        Me.Shape3English.Top = 1.024455E-08!
        Me.Shape3English.Width = 1.623!
        '
        'txtSSIncomeEnglish
        '
        Me.txtSSIncomeEnglish.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSSIncomeEnglish.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSSIncomeEnglish.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSSIncomeEnglish.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSSIncomeEnglish.Height = 0.3333333!
        Me.txtSSIncomeEnglish.Left = 4.917!
        Me.txtSSIncomeEnglish.Name = "txtSSIncomeEnglish"
        Me.txtSSIncomeEnglish.OutputFormat = ""
        Me.txtSSIncomeEnglish.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: right"
        Me.txtSSIncomeEnglish.Tag = "DetailType_E=2"
        Me.txtSSIncomeEnglish.Text = "SSIncome"
        Me.txtSSIncomeEnglish.Top = 0!
        Me.txtSSIncomeEnglish.Width = 1.3!
        '
        'Box499English
        '
        Me.Box499English.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box499English.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box499English.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box499English.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box499English.Height = 0.333!
        Me.Box499English.Left = 0.02!
        Me.Box499English.LineWeight = 0!
        Me.Box499English.Name = "Box499English"
        Me.Box499English.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box499English.Tag = "DetailType_E=1"
        Me.Box499English.Top = 0!
        Me.Box499English.Width = 2.376!
        '
        'txtDetailTypeEnglish
        '
        Me.txtDetailTypeEnglish.DataField = "DetailType"
        Me.txtDetailTypeEnglish.Height = 0.15625!
        Me.txtDetailTypeEnglish.Left = 5.542!
        Me.txtDetailTypeEnglish.Name = "txtDetailTypeEnglish"
        Me.txtDetailTypeEnglish.Style = "background-color: Turquoise; color: Black; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left; white-space: nowrap"
        Me.txtDetailTypeEnglish.Tag = ""
        Me.txtDetailTypeEnglish.Text = "DetailType"
        Me.txtDetailTypeEnglish.Top = 0.082!
        Me.txtDetailTypeEnglish.Width = 1.5!
        '
        'Box517English
        '
        Me.Box517English.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box517English.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box517English.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box517English.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box517English.Height = 0.3333333!
        Me.Box517English.Left = 4.915!
        Me.Box517English.LineWeight = 0!
        Me.Box517English.Name = "Box517English"
        Me.Box517English.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box517English.Tag = "DetailType_E=2"
        Me.Box517English.Top = 0!
        Me.Box517English.Width = 1.302083!
        '
        'txtChildLastNameTopEnglish
        '
        Me.txtChildLastNameTopEnglish.DataField = "MemberLastName"
        Me.txtChildLastNameTopEnglish.Height = 0.1875!
        Me.txtChildLastNameTopEnglish.Left = 0.218!
        Me.txtChildLastNameTopEnglish.Name = "txtChildLastNameTopEnglish"
        Me.txtChildLastNameTopEnglish.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; whi" &
    "te-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtChildLastNameTopEnglish.Tag = "DetailType_E=1"
        Me.txtChildLastNameTopEnglish.Text = "MemberLastName"
        Me.txtChildLastNameTopEnglish.Top = 0.051!
        Me.txtChildLastNameTopEnglish.Width = 2.022!
        '
        'txtChildNameEnglish
        '
        Me.txtChildNameEnglish.DataField = "="" "" + [MemberName]"
        Me.txtChildNameEnglish.Height = 0.272!
        Me.txtChildNameEnglish.Left = 0.218!
        Me.txtChildNameEnglish.Name = "txtChildNameEnglish"
        Me.txtChildNameEnglish.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap"
        Me.txtChildNameEnglish.Tag = "DetailType_E=2"
        Me.txtChildNameEnglish.Text = "="" "" & [MemberName]"
        Me.txtChildNameEnglish.Top = 0!
        Me.txtChildNameEnglish.Width = 1.912!
        '
        'txtOtherIncomeEnglish
        '
        Me.txtOtherIncomeEnglish.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtOtherIncomeEnglish.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtOtherIncomeEnglish.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtOtherIncomeEnglish.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtOtherIncomeEnglish.Height = 0.3333333!
        Me.txtOtherIncomeEnglish.Left = 6.219!
        Me.txtOtherIncomeEnglish.Name = "txtOtherIncomeEnglish"
        Me.txtOtherIncomeEnglish.OutputFormat = ""
        Me.txtOtherIncomeEnglish.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.txtOtherIncomeEnglish.Tag = "DetailType_E=2"
        Me.txtOtherIncomeEnglish.Text = "OtherIncome"
        Me.txtOtherIncomeEnglish.Top = 0!
        Me.txtOtherIncomeEnglish.Width = 1.281!
        '
        'txtChildSupportIncomeEnglish
        '
        Me.txtChildSupportIncomeEnglish.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildSupportIncomeEnglish.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildSupportIncomeEnglish.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildSupportIncomeEnglish.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildSupportIncomeEnglish.Height = 0.3330001!
        Me.txtChildSupportIncomeEnglish.Left = 3.603!
        Me.txtChildSupportIncomeEnglish.Name = "txtChildSupportIncomeEnglish"
        Me.txtChildSupportIncomeEnglish.OutputFormat = ""
        Me.txtChildSupportIncomeEnglish.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right"
        Me.txtChildSupportIncomeEnglish.Tag = "DetailType_E=2"
        Me.txtChildSupportIncomeEnglish.Text = "ChildSupportIncome"
        Me.txtChildSupportIncomeEnglish.Top = 0!
        Me.txtChildSupportIncomeEnglish.Width = 1.312!
        '
        'Box515English
        '
        Me.Box515English.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box515English.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box515English.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box515English.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box515English.Height = 0.3333333!
        Me.Box515English.Left = 2.313!
        Me.Box515English.LineWeight = 0!
        Me.Box515English.Name = "Box515English"
        Me.Box515English.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box515English.Tag = "DetailType_E=2"
        Me.Box515English.Top = 0!
        Me.Box515English.Width = 1.3!
        '
        'txtChildFirstNameTopEnglish
        '
        Me.txtChildFirstNameTopEnglish.DataField = "MemberFirstName"
        Me.txtChildFirstNameTopEnglish.Height = 0.1875!
        Me.txtChildFirstNameTopEnglish.Left = 2.428!
        Me.txtChildFirstNameTopEnglish.Name = "txtChildFirstNameTopEnglish"
        Me.txtChildFirstNameTopEnglish.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; whi" &
    "te-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtChildFirstNameTopEnglish.Tag = "DetailType_E=1"
        Me.txtChildFirstNameTopEnglish.Text = "MemberFirstName"
        Me.txtChildFirstNameTopEnglish.Top = 0.05100001!
        Me.txtChildFirstNameTopEnglish.Width = 2.322!
        '
        'Box516English
        '
        Me.Box516English.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box516English.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box516English.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box516English.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box516English.Height = 0.3330001!
        Me.Box516English.Left = 3.613!
        Me.Box516English.LineWeight = 0!
        Me.Box516English.Name = "Box516English"
        Me.Box516English.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box516English.Tag = "DetailType_E=2"
        Me.Box516English.Top = 0!
        Me.Box516English.Width = 1.304!
        '
        'txtWorkIncomeEnglish
        '
        Me.txtWorkIncomeEnglish.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWorkIncomeEnglish.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWorkIncomeEnglish.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWorkIncomeEnglish.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWorkIncomeEnglish.Height = 0.333!
        Me.txtWorkIncomeEnglish.Left = 2.313!
        Me.txtWorkIncomeEnglish.Name = "txtWorkIncomeEnglish"
        Me.txtWorkIncomeEnglish.OutputFormat = ""
        Me.txtWorkIncomeEnglish.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: right; white-space: nowrap; ddo-char-set: 1"
        Me.txtWorkIncomeEnglish.Tag = "DetailType_E=2"
        Me.txtWorkIncomeEnglish.Text = "WorkerIncome"
        Me.txtWorkIncomeEnglish.Top = 0!
        Me.txtWorkIncomeEnglish.Width = 1.3!
        '
        'Shape4English
        '
        Me.Shape4English.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape4English.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape4English.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape4English.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape4English.Height = 0.333!
        Me.Shape4English.Left = 2.405!
        Me.Shape4English.LineWeight = 0!
        Me.Shape4English.Name = "Shape4English"
        Me.Shape4English.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape4English.Tag = "DetailType_E=1"
        Me.Shape4English.Top = 0!
        Me.Shape4English.Width = 2.489!
        '
        'Box508English
        '
        Me.Box508English.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box508English.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box508English.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box508English.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box508English.Height = 0.3326389!
        Me.Box508English.Left = 4.903!
        Me.Box508English.LineWeight = 0!
        Me.Box508English.Name = "Box508English"
        Me.Box508English.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box508English.Tag = "DetailType_E=1"
        Me.Box508English.Top = 0!
        Me.Box508English.Width = 0.9720001!
        '
        'Box518English
        '
        Me.Box518English.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box518English.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box518English.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box518English.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box518English.Height = 0.3333333!
        Me.Box518English.Left = 6.217!
        Me.Box518English.LineWeight = 0!
        Me.Box518English.Name = "Box518English"
        Me.Box518English.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box518English.Tag = "DetailType_E=2"
        Me.Box518English.Top = 0!
        Me.Box518English.Width = 1.272!
        '
        'txtDetailTypeDetailEnglish
        '
        Me.txtDetailTypeDetailEnglish.DataField = "DetailType"
        Me.txtDetailTypeDetailEnglish.Height = 0.15625!
        Me.txtDetailTypeDetailEnglish.Left = 0.05!
        Me.txtDetailTypeDetailEnglish.Name = "txtDetailTypeDetailEnglish"
        Me.txtDetailTypeDetailEnglish.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtDetailTypeDetailEnglish.Tag = ""
        Me.txtDetailTypeDetailEnglish.Text = "DetailType"
        Me.txtDetailTypeDetailEnglish.Top = 0.051!
        Me.txtDetailTypeDetailEnglish.Visible = False
        Me.txtDetailTypeDetailEnglish.Width = 0.08333334!
        '
        'txtCounterEnglish
        '
        Me.txtCounterEnglish.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCounterEnglish.DataField = "MemberName"
        Me.txtCounterEnglish.Height = 0.146!
        Me.txtCounterEnglish.Left = 0.02!
        Me.txtCounterEnglish.Name = "txtCounterEnglish"
        Me.txtCounterEnglish.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.txtCounterEnglish.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.txtCounterEnglish.SummaryGroup = "DetailTypeHeaderEnglish"
        Me.txtCounterEnglish.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtCounterEnglish.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtCounterEnglish.Tag = "DetailType_E=2"
        Me.txtCounterEnglish.Text = "=1"
        Me.txtCounterEnglish.Top = 0.041!
        Me.txtCounterEnglish.Width = 0.198!
        '
        'Label8English
        '
        Me.Label8English.Height = 0.1666667!
        Me.Label8English.HyperLink = Nothing
        Me.Label8English.Left = 3.667!
        Me.Label8English.Name = "Label8English"
        Me.Label8English.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label8English.Tag = "DetailType_E=2"
        Me.Label8English.Text = "$"
        Me.Label8English.Top = 0.02000004!
        Me.Label8English.Width = 0.1670001!
        '
        'Label9English
        '
        Me.Label9English.Height = 0.1666667!
        Me.Label9English.HyperLink = Nothing
        Me.Label9English.Left = 4.979167!
        Me.Label9English.Name = "Label9English"
        Me.Label9English.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label9English.Tag = "DetailType_E=2"
        Me.Label9English.Text = "$"
        Me.Label9English.Top = 0.01999998!
        Me.Label9English.Width = 0.1670001!
        '
        'Label10English
        '
        Me.Label10English.Height = 0.1666667!
        Me.Label10English.HyperLink = Nothing
        Me.Label10English.Left = 6.309!
        Me.Label10English.Name = "Label10English"
        Me.Label10English.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label10English.Tag = "DetailType_E=2"
        Me.Label10English.Text = "$"
        Me.Label10English.Top = 0.02000004!
        Me.Label10English.Width = 0.1670001!
        '
        'Label11English
        '
        Me.Label11English.Height = 0.1666667!
        Me.Label11English.HyperLink = Nothing
        Me.Label11English.Left = 2.32!
        Me.Label11English.Name = "Label11English"
        Me.Label11English.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label11English.Tag = "DetailType_E=2"
        Me.Label11English.Text = "$"
        Me.Label11English.Top = 0.02000004!
        Me.Label11English.Width = 0.1670001!
        '
        'txtChildMInitialTopEnglish
        '
        Me.txtChildMInitialTopEnglish.DataField = "MemberMiddleInitial"
        Me.txtChildMInitialTopEnglish.Height = 0.1875!
        Me.txtChildMInitialTopEnglish.Left = 4.983!
        Me.txtChildMInitialTopEnglish.Name = "txtChildMInitialTopEnglish"
        Me.txtChildMInitialTopEnglish.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; whi" &
    "te-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtChildMInitialTopEnglish.Tag = "DetailType_E=1"
        Me.txtChildMInitialTopEnglish.Text = "MemberMiddleInitial"
        Me.txtChildMInitialTopEnglish.Top = 0.07200001!
        Me.txtChildMInitialTopEnglish.Width = 0.802!
        '
        'txtFosterChildEnglish
        '
        Me.txtFosterChildEnglish.DataField = "FosterChildYes"
        Me.txtFosterChildEnglish.Height = 0.208!
        Me.txtFosterChildEnglish.Left = 5.968!
        Me.txtFosterChildEnglish.Name = "txtFosterChildEnglish"
        Me.txtFosterChildEnglish.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left; white-space: n" &
    "owrap"
        Me.txtFosterChildEnglish.Tag = "DetailType_E=1"
        Me.txtFosterChildEnglish.Text = "FosterChild"
        Me.txtFosterChildEnglish.Top = 0.082!
        Me.txtFosterChildEnglish.Width = 1.199!
        '
        'PageFooterEnglish
        '
        Me.PageFooterEnglish.BackColor = System.Drawing.Color.White
        Me.PageFooterEnglish.Height = 0!
        Me.PageFooterEnglish.Name = "PageFooterEnglish"
        '
        'FamilyIDHeaderEnglish
        '
        Me.FamilyIDHeaderEnglish.BackColor = System.Drawing.Color.White
        Me.FamilyIDHeaderEnglish.CanGrow = False
        Me.FamilyIDHeaderEnglish.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1English, Me.Label46English, Me.Label466English, Me.Text384English, Me.txtCenterAddressEnglish, Me.txtCenterPhoneEnglish, Me.txtCenterNameEnglish, Me.txtFamilyIDHeaderEnglish, Me.Label380English, Me.Label381English, Me.Label382English, Me.Label383English, Me.Label385English, Me.Label387English, Me.Label388English, Me.Line389English, Me.Line390English, Me.Label402English, Me.Line403English, Me.Label13English, Me.Label464English, Me.Line9English, Me.Line10English, Me.Line11English, Me.Box463English})
        Me.FamilyIDHeaderEnglish.DataField = "FamilyID"
        Me.FamilyIDHeaderEnglish.Height = 3.207916!
        Me.FamilyIDHeaderEnglish.Name = "FamilyIDHeaderEnglish"
        '
        'Label1English
        '
        Me.Label1English.Height = 0.188!
        Me.Label1English.HyperLink = Nothing
        Me.Label1English.Left = 2.751!
        Me.Label1English.Name = "Label1English"
        Me.Label1English.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label1English.Tag = ""
        Me.Label1English.Text = "PROGRAM YEAR"
        Me.Label1English.Top = 1.261!
        Me.Label1English.Width = 4.708!
        '
        'Label46English
        '
        Me.Label46English.Height = 0.1979167!
        Me.Label46English.HyperLink = Nothing
        Me.Label46English.Left = 0.071!
        Me.Label46English.Name = "Label46English"
        Me.Label46English.Style = "color: Black; font-size: 9.75pt; font-weight: bold; text-align: left; ddo-char-set" &
    ": 0"
        Me.Label46English.Tag = "DetailType_E=1"
        Me.Label46English.Text = "Last Name                                               First Name                                               Middle Initial"
        Me.Label46English.Top = 3.011!
        Me.Label46English.Width = 5.854!
        '
        'Label466English
        '
        Me.Label466English.Height = 0.1879999!
        Me.Label466English.HyperLink = Nothing
        Me.Label466English.Left = 5.968!
        Me.Label466English.Name = "Label466English"
        Me.Label466English.Style = "color: Black; font-size: 9.75pt; font-weight: bold; text-align: left; ddo-char-set" &
    ": 0"
        Me.Label466English.Tag = "DetailType_E=1"
        Me.Label466English.Text = "Foster Child?"
        Me.Label466English.Top = 3.02!
        Me.Label466English.Width = 1.198999!
        '
        'Text384English
        '
        Me.Text384English.DataField = "ReportYear"
        Me.Text384English.Height = 0.188!
        Me.Text384English.Left = 3.975!
        Me.Text384English.Name = "Text384English"
        Me.Text384English.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: normal; text" &
    "-align: left"
        Me.Text384English.Tag = ""
        Me.Text384English.Text = "ReportYear"
        Me.Text384English.Top = 1.261!
        Me.Text384English.Width = 1.567!
        '
        'txtCenterAddressEnglish
        '
        Me.txtCenterAddressEnglish.DistinctField = ""
        Me.txtCenterAddressEnglish.Height = 0.1666667!
        Me.txtCenterAddressEnglish.Left = 2.164!
        Me.txtCenterAddressEnglish.Name = "txtCenterAddressEnglish"
        Me.txtCenterAddressEnglish.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtCenterAddressEnglish.SummaryGroup = ""
        Me.txtCenterAddressEnglish.Tag = ""
        Me.txtCenterAddressEnglish.Text = Nothing
        Me.txtCenterAddressEnglish.Top = 2.063!
        Me.txtCenterAddressEnglish.Width = 5.252!
        '
        'txtCenterPhoneEnglish
        '
        Me.txtCenterPhoneEnglish.DistinctField = ""
        Me.txtCenterPhoneEnglish.Height = 0.1666667!
        Me.txtCenterPhoneEnglish.Left = 4.453!
        Me.txtCenterPhoneEnglish.Name = "txtCenterPhoneEnglish"
        Me.txtCenterPhoneEnglish.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtCenterPhoneEnglish.SummaryGroup = ""
        Me.txtCenterPhoneEnglish.Tag = ""
        Me.txtCenterPhoneEnglish.Text = Nothing
        Me.txtCenterPhoneEnglish.Top = 1.823!
        Me.txtCenterPhoneEnglish.Width = 2.964!
        '
        'txtCenterNameEnglish
        '
        Me.txtCenterNameEnglish.DistinctField = ""
        Me.txtCenterNameEnglish.Height = 0.1666667!
        Me.txtCenterNameEnglish.Left = 1.884!
        Me.txtCenterNameEnglish.Name = "txtCenterNameEnglish"
        Me.txtCenterNameEnglish.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtCenterNameEnglish.SummaryGroup = ""
        Me.txtCenterNameEnglish.Tag = ""
        Me.txtCenterNameEnglish.Text = Nothing
        Me.txtCenterNameEnglish.Top = 1.573!
        Me.txtCenterNameEnglish.Width = 5.558001!
        '
        'txtFamilyIDHeaderEnglish
        '
        Me.txtFamilyIDHeaderEnglish.DataField = "DetailType"
        Me.txtFamilyIDHeaderEnglish.Height = 0.15625!
        Me.txtFamilyIDHeaderEnglish.Left = 5.666667!
        Me.txtFamilyIDHeaderEnglish.Name = "txtFamilyIDHeaderEnglish"
        Me.txtFamilyIDHeaderEnglish.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtFamilyIDHeaderEnglish.Tag = ""
        Me.txtFamilyIDHeaderEnglish.Text = "DetailType"
        Me.txtFamilyIDHeaderEnglish.Top = 1.031667!
        Me.txtFamilyIDHeaderEnglish.Visible = False
        Me.txtFamilyIDHeaderEnglish.Width = 1.5!
        '
        'Label380English
        '
        Me.Label380English.Height = 0.1666667!
        Me.Label380English.HyperLink = Nothing
        Me.Label380English.Left = 0!
        Me.Label380English.Name = "Label380English"
        Me.Label380English.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label380English.Tag = ""
        Me.Label380English.Text = "CALIFORNIA DEPARTMENT OF EDUCATION"
        Me.Label380English.Top = 0!
        Me.Label380English.Width = 2.395833!
        '
        'Label381English
        '
        Me.Label381English.Height = 0.1666667!
        Me.Label381English.HyperLink = Nothing
        Me.Label381English.Left = 0!
        Me.Label381English.Name = "Label381English"
        Me.Label381English.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label381English.Tag = ""
        Me.Label381English.Text = "NUTRITION SERVICES DIVISION"
        Me.Label381English.Top = 0.1666667!
        Me.Label381English.Width = 2.395833!
        '
        'Label382English
        '
        Me.Label382English.Height = 0.1666667!
        Me.Label382English.HyperLink = Nothing
        Me.Label382English.Left = 5.083333!
        Me.Label382English.Name = "Label382English"
        Me.Label382English.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label382English.Tag = ""
        Me.Label382English.Text = "CHILD AND ADULT CARE FOOD PROGRAM"
        Me.Label382English.Top = 0!
        Me.Label382English.Width = 2.416667!
        '
        'Label383English
        '
        Me.Label383English.Height = 0.1666667!
        Me.Label383English.HyperLink = Nothing
        Me.Label383English.Left = 5.083333!
        Me.Label383English.Name = "Label383English"
        Me.Label383English.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label383English.Tag = ""
        Me.Label383English.Text = "CACFP 29 (REV. 8/2018)                                                                                                                      "
        Me.Label383English.Top = 0.1666667!
        Me.Label383English.Width = 2.416667!
        '
        'Label385English
        '
        Me.Label385English.Height = 0.2709997!
        Me.Label385English.HyperLink = Nothing
        Me.Label385English.Left = 0.02100003!
        Me.Label385English.Name = "Label385English"
        Me.Label385English.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label385English.Tag = ""
        Me.Label385English.Text = "MEAL BENEFIT FORM FOR CHILDREN"
        Me.Label385English.Top = 0.9900001!
        Me.Label385English.Width = 7.427001!
        '
        'Label387English
        '
        Me.Label387English.Height = 0.249667!
        Me.Label387English.HyperLink = Nothing
        Me.Label387English.Left = 0!
        Me.Label387English.Name = "Label387English"
        Me.Label387English.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label387English.Tag = ""
        Me.Label387English.Text = "Name of Child Care Center:"
        Me.Label387English.Top = 1.573333!
        Me.Label387English.Width = 1.823!
        '
        'Label388English
        '
        Me.Label388English.Height = 0.2396671!
        Me.Label388English.HyperLink = Nothing
        Me.Label388English.Left = 0!
        Me.Label388English.Name = "Label388English"
        Me.Label388English.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label388English.Tag = ""
        Me.Label388English.Text = "Please read the instructions.  If you need help completing this form, call:"
        Me.Label388English.Top = 1.823333!
        Me.Label388English.Width = 4.465!
        '
        'Line389English
        '
        Me.Line389English.Height = 0!
        Me.Line389English.Left = 1.884!
        Me.Line389English.LineWeight = 0!
        Me.Line389English.Name = "Line389English"
        Me.Line389English.Tag = ""
        Me.Line389English.Top = 1.74!
        Me.Line389English.Width = 5.616!
        Me.Line389English.X1 = 1.884!
        Me.Line389English.X2 = 7.5!
        Me.Line389English.Y1 = 1.74!
        Me.Line389English.Y2 = 1.74!
        '
        'Line390English
        '
        Me.Line390English.Height = 0!
        Me.Line390English.Left = 4.453!
        Me.Line390English.LineWeight = 0!
        Me.Line390English.Name = "Line390English"
        Me.Line390English.Tag = ""
        Me.Line390English.Top = 1.99!
        Me.Line390English.Width = 3.047!
        Me.Line390English.X1 = 4.453!
        Me.Line390English.X2 = 7.5!
        Me.Line390English.Y1 = 1.99!
        Me.Line390English.Y2 = 1.99!
        '
        'Label402English
        '
        Me.Label402English.Height = 0.229083!
        Me.Label402English.HyperLink = Nothing
        Me.Label402English.Left = 0!
        Me.Label402English.Name = "Label402English"
        Me.Label402English.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label402English.Tag = ""
        Me.Label402English.Text = "Complete, sign, and return form to:"
        Me.Label402English.Top = 2.062917!
        Me.Label402English.Width = 2.164!
        '
        'Line403English
        '
        Me.Line403English.Height = 0.0004169941!
        Me.Line403English.Left = 2.164!
        Me.Line403English.LineWeight = 0!
        Me.Line403English.Name = "Line403English"
        Me.Line403English.Tag = ""
        Me.Line403English.Top = 2.229583!
        Me.Line403English.Width = 5.336!
        Me.Line403English.X1 = 2.164!
        Me.Line403English.X2 = 7.5!
        Me.Line403English.Y1 = 2.23!
        Me.Line403English.Y2 = 2.229583!
        '
        'Label13English
        '
        Me.Label13English.Height = 0.1666667!
        Me.Label13English.HyperLink = Nothing
        Me.Label13English.Left = 0!
        Me.Label13English.Name = "Label13English"
        Me.Label13English.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label13English.Tag = "DetailType_E=1"
        Me.Label13English.Text = "1.  CHILD INFORMATION"
        Me.Label13English.Top = 2.396!
        Me.Label13English.Width = 2.875!
        '
        'Label464English
        '
        Me.Label464English.Height = 0.1979167!
        Me.Label464English.HyperLink = Nothing
        Me.Label464English.Left = 0!
        Me.Label464English.Name = "Label464English"
        Me.Label464English.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label464English.Tag = "DetailType_E=1"
        Me.Label464English.Text = "List names of all children enrolled for care"
        Me.Label464English.Top = 2.739!
        Me.Label464English.Width = 2.875!
        '
        'Line9English
        '
        Me.Line9English.Height = 0.1978331!
        Me.Line9English.Left = 5.875!
        Me.Line9English.LineWeight = 1.5!
        Me.Line9English.Name = "Line9English"
        Me.Line9English.Top = 3.0205!
        Me.Line9English.Width = 0!
        Me.Line9English.X1 = 5.875!
        Me.Line9English.X2 = 5.875!
        Me.Line9English.Y1 = 3.218333!
        Me.Line9English.Y2 = 3.0205!
        '
        'Line10English
        '
        Me.Line10English.Height = 0.1978321!
        Me.Line10English.Left = 4.894!
        Me.Line10English.LineWeight = 1.5!
        Me.Line10English.Name = "Line10English"
        Me.Line10English.Top = 3.010501!
        Me.Line10English.Width = 0!
        Me.Line10English.X1 = 4.894!
        Me.Line10English.X2 = 4.894!
        Me.Line10English.Y1 = 3.208333!
        Me.Line10English.Y2 = 3.010501!
        '
        'Line11English
        '
        Me.Line11English.Height = 0.1978331!
        Me.Line11English.Left = 2.396!
        Me.Line11English.LineWeight = 1.5!
        Me.Line11English.Name = "Line11English"
        Me.Line11English.Top = 3.0105!
        Me.Line11English.Width = 0!
        Me.Line11English.X1 = 2.396!
        Me.Line11English.X2 = 2.396!
        Me.Line11English.Y1 = 3.208333!
        Me.Line11English.Y2 = 3.0105!
        '
        'Box463English
        '
        Me.Box463English.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box463English.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box463English.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box463English.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box463English.Height = 0.1979997!
        Me.Box463English.Left = 0.02!
        Me.Box463English.LineWeight = 0!
        Me.Box463English.Name = "Box463English"
        Me.Box463English.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box463English.Tag = ""
        Me.Box463English.Top = 3.01!
        Me.Box463English.Width = 7.469!
        '
        'FamilyIDFooterEnglish
        '
        Me.FamilyIDFooterEnglish.BackColor = System.Drawing.Color.White
        Me.FamilyIDFooterEnglish.CanGrow = False
        Me.FamilyIDFooterEnglish.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtCategoricallyFreeYesEnglish, Me.Label222English, Me.txtTotalHouseHoldIncomeEnglish, Me.Label408English, Me.Label190English, Me.Label411English, Me.Label415English, Me.Label486English, Me.Label492English, Me.Label493English, Me.Label221English, Me.Label223English, Me.Label416English, Me.Label417English, Me.Label234English, Me.Label236English, Me.Label220English, Me.Label29English, Me.Line18English, Me.Label30English, Me.Line2English, Me.Label33English, Me.Label34English, Me.Label35English, Me.Label39English, Me.Label40English, Me.Label41English, Me.Line1English, Me.Label42English, Me.Label43English, Me.Label44English, Me.Label45English, Me.txtCategoricallyFreeNo, Me.Line3English, Me.txtFosterChildYesEnglish, Me.Label14English, Me.Line4English, Me.Label20English, Me.txtFosterChildNoEnglish, Me.Line5English, Me.txtFreeEnglish, Me.txtReducedPriceEnglish, Me.txtBaseEnglish, Me.Label31English, Me.TextBox4English, Me.Line6English, Me.Label32English})
        Me.FamilyIDFooterEnglish.Height = 5.697248!
        Me.FamilyIDFooterEnglish.KeepTogether = True
        Me.FamilyIDFooterEnglish.Name = "FamilyIDFooterEnglish"
        '
        'txtCategoricallyFreeYesEnglish
        '
        Me.txtCategoricallyFreeYesEnglish.Height = 0.1549999!
        Me.txtCategoricallyFreeYesEnglish.Left = 4.286001!
        Me.txtCategoricallyFreeYesEnglish.Name = "txtCategoricallyFreeYesEnglish"
        Me.txtCategoricallyFreeYesEnglish.Text = "X"
        Me.txtCategoricallyFreeYesEnglish.Top = 2.843999!
        Me.txtCategoricallyFreeYesEnglish.Visible = False
        Me.txtCategoricallyFreeYesEnglish.Width = 0.3230004!
        '
        'Label222English
        '
        Me.Label222English.Height = 0.1666667!
        Me.Label222English.HyperLink = Nothing
        Me.Label222English.Left = 0.1150011!
        Me.Label222English.Name = "Label222English"
        Me.Label222English.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label222English.Tag = ""
        Me.Label222English.Text = "Total Household Income and Frequency:"
        Me.Label222English.Top = 3.958001!
        Me.Label222English.Width = 2.983!
        '
        'txtTotalHouseHoldIncomeEnglish
        '
        Me.txtTotalHouseHoldIncomeEnglish.DataField = "TotalHouseHoldIncome"
        Me.txtTotalHouseHoldIncomeEnglish.Height = 0.166333!
        Me.txtTotalHouseHoldIncomeEnglish.Left = 2.668001!
        Me.txtTotalHouseHoldIncomeEnglish.Name = "txtTotalHouseHoldIncomeEnglish"
        Me.txtTotalHouseHoldIncomeEnglish.OutputFormat = "$#,##0.00;($#,##0.00)"
        Me.txtTotalHouseHoldIncomeEnglish.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.txtTotalHouseHoldIncomeEnglish.Tag = ""
        Me.txtTotalHouseHoldIncomeEnglish.Text = "TotalHouseHoldIncome"
        Me.txtTotalHouseHoldIncomeEnglish.Top = 3.957999!
        Me.txtTotalHouseHoldIncomeEnglish.Width = 1.0!
        '
        'Label408English
        '
        Me.Label408English.Height = 0.3229994!
        Me.Label408English.HyperLink = Nothing
        Me.Label408English.Left = 0.115!
        Me.Label408English.Name = "Label408English"
        Me.Label408English.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label408English.Tag = ""
        Me.Label408English.Text = "You are not required to answer these questions. If you choose to do so, please ma" &
    "rk one or  more of the following" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " racial iden" &
    "tities:  "
        Me.Label408English.Top = 0.261!
        Me.Label408English.Width = 7.887001!
        '
        'Label190English
        '
        Me.Label190English.Height = 0.261!
        Me.Label190English.HyperLink = Nothing
        Me.Label190English.Left = 0.105!
        Me.Label190English.Name = "Label190English"
        Me.Label190English.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label190English.Tag = ""
        Me.Label190English.Text = "5.  RACIAL/ETHNIC IDENTITY"
        Me.Label190English.Top = 0!
        Me.Label190English.Width = 2.323!
        '
        'Label411English
        '
        Me.Label411English.Height = 0.1666667!
        Me.Label411English.HyperLink = Nothing
        Me.Label411English.Left = 0.126!
        Me.Label411English.Name = "Label411English"
        Me.Label411English.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label411English.Tag = ""
        Me.Label411English.Text = "Please mark one of the following ethnic identities: "
        Me.Label411English.Top = 1.508!
        Me.Label411English.Width = 3.124667!
        '
        'Label415English
        '
        Me.Label415English.Height = 0.2720008!
        Me.Label415English.HyperLink = Nothing
        Me.Label415English.Left = 0.1150011!
        Me.Label415English.Name = "Label415English"
        Me.Label415English.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label415English.Tag = ""
        Me.Label415English.Text = "CalFresh/CalWORKS/FDPIR household categorically eligible?"
        Me.Label415English.Top = 2.843999!
        Me.Label415English.Width = 4.047!
        '
        'Label486English
        '
        Me.Label486English.Height = 0.1770013!
        Me.Label486English.HyperLink = Nothing
        Me.Label486English.Left = 0.1150011!
        Me.Label486English.Name = "Label486English"
        Me.Label486English.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label486English.Tag = ""
        Me.Label486English.Text = "Foster child automatically eligible free?"
        Me.Label486English.Top = 3.051998!
        Me.Label486English.Width = 2.786!
        '
        'Label492English
        '
        Me.Label492English.Height = 0.2810004!
        Me.Label492English.HyperLink = Nothing
        Me.Label492English.Left = 0.1146677!
        Me.Label492English.Name = "Label492English"
        Me.Label492English.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label492English.Tag = ""
        Me.Label492English.Text = "CATEGORICAL ELIGIBILITY"
        Me.Label492English.Top = 2.489998!
        Me.Label492English.Width = 2.271333!
        '
        'Label493English
        '
        Me.Label493English.Height = 0.2500008!
        Me.Label493English.HyperLink = Nothing
        Me.Label493English.Left = 0.1150011!
        Me.Label493English.Name = "Label493English"
        Me.Label493English.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label493English.Tag = ""
        Me.Label493English.Text = "INCOME ELIGIBILITY"
        Me.Label493English.Top = 3.322997!
        Me.Label493English.Width = 1.791667!
        '
        'Label221English
        '
        Me.Label221English.Height = 0.3329164!
        Me.Label221English.HyperLink = Nothing
        Me.Label221English.Left = 0.1150011!
        Me.Label221English.Name = "Label221English"
        Me.Label221English.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label221English.Tag = ""
        Me.Label221English.Text = "Annual Conversion (required if household reports various pay frequencies in Secti" &
    "on 3): " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Weekly times (x) 52, Every 2 Weeks x 26, Twice a Month x 24, Monthly x 12 "
        Me.Label221English.Top = 3.573083!
        Me.Label221English.Width = 6.208333!
        '
        'Label223English
        '
        Me.Label223English.Height = 0.265999!
        Me.Label223English.HyperLink = Nothing
        Me.Label223English.Left = 3.707001!
        Me.Label223English.Name = "Label223English"
        Me.Label223English.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label223English.Tag = ""
        Me.Label223English.Text = "per"
        Me.Label223English.Top = 3.957999!
        Me.Label223English.Width = 0.268!
        '
        'Label416English
        '
        Me.Label416English.Height = 0.2400004!
        Me.Label416English.HyperLink = Nothing
        Me.Label416English.Left = 0.07400118!
        Me.Label416English.Name = "Label416English"
        Me.Label416English.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label416English.Tag = ""
        Me.Label416English.Text = "Eligibility Classification:"
        Me.Label416English.Top = 4.780997!
        Me.Label416English.Width = 1.615!
        '
        'Label417English
        '
        Me.Label417English.Height = 0.2700002!
        Me.Label417English.HyperLink = Nothing
        Me.Label417English.Left = 0.05200119!
        Me.Label417English.Name = "Label417English"
        Me.Label417English.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label417English.Tag = ""
        Me.Label417English.Text = "Determining Official (Print Name): ________________________________________"
        Me.Label417English.Top = 5.145999!
        Me.Label417English.Width = 5.411!
        '
        'Label234English
        '
        Me.Label234English.Height = 0.2500002!
        Me.Label234English.HyperLink = Nothing
        Me.Label234English.Left = 0.06500117!
        Me.Label234English.Name = "Label234English"
        Me.Label234English.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label234English.Tag = ""
        Me.Label234English.Text = "Determining Official Signature: ___________________________________________"
        Me.Label234English.Top = 5.415998!
        Me.Label234English.Width = 5.41075!
        '
        'Label236English
        '
        Me.Label236English.Height = 0.2500002!
        Me.Label236English.HyperLink = Nothing
        Me.Label236English.Left = 5.476751!
        Me.Label236English.Name = "Label236English"
        Me.Label236English.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label236English.Tag = ""
        Me.Label236English.Text = "Date: _______________"
        Me.Label236English.Top = 5.415998!
        Me.Label236English.Width = 1.993!
        '
        'Label220English
        '
        Me.Label220English.Height = 0.2210004!
        Me.Label220English.HyperLink = Nothing
        Me.Label220English.Left = 3.032!
        Me.Label220English.Name = "Label220English"
        Me.Label220English.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center"
        Me.Label220English.Tag = ""
        Me.Label220English.Text = "FOR AGENCY USE ONLY"
        Me.Label220English.Top = 2.311!
        Me.Label220English.Width = 2.114002!
        '
        'Label29English
        '
        Me.Label29English.Height = 0.15625!
        Me.Label29English.HyperLink = Nothing
        Me.Label29English.Left = 3.890001!
        Me.Label29English.Name = "Label29English"
        Me.Label29English.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 1"
        Me.Label29English.Tag = ""
        Me.Label29English.Text = "Yes"
        Me.Label29English.Top = 2.843!
        Me.Label29English.Width = 0.3279998!
        '
        'Line18English
        '
        Me.Line18English.Height = 0!
        Me.Line18English.Left = 4.250001!
        Me.Line18English.LineWeight = 0!
        Me.Line18English.Name = "Line18English"
        Me.Line18English.Tag = ""
        Me.Line18English.Top = 2.998998!
        Me.Line18English.Width = 0.3910003!
        Me.Line18English.X1 = 4.250001!
        Me.Line18English.X2 = 4.641001!
        Me.Line18English.Y1 = 2.998998!
        Me.Line18English.Y2 = 2.998998!
        '
        'Label30English
        '
        Me.Label30English.Height = 0.15625!
        Me.Label30English.HyperLink = Nothing
        Me.Label30English.Left = 4.656001!
        Me.Label30English.Name = "Label30English"
        Me.Label30English.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 1"
        Me.Label30English.Tag = ""
        Me.Label30English.Text = "No"
        Me.Label30English.Top = 2.843!
        Me.Label30English.Width = 0.3279999!
        '
        'Line2English
        '
        Me.Line2English.Height = 0!
        Me.Line2English.Left = 2.668001!
        Me.Line2English.LineWeight = 0!
        Me.Line2English.Name = "Line2English"
        Me.Line2English.Tag = ""
        Me.Line2English.Top = 4.124997!
        Me.Line2English.Width = 1.0!
        Me.Line2English.X1 = 2.668001!
        Me.Line2English.X2 = 3.668001!
        Me.Line2English.Y1 = 4.124997!
        Me.Line2English.Y2 = 4.124997!
        '
        'Label33English
        '
        Me.Label33English.Height = 0.1770002!
        Me.Label33English.HyperLink = Nothing
        Me.Label33English.Left = 0.126!
        Me.Label33English.Name = "Label33English"
        Me.Label33English.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label33English.Tag = ""
        Me.Label33English.Text = "American Indian or Alaska Native  ____"
        Me.Label33English.Top = 0.6990001!
        Me.Label33English.Width = 2.562!
        '
        'Label34English
        '
        Me.Label34English.Height = 0.1770002!
        Me.Label34English.HyperLink = Nothing
        Me.Label34English.Left = 0.126!
        Me.Label34English.Name = "Label34English"
        Me.Label34English.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label34English.Tag = ""
        Me.Label34English.Text = "Asian ____"
        Me.Label34English.Top = 0.876!
        Me.Label34English.Width = 1.187!
        '
        'Label35English
        '
        Me.Label35English.Height = 0.1770002!
        Me.Label35English.HyperLink = Nothing
        Me.Label35English.Left = 0.126!
        Me.Label35English.Name = "Label35English"
        Me.Label35English.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label35English.Tag = ""
        Me.Label35English.Text = "Black or African American ____"
        Me.Label35English.Top = 1.053!
        Me.Label35English.Width = 2.49!
        '
        'Label39English
        '
        Me.Label39English.Height = 0.1770002!
        Me.Label39English.HyperLink = Nothing
        Me.Label39English.Left = 0.126!
        Me.Label39English.Name = "Label39English"
        Me.Label39English.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label39English.Tag = ""
        Me.Label39English.Text = "Native Hawaiian or Other Pacific Islander  ____"
        Me.Label39English.Top = 1.272001!
        Me.Label39English.Width = 3.536!
        '
        'Label40English
        '
        Me.Label40English.Height = 0.1770002!
        Me.Label40English.HyperLink = Nothing
        Me.Label40English.Left = 0.126!
        Me.Label40English.Name = "Label40English"
        Me.Label40English.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label40English.Tag = ""
        Me.Label40English.Text = "Hispanic or Latino ____"
        Me.Label40English.Top = 1.738!
        Me.Label40English.Width = 1.711!
        '
        'Label41English
        '
        Me.Label41English.Height = 0.1770002!
        Me.Label41English.HyperLink = Nothing
        Me.Label41English.Left = 0.126!
        Me.Label41English.Name = "Label41English"
        Me.Label41English.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label41English.Tag = ""
        Me.Label41English.Text = "Not Hispanic or Latino ____"
        Me.Label41English.Top = 1.967001!
        Me.Label41English.Width = 1.94!
        '
        'Line1English
        '
        Me.Line1English.Height = 0!
        Me.Line1English.Left = 4.019001!
        Me.Line1English.LineWeight = 0!
        Me.Line1English.Name = "Line1English"
        Me.Line1English.Tag = ""
        Me.Line1English.Top = 4.124997!
        Me.Line1English.Width = 1.0!
        Me.Line1English.X1 = 4.019001!
        Me.Line1English.X2 = 5.019001!
        Me.Line1English.Y1 = 4.124997!
        Me.Line1English.Y2 = 4.124997!
        '
        'Label42English
        '
        Me.Label42English.Height = 0.2499998!
        Me.Label42English.HyperLink = Nothing
        Me.Label42English.Left = 0.09400105!
        Me.Label42English.Name = "Label42English"
        Me.Label42English.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label42English.Tag = ""
        Me.Label42English.Text = "ELIGIBILITY CLASSIFICATION"
        Me.Label42English.Top = 4.431998!
        Me.Label42English.Width = 2.292!
        '
        'Label43English
        '
        Me.Label43English.Height = 0.2400004!
        Me.Label43English.HyperLink = Nothing
        Me.Label43English.Left = 1.714001!
        Me.Label43English.Name = "Label43English"
        Me.Label43English.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label43English.Tag = ""
        Me.Label43English.Text = "Free ____________"
        Me.Label43English.Top = 4.780997!
        Me.Label43English.Width = 1.384!
        '
        'Label44English
        '
        Me.Label44English.Height = 0.2400004!
        Me.Label44English.HyperLink = Nothing
        Me.Label44English.Left = 3.168001!
        Me.Label44English.Name = "Label44English"
        Me.Label44English.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label44English.Tag = ""
        Me.Label44English.Text = "Reduced-price _________"
        Me.Label44English.Top = 4.780997!
        Me.Label44English.Width = 1.724!
        '
        'Label45English
        '
        Me.Label45English.Height = 0.2400004!
        Me.Label45English.HyperLink = Nothing
        Me.Label45English.Left = 4.959001!
        Me.Label45English.Name = "Label45English"
        Me.Label45English.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label45English.Tag = ""
        Me.Label45English.Text = "Base __________"
        Me.Label45English.Top = 4.780997!
        Me.Label45English.Width = 1.573!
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
        'Line3English
        '
        Me.Line3English.Height = 0!
        Me.Line3English.Left = 4.984002!
        Me.Line3English.LineWeight = 0!
        Me.Line3English.Name = "Line3English"
        Me.Line3English.Tag = ""
        Me.Line3English.Top = 2.997999!
        Me.Line3English.Width = 0.3910007!
        Me.Line3English.X1 = 4.984002!
        Me.Line3English.X2 = 5.375003!
        Me.Line3English.Y1 = 2.997999!
        Me.Line3English.Y2 = 2.997999!
        '
        'txtFosterChildYesEnglish
        '
        Me.txtFosterChildYesEnglish.Height = 0.1549999!
        Me.txtFosterChildYesEnglish.Left = 3.009001!
        Me.txtFosterChildYesEnglish.Name = "txtFosterChildYesEnglish"
        Me.txtFosterChildYesEnglish.Text = "X"
        Me.txtFosterChildYesEnglish.Top = 3.074998!
        Me.txtFosterChildYesEnglish.Visible = False
        Me.txtFosterChildYesEnglish.Width = 0.3230004!
        '
        'Label14English
        '
        Me.Label14English.Height = 0.15625!
        Me.Label14English.HyperLink = Nothing
        Me.Label14English.Left = 2.613001!
        Me.Label14English.Name = "Label14English"
        Me.Label14English.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 1"
        Me.Label14English.Tag = ""
        Me.Label14English.Text = "Yes"
        Me.Label14English.Top = 3.073999!
        Me.Label14English.Width = 0.3279998!
        '
        'Line4English
        '
        Me.Line4English.Height = 0!
        Me.Line4English.Left = 2.973001!
        Me.Line4English.LineWeight = 0!
        Me.Line4English.Name = "Line4English"
        Me.Line4English.Tag = ""
        Me.Line4English.Top = 3.229998!
        Me.Line4English.Width = 0.391001!
        Me.Line4English.X1 = 2.973001!
        Me.Line4English.X2 = 3.364002!
        Me.Line4English.Y1 = 3.229998!
        Me.Line4English.Y2 = 3.229998!
        '
        'Label20English
        '
        Me.Label20English.Height = 0.15625!
        Me.Label20English.HyperLink = Nothing
        Me.Label20English.Left = 3.379001!
        Me.Label20English.Name = "Label20English"
        Me.Label20English.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 1"
        Me.Label20English.Tag = ""
        Me.Label20English.Text = "No"
        Me.Label20English.Top = 3.073999!
        Me.Label20English.Width = 0.3279999!
        '
        'txtFosterChildNoEnglish
        '
        Me.txtFosterChildNoEnglish.Height = 0.1549999!
        Me.txtFosterChildNoEnglish.Left = 3.743002!
        Me.txtFosterChildNoEnglish.Name = "txtFosterChildNoEnglish"
        Me.txtFosterChildNoEnglish.Text = "X"
        Me.txtFosterChildNoEnglish.Top = 3.073999!
        Me.txtFosterChildNoEnglish.Visible = False
        Me.txtFosterChildNoEnglish.Width = 0.3230004!
        '
        'Line5English
        '
        Me.Line5English.Height = 0!
        Me.Line5English.Left = 3.707002!
        Me.Line5English.LineWeight = 0!
        Me.Line5English.Name = "Line5English"
        Me.Line5English.Tag = ""
        Me.Line5English.Top = 3.228999!
        Me.Line5English.Width = 0.391001!
        Me.Line5English.X1 = 3.707002!
        Me.Line5English.X2 = 4.098003!
        Me.Line5English.Y1 = 3.228999!
        Me.Line5English.Y2 = 3.228999!
        '
        'txtFreeEnglish
        '
        Me.txtFreeEnglish.Height = 0.1549999!
        Me.txtFreeEnglish.Left = 2.271001!
        Me.txtFreeEnglish.Name = "txtFreeEnglish"
        Me.txtFreeEnglish.Text = "X"
        Me.txtFreeEnglish.Top = 4.780998!
        Me.txtFreeEnglish.Visible = False
        Me.txtFreeEnglish.Width = 0.3230004!
        '
        'txtReducedPriceEnglish
        '
        Me.txtReducedPriceEnglish.Height = 0.1549999!
        Me.txtReducedPriceEnglish.Left = 4.333001!
        Me.txtReducedPriceEnglish.Name = "txtReducedPriceEnglish"
        Me.txtReducedPriceEnglish.Text = "X"
        Me.txtReducedPriceEnglish.Top = 4.780998!
        Me.txtReducedPriceEnglish.Visible = False
        Me.txtReducedPriceEnglish.Width = 0.3230004!
        '
        'txtBaseEnglish
        '
        Me.txtBaseEnglish.Height = 0.1549999!
        Me.txtBaseEnglish.Left = 5.645001!
        Me.txtBaseEnglish.Name = "txtBaseEnglish"
        Me.txtBaseEnglish.Text = "X"
        Me.txtBaseEnglish.Top = 4.780998!
        Me.txtBaseEnglish.Visible = False
        Me.txtBaseEnglish.Width = 0.3230004!
        '
        'Label31English
        '
        Me.Label31English.Height = 0.1666667!
        Me.Label31English.HyperLink = Nothing
        Me.Label31English.Left = 0.1150011!
        Me.Label31English.Name = "Label31English"
        Me.Label31English.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label31English.Tag = ""
        Me.Label31English.Text = "Household Size:"
        Me.Label31English.Top = 4.172998!
        Me.Label31English.Width = 1.066!
        '
        'TextBox4English
        '
        Me.TextBox4English.DataField = "HouseHoldSize"
        Me.TextBox4English.Height = 0.166333!
        Me.TextBox4English.Left = 1.219001!
        Me.TextBox4English.Name = "TextBox4English"
        Me.TextBox4English.OutputFormat = ""
        Me.TextBox4English.Style = "background-color: White; color: Black; font-weight: normal; text-align: left"
        Me.TextBox4English.Tag = ""
        Me.TextBox4English.Text = "TotalHouseHoldSize"
        Me.TextBox4English.Top = 4.172998!
        Me.TextBox4English.Width = 1.0!
        '
        'Line6English
        '
        Me.Line6English.Height = 0!
        Me.Line6English.Left = 1.219001!
        Me.Line6English.LineWeight = 0!
        Me.Line6English.Name = "Line6English"
        Me.Line6English.Tag = ""
        Me.Line6English.Top = 4.339996!
        Me.Line6English.Width = 1.0!
        Me.Line6English.X1 = 1.219001!
        Me.Line6English.X2 = 2.219001!
        Me.Line6English.Y1 = 4.339996!
        Me.Line6English.Y2 = 4.339996!
        '
        'Label32English
        '
        Me.Label32English.Height = 0.1770002!
        Me.Label32English.HyperLink = Nothing
        Me.Label32English.Left = 0.115!
        Me.Label32English.Name = "Label32English"
        Me.Label32English.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label32English.Tag = ""
        Me.Label32English.Text = "White ____"
        Me.Label32English.Top = 2.203!
        Me.Label32English.Width = 1.94!
        '
        'Label2English
        '
        Me.Label2English.Height = 1.929!
        Me.Label2English.HyperLink = Nothing
        Me.Label2English.Left = 0.05299999!
        Me.Label2English.LineSpacing = 1.0!
        Me.Label2English.Name = "Label2English"
        Me.Label2English.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label2English.Tag = "DetailType_E=2"
        Me.Label2English.Text = resources.GetString("Label2English.Text")
        Me.Label2English.Top = 4.884!
        Me.Label2English.Width = 7.417!
        '
        'DetailTypeHeaderEnglish
        '
        Me.DetailTypeHeaderEnglish.BackColor = System.Drawing.Color.White
        Me.DetailTypeHeaderEnglish.CanShrink = True
        Me.DetailTypeHeaderEnglish.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox6English, Me.Label27English, Me.Label28English, Me.Label12English, Me.txtPageThreeEnglish, Me.TextBox3English, Me.Label393English, Me.Label419English, Me.txtDetailTypeHeaderEnglish, Me.Label392English, Me.Label36English, Me.Box468English, Me.txtCaseNumberEnglish, Me.Label37English, Me.Box469English, Me.txtCalWORKsIDEnglish, Me.Label38English, Me.Box470English, Me.Label47English, Me.txtFDPIRIDEnglish, Me.Line13English, Me.Label3English, Me.Shape5English, Me.Box71English, Me.Box70English, Me.Box69English, Me.Box56English, Me.Label76English, Me.Label78English, Me.Label80English, Me.Label79English, Me.Box54English, Me.Label55English, Me.Label21English})
        Me.DetailTypeHeaderEnglish.DataField = "DetailType"
        Me.DetailTypeHeaderEnglish.Height = 4.890418!
        Me.DetailTypeHeaderEnglish.Name = "DetailTypeHeaderEnglish"
        '
        'TextBox6English
        '
        Me.TextBox6English.Height = 0.167!
        Me.TextBox6English.Left = 5.633!
        Me.TextBox6English.Name = "TextBox6English"
        Me.TextBox6English.Style = "font-size: 9pt; font-weight: bold; text-align: right; ddo-char-set: 1"
        Me.TextBox6English.Text = "do not"
        Me.TextBox6English.Top = 0.665!
        Me.TextBox6English.Width = 0.46!
        '
        'Label27English
        '
        Me.Label27English.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label27English.Height = 0.1980007!
        Me.Label27English.HyperLink = Nothing
        Me.Label27English.Left = 0.208!
        Me.Label27English.Name = "Label27English"
        Me.Label27English.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; white-space: n" &
    "owrap; ddo-char-set: 1"
        Me.Label27English.Tag = "DetailType_E=1"
        Me.Label27English.Text = "Program"
        Me.Label27English.Top = 1.263!
        Me.Label27English.Width = 2.802!
        '
        'Label28English
        '
        Me.Label28English.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label28English.Height = 0.1980007!
        Me.Label28English.HyperLink = Nothing
        Me.Label28English.Left = 3.167!
        Me.Label28English.Name = "Label28English"
        Me.Label28English.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; white-space: n" &
    "owrap; ddo-char-set: 1"
        Me.Label28English.Tag = "DetailType_E=1"
        Me.Label28English.Text = "Case Number"
        Me.Label28English.Top = 1.263!
        Me.Label28English.Width = 2.969!
        '
        'Label12English
        '
        Me.Label12English.Height = 0.5000002!
        Me.Label12English.HyperLink = Nothing
        Me.Label12English.Left = 2.514571E-07!
        Me.Label12English.Name = "Label12English"
        Me.Label12English.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label12English.Tag = ""
        Me.Label12English.Text = resources.GetString("Label12English.Text")
        Me.Label12English.Top = 3.673!
        Me.Label12English.Width = 7.375!
        '
        'txtPageThreeEnglish
        '
        Me.txtPageThreeEnglish.Height = 0.167!
        Me.txtPageThreeEnglish.Left = 3.220001!
        Me.txtPageThreeEnglish.Name = "txtPageThreeEnglish"
        Me.txtPageThreeEnglish.Style = "font-size: 9pt; font-weight: bold; text-align: left; ddo-char-set: 1"
        Me.txtPageThreeEnglish.Text = "zero"
        Me.txtPageThreeEnglish.Top = 3.673!
        Me.txtPageThreeEnglish.Width = 0.348!
        '
        'TextBox3English
        '
        Me.TextBox3English.Height = 0.167!
        Me.TextBox3English.Left = 5.432002!
        Me.TextBox3English.Name = "TextBox3English"
        Me.TextBox3English.Style = "font-size: 9pt; font-weight: bold; text-align: left; ddo-char-set: 1"
        Me.TextBox3English.Text = "no  income"
        Me.TextBox3English.Top = 3.673!
        Me.TextBox3English.Width = 0.7190003!
        '
        'Label393English
        '
        Me.Label393English.Height = 0.5209998!
        Me.Label393English.HyperLink = Nothing
        Me.Label393English.Left = 2.523884E-07!
        Me.Label393English.Name = "Label393English"
        Me.Label393English.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label393English.Tag = ""
        Me.Label393English.Text = resources.GetString("Label393English.Text")
        Me.Label393English.Top = 2.605!
        Me.Label393English.Width = 7.375!
        '
        'Label419English
        '
        Me.Label419English.Height = 0.636!
        Me.Label419English.HyperLink = Nothing
        Me.Label419English.Left = 0.027!
        Me.Label419English.Name = "Label419English"
        Me.Label419English.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label419English.Tag = ""
        Me.Label419English.Text = resources.GetString("Label419English.Text")
        Me.Label419English.Top = 0.5!
        Me.Label419English.Width = 7.400001!
        '
        'txtDetailTypeHeaderEnglish
        '
        Me.txtDetailTypeHeaderEnglish.DataField = "DetailType"
        Me.txtDetailTypeHeaderEnglish.Height = 0.15625!
        Me.txtDetailTypeHeaderEnglish.Left = 5.910001!
        Me.txtDetailTypeHeaderEnglish.Name = "txtDetailTypeHeaderEnglish"
        Me.txtDetailTypeHeaderEnglish.Style = "background-color: Chartreuse; color: Black; font-size: 8pt; font-weight: normal;" &
    " text-align: left; white-space: nowrap"
        Me.txtDetailTypeHeaderEnglish.Tag = ""
        Me.txtDetailTypeHeaderEnglish.Text = "DetailType"
        Me.txtDetailTypeHeaderEnglish.Top = 0.01000001!
        Me.txtDetailTypeHeaderEnglish.Visible = False
        Me.txtDetailTypeHeaderEnglish.Width = 1.5!
        '
        'Label392English
        '
        Me.Label392English.Height = 0.1666667!
        Me.Label392English.HyperLink = Nothing
        Me.Label392English.Left = 2.514571E-07!
        Me.Label392English.Name = "Label392English"
        Me.Label392English.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label392English.Tag = ""
        Me.Label392English.Text = "3. INCOME"
        Me.Label392English.Top = 2.335!
        Me.Label392English.Width = 2.3125!
        '
        'Label36English
        '
        Me.Label36English.Height = 0.1666667!
        Me.Label36English.HyperLink = Nothing
        Me.Label36English.Left = 0.027!
        Me.Label36English.Name = "Label36English"
        Me.Label36English.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label36English.Tag = ""
        Me.Label36English.Text = "2.  BENEFITS"
        Me.Label36English.Top = 0.271!
        Me.Label36English.Width = 1.446!
        '
        'Box468English
        '
        Me.Box468English.BackColor = System.Drawing.Color.White
        Me.Box468English.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box468English.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box468English.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box468English.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box468English.Height = 0.25!
        Me.Box468English.Left = 0.01!
        Me.Box468English.LineWeight = 0!
        Me.Box468English.Name = "Box468English"
        Me.Box468English.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box468English.Tag = ""
        Me.Box468English.Top = 1.461167!
        Me.Box468English.Width = 7.5!
        '
        'txtCaseNumberEnglish
        '
        Me.txtCaseNumberEnglish.DataField = "FoodProgramCaseNumber"
        Me.txtCaseNumberEnglish.Height = 0.1666667!
        Me.txtCaseNumberEnglish.Left = 3.167!
        Me.txtCaseNumberEnglish.Name = "txtCaseNumberEnglish"
        Me.txtCaseNumberEnglish.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.txtCaseNumberEnglish.Tag = ""
        Me.txtCaseNumberEnglish.Text = "FoodProgramCaseNumber"
        Me.txtCaseNumberEnglish.Top = 1.492!
        Me.txtCaseNumberEnglish.Width = 1.875!
        '
        'Label37English
        '
        Me.Label37English.Height = 0.15625!
        Me.Label37English.HyperLink = Nothing
        Me.Label37English.Left = 0.2079168!
        Me.Label37English.Name = "Label37English"
        Me.Label37English.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label37English.Tag = ""
        Me.Label37English.Text = "CalFresh"
        Me.Label37English.Top = 1.492417!
        Me.Label37English.Width = 1.385417!
        '
        'Box469English
        '
        Me.Box469English.BackColor = System.Drawing.Color.White
        Me.Box469English.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box469English.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box469English.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box469English.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box469English.Height = 0.25!
        Me.Box469English.Left = 0.01!
        Me.Box469English.LineWeight = 0!
        Me.Box469English.Name = "Box469English"
        Me.Box469English.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box469English.Tag = ""
        Me.Box469English.Top = 1.711167!
        Me.Box469English.Width = 7.498!
        '
        'txtCalWORKsIDEnglish
        '
        Me.txtCalWORKsIDEnglish.DataField = "CalWORKsID"
        Me.txtCalWORKsIDEnglish.Height = 0.1666667!
        Me.txtCalWORKsIDEnglish.Left = 3.167!
        Me.txtCalWORKsIDEnglish.Name = "txtCalWORKsIDEnglish"
        Me.txtCalWORKsIDEnglish.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.txtCalWORKsIDEnglish.Tag = ""
        Me.txtCalWORKsIDEnglish.Text = "CalWORKsID"
        Me.txtCalWORKsIDEnglish.Top = 1.752!
        Me.txtCalWORKsIDEnglish.Width = 1.875!
        '
        'Label38English
        '
        Me.Label38English.Height = 0.1666667!
        Me.Label38English.HyperLink = Nothing
        Me.Label38English.Left = 0.2079168!
        Me.Label38English.Name = "Label38English"
        Me.Label38English.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label38English.Tag = ""
        Me.Label38English.Text = "CalWORKs"
        Me.Label38English.Top = 1.742417!
        Me.Label38English.Width = 1.385417!
        '
        'Box470English
        '
        Me.Box470English.BackColor = System.Drawing.Color.White
        Me.Box470English.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box470English.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box470English.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box470English.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box470English.Height = 0.25!
        Me.Box470English.Left = 0.01!
        Me.Box470English.LineWeight = 0!
        Me.Box470English.Name = "Box470English"
        Me.Box470English.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box470English.Tag = ""
        Me.Box470English.Top = 1.961167!
        Me.Box470English.Width = 7.498!
        '
        'Label47English
        '
        Me.Label47English.Height = 0.1666667!
        Me.Label47English.HyperLink = Nothing
        Me.Label47English.Left = 0.2079168!
        Me.Label47English.Name = "Label47English"
        Me.Label47English.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label47English.Tag = ""
        Me.Label47English.Text = "FDPIR"
        Me.Label47English.Top = 1.992417!
        Me.Label47English.Width = 1.385417!
        '
        'txtFDPIRIDEnglish
        '
        Me.txtFDPIRIDEnglish.DataField = "FDPIRID"
        Me.txtFDPIRIDEnglish.Height = 0.1666667!
        Me.txtFDPIRIDEnglish.Left = 3.167!
        Me.txtFDPIRIDEnglish.Name = "txtFDPIRIDEnglish"
        Me.txtFDPIRIDEnglish.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: normal; tex" &
    "t-align: left; ddo-char-set: 1"
        Me.txtFDPIRIDEnglish.Tag = ""
        Me.txtFDPIRIDEnglish.Text = "FDPIRID"
        Me.txtFDPIRIDEnglish.Top = 1.992!
        Me.txtFDPIRIDEnglish.Width = 3.385!
        '
        'Line13English
        '
        Me.Line13English.Height = 0.947832!
        Me.Line13English.Left = 3.091!
        Me.Line13English.LineWeight = 1.5!
        Me.Line13English.Name = "Line13English"
        Me.Line13English.Top = 1.263168!
        Me.Line13English.Width = 0!
        Me.Line13English.X1 = 3.091!
        Me.Line13English.X2 = 3.091!
        Me.Line13English.Y1 = 2.211!
        Me.Line13English.Y2 = 1.263168!
        '
        'Label3English
        '
        Me.Label3English.Height = 0.3329996!
        Me.Label3English.HyperLink = Nothing
        Me.Label3English.Left = 2.514571E-07!
        Me.Label3English.Name = "Label3English"
        Me.Label3English.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label3English.Tag = ""
        Me.Label3English.Text = "Check here if this household receives no income. __________________________________________Go to Section 4. "
        Me.Label3English.Top = 3.231!
        Me.Label3English.Width = 7.375!
        '
        'Shape5English
        '
        Me.Shape5English.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape5English.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape5English.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape5English.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape5English.Height = 0.1979997!
        Me.Shape5English.Left = 0.01000001!
        Me.Shape5English.LineWeight = 0!
        Me.Shape5English.Name = "Shape5English"
        Me.Shape5English.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape5English.Tag = ""
        Me.Shape5English.Top = 1.263!
        Me.Shape5English.Width = 7.5!
        '
        'Box71English
        '
        Me.Box71English.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box71English.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box71English.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box71English.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box71English.Height = 0.58!
        Me.Box71English.Left = 6.218585!
        Me.Box71English.LineWeight = 0!
        Me.Box71English.Name = "Box71English"
        Me.Box71English.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box71English.Tag = "DetailType_E=2"
        Me.Box71English.Top = 4.299584!
        Me.Box71English.Width = 1.271084!
        '
        'Box70English
        '
        Me.Box70English.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box70English.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box70English.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box70English.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box70English.Height = 0.58!
        Me.Box70English.Left = 4.916501!
        Me.Box70English.LineWeight = 0!
        Me.Box70English.Name = "Box70English"
        Me.Box70English.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box70English.Tag = ""
        Me.Box70English.Top = 4.299584!
        Me.Box70English.Width = 1.3!
        '
        'Box69English
        '
        Me.Box69English.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box69English.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box69English.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box69English.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box69English.Height = 0.58!
        Me.Box69English.Left = 3.614417!
        Me.Box69English.LineWeight = 0!
        Me.Box69English.Name = "Box69English"
        Me.Box69English.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box69English.Tag = "DetailType_E=2"
        Me.Box69English.Top = 4.299584!
        Me.Box69English.Width = 1.3!
        '
        'Box56English
        '
        Me.Box56English.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box56English.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box56English.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box56English.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box56English.Height = 0.58!
        Me.Box56English.Left = 2.312334!
        Me.Box56English.LineWeight = 0!
        Me.Box56English.Name = "Box56English"
        Me.Box56English.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box56English.Tag = "DetailType_E=2"
        Me.Box56English.Top = 4.299584!
        Me.Box56English.Width = 1.3!
        '
        'Label76English
        '
        Me.Label76English.Height = 0.4583333!
        Me.Label76English.HyperLink = Nothing
        Me.Label76English.Left = 2.375667!
        Me.Label76English.Name = "Label76English"
        Me.Label76English.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center; ddo-char-set" &
    ": 1"
        Me.Label76English.Tag = "DetailType_E=2"
        Me.Label76English.Text = "EARNINGS FROM WORK BEFORE DEDUCTIONS"
        Me.Label76English.Top = 4.361999!
        Me.Label76English.Width = 1.15!
        '
        'Label78English
        '
        Me.Label78English.Height = 0.4583333!
        Me.Label78English.HyperLink = Nothing
        Me.Label78English.Left = 3.666667!
        Me.Label78English.Name = "Label78English"
        Me.Label78English.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center; ddo-char-set" &
    ": 1"
        Me.Label78English.Tag = "DetailType_E=2"
        Me.Label78English.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CHILD SUPPORT, ALIMONY"
        Me.Label78English.Top = 4.361999!
        Me.Label78English.Width = 1.15!
        '
        'Label80English
        '
        Me.Label80English.Height = 0.4583333!
        Me.Label80English.HyperLink = Nothing
        Me.Label80English.Left = 6.308669!
        Me.Label80English.Name = "Label80English"
        Me.Label80English.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center; ddo-char-set" &
    ": 1"
        Me.Label80English.Tag = "DetailType_E=2"
        Me.Label80English.Text = "EARNINGS FROM ANY OTHER INCOME"
        Me.Label80English.Top = 4.361999!
        Me.Label80English.Width = 1.15!
        '
        'Label79English
        '
        Me.Label79English.Height = 0.58!
        Me.Label79English.HyperLink = Nothing
        Me.Label79English.Left = 4.979001!
        Me.Label79English.Name = "Label79English"
        Me.Label79English.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center; ddo-char-set" &
    ": 1"
        Me.Label79English.Tag = "DetailType_E=2"
        Me.Label79English.Text = "PAYMENTS FROM PENSIONS, RETIREMENT,      SOCIAL SECURITY"
        Me.Label79English.Top = 4.31!
        Me.Label79English.Width = 1.15!
        '
        'Box54English
        '
        Me.Box54English.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box54English.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box54English.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box54English.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box54English.Height = 0.58!
        Me.Box54English.Left = 0.02000025!
        Me.Box54English.LineWeight = 0!
        Me.Box54English.Name = "Box54English"
        Me.Box54English.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box54English.Tag = "DetailType_E=2"
        Me.Box54English.Top = 4.3!
        Me.Box54English.Width = 2.291667!
        '
        'Label55English
        '
        Me.Label55English.Height = 0.4058328!
        Me.Label55English.HyperLink = Nothing
        Me.Label55English.Left = 0.06233402!
        Me.Label55English.Name = "Label55English"
        Me.Label55English.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center; ddo-char-set" &
    ": 1"
        Me.Label55English.Tag = "DetailType_E=2"
        Me.Label55English.Text = "NAMES OF ALL HOUSEHOLD MEMBERS (INCLUDE THE CHILDREN LISTED ABOVE)"
        Me.Label55English.Top = 4.414167!
        Me.Label55English.Width = 2.208333!
        '
        'Label21English
        '
        Me.Label21English.Height = 0.1979167!
        Me.Label21English.HyperLink = Nothing
        Me.Label21English.Left = 0.05!
        Me.Label21English.Name = "Label21English"
        Me.Label21English.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label21English.Tag = "DetailType_E=1"
        Me.Label21English.Text = "*If all children listed are foster children, go to Section 4."
        Me.Label21English.Top = 0.01!
        Me.Label21English.Width = 4.092!
        '
        'DetailTypeFooterEnglish
        '
        Me.DetailTypeFooterEnglish.BackColor = System.Drawing.Color.White
        Me.DetailTypeFooterEnglish.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtDetailTypeFooterEnglish, Me.txtFamilyIDEnglish, Me.txtChildIDEnglish})
        Me.DetailTypeFooterEnglish.Height = 0.375!
        Me.DetailTypeFooterEnglish.Name = "DetailTypeFooterEnglish"
        '
        'txtDetailTypeFooterEnglish
        '
        Me.txtDetailTypeFooterEnglish.DataField = "DetailType"
        Me.txtDetailTypeFooterEnglish.Height = 0.15625!
        Me.txtDetailTypeFooterEnglish.Left = 5.541667!
        Me.txtDetailTypeFooterEnglish.Name = "txtDetailTypeFooterEnglish"
        Me.txtDetailTypeFooterEnglish.Style = "background-color: PaleGreen; color: Black; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.txtDetailTypeFooterEnglish.Tag = ""
        Me.txtDetailTypeFooterEnglish.Text = "DetailType"
        Me.txtDetailTypeFooterEnglish.Top = 0!
        Me.txtDetailTypeFooterEnglish.Visible = False
        Me.txtDetailTypeFooterEnglish.Width = 1.5!
        '
        'txtFamilyIDEnglish
        '
        Me.txtFamilyIDEnglish.DataField = "FamilyID"
        Me.txtFamilyIDEnglish.Height = 0.1666667!
        Me.txtFamilyIDEnglish.Left = 4.25!
        Me.txtFamilyIDEnglish.Name = "txtFamilyIDEnglish"
        Me.txtFamilyIDEnglish.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtFamilyIDEnglish.Tag = ""
        Me.txtFamilyIDEnglish.Text = "FamilyID"
        Me.txtFamilyIDEnglish.Top = 0!
        Me.txtFamilyIDEnglish.Visible = False
        Me.txtFamilyIDEnglish.Width = 0.5833333!
        '
        'txtChildIDEnglish
        '
        Me.txtChildIDEnglish.DataField = "ChildID"
        Me.txtChildIDEnglish.Height = 0.1666667!
        Me.txtChildIDEnglish.Left = 4.833333!
        Me.txtChildIDEnglish.Name = "txtChildIDEnglish"
        Me.txtChildIDEnglish.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtChildIDEnglish.Tag = ""
        Me.txtChildIDEnglish.Text = "ChildID"
        Me.txtChildIDEnglish.Top = 0!
        Me.txtChildIDEnglish.Visible = False
        Me.txtChildIDEnglish.Width = 0.5416667!
        '
        'PrimaryLastNameHeaderEnglish
        '
        Me.PrimaryLastNameHeaderEnglish.DataField = "PrimaryLastName"
        Me.PrimaryLastNameHeaderEnglish.Height = 0!
        Me.PrimaryLastNameHeaderEnglish.Name = "PrimaryLastNameHeaderEnglish"
        '
        'PrimaryLastNameFooterEnglish
        '
        Me.PrimaryLastNameFooterEnglish.Height = 0!
        Me.PrimaryLastNameFooterEnglish.KeepTogether = True
        Me.PrimaryLastNameFooterEnglish.Name = "PrimaryLastNameFooterEnglish"
        Me.PrimaryLastNameFooterEnglish.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'GroupHeader1English
        '
        Me.GroupHeader1English.Height = 0!
        Me.GroupHeader1English.Name = "GroupHeader1English"
        Me.GroupHeader1English.Visible = False
        '
        'gfPageThreeEnglish
        '
        Me.gfPageThreeEnglish.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox1English, Me.Label19English, Me.Label6English, Me.Label4English, Me.Label16English, Me.TextBox2English, Me.Label5English, Me.Label7English, Me.Label17English, Me.Label18English, Me.Label22English, Me.Label23English, Me.Label24English, Me.Label25English, Me.Label26English})
        Me.gfPageThreeEnglish.Height = 5.00009!
        Me.gfPageThreeEnglish.Name = "gfPageThreeEnglish"
        Me.gfPageThreeEnglish.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.Before
        '
        'TextBox1English
        '
        Me.TextBox1English.Height = 2.237!
        Me.TextBox1English.Left = 0.071!
        Me.TextBox1English.Name = "TextBox1English"
        Me.TextBox1English.Style = "font-size: 10pt; ddo-char-set: 1"
        Me.TextBox1English.Text = resources.GetString("TextBox1English.Text")
        Me.TextBox1English.Top = 0.707!
        Me.TextBox1English.Width = 7.397!
        '
        'Label19English
        '
        Me.Label19English.Height = 0.3130001!
        Me.Label19English.HyperLink = Nothing
        Me.Label19English.Left = 3.75!
        Me.Label19English.Name = "Label19English"
        Me.Label19English.Style = "color: MediumBlue; font-size: 10pt; font-weight: normal; text-align: left; text-d" &
    "ecoration: underline; ddo-char-set: 1"
        Me.Label19English.Tag = ""
        Me.Label19English.Text = "USDA Program Discrimination Complaint Form"
        Me.Label19English.Top = 2.631!
        Me.Label19English.Width = 3.085!
        '
        'Label6English
        '
        Me.Label6English.Height = 0.6590001!
        Me.Label6English.HyperLink = Nothing
        Me.Label6English.Left = 0.01!
        Me.Label6English.Name = "Label6English"
        Me.Label6English.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label6English.Tag = ""
        Me.Label6English.Text = resources.GetString("Label6English.Text")
        Me.Label6English.Top = 2.777!
        Me.Label6English.Width = 7.442!
        '
        'Label4English
        '
        Me.Label4English.Height = 0.2189998!
        Me.Label4English.HyperLink = Nothing
        Me.Label4English.Left = 1.473!
        Me.Label4English.Name = "Label4English"
        Me.Label4English.Style = "color: MediumBlue; font-size: 10pt; font-weight: normal; text-align: left; text-d" &
    "ecoration: underline; ddo-char-set: 1"
        Me.Label4English.Tag = ""
        Me.Label4English.Text = "http://www.ascr.usda.gov/complaint_filing_cust.html "
        Me.Label4English.Top = 2.777!
        Me.Label4English.Width = 3.235!
        '
        'Label16English
        '
        Me.Label16English.Height = 0.177!
        Me.Label16English.HyperLink = Nothing
        Me.Label16English.Left = 1.202!
        Me.Label16English.Name = "Label16English"
        Me.Label16English.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label16English.Tag = ""
        Me.Label16English.Text = "(1)       Mail:     " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label16English.Top = 3.36!
        Me.Label16English.Width = 0.7959998!
        '
        'TextBox2English
        '
        Me.TextBox2English.Height = 0.335!
        Me.TextBox2English.Left = 0!
        Me.TextBox2English.Name = "TextBox2English"
        Me.TextBox2English.Style = "font-size: 10pt; font-weight: bold; text-align: center; ddo-char-set: 1"
        Me.TextBox2English.Text = "U.S. DEPARTMENT OF AGRICULTURE NONDISCRIMINATION STATEMENT"
        Me.TextBox2English.Top = 0.237!
        Me.TextBox2English.Width = 7.5!
        '
        'Label5English
        '
        Me.Label5English.Height = 0.2190005!
        Me.Label5English.HyperLink = Nothing
        Me.Label5English.Left = 2.292!
        Me.Label5English.Name = "Label5English"
        Me.Label5English.Style = "color: MediumBlue; font-size: 9.75pt; font-weight: normal; text-align: left; text" &
    "-decoration: none; ddo-char-set: 0"
        Me.Label5English.Tag = ""
        Me.Label5English.Text = "program.intake@usda.gov"
        Me.Label5English.Top = 4.316!
        Me.Label5English.Width = 2.395833!
        '
        'Label7English
        '
        Me.Label7English.Height = 0.1666667!
        Me.Label7English.HyperLink = Nothing
        Me.Label7English.Left = 2.483!
        Me.Label7English.Name = "Label7English"
        Me.Label7English.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
        Me.Label7English.Tag = ""
        Me.Label7English.Text = "This institution is an equal opportunity provider."
        Me.Label7English.Top = 4.593!
        Me.Label7English.Width = 4.66!
        '
        'Label17English
        '
        Me.Label17English.Height = 0.1770001!
        Me.Label17English.HyperLink = Nothing
        Me.Label17English.Left = 1.202!
        Me.Label17English.Name = "Label17English"
        Me.Label17English.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label17English.Tag = ""
        Me.Label17English.Text = "(2)       Fax:     " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label17English.Top = 4.055!
        Me.Label17English.Width = 0.796!
        '
        'Label18English
        '
        Me.Label18English.Height = 0.1770001!
        Me.Label18English.HyperLink = Nothing
        Me.Label18English.Left = 1.202!
        Me.Label18English.Name = "Label18English"
        Me.Label18English.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label18English.Tag = ""
        Me.Label18English.Text = "(3)       E-Mail:     " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label18English.Top = 4.306!
        Me.Label18English.Width = 0.982!
        '
        'Label22English
        '
        Me.Label22English.Height = 0.1770001!
        Me.Label22English.HyperLink = Nothing
        Me.Label22English.Left = 2.292!
        Me.Label22English.Name = "Label22English"
        Me.Label22English.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label22English.Tag = ""
        Me.Label22English.Text = "U.S. Department of Agriculture"
        Me.Label22English.Top = 3.37!
        Me.Label22English.Width = 2.691!
        '
        'Label23English
        '
        Me.Label23English.Height = 0.1770001!
        Me.Label23English.HyperLink = Nothing
        Me.Label23English.Left = 2.292!
        Me.Label23English.Name = "Label23English"
        Me.Label23English.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label23English.Tag = ""
        Me.Label23English.Text = "Office of the Assistant Secretary for Civil Rights"
        Me.Label23English.Top = 3.517!
        Me.Label23English.Width = 2.691!
        '
        'Label24English
        '
        Me.Label24English.Height = 0.1770001!
        Me.Label24English.HyperLink = Nothing
        Me.Label24English.Left = 2.292!
        Me.Label24English.Name = "Label24English"
        Me.Label24English.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label24English.Tag = ""
        Me.Label24English.Text = "1400 Independence Avenue, SW"
        Me.Label24English.Top = 3.664!
        Me.Label24English.Width = 2.691!
        '
        'Label25English
        '
        Me.Label25English.Height = 0.1770001!
        Me.Label25English.HyperLink = Nothing
        Me.Label25English.Left = 2.292!
        Me.Label25English.Name = "Label25English"
        Me.Label25English.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label25English.Tag = ""
        Me.Label25English.Text = "Washington, D.C. 20250-9410"
        Me.Label25English.Top = 3.811!
        Me.Label25English.Width = 2.691!
        '
        'Label26English
        '
        Me.Label26English.Height = 0.1770001!
        Me.Label26English.HyperLink = Nothing
        Me.Label26English.Left = 2.292!
        Me.Label26English.Name = "Label26English"
        Me.Label26English.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
        Me.Label26English.Tag = ""
        Me.Label26English.Text = "202-690-7442"
        Me.Label26English.Top = 4.065001!
        Me.Label26English.Width = 2.691!
        '
        'GroupHeader2English
        '
        Me.GroupHeader2English.Height = 0!
        Me.GroupHeader2English.Name = "GroupHeader2English"
        '
        'MessageFooterEnglish
        '
        Me.MessageFooterEnglish.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label459English, Me.Label2English, Me.Label161English, Me.Label159English, Me.Label160English, Me.Label406English, Me.Label407English, Me.txtPrimarySSNEnglish, Me.Label177English, Me.Label162English, Me.Label179English, Me.Label15English})
        Me.MessageFooterEnglish.Height = 6.813!
        Me.MessageFooterEnglish.Name = "MessageFooterEnglish"
        '
        'Label459English
        '
        Me.Label459English.Height = 0.219!
        Me.Label459English.HyperLink = Nothing
        Me.Label459English.Left = 0.01999999!
        Me.Label459English.Name = "Label459English"
        Me.Label459English.Style = "color: Black; font-family: Arial; font-size: 9.75pt; font-weight: bold; text-alig" &
    "n: left; ddo-char-set: 0"
        Me.Label459English.Tag = "DetailType_E=2"
        Me.Label459English.Text = "Last Four Digits of SSN:  ___________________________________________"
        Me.Label459English.Top = 1.743!
        Me.Label459English.Width = 4.926001!
        '
        'Label161English
        '
        Me.Label161English.Height = 0.9580001!
        Me.Label161English.HyperLink = Nothing
        Me.Label161English.Left = 0.03099999!
        Me.Label161English.Name = "Label161English"
        Me.Label161English.Style = "color: Black; font-size: 10pt; font-style: normal; font-weight: normal; text-alig" &
    "n: left; ddo-char-set: 1"
        Me.Label161English.Tag = "DetailType_E=2"
        Me.Label161English.Text = resources.GetString("Label161English.Text")
        Me.Label161English.Top = 0.396!
        Me.Label161English.Width = 7.416667!
        '
        'Label159English
        '
        Me.Label159English.Height = 0.1666667!
        Me.Label159English.HyperLink = Nothing
        Me.Label159English.Left = 0.05199999!
        Me.Label159English.Name = "Label159English"
        Me.Label159English.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label159English.Tag = "DetailType_E=2"
        Me.Label159English.Text = "4.  LAST FOUR DIGITS OF SOCIAL SECURITY NUMBER (SSN) AND SIGNATURE"
        Me.Label159English.Top = 0!
        Me.Label159English.Width = 7.375!
        '
        'Label160English
        '
        Me.Label160English.Height = 0.1666667!
        Me.Label160English.HyperLink = Nothing
        Me.Label160English.Left = 0.03099999!
        Me.Label160English.Name = "Label160English"
        Me.Label160English.Style = "color: Black; font-size: 10pt; font-style: normal; font-weight: normal; text-alig" &
    "n: left; ddo-char-set: 1"
        Me.Label160English.Tag = "DetailType_E=2"
        Me.Label160English.Text = "PENALTIES FOR MISREPRESENTATION:"
        Me.Label160English.Top = 0.396!
        Me.Label160English.Width = 3.06!
        '
        'Label406English
        '
        Me.Label406English.Height = 2.013!
        Me.Label406English.HyperLink = Nothing
        Me.Label406English.Left = 0.03099999!
        Me.Label406English.LineSpacing = 1.0!
        Me.Label406English.Name = "Label406English"
        Me.Label406English.Style = "color: Black; font-size: 11pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label406English.Tag = "DetailType_E=2"
        Me.Label406English.Text = resources.GetString("Label406English.Text")
        Me.Label406English.Top = 2.686!
        Me.Label406English.Width = 7.417!
        '
        'Label407English
        '
        Me.Label407English.Height = 0.1666667!
        Me.Label407English.HyperLink = Nothing
        Me.Label407English.Left = -7.450581E-09!
        Me.Label407English.Name = "Label407English"
        Me.Label407English.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label407English.Tag = "DetailType_E=2"
        Me.Label407English.Text = "PRIVACY ACT STATEMENT"
        Me.Label407English.Top = 2.519!
        Me.Label407English.Width = 7.416!
        '
        'txtPrimarySSNEnglish
        '
        Me.txtPrimarySSNEnglish.DataField = "PrimarySSN"
        Me.txtPrimarySSNEnglish.Height = 0.157!
        Me.txtPrimarySSNEnglish.Left = 1.624!
        Me.txtPrimarySSNEnglish.Name = "txtPrimarySSNEnglish"
        Me.txtPrimarySSNEnglish.Style = "color: Black; font-family: Arial; font-size: 9.75pt; font-weight: bold; text-alig" &
    "n: left; ddo-char-set: 0"
        Me.txtPrimarySSNEnglish.Tag = "DetailType_E=2"
        Me.txtPrimarySSNEnglish.Text = "=IIf(Len(FormatField([PrimarySSN],""SSN""))>4,Right(FormatField([PrimarySSN],""SSN""" &
    "),4),'')"
        Me.txtPrimarySSNEnglish.Top = 1.722!
        Me.txtPrimarySSNEnglish.Width = 2.041667!
        '
        'Label177English
        '
        Me.Label177English.Height = 0.2389999!
        Me.Label177English.HyperLink = Nothing
        Me.Label177English.Left = 0.03199998!
        Me.Label177English.Name = "Label177English"
        Me.Label177English.Style = "color: Black; font-family: Arial; font-size: 9.75pt; font-weight: bold; text-alig" &
    "n: left; ddo-char-set: 0"
        Me.Label177English.Tag = "DetailType_E=2"
        Me.Label177English.Text = "Printed Name: _________________________________________________________________________________"
        Me.Label177English.Top = 1.483!
        Me.Label177English.Width = 7.2285!
        '
        'Label162English
        '
        Me.Label162English.Height = 0.2600002!
        Me.Label162English.HyperLink = Nothing
        Me.Label162English.Left = 0.01999999!
        Me.Label162English.Name = "Label162English"
        Me.Label162English.Style = "color: Black; font-family: Arial; font-size: 9.75pt; font-weight: bold; text-alig" &
    "n: left; ddo-char-set: 0"
        Me.Label162English.Tag = "DetailType_E=2"
        Me.Label162English.Text = "Signature of Parent/Guardian: ____________________________________________________________________"
        Me.Label162English.Top = 1.962!
        Me.Label162English.Width = 7.2295!
        '
        'Label179English
        '
        Me.Label179English.Height = 0.24!
        Me.Label179English.HyperLink = Nothing
        Me.Label179English.Left = 0.01999999!
        Me.Label179English.Name = "Label179English"
        Me.Label179English.Style = "color: Black; font-family: Arial; font-size: 9.75pt; font-weight: bold; text-alig" &
    "n: left; ddo-char-set: 0"
        Me.Label179English.Tag = "DetailType_E=2"
        Me.Label179English.Text = "Date: _________________________________________________________________________________________"
        Me.Label179English.Top = 2.129!
        Me.Label179English.Width = 7.229001!
        '
        'Label15English
        '
        Me.Label15English.Height = 0.1779996!
        Me.Label15English.HyperLink = Nothing
        Me.Label15English.Left = 4.874!
        Me.Label15English.Name = "Label15English"
        Me.Label15English.Style = "color: Black; font-family: Arial; font-size: 9.75pt; font-weight: bold; text-alig" &
    "n: left; ddo-char-set: 0"
        Me.Label15English.Tag = "DetailType_E=2"
        Me.Label15English.Text = "No SSN: _____________________"
        Me.Label15English.Top = 1.743!
        Me.Label15English.Width = 2.374501!
        '
        'FoodProgramApplicationReport_English
        '
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportAuthor\Documents\CAREReports2000.mdb"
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
        Me.Sections.Add(Me.PrimaryLastNameHeaderEnglish)
        Me.Sections.Add(Me.GroupHeader1English)
        Me.Sections.Add(Me.FamilyIDHeaderEnglish)
        Me.Sections.Add(Me.GroupHeader2English)
        Me.Sections.Add(Me.DetailTypeHeaderEnglish)
        Me.Sections.Add(Me.DetailEnglish)
        Me.Sections.Add(Me.DetailTypeFooterEnglish)
        Me.Sections.Add(Me.MessageFooterEnglish)
        Me.Sections.Add(Me.FamilyIDFooterEnglish)
        Me.Sections.Add(Me.gfPageThreeEnglish)
        Me.Sections.Add(Me.PrimaryLastNameFooterEnglish)
        Me.Sections.Add(Me.PageFooterEnglish)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-s" &
            "ize: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtSSIncomeEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDetailTypeEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildLastNameTopEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildNameEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherIncomeEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildSupportIncomeEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildFirstNameTopEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWorkIncomeEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDetailTypeDetailEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCounterEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildMInitialTopEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFosterChildEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label466English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text384English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCenterAddressEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCenterPhoneEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCenterNameEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyIDHeaderEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label380English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label381English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label382English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label383English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label385English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label387English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label388English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label402English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label464English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCategoricallyFreeYesEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label222English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalHouseHoldIncomeEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label408English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label190English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label411English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label415English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label486English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label492English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label493English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label221English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label223English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label416English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label417English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label234English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label236English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label220English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label43English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label44English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCategoricallyFreeNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFosterChildYesEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFosterChildNoEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFreeEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReducedPriceEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBaseEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox6English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label28English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPageThreeEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label393English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label419English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDetailTypeHeaderEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label392English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCaseNumberEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalWORKsIDEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFDPIRIDEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label76English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label78English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label80English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label79English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDetailTypeFooterEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyIDEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildIDEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label459English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label161English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label159English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label160English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label406English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label407English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrimarySSNEnglish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label177English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label162English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label179English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label15English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
