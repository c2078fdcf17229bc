' Represents a billing category as an Entity Framework entity: a key ID, a required Name and an
' optional Code, plus four navigation collections. The scalar setters send each write through the
' change tracking reports inherited from EntityObject. The navigation properties store nothing in
' this class. Each asks the inherited relationship manager for the collection tied to one named
' association and target role in the CAREData model. Two of the collections reach Family, through
' separate primary and secondary associations, and the other two reach Schedule and
' RateBookDetailDescription.
Option Strict On 
Option Explicit On 

Imports System

''' <summary>
''' These attributes map the class to CAREData.BillingCategory. IsReference preserves shared
''' references when the entity is serialized with DataContractSerializer.
''' </summary>
<Global.System.Serializable(),  _
 Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="BillingCategory"),  _
 Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
Public Class BillingCategory
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject

    #Region "Factory Method"
    
    ''' <summary>
    ''' Create a new BillingCategory object.
    ''' </summary>
    ''' <param name="id">Initial value of the ID property.</param>
    ''' <param name="name">Initial value of the Name property.</param>
    Public Shared Function CreateBillingCategory(id As Global.System.Int32, name As Global.System.String) As BillingCategory
        ' The factory sets only the key and Name. Code is nullable here, so it stays Nothing until
        ' it is assigned.
        Dim billingCategoryValue As New BillingCategory()
        billingCategoryValue.ID = id
        ' Passing Nothing for name makes the Name setter throw ConstraintException before the
        ' object is returned.
        billingCategoryValue.Name = name
        Return billingCategoryValue
    End Function

    #End Region
    #Region "Primitive Properties"
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ID() As Global.System.Int32
        Get
            Return Me._ID
        End Get
        Set
            ' Because of this guard, assigning 7 to an ID that already holds 7 reports nothing.
            ' Changing 7 to 8 reports both the changing and the changed events.
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Global.System.Int32
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Name() As Global.System.String
        Get
            Return Me._Name
        End Get
        Set
            Me.ReportPropertyChanging("Name")
            ' Name is non-nullable, so Nothing throws ConstraintException and the old value stays
            ' in place.
            Me._Name = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As Global.System.String
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Code() As Global.System.String
        Get
            Return Me._Code
        End Get
        Set
            Me.ReportPropertyChanging("Code")
            ' Code is nullable here, unlike Code on BankAccount, so Nothing is stored without
            ' error.
            Me._Code = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Code")
        End Set
    End Property
    Private _Code As Global.System.String

    #End Region
    #Region "Navigation Properties"
    
    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep the XML and SOAP serializers from walking this collection.
    ''' DataMember still includes it in data contract serialization.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamily_tlkpBillingCategory_Primary", "tblFamily")>  _
    Public Property PrimaryFamilies() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of Family)
        Get
            ' The collection comes from the relationship manager, keyed by the namespace-qualified
            ' association name and the target role. Adding or removing families through it is what
            ' records the relationship change.
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Family)("CAREData.FK_tblFamily_tlkpBillingCategory_Primary", "tblFamily")
        End Get
        Set
            ' Assigning Nothing is silently ignored and the existing collection stays in place. A
            ' non-null value is handed to InitializeRelatedCollection, which lets a collection
            ' built elsewhere, such as during deserialization, be attached.
            If (value IsNot Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Family)("CAREData.FK_tblFamily_tlkpBillingCategory_Primary", "tblFamily", value)
            End If
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamily_tlkpBillingCategory_Secondary", "tblFamily")>  _
    Public Property SecondaryFamilies() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of Family)
        Get
            ' This property uses the same target role as PrimaryFamilies. Only the association
            ' name differs, so swapping the two strings would swap the two lists.
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Family)("CAREData.FK_tblFamily_tlkpBillingCategory_Secondary", "tblFamily")
        End Get
        Set
            If (value IsNot Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Family)("CAREData.FK_tblFamily_tlkpBillingCategory_Secondary", "tblFamily", value)
            End If
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblSchedule_tlkpBillingCategory", "tblSchedule")>  _
    Public Property Schedules() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of Schedule)
        Get
            ' The association name and role string must match the CAREData model exactly, because
            ' the relationship manager looks the relationship up by these strings at run time.
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of Schedule)("CAREData.FK_tblSchedule_tlkpBillingCategory", "tblSchedule")
        End Get
        Set
            If (value IsNot Nothing) Then
                ' As with the family collections, a null assignment leaves the current Schedules
                ' collection untouched.
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of Schedule)("CAREData.FK_tblSchedule_tlkpBillingCategory", "tblSchedule", value)
            End If
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpRateBookDetailDescription_tlkpBillingCategory", "tlkpRateBookDetailDescription")>  _
    Public Property tlkpRateBookDetailDescriptions() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityCollection(Of RateBookDetailDescription)
        Get
            ' The property name keeps the table-style prefix, but the element type is
            ' RateBookDetailDescription and the role string is tlkpRateBookDetailDescription.
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of RateBookDetailDescription)("CAREData.FK_tlkpRateBookDetailDescription_tlkpBillingCategory", "tlkpRateBookDetailDescription")
        End Get
        Set
            If (value IsNot Nothing) Then
                ' A non-null collection is attached through InitializeRelatedCollection, and
                ' Nothing is ignored.
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of RateBookDetailDescription)("CAREData.FK_tlkpRateBookDetailDescription_tlkpBillingCategory", "tlkpRateBookDetailDescription", value)
            End If
        End Set
    End Property

    #End Region

End Class
