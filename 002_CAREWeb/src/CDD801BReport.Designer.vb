<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class CDD801BReport
    Inherits GrapeCity.ActiveReports.SectionReport

    '''<summary>
    '''Label0 control.
    '''</summary>
    Friend WithEvents Label0 As GrapeCity.ActiveReports.SectionReportModel.Label
    '''<summary>
    '''Label1 control.
    '''</summary>
    Friend WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    '''<summary>
    '''Label6 control.
    '''</summary>
    Friend WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    '''<summary>
    '''Label160 control.
    '''</summary>
    Friend WithEvents Label160 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Label13 control.
    ''' </summary>
    Friend WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Label23 control.
    ''' </summary>
    Friend WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Line24 control.
    ''' </summary>
    Friend WithEvents Line24 As GrapeCity.ActiveReports.SectionReportModel.Line

    ''' <summary>
    ''' txtVendorNo control.
    ''' </summary>
    Friend WithEvents txtVendorNo As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' Line163 control.
    ''' </summary>
    Friend WithEvents Line163 As GrapeCity.ActiveReports.SectionReportModel.Line

    ''' <summary>
    ''' txtReportMonth control.
    ''' </summary>
    Friend WithEvents txtReportMonth As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' Label180 control.
    ''' </summary>
    Friend WithEvents Label180 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Label181 control.
    ''' </summary>
    Friend WithEvents Label181 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Label182 control.
    ''' </summary>
    Friend WithEvents Label182 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Label183 control.
    ''' </summary>
    Friend WithEvents Label183 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Label184 control.
    ''' </summary>
    Friend WithEvents Label184 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Label185 control.
    ''' </summary>
    Friend WithEvents Label185 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Label186 control.
    ''' </summary>
    Friend WithEvents Label186 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Label187 control.
    ''' </summary>
    Friend WithEvents Label187 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Label188 control.
    ''' </summary>
    Friend WithEvents Label188 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Label189 control.
    ''' </summary>
    Friend WithEvents Label189 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Label190 control.
    ''' </summary>
    Friend WithEvents Label190 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Box191 control.
    ''' </summary>
    Friend WithEvents Box191 As GrapeCity.ActiveReports.SectionReportModel.Shape

    ''' <summary>
    ''' Box192 control.
    ''' </summary>
    Friend WithEvents Box192 As GrapeCity.ActiveReports.SectionReportModel.Shape

    ''' <summary>
    ''' Box193 control.
    ''' </summary>
    Friend WithEvents Box193 As GrapeCity.ActiveReports.SectionReportModel.Shape

    ''' <summary>
    ''' Box194 control.
    ''' </summary>
    Friend WithEvents Box194 As GrapeCity.ActiveReports.SectionReportModel.Shape

    ''' <summary>
    ''' Box195 control.
    ''' </summary>
    Friend WithEvents Box195 As GrapeCity.ActiveReports.SectionReportModel.Shape

    ''' <summary>
    ''' Box196 control.
    ''' </summary>
    Friend WithEvents Box196 As GrapeCity.ActiveReports.SectionReportModel.Shape

    ''' <summary>
    ''' Box197 control.
    ''' </summary>
    Friend WithEvents Box197 As GrapeCity.ActiveReports.SectionReportModel.Shape

    ''' <summary>
    ''' Box198 control.
    ''' </summary>
    Friend WithEvents Box198 As GrapeCity.ActiveReports.SectionReportModel.Shape

    ''' <summary>
    ''' Box199 control.
    ''' </summary>
    Friend WithEvents Box199 As GrapeCity.ActiveReports.SectionReportModel.Shape

    ''' <summary>
    ''' Label200 control.
    ''' </summary>
    Friend WithEvents Label200 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Label201 control.
    ''' </summary>
    Friend WithEvents Label201 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Label205 control.
    ''' </summary>
    Friend WithEvents Label205 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Label207 control.
    ''' </summary>
    Friend WithEvents Label207 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Label219 control.
    ''' </summary>
    Friend WithEvents Label219 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Label220 control.
    ''' </summary>
    Friend WithEvents Label220 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Label221 control.
    ''' </summary>
    Friend WithEvents Label221 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Label222 control.
    ''' </summary>
    Friend WithEvents Label222 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Label223 control.
    ''' </summary>
    Friend WithEvents Label223 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Label224 control.
    ''' </summary>
    Friend WithEvents Label224 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Label225 control.
    ''' </summary>
    Friend WithEvents Label225 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Box227 control.
    ''' </summary>
    Friend WithEvents Box227 As GrapeCity.ActiveReports.SectionReportModel.Shape

    ''' <summary>
    ''' Box228 control.
    ''' </summary>
    Friend WithEvents Box228 As GrapeCity.ActiveReports.SectionReportModel.Shape

    ''' <summary>
    ''' Box229 control.
    ''' </summary>
    Friend WithEvents Box229 As GrapeCity.ActiveReports.SectionReportModel.Shape

    ''' <summary>
    ''' Box230 control.
    ''' </summary>
    Friend WithEvents Box230 As GrapeCity.ActiveReports.SectionReportModel.Shape

    ''' <summary>
    ''' Box231 control.
    ''' </summary>
    Friend WithEvents Box231 As GrapeCity.ActiveReports.SectionReportModel.Shape

    ''' <summary>
    ''' Box232 control.
    ''' </summary>
    Friend WithEvents Box232 As GrapeCity.ActiveReports.SectionReportModel.Shape

    ''' <summary>
    ''' Box233 control.
    ''' </summary>
    Friend WithEvents Box233 As GrapeCity.ActiveReports.SectionReportModel.Shape

    ''' <summary>
    ''' Box234 control.
    ''' </summary>
    Friend WithEvents Box234 As GrapeCity.ActiveReports.SectionReportModel.Shape

    ''' <summary>
    ''' Box235 control.
    ''' </summary>
    Friend WithEvents Box235 As GrapeCity.ActiveReports.SectionReportModel.Shape

    ''' <summary>
    ''' Box236 control.
    ''' </summary>
    Friend WithEvents Box236 As GrapeCity.ActiveReports.SectionReportModel.Shape

    ''' <summary>
    ''' txtCaseNumber control.
    ''' </summary>
    Friend WithEvents txtCaseNumber As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' txtPrimarySSN control.
    ''' </summary>
    Friend WithEvents txtPrimarySSN As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' txtLastName control.
    ''' </summary>
    Friend WithEvents txtLastName As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' txtFirstName control.
    ''' </summary>
    Friend WithEvents txtFirstName As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' txtZipCode control.
    ''' </summary>
    Friend WithEvents txtZipCode As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' txtTANF control.
    ''' </summary>
    Friend WithEvents txtTANF As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' txt70Percent control.
    ''' </summary>
    Friend WithEvents txt70Percent As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' txtReasonReceiving control.
    ''' </summary>
    Friend WithEvents txtReasonReceiving As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' txtProgram control.
    ''' </summary>
    Friend WithEvents txtProgram As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' txtFIPSCode control.
    ''' </summary>
    Friend WithEvents txtFIPSCode As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' txtSingleParent control.
    ''' </summary>
    Friend WithEvents txtSingleParent As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' txtFamilyFee control.
    ''' </summary>
    Friend WithEvents txtFamilyFee As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' txtFirstServed control.
    ''' </summary>
    Friend WithEvents txtFirstServed As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' txtIncome control.
    ''' </summary>
    Friend WithEvents txtIncome As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' txtEmployment control.
    ''' </summary>
    Friend WithEvents txtEmployment As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' txtCalWORKs control.
    ''' </summary>
    Friend WithEvents txtCalWORKs As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' txtHousing control.
    ''' </summary>
    Friend WithEvents txtHousing As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' txtFoodStamp control.
    ''' </summary>
    Friend WithEvents txtFoodStamp As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' txtOtherFederal control.
    ''' </summary>
    Friend WithEvents txtOtherFederal As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' Label408 control.
    ''' </summary>
    Friend WithEvents Label408 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Text409 control.
    ''' </summary>
    Friend WithEvents Text409 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' Label411 control.
    ''' </summary>
    Friend WithEvents Label411 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Text412 control.
    ''' </summary>
    Friend WithEvents Text412 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' Box413 control.
    ''' </summary>
    Friend WithEvents Box413 As GrapeCity.ActiveReports.SectionReportModel.Shape

    ''' <summary>
    ''' Box414 control.
    ''' </summary>
    Friend WithEvents Box414 As GrapeCity.ActiveReports.SectionReportModel.Shape

    ''' <summary>
    ''' Label237 control.
    ''' </summary>
    Friend WithEvents Label237 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Label238 control.
    ''' </summary>
    Friend WithEvents Label238 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Label246 control.
    ''' </summary>
    Friend WithEvents Label246 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Label247 control.
    ''' </summary>
    Friend WithEvents Label247 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Label248 control.
    ''' </summary>
    Friend WithEvents Label248 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Label249 control.
    ''' </summary>
    Friend WithEvents Label249 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Label250 control.
    ''' </summary>
    Friend WithEvents Label250 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Label251 control.
    ''' </summary>
    Friend WithEvents Label251 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Label252 control.
    ''' </summary>
    Friend WithEvents Label252 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Label253 control.
    ''' </summary>
    Friend WithEvents Label253 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Label259 control.
    ''' </summary>
    Friend WithEvents Label259 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Label267 control.
    ''' </summary>
    Friend WithEvents Label267 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Label268 control.
    ''' </summary>
    Friend WithEvents Label268 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Box270 control.
    ''' </summary>
    Friend WithEvents Box270 As GrapeCity.ActiveReports.SectionReportModel.Shape

    ''' <summary>
    ''' Box271 control.
    ''' </summary>
    Friend WithEvents Box271 As GrapeCity.ActiveReports.SectionReportModel.Shape

    ''' <summary>
    ''' CDD801BChildren control.
    ''' </summary>
    Friend WithEvents CDD801BChildren As GrapeCity.ActiveReports.SectionReportModel.SubReport

    ''' <summary>
    ''' Label307 control.
    ''' </summary>
    Friend WithEvents Label307 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Label308 control.
    ''' </summary>
    Friend WithEvents Label308 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Label309 control.
    ''' </summary>
    Friend WithEvents Label309 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Label310 control.
    ''' </summary>
    Friend WithEvents Label310 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Label311 control.
    ''' </summary>
    Friend WithEvents Label311 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Label312 control.
    ''' </summary>
    Friend WithEvents Label312 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Label313 control.
    ''' </summary>
    Friend WithEvents Label313 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' CDD801BChildrenSchedule control.
    ''' </summary>
    Friend WithEvents CDD801BChildrenSchedule As GrapeCity.ActiveReports.SectionReportModel.SubReport

    ''' <summary>
    ''' Label347 control.
    ''' </summary>
    Friend WithEvents Label347 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Label348 control.
    ''' </summary>
    Friend WithEvents Label348 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Label349 control.
    ''' </summary>
    Friend WithEvents Label349 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Label350 control.
    ''' </summary>
    Friend WithEvents Label350 As GrapeCity.ActiveReports.SectionReportModel.Label

End Class
