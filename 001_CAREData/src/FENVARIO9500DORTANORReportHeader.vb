''' <summary>
''' Entity Framework object for one report header row, identified by the composite key DivisionID
''' plus ProgramGroupID and carrying five nullable text fields. Every property setter brackets its
''' field write with ReportPropertyChanging and ReportPropertyChanged, so the base EntityObject and
''' its tracking context can record the original value and mark the property modified. The shared
''' factory fills only the two key values, and the text fields stay Nothing until assigned. The
''' Serializable and DataContract (IsReference) attributes let the entity be serialized with its
''' object references preserved.
''' </summary>
<Global.System.Serializable()>
<Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FENVARIO9500DORTANORReportHeader")>
<Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=True)>
Public Class FENVARIO9500DORTANORReportHeader
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject
#Region "Factory Method"

    ''' <summary>
    ''' Create a new FENVARIO9500DORTANORReportHeader object.
    ''' </summary>
    ''' <param name="divisionID">Initial value of the DivisionID property.</param>
    ''' <param name="programGroupID">Initial value of the ProgramGroupID property.</param>
    Public Shared Function CreateFENVARIO9500DORTANORReportHeader(divisionID As Integer, programGroupID As Integer) As FENVARIO9500DORTANORReportHeader
        ' The key values go through the property setters, not the fields, so the setters' change
        ' guards apply. For example, a divisionID of 0 equals the new field's default of 0, so no
        ' change notification is raised for it.
        Dim reportHeader As FENVARIO9500DORTANORReportHeader = New FENVARIO9500DORTANORReportHeader With {
            .DivisionID = divisionID,
            .ProgramGroupID = programGroupID
        }
        Return reportHeader
    End Function
#End Region
#Region "Primitive Properties"
    ''' <summary>
    ''' EntityKeyProperty True marks this as one half of the composite key, with ProgramGroupID as
    ''' the other half; IsNullable False means the value is always required.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <Global.System.Runtime.Serialization.DataMember()>
Public Property DivisionID As Integer
        Get
            Return Me._DivisionID
        End Get
        Set(value As Integer)
            ' Assigning the value the field already holds skips both notifications, so the entity
            ' is not marked modified.
            If (Me._DivisionID <> value) Then
                ' Changing must come before the write so that the original value is captured
                ' before it is overwritten; Changed follows the write.
                Me.ReportPropertyChanging("DivisionID")
                ' SetValidValue returns an Integer argument unchanged, so this stores the value as
                ' given.
                Me._DivisionID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("DivisionID")
            End If
        End Set
    End Property
    Private _DivisionID As Integer
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <Global.System.Runtime.Serialization.DataMember()>
Public Property AgencyName As String
        Get
            Return Me._AgencyName
        End Get
        Set(value As String)
            ' Unlike the key setters, the text setters have no equality check, so assigning an
            ' identical string still raises both notifications.
            Me.ReportPropertyChanging("AgencyName")
            ' Passing True as isNullable lets Nothing be stored without a constraint error, which
            ' matches IsNullable True in the attribute above.
            Me._AgencyName = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("AgencyName")
        End Set
    End Property
    Private _AgencyName As String
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <Global.System.Runtime.Serialization.DataMember()>
Public Property County As String
        Get
            Return Me._County
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("County")
            Me._County = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("County")
        End Set
    End Property
    Private _County As String
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <Global.System.Runtime.Serialization.DataMember()>
Public Property VendorCode As String
        Get
            Return Me._VendorCode
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("VendorCode")
            Me._VendorCode = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("VendorCode")
        End Set
    End Property
    Private _VendorCode As String
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <Global.System.Runtime.Serialization.DataMember()>
Public Property FENVARIOAnalyst As String
        Get
            Return Me._FENVARIOAnalyst
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("FENVARIOAnalyst")
            Me._FENVARIOAnalyst = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("FENVARIOAnalyst")
        End Set
    End Property
    Private _FENVARIOAnalyst As String
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <Global.System.Runtime.Serialization.DataMember()>
Public Property ContractNumber As String
        Get
            Return Me._ContractNumber
        End Get
        Set(value As String)
            Me.ReportPropertyChanging("ContractNumber")
            Me._ContractNumber = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("ContractNumber")
        End Set
    End Property
    Private _ContractNumber As String
    ''' <summary>
    ''' Second half of the composite key. It is set by the factory together with DivisionID.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <Global.System.Runtime.Serialization.DataMember()>
Public Property ProgramGroupID As Integer
        Get
            Return Me._ProgramGroupID
        End Get
        Set(value As Integer)
            ' The same guard as DivisionID: an equal value leaves the entity's tracked state
            ' untouched.
            If (Me._ProgramGroupID <> value) Then
                Me.ReportPropertyChanging("ProgramGroupID")
                Me._ProgramGroupID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ProgramGroupID")
            End If
        End Set
    End Property
    Private _ProgramGroupID As Integer
#End Region
End Class
