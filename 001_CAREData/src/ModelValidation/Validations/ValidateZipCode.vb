' Accepts a field whose trimmed text is five digits, or five digits followed by a dash or space
' and four digits; nine plain digits are first rewritten with a dash. Nothing passes, but empty
' text fails.
Imports System.Text.RegularExpressions

Namespace ModelValidation.Validations

    Public Class ValidateZipCode
        Inherits ValidationBase

        Public Sub New(ByVal _field As String)
            MyBase.New(_field, "", ValidationScope.Client)
        End Sub

        Public Sub New(ByVal _field As String, ByVal _errorMessage As String)
            MyBase.New(_field, _errorMessage, ValidationScope.Client)
        End Sub

        Public Sub New(ByVal _field As String, ByVal _errorMessage As String, ByVal _ValidationScope As ValidationScope)
            MyBase.New(_field, _errorMessage, _ValidationScope)
        End Sub

        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean

            IsValid = True
            Dim value As String = GetValue(dataObject, Field)
            Dim regexString As String = ""

            If Not value Is Nothing Then
                ' Trimming comes before the length tests, so " 12345 " is judged as five
                ' characters.
                value = Trim(value)
                ' Nine characters are read as a number and reformatted with a dash. "123456789"
                ' becomes "12345-6789". The format pads leading zeros, so "012345678" keeps its
                ' zero. Nine characters that are not all digits leave the string empty.
                If value.Length = 9 AndAlso System.Text.RegularExpressions.Regex.IsMatch(value, "^[0-9]{9}$") Then
                    ' Nine digits top out at 999999999, which fits in Integer, so CInt cannot
                    ' overflow here.
                    regexString = String.Format("{0:00000-0000}", CInt(value))
                ElseIf value.Length = 5 Then
                    regexString = value
                ElseIf value.Length = 10 Then
                    regexString = value
                End If
                ' Text of any length other than 5, 9 or 10 leaves regexString empty and fails. A
                ' 5- or 10-character string with a non-digit, such as "1234a", also fails.
                Dim regex As New Regex("^\d{5}(?:[-\s]\d{4})?$")
                If regex.IsMatch(regexString.ToString()) = False Then
                    IsValid = False
                End If

            End If

            Return IsValid

        End Function

    End Class

End Namespace
