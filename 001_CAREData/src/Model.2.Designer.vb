Imports System.ComponentModel
Imports System.Data.Entity
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


#Region "Entities"

<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyNOA_VALSATRO_ST106"),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class FamilyNOA_VALSATRO_ST106
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new FamilyNOA_VALSATRO_ST106 object.
    '''</summary>
    '''<param name="familyNOAST106ID">Initial value of the FamilyNOAST106ID property.</param>
    '''<param name="familyNOAID">Initial value of the FamilyNOAID property.</param>
    Public Shared Function CreateFamilyNOA_VALSATRO_ST106(ByVal familyNOAST106ID As Integer, ByVal familyNOAID As Integer) As FamilyNOA_VALSATRO_ST106
        Dim familyNOA_VALSATRO_ST106 As New FamilyNOA_VALSATRO_ST106()
        familyNOA_VALSATRO_ST106.FamilyNOAST106ID = familyNOAST106ID
        familyNOA_VALSATRO_ST106.FamilyNOAID = familyNOAID
        Return familyNOA_VALSATRO_ST106
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FamilyNOAST106ID() As Integer
        Get
            Return Me._FamilyNOAST106ID
        End Get
        Set
            If (Me._FamilyNOAST106ID <> Value) Then
                Me.ReportPropertyChanging("FamilyNOAST106ID")
                Me._FamilyNOAST106ID = StructuralObject.SetValidValue(Value)
                Me.ReportPropertyChanged("FamilyNOAST106ID")
            End If
        End Set
    End Property
    Private _FamilyNOAST106ID As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FamilyNOAID() As Integer
        Get
            Return Me._FamilyNOAID
        End Get
        Set
            Me.ReportPropertyChanging("FamilyNOAID")
            Me._FamilyNOAID = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("FamilyNOAID")
        End Set
    End Property
    Private _FamilyNOAID As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DaysOfCare() As String
        Get
            Return Me._DaysOfCare
        End Get
        Set
            Me.ReportPropertyChanging("DaysOfCare")
            Me._DaysOfCare = StructuralObject.SetValidValue(Value,true)
            Me.ReportPropertyChanged("DaysOfCare")
        End Set
    End Property
    Private _DaysOfCare As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property HoursOfCare() As String
        Get
            Return Me._HoursOfCare
        End Get
        Set
            Me.ReportPropertyChanging("HoursOfCare")
            Me._HoursOfCare = StructuralObject.SetValidValue(Value,true)
            Me.ReportPropertyChanged("HoursOfCare")
        End Set
    End Property
    Private _HoursOfCare As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property LessThan30Days() As Global.System.Nullable(Of Boolean)
        Get
            Return Me._LessThan30Days
        End Get
        Set
            Me.ReportPropertyChanging("LessThan30Days")
            Me._LessThan30Days = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("LessThan30Days")
        End Set
    End Property
    Private _LessThan30Days As Global.System.Nullable(Of Boolean)
    
    #End Region

End Class

<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyNOA_VALSATRO_ST106_Denied"),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class FamilyNOA_VALSATRO_ST106_Denied
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new FamilyNOA_VALSATRO_ST106_Denied object.
    '''</summary>
    '''<param name="familyNOAST106DeniedID">Initial value of the FamilyNOAST106DeniedID property.</param>
    '''<param name="familyNOAID">Initial value of the FamilyNOAID property.</param>
    Public Shared Function CreateFamilyNOA_VALSATRO_ST106_Denied(ByVal familyNOAST106DeniedID As Integer, ByVal familyNOAID As Integer) As FamilyNOA_VALSATRO_ST106_Denied
        Dim familyNOA_VALSATRO_ST106_Denied As New FamilyNOA_VALSATRO_ST106_Denied()
        familyNOA_VALSATRO_ST106_Denied.FamilyNOAST106DeniedID = familyNOAST106DeniedID
        familyNOA_VALSATRO_ST106_Denied.FamilyNOAID = familyNOAID
        Return familyNOA_VALSATRO_ST106_Denied
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FamilyNOAST106DeniedID() As Integer
        Get
            Return Me._FamilyNOAST106DeniedID
        End Get
        Set
            If (Me._FamilyNOAST106DeniedID <> Value) Then
                Me.ReportPropertyChanging("FamilyNOAST106DeniedID")
                Me._FamilyNOAST106DeniedID = StructuralObject.SetValidValue(Value)
                Me.ReportPropertyChanged("FamilyNOAST106DeniedID")
            End If
        End Set
    End Property
    Private _FamilyNOAST106DeniedID As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FamilyNOAID() As Integer
        Get
            Return Me._FamilyNOAID
        End Get
        Set
            Me.ReportPropertyChanging("FamilyNOAID")
            Me._FamilyNOAID = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("FamilyNOAID")
        End Set
    End Property
    Private _FamilyNOAID As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ProviderName() As String
        Get
            Return Me._ProviderName
        End Get
        Set
            Me.ReportPropertyChanging("ProviderName")
            Me._ProviderName = StructuralObject.SetValidValue(Value,true)
            Me.ReportPropertyChanged("ProviderName")
        End Set
    End Property
    Private _ProviderName As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ProviderAddress1() As String
        Get
            Return Me._ProviderAddress1
        End Get
        Set
            Me.ReportPropertyChanging("ProviderAddress1")
            Me._ProviderAddress1 = StructuralObject.SetValidValue(Value,true)
            Me.ReportPropertyChanged("ProviderAddress1")
        End Set
    End Property
    Private _ProviderAddress1 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ProviderAddress2() As String
        Get
            Return Me._ProviderAddress2
        End Get
        Set
            Me.ReportPropertyChanging("ProviderAddress2")
            Me._ProviderAddress2 = StructuralObject.SetValidValue(Value,true)
            Me.ReportPropertyChanged("ProviderAddress2")
        End Set
    End Property
    Private _ProviderAddress2 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ProviderCity() As String
        Get
            Return Me._ProviderCity
        End Get
        Set
            Me.ReportPropertyChanging("ProviderCity")
            Me._ProviderCity = StructuralObject.SetValidValue(Value,true)
            Me.ReportPropertyChanged("ProviderCity")
        End Set
    End Property
    Private _ProviderCity As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ProviderState() As String
        Get
            Return Me._ProviderState
        End Get
        Set
            Me.ReportPropertyChanging("ProviderState")
            Me._ProviderState = StructuralObject.SetValidValue(Value,true)
            Me.ReportPropertyChanged("ProviderState")
        End Set
    End Property
    Private _ProviderState As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ProviderZipCode() As String
        Get
            Return Me._ProviderZipCode
        End Get
        Set
            Me.ReportPropertyChanging("ProviderZipCode")
            Me._ProviderZipCode = StructuralObject.SetValidValue(Value,true)
            Me.ReportPropertyChanged("ProviderZipCode")
        End Set
    End Property
    Private _ProviderZipCode As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ProviderTypeID() As Global.System.Nullable(Of Integer)
        Get
            Return Me._ProviderTypeID
        End Get
        Set
            Me.ReportPropertyChanging("ProviderTypeID")
            Me._ProviderTypeID = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("ProviderTypeID")
        End Set
    End Property
    Private _ProviderTypeID As Global.System.Nullable(Of Integer)
    
    #End Region
    
    #Region "Navigation Properties"
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOA_VALSATRO_ST106_Denied_tlnkFamilyNOA", "FamilyNOA")>  _
    Public Property tlnkFamilyNOA() As FamilyNOA
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_VALSATRO_ST106_Denied_tlnkFamilyNOA", "FamilyNOA").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_VALSATRO_ST106_Denied_tlnkFamilyNOA", "FamilyNOA").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property tlnkFamilyNOAReference() As EntityReference(Of FamilyNOA)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_VALSATRO_ST106_Denied_tlnkFamilyNOA", "FamilyNOA")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_VALSATRO_ST106_Denied_tlnkFamilyNOA", "FamilyNOA", value)
            End If
        End Set
    End Property
    
    #End Region

End Class

<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyNOA_VALSATRO_ST106_Termination"),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class FamilyNOA_VALSATRO_ST106_Termination
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new FamilyNOA_VALSATRO_ST106_Termination object.
    '''</summary>
    '''<param name="familyNOAST106TerminationID">Initial value of the FamilyNOAST106TerminationID property.</param>
    '''<param name="familyNOAID">Initial value of the FamilyNOAID property.</param>
    Public Shared Function CreateFamilyNOA_VALSATRO_ST106_Termination(ByVal familyNOAST106TerminationID As Integer, ByVal familyNOAID As Integer) As FamilyNOA_VALSATRO_ST106_Termination
        Dim familyNOA_VALSATRO_ST106_Termination As New FamilyNOA_VALSATRO_ST106_Termination()
        familyNOA_VALSATRO_ST106_Termination.FamilyNOAST106TerminationID = familyNOAST106TerminationID
        familyNOA_VALSATRO_ST106_Termination.FamilyNOAID = familyNOAID
        Return familyNOA_VALSATRO_ST106_Termination
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FamilyNOAST106TerminationID() As Integer
        Get
            Return Me._FamilyNOAST106TerminationID
        End Get
        Set
            If (Me._FamilyNOAST106TerminationID <> Value) Then
                Me.ReportPropertyChanging("FamilyNOAST106TerminationID")
                Me._FamilyNOAST106TerminationID = StructuralObject.SetValidValue(Value)
                Me.ReportPropertyChanged("FamilyNOAST106TerminationID")
            End If
        End Set
    End Property
    Private _FamilyNOAST106TerminationID As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FamilyNOAID() As Integer
        Get
            Return Me._FamilyNOAID
        End Get
        Set
            Me.ReportPropertyChanging("FamilyNOAID")
            Me._FamilyNOAID = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("FamilyNOAID")
        End Set
    End Property
    Private _FamilyNOAID As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property LastDayOfService() As Global.System.Nullable(Of Date)
        Get
            Return Me._LastDayOfService
        End Get
        Set
            Me.ReportPropertyChanging("LastDayOfService")
            Me._LastDayOfService = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("LastDayOfService")
        End Set
    End Property
    Private _LastDayOfService As Global.System.Nullable(Of Date)
    
    #End Region

End Class

<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyNOA_VALSATRO_ST112"),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class FamilyNOA_VALSATRO_ST112
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new FamilyNOA_VALSATRO_ST112 object.
    '''</summary>
    '''<param name="familyNOAST112ID">Initial value of the FamilyNOAST112ID property.</param>
    '''<param name="familyNOAID">Initial value of the FamilyNOAID property.</param>
    Public Shared Function CreateFamilyNOA_VALSATRO_ST112(ByVal familyNOAST112ID As Integer, ByVal familyNOAID As Integer) As FamilyNOA_VALSATRO_ST112
        Dim familyNOA_VALSATRO_ST112 As New FamilyNOA_VALSATRO_ST112()
        familyNOA_VALSATRO_ST112.FamilyNOAST112ID = familyNOAST112ID
        familyNOA_VALSATRO_ST112.FamilyNOAID = familyNOAID
        Return familyNOA_VALSATRO_ST112
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FamilyNOAST112ID() As Integer
        Get
            Return Me._FamilyNOAST112ID
        End Get
        Set
            If (Me._FamilyNOAST112ID <> Value) Then
                Me.ReportPropertyChanging("FamilyNOAST112ID")
                Me._FamilyNOAST112ID = StructuralObject.SetValidValue(Value)
                Me.ReportPropertyChanged("FamilyNOAST112ID")
            End If
        End Set
    End Property
    Private _FamilyNOAST112ID As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FamilyNOAID() As Integer
        Get
            Return Me._FamilyNOAID
        End Get
        Set
            Me.ReportPropertyChanging("FamilyNOAID")
            Me._FamilyNOAID = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("FamilyNOAID")
        End Set
    End Property
    Private _FamilyNOAID As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DaysOfCare() As String
        Get
            Return Me._DaysOfCare
        End Get
        Set
            Me.ReportPropertyChanging("DaysOfCare")
            Me._DaysOfCare = StructuralObject.SetValidValue(Value,true)
            Me.ReportPropertyChanged("DaysOfCare")
        End Set
    End Property
    Private _DaysOfCare As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property HoursOfCare() As String
        Get
            Return Me._HoursOfCare
        End Get
        Set
            Me.ReportPropertyChanging("HoursOfCare")
            Me._HoursOfCare = StructuralObject.SetValidValue(Value,true)
            Me.ReportPropertyChanged("HoursOfCare")
        End Set
    End Property
    Private _HoursOfCare As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property StartDate() As Global.System.Nullable(Of Date)
        Get
            Return Me._StartDate
        End Get
        Set
            Me.ReportPropertyChanging("StartDate")
            Me._StartDate = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("StartDate")
        End Set
    End Property
    Private _StartDate As Global.System.Nullable(Of Date)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property StopDate() As Global.System.Nullable(Of Date)
        Get
            Return Me._StopDate
        End Get
        Set
            Me.ReportPropertyChanging("StopDate")
            Me._StopDate = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("StopDate")
        End Set
    End Property
    Private _StopDate As Global.System.Nullable(Of Date)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ProviderName() As String
        Get
            Return Me._ProviderName
        End Get
        Set
            Me.ReportPropertyChanging("ProviderName")
            Me._ProviderName = StructuralObject.SetValidValue(Value,true)
            Me.ReportPropertyChanged("ProviderName")
        End Set
    End Property
    Private _ProviderName As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ActiveChildren() As Global.System.Nullable(Of Boolean)
        Get
            Return Me._ActiveChildren
        End Get
        Set
            Me.ReportPropertyChanging("ActiveChildren")
            Me._ActiveChildren = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("ActiveChildren")
        End Set
    End Property
    Private _ActiveChildren As Global.System.Nullable(Of Boolean)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property TrustlineRegistered() As Global.System.Nullable(Of Boolean)
        Get
            Return Me._TrustlineRegistered
        End Get
        Set
            Me.ReportPropertyChanging("TrustlineRegistered")
            Me._TrustlineRegistered = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("TrustlineRegistered")
        End Set
    End Property
    Private _TrustlineRegistered As Global.System.Nullable(Of Boolean)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property LessThan30Days() As Global.System.Nullable(Of Boolean)
        Get
            Return Me._LessThan30Days
        End Get
        Set
            Me.ReportPropertyChanging("LessThan30Days")
            Me._LessThan30Days = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("LessThan30Days")
        End Set
    End Property
    Private _LessThan30Days As Global.System.Nullable(Of Boolean)
    
    #End Region

End Class

<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyNOACategory"),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class FamilyNOACategory
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new FamilyNOACategory object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    Public Shared Function CreateFamilyNOACategory(ByVal id As Byte) As FamilyNOACategory
        Dim familyNOACategory As New FamilyNOACategory()
        familyNOACategory.ID = id
        Return familyNOACategory
    End Function
    
    #End Region
    
    #Region "Primitive Properties"
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ID() As Byte
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID <> Value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(Value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Byte
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Name() As String
        Get
            Return Me._Name
        End Get
        Set
            Me.ReportPropertyChanging("Name")
            Me._Name = StructuralObject.SetValidValue(Value,true)
            Me.ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Code() As String
        Get
            Return Me._Code
        End Get
        Set
            Me.ReportPropertyChanging("Code")
            Me._Code = StructuralObject.SetValidValue(Value,true)
            Me.ReportPropertyChanged("Code")
        End Set
    End Property
    Private _Code As String
    
    #End Region
    
    #Region "Navigation Properties"
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpNOATemplate_tlkpNOACategory", "tlkpNOATemplate")>  _
    Public Property FamilyNOATemplates() As EntityCollection(Of FamilyNOATemplate)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of FamilyNOATemplate)("CAREData.FK_tlkpNOATemplate_tlkpNOACategory", "tlkpNOATemplate")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of FamilyNOATemplate)("CAREData.FK_tlkpNOATemplate_tlkpNOACategory", "tlkpNOATemplate", value)
            End If
        End Set
    End Property
    
    #End Region

End Class

<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyNOAFormatItem"),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class FamilyNOAFormatItem
    Inherits EntityObject
    
    #Region "Factory Method"
    
    '''<summary>
    '''Create a new FamilyNOAFormatItem object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="name">Initial value of the Name property.</param>
    '''<param name="familyNOATypeID">Initial value of the FamilyNOATypeID property.</param>
    Public Shared Function CreateFamilyNOAFormatItem(ByVal id As Integer, ByVal name As String, ByVal familyNOATypeID As Integer) As FamilyNOAFormatItem
        Dim familyNOAFormatItem As New FamilyNOAFormatItem()
        familyNOAFormatItem.ID = id
        familyNOAFormatItem.Name = name
        familyNOAFormatItem.FamilyNOATypeID = familyNOATypeID
        Return familyNOAFormatItem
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
            If (Me._ID <> Value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(Value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Name() As String
        Get
            Return Me._Name
        End Get
        Set
            Me.ReportPropertyChanging("Name")
            Me._Name = StructuralObject.SetValidValue(Value,false)
            Me.ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property FamilyNOATypeID() As Integer
        Get
            Return Me._FamilyNOATypeID
        End Get
        Set
            Me.ReportPropertyChanging("FamilyNOATypeID")
            Me._FamilyNOATypeID = StructuralObject.SetValidValue(Value)
            Me.ReportPropertyChanged("FamilyNOATypeID")
        End Set
    End Property
    Private _FamilyNOATypeID As Integer
    
    #End Region
    
    #Region "Navigation Properties"
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpNOAFormat_tlkpNOAType", "tlkpNOAType")>  _
    Public Property FamilyNOAType() As FamilyNOAType
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOAType)("CAREData.FK_tlkpNOAFormat_tlkpNOAType", "tlkpNOAType").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOAType)("CAREData.FK_tlkpNOAFormat_tlkpNOAType", "tlkpNOAType").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property FamilyNOATypeReference() As EntityReference(Of FamilyNOAType)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOAType)("CAREData.FK_tlkpNOAFormat_tlkpNOAType", "tlkpNOAType")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyNOAType)("CAREData.FK_tlkpNOAFormat_tlkpNOAType", "tlkpNOAType", value)
            End If
        End Set
    End Property
    
    #End Region

End Class

#End Region
