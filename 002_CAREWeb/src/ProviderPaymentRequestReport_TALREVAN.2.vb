' Formats each record's phone numbers, case number and city/state/zip lines and loads a banner
' image from stored bytes as the report fetches data. At report start, a parameter decides whether
' the history controls are shown. When each group footer is formatted, a running request count and
' a last-page flag split the output into blocks of six, and the beginning-of-collation and
' end-of-collation markers are shown or hidden to match.
Imports System.Drawing
Imports System.IO

Partial Public Class ProviderPaymentRequestReport_TALREVAN
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents LogoImage As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents txtBeginningOfCollation As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtEndOfCollation As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents TextBox4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtPPRCount As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtLastPage As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Shape1 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Shape2 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line5 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line6 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line7 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents TextBox7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents CheckBox3 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox4 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents txtProgramDisplayCode As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' Runs once per record before it is bound. Each raw phone is trimmed and split on "ex.", so
    ''' the number part can be formatted alone. For example, "5551234567ex.12" splits into
    ''' "5551234567" and "12", giving the formatted number followed by " Ext.12".
    ''' </summary>
    Private Sub ProviderPaymentRequestReport_TALREVAN_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        Dim aryProviderPhone As String() = Fields("ProviderPhone").Value.ToString.Trim.Split(New String() {"ex."}, StringSplitOptions.None)
        Dim aryAgencyPhone As String() = Fields("AgencyPhone").Value.ToString.Trim.Split(New String() {"ex."}, StringSplitOptions.None)

        Dim providerPhone As String = aryProviderPhone(0)
        ' A phone without "ex." splits into one element, so the extension is Nothing and adds
        ' nothing to the concatenation.
        Dim providerExtension As String = If(aryProviderPhone.Length > 1, " Ext." & aryProviderPhone(1), Nothing)
        Dim agencyPhone As String = aryAgencyPhone(0)
        Dim agencyExtension As String = If(aryAgencyPhone.Length > 1, " Ext." & aryAgencyPhone(1), Nothing)
        Fields("ProviderPhone").Value = Utilities.FormatField(providerPhone, "PhoneNumber") & providerExtension
        ' The agency phone shown is built from the department phone and extension fields.
        ' Convert.ToString turns DBNull or Nothing into an empty string, so the ", ext." suffix is
        ' added only when an extension is present.
        Fields("AgencyPhone").Value = Utilities.FormatField(Fields("AgencyDepartmentPhone").Value, "PhoneNumber") & If(String.IsNullOrEmpty(Convert.ToString(Fields("AgencyDepartmentExtension").Value)), Nothing, ", ext." & Fields("AgencyDepartmentExtension").Value)
        Fields("CaseNumber").Value = Utilities.FormatField(Fields("CaseNumber").Value, "FamilyCaseNumber")
        Fields("AgencyCityStateZip").Value = Utilities.FixCityStateZip(Fields("AgencyCity").Value, Fields("AgencyState").Value, Fields("AgencyZipCode").Value, True)
        Fields("ProviderCityStateZip").Value = Utilities.FixCityStateZip(Fields("ProviderCity").Value, Fields("ProviderState").Value, Fields("ProviderZipCode").Value, True)

        'this is a banner that will be displayed in top part of the report
        If Fields("Image") IsNot Nothing AndAlso Fields("Image").Value IsNot DBNull.Value Then
            Dim data As Byte()
            data = Fields("Image").Value
            ' Values of zero or one byte are skipped, so the existing logo is left unchanged for
            ' them.
            If data.Length > 1 Then
                ' The stream is not closed here, and Image.FromStream needs it to stay open for as
                ' long as the image is used.
                Dim imageStream As New MemoryStream(data)
                Dim img As Image = Image.FromStream(imageStream)
                Me.LogoImage.Image = img
            End If
        End If
    End Sub

    Private Sub ProviderPaymentRequestReport_TALREVAN_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        'reset the printer
        Dim generateHistory As Boolean = Parameters("@criGenerateHistory").Value
        ' The history-only controls appear only when the report is run with the history parameter
        ' set.
        Me.txtTimeSheetID.Visible = generateHistory
        Me.txtBarcode.Visible = generateHistory
        Me.Document.Printer.PrinterName = ""

    End Sub

    ''' <summary>
    ''' Returns True for counts 1, 7, 13 and so on, which are the first request of each block of
    ''' six. Count 1 needs its own check because the second test requires a count above 1. For
    ''' example, count 7 gives (7 - 1) Mod 6 = 0, so it returns True, while count 8 gives 7 Mod 6 =
    ''' 1, so it returns False.
    ''' </summary>
    Private Function IsFirstPage() As Boolean
        Dim isFirst As Boolean = False
        If txtPPRCount.Value = 1 Then 'show the beginning of collation on page 1
            isFirst = True
        End If
        If txtPPRCount.Value > 1 AndAlso (txtPPRCount.Value - 1) Mod 6 = 0 Then
            '7 mod 6 =1
            '13 mod 6 = 1
            isFirst = True
        End If

        Return isFirst
    End Function

    ''' <summary>
    ''' Returns True for counts 6, 12, 18 and so on, which close a block of six, and also whenever
    ''' the last-page flag is set. A final partial block, such as one ending at count 9, still gets
    ''' its end marker. Because Or does not short-circuit, both operands are always evaluated.
    ''' </summary>
    Private Function IsLastPage() As Boolean
        Dim isLast As Boolean = False
        If txtLastPage.Value = True Or txtPPRCount.Value Mod 6 = 0 Then
            'If it is the last page or divisible evenly by 6
            isLast = True
        End If

        Return isLast
    End Function

    Private Sub PageHeader_Format(sender As Object, e As EventArgs) Handles PageHeader.Format
        txtLogoFile.Visible = False  'TFS #2435 this causes crystal reports to puke when it hits a file not found.
    End Sub

    ''' <summary>
    ''' Each group footer re-evaluates both markers. A single request that is both count 1 and
    ''' flagged as last shows both the beginning and end markers.
    ''' </summary>
    Private Sub GroupFooter2_Format(sender As Object, e As EventArgs) Handles GroupFooter2.Format
        Me.txtEndOfCollation.Visible = IsLastPage()
        Me.txtBeginningOfCollation.Visible = IsFirstPage()
    End Sub
End Class
