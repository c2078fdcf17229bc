Partial Public Class HourlyChildCountReport_SelvaVex
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        CType(Me.Text1022, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.375!, Single)
        CType(Me.Text1023, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.Text1023, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(7.260417!, Single)
        CType(Me.Text1023, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text1023"
        Me.Text1023.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        CType(Me.Text1023, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=14"
        Me.Text1023.Text = Nothing
        CType(Me.Text1023, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(0.5!, Single)
        CType(Me.Text1023, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.375!, Single)
        CType(Me.Text1024, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.Text1024, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(7.635417!, Single)
        CType(Me.Text1024, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text1024"
        Me.Text1024.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        CType(Me.Text1024, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=15"
        Me.Text1024.Text = Nothing
        CType(Me.Text1024, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(0.5!, Single)
        CType(Me.Text1024, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.375!, Single)
        CType(Me.Text1025, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.Text1025, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(8.010417!, Single)
        CType(Me.Text1025, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text1025"
        Me.Text1025.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        CType(Me.Text1025, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=16"
        Me.Text1025.Text = Nothing
        CType(Me.Text1025, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(0.5!, Single)
        CType(Me.Text1025, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.375!, Single)
        CType(Me.Text1026, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.Text1026, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(8.385417!, Single)
        CType(Me.Text1026, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text1026"
        Me.Text1026.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        CType(Me.Text1026, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=17"
        Me.Text1026.Text = Nothing
        CType(Me.Text1026, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(0.5!, Single)
        CType(Me.Text1026, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.375!, Single)
        CType(Me.Text1027, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.Text1027, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(8.760417!, Single)
        CType(Me.Text1027, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text1027"
        Me.Text1027.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        CType(Me.Text1027, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=18"
        Me.Text1027.Text = Nothing
        CType(Me.Text1027, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(0.5!, Single)
        CType(Me.Text1027, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.375!, Single)
        CType(Me.Text1028, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.Text1028, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(9.135417!, Single)
        CType(Me.Text1028, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text1028"
        Me.Text1028.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        CType(Me.Text1028, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=19"
        Me.Text1028.Text = Nothing
        CType(Me.Text1028, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(0.5!, Single)
        CType(Me.Text1028, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.375!, Single)
        CType(Me.Text1029, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.Text1029, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(9.510417!, Single)
        CType(Me.Text1029, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text1029"
        Me.Text1029.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        CType(Me.Text1029, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=20"
        Me.Text1029.Text = Nothing
        CType(Me.Text1029, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(0.5!, Single)
        CType(Me.Text1029, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.375!, Single)
        CType(Me.Text1030, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.Text1030, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(9.885417!, Single)
        CType(Me.Text1030, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text1030"
        Me.Text1030.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        CType(Me.Text1030, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=21"
        Me.Text1030.Text = Nothing
        CType(Me.Text1030, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(0.5!, Single)
        CType(Me.Text1030, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.375!, Single)
        CType(Me.Box1033, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1033, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1033, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1033, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1033, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.Box1033, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(0.04166668!, Single)
        Me.Box1033.LineWeight = CType(0!, Single)
        CType(Me.Box1033, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box1033"
        Me.Box1033.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box1033, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box1033, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(0.5!, Single)
        CType(Me.Box1033, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(1.958333!, Single)
        CType(Me.Box1034, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1034, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1034, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1034, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1034, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.Box1034, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(2.375!, Single)
        Me.Box1034.LineWeight = CType(0!, Single)
        CType(Me.Box1034, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box1034"
        Me.Box1034.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box1034, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box1034, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(0.5!, Single)
        CType(Me.Box1034, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.385417!, Single)
        CType(Me.Box1035, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1035, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1035, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1035, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1035, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.Box1035, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(2.760417!, Single)
        Me.Box1035.LineWeight = CType(0!, Single)
        CType(Me.Box1035, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box1035"
        Me.Box1035.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box1035, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box1035, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(0.5!, Single)
        CType(Me.Box1035, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.375!, Single)
        CType(Me.Box1036, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1036, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1036, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1036, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1036, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.Box1036, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(3.135417!, Single)
        Me.Box1036.LineWeight = CType(0!, Single)
        CType(Me.Box1036, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box1036"
        Me.Box1036.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box1036, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box1036, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(0.5!, Single)
        CType(Me.Box1036, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.375!, Single)
        CType(Me.Box1037, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1037, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1037, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1037, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1037, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.Box1037, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(3.510417!, Single)
        Me.Box1037.LineWeight = CType(0!, Single)
        CType(Me.Box1037, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box1037"
        Me.Box1037.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box1037, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box1037, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(0.5!, Single)
        CType(Me.Box1037, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.375!, Single)
        CType(Me.Box1038, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1038, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1038, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1038, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1038, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.Box1038, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(3.885417!, Single)
        Me.Box1038.LineWeight = CType(0!, Single)
        CType(Me.Box1038, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box1038"
        Me.Box1038.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box1038, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box1038, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(0.5!, Single)
        CType(Me.Box1038, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.375!, Single)
        CType(Me.Box1039, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1039, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1039, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1039, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1039, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.Box1039, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(4.260417!, Single)
        Me.Box1039.LineWeight = CType(0!, Single)
        CType(Me.Box1039, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box1039"
        Me.Box1039.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box1039, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box1039, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(0.5!, Single)
        CType(Me.Box1039, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.375!, Single)
        CType(Me.Box1040, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1040, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1040, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1040, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1040, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.Box1040, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(4.635417!, Single)
        Me.Box1040.LineWeight = CType(0!, Single)
        CType(Me.Box1040, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box1040"
        Me.Box1040.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box1040, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box1040, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(0.5!, Single)
        CType(Me.Box1040, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.375!, Single)
        CType(Me.Box1041, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1041, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1041, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1041, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1041, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.Box1041, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(5.010417!, Single)
        Me.Box1041.LineWeight = CType(0!, Single)
        CType(Me.Box1041, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box1041"
        Me.Box1041.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box1041, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box1041, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(0.5!, Single)
        CType(Me.Box1041, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.375!, Single)
        CType(Me.Box1042, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1042, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1042, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1042, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1042, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.Box1042, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(5.385417!, Single)
        Me.Box1042.LineWeight = CType(0!, Single)
        CType(Me.Box1042, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box1042"
        Me.Box1042.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box1042, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box1042, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(0.5!, Single)
        CType(Me.Box1042, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.375!, Single)
        CType(Me.Box1043, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1043, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1043, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1043, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1043, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.Box1043, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(5.760417!, Single)
        Me.Box1043.LineWeight = CType(0!, Single)
        CType(Me.Box1043, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box1043"
        Me.Box1043.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box1043, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box1043, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(0.5!, Single)
        CType(Me.Box1043, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.375!, Single)
        CType(Me.Box1044, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1044, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1044, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1044, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1044, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.Box1044, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(6.135417!, Single)
        Me.Box1044.LineWeight = CType(0!, Single)
        CType(Me.Box1044, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box1044"
        Me.Box1044.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box1044, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box1044, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(0.5!, Single)
        CType(Me.Box1044, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.375!, Single)
        CType(Me.Box1045, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1045, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1045, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1045, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1045, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.Box1045, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(6.510417!, Single)
        Me.Box1045.LineWeight = CType(0!, Single)
        CType(Me.Box1045, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box1045"
        Me.Box1045.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box1045, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box1045, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(0.5!, Single)
        CType(Me.Box1045, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.375!, Single)
        CType(Me.Box1046, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1046, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1046, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1046, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1046, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.Box1046, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(6.885417!, Single)
        Me.Box1046.LineWeight = CType(0!, Single)
        CType(Me.Box1046, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box1046"
        Me.Box1046.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box1046, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box1046, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(0.5!, Single)
        CType(Me.Box1046, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.375!, Single)
        CType(Me.Box1047, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1047, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1047, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1047, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1047, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.Box1047, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(7.260417!, Single)
        Me.Box1047.LineWeight = CType(0!, Single)
        CType(Me.Box1047, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box1047"
        Me.Box1047.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box1047, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box1047, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(0.5!, Single)
        CType(Me.Box1047, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.375!, Single)
        CType(Me.Box1048, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1048, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1048, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1048, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1048, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.Box1048, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(7.635417!, Single)
        Me.Box1048.LineWeight = CType(0!, Single)
        CType(Me.Box1048, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box1048"
        Me.Box1048.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box1048, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box1048, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(0.5!, Single)
        CType(Me.Box1048, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.375!, Single)
        CType(Me.Box1049, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1049, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1049, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1049, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1049, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.Box1049, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(8.010417!, Single)
        Me.Box1049.LineWeight = CType(0!, Single)
        CType(Me.Box1049, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box1049"
        Me.Box1049.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box1049, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box1049, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(0.5!, Single)
        CType(Me.Box1049, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.375!, Single)
        CType(Me.Box1050, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1050, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1050, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1050, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1050, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.Box1050, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(8.385417!, Single)
        Me.Box1050.LineWeight = CType(0!, Single)
        CType(Me.Box1050, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box1050"
        Me.Box1050.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box1050, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box1050, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(0.5!, Single)
        CType(Me.Box1050, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.375!, Single)
        CType(Me.Box1051, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1051, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1051, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1051, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1051, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.Box1051, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(8.760417!, Single)
        Me.Box1051.LineWeight = CType(0!, Single)
        CType(Me.Box1051, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box1051"
        Me.Box1051.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box1051, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box1051, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(0.5!, Single)
        CType(Me.Box1051, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.375!, Single)
        CType(Me.Box1052, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1052, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1052, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1052, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1052, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.Box1052, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(9.135417!, Single)
        Me.Box1052.LineWeight = CType(0!, Single)
        CType(Me.Box1052, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box1052"
        Me.Box1052.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box1052, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box1052, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(0.5!, Single)
        CType(Me.Box1052, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.375!, Single)
        CType(Me.Box1053, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1053, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1053, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1053, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1053, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.Box1053, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(9.510417!, Single)
        Me.Box1053.LineWeight = CType(0!, Single)
        CType(Me.Box1053, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box1053"
        Me.Box1053.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box1053, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box1053, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(0.5!, Single)
        CType(Me.Box1053, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.375!, Single)
        CType(Me.Box1054, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1054, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1054, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1054, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1054, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.Box1054, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(9.885417!, Single)
        Me.Box1054.LineWeight = CType(0!, Single)
        CType(Me.Box1054, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box1054"
        Me.Box1054.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box1054, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box1054, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(0.5!, Single)
        CType(Me.Box1054, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.375!, Single)
        CType(Me.Text1073, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.Text1073, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(2.385417!, Single)
        CType(Me.Text1073, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text1073"
        Me.Text1073.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        CType(Me.Text1073, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=1"
        Me.Text1073.Text = Nothing
        CType(Me.Text1073, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(0.6666667!, Single)
        CType(Me.Text1073, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.375!, Single)
        CType(Me.Text1074, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.Text1074, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(2.760417!, Single)
        CType(Me.Text1074, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text1074"
        Me.Text1074.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        CType(Me.Text1074, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=2"
        Me.Text1074.Text = Nothing
        CType(Me.Text1074, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(0.6666667!, Single)
        CType(Me.Text1074, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.375!, Single)
        CType(Me.Text1075, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.Text1075, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(3.135417!, Single)
        CType(Me.Text1075, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text1075"
        Me.Text1075.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        CType(Me.Text1075, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=3"
        Me.Text1075.Text = Nothing
        CType(Me.Text1075, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(0.6666667!, Single)
        CType(Me.Text1075, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.375!, Single)
        CType(Me.Text1076, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.Text1076, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(3.510417!, Single)
        CType(Me.Text1076, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text1076"
        Me.Text1076.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        CType(Me.Text1076, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=4"
        Me.Text1076.Text = Nothing
        CType(Me.Text1076, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(0.6666667!, Single)
        CType(Me.Text1076, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.375!, Single)
        CType(Me.Text1077, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.Text1077, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(3.885417!, Single)
        CType(Me.Text1077, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text1077"
        Me.Text1077.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        CType(Me.Text1077, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=5"
        Me.Text1077.Text = Nothing
        CType(Me.Text1077, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(0.6666667!, Single)
        CType(Me.Text1077, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.375!, Single)
        CType(Me.Text1078, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.Text1078, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(4.260417!, Single)
        CType(Me.Text1078, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text1078"
        Me.Text1078.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        CType(Me.Text1078, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=6"
        Me.Text1078.Text = Nothing
        CType(Me.Text1078, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(0.6666667!, Single)
        CType(Me.Text1078, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.375!, Single)
        CType(Me.Text1079, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.Text1079, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(4.635417!, Single)
        CType(Me.Text1079, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text1079"
        Me.Text1079.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        CType(Me.Text1079, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=7"
        Me.Text1079.Text = Nothing
        CType(Me.Text1079, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(0.6666667!, Single)
        CType(Me.Text1079, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.375!, Single)
        CType(Me.Text1080, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.Text1080, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(5.010417!, Single)
        CType(Me.Text1080, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text1080"
        Me.Text1080.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        CType(Me.Text1080, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=8"
        Me.Text1080.Text = Nothing
        CType(Me.Text1080, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(0.6666667!, Single)
        CType(Me.Text1080, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.375!, Single)
        CType(Me.Text1081, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.Text1081, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(5.385417!, Single)
        CType(Me.Text1081, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text1081"
        Me.Text1081.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        CType(Me.Text1081, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=9"
        Me.Text1081.Text = Nothing
        CType(Me.Text1081, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(0.6666667!, Single)
        CType(Me.Text1081, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.375!, Single)
        CType(Me.Text1082, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.Text1082, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(5.760417!, Single)
        CType(Me.Text1082, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text1082"
        Me.Text1082.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        CType(Me.Text1082, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=10"
        Me.Text1082.Text = Nothing
        CType(Me.Text1082, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(0.6666667!, Single)
        CType(Me.Text1082, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.3854167!, Single)
        CType(Me.Text1083, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.Text1083, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(6.145833!, Single)
        CType(Me.Text1083, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text1083"
        Me.Text1083.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        CType(Me.Text1083, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=11"
        Me.Text1083.Text = Nothing
        CType(Me.Text1083, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(0.6666667!, Single)
        CType(Me.Text1083, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.375!, Single)
        CType(Me.Text1084, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.Text1084, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(6.510417!, Single)
        CType(Me.Text1084, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text1084"
        Me.Text1084.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        CType(Me.Text1084, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=12"
        Me.Text1084.Text = Nothing
        CType(Me.Text1084, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(0.6666667!, Single)
        CType(Me.Text1084, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.375!, Single)
        CType(Me.Text1085, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.Text1085, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(6.885417!, Single)
        CType(Me.Text1085, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text1085"
        Me.Text1085.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        CType(Me.Text1085, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=13"
        Me.Text1085.Text = Nothing
        CType(Me.Text1085, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(0.6666667!, Single)
        CType(Me.Text1085, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.375!, Single)
        CType(Me.Text1086, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.Text1086, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(7.260417!, Single)
        CType(Me.Text1086, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text1086"
        Me.Text1086.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        CType(Me.Text1086, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=14"
        Me.Text1086.Text = Nothing
        CType(Me.Text1086, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(0.6666667!, Single)
        CType(Me.Text1086, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.375!, Single)
        CType(Me.Text1087, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.Text1087, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(7.635417!, Single)
        CType(Me.Text1087, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text1087"
        Me.Text1087.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        CType(Me.Text1087, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=15"
        Me.Text1087.Text = Nothing
        CType(Me.Text1087, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(0.6666667!, Single)
        CType(Me.Text1087, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.375!, Single)
        CType(Me.Text1088, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.Text1088, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(8.010417!, Single)
        CType(Me.Text1088, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text1088"
        Me.Text1088.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        CType(Me.Text1088, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=16"
        Me.Text1088.Text = Nothing
        CType(Me.Text1088, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(0.6666667!, Single)
        CType(Me.Text1088, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.375!, Single)
        CType(Me.Text1089, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.Text1089, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(8.385417!, Single)
        CType(Me.Text1089, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text1089"
        Me.Text1089.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        CType(Me.Text1089, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=17"
        Me.Text1089.Text = Nothing
        CType(Me.Text1089, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(0.6666667!, Single)
        CType(Me.Text1089, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.375!, Single)
        CType(Me.Text1090, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.Text1090, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(8.760417!, Single)
        CType(Me.Text1090, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text1090"
        Me.Text1090.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        CType(Me.Text1090, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=18"
        Me.Text1090.Text = Nothing
        CType(Me.Text1090, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(0.6666667!, Single)
        CType(Me.Text1090, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.375!, Single)
        CType(Me.Text1091, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.Text1091, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(9.135417!, Single)
        CType(Me.Text1091, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text1091"
        Me.Text1091.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        CType(Me.Text1091, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=19"
        Me.Text1091.Text = Nothing
        CType(Me.Text1091, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(0.6666667!, Single)
        CType(Me.Text1091, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.375!, Single)
        CType(Me.Text1092, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.Text1092, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(9.510417!, Single)
        CType(Me.Text1092, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text1092"
        Me.Text1092.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        CType(Me.Text1092, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=20"
        Me.Text1092.Text = Nothing
        CType(Me.Text1092, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(0.6666667!, Single)
        CType(Me.Text1092, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.375!, Single)
        CType(Me.Text1093, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.Text1093, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(9.885417!, Single)
        CType(Me.Text1093, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text1093"
        Me.Text1093.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: center"
        CType(Me.Text1093, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=21"
        Me.Text1093.Text = Nothing
        CType(Me.Text1093, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(0.6666667!, Single)
        CType(Me.Text1093, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.375!, Single)
        CType(Me.Box1097, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1097, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1097, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1097, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1097, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1663334!, Single)
        CType(Me.Box1097, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(2.375!, Single)
        Me.Box1097.LineWeight = CType(0!, Single)
        CType(Me.Box1097, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box1097"
        Me.Box1097.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box1097, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box1097, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(0.6666667!, Single)
        CType(Me.Box1097, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.385417!, Single)
        CType(Me.Box1098, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1098, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1098, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1098, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1098, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.Box1098, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(2.760417!, Single)
        Me.Box1098.LineWeight = CType(0!, Single)
        CType(Me.Box1098, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box1098"
        Me.Box1098.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box1098, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box1098, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(0.6666667!, Single)
        CType(Me.Box1098, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.375!, Single)
        CType(Me.Box1099, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1099, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1099, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1099, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1099, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.Box1099, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(3.135417!, Single)
        Me.Box1099.LineWeight = CType(0!, Single)
        CType(Me.Box1099, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box1099"
        Me.Box1099.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box1099, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box1099, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(0.6666667!, Single)
        CType(Me.Box1099, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.375!, Single)
        CType(Me.Box1100, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1100, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1100, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1100, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1100, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.Box1100, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(3.510417!, Single)
        Me.Box1100.LineWeight = CType(0!, Single)
        CType(Me.Box1100, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box1100"
        Me.Box1100.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box1100, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box1100, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = CType(0.6666667!, Single)
        CType(Me.Box1100, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = CType(0.375!, Single)
        CType(Me.Box1101, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1101, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1101, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1101, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box1101, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = CType(0.1666667!, Single)
        CType(Me.Box1101, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = CType(3.885417!, Single)
        Me.Box1101.LineWeight = CType(0!, Single)
        CType(Me.Box1101, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box1101"
        Me.Box1101.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box1101, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
    End Sub

End Class
