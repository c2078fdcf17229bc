Partial Public Class FamilyNOAReport_ZENROVEX_DefaultSpanish_Termination
    Inherits GrapeCity.ActiveReports.SectionReport

    'NOTE: The following procedure is required by the ActiveReports Designer
    'It can be modified using the ActiveReports Designer.
    'Modifications using the code editor are not recommended
    'and may cause problems during ActiveReport's Designer.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FamilyNOAReport_ZENROVEX_DefaultSpanish_Termination))
        '
        'txtFamilyName
        '
        Me.txtFamilyName.CanGrow = False
        Me.txtFamilyName.DataField = "FamilyName"
        Me.txtFamilyName.Height = 0.1666667!
        Me.txtFamilyName.Left = 0.1458333!
        Me.txtFamilyName.Name = "txtFamilyName"
        Me.txtFamilyName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtFamilyName.Tag = ""
        Me.txtFamilyName.Text = "FamilyName"
        Me.txtFamilyName.Top = 1.770833!
        Me.txtFamilyName.Width = 3.020833!
        '
        'txtSecondaryName
        '
        Me.txtSecondaryName.CanGrow = False
        Me.txtSecondaryName.DataField = "SecondaryName"
        Me.txtSecondaryName.Height = 0.1666667!
        Me.txtSecondaryName.Left = 0.1458333!
        Me.txtSecondaryName.Name = "txtSecondaryName"
        Me.txtSecondaryName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtSecondaryName.Tag = ""
        Me.txtSecondaryName.Text = "SecondaryName"
        Me.txtSecondaryName.Top = 2.0625!
        Me.txtSecondaryName.Width = 3.0!
        '
        'txtStreetAddress
        '
        Me.txtStreetAddress.CanGrow = False
        Me.txtStreetAddress.DataField = "StreetAddress"
        Me.txtStreetAddress.Height = 0.1666667!
        Me.txtStreetAddress.Left = 0.1458333!
        Me.txtStreetAddress.Name = "txtStreetAddress"
        Me.txtStreetAddress.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtStreetAddress.Tag = ""
        Me.txtStreetAddress.Text = "StreetAddress"
        Me.txtStreetAddress.Top = 2.354167!
        Me.txtStreetAddress.Width = 3.041667!
        '
        'PrimaryHomePhone
        '
        Me.PrimaryHomePhone.CanGrow = False
        Me.PrimaryHomePhone.DataField = "PrimaryHomePhone"
        Me.PrimaryHomePhone.Height = 0.1666667!
        Me.PrimaryHomePhone.Left = 0.1458333!
        Me.PrimaryHomePhone.Name = "PrimaryHomePhone"
        Me.PrimaryHomePhone.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.PrimaryHomePhone.Tag = ""
        Me.PrimaryHomePhone.Text = "=FormatField([PrimaryHomePhone],""PhoneNumber"")"
        Me.PrimaryHomePhone.Top = 3.020833!
        Me.PrimaryHomePhone.Width = 1.416667!
        '
        'Line417
        '
        Me.Line417.Height = 0.0!
        Me.Line417.Left = 3.875!
        Me.Line417.LineWeight = 0.0!
        Me.Line417.Name = "Line417"
        Me.Line417.Tag = ""
        Me.Line417.Top = 3.186805!
        Me.Line417.Width = 3.75!
        Me.Line417.X1 = 3.875!
        Me.Line417.X2 = 7.625!
        Me.Line417.Y1 = 3.186805!
        Me.Line417.Y2 = 3.186805!
        '
        'Label482
        '
        Me.Label482.Height = 0.2291667!
        Me.Label482.HyperLink = Nothing
        Me.Label482.Left = 1.947917!
        Me.Label482.Name = "Label482"
        Me.Label482.Style = "color: Black; font-size: 12pt; font-style: italic; font-weight: bold; text-align:" &
    " center"
        Me.Label482.Tag = ""
        Me.Label482.Text = "Guarde una copia de este aviso para sus registros."
        Me.Label482.Top = 1.260417!
        Me.Label482.Width = 4.09375!
        '
        'Line484
        '
        Me.Line484.Height = 0.0!
        Me.Line484.Left = 0.125!
        Me.Line484.LineWeight = 0.0!
        Me.Line484.Name = "Line484"
        Me.Line484.Tag = ""
        Me.Line484.Top = 2.229167!
        Me.Line484.Width = 3.375!
        Me.Line484.X1 = 0.125!
        Me.Line484.X2 = 3.5!
        Me.Line484.Y1 = 2.229167!
        Me.Line484.Y2 = 2.229167!
        '
        'Line485
        '
        Me.Line485.Height = 0.0!
        Me.Line485.Left = 0.125!
        Me.Line485.LineWeight = 0.0!
        Me.Line485.Name = "Line485"
        Me.Line485.Tag = ""
        Me.Line485.Top = 1.9375!
        Me.Line485.Width = 3.375!
        Me.Line485.X1 = 0.125!
        Me.Line485.X2 = 3.5!
        Me.Line485.Y1 = 1.9375!
        Me.Line485.Y2 = 1.9375!
        '
        'Line486
        '
        Me.Line486.Height = 0.0!
        Me.Line486.Left = 0.125!
        Me.Line486.LineWeight = 0.0!
        Me.Line486.Name = "Line486"
        Me.Line486.Tag = ""
        Me.Line486.Top = 3.1875!
        Me.Line486.Width = 3.375!
        Me.Line486.X1 = 0.125!
        Me.Line486.X2 = 3.5!
        Me.Line486.Y1 = 3.1875!
        Me.Line486.Y2 = 3.1875!
        '
        'Line487
        '
        Me.Line487.Height = 0.0!
        Me.Line487.Left = 0.125!
        Me.Line487.LineWeight = 0.0!
        Me.Line487.Name = "Line487"
        Me.Line487.Tag = ""
        Me.Line487.Top = 2.520833!
        Me.Line487.Width = 3.375!
        Me.Line487.X1 = 0.125!
        Me.Line487.X2 = 3.5!
        Me.Line487.Y1 = 2.520833!
        Me.Line487.Y2 = 2.520833!
        '
        'Label266
        '
        Me.Label266.Height = 0.1666667!
        Me.Label266.HyperLink = Nothing
        Me.Label266.Left = 3.875!
        Me.Label266.Name = "Label266"
        Me.Label266.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label266.Tag = ""
        Me.Label266.Text = "Firma del representante de la agencia autorizado                                         Fecha"
        Me.Label266.Top = 2.229167!
        Me.Label266.Width = 4.041667!
        '
        'txtAgencyName
        '
        Me.txtAgencyName.CanGrow = False
        Me.txtAgencyName.DataField = "AgencyName"
        Me.txtAgencyName.Height = 0.1666667!
        Me.txtAgencyName.Left = 3.895833!
        Me.txtAgencyName.Name = "txtAgencyName"
        Me.txtAgencyName.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtAgencyName.Tag = ""
        Me.txtAgencyName.Text = "AgencyName"
        Me.txtAgencyName.Top = 2.6875!
        Me.txtAgencyName.Width = 3.6875!
        '
        'txtSpecialist
        '
        Me.txtSpecialist.CanGrow = False
        Me.txtSpecialist.DataField = "Specialist"
        Me.txtSpecialist.Height = 0.1666667!
        Me.txtSpecialist.Left = 3.895833!
        Me.txtSpecialist.Name = "txtSpecialist"
        Me.txtSpecialist.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtSpecialist.Tag = ""
        Me.txtSpecialist.Text = "Specialist"
        Me.txtSpecialist.Top = 1.770833!
        Me.txtSpecialist.Width = 3.854167!
        '
        'Line500
        '
        Me.Line500.Height = 0.0!
        Me.Line500.Left = 0.125!
        Me.Line500.LineWeight = 0.0!
        Me.Line500.Name = "Line500"
        Me.Line500.Tag = ""
        Me.Line500.Top = 2.854167!
        Me.Line500.Width = 3.375!
        Me.Line500.X1 = 0.125!
        Me.Line500.X2 = 3.5!
        Me.Line500.Y1 = 2.854167!
        Me.Line500.Y2 = 2.854167!
        '
        'Line502
        '
        Me.Line502.Height = 0.0!
        Me.Line502.Left = 3.875!
        Me.Line502.LineWeight = 0.0!
        Me.Line502.Name = "Line502"
        Me.Line502.Tag = ""
        Me.Line502.Top = 2.853472!
        Me.Line502.Width = 3.75!
        Me.Line502.X1 = 3.875!
        Me.Line502.X2 = 7.625!
        Me.Line502.Y1 = 2.853472!
        Me.Line502.Y2 = 2.853472!
        '
        'Line503
        '
        Me.Line503.Height = 0.0!
        Me.Line503.Left = 3.875!
        Me.Line503.LineWeight = 0.0!
        Me.Line503.Name = "Line503"
        Me.Line503.Tag = ""
        Me.Line503.Top = 2.228472!
        Me.Line503.Width = 3.75!
        Me.Line503.X1 = 3.875!
        Me.Line503.X2 = 7.625!
        Me.Line503.Y1 = 2.228472!
        Me.Line503.Y2 = 2.228472!
        '
        'Line504
        '
        Me.Line504.Height = 0.0!
        Me.Line504.Left = 3.875!
        Me.Line504.LineWeight = 0.0!
        Me.Line504.Name = "Line504"
        Me.Line504.Tag = ""
        Me.Line504.Top = 1.936806!
        Me.Line504.Width = 3.75!
        Me.Line504.X1 = 3.875!
        Me.Line504.X2 = 7.625!
        Me.Line504.Y1 = 1.936806!
        Me.Line504.Y2 = 1.936806!
        '
        'Line505
        '
        Me.Line505.Height = 0.0!
        Me.Line505.Left = 3.875!
        Me.Line505.LineWeight = 0.0!
        Me.Line505.Name = "Line505"
        Me.Line505.Tag = ""
        Me.Line505.Top = 2.520833!
        Me.Line505.Width = 3.75!
        Me.Line505.X1 = 3.875!
        Me.Line505.X2 = 7.625!
        Me.Line505.Y1 = 2.520833!
        Me.Line505.Y2 = 2.520833!
        '
        'Label506
        '
        Me.Label506.Height = 0.1458333!
        Me.Label506.HyperLink = Nothing
        Me.Label506.Left = 3.875!
        Me.Label506.Name = "Label506"
        Me.Label506.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label506.Tag = ""
        Me.Label506.Text = "Nombre de la agencia"
        Me.Label506.Top = 2.854167!
        Me.Label506.Width = 0.9895833!
        '
        'Label507
        '
        Me.Label507.Height = 0.1458333!
        Me.Label507.HyperLink = Nothing
        Me.Label507.Left = 3.875!
        Me.Label507.Name = "Label507"
        Me.Label507.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label507.Tag = ""
        Me.Label507.Text = "Teléfono de la agencia"
        Me.Label507.Top = 2.520833!
        Me.Label507.Width = 1.041667!
        '
        'Label508
        '
        Me.Label508.Height = 0.1458333!
        Me.Label508.HyperLink = Nothing
        Me.Label508.Left = 3.875!
        Me.Label508.Name = "Label508"
        Me.Label508.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: left; ddo-char-set:" &
    " 1"
        Me.Label508.Tag = ""
        Me.Label508.Text = "Nombre del representante de la agencia autorizado" & Global.Microsoft.VisualBasic.ChrW(9) & "      "
        Me.Label508.Top = 1.9375!
        Me.Label508.Width = 3.791667!
        '
        'AgencyCityStateZip
        '
        Me.AgencyCityStateZip.CanGrow = False
        Me.AgencyCityStateZip.DataField = "AgencyCityStateZip"
        Me.AgencyCityStateZip.Height = 0.1666667!
        Me.AgencyCityStateZip.Left = 3.895833!
        Me.AgencyCityStateZip.Name = "AgencyCityStateZip"
        Me.AgencyCityStateZip.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.AgencyCityStateZip.Tag = ""
        Me.AgencyCityStateZip.Text = "=[AgencyStreetAddress]+', '+[AgencyCityState]+' '+FormatField([AgencyZip],""ZipCo" &
    "de"")"
        Me.AgencyCityStateZip.Top = 3.010417!
        Me.AgencyCityStateZip.Width = 3.916667!
        '
        'CityStateZip
        '
        Me.CityStateZip.CanGrow = False
        Me.CityStateZip.DataField = "CityStateZip"
        Me.CityStateZip.Height = 0.1666667!
        Me.CityStateZip.Left = 0.146!
        Me.CityStateZip.Name = "CityStateZip"
        Me.CityStateZip.Style = "color: Black; font-size: 8pt; font-weight: normal; text-align: left; white-space:" &
    " nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.CityStateZip.Tag = ""
        Me.CityStateZip.Text = "=[CityState]+' '+FormatField([ZipCode],""ZipCode"")"
        Me.CityStateZip.Top = 2.676!
        Me.CityStateZip.Width = 3.3125!
        '
        'AgencyPhone
        '
        Me.AgencyPhone.CanGrow = False
        Me.AgencyPhone.DataField = "AgencyPhone"
        Me.AgencyPhone.Height = 0.1666667!
        Me.AgencyPhone.Left = 3.896!
        Me.AgencyPhone.Name = "AgencyPhone"
        Me.AgencyPhone.Style = "background-color: White; color: Black; font-size: 8pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.AgencyPhone.Tag = ""
        Me.AgencyPhone.Text = "AgencyPhone"
        Me.AgencyPhone.Top = 2.343!
        Me.AgencyPhone.Width = 1.0!
        '
        'Line624
        '
        Me.Line624.Height = 0.0!
        Me.Line624.Left = 0.02083333!
        Me.Line624.LineWeight = 0.0!
        Me.Line624.Name = "Line624"
        Me.Line624.Tag = ""
        Me.Line624.Top = 4.5625!
        Me.Line624.Width = 2.6!
        Me.Line624.X1 = 0.02083333!
        Me.Line624.X2 = 2.620833!
        Me.Line624.Y1 = 4.5625!
        Me.Line624.Y2 = 4.5625!
        '
        'txtChild1
        '
        Me.txtChild1.CanGrow = False
        Me.txtChild1.DataField = "ChildName1"
        Me.txtChild1.Height = 0.1666667!
        Me.txtChild1.Left = 0.03125!
        Me.txtChild1.Name = "txtChild1"
        Me.txtChild1.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtChild1.Tag = ""
        Me.txtChild1.Text = "ChildName1"
        Me.txtChild1.Top = 4.375!
        Me.txtChild1.Width = 2.6!
        '
        'Label626
        '
        Me.Label626.Height = 0.1458333!
        Me.Label626.HyperLink = Nothing
        Me.Label626.Left = 0.03611111!
        Me.Label626.Name = "Label626"
        Me.Label626.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label626.Tag = ""
        Me.Label626.Text = "Nombre del menor"
        Me.Label626.Top = 4.5625!
        Me.Label626.Width = 2.6!
        '
        'Line627
        '
        Me.Line627.Height = 0.0!
        Me.Line627.Left = 2.9!
        Me.Line627.LineWeight = 0.0!
        Me.Line627.Name = "Line627"
        Me.Line627.Tag = ""
        Me.Line627.Top = 4.5625!
        Me.Line627.Width = 0.9229169!
        Me.Line627.X1 = 2.9!
        Me.Line627.X2 = 3.822917!
        Me.Line627.Y1 = 4.5625!
        Me.Line627.Y2 = 4.5625!
        '
        'txtDOB1
        '
        Me.txtDOB1.DataField = "DOB1"
        Me.txtDOB1.Height = 0.1666667!
        Me.txtDOB1.Left = 2.9!
        Me.txtDOB1.Name = "txtDOB1"
        Me.txtDOB1.OutputFormat = resources.GetString("txtDOB1.OutputFormat")
        Me.txtDOB1.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.txtDOB1.Tag = ""
        Me.txtDOB1.Text = "DOB1"
        Me.txtDOB1.Top = 4.375!
        Me.txtDOB1.Width = 0.9229167!
        '
        'Label629
        '
        Me.Label629.Height = 0.1458333!
        Me.Label629.HyperLink = Nothing
        Me.Label629.Left = 2.9!
        Me.Label629.Name = "Label629"
        Me.Label629.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label629.Tag = ""
        Me.Label629.Text = "Fecha de nacimiento"
        Me.Label629.Top = 4.5625!
        Me.Label629.Width = 0.9229167!
        '
        'Line630
        '
        Me.Line630.Height = 0.0!
        Me.Line630.Left = 4.1!
        Me.Line630.LineWeight = 0.0!
        Me.Line630.Name = "Line630"
        Me.Line630.Tag = ""
        Me.Line630.Top = 4.5625!
        Me.Line630.Width = 2.6!
        Me.Line630.X1 = 4.1!
        Me.Line630.X2 = 6.7!
        Me.Line630.Y1 = 4.5625!
        Me.Line630.Y2 = 4.5625!
        '
        'txtChild5
        '
        Me.txtChild5.CanGrow = False
        Me.txtChild5.DataField = "ChildName5"
        Me.txtChild5.Height = 0.1666667!
        Me.txtChild5.Left = 4.1!
        Me.txtChild5.Name = "txtChild5"
        Me.txtChild5.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtChild5.Tag = ""
        Me.txtChild5.Text = "ChildName5"
        Me.txtChild5.Top = 4.375!
        Me.txtChild5.Width = 2.6!
        '
        'Label632
        '
        Me.Label632.Height = 0.1458333!
        Me.Label632.HyperLink = Nothing
        Me.Label632.Left = 4.1!
        Me.Label632.Name = "Label632"
        Me.Label632.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label632.Tag = ""
        Me.Label632.Text = "Nombre del menor"
        Me.Label632.Top = 4.5625!
        Me.Label632.Width = 2.6!
        '
        'Line633
        '
        Me.Line633.Height = 0.0!
        Me.Line633.Left = 6.96875!
        Me.Line633.LineWeight = 0.0!
        Me.Line633.Name = "Line633"
        Me.Line633.Tag = ""
        Me.Line633.Top = 4.5625!
        Me.Line633.Width = 0.9229169!
        Me.Line633.X1 = 6.96875!
        Me.Line633.X2 = 7.891667!
        Me.Line633.Y1 = 4.5625!
        Me.Line633.Y2 = 4.5625!
        '
        'txtDOB5
        '
        Me.txtDOB5.DataField = "DOB5"
        Me.txtDOB5.Height = 0.1666667!
        Me.txtDOB5.Left = 6.979167!
        Me.txtDOB5.Name = "txtDOB5"
        Me.txtDOB5.OutputFormat = resources.GetString("txtDOB5.OutputFormat")
        Me.txtDOB5.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.txtDOB5.Tag = ""
        Me.txtDOB5.Text = "DOB5"
        Me.txtDOB5.Top = 4.375!
        Me.txtDOB5.Width = 0.9229167!
        '
        'Label635
        '
        Me.Label635.Height = 0.1458333!
        Me.Label635.HyperLink = Nothing
        Me.Label635.Left = 6.979167!
        Me.Label635.Name = "Label635"
        Me.Label635.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label635.Tag = ""
        Me.Label635.Text = "Fecha de nacimiento"
        Me.Label635.Top = 4.5625!
        Me.Label635.Width = 0.9229167!
        '
        'Line636
        '
        Me.Line636.Height = 0.0!
        Me.Line636.Left = 0.02083333!
        Me.Line636.LineWeight = 0.0!
        Me.Line636.Name = "Line636"
        Me.Line636.Tag = ""
        Me.Line636.Top = 4.895833!
        Me.Line636.Width = 2.6!
        Me.Line636.X1 = 0.02083333!
        Me.Line636.X2 = 2.620833!
        Me.Line636.Y1 = 4.895833!
        Me.Line636.Y2 = 4.895833!
        '
        'txtChild2
        '
        Me.txtChild2.CanGrow = False
        Me.txtChild2.DataField = "ChildName2"
        Me.txtChild2.Height = 0.1666667!
        Me.txtChild2.Left = 0.03125!
        Me.txtChild2.Name = "txtChild2"
        Me.txtChild2.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtChild2.Tag = ""
        Me.txtChild2.Text = "ChildName2"
        Me.txtChild2.Top = 4.708333!
        Me.txtChild2.Width = 2.6!
        '
        'Label638
        '
        Me.Label638.Height = 0.1458333!
        Me.Label638.HyperLink = Nothing
        Me.Label638.Left = 0.03611111!
        Me.Label638.Name = "Label638"
        Me.Label638.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label638.Tag = ""
        Me.Label638.Text = "Nombre del menor"
        Me.Label638.Top = 4.895833!
        Me.Label638.Width = 2.6!
        '
        'Line639
        '
        Me.Line639.Height = 0.0!
        Me.Line639.Left = 2.9!
        Me.Line639.LineWeight = 0.0!
        Me.Line639.Name = "Line639"
        Me.Line639.Tag = ""
        Me.Line639.Top = 4.895833!
        Me.Line639.Width = 0.9229169!
        Me.Line639.X1 = 2.9!
        Me.Line639.X2 = 3.822917!
        Me.Line639.Y1 = 4.895833!
        Me.Line639.Y2 = 4.895833!
        '
        'txtDOB2
        '
        Me.txtDOB2.DataField = "DOB2"
        Me.txtDOB2.Height = 0.1666667!
        Me.txtDOB2.Left = 2.9!
        Me.txtDOB2.Name = "txtDOB2"
        Me.txtDOB2.OutputFormat = resources.GetString("txtDOB2.OutputFormat")
        Me.txtDOB2.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.txtDOB2.Tag = ""
        Me.txtDOB2.Text = "DOB2"
        Me.txtDOB2.Top = 4.708333!
        Me.txtDOB2.Width = 0.9229167!
        '
        'Label641
        '
        Me.Label641.Height = 0.1458333!
        Me.Label641.HyperLink = Nothing
        Me.Label641.Left = 2.9!
        Me.Label641.Name = "Label641"
        Me.Label641.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label641.Tag = ""
        Me.Label641.Text = "Fecha de nacimiento"
        Me.Label641.Top = 4.895833!
        Me.Label641.Width = 0.9229167!
        '
        'Line642
        '
        Me.Line642.Height = 0.0!
        Me.Line642.Left = 4.1!
        Me.Line642.LineWeight = 0.0!
        Me.Line642.Name = "Line642"
        Me.Line642.Tag = ""
        Me.Line642.Top = 4.895833!
        Me.Line642.Width = 2.6!
        Me.Line642.X1 = 4.1!
        Me.Line642.X2 = 6.7!
        Me.Line642.Y1 = 4.895833!
        Me.Line642.Y2 = 4.895833!
        '
        'txtChild6
        '
        Me.txtChild6.CanGrow = False
        Me.txtChild6.DataField = "ChildName6"
        Me.txtChild6.Height = 0.1666667!
        Me.txtChild6.Left = 4.1!
        Me.txtChild6.Name = "txtChild6"
        Me.txtChild6.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtChild6.Tag = ""
        Me.txtChild6.Text = "ChildName6"
        Me.txtChild6.Top = 4.708333!
        Me.txtChild6.Width = 2.6!
        '
        'Label644
        '
        Me.Label644.Height = 0.1458333!
        Me.Label644.HyperLink = Nothing
        Me.Label644.Left = 4.1!
        Me.Label644.Name = "Label644"
        Me.Label644.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label644.Tag = ""
        Me.Label644.Text = "Nombre del menor"
        Me.Label644.Top = 4.895833!
        Me.Label644.Width = 2.6!
        '
        'Line645
        '
        Me.Line645.Height = 0.0!
        Me.Line645.Left = 6.96875!
        Me.Line645.LineWeight = 0.0!
        Me.Line645.Name = "Line645"
        Me.Line645.Tag = ""
        Me.Line645.Top = 4.895833!
        Me.Line645.Width = 0.9229169!
        Me.Line645.X1 = 6.96875!
        Me.Line645.X2 = 7.891667!
        Me.Line645.Y1 = 4.895833!
        Me.Line645.Y2 = 4.895833!
        '
        'txtDOB6
        '
        Me.txtDOB6.DataField = "DOB6"
        Me.txtDOB6.Height = 0.1666667!
        Me.txtDOB6.Left = 6.979167!
        Me.txtDOB6.Name = "txtDOB6"
        Me.txtDOB6.OutputFormat = resources.GetString("txtDOB6.OutputFormat")
        Me.txtDOB6.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.txtDOB6.Tag = ""
        Me.txtDOB6.Text = "DOB6"
        Me.txtDOB6.Top = 4.708333!
        Me.txtDOB6.Width = 0.9229167!
        '
        'Label647
        '
        Me.Label647.Height = 0.1458333!
        Me.Label647.HyperLink = Nothing
        Me.Label647.Left = 6.979167!
        Me.Label647.Name = "Label647"
        Me.Label647.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label647.Tag = ""
        Me.Label647.Text = "Fecha de nacimiento"
        Me.Label647.Top = 4.895833!
        Me.Label647.Width = 0.9229167!
        '
        'Line648
        '
        Me.Line648.Height = 0.0!
        Me.Line648.Left = 0.02083333!
        Me.Line648.LineWeight = 0.0!
        Me.Line648.Name = "Line648"
        Me.Line648.Tag = ""
        Me.Line648.Top = 5.229167!
        Me.Line648.Width = 2.6!
        Me.Line648.X1 = 0.02083333!
        Me.Line648.X2 = 2.620833!
        Me.Line648.Y1 = 5.229167!
        Me.Line648.Y2 = 5.229167!
        '
        'txtChild3
        '
        Me.txtChild3.CanGrow = False
        Me.txtChild3.DataField = "ChildName3"
        Me.txtChild3.Height = 0.1666667!
        Me.txtChild3.Left = 0.03125!
        Me.txtChild3.Name = "txtChild3"
        Me.txtChild3.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtChild3.Tag = ""
        Me.txtChild3.Text = "ChildName3"
        Me.txtChild3.Top = 5.041667!
        Me.txtChild3.Width = 2.6!
        '
        'Label650
        '
        Me.Label650.Height = 0.1458333!
        Me.Label650.HyperLink = Nothing
        Me.Label650.Left = 0.03611111!
        Me.Label650.Name = "Label650"
        Me.Label650.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label650.Tag = ""
        Me.Label650.Text = "Nombre del menor"
        Me.Label650.Top = 5.229167!
        Me.Label650.Width = 2.6!
        '
        'Line651
        '
        Me.Line651.Height = 0.0!
        Me.Line651.Left = 2.9!
        Me.Line651.LineWeight = 0.0!
        Me.Line651.Name = "Line651"
        Me.Line651.Tag = ""
        Me.Line651.Top = 5.229167!
        Me.Line651.Width = 0.9229169!
        Me.Line651.X1 = 2.9!
        Me.Line651.X2 = 3.822917!
        Me.Line651.Y1 = 5.229167!
        Me.Line651.Y2 = 5.229167!
        '
        'txtDOB3
        '
        Me.txtDOB3.DataField = "DOB3"
        Me.txtDOB3.Height = 0.1666667!
        Me.txtDOB3.Left = 2.9!
        Me.txtDOB3.Name = "txtDOB3"
        Me.txtDOB3.OutputFormat = resources.GetString("txtDOB3.OutputFormat")
        Me.txtDOB3.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.txtDOB3.Tag = ""
        Me.txtDOB3.Text = "DOB3"
        Me.txtDOB3.Top = 5.041667!
        Me.txtDOB3.Width = 0.9229167!
        '
        'Label653
        '
        Me.Label653.Height = 0.1458333!
        Me.Label653.HyperLink = Nothing
        Me.Label653.Left = 2.9!
        Me.Label653.Name = "Label653"
        Me.Label653.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label653.Tag = ""
        Me.Label653.Text = "Fecha de nacimiento"
        Me.Label653.Top = 5.229167!
        Me.Label653.Width = 0.9229167!
        '
        'Line654
        '
        Me.Line654.Height = 0.0!
        Me.Line654.Left = 4.1!
        Me.Line654.LineWeight = 0.0!
        Me.Line654.Name = "Line654"
        Me.Line654.Tag = ""
        Me.Line654.Top = 5.229167!
        Me.Line654.Width = 2.6!
        Me.Line654.X1 = 4.1!
        Me.Line654.X2 = 6.7!
        Me.Line654.Y1 = 5.229167!
        Me.Line654.Y2 = 5.229167!
        '
        'txtChild7
        '
        Me.txtChild7.CanGrow = False
        Me.txtChild7.DataField = "ChildName7"
        Me.txtChild7.Height = 0.1666667!
        Me.txtChild7.Left = 4.1!
        Me.txtChild7.Name = "txtChild7"
        Me.txtChild7.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtChild7.Tag = ""
        Me.txtChild7.Text = "ChildName7"
        Me.txtChild7.Top = 5.041667!
        Me.txtChild7.Width = 2.6!
        '
        'Label656
        '
        Me.Label656.Height = 0.1458333!
        Me.Label656.HyperLink = Nothing
        Me.Label656.Left = 4.1!
        Me.Label656.Name = "Label656"
        Me.Label656.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label656.Tag = ""
        Me.Label656.Text = "Nombre del menor"
        Me.Label656.Top = 5.229167!
        Me.Label656.Width = 2.6!
        '
        'Line657
        '
        Me.Line657.Height = 0.0!
        Me.Line657.Left = 6.96875!
        Me.Line657.LineWeight = 0.0!
        Me.Line657.Name = "Line657"
        Me.Line657.Tag = ""
        Me.Line657.Top = 5.229167!
        Me.Line657.Width = 0.9229169!
        Me.Line657.X1 = 6.96875!
        Me.Line657.X2 = 7.891667!
        Me.Line657.Y1 = 5.229167!
        Me.Line657.Y2 = 5.229167!
        '
        'txtDOB7
        '
        Me.txtDOB7.DataField = "DOB7"
        Me.txtDOB7.Height = 0.1666667!
        Me.txtDOB7.Left = 6.979167!
        Me.txtDOB7.Name = "txtDOB7"
        Me.txtDOB7.OutputFormat = resources.GetString("txtDOB7.OutputFormat")
        Me.txtDOB7.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.txtDOB7.Tag = ""
        Me.txtDOB7.Text = "DOB7"
        Me.txtDOB7.Top = 5.041667!
        Me.txtDOB7.Width = 0.9229167!
        '
        'Label659
        '
        Me.Label659.Height = 0.1458333!
        Me.Label659.HyperLink = Nothing
        Me.Label659.Left = 6.979167!
        Me.Label659.Name = "Label659"
        Me.Label659.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label659.Tag = ""
        Me.Label659.Text = "Fecha de nacimiento"
        Me.Label659.Top = 5.229167!
        Me.Label659.Width = 0.9229167!
        '
        'Line660
        '
        Me.Line660.Height = 0.0!
        Me.Line660.Left = 0.02083333!
        Me.Line660.LineWeight = 0.0!
        Me.Line660.Name = "Line660"
        Me.Line660.Tag = ""
        Me.Line660.Top = 5.5625!
        Me.Line660.Width = 2.6!
        Me.Line660.X1 = 0.02083333!
        Me.Line660.X2 = 2.620833!
        Me.Line660.Y1 = 5.5625!
        Me.Line660.Y2 = 5.5625!
        '
        'txtChild4
        '
        Me.txtChild4.CanGrow = False
        Me.txtChild4.DataField = "ChildName4"
        Me.txtChild4.Height = 0.1666667!
        Me.txtChild4.Left = 0.03125!
        Me.txtChild4.Name = "txtChild4"
        Me.txtChild4.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtChild4.Tag = ""
        Me.txtChild4.Text = "ChildName4"
        Me.txtChild4.Top = 5.375!
        Me.txtChild4.Width = 2.6!
        '
        'Label662
        '
        Me.Label662.Height = 0.1458333!
        Me.Label662.HyperLink = Nothing
        Me.Label662.Left = 0.03611111!
        Me.Label662.Name = "Label662"
        Me.Label662.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label662.Tag = ""
        Me.Label662.Text = "Nombre del menor"
        Me.Label662.Top = 5.5625!
        Me.Label662.Width = 2.6!
        '
        'Line663
        '
        Me.Line663.Height = 0.0!
        Me.Line663.Left = 2.9!
        Me.Line663.LineWeight = 0.0!
        Me.Line663.Name = "Line663"
        Me.Line663.Tag = ""
        Me.Line663.Top = 5.5625!
        Me.Line663.Width = 0.9229169!
        Me.Line663.X1 = 2.9!
        Me.Line663.X2 = 3.822917!
        Me.Line663.Y1 = 5.5625!
        Me.Line663.Y2 = 5.5625!
        '
        'txtDOB4
        '
        Me.txtDOB4.DataField = "DOB4"
        Me.txtDOB4.Height = 0.1666667!
        Me.txtDOB4.Left = 2.9!
        Me.txtDOB4.Name = "txtDOB4"
        Me.txtDOB4.OutputFormat = resources.GetString("txtDOB4.OutputFormat")
        Me.txtDOB4.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.txtDOB4.Tag = ""
        Me.txtDOB4.Text = "DOB4"
        Me.txtDOB4.Top = 5.375!
        Me.txtDOB4.Width = 0.9229167!
        '
        'Label665
        '
        Me.Label665.Height = 0.1458333!
        Me.Label665.HyperLink = Nothing
        Me.Label665.Left = 2.9!
        Me.Label665.Name = "Label665"
        Me.Label665.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label665.Tag = ""
        Me.Label665.Text = "Fecha de nacimiento"
        Me.Label665.Top = 5.5625!
        Me.Label665.Width = 0.9229167!
        '
        'Line666
        '
        Me.Line666.Height = 0.0!
        Me.Line666.Left = 4.1!
        Me.Line666.LineWeight = 0.0!
        Me.Line666.Name = "Line666"
        Me.Line666.Tag = ""
        Me.Line666.Top = 5.5625!
        Me.Line666.Width = 2.6!
        Me.Line666.X1 = 4.1!
        Me.Line666.X2 = 6.7!
        Me.Line666.Y1 = 5.5625!
        Me.Line666.Y2 = 5.5625!
        '
        'txtChild8
        '
        Me.txtChild8.CanGrow = False
        Me.txtChild8.DataField = "ChildName8"
        Me.txtChild8.Height = 0.1666667!
        Me.txtChild8.Left = 4.1!
        Me.txtChild8.Name = "txtChild8"
        Me.txtChild8.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtChild8.Tag = ""
        Me.txtChild8.Text = "ChildName8"
        Me.txtChild8.Top = 5.375!
        Me.txtChild8.Width = 2.6!
        '
        'Label668
        '
        Me.Label668.Height = 0.1458333!
        Me.Label668.HyperLink = Nothing
        Me.Label668.Left = 4.1!
        Me.Label668.Name = "Label668"
        Me.Label668.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label668.Tag = ""
        Me.Label668.Text = "Nombre del menor"
        Me.Label668.Top = 5.5625!
        Me.Label668.Width = 2.6!
        '
        'Line669
        '
        Me.Line669.Height = 0.0!
        Me.Line669.Left = 6.96875!
        Me.Line669.LineWeight = 0.0!
        Me.Line669.Name = "Line669"
        Me.Line669.Tag = ""
        Me.Line669.Top = 5.5625!
        Me.Line669.Width = 0.9229169!
        Me.Line669.X1 = 6.96875!
        Me.Line669.X2 = 7.891667!
        Me.Line669.Y1 = 5.5625!
        Me.Line669.Y2 = 5.5625!
        '
        'txtDOB8
        '
        Me.txtDOB8.DataField = "DOB8"
        Me.txtDOB8.Height = 0.1666667!
        Me.txtDOB8.Left = 6.979167!
        Me.txtDOB8.Name = "txtDOB8"
        Me.txtDOB8.OutputFormat = resources.GetString("txtDOB8.OutputFormat")
        Me.txtDOB8.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: center; ddo-char-set: 1"
        Me.txtDOB8.Tag = ""
        Me.txtDOB8.Text = "DOB8"
        Me.txtDOB8.Top = 5.375!
        Me.txtDOB8.Width = 0.9229167!
        '
        'Label671
        '
        Me.Label671.Height = 0.1458333!
        Me.Label671.HyperLink = Nothing
        Me.Label671.Left = 6.979167!
        Me.Label671.Name = "Label671"
        Me.Label671.Style = "color: Black; font-size: 7pt; font-weight: normal; text-align: center; ddo-char-s" &
    "et: 1"
        Me.Label671.Tag = ""
        Me.Label671.Text = "Fecha de nacimiento"
        Me.Label671.Top = 5.5625!
        Me.Label671.Width = 0.9229167!
        '
        'txtPrograms
        '
        Me.txtPrograms.CanGrow = False
        Me.txtPrograms.DataField = "Programs"
        Me.txtPrograms.Height = 0.1666667!
        Me.txtPrograms.Left = 2.541667!
        Me.txtPrograms.Name = "txtPrograms"
        Me.txtPrograms.Style = "background-color: White; color: Black; font-size: 9pt; font-weight: normal; text-" &
    "align: left; white-space: nowrap; ddo-char-set: 1; ddo-wrap-mode: nowrap"
        Me.txtPrograms.Tag = ""
        Me.txtPrograms.Text = "Programs"
        Me.txtPrograms.Top = 3.666667!
        Me.txtPrograms.Width = 2.791333!
        '
        'Line628
        '
        Me.Line628.Height = 0.0!
        Me.Line628.Left = 4.072917!
        Me.Line628.LineWeight = 0.0!
        Me.Line628.Name = "Line628"
        Me.Line628.Tag = ""
        Me.Line628.Top = 4.197917!
        Me.Line628.Width = 1.260416!
        Me.Line628.X1 = 4.072917!
        Me.Line628.X2 = 5.333333!
        Me.Line628.Y1 = 4.197917!
        Me.Line628.Y2 = 4.197917!
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0.0!
        Me.GroupFooter1.Name = "GroupFooter1"

    End Sub


End Class
