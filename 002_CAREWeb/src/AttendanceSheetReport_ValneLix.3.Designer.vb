Partial Public Class AttendanceSheetReport_ValneLix
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.Box_30 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box_31 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box_5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box_1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box_2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox21 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox29 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box_27 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box_14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box_26 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box_28 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box_29 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox54 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDate_31 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box_10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box_9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box_13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box_11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box_7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box_21 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box_20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box_19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box_18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box_17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box_16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box_15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box_6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box_12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box_8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box_4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box_3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box_22 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box_23 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box_24 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Box_25 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay21 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay22 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay23 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay25 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay24 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay26 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay27 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay28 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line200 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line300 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line400 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line500 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line700 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line900 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line110 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line120 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line130 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line140 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line150 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line160 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line22 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line23 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line190 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line201 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line210 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line220 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line230 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line240 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line250 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line261 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line272 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line600 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line24 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line100 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line26 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line27 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line28 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.txtHasService_1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_4 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_5 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_6 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_7 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_13 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_14 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_15 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_18 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_19 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_20 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_21 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_22 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_23 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_24 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_25 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_26 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_27 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_28 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_29 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_30 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_31 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtHasService_3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox48 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox38 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox47 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox46 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox45 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox44 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox43 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox36 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox35 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox34 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox33 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox32 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox31 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox30 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox49 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDate_29 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox39 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox55 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox53 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox52 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox51 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox41 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDate_30 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox37 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox42 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox40 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line800 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox56 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay29 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay30 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.txtDay31 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line25 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line29 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line30 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line31 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line32 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line33 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line34 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line282 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.line1_31 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line2_31 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.line3_31 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.line4_31 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.line5_31 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.line6_31 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.line7_31 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.line2_30 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.line3_30 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.line4_30 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.line5_30 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.line6_30 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.line7_30 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.line1_30 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.line2_29 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.line3_29 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.line4_29 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.line5_29 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.line6_29 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.line7_29 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.line1_29 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.ScheduleMonthHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.Text86 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label582 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label583 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label600 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Box593 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label693 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text612 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label601 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text448 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label590 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text471 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label591 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label592 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text588 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label584 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label585 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line586 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line587 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line589 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text446 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text447 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label595 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label596 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label597 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label598 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label599 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text600 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text601 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text602 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text992 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label993 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line604 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line622 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line626 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line695 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line5 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line7 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line594 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line8 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Text604 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text605 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label606 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label607 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label608 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label609 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text611 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text994 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label995 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Shape1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line603 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line6 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Box594 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line14 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line13 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Box499 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Barcode1 = New GrapeCity.ActiveReports.SectionReportModel.Barcode()
        Me.Label31 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line37 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ScheduleMonthFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label633 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Label30 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label539 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label676 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label541 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label677 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line537 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line538 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label634 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label635 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label636 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label637 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label638 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label639 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label640 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label641 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line642 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line643 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line644 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line645 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line646 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line647 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line648 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line649 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label650 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label651 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label652 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label653 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label654 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label658 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label659 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label660 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line661 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line662 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line663 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line664 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label669 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line678 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line679 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label680 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label683 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label684 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label685 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line686 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line687 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line688 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label19 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line35 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line36 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Box665 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.ProviderIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text760 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text761 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.ProviderIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.SortByLastNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.SortByLastNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.SortByFirstNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.SortByFirstNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProviderNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProviderNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ChildLastNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ChildLastNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ChildFirstNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ChildFirstNameFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ScheduleIDHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ScheduleIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ProgramNameHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ProgramDisplayFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.ScheduleYearHeader = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.ScheduleYearFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.TimeHeaderID = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.TimeSheeIDFooter = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.Label52 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label51 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Shape3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Label35 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label20 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line15 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line16 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label21 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line17 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label22 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox1 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox2 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label23 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line18 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label24 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox3 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.CheckBox4 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label25 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line19 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.CheckBox5 = New GrapeCity.ActiveReports.SectionReportModel.CheckBox()
        Me.Label27 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Label28 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Line20 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line21 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Label29 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Text574 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text573 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Text575 = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Shape2 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.PageBreak1 = New GrapeCity.ActiveReports.SectionReportModel.PageBreak()
        CType(Me.Box_30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Box_31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Box_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Box_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Box_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Box_27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Box_14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Box_26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Box_28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Box_29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDate_31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Box_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Box_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Box_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Box_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Box_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Box_21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Box_20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Box_19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Box_18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Box_17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Box_16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Box_15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Box_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Box_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Box_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Box_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Box_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Box_22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Box_23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Box_24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Box_25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHasService_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDate_29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDate_30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDay31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label582, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label583, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label600, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label693, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text612, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label601, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text448, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label590, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text471, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label591, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label592, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text588, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label584, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label585, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text446, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text447, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label595, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label596, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label597, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label598, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label599, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text600, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text601, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text602, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text992, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label993, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text604, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text605, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label606, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label607, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label608, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label609, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text611, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text994, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label995, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label633, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label539, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label676, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label541, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label677, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label634, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label635, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label636, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label637, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label638, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label639, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label640, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label641, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label650, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label651, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label652, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label653, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label654, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label658, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label659, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label660, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label669, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label680, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label683, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label684, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label685, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text760, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text761, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text574, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text573, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Text575, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.BackColor = System.Drawing.Color.White
        Me.Detail.CanGrow = False
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Box_30, Me.Box_31, Me.Box_5, Me.Box_1, Me.Box_2, Me.TextBox21, Me.TextBox29, Me.Box_27, Me.Box_14, Me.Box_26, Me.Box_28, Me.Box_29, Me.TextBox54, Me.txtDate_31, Me.Box_10, Me.Box_9, Me.Box_13, Me.Box_11, Me.Box_7, Me.Box_21, Me.Box_20, Me.Box_19, Me.Box_18, Me.Box_17, Me.Box_16, Me.Box_15, Me.Box_6, Me.Box_12, Me.Box_8, Me.Box_4, Me.Box_3, Me.Box_22, Me.Box_23, Me.Box_24, Me.Box_25, Me.txtDay1, Me.txtDay2, Me.txtDay3, Me.txtDay4, Me.txtDay5, Me.txtDay6, Me.txtDay7, Me.txtDay8, Me.txtDay9, Me.txtDay10, Me.txtDay11, Me.txtDay12, Me.txtDay13, Me.txtDay14, Me.txtDay15, Me.txtDay16, Me.txtDay17, Me.txtDay18, Me.txtDay20, Me.txtDay19, Me.txtDay21, Me.txtDay22, Me.txtDay23, Me.txtDay25, Me.txtDay24, Me.txtDay26, Me.txtDay27, Me.txtDay28, Me.Line200, Me.Line300, Me.Line400, Me.Line500, Me.Line700, Me.Line900, Me.Line110, Me.Line120, Me.Line130, Me.Line140, Me.Line150, Me.Line160, Me.Line22, Me.Line23, Me.Line190, Me.Line201, Me.Line210, Me.Line220, Me.Line230, Me.Line240, Me.Line250, Me.Line261, Me.Line272, Me.Line600, Me.Line24, Me.Line100, Me.Line26, Me.Line27, Me.Line28, Me.txtHasService_1, Me.txtHasService_2, Me.txtHasService_4, Me.txtHasService_5, Me.txtHasService_6, Me.txtHasService_7, Me.txtHasService_8, Me.txtHasService_9, Me.txtHasService_10, Me.txtHasService_11, Me.txtHasService_12, Me.txtHasService_13, Me.txtHasService_14, Me.txtHasService_15, Me.txtHasService_16, Me.txtHasService_17, Me.txtHasService_18, Me.txtHasService_19, Me.txtHasService_20, Me.txtHasService_21, Me.txtHasService_22, Me.txtHasService_23, Me.txtHasService_24, Me.txtHasService_25, Me.txtHasService_26, Me.txtHasService_27, Me.txtHasService_28, Me.txtHasService_29, Me.txtHasService_30, Me.txtHasService_31, Me.txtHasService_3, Me.TextBox48, Me.TextBox38, Me.TextBox47, Me.TextBox46, Me.TextBox45, Me.TextBox44, Me.TextBox43, Me.TextBox36, Me.TextBox35, Me.TextBox34, Me.TextBox33, Me.TextBox32, Me.TextBox31, Me.TextBox30, Me.TextBox49, Me.txtDate_29, Me.TextBox39, Me.TextBox55, Me.TextBox53, Me.TextBox52, Me.TextBox51, Me.TextBox41, Me.txtDate_30, Me.TextBox37, Me.TextBox42, Me.TextBox40, Me.TextBox1, Me.Line800, Me.TextBox56, Me.txtDay29, Me.txtDay30, Me.txtDay31, Me.Line25, Me.Line29, Me.Line30, Me.Line31, Me.Line32, Me.Line33, Me.Line34, Me.Line282, Me.line1_31, Me.Line2_31, Me.line3_31, Me.line4_31, Me.line5_31, Me.line6_31, Me.line7_31, Me.line2_30, Me.line3_30, Me.line4_30, Me.line5_30, Me.line6_30, Me.line7_30, Me.line1_30, Me.line2_29, Me.line3_29, Me.line4_29, Me.line5_29, Me.line6_29, Me.line7_29, Me.line1_29})
        Me.Detail.Height = 5.705!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        '
        'Box_30
        '
        Me.Box_30.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box_30.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box_30.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box_30.Height = 0.1529997!
        Me.Box_30.Left = 0!
        Me.Box_30.Name = "Box_30"
        Me.Box_30.Text = Nothing
        Me.Box_30.Top = 5.375!
        Me.Box_30.Width = 7.937!
        '
        'Box_31
        '
        Me.Box_31.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box_31.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box_31.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box_31.Height = 0.1630004!
        Me.Box_31.Left = -9.313226E-10!
        Me.Box_31.Name = "Box_31"
        Me.Box_31.Text = Nothing
        Me.Box_31.Top = 5.537!
        Me.Box_31.Width = 7.937!
        '
        'Box_5
        '
        Me.Box_5.Height = 0.1530001!
        Me.Box_5.Left = 0!
        Me.Box_5.Name = "Box_5"
        Me.Box_5.Text = Nothing
        Me.Box_5.Top = 0.78!
        Me.Box_5.Width = 7.906!
        '
        'Box_1
        '
        Me.Box_1.Height = 0.188!
        Me.Box_1.Left = 0!
        Me.Box_1.Name = "Box_1"
        Me.Box_1.Text = Nothing
        Me.Box_1.Top = 0.004999965!
        Me.Box_1.Width = 7.906!
        '
        'Box_2
        '
        Me.Box_2.Height = 0.188!
        Me.Box_2.Left = 0!
        Me.Box_2.Name = "Box_2"
        Me.Box_2.Text = Nothing
        Me.Box_2.Top = 0.207!
        Me.Box_2.Width = 7.906!
        '
        'TextBox21
        '
        Me.TextBox21.Height = 0.14!
        Me.TextBox21.Left = 0.515!
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Style = "color: Black; font-family: Arial Narrow; font-size: 6.75pt; font-weight: normal;" &
    " text-align: center; ddo-char-set: 0"
        Me.TextBox21.Tag = "DayNumber=1"
        Me.TextBox21.Text = "1"
        Me.TextBox21.Top = 0.053!
        Me.TextBox21.Visible = False
        Me.TextBox21.Width = 0.251!
        '
        'TextBox29
        '
        Me.TextBox29.Height = 0.14!
        Me.TextBox29.Left = 0.499!
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Style = "color: Black; font-family: Arial Narrow; font-size: 6.75pt; font-weight: normal;" &
    " text-align: center; ddo-char-set: 0"
        Me.TextBox29.Tag = "DayNumber=2"
        Me.TextBox29.Text = "2"
        Me.TextBox29.Top = 0.24!
        Me.TextBox29.Visible = False
        Me.TextBox29.Width = 0.251!
        '
        'Box_27
        '
        Me.Box_27.Height = 0.188!
        Me.Box_27.Left = 0!
        Me.Box_27.Name = "Box_27"
        Me.Box_27.Text = Nothing
        Me.Box_27.Top = 4.835!
        Me.Box_27.Width = 7.906!
        '
        'Box_14
        '
        Me.Box_14.Height = 0.1570001!
        Me.Box_14.Left = 0!
        Me.Box_14.Name = "Box_14"
        Me.Box_14.Text = Nothing
        Me.Box_14.Top = 2.429!
        Me.Box_14.Width = 7.906!
        '
        'Box_26
        '
        Me.Box_26.Height = 0.188!
        Me.Box_26.Left = 0!
        Me.Box_26.Name = "Box_26"
        Me.Box_26.Text = Nothing
        Me.Box_26.Top = 4.653!
        Me.Box_26.Width = 7.906!
        '
        'Box_28
        '
        Me.Box_28.Height = 0.1670001!
        Me.Box_28.Left = 0!
        Me.Box_28.Name = "Box_28"
        Me.Box_28.Text = Nothing
        Me.Box_28.Top = 5.062!
        Me.Box_28.Width = 7.906!
        '
        'Box_29
        '
        Me.Box_29.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box_29.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box_29.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box_29.Height = 0.1789992!
        Me.Box_29.Left = 0!
        Me.Box_29.Name = "Box_29"
        Me.Box_29.Text = Nothing
        Me.Box_29.Top = 5.204!
        Me.Box_29.Width = 7.937!
        '
        'TextBox54
        '
        Me.TextBox54.Height = 0.14!
        Me.TextBox54.Left = 0.5150002!
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Style = "color: Black; font-family: Arial Narrow; font-size: 6.75pt; font-weight: normal;" &
    " text-align: center; ddo-char-set: 0"
        Me.TextBox54.Tag = "DayNumber=26"
        Me.TextBox54.Text = "26"
        Me.TextBox54.Top = 4.701!
        Me.TextBox54.Visible = False
        Me.TextBox54.Width = 0.251!
        '
        'txtDate_31
        '
        Me.txtDate_31.Height = 0.14!
        Me.txtDate_31.Left = 0.5150002!
        Me.txtDate_31.Name = "txtDate_31"
        Me.txtDate_31.Style = "color: Black; font-family: Arial Narrow; font-size: 6.75pt; font-weight: normal;" &
    " text-align: center; ddo-char-set: 0"
        Me.txtDate_31.Tag = "DayNumber=31"
        Me.txtDate_31.Text = "31"
        Me.txtDate_31.Top = 5.545999!
        Me.txtDate_31.Visible = False
        Me.txtDate_31.Width = 0.251!
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub

End Class
