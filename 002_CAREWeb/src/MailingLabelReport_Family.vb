' Builds family mailing labels: calculated fields are registered once, filled for each record from
' raw name and address columns, and each label then closes the gap left by a blank second address
' line.
Imports System.Drawing
Imports System.Drawing.Printing
Partial Public Class MailingLabelReport_Family
    ''' <summary>
    ''' These calculated fields must exist before FetchData assigns to them by name.
    ''' </summary>
    Private Sub MailingLabelReport_Family_DataInitialize(sender As Object, e As EventArgs) Handles MyBase.DataInitialize
        Fields.Add("FamilyName")
        Fields.Add("Address1")
        Fields.Add("Address2")
        Fields.Add("CityStateZip")

    End Sub
    ''' <summary>
    ''' Runs for each record and reads source columns such as PrimaryFirstName and FamilyCity, which
    ''' must be present in the data.
    ''' </summary>
    Private Sub MailingLabelReport_Family_FetchData(sender As Object, eArgs As FetchEventArgs) Handles MyBase.FetchData
        Me.Fields("FamilyName").Value = Utilities.FixName(Me.Fields("PrimaryFirstName").Value, Me.Fields("PrimaryLastName").Value, 0)
        Me.Fields("Address1").Value = Trim(Utilities.DefaultIfEmpty(Me.Fields("FamilyAddress1").Value, ""))
        Me.Fields("Address2").Value = Trim(Utilities.DefaultIfEmpty(Me.Fields("FamilyAddress2").Value, ""))
        Me.Fields("CityStateZip").Value = Utilities.FixCityStateZip(Me.Fields("FamilyCity").Value, Me.Fields("FamilyState").Value, Me.Fields("FamilyZipCode").Value, False)

    End Sub

    Private Sub Detail1_Format(sender As Object, e As EventArgs) Handles Detail1.Format
        Dim pt As PointF
        pt = txtFamilyAddress2.Location
        ' A missing or empty second line hides its box and moves the city line into its place.
        If Utilities.DefaultIfEmpty(txtFamilyAddress2.Value, "").ToString = "" Then
            txtCityStateZipCode.Location = pt
            txtFamilyAddress2.Visible = False
        Else
            ' For example, with Address2 at Y=1.0 and height 0.2, the city line goes to Y=1.2.
            txtCityStateZipCode.Location = New PointF(pt.X, pt.Y + txtFamilyAddress2.Height)
            txtFamilyAddress2.Visible = True

        End If


    End Sub

End Class
