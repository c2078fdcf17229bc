''' <summary>
''' Before each detail row prints, this removes the first line feed from each weekday text box that
''' holds a value. It then sets all seven boxes to the height of the tallest, and makes lblDays and
''' TextBox1 0.167 taller than that.
''' </summary>
Public Class MELRATIA9600Report_EmploymentSchoolHours1
	Public Sub New()
		InitializeComponent()
	End Sub

	Private Sub Detail1_BeforePrint(sender As Object, e As System.EventArgs) Handles Detail1.BeforePrint
		' DBNull values are skipped, so CStr is never called on an empty database field.
		If txtMonday.Value IsNot DBNull.Value Then
			txtMonday.Value = ReplaceFirst(CStr(txtMonday.Value), Chr(10), "")
		End If

		If txtTuesday.Value IsNot DBNull.Value Then
			txtTuesday.Value = ReplaceFirst(CStr(txtTuesday.Value), Chr(10), "")
		End If

		If txtWednesday.Value IsNot DBNull.Value Then
			txtWednesday.Value = ReplaceFirst(CStr(txtWednesday.Value), Chr(10), "")
		End If

		If txtThursday.Value IsNot DBNull.Value Then
			txtThursday.Value = ReplaceFirst(CStr(txtThursday.Value), Chr(10), "")
		End If

		If txtFriday.Value IsNot DBNull.Value Then
			txtFriday.Value = ReplaceFirst(CStr(txtFriday.Value), Chr(10), "")
		End If

		If txtSaturday.Value IsNot DBNull.Value Then
			txtSaturday.Value = ReplaceFirst(CStr(txtSaturday.Value), Chr(10), "")
		End If

		If txtSunday.Value IsNot DBNull.Value Then
			txtSunday.Value = ReplaceFirst(CStr(txtSunday.Value), Chr(10), "")
		End If

		' Every box ends at the largest of the seven heights; for example, one box at 0.4 and six
		' at 0.2 all become 0.4.
		Dim maxHeight As Decimal = (New Decimal() {txtMonday.Height, txtTuesday.Height, txtWednesday.Height,
			txtThursday.Height, txtFriday.Height, txtSaturday.Height, txtSunday.Height}).Max()
		txtMonday.Height = maxHeight
		txtTuesday.Height = maxHeight
		txtWednesday.Height = maxHeight
		txtThursday.Height = maxHeight
		txtFriday.Height = maxHeight
		txtSaturday.Height = maxHeight
		txtSunday.Height = maxHeight

		lblDays.Height = maxHeight + 0.167
		TextBox1.Height = maxHeight + 0.167
	End Sub
	Function ReplaceFirst(ByVal expression As String, ByVal find As String, ByVal replacement As String) As String
		Dim index As Integer = expression.IndexOf(find)
		If index < 0 Then
			Return expression
		End If
		' Only the first match is replaced, so "a", Chr(10), "b", Chr(10) becomes "ab" followed by
		' the remaining line feed.
		Return expression.Remove(index, find.Length).Insert(index, replacement)
	End Function
End Class
