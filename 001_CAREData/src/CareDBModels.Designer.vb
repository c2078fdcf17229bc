Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization


'''<summary>
'''No Metadata Documentation available.
'''</summary>
<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="UserDivision")>  _
<DataContractAttribute(IsReference:=true)>  _
Public Class UserDivision
    Inherits EntityObject
    
    '''<summary>
    '''Create a new UserDivision object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="userID">Initial value of the UserID property.</param>
    '''<param name="divisionID">Initial value of the DivisionID property.</param>
    Public Shared Function CreateUserDivision(ByVal id As Integer, ByVal userID As Integer, ByVal divisionID As Integer) As UserDivision
        Dim newUserDivision As UserDivision = New UserDivision()
        newUserDivision.ID = id
        newUserDivision.UserID = userID
        newUserDivision.DivisionID = divisionID
        Return newUserDivision
    End Function
    
    '''<summary>
    '''There are no comments for Property ID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer
    
    '''<summary>
    '''There are no comments for Property UserID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property UserID() As Integer
        Get
            Return Me._UserID
        End Get
        Set
            Me.ReportPropertyChanging("UserID")
            Me._UserID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UserID")
        End Set
    End Property
    Private _UserID As Integer
    
    '''<summary>
    '''There are no comments for Property DivisionID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property DivisionID() As Integer
        Get
            Return Me._DivisionID
        End Get
        Set
            Me.ReportPropertyChanging("DivisionID")
            Me._DivisionID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DivisionID")
        End Set
    End Property
    Private _DivisionID As Integer
    
    '''<summary>
    '''There are no comments for Division in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkUserDivision_tlkpDivision", "Division")>  _
    Public Property Division() As Division
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Division)("CAREData.FK_tlnkUserDivision_tlkpDivision", "Division").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Division)("CAREData.FK_tlnkUserDivision_tlkpDivision", "Division").Value = value
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Division in the schema.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property DivisionReference() As EntityReference(Of Division)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Division)("CAREData.FK_tlnkUserDivision_tlkpDivision", "Division")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Division)("CAREData.FK_tlnkUserDivision_tlkpDivision", "Division", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for User in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkUserDivision_tlkpUser", "User")>  _
    Public Property User() As User
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of User)("CAREData.FK_tlnkUserDivision_tlkpUser", "User").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of User)("CAREData.FK_tlnkUserDivision_tlkpUser", "User").Value = value
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for User in the schema.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property UserReference() As EntityReference(Of User)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of User)("CAREData.FK_tlnkUserDivision_tlkpUser", "User")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of User)("CAREData.FK_tlnkUserDivision_tlkpUser", "User", value)
            End If
        End Set
    End Property
End Class

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="UserPreference")>  _
<DataContractAttribute(IsReference:=true)>  _
Public Class UserPreference
    Inherits EntityObject
    
    '''<summary>
    '''Create a new UserPreference object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="userID">Initial value of the UserID property.</param>
    '''<param name="categoryID">Initial value of the CategoryID property.</param>
    '''<param name="name">Initial value of the Name property.</param>
    Public Shared Function CreateUserPreference(ByVal id As Integer, ByVal userID As Integer, ByVal categoryID As Integer, ByVal name As String) As UserPreference
        Dim newUserPreference As UserPreference = New UserPreference()
        newUserPreference.ID = id
        newUserPreference.UserID = userID
        newUserPreference.CategoryID = categoryID
        newUserPreference.Name = name
        Return newUserPreference
    End Function
    
    '''<summary>
    '''There are no comments for Property ID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer
    
    '''<summary>
    '''There are no comments for Property UserID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property UserID() As Integer
        Get
            Return Me._UserID
        End Get
        Set
            Me.ReportPropertyChanging("UserID")
            Me._UserID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UserID")
        End Set
    End Property
    Private _UserID As Integer
    
    '''<summary>
    '''There are no comments for Property CategoryID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property CategoryID() As Integer
        Get
            Return Me._CategoryID
        End Get
        Set
            Me.ReportPropertyChanging("CategoryID")
            Me._CategoryID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CategoryID")
        End Set
    End Property
    Private _CategoryID As Integer
    
    '''<summary>
    '''There are no comments for Property Name in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Name() As String
        Get
            Return Me._Name
        End Get
        Set
            Me.ReportPropertyChanging("Name")
            Me._Name = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String
    
    '''<summary>
    '''There are no comments for Property Value in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Value() As String
        Get
            Return Me._Value
        End Get
        Set
            Me.ReportPropertyChanging("Value")
            Me._Value = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Value")
        End Set
    End Property
    Private _Value As String
    
    '''<summary>
    '''There are no comments for Category in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpUserPreference_tlkpUserPreferenceCategory", "tlkpUserPreferenceCategory")>  _
    Public Property Category() As UserPreferenceCategory
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of UserPreferenceCategory)("CAREData.FK_tlkpUserPreference_tlkpUserPreferenceCategory", "tlkpUserPreferenceCategory").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of UserPreferenceCategory)("CAREData.FK_tlkpUserPreference_tlkpUserPreferenceCategory", "tlkpUserPreferenceCategory").Value = value
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for tlkpUserPreferenceCategory in the schema.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property CategoryReference() As EntityReference(Of UserPreferenceCategory)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of UserPreferenceCategory)("CAREData.FK_tlkpUserPreference_tlkpUserPreferenceCategory", "tlkpUserPreferenceCategory")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of UserPreferenceCategory)("CAREData.FK_tlkpUserPreference_tlkpUserPreferenceCategory", "tlkpUserPreferenceCategory", value)
            End If
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for User in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "UserUserPreference", "User")>  _
    Public Property User() As User
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of User)("CAREData.UserUserPreference", "User").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of User)("CAREData.UserUserPreference", "User").Value = value
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for User in the schema.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property UserReference() As EntityReference(Of User)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of User)("CAREData.UserUserPreference", "User")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of User)("CAREData.UserUserPreference", "User", value)
            End If
        End Set
    End Property
End Class

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="UserPreferenceCategory")>  _
<DataContractAttribute(IsReference:=true)>  _
Public Class UserPreferenceCategory
    Inherits EntityObject
    
    '''<summary>
    '''Create a new UserPreferenceCategory object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    Public Shared Function CreateUserPreferenceCategory(ByVal id As Integer) As UserPreferenceCategory
        Dim newUserPreferenceCategory As UserPreferenceCategory = New UserPreferenceCategory()
        newUserPreferenceCategory.ID = id
        Return newUserPreferenceCategory
    End Function
    
    '''<summary>
    '''There are no comments for Property ID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer
    
    '''<summary>
    '''There are no comments for Property Name in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Name() As String
        Get
            Return Me._Name
        End Get
        Set
            Me.ReportPropertyChanging("Name")
            Me._Name = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String
    
    '''<summary>
    '''There are no comments for UserPreferences in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpUserPreference_tlkpUserPreferenceCategory", "tlkpUserPreference")>  _
    Public Property UserPreferences() As EntityCollection(Of UserPreference)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of UserPreference)("CAREData.FK_tlkpUserPreference_tlkpUserPreferenceCategory", "tlkpUserPreference")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of UserPreference)("CAREData.FK_tlkpUserPreference_tlkpUserPreferenceCategory", "tlkpUserPreference", value)
            End If
        End Set
    End Property
End Class

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="VendorType")>  _
<DataContractAttribute(IsReference:=true)>  _
Public Class VendorType
    Inherits EntityObject
    
    '''<summary>
    '''Create a new VendorType object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="code">Initial value of the Code property.</param>
    '''<param name="name">Initial value of the Name property.</param>
    '''<param name="gLNumber">Initial value of the GLNumber property.</param>
    Public Shared Function CreateVendorType(ByVal id As Integer, ByVal code As String, ByVal name As String, ByVal gLNumber As String) As VendorType
        Dim newVendorType As VendorType = New VendorType()
        newVendorType.ID = id
        newVendorType.Code = code
        newVendorType.Name = name
        newVendorType.GLNumber = gLNumber
        Return newVendorType
    End Function
    
    '''<summary>
    '''There are no comments for Property ID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer
    
    '''<summary>
    '''There are no comments for Property Code in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Code() As String
        Get
            Return Me._Code
        End Get
        Set
            Me.ReportPropertyChanging("Code")
            Me._Code = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("Code")
        End Set
    End Property
    Private _Code As String
    
    '''<summary>
    '''There are no comments for Property Name in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Name() As String
        Get
            Return Me._Name
        End Get
        Set
            Me.ReportPropertyChanging("Name")
            Me._Name = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String
    
    '''<summary>
    '''There are no comments for Property GLNumber in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property GLNumber() As String
        Get
            Return Me._GLNumber
        End Get
        Set
            Me.ReportPropertyChanging("GLNumber")
            Me._GLNumber = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("GLNumber")
        End Set
    End Property
    Private _GLNumber As String
    
End Class

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="VoucherExportFormat")>  _
<DataContractAttribute(IsReference:=true)>  _
Public Class VoucherExportFormat
    Inherits EntityObject
    
    '''<summary>
    '''Create a new VoucherExportFormat object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="name">Initial value of the Name property.</param>
    Public Shared Function CreateVoucherExportFormat(ByVal id As Integer, ByVal name As String) As VoucherExportFormat
        Dim newVoucherExportFormat As VoucherExportFormat = New VoucherExportFormat()
        newVoucherExportFormat.ID = id
        newVoucherExportFormat.Name = name
        Return newVoucherExportFormat
    End Function
    
    '''<summary>
    '''There are no comments for Property ID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer
    
    '''<summary>
    '''There are no comments for Property Name in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Name() As String
        Get
            Return Me._Name
        End Get
        Set
            Me.ReportPropertyChanging("Name")
            Me._Name = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String
    
End Class

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="VoucherHistoryDisplayItem")>  _
<DataContractAttribute(IsReference:=true)>  _
Public Class VoucherHistoryDisplayItem
    Inherits EntityObject
    
    '''<summary>
    '''Create a new VoucherHistoryDisplayItem object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    Public Shared Function CreateVoucherHistoryDisplayItem(ByVal id As Integer) As VoucherHistoryDisplayItem
        Dim newVoucherHistoryDisplayItem As VoucherHistoryDisplayItem = New VoucherHistoryDisplayItem()
        newVoucherHistoryDisplayItem.ID = id
        Return newVoucherHistoryDisplayItem
    End Function
    
    '''<summary>
    '''There are no comments for Property ID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer
    
    '''<summary>
    '''There are no comments for Property Name in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Name() As String
        Get
            Return Me._Name
        End Get
        Set
            Me.ReportPropertyChanging("Name")
            Me._Name = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String
    
    '''<summary>
    '''There are no comments for Property DefaultLabel in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DefaultLabel() As String
        Get
            Return Me._DefaultLabel
        End Get
        Set
            Me.ReportPropertyChanging("DefaultLabel")
            Me._DefaultLabel = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DefaultLabel")
        End Set
    End Property
    Private _DefaultLabel As String
    
    '''<summary>
    '''There are no comments for Property ColumnSize in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ColumnSize() As Global.System.Nullable(Of Byte)
        Get
            Return Me._ColumnSize
        End Get
        Set
            Me.ReportPropertyChanging("ColumnSize")
            Me._ColumnSize = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ColumnSize")
        End Set
    End Property
    Private _ColumnSize As Global.System.Nullable(Of Byte)
    
End Class

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="Year")>  _
<DataContractAttribute(IsReference:=true)>  _
Public Class Year
    Inherits EntityObject
    
    '''<summary>
    '''Create a new Year object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="name">Initial value of the Name property.</param>
    Public Shared Function CreateYear(ByVal id As Integer, ByVal name As String) As Year
        Dim newYear As Year = New Year()
        newYear.ID = id
        newYear.Name = name
        Return newYear
    End Function
    
    '''<summary>
    '''There are no comments for Property ID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer
    
    '''<summary>
    '''There are no comments for Property Name in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Name() As String
        Get
            Return Me._Name
        End Get
        Set
            Me.ReportPropertyChanging("Name")
            Me._Name = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String
    
End Class

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ZipcodeGroup")>  _
<DataContractAttribute(IsReference:=true)>  _
Public Class ZipcodeGroup
    Inherits EntityObject
    
    '''<summary>
    '''Create a new ZipcodeGroup object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    Public Shared Function CreateZipcodeGroup(ByVal id As Integer) As ZipcodeGroup
        Dim newZipcodeGroup As ZipcodeGroup = New ZipcodeGroup()
        newZipcodeGroup.ID = id
        Return newZipcodeGroup
    End Function
    
    '''<summary>
    '''There are no comments for Property ID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer
    
    '''<summary>
    '''There are no comments for Property Name in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Name() As String
        Get
            Return Me._Name
        End Get
        Set
            Me.ReportPropertyChanging("Name")
            Me._Name = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String
    
    '''<summary>
    '''There are no comments for Property Code in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Code() As String
        Get
            Return Me._Code
        End Get
        Set
            Me.ReportPropertyChanging("Code")
            Me._Code = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Code")
        End Set
    End Property
    Private _Code As String
    
    '''<summary>
    '''There are no comments for ZipCodeGroupZips in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkZipCodeGroupZip_tlkpZipCodeGroup", "tlnkZipCodeGroupZip")>  _
    Public Property ZipCodeGroupZips() As EntityCollection(Of ZipcodeGroupZip)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ZipcodeGroupZip)("CAREData.FK_tlnkZipCodeGroupZip_tlkpZipCodeGroup", "tlnkZipCodeGroupZip")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ZipcodeGroupZip)("CAREData.FK_tlnkZipCodeGroupZip_tlkpZipCodeGroup", "tlnkZipCodeGroupZip", value)
            End If
        End Set
    End Property
End Class

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ZipcodeGroupZip")>  _
<DataContractAttribute(IsReference:=true)>  _
Public Class ZipcodeGroupZip
    Inherits EntityObject
    
    '''<summary>
    '''Create a new ZipcodeGroupZip object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    Public Shared Function CreateZipcodeGroupZip(ByVal id As Integer) As ZipcodeGroupZip
        Dim newZipcodeGroupZip As ZipcodeGroupZip = New ZipcodeGroupZip()
        newZipcodeGroupZip.ID = id
        Return newZipcodeGroupZip
    End Function
    
    '''<summary>
    '''There are no comments for Property ID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer
    
    '''<summary>
    '''There are no comments for Property ZipCodeGroupID in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ZipCodeGroupID() As Global.System.Nullable(Of Integer)
        Get
            Return Me._ZipCodeGroupID
        End Get
        Set
            Me.ReportPropertyChanging("ZipCodeGroupID")
            Me._ZipCodeGroupID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ZipCodeGroupID")
        End Set
    End Property
    Private _ZipCodeGroupID As Global.System.Nullable(Of Integer)
    
    '''<summary>
    '''There are no comments for Property ZipCode in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ZipCode() As String
        Get
            Return Me._ZipCode
        End Get
        Set
            Me.ReportPropertyChanging("ZipCode")
            Me._ZipCode = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ZipCode")
        End Set
    End Property
    Private _ZipCode As String
    
    '''<summary>
    '''There are no comments for ZipCodeGroup in the schema.
    '''</summary>
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkZipCodeGroupZip_tlkpZipCodeGroup", "tlkpZipCodeGroup")>  _
    Public Property ZipCodeGroup() As ZipcodeGroup
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ZipcodeGroup)("CAREData.FK_tlnkZipCodeGroupZip_tlkpZipCodeGroup", "tlkpZipCodeGroup").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ZipcodeGroup)("CAREData.FK_tlnkZipCodeGroupZip_tlkpZipCodeGroup", "tlkpZipCodeGroup").Value = value
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for ZipCodeGroup in the schema.
    '''</summary>
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ZipCodeGroupReference() As EntityReference(Of ZipcodeGroup)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ZipcodeGroup)("CAREData.FK_tlnkZipCodeGroupZip_tlkpZipCodeGroup", "tlkpZipCodeGroup")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ZipcodeGroup)("CAREData.FK_tlnkZipCodeGroupZip_tlkpZipCodeGroup", "tlkpZipCodeGroup", value)
            End If
        End Set
    End Property
End Class
