''' <summary>
''' Report for Group Rights.
''' </summary>
Public Class GroupRightsReport

    Private Sub GroupHeader2_Format(sender As Object, e As EventArgs) Handles GroupHeader2.Format

    End Sub

    Private Sub GroupRightsReport_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        'based on criteria user selected, show/hide columns
        If Utilities.DefaultIfEmpty(Me.Parameters("@criShowUsers").Value, True) = False Then
            ' Rights mode: the group-rights headings are shown and the six user headings hidden.
            Me.lblGroupRights.Visible = True
            Me.lblView.Visible = True
            Me.lblAdd.Visible = True
            Me.lblEdit.Visible = True
            Me.lblDelete.Visible = True
            Me.lblUserName.Visible = False
            Me.lblLogon.Visible = False
            Me.lblUserID.Visible = False
            Me.lblDivision.Visible = False
            Me.lblDivAdmin.Visible = False
            Me.lblStatus.Visible = False
        ElseIf Utilities.DefaultIfEmpty(Me.Parameters("@criShowUsers").Value, False) = True Then
            ' Any nonblank InActive value, whatever its content, switches to the user headings; a
            ' blank or empty field keeps the rights headings below.
            If Not Utilities.DefaultIfEmpty(Me.Fields("InActive").Value, "").ToString = "" Then
                Me.lblGroupRights.Visible = False
                Me.lblView.Visible = False
                Me.lblAdd.Visible = False
                Me.lblEdit.Visible = False
                Me.lblDelete.Visible = False
                Me.lblUserName.Visible = True
                Me.lblLogon.Visible = True
                Me.lblUserID.Visible = True
                Me.lblDivision.Visible = True
                Me.lblDivAdmin.Visible = True
                Me.lblStatus.Visible = True
            Else
                ' Same layout as the rights-mode branch above.
                Me.lblGroupRights.Visible = True
                Me.lblView.Visible = True
                Me.lblAdd.Visible = True
                Me.lblEdit.Visible = True
                Me.lblDelete.Visible = True
                Me.lblUserName.Visible = False
                Me.lblLogon.Visible = False
                Me.lblUserID.Visible = False
                Me.lblDivision.Visible = False
                Me.lblDivAdmin.Visible = False
                Me.lblStatus.Visible = False
            End If
        End If
    End Sub

End Class
