Partial Class FamilyReport
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Me.txtSpanish.Tag = "SourceCriteria=NativeLanguageID;DataType=19"
        Me.txtSpanish.Text = Nothing
        Me.txtSpanish.Top = 1.791666!
        Me.txtSpanish.Width = 0.875!
        '
        'txtSingleParent
        '
        Me.txtSingleParent.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSingleParent.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSingleParent.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSingleParent.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSingleParent.CanGrow = False
        Me.txtSingleParent.DataField = "Cri_SingleParent"
        Me.txtSingleParent.Height = 0.1666667!
        Me.txtSingleParent.Left = 4.094!
        Me.txtSingleParent.Name = "txtSingleParent"
        Me.txtSingleParent.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fon" &
    "t-weight: normal; text-align: left"
        Me.txtSingleParent.Tag = "SourceCriteria=NativeLanguageID;DataType=19"
        Me.txtSingleParent.Text = Nothing
        Me.txtSingleParent.Top = 2.02!
        Me.txtSingleParent.Width = 0.875!
        '
        'txtEligibility
        '
        Me.txtEligibility.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtEligibility.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtEligibility.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtEligibility.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtEligibility.CanGrow = False
        Me.txtEligibility.DataField = "Cri_FamilyEligibility"
        Me.txtEligibility.Height = 0.1666667!
        Me.txtEligibility.Left = 4.094!
        Me.txtEligibility.Name = "txtEligibility"
        Me.txtEligibility.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fon" &
    "t-weight: normal; text-align: left"
        Me.txtEligibility.Tag = "SourceCriteria=NativeLanguageID;DataType=19"
        Me.txtEligibility.Text = Nothing
        Me.txtEligibility.Top = 2.249!
        Me.txtEligibility.Width = 0.875!
        '
        'txtNeedStatus
        '
        Me.txtNeedStatus.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNeedStatus.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNeedStatus.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNeedStatus.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNeedStatus.CanGrow = False
        Me.txtNeedStatus.DataField = "Cri_FamilyNeedStatus"
        Me.txtNeedStatus.Height = 0.1666667!
        Me.txtNeedStatus.Left = 4.094!
        Me.txtNeedStatus.Name = "txtNeedStatus"
        Me.txtNeedStatus.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fon" &
    "t-weight: normal; text-align: left"
        Me.txtNeedStatus.Tag = "SourceCriteria=NativeLanguageID;DataType=19"
        Me.txtNeedStatus.Text = Nothing
        Me.txtNeedStatus.Top = 2.479!
        Me.txtNeedStatus.Width = 0.875!
        '
        'txtNeedStatusStartDate
        '
        Me.txtNeedStatusStartDate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNeedStatusStartDate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNeedStatusStartDate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNeedStatusStartDate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNeedStatusStartDate.CanGrow = False
        Me.txtNeedStatusStartDate.DataField = "Cri_FamilyNeedStatusFrom"
        Me.txtNeedStatusStartDate.Height = 0.1666667!
        Me.txtNeedStatusStartDate.Left = 4.09375!
        Me.txtNeedStatusStartDate.Name = "txtNeedStatusStartDate"
        Me.txtNeedStatusStartDate.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fo" &
    "nt-weight: normal; text-align: left"
        Me.txtNeedStatusStartDate.Tag = "SourceCriteria=NativeLanguageID;DataType=19"
        Me.txtNeedStatusStartDate.Text = Nothing
        Me.txtNeedStatusStartDate.Top = 2.708333!
        Me.txtNeedStatusStartDate.Width = 0.875!
        '
        'txtNeedStatusStoDate
        '
        Me.txtNeedStatusStoDate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNeedStatusStoDate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNeedStatusStoDate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNeedStatusStoDate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtNeedStatusStoDate.CanGrow = False
        Me.txtNeedStatusStoDate.DataField = "Cri_FamilyNeedStatusTo"
        Me.txtNeedStatusStoDate.Height = 0.1666667!
        Me.txtNeedStatusStoDate.Left = 4.09375!
        Me.txtNeedStatusStoDate.Name = "txtNeedStatusStoDate"
        Me.txtNeedStatusStoDate.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fo" &
    "nt-weight: normal; text-align: left"
        Me.txtNeedStatusStoDate.Tag = "SourceCriteria=NativeLanguageID;DataType=19"
        Me.txtNeedStatusStoDate.Text = Nothing
        Me.txtNeedStatusStoDate.Top = 2.9375!
        Me.txtNeedStatusStoDate.Width = 0.875!
        '
        'Label37
        '
        Me.Label37.Height = 0.1666667!
        Me.Label37.HyperLink = Nothing
        Me.Label37.Left = 5.167!
        Me.Label37.Name = "Label37"
        Me.Label37.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8.25pt; fo" &
    "nt-weight: normal; text-align: left"
        Me.Label37.Tag = ""
        Me.Label37.Text = "Classroom:"
        Me.Label37.Top = 0.708!
        Me.Label37.Width = 0.9159722!
        '
        'Label39
        '
        Me.Label39.Height = 0.1666667!
        Me.Label39.HyperLink = Nothing
        Me.Label39.Left = 5.167!
        Me.Label39.Name = "Label39"
        Me.Label39.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8.25pt; fo" &
    "nt-weight: normal; text-align: left"
        Me.Label39.Tag = ""
        Me.Label39.Text = "Provider Type:"
        Me.Label39.Top = 0.9170001!
        Me.Label39.Width = 0.9159722!
        '
        'Label40
        '
        Me.Label40.Height = 0.1666667!
        Me.Label40.HyperLink = Nothing
        Me.Label40.Left = 5.167!
        Me.Label40.Name = "Label40"
        Me.Label40.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8.25pt; fo" &
    "nt-weight: normal; text-align: left"
        Me.Label40.Tag = ""
        Me.Label40.Text = "Show:"
        Me.Label40.Top = 1.333!
        Me.Label40.Width = 0.9159722!
        '
        'Label42
        '
        Me.Label42.Height = 0.1666667!
        Me.Label42.HyperLink = Nothing
        Me.Label42.Left = 5.146333!
        Me.Label42.Name = "Label42"
        Me.Label42.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8.25pt; fo" &
    "nt-weight: normal; text-align: left"
        Me.Label42.Tag = ""
        Me.Label42.Text = "LOA Stop Date:"
        Me.Label42.Top = 2.224333!
        Me.Label42.Width = 0.9159722!
        '
        'Label43
        '
        Me.Label43.Height = 0.1666667!
        Me.Label43.HyperLink = Nothing
        Me.Label43.Left = 5.146333!
        Me.Label43.Name = "Label43"
        Me.Label43.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8.25pt; fo" &
    "nt-weight: normal; text-align: left"
        Me.Label43.Tag = ""
        Me.Label43.Text = "Status:"
        Me.Label43.Top = 2.4535!
        Me.Label43.Width = 0.9159722!
        '
        'Label44
        '
        Me.Label44.Height = 0.1666667!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 5.146333!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8.25pt; fo" &
    "nt-weight: normal; text-align: left"
        Me.Label44.Tag = ""
        Me.Label44.Text = "Status Date:"
        Me.Label44.Top = 2.682666!
        Me.Label44.Width = 0.9159722!
        '
        'Label48
        '
        Me.Label48.Height = 0.1666667!
        Me.Label48.HyperLink = Nothing
        Me.Label48.Left = 5.146333!
        Me.Label48.Name = "Label48"
        Me.Label48.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8.25pt; fo" &
    "nt-weight: normal; text-align: left"
        Me.Label48.Tag = ""
        Me.Label48.Text = "Ethnicity:"
        Me.Label48.Top = 2.911833!
        Me.Label48.Width = 0.9159722!
        '
        'Label52
        '
        Me.Label52.Height = 0.1666667!
        Me.Label52.HyperLink = Nothing
        Me.Label52.Left = 8.082639!
        Me.Label52.Name = "Label52"
        Me.Label52.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8.25pt; fo" &
    "nt-weight: normal; text-align: left"
        Me.Label52.Tag = ""
        Me.Label52.Text = "Sched. Eff. To:"
        Me.Label52.Top = 0.7291667!
        Me.Label52.Width = 0.9792!
        '
        'Label53
        '
        Me.Label53.Height = 0.1666667!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 8.082639!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8pt; font-" &
    "weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label53.Tag = ""
        Me.Label53.Text = "Ag. Owned Center:"
        Me.Label53.Top = 0.9583334!
        Me.Label53.Width = 0.9792!
        '
        'Label55
        '
        Me.Label55.Height = 0.1666667!
        Me.Label55.HyperLink = Nothing
        Me.Label55.Left = 8.082639!
        Me.Label55.Name = "Label55"
        Me.Label55.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8.25pt; fo" &
    "nt-weight: normal; text-align: left"
        Me.Label55.Tag = ""
        Me.Label55.Text = "Protective Svc:"
        Me.Label55.Top = 1.1875!
        Me.Label55.Width = 0.9792!
        '
        'Label57
        '
        Me.Label57.Height = 0.1666667!
        Me.Label57.HyperLink = Nothing
        Me.Label57.Left = 8.082639!
        Me.Label57.Name = "Label57"
        Me.Label57.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8.25pt; fo" &
    "nt-weight: normal; text-align: left"
        Me.Label57.Tag = ""
        Me.Label57.Text = "Special Needs:"
        Me.Label57.Top = 1.416667!
        Me.Label57.Width = 0.9792!
        '
        'Label58
        '
        Me.Label58.Height = 0.1666667!
        Me.Label58.HyperLink = Nothing
        Me.Label58.Left = 8.082639!
        Me.Label58.Name = "Label58"
        Me.Label58.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8.25pt; fo" &
    "nt-weight: normal; text-align: left"
        Me.Label58.Tag = ""
        Me.Label58.Text = "Excep. Needs:"
        Me.Label58.Top = 1.645833!
        Me.Label58.Width = 0.9792!
        '
        'Label59
        '
        Me.Label59.Height = 0.1666667!
        Me.Label59.HyperLink = Nothing
        Me.Label59.Left = 8.082639!
        Me.Label59.Name = "Label59"
        Me.Label59.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8.25pt; fo" &
    "nt-weight: normal; text-align: left"
        Me.Label59.Tag = ""
        Me.Label59.Text = "Sev. Hdcp:"
        Me.Label59.Top = 1.875!
        Me.Label59.Width = 0.9792!
        '
        'txtClassname
        '
        Me.txtClassname.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtClassname.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtClassname.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtClassname.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtClassname.CanGrow = False
        Me.txtClassname.DataField = "Cri_ClassroomName"
        Me.txtClassname.Height = 0.1666667!
        Me.txtClassname.Left = 6.125!
        Me.txtClassname.Name = "txtClassname"
        Me.txtClassname.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fon" &
    "t-weight: normal; text-align: left"
        Me.txtClassname.Tag = "SourceCriteria=ProviderID;DataType=19"
        Me.txtClassname.Text = Nothing
        Me.txtClassname.Top = 0.708!
        Me.txtClassname.Width = 1.916!
        '
        'txtProvidertype
        '
        Me.txtProvidertype.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProvidertype.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProvidertype.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProvidertype.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProvidertype.DataField = "Cri_ProviderType"
        Me.txtProvidertype.Height = 0.1666667!
        Me.txtProvidertype.Left = 6.125!
        Me.txtProvidertype.Name = "txtProvidertype"
        Me.txtProvidertype.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fo" &
    "nt-weight: normal; text-align: left"
        Me.txtProvidertype.Tag = "SourceCriteria=ProviderID;DataType=19"
        Me.txtProvidertype.Text = Nothing
        Me.txtProvidertype.Top = 0.9170001!
        Me.txtProvidertype.Width = 1.916001!
        '
        'ChildTermShow
        '
        Me.ChildTermShow.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ChildTermShow.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ChildTermShow.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ChildTermShow.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.ChildTermShow.DataField = "Cri_ChildTermShow"
        Me.ChildTermShow.Height = 0.1666667!
        Me.ChildTermShow.Left = 6.125!
        Me.ChildTermShow.Name = "ChildTermShow"
        Me.ChildTermShow.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fo" &
    "nt-weight: normal; text-align: left"
        Me.ChildTermShow.Tag = "SourceCriteria=ChildAgeFrom;DataType=19"
        Me.ChildTermShow.Text = Nothing
        Me.ChildTermShow.Top = 1.333!
        Me.ChildTermShow.Width = 1.908!
        '
        'txtChildLOAStopDateFrom
        '
        Me.txtChildLOAStopDateFrom.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildLOAStopDateFrom.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildLOAStopDateFrom.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildLOAStopDateFrom.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildLOAStopDateFrom.DataField = "Cri_ChildLOAStopFrom"
        Me.txtChildLOAStopDateFrom.Height = 0.1666667!
        Me.txtChildLOAStopDateFrom.Left = 6.104333!
        Me.txtChildLOAStopDateFrom.Name = "txtChildLOAStopDateFrom"
        Me.txtChildLOAStopDateFrom.OutputFormat = "M/d/yyyy"
        Me.txtChildLOAStopDateFrom.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fo" &
    "nt-weight: normal; text-align: left"
        Me.txtChildLOAStopDateFrom.Tag = "SourceCriteria=ChildLOAFrom;DataType=8"
        Me.txtChildLOAStopDateFrom.Text = Nothing
        Me.txtChildLOAStopDateFrom.Top = 2.224333!
        Me.txtChildLOAStopDateFrom.Width = 0.8326389!
        '
        'Label60
        '
        Me.Label60.Height = 0.1666667!
        Me.Label60.HyperLink = Nothing
        Me.Label60.Left = 6.957807!
        Me.Label60.Name = "Label60"
        Me.Label60.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: normal; text-al" &
    "ign: center"
        Me.Label60.Tag = ""
        Me.Label60.Text = "to:"
        Me.Label60.Top = 2.224333!
        Me.Label60.Width = 0.2076389!
        '
        'txtChildLOAStopDateTo
        '
        Me.txtChildLOAStopDateTo.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildLOAStopDateTo.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildLOAStopDateTo.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildLOAStopDateTo.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildLOAStopDateTo.DataField = "Cri_ChildLOAStopTo"
        Me.txtChildLOAStopDateTo.Height = 0.1666667!
        Me.txtChildLOAStopDateTo.Left = 7.187667!
        Me.txtChildLOAStopDateTo.Name = "txtChildLOAStopDateTo"
        Me.txtChildLOAStopDateTo.OutputFormat = "M/d/yyyy"
        Me.txtChildLOAStopDateTo.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fo" &
    "nt-weight: normal; text-align: left"
        Me.txtChildLOAStopDateTo.Tag = "SourceCriteria=ChildLOATo;DataType=8"
        Me.txtChildLOAStopDateTo.Text = Nothing
        Me.txtChildLOAStopDateTo.Top = 2.224333!
        Me.txtChildLOAStopDateTo.Width = 0.8326389!
        '
        'txtChildStatus
        '
        Me.txtChildStatus.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildStatus.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildStatus.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildStatus.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildStatus.DataField = "Cri_ChildStatus"
        Me.txtChildStatus.Height = 0.1666667!
        Me.txtChildStatus.Left = 6.104333!
        Me.txtChildStatus.Name = "txtChildStatus"
        Me.txtChildStatus.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fo" &
    "nt-weight: normal; text-align: left"
        Me.txtChildStatus.Tag = "SourceCriteria=ChildAgeFrom;DataType=19"
        Me.txtChildStatus.Text = Nothing
        Me.txtChildStatus.Top = 2.453333!
        Me.txtChildStatus.Width = 1.916!
        '
        'txtChildStatusStopdate
        '
        Me.txtChildStatusStopdate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildStatusStopdate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildStatusStopdate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildStatusStopdate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildStatusStopdate.DataField = "Cri_ChildStatusTo"
        Me.txtChildStatusStopdate.Height = 0.1666667!
        Me.txtChildStatusStopdate.Left = 7.187334!
        Me.txtChildStatusStopdate.Name = "txtChildStatusStopdate"
        Me.txtChildStatusStopdate.OutputFormat = "M/d/yyyy"
        Me.txtChildStatusStopdate.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fo" &
    "nt-weight: normal; text-align: left"
        Me.txtChildStatusStopdate.Tag = "SourceCriteria=ChildLOATo;DataType=8"
        Me.txtChildStatusStopdate.Text = Nothing
        Me.txtChildStatusStopdate.Top = 2.682333!
        Me.txtChildStatusStopdate.Width = 0.8326389!
        '
        'Label61
        '
        Me.Label61.Height = 0.1666667!
        Me.Label61.HyperLink = Nothing
        Me.Label61.Left = 6.957472!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: normal; text-al" &
    "ign: center"
        Me.Label61.Tag = ""
        Me.Label61.Text = "to:"
        Me.Label61.Top = 2.682333!
        Me.Label61.Width = 0.2076389!
        '
        'txtChildStatusStartdate
        '
        Me.txtChildStatusStartdate.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildStatusStartdate.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildStatusStartdate.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildStatusStartdate.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildStatusStartdate.DataField = "Cri_ChildStatusFrom"
        Me.txtChildStatusStartdate.Height = 0.1666667!
        Me.txtChildStatusStartdate.Left = 6.104001!
        Me.txtChildStatusStartdate.Name = "txtChildStatusStartdate"
        Me.txtChildStatusStartdate.OutputFormat = "M/d/yyyy"
        Me.txtChildStatusStartdate.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fo" &
    "nt-weight: normal; text-align: left"
        Me.txtChildStatusStartdate.Tag = "SourceCriteria=ChildLOAFrom;DataType=8"
        Me.txtChildStatusStartdate.Text = Nothing
        Me.txtChildStatusStartdate.Top = 2.682333!
        Me.txtChildStatusStartdate.Width = 0.8326389!
        '
        'txtChildEthnicity
        '
        Me.txtChildEthnicity.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildEthnicity.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildEthnicity.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildEthnicity.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtChildEthnicity.DataField = "Cri_ChildEthnicity"
        Me.txtChildEthnicity.Height = 0.1666667!
        Me.txtChildEthnicity.Left = 6.104333!
        Me.txtChildEthnicity.Name = "txtChildEthnicity"
        Me.txtChildEthnicity.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fo" &
    "nt-weight: normal; text-align: left"
        Me.txtChildEthnicity.Tag = "SourceCriteria=ChildAgeFrom;DataType=19"
        Me.txtChildEthnicity.Text = Nothing
        Me.txtChildEthnicity.Top = 2.891333!
        Me.txtChildEthnicity.Width = 1.916!
        '
        'txtScheduleEffectiveDateTo
        '
        Me.txtScheduleEffectiveDateTo.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtScheduleEffectiveDateTo.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtScheduleEffectiveDateTo.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtScheduleEffectiveDateTo.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtScheduleEffectiveDateTo.CanGrow = False
        Me.txtScheduleEffectiveDateTo.DataField = "Cri_ScheduleEffectiveTo"
        Me.txtScheduleEffectiveDateTo.Height = 0.1666667!
        Me.txtScheduleEffectiveDateTo.Left = 9.107!
        Me.txtScheduleEffectiveDateTo.Name = "txtScheduleEffectiveDateTo"
        Me.txtScheduleEffectiveDateTo.OutputFormat = "M/d/yyyy"
        Me.txtScheduleEffectiveDateTo.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fo" &
    "nt-weight: normal; text-align: left"
        Me.txtScheduleEffectiveDateTo.Tag = "SourceCriteria=ScheduleDate;DataType=8"
        Me.txtScheduleEffectiveDateTo.Text = Nothing
        Me.txtScheduleEffectiveDateTo.Top = 0.7295!
        Me.txtScheduleEffectiveDateTo.Width = 0.8333333!
        '
        'txtAgencyOwnedCenter
        '
        Me.txtAgencyOwnedCenter.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAgencyOwnedCenter.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAgencyOwnedCenter.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAgencyOwnedCenter.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtAgencyOwnedCenter.CanGrow = False
        Me.txtAgencyOwnedCenter.DataField = "Cri_AgencyOwnedCenter"
        Me.txtAgencyOwnedCenter.Height = 0.1666667!
        Me.txtAgencyOwnedCenter.Left = 9.107!
        Me.txtAgencyOwnedCenter.Name = "txtAgencyOwnedCenter"
        Me.txtAgencyOwnedCenter.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fo" &
    "nt-weight: normal; text-align: left"
        Me.txtAgencyOwnedCenter.Tag = "SourceCriteria=ScheduleDate;DataType=8"
        Me.txtAgencyOwnedCenter.Text = Nothing
        Me.txtAgencyOwnedCenter.Top = 0.9586667!
        Me.txtAgencyOwnedCenter.Width = 0.8333333!
        '
        'txtProtectiveServices
        '
        Me.txtProtectiveServices.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProtectiveServices.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProtectiveServices.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProtectiveServices.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtProtectiveServices.CanGrow = False
        Me.txtProtectiveServices.DataField = "Cri_ProtectiveServices"
        Me.txtProtectiveServices.Height = 0.1666667!
        Me.txtProtectiveServices.Left = 9.107!
        Me.txtProtectiveServices.Name = "txtProtectiveServices"
        Me.txtProtectiveServices.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fo" &
    "nt-weight: normal; text-align: left"
        Me.txtProtectiveServices.Tag = "SourceCriteria=ScheduleDate;DataType=8"
        Me.txtProtectiveServices.Text = Nothing
        Me.txtProtectiveServices.Top = 1.187833!
        Me.txtProtectiveServices.Width = 0.8333333!
        '
        'txtSpecialNeeds
        '
        Me.txtSpecialNeeds.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSpecialNeeds.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSpecialNeeds.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSpecialNeeds.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtSpecialNeeds.CanGrow = False
        Me.txtSpecialNeeds.DataField = "Cri_SpecialNeeds"
        Me.txtSpecialNeeds.Height = 0.1666667!
        Me.txtSpecialNeeds.Left = 9.107!
        Me.txtSpecialNeeds.Name = "txtSpecialNeeds"
        Me.txtSpecialNeeds.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fo" &
    "nt-weight: normal; text-align: left"
        Me.txtSpecialNeeds.Tag = "SourceCriteria=ScheduleDate;DataType=8"
        Me.txtSpecialNeeds.Text = Nothing
        Me.txtSpecialNeeds.Top = 1.417!
        Me.txtSpecialNeeds.Width = 0.8333333!
        '
        'txtExceptionalNeeds
        '
        Me.txtExceptionalNeeds.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtExceptionalNeeds.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtExceptionalNeeds.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtExceptionalNeeds.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtExceptionalNeeds.CanGrow = False
        Me.txtExceptionalNeeds.DataField = "Cri_ExceptionalNeeds"
        Me.txtExceptionalNeeds.Height = 0.1666667!
        Me.txtExceptionalNeeds.Left = 9.107!
        Me.txtExceptionalNeeds.Name = "txtExceptionalNeeds"
        Me.txtExceptionalNeeds.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fo" &
    "nt-weight: normal; text-align: left"
        Me.txtExceptionalNeeds.Tag = "SourceCriteria=ScheduleDate;DataType=8"
        Me.txtExceptionalNeeds.Text = Nothing
        Me.txtExceptionalNeeds.Top = 1.646167!
        Me.txtExceptionalNeeds.Width = 0.8333333!
        '
        'txtServerelyHandicapped
        '
        Me.txtServerelyHandicapped.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtServerelyHandicapped.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtServerelyHandicapped.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtServerelyHandicapped.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.txtServerelyHandicapped.CanGrow = False
        Me.txtServerelyHandicapped.DataField = "Cri_SeverelyHandicapped"
        Me.txtServerelyHandicapped.Height = 0.1666667!
        Me.txtServerelyHandicapped.Left = 9.107!
        Me.txtServerelyHandicapped.Name = "txtServerelyHandicapped"
        Me.txtServerelyHandicapped.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fo" &
    "nt-weight: normal; text-align: left"
        Me.txtServerelyHandicapped.Tag = "SourceCriteria=ScheduleDate;DataType=8"
        Me.txtServerelyHandicapped.Text = Nothing
        Me.txtServerelyHandicapped.Top = 1.875333!
        Me.txtServerelyHandicapped.Width = 0.8333333!
        '
        'Label51
        '
        Me.Label51.Height = 0.1666667!
        Me.Label51.HyperLink = Nothing
        Me.Label51.Left = 5.146033!
        Me.Label51.Name = "Label51"
        Me.Label51.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8.25pt; fo" &
    "nt-weight: normal; text-align: left"
        Me.Label51.Tag = ""
        Me.Label51.Text = "Race:"
        Me.Label51.Top = 3.124733!
        Me.Label51.Width = 0.9159722!
        '
        'TextBox2
        '
        Me.TextBox2.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox2.DataField = "Cri_ChildRace"
        Me.TextBox2.Height = 0.1666667!
        Me.TextBox2.Left = 6.104333!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fo" &
    "nt-weight: normal; text-align: left"
        Me.TextBox2.Tag = "=[Forms]![frptFamily]![cmbChildRace].[Column](1)"
        Me.TextBox2.Text = Nothing
        Me.TextBox2.Top = 3.124733!
        Me.TextBox2.Width = 1.916!
        '
        'Label113
        '
        Me.Label113.Height = 0.1666667!
        Me.Label113.HyperLink = Nothing
        Me.Label113.Left = 5.167!
        Me.Label113.Name = "Label113"
        Me.Label113.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8.25pt; fo" &
    "nt-weight: normal; text-align: left"
        Me.Label113.Tag = ""
        Me.Label113.Text = "Show Children"
        Me.Label113.Top = 3.498!
        Me.Label113.Width = 0.9159722!
        '
        'Label114
        '
        Me.Label114.Height = 0.1666667!
        Me.Label114.HyperLink = Nothing
        Me.Label114.Left = 6.384!
        Me.Label114.Name = "Label114"
        Me.Label114.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8.25pt; fo" &
    "nt-weight: normal; text-align: left"
        Me.Label114.Tag = ""
        Me.Label114.Text = "Show Schedules"
        Me.Label114.Top = 3.498!
        Me.Label114.Width = 0.9159722!
        '
        'Label115
        '
        Me.Label115.Height = 0.1666667!
        Me.Label115.HyperLink = Nothing
        Me.Label115.Left = 7.631001!
        Me.Label115.Name = "Label115"
        Me.Label115.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8.25pt; fo" &
    "nt-weight: normal; text-align: left"
        Me.Label115.Tag = ""
        Me.Label115.Text = "Sort By Rank"
        Me.Label115.Top = 3.498!
        Me.Label115.Width = 0.9159722!
        '
        'CheckBox1
        '
        Me.CheckBox1.DataField = "Cri_ShowChildren"
        Me.CheckBox1.Height = 0.1667!
        Me.CheckBox1.Left = 6.150002!
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Style = ""
        Me.CheckBox1.Tag = "=[Forms]![frptFamily]![chkShowChildren]"
        Me.CheckBox1.Text = ""
        Me.CheckBox1.Top = 3.498!
        Me.CheckBox1.Width = 0.1806!
        '
        'CheckBox2
        '
        Me.CheckBox2.DataField = "Cri_ShowSchedules"
        Me.CheckBox2.Height = 0.1667!
        Me.CheckBox2.Left = 7.376!
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Style = ""
        Me.CheckBox2.Tag = "=[Forms]![frptFamily]![chkShowSchedules]"
        Me.CheckBox2.Text = ""
        Me.CheckBox2.Top = 3.498!
        Me.CheckBox2.Width = 0.1806!
        '
        'CheckBox3
        '
        Me.CheckBox3.DataField = "Cri_SortByRank"
        Me.CheckBox3.Height = 0.1667!
        Me.CheckBox3.Left = 8.630001!
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Style = ""
        Me.CheckBox3.Tag = "=[Forms]![frptFamily]![chkSortByRank]"
        Me.CheckBox3.Text = ""
        Me.CheckBox3.Top = 3.498!
        Me.CheckBox3.Width = 0.1806!
        '
        'TextBox10
        '
        Me.TextBox10.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox10.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox10.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox10.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox10.DataField = "Cri_EnrolledStartDate"
        Me.TextBox10.Height = 0.1666667!
        Me.TextBox10.Left = 6.104333!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.OutputFormat = "M/d/yyyy"
        Me.TextBox10.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fo" &
    "nt-weight: normal; text-align: left"
        Me.TextBox10.Tag = "SourceCriteria=ChildTermFrom;DataType=8"
        Me.TextBox10.Text = Nothing
        Me.TextBox10.Top = 1.562!
        Me.TextBox10.Width = 0.8326389!
        '
        'Label121
        '
        Me.Label121.Height = 0.1666667!
        Me.Label121.HyperLink = Nothing
        Me.Label121.Left = 6.957805!
        Me.Label121.Name = "Label121"
        Me.Label121.Style = "color: Black; font-family: Arial; font-size: 8.25pt; font-weight: normal; text-al" &
    "ign: center"
        Me.Label121.Tag = ""
        Me.Label121.Text = "to:"
        Me.Label121.Top = 1.562!
        Me.Label121.Width = 0.2076389!
        '
        'TextBox11
        '
        Me.TextBox11.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox11.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox11.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox11.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.TextBox11.DataField = "Cri_EnrolledStopDate"
        Me.TextBox11.Height = 0.1666667!
        Me.TextBox11.Left = 7.187666!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.OutputFormat = "M/d/yyyy"
        Me.TextBox11.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8.25pt; fo" &
    "nt-weight: normal; text-align: left"
        Me.TextBox11.Tag = "SourceCriteria=ChildTermTo;DataType=8"
        Me.TextBox11.Text = Nothing
        Me.TextBox11.Top = 1.562!
        Me.TextBox11.Width = 0.8326389!
        '
        'Label123
        '
        Me.Label123.Height = 0.1666667!
        Me.Label123.HyperLink = Nothing
        Me.Label123.Left = 5.146!
        Me.Label123.Name = "Label123"
        Me.Label123.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8.25pt; fo" &
    "nt-weight: normal; text-align: left"
        Me.Label123.Tag = ""
        Me.Label123.Text = "Enrolled Date:"
        Me.Label123.Top = 1.562!
        Me.Label123.Width = 0.9159722!
        '
        'CriteriaFooter
        '
        Me.CriteriaFooter.Height = 0.0!
        Me.CriteriaFooter.Name = "CriteriaFooter"
        '
        'FamilyIDHeader
        '
        Me.FamilyIDHeader.BackColor = System.Drawing.Color.Silver
        Me.FamilyIDHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox38, Me.TextBox39, Me.TextBox40, Me.txtCityStateZip, Me.Label63, Me.Label64, Me.Label65, Me.Label66, Me.Label69, Me.Label70, Me.Label71, Me.TextBox42, Me.TextBox43, Me.TextBox44, Me.TextBox45, Me.TextBox46, Me.TextBox47, Me.TextBox48, Me.Label72, Me.Label74, Me.Label75, Me.Label77, Me.Label78, Me.Label79, Me.TextBox49, Me.TextBox50, Me.TextBox51, Me.TextBox53, Me.TextBox54, Me.TextBox55, Me.Label80, Me.Label81, Me.Label82, Me.Label83, Me.Label84, Me.Label85, Me.Label87, Me.TextBox56, Me.TextBox57, Me.txtFullTimeFee, Me.txtPartTimeFee, Me.TextBox60, Me.txtPriorFulltimeFee, Me.txtPriorPartTimeFee, Me.Label90, Me.TextBox63, Me.Label91, Me.TextBox64, Me.TextBox1, Me.Label19, Me.TextBox6, Me.Label120, Me.TextBox7, Me.Label124, Me.TextBox12, Me.Label125, Me.TextBox13, Me.Label126, Me.TextBox14})
        Me.FamilyIDHeader.DataField = "FamilyID"
        Me.FamilyIDHeader.Height = 1.656!
        Me.FamilyIDHeader.Name = "FamilyIDHeader"
        '
        'TextBox38
        '
        Me.TextBox38.CanGrow = False
        Me.TextBox38.DataField = "=FamilyID + "" -  "" + PrimaryLastName + "", "" + PrimaryFirstName"
        Me.TextBox38.Height = 0.1666667!
        Me.TextBox38.Left = 0.042!
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Style = "background-color: Silver; color: Black; font-family: Arial; font-size: 8pt; font-" &
    "weight: bold; text-align: left; white-space: nowrap; ddo-char-set: 1"
        Me.TextBox38.Tag = ""
        Me.TextBox38.Text = "=FamilyID + "" -  "" + PrimaryLastName + "", "" + PrimaryFirstName"
        Me.TextBox38.Top = 0.083!
        Me.TextBox38.Width = 2.213!
        '
        'TextBox39
        '
        Me.TextBox39.DataField = "FamilyAddress1"
        Me.TextBox39.Height = 0.1666667!
        Me.TextBox39.Left = 0.625!
        Me.TextBox39.Name = "TextBox39"

    End Sub

End Class
