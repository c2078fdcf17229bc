' Defines an Entity Framework entity for the CAREData model type of the same name. Each row
' carries its own integer key, a required FamilyNOAID, optional provider name and address strings,
' and an optional ProviderTypeID. Every scalar setter wraps its field write in
' ReportPropertyChanging and ReportPropertyChanged, so the change tracker of an attached
' ObjectContext records the edit. The tlnkFamilyNOA and tlnkFamilyNOAReference properties both
' reach the parent FamilyNOA through the RelationshipManager, using one association name and one
' role name.
Imports System
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' EdmEntityTypeAttribute ties this class to the CAREData model type by name, so the Name argument
''' must keep matching the model. DataContract with IsReference set to true makes
''' DataContractSerializer write a shared object once and refer back to it, rather than copying it
''' each time it appears in a graph.
''' </summary>
<Serializable(), System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyNOA_ELRATIA_ST106_Denied"), DataContractAttribute(IsReference:=true)> _
Public Class FamilyNOA_ELRATIA_ST106_Denied
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject

    '''<summary>
    '''Create a new FamilyNOA_ELRATIA_ST106_Denied object.
    '''</summary>
    '''<param name="familyNOAST106DeniedID">Initial value of the FamilyNOAST106DeniedID property.</param>
    '''<param name="familyNOAID">Initial value of the FamilyNOAID property.</param>
    Public Shared Function CreateFamilyNOA_ELRATIA_ST106_Denied(ByVal familyNOAST106DeniedID As Integer, ByVal familyNOAID As Integer) As FamilyNOA_ELRATIA_ST106_Denied
        ' The factory takes only the two non-nullable columns, and every other value starts as
        ' Nothing. Both assignments go through the property setters, so change notifications fire
        ' just as they would for a later edit. Example: CreateFamilyNOA_ELRATIA_ST106_Denied(5,
        ' 12) gives FamilyNOAST106DeniedID 5, FamilyNOAID 12, ProviderName Nothing and
        ' ProviderTypeID Nothing.
        Dim newDenied As FamilyNOA_ELRATIA_ST106_Denied = New FamilyNOA_ELRATIA_ST106_Denied()
        newDenied.FamilyNOAST106DeniedID = familyNOAST106DeniedID
        newDenied.FamilyNOAID = familyNOAID
        Return newDenied
    End Function

    ''' <summary>
    ''' This is the only entity key, so Entity Framework matches tracked and stored rows by this
    ''' value alone. Because FamilyNOAID is not part of the key, the model lets several rows share
    ''' one FamilyNOAID.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false), DataMemberAttribute()> _
    Public Property FamilyNOAST106DeniedID() As Integer
        Get
            Return _FamilyNOAST106DeniedID
        End Get
        Set(ByVal value As Integer)
            ' The setter reports only when the value differs, so code can reassign the current key
            ' without a notification. Entity Framework refuses a real key change on a tracked
            ' entity. Example: a new object holds 0, so assigning 0 does nothing, while assigning
            ' 5 reports and stores 5.
            If (_FamilyNOAST106DeniedID <> value) Then
                ReportPropertyChanging("FamilyNOAST106DeniedID")
                _FamilyNOAST106DeniedID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("FamilyNOAST106DeniedID")
            End If
        End Set
    End Property
    Private _FamilyNOAST106DeniedID As Integer

    <EdmScalarPropertyAttribute(IsNullable:=false), DataMemberAttribute()> _
    Public Property FamilyNOAID() As Integer
        Get
            Return _FamilyNOAID
        End Get
        Set(ByVal value As Integer)
            ' Unlike the key, this setter has no equality check, so assigning the value it already
            ' holds still raises both notifications.
            ReportPropertyChanging("FamilyNOAID")
            _FamilyNOAID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyNOAID")
        End Set
    End Property
    Private _FamilyNOAID As Integer

    <EdmScalarPropertyAttribute(IsNullable:=true), DataMemberAttribute()> _
    Public Property ProviderName() As String
        Get
            Return _ProviderName
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ProviderName")
            ' The True argument declares the column nullable, so Nothing is stored as is. Every
            ' provider string property below uses the same call.
            _ProviderName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProviderName")
        End Set
    End Property
    Private _ProviderName As String

    <EdmScalarPropertyAttribute(IsNullable:=true), DataMemberAttribute()> _
    Public Property ProviderAddress1() As String
        Get
            Return _ProviderAddress1
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ProviderAddress1")
            _ProviderAddress1 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProviderAddress1")
        End Set
    End Property
    Private _ProviderAddress1 As String

    <EdmScalarPropertyAttribute(IsNullable:=true), DataMemberAttribute()> _
    Public Property ProviderAddress2() As String
        Get
            Return _ProviderAddress2
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ProviderAddress2")
            _ProviderAddress2 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProviderAddress2")
        End Set
    End Property
    Private _ProviderAddress2 As String

    <EdmScalarPropertyAttribute(IsNullable:=true), DataMemberAttribute()> _
    Public Property ProviderCity() As String
        Get
            Return _ProviderCity
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ProviderCity")
            _ProviderCity = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProviderCity")
        End Set
    End Property
    Private _ProviderCity As String

    <EdmScalarPropertyAttribute(IsNullable:=true), DataMemberAttribute()> _
    Public Property ProviderState() As String
        Get
            Return _ProviderState
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ProviderState")
            _ProviderState = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProviderState")
        End Set
    End Property
    Private _ProviderState As String

    <EdmScalarPropertyAttribute(IsNullable:=true), DataMemberAttribute()> _
    Public Property ProviderZipCode() As String
        Get
            Return _ProviderZipCode
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("ProviderZipCode")
            _ProviderZipCode = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProviderZipCode")
        End Set
    End Property
    Private _ProviderZipCode As String

    <EdmScalarPropertyAttribute(IsNullable:=true), DataMemberAttribute()> _
    Public Property ProviderTypeID() As Global.System.Nullable(Of Integer)
        Get
            Return _ProviderTypeID
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            ReportPropertyChanging("ProviderTypeID")
            ' Nothing passes through unchanged, because the nullable Integer column lets a row
            ' have no provider type.
            _ProviderTypeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProviderTypeID")
        End Set
    End Property
    Private _ProviderTypeID As Global.System.Nullable(Of Integer)

    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep the parent out of XML and SOAP serialization, while DataMember
    ''' still includes it for DataContractSerializer.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOA_ELRATIA_ST106_Denied_tlnkFamilyNOA", "tlnkFamilyNOA")> _
    Public Property tlnkFamilyNOA() As FamilyNOA
        Get
            ' The getter returns the Value of the related reference, which is Nothing when the
            ' parent has not been loaded or attached. The association and role strings must match
            ' those in the setter and in tlnkFamilyNOAReference.
            Return CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_ELRATIA_ST106_Denied_tlnkFamilyNOA", "tlnkFamilyNOA").Value
        End Get
        Set(ByVal value As FamilyNOA)
            CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_ELRATIA_ST106_Denied_tlnkFamilyNOA", "tlnkFamilyNOA").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()> _
    Public Property tlnkFamilyNOAReference() As System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of FamilyNOA)
        Get
            Return CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_ELRATIA_ST106_Denied_tlnkFamilyNOA", "tlnkFamilyNOA")
        End Get
        Set(ByVal value As System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of FamilyNOA))
            ' A Nothing reference is ignored and the current one stays in place. A non-null
            ' reference is passed to InitializeRelatedReference, which connects it to this
            ' entity's RelationshipManager.
            If Not value Is Nothing Then
                CType(Me, System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_ELRATIA_ST106_Denied_tlnkFamilyNOA", "tlnkFamilyNOA", value)
            End If
        End Set
    End Property

End Class
