' Loads an agency logo once when the report starts and shades each detail row by service status.
' ReportStart stores the logo bytes in imageByte before any section formats, and ProgramID_Format
' later turns those bytes into the LogoImage picture.
Option Explicit On

Imports CAREData
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Imports System.Drawing.Printing
Imports System.Drawing

Partial Public Class AttendanceSheetReport_GARBEMEX_DORROVO
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Sub AttendanceSheetReport_GARBEMEX_DORROVO_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        Dim ds As DataSet
        Dim db As DatabaseUtilities
        db = New DatabaseUtilities
        ds = db.ExecuteProcedureReturnDataSet("srptFamilyFeeStatement_AgencyLogo", {})
        ' Only the first column of the first row is read; with no rows, imageByte is left
        ' unchanged.
        If ds.Tables(0).Rows.Count > 0 Then
            imageByte = CType(ds.Tables(0).Rows(0)(0), Byte())
        End If

    End Sub

    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        ' Both branches set the color because the same Detail section formats every row, so a gray
        ' set for one row would otherwise remain.
        If txtHasService.Value = 0 Then
            Detail.BackColor = System.Drawing.Color.LightGray
        Else
            Detail.BackColor = System.Drawing.Color.White
        End If

    End Sub

    Private Sub ProgramID_Format(sender As Object, e As EventArgs) Handles ProgramID.Format
        If imageByte IsNot Nothing Then
            ' Skips empty or single-byte values, so no image is decoded from them.
            If imageByte.Length > 1 Then
                Dim stream As IO.MemoryStream = New IO.MemoryStream(imageByte)
                Dim img As Image = Image.FromStream(stream)
                LogoImage.Image = img
            End If
        End If

    End Sub


End Class
