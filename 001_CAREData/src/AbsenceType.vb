' AbsenceType is an Entity Framework entity for kinds of absence. It holds a Byte ID key, a
' required Name, an optional Code, the Excused and Inactive flags, and the ChildAbsence rows that
' refer to it. Each scalar setter reports the change to the change tracker before and after it
' stores the value. StructuralObject.SetValidValue enforces the nullability that the attribute
' declares. DataContract with IsReference keeps shared objects as references, so the back-links
' from ChildAbsences serialize without looping.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

'''<summary>
''' No Metadata Documentation available.
'''</summary>
<Serializable()> _
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="AbsenceType"), Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=True)> _
Public Class AbsenceType
    Inherits EntityObject

#Region "Factory Method"

    '''<summary>
    ''' Create a new AbsenceType object.
    '''</summary>
    '''<param name="name">Initial value of the Name property.</param>
    '''<param name="excused">Initial value of the Excused property.</param>
    '''<param name="inactive">Initial value of the Inactive property.</param>
    Public Shared Function CreateAbsenceType(ByVal id As Byte, ByVal name As String, ByVal excused As Boolean, ByVal inactive As Boolean) As AbsenceType
        ' The factory sets only the non-nullable columns. Code is not a parameter, so it stays
        ' Nothing until assigned.
        Dim absenceType As New AbsenceType()
        absenceType.ID = id
        absenceType.Name = name
        absenceType.Excused = excused
        absenceType.Inactive = inactive
        Return absenceType
    End Function

#End Region
#Region "Primitive Properties"

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property ID() As Byte
        Get
            Return _ID
        End Get
        Set(ByVal value As Byte)
            ' Assigning the key its current value returns without notifying. On a new object,
            ' where _ID is 0, CreateAbsenceType(0, ...) raises no ID events. For an entity the
            ' context tracks as unchanged or modified, ReportPropertyChanging raises an error on
            ' any real key change.
            If _ID <> value Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Byte storage limits absence type keys to 0 through 255.
    ''' </summary>
    Private _ID As Byte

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
            ' False marks Name as required, so Nothing makes SetValidValue throw
            ' ConstraintException. ReportPropertyChanging has already run by then, and the field
            ' keeps its old value.
            _Name = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)> _
    <DataMemberAttribute()> _
    Public Property Code() As String
        Get
            Return _Code
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Code")
            ' True lets Code be cleared to Nothing, matching IsNullable:=True on its attribute.
            _Code = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Code")
        End Set
    End Property
    Private _Code As String

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property Excused() As Boolean
        Get
            Return _Excused
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("Excused")
            _Excused = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Excused")
        End Set
    End Property
    Private _Excused As Boolean

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)> _
    <DataMemberAttribute()> _
    Public Property Inactive() As Boolean
        Get
            Return _Inactive
        End Get
        Set(ByVal value As Boolean)
            ReportPropertyChanging("Inactive")
            _Inactive = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Inactive")
        End Set
    End Property
    Private _Inactive As Boolean

#End Region
#Region "Navigation Properties"

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblChildAbsence_tlkpAbsenceType", "tblChildAbsence")> _
    Public Property ChildAbsences() As EntityCollection(Of ChildAbsence)
        Get
            ' Returns the RelationshipManager's collection for the tblChildAbsence end of
            ' FK_tblChildAbsence_tlkpAbsenceType. Adding or removing a ChildAbsence here changes
            ' which absence type that row is linked to.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ChildAbsence)("CAREData.FK_tblChildAbsence_tlkpAbsenceType", "tblChildAbsence")
        End Get
        Set(ByVal value As EntityCollection(Of ChildAbsence))
            ' Nothing is ignored and the existing collection is kept. A non-null collection is
            ' attached through InitializeRelatedCollection, which is how a deserialized collection
            ' gets connected.
            If Not value Is Nothing Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ChildAbsence)("CAREData.FK_tblChildAbsence_tlkpAbsenceType", "tblChildAbsence", value)
            End If
        End Set
    End Property

#End Region

End Class
