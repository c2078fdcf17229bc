' Loads the per-control settings stored in the database for one named object, and optionally one
' sub-object, and turns each into a ValidationBase entry in Validations. GetCustomProperties has
' to run before Validate, ValidateField or HiddenFields, because those only walk the list it
' fills; it returns Me so the calls can be chained. Validate runs the entries in list order and
' stops at the first failure. Of the nested rule classes, only SetRequiredProperty checks a value;
' the others return True and act as markers carrying a field name and message.
Namespace ModelValidation
Partial Public Class CustomPropertiesValidator
    Inherits ValidatorBase
    Implements ICustomEntityValidator(Of System.Data.Entity.Core.Objects.DataClasses.EntityObject)
    Implements ICustomEntityValidator(Of ChildProgramSchedule)

    Private CAREDataRepository As CAREDataRepository
    Private ObjectControlPropertyRepository As ObjectControlPropertyRepository
    Public ObjectName As String
    ''' <summary>
    ''' Starts as the heading chosen in the constructor; each failing EntityObject Validate appends
    ''' the failing message to it without resetting it, so a second failure adds a second message.
    ''' </summary>
    Public ErrorSummary As String
    Public Sub New(ByRef CAREDataRepository As CAREDataRepository, ByVal objectName As String, Optional errorSummary As String = "")
        Me.CAREDataRepository = CAREDataRepository
        Me.ObjectName = objectName
        Me.Validations = New List(Of ValidationBase)
        ' The optional argument defaults to an empty string, which selects the generic heading.
        If errorSummary.Length = 0 Then
            Me.ErrorSummary = "There was a problem with the information you submitted:"
        Else
            Me.ErrorSummary = errorSummary
        End If
        Me.ObjectControlPropertyRepository = Me.CAREDataRepository.ObjectControlPropertyRepository
    End Sub
    ''' <summary>
    ''' Set by GetCustomProperties; Nothing there means only controls with no sub-object are read,
    ''' not every control of the object.
    ''' </summary>
    Public SubObjectName As String
    ''' <summary>
    ''' Queries the controls of ObjectName, then reads each control's property rows and maps
    ''' recognised property names to rule objects; unrecognised names are skipped. Repeated calls
    ''' keep adding to Validations, so the same rules can appear twice.
    ''' </summary>
    Public Function GetCustomProperties(Optional ByVal subObject As String = Nothing, Optional ByVal includeDefaultValues As Boolean = False) As CustomPropertiesValidator
        Me.SubObjectName = subObject
        With Me.CAREDataRepository
            Dim obj = .Entities.Objects.Where(Function(o) o.CARENETObjectName = Me.ObjectName).FirstOrDefault
            Dim obctrl = .Entities.ObjectControls.Where(Function(o) o.Object.CARENETObjectName = Me.ObjectName)

            If Not Me.SubObjectName Is Nothing Then
                obctrl = obctrl.Where(Function(oc) oc.CARENETObjectSub = Me.SubObjectName)
            Else
                obctrl = obctrl.Where(Function(oc) oc.CARENETObjectSub Is Nothing)
            End If

            ' The controls are materialised first, so each control then issues its own property
            ' query.
            Dim ocList = obctrl.ToList
            For Each oc In ocList
                Dim _ocID = oc.ID
                ' The ID is copied into a local so the lambda compares against a fixed value;
                ' Include loads Property and ObjectControl so the name, control name and alias are
                ' available without further queries.
                Dim props = .Entities.ObjectControlProperties.Include("Property").Include("ObjectControl").Where(Function(p) p.ObjectControlID = _ocID).Select(Function(e) e).ToList
                For Each p In props
                    ' A DefaultValue row only becomes a rule when includeDefaultValues is True,
                    ' and its stored value is passed in the message slot.
                    If p.Property.Name = "DefaultValue" Then
                        If includeDefaultValues Then
                            Me.Validations.Add(New SetDefaultValueProperty(p.ObjectControl.CARENETControlName, p.Value))
                        End If
                    ElseIf p.Property.Name = "Required" Then
                        ' The stored text goes through CBool, so "True" or a non-zero number adds
                        ' the rule, "False" or "0" skips it, and other text throws.
                        If CBool(p.Value) Then
                            Me.Validations.Add(New SetRequiredProperty(p.ObjectControl.CARENETControlName, $"This field is required: {p.ObjectControl.ControlAlias}"))
                        End If
                    ElseIf p.Property.Name = "InputMask" Then
                        Me.Validations.Add(New SetInputMaskProperty(p.ObjectControl.CARENETControlName, p.Value))
                    ElseIf p.Property.Name = "Locked" Then
                        If CBool(p.Value) Then
                            Me.Validations.Add(New SetLockedProperty(p.ObjectControl.CARENETControlName, "This field is locked."))
                        End If
                    ElseIf p.Property.Name = "Visible" Then
                        ' Inverted test: a rule is added only when Visible is false, which is what
                        ' lets HiddenFields report hidden controls.
                        If Not CBool(p.Value) Then
                            Me.Validations.Add(New SetVisibleProperty(p.ObjectControl.CARENETControlName, "This field has a visibility property."))
                        End If
                    ElseIf p.Property.Name = "MaxLength" Then
                        ' The limit only appears in the message; with Value "50" and alias "Name"
                        ' it reads "You cannot enter more than 50 characters into Name field.",
                        ' and the rule itself always passes.
                        Me.Validations.Add(New SetMaxLengthProperty(p.ObjectControl.CARENETControlName, $"You cannot enter more than {p.Value} characters into {p.ObjectControl.ControlAlias} field."))
                    End If
                Next
            Next
        End With
        Return Me
    End Function
    ''' <summary>
    ''' Reads one stored value straight from the database, independent of Validations; it returns
    ''' the first matching row's Value, or Nothing when no row matches the object, sub-object,
    ''' control and property name.
    ''' </summary>
    Public Function GetCustomProperty(ByVal subObject As String, ByVal controlName As String, ByVal customProperty As String) As Object
        With Me.CAREDataRepository
            Dim psc As ObjectControlProperty = Nothing
            If Not subObject Is Nothing Then
                psc = CAREDataRepository.Entities.ObjectControlProperties _
                    .Where(Function(o) o.ObjectControl.Object.CARENETObjectName = Me.ObjectName) _
                    .Where(Function(s) s.ObjectControl.CARENETObjectSub = subObject) _
                    .Where(Function(c) c.ObjectControl.CARENETControlName = controlName) _
                    .FirstOrDefault(Function(p) p.Property.Name = customProperty)
            Else
                psc = CAREDataRepository.Entities.ObjectControlProperties _
                    .Where(Function(o) o.ObjectControl.Object.CARENETObjectName = Me.ObjectName) _
                     .Where(Function(s) s.ObjectControl.CARENETObjectSub Is Nothing) _
                   .Where(Function(c) c.ObjectControl.CARENETControlName = controlName) _
                     .FirstOrDefault(Function(p) p.Property.Name = customProperty)
            End If

            If Not psc Is Nothing Then
                GetCustomProperty = psc.Value
            Else
                GetCustomProperty = Nothing
            End If
        End With
    End Function
    ''' <summary>
    ''' IsValid is reset to True on each call, so only the current run decides the result.
    ''' </summary>
    Public Function Validate(ByRef entity As System.Data.Entity.Core.Objects.DataClasses.EntityObject) As Boolean Implements ICustomEntityValidator(Of System.Data.Entity.Core.Objects.DataClasses.EntityObject).Validate
        IsValid = True
        For Each validation In Me.Validations
            If Not validation.Validate(entity) Then
                Me.IsValid = False
                ' A single space separates the heading from the failing rule's message.
                Me.ErrorSummary = Me.ErrorSummary & " " & validation.Message
                Exit For
            End If
        Next
        Return IsValid
    End Function
    ''' <summary>
    ''' Same loop as the EntityObject overload, but a failure here leaves ErrorSummary unchanged.
    ''' </summary>
    Public Function Validate(ByRef entity As ChildProgramSchedule) As Boolean Implements ICustomEntityValidator(Of ChildProgramSchedule).Validate
        IsValid = True
        For Each validation In Me.Validations
            If Not validation.Validate(entity) Then
                Me.IsValid = False
                Exit For
            End If
        Next
        Return IsValid
    End Function
    ''' <summary>
    ''' Finds the rule for FieldName whose message contains the lower-cased PropertyName at a
    ''' position above zero; for "Required" the text "required" sits at position 14 of "This field
    ''' is required: X", so it matches. When no rule matches, or PropertyName is Nothing, the
    ''' previous IsValid is returned unchanged.
    ''' </summary>
    Public Overloads Function ValidateField(ByRef FieldName As String, ByRef FieldValue As String, Optional ByRef PropertyName As String = Nothing) As Boolean
        For Each validation In Me.Validations
            If validation.Field = FieldName Then
                If PropertyName IsNot Nothing AndAlso validation.Message.IndexOf(PropertyName.ToLower) > 0 Then
                    ' In Visual Basic a string compared with Nothing is also equal when it is
                    ' empty, so both an empty and a Nothing FieldValue set IsValid to False.
                    Me.IsValid = Not (FieldValue = Nothing)
                    Exit For
                End If
            End If
        Next
        Return Me.IsValid
    End Function

    ''' <summary>
    ''' Properties implemented through the custom properties validator
    ''' </summary>
    Public Class SetDefaultValueProperty
        Inherits ValidationBase
        ''' <summary>
        ''' For this class the second argument holds the stored default value rather than an error
        ''' text.
        ''' </summary>
        Public Sub New(ByVal _field As String, ByVal _errorMessage As String)
            MyBase.New(_field, _errorMessage, ValidationScope.CustomProperties)
        End Sub
        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            Me.IsValid = True
            Return Me.IsValid
        End Function
    End Class
    Public Class SetFormatProperty
        Inherits ValidationBase
        Public Sub New(ByVal _field As String, ByVal _errorMessage As String)
            MyBase.New(_field, _errorMessage, ValidationScope.CustomProperties)
        End Sub
        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            Me.IsValid = True
            Return Me.IsValid
        End Function
    End Class
    Public Class SetInputMaskProperty
        Inherits ValidationBase
        Public Sub New(ByVal _field As String, ByVal _errorMessage As String)
            MyBase.New(_field, _errorMessage, ValidationScope.CustomProperties)
        End Sub
        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            Me.IsValid = True
            Return Me.IsValid
        End Function
    End Class
    Public Class SetLockedProperty
        Inherits ValidationBase
        Public Sub New(ByVal _field As String, ByVal _errorMessage As String)
            MyBase.New(_field, _errorMessage, ValidationScope.CustomProperties)
        End Sub
        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            Me.IsValid = True
            Return Me.IsValid
        End Function
    End Class
    Public Class SetRequiredProperty
        Inherits ValidationBase
        Public Sub New(ByVal _field As String, ByVal _errorMessage As String)
            MyBase.New(_field, _errorMessage, ValidationScope.CustomProperties)
        End Sub
        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            ' GetValue comes from ValidationBase; Len returns 0 for both an empty string and
            ' Nothing, so either one fails the rule.
            Me.IsValid = Not (Len(Me.GetValue(dataObject, Me.Field)) = 0)
            Return Me.IsValid
        End Function
    End Class
    Public Class SetVisibleProperty
        Inherits ValidationBase
        Public Sub New(ByVal _field As String, ByVal _errorMessage As String)
            MyBase.New(_field, _errorMessage, ValidationScope.CustomProperties)
        End Sub
        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            Me.IsValid = True
            Return Me.IsValid
        End Function
    End Class
    Public Class SetMaxLengthProperty
        Inherits ValidationBase
        Public Sub New(ByVal _field As String, ByVal _errorMessage As String)
            MyBase.New(_field, _errorMessage, ValidationScope.CustomProperties)
        End Sub
        Public Overrides Function Validate(Optional ByRef dataObject As Object = Nothing) As Boolean
            Me.IsValid = True
            Return Me.IsValid
        End Function
    End Class
    ''' <summary>
    ''' Matches on the runtime class name, so the result holds only SetVisibleProperty entries,
    ''' which GetCustomProperties adds only for controls whose Visible setting is false.
    ''' </summary>
    Public Function HiddenFields() As List(Of ValidationBase)
        Dim fields = New List(Of ValidationBase)
        For Each a In Me.Validations
            If a.GetType.Name = "SetVisibleProperty" Then
                fields.Add(a)
            End If
        Next
        Return fields
    End Function
End Class
End Namespace
