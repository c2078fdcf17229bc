' Computes attendance subtotals per group and running report-wide totals for a weekly grid in an
' ActiveReports section report. When the group footer is formatted, the handler reads a grid of 42
' footer text boxes into class-level fields, counting each blank one as zero. The grid is 6
' numbered rows by 7 days. It adds those 42 values into a subtotal, which it writes back into the
' footer. It then adds each value to a matching grand-total field, and the subtotal to a grand
' total of days. The grand-total fields are only ever added to here, so at any moment they hold
' the sum over every group footer formatted so far.
Imports System
Imports System.Drawing
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class CD9400Report_Large

    Inherits SectionReport

#Region "Variables"


#End Region

    ''' <summary>
    ''' Runs each time GroupFooter1 is formatted, so once per group as the report lays out. The
    ''' order of steps matters: the fields are reloaded first, then summed, and only then added to
    ''' the grand totals. This way each group adds its own values once, and not values left over
    ''' from an earlier group.
    ''' </summary>
    Private Sub GroupFooter1_Format(sender As Object, e As EventArgs) Handles GroupFooter1.Format

        'Subtotal
        tSunday1 = Utilities.DefaultIfEmpty(txtSun1.Value, 0)
        ' DefaultIfEmpty turns an empty text box into 0. Without it, a blank day would leave no
        ' number for the sums below.
        tMonday1 = Utilities.DefaultIfEmpty(txtMon1.Value, 0)
        tTuesday1 = Utilities.DefaultIfEmpty(txtTue1.Value, 0)
        tWednesday1 = Utilities.DefaultIfEmpty(txtWed1.Value, 0)
        tThursday1 = Utilities.DefaultIfEmpty(txtThu1.Value, 0)
        tFriday1 = Utilities.DefaultIfEmpty(txtFri1.Value, 0)
        tSaturday1 = Utilities.DefaultIfEmpty(txtSat1.Value, 0)

        ' Rows 2 to 6 repeat the same reading pattern. A row whose text boxes are all empty adds
        ' nothing to the subtotal.
        tSunday2 = Utilities.DefaultIfEmpty(txtSun2.Value, 0)
        tMonday2 = Utilities.DefaultIfEmpty(txtMon2.Value, 0)
        tTuesday2 = Utilities.DefaultIfEmpty(txtTue2.Value, 0)
        tWednesday2 = Utilities.DefaultIfEmpty(txtWed2.Value, 0)
        tThursday2 = Utilities.DefaultIfEmpty(txtThu2.Value, 0)
        tFriday2 = Utilities.DefaultIfEmpty(txtFri2.Value, 0)
        tSaturday2 = Utilities.DefaultIfEmpty(txtSat2.Value, 0)


        tSunday3 = Utilities.DefaultIfEmpty(txtSun3.Value, 0)
        tMonday3 = Utilities.DefaultIfEmpty(txtMon3.Value, 0)
        tTuesday3 = Utilities.DefaultIfEmpty(txtTue3.Value, 0)
        tWednesday3 = Utilities.DefaultIfEmpty(txtWed3.Value, 0)
        tThursday3 = Utilities.DefaultIfEmpty(txtThu3.Value, 0)
        tFriday3 = Utilities.DefaultIfEmpty(txtFri3.Value, 0)
        tSaturday3 = Utilities.DefaultIfEmpty(txtSat3.Value, 0)


        tSunday4 = Utilities.DefaultIfEmpty(txtSun4.Value, 0)
        tMonday4 = Utilities.DefaultIfEmpty(txtMon4.Value, 0)
        tTuesday4 = Utilities.DefaultIfEmpty(txtTue4.Value, 0)
        tWednesday4 = Utilities.DefaultIfEmpty(txtWed4.Value, 0)
        tThursday4 = Utilities.DefaultIfEmpty(txtThu4.Value, 0)
        tFriday4 = Utilities.DefaultIfEmpty(txtFri4.Value, 0)
        tSaturday4 = Utilities.DefaultIfEmpty(txtSat4.Value, 0)

        tSunday5 = Utilities.DefaultIfEmpty(txtSun5.Value, 0)
        tMonday5 = Utilities.DefaultIfEmpty(txtMon5.Value, 0)
        tTuesday5 = Utilities.DefaultIfEmpty(txtTue5.Value, 0)
        tWednesday5 = Utilities.DefaultIfEmpty(txtWed5.Value, 0)
        tThursday5 = Utilities.DefaultIfEmpty(txtThu5.Value, 0)
        tFriday5 = Utilities.DefaultIfEmpty(txtFri5.Value, 0)
        tSaturday5 = Utilities.DefaultIfEmpty(txtSat5.Value, 0)


        tSunday6 = Utilities.DefaultIfEmpty(txtSun6.Value, 0)
        tMonday6 = Utilities.DefaultIfEmpty(txtMon6.Value, 0)
        tTuesday6 = Utilities.DefaultIfEmpty(txtTue6.Value, 0)
        tWednesday6 = Utilities.DefaultIfEmpty(txtWed6.Value, 0)
        tThursday6 = Utilities.DefaultIfEmpty(txtThu6.Value, 0)
        tFriday6 = Utilities.DefaultIfEmpty(txtFri6.Value, 0)
        tSaturday6 = Utilities.DefaultIfEmpty(txtSat6.Value, 0)


        'sub total of days of attendance per patient
        SubTotalDaysOfAtt = tSunday1 + tMonday1 + tTuesday1 + tWednesday1 + tThursday1 + tFriday1 + tSaturday1 + _
                        tSunday2 + tMonday2 + tTuesday2 + tWednesday2 + tThursday2 + tFriday2 + tSaturday2 + _
                        tSunday3 + tMonday3 + tTuesday3 + tWednesday3 + tThursday3 + tFriday3 + tSaturday3 + _
                        tSunday4 + tMonday4 + tTuesday4 + tWednesday4 + tThursday4 + tFriday4 + tSaturday4 + _
                        tSunday5 + tMonday5 + tTuesday5 + tWednesday5 + tThursday5 + tFriday5 + tSaturday5 + _
                        tSunday6 + tMonday6 + tTuesday6 + tWednesday6 + tThursday6 + tFriday6 + tSaturday6

        ' Worked example: row 1 has Monday = 1 and Wednesday = 1, row 2 has Friday = 1, and all
        ' other boxes are empty. Then SubTotalDaysOfAtt is 3, and that is the value shown in the
        ' footer.
        txtSubTotalDaysOfAtt.Value = SubTotalDaysOfAtt

        'Grand Total
        gtSunday1 += tSunday1
        ' Unlike the t fields, which are overwritten on every call, the gt fields use += and carry
        ' over between groups. If gtMonday1 was 2 after earlier groups and this group's tMonday1
        ' is 1, it becomes 3.
        gtMonday1 += tMonday1
        gtTuesday1 += tTuesday1
        gtWednesday1 += tWednesday1
        gtThursday1 += tThursday1
        gtFriday1 += tFriday1
        gtSaturday1 += tSaturday1

        gtSunday2 += tSunday2
        gtMonday2 += tMonday2
        gtTuesday2 += tTuesday2
        gtWednesday2 += tWednesday2
        gtThursday2 += tThursday2
        gtFriday2 += tFriday2
        gtSaturday2 += tSaturday2

        gtSunday3 += tSunday3
        gtMonday3 += tMonday3
        gtTuesday3 += tTuesday3
        gtWednesday3 += tWednesday3
        gtThursday3 += tThursday3
        gtFriday3 += tFriday3
        gtSaturday3 += tSaturday3

        gtSunday4 += tSunday4
        gtMonday4 += tMonday4
        gtTuesday4 += tTuesday4
        gtWednesday4 += tWednesday4
        gtThursday4 += tThursday4
        gtFriday4 += tFriday4
        gtSaturday4 += tSaturday4

        gtSunday5 += tSunday5
        gtMonday5 += tMonday5
        gtTuesday5 += tTuesday5
        gtWednesday5 += tWednesday5
        gtThursday5 += tThursday5
        gtFriday5 += tFriday5
        gtSaturday5 += tSaturday5

        gtSunday6 += tSunday6
        gtMonday6 += tMonday6
        gtTuesday6 += tTuesday6
        gtWednesday6 += tWednesday6
        gtThursday6 += tThursday6
        gtFriday6 += tFriday6
        ' Adding the subtotal, and not re-adding the 42 cells, keeps GrandTotalDaysOfAtt equal to
        ' the sum of all the gt fields. For example, a running total of 5 plus this group's 3
        ' becomes 8.
        gtSaturday6 += tSaturday6


        'Grand total of days of attendance
        GrandTotalDaysOfAtt += SubTotalDaysOfAtt

    End Sub

End Class
