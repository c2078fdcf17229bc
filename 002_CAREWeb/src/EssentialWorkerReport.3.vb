' Prepares each record of a printed essential-worker form before it is rendered, from the record's
' fields and the report parameters. DataInitialize registers calculated fields that the source
' data lacks, and FetchData fills them in for every record. It also reformats phone numbers, turns
' coded values into checkbox flags, and builds one agency phone line. Because FetchData writes to
' fields by name, DataInitialize must have added those names first.
Imports CAREWeb.Essential_Worker
Imports System.Data.SqlClient
Imports log4net
Imports CAREWeb.ReportObjs

Partial Public Class EssentialWorkerReport
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Layout controls of the report. WithEvents lets handlers in this class attach to their
    ''' events.
    ''' </summary>
    Private WithEvents CheckBox15 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label45 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label47 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label48 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label59 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label60 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label30 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CheckBox16 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label58 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line11 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line12 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CheckBox17 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line

    ''' <summary>
    ''' Adds 14 calculated fields before any data is fetched. Each name must match a field that
    ''' FetchData assigns by name.
    ''' </summary>
    Private Sub EssentialWorkerReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("EffectiveDate")
        Fields.Add("Initial")
        Fields.Add("Recertification")
        Fields.Add("RelationshipParent")
        Fields.Add("RelationshipGrandparent")
        Fields.Add("RelationshipGuardian")
        Fields.Add("RelationshipFosterParent")
        Fields.Add("RelationshipOther")
        Fields.Add("SecondaryRelationshipParent")
        Fields.Add("SecondaryRelationshipGrandparent")
        Fields.Add("SecondaryRelationshipGuardian")
        Fields.Add("SecondaryRelationshipFosterParent")
        Fields.Add("SecondaryRelationshipOther")
        Fields.Add("AgencyPhoneExtension")
    End Sub

    ''' <summary>
    ''' Runs once per record and rewrites field values in place, so the bound controls show the
    ''' derived values.
    ''' </summary>
    Private Sub EssentialWorkerReport_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' "Re-format" phone numbers
        Fields("PrimaryHomePhone").Value = Utilities.FormatField(Fields("PrimaryHomePhone").Value, "PhoneNumber")
        ' Writes the formatted zip code into the text box rather than back into the field, so the
        ' ZipCode field keeps its stored form.
        txtZipCode.Value = Utilities.FormatField(Fields("ZipCode").Value, "ZipCode")
        Fields("SecondaryHomePhone").Value = Utilities.FormatField(Fields("SecondaryHomePhone").Value, "PhoneNumber")
        Fields("PrimaryOtherPhone").Value = Utilities.FormatField(Fields("PrimaryOtherPhone").Value, "PhoneNumber")
        Fields("SecondaryOtherPhone").Value = Utilities.FormatField(Fields("SecondaryOtherPhone").Value, "PhoneNumber")

        ' ApplicationType 1 checks only Initial, 2 checks only Recertification, and any other
        ' number leaves both unchecked.
        Fields("Initial").Value = (Fields("ApplicationType").Value = 1)
        Fields("Recertification").Value = (Fields("ApplicationType").Value = 2)

        ' to fill in the primary relationshipcode checkboxes
        If Fields("RelationshipCode").Value IsNot DBNull.Value Then
            ' Each flag is a Boolean comparison, so at most one is True. For example, code "03"
            ' sets only Guardian, and a code outside "01" to "05" leaves all five False.
            Fields("RelationshipParent").Value = Fields("RelationshipCode").Value = "01"
            Fields("RelationshipGrandparent").Value = Fields("RelationshipCode").Value = "02"
            Fields("RelationshipGuardian").Value = Fields("RelationshipCode").Value = "03"
            Fields("RelationshipFosterParent").Value = Fields("RelationshipCode").Value = "04"
            Fields("RelationshipOther").Value = Fields("RelationshipCode").Value = "05"
        Else
            ' A null code sets every flag explicitly, so each record assigns all five checkbox
            ' fields.
            Fields("RelationshipParent").Value = False
            Fields("RelationshipGrandparent").Value = False
            Fields("RelationshipGuardian").Value = False
            Fields("RelationshipFosterParent").Value = False
            Fields("RelationshipOther").Value = False
        End If

        ' to fill in the secondary relationshipcode checkboxes
        If Fields("SecondaryRelationshipCode").Value IsNot DBNull.Value Then
            ' Uses the same "01" to "05" mapping as the primary relationship, applied to the
            ' secondary code.
            Fields("SecondaryRelationshipParent").Value = Fields("SecondaryRelationshipCode").Value = "01"
            Fields("SecondaryRelationshipGrandparent").Value = Fields("SecondaryRelationshipCode").Value = "02"
            Fields("SecondaryRelationshipGuardian").Value = Fields("SecondaryRelationshipCode").Value = "03"
            Fields("SecondaryRelationshipFosterParent").Value = Fields("SecondaryRelationshipCode").Value = "04"
            Fields("SecondaryRelationshipOther").Value = Fields("SecondaryRelationshipCode").Value = "05"
        Else
            Fields("SecondaryRelationshipParent").Value = False
            Fields("SecondaryRelationshipGrandparent").Value = False
            Fields("SecondaryRelationshipGuardian").Value = False
            Fields("SecondaryRelationshipFosterParent").Value = False
            Fields("SecondaryRelationshipOther").Value = False
        End If

        Fields("AgencyPhone").Value = Utilities.FormatField(Fields("AgencyPhone").Value, "PhoneNumber")
        ' Trim of Nothing returns an empty string, so a missing extension ends up as "" rather
        ' than Nothing.
        Fields("AgencyExtension").Value = Trim(CStr((Utilities.DefaultIfEmpty(Fields("AgencyExtension").Value, Nothing))))
        ' Chooses among the four combinations of phone and extension being present. With phone P
        ' and extension "12" the result is "P Ext.12", with no space after "Ext.". With only the
        ' extension it is "Ext. 12". With only the phone it is P. With neither it is "".
        If (Utilities.DefaultIfEmpty(Fields("AgencyPhone").Value, "").ToString <> "" And Utilities.DefaultIfEmpty(Fields("AgencyExtension").Value, "").ToString <> "") Then
            Fields("AgencyPhoneExtension").Value = Fields("AgencyPhone").Value & " Ext." & Fields("AgencyExtension").Value
        ElseIf (Utilities.DefaultIfEmpty(Fields("AgencyPhone").Value, "").ToString = "" And Utilities.DefaultIfEmpty(Fields("AgencyExtension").Value, "").ToString = "") Then
            Fields("AgencyPhoneExtension").Value = ""
        ElseIf (Utilities.DefaultIfEmpty(Fields("AgencyPhone").Value, "").ToString <> "" And Utilities.DefaultIfEmpty(Fields("AgencyExtension").Value, "").ToString = "") Then
            Fields("AgencyPhoneExtension").Value = Fields("AgencyPhone").Value
        ElseIf (Utilities.DefaultIfEmpty(Fields("AgencyPhone").Value, "").ToString = "" And Utilities.DefaultIfEmpty(Fields("AgencyExtension").Value, "").ToString <> "") Then
            Fields("AgencyPhoneExtension").Value = "Ext. " & Fields("AgencyExtension").Value
        End If

        ' The income footer's visibility is set per record from ShowIncome. The default of 1
        ' passed to DefaultIfEmpty converts to True through CBool.
        GroupFooter3.Visible = CBool(Utilities.DefaultIfEmpty(Fields("ShowIncome").Value, 1))
        ' A nonzero @criPrintBlank produces a blank form: the first-enrolled box is hidden and the
        ' effective date is cleared.
        If CBool(Utilities.DefaultIfEmpty(Parameters("@criPrintBlank").Value, 0)) Then
            txtFirstEnrolled.Visible = False
            Fields("EffectiveDate").Value = Nothing
        Else
            ' Reads the effective date from params through FindParameterValue, not from the
            ' Parameters collection used for @criPrintBlank.
            Fields("EffectiveDate").Value = Utilities.FindParameterValue(params, "@criEffectiveDate", Nothing)
        End If
    End Sub
End Class
