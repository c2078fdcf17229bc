' This report registers extra calculated fields when data is initialized, then fills them for each
' record in FetchData from raw fields: formatted zip codes and agency phone, case number joined to
' PID, a start–stop date range and city/state text. FetchData also shows the "other" change
' description only for records flagged with ChangeOther. Detail1_Format resets six row controls to
' the heights they had on the first format, then stretches all six together when FeesString is
' long.
Partial Public Class FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST106
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' The calculated fields are added here so that FetchData can assign their values for each
    ''' record.
    ''' </summary>
    Private Sub FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST106_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("ProviderZipCode")
        Fields.Add("AgencyZipCode")
        Fields.Add("CaseNumberPID")
        Fields.Add("StartStopDates")
        Fields.Add("ProviderCityState")
        Fields.Add("AgencyCityState")
        Fields.Add("FormattedAgencyPhone")
    End Sub

    Private Sub FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST106_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData
        Fields("ProviderZipCode").Value = Utilities.FormatField(Fields("ProviderZipCode").Value, "ZipCode")
        Fields("AgencyZipCode").Value = Utilities.FormatField(Fields("AgencyZipCode").Value, "ZipCode")
        ' For example, CaseNumber "123" and PID "4" give "123-4". A null PID leaves the case
        ' number alone.
        If Fields("PID").Value IsNot DBNull.Value Then
            Fields("CaseNumberPID").Value = Fields("CaseNumber").Value + "-" + Fields("PID").Value
        Else
            Fields("CaseNumberPID").Value = Fields("CaseNumber").Value
        End If
        ' Start and stop are joined only when both are present and non-empty. A start with a null
        ' stop shows the start alone. In every other case StartStopDates is cleared here.
        If Fields("StartDate").Value IsNot DBNull.Value And Fields("StopDate").Value IsNot DBNull.Value And Not "".Equals(Fields("StartDate").Value) And Not "".Equals(Fields("StopDate").Value) Then
            Fields("StartStopDates").Value = Fields("StartDate").Value + "-" + Fields("StopDate").Value
        ElseIf Fields("StartDate").Value IsNot DBNull.Value And Fields("StopDate").Value Is DBNull.Value Then
            Fields("StartStopDates").Value = Fields("StartDate").Value
        Else
            Fields("StartStopDates").Value = ""
        End If
        ' A state is appended only when it is non-empty. For example, "Fresno" and "CA" give
        ' "Fresno, CA", and "Fresno" with a null state gives "Fresno".
        Fields("ProviderCityState").Value = Utilities.Nz(Fields("ProviderCity").Value, "") & If(Utilities.Nz(Fields("ProviderState").Value, "") = "", "", ", " & Fields("ProviderState").Value)
        Fields("AgencyCityState").Value = Utilities.Nz(Fields("AgencyCity").Value, "") & If(Utilities.Nz(Fields("AgencyState").Value, "") = "", "", ", " & Fields("AgencyState").Value)
        Fields("FormattedAgencyPhone").Value = Utilities.FormatField(Fields("AgencyPhone").Value, "PhoneNumber")
        ' The description is visible only when ChangeOther equals 1.
        If Fields("ChangeOther").Value <> 1 Then
            txtTypeOfChangeOtherDescription.Visible = False
        Else
            txtTypeOfChangeOtherDescription.Visible = True
        End If

    End Sub
    ''' <summary>
    ''' Holds the designed heights captured on the first detail format. This keeps a stretch applied
    ''' for one record from carrying over to later records.
    ''' </summary>
    Private designedRowHeights As Single()

    Private Sub Detail1_Format(sender As Object, e As EventArgs) Handles Detail1.Format

        If designedRowHeights Is Nothing Then
            designedRowHeights = New Single() {Me.txtChildName.Height, Me.txtBirthDate.Height, Me.txtStartStopDates.Height, Me.txtDayString.Height, Me.txtHoursPaymentType.Height, Me.txtApprovedPaymentRates.Height}
        End If
        Me.txtChildName.Height = designedRowHeights(0)
        Me.txtBirthDate.Height = designedRowHeights(1)
        Me.txtStartStopDates.Height = designedRowHeights(2)
        Me.txtDayString.Height = designedRowHeights(3)
        Me.txtHoursPaymentType.Height = designedRowHeights(4)
        Me.txtApprovedPaymentRates.Height = designedRowHeights(5)

        If Fields("FeesString").Value IsNot DBNull.Value Then
            ' Text of 100 characters or fewer keeps the designed heights.
            If Fields("FeesString").Value.length > 100 Then
                ' The new height scales by length over 100. For example, a height of 0.2 and 250
                ' characters give 0.2 × 2.5 = 0.5. All six columns get this value so the row stays
                ' aligned.
                txtNewHeight.Value = Math.Round(txtFeesString.Height * (Fields("FeesString").Value.length / 100), 2)
                Me.txtChildName.Height = txtNewHeight.Value
                Me.txtBirthDate.Height = txtNewHeight.Value
                Me.txtStartStopDates.Height = txtNewHeight.Value
                Me.txtDayString.Height = txtNewHeight.Value
                Me.txtHoursPaymentType.Height = txtNewHeight.Value
                Me.txtApprovedPaymentRates.Height = txtNewHeight.Value

            End If
        End If
    End Sub
End Class
