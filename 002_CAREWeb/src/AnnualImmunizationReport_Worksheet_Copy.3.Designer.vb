Partial Public Class AnnualImmunizationReport_Worksheet_Copy
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me.Box33.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box33.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box33.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box33.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box33.Height = 0.3854167!
        Me.Box33.Left = 6.375!
        Me.Box33.Name = "Box33"
        Me.Box33.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10!, Nothing, Nothing, Nothing, Nothing)
        Me.Box33.Tag = ""
        Me.Box33.Top = 1.125!
        Me.Box33.Width = 0.2979167!
        '
        'Box34
        '
        Me.Box34.BackColor = System.Drawing.Color.White
        Me.Box34.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box34.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box34.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box34.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box34.Height = 0.3854167!
        Me.Box34.Left = 6.666667!
        Me.Box34.Name = "Box34"
        Me.Box34.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10!, Nothing, Nothing, Nothing, Nothing)
        Me.Box34.Tag = ""
        Me.Box34.Top = 1.125!
        Me.Box34.Width = 0.2979167!
        '
        'Box35
        '
        Me.Box35.BackColor = System.Drawing.Color.White
        Me.Box35.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box35.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box35.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box35.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box35.Height = 0.3854167!
        Me.Box35.Left = 6.958333!
        Me.Box35.Name = "Box35"
        Me.Box35.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10!, Nothing, Nothing, Nothing, Nothing)
        Me.Box35.Tag = ""
        Me.Box35.Top = 1.125!
        Me.Box35.Width = 0.2979167!
        '
        'Box36
        '
        Me.Box36.BackColor = System.Drawing.Color.White
        Me.Box36.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box36.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box36.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box36.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box36.Height = 0.3854167!
        Me.Box36.Left = 7.25!
        Me.Box36.Name = "Box36"
        Me.Box36.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10!, Nothing, Nothing, Nothing, Nothing)
        Me.Box36.Tag = ""
        Me.Box36.Top = 1.125!
        Me.Box36.Width = 0.2979167!
        '
        'Box37
        '
        Me.Box37.BackColor = System.Drawing.Color.White
        Me.Box37.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box37.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box37.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box37.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box37.Height = 0.3854167!
        Me.Box37.Left = 7.541667!
        Me.Box37.Name = "Box37"
        Me.Box37.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10!, Nothing, Nothing, Nothing, Nothing)
        Me.Box37.Tag = ""
        Me.Box37.Top = 1.125!
        Me.Box37.Width = 0.2979167!
        '
        'Box38
        '
        Me.Box38.BackColor = System.Drawing.Color.White
        Me.Box38.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box38.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box38.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box38.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box38.Height = 0.3854167!
        Me.Box38.Left = 7.833333!
        Me.Box38.Name = "Box38"
        Me.Box38.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10!, Nothing, Nothing, Nothing, Nothing)
        Me.Box38.Tag = ""
        Me.Box38.Top = 1.125!
        Me.Box38.Width = 0.2916667!
        '
        'Label42
        '
        Me.Label42.Height = 0.4166667!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 0.1305557!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label42.Tag = ""
        Me.Label42.Text = vbCrLf & vbCrLf & "VACCINE DOSE SUMMARY"
        Me.Label42.Top = 0.4583333!
        Me.Label42.Width = 1.489583!
        '
        'Label43
        '
        Me.Label43.Height = 0.6354167!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 0.05208349!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label43.Tag = ""
        Me.Label43.Text = "NAME OR I.D. OF CHILD"
        Me.Label43.Top = 0.875!
        Me.Label43.Width = 1.635417!
        '
        'Label44
        '
        Me.Label44.Height = 0.1979167!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 3.734028!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label44.Tag = ""
        Me.Label44.Text = "ONLY LIST ALL CHILDREN AGES 2 THROUGH 5 YEARS, 11 MONTHS"
        Me.Label44.Top = 0.4583333!
        Me.Label44.Width = 4.604167!
        '
        'Label45
        '
        Me.Label45.Height = 0.1875!
        Me.Label45.HyperLink = Nothing
        Me.Label45.Left = 2.859028!
        Me.Label45.Name = "Label45"
        Me.Label45.Style = "color: Black; font-weight: normal; text-align: center; ddo-char-set: 1"
        Me.Label45.Tag = ""
        Me.Label45.Text = "CHECK THE BOX INDICATING THE                                 OF DOSES RE" &
    "CEIVED FOR EACH VACCINE"
        Me.Label45.Top = 0.6666667!
        Me.Label45.Width = 6.458333!
        '
        'Label48
        '
        Me.Label48.Height = 0.3854167!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 2.875!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label48.Tag = ""
        Me.Label48.Text = "0"
        Me.Label48.Top = 1.125!
        Me.Label48.Width = 0.2916667!
        '
        'Label50
        '
        Me.Label50.Height = 0.3854167!
        Me.Label50.HyperLink = Nothing
        Me.Label50.Left = 3.166667!
        Me.Label50.Name = "Label50"
        Me.Label50.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label50.Tag = ""
        Me.Label50.Text = "1"
        Me.Label50.Top = 1.125!
        Me.Label50.Width = 0.2916667!
        '
        'Label51
        '
        Me.Label51.Height = 0.3854167!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 3.458333!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label51.Tag = ""
        Me.Label51.Text = "2"
        Me.Label51.Top = 1.125!
        Me.Label51.Width = 0.2916667!
        '
        'Label52
        '
        Me.Label52.Height = 0.3854167!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 3.754861!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label52.Tag = ""
        Me.Label52.Text = "3+"
        Me.Label52.Top = 1.125!
        Me.Label52.Width = 0.2916667!
        '
        'Label53
        '
        Me.Label53.Height = 0.3854167!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 4.041667!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label53.Tag = ""
        Me.Label53.Text = "0"
        Me.Label53.Top = 1.125!
        Me.Label53.Width = 0.2916667!
        '
        'Label54
        '
        Me.Label54.Height = 0.3854167!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 4.333333!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label54.Tag = ""
        Me.Label54.Text = "1"
        Me.Label54.Top = 1.125!
        Me.Label54.Width = 0.2916667!
        '
        'Label55
        '
        Me.Label55.Height = 0.3854167!
        Me.Label55.HyperLink = Nothing
        Me.Label55.Left = 4.625!
        Me.Label55.Name = "Label55"
        Me.Label55.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label55.Tag = ""
        Me.Label55.Text = "2"
        Me.Label55.Top = 1.125!
        Me.Label55.Width = 0.2916667!
        '
        'Label56
        '
        Me.Label56.Height = 0.3854167!
        Me.Label56.HyperLink = Nothing
        Me.Label56.Left = 4.916667!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label56.Tag = ""
        Me.Label56.Text = "3"
        Me.Label56.Top = 1.125!
        Me.Label56.Width = 0.2916667!
        '
        'Label57
        '
        Me.Label57.Height = 0.3854167!
        Me.Label57.HyperLink = Nothing
        Me.Label57.Left = 5.213194!
        Me.Label57.Name = "Label57"
        Me.Label57.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label57.Tag = ""
        Me.Label57.Text = "4+"
        Me.Label57.Top = 1.125!
        Me.Label57.Width = 0.2916667!
        '
        'Label58
        '
        Me.Label58.Height = 0.3854167!
        Me.Label58.HyperLink = Nothing
        Me.Label58.Left = 5.5!
        Me.Label58.Name = "Label58"
        Me.Label58.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label58.Tag = ""
        Me.Label58.Text = "0"
        Me.Label58.Top = 1.125!
        Me.Label58.Width = 0.2916667!
        '
        'Label59
        '
        Me.Label59.Height = 0.3854167!
        Me.Label59.HyperLink = Nothing
        Me.Label59.Left = 5.796528!
        Me.Label59.Name = "Label59"
        Me.Label59.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label59.Tag = ""
        Me.Label59.Text = "1+"
        Me.Label59.Top = 1.125!
        Me.Label59.Width = 0.2916667!
        '
        'Label60
        '
        Me.Label60.Height = 0.3854167!
        Me.Label60.HyperLink = Nothing
        Me.Label60.Left = 6.083333!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label60.Tag = ""
        Me.Label60.Text = "0"
        Me.Label60.Top = 1.125!
        Me.Label60.Width = 0.2916667!
        '
        'Label61
        '
        Me.Label61.Height = 0.3854167!
        Me.Label61.HyperLink = Nothing
        Me.Label61.Left = 6.379861!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label61.Tag = ""
        Me.Label61.Text = "1+"
        Me.Label61.Top = 1.125!
        Me.Label61.Width = 0.2916667!
        '
        'Label62
        '
        Me.Label62.Height = 0.3854167!
        Me.Label62.HyperLink = Nothing
        Me.Label62.Left = 6.666667!
        Me.Label62.Name = "Label62"
        Me.Label62.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label62.Tag = ""
        Me.Label62.Text = "0"
        Me.Label62.Top = 1.125!
        Me.Label62.Width = 0.2916667!
        '
        'Label63
        '
        Me.Label63.Height = 0.3854167!
        Me.Label63.HyperLink = Nothing
        Me.Label63.Left = 6.958333!
        Me.Label63.Name = "Label63"
        Me.Label63.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label63.Tag = ""
        Me.Label63.Text = "1"
        Me.Label63.Top = 1.125!
        Me.Label63.Width = 0.2916667!
        '
        'Label64
        '
        Me.Label64.Height = 0.3854167!
        Me.Label64.HyperLink = Nothing
        Me.Label64.Left = 7.25!
        Me.Label64.Name = "Label64"
        Me.Label64.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label64.Tag = ""
        Me.Label64.Text = "2"
        Me.Label64.Top = 1.125!
        Me.Label64.Width = 0.2916667!
        '
        'Label65
        '
        Me.Label65.Height = 0.3854167!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 7.546528!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label65.Tag = ""
        Me.Label65.Text = "3+"
        Me.Label65.Top = 1.125!
        Me.Label65.Width = 0.2916667!
        '
        'Label66
        '
        Me.Label66.Height = 0.3854167!
        Me.Label66.HyperLink = Nothing
        Me.Label66.Left = 7.833333!
        Me.Label66.Name = "Label66"
        Me.Label66.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label66.Tag = ""
        Me.Label66.Text = "0"
        Me.Label66.Top = 1.125!
        Me.Label66.Width = 0.2916667!
        '
        'Label68
        '
        Me.Label68.Height = 0.3854167!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 8.416666!
        Me.Label68.Name = "Label68"
        Me.Label68.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label68.Tag = ""
        Me.Label68.Text = "med"
        Me.Label68.Top = 1.125!
        Me.Label68.Width = 0.3125!
        '
        'Box70
        '
        Me.Box70.BackColor = System.Drawing.Color.White
        Me.Box70.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box70.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box70.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box70.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box70.Height = 0.25!
        Me.Box70.Left = 2.875!
        Me.Box70.Name = "Box70"
        Me.Box70.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10!, Nothing, Nothing, Nothing, Nothing)
        Me.Box70.Tag = ""
        Me.Box70.Top = 0.875!
        Me.Box70.Width = 1.166667!
        '
        'Label71
        '
        Me.Label71.Height = 0.25!
        Me.Label71.HyperLink = Nothing
        Me.Label71.Left = 2.875!
        Me.Label71.Name = "Label71"
        Me.Label71.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label71.Tag = ""
        Me.Label71.Text = "POLIO DOSES"
        Me.Label71.Top = 0.875!
        Me.Label71.Width = 1.166667!
        '
        'Box72
        '
        Me.Box72.BackColor = System.Drawing.Color.White
        Me.Box72.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box72.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box72.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box72.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box72.Height = 0.25!
        Me.Box72.Left = 4.041667!
        Me.Box72.Name = "Box72"
        Me.Box72.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10!, Nothing, Nothing, Nothing, Nothing)
        Me.Box72.Tag = ""
        Me.Box72.Top = 0.875!
        Me.Box72.Width = 1.458333!
        '
        'Box73
        '
        Me.Box73.BackColor = System.Drawing.Color.White
        Me.Box73.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box73.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box73.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box73.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box73.Height = 0.25!
        Me.Box73.Left = 5.5!
        Me.Box73.Name = "Box73"
        Me.Box73.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10!, Nothing, Nothing, Nothing, Nothing)
        Me.Box73.Tag = ""
        Me.Box73.Top = 0.875!
        Me.Box73.Width = 0.5833333!
        '
        'Box74
        '
        Me.Box74.BackColor = System.Drawing.Color.White
        Me.Box74.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box74.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box74.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box74.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box74.Height = 0.25!
        Me.Box74.Left = 6.083333!
        Me.Box74.Name = "Box74"
        Me.Box74.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10!, Nothing, Nothing, Nothing, Nothing)
        Me.Box74.Tag = ""
        Me.Box74.Top = 0.875!
        Me.Box74.Width = 0.5833333!
        '
        'Box75
        '
        Me.Box75.BackColor = System.Drawing.Color.White
        Me.Box75.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box75.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box75.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box75.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box75.Height = 0.25!
        Me.Box75.Left = 6.666667!
        Me.Box75.Name = "Box75"
        Me.Box75.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10!, Nothing, Nothing, Nothing, Nothing)
        Me.Box75.Tag = ""
        Me.Box75.Top = 0.875!
        Me.Box75.Width = 1.166667!
        '
        'Box76
        '
        Me.Box76.BackColor = System.Drawing.Color.White
        Me.Box76.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box76.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box76.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box76.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box76.Height = 0.25!
        Me.Box76.Left = 7.833333!
        Me.Box76.Name = "Box76"
        Me.Box76.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10!, Nothing, Nothing, Nothing, Nothing)
        Me.Box76.Tag = ""
        Me.Box76.Top = 0.875!
        Me.Box76.Width = 0.5833333!
        '
        'Label78
        '
        Me.Label78.Height = 0.25!
        Me.Label78.HyperLink = Nothing
        Me.Label78.Left = 4.041667!
        Me.Label78.Name = "Label78"
        Me.Label78.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label78.Tag = ""
        Me.Label78.Text = "DTP/Td DOSES"
        Me.Label78.Top = 0.875!
        Me.Label78.Width = 1.458333!
        '
        'Label79
        '
        Me.Label79.Height = 0.25!
        Me.Label79.HyperLink = Nothing
        Me.Label79.Left = 5.5!
        Me.Label79.Name = "Label79"
        Me.Label79.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label79.Tag = ""
        Me.Label79.Text = "MMR (1)"
        Me.Label79.Top = 0.875!
        Me.Label79.Width = 0.5833333!
        '
        'Label80
        '
        Me.Label80.Height = 0.25!
        Me.Label80.HyperLink = Nothing
        Me.Label80.Left = 6.083333!
        Me.Label80.Name = "Label80"
        Me.Label80.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label80.Tag = ""
        Me.Label80.Text = "HIB (1)"
        Me.Label80.Top = 0.875!
        Me.Label80.Width = 0.5833333!
        '
        'Label81
        '
        Me.Label81.Height = 0.25!
        Me.Label81.HyperLink = Nothing
        Me.Label81.Left = 6.666667!
        Me.Label81.Name = "Label81"
        Me.Label81.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label81.Tag = ""
        Me.Label81.Text = "HEP B"
        Me.Label81.Top = 0.875!
        Me.Label81.Width = 1.166667!
        '
        'Label82
        '
        Me.Label82.Height = 0.25!
        Me.Label82.HyperLink = Nothing
        Me.Label82.Left = 7.833333!
        Me.Label82.Name = "Label82"
        Me.Label82.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label82.Tag = ""
        Me.Label82.Text = "VARICELLA" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label82.Top = 0.875!
        Me.Label82.Width = 0.5833333!
        '
        'Label84
        '
        Me.Label84.Height = 0.125!
        Me.Label84.HyperLink = Nothing
        Me.Label84.Left = 8.427084!
        Me.Label84.Name = "Label84"
        Me.Label84.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label84.Tag = ""
        Me.Label84.Text = "EXEMPT"
        Me.Label84.Top = 0.875!
        Me.Label84.Width = 2.020833!
        '
        'Label179
        '
        Me.Label179.Height = 0.1666667!
        Me.Label179.HyperLink = Nothing
        Me.Label179.Left = 0.05208349!
        Me.Label179.Name = "Label179"
        Me.Label179.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label179.Tag = ""
        Me.Label179.Text = "State of California- Health and Human Services Agency"
        Me.Label179.Top = 0!
        Me.Label179.Width = 3.083333!
        '
        'Label180
        '
        Me.Label180.Height = 0.1666667!
        Me.Label180.HyperLink = Nothing
        Me.Label180.Left = 8.34375!
        Me.Label180.Name = "Label180"
        Me.Label180.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right; ddo-char-set" &
    ": 1"
        Me.Label180.Tag = ""
        Me.Label180.Text = "California Department of Public Health"
        Me.Label180.Top = 0!
        Me.Label180.Width = 2.03125!
        '
        'Label182
        '
        Me.Label182.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label182.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label182.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label182.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label182.Height = 0.3854167!
        Me.Label182.HyperLink = Nothing
        Me.Label182.Left = 9.34375!
        Me.Label182.Name = "Label182"
        Me.Label182.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label182.Tag = ""
        Me.Label182.Text = "Health Care Pract. Counseled"
        Me.Label182.Top = 1.125!
        Me.Label182.Width = 0.5833333!
        '
        'Label183
        '
        Me.Label183.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label183.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label183.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label183.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label183.Height = 0.3854167!
        Me.Label183.HyperLink = Nothing
        Me.Label183.Left = 9.927084!
        Me.Label183.Name = "Label183"
        Me.Label183.Style = "color: Black; font-size: 6.5pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.Label183.Tag = ""
        Me.Label183.Text = "Religious Exemption"
        Me.Label183.Top = 1.125!
        Me.Label183.Width = 0.5!
        '
        'txtPageCount
        '
        Me.txtPageCount.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPageCount.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPageCount.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPageCount.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtPageCount.Height = 0.2083333!
        Me.txtPageCount.Left = 3.09375!
        Me.txtPageCount.Name = "txtPageCount"
        Me.txtPageCount.Style = "background-color: #FF9900; color: #FF9900; font-size: 8pt; font-weight: bold; te" & _
    "xt-align: center"
        Me.txtPageCount.Tag = ""
        Me.txtPageCount.Text = Nothing
        Me.txtPageCount.Top = 0.2083333!
        Me.txtPageCount.Visible = False
        Me.txtPageCount.Width = 0.2916667!
        '
        'Line365
        '
        Me.Line365.Height = 0.2916667!
        Me.Line365.Left = 10.42708!
        Me.Line365.LineWeight = 0!
        Me.Line365.Name = "Line365"
        Me.Line365.Tag = ""
        Me.Line365.Top = 0.8333333!
        Me.Line365.Width = 0!
        Me.Line365.X1 = 10.42708!
        Me.Line365.X2 = 10.42708!
        Me.Line365.Y1 = 0.8333333!
        Me.Line365.Y2 = 1.125!
        '
        'Label366
        '
        Me.Label366.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label366.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label366.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label366.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label366.Height = 0.125!
        Me.Label366.HyperLink = Nothing
        Me.Label366.Left = 9.052084!
        Me.Label366.Name = "Label366"
        Me.Label366.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label366.Tag = ""
        Me.Label366.Text = "Type of personal beliefs exemption"
        Me.Label366.Top = 1.0!
        Me.Label366.Width = 1.375!
        '
        'Label368
        '
        Me.Label368.Height = 0.21875!
        Me.Label368.HyperLink = Nothing
        Me.Label368.Left = 5.266!
        Me.Label368.Name = "Label368"
        Me.Label368.Style = "color: Black; font-weight: normal; text-align: left; text-decoration: underline"
        Me.Label368.Tag = ""
        Me.Label368.Text = "TOTAL NUMBER"
        Me.Label368.Top = 0.6670001!
        Me.Label368.Width = 1.312167!
        '
        'ReportInfo1
        '
        Me.ReportInfo1.FormatString = "Page {PageNumber} of {PageCount}"
        Me.ReportInfo1.Height = 0.2!
        Me.ReportInfo1.Left = 0.131!
        Me.ReportInfo1.Name = "ReportInfo1"
        Me.ReportInfo1.Style = ""
        Me.ReportInfo1.Top = 0.467!
        Me.ReportInfo1.Width = 1.489!
        '
        'Detail1
        '
        Me.Detail1.BackColor = System.Drawing.Color.White
        Me.Detail1.CanGrow = False
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtChildID, Me.txtChildName, Me.Text129, Me.Label130, Me.Label131, Me.Label132, Me.Label133, Me.Label134, Me.Label135, Me.Label136, Me.Label137, Me.Label138, Me.Label139, Me.Label140, Me.Label141, Me.Label142, Me.Label143, Me.Label144, Me.Label145, Me.Label146, Me.Label147, Me.Label148, Me.Label149, Me.Text150, Me.Text128, Me.Text186, Me.Text187, Me.Text184})
        Me.Detail1.Height = 0.2083333!
        Me.Detail1.KeepTogether = True
        Me.Detail1.Name = "Detail1"
        '
        'txtChildID
        '
        Me.txtChildID.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildID.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildID.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildID.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildID.DataField = "ChildID"
        Me.txtChildID.Height = 0.2083333!
        Me.txtChildID.Left = 0.05208349!
        Me.txtChildID.Name = "txtChildID"
        Me.txtChildID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" & _
    "ign: center"
        Me.txtChildID.Tag = ""
        Me.txtChildID.Text = "ChildID"
        Me.txtChildID.Top = 0!
        Me.txtChildID.Width = 1.645833!
        '
        'txtChildName
        '
        Me.txtChildName.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildName.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildName.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildName.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildName.CanGrow = False
        Me.txtChildName.DataField = "ChildName"
        Me.txtChildName.Height = 0.2083333!
        Me.txtChildName.Left = 0.05208349!
        Me.txtChildName.Name = "txtChildName"
        Me.txtChildName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" & _
    "-align: center; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtChildName.Tag = ""
        Me.txtChildName.Text = "=FixName([LastName] & ', ',[FirstName])"
        Me.txtChildName.Top = 0!
        Me.txtChildName.Width = 1.65625!
        '
        'Text129
        '
        Me.Text129.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text129.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text129.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text129.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Text129.DataField = "FollowUp"
        Me.Text129.Height = 0.2083333!
        Me.Text129.Left = 2.447917!
        Me.Text129.Name = "Text129"
        Me.Text129.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
    "align: center; ddo-char-set: 1"
        Me.Text129.Tag = ""
        Me.Text129.Text = "FollowUp"
        Me.Text129.Top = 0!
        Me.Text129.Width = 0.4270833!
        '
        'Label130
        '
        Me.Label130.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label130.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label130.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label130.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label130.DataField = "Polio0"
        Me.Label130.Height = 0.2083333!
        Me.Label130.Left = 2.875!
        Me.Label130.Name = "Label130"
        Me.Label130.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
    "align: center; ddo-char-set: 1"
        Me.Label130.Tag = ""
        Me.Label130.Text = "Polio0"
        Me.Label130.Top = 0!
        Me.Label130.Width = 0.2916667!
        '
        'Label131
        '
        Me.Label131.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label131.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label131.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label131.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label131.DataField = "Polio1"
        Me.Label131.Height = 0.2083333!
        Me.Label131.Left = 3.166667!
        Me.Label131.Name = "Label131"
        Me.Label131.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
    "align: center; ddo-char-set: 1"
        Me.Label131.Tag = ""
        Me.Label131.Text = "Polio1"
        Me.Label131.Top = 0!
        Me.Label131.Width = 0.2916667!
        '
        'Label132
        '
        Me.Label132.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label132.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label132.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label132.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label132.DataField = "Polio2"
        Me.Label132.Height = 0.2083333!
        Me.Label132.Left = 3.458333!
        Me.Label132.Name = "Label132"
        Me.Label132.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
    "align: center; ddo-char-set: 1"
        Me.Label132.Tag = ""
        Me.Label132.Text = "Polio2"
        Me.Label132.Top = 0!
        Me.Label132.Width = 0.2916667!
        '
        'Label133
        '
        Me.Label133.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label133.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label133.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label133.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label133.DataField = "Polio3"
        Me.Label133.Height = 0.2083333!
        Me.Label133.Left = 3.75!
        Me.Label133.Name = "Label133"
        Me.Label133.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" & _
    "align: center; ddo-char-set: 1"
        Me.Label133.Tag = ""
        Me.Label133.Text = "Polio3"
        Me.Label133.Top = 0!
        Me.Label133.Width = 0.2916667!
        '
        'Label134
        '
        Me.Label134.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label134.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label134.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    End Sub

End Class
