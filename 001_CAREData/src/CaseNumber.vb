Option Explicit On
Option Strict On
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="CaseNumber"), Serializable(), DataContractAttribute(IsReference:=True)> _
Public Class CaseNumber
    Inherits EntityObject
    ''' <summary>
    ''' Create a new CaseNumber object.
    ''' </summary>
    ''' <param name="id">Initial value of the ID property.</param>
    ''' <param name="name">Initial value of the Name property.</param>
    Public Shared Function CreateCaseNumber(id As Integer, name As String) As CaseNumber
        ' Only ID and Name are set. A Nothing name throws in the Name setter, so no CaseNumber is
        ' returned without a name.
        Dim caseNumber As New CaseNumber()
        caseNumber.ID = id
        caseNumber.Name = name
        Return caseNumber
    End Function
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property ID As Integer
        Get
            Return _ID
        End Get
        Set
            ' ID is the entity key. Reassigning its current value reports nothing, and a different
            ' value is refused once the entity is attached to a context.
            If (_ID <> Value) Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(Value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer
    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property Name As String
        Get
            Return _Name
        End Get
        Set
            ReportPropertyChanging("Name")
            ' False rejects Nothing with a ConstraintException. An empty string passes.
            _Name = StructuralObject.SetValidValue(Value, False)
            ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String
End Class
