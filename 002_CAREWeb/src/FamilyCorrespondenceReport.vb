' Per record, shows or hides the entry and update stamp controls from the ShowTimeStamp field, and
' checks the detail notes for words starting with "##".
Option Strict On

Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.Export.Pdf.Section
Imports System.Drawing.Printing
Imports GrapeCity.ActiveReports.Extensibility.Printing
Imports DDCssLib

Public Class FamilyCorrespondenceReport

    Private Sub FamilyCorrespondenceReport_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData

        ' All six stamp controls follow the current record's value; CBool throws if that value is
        ' DBNull.
        EntryDate.Visible = CBool(Fields("ShowTimeStamp").Value)
        txtEntryUserName.Visible = CBool(Fields("ShowTimeStamp").Value)
        UpdateDate.Visible = CBool(Fields("ShowTimeStamp").Value)
        txtUpdateUserName.Visible = CBool(Fields("ShowTimeStamp").Value)
        lblEntered.Visible = CBool(Fields("ShowTimeStamp").Value)
        lblUpdate.Visible = CBool(Fields("ShowTimeStamp").Value)


    End Sub

    Private Sub Detail1_Format(sender As Object, e As EventArgs) Handles Detail1.Format

        ' Splitting only on spaces keeps line breaks inside words, so "a" & vbLf & "##b" is one
        ' word that does not start with "##".
        Dim keywords As String() = rtxtNotes.Text.ToString().Split(" "c)
        Dim linkFound = (From w In keywords Select w.StartsWith("##")).ToList
    End Sub


End Class
