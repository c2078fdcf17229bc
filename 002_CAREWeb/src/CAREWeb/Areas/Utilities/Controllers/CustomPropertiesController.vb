' Manages the custom property records attached to a form control: it lists objects that have
' controls, returns a control list as JSON, and handles the add, create, edit, update, show, list
' and delete steps for one property. OnActionExecuting runs before every action and builds the
' repositories and shared lookup data, so every other method depends on it having run first.
' Create and Update turn the posted form into a property in the same way: they pick one entry from
' the posted PropertyValue array according to the property id and the control name. Failures are
' caught and reported through ViewData("ErrorSummary") or ProcessValidationErrors, and the
' relevant view is shown again.
Imports System.Web.Mvc
Imports CAREData
Imports CAREData.ModelValidation

Namespace CAREWeb.Areas.UtilitiesArea.Controllers

    Public Class CustomPropertiesController
        Inherits SecureController

        ''' <summary>
        ''' Both repositories are rebuilt for each request in OnActionExecuting, so they hold
        ''' Nothing until that method has run.
        ''' </summary>
        Public CAREDataRepository As CAREDataRepository
        Public ObjectControlPropertyRepository As ObjectControlPropertyRepository

        '         OnActionExecuting()
        '     Run at the start of every action of the controller.
        Protected Overrides Sub OnActionExecuting(ByVal filterContext As System.Web.Mvc.ActionExecutingContext)
            ' The base handler runs first, so its work is finished before the repositories below
            ' are created.
            MyBase.OnActionExecuting(filterContext)
            ' The repository is created with the signed-in user's name.
            CAREDataRepository = New CAREDataRepository(_CAREContext, User.Identity.Name)
            ObjectControlPropertyRepository = CAREDataRepository.ObjectControlPropertyRepository
            ' The property repository is handed to SetPrimaryRepository and is also the repository
            ' passed to ProcessValidationErrors in the actions below.
            SetPrimaryRepository(ObjectControlPropertyRepository)
            ' Native languages are loaded with the False argument, sorted by Name, and made
            ' available to every view this controller renders.
            ViewData("NativeLanguages") = CAREDataRepository.NativeLanguages(False).OrderBy(Function(n) n.Name)

        End Sub

        Function Index() As ActionResult
            Return View(ObjectControlPropertyRepository.ObjectsWithControls.OrderBy(Function(e) e.Alias))
        End Function
        ''' <summary>
        ''' The parameter is passed to ObjectControls and each control is reduced to Name, ID and
        ''' Alias. The result is JSON that GET requests may fetch, ordered by alias, so aliases
        ''' "Zip" and "City" come back as City then Zip.
        ''' </summary>
        Function GetObjectControlsForObject(ObjectControlID As Integer) As JsonResult
            Dim ObjectControls = ObjectControlPropertyRepository.ObjectControls(ObjectControlID)
            Dim jsonDataList As New List(Of Object)
            For Each ObjectControl In ObjectControls
                jsonDataList.Add(New With {.Name = ObjectControl.CARENETControlName, .ID = ObjectControl.ID, .Alias = ObjectControl.ControlAlias})
            Next
            ' The items are anonymous objects held as Object, so Alias is read by late binding
            ' when the list is sorted.
            jsonDataList.Sort(Function(x, y) x.Alias.CompareTo(y.Alias))
            Return Json(jsonDataList, JsonRequestBehavior.AllowGet)
        End Function

        <System.Web.Mvc.HttpGet>
        Function Add(ObjectControlID As Integer) As ActionResult
            ViewData("ObjectControlID") = ObjectControlID
            ViewData("Properties") = CAREDataRepository.Properties().OrderBy(Function(n) n.Name)
            ViewData("ClientSideValidations") = ObjectControlPropertyRepository.ControlPropertyValidator.ClientSideValidations()
            ViewData("PaymentMethods") = CAREDataRepository.PaymentMethods()
            Dim BoolPropVal As New Dictionary(Of Integer, String)
            BoolPropVal.Add(1, "True")
            BoolPropVal.Add(0, "False")
            ViewData("BoolPropVal") = BoolPropVal.ToList
            Try
                ' The new property is not yet saved but is already bound to its control. The
                ' control's name goes to the view so it can choose which value editor to show.
                Dim Model = ObjectControlPropertyRepository.[New](ObjectControlID)
                ViewData("ObjectControlName") = Model.ObjectControl.CARENETControlName
                Return View("Add", Model)
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, ObjectControlPropertyRepository)
                Return View("Add", New ObjectControlProperty())
            Catch ex As Exception
                ViewData("ErrorSummary") = ex.Message
                Return View("Add", New ObjectControlProperty())
            End Try
        End Function

        <HttpPost>
        Function Create(ByVal ObjectControlID As Integer, ByVal form As FormCollection) As ActionResult
            ' The model is created here so it exists before the lookup. If that lookup fails, the
            ' Add view is shown with no model and without the lookup lists that Add sets up.
            Dim Model As New ObjectControlProperty
            Try
                Model = ObjectControlPropertyRepository.[New](ObjectControlID)
            Catch ex As Exception
                ViewData("ErrorSummary") = ex.Message
                Return View("Add")
            End Try

            ' A missing field gives Len 0, so it is skipped. The posted string is converted to the
            ' numeric PropertyID.
            If Len(form.Get("PropertyID")) > 0 Then Model.PropertyID = form.Get("PropertyID")
            If Len(form.Get("PropertyValue")) > 0 Then
                Dim str() As String
                ' FormCollection.GetValues returns every posted PropertyValue input separately, so
                ' each slot holds one editor's value. For example, "x", "True", ... with PropertyID 1
                ' stores "True" from slot 1.
                str = form.GetValues("PropertyValue")
                ' Chooses the slot: PropertyIDs 1, 4 or 7, or PropertyID 5 on PrintFirstPageOnly,
                ' read slot 1. PropertyID 5 on Agency through DocumentLanguageID reads slots 2 to
                ' 8. Anything else reads slot 0. For example, PropertyID 5 on "CountyID" stores
                ' str(3). Or and And evaluate every operand, so Model.ObjectControl is read on
                ' every test. The form must post enough inputs for the chosen index.
                If (Model.PropertyID = 1 Or Model.PropertyID = 4 Or Model.PropertyID = 7 Or (Model.PropertyID = 5 And Model.ObjectControl.CARENETControlName = "PrintFirstPageOnly")) Then
                    Model.Value = str(1)
                ElseIf Model.PropertyID = 5 And Model.ObjectControl.CARENETControlName = "Agency" Then
                    Model.Value = str(2)
                ElseIf Model.PropertyID = 5 And Model.ObjectControl.CARENETControlName = "CountyID" Then
                    Model.Value = str(3)
                ElseIf Model.PropertyID = 5 And Model.ObjectControl.CARENETControlName = "PrimarySpecialistID" Then
                    Model.Value = str(4)
                ElseIf Model.PropertyID = 5 And Model.ObjectControl.CARENETControlName = "EligibilityID" Then
                    Model.Value = str(5)
                ElseIf Model.PropertyID = 5 And Model.ObjectControl.CARENETControlName = "IncomeAssessment" Then
                    Model.Value = str(6)
                ElseIf Model.PropertyID = 5 And Model.ObjectControl.CARENETControlName = "PaymentMethod" Then
                    Model.Value = str(7)
                ElseIf Model.PropertyID = 5 And Model.ObjectControl.CARENETControlName = "DocumentLanguageID" Then
                    Model.Value = str(8)
                Else
                    Model.Value = str(0)
                End If
            End If
            Try
                ' Create returns the saved model, which is shown in Show. On any failure the
                ' posted model is shown again in Add with the message.
                Model = ObjectControlPropertyRepository.Create(Model)
                Return View("Show", Model)
            Catch ex As ModelValidationException
                ViewData("ErrorSummary") = ex.Message
                Return View("Add", Model)
            Catch ex As Exception
                ViewData("ErrorSummary") = ex.Message
                Return View("Add", Model)
            End Try
        End Function

        <HttpPost>
        Function Delete(ObjectControlID As Integer?, ObjectControlPropertyID As Integer) As ActionResult

            Dim Model As ObjectControlProperty
            Model = ObjectControlPropertyRepository.Find(ObjectControlPropertyID)
            ObjectControlPropertyRepository.Delete(Model)

            Return Content("The eligibility was successfully deleted.")

        End Function

        <HttpGet>
        Function Edit(ObjectControlID As Integer, ObjectControlPropertyID As Integer) As ActionResult
            ViewData("ObjectControlID") = ObjectControlID
            ViewData("Properties") = CAREDataRepository.Properties().OrderBy(Function(n) n.Name)
            ViewData("ClientSideValidations") = ObjectControlPropertyRepository.ControlPropertyValidator.ClientSideValidations()
            ViewData("PaymentMethods") = CAREDataRepository.PaymentMethods()
            Dim BoolPropVal As New Dictionary(Of Integer, String)
            BoolPropVal.Add(1, "True")
            BoolPropVal.Add(0, "False")
            ViewData("BoolPropVal") = BoolPropVal.ToList
            Try
                Dim Model = ObjectControlPropertyRepository.Find(ObjectControlPropertyID)
                ViewData("ObjectControlName") = Model.ObjectControl.CARENETControlName
                Return View(Model)
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, ObjectControlPropertyRepository)
                Return View(New ObjectControlProperty())
            End Try
        End Function

        <HttpGet>
        Function List(objectControlID As Integer) As ActionResult
            Return View()

        End Function
        <HttpGet>
        Function ListContent(objectControlID As Integer) As ActionResult
            Dim Model As List(Of ObjectControlProperty)
            Dim p As Integer = objectControlID
            ' parentID and ObjectControlID both hold the same control id for the view.
            ViewData("parentID") = p

            ViewData("ObjectControlID") = objectControlID
            ' Any failure gives an empty list, so the view shows no rows instead of an error. Only
            ' validation errors are passed to ProcessValidationErrors.
            Try

                Model = ObjectControlPropertyRepository.List(objectControlID)

            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, ObjectControlPropertyRepository)
                Model = New List(Of ObjectControlProperty)
            Catch ex As Exception
                Model = New List(Of ObjectControlProperty)
            End Try
            Return View(Model)
        End Function

        <HttpGet>
        Function Show(ObjectControlID As Integer, ObjectControlPropertyID As Integer) As ActionResult
            ViewData("ObjectControlID") = ObjectControlID
            ViewData("PaymentMethods") = CAREDataRepository.PaymentMethods()

            Dim Model As ObjectControlProperty
            Try
                Model = ObjectControlPropertyRepository.Find(ObjectControlPropertyID)
            Catch ex As ModelValidationException
                ProcessValidationErrors(ex, ObjectControlPropertyRepository)
                Model = New ObjectControlProperty
            Catch ex As Exception
                Model = New ObjectControlProperty
            End Try
            Return View("Show", Model)
        End Function

        <HttpPost>
        Function Update(ObjectControlID As Integer, ObjectControlPropertyID As Integer, ByVal form As FormCollection) As ActionResult
            ViewData("ObjectControlID") = ObjectControlID
            ViewData("Properties") = CAREDataRepository.Properties().OrderBy(Function(n) n.Name)

            Dim Model As ObjectControlProperty

            Try
                Model = ObjectControlPropertyRepository.Find(ObjectControlPropertyID)
            Catch ex As Exception
                ViewData("ErrorSummary") = ex.Message
                Return View("Edit", New ObjectControlProperty)
            End Try


            If Len(form.Get("PropertyID")) > 0 Then Model.PropertyID = form.Get("PropertyID")
            If Len(form.Get("PropertyValue")) > 0 Then
                Dim str() As String
                str = form.GetValues("PropertyValue")
                ' Uses the same slot table as Create. Any change to the form's PropertyValue
                ' inputs must be made in both places.
                If (Model.PropertyID = 1 Or Model.PropertyID = 4 Or Model.PropertyID = 7 Or (Model.PropertyID = 5 And Model.ObjectControl.CARENETControlName = "PrintFirstPageOnly")) Then
                    Model.Value = str(1)
                ElseIf Model.PropertyID = 5 And Model.ObjectControl.CARENETControlName = "Agency" Then
                    Model.Value = str(2)
                ElseIf Model.PropertyID = 5 And Model.ObjectControl.CARENETControlName = "CountyID" Then
                    Model.Value = str(3)
                ElseIf Model.PropertyID = 5 And Model.ObjectControl.CARENETControlName = "PrimarySpecialistID" Then
                    Model.Value = str(4)
                ElseIf Model.PropertyID = 5 And Model.ObjectControl.CARENETControlName = "EligibilityID" Then
                    Model.Value = str(5)
                ElseIf Model.PropertyID = 5 And Model.ObjectControl.CARENETControlName = "IncomeAssessment" Then
                    Model.Value = str(6)
                ElseIf Model.PropertyID = 5 And Model.ObjectControl.CARENETControlName = "PaymentMethod" Then
                    Model.Value = str(7)
                ElseIf Model.PropertyID = 5 And Model.ObjectControl.CARENETControlName = "DocumentLanguageID" Then
                    Model.Value = str(8)
                Else
                    Model.Value = str(0)
                End If
            End If
            Try
                Model = ObjectControlPropertyRepository.Update(Model)
                ' The success message is placed under the ErrorSummary key, so the Show view
                ' displays it where errors normally appear.
                ViewData("ErrorSummary") = "The property was successfully updated!"
                Return View("Show", Model)
            Catch ex As ModelValidationException
                ViewData("ErrorSummary") = ex.Message
                Return View("Edit", Model)
            Catch ex As Exception
                ViewData("ErrorSummary") = ex.Message
                Return View("Edit", Model)
            End Try

        End Function

        <System.Web.Mvc.HttpGet>
        Function AjaxCall(ObjectControlID As Integer, ObjectControlPropertyID As Integer) As JsonResult
            Return Json(New With {.mymsg = "my msg"}, JsonRequestBehavior.AllowGet)
        End Function

        ''' <summary>
        ''' Returns True only when the property is InputMask or Required on either BirthDate of
        ''' ChildForm or ProviderTypeID of ProviderForm. Because And binds tighter than Or, the
        ''' control test groups as (BirthDate And ChildForm) Or (ProviderTypeID And ProviderForm)
        ''' before AndAlso checks the property name. For example, Required on ProviderTypeID of
        ''' ProviderForm gives True. SystemProperty starts as False and is returned unchanged when
        ''' the test fails.
        ''' </summary>
        Function SystemProperty(ObjectControlPropertyID As Integer) As Boolean
            Dim Model = ObjectControlPropertyRepository.Find(ObjectControlPropertyID)
            SystemProperty = False
            If (Model.ObjectControl.CARENETControlName = "BirthDate" And Model.ObjectControl.Object.CARENETObjectName = "ChildForm" Or
                   Model.ObjectControl.CARENETControlName = "ProviderTypeID" And Model.ObjectControl.Object.CARENETObjectName = "ProviderForm") AndAlso
                   (Model.Property.Name = "InputMask" Or Model.Property.Name = "Required") Then
                Return True
            End If
        End Function

    End Class

End Namespace
