''' <summary>
''' Holds one entity of the CAREData model for Entity Framework's ObjectContext. Its identity is the
''' pair DivisionID and ProgramGroupID, and it carries five nullable text fields. Callers build it
''' with the shared factory, which fills both key parts, and then set the text fields. Each setter
''' calls ReportPropertyChanging, stores the value through SetValidValue, then calls
''' ReportPropertyChanged, so the inherited EntityObject change tracker sees every edit before and
''' after it lands. The Serializable and DataContract attributes, the latter with IsReference on,
''' let the binary and data-contract serializers carry instances while keeping shared references
''' intact.
''' </summary>
<Global.System.Serializable(),  _
 Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FENVARIO8501ReportHeader"),  _
 Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
Public Class FENVARIO8501ReportHeader
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject
    
#Region "Factory Method"
    
    '''<summary>
    ''' Create a new FENVARIO8501ReportHeader object.
    ''' </summary>
    ''' <param name="divisionID">Initial value of the DivisionID property.</param>
    ''' <param name="programGroupID">Initial value of the ProgramGroupID property.</param>
    Public Shared Function CreateFENVARIO8501ReportHeader(ByVal divisionID As Global.System.Int32, ByVal programGroupID As Global.System.Int32) As FENVARIO8501ReportHeader
        ' The factory sets only the two key parts, so the string fields start as Nothing. For
        ' example, CreateFENVARIO8501ReportHeader(3, 7) yields a header keyed (3, 7) with every
        ' text field unset. Both key parts go through their setters, so a fresh object starting at
        ' 0 and given 0 skips the change notifications.
        Dim newReportHeader As FENVARIO8501ReportHeader = New FENVARIO8501ReportHeader()
        newReportHeader.DivisionID = divisionID
        newReportHeader.ProgramGroupID = programGroupID
        Return newReportHeader
    End Function
    
#End Region
    
#Region "Primitive Properties"
    
    '''<summary>
    ''' There are no comments for DivisionID in the schema.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DivisionID() As Global.System.Int32
        Get
            Return Me._DivisionID
        End Get
        Set
            ' The equality guard keeps notifications from firing when the same key is assigned
            ' again. That matters because EF's change tracker rejects edits to key members of an
            ' entity it already tracks in a state other than Added. Without the guard, even a
            ' no-op reassignment would hit that rule.
            If (Me._DivisionID <> value) Then
                Me.ReportPropertyChanging("DivisionID")
                ' For an Int32, SetValidValue has nothing to check and hands the value back
                ' unchanged. It sits between the two notifications so the tracker records the old
                ' value first and the new one after.
                Me._DivisionID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("DivisionID")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Backing store for the first key part; it reads 0 until the factory or the setter assigns it.
    ''' </summary>
    Private _DivisionID As Global.System.Int32
    
    '''<summary>
    ''' There are no comments for AgencyName in the schema.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property AgencyName() As Global.System.String
        Get
            Return Me._AgencyName
        End Get
        Set
            ' Unlike the key setters, the text setters have no equality check. Every assignment
            ' raises both notifications, even when the new string equals the current one.
            Me.ReportPropertyChanging("AgencyName")
            ' The second argument to SetValidValue states that the column accepts Nothing,
            ' matching IsNullable:=true above. With it, a Nothing assignment is stored as is
            ' rather than raising a constraint error.
            Me._AgencyName = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AgencyName")
        End Set
    End Property
    Private _AgencyName As Global.System.String
    
    '''<summary>
    ''' There are no comments for County in the schema.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property County() As Global.System.String
        Get
            Return Me._County
        End Get
        Set
            Me.ReportPropertyChanging("County")
            Me._County = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("County")
        End Set
    End Property
    Private _County As Global.System.String
    
    '''<summary>
    ''' There are no comments for VendorCode in the schema.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property VendorCode() As Global.System.String
        Get
            Return Me._VendorCode
        End Get
        Set
            Me.ReportPropertyChanging("VendorCode")
            Me._VendorCode = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("VendorCode")
        End Set
    End Property
    Private _VendorCode As Global.System.String
    
    '''<summary>
    ''' There are no comments for FENVARIOAnalyst in the schema.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property FENVARIOAnalyst() As Global.System.String
        Get
            Return Me._FENVARIOAnalyst
        End Get
        Set
            Me.ReportPropertyChanging("FENVARIOAnalyst")
            Me._FENVARIOAnalyst = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("FENVARIOAnalyst")
        End Set
    End Property
    Private _FENVARIOAnalyst As Global.System.String
    
    '''<summary>
    ''' There are no comments for ContractNumber in the schema.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ContractNumber() As Global.System.String
        Get
            Return Me._ContractNumber
        End Get
        Set
            Me.ReportPropertyChanging("ContractNumber")
            Me._ContractNumber = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ContractNumber")
        End Set
    End Property
    Private _ContractNumber As Global.System.String
    
    '''<summary>
    ''' There are no comments for ProgramGroupID in the schema.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ProgramGroupID() As Global.System.Int32
        Get
            Return Me._ProgramGroupID
        End Get
        Set
            ' Same guard as DivisionID. The second key part must also stay unchanged on a tracked,
            ' non-Added entity, so equal values must not report a change.
            If (Me._ProgramGroupID <> value) Then
                Me.ReportPropertyChanging("ProgramGroupID")
                Me._ProgramGroupID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ProgramGroupID")
            End If
        End Set
    End Property
    Private _ProgramGroupID As Global.System.Int32
    
#End Region
    
End Class
