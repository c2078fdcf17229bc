' Lays out a monthly voucher amount-paid report in ActiveReports. At start it loads the agency
' logo bytes from the srptAgencyLogo procedure. For each record it computes combined counts and
' amounts across the exempt, family care and center-based categories, plus formatted agency
' contact text. Grand totals for each voucher month/year group live in the gt fields: the group
' header zeroes them, each program-code footer adds its subtotals, and the month/year footer
' copies them into its labels, so this relies on that formatting order.
Imports System.IO
Imports CAREData
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Document.Section

Public Class PaymentInvoice_Voucher_MonthlyAmountPaidReport
    ''' <summary>
    ''' Logo bytes read in ReportStart; they stay Nothing when the procedure returns no rows, and
    ''' the logo is drawn only when they hold more than one byte.
    ''' </summary>
    Private imageByte As Byte()
    ''' <summary>
    ''' Running grand totals for the current voucher month/year group, typed Object so += works by
    ''' late binding on whatever the label values hold.
    ''' </summary>
    Private gtExpected As Object
    Private gtReceived As Object
    Private gtLate As Object
    Private gtProcessed As Object
    Private gtFamilyCnt As Object
    Private gtChildrenCnt As Object
    Private gtSubtotal As Object
    Private gtFees As Object
    Private gtTotal As Object

    ''' <summary>
    ''' Registers the calculated fields before data binding so FetchData can assign them and report
    ''' controls can bind to them.
    ''' </summary>
    Private Sub PaymentInvoice_Voucher_MonthlyAmountPaidReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("TotalFamilies")
        Fields.Add("TotalChildren")
        Fields.Add("CumulativeSubTotal")
        Fields.Add("CumulativeFees")
        Fields.Add("CumulativeTotal")

        Fields.Add("AgencyAddress")
        Fields.Add("AgencyPhonesFormatted")
    End Sub

    ''' <summary>
    ''' Each total adds the three category columns, with empty values taken as 0; for example,
    ''' ExemptFamilyCount 2, an empty FamilyCareFamilyCount and CenterBasedFamilyCount 3 give
    ''' TotalFamilies 5.
    ''' </summary>
    Private Sub PaymentInvoice_Voucher_MonthlyAmountPaidReport_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        Fields("TotalFamilies").Value = Utilities.DefaultIfEmpty(Fields("ExemptFamilyCount").Value, 0) + Utilities.DefaultIfEmpty(Fields("FamilyCareFamilyCount").Value, 0) + Utilities.DefaultIfEmpty(Fields("CenterBasedFamilyCount").Value, 0)
        Fields("TotalChildren").Value = Utilities.DefaultIfEmpty(Fields("ExemptChildCount").Value, 0) + Utilities.DefaultIfEmpty(Fields("FamilyCareChildCount").Value, 0) + Utilities.DefaultIfEmpty(Fields("CenterBasedChildCount").Value, 0)
        Fields("CumulativeSubTotal").Value = Utilities.DefaultIfEmpty(Fields("ExemptSubTotal").Value, 0) + Utilities.DefaultIfEmpty(Fields("FamilyCareSubTotal").Value, 0) + Utilities.DefaultIfEmpty(Fields("CenterBasedSubTotal").Value, 0)
        Fields("CumulativeFees").Value = Utilities.DefaultIfEmpty(Fields("ExemptFee").Value, 0) + Utilities.DefaultIfEmpty(Fields("FamilyCareFee").Value, 0) + Utilities.DefaultIfEmpty(Fields("CenterBasedFee").Value, 0)
        Fields("CumulativeTotal").Value = Utilities.DefaultIfEmpty(Fields("ExemptTotal").Value, 0) + Utilities.DefaultIfEmpty(Fields("FamilyCareTotal").Value, 0) + Utilities.DefaultIfEmpty(Fields("CenterBasedTotal").Value, 0)

        Fields("AgencyPhonesFormatted").Value = "Phone:" + Utilities.FixPhoneFormat(Utilities.DefaultIfEmpty(Fields("AgencyPhone").Value, "")) + " Fax:" + Utilities.FixPhoneFormat(Utilities.DefaultIfEmpty(Fields("AgencyFax").Value, "")) + " " + Utilities.DefaultIfEmpty(Fields("AgencyWebsite").Value, "")
        Fields("AgencyAddress").Value = Fields("MailAddress1").Value + " " + Fields("MailAgencyCSZ").Value

        ' The logo is decoded again from the stored bytes on every record fetched.
        If imageByte IsNot Nothing AndAlso imageByte.Length > 1 Then
            Dim img = Drawing.Image.FromStream(New MemoryStream(imageByte))
            Me.LogoImage.Image = img
        End If
    End Sub

    Private Sub PaymentInvoice_Voucher_MonthlyAmountPaidReport_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        Me.Document.Printer.PrinterName = ""

        ' Only the first column of the first row is used as the logo bytes.
        Dim ds As DataSet = New DatabaseUtilities().ExecuteProcedureReturnDataSet("srptAgencyLogo")
        If ds.Tables(0).Rows.Count > 0 Then
            imageByte = ds.Tables(0).Rows(0)(0)
        End If

    End Sub

    Private Sub PageFooter_Format(sender As Object, e As EventArgs) Handles PageFooter.Format
        If imageByte IsNot Nothing AndAlso imageByte.Length > 1 Then
            Using img = Drawing.Image.FromStream(New MemoryStream(imageByte))
            End Using
        End If
    End Sub
    ''' <summary>
    ''' Shows the totals accumulated by this group's program-code footers.
    ''' </summary>
    Private Sub VoucherMonthYearFooter_Format(sender As Object, e As EventArgs) Handles VoucherMonthYearFooter.Format
        lblGtExpected.Value = gtExpected
        lblGtRec.Value = gtReceived
        lblGtLate.Value = gtLate
        lblgtFamily.Value = gtFamilyCnt
        lblgtChildren.Value = gtChildrenCnt
        lblGtSubTotal.Value = gtSubtotal
        lblGtFees.Value = gtFees
        lblGtTotal.Value = gtTotal
    End Sub

    ''' <summary>
    ''' Zeroing here starts each month/year group's grand totals fresh; without it, totals would
    ''' carry over from the previous group.
    ''' </summary>
    Private Sub VoucherMonthYearHeader_Format(sender As Object, e As EventArgs) Handles VoucherMonthYearHeader.Format
        gtExpected = 0
        gtReceived = 0
        gtLate = 0
        gtProcessed = 0
        gtFamilyCnt = 0
        gtChildrenCnt = 0
        gtSubtotal = 0
        gtFees = 0
        gtTotal = 0
    End Sub

    ''' <summary>
    ''' Adds this program code's subtotals, read from the footer's own controls, into the month/year
    ''' grand totals.
    ''' </summary>
    Private Sub ProgramCodeFooter_Format(sender As Object, e As EventArgs) Handles ProgramCodeFooter.Format
        gtExpected += lblExpected.Value
        gtReceived += lblRec.Value
        gtLate += lblLate.Value

        gtFamilyCnt += subFamilyCnt.Value
        gtChildrenCnt += subChildrenCnt.Value
        gtSubtotal += subSubTotal.Value
        gtFees += subFees.Value
        gtTotal += SubTotal.Value
    End Sub

End Class
