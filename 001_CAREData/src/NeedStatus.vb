''' <summary>
''' Entity Framework entity for a need-status lookup row. It has an ID, a required name, an optional
''' code and an inactive flag, plus navigation to the family need-status links and family service
''' needs that use it. Each scalar setter sends its change through the change tracker. The two
''' collections live in the RelationshipManager and are fetched by relationship name and role name.
''' </summary>
<System.Serializable()>
<System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="NeedStatus")>
<System.Runtime.Serialization.DataContractAttribute(IsReference:=True)>
Public Class NeedStatus
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject

    Public Sub New()
    End Sub

#Region "Factory Method"

    ''' <summary>
    ''' Create a new NeedStatus object.
    ''' </summary>
    ''' <param name="id">Initial value of the ID property.</param>
    ''' <param name="name">Initial value of the Name property.</param>
    ''' <param name="inactive">Initial value of the Inactive property.</param>
    Public Shared Function CreateNeedStatus(ByVal id As Integer, ByVal name As String, ByVal inactive As Boolean) As NeedStatus
        ' Inactive is a required Boolean, so the factory takes it as an argument, while Code is
        ' left Nothing. For example, CreateNeedStatus(3, "X", False) still runs the Inactive
        ' setter. That setter reports a change even though False equals the field's default.
        Dim needStatus As NeedStatus = New NeedStatus()
        needStatus.ID = id
        needStatus.Name = name
        needStatus.Inactive = inactive
        Return needStatus
    End Function

#End Region
#Region "Primitive Properties"

    ''' <summary>
    ''' Need status ID
    ''' </summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(ByVal value As Integer)
            ' A key change is reported only when the value differs, so the factory's assignment of
            ' 0 leaves the tracker untouched.
            If (_ID <> value) Then
                ReportPropertyChanging("ID")
                _ID = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    ''' <summary>
    ''' Need status name
    ''' </summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Name")
            ' Nothing is rejected here, because Name is declared non-nullable. An empty string
            ' passes.
            _Name = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String

    ''' <summary>
    ''' Need status code
    ''' </summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Code() As String
        Get
            Return _Code
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Code")
            ' Code accepts both Nothing and empty strings. Nothing here checks that codes are
            ' unique across rows.
            _Code = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Code")
        End Set
    End Property
    Private _Code As String

    ''' <summary>
    ''' Inactive Flag
    ''' </summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Inactive() As Boolean
        Get
            Return _Inactive
        End Get
        Set(ByVal value As Boolean)
            ' There is no equality guard, so assigning the same flag still reports Inactive to the
            ' tracker as changed.
            ReportPropertyChanging("Inactive")
            _Inactive = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Inactive")
        End Set
    End Property
    Private _Inactive As Boolean

#End Region
#Region "Navigation Properties"

    ''' <summary>
    ''' Family need statuses
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute(), System.Xml.Serialization.SoapIgnoreAttribute(), System.Runtime.Serialization.DataMemberAttribute(), System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNeedStatus_tlkpNeedStatus", "tlnkFamilyNeedStatus")>
    Public Property FamilyNeedStatuses() As System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of FamilyNeedStatus)
        Get
            ' The role name tlnkFamilyNeedStatus must match the model's end name for this
            ' relationship. Otherwise the RelationshipManager cannot resolve the lookup.
            Return CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyNeedStatus)("CAREData.FK_tlnkFamilyNeedStatus_tlkpNeedStatus", "tlnkFamilyNeedStatus")
        End Get
        Set(ByVal value As System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of FamilyNeedStatus))
            ' Assigning Nothing is ignored and the manager's collection is kept. A real
            ' collection, such as one assigned during DataContract deserialization, is attached in
            ' its place.
            If (Not value Is Nothing) Then
                CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyNeedStatus)("CAREData.FK_tlnkFamilyNeedStatus_tlkpNeedStatus", "tlnkFamilyNeedStatus", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' tblFamilyServiceNeed
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute(), System.Xml.Serialization.SoapIgnoreAttribute(), System.Runtime.Serialization.DataMemberAttribute(), System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyServiceNeed_tlkpNeedStatus", "tblFamilyServiceNeed")>
    Public Property tblFamilyServiceNeeds() As System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of FamilyServiceNeed)
        Get
            ' Returns the service needs whose status is this one. The lookup goes through the
            ' FK_tblFamilyServiceNeed_tlkpNeedStatus relationship and its tblFamilyServiceNeed
            ' role.
            Return CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyServiceNeed)("CAREData.FK_tblFamilyServiceNeed_tlkpNeedStatus", "tblFamilyServiceNeed")
        End Get
        Set(ByVal value As System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of FamilyServiceNeed))
            ' This has the same Nothing guard as FamilyNeedStatuses, so the existing service-need
            ' collection survives a Nothing assignment.
            If (Not value Is Nothing) Then
                CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyServiceNeed)("CAREData.FK_tblFamilyServiceNeed_tlkpNeedStatus", "tblFamilyServiceNeed", value)
            End If
        End Set
    End Property

#End Region
End Class
