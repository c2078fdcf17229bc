<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FamilyNOAReport_Bulk
    Inherits GrapeCity.ActiveReports.SectionReport

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.subNOA = New GrapeCity.ActiveReports.SectionReportModel.SubReport
        Me.txtFamilyNOAID = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtFamilyNOATypeID = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.chkSpanish = New GrapeCity.ActiveReports.SectionReportModel.CheckBox
        Me.chkChange = New GrapeCity.ActiveReports.SectionReportModel.CheckBox
        Me.chkDenied = New GrapeCity.ActiveReports.SectionReportModel.CheckBox
        Me.chkInitialApproval = New GrapeCity.ActiveReports.SectionReportModel.CheckBox
        Me.chkTerminated = New GrapeCity.ActiveReports.SectionReportModel.CheckBox
        Me.chkDetermination = New GrapeCity.ActiveReports.SectionReportModel.CheckBox
        Me.chkPaymentChange = New GrapeCity.ActiveReports.SectionReportModel.CheckBox
        Me.chkReferral = New GrapeCity.ActiveReports.SectionReportModel.CheckBox
        Me.chkIneligibility = New GrapeCity.ActiveReports.SectionReportModel.CheckBox
        Me.chkChecklist = New GrapeCity.ActiveReports.SectionReportModel.CheckBox
        Me.chkReqRcpt = New GrapeCity.ActiveReports.SectionReportModel.CheckBox
        Me.chkReqChange = New GrapeCity.ActiveReports.SectionReportModel.CheckBox
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter
        Me.FamilyNOAIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.FamilyNOAIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.txtFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.lblFamilyID = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        CType(Me.txtFamilyNOAID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyNOATypeID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSpanish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkChange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDenied, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkInitialApproval, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTerminated, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkDetermination, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkPaymentChange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkReferral, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkIneligibility, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkChecklist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkReqRcpt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkReqChange, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFamilyID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.CanShrink = True
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.subNOA, Me.txtFamilyNOAID, Me.txtFamilyNOATypeID, Me.chkSpanish, Me.chkChange, Me.chkDenied, Me.chkInitialApproval, Me.chkTerminated, Me.chkDetermination, Me.chkPaymentChange, Me.chkReferral, Me.chkIneligibility, Me.chkChecklist, Me.chkReqRcpt, Me.chkReqChange})
        Me.Detail.Height = 1.072917!
        Me.Detail.Name = "Detail"
        '
        'subNOA
        '
        Me.subNOA.CloseBorder = False
        Me.subNOA.Height = 1.0!
        Me.subNOA.Left = 0.0!
        Me.subNOA.Name = "subNOA"
        Me.subNOA.Report = Nothing
        Me.subNOA.ReportName = "subNOA"
        Me.subNOA.Top = 0.0!
        Me.subNOA.Width = 8.0!
        '
        'txtFamilyNOAID
        '
        Me.txtFamilyNOAID.DataField = "FamilyNOAID"
        Me.txtFamilyNOAID.Height = 0.1979167!
        Me.txtFamilyNOAID.Left = 0.0!
        Me.txtFamilyNOAID.Name = "txtFamilyNOAID"
        Me.txtFamilyNOAID.Style = "background-color: inactivecaptiontext"
        Me.txtFamilyNOAID.Text = "FamilyNOAID"
        Me.txtFamilyNOAID.Top = 0.208!
        Me.txtFamilyNOAID.Visible = False
        Me.txtFamilyNOAID.Width = 1.0!
        '
        'txtFamilyNOATypeID
        '
        Me.txtFamilyNOATypeID.DataField = "FamilyNOATypeID"
        Me.txtFamilyNOATypeID.Height = 0.1979167!
        Me.txtFamilyNOATypeID.Left = 0.0!
        Me.txtFamilyNOATypeID.Name = "txtFamilyNOATypeID"
        Me.txtFamilyNOATypeID.Style = "background-color: inactivecaptiontext"
        Me.txtFamilyNOATypeID.Text = "FamilyNOATypeID"
        Me.txtFamilyNOATypeID.Top = 0.468!
        Me.txtFamilyNOATypeID.Visible = False
        Me.txtFamilyNOATypeID.Width = 1.0!
        '
        'chkSpanish
        '
        Me.chkSpanish.DataField = "Spanish"
        Me.chkSpanish.Height = 0.1979167!
        Me.chkSpanish.Left = 0.0!
        Me.chkSpanish.Name = "chkSpanish"
        Me.chkSpanish.Style = "background-color: inactivecaptiontext"
        Me.chkSpanish.Text = "Spanish"
        Me.chkSpanish.Top = 0.729!
        Me.chkSpanish.Visible = False
        Me.chkSpanish.Width = 1.0!
        '
        'chkChange
        '
        Me.chkChange.DataField = "Change"
        Me.chkChange.Height = 0.1979167!
        Me.chkChange.Left = 1.208!
        Me.chkChange.Name = "chkChange"
        Me.chkChange.Style = "background-color: inactivecaptiontext"
        Me.chkChange.Text = "Change"
        Me.chkChange.Top = 0.208!
        Me.chkChange.Visible = False
        Me.chkChange.Width = 1.083!
        '
        'chkDenied
        '
        Me.chkDenied.DataField = "Denied"
        Me.chkDenied.Height = 0.1979167!
        Me.chkDenied.Left = 1.208!
        Me.chkDenied.Name = "chkDenied"
        Me.chkDenied.Style = "background-color: inactivecaptiontext"
        Me.chkDenied.Text = "Denied"
        Me.chkDenied.Top = 0.4684168!
        Me.chkDenied.Visible = False
        Me.chkDenied.Width = 1.083!
        '
        'chkInitialApproval
        '
        Me.chkInitialApproval.DataField = "InitialApproval"
        Me.chkInitialApproval.Height = 0.1979167!
        Me.chkInitialApproval.Left = 1.208!
        Me.chkInitialApproval.Name = "chkInitialApproval"
        Me.chkInitialApproval.Style = "background-color: inactivecaptiontext"
        Me.chkInitialApproval.Text = "InitialApproval"
        Me.chkInitialApproval.Top = 0.7288335!
        Me.chkInitialApproval.Visible = False
        Me.chkInitialApproval.Width = 1.083!
        '
        'chkTerminated
        '
        Me.chkTerminated.DataField = "Terminated"
        Me.chkTerminated.Height = 0.1979167!
        Me.chkTerminated.Left = 2.437!
        Me.chkTerminated.Name = "chkTerminated"
        Me.chkTerminated.Style = "background-color: inactivecaptiontext"
        Me.chkTerminated.Text = "Terminated"
        Me.chkTerminated.Top = 0.208!
        Me.chkTerminated.Visible = False
        Me.chkTerminated.Width = 1.229!
        '
        'chkDetermination
        '
        Me.chkDetermination.DataField = "Determination"
        Me.chkDetermination.Height = 0.1979167!
        Me.chkDetermination.Left = 2.437!
        Me.chkDetermination.Name = "chkDetermination"
        Me.chkDetermination.Style = "background-color: inactivecaptiontext"
        Me.chkDetermination.Text = "Determination"
        Me.chkDetermination.Top = 0.4684168!
        Me.chkDetermination.Visible = False
        Me.chkDetermination.Width = 1.229!
        '
        'chkPaymentChange
        '
        Me.chkPaymentChange.DataField = "PaymentChange"
        Me.chkPaymentChange.Height = 0.1979167!
        Me.chkPaymentChange.Left = 2.437!
        Me.chkPaymentChange.Name = "chkPaymentChange"
        Me.chkPaymentChange.Style = "background-color: inactivecaptiontext"
        Me.chkPaymentChange.Text = "PaymentChange"
        Me.chkPaymentChange.Top = 0.7288335!
        Me.chkPaymentChange.Visible = False
        Me.chkPaymentChange.Width = 1.229!
        '
        'chkReferral
        '
        Me.chkReferral.DataField = "Referral"
        Me.chkReferral.Height = 0.1979167!
        Me.chkReferral.Left = 3.812!
        Me.chkReferral.Name = "chkReferral"
        Me.chkReferral.Style = "background-color: inactivecaptiontext"
        Me.chkReferral.Text = "Referral"
        Me.chkReferral.Top = 0.208!
        Me.chkReferral.Visible = False
        Me.chkReferral.Width = 1.083!
        '
        'chkIneligibility
        '
        Me.chkIneligibility.DataField = "Ineligibility"
        Me.chkIneligibility.Height = 0.1979167!
        Me.chkIneligibility.Left = 3.812!
        Me.chkIneligibility.Name = "chkIneligibility"
        Me.chkIneligibility.Style = "background-color: inactivecaptiontext"
        Me.chkIneligibility.Text = "Ineligibility"
        Me.chkIneligibility.Top = 0.4684168!
        Me.chkIneligibility.Visible = False
        Me.chkIneligibility.Width = 1.083!
        '
        'chkChecklist
        '
        Me.chkChecklist.DataField = "Checklist"
        Me.chkChecklist.Height = 0.1979167!
        Me.chkChecklist.Left = 3.812!
        Me.chkChecklist.Name = "chkChecklist"
        Me.chkChecklist.Style = "background-color: inactivecaptiontext"
        Me.chkChecklist.Text = "Checklist"
        Me.chkChecklist.Top = 0.7288335!
        Me.chkChecklist.Visible = False
        Me.chkChecklist.Width = 1.083!
        '
        'chkReqRcpt
        '
        Me.chkReqRcpt.DataField = "ReqRcpt"
        Me.chkReqRcpt.Height = 0.1979167!
        Me.chkReqRcpt.Left = 5.031!
        Me.chkReqRcpt.Name = "chkReqRcpt"
        Me.chkReqRcpt.Style = "background-color: inactivecaptiontext"
        Me.chkReqRcpt.Text = "ReqRcpt"
        Me.chkReqRcpt.Top = 0.208!
        Me.chkReqRcpt.Visible = False
        Me.chkReqRcpt.Width = 1.083!
        '
        'chkReqChange
        '
        Me.chkReqChange.DataField = "ReqChange"
        Me.chkReqChange.Height = 0.1979167!
        Me.chkReqChange.Left = 5.031!
        Me.chkReqChange.Name = "chkReqChange"
        Me.chkReqChange.Style = "background-color: inactivecaptiontext"
        Me.chkReqChange.Text = "ReqChange"
        Me.chkReqChange.Top = 0.4684168!
        Me.chkReqChange.Visible = False
        Me.chkReqChange.Width = 1.083!
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtFamilyID, Me.lblFamilyID})
        Me.PageFooter.Height = 0.2!
        Me.PageFooter.Name = "PageFooter"
        '
        'FamilyNOAIDHeader
        '
        Me.FamilyNOAIDHeader.DataField = "FamilyNOAID"
        Me.FamilyNOAIDHeader.Height = 0.0!
        Me.FamilyNOAIDHeader.Name = "FamilyNOAIDHeader"
        '
        'FamilyNOAIDFooter
        '
        Me.FamilyNOAIDFooter.Height = 0.0!
        Me.FamilyNOAIDFooter.Name = "FamilyNOAIDFooter"
        Me.FamilyNOAIDFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'txtFamilyID
        '
        Me.txtFamilyID.DataField = "FamilyID"
        Me.txtFamilyID.DistinctField = ""
        Me.txtFamilyID.Height = 0.2!
        Me.txtFamilyID.Left = 7.529!
        Me.txtFamilyID.Name = "txtFamilyID"
        Me.txtFamilyID.OutputFormat = "0"
        Me.txtFamilyID.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: bold; text-alig" & _
            "n: right; ddo-char-set: 0"
        Me.txtFamilyID.SummaryGroup = ""
        Me.txtFamilyID.Text = "FamilyID"
        Me.txtFamilyID.Top = 0.0!
        Me.txtFamilyID.Width = 0.3880005!
        '
        'lblFamilyID
        '
        Me.lblFamilyID.DataField = ""
        Me.lblFamilyID.DistinctField = ""
        Me.lblFamilyID.Height = 0.2!
        Me.lblFamilyID.Left = 6.916!
        Me.lblFamilyID.Name = "lblFamilyID"
        Me.lblFamilyID.OutputFormat = "0"
        Me.lblFamilyID.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: bold; text-alig" & _
            "n: right; ddo-char-set: 0"
        Me.lblFamilyID.SummaryGroup = ""
        Me.lblFamilyID.Text = "Family ID:"
        Me.lblFamilyID.Top = 0.0!
        Me.lblFamilyID.Width = 0.6129999!
        '
        'FamilyNOAReport_Bulk
        '
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.0!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.FamilyNOAIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.FamilyNOAIDFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-" & _
                    "size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtFamilyNOAID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyNOATypeID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSpanish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkChange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDenied, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkInitialApproval, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTerminated, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkDetermination, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkPaymentChange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkReferral, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkIneligibility, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkChecklist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkReqRcpt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkReqChange, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Private WithEvents subNOA As GrapeCity.ActiveReports.SectionReportModel.SubReport
    Private WithEvents FamilyNOAIDHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents FamilyNOAIDFooter As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents txtFamilyNOAID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtFamilyNOATypeID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents chkSpanish As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkChange As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkDenied As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkInitialApproval As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkTerminated As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkDetermination As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkPaymentChange As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkReferral As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkIneligibility As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkChecklist As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkReqRcpt As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents chkReqChange As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents txtFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblFamilyID As GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
