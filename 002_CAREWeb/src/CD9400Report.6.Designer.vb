Partial Public Class CD9400Report
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer Or the Visual Basic Report Designer.
    'Do Not modify it using the code editor.

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Dim oleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CD9400Report))
        Me.txtSun3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-a" &
    "lign: left"
        Me.txtSun3.Tag = ""
        Me.txtSun3.Text = "Sun3"
        Me.txtSun3.Top = 0!
        Me.txtSun3.Width = 0.25!
        Me.txtMon3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon3.DataField = "tMonday3"
        Me.txtMon3.Height = 0.2!
        Me.txtMon3.Left = 8.042!
        Me.txtMon3.Name = "txtMon3"
        Me.txtMon3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-a" &
    "lign: left"
        Me.txtMon3.Tag = ""
        Me.txtMon3.Text = "Mon3"
        Me.txtMon3.Top = 0!
        Me.txtMon3.Width = 0.25!
        Me.txtTue3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTue3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTue3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTue3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTue3.DataField = "tTuesday3"
        Me.txtTue3.Height = 0.2!
        Me.txtTue3.Left = 8.292!
        Me.txtTue3.Name = "txtTue3"
        Me.txtTue3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-a" &
    "lign: left"
        Me.txtTue3.Tag = ""
        Me.txtTue3.Text = "Tue3"
        Me.txtTue3.Top = 0!
        Me.txtTue3.Width = 0.25!
        Me.txtWed3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed3.DataField = "tWednesday3"
        Me.txtWed3.Height = 0.2!
        Me.txtWed3.Left = 8.542!
        Me.txtWed3.Name = "txtWed3"
        Me.txtWed3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-a" &
    "lign: left"
        Me.txtWed3.Tag = ""
        Me.txtWed3.Text = "Wed3"
        Me.txtWed3.Top = 0!
        Me.txtWed3.Width = 0.25!
        Me.txtThu3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThu3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThu3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThu3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThu3.DataField = "tThursday3"
        Me.txtThu3.Height = 0.2!
        Me.txtThu3.Left = 8.792!
        Me.txtThu3.Name = "txtThu3"
        Me.txtThu3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-a" &
    "lign: left"
        Me.txtThu3.Tag = ""
        Me.txtThu3.Text = "Thu3"
        Me.txtThu3.Top = 0!
        Me.txtThu3.Width = 0.25!
        Me.txtFri3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri3.DataField = "tFriday3"
        Me.txtFri3.Height = 0.2!
        Me.txtFri3.Left = 9.042!
        Me.txtFri3.Name = "txtFri3"
        Me.txtFri3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-a" &
    "lign: left"
        Me.txtFri3.Tag = ""
        Me.txtFri3.Text = "Fri3"
        Me.txtFri3.Top = 0!
        Me.txtFri3.Width = 0.25!
        Me.txtSat3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSat3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSat3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSat3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSat3.DataField = "tSaturday3"
        Me.txtSat3.Height = 0.2!
        Me.txtSat3.Left = 9.292!
        Me.txtSat3.Name = "txtSat3"
        Me.txtSat3.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-a" &
    "lign: left"
        Me.txtSat3.Tag = ""
        Me.txtSat3.Text = "Sat3"
        Me.txtSat3.Top = 0!
        Me.txtSat3.Width = 0.25!
        Me.txtSun4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSun4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSun4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSun4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSun4.DataField = "tSunday4"
        Me.txtSun4.Height = 0.2!
        Me.txtSun4.Left = 10.542!
        Me.txtSun4.Name = "txtSun4"
        Me.txtSun4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-a" &
    "lign: left"
        Me.txtSun4.Tag = ""
        Me.txtSun4.Text = "Sun4"
        Me.txtSun4.Top = 0!
        Me.txtSun4.Width = 0.25!
        Me.txtMon4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon4.DataField = "tMonday4"
        Me.txtMon4.Height = 0.2!
        Me.txtMon4.Left = 10.792!
        Me.txtMon4.Name = "txtMon4"
        Me.txtMon4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-a" &
    "lign: left"
        Me.txtMon4.Tag = ""
        Me.txtMon4.Text = "Mon4"
        Me.txtMon4.Top = 0!
        Me.txtMon4.Width = 0.25!
        Me.txtTue4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTue4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTue4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTue4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTue4.DataField = "tTuesday4"
        Me.txtTue4.Height = 0.2!
        Me.txtTue4.Left = 11.042!
        Me.txtTue4.Name = "txtTue4"
        Me.txtTue4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-a" &
    "lign: left"
        Me.txtTue4.Tag = ""
        Me.txtTue4.Text = "Tue4"
        Me.txtTue4.Top = 0!
        Me.txtTue4.Width = 0.25!
        Me.txtWed4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed4.DataField = "tWednesday4"
        Me.txtWed4.Height = 0.2!
        Me.txtWed4.Left = 11.292!
        Me.txtWed4.Name = "txtWed4"
        Me.txtWed4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-a" &
    "lign: left"
        Me.txtWed4.Tag = ""
        Me.txtWed4.Text = "Wed4"
        Me.txtWed4.Top = 0!
        Me.txtWed4.Width = 0.25!
        Me.txtThu4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThu4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThu4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThu4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThu4.DataField = "tThursday4"
        Me.txtThu4.Height = 0.2!
        Me.txtThu4.Left = 11.542!
        Me.txtThu4.Name = "txtThu4"
        Me.txtThu4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-a" &
    "lign: left"
        Me.txtThu4.Tag = ""
        Me.txtThu4.Text = "Thu4"
        Me.txtThu4.Top = 0!
        Me.txtThu4.Width = 0.25!
        Me.txtFri4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri4.DataField = "tFriday4"
        Me.txtFri4.Height = 0.2!
        Me.txtFri4.Left = 11.792!
        Me.txtFri4.Name = "txtFri4"
        Me.txtFri4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-a" &
    "lign: left"
        Me.txtFri4.Tag = ""
        Me.txtFri4.Text = "Fri4"
        Me.txtFri4.Top = 0!
        Me.txtFri4.Width = 0.25!
        Me.txtSat4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSat4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSat4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSat4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSat4.DataField = "tSaturday4"
        Me.txtSat4.Height = 0.2!
        Me.txtSat4.Left = 12.042!
        Me.txtSat4.Name = "txtSat4"
        Me.txtSat4.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-a" &
    "lign: left"
        Me.txtSat4.Tag = ""
        Me.txtSat4.Text = "Sat4"
        Me.txtSat4.Top = 0!
        Me.txtSat4.Width = 0.25!
        Me.txtSun5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSun5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSun5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSun5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSun5.DataField = "tSunday5"
        Me.txtSun5.Height = 0.2!
        Me.txtSun5.Left = 13.0!
        Me.txtSun5.Name = "txtSun5"
        Me.txtSun5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-a" &
    "lign: left"
        Me.txtSun5.Tag = ""
        Me.txtSun5.Text = "Sun5"
        Me.txtSun5.Top = 0!
        Me.txtSun5.Width = 0.25!
        Me.txtMon5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon5.DataField = "tMonday5"
        Me.txtMon5.Height = 0.2!
        Me.txtMon5.Left = 13.25!
        Me.txtMon5.Name = "txtMon5"
        Me.txtMon5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-a" &
    "lign: left"
        Me.txtMon5.Tag = ""
        Me.txtMon5.Text = "Mon5"
        Me.txtMon5.Top = 0!
        Me.txtMon5.Width = 0.25!
        Me.txtTue5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTue5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTue5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTue5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTue5.DataField = "tTuesday5"
        Me.txtTue5.Height = 0.2!
        Me.txtTue5.Left = 13.5!
        Me.txtTue5.Name = "txtTue5"
        Me.txtTue5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-a" &
    "lign: left"
        Me.txtTue5.Tag = ""
        Me.txtTue5.Text = "Tue5"
        Me.txtTue5.Top = 0!
        Me.txtTue5.Width = 0.25!
        Me.txtWed5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed5.DataField = "tWednesday5"
        Me.txtWed5.Height = 0.2!
        Me.txtWed5.Left = 13.75!
        Me.txtWed5.Name = "txtWed5"
        Me.txtWed5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-a" &
    "lign: left"
        Me.txtWed5.Tag = ""
        Me.txtWed5.Text = "Wed5"
        Me.txtWed5.Top = 0!
        Me.txtWed5.Width = 0.25!
        Me.txtThu5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThu5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThu5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThu5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThu5.DataField = "tThursday5"
        Me.txtThu5.Height = 0.2!
        Me.txtThu5.Left = 14.0!
        Me.txtThu5.Name = "txtThu5"
        Me.txtThu5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-a" &
    "lign: left"
        Me.txtThu5.Tag = ""
        Me.txtThu5.Text = "Thu5"
        Me.txtThu5.Top = 0!
        Me.txtThu5.Width = 0.25!
        Me.txtFri5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri5.DataField = "tFriday5"
        Me.txtFri5.Height = 0.2!
        Me.txtFri5.Left = 14.25!
        Me.txtFri5.Name = "txtFri5"
        Me.txtFri5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-a" &
    "lign: left"
        Me.txtFri5.Tag = ""
        Me.txtFri5.Text = "Fri5"
        Me.txtFri5.Top = 0!
        Me.txtFri5.Width = 0.25!
        Me.txtSat5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSat5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSat5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSat5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSat5.DataField = "tSaturday5"
        Me.txtSat5.Height = 0.2!
        Me.txtSat5.Left = 14.5!
        Me.txtSat5.Name = "txtSat5"
        Me.txtSat5.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-a" &
    "lign: left"
        Me.txtSat5.Tag = ""
        Me.txtSat5.Text = "Sat5"
        Me.txtSat5.Top = 0!
        Me.txtSat5.Width = 0.25!
        Me.txtSun6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSun6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSun6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSun6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSun6.DataField = "tSunday6"
        Me.txtSun6.Height = 0.2!
        Me.txtSun6.Left = 15.458!
        Me.txtSun6.Name = "txtSun6"
        Me.txtSun6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-a" &
    "lign: left"
        Me.txtSun6.Tag = ""
        Me.txtSun6.Text = "Sun6"
        Me.txtSun6.Top = 0!
        Me.txtSun6.Width = 0.25!
        Me.txtMon6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon6.DataField = "tMonday6"
        Me.txtMon6.Height = 0.2!
        Me.txtMon6.Left = 15.708!
        Me.txtMon6.Name = "txtMon6"
        Me.txtMon6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-a" &
    "lign: left"
        Me.txtMon6.Tag = ""
        Me.txtMon6.Text = "Mon6"
        Me.txtMon6.Top = 0!
        Me.txtMon6.Width = 0.25!
        Me.txtTue6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTue6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTue6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTue6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTue6.DataField = "tTuesday6"
        Me.txtTue6.Height = 0.2!
        Me.txtTue6.Left = 15.958!
        Me.txtTue6.Name = "txtTue6"
        Me.txtTue6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-a" &
    "lign: left"
        Me.txtTue6.Tag = ""
        Me.txtTue6.Text = "Tue6"
        Me.txtTue6.Top = 0!
        Me.txtTue6.Width = 0.25!
        Me.txtWed6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed6.DataField = "tWednesday6"
        Me.txtWed6.Height = 0.2!
        Me.txtWed6.Left = 16.208!
        Me.txtWed6.Name = "txtWed6"
        Me.txtWed6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-a" &
    "lign: left"
        Me.txtWed6.Tag = ""
        Me.txtWed6.Text = "Wed6"
        Me.txtWed6.Top = 0!
        Me.txtWed6.Width = 0.25!
        Me.txtThu6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThu6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThu6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThu6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThu6.DataField = "tThursday6"
        Me.txtThu6.Height = 0.2!
        Me.txtThu6.Left = 16.458!
        Me.txtThu6.Name = "txtThu6"
        Me.txtThu6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-a" &
    "lign: left"
        Me.txtThu6.Tag = ""
        Me.txtThu6.Text = "Thu6"
        Me.txtThu6.Top = 0!
        Me.txtThu6.Width = 0.25!
        Me.txtFri6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri6.DataField = "tFriday6"
        Me.txtFri6.Height = 0.2!
        Me.txtFri6.Left = 16.708!
        Me.txtFri6.Name = "txtFri6"
        Me.txtFri6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-a" &
    "lign: left"
        Me.txtFri6.Tag = ""
        Me.txtFri6.Text = "Fri1"
        Me.txtFri6.Top = 0!
        Me.txtFri6.Width = 0.25!
        Me.txtSat6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSat6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSat6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSat6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSat6.DataField = "tSaturday6"
        Me.txtSat6.Height = 0.2!
        Me.txtSat6.Left = 16.958!
        Me.txtSat6.Name = "txtSat6"
        Me.txtSat6.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-a" &
    "lign: left"
        Me.txtSat6.Tag = ""
        Me.txtSat6.Text = "Sat6"
        Me.txtSat6.Top = 0!
        Me.txtSat6.Width = 0.25!
        Me.MasterReport = False
        oleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ZalbeTo\Documents\CAREReports" &
    "2000.mdb"
        oleDBDataSource1.SQL = "Select * from [qrptCD9400]"
        Me.DataSource = oleDBDataSource1
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0!
        Me.PageSettings.Margins.Left = 0!
        Me.PageSettings.Margins.Right = 0!
        Me.PageSettings.Margins.Top = 0!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 21.3125!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.GroupDesignationHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupDesignationFooter)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal" &
            "; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label1063, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1027, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1056, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1057, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1058, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1059, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1060, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1061, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1062, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1064, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1177, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1176, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1174, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1175, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1173, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1172, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1171, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1028, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label991, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1024, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1026, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1025, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1020, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1021, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1022, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1023, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1178, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1179, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1180, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1181, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1182, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1183, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1184, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label992, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label956, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label955, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1191, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1190, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1189, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1188, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1187, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1186, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1185, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label990, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label989, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label988, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label987, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label986, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label984, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label985, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label923, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label922, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label921, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label920, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label919, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label918, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label917, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1199, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1200, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1201, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1202, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1203, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1204, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1205, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label933, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label932, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label931, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label930, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1197, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1198, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1196, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1194, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1195, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1193, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1192, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label948, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label949, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label950, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label951, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label952, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label953, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label954, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1151, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1145, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1146, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1147, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1148, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1149, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1150, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1212, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1211, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1210, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1209, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1208, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1207, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1206, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1144, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1152, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label934, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label935, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label936, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label937, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label875, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label605, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAmountReceived4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReceiptNumberAndDate4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSunday5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMonday5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTuesday5, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
