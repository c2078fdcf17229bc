' Fills a certificate section report one record at a time, deriving display values and setting
' check boxes from the raw data fields. Calculated fields are registered when data initializes,
' and FetchData assigns them for each record before it is laid out. ReportStart runs once and sets
' the amendment/original boxes from a report parameter rather than from record data.
Imports System.Drawing
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports System.Data.SqlTypes


Partial Public Class CertificateReport_Belvolin
    Inherits GrapeCity.ActiveReports.SectionReport

    Private WithEvents txtNotes As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents CertificateHeader As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private WithEvents Label49 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Registers the calculated fields FetchData writes into; each name must match an assignment
    ''' there exactly.
    ''' </summary>
    Private Sub CertificateReport_Belvolin_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize

        Me.Fields.Add("ChildAge")
        Me.Fields.Add("ProviderPhoneFormatted")
        Me.Fields.Add("ParentPhoneFormatted")
        Me.Fields.Add("SpecialistsPhoneFormatted")
        Me.Fields.Add("ProviderAddress")
        Me.Fields.Add("ProviderCityStateZip")
    End Sub

    Private Sub CertificateReport_Belvolin_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        ' ChildAge is left blank when BirthDate is null.
        If Me.Fields("BirthDate").Value IsNot DBNull.Value Then
            Me.Fields("ChildAge").Value = Utilities.CalculateAge(CDate(Me.Fields("BirthDate").Value))
        Else
            Me.Fields("ChildAge").Value = ""
        End If
        ' DefaultIfEmpty supplies an empty string for a missing phone so FixPhoneFormat always
        ' receives a value.
        Me.Fields("ProviderPhoneFormatted").Value = Utilities.FixPhoneFormat(Utilities.DefaultIfEmpty(Me.Fields("ProviderPhone").Value, ""))
        Me.Fields("ParentPhoneFormatted").Value = Utilities.FixPhoneFormat(Utilities.DefaultIfEmpty(Me.Fields("ParentPhone").Value, ""))
        Me.Fields("SpecialistsPhoneFormatted").Value = Utilities.FixPhoneFormat(Utilities.DefaultIfEmpty(Me.Fields("SpecialistPhone").Value, ""))
        ' The two address lines are joined with a single space, so an empty second line leaves a
        ' trailing space.
        Me.Fields("ProviderAddress").Value = Me.Fields("ProviderAddress1").Value & " " & Me.Fields("ProviderAddress2").Value
        Me.Fields("ProviderCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("ProviderCity").Value, Me.Fields("ProviderState").Value, Me.Fields("ProviderZipCode").Value, False)

        ' When Variable is null, both schedule boxes are cleared.
        If Me.Fields("Variable").Value IsNot DBNull.Value Then
            ' True means a variable schedule; when a value is present, exactly one of the two
            ' schedule boxes ends up checked.
            Dim Variable As Boolean = CBool(Me.Fields("Variable").Value)
            chckSetSched.Checked = Not Variable
            chckSchedVar.Checked = Variable
        Else
            chckSetSched.Checked = False
            chckSchedVar.Checked = False
        End If

        ' Maps provider type code to at most one category box: codes up to 3 give licensed FDC, 4
        ' gives licensed CCC, 5 through 8 give exempt, 11 gives school-site exempt. Codes 9, 10
        ' and 12 or higher clear all four, as does any code not listed.
        Select Case CInt(Me.Fields("ProviderTypeCode").Value)
            Case Is <= 3
                chckExempt.Checked = False
                chckLicensedCCC.Checked = False
                chckSchoolSiteExempt.Checked = False
                chckLicensedFDC.Checked = True
            Case 4
                chckExempt.Checked = False
                chckLicensedCCC.Checked = True
                chckSchoolSiteExempt.Checked = False
                chckLicensedFDC.Checked = False
            Case 5 To 8
                chckExempt.Checked = True
                chckLicensedCCC.Checked = False
                chckSchoolSiteExempt.Checked = False
                chckLicensedFDC.Checked = False
            Case 11
                chckExempt.Checked = False
                chckLicensedCCC.Checked = False
                chckSchoolSiteExempt.Checked = True
                chckLicensedFDC.Checked = False
            Case Else
                chckExempt.Checked = False
                chckLicensedCCC.Checked = False
                chckSchoolSiteExempt.Checked = False
                chckLicensedFDC.Checked = False
        End Select

        ' The logo is replaced only when the Image field exists, is not null and holds more than
        ' one byte; otherwise LogoImage keeps its previous picture.
        If (Me.Fields("Image") IsNot Nothing) Then
            If (Me.Fields("Image").Value IsNot DBNull.Value) Then

                Dim ImageBytes As Byte() = CType(Me.Fields("Image").Value, Byte())
                If (ImageBytes.Length > 1) Then

                    Dim toImage As Image
                    toImage = Image.FromStream(New System.IO.MemoryStream(ImageBytes))
                    Me.LogoImage.Image = toImage

                End If

            End If
        End If

    End Sub

    Private Sub CertificateReport_Belvolin_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' The two boxes always take opposite values from the same parameter, which must convert to
        ' Boolean.
        chkAmendment.Checked = CBool(Me.Parameters("_Amendment").Value)
        chkOriginal.Checked = Not CBool(Me.Parameters("_Amendment").Value)
    End Sub

    Private Sub ScheduleIDHeader_Format(sender As Object, e As EventArgs) Handles ScheduleIDHeader.Format
    End Sub
End Class
