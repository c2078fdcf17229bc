Partial Public Class FamilyNOAReport_ZENROVEX_Default_Denial
  Inherits GrapeCity.ActiveReports.SectionReport

  'NOTE: The following procedure is required by the ActiveReports Designer
  'It can be modified using the ActiveReports Designer.
  'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()>
  Private Sub InitializeComponentPart4()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_ZENROVEX_Default_Denial))
    Me.Label325.HyperLink = Nothing
    Me.Label325.Left = 0.0!
    Me.Label325.Name = "Label325"
    Me.Label325.Style = "color: Black; font-weight: bold; text-align: left"
    Me.Label325.Tag = ""
    Me.Label325.Text = "Step 5:"
    Me.Label325.Top = 7.273!
    Me.Label325.Width = 0.5!
    Me.Label326.Height = 0.25!
    Me.Label326.HyperLink = Nothing
    Me.Label326.Left = 0.5416667!
    Me.Label326.Name = "Label326"
    Me.Label326.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left"
    Me.Label326.Tag = ""
    Me.Label326.Text = "Within 10 calendar days after your local appeal hearing, you will be issued a loc" &
    "al hearing decision letter. "
    Me.Label326.Top = 7.273!
    Me.Label326.Width = 7.416667!
    Me.Label327.Height = 0.2083333!
    Me.Label327.HyperLink = Nothing
    Me.Label327.Left = 0.01400003!
    Me.Label327.Name = "Label327"
    Me.Label327.Style = "color: Black; font-weight: bold; text-align: left"
    Me.Label327.Tag = ""
    Me.Label327.Text = "Step 6:"
    Me.Label327.Top = 7.638334!
    Me.Label327.Width = 0.5!
    Me.Text332.DataField = "AppealsContactExtension"
    Me.Text332.Height = 0.1666667!
    Me.Text332.Left = 2.0!
    Me.Text332.Name = "Text332"
    Me.Text332.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
    Me.Text332.Tag = ""
    Me.Text332.Text = "AppealsContactExtension"
    Me.Text332.Top = 4.981417!
    Me.Text332.Width = 0.8333333!
    Me.Label334.Height = 0.1666667!
    Me.Label334.HyperLink = Nothing
    Me.Label334.Left = 1.791667!
    Me.Label334.Name = "Label334"
    Me.Label334.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
    Me.Label334.Tag = ""
    Me.Label334.Text = "ex."
    Me.Label334.Top = 4.981417!
    Me.Label334.Width = 0.2083333!
    Me.Label365.Height = 0.1666667!
    Me.Label365.HyperLink = Nothing
    Me.Label365.Left = 0.1875!
    Me.Label365.Name = "Label365"
    Me.Label365.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left"
    Me.Label365.Tag = ""
    Me.Label365.Text = " Optional- Explain why you believe the action indicated on the reverse of this NOA i" &
    "s incorrect (you may attach additional pages if necessary):"
    Me.Label365.Top = 2.177083!
    Me.Label365.Width = 7.5!
    Me.Line310.Height = 0!
    Me.Line310.Left = 0.1250005!
    Me.Line310.LineWeight = 0!
    Me.Line310.Name = "Line310"
    Me.Line310.Tag = ""
    Me.Line310.Top = 4.075167!
    Me.Line310.Width = 7.75!
    Me.Line310.X1 = 0.1250005!
    Me.Line310.X2 = 7.875!
    Me.Line310.Y1 = 4.075167!
    Me.Line310.Y2 = 4.075167!
    Me.Line311.Height = 0!
    Me.Line311.Left = 0.1250005!
    Me.Line311.LineWeight = 0!
    Me.Line311.Name = "Line311"
    Me.Line311.Tag = ""
    Me.Line311.Top = 4.793917!
    Me.Line311.Width = 7.75!
    Me.Line311.X1 = 0.1250005!
    Me.Line311.X2 = 7.875!
    Me.Line311.Y1 = 4.793917!
    Me.Line311.Y2 = 4.793917!
    Me.Label383.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label383.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label383.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label383.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label383.Height = 0.3!
    Me.Label383.HyperLink = Nothing
    Me.Label383.Left = 0.156!
    Me.Label383.Name = "Label383"
    Me.Label383.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
    Me.Label383.Tag = ""
    Me.Label383.Text = "  "
    Me.Label383.Top = 1.575!
    Me.Label383.Width = 5.979167!
    Me.Label384.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label384.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label384.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label384.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label384.Height = 0.3!
    Me.Label384.HyperLink = Nothing
    Me.Label384.Left = 0.156!
    Me.Label384.Name = "Label384"
    Me.Label384.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
    Me.Label384.Tag = ""
    Me.Label384.Text = "  "
    Me.Label384.Top = 1.877!
    Me.Label384.Width = 3.104167!
    Me.Label385.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label385.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label385.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label385.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label385.Height = 0.3!
    Me.Label385.HyperLink = Nothing
    Me.Label385.Left = 3.26!
    Me.Label385.Name = "Label385"
    Me.Label385.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
    Me.Label385.Tag = ""
    Me.Label385.Text = "  "
    Me.Label385.Top = 1.877!
    Me.Label385.Width = 2.875!
    Me.Label386.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label386.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label386.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label386.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label386.Height = 0.3!
    Me.Label386.HyperLink = Nothing
    Me.Label386.Left = 6.136!
    Me.Label386.Name = "Label386"
    Me.Label386.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
    Me.Label386.Tag = ""
    Me.Label386.Text = "  "
    Me.Label386.Top = 1.877!
    Me.Label386.Width = 1.854167!
    Me.Label387.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label387.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label387.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label387.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label387.Height = 0.3!
    Me.Label387.HyperLink = Nothing
    Me.Label387.Left = 6.135!
    Me.Label387.Name = "Label387"
    Me.Label387.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
    Me.Label387.Tag = ""
    Me.Label387.Text = "  "
    Me.Label387.Top = 1.573!
    Me.Label387.Width = 1.854167!
    Me.Label388.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label388.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label388.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label388.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label388.Height = 0.6999999!
    Me.Label388.HyperLink = Nothing
    Me.Label388.Left = 0.156!
    Me.Label388.Name = "Label388"
    Me.Label388.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-" &
    "set: 0"
    Me.Label388.Tag = ""
    Me.Label388.Text = "  "
    Me.Label388.Top = 2.177!
    Me.Label388.Width = 7.833333!
    Me.Label390.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label390.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label390.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label390.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label390.Height = 0.3!
    Me.Label390.HyperLink = Nothing
    Me.Label390.Left = 3.938!
    Me.Label390.Name = "Label390"
    Me.Label390.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
    Me.Label390.Tag = ""
    Me.Label390.Text = "  "
    Me.Label390.Top = 2.877!
    Me.Label390.Width = 4.05!
    Me.txtAgencyContact.DataField = "AppealsContact"
    Me.txtAgencyContact.Height = 0.1666667!
    Me.txtAgencyContact.Left = 0.2500005!
    Me.txtAgencyContact.Name = "txtAgencyContact"
    Me.txtAgencyContact.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
    Me.txtAgencyContact.Tag = ""
    Me.txtAgencyContact.Text = "AppealsContact"
    Me.txtAgencyContact.Top = 4.617!
    Me.txtAgencyContact.Width = 4.083333!
    Me.Label434.Height = 0.1666667!
    Me.Label434.HyperLink = Nothing
    Me.Label434.Left = 6.624834!
    Me.Label434.Name = "Label434"
    Me.Label434.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
    Me.Label434.Tag = ""
    Me.Label434.Text = "Family ID:"
    Me.Label434.Top = 9.708001!
    Me.Label434.Width = 0.59375!
    Me.Text435.DataField = "FamilyID"
    Me.Text435.Height = 0.1666667!
    Me.Text435.Left = 7.229001!
    Me.Text435.Name = "Text435"
    Me.Text435.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: bold; text-al" &
    "ign: left"
    Me.Text435.Tag = ""
    Me.Text435.Text = "FamilyID"
    Me.Text435.Top = 9.708001!
    Me.Text435.Width = 0.7083333!
    Me.Label454.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label454.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label454.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label454.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label454.Height = 0.3!
    Me.Label454.HyperLink = Nothing
    Me.Label454.Left = 3.937001!
    Me.Label454.Name = "Label454"
    Me.Label454.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
    Me.Label454.Tag = ""
    Me.Label454.Text = "  "
    Me.Label454.Top = 3.179!
    Me.Label454.Width = 4.05!
    Me.Label455.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label455.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label455.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label455.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Label455.Height = 0.3!
    Me.Label455.HyperLink = Nothing
    Me.Label455.Left = 0.1560005!
    Me.Label455.Name = "Label455"
    Me.Label455.Style = "color: Black; font-size: 8pt; font-weight: bold; text-align: left"
    Me.Label455.Tag = ""
    Me.Label455.Text = "  "
    Me.Label455.Top = 3.179333!
    Me.Label455.Width = 3.781!
    Me.Label456.Height = 0.1875!
    Me.Label456.HyperLink = Nothing
    Me.Label456.Left = 0.2500005!
    Me.Label456.Name = "Label456"
    Me.Label456.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
    Me.Label456.Tag = ""
    Me.Label456.Text = "Name of authorized representative:"
    Me.Label456.Top = 3.18975!
    Me.Label456.Width = 3.5625!
    Me.Label457.Height = 0.1875!
    Me.Label457.HyperLink = Nothing
    Me.Label457.Left = 4.0!
    Me.Label457.Name = "Label457"
    Me.Label457.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
    Me.Label457.Tag = ""
    Me.Label457.Text = "Parent Signature                                                         Date"
    Me.Label457.Top = 3.18975!
    Me.Label457.Width = 3.5625!
    Me.Label458.Height = 0.25!
    Me.Label458.HyperLink = Nothing
    Me.Label458.Left = 4.198!
    Me.Label458.Name = "Label458"
    Me.Label458.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
    Me.Label458.Tag = ""
    Me.Label458.Text = "Check box if you need an interpreter at the hearing. Language needed:"
    Me.Label458.Top = 2.908!
    Me.Label458.Width = 3.778!
    Me.Box459.BackColor = System.Drawing.Color.White
    Me.Box459.Border.BottomStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box459.Border.LeftStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box459.Border.RightStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box459.Border.TopStyle = GrapeCity.ActiveReports.BorderLineStyle.Solid
    Me.Box459.Height = 0.1402778!
    Me.Box459.Left = 4.0!
    Me.Box459.Name = "Box459"
    Me.Box459.RoundingRadius = New GrapeCity.ActiveReports.Controls.CornersRadius(CType(9.999999!, Single), Nothing, Nothing, Nothing, Nothing)
    Me.Box459.Tag = ""
    Me.Box459.Top = 2.929333!
    Me.Box459.Width = 0.1402778!
    Me.Label460.Height = 0.375!
    Me.Label460.HyperLink = Nothing
    Me.Label460.Left = 0.125!
    Me.Label460.Name = "Label460"
    Me.Label460.Style = "color: Black; font-style: italic; font-weight: bold; text-align: left; text-decor" &
    "ation: underline"
    Me.Label460.Tag = ""
    Me.Label460.Text = "notification of the date, time and location of your appeal hearing within 10 calen" &
    "dar days of submitting your request, please contact the local agency listed above" &
    " immediately."
    Me.Label460.Top = 6.147917!
    Me.Label460.Width = 7.791667!
    Me.Label461.Height = 0.1979167!
    Me.Label461.HyperLink = Nothing
    Me.Label461.Left = 0.0!
    Me.Label461.Name = "Label461"
    Me.Label461.Style = "color: Black; font-size: 9pt; font-weight: bold; text-align: center"
    Me.Label461.Tag = ""
    Me.Label461.Text = "You may contact the MELRATIA at 916-322-6233 for additional assistance."
    Me.Label461.Top = 9.710001!
    Me.Label461.Width = 7.958333!
    Me.Line462.Height = 0!
    Me.Line462.Left = 0.1250005!
    Me.Line462.LineWeight = 0!
    Me.Line462.Name = "Line462"
    Me.Line462.Tag = ""
    Me.Line462.Top = 4.429333!
    Me.Line462.Width = 7.75!
    Me.Line462.X1 = 0.1250005!
    Me.Line462.X2 = 7.875!
    Me.Line462.Y1 = 4.429333!
    Me.Line462.Y2 = 4.429333!
    Me.Label463.Height = 0.1875!
    Me.Label463.HyperLink = Nothing
    Me.Label463.Left = 0.1666672!
    Me.Label463.Name = "Label463"
    Me.Label463.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left"
    Me.Label463.Tag = ""
    Me.Label463.Text = "If you prefer, you may provide the appeal information to the agency in a separate " &
    "document or by telephone. You may also "
    Me.Label463.Top = 5.335583!
    Me.Label463.Width = 7.6875!
    Me.Label464.Height = 0.1875!
    Me.Label464.HyperLink = Nothing
    Me.Label464.Left = 0.1666672!
    Me.Label464.Name = "Label464"
    Me.Label464.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left"
    Me.Label464.Tag = ""
    Me.Label464.Text = "request that your hearing be recorded."
    Me.Label464.Top = 5.523083!
    Me.Label464.Width = 2.375!
    Me.Label465.Height = 0.1875!
    Me.Label465.HyperLink = Nothing
    Me.Label465.Left = 2.541667!
    Me.Label465.Name = "Label465"
    Me.Label465.Style = "color: Black; font-weight: bold; text-align: left"
    Me.Label465.Tag = ""
    Me.Label465.Text = "** "
    Me.Label465.Top = 5.50225!
    Me.Label465.Width = 0.1666667!
    Me.Label466.Height = 0.1875!
    Me.Label466.HyperLink = Nothing
    Me.Label466.Left = 2.666667!
    Me.Label466.Name = "Label466"
    Me.Label466.Style = "color: Black; font-weight: bold; text-align: left; text-decoration: underline"
    Me.Label466.Tag = ""
    Me.Label466.Text = "Please keep a copy of both sides of this form for your records."
    Me.Label466.Top = 5.523083!
    Me.Label466.Width = 4.250333!
    Me.Label467.Height = 0.1875!
    Me.Label467.HyperLink = Nothing
    Me.Label467.Left = 6.79!
    Me.Label467.Name = "Label467"
    Me.Label467.Style = "color: Black; font-weight: bold; text-align: left"
    Me.Label467.Tag = ""
    Me.Label467.Text = "** "
    Me.Label467.Top = 5.502!
    Me.Label467.Width = 0.1666667!
    Me.Label468.Height = 0.1875!
    Me.Label468.HyperLink = Nothing
    Me.Label468.Left = 6.039001!
    Me.Label468.Name = "Label468"
    Me.Label468.Style = "color: Black; font-weight: bold; text-align: left"
    Me.Label468.Tag = ""
    Me.Label468.Text = "** "
    Me.Label468.Top = 5.971!
    Me.Label468.Width = 0.1666667!
    Me.Label469.Height = 0.1875!
    Me.Label469.HyperLink = Nothing
    Me.Label469.Left = 6.204!
    Me.Label469.Name = "Label469"
    Me.Label469.Style = "color: Black; font-style: italic; font-weight: bold; text-align: left; text-decora" &
    "tion: underline"
    Me.Label469.Tag = ""
    Me.Label469.Text = "If you do not get written"
    Me.Label469.Top = 5.971!
    Me.Label469.Width = 1.708333!
    Me.Label470.Height = 0.1875!
    Me.Label470.HyperLink = Nothing
    Me.Label470.Left = 3.967!
    Me.Label470.Name = "Label470"
    Me.Label470.Style = "color: Black; font-weight: bold; text-align: left"
    Me.Label470.Tag = ""
    Me.Label470.Text = "** "
    Me.Label470.Top = 6.315!
    Me.Label470.Width = 0.1666667!
    Me.Label471.Height = 0.375!
    Me.Label471.HyperLink = Nothing
    Me.Label471.Left = 0.125!
    Me.Label471.Name = "Label471"
    Me.Label471.Style = "color: Black; font-weight: bold; text-align: left; text-decoration: underline"
    Me.Label471.Tag = ""
    Me.Label471.Text = "the scheduled hearing, you will be deemed to have abandoned your appeal, the inten" &
    "ded action on the NOA will no longer be suspended and the action will become effe" &
    "ctive."
    Me.Label471.Top = 6.898194!
    Me.Label471.Width = 7.791667!
    Me.Label472.Height = 0.1979167!
    Me.Label472.HyperLink = Nothing
    Me.Label472.Left = 2.427083!
    Me.Label472.Name = "Label472"
    Me.Label472.Style = "color: Black; font-weight: bold; text-align: left; text-decoration: underline"
    Me.Label472.Tag = ""
    Me.Label472.Text = "If neither you nor your authorized representative appear at the time and location o" &
    "f "
    Me.Label472.Top = 6.721111!
    Me.Label472.Width = 5.5625!
    Me.Label473.Height = 0.1875!
    Me.Label473.HyperLink = Nothing
    Me.Label473.Left = 2.28125!
    Me.Label473.Name = "Label473"
    Me.Label473.Style = "color: Black; font-weight: bold; text-align: left"
    Me.Label473.Tag = ""
    Me.Label473.Text = "** "
    Me.Label473.Top = 6.700278!
    Me.Label473.Width = 0.1666667!
    Me.Label474.Height = 0.1875!
    Me.Label474.HyperLink = Nothing
    Me.Label474.Left = 0.125!
    Me.Label474.Name = "Label474"
    Me.Label474.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left"
    Me.Label474.Tag = ""
    Me.Label474.Text = "you believe the NOA was incorrect."
    Me.Label474.Top = 6.710694!
    Me.Label474.Width = 2.166667!
    Me.Label475.Height = 0.1875!
    Me.Label475.HyperLink = Nothing
    Me.Label475.Left = 3.989583!
    Me.Label475.Name = "Label475"
    Me.Label475.Style = "color: Black; font-weight: bold; text-align: left"
    Me.Label475.Tag = ""
    Me.Label475.Text = "** "
    Me.Label475.Top = 7.054444!
    Me.Label475.Width = 0.1666667!
    Me.Label476.Height = 0.1875!
    Me.Label476.HyperLink = Nothing
    Me.Label476.Left = 0.1250834!
    Me.Label476.Name = "Label476"
    Me.Label476.Style = "color: Black; font-style: italic; font-weight: bold; text-align: left; text-decor" &
    "ation: underline"
    Me.Label476.Tag = ""
    Me.Label476.Text = "not receive the decision letter, please contact the local agency listed above imme" &
    "diately."
    Me.Label476.Top = 7.440583!
    Me.Label476.Width = 5.958!
    Me.Label477.Height = 0.1875!
    Me.Label477.HyperLink = Nothing
    Me.Label477.Left = 7.083333!
    Me.Label477.Name = "Label477"
    Me.Label477.Style = "color: Black; font-style: italic; font-weight: bold; text-align: left; text-decora" &
    "tion: underline"
    Me.Label477.Tag = ""
    Me.Label477.Text = "If you do"
    Me.Label477.Top = 7.273!
    Me.Label477.Width = 0.6666667!
    Me.Label478.Height = 0.1875!
    Me.Label478.HyperLink = Nothing
    Me.Label478.Left = 6.947917!
    Me.Label478.Name = "Label478"
    Me.Label478.Style = "color: Black; font-weight: bold; text-align: left"
    Me.Label478.Tag = ""
    Me.Label478.Text = "** "
    Me.Label478.Top = 7.273!
    Me.Label478.Width = 0.1666667!
    Me.Label479.Height = 0.2083333!
    Me.Label479.HyperLink = Nothing
    Me.Label479.Left = 0.181!
    Me.Label479.Name = "Label479"
    Me.Label479.Style = "color: Black; font-size: 9.75pt; font-weight: normal; text-align: left"
    Me.Label479.Tag = ""
    Me.Label479.Text = "decision letter. "
    Me.Label479.Top = 8.149!
    Me.Label479.Width = 0.9583333!
    Me.Label480.Height = 0.3645833!
    Me.Label480.HyperLink = Nothing
    Me.Label480.Left = 0.181!
    Me.Label480.Name = "Label480"
    Me.Label480.Style = "color: Black; font-weight: bold; text-align: left"
    Me.Label480.Tag = ""
    Me.Label480.Text = "                           The MELRATIA must receive the request within 14 calendar days from the date on the written decision letter. Mail or fax your appeal to:                            "
    Me.Label480.Top = 8.159!
    Me.Label480.Width = 7.833333!
    Me.Label530.Height = 0.2083333!
    Me.Label530.HyperLink = Nothing
    Me.Label530.Left = 0.1870005!
    Me.Label530.Name = "Label530"
    Me.Label530.Style = "color: Black; font-size: 8.25pt; font-style: normal; font-weight: bold; text-align" &
    ": center; ddo-char-set: 0"
    Me.Label530.Tag = ""
    Me.Label530.Text = "FOR AGENCY USE ONLY"
    Me.Label530.Top = 3.711!
    Me.Label530.Width = 7.75!
    Me.Label531.Height = 0.2083333!
    Me.Label531.HyperLink = Nothing
    Me.Label531.Left = 4.447917!
    Me.Label531.Name = "Label531"
    Me.Label531.Style = "color: Black; font-size: 8.25pt; font-weight: normal; text-align: left; ddo-char-s" &
    "et: 0"
    Me.Label531.Tag = ""
    Me.Label531.Text = "Contact E-mail"
    Me.Label531.Top = 4.793917!
    Me.Label531.Width = 2.03125!
    Me.Label540.Height = 0.1875!
    Me.Label540.HyperLink = Nothing
    Me.Label540.Left = 5.978!
    Me.Label540.Name = "Label540"
    Me.Label540.Style = "color: Black; font-weight: bold; text-align: left"
    Me.Label540.Tag = ""
    Me.Label540.Text = "** "
    Me.Label540.Top = 7.451!
    Me.Label540.Width = 0.1666667!
    Me.Text648.DataField = "HearingAgencyCityState"
    Me.Text648.Height = 0.1666667!
    Me.Text648.Left = 4.458001!
    Me.Text648.Name = "Text648"
    Me.Text648.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text" &
    "-align: left; ddo-char-set: 1"
    Me.Text648.Tag = ""
    Me.Text648.Text = "HearingAgencyCityState"
    Me.Text648.Top = 4.252!
    Me.Text648.Width = 1.916667!
    Me.HearingAgencyZip.DataField = "HearingAgencyZip"
    Me.HearingAgencyZip.Height = 0.1666667!
    Me.HearingAgencyZip.Left = 6.479001!
    Me.HearingAgencyZip.Name = "HearingAgencyZip"
    Me.HearingAgencyZip.Style = "color: Black; font-size: 9pt; font-weight: normal; text-align: left; ddo-char-se" &
    "t: 1"
    Me.HearingAgencyZip.Tag = ""
    Me.HearingAgencyZip.Text = "=FormatField([HearingAgencyZip],""ZipCode"")"
    Me.HearingAgencyZip.Top = 4.252!
    Me.HearingAgencyZip.Width = 1.395833!
    Me.AppealsEmail.DataField = "AppealsEmail"
    Me.AppealsEmail.Height = 0.1666667!
    Me.AppealsEmail.Left = 4.447917!
    Me.AppealsEmail.Name = "AppealsEmail"
    Me.AppealsEmail.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: left; ddo-char-set: 1"
    Me.AppealsEmail.Tag = ""
    Me.AppealsEmail.Text = "AppealsEmail"
    Me.AppealsEmail.Top = 4.616833!
    Me.AppealsEmail.Width = 3.458333!
    Me.Text652.DataField = "AppealDate"
    Me.Text652.Height = 0.1666667!
    Me.Text652.Left = 2.0!
    Me.Text652.Name = "Text652"
    Me.Text652.OutputFormat = resources.GetString("Text652.OutputFormat")
    Me.Text652.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: bold; text-al" &
    "ign: left; text-decoration: underline"
    Me.Text652.Tag = ""
    Me.Text652.Text = "AppealDate"
    Me.Text652.Top = 0.614!
    Me.Text652.Width = 0.6670001!
    Me.Label322.Height = 0.34375!
    Me.Label322.HyperLink = Nothing
    Me.Label322.Left = 0.104!
    Me.Label322.Name = "Label322"
    Me.Label322.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
    Me.Label322.Tag = ""
    Me.Label322.Text = resources.GetString("Label322.Text")
    Me.Label322.Top = 5.783!
    Me.Label322.Width = 7.791667!
    Me.Label328.Height = 0.5208333!
    Me.Label328.HyperLink = Nothing
    Me.Label328.Left = 0.198!
    Me.Label328.Name = "Label328"
    Me.Label328.Style = "color: Black; font-weight: normal; text-align: left; ddo-char-set: 1"
    Me.Label328.Tag = ""
    Me.Label328.Text = resources.GetString("Label328.Text")
    Me.Label328.Top = 7.664001!
    Me.Label328.Width = 7.791667!
    Me.Line312.Height = 0!
    Me.Line312.Left = 0.1250005!
    Me.Line312.LineWeight = 0!
    Me.Line312.Name = "Line312"
    Me.Line312.Tag = ""
    Me.Line312.Top = 5.148!
    Me.Line312.Width = 7.75!
    Me.Line312.X1 = 0.1250005!
    Me.Line312.X2 = 7.875!
    Me.Line312.Y1 = 5.148!
    Me.Line312.Y2 = 5.148!
    '
    'GroupFooter5
    '
    Me.GroupFooter5.Height = 0.0!
    Me.GroupFooter5.Name = "GroupFooter5"
    '
    'HearingAgencyStreetAddress
    '
    Me.HearingAgencyStreetAddress.CanGrow = False
    Me.HearingAgencyStreetAddress.DataField = "HearingAgencyStreetAddress_ZALDEMEX"
    Me.HearingAgencyStreetAddress.Height = 0.1839992!
    Me.HearingAgencyStreetAddress.Left = 2.382!
    Me.HearingAgencyStreetAddress.Name = "HearingAgencyStreetAddress"
    Me.HearingAgencyStreetAddress.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
    Me.HearingAgencyStreetAddress.Tag = ""
    Me.HearingAgencyStreetAddress.Text = "HearingAgencyStreetAddress"
    Me.HearingAgencyStreetAddress.Top = 8.849!
    Me.HearingAgencyStreetAddress.Width = 3.5!
    '
    'txtHearingCityStateZipCode
    '
    Me.txtHearingCityStateZipCode.CanGrow = False
    Me.txtHearingCityStateZipCode.DataField = "HearingAgencyCityStateZip_ZALDEMEX"
    Me.txtHearingCityStateZipCode.Height = 0.1669996!
    Me.txtHearingCityStateZipCode.Left = 2.382!
    Me.txtHearingCityStateZipCode.Name = "txtHearingCityStateZipCode"
    Me.txtHearingCityStateZipCode.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
    Me.txtHearingCityStateZipCode.Tag = ""
    Me.txtHearingCityStateZipCode.Text = "=FixCityStateZip([HearingCity],[HearingState],[HearingZipCode])"
    Me.txtHearingCityStateZipCode.Top = 9.033!
    Me.txtHearingCityStateZipCode.Width = 3.5!
    '
    'txtAppealsContact
    '
    Me.txtAppealsContact.CanGrow = False
    Me.txtAppealsContact.DataField = "FormattedAppealsContact_ZALDEMEX"
    Me.txtAppealsContact.DistinctField = ""
    Me.txtAppealsContact.Height = 0.166!
    Me.txtAppealsContact.Left = 2.372!
    Me.txtAppealsContact.Name = "txtAppealsContact"
    Me.txtAppealsContact.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
    Me.txtAppealsContact.SummaryGroup = ""
    Me.txtAppealsContact.Tag = ""
    Me.txtAppealsContact.Text = "Attn: Appeals Coordinator"
    Me.txtAppealsContact.Top = 8.683001!
    Me.txtAppealsContact.Width = 3.5!
    '
    'txtHearingPhone
    '
    Me.txtHearingPhone.CanGrow = False
    Me.txtHearingPhone.DataField = "AppealsContactPhone_ZALDEMEX"
    Me.txtHearingPhone.DistinctField = ""
    Me.txtHearingPhone.Height = 0.1809989!
    Me.txtHearingPhone.Left = 2.382!
    Me.txtHearingPhone.Name = "txtHearingPhone"
    Me.txtHearingPhone.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-" &
    "set: 1"
    Me.txtHearingPhone.SummaryGroup = ""
    Me.txtHearingPhone.Tag = ""
    Me.txtHearingPhone.Text = "AppealsContactPhone"
    Me.txtHearingPhone.Top = 9.2!
    Me.txtHearingPhone.Width = 3.5!
    '
    'TextBox14
    '
    Me.TextBox14.CanGrow = False
    Me.TextBox14.DataField = "StateDepartment_ZALDEMEX"
    Me.TextBox14.Height = 0.1839992!
    Me.TextBox14.Left = 2.372!
    Me.TextBox14.Name = "TextBox14"
    Me.TextBox14.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
    Me.TextBox14.Tag = ""
    Me.TextBox14.Text = "StateDepartment"
    Me.TextBox14.Top = 8.315001!
    Me.TextBox14.Width = 3.5!
    '
    'TextBox15
    '
    Me.TextBox15.CanGrow = False
    Me.TextBox15.DataField = "StateDepartmentDivision_ZALDEMEX"
    Me.TextBox15.Height = 0.1839992!
    Me.TextBox15.Left = 2.372!
    Me.TextBox15.Name = "TextBox15"
    Me.TextBox15.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
    Me.TextBox15.Tag = ""
    Me.TextBox15.Text = "StateDepartmentDivision"
    Me.TextBox15.Top = 8.499001!
    Me.TextBox15.Width = 3.5!
    '
    'TextBox16
    '
    Me.TextBox16.CanGrow = False
    Me.TextBox16.DataField = "AppealsEmail_ZALDEMEX"
    Me.TextBox16.DistinctField = ""
    Me.TextBox16.Height = 0.1809989!
    Me.TextBox16.Left = 2.382!
    Me.TextBox16.Name = "TextBox16"
    Me.TextBox16.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
    Me.TextBox16.SummaryGroup = ""
    Me.TextBox16.Tag = ""
    Me.TextBox16.Text = "AppealsEmail"
    Me.TextBox16.Top = 9.528999!
    Me.TextBox16.Width = 3.5!
    '
    'TextBox26
    '
    Me.TextBox26.CanGrow = False
    Me.TextBox26.DataField = "AppealsFax_ZALDEMEX"
    Me.TextBox26.DistinctField = ""
    Me.TextBox26.Height = 0.1809989!
    Me.TextBox26.Left = 2.382!
    Me.TextBox26.Name = "TextBox26"
    Me.TextBox26.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: center; ddo-char-se" &
    "t: 1"
    Me.TextBox26.SummaryGroup = ""
    Me.TextBox26.Tag = ""
    Me.TextBox26.Text = "AppealsFax"
    Me.TextBox26.Top = 9.381!
    Me.TextBox26.Width = 3.5!
    '
    'FamilyNOAReport_ZENROVEX_Default_Denial
    '
    Me.MasterReport = False
    Me.PageSettings.Margins.Bottom = 0.25!
    Me.PageSettings.Margins.Left = 0.25!
    Me.PageSettings.Margins.Right = 0.25!
    Me.PageSettings.Margins.Top = 0.25!
    Me.PageSettings.PaperHeight = 11.0!
    Me.PageSettings.PaperWidth = 8.5!
    Me.PrintWidth = 8.014333!
    Me.Sections.Add(Me.PageHeader1)
    Me.Sections.Add(Me.GroupHeader1)
    Me.Sections.Add(Me.GroupHeader2)
    Me.Sections.Add(Me.GroupHeader3)
    Me.Sections.Add(Me.GroupHeader4)
    Me.Sections.Add(Me.GroupHeader5)
    Me.Sections.Add(Me.Detail1)
    Me.Sections.Add(Me.GroupFooter5)
    Me.Sections.Add(Me.GroupFooter4)
    Me.Sections.Add(Me.GroupFooter3)
    Me.Sections.Add(Me.GroupFooter2)
    Me.Sections.Add(Me.GroupFooter1)
    Me.Sections.Add(Me.PageFooter1)
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: normal; font-" &
            "size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
    Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
  End Sub

End Class
