''' <summary>
''' Stores and retrieves custom property values attached to form controls, with each standard
''' operation gated on the rights found for the "SetupCustomPropertyForm" object. The constructor
''' builds a security validator from those rights and an ObjectControlPropertyValidator bound to
''' this repository. Create, Update and Delete first check the matching right, then run the field
''' validator, and only then change the entity context and call SaveChanges. A rights failure raises
''' ModelValidationException carrying the security validator's error summary, and a field failure
''' raises it with a fixed message. Other helpers look up properties by form, control and property
''' name, and list the objects and controls a property can be attached to.
''' </summary>
Public Class ObjectControlPropertyRepository
    Inherits SecureRecordRepository(Of ObjectControlProperty)
    Public ControlPropertyValidator As ObjectControlPropertyValidator
    ''' <summary>
    ''' Order matters here: CAREDataRepository and ObjectName must be assigned before the rights
    ''' lookup and the SecurityValidator that use them.
    ''' </summary>
    Sub New(ByRef EntityData As CAREEntities, Username As String)
        MyBase.New(EntityData, Username)
        Me.CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ObjectName = "SetupCustomPropertyForm"
        CannotAddMessage = "You do not have permission to add a new custom property."
        CannotDeleteMessage = "You do not have permission to delete custom properties."
        CannotEditMessage = "You do not have permission to edit custom properties."
        CannotViewMessage = "You do not have permission to view custom properties."
        ' Rights are read by ObjectName and passed to the SecurityValidator below, so changing
        ' ObjectName after this line would not change the rights already in use.
        Rights = SecurityRepository.FindObjectRights(ObjectName)
        SecurityValidations = New ModelValidation.SecurityValidator(CAREDataRepository, ObjectName, Rights, "")
        ' Passing Me ties the validator to this repository instance.
        ControlPropertyValidator = New ObjectControlPropertyValidator(Me)
        Validators.Add(SecurityValidations)
        Validators.Add(CustomPropertiesValidations)
    End Sub
    Overrides Function Create(record As ObjectControlProperty) As ObjectControlProperty
        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then 'also used for edit
            If ControlPropertyValidator.Validate(record) Then
                Entities.AddToObjectControlProperties(record)
                SaveChanges()
                ' The record is reloaded through Find so that it comes back with Property,
                ' ObjectControl and ObjectControl.Object loaded, and Find needs view rights, so a
                ' user with add rights but no view rights gets an exception after the insert has
                ' already been saved.
                Return Find(record.ID)
            Else
                Throw New ModelValidation.ModelValidationException("There was a problem trying to add the control property.  Please review the errors belolw:")
            End If
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Overrides Function Delete(record As ObjectControlProperty) As Boolean
        If SecurityValidations.HasDeleteRights(CannotDeleteMessage, 0) Then
            ' Delete runs the same field checks as Create, so the record must pass them before it
            ' is removed.
            If ControlPropertyValidator.Validate(record) Then
                Entities.DeleteObject(record)
                SaveChanges()
                Return True
            Else
                Throw New ModelValidation.ModelValidationException("There was a problem trying to add the control property.  Please review the errors belolw:")
            End If
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Overrides Function Find(id As Integer) As ObjectControlProperty
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then 'also used for edit
            ' An id of 0 gives a fresh unsaved record without querying, so callers can use Find
            ' for both new and existing records, and an id that matches nothing returns Nothing.
            If id = 0 Then
                Return New ObjectControlProperty
            Else
                Return Entities.ObjectControlProperties _
                .Include("Property") _
                .Include("ObjectControl") _
                .Include("ObjectControl.Object") _
                .Where(Function(e) e.ID = id).FirstOrDefault
            End If
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Function FindObject(formName As String, objectName As String) As List(Of ObjectControlProperty)
        ' Both the control name and the owning form's name must match, and when nothing matches
        ' the result is an empty list rather than Nothing.
        Return Entities.ObjectControlProperties _
         .Include("Property") _
         .Include("ObjectControl.Object") _
         .Where(Function(e) e.ObjectControl.CARENETControlName = objectName And e.ObjectControl.Object.Name = formName).ToList

    End Function
    Public Function FindObjectProp(formName As String, objectName As String, PropertyName As String) As ObjectControlProperty
        ' The control, form and property names must all match, and the result is Nothing when none
        ' does, with no ordering to decide which row wins if several match.
        Return Entities.ObjectControlProperties _
         .Include("Property") _
         .Include("ObjectControl.Object") _
         .Where(Function(e) e.ObjectControl.CARENETControlName = objectName And
                        e.ObjectControl.Object.Name = formName And
                        e.Property.Name = PropertyName).FirstOrDefault()

    End Function
    Public Overrides Function [New]() As ObjectControlProperty
        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then 'also used for edit
            Dim record As New ObjectControlProperty
            Return record
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Overrides Function Edit(id As Integer) As ObjectControlProperty
        ' Edit passes through Find, which also checks view rights, so editing needs both edit and
        ' view rights.
        If SecurityValidations.HasEditRights(CannotAddMessage, 0) Then 'also used for edit
            Return Find(id)
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Overloads Function [New](ObjectControlID As Integer) As ObjectControlProperty
        If SecurityValidations.HasAddRights(CannotAddMessage, 0) Then 'also used for edit
            Dim record As New ObjectControlProperty
            ' Both the key and the navigation property are set, so the new record carries the
            ' control's details before it is saved, and ObjectControl stays Nothing if the id
            ' matches no control.
            record.ObjectControlID = ObjectControlID
            record.ObjectControl = Entities.ObjectControls _
                .Where(Function(e) e.ID = ObjectControlID).FirstOrDefault
            Return record
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Overrides Function Update(record As ObjectControlProperty) As ObjectControlProperty
        If SecurityValidations.HasEditRights(CannotEditMessage, 0) Then 'also used for edit
            If ControlPropertyValidator.Validate(record) Then
                ' Nothing is attached here, so only changes to a record this same Entities context
                ' already tracks, such as one returned by Edit or Find, are written by
                ' SaveChanges.
                SaveChanges()
                Return record
            Else
                Throw New ModelValidation.ModelValidationException("There was a problem trying to add the control property.  Please review the errors belolw:")
            End If
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Overloads Function List(objectControlID As Integer) As List(Of ObjectControlProperty)
        If SecurityValidations.HasViewRights(CannotViewMessage, 0) Then 'also used for edit
            Dim opts = Entities.ObjectControlProperties _
                .Include("Property") _
                .Include("ObjectControl") _
                .Where(Function(e) e.ObjectControlID = objectControlID) _
                .Select(Function(e) e).ToList
            Return opts
        Else
            Throw New ModelValidation.ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function
    Public Function ObjectsWithControls() As List(Of CAREData.Object)
        ' The join keeps only objects that have at least one control, and since it yields one row
        ' per control, Distinct is needed: an object with three controls would otherwise appear
        ' three times. Objects with a blank Alias are left out.
        Dim rows = (From o In Entities.Objects
                    Join oc In Entities.ObjectControls On o.ID Equals oc.ObjectID
                    Where o.Alias <> ""
                    Select o).Distinct.OrderBy(Function(o) o.CARENETObjectName).ToList()
        Return rows
    End Function
    Public Function ObjectControls(ObjectID As Integer) As List(Of ObjectControl)
        ' Controls for the given object, ordered by ControlAlias.
        Return Entities.ObjectControls.Where(Function(oc) oc.ObjectID = ObjectID).Select(Function(oc) oc).OrderBy(Function(oc) oc.ControlAlias).ToList
    End Function
End Class
