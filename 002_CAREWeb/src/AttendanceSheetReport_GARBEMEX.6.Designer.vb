Partial Public Class AttendanceSheetReport_GARBEMEX
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AttendanceSheetReport_GARBEMEX))
        Me.Line20.Top = 9.127003!
        Me.Line20.Width = 0.904!
        Me.Line20.X1 = 3.64!
        Me.Line20.X2 = 4.544!
        Me.Line20.Y1 = 9.127003!
        Me.Line20.Y2 = 9.127003!
        Me.Label69.Height = 0.1810005!
        Me.Label69.HyperLink = Nothing
        Me.Label69.Left = 3.448!
        Me.Label69.Name = "Label69"
        Me.Label69.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char" &
    "-set: 1"
        Me.Label69.Tag = ""
        Me.Label69.Text = "="
        Me.Label69.Top = 9.498001!
        Me.Label69.Width = 0.1919999!
        Me.Label70.Height = 0.1810005!
        Me.Label70.HyperLink = Nothing
        Me.Label70.Left = 0.0949993!
        Me.Label70.Name = "Label70"
        Me.Label70.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label70.Tag = ""
        Me.Label70.Text = "RMR Benefit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label70.Top = 8.161001!
        Me.Label70.Width = 0.763!
        Me.Line25.Height = 1.907349E-06!
        Me.Line25.Left = 0.8579994!
        Me.Line25.LineWeight = 2.0!
        Me.Line25.Name = "Line25"
        Me.Line25.Tag = ""
        Me.Line25.Top = 8.276003!
        Me.Line25.Width = 1.447!
        Me.Line25.X1 = 0.8579994!
        Me.Line25.X2 = 2.304999!
        Me.Line25.Y1 = 8.276003!
        Me.Line25.Y2 = 8.276005!
        Me.Line26.Height = 0.0!
        Me.Line26.Left = 0.09499998!
        Me.Line26.LineWeight = 2.0!
        Me.Line26.Name = "Line26"
        Me.Line26.Tag = ""
        Me.Line26.Top = 8.718002!
        Me.Line26.Width = 2.189!
        Me.Line26.X1 = 0.09499998!
        Me.Line26.X2 = 2.284!
        Me.Line26.Y1 = 8.718002!
        Me.Line26.Y2 = 8.718002!
        Me.Line30.Height = 0.0!
        Me.Line30.Left = 0.09499998!
        Me.Line30.LineWeight = 2.0!
        Me.Line30.Name = "Line30"
        Me.Line30.Tag = ""
        Me.Line30.Top = 9.127003!
        Me.Line30.Width = 2.189!
        Me.Line30.X1 = 0.09499998!
        Me.Line30.X2 = 2.284!
        Me.Line30.Y1 = 9.127003!
        Me.Line30.Y2 = 9.127003!
        Me.Label71.Height = 0.2160001!
        Me.Label71.HyperLink = Nothing
        Me.Label71.Left = 0.015!
        Me.Label71.Name = "Label71"
        Me.Label71.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: center; text-decora" &
    "tion: none; ddo-char-set: 1"
        Me.Label71.Tag = ""
        Me.Label71.Text = "For Office Use Only/Solamente para uso de Oficina"
        Me.Label71.Top = 7.894001!
        Me.Label71.Width = 7.881001!
        Me.Label26.Height = 0.497!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 6.036!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "color: Black; font-family: Arial; font-size: 9.75pt; font-weight: bold; text-alig" &
    "n: left; ddo-char-set: 0"
        Me.Label26.Tag = "DetailType=2"
        Me.Label26.Text = "Provider Grand Total/Suma Total:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "$_______________" &
    "________"
        Me.Label26.Top = 2.028!
        Me.Label26.Width = 1.932!
        Me.Line34.Height = 0.0!
        Me.Line34.Left = 2.455!
        Me.Line34.LineWeight = 2.0!
        Me.Line34.Name = "Line34"
        Me.Line34.Tag = ""
        Me.Line34.Top = 9.611!
        Me.Line34.Width = 0.9460001!
        Me.Line34.X1 = 2.455!
        Me.Line34.X2 = 3.401!
        Me.Line34.Y1 = 9.611!
        Me.Line34.Y2 = 9.611!
        Me.Line37.Height = 0.0!
        Me.Line37.Left = 3.64!
        Me.Line37.LineWeight = 2.0!
        Me.Line37.Name = "Line37"
        Me.Line37.Tag = ""
        Me.Line37.Top = 9.611!
        Me.Line37.Width = 0.904!
        Me.Line37.X1 = 3.64!
        Me.Line37.X2 = 4.544!
        Me.Line37.Y1 = 9.611!
        Me.Line37.Y2 = 9.611!
        Me.Line38.Height = 0.0!
        Me.Line38.Left = 0.09499998!
        Me.Line38.LineWeight = 2.0!
        Me.Line38.Name = "Line38"
        Me.Line38.Tag = ""
        Me.Line38.Top = 9.611!
        Me.Line38.Width = 2.189!
        Me.Line38.X1 = 0.09499998!
        Me.Line38.X2 = 2.284!
        Me.Line38.Y1 = 9.611!
        Me.Line38.Y2 = 9.611!
        Me.Shape14.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape14.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape14.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape14.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape14.Height = 0.623!
        Me.Shape14.Left = 0.0!
        Me.Shape14.LineWeight = 0.0!
        Me.Shape14.Name = "Shape14"
        Me.Shape14.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape14.Tag = "DetailType=2"
        Me.Shape14.Top = 1.945!
        Me.Shape14.Width = 2.0!
        Me.Shape17.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape17.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape17.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape17.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape17.Height = 0.623!
        Me.Shape17.Left = 2.0!
        Me.Shape17.LineWeight = 0.0!
        Me.Shape17.Name = "Shape17"
        Me.Shape17.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape17.Tag = "DetailType=2"
        Me.Shape17.Top = 1.945!
        Me.Shape17.Width = 2.0!
        Me.Shape16.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape16.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape16.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape16.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape16.Height = 0.623!
        Me.Shape16.Left = 4.0!
        Me.Shape16.LineWeight = 0.0!
        Me.Shape16.Name = "Shape16"
        Me.Shape16.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape16.Tag = "DetailType=2"
        Me.Shape16.Top = 1.945!
        Me.Shape16.Width = 2.0!
        Me.Label38.Height = 0.209!
        Me.Label38.HyperLink = Nothing
        Me.Label38.Left = 5.554!
        Me.Label38.Name = "Label38"
        Me.Label38.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; text-decoratio" &
    "n: underline; ddo-char-set: 0"
        Me.Label38.Tag = "DetailType=2"
        Me.Label38.Text = "Provider Invoice detail and total "
        Me.Label38.Top = 3.376!
        Me.Label38.Width = 1.946!
        Me.Shape2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape2.Height = 0.58!
        Me.Shape2.Left = 6.0!
        Me.Shape2.LineWeight = 0.0!
        Me.Shape2.Name = "Shape2"
        Me.Shape2.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape2.Tag = "DetailType=2"
        Me.Shape2.Top = 0.725!
        Me.Shape2.Width = 2.0!
        Me.Shape5.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape5.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape5.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape5.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape5.Height = 0.58!
        Me.Shape5.Left = 2.0!
        Me.Shape5.LineWeight = 0.0!
        Me.Shape5.Name = "Shape5"
        Me.Shape5.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape5.Tag = "DetailType=2"
        Me.Shape5.Top = 0.7249998!
        Me.Shape5.Width = 2.0!
        Me.Box54.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box54.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box54.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box54.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box54.Height = 0.58!
        Me.Box54.Left = 0.0!
        Me.Box54.LineWeight = 0.0!
        Me.Box54.Name = "Box54"
        Me.Box54.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box54.Tag = "DetailType=2"
        Me.Box54.Top = 0.7249998!
        Me.Box54.Width = 2.0!
        Me.Shape4.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape4.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape4.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape4.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape4.Height = 0.58!
        Me.Shape4.Left = 4.0!
        Me.Shape4.LineWeight = 0.0!
        Me.Shape4.Name = "Shape4"
        Me.Shape4.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape4.Tag = "DetailType=2"
        Me.Shape4.Top = 0.7249998!
        Me.Shape4.Width = 2.0!
        Me.Label31.Height = 0.4579999!
        Me.Label31.HyperLink = Nothing
        Me.Label31.Left = 0.273!
        Me.Label31.Name = "Label31"
        Me.Label31.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; text-decoratio" &
    "n: underline; ddo-char-set: 0"
        Me.Label31.Tag = "DetailType=2"
        Me.Label31.Text = resources.GetString("Label31.Text")
        Me.Label31.Top = 4.691!
        Me.Label31.Width = 7.557!
        Me.Label112.Height = 0.1599998!
        Me.Label112.HyperLink = Nothing
        Me.Label112.Left = 6.72!
        Me.Label112.Name = "Label112"
        Me.Label112.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; text-decorat" &
    "ion: underline; ddo-char-set: 0"
        Me.Label112.Tag = "DetailType=2"
        Me.Label112.Text = "daily basis."
        Me.Label112.Top = 5.815!
        Me.Label112.Width = 0.8700004!
        Me.Label66.Height = 0.3730001!
        Me.Label66.HyperLink = Nothing
        Me.Label66.Left = 0.09900001!
        Me.Label66.Name = "Label66"
        Me.Label66.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label66.Tag = ""
        Me.Label66.Text = "PROVIDER'S FULL SIGNATURE:"
        Me.Label66.Top = 0.5550001!
        Me.Label66.Width = 1.262001!
        Me.Label19.Height = 0.212!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 0.07300001!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label19.Tag = ""
        Me.Label19.Text = "I declare under penalty of perjury the accuracy of this attendance record for the" &
    " child named above."
        Me.Label19.Top = 0.0!
        Me.Label19.Width = 7.857!
        Me.Label63.Height = 0.2920001!
        Me.Label63.HyperLink = Nothing
        Me.Label63.Left = 3.958!
        Me.Label63.Name = "Label63"
        Me.Label63.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label63.Tag = ""
        Me.Label63.Text = "PARENT'S NAME(PRINT)"
        Me.Label63.Top = 0.263!
        Me.Label63.Width = 1.375!
        Me.Label64.Height = 0.2900001!
        Me.Label64.HyperLink = Nothing
        Me.Label64.Left = 3.933!
        Me.Label64.Name = "Label64"
        Me.Label64.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left; ddo-char-set: " &
    "1"
        Me.Label64.Tag = ""
        Me.Label64.Text = "PARENT'S FULL SIGNATURE:"
        Me.Label64.Top = 0.5550001!
        Me.Label64.Width = 1.131002!
        Me.Line35.Height = 5.960464E-08!
        Me.Line35.Left = 4.712!
        Me.Line35.LineWeight = 1.0!
        Me.Line35.Name = "Line35"
        Me.Line35.Tag = ""
        Me.Line35.Top = 0.7920001!
        Me.Line35.Width = 3.021!
        Me.Line35.X1 = 4.712!
        Me.Line35.X2 = 7.733!
        Me.Line35.Y1 = 0.7920002!
        Me.Line35.Y2 = 0.7920001!
        Me.Label65.Height = 0.2920001!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 0.124!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label65.Tag = ""
        Me.Label65.Text = "FACILITIES NAME(PRINT)"
        Me.Label65.Top = 0.263!
        Me.Label65.Width = 1.44!
        Me.Line36.Height = 5.960464E-08!
        Me.Line36.Left = 0.8730001!
        Me.Line36.LineWeight = 1.0!
        Me.Line36.Name = "Line36"
        Me.Line36.Tag = ""
        Me.Line36.Top = 0.7920001!
        Me.Line36.Width = 2.76!
        Me.Line36.X1 = 0.8730001!
        Me.Line36.X2 = 3.633!
        Me.Line36.Y1 = 0.7920002!
        Me.Line36.Y2 = 0.7920001!
        Me.Label1.Height = 0.1800001!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.0!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: center; ddo-char-se" &
    "t: 1"
        Me.Label1.Tag = ""
        Me.Label1.Text = "CHILD CARE PROVIDER MUST COMPLETE INVOICE DETAIL ON PAGE 2"
        Me.Label1.Top = 0.928!
        Me.Label1.Width = 7.83!
        '
        'ProviderNameHeader
        '
        Me.ProviderNameHeader.Height = 0.0!
        Me.ProviderNameHeader.Name = "ProviderNameHeader"
        Me.ProviderNameHeader.Visible = False
        '
        'ProviderNameFooter
        '
        Me.ProviderNameFooter.Height = 0.0!
        Me.ProviderNameFooter.Name = "ProviderNameFooter"
        '
        'SortByFirstName
        '
        Me.SortByFirstName.Height = 0.0!
        Me.SortByFirstName.Name = "SortByFirstName"
        Me.SortByFirstName.Visible = False
        '
        'SortByFirstNameFooter
        '
        Me.SortByFirstNameFooter.Height = 0.0!
        Me.SortByFirstNameFooter.Name = "SortByFirstNameFooter"
        '
        'SortByLastNameHeader
        '
        Me.SortByLastNameHeader.Height = 0.0!
        Me.SortByLastNameHeader.Name = "SortByLastNameHeader"
        Me.SortByLastNameHeader.Visible = False
        '
        'SortByLastNameFooter
        '
        Me.SortByLastNameFooter.Height = 0.0!
        Me.SortByLastNameFooter.Name = "SortByLastNameFooter"
        '
        'PageGroup
        '
        Me.PageGroup.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label181, Me.Label33, Me.Label35, Me.Label73, Me.Label53, Me.Label109, Me.CheckBox1, Me.CheckBox2, Me.Line121, Me.Label94, Me.txtSchedStartDate, Me.txtStopDate, Me.txtSchoolDistrict, Me.txtProgram, Me.ReportInfo2, Me.txtFixedFee, Me.txtCityStateZip, Me.txtProvider, Me.txtAddress1, Me.txtPhone, Me.txtChildID, Me.txtChild, Me.Label17, Me.txtParent, Me.Label7, Me.R1, Me.V1, Me.R3, Me.V3, Me.R5, Me.V5, Me.R7, Me.R2, Me.V2, Me.R4, Me.V4, Me.R6, Me.V6, Me.V7, Me.Label41, Me.Label42, Me.Label43, Me.Label44, Me.Label45, Me.Label46, Me.Label47, Me.Label48, Me.Label49, Me.txtMonth, Me.Age, Me.txtDOB, Me.Specialist, Me.Label79, Me.Label85, Me.Label87, Me.Label89, Me.txtRegFTRate, Me.txtVacFTRate, Me.Label93, Me.Label101, Me.Label103, Me.txtProviderType, Me.Label106, Me.Label111, Me.Label114, Me.Label116, Me.Label122, Me.txtRegPTRate, Me.txtVacPTRate, Me.Label128, Me.txtRegRateType, Me.txtVacRateType, Me.Label144, Me.Line170, Me.Label174, Me.Label176, Me.Label74, Me.Line7, Me.Line10, Me.txtMemo, Me.LogoImage, Me.Line32, Me.Box88})
        Me.PageGroup.Height = 2.96875!
        Me.PageGroup.Name = "PageGroup"
        Me.Line32.Height = 1.177!
        Me.Line32.Left = 0.0!
        Me.Line32.LineWeight = 2.0!
        Me.Line32.Name = "Line32"
        Me.Line32.Tag = ""
        Me.Line32.Top = 0.562!
        Me.Line32.Width = 0.0!
        Me.Line32.X1 = 0.0!
        Me.Line32.X2 = 0.0!
        Me.Line32.Y1 = 0.562!
        Me.Line32.Y2 = 1.739!
        '
        'PageGroupFooter
        '
        Me.PageGroupFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label66, Me.Label19, Me.Label63, Me.Label64, Me.Line35, Me.Label65, Me.Line36, Me.Label1, Me.Line23, Me.Line4})
        Me.PageGroupFooter.Height = 1.170917!
        Me.PageGroupFooter.Name = "PageGroupFooter"
        Me.Line23.Height = 0.0!
        Me.Line23.Left = 5.354!
        Me.Line23.LineWeight = 1.0!
        Me.Line23.Name = "Line23"
        Me.Line23.Tag = ""
        Me.Line23.Top = 0.378!
        Me.Line23.Width = 2.379!
        Me.Line23.X1 = 5.354!
        Me.Line23.X2 = 7.733!
        Me.Line23.Y1 = 0.378!
        Me.Line23.Y2 = 0.378!
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 1.564!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Tag = ""
        Me.Line4.Top = 0.378!
        Me.Line4.Width = 2.379!
        Me.Line4.X1 = 1.564!
        Me.Line4.X2 = 3.943!
        Me.Line4.Y1 = 0.378!
        Me.Line4.Y2 = 0.378!
        '
        'SpanishPage
        '
        Me.SpanishPage.Height = 0.0!
        Me.SpanishPage.Name = "SpanishPage"
        '
        'SpanishPageFooter
        '
        Me.SpanishPageFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label75, Me.Label76, Me.Label77, Me.Label80, Me.Label81, Me.Shape19, Me.Shape20, Me.Line24, Me.Label82, Me.Label83, Me.Label84, Me.Label86, Me.Label88, Me.Label90, Me.Label91, Me.Label92, Me.Line31, Me.Label95, Me.Line39, Me.Shape21, Me.Shape22, Me.Shape23, Me.Shape24, Me.Shape25, Me.Shape26, Me.Shape27, Me.Shape28, Me.Label96, Me.Label97, Me.Label98, Me.Label99, Me.Label100, Me.Label102, Me.Label104, Me.Label105, Me.Label107, Me.Label108, Me.Label110, Me.Label113, Me.Label115, Me.Label117, Me.Label118, Me.Label119, Me.Label120, Me.Label121, Me.Label123, Me.Label124, Me.Line40, Me.Line41, Me.Line42, Me.Label125, Me.Label126, Me.Label127, Me.Label129, Me.Line43, Me.Label130, Me.Line44, Me.Line45, Me.Label131, Me.Line46, Me.Line47, Me.Label132, Me.Line48, Me.Label133, Me.Label134, Me.Line49, Me.Line50, Me.Line51, Me.Label135, Me.Label136, Me.Line52, Me.Line53, Me.Line54, Me.Shape29, Me.Shape30, Me.Shape31, Me.Shape32, Me.Shape33, Me.Shape34, Me.Shape35, Me.txtSpanish})
        Me.SpanishPageFooter.Height = 10.34258!
        Me.SpanishPageFooter.Name = "SpanishPageFooter"
        Me.SpanishPageFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        Me.Label75.Height = 0.3099999!
        Me.Label75.HyperLink = Nothing
        Me.Label75.Left = 0.05200005!
        Me.Label75.Name = "Label75"
        Me.Label75.Style = "color: Red; font-size: 14.25pt; font-weight: bold; text-align: center; text-decora" &
    "tion: underline; ddo-char-set: 0"
        Me.Label75.Tag = ""
        Me.Label75.Text = "El Proveedor de cuidado de niños debe llenar la factura en la siguiente caja."
        Me.Label75.Top = 0.2579999!
        Me.Label75.Width = 7.838!
        Me.Label76.Height = 0.187!
        Me.Label76.HyperLink = Nothing
        Me.Label76.Left = 0.026!
        Me.Label76.Name = "Label76"
        Me.Label76.Style = "color: Black; font-family: Arial; font-size: 9.75pt; font-weight: bold; text-alig" &
    "n: center; ddo-char-set: 0"
        Me.Label76.Tag = "DetailType=2"
        Me.Label76.Text = "# of Units"
        Me.Label76.Top = 0.6199999!
        Me.Label76.Width = 1.932!
        Me.Label77.Height = 0.187!
        Me.Label77.HyperLink = Nothing
        Me.Label77.Left = 2.026!
        Me.Label77.Name = "Label77"
        Me.Label77.Style = "color: Black; font-family: Arial; font-size: 9.75pt; font-weight: bold; text-alig" &
    "n: center; ddo-char-set: 0"
        Me.Label77.Tag = "DetailType=2"
        Me.Label77.Text = "*Type of Unit"
        Me.Label77.Top = 0.6199999!
        Me.Label77.Width = 1.932!
        Me.Label80.Height = 0.187!
        Me.Label80.HyperLink = Nothing
        Me.Label80.Left = 4.036!
        Me.Label80.Name = "Label80"
        Me.Label80.Style = "color: Black; font-family: Arial; font-size: 9.75pt; font-weight: bold; text-alig" &
    "n: center; ddo-char-set: 0"
        Me.Label80.Tag = "DetailType=2"
        Me.Label80.Text = "**Rate per Unit"
        Me.Label80.Top = 0.6199999!
        Me.Label80.Width = 1.932!
        Me.Label81.Height = 0.187!
        Me.Label81.HyperLink = Nothing
        Me.Label81.Left = 6.036!
        Me.Label81.Name = "Label81"
        Me.Label81.Style = "color: Black; font-family: Arial; font-size: 9.75pt; font-weight: bold; text-alig" &
    "n: center; ddo-char-set: 0"
        Me.Label81.Tag = "DetailType=2"
        Me.Label81.Text = "Total"
        Me.Label81.Top = 0.6199999!
        Me.Label81.Width = 1.932!
        Me.Shape19.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape19.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape19.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape19.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape19.Height = 0.6230001!
        Me.Shape19.Left = 6.0!
        Me.Shape19.LineWeight = 0.0!
        Me.Shape19.Name = "Shape19"
        Me.Shape19.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape19.Tag = "DetailType=2"
        Me.Shape19.Top = 1.788!
        Me.Shape19.Width = 2.0!
        Me.Shape20.Height = 1.958!
        Me.Shape20.Left = 0.024!
        Me.Shape20.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.DashDotDot
        Me.Shape20.LineWeight = 3.0!
        Me.Shape20.Name = "Shape20"
        Me.Shape20.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape20.Top = 8.309!
        Me.Shape20.Width = 7.968!
        Me.Line24.Height = 0.0!
        Me.Line24.Left = 5.775001!
        Me.Line24.LineWeight = 2.0!
        Me.Line24.Name = "Line24"
        Me.Line24.Tag = ""
        Me.Line24.Top = 9.248!
        Me.Line24.Width = 2.044999!
        Me.Line24.X1 = 5.775001!
        Me.Line24.X2 = 7.82!
        Me.Line24.Y1 = 9.248!
        Me.Line24.Y2 = 9.248!
        Me.Label82.DataField = "ReportMonthYear"
        Me.Label82.Height = 0.2050001!
        Me.Label82.HyperLink = Nothing
        Me.Label82.Left = 0.9220001!
        Me.Label82.Name = "Label82"
        Me.Label82.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label82.Tag = ""
        Me.Label82.Text = "ReportMonthYear"
        Me.Label82.Top = -5.960464E-08!
        Me.Label82.Width = 2.305!
        Me.Label83.Height = 2.781!
        Me.Label83.HyperLink = Nothing
        Me.Label83.Left = 0.094!
        Me.Label83.Name = "Label83"
        Me.Label83.Style = "color: Black; font-size: 10pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
        Me.Label83.Tag = "DetailType=2"
        Me.Label83.Text = resources.GetString("Label83.Text")
        Me.Label83.Top = 3.366!
        Me.Label83.Width = 7.885!
        Me.Label84.Height = 0.3330004!
        Me.Label84.HyperLink = Nothing
        Me.Label84.Left = 0.266!
        Me.Label84.Name = "Label84"
        Me.Label84.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; text-decorati" &
    "on: none; ddo-char-set: 1"
        Me.Label84.Tag = "DetailType=2"
        Me.Label84.Text = "Este formulario debe ser completado diariamente, indicando el" & Global.Microsoft.VisualBasic.ChrW(160) & Global.Microsoft.VisualBasic.ChrW(160) & Global.Microsoft.VisualBasic.ChrW(160) & Global.Microsoft.VisualBasic.ChrW(160) & Global.Microsoft.VisualBasic.ChrW(160) & Global.Microsoft.VisualBasic.ChrW(160) & Global.Microsoft.VisualBasic.ChrW(160) & Global.Microsoft.VisualBasic.ChrW(160) & Global.Microsoft.VisualBasic.ChrW(160) & Global.Microsoft.VisualBasic.ChrW(160) & Global.Microsoft.VisualBasic.ChrW(160) & Global.Microsoft.VisualBasic.ChrW(160) & Global.Microsoft.VisualBasic.ChrW(160) & Global.Microsoft.VisualBasic.ChrW(160) & Global.Microsoft.VisualBasic.ChrW(160) & Global.Microsoft.VisualBasic.ChrW(160) & Global.Microsoft.VisualBasic.ChrW(160) & Global.Microsoft.VisualBasic.ChrW(160) & Global.Microsoft.VisualBasic.ChrW(160) & Global.Microsoft.VisualBasic.ChrW(160) & Global.Microsoft.VisualBasic.ChrW(160) & Global.Microsoft.VisualBasic.ChrW(160) & Global.Microsoft.VisualBasic.ChrW(160) & Global.Microsoft.VisualBasic.ChrW(160) & Global.Microsoft.VisualBasic.ChrW(160) & " que el niño s" &
    "ea dejado y recogido, por el padre y proveedor. Sin usar borrador blanco y compl" &
    "etado con tinta."
        Me.Label84.Top = 4.5!
        Me.Label84.Width = 7.631001!
        Me.Label86.Height = 0.154!
        Me.Label86.HyperLink = Nothing
        Me.Label86.Left = 4.036!
        Me.Label86.Name = "Label86"
        Me.Label86.Style = "color: Red; font-family: Arial Narrow; font-size: 9.75pt; font-style: normal; fon" &
    "t-weight: normal; text-align: center; ddo-char-set: 0"
        Me.Label86.Tag = "DetailType=2"
        Me.Label86.Text = "(Ej: $150.00)"
        Me.Label86.Top = 0.9939998!
        Me.Label86.Width = 1.932!
        Me.Label88.Height = 0.154!
        Me.Label88.HyperLink = Nothing
        Me.Label88.Left = 2.026!
        Me.Label88.Name = "Label88"
        Me.Label88.Style = "color: Red; font-family: Arial Narrow; font-size: 9.75pt; font-style: normal; fon" &
    "t-weight: normal; text-align: center; ddo-char-set: 0"
        Me.Label88.Tag = "DetailType=2"
        Me.Label88.Text = "(Ej: Full Time Week)"
        Me.Label88.Top = 0.9939998!
        Me.Label88.Width = 1.932!
        Me.Label90.Height = 0.154!
        Me.Label90.HyperLink = Nothing
        Me.Label90.Left = 0.02600002!
        Me.Label90.Name = "Label90"
        Me.Label90.Style = "color: Red; font-family: Arial Narrow; font-size: 9.75pt; font-style: normal; fon" &
    "t-weight: normal; text-align: center; ddo-char-set: 0"
        Me.Label90.Tag = "DetailType=2"
        Me.Label90.Text = "(Ej: 4)"
        Me.Label90.Top = 0.9939998!
        Me.Label90.Width = 1.932!
        Me.Label91.DataField = "ChildName"
        Me.Label91.Height = 0.2050001!
        Me.Label91.HyperLink = Nothing
        Me.Label91.Left = 4.436!
        Me.Label91.Name = "Label91"
        Me.Label91.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label91.Tag = ""
        Me.Label91.Text = "Child Name"
        Me.Label91.Top = -5.960464E-08!
        Me.Label91.Width = 2.825!
        Me.Label92.Height = 0.2050001!
        Me.Label92.HyperLink = Nothing
        Me.Label92.Left = 0.052!
        Me.Label92.Name = "Label92"
        Me.Label92.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label92.Tag = ""
        Me.Label92.Text = "Month/Year :"
        Me.Label92.Top = -5.960464E-08!
        Me.Label92.Width = 1.262001!
        Me.Line31.Height = 0.0!
        Me.Line31.Left = 0.9220001!
        Me.Line31.LineWeight = 1.0!
        Me.Line31.Name = "Line31"
        Me.Line31.Tag = ""
        Me.Line31.Top = 0.205!
        Me.Line31.Width = 2.305!
        Me.Line31.X1 = 0.9220001!
        Me.Line31.X2 = 3.227!
        Me.Line31.Y1 = 0.205!
        Me.Line31.Y2 = 0.205!
        Me.Label95.Height = 0.2050001!
        Me.Label95.HyperLink = Nothing
        Me.Label95.Left = 3.467!
        Me.Label95.Name = "Label95"
        Me.Label95.Style = "color: Black; font-size: 10pt; font-weight: bold; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label95.Tag = ""
        Me.Label95.Text = "Child's Name:"
        Me.Label95.Top = -5.960464E-08!
        Me.Label95.Width = 1.262001!
        Me.Line39.Height = 0.0!
        Me.Line39.Left = 4.436!
        Me.Line39.LineWeight = 1.0!
        Me.Line39.Name = "Line39"
        Me.Line39.Tag = ""
        Me.Line39.Top = 0.205!
        Me.Line39.Width = 2.909!
        Me.Line39.X1 = 4.436!
        Me.Line39.X2 = 7.345!
        Me.Line39.Y1 = 0.205!
        Me.Line39.Y2 = 0.205!
        Me.Shape21.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape21.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape21.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape21.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape21.Height = 0.3200001!
        Me.Shape21.Left = 0.0!
        Me.Shape21.LineWeight = 0.0!
        Me.Shape21.Name = "Shape21"
        Me.Shape21.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape21.Tag = "DetailType=2"
        Me.Shape21.Top = 1.148!
        Me.Shape21.Width = 2.0!
        Me.Shape22.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape22.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape22.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape22.Height = 0.3200001!
        Me.Shape22.Left = 6.0!
        Me.Shape22.LineWeight = 0.0!
        Me.Shape22.Name = "Shape22"
        Me.Shape22.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape22.Tag = "DetailType=2"
        Me.Shape22.Top = 1.148!
        Me.Shape22.Width = 2.0!
        Me.Shape23.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape23.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape23.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape23.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape23.Height = 0.3200001!
        Me.Shape23.Left = 4.0!
        Me.Shape23.LineWeight = 0.0!
        Me.Shape23.Name = "Shape23"
        Me.Shape23.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape23.Tag = "DetailType=2"
        Me.Shape23.Top = 1.148!
        Me.Shape23.Width = 2.0!
        Me.Shape24.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape24.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape24.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape24.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape24.Height = 0.3200001!
        Me.Shape24.Left = 2.0!
        Me.Shape24.LineWeight = 0.0!
        Me.Shape24.Name = "Shape24"
        Me.Shape24.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape24.Tag = "DetailType=2"
        Me.Shape24.Top = 1.148!
        Me.Shape24.Width = 2.0!
        Me.Shape25.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape25.Height = 0.3200002!
        Me.Shape25.Left = 0.0!
        Me.Shape25.LineWeight = 0.0!
        Me.Shape25.Name = "Shape25"
        Me.Shape25.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape25.Tag = "DetailType=2"
        Me.Shape25.Top = 1.468!
        Me.Shape25.Width = 2.0!
        Me.Shape26.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape26.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape26.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape26.Height = 0.3200001!
        Me.Shape26.Left = 6.0!
        Me.Shape26.LineWeight = 0.0!
        Me.Shape26.Name = "Shape26"
        Me.Shape26.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape26.Tag = "DetailType=2"
        Me.Shape26.Top = 1.468!
        Me.Shape26.Width = 2.0!
        Me.Shape27.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape27.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape27.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape27.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape27.Height = 0.3200002!
        Me.Shape27.Left = 4.0!
        Me.Shape27.LineWeight = 0.0!
        Me.Shape27.Name = "Shape27"
        Me.Shape27.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape27.Tag = "DetailType=2"
        Me.Shape27.Top = 1.468!
        Me.Shape27.Width = 2.0!
        Me.Shape28.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape28.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape28.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape28.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape28.Height = 0.3200002!
        Me.Shape28.Left = 2.0!
        Me.Shape28.LineWeight = 0.0!
        Me.Shape28.Name = "Shape28"
        Me.Shape28.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape28.Tag = "DetailType=2"
        Me.Shape28.Top = 1.468!
        Me.Shape28.Width = 2.0!
        Me.Label96.Height = 0.187!
        Me.Label96.HyperLink = Nothing
        Me.Label96.Left = 0.026!
        Me.Label96.Name = "Label96"
        Me.Label96.Style = "color: Black; font-family: Arial Narrow; font-size: 9.75pt; font-weight: normal; " &
    "text-align: center; ddo-char-set: 0"
        Me.Label96.Tag = "DetailType=2"
        Me.Label96.Text = "#de Unidades"
        Me.Label96.Top = 0.807!
        Me.Label96.Width = 1.932!
    End Sub
End Class
