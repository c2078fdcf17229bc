' Builds a family directory roster report from ActiveReports events. DataInitialize adds three
' calculated fields. FetchData fills them for each record from formatted home and work phones,
' adding an extension when one is present. Detail1's Format event shows or hides a blank line
' according to the _BlankLines parameter. The fields must exist before FetchData assigns them.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Export.Pdf.Page
Imports GrapeCity.ActiveReports.Export.Excel.Section
Imports GrapeCity.ActiveReports.Drawing

Public Class RosterReport_FamilyDirectory

    Private Sub RosterReport_FamilyDirectory_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Fields.Add("SecondaryHomePhone")
        Fields.Add("PrimaryWorkPhoneExt")
        Fields.Add("SecondaryWorkPhoneExt")
    End Sub

    Private Sub RosterReport_FamilyDirectory_FetchData(ByVal sender As Object, ByVal eArgs As FetchEventArgs) Handles Me.FetchData

        Me.Fields("PrimaryHomePhone").Value = Utilities.FormatField(Me.Fields("PrimaryHomePhone").Value, "PhoneNumber")
        Me.Fields("SecondaryHomePhone").Value = Utilities.FormatField(Me.Fields("SecondaryHomePhone").Value, "PhoneNumber")

        ' The plain formatted work phone is set first, so a record whose extension is DBNull still
        ' shows its number.
        Me.Fields("PrimaryWorkPhoneExt").Value = Utilities.FormatField(Me.Fields("PrimaryWorkPhone").Value, "PhoneNumber")
        Me.Fields("SecondaryWorkPhoneExt").Value = Utilities.FormatField(Me.Fields("SecondaryWorkPhone").Value, "PhoneNumber")

        ' A non-DBNull extension overwrites it; an extension of 12 gives the formatted number, a
        ' space, then "Ext. 12".
        If Me.Fields("PrimaryWorkPhoneExtension").Value IsNot System.DBNull.Value Then Me.Fields("PrimaryWorkPhoneExt").Value = Utilities.FormatField(Me.Fields("PrimaryWorkPhone").Value, "PhoneNumber") + " " + Utilities.DefaultIfEmpty(("Ext. " + Me.Fields("PrimaryWorkPhoneExtension").Value), "")
        If Me.Fields("SecondaryWorkPhoneExtension").Value IsNot System.DBNull.Value Then Me.Fields("SecondaryWorkPhoneExt").Value = Utilities.FormatField(Me.Fields("SecondaryWorkPhone").Value, "PhoneNumber") + " " + Utilities.DefaultIfEmpty(("Ext. " + Me.Fields("SecondaryWorkPhoneExtension").Value), "")

    End Sub

    Private Sub Detail1_Format(sender As Object, e As EventArgs) Handles Detail1.Format
        ' Every detail row reads the same parameter, so all rows share one visibility setting.
        If CBool(Me.Parameters("_BlankLines").Value) = True Then
            Me.txtBlankLine.Visible = True
        Else
            Me.txtBlankLine.Visible = False
        End If
    End Sub
End Class
