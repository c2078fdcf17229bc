' Builds the CW 115 detail listing as an ActiveReports section report. Two calculated title fields
' are registered when data initializes and filled for each record from the @criTwoParent
' parameter. Group headers and detail rows switch their voucher and family columns on for box
' numbers 46 to 59. ReportStart reads the _ShowCriteria and _InitialRevised parameters to set the
' criteria header.
Imports GrapeCity.ActiveReports

Public Class CW115Report_201507_DetailListing

    ''' <summary>
    ''' The fields are added here so that FetchData can assign them for each record.
    ''' </summary>
    Private Sub CW115Report_201507_DetailListing_DataInitialize(sender As Object, e As EventArgs) Handles MyBase.DataInitialize
        Me.Fields.Add("ReportTitleAbbreviation")
        Me.Fields.Add("ReportTitle")
    End Sub

    Private Sub CW115Report_201507_DetailListing_Detail_FetchData(sender As Object, eArgs As SectionReport.FetchEventArgs) Handles MyBase.FetchData
        ' A false @criTwoParent gives "CW 115"; a true one gives "CW 115A".
        Me.Fields("ReportTitleAbbreviation").Value = IIf(Not CBool(Me.Parameters("@criTwoParent").Value), "CW 115", "CW 115A")
        ' This reads the field set on the line above, so the two lines must stay in this order;
        ' for example, "CW 115A (7/15) Detail Listing".
        Me.Fields("ReportTitle").Value = Me.Fields("ReportTitleAbbreviation").Value & " (7/15) Detail Listing"

    End Sub

    ' shows or hides the voucher detail fields based on the box number
    Private Sub Detail_Format(sender As Object, eArgs As EventArgs) Handles Detail.Format
        ' If the value of txtBoxDetail is between 46 and 59 (inclusive), then...
        If txtBoxDetail.Value >= 46 And txtBoxDetail.Value <= 59 Then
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

    ' shows or hides headers based on the value of txtBox
    Private Sub GroupHeader1_Format(sender As Object, eArgs As EventArgs) Handles GroupHeader1.Format
        ' This is the same 46 to 59 range as Detail_Format, so the column labels match the detail
        ' fields shown below them.
        If txtBox.Value >= 46 And txtBox.Value <= 59 Then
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

        ' Boxes 1 to 4 label the ID column "Family ID"; every other box, including 46 to 59, shows
        ' "Child ID".
        If txtBox.Value >= 1 And txtBox.Value <= 4 Then
            lblMemberID.Value = "Family ID"
        Else
            lblMemberID.Value = "Child ID"
        End If
    End Sub

    ' sets the visibility of CriteriaHeader and txtFilterInitialRevised
    Private Sub CW115Report_201507_DetailListing_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        CriteriaHeader.Visible = CBool(Me.Parameters("_ShowCriteria").Value)
        ' Only a value equal to 1 gives "Initial"; any other number, such as 0 or 2, gives
        ' "Revised".
        txtFilterInitialRevised.Value = If(CDbl(Me.Parameters("_InitialRevised").Value) = 1,
                                           "Initial", "Revised")
    End Sub

End Class
