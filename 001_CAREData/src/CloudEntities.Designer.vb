Option Strict Off
Option Explicit On

Imports System.Data.Entity.Core.Objects.DataClasses


<System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
<System.Serializable()>  _
<System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ImportChildAbsence")>  _
Public Class ImportChildAbsence
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject
    
    Private _ID As Integer
    
    Private _ChildUniqueID As String
    
    Private _AbsenceTypeID As Global.System.Nullable(Of Byte)
    
    Private _AbsenceStartDate As Date
    
    Private _AbsenceStopDate As Date
    
    '''<summary>
    '''Create a new ImportChildAbsence object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="childUniqueID">Initial value of the ChildUniqueID property.</param>
    '''<param name="absenceStartDate">Initial value of the AbsenceStartDate property.</param>
    '''<param name="absenceStopDate">Initial value of the AbsenceStopDate property.</param>
    Public Shared Function CreateImportChildAbsence(id As Integer, childUniqueID As String, absenceStartDate As Date, absenceStopDate As Date) As ImportChildAbsence
        Dim newAbsence As ImportChildAbsence = New ImportChildAbsence()
        newAbsence.ID = id
        newAbsence.ChildUniqueID = childUniqueID
        newAbsence.AbsenceStartDate = absenceStartDate
        newAbsence.AbsenceStopDate = absenceStopDate
        Return newAbsence
    End Function
    
    '''<summary>
    '''There are no comments for Property ID in the schema.
    '''</summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property ChildUniqueID in the schema.
    '''</summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ChildUniqueID() As String
        Get
            Return Me._ChildUniqueID
        End Get
        Set
            Me.ReportPropertyChanging("ChildUniqueID")
            Me._ChildUniqueID = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("ChildUniqueID")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property AbsenceTypeID in the schema.
    '''</summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property AbsenceTypeID() As Global.System.Nullable(Of Byte)
        Get
            Return Me._AbsenceTypeID
        End Get
        Set
            Me.ReportPropertyChanging("AbsenceTypeID")
            Me._AbsenceTypeID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AbsenceTypeID")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property AbsenceStartDate in the schema.
    '''</summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property AbsenceStartDate() As Date
        Get
            Return Me._AbsenceStartDate
        End Get
        Set
            Me.ReportPropertyChanging("AbsenceStartDate")
            Me._AbsenceStartDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AbsenceStartDate")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property AbsenceStopDate in the schema.
    '''</summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property AbsenceStopDate() As Date
        Get
            Return Me._AbsenceStopDate
        End Get
        Set
            Me.ReportPropertyChanging("AbsenceStopDate")
            Me._AbsenceStopDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("AbsenceStopDate")
        End Set
    End Property
    
End Class

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
<System.Serializable()>  _
<System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ImportChildLOA")>  _
Public Class ImportChildLOA
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject
    
    Private _ID As Integer
    
    Private _ChildLOAID As Integer
    
    Private _ChildUniqueID As String
    
    Private _StartDate As Global.System.Nullable(Of Date)
    
    Private _StopDate As Global.System.Nullable(Of Date)
    
    Private _LOAMemo As String
    
    '''<summary>
    '''Create a new ImportChildLOA object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="childLOAID">Initial value of the ChildLOAID property.</param>
    '''<param name="childUniqueID">Initial value of the ChildUniqueID property.</param>
    Public Shared Function CreateImportChildLOA(id As Integer, childLOAID As Integer, childUniqueID As String) As ImportChildLOA
        Dim newLOA As ImportChildLOA = New ImportChildLOA()
        newLOA.ID = id
        newLOA.ChildLOAID = childLOAID
        newLOA.ChildUniqueID = childUniqueID
        Return newLOA
    End Function
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ChildLOAID() As Integer
        Get
            Return Me._ChildLOAID
        End Get
        Set
            Me.ReportPropertyChanging("ChildLOAID")
            Me._ChildLOAID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ChildLOAID")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ChildUniqueID() As String
        Get
            Return Me._ChildUniqueID
        End Get
        Set
            Me.ReportPropertyChanging("ChildUniqueID")
            Me._ChildUniqueID = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("ChildUniqueID")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property StartDate() As Global.System.Nullable(Of Date)
        Get
            Return Me._StartDate
        End Get
        Set
            Me.ReportPropertyChanging("StartDate")
            Me._StartDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StartDate")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property StopDate() As Global.System.Nullable(Of Date)
        Get
            Return Me._StopDate
        End Get
        Set
            Me.ReportPropertyChanging("StopDate")
            Me._StopDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StopDate")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property LOAMemo() As String
        Get
            Return Me._LOAMemo
        End Get
        Set
            Me.ReportPropertyChanging("LOAMemo")
            Me._LOAMemo = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("LOAMemo")
        End Set
    End Property
    
End Class

'''<summary>
'''Tablename is provided to us by the state, so be careful if you modify the table name
'''</summary>
<System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
<System.Serializable()>  _
<System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ImportChildNoCareReason")>  _
Public Class ImportChildNoCareReason
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject
    
    Private _ID As Integer
    
    Private _ChildUniqueID As String
    
    Private _NoCareReasonID As Byte
    
    Private _NoCareStartDate As Global.System.Nullable(Of Date)
    
    Private _NoCareStopDate As Global.System.Nullable(Of Date)
    
    Private _NoCareReasonMemo As String
    
    '''<summary>
    '''Create a new ImportChildNoCareReason object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="childUniqueID">Initial value of the ChildUniqueID property.</param>
    '''<param name="noCareReasonID">Initial value of the NoCareReasonID property.</param>
    Public Shared Function CreateImportChildNoCareReason(id As Integer, childUniqueID As String, noCareReasonID As Byte) As ImportChildNoCareReason
        Dim newNoCareReason As ImportChildNoCareReason = New ImportChildNoCareReason()
        newNoCareReason.ID = id
        newNoCareReason.ChildUniqueID = childUniqueID
        newNoCareReason.NoCareReasonID = noCareReasonID
        Return newNoCareReason
    End Function
    
    '''<summary>
    '''There are no comments for Property ID in the schema.
    '''</summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property ChildUniqueID in the schema.
    '''</summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ChildUniqueID() As String
        Get
            Return Me._ChildUniqueID
        End Get
        Set
            Me.ReportPropertyChanging("ChildUniqueID")
            Me._ChildUniqueID = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("ChildUniqueID")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property NoCareReasonID in the schema.
    '''</summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property NoCareReasonID() As Byte
        Get
            Return Me._NoCareReasonID
        End Get
        Set
            Me.ReportPropertyChanging("NoCareReasonID")
            Me._NoCareReasonID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("NoCareReasonID")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property NoCareStartDate in the schema.
    '''</summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property NoCareStartDate() As Global.System.Nullable(Of Date)
        Get
            Return Me._NoCareStartDate
        End Get
        Set
            Me.ReportPropertyChanging("NoCareStartDate")
            Me._NoCareStartDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("NoCareStartDate")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property NoCareStopDate in the schema.
    '''</summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property NoCareStopDate() As Global.System.Nullable(Of Date)
        Get
            Return Me._NoCareStopDate
        End Get
        Set
            Me.ReportPropertyChanging("NoCareStopDate")
            Me._NoCareStopDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("NoCareStopDate")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property NoCareReasonMemo in the schema.
    '''</summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property NoCareReasonMemo() As String
        Get
            Return Me._NoCareReasonMemo
        End Get
        Set
            Me.ReportPropertyChanging("NoCareReasonMemo")
            Me._NoCareReasonMemo = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("NoCareReasonMemo")
        End Set
    End Property
    
End Class

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
<System.Serializable()>  _
<System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ImportChildRace")>  _
Public Class ImportChildRace
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject
    
    Private _ID As Integer
    
    Private _ChildUniqueID As String
    
    Private _RaceID As Integer
    
    '''<summary>
    '''Create a new ImportChildRace object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="childUniqueID">Initial value of the ChildUniqueID property.</param>
    '''<param name="raceID">Initial value of the RaceID property.</param>
    Public Shared Function CreateImportChildRace(id As Integer, childUniqueID As String, raceID As Integer) As ImportChildRace
        Dim newRace As ImportChildRace = New ImportChildRace()
        newRace.ID = id
        newRace.ChildUniqueID = childUniqueID
        newRace.RaceID = raceID
        Return newRace
    End Function
    
    '''<summary>
    '''There are no comments for Property ID in the schema.
    '''</summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property ChildUniqueID in the schema.
    '''</summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ChildUniqueID() As String
        Get
            Return Me._ChildUniqueID
        End Get
        Set
            Me.ReportPropertyChanging("ChildUniqueID")
            Me._ChildUniqueID = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("ChildUniqueID")
        End Set
    End Property
    
    '''<summary>
    '''There are no comments for Property RaceID in the schema.
    '''</summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property RaceID() As Integer
        Get
            Return Me._RaceID
        End Get
        Set
            Me.ReportPropertyChanging("RaceID")
            Me._RaceID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RaceID")
        End Set
    End Property
    
End Class

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
<System.Serializable()>  _
<System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ImportChildSchool")>  _
Public Class ImportChildSchool
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject
    
    Private _ID As Integer
    
    Private _ChildUniqueID As String
    
    Private _SchoolName As String
    
    Private _SchoolTrackName As String
    
    Private _StartDate As Global.System.Nullable(Of Date)
    
    Private _StopDate As Global.System.Nullable(Of Date)
    
    '''<summary>
    '''Create a new ImportChildSchool object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    Public Shared Function CreateImportChildSchool(id As Integer) As ImportChildSchool
        Dim newSchool As ImportChildSchool = New ImportChildSchool()
        newSchool.ID = id
        Return newSchool
    End Function
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ChildUniqueID() As String
        Get
            Return Me._ChildUniqueID
        End Get
        Set
            Me.ReportPropertyChanging("ChildUniqueID")
            Me._ChildUniqueID = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ChildUniqueID")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property SchoolName() As String
        Get
            Return Me._SchoolName
        End Get
        Set
            Me.ReportPropertyChanging("SchoolName")
            Me._SchoolName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SchoolName")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property SchoolTrackName() As String
        Get
            Return Me._SchoolTrackName
        End Get
        Set
            Me.ReportPropertyChanging("SchoolTrackName")
            Me._SchoolTrackName = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("SchoolTrackName")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property StartDate() As Global.System.Nullable(Of Date)
        Get
            Return Me._StartDate
        End Get
        Set
            Me.ReportPropertyChanging("StartDate")
            Me._StartDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StartDate")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property StopDate() As Global.System.Nullable(Of Date)
        Get
            Return Me._StopDate
        End Get
        Set
            Me.ReportPropertyChanging("StopDate")
            Me._StopDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StopDate")
        End Set
    End Property
    
End Class

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
<System.Serializable()>  _
<System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ImportChildSpecialNeed")>  _
Public Class ImportChildSpecialNeed
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject
    
    Private _ID As Integer
    
    Private _ChildUniqueID As String
    
    Private _SpecialNeedID As Integer
    
    Private _StartDate As Global.System.Nullable(Of Date)
    
    Private _StopDate As Global.System.Nullable(Of Date)
    
    '''<summary>
    '''Create a new ImportChildSpecialNeed object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="childUniqueID">Initial value of the ChildUniqueID property.</param>
    '''<param name="specialNeedID">Initial value of the SpecialNeedID property.</param>
    Public Shared Function CreateImportChildSpecialNeed(id As Integer, childUniqueID As String, specialNeedID As Integer) As ImportChildSpecialNeed
        Dim newSpecialNeed As ImportChildSpecialNeed = New ImportChildSpecialNeed()
        newSpecialNeed.ID = id
        newSpecialNeed.ChildUniqueID = childUniqueID
        newSpecialNeed.SpecialNeedID = specialNeedID
        Return newSpecialNeed
    End Function
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ChildUniqueID() As String
        Get
            Return Me._ChildUniqueID
        End Get
        Set
            Me.ReportPropertyChanging("ChildUniqueID")
            Me._ChildUniqueID = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("ChildUniqueID")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property SpecialNeedID() As Integer
        Get
            Return Me._SpecialNeedID
        End Get
        Set
            Me.ReportPropertyChanging("SpecialNeedID")
            Me._SpecialNeedID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("SpecialNeedID")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property StartDate() As Global.System.Nullable(Of Date)
        Get
            Return Me._StartDate
        End Get
        Set
            Me.ReportPropertyChanging("StartDate")
            Me._StartDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StartDate")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property StopDate() As Global.System.Nullable(Of Date)
        Get
            Return Me._StopDate
        End Get
        Set
            Me.ReportPropertyChanging("StopDate")
            Me._StopDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StopDate")
        End Set
    End Property
    
End Class

'''<summary>
'''No Metadata Documentation available.
'''</summary>
<System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
<System.Serializable()>  _
<System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ImportClassroom")>  _
Public Class ImportClassroom
    Inherits System.Data.Entity.Core.Objects.DataClasses.EntityObject
    
    Private _ID As Integer
    
    Private _ProviderID As Integer
    
    Private _Classname As String
    
    Private _RoomNumber As Integer
    
    '''<summary>
    '''Create a new ImportClassroom object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="providerID">Initial value of the ProviderID property.</param>
    '''<param name="classname">Initial value of the Classname property.</param>
    '''<param name="roomNumber">Initial value of the RoomNumber property.</param>
    Public Shared Function CreateImportClassroom(id As Integer, providerID As Integer, classname As String, roomNumber As Integer) As ImportClassroom
        Dim newClassroom As ImportClassroom = New ImportClassroom()
        newClassroom.ID = id
        newClassroom.ProviderID = providerID
        newClassroom.Classname = classname
        newClassroom.RoomNumber = roomNumber
        Return newClassroom
    End Function
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ID() As Integer
        Get
            Return Me._ID
        End Get
        Set
            If (Me._ID <> value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ProviderID() As Integer
        Get
            Return Me._ProviderID
        End Get
        Set
            Me.ReportPropertyChanging("ProviderID")
            Me._ProviderID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProviderID")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Classname() As String
        Get
            Return Me._Classname
        End Get
        Set
            Me.ReportPropertyChanging("Classname")
            Me._Classname = StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("Classname")
        End Set
    End Property
    
    '''<summary>
    '''No Metadata Documentation available.
    '''</summary>
    <System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property RoomNumber() As Integer
        Get
            Return Me._RoomNumber
        End Get
        Set
            Me.ReportPropertyChanging("RoomNumber")
            Me._RoomNumber = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("RoomNumber")
        End Set
    End Property
    
End Class
