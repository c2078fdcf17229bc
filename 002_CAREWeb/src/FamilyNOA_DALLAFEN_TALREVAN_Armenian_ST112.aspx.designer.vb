Option Strict On
Option Explicit On

Partial Public Class FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST112
    Inherits Global.GrapeCity.ActiveReports.SectionReport

    '''<summary>
    '''Line107 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Line107 As Global.GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Label110 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Label110 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Line111 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Line111 As Global.GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Line112 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Line112 As Global.GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Line113 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Line113 As Global.GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Line114 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Line114 As Global.GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Line115 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Line115 As Global.GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Line116 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Line116 As Global.GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Line117 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Line117 As Global.GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Line118 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Line118 As Global.GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Line119 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Line119 As Global.GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Label120 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Label120 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label121 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Label121 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label122 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Label122 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label123 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Label123 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label124 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Label124 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label125 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Label125 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label126 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Label126 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label127 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Label127 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label128 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Label128 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label131 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Label131 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label132 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Label132 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Line133 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Line133 As Global.GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Line134 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Line134 As Global.GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Line135 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Line135 As Global.GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Line136 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Line136 As Global.GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Label137 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Label137 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label138 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Label138 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label139 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Label139 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label140 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Label140 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label141 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Label141 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Line142 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Line142 As Global.GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''txtHearingAddress1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents txtHearingAddress1 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtHearingAddress2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents txtHearingAddress2 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtHearingCityStateZipCode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents txtHearingCityStateZipCode As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtLocalLegalAidAddress1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents txtLocalLegalAidAddress1 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtLocalLegalAidAddress control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents txtLocalLegalAidAddress As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtLocalLegalAidCityStateZipCode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents txtLocalLegalAidCityStateZipCode As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''Label314 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Label314 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label9 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Label9 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''CheckBox1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents CheckBox1 As Global.GrapeCity.ActiveReports.SectionReportModel.CheckBox

    '''<summary>
    '''CheckBox2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents CheckBox2 As Global.GrapeCity.ActiveReports.SectionReportModel.CheckBox

    '''<summary>
    '''CheckBox3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents CheckBox3 As Global.GrapeCity.ActiveReports.SectionReportModel.CheckBox

    '''<summary>
    '''CheckBox4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents CheckBox4 As Global.GrapeCity.ActiveReports.SectionReportModel.CheckBox

    '''<summary>
    '''CheckBox5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents CheckBox5 As Global.GrapeCity.ActiveReports.SectionReportModel.CheckBox

    '''<summary>
    '''CheckBox6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents CheckBox6 As Global.GrapeCity.ActiveReports.SectionReportModel.CheckBox

    '''<summary>
    '''CheckBox7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents CheckBox7 As Global.GrapeCity.ActiveReports.SectionReportModel.CheckBox

    '''<summary>
    '''CheckBox8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents CheckBox8 As Global.GrapeCity.ActiveReports.SectionReportModel.CheckBox

    '''<summary>
    '''CheckBox9 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents CheckBox9 As Global.GrapeCity.ActiveReports.SectionReportModel.CheckBox

    '''<summary>
    '''GroupCounterHeader control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents GroupCounterHeader As Global.GrapeCity.ActiveReports.SectionReportModel.GroupHeader

    '''<summary>
    '''txtTrustlineProvider control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents txtTrustlineProvider As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtStartDate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents txtStartDate As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtEndDate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents txtEndDate As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''Label39 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Label39 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label40 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Label40 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Line53 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Line53 As Global.GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Label263 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Label263 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label46 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Label46 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Line44 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Line44 As Global.GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Line45 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Line45 As Global.GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Label261 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Label261 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label262 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Label262 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label264 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Label264 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Line265 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Line265 As Global.GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Line266 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Line266 As Global.GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Line267 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Line267 As Global.GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Line268 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Line268 As Global.GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Line269 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Line269 As Global.GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Line270 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Line270 As Global.GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Line271 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Line271 As Global.GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Line272 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Line272 As Global.GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Text281 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Text281 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''Text282 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Text282 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''Text283 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Private WithEvents Text283 As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox
End Class
