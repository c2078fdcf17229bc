Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section

Partial Public Class HourlyChildCountReport_SelvaVex
    Inherits GrapeCity.ActiveReports.SectionReport

#Region "Report Layout"
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        CType(Me.Box731, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box731, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Box731, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.885417!
        Me.Box731.LineWeight = 0!
        CType(Me.Box731, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box731"
        Me.Box731.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box731, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box731, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0!
        CType(Me.Box731, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Box732, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box732, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box732, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box732, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box732, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Box732, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.260417!
        Me.Box732.LineWeight = 0!
        CType(Me.Box732, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box732"
        Me.Box732.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box732, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box732, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0!
        CType(Me.Box732, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Box733, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box733, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box733, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box733, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box733, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Box733, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.635417!
        Me.Box733.LineWeight = 0!
        CType(Me.Box733, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box733"
        Me.Box733.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box733, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box733, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0!
        CType(Me.Box733, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Box734, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box734, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box734, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box734, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box734, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Box734, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.010417!
        Me.Box734.LineWeight = 0!
        CType(Me.Box734, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box734"
        Me.Box734.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box734, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box734, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0!
        CType(Me.Box734, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Box735, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box735, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box735, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box735, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box735, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Box735, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.385417!
        Me.Box735.LineWeight = 0!
        CType(Me.Box735, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box735"
        Me.Box735.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box735, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box735, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0!
        CType(Me.Box735, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Box736, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box736, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box736, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box736, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box736, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Box736, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.760417!
        Me.Box736.LineWeight = 0!
        CType(Me.Box736, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box736"
        Me.Box736.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box736, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box736, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0!
        CType(Me.Box736, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Box737, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box737, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box737, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box737, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box737, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Box737, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 9.135417!
        Me.Box737.LineWeight = 0!
        CType(Me.Box737, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box737"
        Me.Box737.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box737, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box737, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0!
        CType(Me.Box737, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Box738, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box738, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box738, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box738, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box738, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Box738, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 9.510417!
        Me.Box738.LineWeight = 0!
        CType(Me.Box738, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box738"
        Me.Box738.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box738, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box738, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0!
        CType(Me.Box738, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Box739, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box739, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box739, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box739, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box739, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Box739, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 9.885417!
        Me.Box739.LineWeight = 0!
        CType(Me.Box739, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box739"
        Me.Box739.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box739, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box739, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0!
        CType(Me.Box739, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Text756, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ChildTeacherName"
        CType(Me.Text756, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text756, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.08333334!
        CType(Me.Text756, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text756"
        Me.Text756.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        CType(Me.Text756, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Text756.Text = "ChildTeacherName"
        CType(Me.Text756, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.1666667!
        CType(Me.Text756, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.916667!
        CType(Me.Text757, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text757, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.08333334!
        CType(Me.Text757, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text757"
        Me.Text757.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        CType(Me.Text757, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.Text757.Text = Nothing
        CType(Me.Text757, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.1666667!
        CType(Me.Text757, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.916667!
        CType(Me.Text758, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text758, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.385417!
        CType(Me.Text758, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text758"
        Me.Text758.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        CType(Me.Text758, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=1"
        Me.Text758.Text = Nothing
        CType(Me.Text758, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.1666667!
        CType(Me.Text758, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Text759, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text759, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.760417!
        CType(Me.Text759, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text759"
        Me.Text759.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        CType(Me.Text759, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=2"
        Me.Text759.Text = Nothing
        CType(Me.Text759, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.1666667!
        CType(Me.Text759, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Text760, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text760, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.135417!
        CType(Me.Text760, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text760"
        Me.Text760.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        CType(Me.Text760, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=3"
        Me.Text760.Text = Nothing
        CType(Me.Text760, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.1666667!
        CType(Me.Text760, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Text761, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text761, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.510417!
        CType(Me.Text761, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text761"
        Me.Text761.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        CType(Me.Text761, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=4"
        Me.Text761.Text = Nothing
        CType(Me.Text761, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.1666667!
        CType(Me.Text761, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Text762, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text762, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.885417!
        CType(Me.Text762, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text762"
        Me.Text762.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        CType(Me.Text762, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=5"
        Me.Text762.Text = Nothing
        CType(Me.Text762, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.1666667!
        CType(Me.Text762, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Text763, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text763, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.260417!
        CType(Me.Text763, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text763"
        Me.Text763.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        CType(Me.Text763, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=6"
        Me.Text763.Text = Nothing
        CType(Me.Text763, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.1666667!
        CType(Me.Text763, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Text764, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text764, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.635417!
        CType(Me.Text764, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text764"
        Me.Text764.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        CType(Me.Text764, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=7"
        Me.Text764.Text = Nothing
        CType(Me.Text764, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.1666667!
        CType(Me.Text764, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Text765, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text765, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.010417!
        CType(Me.Text765, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text765"
        Me.Text765.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        CType(Me.Text765, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=8"
        Me.Text765.Text = Nothing
        CType(Me.Text765, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.1666667!
        CType(Me.Text765, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Text766, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text766, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.385417!
        CType(Me.Text766, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text766"
        Me.Text766.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        CType(Me.Text766, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=9"
        Me.Text766.Text = Nothing
        CType(Me.Text766, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.1666667!
        CType(Me.Text766, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Text767, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text767, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.760417!
        CType(Me.Text767, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text767"
        Me.Text767.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        CType(Me.Text767, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=10"
        Me.Text767.Text = Nothing
        CType(Me.Text767, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.1666667!
        CType(Me.Text767, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.3854167!
        CType(Me.Text768, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text768, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.145833!
        CType(Me.Text768, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text768"
        Me.Text768.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        CType(Me.Text768, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=11"
        Me.Text768.Text = Nothing
        CType(Me.Text768, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.1666667!
        CType(Me.Text768, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Text769, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text769, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.510417!
        CType(Me.Text769, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text769"
        Me.Text769.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        CType(Me.Text769, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=12"
        Me.Text769.Text = Nothing
        CType(Me.Text769, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.1666667!
        CType(Me.Text769, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Text770, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text770, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.885417!
        CType(Me.Text770, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text770"
        Me.Text770.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        CType(Me.Text770, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=13"
        Me.Text770.Text = Nothing
        CType(Me.Text770, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.1666667!
        CType(Me.Text770, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Text771, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text771, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.260417!
        CType(Me.Text771, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text771"
        Me.Text771.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        CType(Me.Text771, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=14"
        Me.Text771.Text = Nothing
        CType(Me.Text771, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.1666667!
        CType(Me.Text771, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Text772, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text772, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.635417!
        CType(Me.Text772, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text772"
        Me.Text772.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        CType(Me.Text772, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=15"
        Me.Text772.Text = Nothing
        CType(Me.Text772, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.1666667!
        CType(Me.Text772, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Text773, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text773, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.010417!
        CType(Me.Text773, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text773"
        Me.Text773.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        CType(Me.Text773, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=16"
        Me.Text773.Text = Nothing
        CType(Me.Text773, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.1666667!
        CType(Me.Text773, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Text774, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text774, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.385417!
        CType(Me.Text774, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text774"
        Me.Text774.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        CType(Me.Text774, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=17"
        Me.Text774.Text = Nothing
        CType(Me.Text774, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.1666667!
        CType(Me.Text774, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Text775, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text775, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.760417!
        CType(Me.Text775, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text775"
        Me.Text775.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        CType(Me.Text775, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=18"
        Me.Text775.Text = Nothing
        CType(Me.Text775, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.1666667!
        CType(Me.Text775, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Text776, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text776, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 9.135417!
        CType(Me.Text776, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text776"
        Me.Text776.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        CType(Me.Text776, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=19"
        Me.Text776.Text = Nothing
        CType(Me.Text776, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.1666667!
        CType(Me.Text776, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Text777, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text777, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 9.510417!
        CType(Me.Text777, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text777"
        Me.Text777.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        CType(Me.Text777, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=20"
        Me.Text777.Text = Nothing
        CType(Me.Text777, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.1666667!
        CType(Me.Text777, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Text778, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Text778, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 9.885417!
        CType(Me.Text778, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Text778"
        Me.Text778.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: center"
        CType(Me.Text778, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "Position=21"
        Me.Text778.Text = Nothing
        CType(Me.Text778, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.1666667!
        CType(Me.Text778, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Box781, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box781, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box781, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box781, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box781, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Box781, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.04166668!
        Me.Box781.LineWeight = 0!
        CType(Me.Box781, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box781"
        Me.Box781.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box781, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box781, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.1666667!
        CType(Me.Box781, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.958333!
        CType(Me.Box782, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box782, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box782, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box782, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box782, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Box782, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.375!
        Me.Box782.LineWeight = 0!
        CType(Me.Box782, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box782"
        Me.Box782.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box782, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box782, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.1666667!
        CType(Me.Box782, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.385417!
        CType(Me.Box783, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box783, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box783, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box783, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box783, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Box783, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.760417!
        Me.Box783.LineWeight = 0!
        CType(Me.Box783, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box783"
        Me.Box783.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box783, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box783, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.1666667!
        CType(Me.Box783, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Box784, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box784, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box784, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box784, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box784, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Box784, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.135417!
        Me.Box784.LineWeight = 0!
        CType(Me.Box784, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box784"
        Me.Box784.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box784, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box784, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.1666667!
        CType(Me.Box784, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Box785, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box785, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box785, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box785, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box785, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Box785, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.510417!
        Me.Box785.LineWeight = 0!
        CType(Me.Box785, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box785"
        Me.Box785.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box785, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box785, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.1666667!
        CType(Me.Box785, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Box786, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box786, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box786, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box786, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box786, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Box786, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 3.885417!
        Me.Box786.LineWeight = 0!
        CType(Me.Box786, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box786"
        Me.Box786.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box786, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box786, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.1666667!
        CType(Me.Box786, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Box787, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box787, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box787, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box787, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box787, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Box787, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.260417!
        Me.Box787.LineWeight = 0!
        CType(Me.Box787, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box787"
        Me.Box787.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box787, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box787, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.1666667!
        CType(Me.Box787, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Box788, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box788, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box788, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box788, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box788, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Box788, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.635417!
        Me.Box788.LineWeight = 0!
        CType(Me.Box788, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box788"
        Me.Box788.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box788, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box788, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.1666667!
        CType(Me.Box788, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Box789, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box789, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box789, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box789, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box789, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Box789, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.010417!
        Me.Box789.LineWeight = 0!
        CType(Me.Box789, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box789"
        Me.Box789.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box789, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box789, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.1666667!
        CType(Me.Box789, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Box790, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box790, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box790, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box790, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box790, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Box790, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.385417!
        Me.Box790.LineWeight = 0!
        CType(Me.Box790, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box790"
        Me.Box790.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box790, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box790, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.1666667!
        CType(Me.Box790, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Box791, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box791, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box791, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box791, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box791, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Box791, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.760417!
        Me.Box791.LineWeight = 0!
        CType(Me.Box791, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box791"
        Me.Box791.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box791, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box791, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.1666667!
        CType(Me.Box791, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Box792, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box792, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box792, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box792, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box792, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Box792, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.135417!
        Me.Box792.LineWeight = 0!
        CType(Me.Box792, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box792"
        Me.Box792.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box792, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box792, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.1666667!
        CType(Me.Box792, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Box793, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box793, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box793, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box793, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box793, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Box793, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.510417!
        Me.Box793.LineWeight = 0!
        CType(Me.Box793, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box793"
        Me.Box793.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box793, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box793, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.1666667!
        CType(Me.Box793, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Box794, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box794, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box794, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box794, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box794, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Box794, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.885417!
        Me.Box794.LineWeight = 0!
        CType(Me.Box794, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box794"
        Me.Box794.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box794, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box794, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.1666667!
        CType(Me.Box794, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Box795, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box795, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box795, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box795, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box795, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Box795, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.260417!
        Me.Box795.LineWeight = 0!
        CType(Me.Box795, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box795"
        Me.Box795.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box795, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box795, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.1666667!
        CType(Me.Box795, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Box796, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box796, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box796, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box796, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box796, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Box796, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.635417!
        Me.Box796.LineWeight = 0!
        CType(Me.Box796, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box796"
        Me.Box796.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box796, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box796, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.1666667!
        CType(Me.Box796, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Box797, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box797, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box797, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box797, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box797, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Box797, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.010417!
        Me.Box797.LineWeight = 0!
        CType(Me.Box797, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box797"
        Me.Box797.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box797, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box797, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.1666667!
        CType(Me.Box797, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Box798, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box798, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box798, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box798, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box798, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Box798, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.385417!
        Me.Box798.LineWeight = 0!
        CType(Me.Box798, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box798"
        Me.Box798.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box798, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box798, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.1666667!
        CType(Me.Box798, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Box799, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box799, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box799, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box799, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box799, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Box799, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.760417!
        Me.Box799.LineWeight = 0!
        CType(Me.Box799, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box799"
        Me.Box799.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box799, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box799, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.1666667!
        CType(Me.Box799, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Box800, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box800, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box800, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box800, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box800, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Box800, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 9.135417!
        Me.Box800.LineWeight = 0!
        CType(Me.Box800, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box800"
        Me.Box800.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box800, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box800, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.1666667!
        CType(Me.Box800, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Box801, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box801, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box801, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box801, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box801, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Box801, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 9.510417!
        Me.Box801.LineWeight = 0!
        CType(Me.Box801, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box801"
        Me.Box801.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
        CType(Me.Box801, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        CType(Me.Box801, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.1666667!
        CType(Me.Box801, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.375!
        CType(Me.Box802, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box802, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box802, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box802, GrapeCity.ActiveReports.SectionReportModel.ARControl).Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        CType(Me.Box802, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.Box802, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 9.885417!
        Me.Box802.LineWeight = 0!
        CType(Me.Box802, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Box802"
    End Sub

#End Region

End Class
