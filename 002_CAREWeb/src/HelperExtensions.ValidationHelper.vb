Imports CAREData.ModelValidation
Imports System.Runtime.CompilerServices
Imports System.Web
Imports System.Web.Mvc

Public Module ValidationHelperExtension

    ''' <summary>
    ''' Render Error Summary Container
    ''' </summary>
    ''' <param name="helper"></param>
    ''' <param name="message"></param>
    ''' <param name="id"></param>
    ''' <returns></returns>
    <Extension()>
    Public Function ValidationErrorSummary(helper As HtmlHelper, message As String, Optional id As String = "") As MvcHtmlString
        'Create container
        Dim ValidationSummary As MvcHtmlString = helper.UI_BeginDialog(False, Enumerations.DialogHeight.Auto, New With {.id = id, .class = "validation_error_summary"})

        ' SetInnerText encodes the message text. The empty list that follows is not filled
        ' anywhere in this method.
        Dim p As TagBuilder = New TagBuilder("p")
        p.SetInnerText(message)

        'close container and return
        Return MvcHtmlString.Create(ValidationSummary.ToString + p.ToString(TagRenderMode.Normal) + "<ul></ul>" + helper.UI_EndDialog().ToString())
    End Function

    ''' <summary>
    ''' Render Validation Error Icon
    ''' </summary>
    ''' <param name="helper"></param>
    ''' <param name="field"></param>
    ''' <returns></returns>
    <Extension()>
    Public Function ValidationError(helper As HtmlHelper, field As String) As MvcHtmlString
        ' Example: field "BirthDate" gives class "validation_error BirthDate_error".
        Return helper.UI_Icon(Enumerations.IconType.StopSign, Enumerations.IconSize.Small, New With {.class = String.Format("validation_error {0}_error", field)})
    End Function

    ''' <summary>
    ''' Render Validation Error Icon
    ''' </summary>
    ''' <param name="helper">HtmlHelper</param>
    ''' <param name="field">field</param>
    ''' <param name="field2">field2</param>
    ''' <returns>Html</returns>
    <Extension()>
    Public Function ValidationError(helper As HtmlHelper, field As String, field2 As String) As MvcHtmlString
        Return helper.UI_Icon(Enumerations.IconType.StopSign, Enumerations.IconSize.Small, New With {.class = String.Format("validation_error {0}_error {1}_error", field, field2)})
    End Function

    ''' <summary>
    ''' Transform Validations into Javascript Data Object
    ''' </summary>
    ''' <param name="helper">HtmlHelper to transform</param>
    ''' <param name="validations">ValidationBase(),  to transform</param>
    ''' <returns>javascript string</returns>
    <Extension()>
    Public Function TransformValidations(helper As HtmlHelper, ByRef validations As List(Of ValidationBase)) As String

        Dim result As String = ""
        Dim c As ValidationRangeBase

        'Transform validation messages
        If Not validations Is Nothing Then
            For Each item As ValidationBase In validations
                ' Any validation type whose name contains "range" must derive from
                ' ValidationRangeBase, or the assignment to c throws InvalidCastException.
                If item.GetType.Name.ToLower.Contains("range") Then
                    c = item
                    ' This rewrites Field on the caller's objects, so "Start" becomes "Start,
                    ' End". Transforming the same list twice appends ComparisonField again.
                    c.Field = String.Format("{0}, {1}", c.Field, c.ComparisonField)
                End If

                ' Each entry ends with CRLF. A Nothing list gives an empty string.
                result = result & helper.ElementData(item.Field, item.GetType.Name, item.Message, "") + vbCrLf
            Next
        End If

        Return result
    End Function

    ''' <summary>
    ''' Transform Validations into Javascript Data Object
    ''' </summary>
    ''' <param name="helper">HtmlHelper to transform</param>
    ''' <param name="validationErrors">ValidationBase(),  to transform</param>
    ''' <returns>javascript string</returns>
    <Extension()>
    Public Function TransformValidationErrors(helper As HtmlHelper, ByRef validationErrors As List(Of ControllerValidationHelpers.ClientSideValidationError), parentID As String) As String

        'result object
        Dim result As String = ""

        Dim message As String

        'Transform validation messages
        If Not validationErrors Is Nothing Then
            For Each item As ControllerValidationHelpers.ClientSideValidationError In validationErrors

                message = item.Message.ToString

                ' Enum.GetName returns Nothing for an undefined scope value, and calling ToString
                ' on that result throws.
                If [Enum].GetName(GetType(ValidationScope), CInt(item.Scope)).ToString.ToLower = "security" Then
                    ' If there is a security validation error, put it in the summary on the page not on the field that it doesn't like.
                    result = result & helper.ElementData(parentID, [Enum].GetName(GetType(ValidationScope), CInt(item.Scope)), message, "") + vbCrLf
                Else
                    result = result & helper.ElementData(item.Field, [Enum].GetName(GetType(ValidationScope), CInt(item.Scope)), message, "") + vbCrLf
                End If

                For Each ef As ControllerValidationHelpers.ClientSideValidationError.EmbeddedFormat In item.EmbeddedFormats
                    If ef.FormatType = "link" Then
                        ' Needs an active request because it reads HttpContext.Current.
                        Dim urlHelper As New UrlHelper(New System.Web.Routing.RequestContext(New HttpContextWrapper(HttpContext.Current), New System.Web.Routing.RouteData()), System.Web.Routing.RouteTable.Routes)
                        ' FormatData must split into at least three parts, or ss(2) throws. A
                        ' label containing ':' is cut at its first colon.
                        Dim ss = ef.FormatData.Split(":")
                        Dim url As String
                        ' Other record types still emit an entry, with an empty url.
                        If ss(0) = "child" Or ss(0) = "family" Or ss(0) = "provider" Then
                            url = urlHelper.Action("Show", ss(0), New With {.ID = ss(1), .Area = "CaseManagement"})
                        Else
                            url = ""
                        End If
                        ' Example: data "child:42:Record" emits "link::<url>::Record" under key
                        ' "0", which matches placeholder {0} in the message.
                        result = result & helper.ElementData(item.Field, ef.FormatKey, String.Format("{0}::{1}::{2}", ef.FormatType, url, ss(2)), "") + vbCrLf
                    End If
                Next
            Next
        End If

        Return result
    End Function

End Module
