' Maps one row of the CAREData entity FamilyNOA_TALREVAN_ST106_Denied onto an Entity Framework
' EntityObject. The row holds a key, a FamilyNOAID value, nullable provider name, address and type
' fields, and a navigation to a FamilyNOA. Callers build an instance with the shared factory,
' which fills the two non-nullable integers, then set the other fields through properties. Each
' scalar setter runs the same sequence: partial Changing hook, ReportPropertyChanging, store
' through StructuralObject.SetValidValue, ReportPropertyChanged, then the partial Changed hook, so
' the change tracker sees each write. The navigation properties have no backing field and go
' through the entity's RelationshipManager.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' EdmEntityType ties the class to the conceptual model type of that name. DataContract with
''' IsReference True makes the serializer write a shared object once and refer back to it, so a
''' graph that reaches the same entity twice does not repeat it.
''' </summary>
<EdmEntityType(NamespaceName:="CAREData", Name:="FamilyNOA_TALREVAN_ST106_Denied")>
<Serializable()>
<DataContract(IsReference:=True)>
Public Class FamilyNOA_TALREVAN_ST106_Denied
    Inherits EntityObject
    ''' <summary>
    ''' Sets only the columns marked IsNullable False; every provider string and ProviderTypeID
    ''' stays Nothing until assigned. Example: CreateFamilyNOA_TALREVAN_ST106_Denied(5, 12) returns
    ''' an entity with key 5 and FamilyNOAID 12. Because it goes through the setters, the change
    ''' notifications fire here as well.
    ''' </summary>
    Public Shared Function CreateFamilyNOA_TALREVAN_ST106_Denied(familyNOAST106DeniedID As Integer, familyNOAID As Integer) As FamilyNOA_TALREVAN_ST106_Denied

        Dim newDenied As New FamilyNOA_TALREVAN_ST106_Denied()

        newDenied.FamilyNOAST106DeniedID = familyNOAST106DeniedID
        newDenied.FamilyNOAID = familyNOAID

        Return newDenied

    End Function

    ''' <summary>
    ''' Entity key property. The setter compares first, so reassigning the current value is a no-op
    ''' with no hooks or notifications; the other scalar setters in this class have no such check.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Overloads Property FamilyNOAST106DeniedID() As Integer
        Get
            Return _FamilyNOAST106DeniedID
        End Get
        Set(ByVal value As Integer)
            If _FamilyNOAST106DeniedID <> value Then
                OnFamilyNOAST106DeniedIDChanging(value)
                ReportPropertyChanging("FamilyNOAST106DeniedID")
                _FamilyNOAST106DeniedID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("FamilyNOAST106DeniedID")
                OnFamilyNOAST106DeniedIDChanged()
            End If
        End Set
    End Property
    ''' <summary>
    ''' Backing field for the key. It stays at the Integer default 0 when an instance is made with
    ''' New instead of the factory.
    ''' </summary>
    Private _FamilyNOAST106DeniedID As Integer
    Partial Private Sub OnFamilyNOAST106DeniedIDChanging(value As Integer)
    End Sub
    Partial Private Sub OnFamilyNOAST106DeniedIDChanged()
    End Sub

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Overloads Property FamilyNOAID() As Integer
        Get
            Return _FamilyNOAID
        End Get
        Set(ByVal value As Integer)
            ' FamilyNOAID has no equality guard, so hooks and notifications run on every
            ' assignment, even of the same value.
            OnFamilyNOAIDChanging(value)
            ReportPropertyChanging("FamilyNOAID")
            _FamilyNOAID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyNOAID")
            OnFamilyNOAIDChanged()
        End Set
    End Property
    ''' <summary>
    ''' FamilyNOAID is a plain column. Nothing in this class copies it to or from tlnkFamilyNOA, so
    ''' the two are set separately.
    ''' </summary>
    Private _FamilyNOAID As Integer
    Partial Private Sub OnFamilyNOAIDChanging(value As Integer)
    End Sub
    Partial Private Sub OnFamilyNOAIDChanged()
    End Sub

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Overloads Property ProviderName() As String
        Get
            Return _ProviderName
        End Get
        Set(ByVal value As String)
            OnProviderNameChanging(value)
            ReportPropertyChanging("ProviderName")
            ' The True argument tells SetValidValue that the column is nullable, so Nothing is
            ' stored as is rather than rejected. The same call shape repeats for each provider
            ' string below.
            _ProviderName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProviderName")
            OnProviderNameChanged()
        End Set
    End Property
    Private _ProviderName As String
    Partial Private Sub OnProviderNameChanging(value As String)
    End Sub
    Partial Private Sub OnProviderNameChanged()
    End Sub

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Overloads Property ProviderAddress1() As String
        Get
            Return _ProviderAddress1
        End Get
        Set(ByVal value As String)
            OnProviderAddress1Changing(value)
            ReportPropertyChanging("ProviderAddress1")
            _ProviderAddress1 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProviderAddress1")
            OnProviderAddress1Changed()
        End Set
    End Property
    Private _ProviderAddress1 As String
    Partial Private Sub OnProviderAddress1Changing(value As String)
    End Sub
    Partial Private Sub OnProviderAddress1Changed()
    End Sub

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Overloads Property ProviderAddress2() As String
        Get
            Return _ProviderAddress2
        End Get
        Set(ByVal value As String)
            OnProviderAddress2Changing(value)
            ReportPropertyChanging("ProviderAddress2")
            _ProviderAddress2 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProviderAddress2")
            OnProviderAddress2Changed()
        End Set
    End Property
    Private _ProviderAddress2 As String
    Partial Private Sub OnProviderAddress2Changing(value As String)
    End Sub
    Partial Private Sub OnProviderAddress2Changed()
    End Sub

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Overloads Property ProviderCity() As String
        Get
            Return _ProviderCity
        End Get
        Set(ByVal value As String)
            OnProviderCityChanging(value)
            ReportPropertyChanging("ProviderCity")
            _ProviderCity = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProviderCity")
            OnProviderCityChanged()
        End Set
    End Property
    Private _ProviderCity As String
    Partial Private Sub OnProviderCityChanging(value As String)
    End Sub
    Partial Private Sub OnProviderCityChanged()
    End Sub

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Overloads Property ProviderState() As String
        Get
            Return _ProviderState
        End Get
        Set(ByVal value As String)
            OnProviderStateChanging(value)
            ReportPropertyChanging("ProviderState")
            _ProviderState = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProviderState")
            OnProviderStateChanged()
        End Set
    End Property
    Private _ProviderState As String
    Partial Private Sub OnProviderStateChanging(value As String)
    End Sub
    Partial Private Sub OnProviderStateChanged()
    End Sub

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Overloads Property ProviderZipCode() As String
        Get
            Return _ProviderZipCode
        End Get
        Set(ByVal value As String)
            OnProviderZipCodeChanging(value)
            ReportPropertyChanging("ProviderZipCode")
            _ProviderZipCode = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("ProviderZipCode")
            OnProviderZipCodeChanged()
        End Set
    End Property
    Private _ProviderZipCode As String
    Partial Private Sub OnProviderZipCodeChanging(value As String)
    End Sub
    Partial Private Sub OnProviderZipCodeChanged()
    End Sub

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Overloads Property ProviderTypeID() As Nullable(Of Integer)
        Get
            Return _ProviderTypeID
        End Get
        Set(ByVal value As Nullable(Of Integer))
            OnProviderTypeIDChanging(value)
            ReportPropertyChanging("ProviderTypeID")
            _ProviderTypeID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProviderTypeID")
            OnProviderTypeIDChanged()
        End Set
    End Property
    Private _ProviderTypeID As Nullable(Of Integer)
    Partial Private Sub OnProviderTypeIDChanging(value As Nullable(Of Integer))
    End Sub
    Partial Private Sub OnProviderTypeIDChanged()
    End Sub

    ''' <summary>
    ''' XmlIgnore and SoapIgnore drop this navigation from XML and SOAP serialization, while
    ''' DataMember keeps it in DataContract serialization.
    ''' </summary>
    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tlnkFamilyNOA_TALREVAN_ST106_Denied_tlnkFamilyNOA", "tlnkFamilyNOA")>
    Public Property tlnkFamilyNOA() As FamilyNOA
        Get
            ' Finds the reference end by the namespace-qualified relationship name and the target
            ' role tlnkFamilyNOA. Value is Nothing when no FamilyNOA is related or loaded.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST106_Denied_tlnkFamilyNOA", "tlnkFamilyNOA").Value
        End Get
        Set(ByVal value As FamilyNOA)
            ' Writing Value lets the relationship manager record the new association; assigning
            ' Nothing removes it.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST106_Denied_tlnkFamilyNOA", "tlnkFamilyNOA").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Exposes the EntityReference itself so callers can check or load the related FamilyNOA.
    ''' Browsable False hides it from designers and property grids.
    ''' </summary>
    <Browsable(False)>
    <DataMember()>
    Public Property tlnkFamilyNOAReference() As EntityReference(Of FamilyNOA)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST106_Denied_tlnkFamilyNOA", "tlnkFamilyNOA")
        End Get
        Set(ByVal value As EntityReference(Of FamilyNOA))
            ' Nothing is ignored, so a null assignment leaves the current reference in place. A
            ' non-null reference, such as one produced by deserialization, is passed to
            ' InitializeRelatedReference to become this entity's end of the relationship.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST106_Denied_tlnkFamilyNOA", "tlnkFamilyNOA", value)
            End If
        End Set
    End Property

End Class
