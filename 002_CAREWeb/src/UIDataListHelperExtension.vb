' Renders a report or form's "group by / sort by" drop-down for an MVC view, choosing the option
' set from the calling screen. One branch of a Select Case fills an integer-keyed dictionary, or
' loads sort items from the data repository, and renders it with the standard DropDownList helper.
' The resulting markup may then be wrapped with a small clear link and image. A validation message
' for the same field name is always appended after it. The function is an extension on HtmlHelper
' but is Private, so only code inside this partial module can call it.
Imports System.ComponentModel.DataAnnotations
Imports System.Reflection
Imports System.Web.Mvc
Imports System.Web.Mvc.Html
Imports System.Web.Routing
Imports CAREWeb.Resources
Imports CAREData
Imports System.Linq
Imports System.Linq.Expressions

Partial Public Module UIDataListHelperExtension

    ''' <summary>
    ''' MVC Helper function used to create a drop-down list of values grouped by different attributes
    ''' </summary>
    ''' <param name="helper"></param>
    ''' <param name="name">The name of the GroupingBy </param>
    ''' <param name="defaultValue">The default value of the GroupingBy drop-down list</param>
    ''' <param name="options">Additional attributes for the drop-down list, for example New With {.class = "myCssClass"}.</param>
    ''' <returns></returns>
    <System.Runtime.CompilerServices.Extension()>
    Private Function GroupingSorting(ByVal helper As System.Web.Mvc.HtmlHelper,
                            name As String,
                            type As Enumerations.DataListType,
                            calledBy As Enumerations.CalledFrom,
                            defaultLabel As Enumerations.DefaultOptionLabel,
                            defaultValue As Integer?, userName As String,
                            Optional options As Object = Nothing,
                            Optional IncludeClearBtn As Boolean = False) As MvcHtmlString

        ' Turns the anonymous attribute object (for example New With {.class = "x"}) into
        ' attribute name/value pairs for the rendered select element; a Nothing object yields no
        ' extra attributes.
        Dim htmlOptions As RouteValueDictionary = New RouteValueDictionary(options)
        ' Maps option value to display text; SelectList reads the KeyValuePair "Key" and "Value"
        ' properties, so the posted form value is the integer key, not the label.
        Dim drpDownList As New Dictionary(Of Integer, String)
        Dim ddlGroupingSort As MvcHtmlString

        ' The context and repository are created for every call, and each DropDownList call runs
        ' inside this block, so the repository-backed lists are rendered before the context is
        ' disposed at End Using.
        Using _context As CAREEntities = New CAREEntities
            Dim _db As New CAREDataRepository(_context, userName)

            ' Each calling screen has its own fixed option set, and the integer keys are what the
            ' receiving code sees, so a key must keep its meaning when labels are edited or
            ' reordered.
            Select Case calledBy

                Case Enumerations.CalledFrom.ARAgingReport
                    drpDownList.Add(0, "Family")
                    drpDownList.Add(1, "Specialist")
                    drpDownList.Add(2, "Provider")

                    ' This branch ignores defaultValue and always preselects key 0 ("Family"); MVC
                    ' may still override the selection from model state or view data with the same
                    ' name.
                    ddlGroupingSort = helper.DropDownList(name, New SelectList(drpDownList, "Key", "Value", 0), htmlOptions)
                Case Enumerations.CalledFrom.ARTransactionReport
                    drpDownList.Add(0, "Family")
                    drpDownList.Add(1, "Program")
                    drpDownList.Add(2, "Provider")

                    ddlGroupingSort = helper.DropDownList(name, New SelectList(drpDownList, "Key", "Value", 0), htmlOptions)
                Case Enumerations.CalledFrom.AttendanceHoursByMonthReport
                    drpDownList.Add(0, "Family/Child/Month")
                    drpDownList.Add(1, "Program/Family/Child/Month")
                    drpDownList.Add(2, "Provider/Family/Child/Month")
                    drpDownList.Add(3, "Provider/Program/Family/Child/Month")

                    ' With defaultValue = 2, the option "Provider/Family/Child/Month" is marked
                    ' selected and a submit posts 2; with Nothing, no option is marked and the
                    ' browser shows the first one.
                    ddlGroupingSort = helper.DropDownList(name, New SelectList(drpDownList, "Key", "Value", defaultValue), htmlOptions)

                Case Enumerations.CalledFrom.AttendanceSheetReport
                    ' Keys start at 1 here, so a defaultValue of 0 matches nothing and leaves no
                    ' option marked selected.
                    drpDownList.Add(1, "Provider Name")
                    drpDownList.Add(2, "Specialist")

                    ddlGroupingSort = helper.DropDownList(name, New SelectList(drpDownList, "Key", "Value", defaultValue), htmlOptions)

                Case Enumerations.CalledFrom.AttendanceSheetStatusReport
                    drpDownList.Add(1, "Provider Name")
                    drpDownList.Add(2, "Specialist")
                    drpDownList.Add(3, "Attendance Sheet ID")

                    ddlGroupingSort = helper.DropDownList(name, New SelectList(drpDownList, "Key", "Value", defaultValue), htmlOptions)

                Case Enumerations.CalledFrom.CaseloadReport
                    drpDownList.Add(1, "Specialist")
                    drpDownList.Add(2, "Program")
                    drpDownList.Add(3, "Provider")

                    ' Preselects key 1 ("Specialist") no matter what defaultValue holds.
                    ddlGroupingSort = helper.DropDownList(name, New SelectList(drpDownList, "Key", "Value", 1), htmlOptions)
                Case Enumerations.CalledFrom.CashReceiptEntryForm
                    drpDownList.Add(1, "Family")
                    drpDownList.Add(2, "Program")

                    ddlGroupingSort = helper.DropDownList(name, New SelectList(drpDownList, "Key", "Value", defaultValue), htmlOptions)

                ' All of these report types share the same two name-order choices.
                Case Enumerations.CalledFrom.FENVARIO9500AttendanceReport,
                     Enumerations.CalledFrom.FoodProgramSnackReport,
                     Enumerations.CalledFrom.HourlyChildCountReport,
                     Enumerations.CalledFrom.RosterReport,
                     Enumerations.CalledFrom.SignInSheetReport,
                     Enumerations.CalledFrom.FENVARIO8501Report,
                     Enumerations.CalledFrom.InitialSheetReport

                    ' Key 0 means surname first for these reports, the opposite of
                    ' FoodProgramEligibilityReport, where surname first is key 2.
                    drpDownList.Add(0, "Last Name, First Name")
                    drpDownList.Add(1, "First Name, Last Name")

                    ddlGroupingSort = helper.DropDownList(name, New SelectList(drpDownList, "Key", "Value", defaultValue), htmlOptions)
                Case Enumerations.CalledFrom.CertificateReport
                    drpDownList.Add(1, "Provider")
                    drpDownList.Add(2, "Specialist")

                    ddlGroupingSort = helper.DropDownList(name, New SelectList(drpDownList, "Key", "Value", defaultValue), htmlOptions)

                Case Enumerations.CalledFrom.ChildAbsenceReport
                    drpDownList.Add(1, "Number of Absences")
                    drpDownList.Add(2, "Absence Type")
                    drpDownList.Add(3, "Child Name")
                    drpDownList.Add(4, "Specialist")

                    ddlGroupingSort = helper.DropDownList(name, New SelectList(drpDownList, "Key", "Value", defaultValue), htmlOptions)

                Case Enumerations.CalledFrom.ComplianceReport
                    drpDownList.Add(1, "Specialist")
                    drpDownList.Add(2, "Compliance Type")

                    ddlGroupingSort = helper.DropDownList(name, New SelectList(drpDownList, "Key", "Value", defaultValue), htmlOptions)

                Case Enumerations.CalledFrom.EveningWeekendSchedulesReport
                    drpDownList.Add(1, "Family")
                    drpDownList.Add(2, "Specialist")
                    drpDownList.Add(3, "Program")

                    ddlGroupingSort = helper.DropDownList(name, New SelectList(drpDownList, "Key", "Value", defaultValue), htmlOptions)

                Case Enumerations.CalledFrom.FamilyContactStatusReport
                    drpDownList.Add(0, "No Grouping")
                    drpDownList.Add(1, "Specialist")
                    drpDownList.Add(2, "Zip Code")

                    ' "No Grouping" (key 0) is always preselected here; the other keys select a
                    ' grouping field.
                    ddlGroupingSort = helper.DropDownList(name, New SelectList(drpDownList, "Key", "Value", 0), htmlOptions)

                Case Enumerations.CalledFrom.FamilyCountReport
                    drpDownList.Add(1, "City")
                    drpDownList.Add(2, "Zip Code")
                    drpDownList.Add(3, "Child Age")

                    ' Preselects key 1 ("City") regardless of defaultValue.
                    ddlGroupingSort = helper.DropDownList(name, New SelectList(drpDownList, "Key", "Value", 1), htmlOptions)

                Case Enumerations.CalledFrom.FamilyRecertificationReport
                    drpDownList.Add(1, "Family Name")
                    drpDownList.Add(2, "Certification Stop Date")
                    drpDownList.Add(3, "Provider Name")

                    ddlGroupingSort = helper.DropDownList(name, New SelectList(drpDownList, "Key", "Value", defaultValue), htmlOptions)


                Case Enumerations.CalledFrom.FoodProgramEligibilityReport
                    ' Keys 1 and 2 give first-name-first and surname-first order, unlike the 0/1
                    ' keys of the shared name-order case above.
                    drpDownList.Add(1, "First Name, Last Name")
                    drpDownList.Add(2, "Last Name, First Name")

                    ddlGroupingSort = helper.DropDownList(name, New SelectList(drpDownList, "Key", "Value", defaultValue), htmlOptions)

                Case Enumerations.CalledFrom.ProviderCountReport
                    drpDownList.Add(1, "City")
                    drpDownList.Add(2, "Zip Code")
                    drpDownList.Add(3, "Provider Type")

                    ' Preselects key 1 ("City") regardless of defaultValue.
                    ddlGroupingSort = helper.DropDownList(name, New SelectList(drpDownList, "Key", "Value", 1), htmlOptions)

                Case Enumerations.CalledFrom.ProviderPaymentHistoryForm

                    ' The options come from the repository instead of fixed labels; they are bound
                    ' by their "ID" and "Name" properties instead of Key/Value.
                    Dim sortByList As List(Of ProviderPaymentQueueSortItem) = _db.ProviderPaymentQueueSortBy()
                    ' Takes the "Program ID" entry out of the repository list so the history form
                    ' offers every queue sort option except that one; the match is on exact
                    ' display text.
                    Dim programIdItem As ProviderPaymentQueueSortItem = sortByList.Find(Function(e) e.Name = "Program ID")
                    sortByList.Remove(programIdItem)

                    ddlGroupingSort = helper.DropDownList(name, New SelectList(sortByList, "ID", "Name", defaultValue), htmlOptions)
                ' The print variant uses its own two fixed options, keyed 0 and 1, in place of the
                ' repository list.
                Case Enumerations.CalledFrom.ProviderPaymentHistoryForm_Print
                    drpDownList.Add(0, "Batch ID, Payee Name")
                    drpDownList.Add(1, "Batch ID, Provider APID")
                    ddlGroupingSort = helper.DropDownList(name, New SelectList(drpDownList, "Key", "Value", defaultValue), htmlOptions)
                Case Enumerations.CalledFrom.ProviderPaymentQueueForm
                    Dim sortBy As List(Of ProviderPaymentQueueSortItem) = _db.ProviderPaymentQueueSortBy()
                    ' The queue form shows the full repository list, including "Program ID".
                    ddlGroupingSort = helper.DropDownList(name, New SelectList(sortBy, "ID", "Name", defaultValue), htmlOptions)
                Case Enumerations.CalledFrom.ProviderReport
                    drpDownList.Add(1, "Provider Name")
                    drpDownList.Add(2, "Provider Type")
                    drpDownList.Add(3, "Zip Code")

                    ddlGroupingSort = helper.DropDownList(name, New SelectList(drpDownList, "Key", "Value", defaultValue), htmlOptions)

                Case Enumerations.CalledFrom.ProviderNonOpDays
                    drpDownList.Add(1, "Number of Non-Op Days")
                    drpDownList.Add(2, "Non-Op Type")
                    drpDownList.Add(3, "Provider Name")

                    ddlGroupingSort = helper.DropDownList(name, New SelectList(drpDownList, "Key", "Value", defaultValue), htmlOptions)

                Case Enumerations.CalledFrom.RateTypeExceptionReport
                    drpDownList.Add(1, "Family")
                    drpDownList.Add(2, "Specialist")
                    drpDownList.Add(3, "Program")

                    ddlGroupingSort = helper.DropDownList(name, New SelectList(drpDownList, "Key", "Value", defaultValue), htmlOptions)

                Case Else
                    ' Screens without their own branch get a single "Default" option keyed 0, so a
                    ' control is still rendered.
                    drpDownList.Add(0, "Default")
                    ddlGroupingSort = helper.DropDownList(name, New SelectList(drpDownList, "Key", "Value", 0), htmlOptions)
            End Select
        End Using

        ' Holds the final markup string, either the bare select or the select inside the clear
        ' wrapper.
        Dim sb = ""
        If IncludeClearBtn Then
            Dim resetButton As String = ""
            ' Builds the clear control as an anchor rendered in two pieces (start tag, then end
            ' tag) so the image tag can be placed between them.
            Dim aTagBuilder As TagBuilder = New TagBuilder("a")

            aTagBuilder.MergeAttribute("href", "")
            aTagBuilder.MergeAttribute("class", "input_clear_cntrl clear_btn")
            ' Merging an empty dictionary adds no attributes; the anchor keeps only the href and
            ' class set above.
            aTagBuilder.MergeAttributes(New RouteValueDictionary())
            resetButton = aTagBuilder.ToString(TagRenderMode.StartTag)
            ' A UrlHelper bound to the current request is needed to resolve the icon path into an
            ' image source.
            Dim url As UrlHelper = New UrlHelper(helper.ViewContext.RequestContext)
            Dim imageTagBuilder As TagBuilder = New TagBuilder("img")

            ' The "src" value comes from the Image extension on UrlHelper, given a path relative
            ' to an icons folder.
            imageTagBuilder.MergeAttributes(New RouteValueDictionary() From {
                {"src", url.Image("icons/close_16.png")}
            })

            resetButton &= imageTagBuilder.ToString()
            resetButton &= aTagBuilder.ToString(TagRenderMode.EndTag)

            ' Select plus clear link are wrapped in one span carrying the
            ' input_clear_dropdown_cntrl class, so both render as one group for the stylesheet.
            sb &= "<span class=input_clear_dropdown_cntrl>" & ddlGroupingSort.ToHtmlString + resetButton.ToString + "</span>"
        Else
            ' Without the clear option, only the select markup is emitted.
            sb &= ddlGroupingSort.ToHtmlString
        End If


        ' Appends the validation message for the same field name after the control so errors for
        ' this field show beside it. MvcHtmlString.Create marks the joined text as already-encoded
        ' HTML so the view does not encode it again.
        Return MvcHtmlString.Create(String.Format("{0}{1}", sb, ValidationHelperExtension.ValidationError(helper, name)))
    End Function

End Module
