' Each time a detail row is formatted, the _BlankLines report parameter decides whether
' txtBlankLine is shown.
Imports GrapeCity.ActiveReports

Public Class RosterReport
	Private Sub Detail_Format(sender As Object, e As EventArgs) Handles Detail.Format
		If Me.Parameters("_BlankLines").Value Then
			txtBlankLine.Visible = True
		Else
			txtBlankLine.Visible = False
		End If
	End Sub

End Class
