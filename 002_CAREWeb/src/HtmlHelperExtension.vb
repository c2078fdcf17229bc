Imports System.Web.Mvc
Imports System.Web.Routing

Namespace Helpers
Public Module HtmlHelperExtension
    Private urlHelper As UrlHelper

#Region "Method HTML"

    ''' <summary>
    ''' Creates an image tag within the specifed path.
    ''' </summary>
    ''' <param name="helper">HtmlHelper</param>
    ''' <param name="fileName">file name wiht pusf the extension</param>
    <System.Runtime.CompilerServices.Extension()> _
    Public Function Image(
                      ByVal helper As HtmlHelper,
                      ByVal fileName As String) As MvcHtmlString

        Return Image(helper, fileName, Nothing)

    End Function

    ''' <summary>
    ''' Creates an image tag within the specifed path.
    ''' </summary>
    ''' <param name="helper">HtmlHelper</param>
    ''' <param name="fileName">file name wiht pusf the extension</param>
    <System.Runtime.CompilerServices.Extension()> _
    Public Function Image(
                      ByVal helper As HtmlHelper,
                      ByVal fileName As String, ByVal htmlAttributes As Object) As MvcHtmlString

        ' The caller's attributes are merged before src. MergeAttribute does not replace an
        ' existing key, so a "src" in htmlAttributes wins over the computed path.
        Dim builder As New TagBuilder("img")
        builder.MergeAttributes(New RouteValueDictionary(htmlAttributes))
        ' Images ignores its argument and reads the path from the current request. For an
        ' application at "/", fileName "logo.png" becomes "/assets/images/logo.png".
        builder.MergeAttribute("src", UrlHelperExtension.Images(urlHelper) + fileName)

        Return MvcHtmlString.Create(builder.ToString(TagRenderMode.SelfClosing))

    End Function

    ''' <summary>
    ''' Creates an image button tag within the specifed path.
    ''' </summary>
    ''' <param name="helper">HtmlHelper</param>
    ''' <param name="imageName">file name wiht pusf the extension</param>
    ''' 
    <System.Runtime.CompilerServices.Extension()> _
    Public Function ImageButton(
                      ByVal helper As HtmlHelper,
                      ByVal imageName As String) As MvcHtmlString

        Return ImageButton(helper, imageName, Nothing)

    End Function

    ''' <summary>
    ''' Creates an image button tag within the specifed path.
    ''' </summary>
    ''' <param name="helper">HtmlHelper</param>
    ''' <param name="imageName">file name wiht pusf the extension</param>
    ''' 
    <System.Runtime.CompilerServices.Extension()> _
    Public Function ImageButton(
                      ByVal helper As HtmlHelper,
                      ByVal imageName As String, ByVal htmlAttributes As Object) As MvcHtmlString

        Dim builder As New TagBuilder("input")
        builder.MergeAttributes(New RouteValueDictionary(htmlAttributes))
        ' As with Image, a "src" or "type" supplied in htmlAttributes is kept over these values,
        ' because they are merged first.
        builder.MergeAttribute("src", UrlHelperExtension.Images(urlHelper) + imageName)
        builder.MergeAttribute("type", "image")

        Return MvcHtmlString.Create(builder.ToString(TagRenderMode.SelfClosing))

    End Function

    ''' <summary>
    ''' Creates an Javascript tag within the specifed path.
    ''' </summary>
    ''' <param name="helper">HtmlHelper</param>
    ''' <param name="fileName">file name wiht pusf the extension</param>
    <System.Runtime.CompilerServices.Extension()> _
    Public Function Javascript(
                      ByVal helper As HtmlHelper,
                      ByVal fileName As String) As MvcHtmlString

        Return Javascript(helper, fileName, Nothing)

    End Function

    ''' <summary>
    ''' Creates an Javascript tag within the specifed path.
    ''' </summary>
    ''' <param name="helper">HtmlHelper</param>
    ''' <param name="fileName">file name wiht pusf the extension</param>
    <System.Runtime.CompilerServices.Extension()> _
    Public Function Javascript(
                      ByVal helper As HtmlHelper,
                      ByVal fileName As String, ByVal htmlAttributes As Object) As MvcHtmlString

        Dim builder As New TagBuilder("script")
        builder.MergeAttributes(New RouteValueDictionary(htmlAttributes))
        ' The token query string carries the value of
        ' MiscellaneousFunctions.GenerateVersionSignature. When that value changes, so does the
        ' URL, and browsers fetch the file again instead of reusing a cached copy. Example:
        ' "/assets/scripts/app.js?token=<signature>".
        builder.MergeAttribute("src", UrlHelperExtension.Scripts(urlHelper) + fileName & String.Format("?token={0}", MiscellaneousFunctions.GenerateVersionSignature))
        builder.MergeAttribute("type", "text/javascript")

        ' Normal render mode gives an explicit closing tag, since HTML browsers do not treat a
        ' self-closing script tag as ended.
        Return MvcHtmlString.Create(builder.ToString(TagRenderMode.Normal))

    End Function

    ''' <summary>
    ''' Creates an Cascading Stylesheet tag within the specifed path.
    ''' </summary>
    ''' <param name="helper">HtmlHelper</param>
    ''' <param name="fileName">file name wiht pusf the extension</param>
    <System.Runtime.CompilerServices.Extension()> _
    Public Function Stylesheet(
                      ByVal helper As HtmlHelper,
                      ByVal fileName As String) As MvcHtmlString

        Return Stylesheet(helper, fileName, Nothing)

    End Function

    ''' <summary>
    ''' Creates an Cascading Stylesheet tag within the specifed path.
    ''' </summary>
    ''' <param name="helper">HtmlHelper</param>
    ''' <param name="fileName">file name wiht pusf the extension</param>
    <System.Runtime.CompilerServices.Extension()> _
    Public Function Stylesheet(
                      ByVal helper As HtmlHelper,
                      ByVal fileName As String, ByVal htmlAttributes As Object) As MvcHtmlString

        Dim builder As New TagBuilder("link")
        builder.MergeAttributes(New RouteValueDictionary(htmlAttributes))
        ' The same version token is added as for scripts. A caller-supplied "href", "rel" or
        ' "type" is kept because the attributes are merged first.
        builder.MergeAttribute("href", UrlHelperExtension.Stylesheets(urlHelper) + fileName & String.Format("?token={0}", MiscellaneousFunctions.GenerateVersionSignature))
        builder.MergeAttribute("rel", "stylesheet")
        builder.MergeAttribute("type", "text/css")

        Return MvcHtmlString.Create(builder.ToString(TagRenderMode.SelfClosing))

    End Function

    <System.Runtime.CompilerServices.Extension()> _
    Public Function ElementData(
                        ByVal helper As HtmlHelper,
                        ByVal elementName As String,
                        ByVal dataType As String,
                        ByVal data As String,
                        Optional ByVal className As String = "") As String

        ' Packs the three values into one hidden field, separated by "[:::]", so none of them may
        ' contain that marker. className is added after the fixed "element_data" class.
        Return String.Format("<input type=""hidden"" class=""element_data {3}"" value=""{0}[:::]{1}[:::]{2}"" />", helper.AttributeEncode(elementName), helper.AttributeEncode(dataType), helper.AttributeEncode(data), helper.AttributeEncode(className))

    End Function

    ''' <summary>
    ''' Returns "" for an empty string. It also returns "" for Nothing, because VB compares Nothing
    ''' equal to "".
    ''' </summary>
    <System.Runtime.CompilerServices.Extension()> _
    Public Function TruncateForMemo(
                        ByVal helper As HtmlHelper,
                        Optional ByRef InputString As String = "") As String


        If InputString <> "" Then
            ' NewString is the full encoded and formatted text, and it is kept whole for the
            ' hidden element below.
            Dim NewString As String = EscapeQuotes(helper, FormatReturns(helper, FormatTabs(helper, helper.Encode(InputString))))
            Dim OutputString As String = NewString
            ' The visible text is capped at 1000 characters of the already encoded string.
            If Len(OutputString) > 1000 Then
                OutputString = OutputString.Substring(0, 1000)
                Dim cutAt As Integer = Math.Max(OutputString.LastIndexOf("<"c), OutputString.LastIndexOf("&"c))
                If cutAt > Math.Max(OutputString.LastIndexOf(">"c), OutputString.LastIndexOf(";"c)) Then
                    OutputString = OutputString.Substring(0, cutAt)
                End If
            End If

            'handle new lines by truncating after 7 of them.
            Dim r As System.Text.RegularExpressions.Regex = New System.Text.RegularExpressions.Regex("<br />")
            Dim strs() As String = r.Split(OutputString)
            ' Only the first 7 segments are kept, each followed by "<br />". Example: text with 10
            ' segments shows 7 lines and then the ellipsis.
            If (strs.Length > 7) Then
                OutputString = ""
                For i As Integer = 0 To 6
                    OutputString += strs(i) & "<br />"
                Next
            End If

            'Build a random ID for these links
            ' The ID is unique for each call. It ties the "More" link to the hidden element
            ' holding the full text.
            Dim RandomID As String = "more_link_" & Guid.NewGuid().ToString("N")

            ' The ellipsis and "More" link are always appended, even when nothing was cut.
            OutputString &= String.Format("... <a href=""#"" id=""{0}"" class=""more_link"">More</a>", RandomID)
            OutputString &= ElementData(helper, RandomID, "memo", NewString)
            Return OutputString
        Else
            Return ""
        End If


    End Function
#End Region

End Module
End Namespace
