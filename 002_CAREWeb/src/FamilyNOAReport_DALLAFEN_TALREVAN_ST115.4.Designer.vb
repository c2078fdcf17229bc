Partial Public Class FamilyNOAReport_DALLAFEN_TALREVAN_ST115
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_DALLAFEN_TALREVAN_ST115))
        '
        'Line328
        '
        Me.Line328.Left = 0.1513889!
        Me.Line328.LineWeight = 0!
        Me.Line328.Name = "Line328"
        Me.Line328.Tag = ""
        Me.Line328.Top = 4.51725!
        Me.Line328.Width = 0.8541671!
        Me.Line328.X1 = 0.1513889!
        Me.Line328.X2 = 1.005556!
        Me.Line328.Y1 = 4.51725!
        Me.Line328.Y2 = 4.51725!
        '
        'Line329
        '
        Me.Line329.Height = 0!
        Me.Line329.Left = 1.286806!
        Me.Line329.LineWeight = 0!
        Me.Line329.Name = "Line329"
        Me.Line329.Tag = ""
        Me.Line329.Top = 4.51725!
        Me.Line329.Width = 0.5!
        Me.Line329.X1 = 1.286806!
        Me.Line329.X2 = 1.786806!
        Me.Line329.Y1 = 4.51725!
        Me.Line329.Y2 = 4.51725!
        '
        'Line330
        '
        Me.Line330.Height = 0!
        Me.Line330.Left = 2.161806!
        Me.Line330.LineWeight = 0!
        Me.Line330.Name = "Line330"
        Me.Line330.Tag = ""
        Me.Line330.Top = 4.51725!
        Me.Line330.Width = 0.7916658!
        Me.Line330.X1 = 2.161806!
        Me.Line330.X2 = 2.953472!
        Me.Line330.Y1 = 4.51725!
        Me.Line330.Y2 = 4.51725!
        '
        'Line331
        '
        Me.Line331.Height = 0!
        Me.Line331.Left = 3.245139!
        Me.Line331.LineWeight = 0!
        Me.Line331.Name = "Line331"
        Me.Line331.Tag = ""
        Me.Line331.Top = 4.51725!
        Me.Line331.Width = 0.5416672!
        Me.Line331.X1 = 3.245139!
        Me.Line331.X2 = 3.786806!
        Me.Line331.Y1 = 4.51725!
        Me.Line331.Y2 = 4.51725!
        '
        'Line332
        '
        Me.Line332.Height = 0!
        Me.Line332.Left = 0.9534722!
        Me.Line332.LineWeight = 0!
        Me.Line332.Name = "Line332"
        Me.Line332.Tag = ""
        Me.Line332.Top = 4.996417!
        Me.Line332.Width = 0.8124998!
        Me.Line332.X1 = 0.9534722!
        Me.Line332.X2 = 1.765972!
        Me.Line332.Y1 = 4.996417!
        Me.Line332.Y2 = 4.996417!
        '
        'Line333
        '
        Me.Line333.Height = 0!
        Me.Line333.Left = 1.911806!
        Me.Line333.LineWeight = 0!
        Me.Line333.Name = "Line333"
        Me.Line333.Tag = ""
        Me.Line333.Top = 4.996417!
        Me.Line333.Width = 0.8750001!
        Me.Line333.X1 = 1.911806!
        Me.Line333.X2 = 2.786806!
        Me.Line333.Y1 = 4.996417!
        Me.Line333.Y2 = 4.996417!
        '
        'Line334
        '
        Me.Line334.Height = 0!
        Me.Line334.Left = 0.7763889!
        Me.Line334.LineWeight = 0!
        Me.Line334.Name = "Line334"
        Me.Line334.Tag = ""
        Me.Line334.Top = 5.39225!
        Me.Line334.Width = 0.8333331!
        Me.Line334.X1 = 0.7763889!
        Me.Line334.X2 = 1.609722!
        Me.Line334.Y1 = 5.39225!
        Me.Line334.Y2 = 5.39225!
        '
        'Line335
        '
        Me.Line335.Height = 0!
        Me.Line335.Left = 2.901389!
        Me.Line335.LineWeight = 0!
        Me.Line335.Name = "Line335"
        Me.Line335.Tag = ""
        Me.Line335.Top = 5.39225!
        Me.Line335.Width = 0.8125!
        Me.Line335.X1 = 2.901389!
        Me.Line335.X2 = 3.713889!
        Me.Line335.Y1 = 5.39225!
        Me.Line335.Y2 = 5.39225!
        '
        'Line336
        '
        Me.Line336.Height = 0!
        Me.Line336.Left = 0.8284722!
        Me.Line336.LineWeight = 0!
        Me.Line336.Name = "Line336"
        Me.Line336.Tag = ""
        Me.Line336.Top = 5.57975!
        Me.Line336.Width = 1.625!
        Me.Line336.X1 = 0.8284722!
        Me.Line336.X2 = 2.453472!
        Me.Line336.Y1 = 5.57975!
        Me.Line336.Y2 = 5.57975!
        '
        'Line337
        '
        Me.Line337.Height = 0!
        Me.Line337.Left = 0.578!
        Me.Line337.LineWeight = 0!
        Me.Line337.Name = "Line337"
        Me.Line337.Tag = ""
        Me.Line337.Top = 7.152667!
        Me.Line337.Width = 3.166667!
        Me.Line337.X1 = 0.578!
        Me.Line337.X2 = 3.744667!
        Me.Line337.Y1 = 7.152667!
        Me.Line337.Y2 = 7.152667!
        '
        'Label285
        '
        Me.Label285.Height = 0.1770833!
        Me.Label285.HyperLink = Nothing
        Me.Label285.Left = 4.010417!
        Me.Label285.Name = "Label285"
        Me.Label285.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.Label285.Tag = ""
        Me.Label285.Text = "Child care for children not listed here stays the same."
        Me.Label285.Top = 8.996416!
        Me.Label285.Width = 3.90625!
        '
        'Label286
        '
        Me.Label286.Height = 0.34375!
        Me.Label286.HyperLink = Nothing
        Me.Label286.Left = 4.010417!
        Me.Label286.Name = "Label286"
        Me.Label286.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.Label286.Tag = ""
        Me.Label286.Text = "The rate is what your child care provider charges or the State California child car" &
    "e limit, whichever is lower."
        Me.Label286.Top = 9.1735!
        Me.Label286.Width = 3.90625!
        '
        'Label54
        '
        Me.Label54.Height = 0.2083333!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 4.010417!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.Label54.Tag = ""
        Me.Label54.Text = "Child(ren):"
        Me.Label54.Top = 3.475584!
        Me.Label54.Width = 0.9165834!
        '
        'Line55
        '
        Me.Line55.Height = 0!
        Me.Line55.Left = 4.677083!
        Me.Line55.LineWeight = 0!
        Me.Line55.Name = "Line55"
        Me.Line55.Tag = ""
        Me.Line55.Top = 3.64225!
        Me.Line55.Width = 3.25!
        Me.Line55.X1 = 4.677083!
        Me.Line55.X2 = 7.927083!
        Me.Line55.Y1 = 3.64225!
        Me.Line55.Y2 = 3.64225!
        '
        'Line56
        '
        Me.Line56.Height = 0!
        Me.Line56.Left = 4.677083!
        Me.Line56.LineWeight = 0!
        Me.Line56.Name = "Line56"
        Me.Line56.Tag = ""
        Me.Line56.Top = 3.850584!
        Me.Line56.Width = 0.770834!
        Me.Line56.X1 = 4.677083!
        Me.Line56.X2 = 5.447917!
        Me.Line56.Y1 = 3.850584!
        Me.Line56.Y2 = 3.850584!
        '
        'Line57
        '
        Me.Line57.Height = 0!
        Me.Line57.Left = 4.677083!
        Me.Line57.LineWeight = 0!
        Me.Line57.Name = "Line57"
        Me.Line57.Tag = ""
        Me.Line57.Top = 4.038083!
        Me.Line57.Width = 0.770834!
        Me.Line57.X1 = 4.677083!
        Me.Line57.X2 = 5.447917!
        Me.Line57.Y1 = 4.038083!
        Me.Line57.Y2 = 4.038083!
        '
        'Line58
        '
        Me.Line58.Height = 0!
        Me.Line58.Left = 4.677083!
        Me.Line58.LineWeight = 0!
        Me.Line58.Name = "Line58"
        Me.Line58.Tag = ""
        Me.Line58.Top = 4.225583!
        Me.Line58.Width = 0.770834!
        Me.Line58.X1 = 4.677083!
        Me.Line58.X2 = 5.447917!
        Me.Line58.Y1 = 4.225583!
        Me.Line58.Y2 = 4.225583!
        '
        'Line59
        '
        Me.Line59.Height = 0!
        Me.Line59.Left = 5.75!
        Me.Line59.LineWeight = 0!
        Me.Line59.Name = "Line59"
        Me.Line59.Tag = ""
        Me.Line59.Top = 4.225583!
        Me.Line59.Width = 0.96875!
        Me.Line59.X1 = 5.75!
        Me.Line59.X2 = 6.71875!
        Me.Line59.Y1 = 4.225583!
        Me.Line59.Y2 = 4.225583!
        '
        'Label342
        '
        Me.Label342.Height = 0.1770833!
        Me.Label342.HyperLink = Nothing
        Me.Label342.Left = 5.447917!
        Me.Label342.Name = "Label342"
        Me.Label342.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.Label342.Tag = ""
        Me.Label342.Text = "per"
        Me.Label342.Top = 4.090167!
        Me.Label342.Width = 0.25!
        '
        'Label343
        '
        Me.Label343.Height = 0.2083333!
        Me.Label343.HyperLink = Nothing
        Me.Label343.Left = 4.510417!
        Me.Label343.Name = "Label343"
        Me.Label343.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.Label343.Tag = ""
        Me.Label343.Text = "$"
        Me.Label343.Top = 3.683917!
        Me.Label343.Width = 0.125!
        '
        'Label344
        '
        Me.Label344.Height = 0.1979167!
        Me.Label344.HyperLink = Nothing
        Me.Label344.Left = 4.177083!
        Me.Label344.Name = "Label344"
        Me.Label344.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.Label344.Tag = ""
        Me.Label344.Text = "X"
        Me.Label344.Top = 3.89225!
        Me.Label344.Width = 0.1666667!
        '
        'Label345
        '
        Me.Label345.Height = 0.1979167!
        Me.Label345.HyperLink = Nothing
        Me.Label345.Left = 4.177083!
        Me.Label345.Name = "Label345"
        Me.Label345.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.Label345.Tag = ""
        Me.Label345.Text = "="
        Me.Label345.Top = 4.07975!
        Me.Label345.Width = 0.1666667!
        '
        'Label64
        '
        Me.Label64.Height = 0.2083333!
        Me.Label64.HyperLink = Nothing
        Me.Label64.Left = 4.510417!
        Me.Label64.Name = "Label64"
        Me.Label64.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.Label64.Tag = ""
        Me.Label64.Text = "$"
        Me.Label64.Top = 4.058917!
        Me.Label64.Width = 0.125!
        '
        'Label65
        '
        Me.Label65.Height = 0.1770833!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 5.479167!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.Label65.Tag = ""
        Me.Label65.Text = "rate"
        Me.Label65.Top = 3.715167!
        Me.Label65.Width = 0.2708333!
        '
        'Label346
        '
        Me.Label346.Height = 0.1875!
        Me.Label346.HyperLink = Nothing
        Me.Label346.Left = 4.010417!
        Me.Label346.Name = "Label346"
        Me.Label346.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.Label346.Tag = ""
        Me.Label346.Text = "Provider Name:"
        Me.Label346.Top = 4.288083!
        Me.Label346.Width = 0.9166667!
        '
        'Label347
        '
        Me.Label347.Height = 0.1875!
        Me.Label347.HyperLink = Nothing
        Me.Label347.Left = 4.010417!
        Me.Label347.Name = "Label347"
        Me.Label347.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.Label347.Tag = ""
        Me.Label347.Text = "Address:"
        Me.Label347.Top = 4.475583!
        Me.Label347.Width = 0.875!
        '
        'Label70
        '
        Me.Label70.Height = 0.1875!
        Me.Label70.HyperLink = Nothing
        Me.Label70.Left = 4.010417!
        Me.Label70.Name = "Label70"
        Me.Label70.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.Label70.Tag = ""
        Me.Label70.Text = "City:"
        Me.Label70.Top = 4.663083!
        Me.Label70.Width = 0.875!
        '
        'Label71
        '
        Me.Label71.Height = 0.1979167!
        Me.Label71.HyperLink = Nothing
        Me.Label71.Left = 4.010417!
        Me.Label71.Name = "Label71"
        Me.Label71.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.Label71.Tag = ""
        Me.Label71.Text = "Care Type:"
        Me.Label71.Top = 4.850583!
        Me.Label71.Width = 0.875!
        '
        'Line72
        '
        Me.Line72.Height = 0!
        Me.Line72.Left = 4.927083!
        Me.Line72.LineWeight = 0!
        Me.Line72.Name = "Line72"
        Me.Line72.Tag = ""
        Me.Line72.Top = 4.45475!
        Me.Line72.Width = 3!
        Me.Line72.X1 = 4.927083!
        Me.Line72.X2 = 7.927083!
        Me.Line72.Y1 = 4.45475!
        Me.Line72.Y2 = 4.45475!
        '
        'Line73
        '
        Me.Line73.Height = 0!
        Me.Line73.Left = 4.927083!
        Me.Line73.LineWeight = 0!
        Me.Line73.Name = "Line73"
        Me.Line73.Tag = ""
        Me.Line73.Top = 4.64225!
        Me.Line73.Width = 3!
        Me.Line73.X1 = 4.927083!
        Me.Line73.X2 = 7.927083!
        Me.Line73.Y1 = 4.64225!
        Me.Line73.Y2 = 4.64225!
        '
        'Line74
        '
        Me.Line74.Height = 0!
        Me.Line74.Left = 4.927083!
        Me.Line74.LineWeight = 0!
        Me.Line74.Name = "Line74"
        Me.Line74.Tag = ""
        Me.Line74.Top = 4.82975!
        Me.Line74.Width = 1.84375!
        Me.Line74.X1 = 4.927083!
        Me.Line74.X2 = 6.770833!
        Me.Line74.Y1 = 4.82975!
        Me.Line74.Y2 = 4.82975!
        '
        'Label348
        '
        Me.Label348.Height = 0.2083333!
        Me.Label348.HyperLink = Nothing
        Me.Label348.Left = 6.791667!
        Me.Label348.Name = "Label348"
        Me.Label348.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.Label348.Tag = ""
        Me.Label348.Text = "Zip:"
        Me.Label348.Top = 4.652667!
        Me.Label348.Width = 0.25!
        '
        'Line76
        '
        Me.Line76.Height = 0!
        Me.Line76.Left = 7.0625!
        Me.Line76.LineWeight = 0!
        Me.Line76.Name = "Line76"
        Me.Line76.Tag = ""
        Me.Line76.Top = 4.819333!
        Me.Line76.Width = 0.854167!
        Me.Line76.X1 = 7.0625!
        Me.Line76.X2 = 7.916667!
        Me.Line76.Y1 = 4.819333!
        Me.Line76.Y2 = 4.819333!
        '
        'Label349
        '
        Me.Label349.Height = 0.1666667!
        Me.Label349.HyperLink = Nothing
        Me.Label349.Left = 5.25!
        Me.Label349.Name = "Label349"
        Me.Label349.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label349.Tag = ""
        Me.Label349.Text = "Licensed"
        Me.Label349.Top = 4.850583!
        Me.Label349.Width = 0.5104167!
        '
        'Label80
        '
        Me.Label80.Height = 0.1666667!
        Me.Label80.HyperLink = Nothing
        Me.Label80.Left = 6!
        Me.Label80.Name = "Label80"
        Me.Label80.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label80.Tag = ""
        Me.Label80.Text = "Licensed Family Child Care"
        Me.Label80.Top = 4.850583!
        Me.Label80.Width = 1.427083!
        '
        'LicenseExempt
        '
        Me.LicenseExempt.Height = 0.1666667!
        Me.LicenseExempt.HyperLink = Nothing
        Me.LicenseExempt.Left = 5.25!
        Me.LicenseExempt.Name = "LicenseExempt"
        Me.LicenseExempt.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.LicenseExempt.Tag = ""
        Me.LicenseExempt.Text = "License Exempt"
        Me.LicenseExempt.Top = 5.038083!
        Me.LicenseExempt.Width = 0.8541667!
        '
        'txtChildName1
        '
        Me.txtChildName1.CanGrow = False
        Me.txtChildName1.DataField = "ChildName1"
        Me.txtChildName1.Height = 0.1354167!
        Me.txtChildName1.Left = 4.719!
        Me.txtChildName1.Name = "txtChildName1"
        Me.txtChildName1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap"
        Me.txtChildName1.Tag = ""
        Me.txtChildName1.Text = "ChildName1"
        Me.txtChildName1.Top = 3.475667!
        Me.txtChildName1.Width = 3.166667!
        '
        'txtRate1
        '
        Me.txtRate1.CanGrow = False
        Me.txtRate1.Height = 0.15625!
        Me.txtRate1.Left = 4.71875!
        Me.txtRate1.Name = "txtRate1"
        Me.txtRate1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtRate1.Tag = ""
        Me.txtRate1.Text = Nothing
        Me.txtRate1.Top = 3.683917!
        Me.txtRate1.Width = 0.7083333!
        '
        'txtRateUnits1
        '
        Me.txtRateUnits1.CanGrow = False
        Me.txtRateUnits1.DataField = "X1"
        Me.txtRateUnits1.Height = 0.15625!
        Me.txtRateUnits1.Left = 4.71875!
        Me.txtRateUnits1.Name = "txtRateUnits1"
        Me.txtRateUnits1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtRateUnits1.Tag = ""
        Me.txtRateUnits1.Text = "X1"
        Me.txtRateUnits1.Top = 3.871417!
        Me.txtRateUnits1.Width = 0.7083333!
        '
        'txtRateTotal1
        '
        Me.txtRateTotal1.CanGrow = False
        Me.txtRateTotal1.DataField = "Rate1"
        Me.txtRateTotal1.Height = 0.15625!
        Me.txtRateTotal1.Left = 4.71875!
        Me.txtRateTotal1.Name = "txtRateTotal1"
        Me.txtRateTotal1.OutputFormat = resources.GetString("txtRateTotal1.OutputFormat")
        Me.txtRateTotal1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtRateTotal1.Tag = ""
        Me.txtRateTotal1.Text = "Rate1"
        Me.txtRateTotal1.Top = 4.058917!
        Me.txtRateTotal1.Width = 0.7083333!
        '
        'txtProviderName1
        '
        Me.txtProviderName1.CanGrow = False
        Me.txtProviderName1.DataField = "ProviderName1"
        Me.txtProviderName1.Height = 0.1354167!
        Me.txtProviderName1.Left = 4.927083!
        Me.txtProviderName1.Name = "txtProviderName1"
        Me.txtProviderName1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap"
        Me.txtProviderName1.Tag = ""
        Me.txtProviderName1.Text = "ProviderName1"
        Me.txtProviderName1.Top = 4.308917!
        Me.txtProviderName1.Width = 2.979167!
        '
        'txtProviderAddress1
        '
        Me.txtProviderAddress1.CanGrow = False
        Me.txtProviderAddress1.DataField = "ProviderStreetAddress1"
        Me.txtProviderAddress1.Height = 0.1354167!
        Me.txtProviderAddress1.Left = 4.927!
        Me.txtProviderAddress1.Name = "txtProviderAddress1"
        Me.txtProviderAddress1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtProviderAddress1.Tag = ""
        Me.txtProviderAddress1.Text = "ProviderStreetAddress1"
        Me.txtProviderAddress1.Top = 4.475667!
        Me.txtProviderAddress1.Width = 2.979167!
        '
        'txtProviderCity1
        '
        Me.txtProviderCity1.CanGrow = False
        Me.txtProviderCity1.DataField = "ProviderCityState1"
        Me.txtProviderCity1.Height = 0.1354167!
        Me.txtProviderCity1.Left = 4.927!
        Me.txtProviderCity1.Name = "txtProviderCity1"
        Me.txtProviderCity1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtProviderCity1.Tag = ""
        Me.txtProviderCity1.Text = "ProviderCityState1"
        Me.txtProviderCity1.Top = 4.663667!
        Me.txtProviderCity1.Width = 1.822917!
        '
        'txtProviderZip1
        '
        Me.txtProviderZip1.DataField = "ProviderZipCode1"
        Me.txtProviderZip1.Height = 0.1354167!
        Me.txtProviderZip1.Left = 7.073!
        Me.txtProviderZip1.Name = "txtProviderZip1"
        Me.txtProviderZip1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtProviderZip1.Tag = ""
        Me.txtProviderZip1.Text = "=FormatField([ProviderZipCode1],""ZipCode"")"
        Me.txtProviderZip1.Top = 4.652667!
        Me.txtProviderZip1.Width = 0.8229167!
        '
        'txtRateType1
        '
        Me.txtRateType1.CanGrow = False
        Me.txtRateType1.DataField = "RateType1"
        Me.txtRateType1.Height = 0.15625!
        Me.txtRateType1.Left = 5.78125!
        Me.txtRateType1.Name = "txtRateType1"
        Me.txtRateType1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap; ddo-wrap-mode: nowrap"
        Me.txtRateType1.Tag = ""
        Me.txtRateType1.Text = "RateType1"
        Me.txtRateType1.Top = 4.058917!
        Me.txtRateType1.Width = 0.8958333!
        '
        'txtProviderTypeCode1
        '
        Me.txtProviderTypeCode1.DataField = "ProviderTypeCode1"
        Me.txtProviderTypeCode1.Height = 0.1666667!
        Me.txtProviderTypeCode1.Left = 7.09375!
        Me.txtProviderTypeCode1.Name = "txtProviderTypeCode1"
        Me.txtProviderTypeCode1.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left"
        Me.txtProviderTypeCode1.Tag = ""
        Me.txtProviderTypeCode1.Text = "ProviderTypeCode1"
        Me.txtProviderTypeCode1.Top = 5.01725!
        Me.txtProviderTypeCode1.Visible = False
        Me.txtProviderTypeCode1.Width = 0.3333333!
        '
        'Label14
        '
        Me.Label14.Height = 0.1666667!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 5.59375!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.Label14.Tag = ""
        Me.Label14.Text = "hours"
        Me.Label14.Top = 3.89225!
        Me.Label14.Width = 0.34375!
        '
        'Label16
        '
        Me.Label16.Height = 0.1666667!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 6.09375!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.Label16.Tag = ""
        Me.Label16.Text = "days"
        Me.Label16.Top = 3.89225!
        Me.Label16.Width = 0.3020833!
        '
        'Label351
        '
        Me.Label351.Height = 0.15625!
        Me.Label351.HyperLink = Nothing
        Me.Label351.Left = 6.510417!
        Me.Label351.Name = "Label351"
        Me.Label351.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.Label351.Tag = ""
        Me.Label351.Text = "weeks"
        Me.Label351.Top = 3.89225!
        Me.Label351.Width = 0.4166667!
        '
        'Label352
        '
        Me.Label352.Height = 0.15625!
        Me.Label352.HyperLink = Nothing
        Me.Label352.Left = 7.010417!
        Me.Label352.Name = "Label352"
        Me.Label352.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.Label352.Tag = ""
        Me.Label352.Text = "months"
        Me.Label352.Top = 3.89225!
        Me.Label352.Width = 0.4479167!
        '
        'Label353
        '
        Me.Label353.Height = 0.2083333!
        Me.Label353.HyperLink = Nothing
        Me.Label353.Left = 4.010417!
        Me.Label353.Name = "Label353"
        Me.Label353.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.Label353.Tag = ""
        Me.Label353.Text = "Child(ren):"
        Me.Label353.Top = 5.308917!
        Me.Label353.Width = 0.625!
        '
        'Line354
        '
        Me.Line354.Height = 0!
        Me.Line354.Left = 4.677083!
        Me.Line354.LineWeight = 0!
        Me.Line354.Name = "Line354"
        Me.Line354.Tag = ""
        Me.Line354.Top = 5.475583!
        Me.Line354.Width = 3.25!
        Me.Line354.X1 = 4.677083!
        Me.Line354.X2 = 7.927083!
        Me.Line354.Y1 = 5.475583!
        Me.Line354.Y2 = 5.475583!
        '
        'Line355
        '
        Me.Line355.Height = 0!
        Me.Line355.Left = 4.677083!
        Me.Line355.LineWeight = 0!
        Me.Line355.Name = "Line355"
        Me.Line355.Tag = ""
        Me.Line355.Top = 5.683917!
        Me.Line355.Width = 0.770834!
        Me.Line355.X1 = 4.677083!
        Me.Line355.X2 = 5.447917!
        Me.Line355.Y1 = 5.683917!
        Me.Line355.Y2 = 5.683917!
        '
        'Line356
        '
        Me.Line356.Height = 0!
        Me.Line356.Left = 4.677083!
        Me.Line356.LineWeight = 0!
        Me.Line356.Name = "Line356"
        Me.Line356.Tag = ""
        Me.Line356.Top = 5.871417!
        Me.Line356.Width = 0.770834!
        Me.Line356.X1 = 4.677083!
        Me.Line356.X2 = 5.447917!
        Me.Line356.Y1 = 5.871417!
        Me.Line356.Y2 = 5.871417!
        '
        'Line357
        '
        Me.Line357.Height = 0!
        Me.Line357.Left = 4.677083!
        Me.Line357.LineWeight = 0!
        Me.Line357.Name = "Line357"
        Me.Line357.Tag = ""
        Me.Line357.Top = 6.058917!
        Me.Line357.Width = 0.770834!
        Me.Line357.X1 = 4.677083!
        Me.Line357.X2 = 5.447917!
        Me.Line357.Y1 = 6.058917!
        Me.Line357.Y2 = 6.058917!
        '
        'Line358
        '
        Me.Line358.Height = 0!
        Me.Line358.Left = 5.75!
        Me.Line358.LineWeight = 0!
        Me.Line358.Name = "Line358"
        Me.Line358.Tag = ""
        Me.Line358.Top = 6.058917!
        Me.Line358.Width = 0.96875!
        Me.Line358.X1 = 5.75!
        Me.Line358.X2 = 6.71875!
        Me.Line358.Y1 = 6.058917!
        Me.Line358.Y2 = 6.058917!
        '
        'Label359
        '
        Me.Label359.Height = 0.1770833!
        Me.Label359.HyperLink = Nothing
        Me.Label359.Left = 5.447917!
        Me.Label359.Name = "Label359"
        Me.Label359.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.Label359.Tag = ""
        Me.Label359.Text = "per"
        Me.Label359.Top = 5.9235!
        Me.Label359.Width = 0.25!
        '
        'Label360
        '
        Me.Label360.Height = 0.2083333!
        Me.Label360.HyperLink = Nothing
        Me.Label360.Left = 4.510417!
        Me.Label360.Name = "Label360"
        Me.Label360.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.Label360.Tag = ""
        Me.Label360.Text = "$"
        Me.Label360.Top = 5.51725!
        Me.Label360.Width = 0.125!
        '
        'Label361
        '
        Me.Label361.Height = 0.2083333!
        Me.Label361.HyperLink = Nothing
        Me.Label361.Left = 4.510417!
        Me.Label361.Name = "Label361"
        Me.Label361.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.Label361.Tag = ""
        Me.Label361.Text = "$"
        Me.Label361.Top = 5.89225!
        Me.Label361.Width = 0.125!
        '
        'Label362
        '
        Me.Label362.Height = 0.1770833!
        Me.Label362.HyperLink = Nothing
        Me.Label362.Left = 5.479167!
        Me.Label362.Name = "Label362"
        Me.Label362.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.Label362.Tag = ""
        Me.Label362.Text = "rate"
        Me.Label362.Top = 5.5485!
        Me.Label362.Width = 0.2708333!
        '
        'Label363
        '
        Me.Label363.Height = 0.1875!
        Me.Label363.HyperLink = Nothing
        Me.Label363.Left = 4.010417!
        Me.Label363.Name = "Label363"
        Me.Label363.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.Label363.Tag = ""
        Me.Label363.Text = "Provider Name:"
        Me.Label363.Top = 6.121417!
        Me.Label363.Width = 0.9166667!
        '
        'Label364
        '
        Me.Label364.Height = 0.1875!
        Me.Label364.HyperLink = Nothing
        Me.Label364.Left = 4.010417!
        Me.Label364.Name = "Label364"
        Me.Label364.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.Label364.Tag = ""
        Me.Label364.Text = "Address:"
        Me.Label364.Top = 6.308917!
        Me.Label364.Width = 0.875!
        '
        'Label365
        '
        Me.Label365.Height = 0.1875!
        Me.Label365.HyperLink = Nothing
        Me.Label365.Left = 4.010417!
        Me.Label365.Name = "Label365"
        Me.Label365.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.Label365.Tag = ""
        Me.Label365.Text = "City:"
        Me.Label365.Top = 6.496417!
        Me.Label365.Width = 0.875!
        '
        'Label366
        '
        Me.Label366.Height = 0.1979167!
        Me.Label366.HyperLink = Nothing
        Me.Label366.Left = 4.010417!
        Me.Label366.Name = "Label366"
        Me.Label366.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.Label366.Tag = ""
        Me.Label366.Text = "Care Type:"
        Me.Label366.Top = 6.683917!
        Me.Label366.Width = 0.875!
        '
        'Line367
        '
        Me.Line367.Height = 0!
        Me.Line367.Left = 4.927083!
        Me.Line367.LineWeight = 0!
        Me.Line367.Name = "Line367"
        Me.Line367.Tag = ""
        Me.Line367.Top = 6.288083!
        Me.Line367.Width = 3!
        Me.Line367.X1 = 4.927083!
        Me.Line367.X2 = 7.927083!
        Me.Line367.Y1 = 6.288083!
        Me.Line367.Y2 = 6.288083!
        '
        'Line368
        '
        Me.Line368.Height = 0!
        Me.Line368.Left = 4.927083!
        Me.Line368.LineWeight = 0!
        Me.Line368.Name = "Line368"
        Me.Line368.Tag = ""
        Me.Line368.Top = 6.475583!
        Me.Line368.Width = 3!
        Me.Line368.X1 = 4.927083!
        Me.Line368.X2 = 7.927083!
        Me.Line368.Y1 = 6.475583!
        Me.Line368.Y2 = 6.475583!
        '
        'Line369
        '
        Me.Line369.Height = 0!
        Me.Line369.Left = 4.927083!
        Me.Line369.LineWeight = 0!
        Me.Line369.Name = "Line369"
        Me.Line369.Tag = ""
        Me.Line369.Top = 6.663083!
        Me.Line369.Width = 1.84375!
        Me.Line369.X1 = 4.927083!
        Me.Line369.X2 = 6.770833!
        Me.Line369.Y1 = 6.663083!
        Me.Line369.Y2 = 6.663083!
        '
        'Label370
        '
        Me.Label370.Height = 0.2083333!
        Me.Label370.HyperLink = Nothing
        Me.Label370.Left = 6.791667!
        Me.Label370.Name = "Label370"
        Me.Label370.Style = "color: Black; font-family: Times New Roman; font-weight: normal; text-align: left" &
    ""
        Me.Label370.Tag = ""
        Me.Label370.Text = "Zip:"
        Me.Label370.Top = 6.486!
        Me.Label370.Width = 0.25!
        '
        'Line371
        '
        Me.Line371.Height = 0!
        Me.Line371.Left = 7.0625!
        Me.Line371.LineWeight = 0!
        Me.Line371.Name = "Line371"
        Me.Line371.Tag = ""
        Me.Line371.Top = 6.652667!
        Me.Line371.Width = 0.854167!
        Me.Line371.X1 = 7.0625!
        Me.Line371.X2 = 7.916667!
        Me.Line371.Y1 = 6.652667!
        Me.Line371.Y2 = 6.652667!
        '
        'Label373
        '
        Me.Label373.Height = 0.1666667!
        Me.Label373.HyperLink = Nothing
        Me.Label373.Left = 5.25!
        Me.Label373.Name = "Label373"
        Me.Label373.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label373.Tag = ""
        Me.Label373.Text = "Licensed"
        Me.Label373.Top = 6.683917!
        Me.Label373.Width = 0.5104167!
        '
        'Label375
        '
        Me.Label375.Height = 0.1666667!
        Me.Label375.HyperLink = Nothing
        Me.Label375.Left = 6!
        Me.Label375.Name = "Label375"
        Me.Label375.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label375.Tag = ""
        Me.Label375.Text = "Licensed Family Child Care"
        Me.Label375.Top = 6.683917!
        Me.Label375.Width = 1.427083!
        '
        'Label377
        '
        Me.Label377.Height = 0.1666667!
        Me.Label377.HyperLink = Nothing
        Me.Label377.Left = 5.25!
        Me.Label377.Name = "Label377"
        Me.Label377.Style = "color: Black; font-family: Times New Roman; font-size: 8pt; font-weight: normal; t" &
    "ext-align: left"
        Me.Label377.Tag = ""
        Me.Label377.Text = "License Exempt"
        Me.Label377.Top = 6.871417!
        Me.Label377.Width = 0.8541667!
        '
        'txtChildName2
        '
        Me.txtChildName2.CanGrow = False
        Me.txtChildName2.DataField = "ChildName2"
        Me.txtChildName2.Height = 0.1354167!
        Me.txtChildName2.Left = 4.76!
        Me.txtChildName2.Name = "txtChildName2"
        Me.txtChildName2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap"
        Me.txtChildName2.Tag = ""
        Me.txtChildName2.Text = "ChildName2"
        Me.txtChildName2.Top = 5.308667!
        Me.txtChildName2.Width = 3.166667!
        '
        'txtRate2
        '
        Me.txtRate2.CanGrow = False
        Me.txtRate2.Height = 0.15625!
        Me.txtRate2.Left = 4.71875!
        Me.txtRate2.Name = "txtRate2"
        Me.txtRate2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtRate2.Tag = ""
        Me.txtRate2.Text = Nothing
        Me.txtRate2.Top = 5.51725!
        Me.txtRate2.Width = 0.7083333!
        '
        'txtRateUnits2
        '
        Me.txtRateUnits2.CanGrow = False
        Me.txtRateUnits2.DataField = "X2"
        Me.txtRateUnits2.Height = 0.15625!
        Me.txtRateUnits2.Left = 4.71875!
        Me.txtRateUnits2.Name = "txtRateUnits2"
        Me.txtRateUnits2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtRateUnits2.Tag = ""
        Me.txtRateUnits2.Text = "X2"
        Me.txtRateUnits2.Top = 5.70475!
        Me.txtRateUnits2.Width = 0.7083333!
        '
        'txtRateTotal2
        '
        Me.txtRateTotal2.CanGrow = False
        Me.txtRateTotal2.DataField = "Rate2"
        Me.txtRateTotal2.Height = 0.15625!
        Me.txtRateTotal2.Left = 4.71875!
        Me.txtRateTotal2.Name = "txtRateTotal2"
        Me.txtRateTotal2.OutputFormat = resources.GetString("txtRateTotal2.OutputFormat")
        Me.txtRateTotal2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left"
        Me.txtRateTotal2.Tag = ""
        Me.txtRateTotal2.Text = "Rate2"
        Me.txtRateTotal2.Top = 5.89225!
        Me.txtRateTotal2.Width = 0.7083333!
        '
        'txtProviderName2
        '
        Me.txtProviderName2.CanGrow = False
        Me.txtProviderName2.DataField = "ProviderName2"
        Me.txtProviderName2.Height = 0.1354167!
        Me.txtProviderName2.Left = 4.927083!
        Me.txtProviderName2.Name = "txtProviderName2"
        Me.txtProviderName2.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap"
        Me.txtProviderName2.Tag = ""
        Me.txtProviderName2.Text = "ProviderName2"
        Me.txtProviderName2.Top = 6.14225!
        Me.txtProviderName2.Width = 2.979167!
        '
        'txtProviderStreetAddress2
        '
        Me.txtProviderStreetAddress2.CanGrow = False
        Me.txtProviderStreetAddress2.DataField = "ProviderStreetAddress2"
        Me.txtProviderStreetAddress2.Height = 0.1354167!
        Me.txtProviderStreetAddress2.Left = 4.927!
        Me.txtProviderStreetAddress2.Name = "txtProviderStreetAddress2"
    End Sub
End Class
