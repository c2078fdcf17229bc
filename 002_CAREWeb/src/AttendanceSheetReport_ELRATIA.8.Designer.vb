Imports System.ComponentModel
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class AttendanceSheetReport_ELRATIA
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim resources As ComponentResourceManager = New ComponentResourceManager(GetType(AttendanceSheetReport_ELRATIA))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        '
        'Line960
        '
        Me.Line960.Left = 1.958333!
        Me.Line960.LineWeight = 0!
        Me.Line960.Name = "Line960"
        Me.Line960.Tag = ""
        Me.Line960.Top = 2.791667!
        Me.Line960.Width = 1.75!
        Me.Line960.X1 = 1.958333!
        Me.Line960.X2 = 3.708333!
        Me.Line960.Y1 = 2.791667!
        Me.Line960.Y2 = 2.791667!
        '
        'Line963
        '
        Me.Line963.Height = 0!
        Me.Line963.Left = 3.833333!
        Me.Line963.LineWeight = 0!
        Me.Line963.Name = "Line963"
        Me.Line963.Tag = ""
        Me.Line963.Top = 2.791667!
        Me.Line963.Width = 1.75!
        Me.Line963.X1 = 3.833333!
        Me.Line963.X2 = 5.583333!
        Me.Line963.Y1 = 2.791667!
        Me.Line963.Y2 = 2.791667!
        '
        'SortByLastNameHeader
        '
        Me.SortByLastNameHeader.DataField = "SortByLastName"
        Me.SortByLastNameHeader.Height = 0!
        Me.SortByLastNameHeader.Name = "SortByLastNameHeader"
        '
        'SortByLastNameFooter
        '
        Me.SortByLastNameFooter.Height = 0!
        Me.SortByLastNameFooter.Name = "SortByLastNameFooter"
        '
        'SortByFirstNameHeader
        '
        Me.SortByFirstNameHeader.DataField = "SortByFirstName"
        Me.SortByFirstNameHeader.Height = 0!
        Me.SortByFirstNameHeader.Name = "SortByFirstNameHeader"
        '
        'SortByFirstNameFooter
        '
        Me.SortByFirstNameFooter.Height = 0!
        Me.SortByFirstNameFooter.Name = "SortByFirstNameFooter"
        '
        'ProviderNameHeader
        '
        Me.ProviderNameHeader.DataField = "ProviderName"
        Me.ProviderNameHeader.Height = 0!
        Me.ProviderNameHeader.Name = "ProviderNameHeader"
        '
        'ProviderNameFooter
        '
        Me.ProviderNameFooter.Height = 0!
        Me.ProviderNameFooter.Name = "ProviderNameFooter"
        '
        'ChildIDHeader
        '
        Me.ChildIDHeader.DataField = "ChildID"
        Me.ChildIDHeader.Height = 0!
        Me.ChildIDHeader.Name = "ChildIDHeader"
        '
        'ChildIDFooter
        '
        Me.ChildIDFooter.Height = 0!
        Me.ChildIDFooter.Name = "ChildIDFooter"
        '
        'AttendanceSheetReport_ELRATIA
        '
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReports" &
        "2000.mdb"
        OleDBDataSource1.SQL = "Select * from [qrptTimeSheet_ELRATIA]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.25!
        Me.PageSettings.Margins.Left = 0.5!
        Me.PageSettings.Margins.Right = 0.5!
        Me.PageSettings.Margins.Top = 0.3!
        Me.PageSettings.PaperHeight = 11!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 7.5!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.SortByLastNameHeader)
        Me.Sections.Add(Me.SortByFirstNameHeader)
        Me.Sections.Add(Me.ProviderNameHeader)
        Me.Sections.Add(Me.ProviderIDHeader)
        Me.Sections.Add(Me.ChildIDHeader)
        Me.Sections.Add(Me.ProgramIDHeader)
        Me.Sections.Add(Me.SignatureHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.SignatureFooter)
        Me.Sections.Add(Me.ProgramIDFooter)
        Me.Sections.Add(Me.ChildIDFooter)
        Me.Sections.Add(Me.ProviderIDFooter)
        Me.Sections.Add(Me.ProviderNameFooter)
        Me.Sections.Add(Me.SortByFirstNameFooter)
        Me.Sections.Add(Me.SortByLastNameFooter)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; f" & "ont-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" & "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label695, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label696, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label697, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label698, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label699, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label700, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label701, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label702, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label703, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label704, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label705, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label706, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label707, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label708, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label709, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label710, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label711, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label712, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label713, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label714, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label715, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label716, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label717, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label718, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label719, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label720, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label721, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label722, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label723, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label724, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label725, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProviderName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text760, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text761, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text448, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label590, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text471, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label591, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label592, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text588, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label620, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label619, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label618, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label617, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label616, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label615, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label614, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label583, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text575, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text446, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text447, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text573, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text574, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text581, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label582, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label584, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label585, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label595, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label596, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label597, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label598, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label599, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text600, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text601, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text602, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text604, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text605, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label606, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label607, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label608, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label609, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label610, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text611, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text612, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text613, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text992, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label993, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text994, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label995, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label983, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label969, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label970, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label971, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label972, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label973, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label974, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label975, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label976, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label977, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label980, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label979, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label927, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label955, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label956, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label958, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label959, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label962, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label961, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text964, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Text965, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label990, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label950, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label949, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label937, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label936, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label935, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label934, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label933, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label932, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label991, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label926, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label925, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label924, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label923, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label920, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label942, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label943, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label944, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label945, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label951, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label952, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label953, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub


End Class
