' Builds the Spanish provider NOA section report and decides which parts print. At report start,
' the _ProviderNOAReportFormat parameter picks which controls to hide. The certificate's other
' rates are then fetched through srptProviderNOA_subOtherRates and bound to the
' ProviderNOAReport_OtherRates subreport, whose footer is dropped when no rows return. Detail rows
' blank weekdays that repeat the previous row, using values carried from row to row. Page headers
' show or hide the rate and fixed-fee labels from their boxes' values.
Partial Public Class ProviderNOAReport_TALREVAN_Spanish
    Inherits GrapeCity.ActiveReports.SectionReport

#Region "Private Variables"

#End Region

    Private Sub ProviderNOAReport_TALREVAN_Spanish_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        ' Change visibility of various components of the report based on the selected format
        Select Case Convert.ToByte(Me.Parameters.Item("_ProviderNOAReportFormat").Value)
            ' Regular_NonLegacy keeps the schedule but hides the full-time and part-time columns
            ' and the rate-type boxes for both regular and vacation sections.
            Case ProviderNOAReportFormat.Regular_NonLegacy
                Me.lblFT.Visible = False
                Me.lblPT.Visible = False
                Me.lblVFT.Visible = False
                Me.lblVPT.Visible = False
                Me.txtRegRateType.Visible = False
                Me.txtFTRate.Visible = False
                Me.txtPTRate.Visible = False
                Me.txtVacRateType.Visible = False
                Me.txtVacPTRate.Visible = False
                Me.txtVacRate.Visible = False

            ' RateOnly removes every schedule label, divider and rate box listed here, leaving
            ' only the content outside them.
            Case ProviderNOAReportFormat.RateOnly
                Me.lblDayOfWeek.Visible = False
                Me.lblFT.Visible = False
                Me.lblPT.Visible = False
                Me.lblRegularSchedule.Visible = False
                Me.lblStartTime.Visible = False
                Me.lblStopTime.Visible = False

                Me.lblVacationSchedule.Visible = False
                Me.lblVDayOfWeek.Visible = False
                Me.lblVFT.Visible = False
                Me.lblVPT.Visible = False
                Me.lblVStartTime.Visible = False
                Me.lblVStopTime.Visible = False
                Me.lnDayTime.Visible = False
                Me.lnRates.Visible = False
                Me.lnVDayTime.Visible = False
                Me.lnVRates.Visible = False
                Me.txtRegRateType.Visible = False
                Me.txtFTRate.Visible = False
                Me.txtPTRate.Visible = False
                Me.txtVacRateType.Visible = False
                Me.txtVacRate.Visible = False
                Me.txtVacPTRate.Visible = False
                ' Hiding Detail and both footers drops the schedule rows and totals; nothing later
                ' in ReportStart turns them back on.
                Me.Detail.Visible = False
                Me.OtherRateFooter.Visible = False
                Me.TotalHoursFooter.Visible = False

        End Select

        Dim sqlParameters As List(Of SqlClient.SqlParameter) = New List(Of SqlClient.SqlParameter)
        ' The certificate ID report parameter is passed unchanged as the procedure's
        ' @criCertificateID argument.
        sqlParameters.Add(New SqlClient.SqlParameter("@criCertificateID", Me.Parameters.Item("@criCertificateID").Value))
        Dim ds As DataSet = New CAREData.DatabaseUtilities().ExecuteProcedureReturnDataSet("srptProviderNOA_subOtherRates", sqlParameters.ToArray())

        ' Assign the datasource to the subreport
        Me.ProviderNOAReport_OtherRates.Report = New ProviderNOAReport_OtherRates With {
            .DataSource = ds,
            .DataMember = "TableName"
          }

        ' If there aren't any other rates, don't show the footer.
        If ds.Tables(0).Rows.Count <= 0 Then
            ' This only ever hides the footer, so a footer already hidden by RateOnly stays hidden
            ' even when rates exist.
            Me.OtherRateFooter.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Blanks a weekday box when it matches the previous detail row's value, so Monday, Monday,
    ''' Tuesday prints as Monday, blank, Tuesday.
    ''' </summary>
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        'Logic for conditionally suppressing Regular Week Day
        '****************************************************
        If Utilities.DefaultIfEmpty(Me.Fields("RegularWeekDay").Value, "") = regularWeekdayValue Then
            Me.txtRegularWeekDay.Visible = False
        Else
            Me.txtRegularWeekDay.Visible = True
        End If
        ' Saved after the comparison so the next row is tested against this one; saving first
        ' would make every row match itself.
        regularWeekdayValue = Utilities.DefaultIfEmpty(Me.Fields("RegularWeekDay").Value, "")

        'Logic for conditionally suppressing Vacation Week Day
        '*****************************************************
        If Utilities.DefaultIfEmpty(Me.Fields("VacationWeekDay").Value, "") = vacationWeekdayValue Then
            Me.txtVacationWeekDay.Visible = False
        Else
            Me.txtVacationWeekDay.Visible = True
        End If
        ' The vacation weekday is tracked separately, so a repeat in one column never hides the
        ' other.
        vacationWeekdayValue = Utilities.DefaultIfEmpty(Me.Fields("VacationWeekDay").Value, "")

    End Sub

    ''' <summary>
    ''' Runs for each page header. The rate labels are switched off when there is no rate type and
    ''' on again when there is one.
    ''' </summary>
    Private Sub NOAPageHeader_Format(sender As Object, e As EventArgs) Handles NOAPageHeader.Format
        'Turn OFF the labels if there is no rate information
        '***************************************************
        'Assign the Regular rate labels
        If Utilities.DefaultIfEmpty(Me.txtRegRateType.Value, "") = "" Then
            ' An empty regular rate type hides the Regular rates heading; any other value shows
            ' it.
            Me.lblRegularRates.Visible = False
        Else
            Me.lblRegularRates.Visible = True
        End If

        'Assign the vacation rate labels
        If Utilities.DefaultIfEmpty(Me.txtVacRateType.Value, "") = "" Then
            Me.lblVacationRates.Visible = False
        Else
            Me.lblVacationRates.Visible = True
        End If

        'Fixed Fees
        Dim fixedFeesExist As Boolean
        ' One flag drives every fixed-fee label and line below, and it is True only when
        ' txtNoFixedFees_Header holds 0.
        fixedFeesExist = (Me.txtNoFixedFees_Header.Value = 0)

        Me.lblFixedFees.Visible = fixedFeesExist
        Me.lblFixedFeeType.Visible = fixedFeesExist
        Me.lblFixedFeeDescription.Visible = fixedFeesExist
        Me.lblFixedFeeDate.Visible = fixedFeesExist
        Me.lblFixedFeeAmount.Visible = fixedFeesExist


        Me.lblFeeTotal.Visible = fixedFeesExist
        Me.lnFeeTotal.Visible = fixedFeesExist
        Me.lnFixedFeeLabels.Visible = fixedFeesExist
        Me.lnFixedFee_2.Visible = fixedFeesExist
        Me.lnFixedFees.Visible = fixedFeesExist
    End Sub
End Class
