Option Explicit On
Option Strict On
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="CaseNumberInputMask"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class CaseNumberInputMask
    Inherits EntityObject
    ''' <summary>
    ''' Create a new CaseNumberInputMask object.
    ''' </summary>
    ''' <param name="id">Initial value of the ID property.</param>
    ''' <param name="length">Initial value of the Length property.</param>
    ''' <param name="value">Initial value of the Value property.</param>
    Public Shared Function CreateCaseNumberInputMask(id As Integer, length As Integer, value As String) As CaseNumberInputMask
        Dim caseNumberInputMask As New CaseNumberInputMask()
        caseNumberInputMask.ID = id
        caseNumberInputMask.Length = length
        caseNumberInputMask.Value = value
        Return caseNumberInputMask
    End Function
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property ID As Integer
        Get
            ' ID is not the key of this entity; Length is. The setter has no equality guard, so
            ' every assignment reports a change.
            Return _ID
        End Get
        Set
            ReportPropertyChanging("ID")
            _ID = StructuralObject.SetValidValue(Value)
            ReportPropertyChanged("ID")
        End Set
    End Property
    Private _ID As Integer
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property Length As Integer
        Get
            Return _Length
        End Get
        Set
            ' Length is the entity key, so a context tracks at most one mask per length. A second
            ' mask with the same Length cannot be attached alongside the first.
            If (_Length <> Value) Then
                ReportPropertyChanging("Length")
                _Length = StructuralObject.SetValidValue(Value)
                ReportPropertyChanged("Length")
            End If
        End Set
    End Property
    Private _Length As Integer
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property Value As String
        Get
            Return _Value
        End Get
        Set
            ReportPropertyChanging("Value")
            ' Inside this setter, Value names the incoming parameter, not the property. False
            ' rejects Nothing with a ConstraintException.
            _Value = StructuralObject.SetValidValue(Value, False)
            ReportPropertyChanged("Value")
        End Set
    End Property
    Private _Value As String
End Class
