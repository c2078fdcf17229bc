''' <summary>
''' Builds an anchor that wraps an image and returns it as a raw HTML string. The shorter overloads
''' pass Nothing for the missing route values and attribute objects. The full overload resolves the
''' link target from the action, controller and route values, and resolves the image source through
''' Content, so app-relative paths starting with ~/ map to the application root.
''' </summary>
Public Module ImageLinkHelper
    <System.Runtime.CompilerServices.Extension()> _
    Public Function ImageLink(
        helper As System.Web.Mvc.HtmlHelper, actionName As String, controllerName As String, imageUrl As String, alternateText As String
        ) As String
        Return ImageLink(helper, actionName, controllerName, imageUrl, alternateText, Nothing, Nothing, Nothing)
    End Function

    <System.Runtime.CompilerServices.Extension()> _
    Public Function ImageLink(
        helper As System.Web.Mvc.HtmlHelper, actionName As String, controllerName As String, imageUrl As String, alternateText As String,
        routeValues As Object
        ) As String
        Return ImageLink(helper, actionName, controllerName, imageUrl, alternateText, routeValues, Nothing, Nothing)
    End Function

    <System.Runtime.CompilerServices.Extension()> _
    Public Function ImageLink(
        helper As System.Web.Mvc.HtmlHelper, actionName As String, controllerName As String, imageUrl As String, alternateText As String,
        routeValues As Object, linkHtmlAttributes As Object, imageHtmlAttributes As Object
        ) As String
        Dim urlHelper As New System.Web.Mvc.UrlHelper(helper.ViewContext.RequestContext)
        Dim linkUrl As String = urlHelper.Action(actionName, controllerName, routeValues)

        Dim link As New System.Web.Mvc.TagBuilder("a")
        link.MergeAttribute("href", linkUrl)
        ' MergeAttributes keeps existing values by default, so an href in linkHtmlAttributes, or a
        ' src or alt in imageHtmlAttributes, does not replace the values set first.
        link.MergeAttributes(New System.Web.Routing.RouteValueDictionary(linkHtmlAttributes))

        Dim img As New System.Web.Mvc.TagBuilder("img")
        img.MergeAttribute("src", urlHelper.Content(imageUrl))
        img.MergeAttribute("alt", alternateText)
        img.MergeAttributes(New System.Web.Routing.RouteValueDictionary(imageHtmlAttributes))

        ' InnerHtml is set as raw markup, so the rendered img tag goes into the anchor unencoded.
        link.InnerHtml = img.ToString(System.Web.Mvc.TagRenderMode.SelfClosing)
        Return link.ToString()
    End Function
End Module
