Partial Public Class FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST115
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_TALREVANArmenian_ST115))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource()
        Me.Line269.LineWeight = 0!
        Me.Line269.Name = "Line269"
        Me.Line269.Tag = ""
        Me.Line269.Top = 3!
        Me.Line269.Width = 0!
        Me.Line269.X1 = 3.072833!
        Me.Line269.X2 = 3.072833!
        Me.Line269.Y1 = 3!
        Me.Line269.Y2 = 3.208333!
        Me.Line270.Height = 0!
        Me.Line270.Left = 2.781167!
        Me.Line270.LineWeight = 0!
        Me.Line270.Name = "Line270"
        Me.Line270.Tag = ""
        Me.Line270.Top = 3.208333!
        Me.Line270.Width = 0.291666!
        Me.Line270.X1 = 2.781167!
        Me.Line270.X2 = 3.072833!
        Me.Line270.Y1 = 3.208333!
        Me.Line270.Y2 = 3.208333!
        Me.Line271.Height = 0.208333!
        Me.Line271.Left = 3.072833!
        Me.Line271.LineWeight = 0!
        Me.Line271.Name = "Line271"
        Me.Line271.Tag = ""
        Me.Line271.Top = 2.541667!
        Me.Line271.Width = 0!
        Me.Line271.X1 = 3.072833!
        Me.Line271.X2 = 3.072833!
        Me.Line271.Y1 = 2.541667!
        Me.Line271.Y2 = 2.75!
        Me.Line272.Height = 0!
        Me.Line272.Left = 2.781167!
        Me.Line272.LineWeight = 0!
        Me.Line272.Name = "Line272"
        Me.Line272.Tag = ""
        Me.Line272.Top = 2.541667!
        Me.Line272.Width = 0.291666!
        Me.Line272.X1 = 2.781167!
        Me.Line272.X2 = 3.072833!
        Me.Line272.Y1 = 2.541667!
        Me.Line272.Y2 = 2.541667!
        Me.Text281.CanGrow = False
        Me.Text281.DataField = "FamilyName"
        Me.Text281.Height = 0.1666667!
        Me.Text281.Left = 0.1978333!
        Me.Text281.Name = "Text281"
        Me.Text281.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-a" &
    "lign: left; white-space: nowrap"
        Me.Text281.Tag = ""
        Me.Text281.Text = "FamilyName"
        Me.Text281.Top = 2.583333!
        Me.Text281.Width = 2.833333!
        Me.Text282.CanGrow = False
        Me.Text282.DataField = "StreetAddress"
        Me.Text282.Height = 0.1666667!
        Me.Text282.Left = 0.1978333!
        Me.Text282.Name = "Text282"
        Me.Text282.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-a" &
    "lign: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text282.Tag = ""
        Me.Text282.Text = "StreetAddress"
        Me.Text282.Top = 2.791667!
        Me.Text282.Width = 2.833333!
        Me.Text283.CanGrow = False
        Me.Text283.DataField = "CityStateZip"
        Me.Text283.Height = 0.1666667!
        Me.Text283.Left = 0.1978333!
        Me.Text283.Name = "Text283"
        Me.Text283.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-a" &
    "lign: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.Text283.Tag = ""
        Me.Text283.Text = "=([CityState]) & "" "" & (FormatField([ZipCode],""ZipCode""))"
        Me.Text283.Top = 3.0!
        Me.Text283.Width = 2.833333!
        Me.rtbNOAText.AutoReplaceFields = True
        Me.rtbNOAText.CanGrow = False
        Me.rtbNOAText.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.rtbNOAText.Height = 1.293!
        Me.rtbNOAText.Left = 0.222!
        Me.rtbNOAText.Name = "rtbNOAText"
        Me.rtbNOAText.RTF = resources.GetString("rtbNOAText.RTF")
        Me.rtbNOAText.Top = 0.719!
        Me.rtbNOAText.Width = 3.601166!
        Me.Label261.Height = 0.4996669!
        Me.Label261.HyperLink = Nothing
        Me.Label261.Left = 4.204!
        Me.Label261.Name = "Label261"
        Me.Label261.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label261.Tag = ""
        Me.Label261.Text = "Հարցե՞ր  Զանգահարեք աշխատակազմին վերոնշյալ գործակալությունում: Դուք նույնպես կարող" &
    " եք զանգահարել, եթե կարծում եք որ այս ծանուցումը սխալ է:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label261.Top = 2.365!
        Me.Label261.Width = 3.916667!
        Me.Label262.Height = 0.4786673!
        Me.Label262.HyperLink = Nothing
        Me.Label262.Left = 4.204!
        Me.Label262.Name = "Label262"
        Me.Label262.Style = "color: Black; font-weight: normal; text-align: left"
        Me.Label262.Tag = ""
        Me.Label262.Text = "Նահանգային լսում. Եթե կարծում եք որ այս գործողությունը սխալ է, կարող եք խնդրել լսու" &
    "մ: Այս էջի հետևի մասը բացատրում է ինչպես անել այն:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label262.Top = 2.906332!
        Me.Label262.Width = 3.916667!
        Me.TextBox7.CanGrow = False
        Me.TextBox7.DataField = "AgencyCityStateZip"
        Me.TextBox7.Height = 0.1666667!
        Me.TextBox7.Left = 5.062335!
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-a" &
    "lign: left"
        Me.TextBox7.Tag = ""
        Me.TextBox7.Text = "AgencyCityStateZip"
        Me.TextBox7.Top = 2.177083!
        Me.TextBox7.Width = 2.583333!
        Me.TextBox8.CanGrow = False
        Me.TextBox8.DataField = "AgencyStreetAddress"
        Me.TextBox8.Height = 0.1666667!
        Me.TextBox8.Left = 5.062335!
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-a" &
    "lign: left"
        Me.TextBox8.Tag = ""
        Me.TextBox8.Text = "AgencyStreetAddress"
        Me.TextBox8.Top = 1.96875!
        Me.TextBox8.Width = 2.583333!
        Me.TextBox9.DataField = "AgencyExtension"
        Me.TextBox9.Height = 0.1666667!
        Me.TextBox9.Left = 5.062335!
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-a" &
    "lign: left"
        Me.TextBox9.Tag = ""
        Me.TextBox9.Text = "AgencyExtension"
        Me.TextBox9.Top = 1.760417!
        Me.TextBox9.Width = 0.625!
        Me.TextBox10.CanGrow = False
        Me.TextBox10.DataField = "AgencyPhone"
        Me.TextBox10.Height = 0.1666667!
        Me.TextBox10.Left = 5.062335!
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-a" &
    "lign: left"
        Me.TextBox10.Tag = ""
        Me.TextBox10.Text = "=FormatField([AgencyPhone],""PhoneNumber"")"
        Me.TextBox10.Top = 1.5!
        Me.TextBox10.Width = 2.583333!
        Me.TextBox11.CanGrow = False
        Me.TextBox11.DataField = "AgencyName"
        Me.TextBox11.Height = 0.1666667!
        Me.TextBox11.Left = 5.25!
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-a" &
    "lign: left; white-space: nowrap"
        Me.TextBox11.Tag = ""
        Me.TextBox11.Text = "AgencyName"
        Me.TextBox11.Top = 1.291667!
        Me.TextBox11.Width = 2.395667!
        Me.TextBox12.CanGrow = False
        Me.TextBox12.DataField = "SpecialistName"
        Me.TextBox12.Height = 0.1666667!
        Me.TextBox12.Left = 5.531!
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-a" &
    "lign: left; white-space: nowrap"
        Me.TextBox12.Tag = ""
        Me.TextBox12.Text = "SpecialistName"
        Me.TextBox12.Top = 0.875!
        Me.TextBox12.Width = 2.114667!
        Me.TextBox13.CanGrow = False
        Me.TextBox13.DataField = "CaseNumber"
        Me.TextBox13.Height = 0.1666667!
        Me.TextBox13.Left = 5.062335!
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-a" &
    "lign: left"
        Me.TextBox13.Tag = ""
        Me.TextBox13.Text = "CaseNumber"
        Me.TextBox13.Top = 0.6666665!
        Me.TextBox13.Width = 2.583333!
        Me.TextBox14.CanGrow = False
        Me.TextBox14.DataField = "FamilyName"
        Me.TextBox14.Height = 0.1666667!
        Me.TextBox14.Left = 5.062335!
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-a" &
    "lign: left; white-space: nowrap"
        Me.TextBox14.Tag = ""
        Me.TextBox14.Text = "FamilyName"
        Me.TextBox14.Top = 0.4583333!
        Me.TextBox14.Width = 2.583333!
        Me.TextBox15.DataField = "NOADate"
        Me.TextBox15.Height = 0.1666667!
        Me.TextBox15.Left = 5.531!
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.OutputFormat = resources.GetString("TextBox15.OutputFormat")
        Me.TextBox15.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-a" &
    "lign: left"
        Me.TextBox15.Tag = ""
        Me.TextBox15.Text = "NOADate"
        Me.TextBox15.Top = 0.2909999!
        Me.TextBox15.Width = 2.114667!
        Me.Label44.Height = 0.1666667!
        Me.Label44.HyperLink = Nothing
        Me.Label44.Left = 4.229!
        Me.Label44.Name = "Label44"
        Me.Label44.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label44.Tag = ""
        Me.Label44.Text = "Ծանուցման ամսաթիվ:"
        Me.Label44.Top = 0.2920001!
        Me.Label44.Width = 1.281!
        Me.Line4.Height = 0!
        Me.Line4.Left = 5.531!
        Me.Line4.LineWeight = 0!
        Me.Line4.Name = "Line4"
        Me.Line4.Tag = ""
        Me.Line4.Top = 0.4580002!
        Me.Line4.Width = 2.156333!
        Me.Line4.X1 = 5.531!
        Me.Line4.X2 = 7.687333!
        Me.Line4.Y1 = 0.4580002!
        Me.Line4.Y2 = 0.4580002!
        Me.Label6.Height = 0.1666667!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 4.229!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label6.Tag = ""
        Me.Label6.Text = "Գործի անուն:"
        Me.Label6.Top = 0.5104165!
        Me.Label6.Width = 0.75!
        Me.Line6.Height = 0!
        Me.Line6.Left = 5.020666!
        Me.Line6.LineWeight = 0!
        Me.Line6.Name = "Line6"
        Me.Line6.Tag = ""
        Me.Line6.Top = 0.6354165!
        Me.Line6.Width = 2.666667!
        Me.Line6.X1 = 5.020666!
        Me.Line6.X2 = 7.687333!
        Me.Line6.Y1 = 0.6354165!
        Me.Line6.Y2 = 0.6354165!
        Me.Label47.Height = 0.1666667!
        Me.Label47.HyperLink = Nothing
        Me.Label47.Left = 4.229!
        Me.Label47.Name = "Label47"
        Me.Label47.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label47.Tag = ""
        Me.Label47.Text = "Գործի համար:"
        Me.Label47.Top = 0.71875!
        Me.Label47.Width = 0.75!
        Me.Line8.Height = 0!
        Me.Line8.Left = 5.020666!
        Me.Line8.LineWeight = 0!
        Me.Line8.Name = "Line8"
        Me.Line8.Tag = ""
        Me.Line8.Top = 0.84375!
        Me.Line8.Width = 2.666667!
        Me.Line8.X1 = 5.020666!
        Me.Line8.X2 = 7.687333!
        Me.Line8.Y1 = 0.84375!
        Me.Line8.Y2 = 0.84375!
        Me.Label53.Height = 0.1666667!
        Me.Label53.HyperLink = Nothing
        Me.Label53.Left = 4.25!
        Me.Label53.Name = "Label53"
        Me.Label53.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label53.Tag = ""
        Me.Label53.Text = "Աշխատակազմի անուն:"
        Me.Label53.Top = 0.927!
        Me.Label53.Width = 1.281!
        Me.Line10.Height = 8.296967E-05!
        Me.Line10.Left = 5.531!
        Me.Line10.LineWeight = 0!
        Me.Line10.Name = "Line10"
        Me.Line10.Tag = ""
        Me.Line10.Top = 1.052!
        Me.Line10.Width = 2.156333!
        Me.Line10.X1 = 5.531!
        Me.Line10.X2 = 7.687333!
        Me.Line10.Y1 = 1.052!
        Me.Line10.Y2 = 1.052083!
        Me.Label8.Height = 0.1666667!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 4.229!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label8.Tag = ""
        Me.Label8.Text = "Անձնակազմի ստորագրություն:"
        Me.Label8.Top = 1.135417!
        Me.Label8.Width = 2.521!
        Me.Line12.Height = 0!
        Me.Line12.Left = 5.844!
        Me.Line12.LineWeight = 0!
        Me.Line12.Name = "Line12"
        Me.Line12.Tag = ""
        Me.Line12.Top = 1.24!
        Me.Line12.Width = 1.843333!
        Me.Line12.X1 = 5.844!
        Me.Line12.X2 = 7.687333!
        Me.Line12.Y1 = 1.24!
        Me.Line12.Y2 = 1.24!
        Me.Label56.Height = 0.1666667!
        Me.Label56.HyperLink = Nothing
        Me.Label56.Left = 4.229!
        Me.Label56.Name = "Label56"
        Me.Label56.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label56.Tag = ""
        Me.Label56.Text = "Գործակալություն: "
        Me.Label56.Top = 1.34375!
        Me.Label56.Width = 0.9790007!
        Me.Line14.Height = 0.0002499819!
        Me.Line14.Left = 5.25!
        Me.Line14.LineWeight = 0!
        Me.Line14.Name = "Line14"
        Me.Line14.Tag = ""
        Me.Line14.Top = 1.46875!
        Me.Line14.Width = 2.437333!
        Me.Line14.X1 = 5.25!
        Me.Line14.X2 = 7.687333!
        Me.Line14.Y1 = 1.469!
        Me.Line14.Y2 = 1.46875!
        Me.Label57.Height = 0.1666667!
        Me.Label57.HyperLink = Nothing
        Me.Label57.Left = 4.229!
        Me.Label57.Name = "Label57"
        Me.Label57.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label57.Tag = ""
        Me.Label57.Text = "Հեռախոս:"
        Me.Label57.Top = 1.552083!
        Me.Label57.Width = 0.75!
        Me.Line16.Height = 0!
        Me.Line16.Left = 5.020666!
        Me.Line16.LineWeight = 0!
        Me.Line16.Name = "Line16"
        Me.Line16.Tag = ""
        Me.Line16.Top = 1.677083!
        Me.Line16.Width = 2.666667!
        Me.Line16.X1 = 5.020666!
        Me.Line16.X2 = 7.687333!
        Me.Line16.Y1 = 1.677083!
        Me.Line16.Y2 = 1.677083!
        Me.Label10.Height = 0.1666667!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 4.229!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label10.Tag = ""
        Me.Label10.Text = "Հասցե: "
        Me.Label10.Top = 1.96875!
        Me.Label10.Width = 0.75!
        Me.Line18.Height = 0!
        Me.Line18.Left = 5.020666!
        Me.Line18.LineWeight = 0!
        Me.Line18.Name = "Line18"
        Me.Line18.Tag = ""
        Me.Line18.Top = 2.135417!
        Me.Line18.Width = 2.666667!
        Me.Line18.X1 = 5.020666!
        Me.Line18.X2 = 7.687333!
        Me.Line18.Y1 = 2.135417!
        Me.Line18.Y2 = 2.135417!
        Me.Label90.Height = 0.1666667!
        Me.Label90.HyperLink = Nothing
        Me.Label90.Left = 4.229!
        Me.Label90.Name = "Label90"
        Me.Label90.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label90.Tag = ""
        Me.Label90.Text = "Ընդլայնում:"
        Me.Label90.Top = 1.760417!
        Me.Label90.Width = 0.75!
        Me.Line19.Height = 0!
        Me.Line19.Left = 5.020666!
        Me.Line19.LineWeight = 0!
        Me.Line19.Name = "Line19"
        Me.Line19.Tag = ""
        Me.Line19.Top = 1.927083!
        Me.Line19.Width = 2.666667!
        Me.Line19.X1 = 5.020666!
        Me.Line19.X2 = 7.687333!
        Me.Line19.Y1 = 1.927083!
        Me.Line19.Y2 = 1.927083!
        Me.Line20.Height = 0!
        Me.Line20.Left = 5.020666!
        Me.Line20.LineWeight = 0!
        Me.Line20.Name = "Line20"
        Me.Line20.Tag = ""
        Me.Line20.Top = 2.34375!
        Me.Line20.Width = 2.666667!
        Me.Line20.X1 = 5.020666!
        Me.Line20.X2 = 7.687333!
        Me.Line20.Y1 = 2.34375!
        Me.Line20.Y2 = 2.34375!
        Me.Label12.Height = 0.1875!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0.9320002!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label12.Tag = ""
        Me.Label12.Text = "յուրաքանչյուր"
        Me.Label12.Top = 4.548!
        Me.Label12.Width = 0.946!
        Me.Label15.Height = 0.1770833!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 5.478!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label15.Tag = ""
        Me.Label15.Text = "գին"
        Me.Label15.Top = 5.517!
        Me.Label15.Width = 0.3338331!
        Me.Label22.Height = 0.1666667!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 5.622!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 1"
        Me.Label22.Tag = ""
        Me.Label22.Text = "ժամեր"
        Me.Label22.Top = 5.717!
        Me.Label22.Width = 0.4712501!
        Me.Label24.Height = 0.1666667!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 6.236584!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 1"
        Me.Label24.Tag = ""
        Me.Label24.Text = "օրեր"
        Me.Label24.Top = 5.695751!
        Me.Label24.Width = 0.3020833!
        Me.Label25.Height = 0.15625!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 7.39825!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label25.Tag = ""
        Me.Label25.Text = "ամիսներ"
        Me.Label25.Top = 5.68575!
        Me.Label25.Width = 0.6299998!
        Me.Label26.Height = 0.1770833!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 5.387!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label26.Tag = ""
        Me.Label26.Text = "յուրաքանչյուր"
        Me.Label26.Top = 5.884!
        Me.Label26.Width = 1.152083!
        Me.Label28.Height = 0.2083333!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 4.01!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label28.Tag = ""
        Me.Label28.Text = "Երեխա (ներ).   "
        Me.Label28.Top = 7.097!
        Me.Label28.Width = 0.9165834!
        Me.Label81.Height = 0.1770833!
        Me.Label81.HyperLink = Nothing
        Me.Label81.Left = 5.5!
        Me.Label81.Name = "Label81"
        Me.Label81.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label81.Tag = ""
        Me.Label81.Text = "գին"
        Me.Label81.Top = 7.348001!
        Me.Label81.Width = 0.3338331!
        Me.Label83.Height = 0.1666667!
        Me.Label83.HyperLink = Nothing
        Me.Label83.Left = 5.644001!
        Me.Label83.Name = "Label83"
        Me.Label83.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 1"
        Me.Label83.Tag = ""
        Me.Label83.Text = "ժամեր"
        Me.Label83.Top = 7.548!
        Me.Label83.Width = 0.4712501!
        Me.Label84.Height = 0.1666667!
        Me.Label84.HyperLink = Nothing
        Me.Label84.Left = 6.258584!
        Me.Label84.Name = "Label84"
        Me.Label84.Style = "color: Black; font-family: Times New Roman; font-size: 9pt; font-weight: normal; t" &
    "ext-align: left; ddo-char-set: 1"
        Me.Label84.Tag = ""
        Me.Label84.Text = "օրեր"
        Me.Label84.Top = 7.526751!
        Me.Label84.Width = 0.3020833!
        Me.Label86.Height = 0.15625!
        Me.Label86.HyperLink = Nothing
        Me.Label86.Left = 7.420251!
        Me.Label86.Name = "Label86"
        Me.Label86.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label86.Tag = ""
        Me.Label86.Text = "ամիսներ"
        Me.Label86.Top = 7.51675!
        Me.Label86.Width = 0.6299998!
        Me.Label88.Height = 0.1770833!
        Me.Label88.HyperLink = Nothing
        Me.Label88.Left = 5.409001!
        Me.Label88.Name = "Label88"
        Me.Label88.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left"
        Me.Label88.Tag = ""
        Me.Label88.Text = "յուրաքանչյուր"
        Me.Label88.Top = 7.715!
        Me.Label88.Width = 1.152083!
        Me.GroupCounterFooter.Height = 0!
        Me.GroupCounterFooter.Name = "GroupCounterFooter"
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\Users\ReportUser\Documents\CAREReport2000(5.18).mdb"
        OleDBDataSource1.SQL = "Select * from [qrptFamilyNOA_TALREVANArmenian_ST115]"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.Margins.Bottom = 0.4!
        Me.PageSettings.Margins.Left = 0.25!
        Me.PageSettings.Margins.Right = 0.25!
        Me.PageSettings.Margins.Top = 0.4!
        Me.PageSettings.PaperHeight = 11!
        Me.PageSettings.PaperWidth = 8.5!
        Me.PrintWidth = 8.120667!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.NOAHeader)
        Me.Sections.Add(Me.GroupCounterHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupCounterFooter)
        Me.Sections.Add(Me.NOAFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-size: 10p" &
        "t; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: italic", "Heading2" &
        "", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.Label109, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label309, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label311, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label312, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label313, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label91, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label93, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label102, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label104, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label105, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label110, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label120, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label121, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label122, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label123, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label124, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label125, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label126, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label127, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label128, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label131, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label132, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label137, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label138, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label139, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label140, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label141, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHearingAddress1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHearingAddress2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHearingCityStateZipCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLocalLegalAidAddress1, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
