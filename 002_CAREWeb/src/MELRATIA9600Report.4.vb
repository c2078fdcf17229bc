' Part of a section-based ActiveReports report class that declares layout controls and registers
' named unbound fields. The controls are declared as private WithEvents fields, and the
' DataInitialize handler adds field names to the report's Fields collection so that controls and
' code can read or assign values by those names. The handler relies on the report raising
' DataInitialize before it starts reading data records, so every name exists before any record is
' processed.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class MELRATIA9600Report
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Each control field is declared WithEvents, so a method in this class can subscribe to that
    ''' control's events with a Handles clause. Renaming or removing a field breaks any Handles
    ''' clause that names it, and any layout code that assigns it.
    ''' </summary>
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CheckBox10 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox11 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox13 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CheckBox14 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox15 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label45 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label46 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label47 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label48 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label49 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label51 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label50 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label53 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label54 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label56 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label57 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' These four text boxes come in Yes and No pairs for two subjects. Unlike most controls here,
    ''' they have descriptive names, so code elsewhere in the class can find them by name.
    ''' </summary>
    Private WithEvents txtActiveArmy_No As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtActiveArmy_Yes As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtActiveGuard_Yes As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtActiveGuard_No As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents CheckBox16 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label58 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label59 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label60 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label62 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line8 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line11 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label63 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line12 As GrapeCity.ActiveReports.SectionReportModel.Line
    ''' <summary>
    ''' Four Picture controls are declared, and SignImage is the only one with a descriptive name.
    ''' </summary>
    Private WithEvents SignImage As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents Picture1 As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents Picture2 As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtSignatureDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Picture3 As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents txtFTFamilyFeeProjection As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPTFamilyFeeProjection As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox11 As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' Runs when the report raises DataInitialize and registers each unbound field by name. Any
    ''' lookup by one of these names only works if the name is added here first, so a new bound
    ''' value needs its name added in this handler. The handler only creates the entries and assigns
    ''' no values, so a field keeps no value until something sets it.
    ''' </summary>
    Private Sub MELRATIA9600Report_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' Names are matched as exact strings, so they must be spelled exactly as any binding or
        ' lookup writes them.
        Fields.Add("EffectiveDate")
        Fields.Add("Initial")
        Fields.Add("Recertification")
        Fields.Add("RelationshipParent")
        Fields.Add("RelationshipGrandparent")
        Fields.Add("RelationshipGuardian")
        Fields.Add("RelationshipFosterParent")
        Fields.Add("RelationshipOther")
        ' These five names repeat the five Relationship names above with a "Secondary" prefix,
        ' giving a second set that can hold values separately from the first.
        Fields.Add("SecondaryRelationshipParent")
        Fields.Add("SecondaryRelationshipGrandparent")
        Fields.Add("SecondaryRelationshipGuardian")
        Fields.Add("SecondaryRelationshipFosterParent")
        Fields.Add("SecondaryRelationshipOther")

        ' This group of names is registered separately from the date and relationship fields
        ' above.
        Fields.Add("AgencyPhoneExtension")
        ' Four signature-related names and one initials name are registered, and each one is a
        ' separate entry that can hold its own value.
        Fields.Add("Signature")
        Fields.Add("FamilySignature")
        Fields.Add("FamilyBSignature")
        Fields.Add("FamilyInitial")
    End Sub

End Class
