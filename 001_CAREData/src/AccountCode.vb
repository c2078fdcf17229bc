' AccountCode is an Entity Framework entity that pairs a required Name with integer ProviderID and
' ProgramID values under an integer ID key, and links to one Program and one Provider through
' named relationships. Every scalar write goes through ReportPropertyChanging,
' StructuralObject.SetValidValue and ReportPropertyChanged, so the change tracker records it. Each
' relationship is exposed twice: once as the related object and once as the EntityReference that
' holds it. Both read the same RelationshipManager entry, so a write through one is seen through
' the other.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

'''<summary>
''' No Metadata Documentation available.
'''</summary>
<Serializable()> _
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="AccountCode"), Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=True)> _
Public Class AccountCode
    Inherits EntityObject

#Region "Factory Method"

    '''<summary>
    ''' Create a new AccountCode object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="providerID">Initial value of the ProviderID property.</param>
    '''<param name="programID">Initial value of the ProgramID property.</param>
    '''<param name="name">Initial value of the Name property.</param>
    Public Shared Function CreateAccountCode(ByVal id As Integer, ByVal providerID As Integer, ByVal programID As Integer, ByVal name As String) As AccountCode
        ' CreateAccountCode sets all four non-nullable columns, including both ID values. It does
        ' not set Program or Provider, so those navigation properties stay empty until they are
        ' assigned or loaded.
        Dim accountCode As New AccountCode()
        accountCode.ID = id
        accountCode.ProviderID = providerID
        accountCode.ProgramID = programID
        accountCode.Name = name
        Return accountCode
    End Function

#End Region
#Region "Primitive Properties"

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(ByVal value As Integer)
            ' Only a different key value triggers the change notifications. The ProviderID and
            ' ProgramID setters below report every assignment, even an unchanged one.
            If _ID <> value Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property ProviderID() As Integer
        Get
            Return _ProviderID
        End Get
        Set(ByVal value As Integer)
            ReportPropertyChanging("ProviderID")
            _ProviderID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProviderID")
        End Set
    End Property
    Private _ProviderID As Integer

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property ProgramID() As Integer
        Get
            Return _ProgramID
        End Get
        Set(ByVal value As Integer)
            ReportPropertyChanging("ProgramID")
            _ProgramID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProgramID")
        End Set
    End Property
    Private _ProgramID As Integer

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Name")
            ' A Nothing Name makes SetValidValue throw ConstraintException after
            ' ReportPropertyChanging has already run, so _Name keeps its previous value.
            _Name = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String

#End Region
#Region "Navigation Properties"

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpAccountCode_tblProgram", "Program")> _
    Public Property Program() As Program
        Get
            ' Reads Value from the EntityReference for the Program end of
            ' FK_tlkpAccountCode_tblProgram. It can be Nothing when the related Program has not
            ' been loaded or attached.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tlkpAccountCode_tblProgram", "Program").Value
        End Get
        Set(ByVal value As Program)
            ' Assigning a Program, or Nothing, goes through the same EntityReference, so the
            ' relationship manager records the new link or its removal.
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tlkpAccountCode_tblProgram", "Program").Value = value
        End Set
    End Property

    ''' <summary>
    ''' Browsable False keeps this property out of designer property grids. DataMember still
    ''' includes it in data contract serialization.
    ''' </summary>
    <BrowsableAttribute(False), DataMemberAttribute()> _
    Public Property ProgramReference() As EntityReference(Of Program)
        Get
            ' Returning the EntityReference lets callers check IsLoaded, call Load or read
            ' EntityKey without touching the Program object itself.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tlkpAccountCode_tblProgram", "Program")
        End Get
        Set(ByVal value As EntityReference(Of Program))
            ' Nothing is ignored. A non-null reference is attached with
            ' InitializeRelatedReference, which is how a deserialized EntityReference gets
            ' connected to this entity.
            If Not value Is Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Program)("CAREData.FK_tlkpAccountCode_tblProgram", "Program", value)
            End If
        End Set
    End Property

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpAccountCode_tblProvider", "Provider")> _
    Public Property Provider() As Provider
        Get
            ' The Provider pair repeats the Program pattern against
            ' FK_tlkpAccountCode_tblProvider. ProviderID is a separate scalar, and this getter
            ' does not read it.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tlkpAccountCode_tblProvider", "Provider").Value
        End Get
        Set(ByVal value As Provider)
            DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tlkpAccountCode_tblProvider", "Provider").Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()> _
    Public Property ProviderReference() As EntityReference(Of Provider)
        Get
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tlkpAccountCode_tblProvider", "Provider")
        End Get
        Set(ByVal value As EntityReference(Of Provider))
            If Not value Is Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Provider)("CAREData.FK_tlkpAccountCode_tblProvider", "Provider", value)
            End If
        End Set
    End Property

#End Region

End Class
