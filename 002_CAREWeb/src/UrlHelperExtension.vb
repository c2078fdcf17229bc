Imports System.Web.Mvc

Namespace Helpers
''' <summary>
''' These paths come from the current request's application path. The UrlHelper argument is not
''' used.
''' </summary>
Public Module UrlHelperExtension

#Region "Path Suffixes"

    ''' <summary>
    ''' Provide path suffix that locates the asset folder. 
    ''' </summary>
    ''' <param name="helper">UrlHelper</param>
    <System.Runtime.CompilerServices.Extension()> _
    Public Function ApplicationRoot(
        ByVal helper As UrlHelper
        ) As String

        ' HttpContext.Current exists only while a request is being handled.
        Dim path As String = System.Web.HttpContext.Current.Request.ApplicationPath

        ' A site at the root already ends in "/". A virtual directory such as "/app" gets "/"
        ' added, so folder names can be appended directly.
        If (path = "/") Then
            Return path
        Else
            Return path & "/"
        End If

    End Function

    ''' <summary>
    ''' Provide path suffix that locates CSS folder. 
    ''' </summary>
    ''' <param name="helper">UrlHelper</param>
    <System.Runtime.CompilerServices.Extension()> _
    Public Function Stylesheets(
        ByVal helper As UrlHelper
        ) As String

        ' Example: "/app/assets/css/".
        Return (UrlHelperExtension.ApplicationRoot(helper) & "assets/css/")

    End Function

    ''' <summary>
    ''' Provide complete URL that locates CSS file. 
    ''' </summary>
    ''' <param name="helper">UrlHelper</param>
    ''' <param name="StyelsheetFileName">Cascading Style Sheet file name</param>
    <System.Runtime.CompilerServices.Extension()> _
    Public Function Stylesheet(
        ByVal helper As UrlHelper,
        ByVal StyelsheetFileName As String
        ) As String

        ' Unlike HtmlHelperExtension.Stylesheet, this URL has no version token.
        Return String.Format("{0}{1}", Stylesheets(helper), StyelsheetFileName)

    End Function

    ''' <summary>
    ''' Provide path suffix that locates Javascript folder. 
    ''' </summary>
    ''' <param name="helper">UrlHelper</param>
    <System.Runtime.CompilerServices.Extension()> _
    Public Function Scripts(
        ByVal helper As UrlHelper
        ) As String

        Return (UrlHelperExtension.ApplicationRoot(helper) & "assets/scripts/")

    End Function

    ''' <summary>
    ''' Provide complete url that locates Javascript file. 
    ''' </summary>
    ''' <param name="helper">UrlHelper</param>
    ''' <param name="ScriptFileName">Javascript file name</param>
    <System.Runtime.CompilerServices.Extension()> _
    Public Function Script(
        ByVal helper As UrlHelper,
        ByVal ScriptFileName As String
        ) As String

        Return String.Format("{0}{1}", Scripts(helper), ScriptFileName)

    End Function

    ''' <summary>
    ''' Provide path suffix that locates images folder. 
    ''' </summary>
    ''' <param name="helper">UrlHelper</param>
    <System.Runtime.CompilerServices.Extension()> _
    Public Function Images(
        ByVal helper As UrlHelper
        ) As String

        Return (UrlHelperExtension.ApplicationRoot(helper) & "assets/images/")

    End Function

    ''' <summary>
    ''' Provide complete url that locates images file. 
    ''' </summary>
    ''' <param name="helper">UrlHelper</param>
    ''' <param name="ImageFileName">Image file name</param>
    <System.Runtime.CompilerServices.Extension()> _
    Public Function Image(
        ByVal helper As UrlHelper,
        ByVal ImageFileName As String
        ) As String

        Return String.Format("{0}{1}", Images(helper), ImageFileName)

    End Function

#End Region

End Module
End Namespace
