Partial Public Class CD9400Report_Large
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CD9400Report_Large))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.txtMon2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon2.DataField = "tMonday2"
        Me.txtMon2.Height = 0.208!
        Me.txtMon2.Left = 4.292!
        Me.txtMon2.Name = "txtMon2"
        Me.txtMon2.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.txtMon2.Tag = ""
        Me.txtMon2.Text = "Mon2"
        Me.txtMon2.Top = 0!
        Me.txtMon2.Width = 0.125!
        Me.txtTue2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTue2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTue2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTue2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTue2.DataField = "tTuesday2"
        Me.txtTue2.Height = 0.208!
        Me.txtTue2.Left = 4.417!
        Me.txtTue2.Name = "txtTue2"
        Me.txtTue2.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.txtTue2.Tag = ""
        Me.txtTue2.Text = "Tue2"
        Me.txtTue2.Top = 0!
        Me.txtTue2.Width = 0.125!
        Me.txtWed2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed2.DataField = "tWednesday2"
        Me.txtWed2.Height = 0.208!
        Me.txtWed2.Left = 4.542!
        Me.txtWed2.Name = "txtWed2"
        Me.txtWed2.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.txtWed2.Tag = ""
        Me.txtWed2.Text = "Wed2"
        Me.txtWed2.Top = 0!
        Me.txtWed2.Width = 0.125!
        Me.txtThu2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThu2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThu2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThu2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThu2.DataField = "tThursday2"
        Me.txtThu2.Height = 0.208!
        Me.txtThu2.Left = 4.667!
        Me.txtThu2.Name = "txtThu2"
        Me.txtThu2.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.txtThu2.Tag = ""
        Me.txtThu2.Text = "Thu2"
        Me.txtThu2.Top = 0!
        Me.txtThu2.Width = 0.125!
        Me.txtFri2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri2.DataField = "tFriday2"
        Me.txtFri2.Height = 0.208!
        Me.txtFri2.Left = 4.792!
        Me.txtFri2.Name = "txtFri2"
        Me.txtFri2.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.txtFri2.Tag = ""
        Me.txtFri2.Text = "Fri2"
        Me.txtFri2.Top = 0!
        Me.txtFri2.Width = 0.125!
        Me.txtSat2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSat2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSat2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSat2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSat2.DataField = "tSaturday2"
        Me.txtSat2.Height = 0.208!
        Me.txtSat2.Left = 4.917!
        Me.txtSat2.Name = "txtSat2"
        Me.txtSat2.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.txtSat2.Tag = ""
        Me.txtSat2.Text = "Sat2"
        Me.txtSat2.Top = 0!
        Me.txtSat2.Width = 0.125!
        Me.txtSun3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSun3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSun3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSun3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSun3.DataField = "tSunday3"
        Me.txtSun3.Height = 0.208!
        Me.txtSun3.Left = 6.125!
        Me.txtSun3.Name = "txtSun3"
        Me.txtSun3.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.txtSun3.Tag = ""
        Me.txtSun3.Text = "Sun3"
        Me.txtSun3.Top = 0!
        Me.txtSun3.Width = 0.125!
        Me.txtMon3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon3.DataField = "tMonday3"
        Me.txtMon3.Height = 0.208!
        Me.txtMon3.Left = 6.25!
        Me.txtMon3.Name = "txtMon3"
        Me.txtMon3.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.txtMon3.Tag = ""
        Me.txtMon3.Text = "Mon3"
        Me.txtMon3.Top = 0!
        Me.txtMon3.Width = 0.125!
        Me.txtTue3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTue3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTue3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTue3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTue3.DataField = "tTuesday3"
        Me.txtTue3.Height = 0.208!
        Me.txtTue3.Left = 6.375!
        Me.txtTue3.Name = "txtTue3"
        Me.txtTue3.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.txtTue3.Tag = ""
        Me.txtTue3.Text = "Tue3"
        Me.txtTue3.Top = 0!
        Me.txtTue3.Width = 0.125!
        Me.txtWed3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed3.DataField = "tWednesday3"
        Me.txtWed3.Height = 0.208!
        Me.txtWed3.Left = 6.5!
        Me.txtWed3.Name = "txtWed3"
        Me.txtWed3.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.txtWed3.Tag = ""
        Me.txtWed3.Text = "Wed3"
        Me.txtWed3.Top = 0!
        Me.txtWed3.Width = 0.125!
        Me.txtThu3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThu3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThu3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThu3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThu3.DataField = "tThursday3"
        Me.txtThu3.Height = 0.208!
        Me.txtThu3.Left = 6.625!
        Me.txtThu3.Name = "txtThu3"
        Me.txtThu3.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.txtThu3.Tag = ""
        Me.txtThu3.Text = "Thu3"
        Me.txtThu3.Top = 0!
        Me.txtThu3.Width = 0.125!
        Me.txtFri3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri3.DataField = "tFriday3"
        Me.txtFri3.Height = 0.208!
        Me.txtFri3.Left = 6.75!
        Me.txtFri3.Name = "txtFri3"
        Me.txtFri3.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.txtFri3.Tag = ""
        Me.txtFri3.Text = "Fri3"
        Me.txtFri3.Top = 0!
        Me.txtFri3.Width = 0.125!
        Me.txtSat3.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSat3.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSat3.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSat3.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSat3.DataField = "tSaturday3"
        Me.txtSat3.Height = 0.208!
        Me.txtSat3.Left = 6.875!
        Me.txtSat3.Name = "txtSat3"
        Me.txtSat3.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.txtSat3.Tag = ""
        Me.txtSat3.Text = "Sat3"
        Me.txtSat3.Top = 0!
        Me.txtSat3.Width = 0.125!
        Me.txtSun4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSun4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSun4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSun4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSun4.DataField = "tSunday4"
        Me.txtSun4.Height = 0.208!
        Me.txtSun4.Left = 8.083!
        Me.txtSun4.Name = "txtSun4"
        Me.txtSun4.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.txtSun4.Tag = ""
        Me.txtSun4.Text = "Sun4"
        Me.txtSun4.Top = 0!
        Me.txtSun4.Width = 0.125!
        Me.txtMon4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon4.DataField = "tMonday4"
        Me.txtMon4.Height = 0.208!
        Me.txtMon4.Left = 8.208!
        Me.txtMon4.Name = "txtMon4"
        Me.txtMon4.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.txtMon4.Tag = ""
        Me.txtMon4.Text = "Mon4"
        Me.txtMon4.Top = 0!
        Me.txtMon4.Width = 0.125!
        Me.txtTue4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTue4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTue4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTue4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTue4.DataField = "tTuesday4"
        Me.txtTue4.Height = 0.208!
        Me.txtTue4.Left = 8.333!
        Me.txtTue4.Name = "txtTue4"
        Me.txtTue4.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.txtTue4.Tag = ""
        Me.txtTue4.Text = "Tue4"
        Me.txtTue4.Top = 0!
        Me.txtTue4.Width = 0.125!
        Me.txtWed4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed4.DataField = "tWednesday4"
        Me.txtWed4.Height = 0.208!
        Me.txtWed4.Left = 8.458!
        Me.txtWed4.Name = "txtWed4"
        Me.txtWed4.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.txtWed4.Tag = ""
        Me.txtWed4.Text = "Wed4"
        Me.txtWed4.Top = 0!
        Me.txtWed4.Width = 0.125!
        Me.txtThu4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThu4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThu4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThu4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThu4.DataField = "tThursday4"
        Me.txtThu4.Height = 0.208!
        Me.txtThu4.Left = 8.583!
        Me.txtThu4.Name = "txtThu4"
        Me.txtThu4.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.txtThu4.Tag = ""
        Me.txtThu4.Text = "Thu4"
        Me.txtThu4.Top = 0!
        Me.txtThu4.Width = 0.125!
        Me.txtFri4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri4.DataField = "tFriday4"
        Me.txtFri4.Height = 0.208!
        Me.txtFri4.Left = 8.708!
        Me.txtFri4.Name = "txtFri4"
        Me.txtFri4.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.txtFri4.Tag = ""
        Me.txtFri4.Text = "Fri4"
        Me.txtFri4.Top = 0!
        Me.txtFri4.Width = 0.125!
        Me.txtSat4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSat4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSat4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSat4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSat4.DataField = "tSaturday4"
        Me.txtSat4.Height = 0.208!
        Me.txtSat4.Left = 8.833!
        Me.txtSat4.Name = "txtSat4"
        Me.txtSat4.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.txtSat4.Tag = ""
        Me.txtSat4.Text = "Sat4"
        Me.txtSat4.Top = 0!
        Me.txtSat4.Width = 0.125!
        Me.txtSun5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSun5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSun5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSun5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSun5.DataField = "tSunday5"
        Me.txtSun5.Height = 0.208!
        Me.txtSun5.Left = 10.042!
        Me.txtSun5.Name = "txtSun5"
        Me.txtSun5.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.txtSun5.Tag = ""
        Me.txtSun5.Text = "Sun5"
        Me.txtSun5.Top = 0!
        Me.txtSun5.Width = 0.125!
        Me.txtMon5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon5.DataField = "tMonday5"
        Me.txtMon5.Height = 0.208!
        Me.txtMon5.Left = 10.167!
        Me.txtMon5.Name = "txtMon5"
        Me.txtMon5.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.txtMon5.Tag = ""
        Me.txtMon5.Text = "Mon5"
        Me.txtMon5.Top = 0!
        Me.txtMon5.Width = 0.125!
        Me.txtTue5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTue5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTue5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTue5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTue5.DataField = "tTuesday5"
        Me.txtTue5.Height = 0.208!
        Me.txtTue5.Left = 10.292!
        Me.txtTue5.Name = "txtTue5"
        Me.txtTue5.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.txtTue5.Tag = ""
        Me.txtTue5.Text = "Tue5"
        Me.txtTue5.Top = 0!
        Me.txtTue5.Width = 0.125!
        Me.txtWed5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed5.DataField = "tWednesday5"
        Me.txtWed5.Height = 0.208!
        Me.txtWed5.Left = 10.417!
        Me.txtWed5.Name = "txtWed5"
        Me.txtWed5.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.txtWed5.Tag = ""
        Me.txtWed5.Text = "Wed5"
        Me.txtWed5.Top = 0!
        Me.txtWed5.Width = 0.125!
        Me.txtThu5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThu5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThu5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThu5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThu5.DataField = "tThursday5"
        Me.txtThu5.Height = 0.208!
        Me.txtThu5.Left = 10.542!
        Me.txtThu5.Name = "txtThu5"
        Me.txtThu5.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.txtThu5.Tag = ""
        Me.txtThu5.Text = "Thu5"
        Me.txtThu5.Top = 0!
        Me.txtThu5.Width = 0.125!
        Me.txtFri5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri5.DataField = "tFriday5"
        Me.txtFri5.Height = 0.208!
        Me.txtFri5.Left = 10.667!
        Me.txtFri5.Name = "txtFri5"
        Me.txtFri5.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.txtFri5.Tag = ""
        Me.txtFri5.Text = "Fri5"
        Me.txtFri5.Top = 0!
        Me.txtFri5.Width = 0.125!
        Me.txtSat5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSat5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSat5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSat5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSat5.DataField = "tSaturday5"
        Me.txtSat5.Height = 0.208!
        Me.txtSat5.Left = 10.792!
        Me.txtSat5.Name = "txtSat5"
        Me.txtSat5.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.txtSat5.Tag = ""
        Me.txtSat5.Text = "Sat5"
        Me.txtSat5.Top = 0!
        Me.txtSat5.Width = 0.125!
        Me.txtSun6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSun6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSun6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSun6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSun6.DataField = "tSunday6"
        Me.txtSun6.Height = 0.208!
        Me.txtSun6.Left = 12!
        Me.txtSun6.Name = "txtSun6"
        Me.txtSun6.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.txtSun6.Tag = ""
        Me.txtSun6.Text = "Sun6"
        Me.txtSun6.Top = 0!
        Me.txtSun6.Width = 0.125!
        Me.txtMon6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtMon6.DataField = "tMonday6"
        Me.txtMon6.Height = 0.208!
        Me.txtMon6.Left = 12.125!
        Me.txtMon6.Name = "txtMon6"
        Me.txtMon6.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.txtMon6.Tag = ""
        Me.txtMon6.Text = "Mon6"
        Me.txtMon6.Top = 0!
        Me.txtMon6.Width = 0.125!
        Me.txtTue6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTue6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTue6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTue6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtTue6.DataField = "tTuesday6"
        Me.txtTue6.Height = 0.208!
        Me.txtTue6.Left = 12.25!
        Me.txtTue6.Name = "txtTue6"
        Me.txtTue6.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.txtTue6.Tag = ""
        Me.txtTue6.Text = "Tue6"
        Me.txtTue6.Top = 0!
        Me.txtTue6.Width = 0.125!
        Me.txtWed6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWed6.DataField = "tWednesday6"
        Me.txtWed6.Height = 0.208!
        Me.txtWed6.Left = 12.375!
        Me.txtWed6.Name = "txtWed6"
        Me.txtWed6.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.txtWed6.Tag = ""
        Me.txtWed6.Text = "Wed6"
        Me.txtWed6.Top = 0!
        Me.txtWed6.Width = 0.125!
        Me.txtThu6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThu6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThu6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThu6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtThu6.DataField = "tThursday6"
        Me.txtThu6.Height = 0.208!
        Me.txtThu6.Left = 12.5!
        Me.txtThu6.Name = "txtThu6"
        Me.txtThu6.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.txtThu6.Tag = ""
        Me.txtThu6.Text = "Thu6"
        Me.txtThu6.Top = 0!
        Me.txtThu6.Width = 0.125!
        Me.txtFri6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtFri6.DataField = "tFriday6"
        Me.txtFri6.Height = 0.208!
        Me.txtFri6.Left = 12.625!
        Me.txtFri6.Name = "txtFri6"
        Me.txtFri6.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.txtFri6.Tag = ""
        Me.txtFri6.Text = "Fri1"
        Me.txtFri6.Top = 0!
        Me.txtFri6.Width = 0.125!
        Me.txtSat6.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSat6.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSat6.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSat6.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSat6.DataField = "tSaturday6"
        Me.txtSat6.Height = 0.208!
        Me.txtSat6.Left = 12.75!
        Me.txtSat6.Name = "txtSat6"
        Me.txtSat6.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.txtSat6.Tag = ""
        Me.txtSat6.Text = "Sat6"
        Me.txtSat6.Top = 0!
        Me.txtSat6.Width = 0.125!
        Me.txtSubTotalDaysOfAtt.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSubTotalDaysOfAtt.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSubTotalDaysOfAtt.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSubTotalDaysOfAtt.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSubTotalDaysOfAtt.DataField = "SubTotalDaysOfAttendance"
        Me.txtSubTotalDaysOfAtt.Height = 0.2083333!
        Me.txtSubTotalDaysOfAtt.Left = 14.25!
        Me.txtSubTotalDaysOfAtt.Name = "txtSubTotalDaysOfAtt"
        Me.txtSubTotalDaysOfAtt.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.txtSubTotalDaysOfAtt.Tag = ""
        Me.txtSubTotalDaysOfAtt.Text = "DaysOfAttendance"
        Me.txtSubTotalDaysOfAtt.Top = 0!
        Me.txtSubTotalDaysOfAtt.Width = 0.2916667!
        Me.TextBox66.DataField = "ProviderClass"
        Me.TextBox66.Height = 0.1666667!
        Me.TextBox66.Left = 1.875!
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
        Me.TextBox66.Tag = ""
        Me.TextBox66.Text = "ProvName-Hidden"
        Me.TextBox66.Top = 0.896!
        Me.TextBox66.Visible = False
        Me.TextBox66.Width = 0.3081241!
        '
        'CD9400Report_Large
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\jdoe\Documents\CAREReport" &
    "2000(5.18p1).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptCD9400]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 17.0!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Custom
        Me.PageSettings.PaperName = "Custom paper"
        Me.PageSettings.PaperWidth = 11.0!
        Me.PrintWidth = 16.51042!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupDesignationHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.GroupDesignationFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" &
            "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label1056, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1057, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1058, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1059, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1060, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1061, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1062, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1171, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1188, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1189, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1190, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1191, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1192, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1193, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1064, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1027, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1020, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1021, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1022, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1023, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1024, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1025, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1026, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1194, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1195, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1196, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1197, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1198, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1199, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1200, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1028, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label991, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label984, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label985, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label986, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label987, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label988, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label989, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label990, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label992, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1201, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1202, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1203, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1204, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1205, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1206, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1207, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label948, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label949, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label950, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label951, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label952, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label953, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label954, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1208, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1209, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1210, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1211, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1212, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1213, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1214, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label930, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label956, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label932, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label917, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label931, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label918, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label919, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label920, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label921, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label922, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label923, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1215, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1216, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1217, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1218, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1219, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1220, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1221, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label933, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1151, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1152, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label934, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label935, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label936, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label937, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label875, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1144, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1145, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1146, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1147, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1148, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1149, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1150, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1222, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1223, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1224, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1225, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text1226, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
