' Holds one fixed-payment row as an Entity Framework entity: scalar fields mirror columns, and
' each setter brackets its store with ReportPropertyChanging and ReportPropertyChanged so the
' object context can record the change. ID is the entity key. Each related entity (child, family,
' program, provider, payment type, rate type, user) is reached through a pair of properties that
' share one association name and role string on the RelationshipManager. The value property reads
' or replaces the related object. The reference property exposes the EntityReference itself so
' that serializers can carry and restore it.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' IsReference keeps object identity during data contract serialization, so an entity reached twice
''' through navigation properties is written once and referenced afterwards rather than duplicated
''' or looping.
''' </summary>
<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FixedPaymentResult")>
<DataContractAttribute(IsReference:=True)>
Public Class FixedPaymentResult
    Inherits EntityObject

    ''' <summary>
    ''' Backing field for the entity key. Its setter is the only one here that skips notification
    ''' when the value is unchanged.
    ''' </summary>
    Private _ID As Integer
    Private _UserID As Integer
    Private _FamilyID As Integer
    Private _ChildID As Integer
    Private _ProgramID As Integer
    Private _ProviderID As Integer
    Private _StartDate As DateTime
    Private _StopDate As DateTime
    Private _PaymentTypeID As Integer
    Private _RateTypeID As Integer
    Private _Rate As Decimal
    Private _Units As Decimal
    Private _Total As Decimal
    ''' <summary>
    ''' This is the only nullable scalar on the entity, and the factory does not set it, so a new
    ''' instance starts with Nothing here.
    ''' </summary>
    Private _Recurrence As Nullable(Of Byte)

    ''' <summary>
    ''' Fills every non-nullable scalar in one call. The object initializer runs each public setter,
    ''' so every assignment passes through the change notifications. Recurrence and all related
    ''' entities are left unset.
    ''' </summary>
    Public Shared Function CreateFixedPaymentResult(id As Integer, userID As Integer, familyID As Integer, childID As Integer, programID As Integer, providerID As Integer, startDate As DateTime, stopDate As DateTime, paymentTypeID As Integer, rateTypeID As Integer, rate As Decimal, units As Decimal, total As Decimal) As FixedPaymentResult
        Return New FixedPaymentResult() With {.ID = id, .UserID = userID, .FamilyID = familyID, .ChildID = childID, .ProgramID = programID, .ProviderID = providerID, .StartDate = startDate, .StopDate = stopDate, .PaymentTypeID = paymentTypeID, .RateTypeID = rateTypeID, .Rate = rate, .Units = units, .Total = total}
    End Function

    ''' <summary>
    ''' EntityKeyProperty marks this as the identity the object context uses to track and attach the
    ''' row.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            ' Reporting a change on a key the context is already tracking is rejected by Entity
            ' Framework. Comparing first lets callers reassign the same ID without tripping that.
            If (_ID <> value) Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property

    ''' <summary>
    ''' Unlike ID, this setter has no equality check. Assigning the current value still raises both
    ''' notifications and can mark the column modified.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property UserID() As Integer
        Get
            Return _UserID
        End Get
        Set(value As Integer)
            ' The Changing and Changed calls must surround the store in this order: the context
            ' snapshots the property before the write and records it after.
            ReportPropertyChanging("UserID")
            _UserID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UserID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property FamilyID() As Integer
        Get
            Return _FamilyID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("FamilyID")
            _FamilyID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ChildID() As Integer
        Get
            Return _ChildID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("ChildID")
            _ChildID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ChildID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ProgramID() As Integer
        Get
            Return _ProgramID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("ProgramID")
            _ProgramID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProgramID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ProviderID() As Integer
        Get
            Return _ProviderID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("ProviderID")
            _ProviderID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProviderID")
        End Set
    End Property

    ''' <summary>
    ''' Nothing here relates StartDate to StopDate. Each is stored exactly as given.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property StartDate() As DateTime
        Get
            Return _StartDate
        End Get
        Set(value As DateTime)
            ReportPropertyChanging("StartDate")
            _StartDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StartDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property StopDate() As DateTime
        Get
            Return _StopDate
        End Get
        Set(value As DateTime)
            ReportPropertyChanging("StopDate")
            _StopDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("StopDate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property PaymentTypeID() As Integer
        Get
            Return _PaymentTypeID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("PaymentTypeID")
            _PaymentTypeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PaymentTypeID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property RateTypeID() As Integer
        Get
            Return _RateTypeID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("RateTypeID")
            _RateTypeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RateTypeID")
        End Set
    End Property

    ''' <summary>
    ''' Rate, Units and Total are stored independently and none is derived from the others. For
    ''' example, setting Rate to 2.5 and Units to 4 leaves Total at whatever was last assigned, not
    ''' 10.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Rate() As Decimal
        Get
            Return _Rate
        End Get
        Set(value As Decimal)
            ReportPropertyChanging("Rate")
            _Rate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Rate")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Units() As Decimal
        Get
            Return _Units
        End Get
        Set(value As Decimal)
            ReportPropertyChanging("Units")
            _Units = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Units")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Total() As Decimal
        Get
            Return _Total
        End Get
        Set(value As Decimal)
            ReportPropertyChanging("Total")
            _Total = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Total")
        End Set
    End Property

    ''' <summary>
    ''' IsNullable True lets the column hold NULL, which maps to a Nullable(Of Byte) with no value.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Recurrence() As Nullable(Of Byte)
        Get
            Return _Recurrence
        End Get
        Set(value As Nullable(Of Byte))
            ' SetValidValue passes a nullable value through as is, so Nothing is stored without
            ' error.
            ReportPropertyChanging("Recurrence")
            _Recurrence = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Recurrence")
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore and SoapIgnore drop this object from XML and SOAP output, while DataMember keeps
    ''' it in data contract serialization. The namespace, association and role strings must match
    ''' the conceptual model exactly, or the RelationshipManager lookup fails at run time.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFixedPaymentResult_tblChild", "Child")>
    Public Property Child() As Child
        Get
            ' Returns whatever the reference currently holds. If the related child has not been
            ' loaded or attached, this is Nothing.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tblFixedPaymentResult_tblChild", "Child").Value
        End Get
        Set(value As Child)
            ' Assigning through the reference's Value lets the RelationshipManager update the
            ' relationship. Assigning Nothing clears it.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tblFixedPaymentResult_tblChild", "Child").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Browsable False hides the raw reference from designers and property grids. Callers use it to
    ''' check IsLoaded or call Load before reading Child.
    ''' </summary>
    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property ChildReference() As EntityReference(Of Child)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tblFixedPaymentResult_tblChild", "Child")
        End Get
        Set(value As EntityReference(Of Child))
            ' A null reference is ignored. Otherwise InitializeRelatedReference attaches the
            ' supplied reference, which is how a deserialized reference is wired back onto the
            ' entity.
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Child)("CAREData.FK_tblFixedPaymentResult_tblChild", "Child", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same pattern as Child, using the family association and role. The string literal is repeated
    ''' in all four accessors and has to stay identical in each.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFixedPaymentResult_tblFamily", "Family")>
    Public Property Family() As Family
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblFixedPaymentResult_tblFamily", "Family").Value
        End Get
        Set(value As Family)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblFixedPaymentResult_tblFamily", "Family").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property FamilyReference() As EntityReference(Of Family)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblFixedPaymentResult_tblFamily", "Family")
        End Get
        Set(value As EntityReference(Of Family))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Family)("CAREData.FK_tblFixedPaymentResult_tblFamily", "Family", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same pattern for the program association. Reads return Nothing until the program is loaded
    ''' or assigned.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFixedPaymentResult_tblProgram", "Program")>
    Public Property Program() As Program
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tblFixedPaymentResult_tblProgram", "Program").Value
        End Get
        Set(value As Program)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tblFixedPaymentResult_tblProgram", "Program").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property ProgramReference() As EntityReference(Of Program)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tblFixedPaymentResult_tblProgram", "Program")
        End Get
        Set(value As EntityReference(Of Program))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Program)("CAREData.FK_tblFixedPaymentResult_tblProgram", "Program", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same pattern for the provider association and its role name.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFixedPaymentResult_tblProvider", "Provider")>
    Public Property Provider() As Provider
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblFixedPaymentResult_tblProvider", "Provider").Value
        End Get
        Set(value As Provider)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblFixedPaymentResult_tblProvider", "Provider").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property ProviderReference() As EntityReference(Of Provider)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblFixedPaymentResult_tblProvider", "Provider")
        End Get
        Set(value As EntityReference(Of Provider))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Provider)("CAREData.FK_tblFixedPaymentResult_tblProvider", "Provider", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same pattern for the payment type association. Its association string refers to a lookup
    ''' table rather than a main table.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFixedPaymentResult_tlkpPaymentType", "PaymentType")>
    Public Property PaymentType() As PaymentType
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaymentType)("CAREData.FK_tblFixedPaymentResult_tlkpPaymentType", "PaymentType").Value
        End Get
        Set(value As PaymentType)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaymentType)("CAREData.FK_tblFixedPaymentResult_tlkpPaymentType", "PaymentType").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property PaymentTypeReference() As EntityReference(Of PaymentType)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaymentType)("CAREData.FK_tblFixedPaymentResult_tlkpPaymentType", "PaymentType")
        End Get
        Set(value As EntityReference(Of PaymentType))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PaymentType)("CAREData.FK_tblFixedPaymentResult_tlkpPaymentType", "PaymentType", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same pattern for the rate type association, also a lookup table association.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFixedPaymentResult_tlkpRateType", "RateType")>
    Public Property RateType() As RateType
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateType)("CAREData.FK_tblFixedPaymentResult_tlkpRateType", "RateType").Value
        End Get
        Set(value As RateType)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateType)("CAREData.FK_tblFixedPaymentResult_tlkpRateType", "RateType").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property RateTypeReference() As EntityReference(Of RateType)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of RateType)("CAREData.FK_tblFixedPaymentResult_tlkpRateType", "RateType")
        End Get
        Set(value As EntityReference(Of RateType))
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of RateType)("CAREData.FK_tblFixedPaymentResult_tlkpRateType", "RateType", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same pattern for the user association. The getter returns Nothing when the user is not
    ''' loaded.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFixedPaymentResult_tlkpUser", "User")>
    Public Property User() As User
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of User)("CAREData.FK_tblFixedPaymentResult_tlkpUser", "User").Value
        End Get
        Set(value As User)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of User)("CAREData.FK_tblFixedPaymentResult_tlkpUser", "User").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMemberAttribute()>
    Public Property UserReference() As EntityReference(Of User)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of User)("CAREData.FK_tblFixedPaymentResult_tlkpUser", "User")
        End Get
        Set(value As EntityReference(Of User))
            ' As with the other reference setters, Nothing is silently skipped instead of clearing
            ' the relationship.
            If (Not value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of User)("CAREData.FK_tblFixedPaymentResult_tlkpUser", "User", value)
            End If
        End Set
    End Property
End Class
