' Builds the HTML for a dropdown menu of sub-form links. Callers construct it with a button label,
' container id, current action and rollup image URL, add entries through AddLink, then call
' ToHtml. ToHtml sorts the links by Order and marks the one whose Action equals CurrentAction. The
' constructor builds a UrlHelper from HttpContext.Current, so an instance has to be created while
' a request is being handled.
Imports CAREData.ModelValidation
Imports System.Web
Imports System.Web.Mvc

Public Class SubFormNavigation
    Public CssID As String
    Public ButtonLabel As String
    Public CurrentAction As String
    Public RollupButtonImageURL As String
    Public Links As List(Of LinkData)
    Private urlHelper As UrlHelper

    Public Class LinkData
        Implements IComparable
        Public CssID As String
        Public Label As String
        Public Url As String
        Public Action As String
        Public Order As Short
        ''' <summary>
        ''' CssID is derived from the label, so "Case Notes" becomes the element id "case_notes".
        ''' </summary>
        Public Sub New(_Label As String, _Url As String, _Action As String, Optional _Order As Short = 0)
            Label = _Label
            Url = _Url
            Action = _Action
            CssID = _Label.Replace(" ", "_").ToLower
            Order = _Order
        End Sub
        ''' <summary>
        ''' Orders links by Order in ascending order. Because List.Sort is not stable, links with
        ''' equal Order values may not keep the order in which they were added.
        ''' </summary>
        Public Function CompareTo(obj As Object) As Integer Implements IComparable.CompareTo
            If Me.Order > obj.Order Then
                Return 1
            ElseIf Me.Order < obj.Order Then
                Return -1
            Else
                Return 0
            End If
        End Function
    End Class

    Public Sub New(
            _ButtonLabel As String,
            _CssID As String,
            _CurrentAction As String,
            _RollupButtonImageURL As String)
        ButtonLabel = _ButtonLabel
        CssID = _CssID
        CurrentAction = _CurrentAction
        RollupButtonImageURL = _RollupButtonImageURL
        Links = New List(Of LinkData)
        urlHelper = New UrlHelper(New System.Web.Routing.RequestContext(New HttpContextWrapper(HttpContext.Current), New System.Web.Routing.RouteData()), System.Web.Routing.RouteTable.Routes)
    End Sub

    Public Sub AddLink(_Label As String, _Url As String, _Action As String, Optional _Order As Short = 0)
        ' Translating reserved url chars
        Dim linkData As LinkData = New LinkData(_Label, Replace(Replace(_Url, "%3f", "?"), "%3d", "="), _Action, _Order)
        Links.Add(linkData)
    End Sub

    Public Function ToHtml() As String
        Return Me.ToHtml(False)
    End Function

    ''' <summary>
    ''' The two overloads share this body; multipleMenu only switches the outer div's class from
    ''' "subform_navigation" to "button_navigation".
    ''' </summary>
    Public Function ToHtml(ByVal multipleMenu As Boolean) As String
        'Sort the links based on order. 
        Links.Sort()

        Dim result As String = ""
        If multipleMenu Then
            result &= String.Format("<div class=""button_navigation"" id=""{0}"">", CssID)
        Else
            result &= String.Format("<div class=""subform_navigation"" id=""{0}"">", CssID)
        End If
        result &= "<div class=""show_all html_button html_button_white html_button_importance_normal"">"
        result &= String.Format("<input type=""image"" value=""{0}"" src=""{1}""/>", ButtonLabel, urlHelper.Image("blank.png"))
        'the rollup button img must be the first img in the selector list
        result &= String.Format("<div class=""inner_content""><span class=""label""><img src=""{0}"" />{1}</span></div>", urlHelper.Image("icons/drop_down_arrow.png"), ButtonLabel)
        result &= "</div>"
        result &= "<ul class=""dropdown"">"
        For Each Link As LinkData In Links
            ' This is an exact, case-sensitive string match. More than one link can be marked
            ' current if several share that Action.
            If CurrentAction = Link.Action Then
                result &= String.Format("<li><a href=""{0}"" class=""current"" id=""{2}"">{1}</a></li>", Link.Url, Link.Label, Link.CssID)
            Else
                result &= String.Format("<li><a href=""{0}"" id=""{2}"">{1}</a></li>", Link.Url, Link.Label, Link.CssID)
            End If
        Next
        result &= "</ul>"
        result &= "</div>"
        Return result
    End Function

End Class
