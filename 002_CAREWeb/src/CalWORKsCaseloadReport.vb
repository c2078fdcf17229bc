Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.Document.Section
Imports System.Drawing

Partial Public Class CalWORKsCaseloadReport
    Inherits SectionReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CalWORKsCaseloadReport))
        Me.Box455.Height = 0.2916667!
        Me.Box455.Left = 1.75!
        Me.Box455.LineWeight = 0!
        Me.Box455.Name = "Box455"
        Me.Box455.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box455.Tag = ""
        Me.Box455.Top = 5.895833!
        Me.Box455.Width = 0.5!
        '
        'Box456
        '
        Me.Box456.BackColor = System.Drawing.Color.White
        Me.Box456.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box456.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box456.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box456.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box456.Height = 0.2916667!
        Me.Box456.Left = 2.25!
        Me.Box456.LineWeight = 0!
        Me.Box456.Name = "Box456"
        Me.Box456.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box456.Tag = ""
        Me.Box456.Top = 5.895833!
        Me.Box456.Width = 0.5!
        '
        'Box457
        '
        Me.Box457.BackColor = System.Drawing.Color.White
        Me.Box457.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box457.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box457.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box457.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box457.Height = 0.2916667!
        Me.Box457.Left = 2.75!
        Me.Box457.LineWeight = 0!
        Me.Box457.Name = "Box457"
        Me.Box457.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box457.Tag = ""
        Me.Box457.Top = 5.895833!
        Me.Box457.Width = 0.5!
        '
        'Box458
        '
        Me.Box458.BackColor = System.Drawing.Color.White
        Me.Box458.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box458.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box458.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box458.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box458.Height = 0.2916667!
        Me.Box458.Left = 3.25!
        Me.Box458.LineWeight = 0!
        Me.Box458.Name = "Box458"
        Me.Box458.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box458.Tag = ""
        Me.Box458.Top = 5.895833!
        Me.Box458.Width = 0.5!
        '
        'Box459
        '
        Me.Box459.BackColor = System.Drawing.Color.White
        Me.Box459.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box459.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box459.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box459.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box459.Height = 0.2916667!
        Me.Box459.Left = 3.75!
        Me.Box459.LineWeight = 0!
        Me.Box459.Name = "Box459"
        Me.Box459.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box459.Tag = ""
        Me.Box459.Top = 5.895833!
        Me.Box459.Width = 0.5!
        '
        'Box460
        '
        Me.Box460.BackColor = System.Drawing.Color.White
        Me.Box460.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box460.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box460.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box460.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box460.Height = 0.2916667!
        Me.Box460.Left = 4.25!
        Me.Box460.LineWeight = 0!
        Me.Box460.Name = "Box460"
        Me.Box460.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box460.Tag = ""
        Me.Box460.Top = 5.895833!
        Me.Box460.Width = 0.5!
        '
        'Box461
        '
        Me.Box461.BackColor = System.Drawing.Color.White
        Me.Box461.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box461.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box461.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box461.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box461.Height = 0.2916667!
        Me.Box461.Left = 4.75!
        Me.Box461.LineWeight = 0!
        Me.Box461.Name = "Box461"
        Me.Box461.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box461.Tag = ""
        Me.Box461.Top = 5.895833!
        Me.Box461.Width = 0.5!
        '
        'Box462
        '
        Me.Box462.BackColor = System.Drawing.Color.White
        Me.Box462.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box462.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box462.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box462.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box462.Height = 0.2916667!
        Me.Box462.Left = 5.25!
        Me.Box462.LineWeight = 0!
        Me.Box462.Name = "Box462"
        Me.Box462.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box462.Tag = ""
        Me.Box462.Top = 5.895833!
        Me.Box462.Width = 0.5!
        '
        'Box463
        '
        Me.Box463.BackColor = System.Drawing.Color.White
        Me.Box463.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box463.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box463.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box463.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box463.Height = 0.2916667!
        Me.Box463.Left = 5.75!
        Me.Box463.LineWeight = 0!
        Me.Box463.Name = "Box463"
        Me.Box463.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box463.Tag = ""
        Me.Box463.Top = 5.896!
        Me.Box463.Width = 0.5!
        '
        'Box464
        '
        Me.Box464.BackColor = System.Drawing.Color.White
        Me.Box464.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box464.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box464.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box464.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box464.Height = 0.2916667!
        Me.Box464.Left = 6.25!
        Me.Box464.LineWeight = 0!
        Me.Box464.Name = "Box464"
        Me.Box464.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box464.Tag = ""
        Me.Box464.Top = 5.895833!
        Me.Box464.Width = 0.6666667!
        '
        'Box465
        '
        Me.Box465.BackColor = System.Drawing.Color.White
        Me.Box465.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box465.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box465.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box465.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box465.Height = 0.2916667!
        Me.Box465.Left = 0.25!
        Me.Box465.LineWeight = 0!
        Me.Box465.Name = "Box465"
        Me.Box465.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box465.Tag = ""
        Me.Box465.Top = 5.895833!
        Me.Box465.Width = 0.5!
        '
        'Box466
        '
        Me.Box466.BackColor = System.Drawing.Color.White
        Me.Box466.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box466.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box466.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box466.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box466.Height = 0.2916667!
        Me.Box466.Left = 0.75!
        Me.Box466.LineWeight = 0!
        Me.Box466.Name = "Box466"
        Me.Box466.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box466.Tag = ""
        Me.Box466.Top = 5.895833!
        Me.Box466.Width = 0.5!
        '
        'Box467
        '
        Me.Box467.BackColor = System.Drawing.Color.White
        Me.Box467.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box467.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box467.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box467.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box467.Height = 0.2916667!
        Me.Box467.Left = 1.25!
        Me.Box467.LineWeight = 0!
        Me.Box467.Name = "Box467"
        Me.Box467.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box467.Tag = ""
        Me.Box467.Top = 5.895833!
        Me.Box467.Width = 0.5!
        '
        'Label495
        '
        Me.Label495.Height = 0.1875!
        Me.Label495.HyperLink = Nothing
        Me.Label495.Left = 0.115!
        Me.Label495.Name = "Label495"
        Me.Label495.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.Label495.Tag = ""
        Me.Label495.Text = "Comments:"
        Me.Label495.Top = 11.59908!
        Me.Label495.Width = 0.6666667!
        '
        'Box186
        '
        Me.Box186.BackColor = System.Drawing.Color.White
        Me.Box186.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box186.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box186.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box186.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box186.Height = 1.041667!
        Me.Box186.Left = 0.1045833!
        Me.Box186.LineWeight = 0!
        Me.Box186.Name = "Box186"
        Me.Box186.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(10!, Single), Nothing, Nothing, Nothing, Nothing)
        Me.Box186.Tag = ""
        Me.Box186.Top = 11.922!
        Me.Box186.Width = 7.416667!
        '
        'Label187
        '
        Me.Label187.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label187.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label187.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label187.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label187.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label187.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label187.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label187.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label187.Height = 0.2916667!
        Me.Label187.HyperLink = Nothing
        Me.Label187.Left = 0.1045833!
        Me.Label187.Name = "Label187"
        Me.Label187.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label187.Tag = ""
        Me.Label187.Text = "NAME OF PERSON COMPLETING FORM"
        Me.Label187.Top = 12.38033!
        Me.Label187.Width = 3.25!
        '
        'Label188
        '
        Me.Label188.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label188.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label188.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label188.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label188.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label188.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label188.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label188.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label188.Height = 0.2916667!
        Me.Label188.HyperLink = Nothing
        Me.Label188.Left = 0.1045833!
        Me.Label188.Name = "Label188"
        Me.Label188.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label188.Tag = ""
        Me.Label188.Text = "E-MAIL ADDRESS"
        Me.Label188.Top = 12.672!
        Me.Label188.Width = 3.25!
        '
        'Label189
        '
        Me.Label189.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label189.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label189.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label189.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label189.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label189.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label189.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label189.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label189.Height = 0.2916667!
        Me.Label189.HyperLink = Nothing
        Me.Label189.Left = 3.354584!
        Me.Label189.Name = "Label189"
        Me.Label189.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label189.Tag = ""
        Me.Label189.Text = "E-MAIL ADDRESS"
        Me.Label189.Top = 12.38033!
        Me.Label189.Width = 3.25!
        '
        'Label190
        '
        Me.Label190.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label190.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label190.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label190.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label190.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label190.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label190.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label190.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label190.Height = 0.2916667!
        Me.Label190.HyperLink = Nothing
        Me.Label190.Left = 3.354584!
        Me.Label190.Name = "Label190"
        Me.Label190.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label190.Tag = ""
        Me.Label190.Text = "TELEPHONE NUMBER"
        Me.Label190.Top = 12.672!
        Me.Label190.Width = 2.166667!
        '
        'Label191
        '
        Me.Label191.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label191.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label191.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label191.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label191.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label191.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label191.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label191.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label191.Height = 0.2916667!
        Me.Label191.HyperLink = Nothing
        Me.Label191.Left = 5.521249!
        Me.Label191.Name = "Label191"
        Me.Label191.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label191.Tag = ""
        Me.Label191.Text = "FAX NUMBER"
        Me.Label191.Top = 12.672!
        Me.Label191.Width = 2.0!
        '
        'Label192
        '
        Me.Label192.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label192.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label192.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label192.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label192.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label192.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label192.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label192.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label192.Height = 0.2916667!
        Me.Label192.HyperLink = Nothing
        Me.Label192.Left = 6.604583!
        Me.Label192.Name = "Label192"
        Me.Label192.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label192.Tag = ""
        Me.Label192.Text = "DATE"
        Me.Label192.Top = 12.38033!
        Me.Label192.Width = 0.9166667!
        '
        'Label194
        '
        Me.Label194.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label194.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label194.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label194.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label194.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label194.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label194.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label194.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label194.Height = 0.4583333!
        Me.Label194.HyperLink = Nothing
        Me.Label194.Left = 6.604583!
        Me.Label194.Name = "Label194"
        Me.Label194.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label194.Tag = ""
        Me.Label194.Text = "DATE"
        Me.Label194.Top = 11.922!
        Me.Label194.Width = 0.9166667!
        '
        'Label195
        '
        Me.Label195.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label195.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label195.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label195.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label195.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label195.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label195.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label195.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label195.Height = 0.4583333!
        Me.Label195.HyperLink = Nothing
        Me.Label195.Left = 0.1045833!
        Me.Label195.Name = "Label195"
        Me.Label195.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label195.Tag = ""
        Me.Label195.Text = "CERTIFICATION"
        Me.Label195.Top = 11.922!
        Me.Label195.Width = 3.25!
        '
        'Label196
        '
        Me.Label196.Border.BottomColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label196.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label196.Border.LeftColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label196.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label196.Border.RightColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label196.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label196.Border.TopColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label196.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label196.Height = 0.4583333!
        Me.Label196.HyperLink = Nothing
        Me.Label196.Left = 3.354584!
        Me.Label196.Name = "Label196"
        Me.Label196.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label196.Tag = ""
        Me.Label196.Text = "NAME OF PERSON CERTIFYING FORM"
        Me.Label196.Top = 11.922!
        Me.Label196.Width = 3.25!
        '
        'Label197
        '
        Me.Label197.Height = 0.15625!
        Me.Label197.HyperLink = Nothing
        Me.Label197.Left = 0.9795833!
        Me.Label197.Name = "Label197"
        Me.Label197.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label197.Tag = ""
        Me.Label197.Text = "-- I hereby certify that, to the best of my knowledge"
        Me.Label197.Top = 11.93241!
        Me.Label197.Width = 2.364583!
        '
        'Label198
        '
        Me.Label198.Height = 0.28125!
        Me.Label198.HyperLink = Nothing
        Me.Label198.Left = 0.1045833!
        Me.Label198.Name = "Label198"
        Me.Label198.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label198.Tag = ""
        Me.Label198.Text = "and belief, the information contained in this report is correct and complete."
        Me.Label198.Top = 12.06783!
        Me.Label198.Width = 3.239583!
        '
        'Text496
        '
        Me.Text496.DataField = "Stage2ServicesCurrent"
        Me.Text496.Height = 0.15625!
        Me.Text496.Left = 6.041667!
        Me.Text496.Name = "Text496"
        Me.Text496.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.Text496.Tag = ""
        Me.Text496.Text = "Stage2ServicesCurrent"
        Me.Text496.Top = 0.4583333!
        Me.Text496.Width = 1.375!
        '
        'Text499
        '
        Me.Text499.DataField = "Stage2ServicesNewCurrent"
        Me.Text499.Height = 0.15625!
        Me.Text499.Left = 6.041667!
        Me.Text499.Name = "Text499"
        Me.Text499.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.Text499.Tag = ""
        Me.Text499.Text = "Stage2ServicesNewCurrent"
        Me.Text499.Top = 0.6666667!
        Me.Text499.Width = 1.375!
        '
        'Text500
        '
        Me.Text500.DataField = "Stage2NonTransferFromStage1Current"
        Me.Text500.Height = 0.15625!
        Me.Text500.Left = 6.041667!
        Me.Text500.Name = "Text500"
        Me.Text500.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.Text500.Tag = ""
        Me.Text500.Text = "Stage2NonTransferFromStage1Current"
        Me.Text500.Top = 0.875!
        Me.Text500.Width = 1.375!
        '
        'Text515
        '
        Me.Text515.CanGrow = False
        Me.Text515.DataField = "TotalStage2Payments"
        Me.Text515.Height = 0.1666667!
        Me.Text515.Left = 6.041667!
        Me.Text515.Name = "Text515"
        Me.Text515.OutputFormat = resources.GetString("Text515.OutputFormat")
        Me.Text515.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.Text515.Tag = ""
        Me.Text515.Text = "TotalStage2Payments"
        Me.Text515.Top = 1.166667!
        Me.Text515.Width = 1.375!
        '
        'Text516
        '
        Me.Text516.DataField = "TotalChildMonthsStage2"
        Me.Text516.Height = 0.1666667!
        Me.Text516.Left = 6.041667!
        Me.Text516.Name = "Text516"
        Me.Text516.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.Text516.Tag = ""
        Me.Text516.Text = "TotalChildMonthsStage2"
        Me.Text516.Top = 1.375!
        Me.Text516.Width = 1.375!
        '
        'Text518
        '
        Me.Text518.DataField = "Month1"
        Me.Text518.Height = 0.1458333!
        Me.Text518.Left = 0.7916667!
        Me.Text518.Name = "Text518"
        Me.Text518.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.Text518.Tag = ""
        Me.Text518.Text = "Month1"
        Me.Text518.Top = 2.333333!
        Me.Text518.Width = 0.71875!
        '
        'Text519
        '
        Me.Text519.DataField = "Month2"
        Me.Text519.Height = 0.1458333!
        Me.Text519.Left = 2.166667!
        Me.Text519.Name = "Text519"
        Me.Text519.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.Text519.Tag = ""
        Me.Text519.Text = "Month2"
        Me.Text519.Top = 2.333333!
        Me.Text519.Width = 0.71875!
        '
        'Text520
        '
        Me.Text520.DataField = "Month3"
        Me.Text520.Height = 0.1458333!
        Me.Text520.Left = 0.7916667!
        Me.Text520.Name = "Text520"
        Me.Text520.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.Text520.Tag = ""
        Me.Text520.Text = "Month3"
        Me.Text520.Top = 2.5!
        Me.Text520.Width = 0.71875!
        '
        'Text521
        '
        Me.Text521.DataField = "Month4"
        Me.Text521.Height = 0.1458333!
        Me.Text521.Left = 2.166667!
        Me.Text521.Name = "Text521"
        Me.Text521.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.Text521.Tag = ""
        Me.Text521.Text = "Month4"
        Me.Text521.Top = 2.5!
        Me.Text521.Width = 0.71875!
        '
        'Text522
        '
        Me.Text522.DataField = "Month5"
        Me.Text522.Height = 0.1458333!
        Me.Text522.Left = 0.7916667!
        Me.Text522.Name = "Text522"
        Me.Text522.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.Text522.Tag = ""
        Me.Text522.Text = "Month5"
        Me.Text522.Top = 2.666667!
        Me.Text522.Width = 0.71875!
        '
        'Text523
        '
        Me.Text523.DataField = "Month6"
        Me.Text523.Height = 0.1458333!
        Me.Text523.Left = 2.166667!
        Me.Text523.Name = "Text523"
        Me.Text523.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.Text523.Tag = ""
        Me.Text523.Text = "Month6"
        Me.Text523.Top = 2.666667!
        Me.Text523.Width = 0.71875!
        '
        'Text524
        '
        Me.Text524.DataField = "Month7"
        Me.Text524.Height = 0.1458333!
        Me.Text524.Left = 0.7916667!
        Me.Text524.Name = "Text524"
        Me.Text524.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.Text524.Tag = ""
        Me.Text524.Text = "Month7"
        Me.Text524.Top = 2.833333!
        Me.Text524.Width = 0.71875!
        '
        'Text525
        '
        Me.Text525.DataField = "Month8"
        Me.Text525.Height = 0.1458333!
        Me.Text525.Left = 2.166667!
        Me.Text525.Name = "Text525"
        Me.Text525.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.Text525.Tag = ""
        Me.Text525.Text = "Month8"
        Me.Text525.Top = 2.833333!
        Me.Text525.Width = 0.71875!
        '
        'Text526
        '
        Me.Text526.DataField = "Month9"
        Me.Text526.Height = 0.1458333!
        Me.Text526.Left = 0.7916667!
        Me.Text526.Name = "Text526"
        Me.Text526.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.Text526.Tag = ""
        Me.Text526.Text = "Month9"
        Me.Text526.Top = 3.0!
        Me.Text526.Width = 0.71875!
        '
        'Text527
        '
        Me.Text527.DataField = "Month10"
        Me.Text527.Height = 0.1458333!
        Me.Text527.Left = 2.166667!
        Me.Text527.Name = "Text527"
        Me.Text527.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.Text527.Tag = ""
        Me.Text527.Text = "Month10"
        Me.Text527.Top = 3.0!
        Me.Text527.Width = 0.71875!
        '
        'Text528
        '
        Me.Text528.DataField = "Month11"
        Me.Text528.Height = 0.1458333!
        Me.Text528.Left = 0.7916667!
        Me.Text528.Name = "Text528"
        Me.Text528.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.Text528.Tag = ""
        Me.Text528.Text = "Month11"
        Me.Text528.Top = 3.166667!
        Me.Text528.Width = 0.71875!
        '
        'Text529
        '
        Me.Text529.DataField = "Month12"
        Me.Text529.Height = 0.1458333!
        Me.Text529.Left = 2.166667!
        Me.Text529.Name = "Text529"
        Me.Text529.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.Text529.Tag = ""
        Me.Text529.Text = "Month12"
        Me.Text529.Top = 3.166667!
        Me.Text529.Width = 0.71875!
        '
        'Text530
        '
        Me.Text530.DataField = "Month13"
        Me.Text530.Height = 0.1458333!
        Me.Text530.Left = 3.833333!
        Me.Text530.Name = "Text530"
        Me.Text530.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.Text530.Tag = ""
        Me.Text530.Text = "Month13"
        Me.Text530.Top = 2.333333!
        Me.Text530.Width = 0.71875!
        '
        'Text531
        '
        Me.Text531.DataField = "Month14"
        Me.Text531.Height = 0.1458333!
        Me.Text531.Left = 5.208333!
        Me.Text531.Name = "Text531"
        Me.Text531.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.Text531.Tag = ""
        Me.Text531.Text = "Month14"
        Me.Text531.Top = 2.333333!
        Me.Text531.Width = 0.71875!
        '
        'Text532
        '
        Me.Text532.DataField = "Month15"
        Me.Text532.Height = 0.1458333!
        Me.Text532.Left = 3.833333!
        Me.Text532.Name = "Text532"
        Me.Text532.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.Text532.Tag = ""
        Me.Text532.Text = "Month15"
        Me.Text532.Top = 2.5!
        Me.Text532.Width = 0.71875!
        '
        'Text533
        '
        Me.Text533.DataField = "Month16"
        Me.Text533.Height = 0.1458333!
        Me.Text533.Left = 5.208333!
        Me.Text533.Name = "Text533"
        Me.Text533.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.Text533.Tag = ""
        Me.Text533.Text = "Month16"
        Me.Text533.Top = 2.5!
        Me.Text533.Width = 0.71875!
        '
        'Text534
        '
        Me.Text534.DataField = "Month17"
        Me.Text534.Height = 0.1458333!
        Me.Text534.Left = 3.833333!
        Me.Text534.Name = "Text534"
        Me.Text534.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.Text534.Tag = ""
        Me.Text534.Text = "Month17"
        Me.Text534.Top = 2.666667!
        Me.Text534.Width = 0.71875!
        '
        'Text535
        '
        Me.Text535.DataField = "Month18"
        Me.Text535.Height = 0.1458333!
        Me.Text535.Left = 5.208333!
        Me.Text535.Name = "Text535"
        Me.Text535.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.Text535.Tag = ""
        Me.Text535.Text = "Month18"
        Me.Text535.Top = 2.666667!
        Me.Text535.Width = 0.71875!
        '
        'Text536
        '
        Me.Text536.DataField = "Month19"
        Me.Text536.Height = 0.1458333!
        Me.Text536.Left = 3.833333!
        Me.Text536.Name = "Text536"
        Me.Text536.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.Text536.Tag = ""
        Me.Text536.Text = "Month19"
        Me.Text536.Top = 2.833333!
        Me.Text536.Width = 0.71875!
        '
        'Text537
        '
        Me.Text537.DataField = "Month20"
        Me.Text537.Height = 0.1458333!
        Me.Text537.Left = 5.208333!
        Me.Text537.Name = "Text537"
        Me.Text537.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.Text537.Tag = ""
        Me.Text537.Text = "Month20"
        Me.Text537.Top = 2.833333!
        Me.Text537.Width = 0.71875!
        '
        'Text538
        '
        Me.Text538.DataField = "Month21"
        Me.Text538.Height = 0.1458333!
        Me.Text538.Left = 3.833333!
        Me.Text538.Name = "Text538"
        Me.Text538.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        Me.Text538.Tag = ""
        Me.Text538.Text = "Month21"
        Me.Text538.Top = 3.0!
        Me.Text538.Width = 0.71875!
        '
        'Text539
        '
        Me.Text539.DataField = "Month22"

    End Sub

End Class
