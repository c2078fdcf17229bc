''' <summary>
''' Shared count of active users, read by GetLicenseInfo.
''' </summary>
Public Module GlobalVariables
    Public CurrentActiveUsers As Integer = 0
End Module
