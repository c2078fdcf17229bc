Option Strict On
Option Explicit On

Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

#Region "Entities"

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ProgramGroup"),
Serializable(),
DataContractAttribute(IsReference:=True)>
Public Class ProgramGroup
    Inherits EntityObject

#Region "Factory Method"

    ''' <summary>
    ''' Create a new ProgramGroup object.
    ''' </summary>
    ''' <param name="id">Initial value of the ID property.</param>
    ''' <param name="preventPresentMonthCalculation">Initial value of the PreventPresentMonthCalculation property.</param>
    ''' <param name="preventFutureMonthCalculation">Initial value of the PreventFutureMonthCalculation property.</param>
    ''' <param name="preventPriorFiscalYearCalculation">Initial value of the PreventPriorFiscalYearCalculation property.</param>
    Public Shared Function CreateProgramGroup(id As Integer, preventPresentMonthCalculation As Boolean, preventFutureMonthCalculation As Boolean, preventPriorFiscalYearCalculation As Boolean) As ProgramGroup
        Dim newProgramGroup As New ProgramGroup()
        newProgramGroup.ID = id
        newProgramGroup.PreventPresentMonthCalculation = preventPresentMonthCalculation
        newProgramGroup.PreventFutureMonthCalculation = preventFutureMonthCalculation
        newProgramGroup.PreventPriorFiscalYearCalculation = preventPriorFiscalYearCalculation
        Return newProgramGroup
    End Function

#End Region

#Region "Primitive Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False),
    DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(value As Integer)
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
    DataMemberAttribute()>
    Public Property Name() As String
        Get
            Return Me._Name
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("Name")
            Me._Name = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
    DataMemberAttribute()>
    Public Property Code() As String
        Get
            Return Me._Code
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("Code")
            Me._Code = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Code")
        End Set
    End Property
    Private _Code As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
    DataMemberAttribute()>
    Public Property PreventPresentMonthCalculation() As Boolean
        Get
            Return Me._PreventPresentMonthCalculation
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("PreventPresentMonthCalculation")
            Me._PreventPresentMonthCalculation = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PreventPresentMonthCalculation")
        End Set
    End Property
    Private _PreventPresentMonthCalculation As Boolean

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
    DataMemberAttribute()>
    Public Property PreventFutureMonthCalculation() As Boolean
        Get
            Return Me._PreventFutureMonthCalculation
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("PreventFutureMonthCalculation")
            Me._PreventFutureMonthCalculation = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PreventFutureMonthCalculation")
        End Set
    End Property
    Private _PreventFutureMonthCalculation As Boolean

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
    DataMemberAttribute()>
    Public Property PreventPriorFiscalYearCalculation() As Boolean
        Get
            Return Me._PreventPriorFiscalYearCalculation
        End Get
        Set(value As Boolean)
            Me.ReportPropertyChanging("PreventPriorFiscalYearCalculation")
            Me._PreventPriorFiscalYearCalculation = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PreventPriorFiscalYearCalculation")
        End Set
    End Property
    Private _PreventPriorFiscalYearCalculation As Boolean

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
    DataMemberAttribute()>
    Public Property TimeSheetReportFormatID() As Nullable(Of Integer)
        Get
            Return Me._TimeSheetReportFormatID
        End Get
        Set(value As Nullable(Of Integer))
            Me.ReportPropertyChanging("TimeSheetReportFormatID")
            Me._TimeSheetReportFormatID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("TimeSheetReportFormatID")
        End Set
    End Property
    Private _TimeSheetReportFormatID As Nullable(Of Integer)

#End Region

#Region "Navigation Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),
    SoapIgnoreAttribute(),
    DataMemberAttribute(),
    EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkProgramGroupProgram_tlkpProgramGroup", "tlnkProgramGroupProgram")>
    Public Property ProgramGroupPrograms() As EntityCollection(Of ProgramGroupProgram)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ProgramGroupProgram)("CAREData.FK_tlnkProgramGroupProgram_tlkpProgramGroup", "tlnkProgramGroupProgram")
        End Get
        Set
            If Not (value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ProgramGroupProgram)("CAREData.FK_tlnkProgramGroupProgram_tlkpProgramGroup", "tlnkProgramGroupProgram", value)
            End If
        End Set
    End Property

#End Region

End Class

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ProgramGroupProgram"), Serializable(), DataContractAttribute(IsReference:=True)>
Public Class ProgramGroupProgram
    Inherits EntityObject

#Region "Factory Method"

    ''' <summary>
    ''' Create a new ProgramGroupProgram object.
    ''' </summary>
    ''' <param name="id">Initial value of the ID property.</param>
    Public Shared Function CreateProgramGroupProgram(id As Integer) As ProgramGroupProgram
        Dim newProgramGroupProgram As New ProgramGroupProgram()
        newProgramGroupProgram.ID = id
        Return newProgramGroupProgram
    End Function

#End Region

#Region "Primitive Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False),
    DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(value As Integer)
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
    DataMemberAttribute()>
    Public Property ProgramGroupID() As Nullable(Of Integer)
        Get
            Return Me._ProgramGroupID
        End Get
        Set(value As Nullable(Of Integer))
            Me.ReportPropertyChanging("ProgramGroupID")
            Me._ProgramGroupID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProgramGroupID")
        End Set
    End Property
    Private _ProgramGroupID As Nullable(Of Integer)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
    DataMemberAttribute()>
    Public Property ProgramID() As Nullable(Of Integer)
        Get
            Return Me._ProgramID
        End Get
        Set(value As Nullable(Of Integer))
            Me.ReportPropertyChanging("ProgramID")
            Me._ProgramID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProgramID")
        End Set
    End Property
    Private _ProgramID As Nullable(Of Integer)

#End Region

#Region "Navigation Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),
    SoapIgnoreAttribute(),
    DataMemberAttribute(),
    EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkProgramGroupProgram_tblProgram", "Program")>
    Public Property Program() As Program
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tlnkProgramGroupProgram_tblProgram", "Program").Value
        End Get
        Set(value As Program)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tlnkProgramGroupProgram_tblProgram", "Program").Value = value
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <BrowsableAttribute(False),
    DataMemberAttribute()>
    Public Property ProgramReference() As EntityReference(Of Program)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tlnkProgramGroupProgram_tblProgram", "Program")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Program)("CAREData.FK_tlnkProgramGroupProgram_tblProgram", "Program", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),
    SoapIgnoreAttribute(),
    DataMemberAttribute(),
    EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkProgramGroupProgram_tlkpProgramGroup", "tlkpProgramGroup")>
    Public Property ProgramGroup() As ProgramGroup
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProgramGroup)("CAREData.FK_tlnkProgramGroupProgram_tlkpProgramGroup", "tlkpProgramGroup").Value
        End Get
        Set(value As ProgramGroup)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProgramGroup)("CAREData.FK_tlnkProgramGroupProgram_tlkpProgramGroup", "tlkpProgramGroup").Value = value
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <BrowsableAttribute(False),
    DataMemberAttribute()>
    Public Property ProgramGroupReference() As EntityReference(Of ProgramGroup)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ProgramGroup)("CAREData.FK_tlnkProgramGroupProgram_tlkpProgramGroup", "tlkpProgramGroup")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ProgramGroup)("CAREData.FK_tlnkProgramGroupProgram_tlkpProgramGroup", "tlkpProgramGroup", value)
            End If
        End Set
    End Property

#End Region

End Class

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ProgramTransfer"), Serializable(), DataContractAttribute(IsReference:=True)>
Public Class ProgramTransfer
    Inherits EntityObject

#Region "Factory Method"

    ''' <summary>
    ''' Create a new ProgramTransfer object.
    ''' </summary>
    ''' <param name="id">Initial value of the ID property.</param>
    ''' <param name="userID">Initial value of the UserID property.</param>
    ''' <param name="programIDOriginal">Initial value of the ProgramIDOriginal property.</param>
    ''' <param name="programIDNew">Initial value of the ProgramIDNew property.</param>
    Public Shared Function CreateProgramTransfer(id As Integer, userID As Integer, programIDOriginal As Integer, programIDNew As Integer) As ProgramTransfer
        Dim newProgramTransfer As New ProgramTransfer()
        newProgramTransfer.ID = id
        newProgramTransfer.UserID = userID
        newProgramTransfer.ProgramIDOriginal = programIDOriginal
        newProgramTransfer.ProgramIDNew = programIDNew
        Return newProgramTransfer
    End Function

#End Region

#Region "Primitive Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False),
    DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(value As Integer)
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
    DataMemberAttribute()>
    Public Property UserID() As Integer
        Get
            Return Me._UserID
        End Get
        Set(value As Integer)
            Me.ReportPropertyChanging("UserID")
            Me._UserID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UserID")
        End Set
    End Property
    Private _UserID As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
    DataMemberAttribute()>
    Public Property ProgramIDOriginal() As Integer
        Get
            Return Me._ProgramIDOriginal
        End Get
        Set(value As Integer)
            Me.ReportPropertyChanging("ProgramIDOriginal")
            Me._ProgramIDOriginal = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProgramIDOriginal")
        End Set
    End Property
    Private _ProgramIDOriginal As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
    DataMemberAttribute()>
    Public Property ProgramIDNew() As Integer
        Get
            Return Me._ProgramIDNew
        End Get
        Set(value As Integer)
            Me.ReportPropertyChanging("ProgramIDNew")
            Me._ProgramIDNew = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProgramIDNew")
        End Set
    End Property
    Private _ProgramIDNew As Integer

#End Region

End Class

''' <summary>
''' No Metadata Documentation available.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="Property"), Serializable(), DataContractAttribute(IsReference:=True)>
Public Class [Property]
    Inherits EntityObject

#Region "Factory Method"

    ''' <summary>
    ''' Create a new Property object.
    ''' </summary>
    ''' <param name="id">Initial value of the ID property.</param>
    ''' <param name="type">Initial value of the Type property.</param>
    ''' <param name="name">Initial value of the Name property.</param>
    ''' <param name="alias">Initial value of the Alias property.</param>
    Public Shared Function CreateProperty(id As Integer, type As Byte, name As String, [alias] As String) As [Property]
        Dim newProperty As New [Property]()
        newProperty.ID = id
        newProperty.Type = type
        newProperty.Name = name
        newProperty.Alias = [alias]
        Return newProperty
    End Function

#End Region

#Region "Primitive Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False),
    DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set(value As Integer)
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
    DataMemberAttribute()>
    Public Property [Type]() As Byte
        Get
            Return Me._Type
        End Get
        Set(value As Byte)
            Me.ReportPropertyChanging("Type")
            Me._Type = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Type")
        End Set
    End Property
    Private _Type As Byte

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
    DataMemberAttribute()>
    Public Property Name() As String
        Get
            Return Me._Name
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("Name")
            Me._Name = StructuralObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
    DataMemberAttribute()>
    Public Property [Alias]() As String
        Get
            Return Me._Alias
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("Alias")
            Me._Alias = StructuralObject.SetValidValue(value, False)
            Me.ReportPropertyChanged("Alias")
        End Set
    End Property
    Private _Alias As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
    DataMemberAttribute()>
    Public Property Description() As String
        Get
            Return Me._Description
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("Description")
            Me._Description = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("Description")
        End Set
    End Property
    Private _Description As String

#End Region

#Region "Navigation Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(),
    SoapIgnoreAttribute(),
    DataMemberAttribute(),
    EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkObjectControlProperty_tlkpProperty", "tlnkObjectControlProperty")>
    Public Property ObjectControlProperties() As EntityCollection(Of ObjectControlProperty)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ObjectControlProperty)("CAREData.FK_tlnkObjectControlProperty_tlkpProperty", "tlnkObjectControlProperty")
        End Get
        Set
            If Not (value Is Nothing) Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ObjectControlProperty)("CAREData.FK_tlnkObjectControlProperty_tlkpProperty", "tlnkObjectControlProperty", value)
            End If
        End Set
    End Property

#End Region

End Class

#End Region
