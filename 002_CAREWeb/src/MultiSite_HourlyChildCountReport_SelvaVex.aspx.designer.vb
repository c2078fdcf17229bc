Imports GrapeCity.ActiveReports

Partial Public Class HourlyChildCountReport_SelvaVex
    Inherits GrapeCity.ActiveReports.SectionReport
    
    '''<summary>
    '''InitializeComponent Method
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>  _
    Private Sub InitializeComponentPart6()
        Me.Box802.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box802,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box802,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.1666667!
        CType(Me.Box802,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Text819,GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ChildTeacherName"
        CType(Me.Text819,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text819,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.08333334!
        CType(Me.Text819,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text819"
        Me.Text819.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
        "align: left"
        CType(Me.Text819,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Text819.Text = "ChildTeacherName"
        CType(Me.Text819,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3333333!
        CType(Me.Text819,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.916667!
        CType(Me.Text820,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text820,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.08333334!
        CType(Me.Text820,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text820"
        Me.Text820.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
        "align: left"
        CType(Me.Text820,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Text820.Text = Nothing
        CType(Me.Text820,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3333333!
        CType(Me.Text820,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.916667!
        CType(Me.Text821,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text821,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.385417!
        CType(Me.Text821,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text821"
        Me.Text821.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
        "align: center"
        CType(Me.Text821,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=1"
        Me.Text821.Text = Nothing
        CType(Me.Text821,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3333333!
        CType(Me.Text821,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Text822,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text822,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.760417!
        CType(Me.Text822,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text822"
        Me.Text822.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
        "align: center"
        CType(Me.Text822,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=2"
        Me.Text822.Text = Nothing
        CType(Me.Text822,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3333333!
        CType(Me.Text822,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Text823,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text823,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.135417!
        CType(Me.Text823,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text823"
        Me.Text823.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
        "align: center"
        CType(Me.Text823,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=3"
        Me.Text823.Text = Nothing
        CType(Me.Text823,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3333333!
        CType(Me.Text823,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Text824,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text824,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.510417!
        CType(Me.Text824,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text824"
        Me.Text824.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
        "align: center"
        CType(Me.Text824,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=4"
        Me.Text824.Text = Nothing
        CType(Me.Text824,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3333333!
        CType(Me.Text824,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Text825,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text825,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.885417!
        CType(Me.Text825,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text825"
        Me.Text825.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
        "align: center"
        CType(Me.Text825,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=5"
        Me.Text825.Text = Nothing
        CType(Me.Text825,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3333333!
        CType(Me.Text825,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Text826,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text826,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.260417!
        CType(Me.Text826,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text826"
        Me.Text826.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
        "align: center"
        CType(Me.Text826,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=6"
        Me.Text826.Text = Nothing
        CType(Me.Text826,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3333333!
        CType(Me.Text826,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Text827,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text827,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.635417!
        CType(Me.Text827,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text827"
        Me.Text827.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
        "align: center"
        CType(Me.Text827,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=7"
        Me.Text827.Text = Nothing
        CType(Me.Text827,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3333333!
        CType(Me.Text827,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Text828,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text828,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.010417!
        CType(Me.Text828,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text828"
        Me.Text828.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
        "align: center"
        CType(Me.Text828,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=8"
        Me.Text828.Text = Nothing
        CType(Me.Text828,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3333333!
        CType(Me.Text828,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Text829,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text829,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.385417!
        CType(Me.Text829,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text829"
        Me.Text829.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
        "align: center"
        CType(Me.Text829,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=9"
        Me.Text829.Text = Nothing
        CType(Me.Text829,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3333333!
        CType(Me.Text829,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Text830,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text830,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.760417!
        CType(Me.Text830,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text830"
        Me.Text830.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
        "align: center"
        CType(Me.Text830,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=10"
        Me.Text830.Text = Nothing
        CType(Me.Text830,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3333333!
        CType(Me.Text830,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.3854167!
        CType(Me.Text831,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text831,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.145833!
        CType(Me.Text831,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text831"
        Me.Text831.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
        "align: center"
        CType(Me.Text831,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=11"
        Me.Text831.Text = Nothing
        CType(Me.Text831,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3333333!
        CType(Me.Text831,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Text832,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text832,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.510417!
        CType(Me.Text832,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text832"
        Me.Text832.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
        "align: center"
        CType(Me.Text832,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=12"
        Me.Text832.Text = Nothing
        CType(Me.Text832,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3333333!
        CType(Me.Text832,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Text833,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text833,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.885417!
        CType(Me.Text833,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text833"
        Me.Text833.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
        "align: center"
        CType(Me.Text833,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=13"
        Me.Text833.Text = Nothing
        CType(Me.Text833,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3333333!
        CType(Me.Text833,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Text834,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text834,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.260417!
        CType(Me.Text834,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text834"
        Me.Text834.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
        "align: center"
        CType(Me.Text834,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=14"
        Me.Text834.Text = Nothing
        CType(Me.Text834,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3333333!
        CType(Me.Text834,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Text835,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text835,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.635417!
        CType(Me.Text835,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text835"
        Me.Text835.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
        "align: center"
        CType(Me.Text835,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=15"
        Me.Text835.Text = Nothing
        CType(Me.Text835,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3333333!
        CType(Me.Text835,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Text836,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text836,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.010417!
        CType(Me.Text836,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text836"
        Me.Text836.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
        "align: center"
        CType(Me.Text836,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=16"
        Me.Text836.Text = Nothing
        CType(Me.Text836,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3333333!
        CType(Me.Text836,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Text837,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text837,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.385417!
        CType(Me.Text837,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text837"
        Me.Text837.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
        "align: center"
        CType(Me.Text837,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=17"
        Me.Text837.Text = Nothing
        CType(Me.Text837,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3333333!
        CType(Me.Text837,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Text838,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text838,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.760417!
        CType(Me.Text838,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text838"
        Me.Text838.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
        "align: center"
        CType(Me.Text838,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=18"
        Me.Text838.Text = Nothing
        CType(Me.Text838,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3333333!
        CType(Me.Text838,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Text839,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text839,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 9.135417!
        CType(Me.Text839,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text839"
        Me.Text839.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
        "align: center"
        CType(Me.Text839,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=19"
        Me.Text839.Text = Nothing
        CType(Me.Text839,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3333333!
        CType(Me.Text839,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Text840,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text840,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 9.510417!
        CType(Me.Text840,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text840"
        Me.Text840.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
        "align: center"
        CType(Me.Text840,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=20"
        Me.Text840.Text = Nothing
        CType(Me.Text840,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3333333!
        CType(Me.Text840,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Text841,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text841,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 9.885417!
        CType(Me.Text841,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text841"
        Me.Text841.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
        "align: center"
        CType(Me.Text841,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=21"
        Me.Text841.Text = Nothing
        CType(Me.Text841,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3333333!
        CType(Me.Text841,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Box844,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box844,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box844,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box844,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box844,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Box844,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.04166668!
        Me.Box844.LineWeight = 0!
        CType(Me.Box844,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box844"
        Me.Box844.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box844,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box844,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3333333!
        CType(Me.Box844,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.958333!
        CType(Me.Box845,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box845,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box845,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box845,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box845,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Box845,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.375!
        Me.Box845.LineWeight = 0!
        CType(Me.Box845,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box845"
        Me.Box845.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box845,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box845,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3333333!
        CType(Me.Box845,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.385417!
        CType(Me.Box846,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box846,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box846,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box846,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box846,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Box846,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.760417!
        Me.Box846.LineWeight = 0!
        CType(Me.Box846,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box846"
        Me.Box846.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box846,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box846,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3333333!
        CType(Me.Box846,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Box847,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box847,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box847,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box847,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box847,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Box847,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.135417!
        Me.Box847.LineWeight = 0!
        CType(Me.Box847,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box847"
        Me.Box847.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box847,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box847,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3333333!
        CType(Me.Box847,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Box848,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box848,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box848,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box848,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box848,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Box848,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.510417!
        Me.Box848.LineWeight = 0!
        CType(Me.Box848,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box848"
        Me.Box848.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box848,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box848,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3333333!
        CType(Me.Box848,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Box849,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box849,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box849,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box849,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box849,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Box849,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.885417!
        Me.Box849.LineWeight = 0!
        CType(Me.Box849,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box849"
        Me.Box849.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box849,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box849,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3333333!
        CType(Me.Box849,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Box850,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box850,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box850,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box850,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box850,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Box850,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.260417!
        Me.Box850.LineWeight = 0!
        CType(Me.Box850,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box850"
        Me.Box850.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box850,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box850,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3333333!
        CType(Me.Box850,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Box851,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box851,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box851,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box851,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box851,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Box851,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.635417!
        Me.Box851.LineWeight = 0!
        CType(Me.Box851,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box851"
        Me.Box851.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box851,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box851,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3333333!
        CType(Me.Box851,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Box852,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box852,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box852,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box852,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box852,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Box852,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.010417!
        Me.Box852.LineWeight = 0!
        CType(Me.Box852,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box852"
        Me.Box852.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box852,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box852,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3333333!
        CType(Me.Box852,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Box853,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box853,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box853,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box853,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box853,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Box853,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.385417!
        Me.Box853.LineWeight = 0!
        CType(Me.Box853,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box853"
        Me.Box853.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box853,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box853,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3333333!
        CType(Me.Box853,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Box854,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box854,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box854,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box854,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box854,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Box854,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.760417!
        Me.Box854.LineWeight = 0!
        CType(Me.Box854,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box854"
        Me.Box854.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box854,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box854,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3333333!
        CType(Me.Box854,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Box855,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box855,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box855,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box855,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box855,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Box855,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.135417!
        Me.Box855.LineWeight = 0!
        CType(Me.Box855,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box855"
        Me.Box855.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box855,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box855,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3333333!
        CType(Me.Box855,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Box856,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box856,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box856,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box856,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box856,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Box856,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.510417!
        Me.Box856.LineWeight = 0!
        CType(Me.Box856,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box856"
        Me.Box856.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box856,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box856,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3333333!
        CType(Me.Box856,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Box857,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box857,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box857,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box857,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box857,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Box857,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.885417!
        Me.Box857.LineWeight = 0!
        CType(Me.Box857,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box857"
        Me.Box857.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box857,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box857,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3333333!
        CType(Me.Box857,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Box858,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box858,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box858,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box858,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box858,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Box858,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.260417!
        Me.Box858.LineWeight = 0!
        CType(Me.Box858,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box858"
        Me.Box858.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box858,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box858,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3333333!
        CType(Me.Box858,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Box859,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box859,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box859,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box859,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box859,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Box859,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.635417!
        Me.Box859.LineWeight = 0!
        CType(Me.Box859,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box859"
        Me.Box859.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box859,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box859,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3333333!
        CType(Me.Box859,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Box860,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box860,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box860,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box860,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box860,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Box860,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.010417!
        Me.Box860.LineWeight = 0!
        CType(Me.Box860,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box860"
        Me.Box860.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box860,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box860,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3333333!
        CType(Me.Box860,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Box861,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box861,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box861,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box861,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box861,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Box861,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.385417!
        Me.Box861.LineWeight = 0!
        CType(Me.Box861,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box861"
        Me.Box861.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box861,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box861,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3333333!
        CType(Me.Box861,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Box862,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box862,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box862,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box862,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box862,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Box862,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.760417!
        Me.Box862.LineWeight = 0!
        CType(Me.Box862,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box862"
        Me.Box862.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box862,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box862,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3333333!
        CType(Me.Box862,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Box863,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box863,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box863,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box863,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box863,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Box863,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 9.135417!
        Me.Box863.LineWeight = 0!
        CType(Me.Box863,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box863"
        Me.Box863.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box863,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box863,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3333333!
        CType(Me.Box863,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Box864,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box864,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box864,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box864,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box864,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Box864,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 9.510417!
        Me.Box864.LineWeight = 0!
        CType(Me.Box864,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box864"
        Me.Box864.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box864,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box864,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3333333!
        CType(Me.Box864,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Box865,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box865,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box865,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box865,GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box865,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Box865,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 9.885417!
        Me.Box865.LineWeight = 0!
        CType(Me.Box865,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box865"
        Me.Box865.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box865,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box865,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3333333!
        CType(Me.Box865,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Text1008,GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ChildTeacherName"
        CType(Me.Text1008,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text1008,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.08333334!
        CType(Me.Text1008,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text1008"
        Me.Text1008.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
        "align: left"
        CType(Me.Text1008,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Text1008.Text = "ChildTeacherName"
        CType(Me.Text1008,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.5!
        CType(Me.Text1008,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.916667!
        CType(Me.Text1009,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text1009,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.08333334!
        CType(Me.Text1009,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text1009"
        Me.Text1009.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
        "align: left"
        CType(Me.Text1009,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Text1009.Text = Nothing
        CType(Me.Text1009,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.5!
        CType(Me.Text1009,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.916667!
        CType(Me.Text1010,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text1010,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.385417!
        CType(Me.Text1010,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text1010"
        Me.Text1010.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
        "align: center"
        CType(Me.Text1010,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=1"
        Me.Text1010.Text = Nothing
        CType(Me.Text1010,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.5!
        CType(Me.Text1010,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Text1011,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text1011,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.760417!
        CType(Me.Text1011,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text1011"
        Me.Text1011.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
        "align: center"
        CType(Me.Text1011,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=2"
        Me.Text1011.Text = Nothing
        CType(Me.Text1011,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.5!
        CType(Me.Text1011,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Text1012,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text1012,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.135417!
        CType(Me.Text1012,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text1012"
        Me.Text1012.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
        "align: center"
        CType(Me.Text1012,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=3"
        Me.Text1012.Text = Nothing
        CType(Me.Text1012,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.5!
        CType(Me.Text1012,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Text1013,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text1013,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.510417!
        CType(Me.Text1013,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text1013"
        Me.Text1013.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
        "align: center"
        CType(Me.Text1013,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=4"
        Me.Text1013.Text = Nothing
        CType(Me.Text1013,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.5!
        CType(Me.Text1013,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Text1014,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text1014,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.885417!
        CType(Me.Text1014,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text1014"
        Me.Text1014.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
        "align: center"
        CType(Me.Text1014,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=5"
        Me.Text1014.Text = Nothing
        CType(Me.Text1014,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.5!
        CType(Me.Text1014,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Text1015,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text1015,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.260417!
        CType(Me.Text1015,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text1015"
        Me.Text1015.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
        "align: center"
        CType(Me.Text1015,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=6"
        Me.Text1015.Text = Nothing
        CType(Me.Text1015,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.5!
        CType(Me.Text1015,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Text1016,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text1016,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.635417!
        CType(Me.Text1016,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text1016"
        Me.Text1016.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
        "align: center"
        CType(Me.Text1016,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=7"
        Me.Text1016.Text = Nothing
        CType(Me.Text1016,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.5!
        CType(Me.Text1016,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Text1017,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text1017,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.010417!
        CType(Me.Text1017,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text1017"
        Me.Text1017.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
        "align: center"
        CType(Me.Text1017,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=8"
        Me.Text1017.Text = Nothing
        CType(Me.Text1017,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.5!
        CType(Me.Text1017,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Text1018,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text1018,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.385417!
        CType(Me.Text1018,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text1018"
        Me.Text1018.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
        "align: center"
        CType(Me.Text1018,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=9"
        Me.Text1018.Text = Nothing
        CType(Me.Text1018,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.5!
        CType(Me.Text1018,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Text1019,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text1019,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.760417!
        CType(Me.Text1019,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text1019"
        Me.Text1019.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
        "align: center"
        CType(Me.Text1019,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=10"
        Me.Text1019.Text = Nothing
        CType(Me.Text1019,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.5!
        CType(Me.Text1019,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.3854167!
        CType(Me.Text1020,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text1020,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.145833!
        CType(Me.Text1020,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text1020"
        Me.Text1020.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
        "align: center"
        CType(Me.Text1020,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=11"
        Me.Text1020.Text = Nothing
        CType(Me.Text1020,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.5!
        CType(Me.Text1020,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Text1021,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text1021,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.510417!
        CType(Me.Text1021,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text1021"
        Me.Text1021.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
        "align: center"
        CType(Me.Text1021,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=12"
        Me.Text1021.Text = Nothing
        CType(Me.Text1021,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.5!
        CType(Me.Text1021,GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Text1022,GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text1022,GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.885417!
        CType(Me.Text1022,GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text1022"
        Me.Text1022.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
        "align: center"
        CType(Me.Text1022,GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=13"
        Me.Text1022.Text = Nothing
        CType(Me.Text1022,GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.5!
    End Sub
    
End Class
