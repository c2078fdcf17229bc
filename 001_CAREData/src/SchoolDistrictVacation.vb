' Maps a vacation period for Entity Framework, with a key, an optional district id, an optional
' name and optional start and stop dates. It also holds a reference to the owning SchoolDistrict.
' Every field but the key accepts Nothing, so the factory needs only an ID. Scalar setters report
' each write to the change tracker. The district is reached through the RelationshipManager by the
' same relationship that SchoolDistrict.SchoolDistrictVacations uses, from the opposite role.
' SchoolDistrictID and the SchoolDistrict reference are separate members, and no code in this
' class copies one into the other.
Imports System.Xml.Serialization
Imports System.Runtime.Serialization
Imports System
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses


<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="SchoolDistrictVacation")>  _
<Serializable()>  _
<DataContractAttribute(IsReference:=true)>  _
Partial Public Class SchoolDistrictVacation
    Inherits EntityObject
    
    Private _ID As Integer
    
    Private _SchoolDistrictID As Global.System.Nullable(Of Integer)
    
    Private _Name As String
    
    Private _StartDate As Global.System.Nullable(Of Date)
    
    Private _StopDate As Global.System.Nullable(Of Date)
    
    '''<summary>
    '''Create a new SchoolDistrictVacation object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    Public Shared Function CreateSchoolDistrictVacation(ByVal id As Integer) As SchoolDistrictVacation
        Dim newSchoolDistrictVacation As SchoolDistrictVacation = New SchoolDistrictVacation()
        ' Only the key is set, so the name, the dates and the district id stay Nothing until they
        ' are assigned.
        newSchoolDistrictVacation.ID = id
        Return newSchoolDistrictVacation
    End Function
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            ' Same early return as the other keys: assigning the current ID again raises no change
            ' notifications.
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SchoolDistrictID() As Global.System.Nullable(Of Integer)
        Get
            Return Me._SchoolDistrictID
        End Get
        Set
            Me.ReportPropertyChanging("SchoolDistrictID")
            ' Nothing is stored as is. Like every non-key setter, this one reports a change on
            ' every assignment, even when the value is unchanged.
            Me._SchoolDistrictID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SchoolDistrictID")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Name() As String
        Get
            Return Me._Name
        End Get
        Set
            Me.ReportPropertyChanging("Name")
            ' True lets Name be Nothing, unlike SchoolDistrict.Name, which passes False and
            ' rejects it.
            Me._Name = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Name")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property StartDate() As Global.System.Nullable(Of Date)
        Get
            Return Me._StartDate
        End Get
        Set
            Me.ReportPropertyChanging("StartDate")
            ' StartDate and StopDate are set independently of each other, and this class checks no
            ' ordering between them.
            Me._StartDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StartDate")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property StopDate() As Global.System.Nullable(Of Date)
        Get
            Return Me._StopDate
        End Get
        Set
            Me.ReportPropertyChanging("StopDate")
            Me._StopDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StopDate")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpSchoolDistrictVacation_tlkpSchoolDistrict", "tlkpSchoolDistrict")>  _
    Public Property SchoolDistrict() As SchoolDistrict
        Get
            ' Reads Value from the EntityReference. It is Nothing when no district is related or
            ' the reference has not been loaded.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SchoolDistrict)("CAREData.FK_tlkpSchoolDistrictVacation_tlkpSchoolDistrict", "tlkpSchoolDistrict").[Value]
        End Get
        Set
            ' Setting Value changes the relationship on both ends, so the vacation also joins or
            ' leaves the district's SchoolDistrictVacations. Assigning Nothing removes the link.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SchoolDistrict)("CAREData.FK_tlkpSchoolDistrictVacation_tlkpSchoolDistrict", "tlkpSchoolDistrict").[Value] = value
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property SchoolDistrictReference() As EntityReference(Of SchoolDistrict)
        Get
            ' Exposes the reference itself for Load, IsLoaded or EntityKey access.
            ' Browsable(False) hides it from designers.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of SchoolDistrict)("CAREData.FK_tlkpSchoolDistrictVacation_tlkpSchoolDistrict", "tlkpSchoolDistrict")
        End Get
        Set
            ' Nothing is ignored. A non-null reference is attached as this entity's end of the
            ' relationship through InitializeRelatedReference, as happens during deserialization.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of SchoolDistrict)("CAREData.FK_tlkpSchoolDistrictVacation_tlkpSchoolDistrict", "tlkpSchoolDistrict", value)
            End If
        End Set
    End Property
    
End Class
