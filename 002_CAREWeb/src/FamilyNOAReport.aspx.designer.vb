Partial Public Class FamilyNOAReport_DALLAFEN_ELRATIA_ST111
    Inherits Global.GrapeCity.ActiveReports.SectionReport

    '''<summary>
    '''Label34 control.
    '''</summary>
    Friend WithEvents Label34 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label2 control.
    '''</summary>
    Friend WithEvents Label2 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Line3 control.
    '''</summary>
    Friend WithEvents Line3 As Global.GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Label4 control.
    '''</summary>
    Friend WithEvents Label4 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Line5 control.
    '''</summary>
    Friend WithEvents Line5 As Global.GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Label6 control.
    '''</summary>
    Friend WithEvents Label6 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Line7 control.
    '''</summary>
    Friend WithEvents Line7 As Global.GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Label8 control.
    '''</summary>
    Friend WithEvents Label8 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Line9 control.
    '''</summary>
    Friend WithEvents Line9 As Global.GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Label10 control.
    '''</summary>
    Friend WithEvents Label10 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Line11 control.
    '''</summary>
    Friend WithEvents Line11 As Global.GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Label12 control.
    '''</summary>
    Friend WithEvents Label12 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Line13 control.
    '''</summary>
    Friend WithEvents Line13 As Global.GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Label14 control.
    '''</summary>
    Friend WithEvents Label14 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Line15 control.
    '''</summary>
    Friend WithEvents Line15 As Global.GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Label16 control.
    '''</summary>
    Friend WithEvents Label16 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Line17 control.
    '''</summary>
    Friend WithEvents Line17 As Global.GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Label21 control.
    '''</summary>
    Friend WithEvents Label21 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label22 control.
    '''</summary>
    Friend WithEvents Label22 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label43 control.
    '''</summary>
    Friend WithEvents Label43 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label51 control.
    '''</summary>
    Friend WithEvents Label51 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Line53 control.
    '''</summary>
    Friend WithEvents Line53 As Global.GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''txtNOADate control.
    '''</summary>
    Friend WithEvents txtNOADate As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtPrimaryParentName control.
    '''</summary>
    Friend WithEvents txtPrimaryParentName As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtFamilyID control.
    '''</summary>
    Friend WithEvents txtFamilyID As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtSpecialist control.
    '''</summary>
    Friend WithEvents txtSpecialist As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtAgency control.
    '''</summary>
    Friend WithEvents txtAgency As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtAgencyPhone control.
    '''</summary>
    Friend WithEvents txtAgencyPhone As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtAgencyAddress control.
    '''</summary>
    Friend WithEvents txtAgencyAddress As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtAgencyCityStateZip control.
    '''</summary>
    Friend WithEvents txtAgencyCityStateZip As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtEffectiveDate control.
    '''</summary>
    Friend WithEvents txtEffectiveDate As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''Label244 control.
    '''</summary>
    Friend WithEvents Label244 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label266 control.
    '''</summary>
    Friend WithEvents Label266 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label271 control.
    '''</summary>
    Friend WithEvents Label271 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label273 control.
    '''</summary>
    Friend WithEvents Label273 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label275 control.
    '''</summary>
    Friend WithEvents Label275 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label277 control.
    '''</summary>
    Friend WithEvents Label277 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label279 control.
    '''</summary>
    Friend WithEvents Label279 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label281 control.
    '''</summary>
    Friend WithEvents Label281 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label283 control.
    '''</summary>
    Friend WithEvents Label283 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label289 control.
    '''</summary>
    Friend WithEvents Label289 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label291 control.
    '''</summary>
    Friend WithEvents Label291 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''txtAgencyExtension control.
    '''</summary>
    Friend WithEvents txtAgencyExtension As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''Label297 control.
    '''</summary>
    Friend WithEvents Label297 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Line278 control.
    '''</summary>
    Friend WithEvents Line278 As Global.GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Line298 control.
    '''</summary>
    Friend WithEvents Line298 As Global.GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''txtOverAgeLimitChildName control.
    '''</summary>
    Friend WithEvents txtOverAgeLimitChildName As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtOverAgeLimitChildAge control.
    '''</summary>
    Friend WithEvents txtOverAgeLimitChildAge As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''Label299 control.
    '''</summary>
    Friend WithEvents Label299 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label11 control.
    '''</summary>
    Friend WithEvents Label11 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label300 control.
    '''</summary>
    Friend WithEvents Label300 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''txtNoSpecialNeedsChildName control.
    '''</summary>
    Friend WithEvents txtNoSpecialNeedsChildName As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''Label13 control.
    '''</summary>
    Friend WithEvents Label13 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label301 control.
    '''</summary>
    Friend WithEvents Label301 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''txtTrustlineDeniedProviderName control.
    '''</summary>
    Friend WithEvents txtTrustlineDeniedProviderName As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''Label15 control.
    '''</summary>
    Friend WithEvents Label15 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Label303 control.
    '''</summary>
    Friend WithEvents Label303 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''txtUnableToLocateChildCareChildName control.
    '''</summary>
    Friend WithEvents txtUnableToLocateChildCareChildName As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''txtOtherDescription control.
    '''</summary>
    Friend WithEvents txtOtherDescription As Global.GrapeCity.ActiveReports.SectionReportModel.TextBox

    '''<summary>
    '''Line315 control.
    '''</summary>
    Friend WithEvents Line315 As Global.GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Line316 control.
    '''</summary>
    Friend WithEvents Line316 As Global.GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Line317 control.
    '''</summary>
    Friend WithEvents Line317 As Global.GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Line318 control.
    '''</summary>
    Friend WithEvents Line318 As Global.GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Line319 control.
    '''</summary>
    Friend WithEvents Line319 As Global.GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Label264 control.
    '''</summary>
    Friend WithEvents Label264 As Global.GrapeCity.ActiveReports.SectionReportModel.Label

    '''<summary>
    '''Line265 control.
    '''</summary>
    Friend WithEvents Line265 As Global.GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Line266 control.
    '''</summary>
    Friend WithEvents Line266 As Global.GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Line267 control.
    '''</summary>
    Friend WithEvents Line267 As Global.GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Line268 control.
    '''</summary>
    Friend WithEvents Line268 As Global.GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Line269 control.
    '''</summary>
    Friend WithEvents Line269 As Global.GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Line270 control.
    '''</summary>
    Friend WithEvents Line270 As Global.GrapeCity.ActiveReports.SectionReportModel.Line

    '''<summary>
    '''Line271 control.
    '''</summary>
    Friend WithEvents Line271 As Global.GrapeCity.ActiveReports.SectionReportModel.Line

End Class
