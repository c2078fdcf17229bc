Imports GrapeCity.ActiveReports.SectionReportModel
Imports System.Drawing
Imports GrapeCity.ActiveReports.Controls

Partial Class AttendanceSheetReport_TALREVAN_MonthlySignature
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        '
        'Line563
        '
        Me.Line563.Left = 6.667!
        Me.Line563.LineWeight = 1.0!
        Me.Line563.Name = "Line563"
        Me.Line563.Tag = ""
        Me.Line563.Top = 2.292!
        Me.Line563.Width = 0.0!
        Me.Line563.X1 = 6.667!
        Me.Line563.X2 = 6.667!
        Me.Line563.Y1 = 2.292!
        Me.Line563.Y2 = 2.781583!
        '
        'Text564
        '
        Me.Text564.DataField = "DepartmentPhoneFormatted"
        Me.Text564.Height = 0.1666667!
        Me.Text564.Left = 2.542!
        Me.Text564.Name = "Text564"
        Me.Text564.Style = "background-color: White; color: Black; font-size: 6.75pt; font-weight: bold; tex" &
    "t-align: left; white-space: nowrap; ddo-char-set: 0; ddo-wrap-mode: nowrap"
        Me.Text564.Tag = ""
        Me.Text564.Text = "=FixPhoneFormat([DepartmentPhone])+', ext.'+[DepartmentExtension]"
        Me.Text564.Top = 1.625!
        Me.Text564.Width = 1.750333!
        '
        'txtBarcode
        '
        Me.txtBarcode.CheckSumEnabled = False
        Me.txtBarcode.Code128Options = ""
        Me.txtBarcode.Code49Options = ""
        Me.txtBarcode.DataField = "Barcode"
        Me.txtBarcode.DataMatrixOptions = ""
        Me.txtBarcode.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.txtBarcode.GS1CompositeOptions = ""
        Me.txtBarcode.Height = 0.5180556!
        Me.txtBarcode.Left = 7.023!
        Me.txtBarcode.MaxiCodeOptions = ""
        Me.txtBarcode.MicroPDF417Options = ""
        Me.txtBarcode.MicroQRCodeOptions = ""
        Me.txtBarcode.Name = "txtBarcode"
        Me.txtBarcode.PDF417Options = ""
        Me.txtBarcode.QRCodeOptions = ""
        Me.txtBarcode.QuietZoneBottom = 0.0!
        Me.txtBarcode.QuietZoneLeft = 0.0!
        Me.txtBarcode.QuietZoneRight = 0.0!
        Me.txtBarcode.QuietZoneTop = 0.0!
        Me.txtBarcode.RssExpandedStackedOptions = ""
        Me.txtBarcode.Style = GrapeCity.ActiveReports.SectionReportModel.BarCodeStyle.DataMatrix
        Me.txtBarcode.Text = "Barcode1"
        Me.txtBarcode.Top = 0.0!
        Me.txtBarcode.Width = 0.5180556!
        '
        'chkPremiumRate
        '
        Me.chkPremiumRate.Height = 0.114!
        Me.chkPremiumRate.Left = 6.764!
        Me.chkPremiumRate.Name = "chkPremiumRate"
        Me.chkPremiumRate.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.chkPremiumRate.Style = GrapeCity.ActiveReports.SectionReportModel.ShapeType.RoundRect
        Me.chkPremiumRate.Top = 1.25!
        Me.chkPremiumRate.Width = 0.118!
        '
        'chkConcurrentCare
        '
        Me.chkConcurrentCare.Height = 0.114!
        Me.chkConcurrentCare.Left = 6.764!
        Me.chkConcurrentCare.Name = "chkConcurrentCare"
        Me.chkConcurrentCare.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.chkConcurrentCare.Style = GrapeCity.ActiveReports.SectionReportModel.ShapeType.RoundRect
        Me.chkConcurrentCare.Top = 1.448!
        Me.chkConcurrentCare.Width = 0.118!
        '
        'chkAbsenceCharge
        '
        Me.chkAbsenceCharge.Height = 0.114!
        Me.chkAbsenceCharge.Left = 6.764!
        Me.chkAbsenceCharge.Name = "chkAbsenceCharge"
        Me.chkAbsenceCharge.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.chkAbsenceCharge.Style = GrapeCity.ActiveReports.SectionReportModel.ShapeType.RoundRect
        Me.chkAbsenceCharge.Top = 1.649!
        Me.chkAbsenceCharge.Width = 0.118!
        '
        'chkMemo
        '
        Me.chkMemo.Height = 0.114!
        Me.chkMemo.Left = 6.764!
        Me.chkMemo.Name = "chkMemo"
        Me.chkMemo.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.chkMemo.Style = GrapeCity.ActiveReports.SectionReportModel.ShapeType.RoundRect
        Me.chkMemo.Top = 1.843!
        Me.chkMemo.Width = 0.118!
        '
        'chkFamilyFee
        '
        Me.chkFamilyFee.Height = 0.114!
        Me.chkFamilyFee.Left = 6.764!
        Me.chkFamilyFee.Name = "chkFamilyFee"
        Me.chkFamilyFee.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.chkFamilyFee.Style = GrapeCity.ActiveReports.SectionReportModel.ShapeType.RoundRect
        Me.chkFamilyFee.Top = 2.031!
        Me.chkFamilyFee.Width = 0.118!
        '
        'chkVariable
        '
        Me.chkVariable.Height = 0.114!
        Me.chkVariable.Left = 6.764!
        Me.chkVariable.Name = "chkVariable"
        Me.chkVariable.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.chkVariable.Style = GrapeCity.ActiveReports.SectionReportModel.ShapeType.RoundRect
        Me.chkVariable.Top = 1.051!
        Me.chkVariable.Width = 0.118!
        '
        'txtDiv2
        '
        Me.txtDiv2.DataField = "Div2"
        Me.txtDiv2.Height = 0.351!
        Me.txtDiv2.Left = 5.807!
        Me.txtDiv2.Name = "txtDiv2"
        Me.txtDiv2.Style = "background-color: White; color: Black; font-size: 20.25pt; font-weight: bold; te" &
    "xt-align: left; ddo-char-set: 0"
        Me.txtDiv2.Tag = ""
        Me.txtDiv2.Text = "Div2"
        Me.txtDiv2.Top = 0.0!
        Me.txtDiv2.Width = 0.957!
        '
        'Line32
        '
        Me.Line32.Height = 5.634!
        Me.Line32.Left = 7.661!
        Me.Line32.LineWeight = 1.0!
        Me.Line32.Name = "Line32"
        Me.Line32.Tag = ""
        Me.Line32.Top = 2.292!
        Me.Line32.Width = 0.0!
        Me.Line32.X1 = 7.661!
        Me.Line32.X2 = 7.661!
        Me.Line32.Y1 = 2.292!
        Me.Line32.Y2 = 7.926!
        '
        'Line530
        '
        Me.Line530.Height = 0.5!
        Me.Line530.Left = 3.875!
        Me.Line530.LineWeight = 1.0!
        Me.Line530.Name = "Line530"
        Me.Line530.Tag = ""
        Me.Line530.Top = 2.291667!
        Me.Line530.Width = 0.0!
        Me.Line530.X1 = 3.875!
        Me.Line530.X2 = 3.875!
        Me.Line530.Y1 = 2.291667!
        Me.Line530.Y2 = 2.791667!
        '
        'Label337
        '
        Me.Label337.Height = 0.1666667!
        Me.Label337.HyperLink = Nothing
        Me.Label337.Left = 4.457833!
        Me.Label337.Name = "Label337"
        Me.Label337.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label337.Tag = ""
        Me.Label337.Text = "Total Paid = $"
        Me.Label337.Top = 10.19667!
        Me.Label337.Width = 0.90625!
        '
        'TextBox1
        '
        Me.TextBox1.DataField = "ProviderPhoneFormatted"
        Me.TextBox1.Height = 0.084!
        Me.TextBox1.Left = 0.0!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Style = "background-color: White; color: Black; font-size: 6pt; font-weight: normal; text" &
    "-align: right"
        Me.TextBox1.Tag = ""
        Me.TextBox1.Text = "=Format(Date(),""mm/dd/yy"")"
        Me.TextBox1.Top = 10.36367!
        Me.TextBox1.Width = 0.7916667!
        '
        'Label223
        '
        Me.Label223.Height = 0.1666667!
        Me.Label223.HyperLink = Nothing
        Me.Label223.Left = 0.08333334!
        Me.Label223.Name = "Label223"
        Me.Label223.Style = "color: Black; font-size: 6pt; font-weight: bold; text-align: left"
        Me.Label223.Tag = ""
        Me.Label223.Text = "As the parent,"
        Me.Label223.Top = 7.989!
        Me.Label223.Width = 0.625!
        '
        'Label224
        '
        Me.Label224.Height = 0.15625!
        Me.Label224.HyperLink = Nothing
        Me.Label224.Left = 0.6770833!
        Me.Label224.Name = "Label224"
        Me.Label224.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label224.Tag = ""
        Me.Label224.Text = "I declare under penalty of perjury that the information above is an accurate reco" &
    "rd of child care provided and that during this time period I was"
        Me.Label224.Top = 7.989!
        Me.Label224.Width = 5.782!
        '
        'Label225
        '
        Me.Label225.Height = 0.15625!
        Me.Label225.HyperLink = Nothing
        Me.Label225.Left = 0.08333334!
        Me.Label225.Name = "Label225"
        Me.Label225.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label225.Tag = ""
        Me.Label225.Text = "employed, or attending training/school, or other qualifying activity.  I have rea" &
    "d and understand all the program rules given to me."
        Me.Label225.Top = 8.155667!
        Me.Label225.Width = 6.375667!
        '
        'Label229
        '
        Me.Label229.Height = 0.15625!
        Me.Label229.HyperLink = Nothing
        Me.Label229.Left = 0.08333334!
        Me.Label229.Name = "Label229"
        Me.Label229.Style = "color: Black; font-size: 6pt; font-weight: bold; text-align: left"
        Me.Label229.Tag = ""
        Me.Label229.Text = "As the provider,"
        Me.Label229.Top = 8.697334!
        Me.Label229.Width = 0.7083333!
        '
        'Label230
        '
        Me.Label230.Height = 0.15625!
        Me.Label230.HyperLink = Nothing
        Me.Label230.Left = 0.75!
        Me.Label230.Name = "Label230"
        Me.Label230.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label230.Tag = ""
        Me.Label230.Text = "I declare under penalty of perjury that the information above is true and correct," &
    " and that the child care as stated above was provided. I understand"
        Me.Label230.Top = 8.697334!
        Me.Label230.Width = 5.733!
        '
        'Label231
        '
        Me.Label231.Height = 0.1666667!
        Me.Label231.HyperLink = Nothing
        Me.Label231.Left = 0.08333334!
        Me.Label231.Name = "Label231"
        Me.Label231.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: left"
        Me.Label231.Tag = ""
        Me.Label231.Text = "that I may be required to repay any overpayment.  I have read and understand all " &
    "the program rules given to me."
        Me.Label231.Top = 8.853584!
        Me.Label231.Width = 6.396582!
        '
        'Label235
        '
        Me.Label235.Height = 0.1666667!
        Me.Label235.HyperLink = Nothing
        Me.Label235.Left = 0.04166668!
        Me.Label235.Name = "Label235"
        Me.Label235.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: left"
        Me.Label235.Tag = ""
        Me.Label235.Text = "Parent's Full Signature |"
        Me.Label235.Top = 8.405667!
        Me.Label235.Width = 1.3125!
        '
        'Label239
        '
        Me.Label239.Height = 0.1458333!
        Me.Label239.HyperLink = Nothing
        Me.Label239.Left = 1.34375!
        Me.Label239.Name = "Label239"
        Me.Label239.Style = "color: Black; font-size: 7pt; font-style: italic; font-weight: bold; text-align: l" &
    "eft"
        Me.Label239.Tag = ""
        Me.Label239.Text = "Firma Completa Del Padre"
        Me.Label239.Top = 8.405667!
        Me.Label239.Width = 1.635417!
        '
        'Label240
        '
        Me.Label240.Height = 0.1666667!
        Me.Label240.HyperLink = Nothing
        Me.Label240.Left = 5.416667!
        Me.Label240.Name = "Label240"
        Me.Label240.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: left"
        Me.Label240.Tag = ""
        Me.Label240.Text = "Date"
        Me.Label240.Top = 8.416084!
        Me.Label240.Width = 0.3229167!
        '
        'Label242
        '
        Me.Label242.Height = 0.1666667!
        Me.Label242.HyperLink = Nothing
        Me.Label242.Left = 0.04166668!
        Me.Label242.Name = "Label242"
        Me.Label242.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: left"
        Me.Label242.Tag = ""
        Me.Label242.Text = "Provider's Full Signature |"
        Me.Label242.Top = 9.061917!
        Me.Label242.Width = 1.333333!
        '
        'Label245
        '
        Me.Label245.Height = 0.15625!
        Me.Label245.HyperLink = Nothing
        Me.Label245.Left = 1.375!
        Me.Label245.Name = "Label245"
        Me.Label245.Style = "color: Black; font-size: 7pt; font-style: italic; font-weight: bold; text-align: " &
    "left"
        Me.Label245.Tag = ""
        Me.Label245.Text = "Firma Completa Del Proveedor"
        Me.Label245.Top = 9.072334!
        Me.Label245.Width = 1.541667!
        '
        'Label246
        '
        Me.Label246.Height = 0.1666667!
        Me.Label246.HyperLink = Nothing
        Me.Label246.Left = 5.416667!
        Me.Label246.Name = "Label246"
        Me.Label246.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: left"
        Me.Label246.Tag = ""
        Me.Label246.Text = "Date "
        Me.Label246.Top = 9.072334!
        Me.Label246.Width = 0.3229167!
        '
        'Label277
        '
        Me.Label277.Height = 0.15625!
        Me.Label277.HyperLink = Nothing
        Me.Label277.Left = 1.791667!
        Me.Label277.Name = "Label277"
        Me.Label277.Style = "color: Gray; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label277.Tag = ""
        Me.Label277.Text = "Payment Calculations & Notes"
        Me.Label277.Top = 9.405667!
        Me.Label277.Width = 3.031333!
        '
        'Line335
        '
        Me.Line335.Height = 0.9379997!
        Me.Line335.Left = 6.531!
        Me.Line335.LineWeight = 1.0!
        Me.Line335.Name = "Line335"
        Me.Line335.Tag = ""
        Me.Line335.Top = 9.426001!
        Me.Line335.Width = 0.0!
        Me.Line335.X1 = 6.531!
        Me.Line335.X2 = 6.531!
        Me.Line335.Y1 = 9.426001!
        Me.Line335.Y2 = 10.364!
        '
        'Line238
        '
        Me.Line238.Height = 0.0!
        Me.Line238.Left = 5.666667!
        Me.Line238.LineWeight = 1.0!
        Me.Line238.Name = "Line238"
        Me.Line238.Tag = ""
        Me.Line238.Top = 8.541084!
        Me.Line238.Width = 0.708333!
        Me.Line238.X1 = 5.666667!
        Me.Line238.X2 = 6.375!
        Me.Line238.Y1 = 8.541084!
        Me.Line238.Y2 = 8.541084!
        '
        'Line243
        '
        Me.Line243.Height = 0.0!
        Me.Line243.Left = 3.0!
        Me.Line243.LineWeight = 1.0!
        Me.Line243.Name = "Line243"
        Me.Line243.Tag = ""
        Me.Line243.Top = 9.197334!
        Me.Line243.Width = 2.374306!
        Me.Line243.X1 = 3.0!
        Me.Line243.X2 = 5.374306!
        Me.Line243.Y1 = 9.197334!
        Me.Line243.Y2 = 9.197334!
        '
        'Line244
        '
        Me.Line244.Height = 0.0!
        Me.Line244.Left = 5.666667!
        Me.Line244.LineWeight = 1.0!
        Me.Line244.Name = "Line244"
        Me.Line244.Tag = ""
        Me.Line244.Top = 9.197334!
        Me.Line244.Width = 0.7076392!
        Me.Line244.X1 = 5.666667!
        Me.Line244.X2 = 6.374306!
        Me.Line244.Y1 = 9.197334!
        Me.Line244.Y2 = 9.197334!
        '
        'Line338
        '
        Me.Line338.Height = 0.0!
        Me.Line338.Left = 5.257!
        Me.Line338.LineWeight = 1.0!
        Me.Line338.Name = "Line338"
        Me.Line338.Tag = ""
        Me.Line338.Top = 10.322!
        Me.Line338.Width = 1.197916!
        Me.Line338.X1 = 5.257!
        Me.Line338.X2 = 6.454916!
        Me.Line338.Y1 = 10.322!
        Me.Line338.Y2 = 10.322!
        '
        'Label274
        '
        Me.Label274.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label274.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label274.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label274.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label274.Height = 0.1450005!
        Me.Label274.HyperLink = Nothing
        Me.Label274.Left = 0.0!
        Me.Label274.Name = "Label274"
        Me.Label274.Style = "color: Black; font-size: 7pt; font-style: italic; font-weight: bold; text-align: " &
    "center"
        Me.Label274.Tag = ""
        Me.Label274.Text = "For Office Use Only"
        Me.Label274.Top = 9.280667!
        Me.Label274.Width = 8.0!
        '
        'txtDate
        '
        Me.txtDate.DataField = "Date"
        Me.txtDate.Height = 0.084!
        Me.txtDate.Left = 7.229!
        Me.txtDate.Name = "txtDate"
        Me.txtDate.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: right"
        Me.txtDate.Tag = ""
        Me.txtDate.Text = "=Format(Date(),""mm/dd/yy"")"
        Me.txtDate.Top = 10.37367!
        Me.txtDate.Width = 0.7916667!
        '
        'Label460
        '
        Me.Label460.Height = 0.15625!
        Me.Label460.HyperLink = Nothing
        Me.Label460.Left = 0.042!
        Me.Label460.Name = "Label460"
        Me.Label460.Style = "color: Gray; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label460.Tag = ""
        Me.Label460.Text = "Rec'd Stamp"
        Me.Label460.Top = 9.415668!
        Me.Label460.Width = 1.270833!
        '
        'Label461
        '
        Me.Label461.Height = 0.15625!
        Me.Label461.HyperLink = Nothing
        Me.Label461.Left = 6.572999!
        Me.Label461.Name = "Label461"
        Me.Label461.Style = "color: Gray; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label461.Tag = ""
        Me.Label461.Text = "PPS Stamp"
        Me.Label461.Top = 9.416001!
        Me.Label461.Width = 1.271!
        '
        'Line527
        '
        Me.Line527.Height = 0.0!
        Me.Line527.Left = 0.04166668!
        Me.Line527.LineColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Line527.LineWeight = 0.0!
        Me.Line527.Name = "Line527"
        Me.Line527.Tag = ""
        Me.Line527.Top = 8.614!
        Me.Line527.Width = 6.479333!
        Me.Line527.X1 = 0.04166668!
        Me.Line527.X2 = 6.521!
        Me.Line527.Y1 = 8.614!
        Me.Line527.Y2 = 8.614!
        '
        'Line528
        '
        Me.Line528.Height = 0.0!
        Me.Line528.Left = 3.0!
        Me.Line528.LineWeight = 1.0!
        Me.Line528.Name = "Line528"
        Me.Line528.Tag = ""
        Me.Line528.Top = 8.541084!
        Me.Line528.Width = 2.375!
        Me.Line528.X1 = 3.0!
        Me.Line528.X2 = 5.375!
        Me.Line528.Y1 = 8.541084!
        Me.Line528.Y2 = 8.541084!
        '
        'Line35
        '
        Me.Line35.Height = 0.9380035!
        Me.Line35.Left = 1.729!
        Me.Line35.LineWeight = 1.0!
        Me.Line35.Name = "Line35"
        Me.Line35.Tag = ""
        Me.Line35.Top = 9.425667!
        Me.Line35.Width = 0.0!
        Me.Line35.X1 = 1.729!
        Me.Line35.X2 = 1.729!
        Me.Line35.Y1 = 9.425667!
        Me.Line35.Y2 = 10.36367!
        '
        'Label1
        '
        Me.Label1.Height = 0.1666667!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 6.553!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label1.Tag = ""
        Me.Label1.Text = "$"
        Me.Label1.Top = 9.062!
        Me.Label1.Width = 0.2392502!
        '
        'Line36
        '
        Me.Line36.Height = 0.0!
        Me.Line36.Left = 6.649001!
        Me.Line36.LineWeight = 1.0!
        Me.Line36.Name = "Line36"
        Me.Line36.Tag = ""
        Me.Line36.Top = 9.187!
        Me.Line36.Width = 1.308999!
        Me.Line36.X1 = 6.649001!
        Me.Line36.X2 = 7.958!
        Me.Line36.Y1 = 9.187!
        Me.Line36.Y2 = 9.187!
        '
        'Label2
        '
        Me.Label2.Height = 0.1666667!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 6.542!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label2.Tag = ""
        Me.Label2.Text = "Provider Invoicing Section"
        Me.Label2.Top = 7.988667!
        Me.Label2.Width = 1.416!
        '
        'Label4
        '
        Me.Label4.Height = 0.1666667!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 6.698!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
        Me.Label4.Tag = ""
        Me.Label4.Text = "Cantidad Mensual"
        Me.Label4.Top = 8.478667!
        Me.Label4.Width = 1.241!
        '
        'Label5
        '
        Me.Label5.Height = 0.1666667!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 6.542!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-size: 6pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 0"
        Me.Label5.Tag = ""
        Me.Label5.Text = "Sección de factura del proveedor"
        Me.Label5.Top = 8.311667!
        Me.Label5.Width = 1.438999!
        '
        'Label6
        '
        Me.Label6.Height = 0.1666667!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 6.698!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-size: 7pt; font-weight: bold; text-align: center"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Monthly Amount"
        Me.Label6.Top = 8.145667!
        Me.Label6.Width = 1.26!
        '
        'Line33
        '
        Me.Line33.Height = 1.337667!
        Me.Line33.Left = 6.521!
        Me.Line33.LineWeight = 1.0!
        Me.Line33.Name = "Line33"
        Me.Line33.Tag = ""
        Me.Line33.Top = 7.947!
        Me.Line33.Width = 9.536743E-07!
        Me.Line33.X1 = 6.521!
        Me.Line33.X2 = 6.521001!
        Me.Line33.Y1 = 7.947!
        Me.Line33.Y2 = 9.284667!
        '
        'Line_1
        '
        Me.Line_1.Height = 0.1560001!
        Me.Line_1.Left = 6.667!
        Me.Line_1.LineWeight = 1.0!
        Me.Line_1.Name = "Line_1"
        Me.Line_1.Tag = ""
        Me.Line_1.Top = 2.781!
        Me.Line_1.Width = 0.0!
        Me.Line_1.X1 = 6.667!
        Me.Line_1.X2 = 6.667!
        Me.Line_1.Y1 = 2.781!
        Me.Line_1.Y2 = 2.937!
        '
        'Line_2
        '
        Me.Line_2.Height = 0.1670001!
        Me.Line_2.Left = 6.667!
        Me.Line_2.LineWeight = 1.0!
        Me.Line_2.Name = "Line_2"
        Me.Line_2.Tag = ""
        Me.Line_2.Top = 2.937!
        Me.Line_2.Width = 0.0!
        Me.Line_2.X1 = 6.667!
        Me.Line_2.X2 = 6.667!
        Me.Line_2.Y1 = 2.937!
        Me.Line_2.Y2 = 3.104!
        '
        'Line_3
        '
        Me.Line_3.Height = 0.175!
        Me.Line_3.Left = 6.667!
        Me.Line_3.LineWeight = 1.0!
        Me.Line_3.Name = "Line_3"
        Me.Line_3.Tag = ""
        Me.Line_3.Top = 3.095!
        Me.Line_3.Width = 0.0!
        Me.Line_3.X1 = 6.667!
        Me.Line_3.X2 = 6.667!
        Me.Line_3.Y1 = 3.095!
        Me.Line_3.Y2 = 3.27!
        '
        'Line_4
        '
        Me.Line_4.Height = 0.1660001!
        Me.Line_4.Left = 6.667!
        Me.Line_4.LineWeight = 1.0!
        Me.Line_4.Name = "Line_4"
        Me.Line_4.Tag = ""
        Me.Line_4.Top = 3.271!
        Me.Line_4.Width = 0.0!
        Me.Line_4.X1 = 6.667!
        Me.Line_4.X2 = 6.667!
        Me.Line_4.Y1 = 3.271!
        Me.Line_4.Y2 = 3.437!
        '
        'Line_5
        '
        Me.Line_5.Height = 0.1860001!
        Me.Line_5.Left = 6.667!
        Me.Line_5.LineWeight = 1.0!
        Me.Line_5.Name = "Line_5"
        Me.Line_5.Tag = ""
        Me.Line_5.Top = 3.418!
        Me.Line_5.Width = 0.0!
        Me.Line_5.X1 = 6.667!
        Me.Line_5.X2 = 6.667!
        Me.Line_5.Y1 = 3.418!
        Me.Line_5.Y2 = 3.604!
        '
        'Line_6
        '
        Me.Line_6.Height = 0.1669989!
        Me.Line_6.Left = 6.667!
        Me.Line_6.LineWeight = 1.0!
        Me.Line_6.Name = "Line_6"
        Me.Line_6.Tag = ""
        Me.Line_6.Top = 3.604!
        Me.Line_6.Width = 0.0!
        Me.Line_6.X1 = 6.667!
        Me.Line_6.X2 = 6.667!
        Me.Line_6.Y1 = 3.604!
        Me.Line_6.Y2 = 3.770999!
        '
        'Line_7
        '
        Me.Line_7.Height = 0.177!
        Me.Line_7.Left = 6.667!
        Me.Line_7.LineWeight = 1.0!
        Me.Line_7.Name = "Line_7"
        Me.Line_7.Tag = ""
        Me.Line_7.Top = 3.76!
        Me.Line_7.Width = 0.0!
        Me.Line_7.X1 = 6.667!
        Me.Line_7.X2 = 6.667!
        Me.Line_7.Y1 = 3.76!
        Me.Line_7.Y2 = 3.937!
        '
        'Line_8
        '
        Me.Line_8.Height = 0.1639998!
        Me.Line_8.Left = 6.667!
        Me.Line_8.LineWeight = 1.0!
        Me.Line_8.Name = "Line_8"
        Me.Line_8.Tag = ""
        Me.Line_8.Top = 3.937!
        Me.Line_8.Width = 0.0!
        Me.Line_8.X1 = 6.667!
        Me.Line_8.X2 = 6.667!
        Me.Line_8.Y1 = 3.937!
        Me.Line_8.Y2 = 4.101!
        '
        'Line_9
        '
        Me.Line_9.Height = 0.164!
        Me.Line_9.Left = 6.667!
        Me.Line_9.LineWeight = 1.0!
        Me.Line_9.Name = "Line_9"
        Me.Line_9.Tag = ""
        Me.Line_9.Top = 4.104!
        Me.Line_9.Width = 0.0!
        Me.Line_9.X1 = 6.667!
        Me.Line_9.X2 = 6.667!
        Me.Line_9.Y1 = 4.104!
        Me.Line_9.Y2 = 4.268!
        '
        'Line_10
        '
        Me.Line_10.Height = 0.1790004!
        Me.Line_10.Left = 6.667!
        Me.Line_10.LineWeight = 1.0!
        Me.Line_10.Name = "Line_10"
        Me.Line_10.Tag = ""
        Me.Line_10.Top = 4.266!
        Me.Line_10.Width = 0.0!
        Me.Line_10.X1 = 6.667!
        Me.Line_10.X2 = 6.667!
        Me.Line_10.Y1 = 4.266!
        Me.Line_10.Y2 = 4.445!
        '
        'Line_11
        '
        Me.Line_11.Height = 0.1669989!
        Me.Line_11.Left = 6.667!
        Me.Line_11.LineWeight = 1.0!
        Me.Line_11.Name = "Line_11"
        Me.Line_11.Tag = ""
        Me.Line_11.Top = 4.435!
        Me.Line_11.Width = 0.0!
        Me.Line_11.X1 = 6.667!
        Me.Line_11.X2 = 6.667!
        Me.Line_11.Y1 = 4.435!
        Me.Line_11.Y2 = 4.601999!
        '
        'Line_12
        '
        Me.Line_12.Height = 0.164999!
        Me.Line_12.Left = 6.667!
        Me.Line_12.LineWeight = 1.0!
        Me.Line_12.Name = "Line_12"
        Me.Line_12.Tag = ""
        Me.Line_12.Top = 4.594!
        Me.Line_12.Width = 0.0!
        Me.Line_12.X1 = 6.667!
        Me.Line_12.X2 = 6.667!
        Me.Line_12.Y1 = 4.594!
        Me.Line_12.Y2 = 4.758999!
        '
        'Line_13
        '
        Me.Line_13.Height = 0.178!
        Me.Line_13.Left = 6.667!
        Me.Line_13.LineWeight = 1.0!
        Me.Line_13.Name = "Line_13"
        Me.Line_13.Tag = ""
        Me.Line_13.Top = 4.759!
        Me.Line_13.Width = 0.0!
        Me.Line_13.X1 = 6.667!
        Me.Line_13.X2 = 6.667!
        Me.Line_13.Y1 = 4.759!
        Me.Line_13.Y2 = 4.937!
        '
        'Line_14
        '
        Me.Line_14.Height = 0.1689992!
        Me.Line_14.Left = 6.667!
        Me.Line_14.LineWeight = 1.0!
        Me.Line_14.Name = "Line_14"
        Me.Line_14.Tag = ""
        Me.Line_14.Top = 4.935!
        Me.Line_14.Width = 0.0!
        Me.Line_14.X1 = 6.667!
        Me.Line_14.X2 = 6.667!
        Me.Line_14.Y1 = 4.935!
        Me.Line_14.Y2 = 5.103999!
        '
        'Line_15
        '
        Me.Line_15.Height = 0.177!
        Me.Line_15.Left = 6.667!
        Me.Line_15.LineWeight = 1.0!
        Me.Line_15.Name = "Line_15"
        Me.Line_15.Tag = ""
        Me.Line_15.Top = 5.104!
        Me.Line_15.Width = 0.0!
        Me.Line_15.X1 = 6.667!
        Me.Line_15.X2 = 6.667!
        Me.Line_15.Y1 = 5.104!
        Me.Line_15.Y2 = 5.281!
        '
        'Line_16
        '
        Me.Line_16.Height = 0.1879997!
        Me.Line_16.Left = 6.667!
        Me.Line_16.LineWeight = 1.0!
        Me.Line_16.Name = "Line_16"
        Me.Line_16.Tag = ""
        Me.Line_16.Top = 5.26!
        Me.Line_16.Width = 0.0!
        Me.Line_16.X1 = 6.667!
        Me.Line_16.X2 = 6.667!
        Me.Line_16.Y1 = 5.26!
        Me.Line_16.Y2 = 5.448!
        '
        'Line_17
        '
        Me.Line_17.Height = 0.2080002!
        Me.Line_17.Left = 6.667!
        Me.Line_17.LineWeight = 1.0!
        Me.Line_17.Name = "Line_17"
        Me.Line_17.Tag = ""
        Me.Line_17.Top = 5.427!
        Me.Line_17.Width = 0.0!
        Me.Line_17.X1 = 6.667!
        Me.Line_17.X2 = 6.667!
        Me.Line_17.Y1 = 5.427!
        Me.Line_17.Y2 = 5.635!
        '
        'Line_18
        '
        Me.Line_18.Height = 0.1550002!
        Me.Line_18.Left = 6.667!
        Me.Line_18.LineWeight = 1.0!
        Me.Line_18.Name = "Line_18"
        Me.Line_18.Tag = ""
        Me.Line_18.Top = 5.626!
        Me.Line_18.Width = 0.0!
        Me.Line_18.X1 = 6.667!
        Me.Line_18.X2 = 6.667!
        Me.Line_18.Y1 = 5.626!
        Me.Line_18.Y2 = 5.781!
        '
        'Line_19
        '
        Me.Line_19.Height = 0.177!
        Me.Line_19.Left = 6.667!
        Me.Line_19.LineWeight = 1.0!
        Me.Line_19.Name = "Line_19"
        Me.Line_19.Tag = ""
        Me.Line_19.Top = 5.781!
        Me.Line_19.Width = 0.0!
        Me.Line_19.X1 = 6.667!
        Me.Line_19.X2 = 6.667!
        Me.Line_19.Y1 = 5.781!
        Me.Line_19.Y2 = 5.958!
        '
        'Line_20
        '
        Me.Line_20.Height = 0.198!
        Me.Line_20.Left = 6.667!
        Me.Line_20.LineWeight = 1.0!
        Me.Line_20.Name = "Line_20"
        Me.Line_20.Tag = ""
        Me.Line_20.Top = 5.927!
        Me.Line_20.Width = 0.0!
        Me.Line_20.X1 = 6.667!
        Me.Line_20.X2 = 6.667!
        Me.Line_20.Y1 = 5.927!
        Me.Line_20.Y2 = 6.125!
        '
        'Line_21
        '
        Me.Line_21.Height = 0.177!
        Me.Line_21.Left = 6.667!
        Me.Line_21.LineWeight = 1.0!
        Me.Line_21.Name = "Line_21"
        Me.Line_21.Tag = ""
        Me.Line_21.Top = 6.104!
        Me.Line_21.Width = 0.0!
        Me.Line_21.X1 = 6.667!
        Me.Line_21.X2 = 6.667!
        Me.Line_21.Y1 = 6.104!
        Me.Line_21.Y2 = 6.281!
        '
        'Line_22
        '
        Me.Line_22.Height = 0.177!
        Me.Line_22.Left = 6.667!
        Me.Line_22.LineWeight = 1.0!
        Me.Line_22.Name = "Line_22"
        Me.Line_22.Tag = ""
        Me.Line_22.Top = 6.271!
        Me.Line_22.Width = 0.0!
        Me.Line_22.X1 = 6.667!
        Me.Line_22.X2 = 6.667!
        Me.Line_22.Y1 = 6.271!
        Me.Line_22.Y2 = 6.448!
        '
        'Line_23
        '
        Me.Line_23.Height = 0.165!
        Me.Line_23.Left = 6.667!
        Me.Line_23.LineWeight = 1.0!
        Me.Line_23.Name = "Line_23"
        Me.Line_23.Tag = ""
        Me.Line_23.Top = 6.439!
        Me.Line_23.Width = 0.0!
        Me.Line_23.X1 = 6.667!
        Me.Line_23.X2 = 6.667!
        Me.Line_23.Y1 = 6.439!
        Me.Line_23.Y2 = 6.604!
        '
        'Line_24
        '
        Me.Line_24.Height = 0.1659999!
        Me.Line_24.Left = 6.667!
        Me.Line_24.LineWeight = 1.0!
        Me.Line_24.Name = "Line_24"
        Me.Line_24.Tag = ""
        Me.Line_24.Top = 6.604!
        Me.Line_24.Width = 0.0!
        Me.Line_24.X1 = 6.667!
        Me.Line_24.X2 = 6.667!
        Me.Line_24.Y1 = 6.604!
        Me.Line_24.Y2 = 6.77!
        '
        'Line_25
        '
        Me.Line_25.Height = 0.1889997!
        Me.Line_25.Left = 6.667!
        Me.Line_25.LineWeight = 1.0!
        Me.Line_25.Name = "Line_25"
        Me.Line_25.Tag = ""
        Me.Line_25.Top = 6.76!
        Me.Line_25.Width = 0.0!
        Me.Line_25.X1 = 6.667!
        Me.Line_25.X2 = 6.667!
        Me.Line_25.Y1 = 6.76!
        Me.Line_25.Y2 = 6.949!
        '
        'Line_26
        '
        Me.Line_26.Height = 0.1559997!
        Me.Line_26.Left = 6.667!
        Me.Line_26.LineWeight = 1.0!
        Me.Line_26.Name = "Line_26"
        Me.Line_26.Tag = ""
        Me.Line_26.Top = 6.938!
        Me.Line_26.Width = 0.0!
        Me.Line_26.X1 = 6.667!
        Me.Line_26.X2 = 6.667!
        Me.Line_26.Y1 = 6.938!
        Me.Line_26.Y2 = 7.094!
        '
        'Line_28
        '
        Me.Line_28.Height = 0.1859999!
        Me.Line_28.Left = 6.667!
        Me.Line_28.LineWeight = 1.0!
        Me.Line_28.Name = "Line_28"
        Me.Line_28.Tag = ""
        Me.Line_28.Top = 7.271!
        Me.Line_28.Width = 0.0!
        Me.Line_28.X1 = 6.667!
        Me.Line_28.X2 = 6.667!
        Me.Line_28.Y1 = 7.271!
        Me.Line_28.Y2 = 7.457!
        '
        'Line_29
        '
        Me.Line_29.Height = 0.1459999!
        Me.Line_29.Left = 6.667!
        Me.Line_29.LineWeight = 1.0!
        Me.Line_29.Name = "Line_29"
        Me.Line_29.Tag = ""
        Me.Line_29.Top = 7.458!
        Me.Line_29.Width = 0.0!
        Me.Line_29.X1 = 6.667!
        Me.Line_29.X2 = 6.667!
        Me.Line_29.Y1 = 7.458!
        Me.Line_29.Y2 = 7.604!
        '
        'Line_30
        '
        Me.Line_30.Height = 0.1570001!
        Me.Line_30.Left = 6.667!
        Me.Line_30.LineWeight = 1.0!
        Me.Line_30.Name = "Line_30"
        Me.Line_30.Tag = ""
        Me.Line_30.Top = 7.603!
        Me.Line_30.Width = 0.0!
        Me.Line_30.X1 = 6.667!
        Me.Line_30.X2 = 6.667!
        Me.Line_30.Y1 = 7.603!
        Me.Line_30.Y2 = 7.76!
        '
        'Line_31
        '
        Me.Line_31.Height = 0.1659999!
        Me.Line_31.Left = 6.667!
        Me.Line_31.LineWeight = 1.0!
        Me.Line_31.Name = "Line_31"
        Me.Line_31.Tag = ""
        Me.Line_31.Top = 7.781!
        Me.Line_31.Width = 0.0!
        Me.Line_31.X1 = 6.667!
        Me.Line_31.X2 = 6.667!
        Me.Line_31.Y1 = 7.781!
        Me.Line_31.Y2 = 7.947!
        '
        'Line_27
        '
        Me.Line_27.Height = 0.177!
        Me.Line_27.Left = 6.667!
        Me.Line_27.LineWeight = 1.0!
        Me.Line_27.Name = "Line_27"
        Me.Line_27.Tag = ""
        Me.Line_27.Top = 7.094!
        Me.Line_27.Width = 0.0!
        Me.Line_27.X1 = 6.667!
        Me.Line_27.X2 = 6.667!
        Me.Line_27.Y1 = 7.094!
        Me.Line_27.Y2 = 7.271!
        '
        'Label10
        '
        Me.Label10.Angle = 900
        Me.Label10.Height = 0.739334!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 7.667!
        Me.Label10.Name = "Label10"
    End Sub

End Class
