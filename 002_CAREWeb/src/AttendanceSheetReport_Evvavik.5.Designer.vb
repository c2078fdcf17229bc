Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class AttendanceSheetReport_Evvavik
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.Text446.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
            "pt; font-weight: normal; text-align: left"
        Me.Text446.Tag = ""
        Me.Text446.Text = "=[ProviderAddress1] & "" "" & [ProviderAddress2] & "" "" & [ProviderCity] & "" "" & [P" &
            "roviderZipCode]"
        Me.Text446.Top = 2.0!
        Me.Text446.Width = 3.5!
        Me.Box530.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box530.Height = 0.625!
        Me.Box530.Left = 0.0!
        Me.Box530.LineWeight = 0.0!
        Me.Box530.Name = "Box530"
        Me.Box530.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box530.Tag = ""
        Me.Box530.Top = 0.802!
        Me.Box530.Width = 7.5!
        Me.Line482.Height = 0.614583!
        Me.Line482.Left = 2.458333!
        Me.Line482.LineWeight = 0.0!
        Me.Line482.Name = "Line482"
        Me.Line482.Tag = ""
        Me.Line482.Top = 0.8125!
        Me.Line482.Width = 0.0!
        Me.Line482.X1 = 2.458333!
        Me.Line482.X2 = 2.458333!
        Me.Line482.Y1 = 0.8125!
        Me.Line482.Y2 = 1.427083!
        Me.Line485.Height = 0.614583!
        Me.Line485.Left = 5.458333!
        Me.Line485.LineWeight = 0.0!
        Me.Line485.Name = "Line485"
        Me.Line485.Tag = ""
        Me.Line485.Top = 0.8125!
        Me.Line485.Width = 0.0!
        Me.Line485.X1 = 5.458333!
        Me.Line485.X2 = 5.458333!
        Me.Line485.Y1 = 0.8125!
        Me.Line485.Y2 = 1.427083!
        Me.Text492.CanGrow = False
        Me.Text492.DataField = "SpecialistName"
        Me.Text492.Height = 0.1666667!
        Me.Text492.Left = 3.146!
        Me.Text492.Name = "Text492"
        Me.Text492.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
            "pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.Text492.Tag = ""
        Me.Text492.Text = "SpecialistName"
        Me.Text492.Top = 1.0!
        Me.Text492.Width = 2.2915!
        Me.Label494.Height = 0.1666667!
        Me.Label494.HyperLink = Nothing
        Me.Label494.Left = 0.04166668!
        Me.Label494.Name = "Label494"
        Me.Label494.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
            "t-align: left"
        Me.Label494.Tag = "Spanish=0"
        Me.Label494.Text = "Program:"
        Me.Label494.Top = 1.208333!
        Me.Label494.Width = 0.5416667!
        Me.Text495.CanGrow = False
        Me.Text495.DataField = "ProgramDisplay"
        Me.Text495.Height = 0.1666667!
        Me.Text495.Left = 0.583!
        Me.Text495.Name = "Text495"
        Me.Text495.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
            "pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.Text495.Tag = ""
        Me.Text495.Text = "ProgramDisplay"
        Me.Text495.Top = 1.208333!
        Me.Text495.Width = 1.833667!
        Me.Text581.CanGrow = False
        Me.Text581.DataField = "ProviderAPID"
        Me.Text581.Height = 0.1666667!
        Me.Text581.Left = 0.875!
        Me.Text581.Name = "Text581"
        Me.Text581.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
            "pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.Text581.Tag = ""
        Me.Text581.Text = "ProviderAPID"
        Me.Text581.Top = 1.020833!
        Me.Text581.Width = 1.541667!
        Me.Label582.Height = 0.1666667!
        Me.Label582.HyperLink = Nothing
        Me.Label582.Left = 0.04166668!
        Me.Label582.Name = "Label582"
        Me.Label582.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
            "t-align: left"
        Me.Label582.Tag = "Spanish=0"
        Me.Label582.Text = "Provider APID:"
        Me.Label582.Top = 1.020833!
        Me.Label582.Width = 0.875!
        Me.Line583.Height = 0.0!
        Me.Line583.Left = 0.08333334!
        Me.Line583.LineWeight = 0.0!
        Me.Line583.Name = "Line583"
        Me.Line583.Tag = ""
        Me.Line583.Top = 1.0!
        Me.Line583.Width = 7.416667!
        Me.Line583.X1 = 0.08333334!
        Me.Line583.X2 = 7.5!
        Me.Line583.Y1 = 1.0!
        Me.Line583.Y2 = 1.0!
        Me.Text584.CanGrow = False
        Me.Text584.DataField = "ProviderType"
        Me.Text584.Height = 0.1666667!
        Me.Text584.Left = 3.5!
        Me.Text584.Name = "Text584"
        Me.Text584.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
            "pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.Text584.Tag = ""
        Me.Text584.Text = "ProviderType"
        Me.Text584.Top = 1.208333!
        Me.Text584.Width = 1.916667!
        Me.Label585.Height = 0.15625!
        Me.Label585.HyperLink = Nothing
        Me.Label585.Left = 2.5!
        Me.Label585.Name = "Label585"
        Me.Label585.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
            "t-align: left"
        Me.Label585.Tag = "Spanish=1"
        Me.Label585.Text = "Tipo de Proveedor :"
        Me.Label585.Top = 1.197917!
        Me.Label585.Width = 1.083333!
        Me.Label586.Height = 0.1666667!
        Me.Label586.HyperLink = Nothing
        Me.Label586.Left = 5.5!
        Me.Label586.Name = "Label586"
        Me.Label586.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
            "t-align: left"
        Me.Label586.Tag = "Spanish=1"
        Me.Label586.Text = "Proveedor ID:"
        Me.Label586.Top = 1.197917!
        Me.Label586.Width = 0.7916667!
        Me.Text587.CanGrow = False
        Me.Text587.DataField = "ProviderID"
        Me.Text587.Height = 0.1666667!
        Me.Text587.Left = 6.375!
        Me.Text587.Name = "Text587"
        Me.Text587.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
            "pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.Text587.Tag = ""
        Me.Text587.Text = "ProviderID"
        Me.Text587.Top = 1.197917!
        Me.Text587.Width = 1.083333!
        Me.Label670.Height = 0.1666667!
        Me.Label670.HyperLink = Nothing
        Me.Label670.Left = 5.5!
        Me.Label670.Name = "Label670"
        Me.Label670.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
            "t-align: left"
        Me.Label670.Tag = "Spanish=1"
        Me.Label670.Text = "Famelia ID:"
        Me.Label670.Top = 1.010417!
        Me.Label670.Width = 0.7916667!
        Me.Text671.CanGrow = False
        Me.Text671.DataField = "FamilyID"
        Me.Text671.Height = 0.1666667!
        Me.Text671.Left = 6.333333!
        Me.Text671.Name = "Text671"
        Me.Text671.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
            "pt; font-weight: normal; text-align: left; white-space: nowrap"
        Me.Text671.Tag = ""
        Me.Text671.Text = "FamilyID"
        Me.Text671.Top = 1.010417!
        Me.Text671.Width = 1.104167!
        Me.Line673.Height = 0.0!
        Me.Line673.Left = 0.0!
        Me.Line673.LineWeight = 0.0!
        Me.Line673.Name = "Line673"
        Me.Line673.Tag = ""
        Me.Line673.Top = 1.1875!
        Me.Line673.Width = 7.5!
        Me.Line673.X1 = 0.0!
        Me.Line673.X2 = 7.5!
        Me.Line673.Y1 = 1.1875!
        Me.Line673.Y2 = 1.1875!
        Me.Label674.Height = 0.15625!
        Me.Label674.HyperLink = Nothing
        Me.Label674.Left = 0.04166668!
        Me.Label674.Name = "Label674"
        Me.Label674.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
            "t-align: left"
        Me.Label674.Tag = "Spanish=0"
        Me.Label674.Text = "Parent:"
        Me.Label674.Top = 0.7916667!
        Me.Label674.Width = 0.7916667!
        Me.Label675.Height = 0.15625!
        Me.Label675.HyperLink = Nothing
        Me.Label675.Left = 0.04166668!
        Me.Label675.Name = "Label675"
        Me.Label675.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
            "t-align: left"
        Me.Label675.Tag = "Spanish=1"
        Me.Label675.Text = "Proveedor APID:"
        Me.Label675.Top = 1.0!
        Me.Label675.Width = 0.8854167!
        Me.Label676.Height = 0.1666667!
        Me.Label676.HyperLink = Nothing
        Me.Label676.Left = 0.04166668!
        Me.Label676.Name = "Label676"
        Me.Label676.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
            "t-align: left"
        Me.Label676.Tag = "Spanish=1"
        Me.Label676.Text = "Programa:"
        Me.Label676.Top = 1.208333!
        Me.Label676.Width = 0.625!
        Me.Label677.Height = 0.1666667!
        Me.Label677.HyperLink = Nothing
        Me.Label677.Left = 0.04166668!
        Me.Label677.Name = "Label677"
        Me.Label677.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
            "t-align: left"
        Me.Label677.Tag = "Spanish=0"
        Me.Label677.Text = "Program:"
        Me.Label677.Top = 1.208333!
        Me.Label677.Width = 0.625!
        Me.Label678.Height = 0.1666667!
        Me.Label678.HyperLink = Nothing
        Me.Label678.Left = 2.5!
        Me.Label678.Name = "Label678"
        Me.Label678.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
            "t-align: left"
        Me.Label678.Tag = "Spanish=0"
        Me.Label678.Text = "Child:"
        Me.Label678.Top = 0.8333333!
        Me.Label678.Width = 0.5!
        Me.Label681.Height = 0.15625!
        Me.Label681.HyperLink = Nothing
        Me.Label681.Left = 2.5!
        Me.Label681.Name = "Label681"
        Me.Label681.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
            "t-align: left"
        Me.Label681.Tag = "Spanish=0"
        Me.Label681.Text = "Provider Type :"
        Me.Label681.Top = 1.208333!
        Me.Label681.Width = 1.083333!
        Me.Label682.Height = 0.1666667!
        Me.Label682.HyperLink = Nothing
        Me.Label682.Left = 5.5!
        Me.Label682.Name = "Label682"
        Me.Label682.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
            "t-align: left"
        Me.Label682.Tag = "Spanish=0"
        Me.Label682.Text = "Child ID:"
        Me.Label682.Top = 0.8020833!
        Me.Label682.Width = 0.7916667!
        Me.Label683.Height = 0.1666667!
        Me.Label683.HyperLink = Nothing
        Me.Label683.Left = 5.5!
        Me.Label683.Name = "Label683"
        Me.Label683.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
            "t-align: left"
        Me.Label683.Tag = "Spanish=0"
        Me.Label683.Text = "Family ID:"
        Me.Label683.Top = 1.0!
        Me.Label683.Width = 0.7916667!
        Me.Label684.Height = 0.1666667!
        Me.Label684.HyperLink = Nothing
        Me.Label684.Left = 5.5!
        Me.Label684.Name = "Label684"
        Me.Label684.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
            "t-align: left"
        Me.Label684.Tag = "Spanish=0"
        Me.Label684.Text = "Provider ID:"
        Me.Label684.Top = 1.208333!
        Me.Label684.Width = 0.7916667!
        Me.Label685.Height = 0.15625!
        Me.Label685.HyperLink = Nothing
        Me.Label685.Left = 0.3333333!
        Me.Label685.Name = "Label685"
        Me.Label685.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
            "t-align: left"
        Me.Label685.Tag = "Spanish=0"
        Me.Label685.Text = "Provider:"
        Me.Label685.Top = 1.833333!
        Me.Label685.Width = 0.6979167!
        Me.Label686.Height = 0.1666667!
        Me.Label686.HyperLink = Nothing
        Me.Label686.Left = 0.3333333!
        Me.Label686.Name = "Label686"
        Me.Label686.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
            "t-align: left"
        Me.Label686.Tag = "Spanish=0"
        Me.Label686.Text = "Address:"
        Me.Label686.Top = 2.0!
        Me.Label686.Width = 0.6354167!
        Me.Label687.Height = 0.15625!
        Me.Label687.HyperLink = Nothing
        Me.Label687.Left = 4.5!
        Me.Label687.Name = "Label687"
        Me.Label687.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
            "t-align: left"
        Me.Label687.Tag = "Spanish=0"
        Me.Label687.Text = "Telephone:"
        Me.Label687.Top = 1.833333!
        Me.Label687.Width = 0.625!
        Me.Label691.Height = 0.15625!
        Me.Label691.HyperLink = Nothing
        Me.Label691.Left = 3.979333!
        Me.Label691.Name = "Label691"
        Me.Label691.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
            "t-align: center"
        Me.Label691.Tag = "Spanish=0"
        Me.Label691.Text = "Wednesday"
        Me.Label691.Top = 2.635!
        Me.Label691.Width = 0.6875!
        Me.Label692.Height = 0.15625!
        Me.Label692.HyperLink = Nothing
        Me.Label692.Left = 4.812667!
        Me.Label692.Name = "Label692"
        Me.Label692.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
            "t-align: center"
        Me.Label692.Tag = "Spanish=0"
        Me.Label692.Text = "Thursday"
        Me.Label692.Top = 2.635!
        Me.Label692.Width = 0.8333333!
        Me.Label693.Height = 0.15625!
        Me.Label693.HyperLink = Nothing
        Me.Label693.Left = 5.729333!
        Me.Label693.Name = "Label693"
        Me.Label693.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
            "t-align: center"
        Me.Label693.Tag = "Spanish=0"
        Me.Label693.Text = "Friday"
        Me.Label693.Top = 2.635!
        Me.Label693.Width = 0.8333333!
        Me.Label694.Height = 0.15625!
        Me.Label694.HyperLink = Nothing
        Me.Label694.Left = 6.687667!
        Me.Label694.Name = "Label694"
        Me.Label694.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
            "t-align: center"
        Me.Label694.Tag = "Spanish=0"
        Me.Label694.Text = "Saturday"
        Me.Label694.Top = 2.635!
        Me.Label694.Width = 0.7083333!
        Me.Label695.Height = 0.1666667!
        Me.Label695.HyperLink = Nothing
        Me.Label695.Left = 0.06266668!
        Me.Label695.Name = "Label695"
        Me.Label695.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
            "ext-align: left; ddo-char-set: 1"
        Me.Label695.Tag = "Spanish=1"
        Me.Label695.Text = "Horario Regular "
        Me.Label695.Top = 2.885!
        Me.Label695.Width = 0.9583334!
        Me.Label696.Height = 0.15625!
        Me.Label696.HyperLink = Nothing
        Me.Label696.Left = 0.06266668!
        Me.Label696.Name = "Label696"
        Me.Label696.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
            "ext-align: left; ddo-char-set: 1"
        Me.Label696.Tag = "Spanish=1"
        Me.Label696.Text = "Horario Vacaciones"
        Me.Label696.Top = 3.218333!
        Me.Label696.Width = 1.0!
        Me.Label697.Height = 0.2604167!
        Me.Label697.HyperLink = Nothing
        Me.Label697.Left = 0.00999999!
        Me.Label697.Name = "Label697"
        Me.Label697.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label697.Tag = "Spanish=1"
        Me.Label697.Text = "FIRMA DE LOS PADRES" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "EN ESTA CÒLUMNA SOLAMENTE"
        Me.Label697.Top = 3.51!
        Me.Label697.Width = 2.281!
        Me.Label698.Height = 0.2604167!
        Me.Label698.HyperLink = Nothing
        Me.Label698.Left = 2.417!
        Me.Label698.Name = "Label698"
        Me.Label698.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label698.Tag = "Spanish=1"
        Me.Label698.Text = "INICIALES DEL PREVEEDOR SI EL NINO/A TIENE DIFERENTE HORARIO"
        Me.Label698.Top = 3.51!
        Me.Label698.Width = 2.270666!
        Me.Label699.Height = 0.2604167!
        Me.Label699.HyperLink = Nothing
        Me.Label699.Left = 4.687667!
        Me.Label699.Name = "Label699"
        Me.Label699.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label699.Tag = "Spanish=1"
        Me.Label699.Text = "FIRMA DEL MADRE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ESTA COLUMNA SOLAMENTE"
        Me.Label699.Top = 3.51!
        Me.Label699.Width = 2.333333!
        Me.Label700.Height = 0.2604167!
        Me.Label700.HyperLink = Nothing
        Me.Label700.Left = 7.021!
        Me.Label700.Name = "Label700"
        Me.Label700.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center"
        Me.Label700.Tag = "Spanish=1"
        Me.Label700.Text = "USA DE OFICINA"
        Me.Label700.Top = 3.51!
        Me.Label700.Width = 0.4630003!
        Me.Label701.Height = 0.25!
        Me.Label701.HyperLink = Nothing
        Me.Label701.Left = 0.06266668!
        Me.Label701.Name = "Label701"
        Me.Label701.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: center"
        Me.Label701.Tag = "Spanish=1"
        Me.Label701.Text = "DÌA DEL MES" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label701.Top = 3.739166!
        Me.Label701.Width = 0.4895833!
        Me.Label702.Height = 0.25!
        Me.Label702.HyperLink = Nothing
        Me.Label702.Left = 0.521!
        Me.Label702.Name = "Label702"
        Me.Label702.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: center"
        Me.Label702.Tag = "Spanish=1"
        Me.Label702.Text = "ENTRADA" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label702.Top = 3.76!
        Me.Label702.Width = 0.4270833!
        Me.Label703.Height = 0.25!
        Me.Label703.HyperLink = Nothing
        Me.Label703.Left = 1.021!
        Me.Label703.Name = "Label703"
        Me.Label703.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: center"
        Me.Label703.Tag = "Spanish=1"
        Me.Label703.Text = "FIRMA DEL MADRE/PADRE"
        Me.Label703.Top = 3.75!
        Me.Label703.Width = 1.332639!
        Me.Label705.Height = 0.25!
        Me.Label705.HyperLink = Nothing
        Me.Label705.Left = 3.521!
        Me.Label705.Name = "Label705"
        Me.Label705.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: center"
        Me.Label705.Tag = "Spanish=1"
        Me.Label705.Text = "ENTRADA" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label705.Top = 3.76!
        Me.Label705.Width = 0.4583333!
        Me.Label708.Height = 0.25!
        Me.Label708.HyperLink = Nothing
        Me.Label708.Left = 2.354333!
        Me.Label708.Name = "Label708"
        Me.Label708.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: center"
        Me.Label708.Tag = "Spanish=1"
        Me.Label708.Text = "SALIDA" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label708.Top = 3.76!
        Me.Label708.Width = 0.375!
        Me.txtSpanishSpeaking.DataField = "SpanishSpeaking"
        Me.txtSpanishSpeaking.Height = 0.1666667!
        Me.txtSpanishSpeaking.Left = 5.791667!
        Me.txtSpanishSpeaking.Name = "txtSpanishSpeaking"
        Me.txtSpanishSpeaking.Style = "background-color: Aqua; color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtSpanishSpeaking.Tag = ""
        Me.txtSpanishSpeaking.Text = "SpanishSpeaking"
        Me.txtSpanishSpeaking.Top = 2.25!
        Me.txtSpanishSpeaking.Visible = False
        Me.txtSpanishSpeaking.Width = 0.5416667!
        Me.Label721.Height = 0.1666667!
        Me.Label721.HyperLink = Nothing
        Me.Label721.Left = 4.427083!
        Me.Label721.Name = "Label721"
        Me.Label721.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
            "t-align: left"
        Me.Label721.Tag = "Spanish=1"
        Me.Label721.Text = "Edad:"
        Me.Label721.Top = 0.8125!
        Me.Label721.Width = 0.34375!
        Me.Barcode1.CheckSumEnabled = False
        Me.Barcode1.DataField = "Barcode"
        Me.Barcode1.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.Barcode1.Height = 0.146!
        Me.Barcode1.Left = 6.052001!
        Me.Barcode1.Name = "Barcode1"
        Me.Barcode1.QuietZoneBottom = 0.0!
        Me.Barcode1.QuietZoneLeft = 0.0!
        Me.Barcode1.QuietZoneRight = 0.0!
        Me.Barcode1.QuietZoneTop = 0.0!
        Me.Barcode1.Text = "Barcode1"
        Me.Barcode1.Top = 0.198!
        Me.Barcode1.Width = 1.458!
        Me.ScheduleMonthFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label717, Me.Label539, Me.Text532, Me.Text533, Me.Line537, Me.Line538, Me.Label541, Me.Label557, Me.Label558, Me.Label633, Me.Label634, Me.Label635, Me.Label636, Me.Label637, Me.Label638, Me.Label639, Me.Label640, Me.Label641, Me.Line642, Me.Line643, Me.Line644, Me.Line645, Me.Line646, Me.Line647, Me.Line648, Me.Line649, Me.Label650, Me.Label651, Me.Label652, Me.Label653, Me.Label654, Me.Label658, Me.Label659, Me.Label660, Me.Line661, Me.Line662, Me.Line663, Me.Line664, Me.Box665, Me.Label666, Me.Box667, Me.Text575, Me.Label474, Me.Text573, Me.Text574, Me.Label672, Me.Label713, Me.Label714, Me.Label715, Me.Label716, Me.Label718, Me.Label720})
        Me.ScheduleMonthFooter.Height = 2.395867!
        Me.ScheduleMonthFooter.KeepTogether = True
        Me.ScheduleMonthFooter.Name = "ScheduleMonthFooter"
        Me.ScheduleMonthFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        Me.Label717.Height = 0.1666667!
        Me.Label717.HyperLink = Nothing
        Me.Label717.Left = 0.125!
        Me.Label717.Name = "Label717"
        Me.Label717.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
            "ext-align: left"
        Me.Label717.Tag = "Spanish=1"
        Me.Label717.Text = "Firma Del Proveedor"
        Me.Label717.Top = 2.208333!
        Me.Label717.Width = 1.958333!
        Me.Label539.Height = 0.1666667!
        Me.Label539.HyperLink = Nothing
        Me.Label539.Left = 0.08333334!
        Me.Label539.Name = "Label539"
        Me.Label539.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
            "ext-align: left"
        Me.Label539.Tag = "Spanish=0"
        Me.Label539.Text = "SIGNATURE OF PROVIDER"
        Me.Label539.Top = 2.21875!
        Me.Label539.Width = 1.958333!
        Me.Text532.DataField = "ChildID"
        Me.Text532.Height = 0.1666667!
        Me.Text532.Left = 5.875!
        Me.Text532.Name = "Text532"
        Me.Text532.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
            "pt; font-weight: normal; text-align: right"
        Me.Text532.Tag = ""
        Me.Text532.Text = "ChildID"
        Me.Text532.Top = 2.208333!
        Me.Text532.Width = 0.4583333!
        Me.Text533.DataField = "ProviderID"
        Me.Text533.Height = 0.1666667!
        Me.Text533.Left = 7.041667!
        Me.Text533.Name = "Text533"
        Me.Text533.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 8" &
            "pt; font-weight: normal; text-align: right"
        Me.Text533.Tag = ""
        Me.Text533.Text = "ProviderID"
        Me.Text533.Top = 2.208333!
        Me.Text533.Width = 0.4583333!
        Me.Line537.Height = 0.0!
        Me.Line537.Left = 0.08333334!
        Me.Line537.LineWeight = 0.0!
        Me.Line537.Name = "Line537"
        Me.Line537.Tag = ""
        Me.Line537.Top = 2.208333!
        Me.Line537.Width = 2.583334!
        Me.Line537.X1 = 0.08333334!
        Me.Line537.X2 = 2.666667!
        Me.Line537.Y1 = 2.208333!
        Me.Line537.Y2 = 2.208333!
        Me.Line538.Height = 0.0!
        Me.Line538.Left = 2.875!
        Me.Line538.LineWeight = 0.0!
        Me.Line538.Name = "Line538"
        Me.Line538.Tag = ""
        Me.Line538.Top = 2.208333!
        Me.Line538.Width = 2.447917!
        Me.Line538.X1 = 2.875!
        Me.Line538.X2 = 5.322917!
        Me.Line538.Y1 = 2.208333!
        Me.Line538.Y2 = 2.208333!
        Me.Label541.Height = 0.1666667!
        Me.Label541.HyperLink = Nothing
        Me.Label541.Left = 2.875!
        Me.Label541.Name = "Label541"
        Me.Label541.Style = "color: Black; font-family: Times New Roman; font-size: 7pt; font-weight: normal; t" &
            "ext-align: left"
        Me.Label541.Tag = "Spanish=0"
        Me.Label541.Text = "SIGNATURE OF PARENT"
        Me.Label541.Top = 2.21875!
        Me.Label541.Width = 1.958333!
        Me.Label557.Height = 0.1666667!
        Me.Label557.HyperLink = Nothing
        Me.Label557.Left = 5.416667!
        Me.Label557.Name = "Label557"
        Me.Label557.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label557.Tag = "Spanish=0"
        Me.Label557.Text = "Child ID"
        Me.Label557.Top = 2.208333!
        Me.Label557.Width = 0.4583333!
        Me.Label558.Height = 0.1666667!
        Me.Label558.HyperLink = Nothing
        Me.Label558.Left = 6.416667!
        Me.Label558.Name = "Label558"
        Me.Label558.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label558.Tag = ""
        Me.Label558.Text = "Provider ID"
        Me.Label558.Top = 2.208333!
        Me.Label558.Width = 0.625!
        Me.Label633.Height = 0.15625!
        Me.Label633.HyperLink = Nothing
        Me.Label633.Left = 0.04652778!
        Me.Label633.Name = "Label633"
        Me.Label633.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: bold; tex" &
            "t-align: center"
        Me.Label633.Tag = "Spanish=1"
        Me.Label633.Text = "USA DE OFICINA SOLAMENTE"
        Me.Label633.Top = 0.125!
        Me.Label633.Width = 6.083333!
        Me.Label634.Height = 0.1666667!
        Me.Label634.HyperLink = Nothing
        Me.Label634.Left = 0.04166668!
        Me.Label634.Name = "Label634"
        Me.Label634.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
            "ext-align: left"
        Me.Label634.Tag = ""
        Me.Label634.Text = "TOTAL HOURS OF CARE"
        Me.Label634.Top = 0.3333333!
        Me.Label634.Width = 1.5!
        Me.Label635.Height = 0.1666667!
        Me.Label635.HyperLink = Nothing
        Me.Label635.Left = 0.04166668!
        Me.Label635.Name = "Label635"
        Me.Label635.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
            "ext-align: left"
        Me.Label635.Tag = ""
        Me.Label635.Text = "TOTAL DAYS OF CARE"
        Me.Label635.Top = 0.5416667!
        Me.Label635.Width = 1.5!
        Me.Label636.Height = 0.1666667!
        Me.Label636.HyperLink = Nothing
        Me.Label636.Left = 0.04166668!
        Me.Label636.Name = "Label636"
        Me.Label636.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
            "ext-align: left"
        Me.Label636.Tag = ""
        Me.Label636.Text = "TOTAL WEEKS OF CARE"
        Me.Label636.Top = 0.75!
        Me.Label636.Width = 1.5!
        Me.Label637.Height = 0.1666667!
        Me.Label637.HyperLink = Nothing
        Me.Label637.Left = 0.04166668!
        Me.Label637.Name = "Label637"
        Me.Label637.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
            "ext-align: left"
        Me.Label637.Tag = ""
        Me.Label637.Text = "TOTAL MONTHS OF CARE"
        Me.Label637.Top = 0.9583333!
        Me.Label637.Width = 1.5!
        Me.Label638.Height = 0.1666667!
        Me.Label638.HyperLink = Nothing
        Me.Label638.Left = 2.583333!
        Me.Label638.Name = "Label638"
        Me.Label638.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
            "ext-align: left"
        Me.Label638.Tag = ""
        Me.Label638.Text = "x   HOURLY PAY"
        Me.Label638.Top = 0.3333333!
        Me.Label638.Width = 1.166667!
        Me.Label639.Height = 0.1666667!
        Me.Label639.HyperLink = Nothing
        Me.Label639.Left = 2.583333!
        Me.Label639.Name = "Label639"
        Me.Label639.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
            "ext-align: left"
        Me.Label639.Tag = ""
        Me.Label639.Text = "x   DAILY PAY"
        Me.Label639.Top = 0.5416667!
        Me.Label639.Width = 1.166667!
        Me.Label640.Height = 0.1666667!
        Me.Label640.HyperLink = Nothing
        Me.Label640.Left = 2.583333!
        Me.Label640.Name = "Label640"
        Me.Label640.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
            "ext-align: left"
        Me.Label640.Tag = ""
        Me.Label640.Text = "x   WEEKLY PAY"
        Me.Label640.Top = 0.75!
        Me.Label640.Width = 1.166667!
        Me.Label641.Height = 0.1666667!
        Me.Label641.HyperLink = Nothing
        Me.Label641.Left = 2.583333!
        Me.Label641.Name = "Label641"
        Me.Label641.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
            "ext-align: left"
        Me.Label641.Tag = ""
        Me.Label641.Text = "x   MONTHLY PAY"
        Me.Label641.Top = 0.9583333!
        Me.Label641.Width = 1.166667!
        Me.Line642.Height = 0.0!
        Me.Line642.Left = 1.583333!
        Me.Line642.LineWeight = 0.0!
        Me.Line642.Name = "Line642"
        Me.Line642.Tag = ""
        Me.Line642.Top = 0.4583333!
        Me.Line642.Width = 0.958334!
        Me.Line642.X1 = 1.583333!
        Me.Line642.X2 = 2.541667!
        Me.Line642.Y1 = 0.4583333!
        Me.Line642.Y2 = 0.4583333!
        Me.Line643.Height = 0.0!
        Me.Line643.Left = 1.583333!
        Me.Line643.LineWeight = 0.0!
        Me.Line643.Name = "Line643"
        Me.Line643.Tag = ""
        Me.Line643.Top = 0.6666667!
        Me.Line643.Width = 0.958334!
        Me.Line643.X1 = 1.583333!
        Me.Line643.X2 = 2.541667!
        Me.Line643.Y1 = 0.6666667!
        Me.Line643.Y2 = 0.6666667!
        Me.Line644.Height = 0.0!
        Me.Line644.Left = 1.583333!
        Me.Line644.LineWeight = 0.0!
        Me.Line644.Name = "Line644"
        Me.Line644.Tag = ""
        Me.Line644.Top = 0.875!
        Me.Line644.Width = 0.958334!
        Me.Line644.X1 = 1.583333!
        Me.Line644.X2 = 2.541667!
        Me.Line644.Y1 = 0.875!
        Me.Line644.Y2 = 0.875!
        Me.Line645.Height = 0.0!
        Me.Line645.Left = 1.583333!
        Me.Line645.LineWeight = 0.0!
        Me.Line645.Name = "Line645"
        Me.Line645.Tag = ""
        Me.Line645.Top = 1.083333!
        Me.Line645.Width = 0.958334!
        Me.Line645.X1 = 1.583333!
        Me.Line645.X2 = 2.541667!
        Me.Line645.Y1 = 1.083333!
        Me.Line645.Y2 = 1.083333!
        Me.Line646.Height = 0.0!
        Me.Line646.Left = 3.916667!
        Me.Line646.LineWeight = 0.0!
        Me.Line646.Name = "Line646"
        Me.Line646.Tag = ""
        Me.Line646.Top = 0.4583333!
        Me.Line646.Width = 0.958333!
        Me.Line646.X1 = 3.916667!
        Me.Line646.X2 = 4.875!
        Me.Line646.Y1 = 0.4583333!
        Me.Line646.Y2 = 0.4583333!
        Me.Line647.Height = 0.0!
        Me.Line647.Left = 3.916667!
        Me.Line647.LineWeight = 0.0!
        Me.Line647.Name = "Line647"
        Me.Line647.Tag = ""
        Me.Line647.Top = 0.6666667!
        Me.Line647.Width = 0.958333!
        Me.Line647.X1 = 3.916667!
        Me.Line647.X2 = 4.875!
        Me.Line647.Y1 = 0.6666667!
        Me.Line647.Y2 = 0.6666667!
        Me.Line648.Height = 0.0!
        Me.Line648.Left = 3.916667!
        Me.Line648.LineWeight = 0.0!
        Me.Line648.Name = "Line648"
        Me.Line648.Tag = ""
        Me.Line648.Top = 0.875!
        Me.Line648.Width = 0.958333!
        Me.Line648.X1 = 3.916667!
        Me.Line648.X2 = 4.875!
        Me.Line648.Y1 = 0.875!
        Me.Line648.Y2 = 0.875!
        Me.Line649.Height = 0.0!
        Me.Line649.Left = 3.916667!
        Me.Line649.LineWeight = 0.0!
        Me.Line649.Name = "Line649"
        Me.Line649.Tag = ""
        Me.Line649.Top = 1.083333!
        Me.Line649.Width = 0.958333!
        Me.Line649.X1 = 3.916667!
        Me.Line649.X2 = 4.875!
        Me.Line649.Y1 = 1.083333!
        Me.Line649.Y2 = 1.083333!
        Me.Label650.Height = 0.1666667!
        Me.Label650.HyperLink = Nothing
        Me.Label650.Left = 3.75!
        Me.Label650.Name = "Label650"
        Me.Label650.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
            "ext-align: center"
        Me.Label650.Tag = ""
        Me.Label650.Text = "$"
        Me.Label650.Top = 0.3333333!
        Me.Label650.Width = 0.1666667!
        Me.Label651.Height = 0.1666667!
        Me.Label651.HyperLink = Nothing
        Me.Label651.Left = 3.75!
        Me.Label651.Name = "Label651"
        Me.Label651.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
            "ext-align: center"
        Me.Label651.Tag = ""
        Me.Label651.Text = "$"
        Me.Label651.Top = 0.5416667!
        Me.Label651.Width = 0.1666667!
        Me.Label652.Height = 0.1666667!
        Me.Label652.HyperLink = Nothing
        Me.Label652.Left = 3.75!
        Me.Label652.Name = "Label652"
        Me.Label652.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
            "ext-align: center"
        Me.Label652.Tag = ""
        Me.Label652.Text = "$"
        Me.Label652.Top = 0.75!
        Me.Label652.Width = 0.1666667!
        Me.Label653.Height = 0.1666667!
        Me.Label653.HyperLink = Nothing
    End Sub
End Class
