Partial Public Class AttendanceSheetReport_TALREVAN_MonthlySignature_Old
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager =
                New System.ComponentModel.ComponentResourceManager(GetType(AttendanceSheetReport_TALREVAN_MonthlySignature_Old))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.Line457.Top = 2.948!
        Me.Line457.Width = 0!
        Me.Line457.X1 = 7.999001!
        Me.Line457.X2 = 7.999001!
        Me.Line457.Y1 = 2.948!
        Me.Line457.Y2 = 3.771!
        Me.Line458.Height = 0.665972!
        Me.Line458.Left = 0!
        Me.Line458.LineWeight = 0!
        Me.Line458.Name = "Line458"
        Me.Line458.Tag = ""
        Me.Line458.Top = 2.822917!
        Me.Line458.Width = 0!
        Me.Line458.X1 = 0!
        Me.Line458.X2 = 0!
        Me.Line458.Y1 = 2.822917!
        Me.Line458.Y2 = 3.488889!
        Me.Label460.Height = 0.1875!
        Me.Label460.HyperLink = Nothing
        Me.Label460.Left = 1.833333!
        Me.Label460.Name = "Label460"
        Me.Label460.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label460.Tag = ""
        Me.Label460.Text = "Child care attendance to be completed daily with exact times " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label460.Top = 2.96875!
        Me.Label460.Width = 4.208333!
        Me.Label461.Height = 0.2083333!
        Me.Label461.HyperLink = Nothing
        Me.Label461.Left = 1.833333!
        Me.Label461.Name = "Label461"
        Me.Label461.Style = "color: Black; font-style: italic; font-weight: bold; text-align: center"
        Me.Label461.Tag = ""
        Me.Label461.Text = "Reporte cuidado infantil a diario y con hora exacta"
        Me.Label461.Top = 3.114583!
        Me.Label461.Width = 4.208333!
        Me.Label467.Height = 0.15625!
        Me.Label467.HyperLink = Nothing
        Me.Label467.Left = 0.01041667!
        Me.Label467.Name = "Label467"
        Me.Label467.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label467.Tag = ""
        Me.Label467.Text = "Rec'd Stamp"
        Me.Label467.Top = 12.125!
        Me.Label467.Width = 1.677083!
        Me.image380.Height = 0.1458333!
        Me.image380.HyperLink = Nothing
        Me.image380.Left = 5.8125!
        Me.image380.Name = "image380"
        Me.image380.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.image380.Tag = ""
        Me.image380.Text = "PPS Stamp"
        Me.image380.Top = 12.125!
        Me.image380.Width = 1.208333!
        Me.Line446.Height = 5.958668!
        Me.Line446.Left = 0!
        Me.Line446.LineWeight = 1!
        Me.Line446.Name = "Line446"
        Me.Line446.Tag = ""
        Me.Line446.Top = 3.458333!
        Me.Line446.Width = 0!
        Me.Line446.X1 = 0!
        Me.Line446.X2 = 0!
        Me.Line446.Y1 = 3.458333!
        Me.Line446.Y2 = 9.417001!
        Me.Line447.Height = 6.114583!
        Me.Line447.Left = 0.3645833!
        Me.Line447.LineWeight = 1!
        Me.Line447.Name = "Line447"
        Me.Line447.Tag = ""
        Me.Line447.Top = 3.291667!
        Me.Line447.Width = 0!
        Me.Line447.X1 = 0.3645833!
        Me.Line447.X2 = 0.3645833!
        Me.Line447.Y1 = 3.291667!
        Me.Line447.Y2 = 9.40625!
        Me.txtTimeSheetID.DataField = "TimeSheetID"
        Me.txtTimeSheetID.Height = 0.1666667!
        Me.txtTimeSheetID.Left = 0.15625!
        Me.txtTimeSheetID.Name = "txtTimeSheetID"
        Me.txtTimeSheetID.Style = "background-color: White; color: Black; font-family: Microsoft Sans Serif; font-s" &
            "ize: 8pt; font-weight: bold; text-align: center"
        Me.txtTimeSheetID.Tag = ""
        Me.txtTimeSheetID.Text = "TimeSheetID"
        Me.txtTimeSheetID.Top = 0.5826388!
        Me.txtTimeSheetID.Width = 1.729167!
        Me.Line479.Height = 0.291666!
        Me.Line479.Left = 0!
        Me.Line479.LineWeight = 0!
        Me.Line479.Name = "Line479"
        Me.Line479.Tag = ""
        Me.Line479.Top = 3.322917!
        Me.Line479.Width = 0!
        Me.Line479.X1 = 0!
        Me.Line479.X2 = 0!
        Me.Line479.Y1 = 3.322917!
        Me.Line479.Y2 = 3.614583!
        Me.Line481.Height = 0.6670001!
        Me.Line481.Left = 7.5!
        Me.Line481.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Line481.LineWeight = 1!
        Me.Line481.Name = "Line481"
        Me.Line481.Tag = ""
        Me.Line481.Top = 2.937!
        Me.Line481.Width = 0!
        Me.Line481.X1 = 7.5!
        Me.Line481.X2 = 7.5!
        Me.Line481.Y1 = 2.937!
        Me.Line481.Y2 = 3.604!
        Me.Line482.Height = 0.208333!
        Me.Line482.Left = 0!
        Me.Line482.LineColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Line482.LineWeight = 1!
        Me.Line482.Name = "Line482"
        Me.Line482.Tag = ""
        Me.Line482.Top = 3.291667!
        Me.Line482.Width = 0!
        Me.Line482.X1 = 0!
        Me.Line482.X2 = 0!
        Me.Line482.Y1 = 3.291667!
        Me.Line482.Y2 = 3.5!
        Me.txtDiv2.DataField = "Div2"
        Me.txtDiv2.Height = 0.4166667!
        Me.txtDiv2.Left = 6.916667!
        Me.txtDiv2.Name = "txtDiv2"
        Me.txtDiv2.Style = "background-color: White; color: Black; font-size: 24pt; font-weight: bold; text-a" &
            "lign: right"
        Me.txtDiv2.Tag = ""
        Me.txtDiv2.Text = "Div2"
        Me.txtDiv2.Top = 0!
        Me.txtDiv2.Width = 1.083333!
        Me.Barcode1.DataField = "Barcode"
        Me.Barcode1.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.Barcode1.Height = 0.146!
        Me.Barcode1.Left = 0.334!
        Me.Barcode1.Name = "Barcode1"
        Me.Barcode1.QuietZoneBottom = 0!
        Me.Barcode1.QuietZoneLeft = 0!
        Me.Barcode1.QuietZoneRight = 0!
        Me.Barcode1.QuietZoneTop = 0!
        Me.Barcode1.Text = "Barcode1"
        Me.Barcode1.Top = 0.7920001!
        Me.Barcode1.Width = 1.458!
        Me.CheckBox1.Height = 0.167!
        Me.CheckBox1.Left = 6.833!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = ""
        Me.CheckBox1.Text = ""
        Me.CheckBox1.Top = 2.604!
        Me.CheckBox1.Width = 0.177!
        Me.CheckBox2.DataField = "Memo"
        Me.CheckBox2.Height = 0.167!
        Me.CheckBox2.Left = 5.865!
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Style = ""
        Me.CheckBox2.Text = ""
        Me.CheckBox2.Top = 2.604!
        Me.CheckBox2.Width = 0.1770001!
        Me.CheckBox3.DataField = "Premium"
        Me.CheckBox3.Height = 0.167!
        Me.CheckBox3.Left = 4.583!
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Style = ""
        Me.CheckBox3.Text = ""
        Me.CheckBox3.Top = 2.604!
        Me.CheckBox3.Width = 0.1770001!
        Me.CheckBox4.DataField = "ConcurrentCare"
        Me.CheckBox4.Height = 0.167!
        Me.CheckBox4.Left = 3.125!
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Style = ""
        Me.CheckBox4.Text = ""
        Me.CheckBox4.Top = 2.604!
        Me.CheckBox4.Width = 0.1770001!
        Me.CheckBox5.DataField = "AbsenceCharge"
        Me.CheckBox5.Height = 0.167!
        Me.CheckBox5.Left = 1.792!
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Style = ""
        Me.CheckBox5.Text = ""
        Me.CheckBox5.Top = 2.604!
        Me.CheckBox5.Width = 0.1770001!
        Me.CheckBox6.DataField = "Variable"
        Me.CheckBox6.Height = 0.167!
        Me.CheckBox6.Left = 0.365!
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Style = ""
        Me.CheckBox6.Text = ""
        Me.CheckBox6.Top = 2.604!
        Me.CheckBox6.Width = 0.1770001!
        Me.Picture1.Height = 6.075833!
        Me.Picture1.HyperLink = Nothing
        Me.Picture1.ImageData = CType(resources.GetObject("Picture1.ImageData"), System.IO.Stream)
        Me.Picture1.Left = 0.032!
        Me.Picture1.Name = "Picture1"
        Me.Picture1.Tag = ""
        Me.Picture1.Top = 3.208!
        Me.Picture1.Width = 0.301!
        Me.lblHoliday1.DataField = "Holiday1"
        Me.lblHoliday1.Height = 0.135!
        Me.lblHoliday1.Left = 2.083!
        Me.lblHoliday1.Name = "lblHoliday1"
        Me.lblHoliday1.Style = "color: DimGray; font-size: 9.75pt; font-weight: bold; text-align: center; ddo-cha" &
            "r-set: 0"
        Me.lblHoliday1.Tag = ""
        Me.lblHoliday1.Text = "Holiday1"
        Me.lblHoliday1.Top = 3.604!
        Me.lblHoliday1.Width = 2.406!
        Me.lblHoliday2.DataField = "Holiday2"
        Me.lblHoliday2.Height = 0.15625!
        Me.lblHoliday2.Left = 2.083333!
        Me.lblHoliday2.Name = "lblHoliday2"
        Me.lblHoliday2.Style = "color: DimGray; font-size: 9.75pt; font-weight: bold; text-align: center; ddo-cha" &
            "r-set: 0"
        Me.lblHoliday2.Tag = ""
        Me.lblHoliday2.Text = "Holiday2"
        Me.lblHoliday2.Top = 3.770833!
        Me.lblHoliday2.Width = 2.405667!
        Me.lblHoliday3.DataField = "Holiday3"
        Me.lblHoliday3.Height = 0.15625!
        Me.lblHoliday3.Left = 2.083333!
        Me.lblHoliday3.Name = "lblHoliday3"
        Me.lblHoliday3.Style = "color: DimGray; font-size: 9.75pt; font-weight: bold; text-align: center; ddo-cha" &
            "r-set: 0"
        Me.lblHoliday3.Tag = ""
        Me.lblHoliday3.Text = "Holiday3"
        Me.lblHoliday3.Top = 3.957639!
        Me.lblHoliday3.Width = 2.405667!
        Me.lblHoliday4.DataField = "Holiday4"
        Me.lblHoliday4.Height = 0.15625!
        Me.lblHoliday4.Left = 2.083333!
        Me.lblHoliday4.Name = "lblHoliday4"
        Me.lblHoliday4.Style = "color: DimGray; font-size: 9.75pt; font-weight: bold; text-align: center; ddo-cha" &
            "r-set: 0"
        Me.lblHoliday4.Tag = ""
        Me.lblHoliday4.Text = "Holiday4"
        Me.lblHoliday4.Top = 4.145833!
        Me.lblHoliday4.Width = 2.405667!
        Me.lblHoliday5.DataField = "Holiday5"
        Me.lblHoliday5.Height = 0.15625!
        Me.lblHoliday5.Left = 2.083333!
        Me.lblHoliday5.Name = "lblHoliday5"
        Me.lblHoliday5.Style = "color: DimGray; font-size: 9.75pt; font-weight: bold; text-align: center; ddo-cha" &
            "r-set: 0"
        Me.lblHoliday5.Tag = ""
        Me.lblHoliday5.Text = "Holiday5"
        Me.lblHoliday5.Top = 4.332639!
        Me.lblHoliday5.Width = 2.405667!
        Me.lblHoliday6.DataField = "Holiday6"
        Me.lblHoliday6.Height = 0.15625!
        Me.lblHoliday6.Left = 2.083333!
        Me.lblHoliday6.Name = "lblHoliday6"
        Me.lblHoliday6.Style = "color: DimGray; font-size: 9.75pt; font-weight: bold; text-align: center; ddo-cha" &
            "r-set: 0"
        Me.lblHoliday6.Tag = ""
        Me.lblHoliday6.Text = "Holiday6"
        Me.lblHoliday6.Top = 4.520833!
        Me.lblHoliday6.Width = 2.405667!
        Me.lblHoliday7.DataField = "Holiday7"
        Me.lblHoliday7.Height = 0.15625!
        Me.lblHoliday7.Left = 2.083333!
        Me.lblHoliday7.Name = "lblHoliday7"
        Me.lblHoliday7.Style = "color: DimGray; font-size: 9.75pt; font-weight: bold; text-align: center; ddo-cha" &
            "r-set: 0"
        Me.lblHoliday7.Tag = ""
        Me.lblHoliday7.Text = "Holiday7"
        Me.lblHoliday7.Top = 4.707639!
        Me.lblHoliday7.Width = 2.405667!
        Me.lblHoliday8.DataField = "Holiday8"
        Me.lblHoliday8.Height = 0.15625!
        Me.lblHoliday8.Left = 2.083333!
        Me.lblHoliday8.Name = "lblHoliday8"
        Me.lblHoliday8.Style = "color: DimGray; font-size: 9.75pt; font-weight: bold; text-align: center; ddo-cha" &
            "r-set: 0"
        Me.lblHoliday8.Tag = ""
        Me.lblHoliday8.Text = "Holiday8"
        Me.lblHoliday8.Top = 4.895833!
        Me.lblHoliday8.Width = 2.405667!
        Me.lblHoliday9.DataField = "Holiday9"
        Me.lblHoliday9.Height = 0.15625!
        Me.lblHoliday9.Left = 2.083333!
        Me.lblHoliday9.Name = "lblHoliday9"
        Me.lblHoliday9.Style = "color: DimGray; font-size: 9.75pt; font-weight: bold; text-align: center; ddo-cha" &
            "r-set: 0"
        Me.lblHoliday9.Tag = ""
        Me.lblHoliday9.Text = "Holiday9"
        Me.lblHoliday9.Top = 5.082639!
        Me.lblHoliday9.Width = 2.405667!
        Me.lblHoliday10.DataField = "Holiday10"
        Me.lblHoliday10.Height = 0.15625!
        Me.lblHoliday10.Left = 2.083333!
        Me.lblHoliday10.Name = "lblHoliday10"
        Me.lblHoliday10.Style = "color: DimGray; font-size: 9.75pt; font-weight: bold; text-align: center; ddo-cha" &
            "r-set: 0"
        Me.lblHoliday10.Tag = ""
        Me.lblHoliday10.Text = "Holiday10"
        Me.lblHoliday10.Top = 5.270833!
        Me.lblHoliday10.Width = 2.405667!
        Me.lblHoliday12.DataField = "Holiday12"
        Me.lblHoliday12.Height = 0.15625!
        Me.lblHoliday12.Left = 2.083333!
        Me.lblHoliday12.Name = "lblHoliday12"
        Me.lblHoliday12.Style = "color: DimGray; font-size: 9.75pt; font-weight: bold; text-align: center; ddo-cha" &
            "r-set: 0"
        Me.lblHoliday12.Tag = ""
        Me.lblHoliday12.Text = "Holiday12"
        Me.lblHoliday12.Top = 5.645833!
        Me.lblHoliday12.Width = 2.405667!
        Me.lblHoliday11.DataField = "Holiday11"
        Me.lblHoliday11.Height = 0.15625!
        Me.lblHoliday11.Left = 2.083333!
        Me.lblHoliday11.Name = "lblHoliday11"
        Me.lblHoliday11.Style = "color: DimGray; font-size: 9.75pt; font-weight: bold; text-align: center; ddo-cha" &
            "r-set: 0"
        Me.lblHoliday11.Tag = ""
        Me.lblHoliday11.Text = "Holiday11"
        Me.lblHoliday11.Top = 5.458333!
        Me.lblHoliday11.Width = 2.405667!
        Me.lblHoliday13.DataField = "Holiday13"
        Me.lblHoliday13.Height = 0.15625!
        Me.lblHoliday13.Left = 2.083333!
        Me.lblHoliday13.Name = "lblHoliday13"
        Me.lblHoliday13.Style = "color: DimGray; font-size: 9.75pt; font-weight: bold; text-align: center; ddo-cha" &
            "r-set: 0"
        Me.lblHoliday13.Tag = ""
        Me.lblHoliday13.Text = "Holiday13"
        Me.lblHoliday13.Top = 5.832639!
        Me.lblHoliday13.Width = 2.405667!
        Me.lblHoliday14.DataField = "Holiday14"
        Me.lblHoliday14.Height = 0.15625!
        Me.lblHoliday14.Left = 2.083333!
        Me.lblHoliday14.Name = "lblHoliday14"
        Me.lblHoliday14.Style = "color: DimGray; font-size: 9.75pt; font-weight: bold; text-align: center; ddo-cha" &
            "r-set: 0"
        Me.lblHoliday14.Tag = ""
        Me.lblHoliday14.Text = "Holiday14"
        Me.lblHoliday14.Top = 6.020833!
        Me.lblHoliday14.Width = 2.405667!
        Me.lblHoliday15.DataField = "Holiday15"
        Me.lblHoliday15.Height = 0.15625!
        Me.lblHoliday15.Left = 2.083333!
        Me.lblHoliday15.Name = "lblHoliday15"
        Me.lblHoliday15.Style = "color: DimGray; font-size: 9.75pt; font-weight: bold; text-align: center; ddo-cha" &
            "r-set: 0"
        Me.lblHoliday15.Tag = ""
        Me.lblHoliday15.Text = "Holiday15"
        Me.lblHoliday15.Top = 6.207639!
        Me.lblHoliday15.Width = 2.405667!
        Me.lblHoliday16.DataField = "Holiday16"
        Me.lblHoliday16.Height = 0.15625!
        Me.lblHoliday16.Left = 2.083333!
        Me.lblHoliday16.Name = "lblHoliday16"
        Me.lblHoliday16.Style = "color: DimGray; font-size: 9.75pt; font-weight: bold; text-align: center; ddo-cha" &
            "r-set: 0"
        Me.lblHoliday16.Tag = ""
        Me.lblHoliday16.Text = "Holiday16"
        Me.lblHoliday16.Top = 6.395833!
        Me.lblHoliday16.Width = 2.405667!
        Me.lblHoliday17.DataField = "Holiday17"
        Me.lblHoliday17.Height = 0.15625!
        Me.lblHoliday17.Left = 2.083333!
        Me.lblHoliday17.Name = "lblHoliday17"
        Me.lblHoliday17.Style = "color: DimGray; font-size: 9.75pt; font-weight: bold; text-align: center; ddo-cha" &
            "r-set: 0"
        Me.lblHoliday17.Tag = ""
        Me.lblHoliday17.Text = "Holiday17"
        Me.lblHoliday17.Top = 6.582639!
        Me.lblHoliday17.Width = 2.405667!
        Me.lblHoliday18.DataField = "Holiday18"
        Me.lblHoliday18.Height = 0.15625!
        Me.lblHoliday18.Left = 2.083333!
        Me.lblHoliday18.Name = "lblHoliday18"
        Me.lblHoliday18.Style = "color: DimGray; font-size: 9.75pt; font-weight: bold; text-align: center; ddo-cha" &
            "r-set: 0"
        Me.lblHoliday18.Tag = ""
        Me.lblHoliday18.Text = "Holiday18"
        Me.lblHoliday18.Top = 6.770833!
        Me.lblHoliday18.Width = 2.405667!
        Me.lblHoliday19.DataField = "Holiday19"
        Me.lblHoliday19.Height = 0.15625!
        Me.lblHoliday19.Left = 2.083333!
        Me.lblHoliday19.Name = "lblHoliday19"
        Me.lblHoliday19.Style = "color: DimGray; font-size: 9.75pt; font-weight: bold; text-align: center; ddo-cha" &
            "r-set: 0"
        Me.lblHoliday19.Tag = ""
        Me.lblHoliday19.Text = "Holiday19"
        Me.lblHoliday19.Top = 6.957639!
        Me.lblHoliday19.Width = 2.405667!
        Me.lblHoliday20.DataField = "Holiday20"
        Me.lblHoliday20.Height = 0.15625!
        Me.lblHoliday20.Left = 2.083333!
        Me.lblHoliday20.Name = "lblHoliday20"
        Me.lblHoliday20.Style = "color: DimGray; font-size: 9.75pt; font-weight: bold; text-align: center; ddo-cha" &
            "r-set: 0"
        Me.lblHoliday20.Tag = ""
        Me.lblHoliday20.Text = "Holiday20"
        Me.lblHoliday20.Top = 7.145833!
        Me.lblHoliday20.Width = 2.405667!
        Me.lblHoliday21.DataField = "Holiday21"
        Me.lblHoliday21.Height = 0.15625!
        Me.lblHoliday21.Left = 2.083333!
        Me.lblHoliday21.Name = "lblHoliday21"
        Me.lblHoliday21.Style = "color: DimGray; font-size: 9.75pt; font-weight: bold; text-align: center; ddo-cha" &
            "r-set: 0"
        Me.lblHoliday21.Tag = ""
        Me.lblHoliday21.Text = "Holiday21"
        Me.lblHoliday21.Top = 7.332639!
        Me.lblHoliday21.Width = 2.405667!
        Me.lblHoliday22.DataField = "Holiday22"
        Me.lblHoliday22.Height = 0.15625!
        Me.lblHoliday22.Left = 2.083333!
        Me.lblHoliday22.Name = "lblHoliday22"
        Me.lblHoliday22.Style = "color: DimGray; font-size: 9.75pt; font-weight: bold; text-align: center; ddo-cha" &
            "r-set: 0"
        Me.lblHoliday22.Tag = ""
        Me.lblHoliday22.Text = "Holiday22"
        Me.lblHoliday22.Top = 7.520833!
        Me.lblHoliday22.Width = 2.405667!
        Me.lblHoliday23.DataField = "Holiday23"
        Me.lblHoliday23.Height = 0.15625!
        Me.lblHoliday23.Left = 2.083333!
        Me.lblHoliday23.Name = "lblHoliday23"
        Me.lblHoliday23.Style = "color: DimGray; font-size: 9.75pt; font-weight: bold; text-align: center; ddo-cha" &
            "r-set: 0"
        Me.lblHoliday23.Tag = ""
        Me.lblHoliday23.Text = "Holiday23"
        Me.lblHoliday23.Top = 7.707639!
        Me.lblHoliday23.Width = 2.405667!
        Me.lblHoliday24.DataField = "Holiday24"
        Me.lblHoliday24.Height = 0.15625!
        Me.lblHoliday24.Left = 2.083333!
        Me.lblHoliday24.Name = "lblHoliday24"
        Me.lblHoliday24.Style = "color: DimGray; font-size: 9.75pt; font-weight: bold; text-align: center; ddo-cha" &
            "r-set: 0"
        Me.lblHoliday24.Tag = ""
        Me.lblHoliday24.Text = "Holiday24"
        Me.lblHoliday24.Top = 7.895833!
        Me.lblHoliday24.Width = 2.405667!
        Me.lblHoliday25.DataField = "Holiday25"
        Me.lblHoliday25.Height = 0.15625!
        Me.lblHoliday25.Left = 2.083333!
        Me.lblHoliday25.Name = "lblHoliday25"
        Me.lblHoliday25.Style = "color: DimGray; font-size: 9.75pt; font-weight: bold; text-align: center; ddo-cha" &
            "r-set: 0"
        Me.lblHoliday25.Tag = ""
        Me.lblHoliday25.Text = "Holiday25"
        Me.lblHoliday25.Top = 8.082639!
        Me.lblHoliday25.Width = 2.405667!
        Me.lblHoliday26.DataField = "Holiday26"
        Me.lblHoliday26.Height = 0.15625!
        Me.lblHoliday26.Left = 2.083333!
        Me.lblHoliday26.Name = "lblHoliday26"
        Me.lblHoliday26.Style = "color: DimGray; font-size: 9.75pt; font-weight: bold; text-align: center; ddo-cha" &
            "r-set: 0"
        Me.lblHoliday26.Tag = ""
        Me.lblHoliday26.Text = "Holiday26"
        Me.lblHoliday26.Top = 8.270833!
        Me.lblHoliday26.Width = 2.405667!
        Me.lblHoliday27.DataField = "Holiday27"
        Me.lblHoliday27.Height = 0.15625!
        Me.lblHoliday27.Left = 2.083333!
        Me.lblHoliday27.Name = "lblHoliday27"
        Me.lblHoliday27.Style = "color: DimGray; font-size: 9.75pt; font-weight: bold; text-align: center; ddo-cha" &
            "r-set: 0"
        Me.lblHoliday27.Tag = ""
        Me.lblHoliday27.Text = "Holiday27"
        Me.lblHoliday27.Top = 8.457639!
        Me.lblHoliday27.Width = 2.405667!
        Me.lblHoliday28.DataField = "Holiday28"
        Me.lblHoliday28.Height = 0.15625!
        Me.lblHoliday28.Left = 2.083333!
        Me.lblHoliday28.Name = "lblHoliday28"
        Me.lblHoliday28.Style = "color: DimGray; font-size: 9.75pt; font-weight: bold; text-align: center; ddo-cha" &
            "r-set: 0"
        Me.lblHoliday28.Tag = ""
        Me.lblHoliday28.Text = "Holiday28"
        Me.lblHoliday28.Top = 8.645833!
        Me.lblHoliday28.Width = 2.405667!
        Me.lblHoliday29.DataField = "Holiday29"
        Me.lblHoliday29.Height = 0.15625!
        Me.lblHoliday29.Left = 2.083333!
        Me.lblHoliday29.Name = "lblHoliday29"
        Me.lblHoliday29.Style = "color: DimGray; font-size: 9.75pt; font-weight: bold; text-align: center; ddo-cha" &
            "r-set: 0"
        Me.lblHoliday29.Tag = ""
        Me.lblHoliday29.Text = "Holiday29"
        Me.lblHoliday29.Top = 8.832639!
        Me.lblHoliday29.Width = 2.405667!
        Me.lblHoliday30.DataField = "Holiday30"
        Me.lblHoliday30.Height = 0.15625!
        Me.lblHoliday30.Left = 2.083333!
        Me.lblHoliday30.Name = "lblHoliday30"
        Me.lblHoliday30.Style = "color: DimGray; font-size: 9.75pt; font-weight: bold; text-align: center; ddo-cha" &
            "r-set: 0"
        Me.lblHoliday30.Tag = ""
        Me.lblHoliday30.Text = "Holiday30"
        Me.lblHoliday30.Top = 9.020833!
        Me.lblHoliday30.Width = 2.405667!
        Me.lblHoliday31.DataField = "Holiday31"
        Me.lblHoliday31.Height = 0.15625!
        Me.lblHoliday31.Left = 2.083333!
        Me.lblHoliday31.Name = "lblHoliday31"
        Me.lblHoliday31.Style = "color: DimGray; font-size: 9.75pt; font-weight: bold; text-align: center; ddo-cha" &
            "r-set: 0"
        Me.lblHoliday31.Tag = ""
        Me.lblHoliday31.Text = "Holiday31"
        Me.lblHoliday31.Top = 9.207639!
        Me.lblHoliday31.Width = 2.405667!
        '
        'ProviderIDHeader
        '
        Me.ProviderIDHeader.CanGrow = False
        Me.ProviderIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtProviderNameHeader, Me.txtProviderAddress1Header, Me.txttxtProviderCityStateZipHeader})
        Me.ProviderIDHeader.DataField = ""
        Me.ProviderIDHeader.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.ProviderIDHeader.Height = 2.207639!
        Me.ProviderIDHeader.Name = "ProviderIDHeader"
        Me.ProviderIDHeader.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.After
        '
        'txtProviderNameHeader
        '
        Me.txtProviderNameHeader.DataField = "ProviderName"
        Me.txtProviderNameHeader.Height = 0.2083333!
        Me.txtProviderNameHeader.Left = 0.5416667!
        Me.txtProviderNameHeader.Name = "txtProviderNameHeader"
        Me.txtProviderNameHeader.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
            ": bold; text-align: left"
        Me.txtProviderNameHeader.Tag = ""
        Me.txtProviderNameHeader.Text = "ProviderName"
        Me.txtProviderNameHeader.Top = 0.5833333!
        Me.txtProviderNameHeader.Width = 3.75!
        '
        'txtProviderAddress1Header
        '
        Me.txtProviderAddress1Header.DataField = "Address1"
        Me.txtProviderAddress1Header.Height = 0.25!
        Me.txtProviderAddress1Header.Left = 0.5416667!
        Me.txtProviderAddress1Header.Name = "txtProviderAddress1Header"
        Me.txtProviderAddress1Header.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
            ": bold; text-align: left"
        Me.txtProviderAddress1Header.Tag = ""
        Me.txtProviderAddress1Header.Text = "Address1"
        Me.txtProviderAddress1Header.Top = 0.7923611!
        Me.txtProviderAddress1Header.Width = 3.75!
        '
        'txttxtProviderCityStateZipHeader
        '
        Me.txttxtProviderCityStateZipHeader.DataField = "ProviderCityStateZip"
        Me.txttxtProviderCityStateZipHeader.Height = 0.2083333!
        Me.txttxtProviderCityStateZipHeader.Left = 0.5416667!
        Me.txttxtProviderCityStateZipHeader.Name = "txttxtProviderCityStateZipHeader"
        Me.txttxtProviderCityStateZipHeader.Style = "background-color: White; color: Black; font-family: Times New Roman; font-weight" &
            ": bold; text-align: left"
        Me.txttxtProviderCityStateZipHeader.Tag = ""
        Me.txttxtProviderCityStateZipHeader.Text = "=FixCityStateZip([City],[State],[ZipCode])"
        Me.txttxtProviderCityStateZipHeader.Top = 1.000694!
        Me.txttxtProviderCityStateZipHeader.Width = 3.75!
        '
        'ProviderIDFooter
        '
        Me.ProviderIDFooter.Height = 0!
        Me.ProviderIDFooter.Name = "ProviderIDFooter"
        '
        'AttendanceSheetIDHeader
        '
        Me.AttendanceSheetIDHeader.DataField = ""
        Me.AttendanceSheetIDHeader.Height = 0!
        Me.AttendanceSheetIDHeader.KeepTogether = True
        Me.AttendanceSheetIDHeader.Name = "AttendanceSheetIDHeader"
        '
        'AttendanceSheetIDFooter
        '
        Me.AttendanceSheetIDFooter.Height = 0!
        Me.AttendanceSheetIDFooter.Name = "AttendanceSheetIDFooter"
        '
        'AttendanceSheetReport_TALREVAN_MonthlySignature_Old
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\reportuser.EXAMPLE\Desktop\TALREVAN " &
            "Time Sheets (v.5.27).mdb"
        OleDBDataSource1.SQL = "Select * From [qrptTimeSheet_TALREVAN]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.25!
        Me.PageSettings.PaperHeight = 14.0!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Legal
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.010416!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.AttendanceSheetIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.AttendanceSheetIDFooter)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norm" &
            "al; font-size: 10pt; color: Black; text-align: left; vertical-align: top; ddo-ch" &
            "ar-set: 1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-size: 16pt; font-style: normal; font-weight: bold", "He" &
            "ading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-style: italic; font-weight: " &
            "bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-size: 13pt; font-style: normal; font-weight: bold", "He" &
            "ading3", "Normal"))
        CType(Me.Image441, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label464, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilySpecialist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label96, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilySpecialistExtension, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label98, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
