Partial Public Class HourlyChildCountReport_SelvaVex
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.txtMaximumEnrollment5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" & _
            "t-align: center"
        Me.txtMaximumEnrollment5.Tag = ""
        Me.txtMaximumEnrollment5.Text = "MaximumEnrollment"
        Me.txtMaximumEnrollment5.Top = 0!
        Me.txtMaximumEnrollment5.Width = 0.375!
        Me.txtMaximumEnrollment4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment4.DataField = "MaximumEnrollment"
        Me.txtMaximumEnrollment4.Height = 0.1666667!
        Me.txtMaximumEnrollment4.Left = 3.511!
        Me.txtMaximumEnrollment4.Name = "txtMaximumEnrollment4"
        Me.txtMaximumEnrollment4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" & _
            "t-align: center"
        Me.txtMaximumEnrollment4.Tag = ""
        Me.txtMaximumEnrollment4.Text = "MaximumEnrollment"
        Me.txtMaximumEnrollment4.Top = 0!
        Me.txtMaximumEnrollment4.Width = 0.375!
        Me.txtMaximumEnrollment3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment3.DataField = "MaximumEnrollment"
        Me.txtMaximumEnrollment3.Height = 0.1666667!
        Me.txtMaximumEnrollment3.Left = 3.136!
        Me.txtMaximumEnrollment3.Name = "txtMaximumEnrollment3"
        Me.txtMaximumEnrollment3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" & _
            "t-align: center"
        Me.txtMaximumEnrollment3.Tag = ""
        Me.txtMaximumEnrollment3.Text = "MaximumEnrollment"
        Me.txtMaximumEnrollment3.Top = 0!
        Me.txtMaximumEnrollment3.Width = 0.375!
        Me.txtMaximumEnrollment2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment2.DataField = "MaximumEnrollment"
        Me.txtMaximumEnrollment2.Height = 0.1666667!
        Me.txtMaximumEnrollment2.Left = 2.761!
        Me.txtMaximumEnrollment2.Name = "txtMaximumEnrollment2"
        Me.txtMaximumEnrollment2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" & _
            "t-align: center"
        Me.txtMaximumEnrollment2.Tag = ""
        Me.txtMaximumEnrollment2.Text = "MaximumEnrollment"
        Me.txtMaximumEnrollment2.Top = 0!
        Me.txtMaximumEnrollment2.Width = 0.375!
        Me.txtMaximumEnrollment1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment1.DataField = "MaximumEnrollment"
        Me.txtMaximumEnrollment1.Height = 0.1666667!
        Me.txtMaximumEnrollment1.Left = 2.374!
        Me.txtMaximumEnrollment1.Name = "txtMaximumEnrollment1"
        Me.txtMaximumEnrollment1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" & _
            "t-align: center"
        Me.txtMaximumEnrollment1.Tag = ""
        Me.txtMaximumEnrollment1.Text = "MaximumEnrollment"
        Me.txtMaximumEnrollment1.Top = 0!
        Me.txtMaximumEnrollment1.Width = 0.3870003!
        Me.txtMaximumEnrollment0.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment0.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment0.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment0.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMaximumEnrollment0.DataField = "MaximumEnrollment"
        Me.txtMaximumEnrollment0.Height = 0.1666667!
        Me.txtMaximumEnrollment0.Left = 2.001!
        Me.txtMaximumEnrollment0.Name = "txtMaximumEnrollment0"
        Me.txtMaximumEnrollment0.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" & _
            "t-align: center"
        Me.txtMaximumEnrollment0.Tag = ""
        Me.txtMaximumEnrollment0.Text = "MaximumEnrollment"
        Me.txtMaximumEnrollment0.Top = 0!
        Me.txtMaximumEnrollment0.Width = 0.3729999!
        Me.txtDifference0.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference0.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference0.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference0.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference0.Height = 0.1666667!
        Me.txtDifference0.Left = 2.0!
        Me.txtDifference0.Name = "txtDifference0"
        Me.txtDifference0.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" & _
            "t-align: center"
        Me.txtDifference0.Tag = ""
        Me.txtDifference0.Text = "=Abs([tot0]-[MaximumEnrollment])"
        Me.txtDifference0.Top = 0.167!
        Me.txtDifference0.Width = 0.3729999!
        Me.txtDifference1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference1.Height = 0.1666667!
        Me.txtDifference1.Left = 2.374!
        Me.txtDifference1.Name = "txtDifference1"
        Me.txtDifference1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" & _
            "t-align: center"
        Me.txtDifference1.Tag = ""
        Me.txtDifference1.Text = "=Abs([tot1]-[MaximumEnrollment])"
        Me.txtDifference1.Top = 0.1666666!
        Me.txtDifference1.Width = 0.3870003!
        Me.txtDifference2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference2.Height = 0.1666667!
        Me.txtDifference2.Left = 2.761!
        Me.txtDifference2.Name = "txtDifference2"
        Me.txtDifference2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" & _
            "t-align: center"
        Me.txtDifference2.Tag = ""
        Me.txtDifference2.Text = "=Abs([tot2]-[MaximumEnrollment])"
        Me.txtDifference2.Top = 0.1666666!
        Me.txtDifference2.Width = 0.375!
        Me.txtDifference3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference3.Height = 0.1666667!
        Me.txtDifference3.Left = 3.136!
        Me.txtDifference3.Name = "txtDifference3"
        Me.txtDifference3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" & _
            "t-align: center"
        Me.txtDifference3.Tag = ""
        Me.txtDifference3.Text = "=Abs([tot3]-[MaximumEnrollment])"
        Me.txtDifference3.Top = 0.1666666!
        Me.txtDifference3.Width = 0.375!
        Me.txtDifference4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference4.Height = 0.1666667!
        Me.txtDifference4.Left = 3.511!
        Me.txtDifference4.Name = "txtDifference4"
        Me.txtDifference4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" & _
            "t-align: center"
        Me.txtDifference4.Tag = ""
        Me.txtDifference4.Text = "=Abs([tot4]-[MaximumEnrollment])"
        Me.txtDifference4.Top = 0.1666666!
        Me.txtDifference4.Width = 0.375!
        Me.txtDifference5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference5.Height = 0.1666667!
        Me.txtDifference5.Left = 3.886!
        Me.txtDifference5.Name = "txtDifference5"
        Me.txtDifference5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" & _
            "t-align: center"
        Me.txtDifference5.Tag = ""
        Me.txtDifference5.Text = "=Abs([tot5]-[MaximumEnrollment])"
        Me.txtDifference5.Top = 0.1666666!
        Me.txtDifference5.Width = 0.375!
        Me.txtDifference6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference6.Height = 0.1666667!
        Me.txtDifference6.Left = 4.261001!
        Me.txtDifference6.Name = "txtDifference6"
        Me.txtDifference6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" & _
            "t-align: center"
        Me.txtDifference6.Tag = ""
        Me.txtDifference6.Text = "=Abs([tot6]-[MaximumEnrollment])"
        Me.txtDifference6.Top = 0.1666666!
        Me.txtDifference6.Width = 0.375!
        Me.txtDifference7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference7.Height = 0.1666667!
        Me.txtDifference7.Left = 4.636001!
        Me.txtDifference7.Name = "txtDifference7"
        Me.txtDifference7.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" & _
            "t-align: center"
        Me.txtDifference7.Tag = ""
        Me.txtDifference7.Text = "=Abs([tot7]-[MaximumEnrollment])"
        Me.txtDifference7.Top = 0.1666666!
        Me.txtDifference7.Width = 0.375!
        Me.txtDifference8.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference8.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference8.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference8.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference8.Height = 0.1666667!
        Me.txtDifference8.Left = 5.011001!
        Me.txtDifference8.Name = "txtDifference8"
        Me.txtDifference8.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" & _
            "t-align: center"
        Me.txtDifference8.Tag = ""
        Me.txtDifference8.Text = "=Abs([tot8]-[MaximumEnrollment])"
        Me.txtDifference8.Top = 0.1666666!
        Me.txtDifference8.Width = 0.375!
        Me.txtDifference9.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference9.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference9.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference9.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference9.Height = 0.1666667!
        Me.txtDifference9.Left = 5.386001!
        Me.txtDifference9.Name = "txtDifference9"
        Me.txtDifference9.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" & _
            "t-align: center"
        Me.txtDifference9.Tag = ""
        Me.txtDifference9.Text = "=Abs([tot9]-[MaximumEnrollment])"
        Me.txtDifference9.Top = 0.1666666!
        Me.txtDifference9.Width = 0.375!
        Me.txtDifference10.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference10.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference10.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference10.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference10.Height = 0.1666667!
        Me.txtDifference10.Left = 5.761001!
        Me.txtDifference10.Name = "txtDifference10"
        Me.txtDifference10.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" & _
            "t-align: center"
        Me.txtDifference10.Tag = ""
        Me.txtDifference10.Text = "=Abs([tot10]-[MaximumEnrollment])"
        Me.txtDifference10.Top = 0.1666666!
        Me.txtDifference10.Width = 0.375!
        Me.txtDifference11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference11.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference11.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference11.Height = 0.1666667!
        Me.txtDifference11.Left = 6.135306!
        Me.txtDifference11.Name = "txtDifference11"
        Me.txtDifference11.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" & _
            "t-align: center"
        Me.txtDifference11.Tag = ""
        Me.txtDifference11.Text = "=Abs([tot11]-[MaximumEnrollment])"
        Me.txtDifference11.Top = 0.1666666!
        Me.txtDifference11.Width = 0.375!
        Me.txtDifference12.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference12.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference12.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference12.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference12.Height = 0.1666667!
        Me.txtDifference12.Left = 6.511001!
        Me.txtDifference12.Name = "txtDifference12"
        Me.txtDifference12.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" & _
            "t-align: center"
        Me.txtDifference12.Tag = ""
        Me.txtDifference12.Text = "=Abs([tot12]-[MaximumEnrollment])"
        Me.txtDifference12.Top = 0.1666666!
        Me.txtDifference12.Width = 0.375!
        Me.txtDifference13.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference13.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference13.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference13.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference13.Height = 0.1666667!
        Me.txtDifference13.Left = 6.886001!
        Me.txtDifference13.Name = "txtDifference13"
        Me.txtDifference13.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" & _
            "t-align: center"
        Me.txtDifference13.Tag = ""
        Me.txtDifference13.Text = "=Abs([tot13]-[MaximumEnrollment])"
        Me.txtDifference13.Top = 0.1666666!
        Me.txtDifference13.Width = 0.375!
        Me.txtDifference14.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference14.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference14.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference14.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference14.Height = 0.1666667!
        Me.txtDifference14.Left = 7.261001!
        Me.txtDifference14.Name = "txtDifference14"
        Me.txtDifference14.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" & _
            "t-align: center"
        Me.txtDifference14.Tag = ""
        Me.txtDifference14.Text = "=Abs([tot14]-[MaximumEnrollment])"
        Me.txtDifference14.Top = 0.1666666!
        Me.txtDifference14.Width = 0.375!
        Me.txtDifference15.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference15.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference15.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference15.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference15.Height = 0.1666667!
        Me.txtDifference15.Left = 7.636001!
        Me.txtDifference15.Name = "txtDifference15"
        Me.txtDifference15.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" & _
            "t-align: center"
        Me.txtDifference15.Tag = ""
        Me.txtDifference15.Text = "=Abs([tot15]-[MaximumEnrollment])"
        Me.txtDifference15.Top = 0.1666666!
        Me.txtDifference15.Width = 0.375!
        Me.txtDifference16.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference16.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference16.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference16.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference16.Height = 0.1666667!
        Me.txtDifference16.Left = 8.011001!
        Me.txtDifference16.Name = "txtDifference16"
        Me.txtDifference16.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" & _
            "t-align: center"
        Me.txtDifference16.Tag = ""
        Me.txtDifference16.Text = "=Abs([tot16]-[MaximumEnrollment])"
        Me.txtDifference16.Top = 0.1666666!
        Me.txtDifference16.Width = 0.375!
        Me.txtDifference17.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference17.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference17.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference17.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference17.Height = 0.1666667!
        Me.txtDifference17.Left = 8.386001!
        Me.txtDifference17.Name = "txtDifference17"
        Me.txtDifference17.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" & _
            "t-align: center"
        Me.txtDifference17.Tag = ""
        Me.txtDifference17.Text = "=Abs([tot17]-[MaximumEnrollment])"
        Me.txtDifference17.Top = 0.1666666!
        Me.txtDifference17.Width = 0.375!
        Me.txtDifference18.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference18.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference18.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference18.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference18.Height = 0.1666667!
        Me.txtDifference18.Left = 8.761001!
        Me.txtDifference18.Name = "txtDifference18"
        Me.txtDifference18.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" & _
            "t-align: center"
        Me.txtDifference18.Tag = ""
        Me.txtDifference18.Text = "=Abs([tot18]-[MaximumEnrollment])"
        Me.txtDifference18.Top = 0.1666666!
        Me.txtDifference18.Width = 0.375!
        Me.txtDifference19.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference19.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference19.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference19.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference19.Height = 0.1666667!
        Me.txtDifference19.Left = 9.136001!
        Me.txtDifference19.Name = "txtDifference19"
        Me.txtDifference19.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" & _
            "t-align: center"
        Me.txtDifference19.Tag = ""
        Me.txtDifference19.Text = "=Abs([tot19]-[MaximumEnrollment])"
        Me.txtDifference19.Top = 0.1666666!
        Me.txtDifference19.Width = 0.375!
        Me.txtDifference20.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference20.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference20.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference20.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference20.Height = 0.1666667!
        Me.txtDifference20.Left = 9.511001!
        Me.txtDifference20.Name = "txtDifference20"
        Me.txtDifference20.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" & _
            "t-align: center"
        Me.txtDifference20.Tag = ""
        Me.txtDifference20.Text = "=Abs([tot20]-[MaximumEnrollment])"
        Me.txtDifference20.Top = 0.1666666!
        Me.txtDifference20.Width = 0.375!
        Me.txtDifference21.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference21.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference21.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference21.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDifference21.Height = 0.1666667!
        Me.txtDifference21.Left = 9.886001!
        Me.txtDifference21.Name = "txtDifference21"
        Me.txtDifference21.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" & _
            "t-align: center"
        Me.txtDifference21.Tag = ""
        Me.txtDifference21.Text = "=Abs([tot21]-[MaximumEnrollment])"
        Me.txtDifference21.Top = 0.1666666!
        Me.txtDifference21.Width = 0.375!
        Me.Label426.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label426.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label426.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label426.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label426.Height = 0.1665833!
        Me.Label426.HyperLink = Nothing
        Me.Label426.Left = 0.042!
        Me.Label426.Name = "Label426"
        Me.Label426.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label426.Tag = ""
        Me.Label426.Text = " Classroom Capacity"
        Me.Label426.Top = -1.862645E-09!
        Me.Label426.Width = 1.958333!
        Me.Label433.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label433.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label433.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label433.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label433.Height = 0.16675!
        Me.Label433.HyperLink = Nothing
        Me.Label433.Left = 0.042!
        Me.Label433.Name = "Label433"
        Me.Label433.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label433.Tag = ""
        Me.Label433.Text = " Slots Available"
        Me.Label433.Top = 0.167!
        Me.Label433.Width = 1.958333!
        Me.TypeIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label1134, Me.Label312, Me.Label313, Me.Label314, Me.Label353, Me.Label354, Me.Label355, Me.Label356, Me.Label357, Me.Label358, Me.Label359, Me.Label360, Me.Label361, Me.Label362, Me.Label363, Me.Label364, Me.Label365, Me.Label366, Me.Label367, Me.Label368, Me.Label369, Me.Label370, Me.lblChildName, Me.lblTeacherName, Me.lblChildren, Me.lblTeacher, Me.txtTypeID})
        Me.TypeIDHeader.DataField = "TypeID"
        Me.TypeIDHeader.Height = 0.4618056!
        Me.TypeIDHeader.Name = "TypeIDHeader"
        Me.Label1134.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1134.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1134.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1134.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label1134.Height = 0.1666667!
        Me.Label1134.HyperLink = Nothing
        Me.Label1134.Left = 2.0!
        Me.Label1134.Name = "Label1134"
        Me.Label1134.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label1134.Tag = ""
        Me.Label1134.Text = "7:00"
        Me.Label1134.Top = 0.292!
        Me.Label1134.Width = 0.375!
        Me.Label312.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label312.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label312.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label312.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label312.Height = 0.1666667!
        Me.Label312.HyperLink = Nothing
        Me.Label312.Left = 2.375!
        Me.Label312.Name = "Label312"
        Me.Label312.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label312.Tag = ""
        Me.Label312.Text = "7:30"
        Me.Label312.Top = 0.2916667!
        Me.Label312.Width = 0.385417!
        Me.Label313.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label313.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label313.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label313.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label313.Height = 0.1666667!
        Me.Label313.HyperLink = Nothing
        Me.Label313.Left = 2.760417!
        Me.Label313.Name = "Label313"
        Me.Label313.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label313.Tag = ""
        Me.Label313.Text = "8:00"
        Me.Label313.Top = 0.2916667!
        Me.Label313.Width = 0.375!
        Me.Label314.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label314.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label314.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label314.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label314.Height = 0.1666667!
        Me.Label314.HyperLink = Nothing
        Me.Label314.Left = 3.135417!
        Me.Label314.Name = "Label314"
        Me.Label314.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label314.Tag = ""
        Me.Label314.Text = "8:30"
        Me.Label314.Top = 0.2916667!
        Me.Label314.Width = 0.375!
        Me.Label353.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label353.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label353.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label353.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label353.Height = 0.1666667!
        Me.Label353.HyperLink = Nothing
        Me.Label353.Left = 3.510417!
        Me.Label353.Name = "Label353"
        Me.Label353.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label353.Tag = ""
        Me.Label353.Text = "9:00"
        Me.Label353.Top = 0.2916667!
        Me.Label353.Width = 0.375!
        Me.Label354.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label354.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label354.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label354.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label354.Height = 0.1666667!
        Me.Label354.HyperLink = Nothing
        Me.Label354.Left = 3.885417!
        Me.Label354.Name = "Label354"
        Me.Label354.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label354.Tag = ""
        Me.Label354.Text = "9:30"
        Me.Label354.Top = 0.2916667!
        Me.Label354.Width = 0.375!
        Me.Label355.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label355.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label355.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label355.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label355.Height = 0.1666667!
        Me.Label355.HyperLink = Nothing
        Me.Label355.Left = 4.260417!
        Me.Label355.Name = "Label355"
        Me.Label355.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label355.Tag = ""
        Me.Label355.Text = "10:00"
        Me.Label355.Top = 0.2916667!
        Me.Label355.Width = 0.375!
        Me.Label356.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label356.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label356.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label356.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label356.Height = 0.1666667!
        Me.Label356.HyperLink = Nothing
        Me.Label356.Left = 4.635417!
        Me.Label356.Name = "Label356"
        Me.Label356.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label356.Tag = ""
        Me.Label356.Text = "10:30"
        Me.Label356.Top = 0.2916667!
        Me.Label356.Width = 0.375!
        Me.Label357.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label357.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label357.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label357.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label357.Height = 0.1666667!
        Me.Label357.HyperLink = Nothing
        Me.Label357.Left = 5.010417!
        Me.Label357.Name = "Label357"
        Me.Label357.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label357.Tag = ""
        Me.Label357.Text = "11:00"
        Me.Label357.Top = 0.2916667!
        Me.Label357.Width = 0.375!
        Me.Label358.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label358.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label358.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label358.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label358.Height = 0.1666667!
        Me.Label358.HyperLink = Nothing
        Me.Label358.Left = 5.385417!
        Me.Label358.Name = "Label358"
        Me.Label358.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label358.Tag = ""
        Me.Label358.Text = "11:30"
        Me.Label358.Top = 0.2916667!
        Me.Label358.Width = 0.375!
        Me.Label359.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label359.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label359.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label359.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label359.Height = 0.1666667!
        Me.Label359.HyperLink = Nothing
        Me.Label359.Left = 5.760417!
        Me.Label359.Name = "Label359"
        Me.Label359.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label359.Tag = ""
        Me.Label359.Text = "12:00"
        Me.Label359.Top = 0.2916667!
        Me.Label359.Width = 0.375!
        Me.Label360.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label360.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label360.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label360.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label360.Height = 0.1666667!
        Me.Label360.HyperLink = Nothing
        Me.Label360.Left = 6.135417!
        Me.Label360.Name = "Label360"
        Me.Label360.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label360.Tag = ""
        Me.Label360.Text = "12:30"
        Me.Label360.Top = 0.2916667!
        Me.Label360.Width = 0.375!
        Me.Label361.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label361.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label361.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label361.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label361.Height = 0.1666667!
        Me.Label361.HyperLink = Nothing
        Me.Label361.Left = 6.510417!
        Me.Label361.Name = "Label361"
        Me.Label361.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label361.Tag = ""
        Me.Label361.Text = "1:00"
        Me.Label361.Top = 0.2916667!
    End Sub

End Class
