Imports System.Web.Mvc
Imports System.Web.Mvc.Html
Imports System.Web.Routing
Imports System.Runtime.CompilerServices

Public Module UIHelperExtension
    Private urlHelper As UrlHelper

    '''
    ''' <summary>
    ''' Creates a validated TextBox for the name, model and if present, ModelState.
    ''' </summary>
    ''' <returns>Returns the html representation of a validated textbox.</returns>
    ''' <param name="helper">The helper.</param>
    ''' <param name="name">The name.</param>
    '''
    <Extension()> Public Function UI_TextBox(ByVal helper As System.Web.Mvc.HtmlHelper, ByVal name As String) As System.Web.Mvc.MvcHtmlString

        Dim content As MvcHtmlString = helper.TextBox(name)

        Return MvcHtmlString.Create(String.Format("{0}{1}", content, helper.ValidationError(name)))

    End Function

    '''
    ''' <summary>
    ''' Creates a validated TextBox for the name, model and if present, ModelState.
    ''' </summary>
    ''' <returns>Returns the html representation of a validated textbox.</returns>
    ''' <param name="helper">The helper.</param>
    ''' <param name="name">The name.</param>
    ''' <param name="value">The value of the textbox. (Default null)</param>
    ''' <param name="HtmlAttributes">An object containing properties to be rendered as attributes. (Default null)</param>
    '''
    <Extension()> Public Function UI_TextBox(ByVal helper As System.Web.Mvc.HtmlHelper, ByVal name As String, ByVal value As String, Optional ByRef HtmlAttributes As Object = Nothing) As System.Web.Mvc.MvcHtmlString

        Dim content As MvcHtmlString = helper.TextBox(name, value, HtmlAttributes)

        Return MvcHtmlString.Create(String.Format("{0}{1}", content, helper.ValidationError(name)))

    End Function

    '''
    ''' <summary>
    ''' Creates a validated TextBox for the name, model and if present, ModelState.
    ''' </summary>
    ''' <returns>Returns the html representation of a validated textbox.</returns>
    ''' <param name="helper">The helper.</param>
    ''' <param name="name">The name.</param>
    ''' <param name="value">The value of the textbox.</param>
    ''' <param name="IncludeClearBtn">Determines if the textbox has a clear button or not</param>
    ''' <param name="HtmlAttributes">An object containing properties to be rendered as attributes. (Default null)</param>
    '''
    <Extension()> Public Function UI_TextBox(ByVal helper As System.Web.Mvc.HtmlHelper, ByVal name As String, ByVal value As String, ByVal IncludeClearBtn As Boolean, Optional ByRef HtmlAttributes As Object = Nothing) As System.Web.Mvc.MvcHtmlString

        Dim content As MvcHtmlString = helper.TextBox(name, value, HtmlAttributes)
        If IncludeClearBtn Then
            Dim myHtml As String = ""
            Dim cAnchor As New TagBuilder("a")
            cAnchor.MergeAttribute("href", "") 'prevents the browser from showing it as a link
            cAnchor.MergeAttribute("class", "input_clear_cntrl clear_btn")
            Dim anchorAttrs As New RouteValueDictionary(HtmlAttributes)
            anchorAttrs.Remove("id")
            anchorAttrs.Remove("name")
            cAnchor.MergeAttributes(anchorAttrs)
            myHtml = cAnchor.ToString(TagRenderMode.StartTag)

            Dim urlHelper As New UrlHelper(helper.ViewContext.RequestContext)
            Dim image As New TagBuilder("img")
            Dim imageAttrs As New RouteValueDictionary(HtmlAttributes)
            imageAttrs.Remove("id")
            imageAttrs.Remove("name")
            imageAttrs.Item("src") = UrlHelperExtension.Image(urlHelper, "icons/close_16.png")
            image.MergeAttributes(imageAttrs)
            myHtml &= image.ToString
            myHtml &= cAnchor.ToString(TagRenderMode.EndTag)

            content = New MvcHtmlString("<span class=input_clear_cntrl>" & content.ToHtmlString & myHtml.ToString & "</span>")
        End If
        Return MvcHtmlString.Create(String.Format("{0}{1}", content, helper.ValidationError(name)))

    End Function

    Public Function UI_Hidden(ByVal helper As System.Web.Mvc.HtmlHelper, ByVal name As String, ByVal value As String, Optional ByRef HtmlAttributes As Object = Nothing) As System.Web.Mvc.MvcHtmlString
        Return helper.Hidden(name, value, HtmlAttributes)
    End Function


    ''' <summary>
    ''' Returns an html checkbox based on the values specified, a hidden variable that indicate the name of the checkbox is sent (before "Chck"), in case that the variable is sent and the check box is not
    ''' is because it was not checked! 
    ''' </summary>
    ''' <param name="helper"></param>
    ''' <param name="name"></param>
    ''' <param name="isChecked"></param>
    ''' <param name="HtmlAttributes"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <Extension()>
    Public Function UI_Checkbox(ByVal helper As System.Web.Mvc.HtmlHelper, ByVal name As String, ByVal isChecked As Boolean, Optional ByRef HtmlAttributes As Object = Nothing) As System.Web.Mvc.MvcHtmlString


        Dim cbox As MvcHtmlString = helper.CheckBox(name, isChecked, HtmlAttributes)
        Dim hidden As MvcHtmlString = helper.Hidden(name.Replace("Chck", ""), "", HtmlAttributes) 'especial feature to tell if the checkbox was checked or not because asp doesn't send the variable. 


        Return MvcHtmlString.Create(String.Format("{0}{1}{2}", cbox, hidden, helper.ValidationError(name)))
    End Function

    <Extension()>
    Public Function UI_TextRange(ByVal helper As System.Web.Mvc.HtmlHelper, ByVal nameFrom As String, ByVal nameTo As String) As System.Web.Mvc.MvcHtmlString


        Dim content As String = ((helper.TextBox(nameFrom))).ToString
        content &= "<span>to</span>"
        content &= ((helper.TextBox(nameTo))).ToString


        Return MvcHtmlString.Create(String.Format("{0}{1}", content, helper.ValidationError(nameFrom, nameTo)))

    End Function

    <Extension()>
    Public Function UI_TextRange(ByVal helper As System.Web.Mvc.HtmlHelper, ByVal nameFrom As String, ByVal valueFrom As String, ByVal nameTo As String, ByVal valueTo As String, Optional ByRef HtmlAttributes As Object = Nothing) As System.Web.Mvc.MvcHtmlString


        Dim content As String = ((helper.TextBox(nameFrom, valueFrom, HtmlAttributes))).ToString
        content &= "<span><strong>to</strong></span>"
        content &= ((helper.TextBox(nameTo, valueTo, HtmlAttributes))).ToString

        Return MvcHtmlString.Create(String.Format("{0}{1}", content, helper.ValidationError(nameFrom, nameTo)))

    End Function

    <Extension()>
    Public Function UI_TextRange(ByVal helper As System.Web.Mvc.HtmlHelper, ByVal nameFrom As String, ByVal valueFrom As String, ByVal nameTo As String, ByVal valueTo As String, ByVal IncludeClearBtn As Boolean, Optional ByRef HtmlAttributes As Object = Nothing) As System.Web.Mvc.MvcHtmlString


        Dim content As String = ((helper.TextBox(nameFrom, valueFrom, HtmlAttributes))).ToString
        content &= "<span>to</span>"
        content &= ((helper.TextBox(nameTo, valueTo, HtmlAttributes))).ToString

        If IncludeClearBtn Then
            Dim myHtml As String = ""
            Dim cAnchor As New TagBuilder("a")
            cAnchor.MergeAttribute("href", "") 'prevents the browser from showing it as a link
            cAnchor.MergeAttribute("class", "input_clear_cntrl clear_btn")
            Dim anchorAttrs As New RouteValueDictionary(HtmlAttributes)
            anchorAttrs.Remove("id")
            anchorAttrs.Remove("name")
            cAnchor.MergeAttributes(anchorAttrs)
            myHtml = cAnchor.ToString(TagRenderMode.StartTag)

            Dim urlHelper As New UrlHelper(helper.ViewContext.RequestContext)
            Dim image As New TagBuilder("img")
            Dim imageAttrs As New RouteValueDictionary(HtmlAttributes)
            imageAttrs.Remove("id")
            imageAttrs.Remove("name")
            imageAttrs.Item("src") = UrlHelperExtension.Image(urlHelper, "icons/close_16.png")
            image.MergeAttributes(imageAttrs)
            myHtml &= image.ToString
            myHtml &= cAnchor.ToString(TagRenderMode.EndTag)

            content = "<span class=input_clear_range_cntrl>" & content & myHtml.ToString & "</span>"
        End If

        Return MvcHtmlString.Create(String.Format("{0}{1}", content, helper.ValidationError(nameFrom, nameTo)))

    End Function

    '''
    ''' <summary>
    ''' Creates a validated TextArea for the name, model and if present, ModelState.
    ''' </summary>
    ''' <returns>Returns the html representation of a validated TextArea.</returns>
    ''' <param name="helper">The helper.</param>
    ''' <param name="name">The name.</param>
    ''' <param name="value">The value of the TextArea.</param>
    ''' <param name="row">Number of rows in the TextArea.</param>
    ''' <param name="col">Number of columns in the TextArea.</param>
    '''
    <Extension()> Public Function UI_TextArea(ByVal helper As System.Web.Mvc.HtmlHelper, ByVal name As String, ByVal value As String, ByVal row As Integer, ByVal col As Integer) As System.Web.Mvc.MvcHtmlString

        Dim content As MvcHtmlString = helper.TextArea(name, value, row, col, VariantType.Null)

        Return MvcHtmlString.Create(String.Format("{0}{1}", content, helper.ValidationError(name)))

    End Function


#Region "UI Icons"

    ''' <summary>
    ''' Sometimes we may need to display a true false data as a icon if true, this method displays a check if true and empty circle is shown if false
    ''' </summary>
    ''' <returns>Returns the html representation of the image, if not true, returns nothing</returns>
    ''' <param name="helper">The helper.</param>
    ''' <param name="trueFalseValue">The boolean value to evaluate</param>
    <Extension()>
    Public Function UI_Checkmark(helper As HtmlHelper, trueFalseValue As Boolean, Optional HtmlAttributes As Object = Nothing) As MvcHtmlString
        Dim show As Boolean = True
        Return UI_Checkmark(helper, trueFalseValue, show, True, HtmlAttributes)
    End Function

    ''' <summary>
    ''' Sometimes we may need to display a true false data as a icon if true, this method displays a check if true and empty circle is shown if false
    ''' </summary>
    ''' <returns>Returns the html representation of the image, if not true, returns nothing</returns>
    ''' <param name="helper">The helper.</param>
    ''' <param name="trueFalseValue">The boolean value to evaluate</param>
    ''' <param name="ShowIconForFalse">Shows a circle (icon) if false</param>
    <Extension()>
    Public Function UI_Checkmark(helper As HtmlHelper, trueFalseValue As Boolean, ShowIconForFalse As Boolean, Optional HtmlAttributes As Object = Nothing) As MvcHtmlString
        Return UI_Checkmark(helper, trueFalseValue, ShowIconForFalse, True, HtmlAttributes)
    End Function

    ''' <summary>
    ''' Sometimes we may need to display a true false data as a icon if true, this method displays a check if true and empty circle is shown if false
    ''' </summary>
    ''' <returns>Returns the html representation of the image, if not true, returns nothing</returns>
    ''' <param name="helper">The helper.</param>
    ''' <param name="trueFalseValue">The boolean value to evaluate</param>
    ''' <param name="ShowIconForFalse">Shows a circle (icon) if false</param>
    ''' <param name="UseRedFalseIcon">Uses an empty red circle (icon) if false, otherwise an empty grey circle is returned</param>
    <Extension()>
    Public Function UI_Checkmark(helper As HtmlHelper, trueFalseValue As Boolean, ShowIconForFalse As Boolean, UseRedFalseIcon As Boolean, Optional HtmlAttributes As Object = Nothing) As MvcHtmlString
        If trueFalseValue Then
            Return helper.Image("icons/checkmark_16.png", HtmlAttributes)
        ElseIf ShowIconForFalse Then
            If UseRedFalseIcon = True Then
                Return helper.Image("icons/close_16.png", HtmlAttributes)
            Else
                Return helper.Image("icons/empty_circle_16.png", HtmlAttributes)
            End If
        Else
            Return MvcHtmlString.Empty
        End If

    End Function

#End Region '--- UI Icons


#Region "UI Containers"
    ''' <summary>
    ''' Creates a standard dialog including the surface and the shader.
    ''' </summary>
    ''' <returns>html string representation of the dialog.</returns>
    ''' <param name="helper">The helper.</param>
    ''' <param name="showShadow">Whether or not the dialog should be given a drop shadow effect.</param>
    ''' <param name="height">The height-type the dialog should have.</param>
    <Extension()> _
Public Function UI_BeginDialog(helper As HtmlHelper, showShadow As Boolean, height As Enumerations.DialogHeight, Optional HtmlAttributes As Object = Nothing) As MvcHtmlString

        Dim heightClassText As String = ""
        Dim shadowClassText As String = ""

        Select Case height
            Case Enumerations.DialogHeight.Auto
                heightClassText = "html_dialog_auto"
            Case Enumerations.DialogHeight.Fixed
                heightClassText = "html_dialog_fixed"
        End Select

        If showShadow Then
            shadowClassText = " html_dialog_shadow"
        End If

        Dim divElement As TagBuilder = New TagBuilder("div")
        Dim htmlAttributesDictionary As RouteValueDictionary = New RouteValueDictionary(HtmlAttributes)
        htmlAttributesDictionary("class") &= String.Format(" html_dialog {0} {1}", heightClassText, shadowClassText)
        divElement.MergeAttributes(htmlAttributesDictionary)

        Dim shaderElement As TagBuilder = New TagBuilder("div")
        shaderElement.AddCssClass("html_dialog_surface")

        Dim outerContainerElement As TagBuilder = New TagBuilder("div")
        outerContainerElement.AddCssClass("html_dialog_outercontainer")

        Dim innerContainerElement As TagBuilder = New TagBuilder("div")
        innerContainerElement.AddCssClass("html_dialog_innercontainer")

        Dim dialogContentElement As TagBuilder = New TagBuilder("div")
        dialogContentElement.AddCssClass("html_dialog_content iefloatfix")

        Return MvcHtmlString.Create(divElement.ToString(TagRenderMode.StartTag) + shaderElement.ToString(TagRenderMode.StartTag) +
                                    outerContainerElement.ToString(TagRenderMode.StartTag) + innerContainerElement.ToString(TagRenderMode.StartTag) +
                                    dialogContentElement.ToString(TagRenderMode.StartTag))

    End Function

    ''' <summary>
    ''' Creates a standard dialog including the surface and the shader.
    ''' </summary>
    ''' <returns>html string representation of the dialog.</returns>
    ''' <param name="helper">The helper.</param>
    ''' <param name="showShadow">Whether or not the dialog should be given a drop shadow effect.</param>
    ''' <param name="heightType">The height-type the dialog should have.</param>
    <Extension()> _
Public Function UI_BeginExpandableDialog(helper As HtmlHelper, showShadow As Boolean, heightType As Enumerations.DialogHeight, Optional HtmlAttributes As Object = Nothing) As MvcHtmlString

        Dim heightClassText As String = ""
        Dim shadowClassText As String = ""

        Select Case heightType
            Case Enumerations.DialogHeight.Auto
                heightClassText = "html_dialog_auto"
            Case Enumerations.DialogHeight.Fixed
                heightClassText = "html_dialog_fixed"
        End Select

        If showShadow Then
            shadowClassText = " html_dialog_shadow"
        End If

        Dim divElement As TagBuilder = New TagBuilder("div")
        Dim htmlAttributesDictionary As RouteValueDictionary = New RouteValueDictionary(HtmlAttributes)
        htmlAttributesDictionary("class") &= String.Format(" html_dialog html_expandable_dialog {0} {1}", heightClassText, shadowClassText)
        divElement.MergeAttributes(htmlAttributesDictionary)

        Dim shaderElement As TagBuilder = New TagBuilder("div")
        shaderElement.AddCssClass("html_dialog_surface")

        Dim outerContainerElement As TagBuilder = New TagBuilder("div")
        outerContainerElement.AddCssClass("html_dialog_outercontainer")

        Dim innerContainerElement As TagBuilder = New TagBuilder("div")
        innerContainerElement.AddCssClass("html_dialog_innercontainer")

        Dim dialogContentElement As TagBuilder = New TagBuilder("div")
        dialogContentElement.AddCssClass("html_dialog_content iefloatfix")

        Return MvcHtmlString.Create(divElement.ToString(TagRenderMode.StartTag) + shaderElement.ToString(TagRenderMode.StartTag) +
                                    outerContainerElement.ToString(TagRenderMode.StartTag) + innerContainerElement.ToString(TagRenderMode.StartTag) +
                                    dialogContentElement.ToString(TagRenderMode.StartTag))

    End Function

    ''' <summary>
    ''' Creates the ending html for an expandable dialog.
    ''' </summary>
    ''' <returns>html string representation of the expandable dialog.</returns>
    ''' <param name="helper">The helper.</param>
    <Extension()> _
    Public Function UI_EndExpandableDialog(helper As HtmlHelper) As MvcHtmlString
        Dim dialogContent As TagBuilder = New TagBuilder("div")
        Dim dialogInnerContainer As TagBuilder = New TagBuilder("div")

        Dim dialogOuterContainer As TagBuilder = New TagBuilder("div")
        Dim dialogShader As TagBuilder = New TagBuilder("div")
        Dim dialogSurface As TagBuilder = New TagBuilder("div")

        Return MvcHtmlString.Create(dialogContent.ToString(TagRenderMode.EndTag) + dialogInnerContainer.ToString(TagRenderMode.EndTag) +
                                    dialogOuterContainer.ToString(TagRenderMode.EndTag) + dialogShader.ToString(TagRenderMode.EndTag) +
                                    dialogSurface.ToString(TagRenderMode.EndTag))
    End Function

    ''' <summary>
    ''' Creates the ending html for a dialog.
    ''' </summary>
    ''' <returns>html string representation of the dialog.</returns>
    ''' <param name="helper">The helper.</param>
    <Extension()> _
    Public Function UI_EndDialog(helper As HtmlHelper) As MvcHtmlString
        Dim dialogContent As TagBuilder = New TagBuilder("div")
        Dim dialogInnerContainer As TagBuilder = New TagBuilder("div")

        Dim dialogOuterContainer As TagBuilder = New TagBuilder("div")
        Dim dialogShader As TagBuilder = New TagBuilder("div")
        Dim dialogSurface As TagBuilder = New TagBuilder("div")

        Return MvcHtmlString.Create(dialogContent.ToString(TagRenderMode.EndTag) + dialogInnerContainer.ToString(TagRenderMode.EndTag) +
                                    dialogOuterContainer.ToString(TagRenderMode.EndTag) + dialogShader.ToString(TagRenderMode.EndTag) +
                                    dialogSurface.ToString(TagRenderMode.EndTag))
    End Function

#End Region '--- UI Containers

#Region "UI Buttons"
    ''' <summary>
    ''' Creates a standard button with a given title and icon. 
    ''' </summary>
    ''' <returns>html string representation of the button.</returns>
    ''' <param name="helper">The helper.</param>
    ''' <param name="label">The text to display in the button.</param>
    ''' <param name="icon">The icon to display in the button.</param>
    <Extension()> _
    Public Function UI_GraphicalButton(helper As HtmlHelper, label As String, icon As MvcHtmlString, Optional HtmlAttributes As Object = Nothing) As MvcHtmlString

        Return UI_GraphicalButton(helper, label, icon, Enumerations.ImportanceType.Normal, False, label, HtmlAttributes)

    End Function

    ''' <summary>
    ''' Creates a standard button with a given title and icon. 
    ''' </summary>
    ''' <returns>html string representation of the button.</returns>
    ''' <param name="helper">The helper.</param>
    ''' <param name="label">The text to display in the button.</param>
    ''' <param name="icon">The icon to display in the button.</param>
    ''' <param name="importance">The importance level of the button (now, only two levels are supported).</param>
    <Extension()> _
Public Function UI_GraphicalButton(helper As HtmlHelper, label As String, icon As MvcHtmlString, importance As Enumerations.ImportanceType, Optional HtmlAttributes As Object = Nothing) As MvcHtmlString

        Return UI_GraphicalButton(helper, label, icon, importance, False, label, HtmlAttributes)

    End Function

    ''' <summary>
    ''' Creates a standard button with a given title and icon. 
    ''' </summary>
    ''' <returns>html string representation of the button.</returns>
    ''' <param name="helper">The helper.</param>
    ''' <param name="label">The text to display in the button.</param>
    ''' <param name="icon">The icon to display in the button.</param>
    ''' <param name="importance">The importance level of the button (now, only two levels are supported).</param>
    ''' <param name="ShowStatusIndicator">Should we show the status indicator as a spiner gif?</param>
    ''' <param name="StatusIndicatorText">Text to show as default</param>
    <Extension()> _
    Public Function UI_GraphicalButton(helper As HtmlHelper, label As String, icon As MvcHtmlString, importance As Enumerations.ImportanceType, ShowStatusIndicator As Boolean, StatusIndicatorText As String, Optional HtmlAttributes As Object = Nothing) As MvcHtmlString
        Return UI_GraphicalButton(helper, label, icon, importance, ShowStatusIndicator, StatusIndicatorText, False, HtmlAttributes)
    End Function
    ''' <summary>
    ''' Creates a standard button with a given title and icon. 
    ''' </summary>
    ''' <returns>html string representation of the button.</returns>
    ''' <param name="helper">The helper.</param>
    ''' <param name="label">The text to display in the button.</param>
    ''' <param name="icon">The icon to display in the button.</param>
    ''' <param name="importance">The importance level of the button (now, only two levels are supported).</param>
    ''' <param name="ShowStatusIndicator">Should we show the status indicator as a spiner gif?</param>
    ''' <param name="StatusIndicatorText">Text to show as default</param>
    ''' <param name="setExactID">XXX as UI.UI_GraphicalButton(Me.Html, "labelCancel", UI.Icon(UI.IconType.CloseDisabled, UI.IconSize.Small), UI.ImportanceType.Normal, False, "XXX", True, New With {.id = "modalCancel", .onclick = "Cancel()"})</param>
    <Extension()> _
    Public Function UI_GraphicalButton(helper As HtmlHelper, label As String, icon As MvcHtmlString, importance As Enumerations.ImportanceType, ShowStatusIndicator As Boolean, StatusIndicatorText As String, setExactID As Boolean, Optional HtmlAttributes As Object = Nothing) As MvcHtmlString

        Dim result As String = ""
        Dim mytext As String = StatusIndicatorText
        Dim urlHelper As New UrlHelper(helper.ViewContext.RequestContext)

        If mytext.Length <= 0 Then mytext = label

        Dim container As TagBuilder = New TagBuilder("div")
        Dim containerAttributes As RouteValueDictionary = New RouteValueDictionary(HtmlAttributes)
        containerAttributes("Class") &= " html_button html_button_white"

        Select Case importance
            Case Enumerations.ImportanceType.Normal
                containerAttributes("Class") &= " html_button_importance_normal"
            Case Enumerations.ImportanceType.High
                containerAttributes("Class") &= " html_button_importance_high"
        End Select

        If ShowStatusIndicator Then containerAttributes("Class") &= " show_status_indicator"

        container.MergeAttributes(containerAttributes)

        Dim inputElement As TagBuilder = New TagBuilder("input")
        Dim inputAttributes As RouteValueDictionary = New RouteValueDictionary
        inputAttributes("value") = label
        inputAttributes("type") = "image"
        If setExactID Then
            inputAttributes("id") = containerAttributes("id")
        Else
            inputAttributes("id") = "id_" & containerAttributes("id")
        End If

        inputAttributes("name") = inputAttributes("id")
        inputAttributes("src") = UrlHelperExtension.Image(urlHelper, "blank.png")
        inputElement.MergeAttributes(inputAttributes)

        Dim contentContainer As TagBuilder = New TagBuilder("div")
        contentContainer.AddCssClass("inner_content ")

        Dim labelElement As TagBuilder = New TagBuilder("span")
        labelElement.AddCssClass("label")

        Dim statusText As TagBuilder = New TagBuilder("span")
        statusText.AddCssClass("status_indicator_text")
        statusText.Attributes("style") = "display: none;" 'hide the message by default

        Dim statusIndicator As TagBuilder = New TagBuilder("image")
        statusIndicator.Attributes("src") = UrlHelperExtension.Image(urlHelper, "ajax-loader.gif")
        statusIndicator.AddCssClass("icon_image icon_small")

        result = container.ToString(TagRenderMode.StartTag)
        'The input element must be self closed for ie to treat it correctly.
        result &= inputElement.ToString(TagRenderMode.SelfClosing)
        result &= contentContainer.ToString(TagRenderMode.StartTag)
        result &= labelElement.ToString(TagRenderMode.StartTag)
        If Not icon Is Nothing Then
            result &= String.Format("{0}{1}", icon.ToString, System.Web.HttpUtility.HtmlEncode(label))
        Else
            result &= String.Format("{0}", System.Web.HttpUtility.HtmlEncode(label))
        End If
        result &= labelElement.ToString(TagRenderMode.EndTag)

        'If we show the status indicator, then render it
        If ShowStatusIndicator Then
            result &= statusText.ToString(TagRenderMode.StartTag)
            result &= statusIndicator.ToString(TagRenderMode.SelfClosing)
            result &= String.Format("{0}", System.Web.HttpUtility.HtmlEncode(mytext))
            result &= statusText.ToString(TagRenderMode.EndTag)
        End If

        result &= contentContainer.ToString(TagRenderMode.EndTag)
        result &= container.ToString(TagRenderMode.EndTag)

        Return MvcHtmlString.Create(result)

    End Function

    ''' <summary>
    ''' Creates a standard button link with a given title and icon. 
    ''' </summary>
    ''' <returns>html string representation of the button.</returns>
    ''' <param name="helper">The helper.</param>
    ''' <param name="label">The text to display in the button link.</param>
    ''' <param name="LinkURL">The url that the link will point to</param>
    ''' <param name="iconURL">The html of the icon to display in the button or an empty string for no icon</param>
    <Extension()>
    Public Function UI_GraphicalButtonLink(helper As HtmlHelper, label As String, LinkURL As String, iconURL As String, Optional HtmlAttributes As Object = Nothing) As MvcHtmlString

        Dim icon As MvcHtmlString = MvcHtmlString.Create(iconURL)
        Return UI_GraphicalButtonLink(helper, label, LinkURL, icon, Enumerations.ImportanceType.Normal, HtmlAttributes)

    End Function

    ''' <summary>
    ''' Creates a standard button link with a given title and icon. 
    ''' </summary>
    ''' <returns>html string representation of the button.</returns>
    ''' <param name="helper">The helper.</param>
    ''' <param name="label">The text to display in the button link.</param>
    ''' <param name="LinkURL">The url that the link will point to</param>
    ''' <param name="icon">The icon to display in the button</param>
    <Extension()> _
    Public Function UI_GraphicalButtonLink(helper As HtmlHelper, label As String, LinkURL As String, icon As MvcHtmlString, Optional HtmlAttributes As Object = Nothing) As MvcHtmlString
        Return UI_GraphicalButtonLink(helper, label, LinkURL, icon, Enumerations.ImportanceType.Normal, HtmlAttributes)
    End Function

    ''' <summary>
    ''' Creates a standard button link with a given title and icon. 
    ''' </summary>
    ''' <returns>html string representation of the button.</returns>
    ''' <param name="helper">The helper.</param>
    ''' <param name="label">The text to display in the button link.</param>
    ''' <param name="LinkURL">The url that the link will point to</param>
    ''' <param name="icon">The icon to display in the button</param>
    ''' <param name="importance">The importance level of the button (now, only two levels are supported).</param>
    <Extension()> _
    Public Function UI_GraphicalButtonLink(helper As HtmlHelper, label As String, LinkURL As String, icon As MvcHtmlString, importance As Enumerations.ImportanceType, Optional HtmlAttributes As Object = Nothing) As MvcHtmlString
        Dim urlHelper As New UrlHelper(helper.ViewContext.RequestContext)
        Dim container As TagBuilder = New TagBuilder("a")

        Dim containerAttributes As RouteValueDictionary = New RouteValueDictionary(HtmlAttributes)
        containerAttributes("class") &= " html_button_link html_button_white"

        Select Case importance
            Case Enumerations.ImportanceType.Normal
                containerAttributes("class") &= " html_button_importance_normal"
            Case Enumerations.ImportanceType.High
                containerAttributes("class") &= " html_button_importance_high"
        End Select
        containerAttributes("href") = LinkURL
        container.MergeAttributes(containerAttributes)

        Dim contentContainer As TagBuilder = New TagBuilder("span")
        contentContainer.AddCssClass("inner_content")

        Dim labelElement As TagBuilder = New TagBuilder("span")
        labelElement.AddCssClass("label")

        Return MvcHtmlString.Create(container.ToString(TagRenderMode.StartTag) + contentContainer.ToString(TagRenderMode.StartTag) +
                                    labelElement.ToString(TagRenderMode.StartTag) + String.Format("{0}{1}", icon.ToString, System.Web.HttpUtility.HtmlEncode(label)) +
                                    labelElement.ToString(TagRenderMode.EndTag) + contentContainer.ToString(TagRenderMode.EndTag) +
                                    container.ToString(TagRenderMode.EndTag))

    End Function
#End Region

#Region "Icons and Images"
    ''' <summary>
    ''' Creates a standard html representation of an icon. 
    ''' </summary>
    ''' <returns>html string representation of the icon.</returns>
    ''' <param name="helper">The helper.</param>
    ''' <param name="iconType">The icon of the desired icon.</param>
    <Extension()> _
    Public Function UI_Icon(helper As HtmlHelper, iconType As Enumerations.IconType, Optional ByVal htmlAttributes As Object = Nothing) As MvcHtmlString

        Return UI_Icon(helper, iconType, Enumerations.IconSize.Small, htmlAttributes)

    End Function

    ''' <summary>
    ''' Creates a standard html representation of an icon. 
    ''' </summary>
    ''' <returns>html string representation of the icon.</returns>
    ''' <param name="helper">The helper.</param>
    ''' <param name="iconType">The icon of the desired icon.</param>
    ''' <param name="iconSize">The size of the desired icon.</param>
    <Extension()> _
Public Function UI_Icon(helper As HtmlHelper, iconType As Enumerations.IconType, iconSize As Enumerations.IconSize, Optional ByVal htmlAttributes As Object = Nothing) As MvcHtmlString

        Dim urlHelper As New UrlHelper(helper.ViewContext.RequestContext)
        Dim imgElement As TagBuilder = New TagBuilder("img")
        Dim htmlAttributesDictionary As RouteValueDictionary = New RouteValueDictionary(htmlAttributes)
        htmlAttributesDictionary("src") = UrlHelperExtension.Image(urlHelper, "blank.png")
        htmlAttributesDictionary("class") &= String.Format(" icon_image icon_{1}_{0} icon_{1}", iconType.ToString(), iconSize.ToString())
        imgElement.MergeAttributes(htmlAttributesDictionary)

        Return MvcHtmlString.Create(imgElement.ToString(TagRenderMode.SelfClosing))

    End Function

    ''' <summary>
    ''' Creates a standard html representation of an image. 
    ''' </summary>
    ''' <returns>html string representation of the image.</returns>
    ''' <param name="helper">The helper.</param>
    ''' <param name="fileName">The name of the file, with its extension.</param>
    ''' <param name="htmlAttributes">Any HTML attributes that should be included in the image.</param>
    <Extension()> _
Public Function UI_Image(helper As HtmlHelper, ByVal fileName As String, Optional ByVal htmlAttributes As Object = Nothing) As MvcHtmlString

        Dim imgElement As TagBuilder = New TagBuilder("img")
        imgElement.MergeAttributes(New RouteValueDictionary(htmlAttributes))
        Dim urlHelper As New UrlHelper(helper.ViewContext.RequestContext)
        imgElement.MergeAttribute("src", Images(urlHelper) + fileName)

        Return MvcHtmlString.Create(imgElement.ToString(TagRenderMode.SelfClosing))

    End Function

    ''' <summary>
    ''' Creates a standard html representation of an image that is also a link.
    ''' </summary>
    ''' <returns>html string representation of the image.</returns>
    ''' <param name="helper">The helper.</param>
    ''' <param name="linkUrl">To where the user will travel when they click the image.</param>
    ''' <param name="image">The image file to use as the link button.</param>
    <Extension()> _
    Public Function UI_ImageLink(helper As HtmlHelper, ByVal linkUrl As String, image As MvcHtmlString, Optional ByVal HtmlAttributes As Object = Nothing) As MvcHtmlString

        Dim anchorTag As TagBuilder = New TagBuilder("a")
        anchorTag.MergeAttribute("href", linkUrl)
        anchorTag.MergeAttributes(New RouteValueDictionary(HtmlAttributes))

        Return MvcHtmlString.Create(anchorTag.ToString(TagRenderMode.StartTag) + image.ToString + anchorTag.ToString(TagRenderMode.EndTag))

    End Function

#End Region '--- Icons and Images


#Region "UI Inline Buttons"

    '''
    ''' <summary>Creates an inline button.</summary>
    ''' <returns>Returns the html representation of an inline button.</returns>
    ''' <param name="helper">The helper.</param>
    ''' <param name="buttonType">The type of inline button.</param>
    '''
    <Extension()> _
    Public Function UI_InlineButton(helper As HtmlHelper, buttonType As Enumerations.InlineButtonType, Optional ByVal HtmlAttributes As Object = Nothing) As MvcHtmlString

        Return UI_InlineButton(helper, buttonType, Enumerations.InlineButtonColor.White, HtmlAttributes)

    End Function

    '''
    ''' <summary>Creates an inline button.</summary>
    ''' <returns>Returns the html representation of an inline button.</returns>
    ''' <param name="helper">The helper.</param>
    ''' <param name="buttonType">The type of inline button.</param>
    ''' <param name="buttonColor">The color of the inline button.</param>
    '''
    <Extension()> _
    Public Function UI_InlineButton(helper As HtmlHelper, buttonType As Enumerations.InlineButtonType, buttonColor As Enumerations.InlineButtonColor, Optional ByVal HtmlAttributes As Object = Nothing) As MvcHtmlString

        Dim urlHelper As New UrlHelper(helper.ViewContext.RequestContext)
        Dim inlineButtonElement As TagBuilder = New TagBuilder("input")
        Dim inlineButtonAttributes As RouteValueDictionary = New RouteValueDictionary(HtmlAttributes)
        inlineButtonAttributes("value") = ""
        inlineButtonAttributes("type") = "image"
        inlineButtonAttributes("src") = UrlHelperExtension.Image(urlHelper, "blank.png")
        inlineButtonElement.MergeAttributes(inlineButtonAttributes)
        inlineButtonElement.AddCssClass(String.Format(" inline_button inline_button_{0}_{1} inline_button_{0} inline_button_{1}", buttonType.ToString.ToLower, buttonColor.ToString.ToLower))

        Return MvcHtmlString.Create(inlineButtonElement.ToString(TagRenderMode.SelfClosing))

    End Function

    '''
    ''' <summary>
    ''' Creates a drop down item name.
    ''' </summary>
    ''' <returns>The html representation of a drop down item name.</returns>
    ''' <param name="helper">The helper.</param>
    ''' <param name="id">The id of this item in the name in the drop-down.</param>
    ''' <param name="targetDropDownID">The id of the drop-down this item belongs to.</param>
    '''
    <Extension()> _
    Public Function UI_DropDownItemName(helper As HtmlHelper, id As String, targetDropDownID As String, Optional ByVal HtmlAttributes As Object = Nothing) As MvcHtmlString

        Dim inputElement As TagBuilder = New TagBuilder("input")
        inputElement.Attributes("type") = "hidden"
        inputElement.Attributes("id") = id
        inputElement.Attributes("value") = targetDropDownID
        inputElement.AddCssClass("drop_down_item_name")

        If HtmlAttributes IsNot Nothing Then inputElement.MergeAttributes(New RouteValueDictionary(HtmlAttributes))

        Return MvcHtmlString.Create((inputElement.ToString(TagRenderMode.SelfClosing)))

    End Function

#End Region 'UI Inline Buttons


#Region "UI Labels"

    '''
    ''' <summary>
    ''' Begins a label.
    ''' </summary>
    ''' <returns>Returns the begin html representation of a label.</returns>
    ''' <param name="helper">The helper.</param>
    '''
    <Extension()> _
    Public Function UI_BeginLabel(helper As HtmlHelper, color As Enumerations.LabelColor, Optional ByVal HtmlAttributes As Object = Nothing) As MvcHtmlString

        Dim containerElement As TagBuilder = New TagBuilder("div")
        Dim containerAttributes As RouteValueDictionary = If(TypeOf HtmlAttributes Is System.Collections.Generic.IDictionary(Of String, Object), New RouteValueDictionary(DirectCast(HtmlAttributes, System.Collections.Generic.IDictionary(Of String, Object))), New RouteValueDictionary(HtmlAttributes))
        containerAttributes("class") &= " html_label"

        Select Case color
            Case Enumerations.LabelColor.White
                containerAttributes("class") &= " html_label_white"
            Case Enumerations.LabelColor.Orange
                containerAttributes("class") &= " html_label_orange"
            Case Enumerations.LabelColor.LightBlue
                containerAttributes("class") &= " html_label_lightblue"
            Case Enumerations.LabelColor.Pink
                containerAttributes("class") &= " html_label_pink"
            Case Enumerations.LabelColor.Red
                containerAttributes("class") &= " html_label_red"
            Case Enumerations.LabelColor.Yellow
                containerAttributes("class") &= " html_label_yellow"
        End Select

        containerElement.MergeAttributes(containerAttributes)

        Dim surfaceElement As TagBuilder = New TagBuilder("div")
        surfaceElement.AddCssClass("html_label_surface")

        Return MvcHtmlString.Create(containerElement.ToString(TagRenderMode.StartTag) + surfaceElement.ToString(TagRenderMode.StartTag))

    End Function

    '''
    ''' <summary>
    ''' Ends a label.
    ''' </summary>
    ''' <returns>Returns the end html representation of a label.</returns>
    ''' <param name="helper">The helper.</param>
    '''
    <Extension()> _
    Public Function UI_EndLabel(helper As HtmlHelper, Optional ByVal ShowCloseIcon As Boolean = False) As MvcHtmlString
        Dim result As String = ""

        Dim surface As TagBuilder = New TagBuilder("div")
        Dim container As TagBuilder = New TagBuilder("div")
        If (ShowCloseIcon) Then
            Dim closeIcon As MvcHtmlString = helper.UI_Icon(Enumerations.IconType.CloseDisabled, Enumerations.IconSize.Small, New With {.class = "close_icon"})
            result &= closeIcon.ToHtmlString()
        End If
        result &= surface.ToString(TagRenderMode.EndTag)
        result &= container.ToString(TagRenderMode.EndTag)
        Return MvcHtmlString.Create(result)
    End Function

#End Region '--- UI Labels

#Region "Other"

    '''
    ''' <summary>
    ''' Truncates a memo string.
    ''' </summary>
    ''' <returns>The truncated memo string.</returns>
    ''' <param name="helper">The helper.</param>
    ''' <param name="ID">The id of the memo.</param>
    ''' <param name="InputString">The memo string.</param>
    '''
    <Extension()> _
Public Function UI_TruncateForMemo(helper As HtmlHelper, ID As Integer, Optional ByRef InputString As String = "") As MvcHtmlString

        Dim Result As String = ""
        If InputString <> "" Then
            Dim SecondString As String = helper.FormatTabs(InputString)
            Dim ThirdString As String = helper.EscapeQuotes(helper.FormatReturns(SecondString))
            Dim FirstString As String = helper.FormatTabs(System.Web.HttpUtility.HtmlEncode(InputString)).Replace(vbLf, "")
            Dim ResultElement As TagBuilder = New TagBuilder("span")

            If Len(FirstString) > 100 Then
                FirstString = FirstString.Substring(0, 100)
            End If

            Dim s As System.Text.RegularExpressions.Regex = New System.Text.RegularExpressions.Regex("<br />")
            Dim sArray As String() = s.Split(FirstString)
            If sArray.Length > 7 Then
                FirstString = ""
                For i As Integer = 0 To 6
                    FirstString &= sArray(i) + "<br />"
                Next
            End If

            Dim ItemID As String = "more_link_" & CStr(ID)

            FirstString &= String.Format("... <a href=""#"" id=""{0}"" class=""more_link"">More</a>", ItemID)
            FirstString &= helper.ElementData(ItemID, "memo", System.Web.HttpUtility.HtmlEncode(ThirdString), "")

            Result = ResultElement.ToString(TagRenderMode.StartTag)
            Result &= FirstString
            Result &= ResultElement.ToString(TagRenderMode.EndTag)

            Return MvcHtmlString.Create(Result)
        Else
            Return MvcHtmlString.Create(Result)
        End If
    End Function

#End Region 'Other

#Region "UI Notices"

    '''
    ''' <summary>
    ''' Creates a notice.
    ''' </summary>
    ''' <returns>The html representation of a notice.</returns>
    ''' <param name="helper">The helper.</param>
    ''' <param name="message">The message to display in the notice.</param>
    ''' <param name="HtmlAttributes">An object containing properties to be rendered as attributes. (Default null)</param>
    '''
    <Extension()> _
Public Function UI_Notice(helper As HtmlHelper, ByVal message As String, Optional ByVal HtmlAttributes As Object = Nothing) As MvcHtmlString

        Dim attrs As New RouteValueDictionary(HtmlAttributes)
        attrs("class") &= " notice"

        Return MvcHtmlString.Create(helper.UI_BeginLabel(Enumerations.LabelColor.Orange, attrs).ToString() +
                                    System.Web.HttpUtility.HtmlEncode(message) +
                                    helper.UI_EndLabel(False).ToString())
    End Function

#End Region '--- UI_Notices

#Region "UI Panels"

    '''
    ''' <summary>
    ''' Begins a panel.
    ''' </summary>
    ''' <returns>Returns the begin html representation of a panel.</returns>
    ''' <param name="helper">The helper.</param>
    ''' <param name="title">The title.</param>
    ''' <param name="color">The title color of the panel.</param>
    ''' <param name="height">The height-type the panel should have.</param>
    ''' <param name="width">The width of the panel.</param>
    ''' <param name="HtmlAttributes">An object containing properties to be rendered as attributes. (Default null)</param>
    '''
    <Extension()> _
    Public Function UI_BeginPanel(helper As HtmlHelper, title As String, color As Enumerations.PanelColor, height As Enumerations.PanelHeight, width As Enumerations.PanelWidth, Optional ByVal HtmlAttributes As Object = Nothing) As MvcHtmlString
        Return UI_BeginPanel(helper, title, color, height, width, Nothing, False, HtmlAttributes, Nothing)
    End Function

    '''
    ''' <summary>
    ''' Begins a panel.
    ''' </summary>
    ''' <returns>Returns the begin html representation of a panel.</returns>
    ''' <param name="helper">The helper.</param>
    ''' <param name="title">The title.</param>
    ''' <param name="color">The title color of the panel.</param>
    ''' <param name="height">The height-type the panel should have.</param>
    ''' <param name="width">The width of the panel.</param>
    ''' <param name="icon">The icon to display before the title.</param>
    ''' <param name="HtmlAttributes">An object containing properties to be rendered as attributes. (Default null)</param>
    '''
    <Extension()> _
    Public Function UI_BeginPanel(helper As HtmlHelper, title As String, color As Enumerations.PanelColor, height As Enumerations.PanelHeight, width As Enumerations.PanelWidth, icon As MvcHtmlString, Optional ByVal HtmlAttributes As Object = Nothing) As MvcHtmlString
        Return UI_BeginPanel(helper, title, color, height, width, icon, False, HtmlAttributes, Nothing)
    End Function
    '''
    ''' <summary>
    ''' Begins a panel.
    ''' </summary>
    ''' <returns>Returns the begin html representation of a panel.</returns>
    ''' <param name="helper">The helper.</param>
    ''' <param name="title">The title.</param>
    ''' <param name="color">The title color of the panel.</param>
    ''' <param name="height">The height-type the panel should have.</param>
    ''' <param name="width">The width of the panel.</param>
    ''' <param name="icon">The icon to display before the title.</param>
    ''' <param name="HtmlAttributes">An object containing properties to be rendered as attributes. (Default null)</param>
    ''' <param name="EditLink">A url used to allow an edit, defaults to null (nothing to see)</param>
    '''
    <Extension()> _
    Public Function UI_BeginPanel(helper As HtmlHelper, title As String, color As Enumerations.PanelColor, height As Enumerations.PanelHeight, width As Enumerations.PanelWidth, icon As MvcHtmlString, Optional ByVal HtmlAttributes As Object = Nothing, Optional ByVal EditLink As String = Nothing) As MvcHtmlString
        Return UI_BeginPanel(helper, title, color, height, width, icon, False, HtmlAttributes, EditLink)
    End Function
    '''
    ''' <summary>
    ''' Begins a panel.
    ''' </summary>
    ''' <returns>Returns the begin html representation of a panel.</returns>
    ''' <param name="helper">The helper.</param>
    ''' <param name="title">The title.</param>
    ''' <param name="color">The title color of the panel.</param>
    ''' <param name="height">The height-type the panel should have.</param>
    ''' <param name="width">The width of the panel.</param>
    ''' <param name="icon">The icon to display before the title.</param>
    ''' <param name="shadow">Determines if shadow is to be applied.</param>
    ''' <param name="HtmlAttributes">An object containing properties to be rendered as attributes. (Default null)</param>
    ''' <param name="EditLink">A url used to allow an edit, defaults to null (nothing to see)</param>
    '''
    <Extension()> _
    Public Function UI_BeginPanel(helper As HtmlHelper, title As String, color As Enumerations.PanelColor, height As Enumerations.PanelHeight, width As Enumerations.PanelWidth, icon As MvcHtmlString, shadow As Boolean, Optional ByVal HtmlAttributes As Object = Nothing, Optional ByVal EditLink As String = Nothing) As MvcHtmlString

        Dim result As String = ""
        Dim containerElement As TagBuilder = New TagBuilder("div")
        Dim containerAttributes As RouteValueDictionary = New RouteValueDictionary(HtmlAttributes)

        Select Case height
            Case Enumerations.PanelHeight.Auto
                containerAttributes("class") &= " html_dialog_auto"
            Case Enumerations.PanelHeight.Fixed
                containerAttributes("class") &= " html_dialog_fixed"
        End Select

        Select Case shadow
            Case False
                containerAttributes("class") &= " html_panel"
                Select Case width
                    Case Enumerations.PanelWidth.Percent100
                        containerAttributes("class") &= " html_panel_width_100"
                    Case Enumerations.PanelWidth.Percent80
                        containerAttributes("class") &= " html_panel_width_80"
                    Case Enumerations.PanelWidth.Percent66
                        containerAttributes("class") &= " html_panel_width_66"
                    Case Enumerations.PanelWidth.Percent50
                        containerAttributes("class") &= " html_panel_width_50"
                    Case Enumerations.PanelWidth.Percent33
                        containerAttributes("class") &= " html_panel_width_33"
                End Select
            Case True
                containerAttributes("class") &= " html_panel_shadow"
                Select Case width
                    Case Enumerations.PanelWidth.Percent100
                        containerAttributes("class") &= " html_panel_shadow_width_100"
                    Case Enumerations.PanelWidth.Percent80
                        containerAttributes("class") &= " html_panel_shadow_width_80"
                    Case Enumerations.PanelWidth.Percent66
                        containerAttributes("class") &= " html_panel_shadow_width_66"
                    Case Enumerations.PanelWidth.Percent50
                        containerAttributes("class") &= " html_panel_shadow_width_50"
                    Case Enumerations.PanelWidth.Percent33
                        containerAttributes("class") &= " html_panel_shadow_width_33"
                End Select
        End Select
        containerElement.MergeAttributes(containerAttributes)

        Dim titleHeaderElement As TagBuilder = New TagBuilder("h3")
        Select Case color
            Case Enumerations.PanelColor.Blue
                titleHeaderElement.AddCssClass("html_panel_blue")
            Case Enumerations.PanelColor.Green
                titleHeaderElement.AddCssClass("html_panel_green")
            Case Enumerations.PanelColor.Orange
                titleHeaderElement.AddCssClass("html_panel_orange")
            Case Enumerations.PanelColor.Purple
                titleHeaderElement.AddCssClass("html_panel_purple")
            Case Enumerations.PanelColor.Yellow
                titleHeaderElement.AddCssClass("html_panel_yellow")
        End Select

        Dim contentElement As TagBuilder = New TagBuilder("div")
        contentElement.AddCssClass(String.Format("html_panel_content iefloatfix {0}", IIf(height = Enumerations.PanelHeight.Fixed, "html_panel_fixed_height", "html_panel_auto_height")))

        result = containerElement.ToString(TagRenderMode.StartTag)
        result &= titleHeaderElement.ToString(TagRenderMode.StartTag)

        If icon IsNot Nothing Then
            result &= String.Format("{0}{1}", icon.ToString, System.Web.HttpUtility.HtmlEncode(title))
        Else
            result &= System.Web.HttpUtility.HtmlEncode(title)
        End If

        If EditLink IsNot Nothing Then
            Dim editLinkElement As TagBuilder = New TagBuilder("a")
            editLinkElement.MergeAttribute("href", EditLink)
            editLinkElement.SetInnerText("[Edit]")
            result &= "&nbsp &nbsp " & editLinkElement.ToString()
        End If
        result &= titleHeaderElement.ToString(TagRenderMode.EndTag)
        result &= contentElement.ToString(TagRenderMode.StartTag)

        Return MvcHtmlString.Create(result)
    End Function

    '''
    ''' <summary>
    ''' Begins a slide panel.
    ''' </summary>
    ''' <returns>Returns the begin html representation of a slide panel.</returns>
    ''' <param name="helper">The helper.</param>
    ''' <param name="title">The title.</param>
    ''' <param name="color">The title color of the slide panel.</param>
    ''' <param name="height">The height-type the slide panel should have.</param>
    ''' <param name="width">The width of the slide panel.</param>
    ''' <param name="icon">The icon to display before the title.</param>
    ''' <param name="leftIcon">The icon to display on the left.</param>
    ''' <param name="rightIcon">The icon to display on the right.</param>
    ''' <param name="frmNavigationObjRef">The form navigation object reference.</param>
    ''' <param name="shadow">Whether or not the slide panel should be given a drop shadow effect.</param>
    ''' <param name="HtmlAttributes">An object containing properties to be rendered as attributes. (Default null)</param>
    '''
    <Extension()> _
Public Function UI_BeginSlidePanel(helper As HtmlHelper, title As String, color As Enumerations.PanelColor, height As Enumerations.PanelHeight, width As Enumerations.PanelWidth, icon As MvcHtmlString, leftIcon As MvcHtmlString, rightIcon As MvcHtmlString, frmNavigationObjRef As SubFormNavigation, shadow As Boolean, Optional ByVal HtmlAttributes As Object = Nothing) As MvcHtmlString

        Dim result As String = ""
        Dim containerElement As TagBuilder = New TagBuilder("div")
        Dim containerAttributes As RouteValueDictionary = New RouteValueDictionary(HtmlAttributes)

        Select Case height
            Case Enumerations.PanelHeight.Auto
                containerAttributes("class") &= " html_dialog_auto"
            Case Enumerations.PanelHeight.Fixed
                containerAttributes("class") &= " html_dialog_fixed"
        End Select

        Select Case shadow
            Case False
                containerAttributes("class") &= " html_panel"
                Select Case width
                    Case Enumerations.PanelWidth.Percent100
                        containerAttributes("class") &= " html_panel_width_100"
                    Case Enumerations.PanelWidth.Percent80
                        containerAttributes("class") &= " html_panel_width_80"
                    Case Enumerations.PanelWidth.Percent66
                        containerAttributes("class") &= " html_panel_width_66"
                    Case Enumerations.PanelWidth.Percent50
                        containerAttributes("class") &= " html_panel_width_50"
                    Case Enumerations.PanelWidth.Percent33
                        containerAttributes("class") &= " html_panel_width_33"
                End Select
            Case True
                containerAttributes("class") &= " html_panel_shadow"
                Select Case width
                    Case Enumerations.PanelWidth.Percent100
                        containerAttributes("class") &= " html_panel_shadow_width_100"
                    Case Enumerations.PanelWidth.Percent80
                        containerAttributes("class") &= " html_panel_shadow_width_80"
                    Case Enumerations.PanelWidth.Percent66
                        containerAttributes("class") &= " html_panel_shadow_width_66"
                    Case Enumerations.PanelWidth.Percent50
                        containerAttributes("class") &= " html_panel_shadow_width_50"
                    Case Enumerations.PanelWidth.Percent33
                        containerAttributes("class") &= " html_panel_shadow_width_33"
                End Select
        End Select
        containerElement.MergeAttributes(containerAttributes)

        Dim titleHeaderElement As TagBuilder = New TagBuilder("h3")
        Select Case color
            Case Enumerations.PanelColor.Blue
                titleHeaderElement.AddCssClass("html_panel_blue")
            Case Enumerations.PanelColor.Green
                titleHeaderElement.AddCssClass("html_panel_green")
            Case Enumerations.PanelColor.Orange
                titleHeaderElement.AddCssClass("html_panel_orange")
            Case Enumerations.PanelColor.Purple
                titleHeaderElement.AddCssClass("html_panel_purple")
            Case Enumerations.PanelColor.Yellow
                titleHeaderElement.AddCssClass("html_panel_yellow")
        End Select

        Dim contentElement As TagBuilder = New TagBuilder("div")
        contentElement.AddCssClass(String.Format("html_panel_content html_panel_slide_toggle_content iefloatfix {0}", IIf(height = Enumerations.PanelHeight.Fixed, "html_panel_fixed_height", "html_panel_auto_height")))

        result = containerElement.ToString(TagRenderMode.StartTag)
        result &= titleHeaderElement.ToString(TagRenderMode.StartTag)

        If icon IsNot Nothing Then
            result &= String.Format("{0}{1}", icon.ToString, System.Web.HttpUtility.HtmlEncode(title))
        Else
            result &= System.Web.HttpUtility.HtmlEncode(title)
        End If
        result &= titleHeaderElement.ToString(TagRenderMode.EndTag)
        result &= contentElement.ToString(TagRenderMode.StartTag)

        Dim prevAction As String = ""
        Dim nextAction As String = ""
        If frmNavigationObjRef IsNot Nothing Then
            With frmNavigationObjRef
                Dim links As List(Of SubFormNavigation.LinkData) = .Links
                Dim where As Integer = links.FindIndex(Function(e) e.Action = frmNavigationObjRef.CurrentAction)
                If where + 1 > 0 And where + 1 < links.Count Then nextAction = links.Item(where + 1).Url
                If where - 1 >= 0 And where - 1 < links.Count Then prevAction = links.Item(where - 1).Url
            End With
        End If

        If prevAction <> "" Then
            Dim leftArrowElement As TagBuilder = New TagBuilder("a")
            leftArrowElement.MergeAttribute("href", prevAction)
            leftArrowElement.MergeAttribute("class", "html_panel_content_left_arrow")
            leftArrowElement.MergeAttribute("id", "left_arrow")
            leftArrowElement.MergeAttributes(New RouteValueDictionary(HtmlAttributes))

            result &= leftArrowElement.ToString(TagRenderMode.StartTag)
            result &= leftIcon.ToString
            result &= leftArrowElement.ToString(TagRenderMode.EndTag)
        End If

        If nextAction <> "" Then
            Dim rightArrowElement As TagBuilder = New TagBuilder("a")
            rightArrowElement.MergeAttribute("href", nextAction)
            rightArrowElement.MergeAttribute("class", "html_panel_content_right_arrow")
            rightArrowElement.MergeAttribute("id", "right_arrow")
            rightArrowElement.MergeAttributes(New RouteValueDictionary(HtmlAttributes))

            result &= rightArrowElement.ToString(TagRenderMode.StartTag)
            result &= rightIcon.ToString
            result &= rightArrowElement.ToString(TagRenderMode.EndTag)
        End If
        Return MvcHtmlString.Create(result)
    End Function

    '''
    ''' <summary>
    ''' Ends a panel.
    ''' </summary>
    ''' <returns>Returns the end html representation of a panel.</returns>
    ''' <param name="helper">The helper.</param>
    '''
    <Extension()> _
    Public Function UI_EndPanel(helper As HtmlHelper) As MvcHtmlString
        Dim contentElement As TagBuilder = New TagBuilder("div")
        Dim containerElement As TagBuilder = New TagBuilder("div")

        Return MvcHtmlString.Create(contentElement.ToString(TagRenderMode.EndTag) + containerElement.ToString(TagRenderMode.EndTag))
    End Function

#End Region '--- UI Panels

#Region "UI SwapList"

    '''
    ''' <summary>
    ''' Begins a swap list.
    ''' </summary>
    ''' <returns>Returns the html representation of a swap list.</returns>
    ''' <param name="helper">The helper.</param>
    '''
    <Extension()> _
Public Function UI_SwapList(helper As HtmlHelper) As MvcHtmlString
        Dim addInput As TagBuilder = New TagBuilder("input")
        Dim addAllInput As TagBuilder = New TagBuilder("input")
        Dim removeInput As TagBuilder = New TagBuilder("input")
        Dim removeAllInput As TagBuilder = New TagBuilder("input")

        Dim urlHelper As New UrlHelper(helper.ViewContext.RequestContext)
        addInput.MergeAttribute("src", Images(urlHelper) + "icons/forwd_24.png")
        addInput.MergeAttribute("type", "image")
        addInput.MergeAttribute("id", "addSwapList")
        Dim html As String = "<li>" + addInput.ToString(TagRenderMode.SelfClosing) + "</li>"


        addAllInput.MergeAttribute("src", Images(urlHelper) + "icons/fastf_24.png")
        addAllInput.MergeAttribute("type", "image")
        addAllInput.MergeAttribute("id", "addAllSwapList")
        html += "<li>" + addAllInput.ToString(TagRenderMode.SelfClosing) + "</li>"

        removeInput.MergeAttribute("src", Images(urlHelper) + "icons/back_24.png")
        removeInput.MergeAttribute("type", "image")
        removeInput.MergeAttribute("id", "removeSwapList")
        html += "<li>" + removeInput.ToString(TagRenderMode.SelfClosing) + "</li>"


        removeAllInput.MergeAttribute("src", Images(urlHelper) + "icons/rewnd_24.png")
        removeAllInput.MergeAttribute("type", "image")
        removeAllInput.MergeAttribute("id", "removeAllSwapList")
        html += "<li>" + removeAllInput.ToString(TagRenderMode.SelfClosing) + "</li>"

        Return MvcHtmlString.Create("<ul>" + html + "</ul>")

    End Function

#End Region '--- UI SwapList


End Module
