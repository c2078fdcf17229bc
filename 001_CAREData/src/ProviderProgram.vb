' Maps a link row joining one provider to one program as an Entity Framework entity. The row has
' its own integer key and nullable entry/update audit fields. The shared factory fills the key and
' both required IDs, and each scalar setter brackets its write with ReportPropertyChanging and
' ReportPropertyChanged for the change tracker. Program and Provider navigation pairs read and
' write through the RelationshipManager: the plain property gives the related entity and the
' Reference property gives the EntityReference. Nothing here stops two rows from carrying the same
' ProviderID and ProgramID.
Option Strict Off

Imports System
Imports System.ComponentModel
Imports System.Data.Entity
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses

Imports System.Runtime.Serialization
Imports System.Xml.Serialization


''' <summary>
''' Binds the class to the model type CAREData.ProviderProgram. IsReference:=True lets DataContract
''' serialization handle the same Provider or Program appearing more than once.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ProviderProgram")> _
<Serializable()> _
<DataContractAttribute(IsReference:=True)> _
Public Class ProviderProgram
    Inherits EntityObject

    ''' <summary>
    ''' Fills exactly the three non-nullable members. The audit fields stay Nothing until set.
    ''' </summary>
    Public Shared Function CreateProviderProgram(id As Integer, providerID As Integer, programID As Integer) As ProviderProgram
        Dim newProviderProgram As ProviderProgram = New ProviderProgram()
        newProviderProgram.ID = id
        newProviderProgram.ProviderID = providerID
        newProviderProgram.ProgramID = programID
        Return newProviderProgram
    End Function

    ''' <summary>
    ''' Entity key. The equality check skips notifications on an unchanged value, since the change
    ''' tracker rejects a new key on a tracked entity.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            If (_ID <> value) Then
                ReportPropertyChanging("ID")
                ' The original value must be reported before this write for the tracker to record
                ' it.
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    <EdmScalarPropertyAttribute(IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property ProviderID() As Integer
        Get
            Return _ProviderID
        End Get
        Set(value As Integer)
            ' No equality check here, so assigning the same ProviderID to a tracked entity can
            ' still mark it modified.
            ReportPropertyChanging("ProviderID")
            _ProviderID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProviderID")
        End Set
    End Property
    Private _ProviderID As Integer

    <EdmScalarPropertyAttribute(IsNullable:=False)> _
    <DataMemberAttribute()> _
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
    Private _ProgramID As Integer

    ''' <summary>
    ''' Audit columns are nullable and nothing in this class fills them; callers set them before
    ''' saving if wanted.
    ''' </summary>
    <EdmScalarPropertyAttribute(IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property UpdateUserID() As Nullable(Of Integer)
        Get
            Return _UpdateUserID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("UpdateUserID")
            _UpdateUserID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UpdateUserID")
        End Set
    End Property
    Private _UpdateUserID As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property UpdateDate() As Nullable(Of Date)
        Get
            Return _UpdateDate
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("UpdateDate")
            _UpdateDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UpdateDate")
        End Set
    End Property
    Private _UpdateDate As Nullable(Of Date)

    <EdmScalarPropertyAttribute(IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property EntryUserID() As Nullable(Of Integer)
        Get
            Return _EntryUserID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("EntryUserID")
            _EntryUserID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EntryUserID")
        End Set
    End Property
    Private _EntryUserID As Nullable(Of Integer)

    <EdmScalarPropertyAttribute(IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property EntryDate() As Nullable(Of Date)
        Get
            Return _EntryDate
        End Get
        Set(value As Nullable(Of Date))
            ReportPropertyChanging("EntryDate")
            _EntryDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EntryDate")
        End Set
    End Property
    Private _EntryDate As Nullable(Of Date)


    ''' <summary>
    ''' XmlIgnore and SoapIgnore drop the related Program from XML and SOAP output, while DataMember
    ''' keeps it for DataContract. The getter yields Nothing when no Program is related or it has
    ''' not been loaded.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    <SoapIgnoreAttribute()> _
    <DataMemberAttribute()> _
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkProviderProgram_tblProgram", "Program")> _
    Public Property Program() As Program
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tlnkProviderProgram_tblProgram", "Program").Value
        End Get
        Set(value As Program)
            ' Assigning Nothing clears the relationship; assigning a Program replaces the current
            ' one.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tlnkProviderProgram_tblProgram", "Program").Value = value
        End Set
    End Property
    ''' <summary>
    ''' Exposes the EntityReference for Load, IsLoaded or EntityKey; it is hidden from designer
    ''' property grids.
    ''' </summary>
    <BrowsableAttribute(False)> _
    <DataMemberAttribute()> _
    Public Property ProgramReference() As EntityReference(Of Program)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tlnkProviderProgram_tblProgram", "Program")
        End Get
        Set(value As EntityReference(Of Program))
            ' A Nothing assignment leaves the current reference untouched. A non-null one is
            ' attached under the same relationship and role strings as the getter, which must
            ' match the model.
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Program)("CAREData.FK_tlnkProviderProgram_tblProgram", "Program", value)
            End If
        End Set
    End Property


    ''' <summary>
    ''' Navigation to the linked Provider. It follows the same rules as Program: XML and SOAP ignore
    ''' it, and its Value is Nothing when unrelated or not loaded.
    ''' </summary>
    <XmlIgnoreAttribute()> _
    <SoapIgnoreAttribute()> _
    <DataMemberAttribute()> _
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkProviderProgram_tblProvider", "Provider")> _
    Public Property Provider() As Provider
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tlnkProviderProgram_tblProvider", "Provider").Value
        End Get
        Set(value As Provider)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tlnkProviderProgram_tblProvider", "Provider").Value = value
        End Set
    End Property
    ''' <summary>
    ''' EntityReference for the provider relationship; its relationship string must match the
    ''' attribute on Provider above.
    ''' </summary>
    <BrowsableAttribute(False)> _
    <DataMemberAttribute()> _
    Public Property ProviderReference() As EntityReference(Of Provider)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Provider)("CAREData.FK_tlnkProviderProgram_tblProvider", "Provider")
        End Get
        Set(value As EntityReference(Of Provider))
            ' Nothing is ignored. Otherwise the reference is attached under the provider
            ' relationship and role names.
            If (value IsNot Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Provider)("CAREData.FK_tlnkProviderProgram_tblProvider", "Provider", value)
            End If
        End Set
    End Property

End Class
