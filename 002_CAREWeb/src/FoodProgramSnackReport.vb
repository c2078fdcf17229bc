Imports GrapeCity.ActiveReports.SectionReportModel
Imports GrapeCity.ActiveReports.Document

Public Class FoodProgramSnackReport

    ''' <summary>
    ''' Runs for each row before it is laid out, so heights set here apply to that row's snack
    ''' boxes.
    ''' </summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        'Need to adjust the height of the shape boxes so they match the daat that has been added to the report controls
        If Me.txtChildName.Height <= Me.txtFamilyName.Height Then
            For i As Integer = 0 To Me.Detail.Controls.Count - 1
                Dim ctrl As ARControl = Me.Detail.Controls(i)
                ' Only Shape controls are resized; the two name text boxes keep their own height.
                If TypeOf ctrl Is GrapeCity.ActiveReports.SectionReportModel.Shape Then
                    ctrl.Height = Me.txtFamilyName.Height
                End If
            Next
        Else
            For i As Integer = 0 To Me.Detail.Controls.Count - 1
                Dim ctrl As ARControl = Me.Detail.Controls(i)
                If TypeOf ctrl Is GrapeCity.ActiveReports.SectionReportModel.Shape Then
                    ctrl.Height = Me.txtChildName.Height
                End If
            Next
        End If
    End Sub
End Class
