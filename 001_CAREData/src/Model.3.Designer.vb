Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Data.Entity.Core.EntityClient
Imports System.Xml.Serialization
Imports System.Runtime.Serialization



<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ProviderContact"),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class ProviderContact
    Inherits EntityObject
    
    Private _ID As Integer
    
    Private _ProviderID As Integer
    
    Private _ContactTypeID As Byte
    
    Private _ParentTypeID As Byte
    
    Private _Detail As String
    
    Private _Extension As String
    
    Private _UpdateUserID As Nullable(Of Integer)
    
    Private _UpdateDate As Nullable(Of Date)
    
    Private _EntryUserID As Nullable(Of Integer)
    
    Private _EntryDate As Nullable(Of Date)
    
    Private _AddSMS As Boolean
    
    Private _PhoneCarrierID As Nullable(Of Integer)
    
    '''<summary>
    ''' Create a new ProviderContact object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="providerID">Initial value of the ProviderID property.</param>
    '''<param name="contactTypeID">Initial value of the ContactTypeID property.</param>
    '''<param name="parentTypeID">Initial value of the ParentTypeID property.</param>
    '''<param name="addSMS">Initial value of the AddSMS property.</param>
    Public Shared Function CreateProviderContact(ByVal id As Integer, ByVal providerID As Integer, ByVal contactTypeID As Byte, ByVal parentTypeID As Byte, ByVal addSMS As Boolean) As ProviderContact
        Dim newProviderContact As ProviderContact = New ProviderContact
        newProviderContact.ID = id
        newProviderContact.ProviderID = providerID
        newProviderContact.ContactTypeID = contactTypeID
        newProviderContact.ParentTypeID = parentTypeID
        newProviderContact.AddSMS = addSMS
        Return newProviderContact
    End Function
    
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
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ProviderID() As Integer
        Get
            Return Me._ProviderID
        End Get
        Set
            Me.ReportPropertyChanging("ProviderID")
            Me._ProviderID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProviderID")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ContactTypeID() As Byte
        Get
            Return Me._ContactTypeID
        End Get
        Set
            Me.ReportPropertyChanging("ContactTypeID")
            Me._ContactTypeID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ContactTypeID")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ParentTypeID() As Byte
        Get
            Return Me._ParentTypeID
        End Get
        Set
            Me.ReportPropertyChanging("ParentTypeID")
            Me._ParentTypeID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ParentTypeID")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Detail() As String
        Get
            Return Me._Detail
        End Get
        Set
            Me.ReportPropertyChanging("Detail")
            Me._Detail = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Detail")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Extension() As String
        Get
            Return Me._Extension
        End Get
        Set
            Me.ReportPropertyChanging("Extension")
            Me._Extension = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Extension")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property UpdateUserID() As Nullable(Of Integer)
        Get
            Return Me._UpdateUserID
        End Get
        Set
            Me.ReportPropertyChanging("UpdateUserID")
            Me._UpdateUserID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UpdateUserID")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property UpdateDate() As Nullable(Of Date)
        Get
            Return Me._UpdateDate
        End Get
        Set
            Me.ReportPropertyChanging("UpdateDate")
            Me._UpdateDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UpdateDate")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property EntryUserID() As Nullable(Of Integer)
        Get
            Return Me._EntryUserID
        End Get
        Set
            Me.ReportPropertyChanging("EntryUserID")
            Me._EntryUserID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EntryUserID")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property EntryDate() As Nullable(Of Date)
        Get
            Return Me._EntryDate
        End Get
        Set
            Me.ReportPropertyChanging("EntryDate")
            Me._EntryDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EntryDate")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property AddSMS() As Boolean
        Get
            Return Me._AddSMS
        End Get
        Set
            Me.ReportPropertyChanging("AddSMS")
            Me._AddSMS = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AddSMS")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PhoneCarrierID() As Nullable(Of Integer)
        Get
            Return Me._PhoneCarrierID
        End Get
        Set
            Me.ReportPropertyChanging("PhoneCarrierID")
            Me._PhoneCarrierID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PhoneCarrierID")
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkproviderCommunication_tblprovider", "Provider")>  _
    Public Property Provider() As Provider
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tlnkproviderCommunication_tblprovider", "Provider").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tlnkproviderCommunication_tblprovider", "Provider").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ProviderReference() As EntityReference(Of Provider)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tlnkproviderCommunication_tblprovider", "Provider")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Provider)("CAREData.FK_tlnkproviderCommunication_tblprovider", "Provider", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkproviderCommunication_tlkpCommunicationType", "ContactType")>  _
    Public Property ContactType() As ContactType
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ContactType)("CAREData.FK_tlnkproviderCommunication_tlkpCommunicationType", "ContactType").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ContactType)("CAREData.FK_tlnkproviderCommunication_tlkpCommunicationType", "ContactType").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ContactTypeReference() As EntityReference(Of ContactType)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ContactType)("CAREData.FK_tlnkproviderCommunication_tlkpCommunicationType", "ContactType")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ContactType)("CAREData.FK_tlnkproviderCommunication_tlkpCommunicationType", "ContactType", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkproviderCommunication_tlkpPhoneCarrier", "PhoneCarrier")>  _
    Public Property PhoneCarrier() As PhoneCarrier
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PhoneCarrier)("CAREData.FK_tlnkproviderCommunication_tlkpPhoneCarrier", "PhoneCarrier").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PhoneCarrier)("CAREData.FK_tlnkproviderCommunication_tlkpPhoneCarrier", "PhoneCarrier").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property PhoneCarrierReference() As EntityReference(Of PhoneCarrier)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PhoneCarrier)("CAREData.FK_tlnkproviderCommunication_tlkpPhoneCarrier", "PhoneCarrier")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PhoneCarrier)("CAREData.FK_tlnkproviderCommunication_tlkpPhoneCarrier", "PhoneCarrier", value)
            End If
        End Set
    End Property
End Class

<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ProviderDirectDepositNotification"),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class ProviderDirectDepositNotification
    Inherits EntityObject
    
    Private _ID As Integer
    
    Private _CheckNumber As Nullable(Of Integer)
    
    Private _CheckDate As Nullable(Of Date)
    
    Private _ProviderID As Integer
    
    Private _ProviderName As String
    
    Private _ProviderAddress1 As String
    
    Private _ProviderCity As String
    
    Private _ProviderState As String
    
    Private _ProviderZipCode As String
    
    Private _DetailDescription1 As String
    
    Private _DetailDescription2 As String
    
    Private _InvoiceNumber As String
    
    Private _PaymentStartDate As Nullable(Of Date)
    
    Private _PaymentStopDate As Nullable(Of Date)
    
    Private _PaymentType As String
    
    Private _InvoiceAmount As Nullable(Of Decimal)
    
    Private _EFTNotificationNo As String
    
    Private _VendorID As String
    
    '''<summary>
    ''' Create a new ProviderDirectDepositNotification object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="providerID">Initial value of the ProviderID property.</param>
    Public Shared Function CreateProviderDirectDepositNotification(ByVal id As Integer, ByVal providerID As Integer) As ProviderDirectDepositNotification
        Dim newNotification As ProviderDirectDepositNotification = New ProviderDirectDepositNotification
        newNotification.ID = id
        newNotification.ProviderID = providerID
        Return newNotification
    End Function
    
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
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CheckNumber() As Nullable(Of Integer)
        Get
            Return Me._CheckNumber
        End Get
        Set
            Me.ReportPropertyChanging("CheckNumber")
            Me._CheckNumber = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CheckNumber")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CheckDate() As Nullable(Of Date)
        Get
            Return Me._CheckDate
        End Get
        Set
            Me.ReportPropertyChanging("CheckDate")
            Me._CheckDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CheckDate")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ProviderID() As Integer
        Get
            Return Me._ProviderID
        End Get
        Set
            Me.ReportPropertyChanging("ProviderID")
            Me._ProviderID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProviderID")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ProviderName() As String
        Get
            Return Me._ProviderName
        End Get
        Set
            Me.ReportPropertyChanging("ProviderName")
            Me._ProviderName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProviderName")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ProviderAddress1() As String
        Get
            Return Me._ProviderAddress1
        End Get
        Set
            Me.ReportPropertyChanging("ProviderAddress1")
            Me._ProviderAddress1 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProviderAddress1")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ProviderCity() As String
        Get
            Return Me._ProviderCity
        End Get
        Set
            Me.ReportPropertyChanging("ProviderCity")
            Me._ProviderCity = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProviderCity")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ProviderState() As String
        Get
            Return Me._ProviderState
        End Get
        Set
            Me.ReportPropertyChanging("ProviderState")
            Me._ProviderState = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProviderState")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ProviderZipCode() As String
        Get
            Return Me._ProviderZipCode
        End Get
        Set
            Me.ReportPropertyChanging("ProviderZipCode")
            Me._ProviderZipCode = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ProviderZipCode")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DetailDescription1() As String
        Get
            Return Me._DetailDescription1
        End Get
        Set
            Me.ReportPropertyChanging("DetailDescription1")
            Me._DetailDescription1 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DetailDescription1")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property DetailDescription2() As String
        Get
            Return Me._DetailDescription2
        End Get
        Set
            Me.ReportPropertyChanging("DetailDescription2")
            Me._DetailDescription2 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("DetailDescription2")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property InvoiceNumber() As String
        Get
            Return Me._InvoiceNumber
        End Get
        Set
            Me.ReportPropertyChanging("InvoiceNumber")
            Me._InvoiceNumber = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("InvoiceNumber")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PaymentStartDate() As Nullable(Of Date)
        Get
            Return Me._PaymentStartDate
        End Get
        Set
            Me.ReportPropertyChanging("PaymentStartDate")
            Me._PaymentStartDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PaymentStartDate")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PaymentStopDate() As Nullable(Of Date)
        Get
            Return Me._PaymentStopDate
        End Get
        Set
            Me.ReportPropertyChanging("PaymentStopDate")
            Me._PaymentStopDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PaymentStopDate")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PaymentType() As String
        Get
            Return Me._PaymentType
        End Get
        Set
            Me.ReportPropertyChanging("PaymentType")
            Me._PaymentType = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("PaymentType")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property InvoiceAmount() As Nullable(Of Decimal)
        Get
            Return Me._InvoiceAmount
        End Get
        Set
            Me.ReportPropertyChanging("InvoiceAmount")
            Me._InvoiceAmount = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("InvoiceAmount")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property EFTNotificationNo() As String
        Get
            Return Me._EFTNotificationNo
        End Get
        Set
            Me.ReportPropertyChanging("EFTNotificationNo")
            Me._EFTNotificationNo = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("EFTNotificationNo")
        End Set
    End Property
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property VendorID() As String
        Get
            Return Me._VendorID
        End Get
        Set
            Me.ReportPropertyChanging("VendorID")
            Me._VendorID = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("VendorID")
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblproviderDirectDeposit_tblProvider", "Provider")>  _
    Public Property tblProvider() As Provider
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblproviderDirectDeposit_tblProvider", "Provider").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblproviderDirectDeposit_tblProvider", "Provider").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property tblProviderReference() As EntityReference(Of Provider)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblproviderDirectDeposit_tblProvider", "Provider")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Provider)("CAREData.FK_tblproviderDirectDeposit_tblProvider", "Provider", value)
            End If
        End Set
    End Property
End Class
