Partial Public Class FoodProgramApplicationReport_1
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FoodProgramApplicationReport_1))
        '
        'Box516English
        '
        Me.Box516English.Left = 3.6195!
        Me.Box516English.LineWeight = 0!
        Me.Box516English.Name = "Box516English"
        Me.Box516English.RoundingRadius =  _
            New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box516English.Tag = "DetailType_E=2"
        Me.Box516English.Top = 0.00333333!
        Me.Box516English.Width = 1.304!
        '
        'Shape4English
        '
        Me.Shape4English.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape4English.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape4English.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape4English.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape4English.Height = 0.333!
        Me.Shape4English.Left = 2.4115!
        Me.Shape4English.LineWeight = 0!
        Me.Shape4English.Name = "Shape4English"
        Me.Shape4English.RoundingRadius =  _
            New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape4English.Tag = "DetailType_E=1"
        Me.Shape4English.Top = 0.00333333!
        Me.Shape4English.Width = 2.489!
        '
        'Box507English
        '
        Me.Box507English.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box507English.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box507English.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box507English.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box507English.Height = 0.3333333!
        Me.Box507English.Left = 0.02750023!
        Me.Box507English.LineWeight = 0!
        Me.Box507English.Name = "Box507English"
        Me.Box507English.RoundingRadius =  _
            New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box507English.Tag = "DetailType_E=2"
        Me.Box507English.Top = 0.00333333!
        Me.Box507English.Width = 2.292!
        '
        'txtChildNameSpanish
        '
        Me.txtChildNameSpanish.DataField = "=" &Global.Microsoft.VisualBasic.ChrW(34) &" "&Global.Microsoft.VisualBasic.ChrW(34) &" + [MemberName]"
        Me.txtChildNameSpanish.Height = 0.272!
        Me.txtChildNameSpanish.Left = 0.1665!
        Me.txtChildNameSpanish.Name = "txtChildNameSpanish"
        Me.txtChildNameSpanish.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
    "align: left; white-space: nowrap"
        Me.txtChildNameSpanish.Tag = "DetailType=2"
        Me.txtChildNameSpanish.Text = "="&Global.Microsoft.VisualBasic.ChrW(34) &" "&Global.Microsoft.VisualBasic.ChrW(34) &" & [MemberName]"
        Me.txtChildNameSpanish.Top = 0.02333334!
        Me.txtChildNameSpanish.Width = 2.417!
        '
        'Box507Spanish
        '
        Me.Box507Spanish.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box507Spanish.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box507Spanish.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box507Spanish.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box507Spanish.Height = 0.3333333!
        Me.Box507Spanish.Left = 0.0165!
        Me.Box507Spanish.LineWeight = 0!
        Me.Box507Spanish.Name = "Box507Spanish"
        Me.Box507Spanish.RoundingRadius =  _
            New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box507Spanish.Tag = "DetailType=2"
        Me.Box507Spanish.Top = 0.00333333!
        Me.Box507Spanish.Width = 2.2745!
        '
        'Box499Spanish
        '
        Me.Box499Spanish.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box499Spanish.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box499Spanish.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box499Spanish.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box499Spanish.Height = 0.333!
        Me.Box499Spanish.Left = 0.0165!
        Me.Box499Spanish.LineWeight = 0!
        Me.Box499Spanish.Name = "Box499Spanish"
        Me.Box499Spanish.RoundingRadius =  _
            New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box499Spanish.Tag = "DetailType=1"
        Me.Box499Spanish.Top = 0.00333333!
        Me.Box499Spanish.Width = 3.75!
        '
        'txtChildFirstNameTopSpanish
        '
        Me.txtChildFirstNameTopSpanish.DataField = "MemberFirstName"
        Me.txtChildFirstNameTopSpanish.Height = 0.1875!
        Me.txtChildFirstNameTopSpanish.Left = 1.5055!
        Me.txtChildFirstNameTopSpanish.Name = "txtChildFirstNameTopSpanish"
        Me.txtChildFirstNameTopSpanish.Style = "color: Black; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap"& _ 
    "-mode: nowrap"
        Me.txtChildFirstNameTopSpanish.Tag = "DetailType=1"
        Me.txtChildFirstNameTopSpanish.Text = "MemberFirstName"
        Me.txtChildFirstNameTopSpanish.Top = 0.05433333!
        Me.txtChildFirstNameTopSpanish.Width = 1.458!
        '
        'txtChildLastNameTopSpanish
        '
        Me.txtChildLastNameTopSpanish.DataField = "MemberLastName"
        Me.txtChildLastNameTopSpanish.Height = 0.1875!
        Me.txtChildLastNameTopSpanish.Left = 0.0365!
        Me.txtChildLastNameTopSpanish.Name = "txtChildLastNameTopSpanish"
        Me.txtChildLastNameTopSpanish.Style = "color: Black; font-weight: normal; text-align: left; white-space: nowrap; ddo-wrap"& _ 
    "-mode: nowrap"
        Me.txtChildLastNameTopSpanish.Tag = "DetailType=1"
        Me.txtChildLastNameTopSpanish.Text = "MemberLastName"
        Me.txtChildLastNameTopSpanish.Top = 0.05433333!
        Me.txtChildLastNameTopSpanish.Width = 1.443!
        '
        'Box518Spanish
        '
        Me.Box518Spanish.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box518Spanish.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box518Spanish.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box518Spanish.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box518Spanish.Height = 0.3333333!
        Me.Box518Spanish.Left = 6.214417!
        Me.Box518Spanish.LineWeight = 0!
        Me.Box518Spanish.Name = "Box518Spanish"
        Me.Box518Spanish.RoundingRadius =  _
            New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box518Spanish.Tag = "DetailType=2"
        Me.Box518Spanish.Top = 0.00333333!
        Me.Box518Spanish.Width = 1.302083!
        '
        'Box517Spanish
        '
        Me.Box517Spanish.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box517Spanish.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box517Spanish.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box517Spanish.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box517Spanish.Height = 0.3333333!
        Me.Box517Spanish.Left = 4.912333!
        Me.Box517Spanish.LineWeight = 0!
        Me.Box517Spanish.Name = "Box517Spanish"
        Me.Box517Spanish.RoundingRadius =  _
            New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box517Spanish.Tag = "DetailType=2"
        Me.Box517Spanish.Top = 0.00333333!
        Me.Box517Spanish.Width = 1.302083!
        '
        'Box508Spanish
        '
        Me.Box508Spanish.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box508Spanish.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box508Spanish.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box508Spanish.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box508Spanish.Height = 0.3326389!
        Me.Box508Spanish.Left = 3.7665!
        Me.Box508Spanish.LineWeight = 0!
        Me.Box508Spanish.Name = "Box508Spanish"
        Me.Box508Spanish.RoundingRadius =  _
            New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box508Spanish.Tag = "DetailType=1"
        Me.Box508Spanish.Top = 0.00333333!
        Me.Box508Spanish.Width = 3.75!
        '
        'Box516Spanish
        '
        Me.Box516Spanish.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box516Spanish.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box516Spanish.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box516Spanish.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box516Spanish.Height = 0.3333333!
        Me.Box516Spanish.Left = 3.6105!
        Me.Box516Spanish.LineWeight = 0!
        Me.Box516Spanish.Name = "Box516Spanish"
        Me.Box516Spanish.RoundingRadius =  _
            New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box516Spanish.Tag = "DetailType=2"
        Me.Box516Spanish.Top = 0.00333333!
        Me.Box516Spanish.Width = 1.302083!
        '
        'Box515Spanish
        '
        Me.Box515Spanish.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box515Spanish.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box515Spanish.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box515Spanish.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box515Spanish.Height = 0.3333333!
        Me.Box515Spanish.Left = 2.3065!
        Me.Box515Spanish.LineWeight = 0!
        Me.Box515Spanish.Name = "Box515Spanish"
        Me.Box515Spanish.RoundingRadius =  _
            New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box515Spanish.Tag = "DetailType=2"
        Me.Box515Spanish.Top = 0.00333333!
        Me.Box515Spanish.Width = 1.302083!
        '
        'txtDetailTypeDetail_S
        '
        Me.txtDetailTypeDetail_S.DataField = "DetailType"
        Me.txtDetailTypeDetail_S.Height = 0.15625!
        Me.txtDetailTypeDetail_S.Left = 0.0325!
        Me.txtDetailTypeDetail_S.Name = "txtDetailTypeDetail_S"
        Me.txtDetailTypeDetail_S.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
    "align: left"
        Me.txtDetailTypeDetail_S.Tag = ""
        Me.txtDetailTypeDetail_S.Text = "DetailType"
        Me.txtDetailTypeDetail_S.Top = 0.05433333!
        Me.txtDetailTypeDetail_S.Visible = false
        Me.txtDetailTypeDetail_S.Width = 0.08333334!
        '
        'txtWorkIncomeSpanish
        '
        Me.txtWorkIncomeSpanish.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWorkIncomeSpanish.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWorkIncomeSpanish.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWorkIncomeSpanish.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWorkIncomeSpanish.Height = 0.333!
        Me.txtWorkIncomeSpanish.Left = 2.292!
        Me.txtWorkIncomeSpanish.Name = "txtWorkIncomeSpanish"
        Me.txtWorkIncomeSpanish.OutputFormat = resources.GetString("txtWorkIncomeSpanish.OutputFormat")
        Me.txtWorkIncomeSpanish.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
    "align: right; white-space: nowrap; ddo-char-set: 1"
        Me.txtWorkIncomeSpanish.Tag = "DetailType=2"
        Me.txtWorkIncomeSpanish.Text = "WorkerIncome"
        Me.txtWorkIncomeSpanish.Top = 0.00333333!
        Me.txtWorkIncomeSpanish.Width = 1.296!
        '
        'txtCounterSpanish
        '
        Me.txtCounterSpanish.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCounterSpanish.DataField = "MemberName"
        Me.txtCounterSpanish.Height = 0.146!
        Me.txtCounterSpanish.Left = 0.0165!
        Me.txtCounterSpanish.Name = "txtCounterSpanish"
        Me.txtCounterSpanish.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
    "align: left"
        Me.txtCounterSpanish.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.txtCounterSpanish.SummaryGroup = "DetailTypeHeader"
        Me.txtCounterSpanish.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtCounterSpanish.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtCounterSpanish.Tag = "DetailType=2"
        Me.txtCounterSpanish.Text = "=1"
        Me.txtCounterSpanish.Top = 0.05433333!
        Me.txtCounterSpanish.Width = 0.198!
        '
        'txtOtherIncomeSpanish
        '
        Me.txtOtherIncomeSpanish.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtOtherIncomeSpanish.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtOtherIncomeSpanish.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtOtherIncomeSpanish.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtOtherIncomeSpanish.Height = 0.3333333!
        Me.txtOtherIncomeSpanish.Left = 6.2!
        Me.txtOtherIncomeSpanish.Name = "txtOtherIncomeSpanish"
        Me.txtOtherIncomeSpanish.OutputFormat = resources.GetString("txtOtherIncomeSpanish.OutputFormat")
        Me.txtOtherIncomeSpanish.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
    "align: center"
        Me.txtOtherIncomeSpanish.Tag = "DetailType=2"
        Me.txtOtherIncomeSpanish.Text = "OtherIncome"
        Me.txtOtherIncomeSpanish.Top = 0.00333333!
        Me.txtOtherIncomeSpanish.Width = 1.314416!
        '
        'txtSSIncomeSpanish
        '
        Me.txtSSIncomeSpanish.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSSIncomeSpanish.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSSIncomeSpanish.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSSIncomeSpanish.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSSIncomeSpanish.Height = 0.3333333!
        Me.txtSSIncomeSpanish.Left = 4.894!
        Me.txtSSIncomeSpanish.Name = "txtSSIncomeSpanish"
        Me.txtSSIncomeSpanish.OutputFormat = resources.GetString("txtSSIncomeSpanish.OutputFormat")
        Me.txtSSIncomeSpanish.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
    "align: right"
        Me.txtSSIncomeSpanish.Tag = "DetailType=2"
        Me.txtSSIncomeSpanish.Text = "SSIncome"
        Me.txtSSIncomeSpanish.Top = 0.00333333!
        Me.txtSSIncomeSpanish.Width = 1.3!
        '
        'txtChildSupportIncomeSpanish
        '
        Me.txtChildSupportIncomeSpanish.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildSupportIncomeSpanish.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildSupportIncomeSpanish.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildSupportIncomeSpanish.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildSupportIncomeSpanish.Height = 0.3333333!
        Me.txtChildSupportIncomeSpanish.Left = 3.592!
        Me.txtChildSupportIncomeSpanish.Name = "txtChildSupportIncomeSpanish"
        Me.txtChildSupportIncomeSpanish.OutputFormat = resources.GetString("txtChildSupportIncomeSpanish.OutputFormat")
        Me.txtChildSupportIncomeSpanish.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
    "align: right"
        Me.txtChildSupportIncomeSpanish.Tag = "DetailType=2"
        Me.txtChildSupportIncomeSpanish.Text = "ChildSupportIncome"
        Me.txtChildSupportIncomeSpanish.Top = 0.00333333!
        Me.txtChildSupportIncomeSpanish.Width = 1.302!
        '
        'txtAllFosterChild_S
        '
        Me.txtAllFosterChild_S.DataField = "AllFosterChild"
        Me.txtAllFosterChild_S.Height = 0.125!
        Me.txtAllFosterChild_S.Left = 6.2665!
        Me.txtAllFosterChild_S.Name = "txtAllFosterChild_S"
        Me.txtAllFosterChild_S.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al"& _ 
    "ign: left; white-space: nowrap"
        Me.txtAllFosterChild_S.Tag = ""
        Me.txtAllFosterChild_S.Text = "=Abs([AllFosterChild])"
        Me.txtAllFosterChild_S.Top = 0.17!
        Me.txtAllFosterChild_S.Visible = false
        Me.txtAllFosterChild_S.Width = 0.625!
        '
        'chkFosterChildSpanish
        '
        Me.chkFosterChildSpanish.DataField = "FosterChild"
        Me.chkFosterChildSpanish.Height = 0.1458333!
        Me.chkFosterChildSpanish.Left = 3.9535!
        Me.chkFosterChildSpanish.Name = "chkFosterChildSpanish"
        Me.chkFosterChildSpanish.Style = ""
        Me.chkFosterChildSpanish.Tag = "DetailType=1"
        Me.chkFosterChildSpanish.Text = ""
        Me.chkFosterChildSpanish.Top = 0.1493333!
        Me.chkFosterChildSpanish.Width = 0.1875!
        '
        'Shape3English
        '
        Me.Shape3English.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape3English.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape3English.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape3English.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Shape3English.Height = 0.3326389!
        Me.Shape3English.Left = 5.8815!
        Me.Shape3English.LineWeight = 0!
        Me.Shape3English.Name = "Shape3English"
        Me.Shape3English.RoundingRadius =  _
            New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Shape3English.Tag = "DetailType_E=1"
        Me.Shape3English.Top = 0.00333334!
        Me.Shape3English.Width = 1.623!
        '
        'txtSSIncomeEnglish
        '
        Me.txtSSIncomeEnglish.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSSIncomeEnglish.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSSIncomeEnglish.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSSIncomeEnglish.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSSIncomeEnglish.Height = 0.3333333!
        Me.txtSSIncomeEnglish.Left = 4.9235!
        Me.txtSSIncomeEnglish.Name = "txtSSIncomeEnglish"
        Me.txtSSIncomeEnglish.OutputFormat = resources.GetString("txtSSIncomeEnglish.OutputFormat")
        Me.txtSSIncomeEnglish.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
    "align: right"
        Me.txtSSIncomeEnglish.Tag = "DetailType_E=2"
        Me.txtSSIncomeEnglish.Text = "SSIncome"
        Me.txtSSIncomeEnglish.Top = 0.00333333!
        Me.txtSSIncomeEnglish.Width = 1.3!
        '
        'Box499English
        '
        Me.Box499English.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box499English.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box499English.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box499English.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box499English.Height = 0.333!
        Me.Box499English.Left = 0.02650023!
        Me.Box499English.LineWeight = 0!
        Me.Box499English.Name = "Box499English"
        Me.Box499English.RoundingRadius =  _
            New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box499English.Tag = "DetailType_E=1"
        Me.Box499English.Top = 0.00333333!
        Me.Box499English.Width = 2.376!
        '
        'txtDetailTypeEnglish
        '
        Me.txtDetailTypeEnglish.DataField = "DetailType"
        Me.txtDetailTypeEnglish.Height = 0.15625!
        Me.txtDetailTypeEnglish.Left = 5.5485!
        Me.txtDetailTypeEnglish.Name = "txtDetailTypeEnglish"
        Me.txtDetailTypeEnglish.Style = "background-color: Turquoise; color: Black; font-size: 8pt; font-weight: normal; t"& _ 
    "ext-align: left; white-space: nowrap"
        Me.txtDetailTypeEnglish.Tag = ""
        Me.txtDetailTypeEnglish.Text = "DetailType"
        Me.txtDetailTypeEnglish.Top = 0.08533333!
        Me.txtDetailTypeEnglish.Width = 1.5!
        '
        'txtChildLastNameTopEnglish
        '
        Me.txtChildLastNameTopEnglish.DataField = "MemberLastName"
        Me.txtChildLastNameTopEnglish.Height = 0.1875!
        Me.txtChildLastNameTopEnglish.Left = 0.2245002!
        Me.txtChildLastNameTopEnglish.Name = "txtChildLastNameTopEnglish"
        Me.txtChildLastNameTopEnglish.Style = "color: Black; font-weight: normal; text-align: left; white-space: nowrap; ddo-wra"& _ 
    "p-mode: nowrap"
        Me.txtChildLastNameTopEnglish.Tag = "DetailType_E=1"
        Me.txtChildLastNameTopEnglish.Text = "MemberLastName"
        Me.txtChildLastNameTopEnglish.Top = 0.05433333!
        Me.txtChildLastNameTopEnglish.Width = 2.022!
        '
        'txtOtherIncomeEnglish
        '
        Me.txtOtherIncomeEnglish.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtOtherIncomeEnglish.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtOtherIncomeEnglish.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtOtherIncomeEnglish.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtOtherIncomeEnglish.Height = 0.3333333!
        Me.txtOtherIncomeEnglish.Left = 6.2255!
        Me.txtOtherIncomeEnglish.Name = "txtOtherIncomeEnglish"
        Me.txtOtherIncomeEnglish.OutputFormat = resources.GetString("txtOtherIncomeEnglish.OutputFormat")
        Me.txtOtherIncomeEnglish.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
    "align: center"
        Me.txtOtherIncomeEnglish.Tag = "DetailType_E=2"
        Me.txtOtherIncomeEnglish.Text = "OtherIncome"
        Me.txtOtherIncomeEnglish.Top = 0.00333333!
        Me.txtOtherIncomeEnglish.Width = 1.281!
        '
        'Box515English
        '
        Me.Box515English.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box515English.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box515English.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box515English.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box515English.Height = 0.3333333!
        Me.Box515English.Left = 2.3195!
        Me.Box515English.LineWeight = 0!
        Me.Box515English.Name = "Box515English"
        Me.Box515English.RoundingRadius =  _
            New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box515English.Tag = "DetailType_E=2"
        Me.Box515English.Top = 0.00333333!
        Me.Box515English.Width = 1.3!
        '
        'txtChildFirstNameTopEnglish
        '
        Me.txtChildFirstNameTopEnglish.DataField = "MemberFirstName"
        Me.txtChildFirstNameTopEnglish.Height = 0.1875!
        Me.txtChildFirstNameTopEnglish.Left = 2.4345!
        Me.txtChildFirstNameTopEnglish.Name = "txtChildFirstNameTopEnglish"
        Me.txtChildFirstNameTopEnglish.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; whit"& _ 
    "e-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtChildFirstNameTopEnglish.Tag = "DetailType_E=1"
        Me.txtChildFirstNameTopEnglish.Text = "MemberFirstName"
        Me.txtChildFirstNameTopEnglish.Top = 0.05433334!
        Me.txtChildFirstNameTopEnglish.Width = 2.322!
        '
        'txtWorkIncomeEnglish
        '
        Me.txtWorkIncomeEnglish.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWorkIncomeEnglish.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWorkIncomeEnglish.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWorkIncomeEnglish.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtWorkIncomeEnglish.Height = 0.333!
        Me.txtWorkIncomeEnglish.Left = 2.3195!
        Me.txtWorkIncomeEnglish.Name = "txtWorkIncomeEnglish"
        Me.txtWorkIncomeEnglish.OutputFormat = resources.GetString("txtWorkIncomeEnglish.OutputFormat")
        Me.txtWorkIncomeEnglish.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
    "align: right; white-space: nowrap; ddo-char-set: 1"
        Me.txtWorkIncomeEnglish.Tag = "DetailType_E=2"
        Me.txtWorkIncomeEnglish.Text = "WorkerIncome"
        Me.txtWorkIncomeEnglish.Top = 0.00333333!
        Me.txtWorkIncomeEnglish.Width = 1.3!
        '
        'txtDetailTypeDetailEnglish
        '
        Me.txtDetailTypeDetailEnglish.DataField = "DetailType"
        Me.txtDetailTypeDetailEnglish.Height = 0.15625!
        Me.txtDetailTypeDetailEnglish.Left = 0.05650023!
        Me.txtDetailTypeDetailEnglish.Name = "txtDetailTypeDetailEnglish"
        Me.txtDetailTypeDetailEnglish.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
    "align: left"
        Me.txtDetailTypeDetailEnglish.Tag = ""
        Me.txtDetailTypeDetailEnglish.Text = "DetailType"
        Me.txtDetailTypeDetailEnglish.Top = 0.05433333!
        Me.txtDetailTypeDetailEnglish.Visible = false
        Me.txtDetailTypeDetailEnglish.Width = 0.08333334!
        '
        'txtCounterEnglish
        '
        Me.txtCounterEnglish.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtCounterEnglish.DataField = "MemberName"
        Me.txtCounterEnglish.Height = 0.146!
        Me.txtCounterEnglish.Left = 0.02650023!
        Me.txtCounterEnglish.Name = "txtCounterEnglish"
        Me.txtCounterEnglish.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center"
        Me.txtCounterEnglish.SummaryFunc = GrapeCity.ActiveReports.SectionReportModel.SummaryFunc.Count
        Me.txtCounterEnglish.SummaryGroup = "DetailTypeHeader"
        Me.txtCounterEnglish.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.Group
        Me.txtCounterEnglish.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.SubTotal
        Me.txtCounterEnglish.Tag = "DetailType_E=2"
        Me.txtCounterEnglish.Text = "=1"
        Me.txtCounterEnglish.Top = 0.04433333!
        Me.txtCounterEnglish.Width = 0.198!
        '
        'Label8English
        '
        Me.Label8English.Height = 0.1666667!
        Me.Label8English.HyperLink = Nothing
        Me.Label8English.Left = 3.6735!
        Me.Label8English.Name = "Label8English"
        Me.Label8English.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label8English.Tag = "DetailType_E=2"
        Me.Label8English.Text = "$"
        Me.Label8English.Top = 0.02333337!
        Me.Label8English.Width = 0.1670001!
        '
        'Label9English
        '
        Me.Label9English.Height = 0.1666667!
        Me.Label9English.HyperLink = Nothing
        Me.Label9English.Left = 4.985667!
        Me.Label9English.Name = "Label9English"
        Me.Label9English.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label9English.Tag = "DetailType_E=2"
        Me.Label9English.Text = "$"
        Me.Label9English.Top = 0.02333331!
        Me.Label9English.Width = 0.1670001!
        '
        'Label10English
        '
        Me.Label10English.Height = 0.1666667!
        Me.Label10English.HyperLink = Nothing
        Me.Label10English.Left = 6.3155!
        Me.Label10English.Name = "Label10English"
        Me.Label10English.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label10English.Tag = "DetailType_E=2"
        Me.Label10English.Text = "$"
        Me.Label10English.Top = 0.02333337!
        Me.Label10English.Width = 0.1670001!
        '
        'Label11English
        '
        Me.Label11English.Height = 0.1666667!
        Me.Label11English.HyperLink = Nothing
        Me.Label11English.Left = 2.3265!
        Me.Label11English.Name = "Label11English"
        Me.Label11English.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label11English.Tag = "DetailType_E=2"
        Me.Label11English.Text = "$"
        Me.Label11English.Top = 0.02333337!
        Me.Label11English.Width = 0.1670001!
        '
        'txtChildMInitialTopEnglish
        '
        Me.txtChildMInitialTopEnglish.DataField = "MemberMiddleInitial"
        Me.txtChildMInitialTopEnglish.Height = 0.1875!
        Me.txtChildMInitialTopEnglish.Left = 4.9895!
        Me.txtChildMInitialTopEnglish.Name = "txtChildMInitialTopEnglish"
        Me.txtChildMInitialTopEnglish.Style = "background-color: White; color: Black; font-weight: normal; text-align: left; whit"& _ 
    "e-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtChildMInitialTopEnglish.Tag = "DetailType_E=1"
        Me.txtChildMInitialTopEnglish.Text = "MemberMiddleInitial"
        Me.txtChildMInitialTopEnglish.Top = 0.07533333!
        Me.txtChildMInitialTopEnglish.Width = 0.802!
        '
        'txtFosterChildEnglish
        '
        Me.txtFosterChildEnglish.DataField = "FosterChildYes"
        Me.txtFosterChildEnglish.Height = 0.208!
        Me.txtFosterChildEnglish.Left = 5.9745!
        Me.txtFosterChildEnglish.Name = "txtFosterChildEnglish"
        Me.txtFosterChildEnglish.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left; white-space: no"& _ 
    "wrap"
        Me.txtFosterChildEnglish.Tag = "DetailType_E=1"
        Me.txtFosterChildEnglish.Text = "FosterChild"
        Me.txtFosterChildEnglish.Top = 0.08533333!
        Me.txtFosterChildEnglish.Width = 1.199!
        '
        'PageFooter
        '
        Me.PageFooter.BackColor = System.Drawing.Color.White
        Me.PageFooter.Height = 0!
        Me.PageFooter.Name = "PageFooter"
        '
        'FamilyIDHeader
        '
        Me.FamilyIDHeader.BackColor = System.Drawing.Color.White
        Me.FamilyIDHeader.CanGrow = false
        Me.FamilyIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label385English, Me.Label1English, Me.Label46English, Me.Label466English, Me.Text384English, Me.txtCenterAddressEnglish, Me.txtCenterPhoneEnglish, Me.txtCenterNameEnglish, Me.txtFamilyIDHeader_E, Me.Label380English, Me.Label381English, Me.Label382English, Me.Label383English, Me.Label387English, Me.Label388English, Me.Line389English, Me.Line390English, Me.Label402English, Me.Line403English, Me.Label13English, Me.Label464English, Me.Line9English, Me.Line10English, Me.Line11English, Me.Box463English, Me.Label1Spanish, Me.Text384Spanish, Me.Label465Spanish, Me.Label464Spanish, Me.Box463Spanish, Me.Label466Spanish, Me.txtAddressSpanish, Me.Label385Spanish, Me.Line386Spanish, Me.Label387Spanish, Me.Label388Spanish, Me.Label402Spanish, Me.Line403Spanish, Me.Label13Spanish, Me.Label2Spanish, Me.Line9Spanish, Me.txtCenterNameSpanish, Me.txtPhoneNumberSpanish, Me.Line389Spanish, Me.Line390Spanish, Me.txtFamilyIDHeader_S, Me.Label9Spanish, Me.Label10Spanish, Me.chkSpanish_S})
        Me.FamilyIDHeader.DataField = "FamilyID"
        Me.FamilyIDHeader.Height = 2.629083!
        Me.FamilyIDHeader.Name = "FamilyIDHeader"
        '
        'Label385English
        '
        Me.Label385English.Height = 0.2709997!
        Me.Label385English.HyperLink = Nothing
        Me.Label385English.Left = 0.02100003!
        Me.Label385English.Name = "Label385English"
        Me.Label385English.Style = "color: Black; font-weight: bold; text-align: center"
        Me.Label385English.Tag = ""
        Me.Label385English.Text = "MEAL BENEFIT FORM FOR CHILDREN"
        Me.Label385English.Top = 0.407!
        Me.Label385English.Width = 7.427!
        '
        'Label1English
        '
        Me.Label1English.Height = 0.188!
        Me.Label1English.HyperLink = Nothing
        Me.Label1English.Left = 2.751!
        Me.Label1English.Name = "Label1English"
        Me.Label1English.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label1English.Tag = ""
        Me.Label1English.Text = "PROGRAM YEAR"
        Me.Label1English.Top = 0.6779999!
        Me.Label1English.Width = 4.708001!
        '
        'Label46English
        '
        Me.Label46English.Height = 0.1979167!
        Me.Label46English.HyperLink = Nothing
        Me.Label46English.Left = 0.07099999!
        Me.Label46English.Name = "Label46English"
        Me.Label46English.Style = "color: Black; font-size: 9.75pt; font-weight: bold; text-align: left; ddo-char-set:"& _ 
    " 0"
        Me.Label46English.Tag = "DetailType=1"
        Me.Label46English.Text = "Last Name                                               First Name                                               Middle Initial"
        Me.Label46English.Top = 2.428!
        Me.Label46English.Width = 5.854!
        '
        'Label466English
        '
        Me.Label466English.Height = 0.1879999!
        Me.Label466English.HyperLink = Nothing
        Me.Label466English.Left = 5.968!
        Me.Label466English.Name = "Label466English"
        Me.Label466English.Style = "color: Black; font-size: 9.75pt; font-weight: bold; text-align: left; ddo-char-set"& _ 
    ": 0"
        Me.Label466English.Tag = "DetailType=1"
        Me.Label466English.Text = "Foster Child?"
        Me.Label466English.Top = 2.437!
        Me.Label466English.Width = 1.198999!
        '
        'Text384English
        '
        Me.Text384English.DataField = "ReportYear"
        Me.Text384English.Height = 0.188!
        Me.Text384English.Left = 3.975!
        Me.Text384English.Name = "Text384English"
        Me.Text384English.Style = "background-color: White; color: Black; font-size: 10pt; font-weight: normal; text-"& _ 
    "align: left"
        Me.Text384English.Tag = ""
        Me.Text384English.Text = "ReportYear"
        Me.Text384English.Top = 0.6779999!
        Me.Text384English.Width = 1.567!
        '
        'txtCenterAddressEnglish
        '
        Me.txtCenterAddressEnglish.DistinctField = ""
        Me.txtCenterAddressEnglish.Height = 0.1666667!
        Me.txtCenterAddressEnglish.Left = 2.164!
        Me.txtCenterAddressEnglish.Name = "txtCenterAddressEnglish"
        Me.txtCenterAddressEnglish.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtCenterAddressEnglish.SummaryGroup = ""
        Me.txtCenterAddressEnglish.Tag = ""
        Me.txtCenterAddressEnglish.Text = Nothing
        Me.txtCenterAddressEnglish.Top = 1.48!
        Me.txtCenterAddressEnglish.Width = 5.252!
        '
        'txtCenterPhoneEnglish
        '
        Me.txtCenterPhoneEnglish.DistinctField = ""
        Me.txtCenterPhoneEnglish.Height = 0.1666667!
        Me.txtCenterPhoneEnglish.Left = 4.453!
        Me.txtCenterPhoneEnglish.Name = "txtCenterPhoneEnglish"
        Me.txtCenterPhoneEnglish.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtCenterPhoneEnglish.SummaryGroup = ""
        Me.txtCenterPhoneEnglish.Tag = ""
        Me.txtCenterPhoneEnglish.Text = Nothing
        Me.txtCenterPhoneEnglish.Top = 1.24!
        Me.txtCenterPhoneEnglish.Width = 2.964!
        '
        'txtCenterNameEnglish
        '
        Me.txtCenterNameEnglish.DistinctField = ""
        Me.txtCenterNameEnglish.Height = 0.1666667!
        Me.txtCenterNameEnglish.Left = 1.884!
        Me.txtCenterNameEnglish.Name = "txtCenterNameEnglish"
        Me.txtCenterNameEnglish.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.txtCenterNameEnglish.SummaryGroup = ""
        Me.txtCenterNameEnglish.Tag = ""
        Me.txtCenterNameEnglish.Text = Nothing
        Me.txtCenterNameEnglish.Top = 0.9900001!
        Me.txtCenterNameEnglish.Width = 5.558001!
        '
        'txtFamilyIDHeader_E
        '
        Me.txtFamilyIDHeader_E.DataField = "DetailType"
        Me.txtFamilyIDHeader_E.Height = 0.15625!
        Me.txtFamilyIDHeader_E.Left = 5.666667!
        Me.txtFamilyIDHeader_E.Name = "txtFamilyIDHeader_E"
        Me.txtFamilyIDHeader_E.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-"& _ 
    "align: left"
        Me.txtFamilyIDHeader_E.Tag = ""
        Me.txtFamilyIDHeader_E.Text = "DetailType"
        Me.txtFamilyIDHeader_E.Top = 0.4486666!
        Me.txtFamilyIDHeader_E.Visible = false
        Me.txtFamilyIDHeader_E.Width = 1.5!
        '
        'Label380English
        '
        Me.Label380English.Height = 0.1666667!
        Me.Label380English.HyperLink = Nothing
        Me.Label380English.Left = 0.0166254!
        Me.Label380English.Name = "Label380English"
        Me.Label380English.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label380English.Tag = ""
        Me.Label380English.Text = "CALIFORNIA DEPARTMENT OF EDUCATION"
        Me.Label380English.Top = 0!
        Me.Label380English.Width = 2.395833!
        '
        'Label381English
        '
        Me.Label381English.Height = 0.1666667!
        Me.Label381English.HyperLink = Nothing
        Me.Label381English.Left = 0.0166254!
        Me.Label381English.Name = "Label381English"
        Me.Label381English.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left"
        Me.Label381English.Tag = ""
        Me.Label381English.Text = "NUTRITION SERVICES DIVISION"
        Me.Label381English.Top = 0.1666667!
        Me.Label381English.Width = 2.395833!
        '
        'Label382English
        '
        Me.Label382English.Height = 0.1666667!
        Me.Label382English.HyperLink = Nothing
        Me.Label382English.Left = 5.099959!
        Me.Label382English.Name = "Label382English"
        Me.Label382English.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: right"
        Me.Label382English.Tag = ""
        Me.Label382English.Text = "CHILD AND ADULT CARE FOOD PROGRAM"
        Me.Label382English.Top = 0!
        Me.Label382English.Width = 2.416667!
        '
        'Label383English
        '
        Me.Label383English.Height = 0.1666667!
    End Sub

End Class
