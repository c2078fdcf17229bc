' Builds a detail listing on an ActiveReports section report that derives a month name for each
' record and shows or hides columns according to the numeric value in txtBox. DataInitialize
' registers the calculated MonthName field, and FetchData then fills it for every record from
' MonthsOfService. The group header, detail, and footer Format handlers each read the current
' txtBox value to decide which labels and text boxes appear. As a result, headers and detail rows
' for the same code show matching columns. The page footer stamps today's date.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.Extensibility.Rendering
Imports GrapeCity.ActiveReports.Export.Pdf.Section
Imports System.Drawing.Printing


Partial Public Class CalWORKsCaseloadReport_DetailListing
    ''' <summary>
    ''' MonthName has to be registered here, before any record is read, so that FetchData can assign
    ''' it on each row.
    ''' </summary>
    Private Sub CalWORKsCaseloadReport_DetailListing_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("MonthName")
    End Sub

    Private Sub CalWORKsCaseloadReport_DetailListing_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        ' The check skips the lookup when the data source supplies no MonthsOfService field.
        If Fields("MonthsOfService") IsNot Nothing Then
            ' MonthName turns a month number into its full name, so 3 becomes "March". A DBNull
            ' month leaves the field as Nothing instead of reaching CInt.
            Fields("MonthName").Value = If(Fields("MonthsOfService").Value IsNot DBNull.Value, MonthName(CInt(Fields("MonthsOfService").Value), False), Nothing)
        End If
    End Sub

    Private Sub PageFooter_Format(sender As Object, e As System.EventArgs) Handles PageFooter.Format
        ' Only the date part is printed, using the current culture's short date pattern.
        Me.txtPrintDate.Value = Format(Date.Now.Date, "Short Date")
    End Sub

    Private Sub Detail1_Format(sender As Object, e As EventArgs) Handles Detail1.Format
        ' This runs for every detail row and uses the same codes as GroupHeader2, so each row's
        ' columns line up with the labels shown in its header.
        If txtBox.Value = 5 Or txtBox.Value = 34 Or txtBox.Value = 50 Or txtBox.Value = 53 Then
            txtMonthsOfService.Visible = True
            txtDayCount.Visible = False
        ElseIf txtBox.Value = 56 Then
            txtMonthsOfService.Visible = False
            txtDayCount.Visible = True
        Else
            txtMonthsOfService.Visible = False
            txtDayCount.Visible = False
        End If
    End Sub

    Private Sub MonthYearFooter_Format(sender As Object, e As EventArgs) Handles MonthYearFooter.Format

        ' The lower bound is exclusive and the upper bound inclusive. For example, 35 and 45 show
        ' the child count, while 34 and 46 hide it.
        If txtBox.Value > 34 And txtBox.Value <= 45 Then
            lblChildCount.Visible = True
            txtChildCount.Visible = True
        Else
            lblChildCount.Visible = False
            txtChildCount.Visible = False
        End If
    End Sub

    Private Sub MonthYearHeader_Format(sender As Object, e As EventArgs) Handles MonthYearHeader.Format
        ' A month/year group with no value gets no header band.
        If txtMonthYear.Value Is DBNull.Value Then
            MonthYearHeader.Visible = False
        Else
            MonthYearHeader.Visible = True
        End If
    End Sub

    Private Sub GroupHeader2_Format(sender As Object, e As EventArgs) Handles GroupHeader2.Format

        ' The visibility set by each Select below persists until the next header or detail Format
        ' call changes it.
        Select Case txtBox.Value
            Case 4, 33, 49, 52, 57
                lblVoucherID.Visible = True
                lblTotal.Visible = True
                lblProgramID.Visible = True
                txtProgramID.Visible = True
                txtVoucherID.Visible = True
            Case Else
                lblVoucherID.Visible = False
                lblTotal.Visible = False
                lblProgramID.Visible = False
                txtProgramID.Visible = False
                txtVoucherID.Visible = False
        End Select

        Select Case txtBox.Value
            Case 5, 34, 50, 53
                lblMonthsOfService.Visible = True
                txtMonthsOfService.Visible = True
                lblDayCount.Visible = False
                txtDayCount.Visible = False
            Case 56
                lblMonthsOfService.Visible = False
                txtMonthsOfService.Visible = False
                lblDayCount.Visible = True
                txtDayCount.Visible = True
            Case Else
                lblMonthsOfService.Visible = False
                txtMonthsOfService.Visible = False
                lblDayCount.Visible = False
                txtDayCount.Visible = False
        End Select

        ' Both ends are inclusive, so 6 and 29 show the specialist name, while 5 and 30 do not.
        If txtBox.Value >= 6 And txtBox.Value <= 29 Then
            lblSpecialistName.Visible = True
            txtSpecialistName.Visible = True

        Else
            lblSpecialistName.Visible = False
            txtSpecialistName.Visible = False
        End If
    End Sub
End Class
