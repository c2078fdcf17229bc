Partial Public Class AttendanceSheetReport_ZENLELIX
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Me.lblFriday.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblFriday.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblFriday.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblFriday.Height = 0.375!
        Me.lblFriday.HyperLink = Nothing
        Me.lblFriday.Left = 5.791667!
        Me.lblFriday.Name = "lblFriday"
        Me.lblFriday.Style = "color: Black; font-weight: bold; text-align: center"
        Me.lblFriday.Tag = ""
        Me.lblFriday.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FRIDAY"
        Me.lblFriday.Top = 0.802!
        Me.lblFriday.Width = 0.9583333!
        '
        'lblSaturday
        '
        Me.lblSaturday.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblSaturday.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblSaturday.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblSaturday.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblSaturday.Height = 0.375!
        Me.lblSaturday.HyperLink = Nothing
        Me.lblSaturday.Left = 6.75!
        Me.lblSaturday.Name = "lblSaturday"
        Me.lblSaturday.Style = "color: Black; font-weight: bold; text-align: center"
        Me.lblSaturday.Tag = ""
        Me.lblSaturday.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SATURDAY"
        Me.lblSaturday.Top = 0.802!
        Me.lblSaturday.Width = 0.9583333!
        '
        'Label119
        '
        Me.Label119.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label119.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label119.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label119.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label119.Height = 0.25!
        Me.Label119.HyperLink = Nothing
        Me.Label119.Left = 7.791667!
        Me.Label119.Name = "Label119"
        Me.Label119.Style = "color: Black; font-weight: bold; text-align: right"
        Me.Label119.Tag = ""
        Me.Label119.Text = "Parent's Name:"
        Me.Label119.Top = 0.8228334!
        Me.Label119.Width = 1.208333!
        '
        'Label120
        '
        Me.Label120.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label120.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label120.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label120.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label120.Height = 0.25!
        Me.Label120.HyperLink = Nothing
        Me.Label120.Left = 7.791667!
        Me.Label120.Name = "Label120"
        Me.Label120.Style = "color: Black; font-weight: bold; text-align: right"
        Me.Label120.Tag = ""
        Me.Label120.Text = "Child's Name:"
        Me.Label120.Top = 1.072833!
        Me.Label120.Width = 1.208333!
        '
        'Label121
        '
        Me.Label121.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label121.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label121.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label121.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label121.Height = 0.25!
        Me.Label121.HyperLink = Nothing
        Me.Label121.Left = 7.791667!
        Me.Label121.Name = "Label121"
        Me.Label121.Style = "color: Black; font-weight: bold; text-align: right"
        Me.Label121.Tag = ""
        Me.Label121.Text = "Program:"
        Me.Label121.Top = 1.572833!
        Me.Label121.Width = 1.208333!
        '
        'Label122
        '
        Me.Label122.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label122.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label122.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label122.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label122.Height = 0.25!
        Me.Label122.HyperLink = Nothing
        Me.Label122.Left = 7.791667!
        Me.Label122.Name = "Label122"
        Me.Label122.Style = "color: Black; font-weight: bold; text-align: right"
        Me.Label122.Tag = ""
        Me.Label122.Text = "Child Age:"
        Me.Label122.Top = 1.822833!
        Me.Label122.Width = 1.208333!
        '
        'Label131
        '
        Me.Label131.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label131.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label131.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label131.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label131.Height = 0.2083333!
        Me.Label131.HyperLink = Nothing
        Me.Label131.Left = 0!
        Me.Label131.Name = "Label131"
        Me.Label131.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label131.Tag = ""
        Me.Label131.Text = "CERTIFICATION"
        Me.Label131.Top = 6.218667!
        Me.Label131.Width = 7.708333!
        '
        'Box130
        '
        Me.Box130.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box130.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box130.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box130.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box130.Height = 1.34375!
        Me.Box130.Left = 0!
        Me.Box130.Name = "Box130"
        Me.Box130.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!)
        Me.Box130.Tag = ""
        Me.Box130.Top = 6.427!
        Me.Box130.Width = 7.708333!
        '
        'txtDayA1
        '
        Me.txtDayA1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayA1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayA1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayA1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayA1.Height = 0.1666667!
        Me.txtDayA1.Left = 1.708333!
        Me.txtDayA1.Name = "txtDayA1"
        Me.txtDayA1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-ali" & _
    "gn: center"
        Me.txtDayA1.Tag = ""
        Me.txtDayA1.Text = "DA1"
        Me.txtDayA1.Top = 1.177!
        Me.txtDayA1.Width = 0.25!
        '
        'txtDayA2
        '
        Me.txtDayA2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayA2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayA2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayA2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayA2.Height = 0.1666667!
        Me.txtDayA2.Left = 2.666667!
        Me.txtDayA2.Name = "txtDayA2"
        Me.txtDayA2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-ali" & _
    "gn: center"
        Me.txtDayA2.Tag = ""
        Me.txtDayA2.Text = "DA2"
        Me.txtDayA2.Top = 1.177!
        Me.txtDayA2.Width = 0.25!
        '
        'txtDayA3
        '
        Me.txtDayA3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayA3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayA3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayA3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayA3.Height = 0.1666667!
        Me.txtDayA3.Left = 3.625!
        Me.txtDayA3.Name = "txtDayA3"
        Me.txtDayA3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-ali" & _
    "gn: center"
        Me.txtDayA3.Tag = ""
        Me.txtDayA3.Text = "DA3"
        Me.txtDayA3.Top = 1.177!
        Me.txtDayA3.Width = 0.25!
        '
        'txtDayA4
        '
        Me.txtDayA4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayA4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayA4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayA4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayA4.Height = 0.1666667!
        Me.txtDayA4.Left = 4.583333!
        Me.txtDayA4.Name = "txtDayA4"
        Me.txtDayA4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-ali" & _
    "gn: center"
        Me.txtDayA4.Tag = ""
        Me.txtDayA4.Text = "DA4"
        Me.txtDayA4.Top = 1.177!
        Me.txtDayA4.Width = 0.25!
        '
        'txtDayA5
        '
        Me.txtDayA5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayA5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayA5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayA5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayA5.Height = 0.1666667!
        Me.txtDayA5.Left = 5.541667!
        Me.txtDayA5.Name = "txtDayA5"
        Me.txtDayA5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-ali" & _
    "gn: center"
        Me.txtDayA5.Tag = ""
        Me.txtDayA5.Text = "DA5"
        Me.txtDayA5.Top = 1.177!
        Me.txtDayA5.Width = 0.25!
        '
        'txtDayA6
        '
        Me.txtDayA6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayA6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayA6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayA6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayA6.Height = 0.1666667!
        Me.txtDayA6.Left = 6.5!
        Me.txtDayA6.Name = "txtDayA6"
        Me.txtDayA6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-ali" & _
    "gn: center"
        Me.txtDayA6.Tag = ""
        Me.txtDayA6.Text = "DA6"
        Me.txtDayA6.Top = 1.177!
        Me.txtDayA6.Width = 0.25!
        '
        'txtDayA7
        '
        Me.txtDayA7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayA7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayA7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayA7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayA7.Height = 0.1666667!
        Me.txtDayA7.Left = 7.458333!
        Me.txtDayA7.Name = "txtDayA7"
        Me.txtDayA7.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-ali" & _
    "gn: center"
        Me.txtDayA7.Tag = ""
        Me.txtDayA7.Text = "DA7"
        Me.txtDayA7.Top = 1.177!
        Me.txtDayA7.Width = 0.25!
        '
        'txtDayB1
        '
        Me.txtDayB1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayB1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayB1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayB1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayB1.Height = 0.1666667!
        Me.txtDayB1.Left = 1.708333!
        Me.txtDayB1.Name = "txtDayB1"
        Me.txtDayB1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-ali" & _
    "gn: center"
        Me.txtDayB1.Tag = ""
        Me.txtDayB1.Text = Nothing
        Me.txtDayB1.Top = 2.010333!
        Me.txtDayB1.Width = 0.25!
        '
        'txtDayC1
        '
        Me.txtDayC1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayC1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayC1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayC1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayC1.Height = 0.1666667!
        Me.txtDayC1.Left = 1.708333!
        Me.txtDayC1.Name = "txtDayC1"
        Me.txtDayC1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-ali" & _
    "gn: center"
        Me.txtDayC1.Tag = ""
        Me.txtDayC1.Text = Nothing
        Me.txtDayC1.Top = 2.843667!
        Me.txtDayC1.Width = 0.25!
        '
        'txtDayD1
        '
        Me.txtDayD1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayD1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayD1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayD1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayD1.Height = 0.1666667!
        Me.txtDayD1.Left = 1.708333!
        Me.txtDayD1.Name = "txtDayD1"
        Me.txtDayD1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-ali" & _
    "gn: center"
        Me.txtDayD1.Tag = ""
        Me.txtDayD1.Text = Nothing
        Me.txtDayD1.Top = 3.677!
        Me.txtDayD1.Width = 0.25!
        '
        'txtDayE1
        '
        Me.txtDayE1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayE1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayE1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayE1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayE1.Height = 0.1666667!
        Me.txtDayE1.Left = 1.708333!
        Me.txtDayE1.Name = "txtDayE1"
        Me.txtDayE1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-ali" & _
    "gn: center"
        Me.txtDayE1.Tag = ""
        Me.txtDayE1.Text = Nothing
        Me.txtDayE1.Top = 4.510333!
        Me.txtDayE1.Width = 0.25!
        '
        'txtDayF1
        '
        Me.txtDayF1.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayF1.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayF1.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayF1.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayF1.Height = 0.1666667!
        Me.txtDayF1.Left = 1.708333!
        Me.txtDayF1.Name = "txtDayF1"
        Me.txtDayF1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-ali" & _
    "gn: center"
        Me.txtDayF1.Tag = ""
        Me.txtDayF1.Text = Nothing
        Me.txtDayF1.Top = 5.343667!
        Me.txtDayF1.Width = 0.25!
        '
        'txtDayF2
        '
        Me.txtDayF2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayF2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayF2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayF2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayF2.Height = 0.1666667!
        Me.txtDayF2.Left = 2.666667!
        Me.txtDayF2.Name = "txtDayF2"
        Me.txtDayF2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-ali" & _
    "gn: center"
        Me.txtDayF2.Tag = ""
        Me.txtDayF2.Text = Nothing
        Me.txtDayF2.Top = 5.343667!
        Me.txtDayF2.Width = 0.25!
        '
        'txtDayF3
        '
        Me.txtDayF3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayF3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayF3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayF3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayF3.Height = 0.1666667!
        Me.txtDayF3.Left = 3.625!
        Me.txtDayF3.Name = "txtDayF3"
        Me.txtDayF3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-ali" & _
    "gn: center"
        Me.txtDayF3.Tag = ""
        Me.txtDayF3.Text = Nothing
        Me.txtDayF3.Top = 5.343667!
        Me.txtDayF3.Width = 0.25!
        '
        'txtDayF4
        '
        Me.txtDayF4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayF4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayF4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayF4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayF4.Height = 0.1666667!
        Me.txtDayF4.Left = 4.583333!
        Me.txtDayF4.Name = "txtDayF4"
        Me.txtDayF4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-ali" & _
    "gn: center"
        Me.txtDayF4.Tag = ""
        Me.txtDayF4.Text = Nothing
        Me.txtDayF4.Top = 5.343667!
        Me.txtDayF4.Width = 0.25!
        '
        'txtDayF5
        '
        Me.txtDayF5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayF5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayF5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayF5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayF5.Height = 0.1666667!
        Me.txtDayF5.Left = 5.541667!
        Me.txtDayF5.Name = "txtDayF5"
        Me.txtDayF5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-ali" & _
    "gn: center"
        Me.txtDayF5.Tag = ""
        Me.txtDayF5.Text = Nothing
        Me.txtDayF5.Top = 5.343667!
        Me.txtDayF5.Width = 0.25!
        '
        'txtDayF6
        '
        Me.txtDayF6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayF6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayF6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayF6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayF6.Height = 0.1666667!
        Me.txtDayF6.Left = 6.5!
        Me.txtDayF6.Name = "txtDayF6"
        Me.txtDayF6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-ali" & _
    "gn: center"
        Me.txtDayF6.Tag = ""
        Me.txtDayF6.Text = Nothing
        Me.txtDayF6.Top = 5.343667!
        Me.txtDayF6.Width = 0.25!
        '
        'txtDayF7
        '
        Me.txtDayF7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayF7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayF7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayF7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayF7.Height = 0.1666667!
        Me.txtDayF7.Left = 7.458333!
        Me.txtDayF7.Name = "txtDayF7"
        Me.txtDayF7.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-ali" & _
    "gn: center"
        Me.txtDayF7.Tag = ""
        Me.txtDayF7.Text = Nothing
        Me.txtDayF7.Top = 5.343667!
        Me.txtDayF7.Width = 0.25!
        '
        'txtDayE2
        '
        Me.txtDayE2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayE2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayE2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayE2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayE2.Height = 0.1666667!
        Me.txtDayE2.Left = 2.666667!
        Me.txtDayE2.Name = "txtDayE2"
        Me.txtDayE2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-ali" & _
    "gn: center"
        Me.txtDayE2.Tag = ""
        Me.txtDayE2.Text = Nothing
        Me.txtDayE2.Top = 4.510333!
        Me.txtDayE2.Width = 0.25!
        '
        'txtDayE3
        '
        Me.txtDayE3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayE3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayE3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayE3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayE3.Height = 0.1666667!
        Me.txtDayE3.Left = 3.625!
        Me.txtDayE3.Name = "txtDayE3"
        Me.txtDayE3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-ali" & _
    "gn: center"
        Me.txtDayE3.Tag = ""
        Me.txtDayE3.Text = Nothing
        Me.txtDayE3.Top = 4.510333!
        Me.txtDayE3.Width = 0.25!
        '
        'txtDayE4
        '
        Me.txtDayE4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayE4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayE4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayE4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayE4.Height = 0.1666667!
        Me.txtDayE4.Left = 4.583333!
        Me.txtDayE4.Name = "txtDayE4"
        Me.txtDayE4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-ali" & _
    "gn: center"
        Me.txtDayE4.Tag = ""
        Me.txtDayE4.Text = Nothing
        Me.txtDayE4.Top = 4.510333!
        Me.txtDayE4.Width = 0.25!
        '
        'txtDayE5
        '
        Me.txtDayE5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayE5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayE5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayE5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayE5.Height = 0.1666667!
        Me.txtDayE5.Left = 5.541667!
        Me.txtDayE5.Name = "txtDayE5"
        Me.txtDayE5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-ali" & _
    "gn: center"
        Me.txtDayE5.Tag = ""
        Me.txtDayE5.Text = Nothing
        Me.txtDayE5.Top = 4.510333!
        Me.txtDayE5.Width = 0.25!
        '
        'txtDayE6
        '
        Me.txtDayE6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayE6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayE6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayE6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayE6.Height = 0.1666667!
        Me.txtDayE6.Left = 6.5!
        Me.txtDayE6.Name = "txtDayE6"
        Me.txtDayE6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-ali" & _
    "gn: center"
        Me.txtDayE6.Tag = ""
        Me.txtDayE6.Text = Nothing
        Me.txtDayE6.Top = 4.510333!
        Me.txtDayE6.Width = 0.25!
        '
        'txtDayE7
        '
        Me.txtDayE7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayE7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayE7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayE7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayE7.Height = 0.1666667!
        Me.txtDayE7.Left = 7.458333!
        Me.txtDayE7.Name = "txtDayE7"
        Me.txtDayE7.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-ali" & _
    "gn: center"
        Me.txtDayE7.Tag = ""
        Me.txtDayE7.Text = Nothing
        Me.txtDayE7.Top = 4.510333!
        Me.txtDayE7.Width = 0.25!
        '
        'txtDayD2
        '
        Me.txtDayD2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayD2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayD2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayD2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayD2.Height = 0.1666667!
        Me.txtDayD2.Left = 2.666667!
        Me.txtDayD2.Name = "txtDayD2"
        Me.txtDayD2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-ali" & _
    "gn: center"
        Me.txtDayD2.Tag = ""
        Me.txtDayD2.Text = Nothing
        Me.txtDayD2.Top = 3.677!
        Me.txtDayD2.Width = 0.25!
        '
        'txtDayD3
        '
        Me.txtDayD3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayD3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayD3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayD3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayD3.Height = 0.1666667!
        Me.txtDayD3.Left = 3.625!
        Me.txtDayD3.Name = "txtDayD3"
        Me.txtDayD3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-ali" & _
    "gn: center"
        Me.txtDayD3.Tag = ""
        Me.txtDayD3.Text = Nothing
        Me.txtDayD3.Top = 3.677!
        Me.txtDayD3.Width = 0.25!
        '
        'txtDayD4
        '
        Me.txtDayD4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayD4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayD4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayD4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayD4.Height = 0.1666667!
        Me.txtDayD4.Left = 4.583333!
        Me.txtDayD4.Name = "txtDayD4"
        Me.txtDayD4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-ali" & _
    "gn: center"
        Me.txtDayD4.Tag = ""
        Me.txtDayD4.Text = Nothing
        Me.txtDayD4.Top = 3.677!
        Me.txtDayD4.Width = 0.25!
        '
        'txtDayD5
        '
        Me.txtDayD5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayD5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayD5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayD5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayD5.Height = 0.1666667!
        Me.txtDayD5.Left = 5.541667!
        Me.txtDayD5.Name = "txtDayD5"
        Me.txtDayD5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-ali" & _
    "gn: center"
        Me.txtDayD5.Tag = ""
        Me.txtDayD5.Text = Nothing
        Me.txtDayD5.Top = 3.677!
        Me.txtDayD5.Width = 0.25!
        '
        'txtDayD6
        '
        Me.txtDayD6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayD6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayD6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayD6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayD6.Height = 0.1666667!
        Me.txtDayD6.Left = 6.5!
        Me.txtDayD6.Name = "txtDayD6"
        Me.txtDayD6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-ali" & _
    "gn: center"
        Me.txtDayD6.Tag = ""
        Me.txtDayD6.Text = Nothing
        Me.txtDayD6.Top = 3.677!
        Me.txtDayD6.Width = 0.25!
        '
        'txtDayD7
        '
        Me.txtDayD7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayD7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayD7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayD7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayD7.Height = 0.1666667!
        Me.txtDayD7.Left = 7.458333!
        Me.txtDayD7.Name = "txtDayD7"
        Me.txtDayD7.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-ali" & _
    "gn: center"
        Me.txtDayD7.Tag = ""
        Me.txtDayD7.Text = Nothing
        Me.txtDayD7.Top = 3.677!
        Me.txtDayD7.Width = 0.25!
        '
        'txtDayC2
        '
        Me.txtDayC2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayC2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayC2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayC2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayC2.Height = 0.1666667!
        Me.txtDayC2.Left = 2.666667!
        Me.txtDayC2.Name = "txtDayC2"
        Me.txtDayC2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-ali" & _
    "gn: center"
        Me.txtDayC2.Tag = ""
        Me.txtDayC2.Text = Nothing
        Me.txtDayC2.Top = 2.843667!
        Me.txtDayC2.Width = 0.25!
        '
        'txtDayC3
        '
        Me.txtDayC3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayC3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayC3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayC3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayC3.Height = 0.1666667!
        Me.txtDayC3.Left = 3.625!
        Me.txtDayC3.Name = "txtDayC3"
        Me.txtDayC3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-ali" & _
    "gn: center"
        Me.txtDayC3.Tag = ""
        Me.txtDayC3.Text = Nothing
        Me.txtDayC3.Top = 2.843667!
        Me.txtDayC3.Width = 0.25!
        '
        'txtDayC4
        '
        Me.txtDayC4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayC4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayC4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayC4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayC4.Height = 0.1666667!
        Me.txtDayC4.Left = 4.583333!
        Me.txtDayC4.Name = "txtDayC4"
        Me.txtDayC4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-ali" & _
    "gn: center"
        Me.txtDayC4.Tag = ""
        Me.txtDayC4.Text = Nothing
        Me.txtDayC4.Top = 2.843667!
        Me.txtDayC4.Width = 0.25!
        '
        'txtDayC5
        '
        Me.txtDayC5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayC5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayC5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayC5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayC5.Height = 0.1666667!
        Me.txtDayC5.Left = 5.541667!
        Me.txtDayC5.Name = "txtDayC5"
        Me.txtDayC5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-ali" & _
    "gn: center"
        Me.txtDayC5.Tag = ""
        Me.txtDayC5.Text = Nothing
        Me.txtDayC5.Top = 2.843667!
        Me.txtDayC5.Width = 0.25!
        '
        'txtDayC6
        '
        Me.txtDayC6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayC6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayC6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayC6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayC6.Height = 0.1666667!
        Me.txtDayC6.Left = 6.5!
        Me.txtDayC6.Name = "txtDayC6"
        Me.txtDayC6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-ali" & _
    "gn: center"
        Me.txtDayC6.Tag = ""
        Me.txtDayC6.Text = Nothing
        Me.txtDayC6.Top = 2.843667!
        Me.txtDayC6.Width = 0.25!
        '
        'txtDayC7
        '
        Me.txtDayC7.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayC7.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayC7.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayC7.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayC7.Height = 0.1666667!
        Me.txtDayC7.Left = 7.458333!
        Me.txtDayC7.Name = "txtDayC7"
        Me.txtDayC7.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-ali" & _
    "gn: center"
        Me.txtDayC7.Tag = ""
        Me.txtDayC7.Text = Nothing
        Me.txtDayC7.Top = 2.843667!
        Me.txtDayC7.Width = 0.25!
        '
        'txtDayB2
        '
        Me.txtDayB2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayB2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayB2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayB2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtDayB2.Height = 0.1666667!
        Me.txtDayB2.Left = 2.666667!
        Me.txtDayB2.Name = "txtDayB2"
        Me.txtDayB2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-ali" & _
    "gn: center"
        Me.txtDayB2.Tag = ""
        Me.txtDayB2.Text = Nothing
    End Sub

End Class
