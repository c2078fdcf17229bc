Partial Public Class CDD801BReport
    Inherits GrapeCity.ActiveReports.SectionReport

    '''<summary>
    '''Required method for Designer support - do not modify
    '''the contents of this method with the code editor.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CDD801BReport))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.Label308.HyperLink = Nothing
        CType(Me.Label308, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0!
        CType(Me.Label308, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label308"
        Me.Label308.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        CType(Me.Label308, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label308.Text = "Child's Name(s) from II on previous page"
        CType(Me.Label308, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.375!
        CType(Me.Label308, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.541667!
        CType(Me.Label309, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label309, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label309, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label309, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label309, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.5!
        Me.Label309.HyperLink = Nothing
        CType(Me.Label309, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0!
        CType(Me.Label309, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label309"
        Me.Label309.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        CType(Me.Label309, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label309.Text = "Last Name"
        CType(Me.Label309, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.5416667!
        CType(Me.Label309, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.75!
        CType(Me.Label310, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label310, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label310, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label310, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label310, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.5!
        Me.Label310.HyperLink = Nothing
        CType(Me.Label310, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.75!
        CType(Me.Label310, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label310"
        Me.Label310.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left"
        CType(Me.Label310, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label310.Text = "First Name and Middle Initial"
        CType(Me.Label310, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.5416667!
        CType(Me.Label310, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.791667!
        CType(Me.Label311, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label311, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label311, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label311, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label311, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        Me.Label311.HyperLink = Nothing
        CType(Me.Label311, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.541667!
        CType(Me.Label311, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label311"
        Me.Label311.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        CType(Me.Label311, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label311.Text = "Child Care Information"
        CType(Me.Label311, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.375!
        CType(Me.Label311, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 6.9167!
        CType(Me.Label312, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label312, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label312, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label312, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label312, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.5!
        Me.Label312.HyperLink = Nothing
        CType(Me.Label312, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.541667!
        CType(Me.Label312, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label312"
        Me.Label312.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        CType(Me.Label312, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label312.Text = "a. Type of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Care Code"
        CType(Me.Label312, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.5416667!
        CType(Me.Label312, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5833!
        CType(Me.Label313, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label313, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label313, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label313, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label313, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.5!
        Me.Label313.HyperLink = Nothing
        CType(Me.Label313, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.125!
        CType(Me.Label313, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label313"
        Me.Label313.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        CType(Me.Label313, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label313.Text = "b. Program" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Code"
        CType(Me.Label313, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.5416667!
        CType(Me.Label313, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5417!
        CType(Me.Label347, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label347, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label347, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label347, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label347, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.5!
        Me.Label347.HyperLink = Nothing
        CType(Me.Label347, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.7917!
        CType(Me.Label347, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label347"
        Me.Label347.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        CType(Me.Label347, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label347.Text = "e. Provider Address"
        CType(Me.Label347, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.5416667!
        CType(Me.Label347, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.2083!
        CType(Me.Label348, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label348, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label348, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label348, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label348, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.5!
        Me.Label348.HyperLink = Nothing
        CType(Me.Label348, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.0!
        CType(Me.Label348, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label348"
        Me.Label348.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        CType(Me.Label348, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label348.Text = "f. Provider Zip Code"
        CType(Me.Label348, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.5416667!
        CType(Me.Label348, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.75!
        CType(Me.Label349, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label349, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label349, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label349, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label349, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.5!
        Me.Label349.HyperLink = Nothing
        CType(Me.Label349, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.75!
        CType(Me.Label349, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label349"
        Me.Label349.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        CType(Me.Label349, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label349.Text = "g. Monthly" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Amount Paid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to Provider/" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "Contractor"
        CType(Me.Label349, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.5416667!
        CType(Me.Label349, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.9166667!
        CType(Me.Label350, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label350, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label350, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label350, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label350, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.5!
        Me.Label350.HyperLink = Nothing
        CType(Me.Label350, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 9.666667!
        CType(Me.Label350, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label350"
        Me.Label350.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        CType(Me.Label350, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label350.Text = "h. Total" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Hours of" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Care Per" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Month"
        CType(Me.Label350, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.5416667!
        CType(Me.Label350, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.7916667!
        CType(Me.Label3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.5!
        Me.Label3.HyperLink = Nothing
        CType(Me.Label3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.6667!
        CType(Me.Label3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label3"
        Me.Label3.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        CType(Me.Label3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label3.Text = "c. QRIS Participation"
        CType(Me.Label3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.5417!
        CType(Me.Label3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5833!
        CType(Me.Label4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Label4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.5!
        Me.Label4.HyperLink = Nothing
        CType(Me.Label4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.25!
        CType(Me.Label4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        CType(Me.Label4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label4.Text = "d. Accred. Status"
        CType(Me.Label4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.5417!
        CType(Me.Label4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5417!
        CType(Me.GroupFooter4, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label17, Me.Label19, Me.Label21, Me.Label27, Me.Label29, Me.txtConact, Me.txtAgencyPhone, Me.txtFaxNo, Me.txtAgencyName, Me.txtAddress1, Me.txtAddress2, Me.Line164, Me.Line165, Me.Line166, Me.Label168, Me.txtEMail, Me.Label171, Me.Line172, Me.Line173, Me.Line174, Me.txtCity, Me.Label177, Me.txtZip})
        Me.GroupFooter4.Height = 0.8125!
        CType(Me.GroupFooter4, GrapeCity.ActiveReports.SectionReportModel.Section).Name = "GroupFooter4"
        CType(Me.GroupFooter4, GrapeCity.ActiveReports.SectionReportModel.Section).Visible = False
        CType(Me.Label17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        Me.Label17.HyperLink = Nothing
        CType(Me.Label17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0!
        CType(Me.Label17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label17"
        Me.Label17.Style = "color: Black; font-weight: bold; text-align: left"
        CType(Me.Label17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label17.Text = "Contact Person"
        CType(Me.Label17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0!
        CType(Me.Label17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Visible = False
        CType(Me.Label17, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.125!
        CType(Me.Label19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        Me.Label19.HyperLink = Nothing
        CType(Me.Label19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0!
        CType(Me.Label19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label19"
        Me.Label19.Style = "color: Black; font-weight: bold; text-align: left"
        CType(Me.Label19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label19.Text = "Phone Number"
        CType(Me.Label19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.2083333!
        CType(Me.Label19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Visible = False
        CType(Me.Label19, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.125!
        CType(Me.Label21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        Me.Label21.HyperLink = Nothing
        CType(Me.Label21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0!
        CType(Me.Label21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label21"
        Me.Label21.Style = "color: Black; font-weight: bold; text-align: left"
        CType(Me.Label21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label21.Text = "Fax Number"
        CType(Me.Label21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.4166667!
        CType(Me.Label21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Visible = False
        CType(Me.Label21, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.125!
        CType(Me.Label27, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        Me.Label27.HyperLink = Nothing
        CType(Me.Label27, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.208333!
        CType(Me.Label27, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label27"
        Me.Label27.Style = "color: Black; font-weight: bold; text-align: left"
        CType(Me.Label27, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label27.Text = "Agency Name"
        CType(Me.Label27, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0!
        CType(Me.Label27, GrapeCity.ActiveReports.SectionReportModel.ARControl).Visible = False
        CType(Me.Label27, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.125!
        CType(Me.Label29, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        Me.Label29.HyperLink = Nothing
        CType(Me.Label29, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.208333!
        CType(Me.Label29, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label29"
        Me.Label29.Style = "color: Black; font-weight: bold; text-align: left"
        CType(Me.Label29, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label29.Text = "Address"
        CType(Me.Label29, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.2083333!
        CType(Me.Label29, GrapeCity.ActiveReports.SectionReportModel.ARControl).Visible = False
        CType(Me.Label29, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.125!
        CType(Me.txtConact, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Contact"
        CType(Me.txtConact, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtConact, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.333333!
        CType(Me.txtConact, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtConact"
        Me.txtConact.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        CType(Me.txtConact, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtConact.Text = "Contact"
        CType(Me.txtConact, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.02083333!
        CType(Me.txtConact, GrapeCity.ActiveReports.SectionReportModel.ARControl).Visible = False
        CType(Me.txtConact, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.583333!
        CType(Me.txtAgencyPhone, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Phone"
        CType(Me.txtAgencyPhone, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtAgencyPhone, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.333333!
        CType(Me.txtAgencyPhone, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtAgencyPhone"
        Me.txtAgencyPhone.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        CType(Me.txtAgencyPhone, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtAgencyPhone.Text = "Phone"
        CType(Me.txtAgencyPhone, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.2291667!
        CType(Me.txtAgencyPhone, GrapeCity.ActiveReports.SectionReportModel.ARControl).Visible = False
        CType(Me.txtAgencyPhone, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.583333!
        CType(Me.txtFaxNo, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "FaxNumber"
        CType(Me.txtFaxNo, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtFaxNo, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.333333!
        CType(Me.txtFaxNo, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtFaxNo"
        Me.txtFaxNo.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        CType(Me.txtFaxNo, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtFaxNo.Text = "FaxNumber"
        CType(Me.txtFaxNo, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.4375!
        CType(Me.txtFaxNo, GrapeCity.ActiveReports.SectionReportModel.ARControl).Visible = False
        CType(Me.txtFaxNo, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.583333!
        CType(Me.txtAgencyName, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "AgencyName"
        CType(Me.txtAgencyName, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtAgencyName, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.5!
        CType(Me.txtAgencyName, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtAgencyName"
        Me.txtAgencyName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        CType(Me.txtAgencyName, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtAgencyName.Text = "AgencyName"
        CType(Me.txtAgencyName, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.02083333!
        CType(Me.txtAgencyName, GrapeCity.ActiveReports.SectionReportModel.ARControl).Visible = False
        CType(Me.txtAgencyName, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.916667!
        CType(Me.txtAddress1, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "AgencyAddress"
        CType(Me.txtAddress1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtAddress1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.5!
        CType(Me.txtAddress1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtAddress1"
        Me.txtAddress1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        CType(Me.txtAddress1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtAddress1.Text = "AgencyAddress"
        CType(Me.txtAddress1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.2291667!
        CType(Me.txtAddress1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Visible = False
        CType(Me.txtAddress1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.916667!
        CType(Me.txtAddress2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtAddress2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.5!
        CType(Me.txtAddress2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtAddress2"
        Me.txtAddress2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: left"
        CType(Me.txtAddress2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtAddress2.Text = Nothing
        CType(Me.txtAddress2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.4375!
        CType(Me.txtAddress2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Visible = False
        CType(Me.txtAddress2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.916667!
        CType(Me.Line164, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line164, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.291667!
        Me.Line164.LineWeight = 0.0!
        CType(Me.Line164, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line164"
        CType(Me.Line164, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line164, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.1875!
        CType(Me.Line164, GrapeCity.ActiveReports.SectionReportModel.ARControl).Visible = False
        CType(Me.Line164, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.708333!
        Me.Line164.X1 = 1.291667!
        Me.Line164.X2 = 5.0!
        Me.Line164.Y1 = 0.1875!
        Me.Line164.Y2 = 0.1875!
        CType(Me.Line165, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line165, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.291667!
        Me.Line165.LineWeight = 0.0!
        CType(Me.Line165, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line165"
        CType(Me.Line165, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line165, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3958333!
        CType(Me.Line165, GrapeCity.ActiveReports.SectionReportModel.ARControl).Visible = False
        CType(Me.Line165, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.708333!
        Me.Line165.X1 = 1.291667!
        Me.Line165.X2 = 5.0!
        Me.Line165.Y1 = 0.3958333!
        Me.Line165.Y2 = 0.3958333!
        CType(Me.Line166, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line166, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.291667!
        Me.Line166.LineWeight = 0.0!
        CType(Me.Line166, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line166"
        CType(Me.Line166, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line166, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.6041667!
        CType(Me.Line166, GrapeCity.ActiveReports.SectionReportModel.ARControl).Visible = False
        CType(Me.Line166, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.708333!
        Me.Line166.X1 = 1.291667!
        Me.Line166.X2 = 5.0!
        Me.Line166.Y1 = 0.6041667!
        Me.Line166.Y2 = 0.6041667!
        CType(Me.Label168, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        Me.Label168.HyperLink = Nothing
        CType(Me.Label168, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0!
        CType(Me.Label168, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label168"
        Me.Label168.Style = "color: Black; font-weight: bold; text-align: left"
        CType(Me.Label168, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label168.Text = "E-Mail"
        CType(Me.Label168, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.625!
        CType(Me.Label168, GrapeCity.ActiveReports.SectionReportModel.ARControl).Visible = False
        CType(Me.Label168, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.125!
        CType(Me.txtEMail, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "EMail"
        CType(Me.txtEMail, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtEMail, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 1.333333!
        CType(Me.txtEMail, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtEMail"
        Me.txtEMail.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        CType(Me.txtEMail, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtEMail.Text = "EMail"
        CType(Me.txtEMail, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.6458333!
        CType(Me.txtEMail, GrapeCity.ActiveReports.SectionReportModel.ARControl).Visible = False
        CType(Me.txtEMail, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.583333!
        CType(Me.Label171, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        Me.Label171.HyperLink = Nothing
        CType(Me.Label171, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.208333!
        CType(Me.Label171, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label171"
        Me.Label171.Style = "color: Black; font-weight: bold; text-align: left"
        CType(Me.Label171, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label171.Text = "City"
        CType(Me.Label171, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.625!
        CType(Me.Label171, GrapeCity.ActiveReports.SectionReportModel.ARControl).Visible = False
        CType(Me.Label171, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.125!
        CType(Me.Line172, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line172, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.416667!
        Me.Line172.LineWeight = 0.0!
        CType(Me.Line172, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line172"
        CType(Me.Line172, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line172, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.1875!
        CType(Me.Line172, GrapeCity.ActiveReports.SectionReportModel.ARControl).Visible = False
        CType(Me.Line172, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 4.041663!
        Me.Line172.X1 = 6.416667!
        Me.Line172.X2 = 10.45833!
        Me.Line172.Y1 = 0.1875!
        Me.Line172.Y2 = 0.1875!
        CType(Me.Line173, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line173, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.416667!
        Me.Line173.LineWeight = 0.0!
        CType(Me.Line173, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line173"
        CType(Me.Line173, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line173, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3958333!
        CType(Me.Line173, GrapeCity.ActiveReports.SectionReportModel.ARControl).Visible = False
        CType(Me.Line173, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 4.041663!
        Me.Line173.X1 = 6.416667!
        Me.Line173.X2 = 10.45833!
        Me.Line173.Y1 = 0.3958333!
        Me.Line173.Y2 = 0.3958333!
        CType(Me.Line174, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line174, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.416667!
        Me.Line174.LineWeight = 0.0!
        CType(Me.Line174, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line174"
        CType(Me.Line174, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Line174, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.6041667!
        CType(Me.Line174, GrapeCity.ActiveReports.SectionReportModel.ARControl).Visible = False
        CType(Me.Line174, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 4.041663!
        Me.Line174.X1 = 6.416667!
        Me.Line174.X2 = 10.45833!
        Me.Line174.Y1 = 0.6041667!
        Me.Line174.Y2 = 0.6041667!
        CType(Me.txtCity, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "City"
        CType(Me.txtCity, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtCity, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.5!
        CType(Me.txtCity, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtCity"
        Me.txtCity.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        CType(Me.txtCity, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtCity.Text = "City"
        CType(Me.txtCity, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.6458333!
        CType(Me.txtCity, GrapeCity.ActiveReports.SectionReportModel.ARControl).Visible = False
        CType(Me.txtCity, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.416667!
        CType(Me.Label177, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1875!
        Me.Label177.HyperLink = Nothing
        CType(Me.Label177, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 9.0!
        CType(Me.Label177, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label177"
        Me.Label177.Style = "color: Black; font-weight: normal; text-align: left"
        CType(Me.Label177, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Label177.Text = "CA"
        CType(Me.Label177, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.625!
        CType(Me.Label177, GrapeCity.ActiveReports.SectionReportModel.ARControl).Visible = False
        CType(Me.Label177, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.2708333!
        CType(Me.txtZip, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Zip"
        CType(Me.txtZip, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.txtZip, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 9.375!
        CType(Me.txtZip, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "txtZip"
        Me.txtZip.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        CType(Me.txtZip, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.txtZip.Text = "Zip"
        CType(Me.txtZip, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.6458333!
        CType(Me.txtZip, GrapeCity.ActiveReports.SectionReportModel.ARControl).Visible = False
        CType(Me.txtZip, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.041667!
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jdoe\Documents\CAREReport" &
    "s2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptCDD801B]"
        Me.DataSource = OleDBDataSource1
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
        Me.Sections.Add(Me.GroupHeader2)
        Me.Sections.Add(Me.GroupHeader3)
        Me.Sections.Add(Me.GroupHeader4)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter4)
        Me.Sections.Add(Me.GroupFooter3)
        Me.Sections.Add(Me.GroupFooter2)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-" &
            "size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label160, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVendorNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReportMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label391, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label392, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label393, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label394, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label395, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label396, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label397, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label398, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label399, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label375, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label376, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label377, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label378, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label380, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label381, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label382, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label383, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label384, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label385, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFirstName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZipCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label180, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label181, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label182, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label183, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label184, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label185, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label186, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label187, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label188, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label189, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label190, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label200, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label201, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label205, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label207, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label219, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label220, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label221, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label222, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label223, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label224, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label225, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCaseNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrimarySSN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLastName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTANF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt70Percent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReasonReceiving, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgram, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFIPSCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSingleParent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFirstServed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIncome, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmployment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCalWORKs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHousing, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFoodStamp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherFederal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label408, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text409, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label411, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text412, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label400, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label403, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label237, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label238, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label246, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label247, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label248, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label249, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label250, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label251, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label252, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label253, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label259, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label267, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label268, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label363, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label307, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label308, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label309, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label310, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label311, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label312, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label313, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label347, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label348, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label349, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label350, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtConact, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFaxNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAgencyName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAddress1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAddress2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label168, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEMail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label171, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label177, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
