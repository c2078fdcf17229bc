Public Class CW115Report_200301_DetailListing

  Private Sub CW115Report_200301_DetailListing_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize

    Me.Fields.Add("ReportTitleAbbreviation")
    Me.Fields.Add("ReportTitle")

  End Sub

  Private Sub CW115Report_200301_DetailListing_Detail_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData

    ' A false @criTwoParent gives "CW 115" and a true one gives "CW 115A", so the title becomes
    ' "CW 115A (7/15) Detail Listing".
    Me.Fields("ReportTitleAbbreviation").Value = IIf(Not CBool(Me.Parameters("@criTwoParent").Value), "CW 115", "CW 115A")
    Me.Fields("ReportTitle").Value = Me.Fields("ReportTitleAbbreviation").Value & " (7/15) Detail Listing"

  End Sub

  Private Sub Detail_Format(sender As Object, eArgs As EventArgs) Handles Detail.Format

    ' This inclusive 46 to 59 range matches the header's range, so the columns appear together
    ' with their labels.
    If (txtBoxDetail.Value >= 46) And (txtBoxDetail.Value <= 59) Then
      txtVoucherID.Visible = True
      txtTotal.Visible = True
      txtFamilyName.Visible = True
      txtFamilyID.Visible = True
    Else
      txtVoucherID.Visible = False
      txtTotal.Visible = False
      txtFamilyName.Visible = False
      txtFamilyID.Visible = False
    End If

  End Sub

  Private Sub GroupHeader1_Format(sender As Object, eArgs As EventArgs) Handles GroupHeader1.Format

    If (txtBox.Value >= 46) And (txtBox.Value <= 59) Then
      lblTotal.Visible = True
      lblVoucherID.Visible = True
      lblChildName.Visible = True
      lblFamilyName.Visible = True
      lblFamilyID.Visible = True
      lblMemberName.Visible = False
    Else
      lblTotal.Visible = False
      lblVoucherID.Visible = False
      lblMemberName.Visible = True
      lblChildName.Visible = False
      lblFamilyID.Visible = False
      lblFamilyName.Visible = False
    End If

    ' Boxes 1 to 4 get "Family ID" and every other box gets "Child ID", including boxes 46 to 59.
    If ((txtBox.Value >= 1) And (txtBox.Value <= 4)) Then
      lblMemberID.Value = "Family ID"
    Else
      lblMemberID.Value = "Child ID"
    End If
  End Sub
End Class
