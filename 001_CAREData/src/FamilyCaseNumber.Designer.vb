Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Xml.Serialization
Imports System.Runtime.Serialization


<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyCaseNumber"),  _
 Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class FamilyCaseNumber
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new FamilyCaseNumber object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="familyID">Initial value of the FamilyID property.</param>
    Public Shared Function CreateFamilyCaseNumber(ByVal id As Integer, ByVal familyID As Integer) As FamilyCaseNumber
        Dim familyCaseNumber As FamilyCaseNumber = New FamilyCaseNumber()
        familyCaseNumber.ID = id
        familyCaseNumber.FamilyID = familyID
        Return familyCaseNumber
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            If Me._ID <> value Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FamilyID() As Integer
        Get
            Return Me._FamilyID
        End Get
        Set
            Me.ReportPropertyChanging("FamilyID")
            Me._FamilyID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FamilyID")
        End Set
    End Property
    Private _FamilyID As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CaseNumber() As String
        Get
            Return Me._CaseNumber
        End Get
        Set
            Me.ReportPropertyChanging("CaseNumber")
            Me._CaseNumber = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CaseNumber")
        End Set
    End Property
    Private _CaseNumber As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property StartDate() As Nullable(Of Date)
        Get
            Return Me._StartDate
        End Get
        Set
            Me.ReportPropertyChanging("StartDate")
            Me._StartDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StartDate")
        End Set
    End Property
    Private _StartDate As Nullable(Of Date)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property StopDate() As Nullable(Of Date)
        Get
            Return Me._StopDate
        End Get
        Set
            Me.ReportPropertyChanging("StopDate")
            Me._StopDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StopDate")
        End Set
    End Property
    Private _StopDate As Nullable(Of Date)
    
    #End Region
    
End Class
