' Declares the membership operations: minimum password length, credential validation, user
' creation and password change; creation returns a MembershipCreateStatus, the others a Boolean.
Imports System.Web.Security
Imports System.Net.Mail
Imports SendGrid
Imports Newtonsoft.Json
Imports SendGrid.Helpers.Mail

Public Interface IMembershipService
    ReadOnly Property MinPasswordLength() As Integer

    Function ValidateUser(ByVal userName As String, ByVal password As String) As Boolean
    Function CreateUser(ByVal userName As String, ByVal password As String, ByVal email As String) As MembershipCreateStatus
    Function ChangePassword(ByVal userName As String, ByVal oldPassword As String, ByVal newPassword As String) As Boolean
End Interface
