Partial Public Class CD9400Report
    Inherits Global.GrapeCity.ActiveReports.SectionReport

    '''<summary>
    '''TextBox14 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents TextBox14 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''TextBox15 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents TextBox15 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''TextBox16 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents TextBox16 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''TextBox17 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents TextBox17 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''TextBox18 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents TextBox18 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''TextBox19 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents TextBox19 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''TextBox20 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents TextBox20 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''TextBox21 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents TextBox21 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''TextBox22 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents TextBox22 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''TextBox23 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents TextBox23 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''TextBox24 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents TextBox24 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''TextBox25 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents TextBox25 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''TextBox26 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents TextBox26 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''TextBox27 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents TextBox27 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''TextBox28 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents TextBox28 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''TextBox29 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents TextBox29 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''TextBox30 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents TextBox30 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''TextBox31 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents TextBox31 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''TextBox32 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents TextBox32 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''TextBox33 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents TextBox33 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''TextBox34 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents TextBox34 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''TextBox35 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents TextBox35 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''TextBox36 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents TextBox36 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''TextBox37 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents TextBox37 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''TextBox38 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents TextBox38 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''TextBox39 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents TextBox39 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''TextBox40 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents TextBox40 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''TextBox41 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents TextBox41 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''TextBox42 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents TextBox42 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''TextBox43 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents TextBox43 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''TextBox44 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents TextBox44 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''TextBox45 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents TextBox45 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''TextBox46 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents TextBox46 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''TextBox47 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents TextBox47 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''TextBox48 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents TextBox48 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''TextBox49 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents TextBox49 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''TextBox50 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents TextBox50 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''TextBox51 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents TextBox51 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''TextBox52 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents TextBox52 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''TextBox53 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents TextBox53 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''TextBox54 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents TextBox54 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''TextBox55 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents TextBox55 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''TextBox56 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents TextBox56 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''TextBox57 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents TextBox57 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''TextBox58 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents TextBox58 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''TextBox59 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents TextBox59 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''TextBox60 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents TextBox60 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''TextBox61 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents TextBox61 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''TextBox62 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents TextBox62 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''TextBox63 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents TextBox63 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''infoFooterRightPage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents infoFooterRightPage As Global.GrapeCity.ActiveReports.SectionReportModel.ReportInfo

    '''<summary>
    '''infoFooterLeftPage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents infoFooterLeftPage As Global.GrapeCity.ActiveReports.SectionReportModel.ReportInfo

    '''<summary>
    '''infoFooterRunDateTime control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents infoFooterRunDateTime As Global.GrapeCity.ActiveReports.SectionReportModel.ReportInfo

    '''<summary>
    '''infoHeaderLeftPage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents infoHeaderLeftPage As Global.GrapeCity.ActiveReports.SectionReportModel.ReportInfo

    '''<summary>
    '''infoHeaderRightPage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents infoHeaderRightPage As Global.GrapeCity.ActiveReports.SectionReportModel.ReportInfo

    '''<summary>
    '''GroupHeader1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents GroupHeader1 As Global.GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    '''<summary>
    '''GroupFooter1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents GroupFooter1 As Global.GrapeCity.ActiveReports.SectionReportModel.GroupFooter

    '''<summary>
    '''TextBox64 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents TextBox64 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtSun1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents txtSun1 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtMon1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents txtMon1 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtTue1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents txtTue1 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtWed1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents txtWed1 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtThu1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents txtThu1 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtFri1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents txtFri1 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtSat1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents txtSat1 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtSun2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents txtSun2 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtMon2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents txtMon2 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtTue2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents txtTue2 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtWed2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents txtWed2 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtThu2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents txtThu2 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtFri2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents txtFri2 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
