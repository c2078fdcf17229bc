' Builds an annual immunization report on an ActiveReports SectionReport. DataInitialize registers
' the computed fields, and FetchData then fills them for each fetched record by adding up source
' count fields, with any empty count taken as 0. FetchData also rewrites the provider zip code and
' phone fields in place. When GroupHeader1 is formatted, six total text boxes are added into
' lblTotalAtoG. DataInitialize has to run before FetchData so that the computed fields exist when
' they are assigned.
Imports System.Web

Partial Public Class AnnualImmunizationReport
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Report controls. The lblTotal*_2 text boxes are read as numbers in GroupHeader1_Format, and
    ''' lblTotalAtoG receives their sum.
    ''' </summary>
    Private WithEvents lblTotalMMR_2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label92 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label93 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label94 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblTotalHepB_2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblTotalVar_2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents lblTotalHib_2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label95 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label96 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label97 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label98 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label99 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblTotalCond_2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label100 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblTotalTME_2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label101 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label102 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label103 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label104 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label105 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblTotalOverDue_2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label106 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label107 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents lblTotalAtoG As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label108 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label109 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtAgencyProviderCounty As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyProviderName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text264 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtAgencyProviderAddress As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label23 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents txtAgencyProviderCity As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' Registers only the computed fields. Source fields such as FollowUpA or HEB0 are not added
    ''' here and are read by name in FetchData.
    ''' </summary>
    Private Sub AnnualImmunizationReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize

        ' Each name added here must match the name FetchData assigns, because FetchData looks the
        ' fields up by string.
        Me.Fields.Add("FollowUpTotal")
        Me.Fields.Add("Part2B")
        Me.Fields.Add("Varicella")
        Me.Fields.Add("HEB")
        Me.Fields.Add("HiB")
        Me.Fields.Add("MMR")
        Me.Fields.Add("DTD")
        Me.Fields.Add("Polio")
        Me.Fields.Add("FollowUp")

    End Sub

    ''' <summary>
    ''' Runs once per fetched record. Each total is a plain sum of its source counts, and every
    ''' count goes through DefaultIfEmpty with 0 first, so an empty count adds nothing. For example,
    ''' HEB0 = 1, HEB1 empty, HEB2 = 2 and HEB3 = 0 give HEB = 3.
    ''' </summary>
    Private Sub AnnualImmunizationReport_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

        ' Gives FollowUpTotal the same sum as the FollowUp field set at the end of this method.
        Me.Fields("FollowUpTotal").Value = Utilities.DefaultIfEmpty(Me.Fields("FollowUpA").Value, 0) + Utilities.DefaultIfEmpty(Me.Fields("NoFollowUpB").Value, 0)

        ' Overwrites the source field with its ZipCode-formatted form, so anything that reads
        ' AgencyProviderZipCode later in this record gets the formatted value, not the raw one.
        Me.Fields("AgencyProviderZipCode").Value = Utilities.FormatField(Me.Fields("AgencyProviderZipCode").Value, "ZipCode")

        ' Same in-place rewrite as the zip code, using the PhoneNumber format key.
        Me.Fields("AgencyProviderPhone").Value = Utilities.FormatField(Me.Fields("AgencyProviderPhone").Value, "PhoneNumber")

        '2B
        Me.Fields("Part2B").Value = Utilities.DefaultIfEmpty(Me.Fields("ExemptPersonal").Value, 0) + Utilities.DefaultIfEmpty(Me.Fields("ExemptPersonalHealthCare").Value, 0) +
                                    Utilities.DefaultIfEmpty(Me.Fields("ExemptPersonalReligious").Value, 0)
        '2C
        Me.Fields("Varicella").Value = Utilities.DefaultIfEmpty(Me.Fields("Varicella0").Value, 0) +
            Utilities.DefaultIfEmpty(Me.Fields("Varicella1").Value, 0)
        '2D
        Me.Fields("HEB").Value = Utilities.DefaultIfEmpty(Me.Fields("HEB0").Value, 0) +
            Utilities.DefaultIfEmpty(Me.Fields("HEB1").Value, 0) +
            Utilities.DefaultIfEmpty(Me.Fields("HEB2").Value, 0) +
            Utilities.DefaultIfEmpty(Me.Fields("HEB3").Value, 0)
        '2E
        Me.Fields("MMR").Value = Utilities.DefaultIfEmpty(Me.Fields("MMR0").Value, 0) +
            Utilities.DefaultIfEmpty(Me.Fields("MMR1").Value, 0)
        '2F
        Me.Fields("HiB").Value = Utilities.DefaultIfEmpty(Me.Fields("HiB0").Value, 0) +
            Utilities.DefaultIfEmpty(Me.Fields("HiB1").Value, 0)
        '2G
        Me.Fields("DTD").Value = Utilities.DefaultIfEmpty(Me.Fields("DTD0").Value, 0) +
            Utilities.DefaultIfEmpty(Me.Fields("DTD1").Value, 0) +
            Utilities.DefaultIfEmpty(Me.Fields("DTD2").Value, 0) +
            Utilities.DefaultIfEmpty(Me.Fields("DTD3").Value, 0) +
            Utilities.DefaultIfEmpty(Me.Fields("DTD4").Value, 0)
        '2H
        Me.Fields("Polio").Value = Utilities.DefaultIfEmpty(Me.Fields("Polio0").Value, 0) +
            Utilities.DefaultIfEmpty(Me.Fields("Polio1").Value, 0) +
            Utilities.DefaultIfEmpty(Me.Fields("Polio2").Value, 0) +
            Utilities.DefaultIfEmpty(Me.Fields("Polio3").Value, 0)

        ' Same two inputs as FollowUpTotal, each likewise passed through DefaultIfEmpty with 0
        ' first; for example, FollowUpA 5 and NoFollowUpB 2 give 7.
        Me.Fields("FollowUp").Value = Utilities.DefaultIfEmpty(Me.Fields("FollowUpA").Value, 0) +
            Utilities.DefaultIfEmpty(Me.Fields("NoFollowUpB").Value, 0)

    End Sub

    Private Sub AnnualImmunizationReport_ReportStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Document.Printer.PrinterName = ""
    End Sub

    ''' <summary>
    ''' Runs each time the group header is formatted, so it reads whatever values the six text boxes
    ''' hold at that moment. Each value is defaulted to 0 when empty and then converted with CInt,
    ''' which throws on text that is not numeric. For example, 3, 0, 1, empty, 2 and 4 give
    ''' lblTotalAtoG = 10.
    ''' </summary>
    Private Sub GroupHeader1_Format(sender As Object, e As EventArgs) Handles GroupHeader1.Format
        lblTotalAtoG.Value = CInt(Utilities.DefaultIfEmpty(lblTotalPBE_2.Value, 0)) + CInt(Utilities.DefaultIfEmpty(lblTotalPME_2.Value, 0)) + CInt(Utilities.DefaultIfEmpty(lblTotalIEP_2.Value, 0)) +
             CInt(Utilities.DefaultIfEmpty(lblTotalCond_2.Value, 0)) + CInt(Utilities.DefaultIfEmpty(lblTotalTME_2.Value, 0)) + CInt(Utilities.DefaultIfEmpty(lblTotalOverDue_2.Value, 0))
    End Sub

End Class
