''' <summary>
''' Holds a license string and user cap; validation passes while active users stay at or under it.
''' </summary>
Public Module GlobalVariables
    Public gLicenseString As String
    Public MaxActiveUsers As Integer = 0

    Public Function ValidateActiveUsers() As Boolean
        Return CAREData.GlobalVariables.CurrentActiveUsers <= MaxActiveUsers
    End Function

End Module
