' Represents one family payment-plan row as an Entity Framework EntityObject, so an ObjectContext
' can track, save and serialize it. Each scalar property keeps its value in a private backing
' field. Every write is wrapped in ReportPropertyChanging and ReportPropertyChanged, which is how
' the change tracker learns of edits. The shared factory builds an instance from the four columns
' that do not allow null. The tblFamily pair reaches the related Family through the
' RelationshipManager under the FK_tblFamilyPaymentPlan_tblFamily association. DataContract with
' IsReference lets DataContractSerializer write a shared instance once and refer back to it, so
' repeated or cyclic references do not recurse.
Option Strict On

Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyPaymentPlan"),
 Serializable(),
 DataContract(IsReference:=True)>
Public Class FamilyPaymentPlan
    Inherits EntityObject

    ''' <summary>
    ''' Takes exactly the properties marked IsNullable:=False, so the required columns get a value
    ''' and the nullable ones stay Nothing. The object initializer runs the property setters, so
    ''' change notifications fire, but the new object stays detached until a caller adds it to a
    ''' context.
    ''' </summary>
    Public Shared Function CreateFamilyPaymentPlan(id As Integer, familyID As Integer, numberOfPayments As Integer, [void] As Boolean) As FamilyPaymentPlan
        Dim familyPaymentPlan As New FamilyPaymentPlan With {.ID = id, .FamilyID = familyID, .NumberOfPayments = numberOfPayments, .Void = [void]}
        Return familyPaymentPlan
    End Function

    ''' <summary>
    ''' ID is the entity key. This is the only setter here that compares before reporting. Assigning
    ''' the key it already holds, such as ID = 5 when ID is 5, raises no notification. That matters
    ''' because Entity Framework rejects key changes on a tracked entity that is not in the Added
    ''' state.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMember()>
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(value As Integer)
            If Me._ID <> value Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMember()>
    Public Property FamilyID() As Integer
        Get
            Return Me._FamilyID
        End Get
        Set(value As Integer)
            ' FamilyID reports on every assignment, even when the value is unchanged, so an
            ' identical write still passes through the change-tracking notifications.
            Me.ReportPropertyChanging("FamilyID")
            Me._FamilyID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FamilyID")
        End Set
    End Property
    Private _FamilyID As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property CreationDate() As Global.System.Nullable(Of Date)
        Get
            Return Me._CreationDate
        End Get
        Set(value As Global.System.Nullable(Of Date))
            Me.ReportPropertyChanging("CreationDate")
            Me._CreationDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("CreationDate")
        End Set
    End Property
    Private _CreationDate As Global.System.Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property Description() As String
        Get
            Return Me._Description
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("Description")
            ' The second argument True is the isNullable flag, so Nothing is stored as given. With
            ' False, SetValidValue would throw on Nothing.
            Me._Description = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Description")
        End Set
    End Property
    Private _Description As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property TotalAmount() As Global.System.Nullable(Of Decimal)
        Get
            Return Me._TotalAmount
        End Get
        Set(value As Global.System.Nullable(Of Decimal))
            Me.ReportPropertyChanging("TotalAmount")
            ' SetValidValue returns a nullable value unchanged, so Nothing means no amount and no
            ' range or sign check is applied.
            Me._TotalAmount = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("TotalAmount")
        End Set
    End Property
    Private _TotalAmount As Global.System.Nullable(Of Decimal)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMember()>
    Public Property EffectiveDate() As Global.System.Nullable(Of Date)
        Get
            Return Me._EffectiveDate
        End Get
        Set(value As Global.System.Nullable(Of Date))
            Me.ReportPropertyChanging("EffectiveDate")
            Me._EffectiveDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EffectiveDate")
        End Set
    End Property
    Private _EffectiveDate As Global.System.Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMember()>
    Public Property NumberOfPayments() As Integer
        Get
            Return Me._NumberOfPayments
        End Get
        Set(value As Integer)
            Me.ReportPropertyChanging("NumberOfPayments")
            Me._NumberOfPayments = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("NumberOfPayments")
        End Set
    End Property
    Private _NumberOfPayments As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMember()>
    Public Property [Void]() As Boolean
        Get
            Return Me._Void
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("Void")
            Me._Void = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Void")
        End Set
    End Property
    Private _Void As Boolean

    ''' <summary>
    ''' Looks up the EntityReference on each call. The relationship string is the attribute's
    ''' namespace and relationship name joined by a dot, and the role Family must match the model,
    ''' or the lookup fails. The getter gives Nothing when no Family is loaded or attached.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFamilyPaymentPlan_tblFamily", "Family")>
    Public Property tblFamily() As Family
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblFamilyPaymentPlan_tblFamily", "Family").Value
        End Get
        Set(value As Family)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblFamilyPaymentPlan_tblFamily", "Family").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property tblFamilyReference() As EntityReference(Of Family)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Family)("CAREData.FK_tblFamilyPaymentPlan_tblFamily", "Family")
        End Get
        Set(value As EntityReference(Of Family))
            ' A Nothing reference is ignored. Otherwise the supplied EntityReference is bound into
            ' the RelationshipManager, which is the path a reference set through this DataMember
            ' during deserialization takes.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Family)("CAREData.FK_tblFamilyPaymentPlan_tblFamily", "Family", value)
            End If
        End Set
    End Property
End Class
