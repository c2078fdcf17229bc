' Builds the printed daily-signature attendance sheet, one record at a time, from a data source
' whose rows carry provider, department, child and flag columns. DataInitialize registers the
' calculated fields, and FetchData fills them for each record before that record prints. FetchData
' also shades the flag boxes and loads a per-record photo into LogoImage. ReportStart runs once
' and sets the visibility of the provider header from a report parameter. The calculated fields
' must be added in DataInitialize before FetchData assigns them, because Fields only holds the
' source columns plus what is added there.
Imports System.Drawing

Partial Public Class AttendanceSheetReport_TALREVAN_DailySignature
    Inherits GrapeCity.ActiveReports.SectionReport


    ''' <summary>
    ''' Layout controls (rules, labels, the border shape, the photo and the Week_1 to Week_31 boxes)
    ''' are declared WithEvents so their positions and properties are set at design time; none of
    ''' them is changed by code in this file except LogoImage.
    ''' </summary>
    Private WithEvents Line_22 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line_23 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line_24 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line_25 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line_26 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line_27 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line_28 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line_29 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line_30 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line_31 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Shape1 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label20 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line447 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents LogoImage As GrapeCity.ActiveReports.SectionReportModel.Picture
    Private WithEvents lblHoliday11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_4 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_5 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_6 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_7 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_13 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_14 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_15 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_18 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_19 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_20 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_21 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_22 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_23 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_24 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_25 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_26 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_27 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_28 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_29 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_30 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Week_31 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents txtProgramDisplayCode As GrapeCity.ActiveReports.SectionReportModel.TextBox

    ''' <summary>
    ''' Adds the seven calculated fields once, before any record is read, so that FetchData can
    ''' write to them and bound text boxes can show them like source columns.
    ''' </summary>
    Private Sub AttendanceSheetReport_TALREVAN_DailySignature_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("Age")
        Me.Fields.Add("ProviderCityStateZip")
        Me.Fields.Add("MonthYear")
        Me.Fields.Add("Date")
        Me.Fields.Add("DepartmentPhoneFormatted")
        Me.Fields.Add("ProviderPhoneFormatted")
        Me.Fields.Add("ProviderAddress")

    End Sub

    ''' <summary>
    ''' Runs once for each source record. It derives the display values from that record's raw
    ''' columns, so every value here is rebuilt on each pass rather than carried over.
    ''' </summary>
    Private Sub AttendanceSheetReport_TALREVAN_DailySignature_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

        ' The extension is appended after a literal " Ext. " marker, so a formatted phone P with
        ' extension 12 prints as "P Ext. 12".
        Me.Fields("DepartmentPhoneFormatted").Value = Utilities.FormatField(Me.Fields("DepartmentPhone").Value, "PhoneNumber") & " Ext. " & Me.Fields("DepartmentExtension").Value
        ' The combined city, state and zip is kept in its own field so the address block below can
        ' reuse it.
        Me.Fields("ProviderCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("City").Value, Me.Fields("State").Value, Me.Fields("ZipCode").Value, False)
        ' ChildAge is left blank when BirthDate is null.
        If Me.Fields("BirthDate").Value IsNot DBNull.Value Then Me.Fields("Age").Value = Utilities.CalculateAge(CDate(Me.Fields("BirthDate").Value)) Else Me.Fields("Age").Value = ""
        ' Joins the two source columns with one space, so Month M and Year Y give "M Y".
        Me.Fields("MonthYear").Value = Me.Fields("Month").Value & " " & Me.Fields("Year").Value
        ' Uses the time of printing, not record data, and the current culture's short date format.
        Me.Fields("Date").Value = DateTime.Now.ToShortDateString()
        Me.Fields("ProviderPhoneFormatted").Value = Utilities.FixPhoneFormat(Utilities.DefaultIfEmpty(Me.Fields("Phone").Value, ""))

        ' The address starts with Address1 and a trailing space. Lines are joined with NewLine, so
        ' Address1 "A", Address2 "B" and city line "C" give "A ", NewLine, "B ", NewLine, "C".
        Me.Fields("ProviderAddress").Value = Utilities.DefaultIfEmpty(Me.Fields("Address1").Value, " ") & " "
        ' Address2 is skipped when it is null or empty, which avoids a blank line between the
        ' street and the city line. In that case "A " is followed directly by NewLine and "C".
        If Me.Fields("Address2").Value IsNot DBNull.Value AndAlso CStr(Me.Fields("Address2").Value) <> "" Then
            Me.Fields("ProviderAddress").Value += Utilities.DefaultIfEmpty(Environment.NewLine + Me.Fields("Address2").Value, " ") & " "
        End If
        ' The city line is appended whenever the calculated field is not DBNull.
        If Me.Fields("ProviderCityStateZip").Value IsNot DBNull.Value Then
            Me.Fields("ProviderAddress").Value += Utilities.DefaultIfEmpty(Environment.NewLine + Me.Fields("ProviderCityStateZip").Value, " ")
        End If

        ' Each flag sets its box to black when the column is True and to transparent otherwise.
        ' Both branches set the color, so a shaded box never carries over from the previous
        ' record.
        If Me.Fields("Variable").Value = True Then
            Me.chkVariable.BackColor = Color.Black
        Else
            Me.chkVariable.BackColor = Color.Transparent
        End If
        If Me.Fields("Premium").Value = True Then
            Me.chkPremiumRate.BackColor = Color.Black
        Else
            Me.chkPremiumRate.BackColor = Color.Transparent
        End If
        If Me.Fields("ConcurrentCare").Value = True Then
            Me.chkConcurrentCare.BackColor = Color.Black
        Else
            Me.chkConcurrentCare.BackColor = Color.Transparent
        End If
        If Me.Fields("AbsenceCharge").Value = True Then
            Me.chkAbsenceCharge.BackColor = Color.Black
        Else
            Me.chkAbsenceCharge.BackColor = Color.Transparent
        End If
        If Me.Fields("Memo").Value = True Then
            Me.chkMemo.BackColor = Color.Black
        Else
            Me.chkMemo.BackColor = Color.Transparent
        End If
        If Me.Fields("HasFees").Value = True Then
            Me.chkFamilyFee.BackColor = Color.Black
        Else
            Me.chkFamilyFee.BackColor = Color.Transparent
        End If

        Dim FamilyImage As Image
        ' The photo is cleared first so that a record without an image does not show the previous
        ' record's picture.
        Me.LogoImage.Image = Nothing
        If Me.Fields("Image") IsNot Nothing Then
            If Me.Fields("Image").Value IsNot DBNull.Value Then
                ' The column value is cast directly to a byte array, so it must hold binary data
                ' whenever it is not DBNull.
                Dim ImageBytes As Byte() = CType(Me.Fields("Image").Value, Byte())
                ' The photo is loaded only when the field holds more than one byte. Otherwise
                ' LogoImage stays empty in this pass.
                If ImageBytes.Length > 1 Then
                    ' GDI+ needs the source stream to stay open for as long as the Image is used,
                    ' so this MemoryStream must not be disposed while the report still renders the
                    ' picture.
                    FamilyImage = Image.FromStream(New System.IO.MemoryStream(ImageBytes))
                    Me.LogoImage.Image = FamilyImage
                End If
            End If
        End If

    End Sub

    Private Sub AttendanceSheetReport_TALREVAN_DailySignature_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' Runs once per report run, so the same visibility applies to the provider header on every
        ' page. The parameter value is converted with CBool, so it must be a value that CBool can
        ' turn into a Boolean.
        Me.ProviderIDHeader.Visible = CBool(Me.Parameters("_PrintSlipSheet").Value)
    End Sub

End Class
