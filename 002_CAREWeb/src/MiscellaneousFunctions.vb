''' <summary>
''' Builds short signature strings: one from the current time of day with its spaces stripped, and a
''' dotted version string joined from the Version, Patch and Hotfix application settings, with
''' spaces removed.
''' </summary>
Public Module MiscellaneousFunctions


    Public Function GenerateTimeSignature() As String
        Dim MySimpleTime As Date = CType(Date.Now.ToLongTimeString, Date)
        Return Replace(String.Format("{0}", MySimpleTime), " ", "")
    End Function

    Public Function GenerateVersionSignature() As String
        Dim Major = System.Configuration.ConfigurationManager.AppSettings.Get("Version")
        Dim Minor = System.Configuration.ConfigurationManager.AppSettings.Get("Patch")
        Dim HotFix = System.Configuration.ConfigurationManager.AppSettings.Get("Hotfix")
        Return Replace(String.Format("{0}", Major + "." + Minor + "." + HotFix), " ", "")
    End Function

End Module
