Imports System.ComponentModel
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel
Partial Public Class FamilyReport
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.TextBox69.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8pt; font-" & _
            "weight: normal; text-align: right; ddo-char-set: 1"
        CType(Me.TextBox69, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox69.Text = "Childtermdate"
        CType(Me.TextBox69, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.1673335!
        CType(Me.TextBox69, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.08!
        Me.TextBox70.CanGrow = False
        CType(Me.TextBox70, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ProtectiveServicesDecision"
        CType(Me.TextBox70, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.TextBox70, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.667!
        CType(Me.TextBox70, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox70"
        Me.TextBox70.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8pt; font-" & _
            "weight: normal; text-align: right; ddo-char-set: 1"
        CType(Me.TextBox70, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox70.Text = "ProtectiveServices"
        CType(Me.TextBox70, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.5010001!
        CType(Me.TextBox70, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.08!
        Me.TextBox71.CanGrow = False
        CType(Me.TextBox71, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "LOADecision"
        CType(Me.TextBox71, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.TextBox71, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.667!
        CType(Me.TextBox71, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox71"
        Me.TextBox71.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8pt; font-" & _
            "weight: normal; text-align: right; ddo-char-set: 1"
        CType(Me.TextBox71, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox71.Text = "ChildLOA"
        CType(Me.TextBox71, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.6676667!
        CType(Me.TextBox71, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.08!
        Me.TextBox72.CanGrow = False
        CType(Me.TextBox72, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "LOAStartdate"
        CType(Me.TextBox72, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.TextBox72, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.935!
        CType(Me.TextBox72, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox72"
        Me.TextBox72.OutputFormat = "MM/dd/yyyy"
        Me.TextBox72.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8pt; font-" & _
            "weight: normal; text-align: right; ddo-char-set: 1"
        CType(Me.TextBox72, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox72.Text = "LOAStartdate"
        CType(Me.TextBox72, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.677!
        CType(Me.TextBox72, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.005!
        CType(Me.Label100, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.17!
        Me.Label100.HyperLink = Nothing
        CType(Me.Label100, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.82!
        CType(Me.Label100, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label100"
        Me.Label100.Style = "font-size: 8pt; font-weight: bold"
        Me.Label100.Text = "Special Needs:"
        CType(Me.Label100, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0!
        CType(Me.Label100, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.43!
        CType(Me.Label101, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.17!
        Me.Label101.HyperLink = Nothing
        CType(Me.Label101, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.82!
        CType(Me.Label101, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label101"
        Me.Label101.Style = "font-size: 8pt; font-weight: bold"
        Me.Label101.Text = "Exceptional Needs:"
        CType(Me.Label101, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.1700004!
        CType(Me.Label101, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.43!
        CType(Me.Label102, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.17!
        Me.Label102.HyperLink = Nothing
        CType(Me.Label102, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.82!
        CType(Me.Label102, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label102"
        Me.Label102.Style = "font-size: 8pt; font-weight: bold"
        Me.Label102.Text = "Sev. Handicapped:"
        CType(Me.Label102, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3400004!
        CType(Me.Label102, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.43!
        CType(Me.Label103, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1699999!
        Me.Label103.HyperLink = Nothing
        CType(Me.Label103, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.8203!
        CType(Me.Label103, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label103"
        Me.Label103.Style = "font-size: 8pt; font-weight: bold"
        Me.Label103.Text = "LOA Stop Date:"
        CType(Me.Label103, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.5003004!
        CType(Me.Label103, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.43!
        Me.TextBox73.CanGrow = False
        CType(Me.TextBox73, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "SpecialNeedsDecision"
        CType(Me.TextBox73, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.TextBox73, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.935!
        CType(Me.TextBox73, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox73"
        Me.TextBox73.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8pt; font-" & _
            "weight: normal; text-align: right; ddo-char-set: 1"
        CType(Me.TextBox73, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox73.Text = "SpecialNeeds"
        CType(Me.TextBox73, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.799796E-07!
        CType(Me.TextBox73, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.9660034!
        Me.TextBox74.CanGrow = False
        CType(Me.TextBox74, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ExceptionalNeedsDecision"
        CType(Me.TextBox74, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.TextBox74, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.935!
        CType(Me.TextBox74, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox74"
        Me.TextBox74.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8pt; font-" & _
            "weight: normal; text-align: right; ddo-char-set: 1"
        CType(Me.TextBox74, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox74.Text = "ExceptionalNeeds"
        CType(Me.TextBox74, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.166667!
        CType(Me.TextBox74, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.9660034!
        Me.TextBox75.CanGrow = False
        CType(Me.TextBox75, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "SeverelyHandicappedDecision"
        CType(Me.TextBox75, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.TextBox75, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.935!
        CType(Me.TextBox75, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox75"
        Me.TextBox75.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8pt; font-" & _
            "weight: normal; text-align: right; ddo-char-set: 1"
        CType(Me.TextBox75, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox75.Text = "SeverelyHandicapped"
        CType(Me.TextBox75, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3333337!
        CType(Me.TextBox75, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.9660034!
        Me.TextBox76.CanGrow = False
        CType(Me.TextBox76, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "LOAStopDate"
        CType(Me.TextBox76, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.TextBox76, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.935!
        CType(Me.TextBox76, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox76"
        Me.TextBox76.OutputFormat = "MM/dd/yyyy"
        Me.TextBox76.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8pt; font-" & _
            "weight: normal; text-align: right; ddo-char-set: 1"
        CType(Me.TextBox76, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox76.Text = "LOAStopDate"
        CType(Me.TextBox76, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.5000002!
        CType(Me.TextBox76, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.9660034!
        Me.ChildInfo.CanGrow = False
        CType(Me.ChildInfo, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "=ChildID + "" - "" + LastName.Trim() + "", "" + FirstName"
        CType(Me.ChildInfo, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1667!
        CType(Me.ChildInfo, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.154!
        CType(Me.ChildInfo, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "ChildInfo"
        Me.ChildInfo.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8pt; font-w" & _
            "eight: normal; text-align: left; white-space: nowrap; ddo-char-set: 1"
        CType(Me.ChildInfo, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.ChildInfo.Text = "=ChildID + "" - "" + LastName.Trim() + "", "" + FirstName"
        CType(Me.ChildInfo, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 3.799796E-07!
        CType(Me.ChildInfo, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 2.5833!
        CType(Me.Label116, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.17!
        Me.Label116.HyperLink = Nothing
        CType(Me.Label116, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.7657!
        CType(Me.Label116, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label116"
        Me.Label116.Style = "font-size: 8pt; font-weight: bold"
        Me.Label116.Text = "School:"
        CType(Me.Label116, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.918!
        CType(Me.Label116, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.274!
        CType(Me.Label117, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.17!
        Me.Label117.HyperLink = Nothing
        CType(Me.Label117, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.766!
        CType(Me.Label117, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label117"
        Me.Label117.Style = "font-size: 8pt; font-weight: bold"
        Me.Label117.Text = "Race:"
        CType(Me.Label117, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.2586!
        CType(Me.Label117, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.274!
        CType(Me.Label118, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.17!
        Me.Label118.HyperLink = Nothing
        CType(Me.Label118, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.766!
        CType(Me.Label118, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label118"
        Me.Label118.Style = "font-size: 8pt; font-weight: bold"
        Me.Label118.Text = "Ethnicity:"
        CType(Me.Label118, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.092!
        CType(Me.Label118, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.274!
        Me.TextBox3.CanGrow = False
        CType(Me.TextBox3, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "SchoolName"
        CType(Me.TextBox3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1667!
        CType(Me.TextBox3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.307!
        CType(Me.TextBox3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox3"
        Me.TextBox3.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8pt; font-" & _
            "weight: normal; text-align: left; white-space: nowrap; ddo-char-set: 1"
        CType(Me.TextBox3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.TextBox3.Text = "SchoolName"
        CType(Me.TextBox3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.918!
        CType(Me.TextBox3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 4.628!
        Me.TextBox4.CanGrow = False
        CType(Me.TextBox4, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ChildEthnicity"
        CType(Me.TextBox4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1667!
        CType(Me.TextBox4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.307!
        CType(Me.TextBox4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox4"
        Me.TextBox4.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8pt; font-" & _
            "weight: normal; text-align: left; ddo-char-set: 1"
        CType(Me.TextBox4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.TextBox4.Text = "ChildEthnicity"
        CType(Me.TextBox4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.092!
        CType(Me.TextBox4, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 4.614!
        CType(Me.TextBox5, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Race"
        CType(Me.TextBox5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1667!
        CType(Me.TextBox5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.307!
        CType(Me.TextBox5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox5"
        Me.TextBox5.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8pt; font-" & _
            "weight: normal; text-align: left; white-space: nowrap; ddo-char-set: 1"
        CType(Me.TextBox5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.TextBox5.Text = "ChildRace"
        CType(Me.TextBox5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 1.2586!
        CType(Me.TextBox5, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 4.6147!
        Me.ChildID.CanGrow = False
        CType(Me.ChildID, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ChildID"
        CType(Me.ChildID, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.ChildID, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.9040002!
        CType(Me.ChildID, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "ChildID"
        Me.ChildID.OutputFormat = ""
        Me.ChildID.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8pt; font-w" & _
            "eight: normal; text-align: left; ddo-char-set: 1"
        CType(Me.ChildID, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.ChildID.Text = "ChildID"
        CType(Me.ChildID, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.1670004!
        CType(Me.ChildID, GrapeCity.ActiveReports.SectionReportModel.ARControl).Visible = False
        CType(Me.ChildID, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.0!
        CType(Me.Line3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0.167!
        Me.Line3.LineWeight = 1.0!
        CType(Me.Line3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line3"
        CType(Me.Line3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0!
        CType(Me.Line3, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 9.7433!
        Me.Line3.X1 = 0.167!
        Me.Line3.X2 = 9.9103!
        Me.Line3.Y1 = 0!
        Me.Line3.Y2 = 0!
        CType(Me.Label127, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.17!
        Me.Label127.HyperLink = Nothing
        CType(Me.Label127, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.625!
        CType(Me.Label127, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label127"
        Me.Label127.Style = "font-size: 8pt; font-weight: bold"
        Me.Label127.Text = "Child Term Reason:"
        CType(Me.Label127, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.33!
        CType(Me.Label127, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.15!
        Me.TextBox15.CanGrow = False
        CType(Me.TextBox15, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ChildTermReason"
        CType(Me.TextBox15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.TextBox15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.666999!
        CType(Me.TextBox15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox15"
        Me.TextBox15.OutputFormat = ""
        Me.TextBox15.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8pt; font-" & _
            "weight: normal; text-align: right; ddo-char-set: 1"
        CType(Me.TextBox15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox15.Text = "ChildTermReason"
        CType(Me.TextBox15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.3303334!
        CType(Me.TextBox15, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.08!
        Me.ChildIDFooter.Height = 0.0!
        CType(Me.ChildIDFooter, GrapeCity.ActiveReports.SectionReportModel.Section).Name = "ChildIDFooter"
        CType(Me.ProgramIDHeader, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label104, Me.TextBox80, Me.TextBox81, Me.Label105, Me.Line1})
        Me.ProgramIDHeader.DataField = "ProgramID"
        CType(Me.ProgramIDHeader, GrapeCity.ActiveReports.SectionReportModel.Section).Name = "ProgramIDHeader"
        CType(Me.Label104, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.17!
        Me.Label104.HyperLink = Nothing
        CType(Me.Label104, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.7917!
        CType(Me.Label104, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label104"
        Me.Label104.Style = "font-size: 8pt; font-weight: bold"
        Me.Label104.Text = "Program ID:"
        CType(Me.Label104, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0833!
        CType(Me.Label104, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.7292!
        CType(Me.TextBox80, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ProgramID"
        CType(Me.TextBox80, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1667!
        CType(Me.TextBox80, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.333!
        CType(Me.TextBox80, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox80"
        Me.TextBox80.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8pt; font-" & _
            "weight: normal; text-align: left; ddo-char-set: 1"
        CType(Me.TextBox80, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox80.Text = "ProgramID"
        CType(Me.TextBox80, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0833!
        CType(Me.TextBox80, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.0!
        CType(Me.TextBox81, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Programname"
        CType(Me.TextBox81, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.TextBox81, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.5417!
        CType(Me.TextBox81, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox81"
        Me.TextBox81.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8pt; font-" & _
            "weight: normal; text-align: left; white-space: nowrap; ddo-char-set: 1"
        CType(Me.TextBox81, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.TextBox81.Text = "Programname"
        CType(Me.TextBox81, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0833!
        CType(Me.TextBox81, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.625!
        CType(Me.Label105, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1667!
        Me.Label105.HyperLink = Nothing
        CType(Me.Label105, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.625!
        CType(Me.Label105, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label105"
        Me.Label105.Style = "font-size: 8pt; font-weight: bold"
        Me.Label105.Text = "Program Name:"
        CType(Me.Label105, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0833!
        CType(Me.Label105, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.9167!
        CType(Me.Line1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.733!
        Me.Line1.LineWeight = 1.0!
        CType(Me.Line1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line1"
        CType(Me.Line1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.083!
        CType(Me.Line1, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.181002!
        Me.Line1.X1 = 2.733!
        Me.Line1.X2 = 9.914001!
        Me.Line1.Y1 = 0.083!
        Me.Line1.Y2 = 0.083!
        Me.ProgramIDFooter.Height = 0.0!
        CType(Me.ProgramIDFooter, GrapeCity.ActiveReports.SectionReportModel.Section).Name = "ProgramIDFooter"
        CType(Me.ScheduleIDHeader, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Label106, Me.Label107, Me.Label108, Me.Label109, Me.Label110, Me.Label111, Me.Label112, Me.TextBox82, Me.TextBox83, Me.TextBox84, Me.TextBox85, Me.TextBox86, Me.TextBox87, Me.TextBox88, Me.Line2, Me.Label122, Me.TextBox9})
        Me.ScheduleIDHeader.DataField = "ScheduleID"
        Me.ScheduleIDHeader.Height = 0.5867!
        CType(Me.ScheduleIDHeader, GrapeCity.ActiveReports.SectionReportModel.Section).Name = "ScheduleIDHeader"
        CType(Me.Label106, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1667!
        Me.Label106.HyperLink = Nothing
        CType(Me.Label106, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.7917!
        CType(Me.Label106, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label106"
        Me.Label106.Style = "font-size: 8pt; font-weight: bold"
        Me.Label106.Text = "Schedule ID:"
        CType(Me.Label106, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0833!
        CType(Me.Label106, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.7292!
        CType(Me.Label107, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1667!
        Me.Label107.HyperLink = Nothing
        CType(Me.Label107, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.7917!
        CType(Me.Label107, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label107"
        Me.Label107.Style = "font-size: 8pt; font-weight: bold"
        Me.Label107.Text = "Agency Owned Center:"
        CType(Me.Label107, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.25!
        CType(Me.Label107, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.4167!
        CType(Me.Label108, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1667!
        Me.Label108.HyperLink = Nothing
        CType(Me.Label108, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.625!
        CType(Me.Label108, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label108"
        Me.Label108.Style = "font-size: 8pt; font-weight: bold"
        Me.Label108.Text = "Provider:"
        CType(Me.Label108, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0833!
        CType(Me.Label108, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.5417!
        CType(Me.Label109, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1667!
        Me.Label109.HyperLink = Nothing
        CType(Me.Label109, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.625!
        CType(Me.Label109, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label109"
        Me.Label109.Style = "font-size: 8pt; font-weight: bold"
        Me.Label109.Text = "Provider ID:"
        CType(Me.Label109, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.25!
        CType(Me.Label109, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.6875!
        CType(Me.Label110, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1667!
        Me.Label110.HyperLink = Nothing
        CType(Me.Label110, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 5.625!
        CType(Me.Label110, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label110"
        Me.Label110.Style = "font-size: 8pt; font-weight: bold"
        Me.Label110.Text = "Provider Type:"
        CType(Me.Label110, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.4167!
        CType(Me.Label110, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 0.8333!
        CType(Me.Label111, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.17!
        Me.Label111.HyperLink = Nothing
        CType(Me.Label111, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.8333!
        CType(Me.Label111, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label111"
        Me.Label111.Style = "font-size: 8pt; font-weight: bold"
        Me.Label111.Text = "Start Date:"
        CType(Me.Label111, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0833!
        CType(Me.Label111, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.0!
        CType(Me.Label112, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.17!
        Me.Label112.HyperLink = Nothing
        CType(Me.Label112, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 7.8333!
        CType(Me.Label112, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label112"
        Me.Label112.Style = "font-size: 8pt; font-weight: bold"
        Me.Label112.Text = "Stop Date:"
        CType(Me.Label112, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.25!
        CType(Me.Label112, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.0!
        Me.TextBox82.CanGrow = False
        CType(Me.TextBox82, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ScheduleID"
        CType(Me.TextBox82, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1667!
        CType(Me.TextBox82, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.3333!
        CType(Me.TextBox82, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox82"
        Me.TextBox82.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8pt; font-" & _
            "weight: normal; text-align: right; ddo-char-set: 1"
        CType(Me.TextBox82, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox82.Text = "ScheduleID"
        CType(Me.TextBox82, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0833!
        CType(Me.TextBox82, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.0!
        Me.TextBox83.CanGrow = False
        CType(Me.TextBox83, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "AgencyOwnedCenterDecision"
        CType(Me.TextBox83, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1667!
        CType(Me.TextBox83, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.333!
        CType(Me.TextBox83, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox83"
        Me.TextBox83.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8pt; font-" & _
            "weight: normal; text-align: right; white-space: nowrap; ddo-char-set: 1"
        CType(Me.TextBox83, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox83.Text = "AgencyOwnedCenter"
        CType(Me.TextBox83, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.25!
        CType(Me.TextBox83, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.0!
        CType(Me.TextBox84, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ProviderName"
        CType(Me.TextBox84, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.TextBox84, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.233!
        CType(Me.TextBox84, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox84"
        Me.TextBox84.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8pt; font-" & _
            "weight: normal; text-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wra" & _
            "p-mode: nowrap"
        CType(Me.TextBox84, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox84.Text = "Provider"
        CType(Me.TextBox84, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0833!
        CType(Me.TextBox84, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.4336!
        Me.TextBox85.CanGrow = False
        CType(Me.TextBox85, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ProviderID"
        CType(Me.TextBox85, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1667!
        CType(Me.TextBox85, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.542!
        CType(Me.TextBox85, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox85"
        Me.TextBox85.Style = "color: Black; font-family: Arial; font-size: 8pt; font-weight: normal; text-align:" & _
            " left; ddo-char-set: 1"
        CType(Me.TextBox85, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox85.Text = "ProviderID"
        CType(Me.TextBox85, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.25!
        CType(Me.TextBox85, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.1247!
        Me.TextBox86.CanGrow = False
        CType(Me.TextBox86, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ProviderType"
        CType(Me.TextBox86, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.TextBox86, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 6.5417!
        CType(Me.TextBox86, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox86"
        Me.TextBox86.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8pt; font-" & _
            "weight: normal; text-align: left; ddo-char-set: 1"
        CType(Me.TextBox86, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox86.Text = "ProviderType"
        CType(Me.TextBox86, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.4167!
        CType(Me.TextBox86, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 3.4167!
        Me.TextBox87.CanGrow = False
        CType(Me.TextBox87, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "Startdate"
        CType(Me.TextBox87, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.TextBox87, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.9583!
        CType(Me.TextBox87, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox87"
        Me.TextBox87.OutputFormat = "MM/dd/yyyy"
        Me.TextBox87.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8pt; font-" & _
            "weight: normal; text-align: right; ddo-char-set: 1"
        CType(Me.TextBox87, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox87.Text = "Startdate"
        CType(Me.TextBox87, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.0833!
        CType(Me.TextBox87, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.0!
        Me.TextBox88.CanGrow = False
        CType(Me.TextBox88, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "STopDate"
        CType(Me.TextBox88, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1666667!
        CType(Me.TextBox88, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 8.9583!
        CType(Me.TextBox88, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox88"
        Me.TextBox88.OutputFormat = "MM/dd/yyyy"
        Me.TextBox88.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8pt; font-" & _
            "weight: normal; text-align: right; ddo-char-set: 1"
        CType(Me.TextBox88, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = "SourceCriteria=IncomeTotalFrom;DataType=5"
        Me.TextBox88.Text = "STopDate"
        CType(Me.TextBox88, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.25!
        CType(Me.TextBox88, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.0!
        CType(Me.Line2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.0!
        CType(Me.Line2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.733!
        Me.Line2.LineWeight = 1.0!
        CType(Me.Line2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Line2"
        CType(Me.Line2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.04!
        CType(Me.Line2, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 7.177!
        Me.Line2.X1 = 2.733!
        Me.Line2.X2 = 9.91!
        Me.Line2.Y1 = 0.04!
        Me.Line2.Y2 = 0.04!
        CType(Me.Label122, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.17!
        Me.Label122.HyperLink = Nothing
        CType(Me.Label122, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 2.804!
        CType(Me.Label122, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "Label122"
        Me.Label122.Style = "font-size: 8pt; font-weight: bold"
        Me.Label122.Text = "Classroom:"
        CType(Me.Label122, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.413!
        CType(Me.Label122, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.274!
        Me.TextBox9.CanGrow = False
        CType(Me.TextBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).DataField = "ClassroomName"
        CType(Me.TextBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.1667!
        CType(Me.TextBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 4.32!
        CType(Me.TextBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "TextBox9"
        Me.TextBox9.Style = "background-color: White; color: Black; font-family: Arial; font-size: 8pt; font-" & _
            "weight: normal; text-align: left; white-space: nowrap; ddo-char-set: 1"
        CType(Me.TextBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Tag = ""
        Me.TextBox9.Text = "ClassroomName"
        CType(Me.TextBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.42!
        CType(Me.TextBox9, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 1.013!
        Me.ScheduleIDFooter.Height = 0.0!
        CType(Me.ScheduleIDFooter, GrapeCity.ActiveReports.SectionReportModel.Section).Name = "ScheduleIDFooter"
        CType(Me.ScheduleIDFooter, GrapeCity.ActiveReports.SectionReportModel.Section).Visible = False
        Me.SortOrderIDHeader.DataField = "SortOrderID"
        Me.SortOrderIDHeader.Height = 0.0!
        CType(Me.SortOrderIDHeader, GrapeCity.ActiveReports.SectionReportModel.Section).Name = "SortOrderIDHeader"
        Me.SortOrderIDFooter.Height = 0.0!
        CType(Me.SortOrderIDFooter, GrapeCity.ActiveReports.SectionReportModel.Section).Name = "SortOrderIDFooter"
        Me.PrimaryLastNameHeader.DataField = "PrimaryLastName"
        Me.PrimaryLastNameHeader.Height = 0.0!
        CType(Me.PrimaryLastNameHeader, GrapeCity.ActiveReports.SectionReportModel.Section).Name = "PrimaryLastNameHeader"
        Me.PrimaryLastNameFooter.Height = 0.0!
        CType(Me.PrimaryLastNameFooter, GrapeCity.ActiveReports.SectionReportModel.Section).Name = "PrimaryLastNameFooter"
        Me.LastNameHeader.DataField = "LastName"
        Me.LastNameHeader.Height = 0.0!
        CType(Me.LastNameHeader, GrapeCity.ActiveReports.SectionReportModel.Section).Name = "LastNameHeader"
        Me.LastNameFooter.Height = 0.0!
        CType(Me.LastNameFooter, GrapeCity.ActiveReports.SectionReportModel.Section).Name = "LastNameFooter"
        CType(Me.FamilyEmploymentHeader, GrapeCity.ActiveReports.SectionReportModel.Section).BackColor = System.Drawing.Color.Silver
        CType(Me.FamilyEmploymentHeader, GrapeCity.ActiveReports.SectionReportModel.Section).Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.subEmployment})
        Me.FamilyEmploymentHeader.Height = 0.437!
        CType(Me.FamilyEmploymentHeader, GrapeCity.ActiveReports.SectionReportModel.Section).Name = "FamilyEmploymentHeader"
        Me.subEmployment.CloseBorder = False
        CType(Me.subEmployment, GrapeCity.ActiveReports.SectionReportModel.ARControl).Height = 0.333!
        CType(Me.subEmployment, GrapeCity.ActiveReports.SectionReportModel.ARControl).Left = 0!
        CType(Me.subEmployment, GrapeCity.ActiveReports.SectionReportModel.ARControl).Name = "subEmployment"
        Me.subEmployment.Report = Nothing
        Me.subEmployment.ReportName = "rptFamily_Employment"
        CType(Me.subEmployment, GrapeCity.ActiveReports.SectionReportModel.ARControl).Top = 0.029!
        CType(Me.subEmployment, GrapeCity.ActiveReports.SectionReportModel.ARControl).Width = 10.0!
        Me.FirstNameFooter.Height = 0.0!
        CType(Me.FirstNameFooter, GrapeCity.ActiveReports.SectionReportModel.Section).Name = "FirstNameFooter"
        Me.StartDateHeader.DataField = "StartDate"
        Me.StartDateHeader.Height = 0.0!
        CType(Me.StartDateHeader, GrapeCity.ActiveReports.SectionReportModel.Section).Name = "StartDateHeader"
        Me.StartDateFooter.Height = 0.0!
        CType(Me.StartDateFooter, GrapeCity.ActiveReports.SectionReportModel.Section).Name = "StartDateFooter"
        Me.PageSettings.Margins.Bottom = 0.5!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.5!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 11.0!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 10.022!
        Me.Sections.Add(Me.ReportHeader)
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.CriteriaHeader)
        Me.Sections.Add(Me.SortOrderIDHeader)
        Me.Sections.Add(Me.PrimaryLastNameHeader)
        Me.Sections.Add(Me.FamilyIDHeader)
        Me.Sections.Add(Me.FamilyEmploymentHeader)
        Me.Sections.Add(Me.LastNameHeader)
        Me.Sections.Add(Me.ChildIDHeader)
        Me.Sections.Add(Me.ProgramIDHeader)
        Me.Sections.Add(Me.StartDateHeader)
        Me.Sections.Add(Me.ScheduleIDHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.ScheduleIDFooter)
        Me.Sections.Add(Me.StartDateFooter)
        Me.Sections.Add(Me.ProgramIDFooter)
        Me.Sections.Add(Me.ChildIDFooter)
        Me.Sections.Add(Me.LastNameFooter)
        Me.Sections.Add(Me.FirstNameFooter)
        Me.Sections.Add(Me.FamilyIDFooter)
        Me.Sections.Add(Me.PrimaryLastNameFooter)
        Me.Sections.Add(Me.SortOrderIDFooter)
        Me.Sections.Add(Me.CriteriaFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.Sections.Add(Me.ReportFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-siz" &
                    "e: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" &
                    "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.lblTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPageNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPrintDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDateHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text166, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label167, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text171, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label172, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbDivision, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProviderID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFirstServedDateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFirstServedDateTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCertStartFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCertStartTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCertStopFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCertStopTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyTermFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFamilyTermTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRankFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSizeFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIncomeTotalFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIncomeTotalTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildAgeStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildAgeStop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildTermDateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildTermDateTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildLOAStartDateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildLOAStartTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtScheduleEffectiveDateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProgramID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRankTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSizeTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTANF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEthnicityID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ethnicity_Label, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNativeLanguageID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCurrentFeeEffectiveDateFrom, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
