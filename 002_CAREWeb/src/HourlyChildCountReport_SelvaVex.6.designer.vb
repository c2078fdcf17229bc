Partial Class HourlyChildCountReport_SelvaVex
    Inherits GrapeCity.ActiveReports.SectionReport
    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.Label361.Width = 0.375!
        '
        'Label362
        '
        Me.Label362.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label362.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label362.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label362.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label362.Height = 0.1666667!
        Me.Label362.HyperLink = Nothing
        Me.Label362.Left = 6.885417!
        Me.Label362.Name = "Label362"
        Me.Label362.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label362.Tag = ""
        Me.Label362.Text = "1:30"
        Me.Label362.Top = 0.2916667!
        Me.Label362.Width = 0.375!
        '
        'Label363
        '
        Me.Label363.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label363.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label363.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label363.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label363.Height = 0.1666667!
        Me.Label363.HyperLink = Nothing
        Me.Label363.Left = 7.260417!
        Me.Label363.Name = "Label363"
        Me.Label363.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label363.Tag = ""
        Me.Label363.Text = "2:00"
        Me.Label363.Top = 0.2916667!
        Me.Label363.Width = 0.375!
        '
        'Label364
        '
        Me.Label364.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label364.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label364.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label364.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label364.Height = 0.1666667!
        Me.Label364.HyperLink = Nothing
        Me.Label364.Left = 7.635417!
        Me.Label364.Name = "Label364"
        Me.Label364.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label364.Tag = ""
        Me.Label364.Text = "2:30"
        Me.Label364.Top = 0.2916667!
        Me.Label364.Width = 0.375!
        '
        'Label365
        '
        Me.Label365.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label365.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label365.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label365.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label365.Height = 0.1666667!
        Me.Label365.HyperLink = Nothing
        Me.Label365.Left = 8.010417!
        Me.Label365.Name = "Label365"
        Me.Label365.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label365.Tag = ""
        Me.Label365.Text = "3:00"
        Me.Label365.Top = 0.2916667!
        Me.Label365.Width = 0.375!
        '
        'Label366
        '
        Me.Label366.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label366.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label366.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label366.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label366.Height = 0.1666667!
        Me.Label366.HyperLink = Nothing
        Me.Label366.Left = 8.385417!
        Me.Label366.Name = "Label366"
        Me.Label366.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label366.Tag = ""
        Me.Label366.Text = "3:30"
        Me.Label366.Top = 0.2916667!
        Me.Label366.Width = 0.375!
        '
        'Label367
        '
        Me.Label367.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label367.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label367.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label367.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label367.Height = 0.1666667!
        Me.Label367.HyperLink = Nothing
        Me.Label367.Left = 8.760417!
        Me.Label367.Name = "Label367"
        Me.Label367.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label367.Tag = ""
        Me.Label367.Text = "4:00"
        Me.Label367.Top = 0.2916667!
        Me.Label367.Width = 0.375!
        '
        'Label368
        '
        Me.Label368.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label368.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label368.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label368.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label368.Height = 0.1666667!
        Me.Label368.HyperLink = Nothing
        Me.Label368.Left = 9.135417!
        Me.Label368.Name = "Label368"
        Me.Label368.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label368.Tag = ""
        Me.Label368.Text = "4:30"
        Me.Label368.Top = 0.2916667!
        Me.Label368.Width = 0.375!
        '
        'Label369
        '
        Me.Label369.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label369.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label369.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label369.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label369.Height = 0.1666667!
        Me.Label369.HyperLink = Nothing
        Me.Label369.Left = 9.510417!
        Me.Label369.Name = "Label369"
        Me.Label369.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label369.Tag = ""
        Me.Label369.Text = "5:00"
        Me.Label369.Top = 0.2916667!
        Me.Label369.Width = 0.375!
        '
        'Label370
        '
        Me.Label370.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label370.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label370.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label370.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label370.Height = 0.1666667!
        Me.Label370.HyperLink = Nothing
        Me.Label370.Left = 9.885417!
        Me.Label370.Name = "Label370"
        Me.Label370.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: center"
        Me.Label370.Tag = ""
        Me.Label370.Text = "5:30"
        Me.Label370.Top = 0.2916667!
        Me.Label370.Width = 0.375!
        '
        'lblChildName
        '
        Me.lblChildName.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblChildName.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblChildName.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblChildName.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblChildName.Height = 0.1666667!
        Me.lblChildName.HyperLink = Nothing
        Me.lblChildName.Left = 0.04166668!
        Me.lblChildName.Name = "lblChildName"
        Me.lblChildName.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.lblChildName.Tag = ""
        Me.lblChildName.Text = " Child Name"
        Me.lblChildName.Top = 0.2916667!
        Me.lblChildName.Width = 1.958333!
        '
        'lblTeacherName
        '
        Me.lblTeacherName.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTeacherName.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTeacherName.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTeacherName.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTeacherName.Height = 0.1666667!
        Me.lblTeacherName.HyperLink = Nothing
        Me.lblTeacherName.Left = 0.04166668!
        Me.lblTeacherName.Name = "lblTeacherName"
        Me.lblTeacherName.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.lblTeacherName.Tag = ""
        Me.lblTeacherName.Text = " Teacher Name"
        Me.lblTeacherName.Top = 0.2916667!
        Me.lblTeacherName.Width = 1.958333!
        '
        'lblChildren
        '
        Me.lblChildren.Height = 0.1666667!
        Me.lblChildren.HyperLink = Nothing
        Me.lblChildren.Left = 0.04166668!
        Me.lblChildren.Name = "lblChildren"
        Me.lblChildren.Style = "color: Black; font-weight: bold; text-align: left"
        Me.lblChildren.Tag = ""
        Me.lblChildren.Text = "Children"
        Me.lblChildren.Top = 0.1041667!
        Me.lblChildren.Width = 2.0!
        '
        'lblTeacher
        '
        Me.lblTeacher.Height = 0.1666667!
        Me.lblTeacher.HyperLink = Nothing
        Me.lblTeacher.Left = 0.04166668!
        Me.lblTeacher.Name = "lblTeacher"
        Me.lblTeacher.Style = "color: Black; font-weight: bold; text-align: left"
        Me.lblTeacher.Tag = ""
        Me.lblTeacher.Text = "Teachers Available"
        Me.lblTeacher.Top = 0.1041667!
        Me.lblTeacher.Width = 2.0!
        '
        'txtTypeID
        '
        Me.txtTypeID.DataField = "TypeID"
        Me.txtTypeID.Height = 0.1666667!
        Me.txtTypeID.Left = 2.625!
        Me.txtTypeID.Name = "txtTypeID"
        Me.txtTypeID.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.txtTypeID.Tag = ""
        Me.txtTypeID.Text = "TypeID"
        Me.txtTypeID.Top = 0.08333334!
        Me.txtTypeID.Visible = False
        Me.txtTypeID.Width = 0.7083333!
        '
        'TypeIDFooter
        '
        Me.TypeIDFooter.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblHourlyChildrenEnrolled, Me.lblTeachersEnrolled, Me.Box1096, Me.Text693, Me.Text694, Me.Text695, Me.Text696, Me.Text697, Me.Text698, Me.Text699, Me.Text700, Me.Text701, Me.Text702, Me.Text703, Me.Text704, Me.Text705, Me.Text706, Me.Text707, Me.Text708, Me.Text709, Me.Text710, Me.Text711, Me.Text712, Me.Text713, Me.Text714, Me.Text715, Me.Box718, Me.Box719, Me.Box720, Me.Box721, Me.Box722, Me.Box723, Me.Box724, Me.Box725, Me.Box726, Me.Box727, Me.Box728, Me.Box729, Me.Box730, Me.Box731, Me.Box732, Me.Box733, Me.Box734, Me.Box735, Me.Box736, Me.Box737, Me.Box738, Me.Box739, Me.Text756, Me.Text757, Me.Text758, Me.Text759, Me.Text760, Me.Text761, Me.Text762, Me.Text763, Me.Text764, Me.Text765, Me.Text766, Me.Text767, Me.Text768, Me.Text769, Me.Text770, Me.Text771, Me.Text772, Me.Text773, Me.Text774, Me.Text775, Me.Text776, Me.Text777, Me.Text778, Me.Box781, Me.Box782, Me.Box783, Me.Box784, Me.Box785, Me.Box786, Me.Box787, Me.Box788, Me.Box789, Me.Box790, Me.Box791, Me.Box792, Me.Box793, Me.Box794, Me.Box795, Me.Box796, Me.Box797, Me.Box798, Me.Box799, Me.Box800, Me.Box801, Me.Box802, Me.Text819, Me.Text820, Me.Text821, Me.Text822, Me.Text823, Me.Text824, Me.Text825, Me.Text826, Me.Text827, Me.Text828, Me.Text829, Me.Text830, Me.Text831, Me.Text832, Me.Text833, Me.Text834, Me.Text835, Me.Text836, Me.Text837, Me.Text838, Me.Text839, Me.Text840, Me.Text841, Me.Box844, Me.Box845, Me.Box846, Me.Box847, Me.Box848, Me.Box849, Me.Box850, Me.Box851, Me.Box852, Me.Box853, Me.Box854, Me.Box855, Me.Box856, Me.Box857, Me.Box858, Me.Box859, Me.Box860, Me.Box861, Me.Box862, Me.Box863, Me.Box864, Me.Box865, Me.Text1008, Me.Text1009, Me.Text1010, Me.Text1011, Me.Text1012, Me.Text1013, Me.Text1014, Me.Text1015, Me.Text1016, Me.Text1017, Me.Text1018, Me.Text1019, Me.Text1020, Me.Text1021, Me.Text1022, Me.Text1023, Me.Text1024, Me.Text1025, Me.Text1026, Me.Text1027, Me.Text1028, Me.Text1029, Me.Text1030, Me.Box1033, Me.Box1034, Me.Box1035, Me.Box1036, Me.Box1037, Me.Box1038, Me.Box1039, Me.Box1040, Me.Box1041, Me.Box1042, Me.Box1043, Me.Box1044, Me.Box1045, Me.Box1046, Me.Box1047, Me.Box1048, Me.Box1049, Me.Box1050, Me.Box1051, Me.Box1052, Me.Box1053, Me.Box1054, Me.Text1073, Me.Text1074, Me.Text1075, Me.Text1076, Me.Text1077, Me.Text1078, Me.Text1079, Me.Text1080, Me.Text1081, Me.Text1082, Me.Text1083, Me.Text1084, Me.Text1085, Me.Text1086, Me.Text1087, Me.Text1088, Me.Text1089, Me.Text1090, Me.Text1091, Me.Text1092, Me.Text1093, Me.Box1097, Me.Box1098, Me.Box1099, Me.Box1100, Me.Box1101, Me.Box1102, Me.Box1103, Me.Box1104, Me.Box1105, Me.Box1106, Me.Box1107, Me.Box1108, Me.Box1109, Me.Box1110, Me.Box1111, Me.Box1112, Me.Box1113, Me.Box1114, Me.Box1115, Me.Box1116, Me.Box1117, Me.Text1138, Me.Text1139, Me.Text1140, Me.Text1141, Me.Text1142, Me.Box1145, Me.Box1146, Me.Box1147, Me.Box1148, Me.Box1149, Me.tot0, Me.tot1, Me.tot2, Me.tot3, Me.tot4, Me.tot5, Me.tot6, Me.tot7, Me.tot8, Me.tot9, Me.tot10, Me.tot11, Me.tot12, Me.tot13, Me.tot14, Me.tot15, Me.tot16, Me.tot17, Me.tot18, Me.tot19, Me.tot20, Me.tot21})
        Me.TypeIDFooter.Height = 0.9791667!
        Me.TypeIDFooter.Name = "TypeIDFooter"
        '
        'lblHourlyChildrenEnrolled
        '
        Me.lblHourlyChildrenEnrolled.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblHourlyChildrenEnrolled.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblHourlyChildrenEnrolled.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblHourlyChildrenEnrolled.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblHourlyChildrenEnrolled.Height = 0.1668333!
        Me.lblHourlyChildrenEnrolled.HyperLink = Nothing
        Me.lblHourlyChildrenEnrolled.Left = 0.042!
        Me.lblHourlyChildrenEnrolled.Name = "lblHourlyChildrenEnrolled"
        Me.lblHourlyChildrenEnrolled.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.lblHourlyChildrenEnrolled.Tag = ""
        Me.lblHourlyChildrenEnrolled.Text = " Hourly Children Enrolled"
        Me.lblHourlyChildrenEnrolled.Top = 0.8330001!
        Me.lblHourlyChildrenEnrolled.Width = 1.958333!
        '
        'lblTeachersEnrolled
        '
        Me.lblTeachersEnrolled.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTeachersEnrolled.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTeachersEnrolled.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTeachersEnrolled.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.lblTeachersEnrolled.Height = 0.1668333!
        Me.lblTeachersEnrolled.HyperLink = Nothing
        Me.lblTeachersEnrolled.Left = 0.042!
        Me.lblTeachersEnrolled.Name = "lblTeachersEnrolled"
        Me.lblTeachersEnrolled.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.lblTeachersEnrolled.Tag = ""
        Me.lblTeachersEnrolled.Text = " Total Teachers"
        Me.lblTeachersEnrolled.Top = 0.8330001!
        Me.lblTeachersEnrolled.Width = 1.958333!
        '
        'Box1096
        '
        Me.Box1096.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1096.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1096.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1096.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box1096.Height = 0.1666667!
        Me.Box1096.Left = 0.04166668!
        Me.Box1096.LineWeight = 0!
        Me.Box1096.Name = "Box1096"
        Me.Box1096.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box1096.Tag = ""
        Me.Box1096.Top = 0.6666667!
        Me.Box1096.Width = 1.958333!
        '
        'Text693
        '
        Me.Text693.DataField = "ChildTeacherName"
        Me.Text693.Height = 0.1666667!
        Me.Text693.Left = 0.08333334!
        Me.Text693.Name = "Text693"
        Me.Text693.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.Text693.Tag = ""
        Me.Text693.Text = "ChildTeacherName"
        Me.Text693.Top = 0.0!
        Me.Text693.Width = 1.916667!
        '
        'Text694
        '
        Me.Text694.Height = 0.1666667!
        Me.Text694.Left = 0.08333334!
        Me.Text694.Name = "Text694"
        Me.Text694.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: left"
        Me.Text694.Tag = ""
        Me.Text694.Text = Nothing
        Me.Text694.Top = 0.0!
        Me.Text694.Width = 1.916667!
        '
        'Text695
        '
        Me.Text695.Height = 0.1666667!
        Me.Text695.Left = 2.385417!
        Me.Text695.Name = "Text695"
        Me.Text695.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center"
        Me.Text695.Tag = "Position=1"
        Me.Text695.Text = Nothing
        Me.Text695.Top = 0.0!
        Me.Text695.Width = 0.375!
        '
        'Text696
        '
        Me.Text696.Height = 0.1666667!
        Me.Text696.Left = 2.760417!
        Me.Text696.Name = "Text696"
        Me.Text696.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center"
        Me.Text696.Tag = "Position=2"
        Me.Text696.Text = Nothing
        Me.Text696.Top = 0.0!
        Me.Text696.Width = 0.375!
        '
        'Text697
        '
        Me.Text697.Height = 0.1666667!
        Me.Text697.Left = 3.135417!
        Me.Text697.Name = "Text697"
        Me.Text697.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center"
        Me.Text697.Tag = "Position=3"
        Me.Text697.Text = Nothing
        Me.Text697.Top = 0.0!
        Me.Text697.Width = 0.375!
        '
        'Text698
        '
        Me.Text698.Height = 0.1666667!
        Me.Text698.Left = 3.510417!
        Me.Text698.Name = "Text698"
        Me.Text698.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center"
        Me.Text698.Tag = "Position=4"
        Me.Text698.Text = Nothing
        Me.Text698.Top = 0.0!
        Me.Text698.Width = 0.375!
        '
        'Text699
        '
        Me.Text699.Height = 0.1666667!
        Me.Text699.Left = 3.885417!
        Me.Text699.Name = "Text699"
        Me.Text699.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center"
        Me.Text699.Tag = "Position=5"
        Me.Text699.Text = Nothing
        Me.Text699.Top = 0.0!
        Me.Text699.Width = 0.375!
        '
        'Text700
        '
        Me.Text700.Height = 0.1666667!
        Me.Text700.Left = 4.260417!
        Me.Text700.Name = "Text700"
        Me.Text700.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center"
        Me.Text700.Tag = "Position=6"
        Me.Text700.Text = Nothing
        Me.Text700.Top = 0.0!
        Me.Text700.Width = 0.375!
        '
        'Text701
        '
        Me.Text701.Height = 0.1666667!
        Me.Text701.Left = 4.635417!
        Me.Text701.Name = "Text701"
        Me.Text701.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center"
        Me.Text701.Tag = "Position=7"
        Me.Text701.Text = Nothing
        Me.Text701.Top = 0.0!
        Me.Text701.Width = 0.375!
        '
        'Text702
        '
        Me.Text702.Height = 0.1666667!
        Me.Text702.Left = 5.010417!
        Me.Text702.Name = "Text702"
        Me.Text702.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center"
        Me.Text702.Tag = "Position=8"
        Me.Text702.Text = Nothing
        Me.Text702.Top = 0.0!
        Me.Text702.Width = 0.375!
        '
        'Text703
        '
        Me.Text703.Height = 0.1666667!
        Me.Text703.Left = 5.385417!
        Me.Text703.Name = "Text703"
        Me.Text703.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center"
        Me.Text703.Tag = "Position=9"
        Me.Text703.Text = Nothing
        Me.Text703.Top = 0.0!
        Me.Text703.Width = 0.375!
        '
        'Text704
        '
        Me.Text704.Height = 0.1666667!
        Me.Text704.Left = 5.760417!
        Me.Text704.Name = "Text704"
        Me.Text704.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center"
        Me.Text704.Tag = "Position=10"
        Me.Text704.Text = Nothing
        Me.Text704.Top = 0.0!
        Me.Text704.Width = 0.3854167!
        '
        'Text705
        '
        Me.Text705.Height = 0.1666667!
        Me.Text705.Left = 6.145833!
        Me.Text705.Name = "Text705"
        Me.Text705.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center"
        Me.Text705.Tag = "Position=11"
        Me.Text705.Text = Nothing
        Me.Text705.Top = 0.0!
        Me.Text705.Width = 0.375!
        '
        'Text706
        '
        Me.Text706.Height = 0.1666667!
        Me.Text706.Left = 6.510417!
        Me.Text706.Name = "Text706"
        Me.Text706.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center"
        Me.Text706.Tag = "Position=12"
        Me.Text706.Text = Nothing
        Me.Text706.Top = 0.0!
        Me.Text706.Width = 0.375!
        '
        'Text707
        '
        Me.Text707.Height = 0.1666667!
        Me.Text707.Left = 6.885417!
        Me.Text707.Name = "Text707"
        Me.Text707.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center"
        Me.Text707.Tag = "Position=13"
        Me.Text707.Text = Nothing
        Me.Text707.Top = 0.0!
        Me.Text707.Width = 0.375!
        '
        'Text708
        '
        Me.Text708.Height = 0.1666667!
        Me.Text708.Left = 7.260417!
        Me.Text708.Name = "Text708"
        Me.Text708.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center"
        Me.Text708.Tag = "Position=14"
        Me.Text708.Text = Nothing
        Me.Text708.Top = 0.0!
        Me.Text708.Width = 0.375!
        '
        'Text709
        '
        Me.Text709.Height = 0.1666667!
        Me.Text709.Left = 7.635417!
        Me.Text709.Name = "Text709"
        Me.Text709.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center"
        Me.Text709.Tag = "Position=15"
        Me.Text709.Text = Nothing
        Me.Text709.Top = 0.0!
        Me.Text709.Width = 0.375!
        '
        'Text710
        '
        Me.Text710.Height = 0.1666667!
        Me.Text710.Left = 8.010417!
        Me.Text710.Name = "Text710"
        Me.Text710.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center"
        Me.Text710.Tag = "Position=16"
        Me.Text710.Text = Nothing
        Me.Text710.Top = 0.0!
        Me.Text710.Width = 0.375!
        '
        'Text711
        '
        Me.Text711.Height = 0.1666667!
        Me.Text711.Left = 8.385417!
        Me.Text711.Name = "Text711"
        Me.Text711.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center"
        Me.Text711.Tag = "Position=17"
        Me.Text711.Text = Nothing
        Me.Text711.Top = 0.0!
        Me.Text711.Width = 0.375!
        '
        'Text712
        '
        Me.Text712.Height = 0.1666667!
        Me.Text712.Left = 8.760417!
        Me.Text712.Name = "Text712"
        Me.Text712.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center"
        Me.Text712.Tag = "Position=18"
        Me.Text712.Text = Nothing
        Me.Text712.Top = 0.0!
        Me.Text712.Width = 0.375!
        '
        'Text713
        '
        Me.Text713.Height = 0.1666667!
        Me.Text713.Left = 9.135417!
        Me.Text713.Name = "Text713"
        Me.Text713.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center"
        Me.Text713.Tag = "Position=19"
        Me.Text713.Text = Nothing
        Me.Text713.Top = 0.0!
        Me.Text713.Width = 0.375!
        '
        'Text714
        '
        Me.Text714.Height = 0.1666667!
        Me.Text714.Left = 9.510417!
        Me.Text714.Name = "Text714"
        Me.Text714.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center"
        Me.Text714.Tag = "Position=20"
        Me.Text714.Text = Nothing
        Me.Text714.Top = 0.0!
        Me.Text714.Width = 0.375!
        '
        'Text715
        '
        Me.Text715.Height = 0.1666667!
        Me.Text715.Left = 9.885417!
        Me.Text715.Name = "Text715"
        Me.Text715.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; tex" &
    "t-align: center"
        Me.Text715.Tag = "Position=21"
        Me.Text715.Text = Nothing
        Me.Text715.Top = 0.0!
        Me.Text715.Width = 0.375!
        '
        'Box718
        '
        Me.Box718.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box718.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box718.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box718.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box718.Height = 0.1666667!
        Me.Box718.Left = 0.04166668!
        Me.Box718.LineWeight = 0!
        Me.Box718.Name = "Box718"
        Me.Box718.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box718.Tag = ""
        Me.Box718.Top = 0.0!
        Me.Box718.Width = 1.958333!
        '
        'Box719
        '
        Me.Box719.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box719.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box719.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box719.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box719.Height = 0.1666667!
        Me.Box719.Left = 2.375!
        Me.Box719.LineWeight = 0!
        Me.Box719.Name = "Box719"
        Me.Box719.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box719.Tag = ""
        Me.Box719.Top = 0.0!
        Me.Box719.Width = 0.385417!
        '
        'Box720
        '
        Me.Box720.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box720.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box720.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box720.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box720.Height = 0.1666667!
        Me.Box720.Left = 2.760417!
        Me.Box720.LineWeight = 0!
        Me.Box720.Name = "Box720"
        Me.Box720.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box720.Tag = ""
        Me.Box720.Top = 0.0!
        Me.Box720.Width = 0.375!
        '
        'Box721
        '
        Me.Box721.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box721.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box721.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box721.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box721.Height = 0.1666667!
        Me.Box721.Left = 3.135417!
        Me.Box721.LineWeight = 0!
        Me.Box721.Name = "Box721"
        Me.Box721.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box721.Tag = ""
        Me.Box721.Top = 0.0!
        Me.Box721.Width = 0.375!
        '
        'Box722
        '
        Me.Box722.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box722.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box722.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box722.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box722.Height = 0.1666667!
        Me.Box722.Left = 3.510417!
        Me.Box722.LineWeight = 0!
        Me.Box722.Name = "Box722"
        Me.Box722.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box722.Tag = ""
        Me.Box722.Top = 0.0!
        Me.Box722.Width = 0.375!
        '
        'Box723
        '
        Me.Box723.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box723.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box723.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box723.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box723.Height = 0.1666667!
        Me.Box723.Left = 3.885417!
        Me.Box723.LineWeight = 0!
        Me.Box723.Name = "Box723"
        Me.Box723.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box723.Tag = ""
        Me.Box723.Top = 0.0!
        Me.Box723.Width = 0.375!
        '
        'Box724
        '
        Me.Box724.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box724.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box724.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box724.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box724.Height = 0.1666667!
        Me.Box724.Left = 4.260417!
        Me.Box724.LineWeight = 0!
        Me.Box724.Name = "Box724"
        Me.Box724.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box724.Tag = ""
        Me.Box724.Top = 0.0!
        Me.Box724.Width = 0.375!
        '
        'Box725
        '
        Me.Box725.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box725.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box725.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box725.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box725.Height = 0.1666667!
        Me.Box725.Left = 4.635417!
        Me.Box725.LineWeight = 0!
        Me.Box725.Name = "Box725"
        Me.Box725.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box725.Tag = ""
        Me.Box725.Top = 0.0!
        Me.Box725.Width = 0.375!
        '
        'Box726
        '
        Me.Box726.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box726.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box726.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box726.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box726.Height = 0.1666667!
        Me.Box726.Left = 5.010417!
        Me.Box726.LineWeight = 0!
        Me.Box726.Name = "Box726"
        Me.Box726.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box726.Tag = ""
        Me.Box726.Top = 0.0!
        Me.Box726.Width = 0.375!
        '
        'Box727
        '
        Me.Box727.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box727.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box727.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box727.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box727.Height = 0.1666667!
        Me.Box727.Left = 5.385417!
        Me.Box727.LineWeight = 0!
        Me.Box727.Name = "Box727"
        Me.Box727.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box727.Tag = ""
        Me.Box727.Top = 0.0!
        Me.Box727.Width = 0.375!
        '
        'Box728
        '
        Me.Box728.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box728.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box728.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box728.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box728.Height = 0.1666667!
        Me.Box728.Left = 5.760417!
        Me.Box728.LineWeight = 0!
        Me.Box728.Name = "Box728"
        Me.Box728.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box728.Tag = ""
        Me.Box728.Top = 0.0!
        Me.Box728.Width = 0.375!
        '
        'Box729
        '
        Me.Box729.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box729.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box729.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box729.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box729.Height = 0.1666667!
        Me.Box729.Left = 6.135417!
        Me.Box729.LineWeight = 0!
        Me.Box729.Name = "Box729"
        Me.Box729.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box729.Tag = ""
        Me.Box729.Top = 0.0!
        Me.Box729.Width = 0.375!
        '
        'Box730
        '
        Me.Box730.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box730.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box730.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box730.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box730.Height = 0.1666667!
        Me.Box730.Left = 6.510417!
        Me.Box730.LineWeight = 0!
        Me.Box730.Name = "Box730"
        Me.Box730.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box730.Tag = ""
        Me.Box730.Top = 0.0!
        Me.Box730.Width = 0.375!
        '
        'Box731
        '
        Me.Box731.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box731.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box731.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    End Sub

End Class
