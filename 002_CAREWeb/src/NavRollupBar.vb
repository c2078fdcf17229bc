' Renders a navigation bar as one HTML string. Callers construct it with an element id, the
' current action and an image URL, add links in display order, then call ToHtml. The first ten
' links form the bar. Any links after the tenth go into a second rollup list behind a More button.
' Whichever link's action equals the current action gets class current, in either list.
Imports System.Web
Imports System.Web.Mvc
Imports System.Web.Routing

Public Class NavRollupBar
    Public CssID As String
    Public CurrentAction As String
    Public RollupButtonImageURL As String
    Public Links As List(Of LinkData)

    ''' <summary>
    ''' Built in the constructor from the current HTTP context with empty route data, so a bar must
    ''' be constructed during a request; it only resolves the More button's image paths.
    ''' </summary>
    Private urlHelper As UrlHelper

    Public Sub New(ByVal _CssID As String, ByVal _CurrentAction As String, ByVal _RollupButtonImageURL As String)
        CssID = _CssID
        CurrentAction = _CurrentAction
        RollupButtonImageURL = _RollupButtonImageURL

        Links = New List(Of LinkData)

        ' Get reference to URLHelperExtension class that finds appropriate image and style file paths
        urlHelper = New UrlHelper(New RequestContext(New HttpContextWrapper(HttpContext.Current), New RouteData()), RouteTable.Routes)
    End Sub

    Public Sub AddLink(ByVal _Label As String, ByVal _Url As String, ByVal _Action As String)
        Dim NewLinkData As New LinkData(_Label, _Url, _Action)
        Links.Add(NewLinkData)
    End Sub

    Public Function ToHtml() As String
        Dim html As String = ""

        html &= String.Format("<div class=""navigation_rollup"" id=""{0}"">", CssID)

        html &= "<ul class=""bar"">"

        ' With 12 links, links 0 to 9 render here and links 10 and 11 render in the rollup below;
        ' with ten or fewer, all render here and no rollup is written.
        For Each linkData As LinkData In If(Links.Count > 10, Links.GetRange(0, 10), Links) ' Only display the first 10 most important links
            If CurrentAction = linkData.Action Then
                html &= String.Format("<li><a href=""{0}"" class=""current"" id=""{2}"">{1}</a></li>", linkData.Url, linkData.Label, linkData.CssID)
            Else
                html &= String.Format("<li><a href=""{0}"" id=""{2}"">{1}</a></li>", linkData.Url, linkData.Label, linkData.CssID)
            End If
        Next

        html &= "</ul>"

        If Links.Count > 10 Then
            ' The "Show All Links" element
            html &= "<div class=""show_all html_button html_button_white html_button_importance_normal"">"
            html &= String.Format("<input type=""image"" value=""More"" src=""{0}""/>", urlHelper.Image("blank.png"))
            html &= String.Format("<div class=""inner_content""><span class=""label""><img src=""{0}"" />More</span></div>", urlHelper.Image("icons/drop_down_arrow.png"))
            html &= "</div>"

            html &= "<ul class=""rollup"">" ' The rest of the links

            ' This branch only runs when Count is above 10, so the range always holds at least one
            ' link.
            For Each linkData As LinkData In Links.GetRange(10, Links.Count - 10) ' Show all remaining links (those after the 10th, starting with the 11th)
                If CurrentAction = linkData.Action Then
                    html &= String.Format("<li><a href=""{0}"" class=""current"" id=""{2}"">{1}</a></li>", linkData.Url, linkData.Label, linkData.CssID)
                Else
                    html &= String.Format("<li><a href=""{0}"" id=""{2}"">{1}</a></li>", linkData.Url, linkData.Label, linkData.CssID)
                End If
            Next

            html &= "</ul>"
        End If

        html &= "</div>"

        Return html ' Return the html string for display on a web page
    End Function

    Public Class LinkData
        Public CssID As String
        Public Label As String
        Public Url As String
        Public Action As String

        Public Sub New(ByVal _Label As String, ByVal _Url As String, ByVal _Action As String)
            Label = _Label
            Url = _Url
            Action = _Action

            ' Spaces become underscores and letters become lower case, so "Case Notes" gives id
            ' "case_notes"; labels differing only in case give the same id.
            CssID = _Label.Replace(" ", "_").ToLower()
        End Sub
    End Class
End Class
