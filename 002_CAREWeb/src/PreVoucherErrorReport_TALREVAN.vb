''' <summary>
''' Draws a solid box around report fields whose value reads exactly "MISSING" or "INVALID", so
''' flagged data stands out in the detail rows and the provider-ID header. Both Format handlers run
''' each time their section is laid out. They walk that section's controls, skip any whose name
''' contains "Line", and set all four borders to either Solid or None.
''' </summary>
Public Class PreVoucherErrorReport_TALREVAN

    Public Sub New()
        ' InitializeComponent creates the Detail and ProviderIDHeader sections and their controls,
        ' which the Format handlers below loop over.
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As EventArgs) Handles Detail.Format
        ' The loop variable is untyped, so Name, Value and Border are resolved late-bound on each
        ' control at run time.
        For Each field In Detail.Controls
            ' Contains is case-sensitive, so a control named "line1" is still styled.
            If Not (field.Name.ToString.Contains("Line")) Then
                If field.Value <> Nothing Then
                    ' The match is exact and case-sensitive: "Missing" or "MISSING " gets no box.
                    If field.Value.ToString = "MISSING" Or field.Value.ToString = "INVALID" Then

                        field.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
                        field.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
                        field.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
                        field.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid

                    Else
                        ' The same control instances render every row, so borders must be cleared
                        ' explicitly or a box drawn for one flagged record would stay on later
                        ' ones.
                        field.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.None
                        field.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.None
                        field.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.None
                        field.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.None

                    End If
                Else
                    ' Empty values are reset for the same reason.
                    field.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.None
                    field.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.None
                    field.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.None
                    field.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.None
                End If

            End If

        Next
    End Sub

    Private Sub ProviderIDHeader_Format(ByVal sender As Object, ByVal e As EventArgs) Handles ProviderIDHeader.Format
        ' This mirrors Detail_Format for the header, so any change to one should be copied to the
        ' other.
        For Each field In ProviderIDHeader.Controls
            If Not (field.Name.ToString.Contains("Line")) Then
                If field.Value <> Nothing Then
                    If field.Value.ToString = "MISSING" Or field.Value.ToString = "INVALID" Then

                        field.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
                        field.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
                        field.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
                        field.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid

                    Else
                        field.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.None
                        field.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.None
                        field.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.None
                        field.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.None

                    End If
                Else
                    field.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.None
                    field.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.None
                    field.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.None
                    field.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.None
                End If

            End If

        Next
    End Sub
End Class
