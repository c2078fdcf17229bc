Imports GrapeCity.ActiveReports
Imports System.Drawing
Imports System.IO

Public Class CertificateReport_ELRATIA
    Private regularWeekdayValue As String
    Private Sub CertificateReport_ELRATIA_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        ' Calculated fields must exist before FetchData assigns them, and each name matches a
        ' control's DataField.
        Me.Fields.Add("PrimaryParentName")
        Me.Fields.Add("SecondaryParentName")
        Me.Fields.Add("SpecialistName")
        Me.Fields.Add("ChildName")
        Me.Fields.Add("ChildAge")
        Me.Fields.Add("AgencyAddress")
        Me.Fields.Add("ProviderMainAddress")
        Me.Fields.Add("ProviderMailingAddress")
        Me.Fields.Add("FamilyAddress")
        Me.Fields.Add("VarHours")
        Me.Fields.Add("ConHours")
        Me.Fields.Add("hello")
    End Sub
    Private Sub CertificateReport_ELRATIA_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        'Format the Phone Numbers inputed from fields into US Phone numbers.
        Me.Fields("Phone").Value = Utilities.FixPhoneFormat(Me.Fields("Phone").Value)
        Me.Fields("ProviderPhone").Value = Utilities.FixPhoneFormat(Me.Fields("ProviderPhone").Value)
        Me.Fields("PrimaryParentName").Value = Utilities.FixName(Me.Fields("PrimaryFirstName").Value, Me.Fields("PrimaryLastName").Value, 1)
        Me.Fields("SecondaryParentName").Value = Utilities.FixName(Me.Fields("SecondaryFirstName").Value, Me.Fields("SecondaryLastName").Value, 1)
        Me.Fields("ChildName").Value = Utilities.FixName(Me.Fields("ChildFirstName").Value, Me.Fields("ChildLastName").Value, 1)
        Me.Fields("SpecialistName").Value = Utilities.FixName(Me.Fields("SpecialistFirstName").Value, Me.Fields("SpecialistLastName").Value, 1)
        ' ChildAge is left blank when BirthDate is null.
        If Me.Fields("BirthDate").Value IsNot DBNull.Value Then Me.Fields("ChildAge").Value = Utilities.CalculateAge(CDate(Me.Fields("BirthDate").Value)) Else Me.Fields("ChildAge").Value = ""
        Me.Fields("AgencyAddress").Value = Me.Fields("Address1").Value & " " & Me.Fields("Address2").Value
        Me.Fields("ProviderMainAddress").Value = Me.Fields("ProviderAddress1").Value & " " & Me.Fields("ProviderAddress2").Value
        Me.Fields("ProviderMailingAddress").Value = Me.Fields("MailAddress1").Value & " " & Me.Fields("MailAddress2").Value
        Me.Fields("FamilyAddress").Value = Me.Fields("FamilyAddress1").Value & " " & Me.Fields("FamilyAddress2").Value
        ' For example, a VariableHours of 20 becomes "20 hours per week".
        Me.Fields("VarHours").Value = Me.Fields("VariableHours").Value & " hours per week"
        Me.Fields("ConHours").Value = Me.Fields("ContractedHours").Value & " hours per week"
        Me.txtHello.Value = Me.Fields("hello").Value
        'Insert Agency Logo
        Me.LogoImage.Image = Nothing
        If Me.Fields("Image") IsNot Nothing Then
            If Me.Fields("Image").Value IsNot DBNull.Value Then
                Dim myImage As System.Drawing.Image
                Dim arrImage As Byte()

                arrImage = CType(Me.Fields("Image").Value, Byte())

                ' The logo is cleared for each record, so a record without an image
                ' shows no logo.
                If arrImage.Length > 1 Then
                    myImage = System.Drawing.Image.FromStream(New MemoryStream(arrImage))
                    Me.LogoImage.Image = myImage
                End If
            End If
        End If
    End Sub
    Private Sub CertificateReport_ELRATIA_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart
        Me.Document.Printer.PrinterName = ""
        ' These match the margins set in the designer, so change both together.
        Me.PageSettings.Margins.Top = 0.2!
        Me.PageSettings.Margins.Left = 0.2!
        Me.PageSettings.Margins.Right = 0.38!
        Me.PageSettings.Margins.Bottom = 0.547!
    End Sub
    Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
        ' Hides the weekday when it repeats the previous detail row, so a day with several
        ' schedule rows shows its name once. The remembered value is cleared when a new group
        ' or page starts.
        If Me.txtWeekDay.Text = regularWeekdayValue Then
            Me.txtWeekDay.Visible = False
        Else
            Me.txtWeekDay.Visible = True
        End If

        regularWeekdayValue = Me.txtWeekDay.Text
    End Sub
    Private Sub CertificateReport_ELRATIA_PageStart(sender As Object, e As EventArgs) Handles Me.PageStart
        regularWeekdayValue = Nothing
    End Sub
    Private Sub PaymentTypeHeader_Format(sender As Object, e As EventArgs) Handles PaymentTypeHeader.Format
        ' The innermost group: a new child, certificate or payment type starts its rows afresh.
        regularWeekdayValue = Nothing
    End Sub
End Class
