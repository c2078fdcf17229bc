Partial Public Class AttendanceSheetReport_GARBEMEX
    Inherits GrapeCity.ActiveReports.SectionReport

    '''<summary>
    '''InitializeComponent Method
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me.txtDay4.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 6.75pt; font-weight: normal; text-align: center; ddo-char-set: 0"
        Me.txtDay4.Tag = "DayNumber=4"
        Me.txtDay4.Text = "4"
        Me.txtDay4.Top = 1.144!
        Me.txtDay4.Width = 0.26!
        '
        'txtDay5
        '
        Me.txtDay5.Height = 0.14!
        Me.txtDay5.Left = 0.07300001!
        Me.txtDay5.Name = "txtDay5"
        Me.txtDay5.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 6.75" &
    "pt; font-weight: normal; text-align: center; ddo-char-set: 0"
        Me.txtDay5.Tag = "DayNumber=5"
        Me.txtDay5.Text = "5"
        Me.txtDay5.Top = 1.352!
        Me.txtDay5.Width = 0.26!
        '
        'txtDay8
        '
        Me.txtDay8.Height = 0.14!
        Me.txtDay8.Left = 0.07300001!
        Me.txtDay8.Name = "txtDay8"
        Me.txtDay8.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 6.75" &
    "pt; font-weight: normal; text-align: center; ddo-char-set: 0"
        Me.txtDay8.Tag = "DayNumber=8"
        Me.txtDay8.Text = "8"
        Me.txtDay8.Top = 1.955!
        Me.txtDay8.Width = 0.26!
        '
        'txtDay9
        '
        Me.txtDay9.Height = 0.14!
        Me.txtDay9.Left = 0.07300001!
        Me.txtDay9.Name = "txtDay9"
        Me.txtDay9.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 6.75" &
    "pt; font-weight: normal; text-align: center; ddo-char-set: 0"
        Me.txtDay9.Tag = "DayNumber=9"
        Me.txtDay9.Text = "9"
        Me.txtDay9.Top = 2.163!
        Me.txtDay9.Width = 0.26!
        '
        'txtDay10
        '
        Me.txtDay10.Height = 0.14!
        Me.txtDay10.Left = 0.07300001!
        Me.txtDay10.Name = "txtDay10"
        Me.txtDay10.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 6.75" &
    "pt; font-weight: normal; text-align: center; ddo-char-set: 0"
        Me.txtDay10.Tag = "DayNumber=10"
        Me.txtDay10.Text = "10"
        Me.txtDay10.Top = 2.35!
        Me.txtDay10.Width = 0.26!
        '
        'txtDay11
        '
        Me.txtDay11.Height = 0.14!
        Me.txtDay11.Left = 0.073!
        Me.txtDay11.Name = "txtDay11"
        Me.txtDay11.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 6.75" &
    "pt; font-weight: normal; text-align: center; ddo-char-set: 0"
        Me.txtDay11.Tag = "DayNumber=11"
        Me.txtDay11.Text = "11"
        Me.txtDay11.Top = 2.537!
        Me.txtDay11.Width = 0.26!
        '
        'txtDay12
        '
        Me.txtDay12.Height = 0.14!
        Me.txtDay12.Left = 0.07300001!
        Me.txtDay12.Name = "txtDay12"
        Me.txtDay12.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 6.75" &
    "pt; font-weight: normal; text-align: center; ddo-char-set: 0"
        Me.txtDay12.Tag = "DayNumber=12"
        Me.txtDay12.Text = "12"
        Me.txtDay12.Top = 2.714!
        Me.txtDay12.Width = 0.26!
        '
        'txtDay13
        '
        Me.txtDay13.Height = 0.14!
        Me.txtDay13.Left = 0.073!
        Me.txtDay13.Name = "txtDay13"
        Me.txtDay13.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 6.75" &
    "pt; font-weight: normal; text-align: center; ddo-char-set: 0"
        Me.txtDay13.Tag = "DayNumber=13"
        Me.txtDay13.Text = "13"
        Me.txtDay13.Top = 2.891!
        Me.txtDay13.Width = 0.26!
        '
        'txtDay14
        '
        Me.txtDay14.Height = 0.14!
        Me.txtDay14.Left = 0.073!
        Me.txtDay14.Name = "txtDay14"
        Me.txtDay14.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 6.75" &
    "pt; font-weight: normal; text-align: center; ddo-char-set: 0"
        Me.txtDay14.Tag = "DayNumber=14"
        Me.txtDay14.Text = "14"
        Me.txtDay14.Top = 3.078!
        Me.txtDay14.Width = 0.26!
        '
        'txtDay15
        '
        Me.txtDay15.Height = 0.14!
        Me.txtDay15.Left = 0.07300001!
        Me.txtDay15.Name = "txtDay15"
        Me.txtDay15.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 6.75" &
    "pt; font-weight: normal; text-align: center; ddo-char-set: 0"
        Me.txtDay15.Tag = "DayNumber=15"
        Me.txtDay15.Text = "15"
        Me.txtDay15.Top = 3.255!
        Me.txtDay15.Width = 0.26!
        '
        'txtDay16
        '
        Me.txtDay16.Height = 0.14!
        Me.txtDay16.Left = 0.07300001!
        Me.txtDay16.Name = "txtDay16"
        Me.txtDay16.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 6.75" &
    "pt; font-weight: normal; text-align: center; ddo-char-set: 0"
        Me.txtDay16.Tag = "DayNumber=16"
        Me.txtDay16.Text = "16"
        Me.txtDay16.Top = 3.432!
        Me.txtDay16.Width = 0.26!
        '
        'txtDay17
        '
        Me.txtDay17.Height = 0.14!
        Me.txtDay17.Left = 0.073!
        Me.txtDay17.Name = "txtDay17"
        Me.txtDay17.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 6.75" &
    "pt; font-weight: normal; text-align: center; ddo-char-set: 0"
        Me.txtDay17.Tag = "DayNumber=17"
        Me.txtDay17.Text = "17"
        Me.txtDay17.Top = 3.609!
        Me.txtDay17.Width = 0.26!
        '
        'txtDay18
        '
        Me.txtDay18.Height = 0.14!
        Me.txtDay18.Left = 0.073!
        Me.txtDay18.Name = "txtDay18"
        Me.txtDay18.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 6.75" &
    "pt; font-weight: normal; text-align: center; ddo-char-set: 0"
        Me.txtDay18.Tag = "DayNumber=18"
        Me.txtDay18.Text = "18"
        Me.txtDay18.Top = 3.796!
        Me.txtDay18.Width = 0.26!
        '
        'txtDay20
        '
        Me.txtDay20.Height = 0.14!
        Me.txtDay20.Left = 0.07300001!
        Me.txtDay20.Name = "txtDay20"
        Me.txtDay20.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 6.75" &
    "pt; font-weight: normal; text-align: center; ddo-char-set: 0"
        Me.txtDay20.Tag = "DayNumber=20"
        Me.txtDay20.Text = "20"
        Me.txtDay20.Top = 4.17!
        Me.txtDay20.Width = 0.26!
        '
        'txtDay19
        '
        Me.txtDay19.Height = 0.14!
        Me.txtDay19.Left = 0.07300001!
        Me.txtDay19.Name = "txtDay19"
        Me.txtDay19.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 6.75" &
    "pt; font-weight: normal; text-align: center; ddo-char-set: 0"
        Me.txtDay19.Tag = "DayNumber=19"
        Me.txtDay19.Text = "19"
        Me.txtDay19.Top = 3.983!
        Me.txtDay19.Width = 0.26!
        '
        'txtDay21
        '
        Me.txtDay21.Height = 0.14!
        Me.txtDay21.Left = 0.07300001!
        Me.txtDay21.Name = "txtDay21"
        Me.txtDay21.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 6.75" &
    "pt; font-weight: normal; text-align: center; ddo-char-set: 0"
        Me.txtDay21.Tag = "DayNumber=21"
        Me.txtDay21.Text = "21"
        Me.txtDay21.Top = 4.347!
        Me.txtDay21.Width = 0.26!
        '
        'txtDay22
        '
        Me.txtDay22.Height = 0.14!
        Me.txtDay22.Left = 0.07300001!
        Me.txtDay22.Name = "txtDay22"
        Me.txtDay22.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 6.75" &
    "pt; font-weight: normal; text-align: center; ddo-char-set: 0"
        Me.txtDay22.Tag = "DayNumber=22"
        Me.txtDay22.Text = "22"
        Me.txtDay22.Top = 4.524!
        Me.txtDay22.Width = 0.26!
        '
        'txtDay31
        '
        Me.txtDay31.Height = 0.14!
        Me.txtDay31.Left = 0.07300001!
        Me.txtDay31.Name = "txtDay31"
        Me.txtDay31.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 6.75" &
    "pt; font-weight: normal; text-align: center; ddo-char-set: 0"
        Me.txtDay31.Tag = "DayNumber=31"
        Me.txtDay31.Text = "31"
        Me.txtDay31.Top = 6.257!
        Me.txtDay31.Width = 0.26!
        '
        'txtDay23
        '
        Me.txtDay23.Height = 0.14!
        Me.txtDay23.Left = 0.07300001!
        Me.txtDay23.Name = "txtDay23"
        Me.txtDay23.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 6.75" &
    "pt; font-weight: normal; text-align: center; ddo-char-set: 0"
        Me.txtDay23.Tag = "DayNumber=23"
        Me.txtDay23.Text = "23"
        Me.txtDay23.Top = 4.701!
        Me.txtDay23.Width = 0.26!
        '
        'txtDay25
        '
        Me.txtDay25.Height = 0.14!
        Me.txtDay25.Left = 0.07300001!
        Me.txtDay25.Name = "txtDay25"
        Me.txtDay25.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 6.75" &
    "pt; font-weight: normal; text-align: center; ddo-char-set: 0"
        Me.txtDay25.Tag = "DayNumber=25"
        Me.txtDay25.Text = "25"
        Me.txtDay25.Top = 5.065!
        Me.txtDay25.Width = 0.26!
        '
        'txtDay24
        '
        Me.txtDay24.Height = 0.14!
        Me.txtDay24.Left = 0.07300001!
        Me.txtDay24.Name = "txtDay24"
        Me.txtDay24.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 6.75" &
    "pt; font-weight: normal; text-align: center; ddo-char-set: 0"
        Me.txtDay24.Tag = "DayNumber=24"
        Me.txtDay24.Text = "24"
        Me.txtDay24.Top = 4.878!
        Me.txtDay24.Width = 0.26!
        '
        'txtDay26
        '
        Me.txtDay26.Height = 0.14!
        Me.txtDay26.Left = 0.07300001!
        Me.txtDay26.Name = "txtDay26"
        Me.txtDay26.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 6.75" &
    "pt; font-weight: normal; text-align: center; ddo-char-set: 0"
        Me.txtDay26.Tag = "DayNumber=26"
        Me.txtDay26.Text = "26"
        Me.txtDay26.Top = 5.242!
        Me.txtDay26.Width = 0.26!
        '
        'txtDay28
        '
        Me.txtDay28.Height = 0.14!
        Me.txtDay28.Left = 0.073!
        Me.txtDay28.Name = "txtDay28"
        Me.txtDay28.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 6.75" &
    "pt; font-weight: normal; text-align: center; ddo-char-set: 0"
        Me.txtDay28.Tag = "DayNumber=28"
        Me.txtDay28.Text = "28"
        Me.txtDay28.Top = 5.637!
        Me.txtDay28.Width = 0.26!
        '
        'txtDay29
        '
        Me.txtDay29.Height = 0.14!
        Me.txtDay29.Left = 0.073!
        Me.txtDay29.Name = "txtDay29"
        Me.txtDay29.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 6.75" &
    "pt; font-weight: normal; text-align: center; ddo-char-set: 0"
        Me.txtDay29.Tag = "DayNumber=29"
        Me.txtDay29.Text = "29"
        Me.txtDay29.Top = 5.84!
        Me.txtDay29.Width = 0.26!
        '
        'txtDay30
        '
        Me.txtDay30.Height = 0.14!
        Me.txtDay30.Left = 0.073!
        Me.txtDay30.Name = "txtDay30"
        Me.txtDay30.Style = "background-color: White; color: Black; font-family: Arial Narrow; font-size: 6.75" &
    "pt; font-weight: normal; text-align: center; ddo-char-set: 0"
        Me.txtDay30.Tag = "DayNumber=30"
        Me.txtDay30.Text = "30"
        Me.txtDay30.Top = 6.048!
        Me.txtDay30.Width = 0.26!
        '
        'Line200
        '
        Me.Line200.Height = 0!
        Me.Line200.Left = 0!
        Me.Line200.LineWeight = 1.0!
        Me.Line200.Name = "Line200"
        Me.Line200.Tag = ""
        Me.Line200.Top = 0.8679999!
        Me.Line200.Width = 7.98!
        Me.Line200.X1 = 0!
        Me.Line200.X2 = 7.98!
        Me.Line200.Y1 = 0.8679999!
        Me.Line200.Y2 = 0.8679999!
        '
        'Line300
        '
        Me.Line300.Height = 0!
        Me.Line300.Left = 0!
        Me.Line300.LineWeight = 1.0!
        Me.Line300.Name = "Line300"
        Me.Line300.Tag = ""
        Me.Line300.Top = 1.076!
        Me.Line300.Width = 7.98!
        Me.Line300.X1 = 0!
        Me.Line300.X2 = 7.98!
        Me.Line300.Y1 = 1.076!
        Me.Line300.Y2 = 1.076!
        '
        'Line400
        '
        Me.Line400.Height = 0!
        Me.Line400.Left = 2.842171E-14!
        Me.Line400.LineWeight = 1.0!
        Me.Line400.Name = "Line400"
        Me.Line400.Tag = ""
        Me.Line400.Top = 1.284!
        Me.Line400.Width = 7.98!
        Me.Line400.X1 = 2.842171E-14!
        Me.Line400.X2 = 7.98!
        Me.Line400.Y1 = 1.284!
        Me.Line400.Y2 = 1.284!
        '
        'Line500
        '
        Me.Line500.Height = 0!
        Me.Line500.Left = 2.842171E-14!
        Me.Line500.LineWeight = 1.0!
        Me.Line500.Name = "Line500"
        Me.Line500.Tag = ""
        Me.Line500.Top = 1.492!
        Me.Line500.Width = 7.98!
        Me.Line500.X1 = 2.842171E-14!
        Me.Line500.X2 = 7.98!
        Me.Line500.Y1 = 1.492!
        Me.Line500.Y2 = 1.492!
        '
        'Line700
        '
        Me.Line700.Height = 0!
        Me.Line700.Left = 2.842171E-14!
        Me.Line700.LineWeight = 1.0!
        Me.Line700.Name = "Line700"
        Me.Line700.Tag = ""
        Me.Line700.Top = 1.887!
        Me.Line700.Width = 7.98!
        Me.Line700.X1 = 2.842171E-14!
        Me.Line700.X2 = 7.98!
        Me.Line700.Y1 = 1.887!
        Me.Line700.Y2 = 1.887!
        '
        'Line800
        '
        Me.Line800.Height = 0!
        Me.Line800.Left = 2.842171E-14!
        Me.Line800.LineWeight = 1.0!
        Me.Line800.Name = "Line800"
        Me.Line800.Tag = ""
        Me.Line800.Top = 2.095!
        Me.Line800.Width = 7.98!
        Me.Line800.X1 = 2.842171E-14!
        Me.Line800.X2 = 7.98!
        Me.Line800.Y1 = 2.095!
        Me.Line800.Y2 = 2.095!
        '
        'Line900
        '
        Me.Line900.Height = 0!
        Me.Line900.Left = 0!
        Me.Line900.LineWeight = 1.0!
        Me.Line900.Name = "Line900"
        Me.Line900.Tag = ""
        Me.Line900.Top = 2.303!
        Me.Line900.Width = 7.98!
        Me.Line900.X1 = 0!
        Me.Line900.X2 = 7.98!
        Me.Line900.Y1 = 2.303!
        Me.Line900.Y2 = 2.303!
        '
        'Line110
        '
        Me.Line110.Height = 0!
        Me.Line110.Left = 0!
        Me.Line110.LineWeight = 1.0!
        Me.Line110.Name = "Line110"
        Me.Line110.Tag = ""
        Me.Line110.Top = 2.677!
        Me.Line110.Width = 7.98!
        Me.Line110.X1 = 0!
        Me.Line110.X2 = 7.98!
        Me.Line110.Y1 = 2.677!
        Me.Line110.Y2 = 2.677!
        '
        'Line120
        '
        Me.Line120.Height = 0!
        Me.Line120.Left = 0!
        Me.Line120.LineWeight = 1.0!
        Me.Line120.Name = "Line120"
        Me.Line120.Tag = ""
        Me.Line120.Top = 2.854!
        Me.Line120.Width = 7.98!
        Me.Line120.X1 = 0!
        Me.Line120.X2 = 7.98!
        Me.Line120.Y1 = 2.854!
        Me.Line120.Y2 = 2.854!
        '
        'Line130
        '
        Me.Line130.Height = 0!
        Me.Line130.Left = 2.842171E-14!
        Me.Line130.LineWeight = 1.0!
        Me.Line130.Name = "Line130"
        Me.Line130.Tag = ""
        Me.Line130.Top = 3.031!
        Me.Line130.Width = 7.98!
        Me.Line130.X1 = 2.842171E-14!
        Me.Line130.X2 = 7.98!
        Me.Line130.Y1 = 3.031!
        Me.Line130.Y2 = 3.031!
        '
        'Line140
        '
        Me.Line140.Height = 0!
        Me.Line140.Left = 0!
        Me.Line140.LineWeight = 1.0!
        Me.Line140.Name = "Line140"
        Me.Line140.Tag = ""
        Me.Line140.Top = 3.218!
        Me.Line140.Width = 7.98!
        Me.Line140.X1 = 0!
        Me.Line140.X2 = 7.98!
        Me.Line140.Y1 = 3.218!
        Me.Line140.Y2 = 3.218!
        '
        'Line150
        '
        Me.Line150.Height = 0!
        Me.Line150.Left = 2.842171E-14!
        Me.Line150.LineWeight = 1.0!
        Me.Line150.Name = "Line150"
        Me.Line150.Tag = ""
        Me.Line150.Top = 3.395!
        Me.Line150.Width = 7.98!
        Me.Line150.X1 = 2.842171E-14!
        Me.Line150.X2 = 7.98!
        Me.Line150.Y1 = 3.395!
        Me.Line150.Y2 = 3.395!
        '
        'Line160
        '
        Me.Line160.Height = 0!
        Me.Line160.Left = 2.842171E-14!
        Me.Line160.LineWeight = 1.0!
        Me.Line160.Name = "Line160"
        Me.Line160.Tag = ""
        Me.Line160.Top = 3.572!
        Me.Line160.Width = 7.98!
        Me.Line160.X1 = 2.842171E-14!
        Me.Line160.X2 = 7.98!
        Me.Line160.Y1 = 3.572!
        Me.Line160.Y2 = 3.572!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 2.842171E-14!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Tag = ""
        Me.Line1.Top = 3.749!
        Me.Line1.Width = 7.98!
        Me.Line1.X1 = 2.842171E-14!
        Me.Line1.X2 = 7.98!
        Me.Line1.Y1 = 3.749!
        Me.Line1.Y2 = 3.749!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 2.842171E-14!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Tag = ""
        Me.Line2.Top = 3.936!
        Me.Line2.Width = 7.98!
        Me.Line2.X1 = 2.842171E-14!
        Me.Line2.X2 = 7.98!
        Me.Line2.Y1 = 3.936!
        Me.Line2.Y2 = 3.936!
        '
        'Line190
        '
        Me.Line190.Height = 0!
        Me.Line190.Left = 0!
        Me.Line190.LineWeight = 1.0!
        Me.Line190.Name = "Line190"
        Me.Line190.Tag = ""
        Me.Line190.Top = 4.123!
        Me.Line190.Width = 7.98!
        Me.Line190.X1 = 0!
        Me.Line190.X2 = 7.98!
        Me.Line190.Y1 = 4.123!
        Me.Line190.Y2 = 4.123!
        '
        'Line201
        '
        Me.Line201.Height = 0!
        Me.Line201.Left = 0!
        Me.Line201.LineWeight = 1.0!
        Me.Line201.Name = "Line201"
        Me.Line201.Tag = ""
        Me.Line201.Top = 4.31!
        Me.Line201.Width = 7.98!
        Me.Line201.X1 = 0!
        Me.Line201.X2 = 7.98!
        Me.Line201.Y1 = 4.31!
        Me.Line201.Y2 = 4.31!
        '
        'Line210
        '
        Me.Line210.Height = 0!
        Me.Line210.Left = 2.842171E-14!
        Me.Line210.LineWeight = 1.0!
        Me.Line210.Name = "Line210"
        Me.Line210.Tag = ""
        Me.Line210.Top = 4.487!
        Me.Line210.Width = 7.98!
        Me.Line210.X1 = 2.842171E-14!
        Me.Line210.X2 = 7.98!
        Me.Line210.Y1 = 4.487!
        Me.Line210.Y2 = 4.487!
        '
        'Line220
        '
        Me.Line220.Height = 0!
        Me.Line220.Left = 0!
        Me.Line220.LineWeight = 1.0!
        Me.Line220.Name = "Line220"
        Me.Line220.Tag = ""
        Me.Line220.Top = 4.664!
        Me.Line220.Width = 7.98!
        Me.Line220.X1 = 0!
        Me.Line220.X2 = 7.98!
        Me.Line220.Y1 = 4.664!
        Me.Line220.Y2 = 4.664!
        '
        'Line230
        '
        Me.Line230.Height = 0!
        Me.Line230.Left = 2.842171E-14!
        Me.Line230.LineWeight = 1.0!
        Me.Line230.Name = "Line230"
        Me.Line230.Tag = ""
        Me.Line230.Top = 4.841!
        Me.Line230.Width = 7.98!
        Me.Line230.X1 = 2.842171E-14!
        Me.Line230.X2 = 7.98!
        Me.Line230.Y1 = 4.841!
        Me.Line230.Y2 = 4.841!
        '
        'Line240
        '
        Me.Line240.Height = 0!
        Me.Line240.Left = 0!
        Me.Line240.LineWeight = 1.0!
        Me.Line240.Name = "Line240"
        Me.Line240.Tag = ""
        Me.Line240.Top = 5.018!
        Me.Line240.Width = 7.98!
        Me.Line240.X1 = 0!
        Me.Line240.X2 = 7.98!
        Me.Line240.Y1 = 5.018!
        Me.Line240.Y2 = 5.018!
        '
        'Line250
        '
        Me.Line250.Height = 0!
        Me.Line250.Left = 0!
        Me.Line250.LineWeight = 1.0!
        Me.Line250.Name = "Line250"
        Me.Line250.Tag = ""
        Me.Line250.Top = 5.205!
        Me.Line250.Width = 7.98!
        Me.Line250.X1 = 0!
        Me.Line250.X2 = 7.98!
        Me.Line250.Y1 = 5.205!
        Me.Line250.Y2 = 5.205!
        '
        'Line261
        '
        Me.Line261.Height = 0!
        Me.Line261.Left = 0!
        Me.Line261.LineWeight = 1.0!
        Me.Line261.Name = "Line261"
        Me.Line261.Tag = ""
        Me.Line261.Top = 5.382!
        Me.Line261.Width = 7.98!
        Me.Line261.X1 = 0!
        Me.Line261.X2 = 7.98!
        Me.Line261.Y1 = 5.382!
        Me.Line261.Y2 = 5.382!
        '
        'Line282
        '
        Me.Line282.Height = 0!
        Me.Line282.Left = 2.842171E-14!
        Me.Line282.LineWeight = 1.0!
        Me.Line282.Name = "Line282"
        Me.Line282.Tag = ""
        Me.Line282.Top = 5.777!
        Me.Line282.Width = 7.98!
        Me.Line282.X1 = 2.842171E-14!
        Me.Line282.X2 = 7.98!
        Me.Line282.Y1 = 5.777!
        Me.Line282.Y2 = 5.777!
        '
        'Line2900
        '
        Me.Line2900.Height = 0!
        Me.Line2900.Left = 2.842171E-14!
        Me.Line2900.LineWeight = 1.0!
        Me.Line2900.Name = "Line2900"
        Me.Line2900.Tag = ""
        Me.Line2900.Top = 5.9796!
        Me.Line2900.Width = 7.98!
        Me.Line2900.X1 = 2.842171E-14!
        Me.Line2900.X2 = 7.98!
        Me.Line2900.Y1 = 5.9796!
        Me.Line2900.Y2 = 5.9796!
        '
        'Line3000
        '
        Me.Line3000.Height = 0!
        Me.Line3000.Left = 2.842171E-14!
        Me.Line3000.LineWeight = 1.0!
        Me.Line3000.Name = "Line3000"
        Me.Line3000.Tag = ""
        Me.Line3000.Top = 6.188!
        Me.Line3000.Width = 7.98!
        Me.Line3000.X1 = 2.842171E-14!
        Me.Line3000.X2 = 7.98!
        Me.Line3000.Y1 = 6.188!
        Me.Line3000.Y2 = 6.188!
        '
        'Label195
        '
        Me.Label195.Height = 0.155!
        Me.Label195.HyperLink = Nothing
        Me.Label195.Left = 5.625!
        Me.Label195.Name = "Label195"
        Me.Label195.Style = "color: Black; font-family: Arial; font-size: 6.75pt; font-weight: bold; text-align" &
    ": center; ddo-char-set: 0"
        Me.Label195.Tag = ""
        Me.Label195.Text = "TOTAL HRS"
        Me.Label195.Top = 0.3020003!
        Me.Label195.Width = 0.7659998!
        '
        'Label607
        '
        Me.Label607.Height = 0.227!
        Me.Label607.HyperLink = Nothing
        Me.Label607.Left = 0!
        Me.Label607.Name = "Label607"
        Me.Label607.Style = "color: Black; font-family: Arial; font-size: 6.75pt; font-weight: bold; text-align" &
    ": center; ddo-char-set: 0"
        Me.Label607.Tag = ""
        Me.Label607.Text = "DAY OF MONTH"
        Me.Label607.Top = 0.23!
        Me.Label607.Width = 0.466!
        '
        'Label608
        '
        Me.Label608.Height = 0.19825!
        Me.Label608.HyperLink = Nothing
        Me.Label608.Left = 0.4660001!
        Me.Label608.Name = "Label608"
        Me.Label608.Style = "color: Black; font-family: Arial; font-size: 6.75pt; font-weight: bold; text-align" &
    ": center; ddo-char-set: 1"
        Me.Label608.Tag = ""
        Me.Label608.Text = "TIME IN"
        Me.Label608.Top = 0.2590001!
        Me.Label608.Width = 0.784!
        '
        'Line273
        '
        Me.Line273.Height = 0.312504!
        Me.Line273.Left = 3.227!
        Me.Line273.LineWeight = 1.0!
        Me.Line273.Name = "Line273"
        Me.Line273.Tag = ""
        Me.Line273.Top = 0.1130001!
        Me.Line273.Width = 0!
        Me.Line273.X1 = 3.227!
        Me.Line273.X2 = 3.227!
        Me.Line273.Y1 = 0.1130001!
        Me.Line273.Y2 = 0.4255041!
        '
        'Label445
        '
        Me.Label445.Height = 0.113!
        Me.Label445.HyperLink = Nothing
        Me.Label445.Left = 5.775!
        Me.Label445.Name = "Label445"
        Me.Label445.Style = "color: Black; font-family: Microsoft Sans Serif; font-size: 6pt; font-weight: norm" &
    "al; text-align: center; ddo-char-set: 1"
        Me.Label445.Tag = ""
        Me.Label445.Text = "OFFICE USE ONLY"
        Me.Label445.Top = 0.03300001!
        Me.Label445.Width = 1.904!
        '
        'Line33
        '
        Me.Line33.Height = 6.478!
        Me.Line33.Left = 0!
        Me.Line33.LineWeight = 1.0!
        Me.Line33.Name = "Line33"
        Me.Line33.Tag = ""
        Me.Line33.Top = 0!
        Me.Line33.Width = 0!
        Me.Line33.X1 = 0!
        Me.Line33.X2 = 0!
        Me.Line33.Y1 = 0!
        Me.Line33.Y2 = 6.478!
        '
        'Line3
        '
        Me.Line3.Height = 0!
        Me.Line3.Left = 0!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Tag = ""
        Me.Line3.Top = 0!
        Me.Line3.Width = 7.98!
        Me.Line3.X1 = 0!
        Me.Line3.X2 = 7.98!
        Me.Line3.Y1 = 0!
        Me.Line3.Y2 = 0!
        '
        'Line600
        '
        Me.Line600.Height = 0!
        Me.Line600.Left = 2.842171E-14!
        Me.Line600.LineWeight = 1.0!
        Me.Line600.Name = "Line600"
        Me.Line600.Tag = ""
        Me.Line600.Top = 1.679!
        Me.Line600.Width = 7.98!
        Me.Line600.X1 = 2.842171E-14!
        Me.Line600.X2 = 7.98!
        Me.Line600.Y1 = 1.679!
        Me.Line600.Y2 = 1.679!
        '
        'Line18
        '
        Me.Line18.Height = 0!
        Me.Line18.Left = 0!
        Me.Line18.LineWeight = 1.0!
        Me.Line18.Name = "Line18"
        Me.Line18.Tag = ""
        Me.Line18.Top = 6.397!
        Me.Line18.Width = 7.98!
        Me.Line18.X1 = 0!
        Me.Line18.X2 = 7.98!
        Me.Line18.Y1 = 6.397!
        Me.Line18.Y2 = 6.397!
        '
        'Line440
        '
        Me.Line440.Height = 0.2077502!
        Me.Line440.Left = 3.226999!
        Me.Line440.LineWeight = 1.0!
        Me.Line440.Name = "Line440"
        Me.Line440.Tag = ""
        Me.Line440.Top = 0!
        Me.Line440.Width = 9.536743E-07!
        Me.Line440.X1 = 3.227!
        Me.Line440.X2 = 3.226999!
        Me.Line440.Y1 = 0!
        Me.Line440.Y2 = 0.2077502!
        '
        'Line21
        '
        Me.Line21.Height = 0!
        Me.Line21.Left = 2.842171E-14!
        Me.Line21.LineWeight = 1.0!
        Me.Line21.Name = "Line21"
        Me.Line21.Tag = ""
        Me.Line21.Top = 2.49!
        Me.Line21.Width = 7.98!
        Me.Line21.X1 = 2.842171E-14!
        Me.Line21.X2 = 7.98!
        Me.Line21.Y1 = 2.49!
        Me.Line21.Y2 = 2.49!
        '
        'Label5
        '
        Me.Label5.Height = 0.239!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 6.391!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "color: Black; font-family: Arial; font-size: 6.75pt; font-weight: bold; text-align" &
    ": center; ddo-char-set: 0"
        Me.Label5.Tag = ""
        Me.Label5.Text = "HRS " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "APPROVED"
        Me.Label5.Top = 0.2220001!
        Me.Label5.Width = 0.8259997!
        '
        'Line450
        '
        Me.Line450.Height = 6.251!
        Me.Line450.Left = 7.217!
        Me.Line450.LineWeight = 1.0!
        Me.Line450.Name = "Line450"
        Me.Line450.Tag = ""
        Me.Line450.Top = 0.146!
        Me.Line450.Width = 0!
        Me.Line450.X1 = 7.217!
        Me.Line450.X2 = 7.217!
        Me.Line450.Y1 = 0.146!
        Me.Line450.Y2 = 6.397!
        '
        'Line101
        '
        Me.Line101.Height = 0!
        Me.Line101.Left = 2.384186E-07!
        Me.Line101.LineWeight = 1.0!
        Me.Line101.Name = "Line101"
        Me.Line101.Tag = ""
        Me.Line101.Top = 0.452!
        Me.Line101.Width = 7.98!
        Me.Line101.X1 = 2.384186E-07!
        Me.Line101.X2 = 7.98!
        Me.Line101.Y1 = 0.452!
        Me.Line101.Y2 = 0.452!
        '
        'Line22
        '
        Me.Line22.Height = 6.251!
        Me.Line22.Left = 6.417!
        Me.Line22.LineWeight = 1.0!
        Me.Line22.Name = "Line22"
        Me.Line22.Tag = ""
        Me.Line22.Top = 0.146!
        Me.Line22.Width = 0!
        Me.Line22.X1 = 6.417!
        Me.Line22.X2 = 6.417!
        Me.Line22.Y1 = 0.146!
        Me.Line22.Y2 = 6.397!
        '
        'Line100
        '
        Me.Line100.Height = 0!
        Me.Line100.Left = 2.384186E-07!
        Me.Line100.LineWeight = 1.0!
        Me.Line100.Name = "Line100"
        Me.Line100.Tag = ""
        Me.Line100.Top = 0.66!
        Me.Line100.Width = 7.98!
        Me.Line100.X1 = 2.384186E-07!
        Me.Line100.X2 = 7.98!
        Me.Line100.Y1 = 0.66!
        Me.Line100.Y2 = 0.66!
        '
        'Line5
        '
        Me.Line5.Height = 0.4760013!
        Me.Line5.Left = 1.276!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Tag = ""
        Me.Line5.Top = 0!
        Me.Line5.Width = 0!
        Me.Line5.X1 = 1.276!
        Me.Line5.X2 = 1.276!
        Me.Line5.Y1 = 0!
        Me.Line5.Y2 = 0.4760013!
        '
        'Shape1
        '
        Me.Shape1.BackColor = System.Drawing.Color.LightGray
        Me.Shape1.Height = 6.251!
        Me.Shape1.Left = 3.227!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape1.Tag = ""
        Me.Shape1.Top = 0.146!
        Me.Shape1.Width = 0.1699998!
        '
        'Shape3
        '
        Me.Shape3.BackColor = System.Drawing.Color.FromArgb(CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.Shape3.Height = 6.251!
        Me.Shape3.Left = 1.276!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(10.0!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape3.Tag = ""
        Me.Shape3.Top = 0.146!
        Me.Shape3.Width = 0.1520001!
        '
        'Line17
        '
        Me.Line17.Height = 0.495!
        Me.Line17.Left = 5.609!
        Me.Line17.LineWeight = 1.0!
        Me.Line17.Name = "Line17"
        Me.Line17.Tag = ""
        Me.Line17.Top = 0!
        Me.Line17.Width = 0!
        Me.Line17.X1 = 5.609!
        Me.Line17.X2 = 5.609!
        Me.Line17.Y1 = 0!
        Me.Line17.Y2 = 0.495!
        '
        'Line296
        '
        Me.Line296.Height = 6.397!
        Me.Line296.Left = 0.466!
        Me.Line296.LineWeight = 1.0!
        Me.Line296.Name = "Line296"
        Me.Line296.Tag = ""
        Me.Line296.Top = 0!
        Me.Line296.Width = 0!
        Me.Line296.X1 = 0.466!
        Me.Line296.X2 = 0.466!
        Me.Line296.Y1 = 0!
        Me.Line296.Y2 = 6.397!
        '
        'Line386
        '
        Me.Line386.Height = 0!
        Me.Line386.Left = 0!
        Me.Line386.LineWeight = 1.0!
        Me.Line386.Name = "Line386"
        Me.Line386.Tag = ""
        Me.Line386.Top = 0.146!
        Me.Line386.Width = 7.98!
        Me.Line386.X1 = 0!
        Me.Line386.X2 = 7.98!
        Me.Line386.Y1 = 0.146!
        Me.Line386.Y2 = 0.146!
        '
        'Line272
        '
        Me.Line272.Height = 0!
        Me.Line272.Left = 2.842171E-14!
        Me.Line272.LineWeight = 1.0!
        Me.Line272.Name = "Line272"
        Me.Line272.Tag = ""
        Me.Line272.Top = 5.569!
        Me.Line272.Width = 7.98!
        Me.Line272.X1 = 2.842171E-14!
        Me.Line272.X2 = 7.98!
        Me.Line272.Y1 = 5.569!
        Me.Line272.Y2 = 5.569!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0!
        Me.PageFooter.Name = "PageFooter"
        '
        'TimeSheetIDHeader
        '
        Me.TimeSheetIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Line8})
        Me.TimeSheetIDHeader.DataField = "TimeSheetID"
        Me.TimeSheetIDHeader.Height = 0!
        Me.TimeSheetIDHeader.Name = "TimeSheetIDHeader"
        '
        'Line8
        '
        Me.Line8.Height = 1.456!
        Me.Line8.Left = 0!
        Me.Line8.LineWeight = 1.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Tag = ""
        Me.Line8.Top = 0.896!
        Me.Line8.Width = 0!
        Me.Line8.X1 = 0!
        Me.Line8.X2 = 0!
        Me.Line8.Y1 = 0.896!
        Me.Line8.Y2 = 2.352!
        '
        'Box88
        '
        Me.Box88.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box88.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box88.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box88.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box88.Height = 0.8333333!
        Me.Box88.Left = 0!
        Me.Box88.Name = "Box88"
        Me.Box88.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box88.Tag = ""
        Me.Box88.Top = 0.5623335!
        Me.Box88.Width = 7.979167!
        '
        'Label33
        '
        Me.Label33.Height = 0.2!
        Me.Label33.HyperLink = Nothing
        Me.Label33.Left = 1.501!
        Me.Label33.Name = "Label33"
        Me.Label33.Style = "color: Black; font-size: 12pt; font-weight: bold; text-align: left; ddo-char-set: " &
    "1"
        Me.Label33.Tag = ""
        Me.Label33.Text = "CERTIFICATE/ATTENDANCE  RECORD"
        Me.Label33.Top = 0.364!
        Me.Label33.Width = 3.203!
        '
        'Label35
        '
        Me.Label35.DataField = "AgencyName"
        Me.Label35.Height = 0.26!
        Me.Label35.HyperLink = Nothing
        Me.Label35.Left = 0!
        Me.Label35.Name = "Label35"
        Me.Label35.Style = "color: Black; font-family: Brush Script MT; font-size: 15.75pt; font-style: italic;" &
    " font-weight: bold; text-align: center; ddo-char-set: 0"
        Me.Label35.Tag = ""
        Me.Label35.Text = "GARBEMEX Child Care Resource Connection"
        Me.Label35.Top = 0!
        Me.Label35.Width = 7.958!
        '
        'Label73
        '
        Me.Label73.Height = 0.1666667!
        Me.Label73.HyperLink = Nothing
        Me.Label73.Left = 0.2655832!
        Me.Label73.Name = "Label73"
        Me.Label73.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label73.Tag = ""
        Me.Label73.Text = "Variable Schedule"

    End Sub

End Class
