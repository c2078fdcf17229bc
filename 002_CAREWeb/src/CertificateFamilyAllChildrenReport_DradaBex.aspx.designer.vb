Option Strict On
Option Explicit On


Partial Public Class CertificateFamilyAllChildrenReport_DradaBex
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(CertificateFamilyAllChildrenReport_DradaBex))
        Me.txtMemo.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMemo.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMemo.DataField = "Memo"
        Me.txtMemo.Height = 0.1666667!
        Me.txtMemo.Left = 0.4583333!
        Me.txtMemo.Name = "txtMemo"
        Me.txtMemo.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.txtMemo.Tag = ""
        Me.txtMemo.Text = "Memo"
        Me.txtMemo.Top = 0.729!
        Me.txtMemo.Width = 7.541667!
        '
        'txtMemoOverRMR
        '
        Me.txtMemoOverRMR.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMemoOverRMR.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMemoOverRMR.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMemoOverRMR.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMemoOverRMR.DataField = "MemoOverRMR"
        Me.txtMemoOverRMR.Height = 0.1666667!
        Me.txtMemoOverRMR.Left = 0.4583333!
        Me.txtMemoOverRMR.Name = "txtMemoOverRMR"
        Me.txtMemoOverRMR.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.txtMemoOverRMR.Tag = ""
        Me.txtMemoOverRMR.Text = "MemoOverRMR"
        Me.txtMemoOverRMR.Top = 0.729!
        Me.txtMemoOverRMR.Width = 7.541667!
        '
        'Label175
        '
        Me.Label175.Height = 0.1770833!
        Me.Label175.HyperLink = Nothing
        Me.Label175.Left = 0!
        Me.Label175.Name = "Label175"
        Me.Label175.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label175.Tag = ""
        Me.Label175.Text = "Provider Address:"
        Me.Label175.Top = 1.136083!
        Me.Label175.Width = 7.4375!
        '
        'txtProviderAddress
        '
        Me.txtProviderAddress.DataField = "ProviderAddress"
        Me.txtProviderAddress.Height = 0.15625!
        Me.txtProviderAddress.Left = 1.145833!
        Me.txtProviderAddress.Name = "txtProviderAddress"
        Me.txtProviderAddress.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtProviderAddress.Tag = ""
        Me.txtProviderAddress.Text = "ProviderAddress"
        Me.txtProviderAddress.Top = 1.136083!
        Me.txtProviderAddress.Width = 6.1875!
        '
        'Label178
        '
        Me.Label178.Height = 0.1770833!
        Me.Label178.HyperLink = Nothing
        Me.Label178.Left = 5.625!
        Me.Label178.Name = "Label178"
        Me.Label178.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label178.Tag = ""
        Me.Label178.Text = "Provider ID:"
        Me.Label178.Top = 0.9694166!
        Me.Label178.Width = 1.84375!
        '
        'txtProviderID
        '
        Me.txtProviderID.DataField = "ProviderID"
        Me.txtProviderID.Height = 0.15625!
        Me.txtProviderID.Left = 6.375!
        Me.txtProviderID.Name = "txtProviderID"
        Me.txtProviderID.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtProviderID.Tag = ""
        Me.txtProviderID.Text = "ProviderID"
        Me.txtProviderID.Top = 0.9694166!
        Me.txtProviderID.Width = 1.072917!
        '
        'Line180
        '
        Me.Line180.Height = 0!
        Me.Line180.Left = 0.9479167!
        Me.Line180.LineWeight = 0!
        Me.Line180.Name = "Line180"
        Me.Line180.Tag = ""
        Me.Line180.Top = 1.125667!
        Me.Line180.Width = 4.614583!
        Me.Line180.X1 = 0.9479167!
        Me.Line180.X2 = 5.5625!
        Me.Line180.Y1 = 1.125667!
        Me.Line180.Y2 = 1.125667!
        '
        'Line182
        '
        Me.Line182.Height = 0!
        Me.Line182.Left = 1.09375!
        Me.Line182.LineWeight = 0!
        Me.Line182.Name = "Line182"
        Me.Line182.Tag = ""
        Me.Line182.Top = 1.292333!
        Me.Line182.Width = 6.354167!
        Me.Line182.X1 = 1.09375!
        Me.Line182.X2 = 7.447917!
        Me.Line182.Y1 = 1.292333!
        Me.Line182.Y2 = 1.292333!
        '
        'Label206
        '
        Me.Label206.Height = 0.1770833!
        Me.Label206.HyperLink = Nothing
        Me.Label206.Left = 0!
        Me.Label206.Name = "Label206"
        Me.Label206.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label206.Tag = ""
        Me.Label206.Text = "Sibling Discount"
        Me.Label206.Top = 1.501!
        Me.Label206.Width = 1.041667!
        '
        'Label213
        '
        Me.Label213.Height = 0.15625!
        Me.Label213.HyperLink = Nothing
        Me.Label213.Left = 1.666667!
        Me.Label213.Name = "Label213"
        Me.Label213.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label213.Tag = ""
        Me.Label213.Text = "Any sibling discount is included  in the above rates"
        Me.Label213.Top = 1.490583!
        Me.Label213.Width = 2.583333!
        '
        'Label215
        '
        Me.Label215.Height = 0.1770833!
        Me.Label215.HyperLink = Nothing
        Me.Label215.Left = 1.364583!
        Me.Label215.Name = "Label215"
        Me.Label215.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label215.Tag = ""
        Me.Label215.Text = "Yes"
        Me.Label215.Top = 1.501!
        Me.Label215.Width = 0.2604167!
        '
        'Label216
        '
        Me.Label216.Height = 0.1770833!
        Me.Label216.HyperLink = Nothing
        Me.Label216.Left = 0!
        Me.Label216.Name = "Label216"
        Me.Label216.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label216.Tag = ""
        Me.Label216.Text = "Type of care:"
        Me.Label216.Top = 1.688499!
        Me.Label216.Width = 5.604167!
        '
        'txtProviderType
        '
        Me.txtProviderType.DataField = "ProviderType"
        Me.txtProviderType.Height = 0.15625!
        Me.txtProviderType.Left = 0.875!
        Me.txtProviderType.Name = "txtProviderType"
        Me.txtProviderType.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtProviderType.Tag = ""
        Me.txtProviderType.Text = "ProviderType"
        Me.txtProviderType.Top = 1.688499!
        Me.txtProviderType.Width = 4.708333!
        '
        'Line220
        '
        Me.Line220.Height = 0!
        Me.Line220.Left = 1.666667!
        Me.Line220.LineWeight = 0!
        Me.Line220.Name = "Line220"
        Me.Line220.Tag = ""
        Me.Line220.Top = 1.646833!
        Me.Line220.Width = 2.541666!
        Me.Line220.X1 = 1.666667!
        Me.Line220.X2 = 4.208333!
        Me.Line220.Y1 = 1.646833!
        Me.Line220.Y2 = 1.646833!
        '
        'Line241
        '
        Me.Line241.Height = 0!
        Me.Line241.Left = 6.375!
        Me.Line241.LineWeight = 0!
        Me.Line241.Name = "Line241"
        Me.Line241.Tag = ""
        Me.Line241.Top = 1.11525!
        Me.Line241.Width = 1.083333!
        Me.Line241.X1 = 6.375!
        Me.Line241.X2 = 7.458333!
        Me.Line241.Y1 = 1.11525!
        Me.Line241.Y2 = 1.11525!
        '
        'txtProviderTypeID
        '
        Me.txtProviderTypeID.DataField = "ProviderTypeID"
        Me.txtProviderTypeID.Height = 0.15625!
        Me.txtProviderTypeID.Left = 5.666667!
        Me.txtProviderTypeID.Name = "txtProviderTypeID"
        Me.txtProviderTypeID.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtProviderTypeID.Tag = ""
        Me.txtProviderTypeID.Text = "ProviderTypeID"
        Me.txtProviderTypeID.Top = 1.698917!
        Me.txtProviderTypeID.Visible = False
        Me.txtProviderTypeID.Width = 1.34375!
        '
        'txtProviderPayeeNameLabel
        '
        Me.txtProviderPayeeNameLabel.DataField = "ProviderPayeeLabel"
        Me.txtProviderPayeeNameLabel.Height = 0.1666667!
        Me.txtProviderPayeeNameLabel.Left = 0!
        Me.txtProviderPayeeNameLabel.Name = "txtProviderPayeeNameLabel"
        Me.txtProviderPayeeNameLabel.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtProviderPayeeNameLabel.Tag = "Source=ParentName"
        Me.txtProviderPayeeNameLabel.Text = "ProviderPayeeLabel"
        Me.txtProviderPayeeNameLabel.Top = 0.9590001!
        Me.txtProviderPayeeNameLabel.Width = 0.9375!
        '
        'chkAboveRMR
        '
        Me.chkAboveRMR.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkAboveRMR.DataField = "AboveRMR"
        Me.chkAboveRMR.Height = 0.167!
        Me.chkAboveRMR.Left = 5.354!
        Me.chkAboveRMR.Name = "chkAboveRMR"
        Me.chkAboveRMR.Style = ""
        Me.chkAboveRMR.Text = ""
        Me.chkAboveRMR.Top = 0.729!
        Me.chkAboveRMR.Visible = False
        Me.chkAboveRMR.Width = 0.2080001!
        '
        'chkNonZeroCoPay
        '
        Me.chkNonZeroCoPay.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkNonZeroCoPay.DataField = "NonZeroCoPay"
        Me.chkNonZeroCoPay.Height = 0.167!
        Me.chkNonZeroCoPay.Left = 5.75!
        Me.chkNonZeroCoPay.Name = "chkNonZeroCoPay"
        Me.chkNonZeroCoPay.Style = ""
        Me.chkNonZeroCoPay.Text = ""
        Me.chkNonZeroCoPay.Top = 0.729!
        Me.chkNonZeroCoPay.Visible = False
        Me.chkNonZeroCoPay.Width = 0.2080001!
        '
        'chkSiblingDiscount
        '
        Me.chkSiblingDiscount.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkSiblingDiscount.DataField = "SiblingDiscount"
        Me.chkSiblingDiscount.Height = 0.177!
        Me.chkSiblingDiscount.Left = 1.083!
        Me.chkSiblingDiscount.Name = "chkSiblingDiscount"
        Me.chkSiblingDiscount.Style = ""
        Me.chkSiblingDiscount.Text = ""
        Me.chkSiblingDiscount.Top = 1.500917!
        Me.chkSiblingDiscount.Width = 0.2810001!
        '
        'Label197
        '
        Me.Label197.Height = 0.1770833!
        Me.Label197.HyperLink = Nothing
        Me.Label197.Left = 0!
        Me.Label197.Name = "Label197"
        Me.Label197.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label197.Tag = ""
        Me.Label197.Text = "Registration/Materials Fee"
        Me.Label197.Top = 1.313!
        Me.Label197.Width = 7.4375!
        '
        'txtRegistrationMaterials
        '
        Me.txtRegistrationMaterials.DataField = "FeeAmount"
        Me.txtRegistrationMaterials.Height = 0.15625!
        Me.txtRegistrationMaterials.Left = 1.625!
        Me.txtRegistrationMaterials.Name = "txtRegistrationMaterials"
        Me.txtRegistrationMaterials.OutputFormat = resources.GetString("txtRegistrationMaterials.OutputFormat")
        Me.txtRegistrationMaterials.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtRegistrationMaterials.Tag = ""
        Me.txtRegistrationMaterials.Text = "FeeAmount"
        Me.txtRegistrationMaterials.Top = 1.313!
        Me.txtRegistrationMaterials.Width = 1.09375!
        '
        'lblPaidByAgency
        '
        Me.lblPaidByAgency.Height = 0.1770833!
        Me.lblPaidByAgency.HyperLink = Nothing
        Me.lblPaidByAgency.Left = 4.947917!
        Me.lblPaidByAgency.Name = "lblPaidByAgency"
        Me.lblPaidByAgency.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.lblPaidByAgency.Tag = ""
        Me.lblPaidByAgency.Text = "Paid By Agency"
        Me.lblPaidByAgency.Top = 1.313!
        Me.lblPaidByAgency.Width = 1.010417!
        '
        'lblPaidByParent
        '
        Me.lblPaidByParent.Height = 0.1770833!
        Me.lblPaidByParent.HyperLink = Nothing
        Me.lblPaidByParent.Left = 6.406001!
        Me.lblPaidByParent.Name = "lblPaidByParent"
        Me.lblPaidByParent.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.lblPaidByParent.Tag = ""
        Me.lblPaidByParent.Text = "Paid By Parent"
        Me.lblPaidByParent.Top = 1.31325!
        Me.lblPaidByParent.Width = 0.96875!
        '
        'Line225
        '
        Me.Line225.Height = 0!
        Me.Line225.Left = 1.625!
        Me.Line225.LineWeight = 0!
        Me.Line225.Name = "Line225"
        Me.Line225.Tag = ""
        Me.Line225.Top = 1.479667!
        Me.Line225.Width = 1.104167!
        Me.Line225.X1 = 1.625!
        Me.Line225.X2 = 2.729167!
        Me.Line225.Y1 = 1.479667!
        Me.Line225.Y2 = 1.479667!
        '
        'Label288
        '
        Me.Label288.Height = 0.1770833!
        Me.Label288.HyperLink = Nothing
        Me.Label288.Left = 2.833333!
        Me.Label288.Name = "Label288"
        Me.Label288.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label288.Tag = ""
        Me.Label288.Text = "Fee Date"
        Me.Label288.Top = 1.313!
        Me.Label288.Width = 0.625!
        '
        'txtFeeDate
        '
        Me.txtFeeDate.DataField = "FeeDate"
        Me.txtFeeDate.Height = 0.15625!
        Me.txtFeeDate.Left = 3.53125!
        Me.txtFeeDate.Name = "txtFeeDate"
        Me.txtFeeDate.OutputFormat = resources.GetString("txtFeeDate.OutputFormat")
        Me.txtFeeDate.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtFeeDate.Tag = ""
        Me.txtFeeDate.Text = "FeeDate"
        Me.txtFeeDate.Top = 1.313!
        Me.txtFeeDate.Width = 1.09375!
        '
        'Line290
        '
        Me.Line290.Height = 0!
        Me.Line290.Left = 3.458333!
        Me.Line290.LineWeight = 0!
        Me.Line290.Name = "Line290"
        Me.Line290.Tag = ""
        Me.Line290.Top = 1.479667!
        Me.Line290.Width = 1.104167!
        Me.Line290.X1 = 3.458333!
        Me.Line290.X2 = 4.5625!
        Me.Line290.Y1 = 1.479667!
        Me.Line290.Y2 = 1.479667!
        '
        'chkPaidByAgency
        '
        Me.chkPaidByAgency.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPaidByAgency.DataField = "PaidByAgency"
        Me.chkPaidByAgency.Height = 0.167!
        Me.chkPaidByAgency.Left = 4.666999!
        Me.chkPaidByAgency.Name = "chkPaidByAgency"
        Me.chkPaidByAgency.Style = ""
        Me.chkPaidByAgency.Text = ""
        Me.chkPaidByAgency.Top = 1.32325!
        Me.chkPaidByAgency.Width = 0.2810001!
        '
        'chkPaidByParent
        '
        Me.chkPaidByParent.CheckAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPaidByParent.DataField = "PaidByParent"
        Me.chkPaidByParent.Height = 0.167!
        Me.chkPaidByParent.Left = 6.125!
        Me.chkPaidByParent.Name = "chkPaidByParent"
        Me.chkPaidByParent.Style = ""
        Me.chkPaidByParent.Text = ""
        Me.chkPaidByParent.Top = 1.32325!
        Me.chkPaidByParent.Width = 0.2810001!
        '
        'subText
        '
        Me.subText.CloseBorder = False
        Me.subText.Height = 0.2076389!
        Me.subText.Left = 0!
        Me.subText.Name = "subText"
        Me.subText.Report = Nothing
        Me.subText.ReportName = "CertificateReport_Text"
        Me.subText.Top = 1.897!
        Me.subText.Width = 7.989583!
        '
        'SpecialistLastNameSortHeader
        '
        Me.SpecialistLastNameSortHeader.DataField = "SpecialistLastNameSort"
        Me.SpecialistLastNameSortHeader.Height = 0!
        Me.SpecialistLastNameSortHeader.Name = "SpecialistLastNameSortHeader"
        '
        'SpecialistLastNameSortFooter
        '
        Me.SpecialistLastNameSortFooter.Height = 0!
        Me.SpecialistLastNameSortFooter.Name = "SpecialistLastNameSortFooter"
        Me.SpecialistLastNameSortFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'SpecialistFirstNameSortHeader
        '
        Me.SpecialistFirstNameSortHeader.DataField = "SpecialistFirstNameSort"
        Me.SpecialistFirstNameSortHeader.Height = 0!
        Me.SpecialistFirstNameSortHeader.Name = "SpecialistFirstNameSortHeader"
        '
        'SpecialistFirstNameSortFooter
        '
        Me.SpecialistFirstNameSortFooter.Height = 0!
        Me.SpecialistFirstNameSortFooter.Name = "SpecialistFirstNameSortFooter"
        '
        'ParentLastNameSortHeader
        '
        Me.ParentLastNameSortHeader.DataField = "ParentLastNameSort"
        Me.ParentLastNameSortHeader.Height = 0!
        Me.ParentLastNameSortHeader.Name = "ParentLastNameSortHeader"
        '
        'ParentLastNameSortFooter
        '
        Me.ParentLastNameSortFooter.Height = 0!
        Me.ParentLastNameSortFooter.Name = "ParentLastNameSortFooter"
        '
        'ParentFirstNameSortHeader
        '
        Me.ParentFirstNameSortHeader.DataField = "ParentFirstNameSort"
        Me.ParentFirstNameSortHeader.Height = 0!
        Me.ParentFirstNameSortHeader.Name = "ParentFirstNameSortHeader"
        '
        'ParentFirstNameSortFooter
        '
        Me.ParentFirstNameSortFooter.Height = 0!
        Me.ParentFirstNameSortFooter.Name = "ParentFirstNameSortFooter"
        '
        'ProviderPayeeNameHeader
        '
        Me.ProviderPayeeNameHeader.DataField = "ProviderPayeeName"
        Me.ProviderPayeeNameHeader.Height = 0!
        Me.ProviderPayeeNameHeader.Name = "ProviderPayeeNameHeader"
        '
        'ProviderPayeeNameFooter
        '
        Me.ProviderPayeeNameFooter.Height = 0!
        Me.ProviderPayeeNameFooter.Name = "ProviderPayeeNameFooter"
        '
        'GroupIDHeader
        '
        Me.GroupIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape1, Me.Label127, Me.txtChildName, Me.Label128, Me.txtChildID, Me.Label130, Me.txtChildDOB, Me.Label132, Me.txtAge, Me.Line143, Me.Line144, Me.Line145, Me.Line146, Me.Line10, Me.Label240, Me.Label294, Me.Line295, Me.Line304, Me.Label325, Me.Label327, Me.Label305, Me.Label306, Me.Label307, Me.Label303, Me.Label326, Me.Label375, Me.Label376, Me.Label429, Me.Label413, Me.Label414, Me.Label415, Me.Label416, Me.Label417, Me.Label418, Me.Label419, Me.Label420, Me.Label421, Me.Label430, Me.Label352, Me.Label353, Me.Label354, Me.Label357, Me.Label358, Me.Label359, Me.Label368, Me.Label322})
        Me.GroupIDHeader.DataField = "GroupID"
        Me.GroupIDHeader.Height = 0.9060005!
        Me.GroupIDHeader.Name = "GroupIDHeader"
        '
        'Shape1
        '
        Me.Shape1.Height = 0.5420002!
        Me.Shape1.Left = 0!
        Me.Shape1.LineWeight = 3.0!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Top = 0.364!
        Me.Shape1.Width = 8.0!
        '
        'Label127
        '
        Me.Label127.Height = 0.1770833!
        Me.Label127.HyperLink = Nothing
        Me.Label127.Left = 0!
        Me.Label127.Name = "Label127"
        Me.Label127.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label127.Tag = ""
        Me.Label127.Text = "Child's Name:"
        Me.Label127.Top = 0.104584!
        Me.Label127.Width = 3.5625!
        '
        'txtChildName
        '
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.1458333!
        Me.txtChildName.Left = 0.875!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "ChildName"
        Me.txtChildName.Top = 0.115!
        Me.txtChildName.Width = 2.666667!
        '
        'Label128
        '
        Me.Label128.Height = 0.1770833!
        Me.Label128.HyperLink = Nothing
        Me.Label128.Left = 3.583333!
        Me.Label128.Name = "Label128"
        Me.Label128.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label128.Tag = ""
        Me.Label128.Text = "Child's ID:"
        Me.Label128.Top = 0.104584!
        Me.Label128.Width = 1.229167!
        '
        'txtChildID
        '
        Me.txtChildID.DataField = "ChildID"
        Me.txtChildID.Height = 0.1458333!
        Me.txtChildID.Left = 4.197917!
        Me.txtChildID.Name = "txtChildID"
        Me.txtChildID.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtChildID.Tag = ""
        Me.txtChildID.Text = "ChildID"
        Me.txtChildID.Top = 0.115!
        Me.txtChildID.Width = 0.6145833!
        '
        'Label130
        '
        Me.Label130.Height = 0.1770833!
        Me.Label130.HyperLink = Nothing
        Me.Label130.Left = 4.833333!
        Me.Label130.Name = "Label130"
        Me.Label130.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label130.Tag = ""
        Me.Label130.Text = "DOB:"
        Me.Label130.Top = 0.104584!
        Me.Label130.Width = 1.229167!
        '
        'txtChildDOB
        '
        Me.txtChildDOB.DataField = "BirthDate"
        Me.txtChildDOB.Height = 0.1458333!
        Me.txtChildDOB.Left = 5.21875!
        Me.txtChildDOB.Name = "txtChildDOB"
        Me.txtChildDOB.OutputFormat = resources.GetString("txtChildDOB.OutputFormat")
        Me.txtChildDOB.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtChildDOB.Tag = ""
        Me.txtChildDOB.Text = "BirthDate"
        Me.txtChildDOB.Top = 0.115!
        Me.txtChildDOB.Width = 0.8229167!
        '
        'Label132
        '
        Me.Label132.Height = 0.1770833!
        Me.Label132.HyperLink = Nothing
        Me.Label132.Left = 6.208333!
        Me.Label132.Name = "Label132"
        Me.Label132.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label132.Tag = ""
        Me.Label132.Text = "Age:"
        Me.Label132.Top = 0.104584!
        Me.Label132.Width = 1.229167!
        '
        'txtAge
        '
        Me.txtAge.DataField = "ChildAge"
        Me.txtAge.Height = 0.1458333!
        Me.txtAge.Left = 6.5!
        Me.txtAge.Name = "txtAge"
        Me.txtAge.OutputFormat = resources.GetString("txtAge.OutputFormat")
        Me.txtAge.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.txtAge.Tag = ""
        Me.txtAge.Text = "ChildAge"
        Me.txtAge.Top = 0.115!
        Me.txtAge.Width = 0.90625!
        '
        'Line143
        '
        Me.Line143.Height = 0!
        Me.Line143.Left = 0.8854167!
        Me.Line143.LineWeight = 0!
        Me.Line143.Name = "Line143"
        Me.Line143.Tag = ""
        Me.Line143.Top = 0.27125!
        Me.Line143.Width = 2.677083!
        Me.Line143.X1 = 0.8854167!
        Me.Line143.X2 = 3.5625!
        Me.Line143.Y1 = 0.27125!
        Me.Line143.Y2 = 0.27125!
        '
        'Line144
        '
        Me.Line144.Height = 0!
        Me.Line144.Left = 4.229167!
        Me.Line144.LineWeight = 0!
        Me.Line144.Name = "Line144"
        Me.Line144.Tag = ""
        Me.Line144.Top = 0.27125!
        Me.Line144.Width = 0.59375!
        Me.Line144.X1 = 4.229167!
        Me.Line144.X2 = 4.822917!
        Me.Line144.Y1 = 0.27125!
        Me.Line144.Y2 = 0.27125!
        '
        'Line145
        '
        Me.Line145.Height = 0!
        Me.Line145.Left = 5.21875!
        Me.Line145.LineWeight = 0!
        Me.Line145.Name = "Line145"
        Me.Line145.Tag = ""
        Me.Line145.Top = 0.27125!
        Me.Line145.Width = 0.833333!
        Me.Line145.X1 = 5.21875!
        Me.Line145.X2 = 6.052083!
        Me.Line145.Y1 = 0.27125!
        Me.Line145.Y2 = 0.27125!
        '
        'Line146
        '
        Me.Line146.Height = 0!
        Me.Line146.Left = 6.520833!
        Me.Line146.LineWeight = 0!
        Me.Line146.Name = "Line146"
        Me.Line146.Tag = ""
        Me.Line146.Top = 0.27125!
        Me.Line146.Width = 0.916667!
        Me.Line146.X1 = 6.520833!
        Me.Line146.X2 = 7.4375!
        Me.Line146.Y1 = 0.27125!
        Me.Line146.Y2 = 0.27125!
        '
        'Line10
        '
        Me.Line10.Height = 0!
        Me.Line10.Left = 0!
        Me.Line10.LineWeight = 1.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Tag = ""
        Me.Line10.Top = 0.052!
        Me.Line10.Width = 8.0!
        Me.Line10.X1 = 0!
        Me.Line10.X2 = 8.0!
        Me.Line10.Y1 = 0.052!
        Me.Line10.Y2 = 0.052!
        '
        'Label240
        '
        Me.Label240.Height = 0.1666667!
        Me.Label240.HyperLink = Nothing
        Me.Label240.Left = 0!
        Me.Label240.Name = "Label240"
        Me.Label240.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.Label240.Tag = "DetachedLabel"
        Me.Label240.Text = "Regular Schedule"
        Me.Label240.Top = 0.3849997!
        Me.Label240.Width = 4.0!
        '
        'Label294
        '
        Me.Label294.Height = 0.1666667!
        Me.Label294.HyperLink = Nothing
        Me.Label294.Left = 4.010417!
        Me.Label294.Name = "Label294"
        Me.Label294.Style = "background-color: Silver; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: center; ddo-char-set: 1"
        Me.Label294.Tag = "DetachedLabel"
        Me.Label294.Text = "Vacation Schedule"
        Me.Label294.Top = 0.3849997!
        Me.Label294.Width = 3.989583!
        '
        'Line295
        '
        Me.Line295.Height = 0.5416656!
        Me.Line295.Left = 4.0!
        Me.Line295.LineWeight = 2.0!
        Me.Line295.Name = "Line295"
        Me.Line295.Tag = ""
        Me.Line295.Top = 0.3641681!
        Me.Line295.Width = 0.0!
        Me.Line295.X1 = 4.0!
        Me.Line295.X2 = 4.0!
        Me.Line295.Y1 = 0.3641681!
        Me.Line295.Y2 = 0.9058337!
        '
        'Line304
        '
        Me.Line304.Height = 0.01041561!
        Me.Line304.Left = 0!
        Me.Line304.LineWeight = 3.0!
        Me.Line304.Name = "Line304"
        Me.Line304.Tag = ""
        Me.Line304.Top = 0.5516681!
        Me.Line304.Width = 8.0!
        Me.Line304.X1 = 0!
        Me.Line304.X2 = 8.0!
        Me.Line304.Y1 = 0.5516681!
        Me.Line304.Y2 = 0.5620837!
        '
        'Label325
        '
        Me.Label325.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label325.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label325.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label325.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label325.Height = 0.1666388!
        Me.Label325.HyperLink = Nothing
        Me.Label325.Left = 2.416667!
        Me.Label325.Name = "Label325"
        Me.Label325.Style = "color: Black; font-size: 7.5pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label325.Tag = "DetachedLabel"
        Me.Label325.Text = " $ Rate"
        Me.Label325.Top = 0.5509998!
        Me.Label325.Width = 0.75!
        '
        'Label327
        '
        Me.Label327.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label327.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label327.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label327.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label327.Height = 0.1876668!
        Me.Label327.HyperLink = Nothing
        Me.Label327.Left = 2.791667!
        Me.Label327.Name = "Label327"
        Me.Label327.Style = "color: Black; font-size: 7.5pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label327.Tag = "DetachedLabel"
        Me.Label327.Text = " PT"
        Me.Label327.Top = 0.7183337!
        Me.Label327.Width = 0.375!
        '
        'Label305
        '
        Me.Label305.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label305.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label305.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label305.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label305.Height = 0.3541388!
        Me.Label305.HyperLink = Nothing
        Me.Label305.Left = 0.78125!
        Me.Label305.Name = "Label305"
        Me.Label305.Style = "color: Black; font-size: 7.5pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label305.Tag = "DetachedLabel"
        Me.Label305.Text = vbCrLf & "Days"
        Me.Label305.Top = 0.5516955!
        Me.Label305.Width = 0.2909722!
        '
        'Label306
        '
        Me.Label306.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label306.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label306.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label306.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label306.Height = 0.1673332!
        Me.Label306.HyperLink = Nothing
        Me.Label306.Left = 1.072917!
        Me.Label306.Name = "Label306"
        Me.Label306.Style = "color: Black; font-size: 7.5pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label306.Tag = "DetachedLabel"
        Me.Label306.Text = "Regular Hours"
        Me.Label306.Top = 0.5509998!
        Me.Label306.Width = 1.34375!
        '
        'Label307
        '
        Me.Label307.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label307.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label307.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label307.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label307.Height = 0.1876667!
        Me.Label307.HyperLink = Nothing
        Me.Label307.Left = 2.072917!
        Me.Label307.Name = "Label307"
        Me.Label307.Style = "color: Black; font-size: 7.5pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label307.Tag = "DetachedLabel"
        Me.Label307.Text = "Total"
        Me.Label307.Top = 0.7183337!
        Me.Label307.Width = 0.3423611!
        '
        'Label303
        '
        Me.Label303.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label303.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label303.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label303.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label303.Height = 0.3548332!
        Me.Label303.HyperLink = Nothing
        Me.Label303.Left = 0.4583333!
        Me.Label303.Name = "Label303"
        Me.Label303.Style = "color: Black; font-size: 7.5pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label303.Tag = "DetachedLabel"
        Me.Label303.Text = "Rate Type*"
        Me.Label303.Top = 0.5509998!
        Me.Label303.Width = 0.3229167!
        '
        'Label326
        '
        Me.Label326.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label326.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label326.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label326.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label326.Height = 0.1876668!
        Me.Label326.HyperLink = Nothing
        Me.Label326.Left = 2.416667!
        Me.Label326.Name = "Label326"
        Me.Label326.Style = "color: Black; font-size: 7.5pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label326.Tag = "DetachedLabel"
        Me.Label326.Text = " FT"
        Me.Label326.Top = 0.7183337!
        Me.Label326.Width = 0.375!
        '
        'Label375
        '
        Me.Label375.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label375.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label375.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label375.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label375.Height = 0.1876667!
        Me.Label375.HyperLink = Nothing
        Me.Label375.Left = 1.072917!
        Me.Label375.Name = "Label375"
        Me.Label375.Style = "color: Black; font-size: 7.5pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label375.Tag = "DetachedLabel"
        Me.Label375.Text = "Start"
        Me.Label375.Top = 0.7183337!
        Me.Label375.Width = 0.5!
        '
        'Label376
        '
        Me.Label376.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label376.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label376.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label376.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label376.Height = 0.1876667!
        Me.Label376.HyperLink = Nothing
        Me.Label376.Left = 1.572917!
        Me.Label376.Name = "Label376"
        Me.Label376.Style = "color: Black; font-size: 7.5pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label376.Tag = "DetachedLabel"
        Me.Label376.Text = "Stop"
        Me.Label376.Top = 0.7183337!
        Me.Label376.Width = 0.5!
        '
        'Label429
        '
        Me.Label429.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label429.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label429.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label429.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label429.Height = 0.3531388!
        Me.Label429.HyperLink = Nothing
        Me.Label429.Left = 0.2083333!
        Me.Label429.Name = "Label429"
        Me.Label429.Style = "color: Black; font-size: 7.5pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label429.Tag = ""
        Me.Label429.Text = vbCrLf & "Var"
        Me.Label429.Top = 0.5519997!
        Me.Label429.Width = 0.25!
        '
        'Label413
        '
        Me.Label413.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label413.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label413.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label413.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label413.Height = 0.1669444!
        Me.Label413.HyperLink = Nothing
        Me.Label413.Left = 6.416667!
        Me.Label413.Name = "Label413"
        Me.Label413.Style = "color: Black; font-size: 7.5pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label413.Tag = "DetachedLabel"
        Me.Label413.Text = " $ Rate"
        Me.Label413.Top = 0.5506937!
        Me.Label413.Width = 0.75!
        '
        'Label414
        '
        Me.Label414.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label414.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label414.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label414.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label414.Height = 0.1876668!
        Me.Label414.HyperLink = Nothing
        Me.Label414.Left = 6.791667!
    End Sub
End Class
