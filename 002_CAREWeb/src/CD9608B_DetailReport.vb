' Sets the visibility of headers, footers and lines in an ActiveReports section report from each
' record's Section, ChildID and SectionCode fields, and counts named children per group. FetchData
' runs for each record, before that record's sections are formatted. Header3 resets a counter,
' each Detail1 format adds to it, and Footer4 copies it into txtChildCount. The counter holds a
' per-group count only because ActiveReports formats a group header before its details and the
' group footer after them.
Imports GrapeCity.ActiveReports


Partial Public Class CD9608B_DetailReport

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub CD9608B_DetailReport_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.DataInitialize

    End Sub

    Private Sub CD9608B_DetailReport_FetchData(sender As System.Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles MyBase.FetchData

        ' Empty Section becomes "NoData", which hides all three section-dependent parts. This is a
        ' substring test, so "Section III" also contains "II" and shows Footer1. "Section IV" does
        ' not.
        If Utilities.DefaultIfEmpty(Me.Fields("Section").Value, "NoData").ToString.Contains("II") = True Then
            Me.Footer1.Visible = True
        Else
            Me.Footer1.Visible = False
        End If

        ' Line1 and lineGroupFooter are set in opposite ways here, so exactly one of them is
        ' visible per record. Footer4 and lineGroupFooter may hide them again later.
        If Utilities.DefaultIfEmpty(Me.Fields("Section").Value, "NoData").ToString.Contains("III") = True Then 'Hide and show discussion 03/25/2019
            Me.Header2.Visible = True
            Me.lineGroupFooter.Visible = True
            Me.Line1.Visible = False
        Else
            Line1.Visible = True
            Me.Header2.Visible = False
            Me.lineGroupFooter.Visible = False
        End If

        If Utilities.DefaultIfEmpty(Me.Fields("Section").Value, "NoData").ToString.Contains("IV") Then
            Me.lblEstimatedSavings.Visible = True
        Else
            Me.lblEstimatedSavings.Visible = False
        End If

        ' A missing ChildID becomes -1, which hides Header4.
        If Utilities.DefaultIfEmpty(Me.Fields("ChildID").Value, -1) <> -1 Then
            Me.Header4.Visible = True
        Else
            Me.Header4.Visible = False
        End If

        ' Both conditions must hold to set the 1/0 flag. For example, a non-empty ChildID with
        ' SectionCode ending "Part" gives txtTotalPartDay = 1. An empty ChildID gives 0 whatever
        ' the code.
        If Utilities.DefaultIfEmpty(Me.Fields("ChildID").Value, "").ToString <> "" And Right(Utilities.DefaultIfEmpty(Me.Fields("SectionCode").Value, ""), 4) = "Part" Then
            Me.txtTotalPartDay.Value = 1
        Else
            Me.txtTotalPartDay.Value = 0
        End If

        If Utilities.DefaultIfEmpty(Me.Fields("ChildID").Value, "").ToString <> "" And Right(Utilities.DefaultIfEmpty(Me.Fields("SectionCode").Value, ""), 3) = "All" Then
            Me.txtTotalAllDay.Value = 1
        Else
            Me.txtTotalAllDay.Value = 0
        End If

    End Sub

    Private Sub Header3_Format(sender As Object, e As EventArgs) Handles Header3.Format

        ' Resetting here restarts the child count for each Header3 group.
        txtCounter.Value = 0
    End Sub

    Private Sub Detail1_Format(sender As Object, e As EventArgs) Handles Detail1.Format

        ' Rows with a blank or empty child name are not counted.
        If Utilities.DefaultIfEmpty(Me.txtChildName.Value, "").ToString <> "" Then
            txtCounter.Value = txtCounter.Value + 1
        End If

    End Sub

    Private Sub Footer4_Format(sender As Object, e As EventArgs) Handles Footer4.Format
        txtChildCount.Value = txtCounter.Value

        ' For Section III or IV, Line1 stays hidden in the footer, even if FetchData showed it.
        If Utilities.DefaultIfEmpty(Me.Fields("Section").Value, "NoData").ToString.Contains("III") = True Or Utilities.DefaultIfEmpty(Me.Fields("Section").Value, "NoData").ToString.Contains("IV") = True Then
            Me.Line1.Visible = False
        End If
        ' This is an exact match, while SectionLetterFooter uses Contains. A letter such as "JK"
        ' therefore keeps Footer4 shown and also shows SectionLetterFooter.
        If Utilities.DefaultIfEmpty(Me.txtSectionLetter.Value, "").ToString = "J" Then
            Footer4.Visible = False
            txtChildCount.Visible = False
        Else
            txtChildCount.Visible = True
            Footer4.Visible = True
        End If

        Dim sec As String = Utilities.DefaultIfEmpty(Me.txtSection.Value, "NoData").ToString
        ' The test is an exact match on "Section II", so "Section III" is not affected even when
        ' txtLine2 contains "D".
        If Utilities.DefaultIfEmpty(Me.txtLine2.Value, "").ToString.Contains("D") = True And sec = "Section II" Then ' Hide and show discussion Suppressed 03/26/2019

            Me.Line1.Visible = False
            Me.Line2.Visible = False

        Else
            Me.Line2.Visible = True
        End If
    End Sub

    Private Sub SectionLetterFooter_Format(sender As Object, e As EventArgs) Handles SectionLetterFooter.Format
        If Utilities.DefaultIfEmpty(Me.txtSectionLetter.Value, "").ToString.Contains("J") Then
            Me.SectionLetterFooter.Visible = True
        Else
            Me.SectionLetterFooter.Visible = False
        End If
    End Sub

    Private Sub SectionHeader_Format(sender As Object, e As EventArgs) Handles SectionHeader.Format

    End Sub

    Private Sub GroupFooter1_Format(sender As Object, e As EventArgs) Handles lineGroupFooter.Format
        Dim sec As String = Utilities.DefaultIfEmpty(Me.txtSectionCopyLIne.Value, "NoData").ToString
        ' This handler only hides the footer. It is made visible again per record in FetchData.
        If Utilities.DefaultIfEmpty(Me.txtLine2.Value, "").ToString.Contains("D") = True And sec = "Section II" Then ' Hide and show discussion Suppressed 3/25/2019

            Me.lineGroupFooter.Visible = False

        End If
    End Sub

    Private Sub CD9608B_DetailReport_ReportStart(sender As Object, e As EventArgs) Handles MyBase.ReportStart

    End Sub
End Class
