Partial Public Class AttendanceSheetReport_DorreRix
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AttendanceSheetReport_DorreRix))
        Me.Label664.Width = 1.135417!
        Me.Label665.Height = 0.1666667!
        Me.Label665.HyperLink = Nothing
        Me.Label665.Left = 3.082917!
        Me.Label665.Name = "Label665"
        Me.Label665.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label665.Tag = ""
        Me.Label665.Text = "WEEKS OF CARE"
        Me.Label665.Top = 1.884917!
        Me.Label665.Width = 1.135417!
        Me.Label666.Height = 0.1666667!
        Me.Label666.HyperLink = Nothing
        Me.Label666.Left = 3.082917!
        Me.Label666.Name = "Label666"
        Me.Label666.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label666.Tag = ""
        Me.Label666.Text = "MONTHS OF CARE"
        Me.Label666.Top = 2.062!
        Me.Label666.Width = 1.135417!
        Me.Label667.Height = 0.1666667!
        Me.Label667.HyperLink = Nothing
        Me.Label667.Left = 3.082917!
        Me.Label667.Name = "Label667"
        Me.Label667.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label667.Tag = ""
        Me.Label667.Text = "OTHER"
        Me.Label667.Top = 2.228667!
        Me.Label667.Width = 1.135417!
        Me.Label668.Height = 0.1666667!
        Me.Label668.HyperLink = Nothing
        Me.Label668.Left = 3.082917!
        Me.Label668.Name = "Label668"
        Me.Label668.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label668.Tag = ""
        Me.Label668.Text = "OTHER"
        Me.Label668.Top = 2.395333!
        Me.Label668.Width = 1.135417!
        Me.Line669.Height = 0!
        Me.Line669.Left = 4.426667!
        Me.Line669.LineWeight = 0!
        Me.Line669.Name = "Line669"
        Me.Line669.Tag = ""
        Me.Line669.Top = 1.71825!
        Me.Line669.Width = 1.583333!
        Me.Line669.X1 = 4.426667!
        Me.Line669.X2 = 6.01!
        Me.Line669.Y1 = 1.71825!
        Me.Line669.Y2 = 1.71825!
        Me.Line670.Height = 0!
        Me.Line670.Left = 4.426667!
        Me.Line670.LineWeight = 0!
        Me.Line670.Name = "Line670"
        Me.Line670.Tag = ""
        Me.Line670.Top = 1.895333!
        Me.Line670.Width = 1.583333!
        Me.Line670.X1 = 4.426667!
        Me.Line670.X2 = 6.01!
        Me.Line670.Y1 = 1.895333!
        Me.Line670.Y2 = 1.895333!
        Me.Line671.Height = 0!
        Me.Line671.Left = 4.426667!
        Me.Line671.LineWeight = 0!
        Me.Line671.Name = "Line671"
        Me.Line671.Tag = ""
        Me.Line671.Top = 2.051583!
        Me.Line671.Width = 1.583333!
        Me.Line671.X1 = 4.426667!
        Me.Line671.X2 = 6.01!
        Me.Line671.Y1 = 2.051583!
        Me.Line671.Y2 = 2.051583!
        Me.Line672.Height = 0!
        Me.Line672.Left = 4.426667!
        Me.Line672.LineWeight = 0!
        Me.Line672.Name = "Line672"
        Me.Line672.Tag = ""
        Me.Line672.Top = 2.228667!
        Me.Line672.Width = 1.583333!
        Me.Line672.X1 = 4.426667!
        Me.Line672.X2 = 6.01!
        Me.Line672.Y1 = 2.228667!
        Me.Line672.Y2 = 2.228667!
        Me.Line673.Height = 0!
        Me.Line673.Left = 4.426667!
        Me.Line673.LineWeight = 0!
        Me.Line673.Name = "Line673"
        Me.Line673.Tag = ""
        Me.Line673.Top = 2.395333!
        Me.Line673.Width = 1.583333!
        Me.Line673.X1 = 4.426667!
        Me.Line673.X2 = 6.01!
        Me.Line673.Y1 = 2.395333!
        Me.Line673.Y2 = 2.395333!
        Me.Line674.Height = 0!
        Me.Line674.Left = 4.426667!
        Me.Line674.LineWeight = 0!
        Me.Line674.Name = "Line674"
        Me.Line674.Tag = ""
        Me.Line674.Top = 2.562!
        Me.Line674.Width = 1.583333!
        Me.Line674.X1 = 4.426667!
        Me.Line674.X2 = 6.01!
        Me.Line674.Y1 = 2.562!
        Me.Line674.Y2 = 2.562!
        Me.Label676.Height = 0.2083333!
        Me.Label676.HyperLink = Nothing
        Me.Label676.Left = 6.135!
        Me.Label676.Name = "Label676"
        Me.Label676.Style = "color: Black; font-family: Times New Roman; font-size: 11pt; font-weight: bold; te" &
    "xt-align: center"
        Me.Label676.Tag = ""
        Me.Label676.Text = "TOTAL"
        Me.Label676.Top = 1.71825!
        Me.Label676.Width = 1.041667!
        Me.Box677.BackColor = System.Drawing.Color.White
        Me.Box677.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box677.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box677.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box677.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box677.Height = 0.3333333!
        Me.Box677.Left = 7.3225!
        Me.Box677.LineWeight = 0!
        Me.Box677.Name = "Box677"
        Me.Box677.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box677.Tag = ""
        Me.Box677.Top = 1.759917!
        Me.Box677.Width = 0.625!
        Me.Box678.BackColor = System.Drawing.Color.White
        Me.Box678.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box678.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box678.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box678.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box678.Height = 0.3333333!
        Me.Box678.Left = 7.3225!
        Me.Box678.LineWeight = 0!
        Me.Box678.Name = "Box678"
        Me.Box678.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box678.Tag = ""
        Me.Box678.Top = 2.322417!
        Me.Box678.Width = 0.625!
        Me.Label679.Height = 0.1666667!
        Me.Label679.HyperLink = Nothing
        Me.Label679.Left = 7.3225!
        Me.Label679.Name = "Label679"
        Me.Label679.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label679.Tag = ""
        Me.Label679.Text = "Final"
        Me.Label679.Top = 1.551583!
        Me.Label679.Width = 0.625!
        Me.Label680.Height = 0.1666667!
        Me.Label680.HyperLink = Nothing
        Me.Label680.Left = 7.3225!
        Me.Label680.Name = "Label680"
        Me.Label680.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: center"
        Me.Label680.Tag = ""
        Me.Label680.Text = "Batch #"
        Me.Label680.Top = 2.1245!
        Me.Label680.Width = 0.625!
        Me.Box681.BackColor = System.Drawing.Color.White
        Me.Box681.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box681.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box681.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box681.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box681.Height = 0.25!
        Me.Box681.Left = 0.05166668!
        Me.Box681.LineWeight = 0!
        Me.Box681.Name = "Box681"
        Me.Box681.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box681.Tag = ""
        Me.Box681.Top = 2.59325!
        Me.Box681.Width = 1.166667!
        Me.Label682.Height = 0.1666667!
        Me.Label682.HyperLink = Nothing
        Me.Label682.Left = 6.365!
        Me.Label682.Name = "Label682"
        Me.Label682.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; " &
    "text-align: left"
        Me.Label682.Tag = ""
        Me.Label682.Text = "Date Received"
        Me.Label682.Top = 2.82!
        Me.Label682.Width = 0.75!
        Me.Text86.DataField = "TimeSheetID"
        Me.Text86.Height = 0.1666667!
        Me.Text86.Left = 1.396!
        Me.Text86.Name = "Text86"
        Me.Text86.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-si" &
    "ze: 8pt; font-weight: normal; text-align: right"
        Me.Text86.Tag = ""
        Me.Text86.Text = "TimeSheetID"
        Me.Text86.Top = 2.593!
        Me.Text86.Width = 2.364583!
        Me.Box713.BackColor = System.Drawing.Color.White
        Me.Box713.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box713.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box713.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box713.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box713.Height = 0.3333333!
        Me.Box713.Left = 6.135!
        Me.Box713.LineWeight = 0!
        Me.Box713.Name = "Box713"
        Me.Box713.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box713.Tag = ""
        Me.Box713.Top = 1.96825!
        Me.Box713.Width = 1.041667!
        Me.Label536.DataField = "TimesheetText"
        Me.Label536.Height = 0.7395833!
        Me.Label536.Left = 0.01!
        Me.Label536.Name = "Label536"
        Me.Label536.Style = "background-color: White; color: Black; font-family: Times New Roman; font-size: 9" &
    "pt; font-weight: normal; text-align: left"
        Me.Label536.Tag = ""
        Me.Label536.Text = "TimesheetText"
        Me.Label536.Top = 0.062!
        Me.Label536.Width = 7.916667!
        Me.placeHolder.Height = 0.1458333!
        Me.placeHolder.Left = 0.01!
        Me.placeHolder.Name = "placeHolder"
        Me.placeHolder.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: left"
        Me.placeHolder.Tag = ""
        Me.placeHolder.Text = Nothing
        Me.placeHolder.Top = 0.8328333!
        Me.placeHolder.Width = 7.916667!
        Me.Line1.Height = 0.002000093!
        Me.Line1.Left = 6.364834!
        Me.Line1.LineWeight = 0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 2.98675!
        Me.Line1.Width = 1.582999!
        Me.Line1.X1 = 7.947833!
        Me.Line1.X2 = 6.364834!
        Me.Line1.Y1 = 2.98675!
        Me.Line1.Y2 = 2.98875!
        Me.brbBarcode.CheckSumEnabled = False
        Me.brbBarcode.DataField = "Barcode"
        Me.brbBarcode.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.brbBarcode.Height = 0.175!
        Me.brbBarcode.Left = 2.5!
        Me.brbBarcode.Name = "brbBarcode"
        Me.brbBarcode.QuietZoneBottom = 0!
        Me.brbBarcode.QuietZoneLeft = 0!
        Me.brbBarcode.QuietZoneRight = 0!
        Me.brbBarcode.QuietZoneTop = 0!
        Me.brbBarcode.Text = "Barcode1"
        Me.brbBarcode.Top = 2.76!
        Me.brbBarcode.Width = 1.261!
        Me.FamilyFeeHeader.Height = 0!
        Me.FamilyFeeHeader.Name = "FamilyFeeHeader"
        Me.FamilyFeeHeader.Visible = False
        Me.FamilyFeeFooter.CanGrow = False
        Me.FamilyFeeFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label562, Me.txtFullTimeFee, Me.txtPartTimeFee, Me.lblFT, Me.lblPT})
        Me.FamilyFeeFooter.KeepTogether = True
        Me.FamilyFeeFooter.Name = "FamilyFeeFooter"
        Me.Label562.Height = 0.1875!
        Me.Label562.HyperLink = Nothing
        Me.Label562.Left = 0.04166668!
        Me.Label562.Name = "Label562"
        Me.Label562.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.Label562.Tag = ""
        Me.Label562.Text = "Family Fee:                     "
        Me.Label562.Top = 0.02083333!
        Me.Label562.Width = 0.75!
        Me.txtFullTimeFee.DataField = "FullTimeFee"
        Me.txtFullTimeFee.Height = 0.1875!
        Me.txtFullTimeFee.Left = 0.8333333!
        Me.txtFullTimeFee.Name = "txtFullTimeFee"
        Me.txtFullTimeFee.OutputFormat = resources.GetString("txtFullTimeFee.OutputFormat")
        Me.txtFullTimeFee.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": bold; text-align: left; text-decoration: underline"
        Me.txtFullTimeFee.Tag = ""
        Me.txtFullTimeFee.Text = "FullTimeFee"
        Me.txtFullTimeFee.Top = 0.02083333!
        Me.txtFullTimeFee.Width = 0.4895833!
        Me.txtPartTimeFee.DataField = "PartTimeFee"
        Me.txtPartTimeFee.Height = 0.1875!
        Me.txtPartTimeFee.Left = 1.697917!
        Me.txtPartTimeFee.Name = "txtPartTimeFee"
        Me.txtPartTimeFee.OutputFormat = resources.GetString("txtPartTimeFee.OutputFormat")
        Me.txtPartTimeFee.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
    ": bold; text-align: left; text-decoration: underline"
        Me.txtPartTimeFee.Tag = ""
        Me.txtPartTimeFee.Text = "PartTimeFee"
        Me.txtPartTimeFee.Top = 0.02083333!
        Me.txtPartTimeFee.Width = 0.4895833!
        Me.lblFT.DataField = ""
        Me.lblFT.Height = 0.1979167!
        Me.lblFT.HyperLink = Nothing
        Me.lblFT.Left = 1.34375!
        Me.lblFT.Name = "lblFT"
        Me.lblFT.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.lblFT.Tag = ""
        Me.lblFT.Text = "FT                     "
        Me.lblFT.Top = 0.02083333!
        Me.lblFT.Width = 0.25!
        Me.lblPT.DataField = ""
        Me.lblPT.Height = 0.1979167!
        Me.lblPT.HyperLink = Nothing
        Me.lblPT.Left = 2.21875!
        Me.lblPT.Name = "lblPT"
        Me.lblPT.Style = "color: Black; font-family: Times New Roman; font-weight: bold; text-align: left"
        Me.lblPT.Tag = ""
        Me.lblPT.Text = "PT"
        Me.lblPT.Top = 0.02083333!
        Me.lblPT.Width = 0.25!
        Me.SortByLastNameHeader.DataField = "SortByLastName"
        Me.SortByLastNameHeader.Height = 0!
        Me.SortByLastNameHeader.Name = "SortByLastNameHeader"
        Me.SortByLastNameFooter.Height = 0!
        Me.SortByLastNameFooter.Name = "SortByLastNameFooter"
        Me.SortByFirstNameHeader.DataField = "SortByFirstName"
        Me.SortByFirstNameHeader.Height = 0!
        Me.SortByFirstNameHeader.Name = "SortByFirstNameHeader"
        Me.SortByFirstNameFooter.Height = 0!
        Me.SortByFirstNameFooter.Name = "SortByFirstNameFooter"
        Me.ProviderNameHeader.DataField = "ProviderName"
        Me.ProviderNameHeader.Height = 0!
        Me.ProviderNameHeader.Name = "ProviderNameHeader"
        Me.ProviderNameFooter.Height = 0!
        Me.ProviderNameFooter.Name = "ProviderNameFooter"
        Me.ChildLastNameHeader.DataField = "ChildLastName"
        Me.ChildLastNameHeader.Height = 0!
        Me.ChildLastNameHeader.Name = "ChildLastNameHeader"
        Me.ChildLastNameFooter.Height = 0!
        Me.ChildLastNameFooter.Name = "ChildLastNameFooter"
        Me.ChildFirstNameHeader.DataField = "ChildFirstName"
        Me.ChildFirstNameHeader.Height = 0!
        Me.ChildFirstNameHeader.Name = "ChildFirstNameHeader"
        Me.ChildFirstNameFooter.Height = 0!
        Me.ChildFirstNameFooter.Name = "ChildFirstNameFooter"
        Me.ScheduleIDHeader.DataField = "ScheduleID"
        Me.ScheduleIDHeader.Height = 0!
        Me.ScheduleIDHeader.Name = "ScheduleIDHeader"
        Me.ScheduleIDFooter.Height = 0!
        Me.ScheduleIDFooter.Name = "ScheduleIDFooter"
        Me.ProgramDisplayHeader.DataField = "ProgramDisplay"
        Me.ProgramDisplayHeader.Height = 0!
        Me.ProgramDisplayHeader.Name = "ProgramDisplayHeader"
        Me.ProgramDisplayFooter.Height = 0!
        Me.ProgramDisplayFooter.Name = "ProgramDisplayFooter"
        Me.ScheduleYearHeader.DataField = "ScheduleYear"
        Me.ScheduleYearHeader.Height = 0!
        Me.ScheduleYearHeader.Name = "ScheduleYearHeader"
        Me.ScheduleYearFooter.Height = 0!
        Me.ScheduleYearFooter.Name = "ScheduleYearFooter"
        Me.ScheduleMonthHeader.DataField = "ScheduleMonth"
        Me.ScheduleMonthHeader.Height = 0!
        Me.ScheduleMonthHeader.Name = "ScheduleMonthHeader"
        Me.ScheduleMonthFooter.Height = 0!
        Me.ScheduleMonthFooter.Name = "ScheduleMonthFooter"
        Me.ScheduleMonthFooter.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReports" &
    "2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptTimeSheet_DorreRix]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.15!
        Me.PageSettings.Margins.Left = 0.2!
        Me.PageSettings.Margins.Right = 0.1!
        Me.PageSettings.Margins.Top = 0.15!
        Me.PageSettings.PaperHeight = 14.0!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Legal
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.958334!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.SortByLastNameHeader)
        Me.Sections.Add(Me.SortByFirstNameHeader)
        Me.Sections.Add(Me.ProviderNameHeader)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.ChildLastNameHeader)
        Me.Sections.Add(Me.ChildFirstNameHeader)
        Me.Sections.Add(Me.ScheduleIDHeader)
        Me.Sections.Add(Me.ProgramDisplayHeader)
        Me.Sections.Add(Me.ScheduleYearHeader)
        Me.Sections.Add(Me.ScheduleMonthHeader)
        Me.Sections.Add(Me.AttendanceSheetIDHeader)
        Me.Sections.Add(Me.FamilyFeeHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.FamilyFeeFooter)
        Me.Sections.Add(Me.AttendanceSheetIDFooter)
        Me.Sections.Add(Me.ScheduleMonthFooter)
        Me.Sections.Add(Me.ScheduleYearFooter)
        Me.Sections.Add(Me.ProgramDisplayFooter)
        Me.Sections.Add(Me.ScheduleIDFooter)
        Me.Sections.Add(Me.ChildFirstNameFooter)
        Me.Sections.Add(Me.ChildLastNameFooter)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.Sections.Add(Me.ProviderNameFooter)
        Me.Sections.Add(Me.SortByFirstNameFooter)
        Me.Sections.Add(Me.SortByLastNameFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal" &
            "; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
            "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label633, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHasService, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label627, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label628, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label629, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label626, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label630, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label631, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label632, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label635, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label634, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label636, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text704, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text760, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text761, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label719, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label721, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label581, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label583, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label695, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label608, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label602, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text613, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text612, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text611, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text607, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text606, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text605, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label588, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text689, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label586, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label587, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label584, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label585, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFixedFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label685, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text686, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text687, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text688, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegPartTimeRateType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRegFullTimeRateType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacPartTimeRateType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVacFullTimeRateType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDueDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text579, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text442, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label443, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label510, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label511, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label517, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label518, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label589, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label590, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label591, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label594, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label595, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label596, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label597, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text598, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text599, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text600, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text601, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text603, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label604, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label609, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label610, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label614, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text615, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label616, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label618, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label619, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label620, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label621, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label622, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label623, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label624, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label625, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text690, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text691, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text575, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label474, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text573, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text574, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtScheduleStartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text694, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label696, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text697, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label698, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text700, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text701, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label702, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label703, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text592, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtScheduleID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text722, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkVariable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label539, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label540, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label541, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label542, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label637, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label638, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label639, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label640, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label641, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label642, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label643, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label644, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label646, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label648, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label650, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label652, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label654, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label657, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label658, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label659, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label660, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label661, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label662, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label663, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label664, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label665, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label666, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label667, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label668, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label676, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label679, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label680, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label682, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label536, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.placeHolder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label562, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFullTimeFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPartTimeFee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPT, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
