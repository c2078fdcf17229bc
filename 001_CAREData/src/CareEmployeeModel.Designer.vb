Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Xml.Serialization
Imports System.Runtime.Serialization


<Serializable()>  _
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="ProviderPaymentQueueSummaryItem")>  _
<DataContractAttribute(IsReference:=true)>  _
Public Class ProviderPaymentQueueSummaryItem
    Inherits ComplexObject
    
    ''' <summary>
    ''' Create a new ProviderPaymentQueueSummaryItem object.
    ''' </summary>
    ''' <param name="recordNumbers">Initial value of the RecordNumbers property.</param>
    ''' <param name="queueID">Initial value of the QueueID property.</param>
    ''' <param name="userID">Initial value of the UserID property.</param>
    ''' <param name="onHold">Initial value of the OnHold property.</param>
    ''' <param name="filler1">Initial value of the Filler1 property.</param>
    ''' <param name="filler2">Initial value of the Filler2 property.</param>
    ''' <param name="filler3">Initial value of the Filler3 property.</param>
    ''' <param name="filler4">Initial value of the Filler4 property.</param>
    ''' <param name="filler5">Initial value of the Filler5 property.</param>
    ''' <param name="filler6">Initial value of the Filler6 property.</param>
    ''' <param name="filler7">Initial value of the Filler7 property.</param>
    ''' <param name="onHoldDisplay">Initial value of the OnHoldDisplay property.</param>
    Public Shared Function CreateProviderPaymentQueueSummaryItem(ByVal recordNumbers As Integer, ByVal queueID As Integer, ByVal userID As Integer, ByVal onHold As Boolean, ByVal filler1 As String, ByVal filler2 As String, ByVal filler3 As String, ByVal filler4 As String, ByVal filler5 As String, ByVal filler6 As String, ByVal filler7 As String, ByVal onHoldDisplay As String) As ProviderPaymentQueueSummaryItem
        Dim newItem As ProviderPaymentQueueSummaryItem = New ProviderPaymentQueueSummaryItem()
        newItem.RecordNumbers = recordNumbers
        newItem.QueueID = queueID
        newItem.UserID = userID
        newItem.OnHold = onHold
        newItem.Filler1 = filler1
        newItem.Filler2 = filler2
        newItem.Filler3 = filler3
        newItem.Filler4 = filler4
        newItem.Filler5 = filler5
        newItem.Filler6 = filler6
        newItem.Filler7 = filler7
        newItem.OnHoldDisplay = onHoldDisplay
        Return newItem
    End Function
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property RecordNumbers() As Integer
        Get
            Return Me._RecordNumbers
        End Get
        Set
            Me.ReportPropertyChanging("RecordNumbers")
            Me._RecordNumbers = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RecordNumbers")
        End Set
    End Property
    Private _RecordNumbers As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property NumberOfRows() As Nullable(Of Integer)
        Get
            Return Me._NumberOfRows
        End Get
        Set
            Me.ReportPropertyChanging("NumberOfRows")
            Me._NumberOfRows = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("NumberOfRows")
        End Set
    End Property
    Private _NumberOfRows As Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property GrandTotal() As Nullable(Of Decimal)
        Get
            Return Me._GrandTotal
        End Get
        Set
            Me.ReportPropertyChanging("GrandTotal")
            Me._GrandTotal = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("GrandTotal")
        End Set
    End Property
    Private _GrandTotal As Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property QueueID() As Integer
        Get
            Return Me._QueueID
        End Get
        Set
            Me.ReportPropertyChanging("QueueID")
            Me._QueueID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("QueueID")
        End Set
    End Property
    Private _QueueID As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property DivisionID() As Nullable(Of Integer)
        Get
            Return Me._DivisionID
        End Get
        Set
            Me.ReportPropertyChanging("DivisionID")
            Me._DivisionID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DivisionID")
        End Set
    End Property
    Private _DivisionID As Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ProviderID() As Nullable(Of Integer)
        Get
            Return Me._ProviderID
        End Get
        Set
            Me.ReportPropertyChanging("ProviderID")
            Me._ProviderID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProviderID")
        End Set
    End Property
    Private _ProviderID As Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ChildID() As Nullable(Of Integer)
        Get
            Return Me._ChildID
        End Get
        Set
            Me.ReportPropertyChanging("ChildID")
            Me._ChildID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ChildID")
        End Set
    End Property
    Private _ChildID As Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property StartDate() As Nullable(Of Date)
        Get
            Return Me._StartDate
        End Get
        Set
            Me.ReportPropertyChanging("StartDate")
            Me._StartDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StartDate")
        End Set
    End Property
    Private _StartDate As Nullable(Of Date)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property StopDate() As Nullable(Of Date)
        Get
            Return Me._StopDate
        End Get
        Set
            Me.ReportPropertyChanging("StopDate")
            Me._StopDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StopDate")
        End Set
    End Property
    Private _StopDate As Nullable(Of Date)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property ProgramID() As Nullable(Of Integer)
        Get
            Return Me._ProgramID
        End Get
        Set
            Me.ReportPropertyChanging("ProgramID")
            Me._ProgramID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProgramID")
        End Set
    End Property
    Private _ProgramID As Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property UserID() As Integer
        Get
            Return Me._UserID
        End Get
        Set
            Me.ReportPropertyChanging("UserID")
            Me._UserID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UserID")
        End Set
    End Property
    Private _UserID As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property Total() As Nullable(Of Decimal)
        Get
            Return Me._Total
        End Get
        Set
            Me.ReportPropertyChanging("Total")
            Me._Total = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Total")
        End Set
    End Property
    Private _Total As Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property OnHold() As Boolean
        Get
            Return Me._OnHold
        End Get
        Set
            Me.ReportPropertyChanging("OnHold")
            Me._OnHold = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("OnHold")
        End Set
    End Property
    Private _OnHold As Boolean
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property Field1() As String
        Get
            Return Me._Field1
        End Get
        Set
            Me.ReportPropertyChanging("Field1")
            Me._Field1 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Field1")
        End Set
    End Property
    Private _Field1 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property Filler1() As String
        Get
            Return Me._Filler1
        End Get
        Set
            Me.ReportPropertyChanging("Filler1")
            Me._Filler1 = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("Filler1")
        End Set
    End Property
    Private _Filler1 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property Field2() As String
        Get
            Return Me._Field2
        End Get
        Set
            Me.ReportPropertyChanging("Field2")
            Me._Field2 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Field2")
        End Set
    End Property
    Private _Field2 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property Filler2() As String
        Get
            Return Me._Filler2
        End Get
        Set
            Me.ReportPropertyChanging("Filler2")
            Me._Filler2 = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("Filler2")
        End Set
    End Property
    Private _Filler2 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property Field3() As String
        Get
            Return Me._Field3
        End Get
        Set
            Me.ReportPropertyChanging("Field3")
            Me._Field3 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Field3")
        End Set
    End Property
    Private _Field3 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property Filler3() As String
        Get
            Return Me._Filler3
        End Get
        Set
            Me.ReportPropertyChanging("Filler3")
            Me._Filler3 = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("Filler3")
        End Set
    End Property
    Private _Filler3 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property Field4() As String
        Get
            Return Me._Field4
        End Get
        Set
            Me.ReportPropertyChanging("Field4")
            Me._Field4 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Field4")
        End Set
    End Property
    Private _Field4 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property Filler4() As String
        Get
            Return Me._Filler4
        End Get
        Set
            Me.ReportPropertyChanging("Filler4")
            Me._Filler4 = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("Filler4")
        End Set
    End Property
    Private _Filler4 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property Field5() As String
        Get
            Return Me._Field5
        End Get
        Set
            Me.ReportPropertyChanging("Field5")
            Me._Field5 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Field5")
        End Set
    End Property
    Private _Field5 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property Filler5() As String
        Get
            Return Me._Filler5
        End Get
        Set
            Me.ReportPropertyChanging("Filler5")
            Me._Filler5 = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("Filler5")
        End Set
    End Property
    Private _Filler5 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property Field6() As String
        Get
            Return Me._Field6
        End Get
        Set
            Me.ReportPropertyChanging("Field6")
            Me._Field6 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Field6")
        End Set
    End Property
    Private _Field6 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property Filler6() As String
        Get
            Return Me._Filler6
        End Get
        Set
            Me.ReportPropertyChanging("Filler6")
            Me._Filler6 = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("Filler6")
        End Set
    End Property
    Private _Filler6 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property Field7() As String
        Get
            Return Me._Field7
        End Get
        Set
            Me.ReportPropertyChanging("Field7")
            Me._Field7 = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Field7")
        End Set
    End Property
    Private _Field7 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property Filler7() As String
        Get
            Return Me._Filler7
        End Get
        Set
            Me.ReportPropertyChanging("Filler7")
            Me._Filler7 = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("Filler7")
        End Set
    End Property
    Private _Filler7 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property mmyy() As String
        Get
            Return Me._mmyy
        End Get
        Set
            Me.ReportPropertyChanging("mmyy")
            Me._mmyy = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("mmyy")
        End Set
    End Property
    Private _mmyy As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property Balance() As String
        Get
            Return Me._Balance
        End Get
        Set
            Me.ReportPropertyChanging("Balance")
            Me._Balance = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Balance")
        End Set
    End Property
    Private _Balance As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property OnHoldDisplay() As String
        Get
            Return Me._OnHoldDisplay
        End Get
        Set
            Me.ReportPropertyChanging("OnHoldDisplay")
            Me._OnHoldDisplay = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("OnHoldDisplay")
        End Set
    End Property
    Private _OnHoldDisplay As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property TotalOnHold() As Nullable(Of Decimal)
        Get
            Return Me._TotalOnHold
        End Get
        Set
            Me.ReportPropertyChanging("TotalOnHold")
            Me._TotalOnHold = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("TotalOnHold")
        End Set
    End Property
    Private _TotalOnHold As Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property TotalBalance() As Nullable(Of Decimal)
        Get
            Return Me._TotalBalance
        End Get
        Set
            Me.ReportPropertyChanging("TotalBalance")
            Me._TotalBalance = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("TotalBalance")
        End Set
    End Property
    Private _TotalBalance As Nullable(Of Decimal)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property strQueueID() As String
        Get
            Return Me._strQueueID
        End Get
        Set
            Me.ReportPropertyChanging("strQueueID")
            Me._strQueueID = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("strQueueID")
        End Set
    End Property
    Private _strQueueID As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property notes() As String
        Get
            Return Me._notes
        End Get
        Set
            Me.ReportPropertyChanging("notes")
            Me._notes = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("notes")
        End Set
    End Property
    Private _notes As String
End Class

<Serializable()>  _
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="ProviderProgramListItem")>  _
<DataContractAttribute(IsReference:=true)>  _
Public Class ProviderProgramListItem
    Inherits ComplexObject
    
    ''' <summary>
    ''' Create a new ProviderProgramListItem object.
    ''' </summary>
    ''' <param name="programID">Initial value of the ProgramID property.</param>
    ''' <param name="programName">Initial value of the ProgramName property.</param>
    Public Shared Function CreateProviderProgramListItem(ByVal programID As Integer, ByVal programName As String) As ProviderProgramListItem
        Dim newItem As ProviderProgramListItem = New ProviderProgramListItem()
        newItem.ProgramID = programID
        newItem.ProgramName = programName
        Return newItem
    End Function
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property ProgramID() As Integer
        Get
            Return Me._ProgramID
        End Get
        Set
            Me.ReportPropertyChanging("ProgramID")
            Me._ProgramID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProgramID")
        End Set
    End Property
    Private _ProgramID As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property ProgramName() As String
        Get
            Return Me._ProgramName
        End Get
        Set
            Me.ReportPropertyChanging("ProgramName")
            Me._ProgramName = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("ProgramName")
        End Set
    End Property
    Private _ProgramName As String
End Class

<Serializable()>  _
<EdmComplexTypeAttribute(NamespaceName:="CAREData", Name:="RankEffectiveDate_Item")>  _
<DataContractAttribute(IsReference:=true)>  _
Public Class RankEffectiveDate_Item
    Inherits ComplexObject
    
    ''' <summary>
    ''' Create a new RankEffectiveDate_Item object.
    ''' </summary>
    ''' <param name="effectiveDate">Initial value of the EffectiveDate property.</param>
    Public Shared Function CreateRankEffectiveDate_Item(ByVal effectiveDate As Date) As RankEffectiveDate_Item
        Dim newItem As RankEffectiveDate_Item = New RankEffectiveDate_Item()
        newItem.EffectiveDate = effectiveDate
        Return newItem
    End Function
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property EffectiveDate() As Date
        Get
            Return Me._EffectiveDate
        End Get
        Set
            Me.ReportPropertyChanging("EffectiveDate")
            Me._EffectiveDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EffectiveDate")
        End Set
    End Property
    Private _EffectiveDate As Date
End Class
