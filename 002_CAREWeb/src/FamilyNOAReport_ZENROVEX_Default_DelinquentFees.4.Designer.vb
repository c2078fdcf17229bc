Partial Public Class FamilyNOAReport_ZENROVEX_Default_DelinquentFees
    Inherits GrapeCity.ActiveReports.SectionReport

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_ZENROVEX_Default_DelinquentFees))
        '
        'Label306
        '
        Me.Label306.Name = "Label306"
        Me.Label306.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label306.Tag = ""
        Me.Label306.Text = "Mailing Address"
        Me.Label306.Top = 4.428666!
        Me.Label306.Width = 2.0!
        '
        'Label307
        '
        Me.Label307.Height = 0.2083333!
        Me.Label307.HyperLink = Nothing
        Me.Label307.Left = 4.447917!
        Me.Label307.Name = "Label307"
        Me.Label307.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label307.Tag = ""
        Me.Label307.Text = "City/State                                                           Zip Code"
        Me.Label307.Top = 4.428666!
        Me.Label307.Width = 3.427083!
        '
        'Label308
        '
        Me.Label308.Height = 0.2083333!
        Me.Label308.HyperLink = Nothing
        Me.Label308.Left = 0.25!
        Me.Label308.Name = "Label308"
        Me.Label308.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label308.Tag = ""
        Me.Label308.Text = "Agency Contact (name)"
        Me.Label308.Top = 4.79325!
        Me.Label308.Width = 2.0!
        '
        'Label309
        '
        Me.Label309.Height = 0.2083333!
        Me.Label309.HyperLink = Nothing
        Me.Label309.Left = 0.25!
        Me.Label309.Name = "Label309"
        Me.Label309.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label309.Tag = ""
        Me.Label309.Text = "Contact Telephone #"
        Me.Label309.Top = 5.147416!
        Me.Label309.Width = 2.03125!
        '
        'Text315
        '
        Me.Text315.DataField = "HearingAgencyName"
        Me.Text315.Height = 0.1666667!
        Me.Text315.Left = 0.25!
        Me.Text315.Name = "Text315"
        Me.Text315.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Text315.Tag = ""
        Me.Text315.Text = "HearingAgencyName"
        Me.Text315.Top = 3.907833!
        Me.Text315.Width = 7.625!
        '
        'Text317
        '
        Me.Text317.CanGrow = False
        Me.Text317.DataField = "HearingAgencyStreetAddress"
        Me.Text317.Height = 0.1666667!
        Me.Text317.Left = 0.25!
        Me.Text317.Name = "Text317"
        Me.Text317.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.Text317.Tag = ""
        Me.Text317.Text = "HearingAgencyStreetAddress"
        Me.Text317.Top = 4.262!
        Me.Text317.Width = 4.083333!
        '
        'AppealsContactPhone
        '
        Me.AppealsContactPhone.CanGrow = False
        Me.AppealsContactPhone.DataField = "AppealsContactPhone"
        Me.AppealsContactPhone.Height = 0.1666667!
        Me.AppealsContactPhone.Left = 0.25!
        Me.AppealsContactPhone.Name = "AppealsContactPhone"
        Me.AppealsContactPhone.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.AppealsContactPhone.Tag = ""
        Me.AppealsContactPhone.Text = "=FormatField([AppealsContactPhone],""PhoneNumber"")"
        Me.AppealsContactPhone.Top = 4.98075!
        Me.AppealsContactPhone.Width = 1.541667!
        '
        'Label321
        '
        Me.Label321.Height = 0.2083333!
        Me.Label321.HyperLink = Nothing
        Me.Label321.Left = 0.01000001!
        Me.Label321.Name = "Label321"
        Me.Label321.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label321.Tag = ""
        Me.Label321.Text = "Step 3:"
        Me.Label321.Top = 5.710166!
        Me.Label321.Width = 0.5!
        '
        'Label322
        '
        Me.Label322.Height = 0.34375!
        Me.Label322.HyperLink = Nothing
        Me.Label322.Left = 0.135!
        Me.Label322.Name = "Label322"
        Me.Label322.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label322.Tag = ""
        Me.Label322.Text = resources.GetString("Label322.Text")
        Me.Label322.Top = 5.731!
        Me.Label322.Width = 7.791667!
        '
        'Label323
        '
        Me.Label323.Height = 0.2083333!
        Me.Label323.HyperLink = Nothing
        Me.Label323.Left = 0.01000001!
        Me.Label323.Name = "Label323"
        Me.Label323.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label323.Tag = ""
        Me.Label323.Text = "Step 4:"
        Me.Label323.Top = 6.522666!
        Me.Label323.Width = 0.5!
        '
        'Label324
        '
        Me.Label324.Height = 0.1875!
        Me.Label324.HyperLink = Nothing
        Me.Label324.Left = 0.5516667!
        Me.Label324.Name = "Label324"
        Me.Label324.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label324.Tag = ""
        Me.Label324.Text = "Arrive at the scheduled hearing at least 10 minutes in advance. You shall have an " &
    "opportunity to explain the reason(s) "
        Me.Label324.Top = 6.534472!
        Me.Label324.Width = 7.25!
        '
        'Label325
        '
        Me.Label325.Height = 0.2083333!
        Me.Label325.HyperLink = Nothing
        Me.Label325.Left = 0.0!
        Me.Label325.Name = "Label325"
        Me.Label325.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label325.Tag = ""
        Me.Label325.Text = "Step 5:"
        Me.Label325.Top = 7.273!
        Me.Label325.Width = 0.5!
        '
        'Label326
        '
        Me.Label326.Height = 0.25!
        Me.Label326.HyperLink = Nothing
        Me.Label326.Left = 0.5416667!
        Me.Label326.Name = "Label326"
        Me.Label326.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label326.Tag = ""
        Me.Label326.Text = "Within 10 calendar days after your local appeal hearing, you will be issued a loca" &
    "l hearing decision letter. "
        Me.Label326.Top = 7.273!
        Me.Label326.Width = 7.416667!
        '
        'Label327
        '
        Me.Label327.Height = 0.2083333!
        Me.Label327.HyperLink = Nothing
        Me.Label327.Left = 0.0!
        Me.Label327.Name = "Label327"
        Me.Label327.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label327.Tag = ""
        Me.Label327.Text = "Step 6:"
        Me.Label327.Top = 7.7!
        Me.Label327.Width = 0.5!
        '
        'Label328
        '
        Me.Label328.Height = 0.6666667!
        Me.Label328.HyperLink = Nothing
        Me.Label328.Left = 0.125!
        Me.Label328.Name = "Label328"
        Me.Label328.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label328.Tag = ""
        Me.Label328.Text = resources.GetString("Label328.Text")
        Me.Label328.Top = 7.7!
        Me.Label328.Width = 7.53125!
        '
        'Text332
        '
        Me.Text332.DataField = "AppealsContactExtension"
        Me.Text332.Height = 0.1666667!
        Me.Text332.Left = 2.0!
        Me.Text332.Name = "Text332"
        Me.Text332.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
        Me.Text332.Tag = ""
        Me.Text332.Text = "AppealsContactExtension"
        Me.Text332.Top = 4.98075!
        Me.Text332.Width = 0.8333333!
        '
        'Label334
        '
        Me.Label334.Height = 0.1666667!
        Me.Label334.HyperLink = Nothing
        Me.Label334.Left = 1.791667!
        Me.Label334.Name = "Label334"
        Me.Label334.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label334.Tag = ""
        Me.Label334.Text = "ex."
        Me.Label334.Top = 4.98075!
        Me.Label334.Width = 0.2083333!
        '
        'Label365
        '
        Me.Label365.Height = 0.1666667!
        Me.Label365.HyperLink = Nothing
        Me.Label365.Left = 0.1875!
        Me.Label365.Name = "Label365"
        Me.Label365.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label365.Tag = ""
        Me.Label365.Text = " Optional- Explain why you believe the action indicated on the reverse of this NOA i" &
    "s incorrect (you may attach additional pages if necessary):"
        Me.Label365.Top = 2.177083!
        Me.Label365.Width = 7.5!
        '
        'Line310
        '
        Me.Line310.Height = 0.0!
        Me.Line310.Left = 0.125!
        Me.Line310.LineWeight = 0.0!
        Me.Line310.Name = "Line310"
        Me.Line310.Tag = ""
        Me.Line310.Top = 4.0745!
        Me.Line310.Width = 7.75!
        Me.Line310.X1 = 0.125!
        Me.Line310.X2 = 7.875!
        Me.Line310.Y1 = 4.0745!
        Me.Line310.Y2 = 4.0745!
        '
        'Line311
        '
        Me.Line311.Height = 0.0!
        Me.Line311.Left = 0.125!
        Me.Line311.LineWeight = 0.0!
        Me.Line311.Name = "Line311"
        Me.Line311.Tag = ""
        Me.Line311.Top = 4.79325!
        Me.Line311.Width = 7.75!
        Me.Line311.X1 = 0.125!
        Me.Line311.X2 = 7.875!
        Me.Line311.Y1 = 4.79325!
        Me.Line311.Y2 = 4.79325!
        '
        'Line312
        '
        Me.Line312.Height = 0.0!
        Me.Line312.Left = 0.125!
        Me.Line312.LineWeight = 0.0!
        Me.Line312.Name = "Line312"
        Me.Line312.Tag = ""
        Me.Line312.Top = 5.147416!
        Me.Line312.Width = 7.75!
        Me.Line312.X1 = 0.125!
        Me.Line312.X2 = 7.875!
        Me.Line312.Y1 = 5.147416!
        Me.Line312.Y2 = 5.147416!
        '
        'Label383
        '
        Me.Label383.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label383.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label383.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label383.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label383.Height = 0.3!
        Me.Label383.HyperLink = Nothing
        Me.Label383.Left = 0.1666667!
        Me.Label383.Name = "Label383"
        Me.Label383.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label383.Tag = ""
        Me.Label383.Text = "  "
        Me.Label383.Top = 1.572917!
        Me.Label383.Width = 5.979167!
        '
        'Label384
        '
        Me.Label384.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label384.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label384.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label384.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label384.Height = 0.3!
        Me.Label384.HyperLink = Nothing
        Me.Label384.Left = 0.1666667!
        Me.Label384.Name = "Label384"
        Me.Label384.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label384.Tag = ""
        Me.Label384.Text = "  "
        Me.Label384.Top = 1.875!
        Me.Label384.Width = 3.104167!
        '
        'Label385
        '
        Me.Label385.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label385.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label385.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label385.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label385.Height = 0.3!
        Me.Label385.HyperLink = Nothing
        Me.Label385.Left = 3.270833!
        Me.Label385.Name = "Label385"
        Me.Label385.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label385.Tag = ""
        Me.Label385.Text = "  "
        Me.Label385.Top = 1.875!
        Me.Label385.Width = 2.875!
        '
        'Label386
        '
        Me.Label386.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label386.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label386.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label386.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label386.Height = 0.3!
        Me.Label386.HyperLink = Nothing
        Me.Label386.Left = 6.145833!
        Me.Label386.Name = "Label386"
        Me.Label386.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label386.Tag = ""
        Me.Label386.Text = "  "
        Me.Label386.Top = 1.875!
        Me.Label386.Width = 1.854167!
        '
        'Label387
        '
        Me.Label387.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label387.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label387.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label387.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label387.Height = 0.3!
        Me.Label387.HyperLink = Nothing
        Me.Label387.Left = 6.145833!
        Me.Label387.Name = "Label387"
        Me.Label387.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label387.Tag = ""
        Me.Label387.Text = "  "
        Me.Label387.Top = 1.572917!
        Me.Label387.Width = 1.854167!
        '
        'Label388
        '
        Me.Label388.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label388.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label388.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label388.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label388.Height = 0.6999172!
        Me.Label388.HyperLink = Nothing
        Me.Label388.Left = 0.1659722!
        Me.Label388.Name = "Label388"
        Me.Label388.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label388.Tag = ""
        Me.Label388.Text = "  "
        Me.Label388.Top = 2.177083!
        Me.Label388.Width = 7.833333!
        '
        'Label390
        '
        Me.Label390.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label390.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label390.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label390.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label390.Height = 0.3!
        Me.Label390.HyperLink = Nothing
        Me.Label390.Left = 3.9375!
        Me.Label390.Name = "Label390"
        Me.Label390.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label390.Tag = ""
        Me.Label390.Text = "  "
        Me.Label390.Top = 2.876583!
        Me.Label390.Width = 4.0625!
        '
        'txtAgencyContact
        '
        Me.txtAgencyContact.CanGrow = False
        Me.txtAgencyContact.DataField = "AppealsContact"
        Me.txtAgencyContact.Height = 0.1666667!
        Me.txtAgencyContact.Left = 0.25!
        Me.txtAgencyContact.Name = "txtAgencyContact"
        Me.txtAgencyContact.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtAgencyContact.Tag = ""
        Me.txtAgencyContact.Text = "AppealsContact"
        Me.txtAgencyContact.Top = 4.585333!
        Me.txtAgencyContact.Width = 4.083333!
        '
        'Label434
        '
        Me.Label434.Height = 0.1666667!
        Me.Label434.HyperLink = Nothing
        Me.Label434.Left = 6.588!
        Me.Label434.Name = "Label434"
        Me.Label434.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label434.Tag = ""
        Me.Label434.Text = "Family ID:"
        Me.Label434.Top = 9.803!
        Me.Label434.Width = 0.59375!
        '
        'Text435
        '
        Me.Text435.DataField = "FamilyID"
        Me.Text435.Height = 0.1666667!
        Me.Text435.Left = 7.192167!
        Me.Text435.Name = "Text435"
        Me.Text435.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: left"
        Me.Text435.Tag = ""
        Me.Text435.Text = "FamilyID"
        Me.Text435.Top = 9.803!
        Me.Text435.Width = 0.7083333!
        '
        'Label454
        '
        Me.Label454.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label454.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label454.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label454.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label454.Height = 0.3!
        Me.Label454.HyperLink = Nothing
        Me.Label454.Left = 3.9375!
        Me.Label454.Name = "Label454"
        Me.Label454.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label454.Tag = ""
        Me.Label454.Text = "  "
        Me.Label454.Top = 3.178666!
        Me.Label454.Width = 4.0625!
        '
        'Label455
        '
        Me.Label455.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label455.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label455.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label455.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Label455.Height = 0.3!
        Me.Label455.HyperLink = Nothing
        Me.Label455.Left = 0.1666667!
        Me.Label455.Name = "Label455"
        Me.Label455.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
        Me.Label455.Tag = ""
        Me.Label455.Text = "  "
        Me.Label455.Top = 3.178666!
        Me.Label455.Width = 3.770139!
        '
        'Label456
        '
        Me.Label456.Height = 0.1875!
        Me.Label456.HyperLink = Nothing
        Me.Label456.Left = 0.25!
        Me.Label456.Name = "Label456"
        Me.Label456.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label456.Tag = ""
        Me.Label456.Text = "Name of authorized representative:"
        Me.Label456.Top = 3.189083!
        Me.Label456.Width = 3.5625!
        '
        'Label457
        '
        Me.Label457.Height = 0.1875!
        Me.Label457.HyperLink = Nothing
        Me.Label457.Left = 4.0!
        Me.Label457.Name = "Label457"
        Me.Label457.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label457.Tag = ""
        Me.Label457.Text = "Parent Signature                                                         Date"
        Me.Label457.Top = 3.189083!
        Me.Label457.Width = 3.5625!
        '
        'Label458
        '
        Me.Label458.Height = 0.25!
        Me.Label458.HyperLink = Nothing
        Me.Label458.Left = 4.208333!
        Me.Label458.Name = "Label458"
        Me.Label458.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label458.Tag = ""
        Me.Label458.Text = "Check box if you need an interpreter at the hearing. Language needed:"
        Me.Label458.Top = 2.907833!
        Me.Label458.Width = 3.708333!
        '
        'Box459
        '
        Me.Box459.BackColor = System.Drawing.Color.White
        Me.Box459.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box459.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box459.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box459.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
        Me.Box459.Height = 0.1402778!
        Me.Box459.Left = 4.0!
        Me.Box459.Name = "Box459"
        Me.Box459.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(9.999999!, Nothing, Nothing, Nothing, Nothing)
        Me.Box459.Tag = ""
        Me.Box459.Top = 2.928666!
        Me.Box459.Width = 0.1402778!
        '
        'Label460
        '
        Me.Label460.Height = 0.375!
        Me.Label460.HyperLink = Nothing
        Me.Label460.Left = 0.135!
        Me.Label460.Name = "Label460"
        Me.Label460.Style = "color: Black; font-style: italic; font-weight: bold; text-align: left; text-decor" &
    "ation: underline"
        Me.Label460.Tag = ""
        Me.Label460.Text = "notification of the date, time and location of your appeal hearing within 10 cale" &
    "ndar days of submitting your request, please contact the local agency listed abov" &
    "e immediately."
        Me.Label460.Top = 6.07475!
        Me.Label460.Width = 7.791667!
        '
        'Label461
        '
        Me.Label461.Height = 0.1979167!
        Me.Label461.HyperLink = Nothing
        Me.Label461.Left = 0.0!
        Me.Label461.Name = "Label461"
        Me.Label461.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
        Me.Label461.Tag = ""
        Me.Label461.Text = "You may contact the MELRATIA at 916-322-6233 for additional assistance."
        Me.Label461.Top = 9.803!
        Me.Label461.Width = 7.958333!
        '
        'Line462
        '
        Me.Line462.Height = 0.0!
        Me.Line462.Left = 0.125!
        Me.Line462.LineWeight = 0.0!
        Me.Line462.Name = "Line462"
        Me.Line462.Tag = ""
        Me.Line462.Top = 4.428666!
        Me.Line462.Width = 7.75!
        Me.Line462.X1 = 0.125!
        Me.Line462.X2 = 7.875!
        Me.Line462.Y1 = 4.428666!
        Me.Line462.Y2 = 4.428666!
        '
        'Label463
        '
        Me.Label463.Height = 0.1875!
        Me.Label463.HyperLink = Nothing
        Me.Label463.Left = 0.1666667!
        Me.Label463.Name = "Label463"
        Me.Label463.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label463.Tag = ""
        Me.Label463.Text = "If you prefer, you may provide the appeal information to the agency in a separate " &
    "document or by telephone. You may also "
        Me.Label463.Top = 5.334916!
        Me.Label463.Width = 7.6875!
        '
        'Label464
        '
        Me.Label464.Height = 0.1875!
        Me.Label464.HyperLink = Nothing
        Me.Label464.Left = 0.1666667!
        Me.Label464.Name = "Label464"
        Me.Label464.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
        Me.Label464.Tag = ""
        Me.Label464.Text = "request that your hearing be recorded."
        Me.Label464.Top = 5.522416!
        Me.Label464.Width = 3.021333!
        '
        'Label465
        '
        Me.Label465.Height = 0.1875!
        Me.Label465.HyperLink = Nothing
        Me.Label465.Left = 2.541667!
        Me.Label465.Name = "Label465"
        Me.Label465.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label465.Tag = ""
        Me.Label465.Text = "** "
        Me.Label465.Top = 5.501583!
        Me.Label465.Width = 0.1666667!
        '
        'Label466
        '
        Me.Label466.Height = 0.1875!
        Me.Label466.HyperLink = Nothing
        Me.Label466.Left = 2.666667!
        Me.Label466.Name = "Label466"
        Me.Label466.Style = "color: Black; font-weight: bold; text-align: left; text-decoration: underline"
        Me.Label466.Tag = ""
        Me.Label466.Text = "Please keep a copy of both sides of this form for your records."
        Me.Label466.Top = 5.522416!
        Me.Label466.Width = 4.218333!
        '
        'Label467
        '
        Me.Label467.Height = 0.1875!
        Me.Label467.HyperLink = Nothing
        Me.Label467.Left = 6.813!
        Me.Label467.Name = "Label467"
        Me.Label467.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label467.Tag = ""
        Me.Label467.Text = "** "
        Me.Label467.Top = 5.501333!
        Me.Label467.Width = 0.1666667!
        '
        'Label468
        '
        Me.Label468.Height = 0.1875!
        Me.Label468.HyperLink = Nothing
        Me.Label468.Left = 6.089!
        Me.Label468.Name = "Label468"
        Me.Label468.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label468.Tag = ""
        Me.Label468.Text = "** "
        Me.Label468.Top = 5.897833!
        Me.Label468.Width = 0.1666667!
        '
        'Label469
        '
        Me.Label469.Height = 0.1875!
        Me.Label469.HyperLink = Nothing
        Me.Label469.Left = 6.214!
        Me.Label469.Name = "Label469"
        Me.Label469.Style = "color: Black; font-style: italic; font-weight: bold; text-align: left; text-decora" &
    "tion: underline"
        Me.Label469.Tag = ""
        Me.Label469.Text = "If you do not get written"
        Me.Label469.Top = 5.897833!
        Me.Label469.Width = 1.708333!
        '
        'Label470
        '
        Me.Label470.Height = 0.1875!
        Me.Label470.HyperLink = Nothing
        Me.Label470.Left = 3.987!
        Me.Label470.Name = "Label470"
        Me.Label470.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label470.Tag = ""
        Me.Label470.Text = "** "
        Me.Label470.Top = 6.241833!
        Me.Label470.Width = 0.1666667!
        '
        'Label471
        '
        Me.Label471.Height = 0.375!
        Me.Label471.HyperLink = Nothing
        Me.Label471.Left = 0.135!
        Me.Label471.Name = "Label471"
        Me.Label471.Style = "color: Black; font-weight: bold; text-align: left; text-decoration: underline"
        Me.Label471.Tag = ""
        Me.Label471.Text = "the scheduled hearing, you will be deemed to have abandoned your appeal, the inten" &
    "ded action on the NOA will no longer be suspended and the action will become effe" &
    "ctive."
        Me.Label471.Top = 6.897666!
        Me.Label471.Width = 7.791667!
        '
        'Label472
        '
        Me.Label472.Height = 0.1979167!
        Me.Label472.HyperLink = Nothing
        Me.Label472.Left = 2.447!
        Me.Label472.Name = "Label472"
        Me.Label472.Style = "color: Black; font-weight: bold; text-align: left; text-decoration: underline"
        Me.Label472.Tag = ""
        Me.Label472.Text = "If neither you nor your authorized representative appear at the time and location o" &
    "f "
        Me.Label472.Top = 6.720833!
        Me.Label472.Width = 5.520917!
        '
        'Label473
        '
        Me.Label473.Height = 0.1875!
        Me.Label473.HyperLink = Nothing
        Me.Label473.Left = 2.322!
        Me.Label473.Name = "Label473"
        Me.Label473.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label473.Tag = ""
        Me.Label473.Text = "** "
        Me.Label473.Top = 6.699833!
        Me.Label473.Width = 0.1666667!
        '
        'Label475
        '
        Me.Label475.Height = 0.1875!
        Me.Label475.HyperLink = Nothing
        Me.Label475.Left = 3.999583!
        Me.Label475.Name = "Label475"
        Me.Label475.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label475.Tag = ""
        Me.Label475.Text = "** "
        Me.Label475.Top = 7.053916!
        Me.Label475.Width = 0.1666667!
        '
        'Label476
        '
        Me.Label476.Height = 0.1875!
        Me.Label476.HyperLink = Nothing
        Me.Label476.Left = 0.125!
        Me.Label476.Name = "Label476"
        Me.Label476.Style = "color: Black; font-style: italic; font-weight: bold; text-align: left; text-decor" &
    "ation: underline"
        Me.Label476.Tag = ""
        Me.Label476.Text = "not receive the decision letter, please contact the local agency listed above imme" &
    "diately."
        Me.Label476.Top = 7.450083!
        Me.Label476.Width = 5.958!
        '
        'Label477
        '
        Me.Label477.Height = 0.1875!
        Me.Label477.HyperLink = Nothing
        Me.Label477.Left = 7.243417!
        Me.Label477.Name = "Label477"
        Me.Label477.Style = "color: Black; font-style: italic; font-weight: bold; text-align: left; text-decor" &
    "ation: underline"
        Me.Label477.Tag = ""
        Me.Label477.Text = "If you do"
        Me.Label477.Top = 7.376833!
        Me.Label477.Width = 0.6666667!
        '
        'Label478
        '
        Me.Label478.Height = 0.1875!
        Me.Label478.HyperLink = Nothing
        Me.Label478.Left = 7.108001!
        Me.Label478.Name = "Label478"
        Me.Label478.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label478.Tag = ""
        Me.Label478.Text = "** "
        Me.Label478.Top = 7.376833!
        Me.Label478.Width = 0.1666667!
        '
        'Label480
        '
        Me.Label480.Height = 0.3645833!
        Me.Label480.HyperLink = Nothing
        Me.Label480.Left = 0.624!
        Me.Label480.Name = "Label480"
        Me.Label480.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label480.Tag = ""
        Me.Label480.Text = "                           The MELRATIA must receive the request within 14 calen" &
    "dar days from the date on the written                           "
        Me.Label480.Top = 8.189668!
        Me.Label480.Width = 7.375001!
        '
        'Label530
        '
        Me.Label530.Height = 0.2083333!
        Me.Label530.HyperLink = Nothing
        Me.Label530.Left = 0.125!
        Me.Label530.Name = "Label530"
        Me.Label530.Style = "color: Black; font-size: 8pt; font-style: italic; font-weight: bold; text-align: c" &
    "enter"
        Me.Label530.Tag = ""
        Me.Label530.Text = "FOR AGENCY USE ONLY"
        Me.Label530.Top = 3.741166!
        Me.Label530.Width = 7.75!
        '
        'Label531
        '
        Me.Label531.Height = 0.1349996!
        Me.Label531.HyperLink = Nothing
        Me.Label531.Left = 4.448!
        Me.Label531.Name = "Label531"
        Me.Label531.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label531.Tag = ""
        Me.Label531.Text = "Contact E-mail"
        Me.Label531.Top = 4.793333!
        Me.Label531.Width = 2.03125!
        '
        'Label532
        '
        Me.Label532.Height = 0.15625!
        Me.Label532.HyperLink = Nothing
        Me.Label532.Left = 4.447917!
        Me.Label532.Name = "Label532"
        Me.Label532.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set" &
    ": 1"
        Me.Label532.Tag = ""
        Me.Label532.Text = "Fax"
        Me.Label532.Top = 5.147416!
        Me.Label532.Width = 0.4270833!
        '
        'Label540
        '
        Me.Label540.Height = 0.1875!
        Me.Label540.HyperLink = Nothing
        Me.Label540.Left = 6.015!
        Me.Label540.Name = "Label540"
        Me.Label540.Style = "color: Black; font-weight: bold; text-align: left"
        Me.Label540.Tag = ""
        Me.Label540.Text = "** "
        Me.Label540.Top = 7.450001!
        Me.Label540.Width = 0.1666667!
        '
        'Text616
        '
        Me.Text616.CanGrow = False
        Me.Text616.DataField = "HearingAgencyCityState"
        Me.Text616.Height = 0.1666667!
        Me.Text616.Left = 4.417!
        Me.Text616.Name = "Text616"
        Me.Text616.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; white-space: inherit; ddo-char-set: 1; ddo-wrap-mode: char-wrap"
        Me.Text616.Tag = ""
        Me.Text616.Text = "HearingAgencyCityState"
        Me.Text616.Top = 4.219333!
        Me.Text616.Width = 1.916667!
        '
        'HearingAgencyZip
        '
        Me.HearingAgencyZip.CanGrow = False
        Me.HearingAgencyZip.DataField = "HearingAgencyZip"
        Me.HearingAgencyZip.Height = 0.1666667!
        Me.HearingAgencyZip.Left = 6.469!
        Me.HearingAgencyZip.Name = "HearingAgencyZip"
        Me.HearingAgencyZip.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.HearingAgencyZip.Tag = ""
        Me.HearingAgencyZip.Text = "=FormatField([HearingAgencyZip],""ZipCode"")"
        Me.HearingAgencyZip.Top = 4.219333!
        Me.HearingAgencyZip.Width = 1.395833!
        '
        'AppealsFax
        '
        Me.AppealsFax.CanGrow = False
        Me.AppealsFax.DataField = "AppealsFax"
        Me.AppealsFax.Height = 0.1666667!
        Me.AppealsFax.Left = 4.447917!
        Me.AppealsFax.Name = "AppealsFax"
        Me.AppealsFax.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; white-space: " &
    "nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.AppealsFax.Tag = ""
        Me.AppealsFax.Text = "AppealsFax"
        Me.AppealsFax.Top = 4.970333!
        Me.AppealsFax.Width = 1.0!
        '
        'AppealsEmail
        '
        Me.AppealsEmail.CanGrow = False
        Me.AppealsEmail.DataField = "AppealsEmail"
        Me.AppealsEmail.Height = 0.1666667!
        Me.AppealsEmail.Left = 4.448!
        Me.AppealsEmail.Name = "AppealsEmail"
        Me.AppealsEmail.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.AppealsEmail.Tag = ""
        Me.AppealsEmail.Text = "AppealsEmail"
        Me.AppealsEmail.Top = 4.585333!
        Me.AppealsEmail.Width = 3.458333!
        '
        'AppealDate
        '
        Me.AppealDate.DataField = "AppealDate"
        Me.AppealDate.Height = 0.14625!
        Me.AppealDate.Left = 2.208!
        Me.AppealDate.Name = "AppealDate"
        Me.AppealDate.OutputFormat = resources.GetString("AppealDate.OutputFormat")
        Me.AppealDate.Style = "color: Black; font-weight: bold; text-align: left"
        Me.AppealDate.Tag = ""
        Me.AppealDate.Text = "AppealDate"
        Me.AppealDate.Top = 0.5930001!
        Me.AppealDate.Width = 0.6710002!
        '
        'TextBox2
        '
        Me.TextBox2.Height = 0.2!
        Me.TextBox2.Left = 0.1459999!
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "color: Black; font-weight: bold; text-align: left"
        Me.TextBox2.Text = "decision letter. Mail or fax your appeal to:  "
        Me.TextBox2.Top = 8.354669!
        Me.TextBox2.Width = 3.561!
        '
        'HearingAgencyStreetAddress
        '
        Me.HearingAgencyStreetAddress.CanGrow = False
        Me.HearingAgencyStreetAddress.DataField = "HearingAgencyStreetAddress_ZALDEMEX"
        Me.HearingAgencyStreetAddress.Height = 0.1839992!
        Me.HearingAgencyStreetAddress.Left = 2.989!
        Me.HearingAgencyStreetAddress.Name = "HearingAgencyStreetAddress"
        Me.HearingAgencyStreetAddress.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.HearingAgencyStreetAddress.Tag = ""
        Me.HearingAgencyStreetAddress.Text = "HearingAgencyStreetAddress"
        Me.HearingAgencyStreetAddress.Top = 8.942!
        Me.HearingAgencyStreetAddress.Width = 3.5!
        '
        'txtHearingCityStateZipCode
        '
        Me.txtHearingCityStateZipCode.CanGrow = False
        Me.txtHearingCityStateZipCode.DataField = "HearingAgencyCityStateZip_ZALDEMEX"
        Me.txtHearingCityStateZipCode.Height = 0.1669996!
        Me.txtHearingCityStateZipCode.Left = 2.989!
        Me.txtHearingCityStateZipCode.Name = "txtHearingCityStateZipCode"
        Me.txtHearingCityStateZipCode.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.txtHearingCityStateZipCode.Tag = ""
        Me.txtHearingCityStateZipCode.Text = "=FixCityStateZip([HearingCity],[HearingState],[HearingZipCode])"
        Me.txtHearingCityStateZipCode.Top = 9.126!
        Me.txtHearingCityStateZipCode.Width = 3.5!
        '
        'txtAppealsContact
        '
        Me.txtAppealsContact.CanGrow = False
        Me.txtAppealsContact.DataField = "FormattedAppealsContact_ZALDEMEX"
        Me.txtAppealsContact.DistinctField = ""
        Me.txtAppealsContact.Height = 0.166!
        Me.txtAppealsContact.Left = 2.979!
        Me.txtAppealsContact.Name = "txtAppealsContact"
        Me.txtAppealsContact.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
        Me.txtAppealsContact.SummaryGroup = ""
        Me.txtAppealsContact.Tag = ""
        Me.txtAppealsContact.Text = "Attn: Appeals Coordinator"
    End Sub

End Class
