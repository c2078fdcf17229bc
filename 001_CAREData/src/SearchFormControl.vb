' Maps one search form control entry in the CAREData model, identified only by the combination of
' its three strings. All three members are key members and none may be Nothing, so
' CreateSearchFormControl takes all of them; the entity has no navigation properties. Each setter
' reports a change only when the new string differs from the stored one.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


<System.Serializable(),  _
 System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", [Name]:="SearchFormControl"),  _
 System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
Public Class SearchFormControl
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject
    
    ''' <summary>
    ''' There is no surrogate ID: ControlName, ControlDisplayName and SearchForm together form the
    ''' entity key.
    ''' </summary>
    Private _ControlName, _ControlDisplayName, _SearchForm As String
    
    '''''<summary>
    '''''Create a new SearchFormControl object.
    '''''</summary>
    '''''<param name="controlName">Initial value of the ControlName property.</param>
    '''''<param name="controlDisplayName">Initial value of the ControlDisplayName property.</param>
    '''''<param name="searchForm">Initial value of the SearchForm property.</param>
    Public Shared Function CreateSearchFormControl(controlName As String, controlDisplayName As String, searchForm As String) As SearchFormControl
        Dim searchFormControl As SearchFormControl = New SearchFormControl()
        searchFormControl.ControlName = controlName
        searchFormControl.ControlDisplayName = controlDisplayName
        searchFormControl.SearchForm = searchForm
        Return searchFormControl
    End Function
    
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()> _
    Public Property ControlName() As String
        Get
            Return _ControlName
        End Get
        Set
            ' VB string <> treats Nothing and "" as equal, so on a fresh object assigning "" is
            ' skipped and the field stays Nothing, and assigning Nothing never reaches the call
            ' below.
            If (_ControlName <> Value) Then
                ReportPropertyChanging("ControlName")
                ' The false argument makes SetValidValue throw a ConstraintException for Nothing,
                ' enforcing IsNullable:=false.
                _ControlName = StructuralObject.SetValidValue(Value, false)
                ReportPropertyChanged("ControlName")
            End If
        End Set
    End Property
    
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()> _
    Public Property ControlDisplayName() As String
        Get
            Return _ControlDisplayName
        End Get
        Set
            If (_ControlDisplayName <> Value) Then
                ReportPropertyChanging("ControlDisplayName")
                _ControlDisplayName = StructuralObject.SetValidValue(Value, false)
                ReportPropertyChanged("ControlDisplayName")
            End If
        End Set
    End Property
    
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()> _
    Public Property SearchForm() As String
        Get
            Return _SearchForm
        End Get
        Set
            ' Uses the same guard as the other key strings; changing any of the three changes the
            ' entity key, which the context refuses for an object it already tracks.
            If (_SearchForm <> Value) Then
                ReportPropertyChanging("SearchForm")
                _SearchForm = StructuralObject.SetValidValue(Value, false)
                ReportPropertyChanged("SearchForm")
            End If
        End Set
    End Property
    
End Class
