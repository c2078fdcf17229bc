Imports System.Runtime.Serialization
Imports System.Xml.Serialization
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Data.Entity.Core.EntityClient
Imports System.ComponentModel

'''<summary>
'''FamilyStatusEntry EntityType
'''</summary>
<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyStatusEntry"),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class FamilyStatusEntry
    Inherits EntityObject
    
    Public Shared Function CreateFamilyStatusEntry(ByVal id As Integer, ByVal familyID As Integer, ByVal statusID As Byte) As FamilyStatusEntry
        Dim FamilyStatusEntry As FamilyStatusEntry
        FamilyStatusEntry = New FamilyStatusEntry
        FamilyStatusEntry.ID = id
        FamilyStatusEntry.FamilyID = familyID
        FamilyStatusEntry.StatusID = statusID
        Return FamilyStatusEntry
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
    Private _ID As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property StatusStartDate() As Nullable(Of Date)
        Get
            Return Me._StatusStartDate
        End Get
        Set
            Me.ReportPropertyChanging("StatusStartDate")
            Me._StatusStartDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StatusStartDate")
        End Set
    End Property
    Private _StatusStartDate As Nullable(Of Date)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property StatusStopDate() As Nullable(Of Date)
        Get
            Return Me._StatusStopDate
        End Get
        Set
            Me.ReportPropertyChanging("StatusStopDate")
            Me._StatusStopDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StatusStopDate")
        End Set
    End Property
    Private _StatusStopDate As Nullable(Of Date)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property StatusMemo() As String
        Get
            Return Me._StatusMemo
        End Get
        Set
            Me.ReportPropertyChanging("StatusMemo")
            Me._StatusMemo = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("StatusMemo")
        End Set
    End Property
    Private _StatusMemo As String
    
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
    Private _UpdateUserID As Nullable(Of Integer)
    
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
    Private _UpdateDate As Nullable(Of Date)
    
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
    Private _EntryUserID As Nullable(Of Integer)
    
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
    Private _EntryDate As Nullable(Of Date)
    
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
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property StatusID() As Byte
        Get
            Return Me._StatusID
        End Get
        Set
            Me.ReportPropertyChanging("StatusID")
            Me._StatusID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StatusID")
        End Set
    End Property
    Private _StatusID As Byte
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyStatus_tblFamily", "Family")>  _
    Public Property Family() As Family
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tlnkFamilyStatus_tblFamily", "Family").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tlnkFamilyStatus_tblFamily", "Family").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property FamilyReference() As EntityReference(Of Family)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tlnkFamilyStatus_tblFamily", "Family")
        End Get
        Set
            If ((value Is Nothing)  _
                        = false) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Family)("CAREData.FK_tlnkFamilyStatus_tblFamily", "Family", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyStatus_tlkpStatus", "tlkpStatus")>  _
    Public Property FamilyStatus() As FamilyStatus
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyStatus)("CAREData.FK_tlnkFamilyStatus_tlkpStatus", "tlkpStatus").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyStatus)("CAREData.FK_tlnkFamilyStatus_tlkpStatus", "tlkpStatus").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property FamilyStatusReference() As EntityReference(Of FamilyStatus)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyStatus)("CAREData.FK_tlnkFamilyStatus_tlkpStatus", "tlkpStatus")
        End Get
        Set
            If ((value Is Nothing)  _
                        = false) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyStatus)("CAREData.FK_tlnkFamilyStatus_tlkpStatus", "tlkpStatus", value)
            End If
        End Set
    End Property
    
End Class

'''<summary>
'''FixedFeeType EntityType
'''</summary>
<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FixedFeeType"),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class FixedFeeType
    Inherits EntityObject
    
    Public Shared Function CreateFixedFeeType(ByVal id As Byte) As FixedFeeType
        Dim FixedFeeType As FixedFeeType
        FixedFeeType = New FixedFeeType
        FixedFeeType.ID = id
        Return FixedFeeType
    End Function
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ID() As Byte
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
    Private _ID As Byte
    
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
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblScheduleFee_tlkpFixedFeeType", "tblScheduleFee")>  _
    Public Property ScheduleFixedFees() As EntityCollection(Of ScheduleFixedFee)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ScheduleFixedFee)("CAREData.FK_tblScheduleFee_tlkpFixedFeeType", "tblScheduleFee")
        End Get
        Set
            If ((value Is Nothing)  _
                        = false) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ScheduleFixedFee)("CAREData.FK_tblScheduleFee_tlkpFixedFeeType", "tblScheduleFee", value)
            End If
        End Set
    End Property
    
End Class

'''<summary>
'''FixedPayment EntityType
'''</summary>
<Serializable(),  _
 EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FixedPayment"),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class FixedPayment
    Inherits EntityObject
    
    Public Shared Function CreateFixedPayment(ByVal id As Integer, ByVal childID As Integer, ByVal providerID As Integer, ByVal description As String, ByVal amount As Decimal, ByVal startDate As Date, ByVal recurrence As Byte) As FixedPayment
        Dim FixedPayment As FixedPayment
        FixedPayment = New FixedPayment
        FixedPayment.ID = id
        FixedPayment.ChildID = childID
        FixedPayment.ProviderID = providerID
        FixedPayment.Description = description
        FixedPayment.Amount = amount
        FixedPayment.StartDate = startDate
        FixedPayment.Recurrence = recurrence
        Return FixedPayment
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
    Private _ID As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property ChildID() As Integer
        Get
            Return Me._ChildID
        End Get
        Set
            Me.ReportPropertyChanging("ChildID")
            Me._ChildID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ChildID")
        End Set
    End Property
    Private _ChildID As Integer
    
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
    Private _ProviderID As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ProgramID() As Nullable(Of Integer)
        Get
            Return Me._ProgramID
        End Get
        Set
            Me.ReportPropertyChanging("ProgramID")
            Me._ProgramID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProgramID")
        End Set
    End Property
    Private _ProgramID As Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Description() As String
        Get
            Return Me._Description
        End Get
        Set
            Me.ReportPropertyChanging("Description")
            Me._Description = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("Description")
        End Set
    End Property
    Private _Description As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Amount() As Decimal
        Get
            Return Me._Amount
        End Get
        Set
            Me.ReportPropertyChanging("Amount")
            Me._Amount = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Amount")
        End Set
    End Property
    Private _Amount As Decimal
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property StartDate() As Date
        Get
            Return Me._StartDate
        End Get
        Set
            Me.ReportPropertyChanging("StartDate")
            Me._StartDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StartDate")
        End Set
    End Property
    Private _StartDate As Date
    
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
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Recurrence() As Byte
        Get
            Return Me._Recurrence
        End Get
        Set
            Me.ReportPropertyChanging("Recurrence")
            Me._Recurrence = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Recurrence")
        End Set
    End Property
    Private _Recurrence As Byte
    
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
    Private _UpdateUserID As Nullable(Of Integer)
    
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
    Private _UpdateDate As Nullable(Of Date)
    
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
    Private _EntryUserID As Nullable(Of Integer)
    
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
    Private _EntryDate As Nullable(Of Date)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property PaymentTypeID() As Nullable(Of Integer)
        Get
            Return Me._PaymentTypeID
        End Get
        Set
            Me.ReportPropertyChanging("PaymentTypeID")
            Me._PaymentTypeID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PaymentTypeID")
        End Set
    End Property
    Private _PaymentTypeID As Nullable(Of Integer)
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFixedPayment_tblChild", "Child")>  _
    Public Property Child() As Child
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tblFixedPayment_tblChild", "Child").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tblFixedPayment_tblChild", "Child").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ChildReference() As EntityReference(Of Child)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tblFixedPayment_tblChild", "Child")
        End Get
        Set
            If ((value Is Nothing)  _
                        = false) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Child)("CAREData.FK_tblFixedPayment_tblChild", "Child", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFixedPayment_tblProgram", "Program")>  _
    Public Property Program() As Program
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tblFixedPayment_tblProgram", "Program").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tblFixedPayment_tblProgram", "Program").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ProgramReference() As EntityReference(Of Program)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tblFixedPayment_tblProgram", "Program")
        End Get
        Set
            If ((value Is Nothing)  _
                        = false) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Program)("CAREData.FK_tblFixedPayment_tblProgram", "Program", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFixedPayment_tblProvider", "Provider")>  _
    Public Property Provider() As Provider
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblFixedPayment_tblProvider", "Provider").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblFixedPayment_tblProvider", "Provider").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property ProviderReference() As EntityReference(Of Provider)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tblFixedPayment_tblProvider", "Provider")
        End Get
        Set
            If ((value Is Nothing)  _
                        = false) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Provider)("CAREData.FK_tblFixedPayment_tblProvider", "Provider", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFixedPayment_tlkpUser1", "User")>  _
    Public Property EntryUser() As User
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of User)("CAREData.FK_tblFixedPayment_tlkpUser1", "User").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of User)("CAREData.FK_tblFixedPayment_tlkpUser1", "User").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property EntryUserReference() As EntityReference(Of User)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of User)("CAREData.FK_tblFixedPayment_tlkpUser1", "User")
        End Get
        Set
            If ((value Is Nothing)  _
                        = false) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of User)("CAREData.FK_tblFixedPayment_tlkpUser1", "User", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFixedPayment_tlkpUser2", "User")>  _
    Public Property UpdateUser() As User
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of User)("CAREData.FK_tblFixedPayment_tlkpUser2", "User").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of User)("CAREData.FK_tblFixedPayment_tlkpUser2", "User").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property UpdateUserReference() As EntityReference(Of User)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of User)("CAREData.FK_tblFixedPayment_tlkpUser2", "User")
        End Get
        Set
            If ((value Is Nothing)  _
                        = false) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of User)("CAREData.FK_tblFixedPayment_tlkpUser2", "User", value)
            End If
        End Set
    End Property
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFixedPayment_tlkpPaymentType", "PaymentType")>  _
    Public Property PaymentType() As PaymentType
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaymentType)("CAREData.FK_tblFixedPayment_tlkpPaymentType", "PaymentType").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaymentType)("CAREData.FK_tblFixedPayment_tlkpPaymentType", "PaymentType").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false),  _
     DataMemberAttribute()>  _
    Public Property PaymentTypeReference() As EntityReference(Of PaymentType)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of PaymentType)("CAREData.FK_tblFixedPayment_tlkpPaymentType", "PaymentType")
        End Get
        Set
            If ((value Is Nothing)  _
                        = false) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of PaymentType)("CAREData.FK_tblFixedPayment_tlkpPaymentType", "PaymentType", value)
            End If
        End Set
    End Property
    
End Class
