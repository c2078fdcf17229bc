''' <summary>
''' Builds the heading text for an ActiveReports section report from its start and stop date
''' parameters, and shows each record's provider name and ID. DataInitialize registers the two
''' calculated fields so that FetchData can set their values for every fetched row.
''' </summary>
Public Class TrustlineResultReport

    Private Sub TrustlineResultReport_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize
        'Add the fields
        Me.Fields.Add("ResultStatusHeader")
        Me.Fields.Add("ResultStatusSubtitle")
    End Sub

    Private Sub TrustlineResultReport_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData

        Dim dtStartDate As DateTime
        Dim dtStopDate As DateTime
        ' The strings start empty so that a missing date still formats as a blank, for example
        ' "Between  and " followed by the stop date.
        Dim strStartDate As String = ""
        Dim strStopDate As String = ""

        ' A date is converted only when the ReplaceValue check passes and the value is not DBNull.
        If (Utilities.ReplaceValue(Me.Parameters("@criStartDate").Value, "", Nothing) IsNot Nothing And Not IsDBNull(Me.Parameters("@criStartDate").Value)) Then
            ' Convert.ToDateTime parses the text with the current culture and throws on text that
            ' is not a date.
            dtStartDate = Convert.ToDateTime(Me.Parameters("@criStartDate").Value.ToString)
            strStartDate = dtStartDate.ToShortDateString
        End If

        If (Utilities.ReplaceValue(Me.Parameters("@criStopDate").Value, "", Nothing) IsNot Nothing And Not IsDBNull(Me.Parameters("@criStopDate").Value)) Then
            dtStopDate = Convert.ToDateTime(Me.Parameters("@criStopDate").Value.ToString)
            strStopDate = dtStopDate.ToShortDateString
        End If

        'Set the field
        Me.Fields("ResultStatusHeader").Value = String.Format("Applications Result Status Between {0} and {1}", strStartDate, strStopDate)
        Me.Fields("ResultStatusSubtitle").Value = String.Format("Between {0} and {1} the results status of the Trustline applications for the providers listed below was as follows.", strStartDate, strStopDate)
        ' ProviderName and ProviderID come from the bound data row, not from DataInitialize.
        txtPvInfo.Value = Me.Fields("ProviderName").Value + " - " + Me.Fields("ProviderID").Value.ToString
    End Sub
End Class
