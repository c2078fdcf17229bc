''' <summary>
''' Entity Framework entity for a native-language lookup row, from which the families, children and
''' providers that refer to a language can be reached. Scalar setters report to the change tracker.
''' Each navigation property returns a collection owned by the entity's RelationshipManager, looked
''' up by a relationship name and a target role name. The DataContract IsReference setting
''' serializes a shared object once and refers to it after that. Cycles between a language and its
''' related entities therefore do not recurse without end.
''' </summary>
<System.Serializable()>
<System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="NativeLanguage")>
<System.Runtime.Serialization.DataContractAttribute(IsReference:=True)>
Public Class NativeLanguage
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject

    Public Sub New()
    End Sub

#Region "Factory Method"

    ''' <summary>
    ''' Create a new NativeLanguage object.
    ''' </summary>
    ''' <param name="id">Initial value of the ID property.</param>
    ''' <param name="name">Initial value of the Name property.</param>
    Public Shared Function CreateNativeLanguage(ByVal id As Integer, ByVal name As String) As NativeLanguage
        ' Only ID and Name are set here. Code stays Nothing, which its nullable setter would
        ' accept anyway.
        Dim nativeLanguage As NativeLanguage = New NativeLanguage()
        nativeLanguage.ID = id
        nativeLanguage.Name = name
        Return nativeLanguage
    End Function

#End Region
#Region "Primitive Properties"

    ''' <summary>
    ''' Native language ID number
    ''' </summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(ByVal value As Integer)
            ' The setter compares before it reports. For example, setting ID to 5 twice reports
            ' the change only once.
            If (_ID <> value) Then
                ReportPropertyChanging("ID")
                _ID = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    ''' <summary>
    ''' Name 
    ''' </summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Name")
            ' SetValidValue with False throws on Nothing, so a name is required even before the
            ' entity reaches the database.
            _Name = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String

    ''' <summary>
    ''' ISO-639-2 Three letter alphabetic language code
    ''' </summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Code() As String
        Get
            Return _Code
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Code")
            ' Code is nullable, so Nothing is stored as it is. This setter checks neither length
            ' nor format, so it does not enforce a three-letter code.
            _Code = System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Code")
        End Set
    End Property
    Private _Code As String

#End Region
#Region "Navigation Properties"

    ''' <summary>
    ''' Families (as primary language)
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute(), System.Xml.Serialization.SoapIgnoreAttribute(), System.Runtime.Serialization.DataMemberAttribute(), System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamily_tlkpNativeLanguage_Primary", "tblFamily")>
    Public Property PrimaryFamilies() As System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of Family)
        Get
            ' The relationship string carries the CAREData prefix, while the attribute above gives
            ' the namespace separately. Both must match the model, or the lookup fails. The
            ' primary and secondary families share the Family type and the role name tblFamily;
            ' they differ only in the relationship name.
            Return CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Family)("CAREData.FK_tblFamily_tlkpNativeLanguage_Primary", "tblFamily")
        End Get
        Set(ByVal value As System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of Family))
            ' Assigning Nothing is ignored and the current collection stays in place. A non-null
            ' collection is registered with the RelationshipManager, which is what happens when
            ' DataContract deserialization assigns this member.
            If (Not value Is Nothing) Then
                CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Family)("CAREData.FK_tblFamily_tlkpNativeLanguage_Primary", "tblFamily", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Families (as secondary/other language)
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute(), System.Xml.Serialization.SoapIgnoreAttribute(), System.Runtime.Serialization.DataMemberAttribute(), System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamily_tlkpNativeLanguage_Secondary", "tblFamily")>
    Public Property SecondaryFamilies() As System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of Family)
        Get
            ' This uses the same lookup as PrimaryFamilies, but through the secondary
            ' relationship. A family whose two language columns both point at this language
            ' therefore appears in both collections.
            Return CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Family)("CAREData.FK_tblFamily_tlkpNativeLanguage_Secondary", "tblFamily")
        End Get
        Set(ByVal value As System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of Family))
            If (Not value Is Nothing) Then
                CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Family)("CAREData.FK_tblFamily_tlkpNativeLanguage_Secondary", "tblFamily", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Children
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute(), System.Xml.Serialization.SoapIgnoreAttribute(), System.Runtime.Serialization.DataMemberAttribute(), System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblChild_tlkpNativeLanguage", "tblChild")>
    Public Property Children() As System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of Child)
        Get
            ' XmlIgnore and SoapIgnore keep the XML and SOAP serializers from walking into the
            ' child list. DataMember keeps the list in DataContract output.
            Return CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Child)("CAREData.FK_tblChild_tlkpNativeLanguage", "tblChild")
        End Get
        Set(ByVal value As System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of Child))
            If (Not value Is Nothing) Then
                CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Child)("CAREData.FK_tblChild_tlkpNativeLanguage", "tblChild", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Providers
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute(), System.Xml.Serialization.SoapIgnoreAttribute(), System.Runtime.Serialization.DataMemberAttribute(), System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblProvider_tlkpNativeLanguage", "tblProvider")>
    Public Property Providers() As System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of Provider)
        Get
            ' Each call asks the RelationshipManager again instead of caching, so the caller
            ' always gets the collection the manager currently holds.
            Return CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Provider)("CAREData.FK_tblProvider_tlkpNativeLanguage", "tblProvider")
        End Get
        Set(ByVal value As System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of Provider))
            ' The same Nothing guard applies, so a provider collection that has already been
            ' registered is never replaced by Nothing.
            If (Not value Is Nothing) Then
                CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Provider)("CAREData.FK_tblProvider_tlkpNativeLanguage", "tblProvider", value)
            End If
        End Set
    End Property

#End Region
End Class
