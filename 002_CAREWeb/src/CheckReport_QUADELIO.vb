' Prints checks as an ActiveReports section report. DataInitialize declares calculated fields, and
' FetchData fills them for each record from the bound agency, bank and check columns. ReportStart
' copies the report parameters into class fields before any section prints. The page footer then
' copies hidden values into the visible check boxes and shows or hides parts of the check based on
' whether it is a duplicate run, a direct deposit, or a page after the first. Detail_Format stores
' each record's page counter in a class field.
Imports System.Drawing
Imports GrapeCity.ActiveReports

Public Class CheckReport_QUADELIO

  Private printCheckNumber As Boolean
  Private checkFormat As Integer
  Private checkStubFormat As Integer
  Private quadelioPageNumber As Integer = 0

  ''' <summary>
  ''' These names must be declared here so that FetchData can assign them and the layout can bind to
  ''' them.
  ''' </summary>
  Private Sub CheckReport_QUADELIO_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
    Me.Fields.Add("AgencyPhoneFormat")
    Me.Fields.Add("AgencyCityStateZip")
    Me.Fields.Add("BankCityStateZip")
    Me.Fields.Add("CheckNumberFormat")
    Me.Fields.Add("CheckNumberMICR")
    Me.Fields.Add("TransitNumberMICR")
    Me.Fields.Add("AccountNumberMICR")
  End Sub
  Private Sub CheckReport_QUADELIO_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
    Me.Fields("AgencyPhoneFormat").Value = Utilities.FixPhoneFormat(Me.Fields("AgencyPhone").Value)
    Me.Fields("AgencyCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("AgencyCity").Value, Me.Fields("AgencyState").Value, Me.Fields("AgencyZipCode").Value, True)
    Me.Fields("BankCityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("BankCity").Value, Me.Fields("BankState").Value, Me.Fields("BankZipCode").Value, True)
    ' The number is padded on the left and the last seven characters are kept, so 1234 becomes
    ' "0000000" & "1234", and Right keeps "0001234". A number longer than seven digits loses its
    ' leading digits.
    Me.Fields("CheckNumberFormat").Value = Right("0000000" & Me.Fields("CheckNumber").Value, 7)
    ' This reads CheckNumberFormat, which the line above sets, so the order matters. "0001234"
    ' becomes "C0001234C".
    Me.Fields("CheckNumberMICR").Value = String.Format("C{0}C", Me.Fields("CheckNumberFormat").Value)
    Me.Fields("TransitNumberMICR").Value = String.Format("A{0}A", Me.Fields("TransitNumber").Value)
    Me.Fields("AccountNumberMICR").Value = String.Format("{0}C", Me.Fields("AccountNumber").Value)
  End Sub

  Private Sub CheckReport_QUADELIO_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
    ' ReportStart runs before any section prints, so these values are set before the footer reads
    ' printCheckNumber. All three parameters must be supplied.
    checkFormat = Me.Parameters("_CheckFormat").Value
    checkStubFormat = Me.Parameters("_CheckStubFormat").Value
    printCheckNumber = Me.Parameters("_PrintCheckNumber").Value
  End Sub

  ''' <summary>
  ''' The footer shows the last values the hidden boxes held, so the check face matches the page's
  ''' records.
  ''' </summary>
  Private Sub PageFooter_BeforePrint(sender As Object, e As EventArgs) Handles PageFooter.BeforePrint
    '' In this event if Top Page Variables Are Present Copy THem Into the Proper Text box Values
    txtCheckNumber.Value = txtCheckNumberHidden.Value
    txtCheckDate.Value = txtCheckDateHidden.Value
    txtCheckTotal.Value = txtCheckTotalHidden.Value
    txtTotalString.Value = txtTotalStringHidden.Value
    txtPayTo.Value = txtPayToHidden.Value
    txtCheckNumberMICR.Value = txtCheckNumberMICRHidden.Value
    txtDuplicateRun.Value = txtDuplicateRunHidden.Value
    txtDirectDeposit.Value = txtDirectDepositHidden.Value

    ' Direct deposit or duplicate-run checks show the non-negotiable label and hide the signatures
    ' and logo.
    Dim isVoidCheck As Boolean = If((txtDirectDeposit.Value Or txtDuplicateRun.Value), True, False)
    lblNonNegotiable.Visible = isVoidCheck
    imgSignature_1.Visible = Not isVoidCheck
    imgSignature_2.Visible = Not isVoidCheck
    imgLogo.Visible = Not isVoidCheck

    Dim isDirectDeposit As Boolean = If(txtDirectDeposit.Value, True, False)
    txtBankName.Visible = Not isDirectDeposit
    txtBankAddress1.Visible = Not isDirectDeposit
    txtBankAddress2.Visible = Not isDirectDeposit
    txtBankCityStateZipCode.Visible = Not isDirectDeposit
    txtBankIdentificationNumber1.Visible = Not isDirectDeposit
    txtBankIdentificationNumber2.Visible = Not isDirectDeposit
    lnBankIdentification.Visible = Not isDirectDeposit
    txtCheckNumberMICR.Visible = Not isDirectDeposit
    txtTransitNumber.Visible = Not isDirectDeposit
    txtAccountNumber.Visible = Not isDirectDeposit
    lblDirectDeposit.Visible = isDirectDeposit

    txtCheckNumber.Visible = printCheckNumber

    ' txtQUADELIOPage counts pages within the DuplicateValue group. Every page after the first shows
    ' VOID and hides the amount and signatures.
    Dim isVoid As Boolean = If(txtQUADELIOPage.Value > 1, True, False)
    txtTotalString.Visible = Not isVoid
    txtCheckTotal.Visible = Not isVoid
    imgSignature_1.Visible = Not isVoid And Not isVoidCheck
    imgSignature_2.Visible = Not isVoid And Not isVoidCheck
    lblVoid.Visible = isVoid

    ' If creating the MICR font throws, all three MICR boxes fall back to Arial at the same size.
    Try
      txtCheckNumberMICR.Font = New Font("MICR E13B V", 12)
      txtTransitNumber.Font = New Font("MICR E13B V", 12)
      txtAccountNumber.Font = New Font("MICR E13B V", 12)
    Catch ex As Exception
      txtCheckNumberMICR.Font = New Font("Arial", 12)
      txtTransitNumber.Font = New Font("Arial", 12)
      txtAccountNumber.Font = New Font("Arial", 12)
    End Try

  End Sub

  Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
    ' Runs per detail record, so the field holds the latest record's value.
    quadelioPageNumber = Me.Fields("QUADELIOPage").Value
  End Sub

End Class
