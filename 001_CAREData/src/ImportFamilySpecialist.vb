' Defines an Entity Framework entity linking a family identifier to a specialist number, with a
' Boolean marking the link as primary, keyed by its own integer ID. Each setter wraps
' SetValidValue in the ReportPropertyChanging/ReportPropertyChanged pair so the EntityObject
' change tracker records edits. Only the key setter skips unchanged values. The factory fills all
' four columns, every one of which is declared non-nullable.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ImportFamilySpecialist")>
<Serializable()>
<DataContractAttribute(IsReference:=True)>
Public Class ImportFamilySpecialist
    Inherits EntityObject

    ''' <summary>
    ''' Every column is required, so the instance comes back fully populated. A Nothing
    ''' familyUniqueID throws from the setter, and no instance is returned.
    ''' </summary>
    Public Shared Function CreateImportFamilySpecialist(id As Integer, familyUniqueID As String, specialistID As Integer, [primary] As Boolean) As ImportFamilySpecialist
        Dim importFamilySpecialist As New ImportFamilySpecialist
        importFamilySpecialist.ID = id
        importFamilySpecialist.FamilyUniqueID = familyUniqueID
        importFamilySpecialist.SpecialistID = specialistID
        importFamilySpecialist.Primary = [primary]
        Return importFamilySpecialist
    End Function

#Region "Primitive Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set
            ' Skips notification when the value is unchanged; a new instance starts at 0, so id 0
            ' produces no change events while id 3 produces one pair.
            If _ID <> value Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property FamilyUniqueID() As String
        Get
            Return _FamilyUniqueID
        End Get
        Set
            ReportPropertyChanging("FamilyUniqueID")
            _FamilyUniqueID = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("FamilyUniqueID")
        End Set
    End Property
    Private _FamilyUniqueID As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property SpecialistID() As Integer
        Get
            Return _SpecialistID
        End Get
        Set
            ReportPropertyChanging("SpecialistID")
            ' A plain Integer with no relation declared in this class, so any number, including 0
            ' or a negative, is stored as given.
            _SpecialistID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SpecialistID")
        End Set
    End Property
    Private _SpecialistID As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property [Primary]() As Boolean
        Get
            Return _Primary
        End Get
        Set
            ReportPropertyChanging("Primary")
            ' A non-nullable Boolean that defaults to False; nothing here ensures a single primary
            ' specialist per family identifier.
            _Primary = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Primary")
        End Set
    End Property
    Private _Primary As Boolean

#End Region

End Class
