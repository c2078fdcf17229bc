' Defines the control fields and unbound data fields of a Spanish-language GrapeCity ActiveReports
' section report, as one part of a partial class. The controls are declared WithEvents so that
' event handlers elsewhere in the class can attach to them with Handles clauses. When the report
' raises DataInitialize, before any records are read, the handler registers a fixed set of named
' fields. Values for those names are supplied outside this part, and any control whose DataField
' matches a registered name can display the value.
Imports GrapeCity.ActiveReports
Partial Public Class MELRATIA9600ReportSpanish
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Each control is declared WithEvents, so it can be the target of a Handles clause, and it
    ''' stays Nothing until some other part of the class assigns it.
    ''' </summary>
    Private WithEvents chckFTFee As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox10 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox11 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents txtFamilyFeeType As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label22 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CheckBox9 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox12 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox13 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox14 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox15 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Shape2 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents lblSigClauseSpanish1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label27 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label29 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label49 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label33 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label34 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label35 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label36 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label37 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label38 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label40 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblEffectiveDate As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtEffectiveDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' These four text boxes form two Yes/No pairs, and nothing here binds them, sets them or links
    ''' the two members of a pair.
    ''' </summary>
    Private WithEvents txtActiveGuard_Yes As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtActiveArmy_No As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtActiveArmy_Yes As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtActiveGuard_No As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' SignImage and the three numbered Picture controls are image holders, and nothing shown loads
    ''' an image into any of them.
    ''' </summary>
    Private WithEvents Picture1 As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents SignImage As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents Picture2 As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents TextBox5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSignatureDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Picture3 As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents txtFTFamilyFeeProjection As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPTFamilyFeeProjection As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' ActiveReports raises DataInitialize once, before the report opens or fetches data, so this
    ''' is where unbound fields must be added. Adding a field later would leave its value
    ''' unavailable when bound controls first read it.
    ''' </summary>
    Private Sub MELRATIA9600ReportSpanish_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' Fields are looked up by their string name, so each name here must exactly match the
        ' DataField or lookup key used elsewhere. A misspelt name fails quietly and leaves the
        ' matching control empty.
        Me.Fields.Add("EffectiveDate")
        Me.Fields.Add("Initial")
        ' Initial and Recertification are registered as two separate fields rather than one, so
        ' each can hold its own value when filled.
        Me.Fields.Add("Recertification")
        Me.Fields.Add("RelationshipParent")
        Me.Fields.Add("RelationshipGrandparent")
        Me.Fields.Add("RelationshipGuardian")
        Me.Fields.Add("RelationshipFosterParent")
        Me.Fields.Add("RelationshipOther")
        Me.Fields.Add("AgencyPhoneExtension")

        ' This group repeats the five relationship names from the group above with a Secondary
        ' prefix, giving ten relationship fields in all. A relationship option added to one group
        ' needs a matching field in the other.
        Me.Fields.Add("SecondaryRelationshipParent")
        Me.Fields.Add("SecondaryRelationshipGrandparent")
        Me.Fields.Add("SecondaryRelationshipGuardian")
        Me.Fields.Add("SecondaryRelationshipFosterParent")
        Me.Fields.Add("SecondaryRelationshipOther")

        ' The four signature-related fields are only registered here. Nothing in this handler
        ' reads their values or connects them to SignImage or txtSignatureDate.
        Me.Fields.Add("Signature")
        Me.Fields.Add("FamilySignature")
        Me.Fields.Add("FamilyBSignature")
        Me.Fields.Add("FamilyInitial")
    End Sub

End Class
