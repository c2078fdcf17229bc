' Holds four nullable integer permission values, for view, add, edit and delete, as an Entity
' Framework complex type with no key property and no factory. Each setter validates the value and
' reports the change before and after the field write.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

<Serializable()>
<EdmComplexType(NamespaceName:="CAREData", Name:="FamilyProvidersRestrictedRights")>
<DataContract(IsReference:=True)>
Public Class FamilyProvidersRestrictedRights
    Inherits ComplexObject

#Region "Primitive Properties"

    ''' <summary>
    ''' The value is Int32? rather than Boolean, and this class does not interpret the number.
    ''' Nothing stays distinct from 0, so callers must decide how to treat a missing value.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property CanView As Int32?
        Get
            Return _CanView
        End Get
        Set
            ReportPropertyChanging("CanView")
            _CanView = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CanView")
        End Set
    End Property
    Private _CanView As Int32?

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property CanAdd As Int32?
        Get
            Return _CanAdd
        End Get
        Set
            ReportPropertyChanging("CanAdd")
            _CanAdd = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CanAdd")
        End Set
    End Property
    Private _CanAdd As Int32?

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property CanEdit As Int32?
        Get
            Return _CanEdit
        End Get
        Set
            ReportPropertyChanging("CanEdit")
            _CanEdit = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CanEdit")
        End Set
    End Property
    Private _CanEdit As Int32?

    ''' <summary>
    ''' CanDelete is independent of the other three values; this class enforces no relationship
    ''' among them.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property CanDelete As Int32?
        Get
            Return _CanDelete
        End Get
        Set
            ReportPropertyChanging("CanDelete")
            _CanDelete = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("CanDelete")
        End Set
    End Property
    Private _CanDelete As Int32?

#End Region

End Class
