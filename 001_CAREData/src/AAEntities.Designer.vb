Option Strict On
Option Explicit On


<Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="tlnkFamilyNOAChildSchedule"),
 Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=True),
 Global.System.Serializable()>
Partial Public Class tlnkFamilyNOAChildSchedule
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject
    '''<summary>
    ''' Create a new tlnkFamilyNOAChildSchedule object.
    '''</summary>
    '''<param name="familyNOAChildScheduleID">Initial value of the FamilyNOAChildScheduleID property.</param>
    '''<param name="familyNOAID">Initial value of the FamilyNOAID property.</param>
    '''<param name="scheduleID">Initial value of the ScheduleID property.</param>
    Public Shared Function CreatetlnkFamilyNOAChildSchedule(ByVal familyNOAChildScheduleID As Integer, ByVal familyNOAID As Integer, ByVal scheduleID As Integer) As tlnkFamilyNOAChildSchedule
        Dim tlnkFamilyNOAChildSchedule As New tlnkFamilyNOAChildSchedule()
        tlnkFamilyNOAChildSchedule.FamilyNOAChildScheduleID = familyNOAChildScheduleID
        tlnkFamilyNOAChildSchedule.FamilyNOAID = familyNOAID
        tlnkFamilyNOAChildSchedule.ScheduleID = scheduleID
        Return tlnkFamilyNOAChildSchedule
    End Function
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property FamilyNOAChildScheduleID() As Integer
        Get
            Return _FamilyNOAChildScheduleID
        End Get
        Set(ByVal value As Integer)
            If (_FamilyNOAChildScheduleID <> value) Then
                OnFamilyNOAChildScheduleIDChanging(value)
                ReportPropertyChanging("FamilyNOAChildScheduleID")
                _FamilyNOAChildScheduleID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
                ReportPropertyChanged("FamilyNOAChildScheduleID")
                OnFamilyNOAChildScheduleIDChanged()
            End If
        End Set
    End Property
    Private _FamilyNOAChildScheduleID As Integer
    Partial Private Sub OnFamilyNOAChildScheduleIDChanging(ByVal value As Integer)
    End Sub
    Partial Private Sub OnFamilyNOAChildScheduleIDChanged()
    End Sub
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property FamilyNOAID() As Integer
        Get
            Return _FamilyNOAID
        End Get
        Set(ByVal value As Integer)
            OnFamilyNOAIDChanging(value)
            ReportPropertyChanging("FamilyNOAID")
            _FamilyNOAID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyNOAID")
            OnFamilyNOAIDChanged()
        End Set
    End Property
    Private _FamilyNOAID As Integer
    Partial Private Sub OnFamilyNOAIDChanging(ByVal value As Integer)
    End Sub
    Partial Private Sub OnFamilyNOAIDChanged()
    End Sub
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property ScheduleID() As Integer
        Get
            Return _ScheduleID
        End Get
        Set(ByVal value As Integer)
            OnScheduleIDChanging(value)
            ReportPropertyChanging("ScheduleID")
            _ScheduleID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ScheduleID")
            OnScheduleIDChanged()
        End Set
    End Property
    Private _ScheduleID As Integer
    Partial Private Sub OnScheduleIDChanging(ByVal value As Integer)
    End Sub
    Partial Private Sub OnScheduleIDChanged()
    End Sub
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(),
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),
     Global.System.Runtime.Serialization.DataMemberAttribute(),
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOAChildSchedule_tblSchedule", "Schedule")>
    Public Property tblSchedule() As Schedule
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).
                    RelationshipManager.GetRelatedReference(Of Schedule)("CAREData.FK_tlnkFamilyNOAChildSchedule_tblSchedule",
                                                                         "Schedule").Value
        End Get
        Set(ByVal value As Schedule)
            CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).
                        RelationshipManager.GetRelatedReference(Of Schedule)("CAREData.FK_tlnkFamilyNOAChildSchedule_tblSchedule",
                                                                             "Schedule").Value = value
        End Set
    End Property
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.ComponentModel.BrowsableAttribute(False),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property tblScheduleReference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of Schedule)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).
                    RelationshipManager.GetRelatedReference(Of Schedule)("CAREData.FK_tlnkFamilyNOAChildSchedule_tblSchedule", "Schedule")
        End Get
        Set(ByVal value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of Schedule))
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).
                            RelationshipManager.InitializeRelatedReference(Of Schedule)("CAREData.FK_tlnkFamilyNOAChildSchedule_tblSchedule",
                                                                                        "Schedule", value)
            End If
        End Set
    End Property
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(),
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),
     Global.System.Runtime.Serialization.DataMemberAttribute(),
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOAChildSchedule_tlnkFamilyNOA", "tlnkFamilyNOA")>
    Public Property tlnkFamilyNOA() As FamilyNOA
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).
                    RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOAChildSchedule_tlnkFamilyNOA",
                                                                          "tlnkFamilyNOA").Value
        End Get
        Set(ByVal value As FamilyNOA)
            CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).
                        RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOAChildSchedule_tlnkFamilyNOA",
                                                                              "tlnkFamilyNOA").Value = value
        End Set
    End Property
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.ComponentModel.BrowsableAttribute(False),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property tlnkFamilyNOAReference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of FamilyNOA)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).
                    RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOAChildSchedule_tlnkFamilyNOA", "tlnkFamilyNOA")
        End Get
        Set(ByVal value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of FamilyNOA))
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).
                            RelationshipManager.InitializeRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOAChildSchedule_tlnkFamilyNOA",
                                                                                         "tlnkFamilyNOA", value)
            End If
        End Set
    End Property
End Class
<Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="tlnkFamilyNOARequiredDocument"),
 Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=True),
 Global.System.Serializable()>
Partial Public Class tlnkFamilyNOARequiredDocument
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject
    '''<summary>
    ''' Create a new tlnkFamilyNOARequiredDocument object.
    '''</summary>
    '''<param name="familyNOARequiredDocumentID">Initial value of the FamilyNOARequiredDocumentID property.</param>
    '''<param name="familyNOAID">Initial value of the FamilyNOAID property.</param>
    '''<param name="requiredDocumentID">Initial value of the RequiredDocumentID property.</param>
    Public Shared Function CreatetlnkFamilyNOARequiredDocument(ByVal familyNOARequiredDocumentID As Integer, ByVal familyNOAID As Integer, ByVal requiredDocumentID As Integer) As tlnkFamilyNOARequiredDocument
        Dim tlnkFamilyNOARequiredDocument As New tlnkFamilyNOARequiredDocument()
        tlnkFamilyNOARequiredDocument.FamilyNOARequiredDocumentID = familyNOARequiredDocumentID
        tlnkFamilyNOARequiredDocument.FamilyNOAID = familyNOAID
        tlnkFamilyNOARequiredDocument.RequiredDocumentID = requiredDocumentID
        Return tlnkFamilyNOARequiredDocument
    End Function
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property FamilyNOARequiredDocumentID() As Integer
        Get
            Return _FamilyNOARequiredDocumentID
        End Get
        Set(ByVal value As Integer)
            If (_FamilyNOARequiredDocumentID <> value) Then
                OnFamilyNOARequiredDocumentIDChanging(value)
                ReportPropertyChanging("FamilyNOARequiredDocumentID")
                _FamilyNOARequiredDocumentID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
                ReportPropertyChanged("FamilyNOARequiredDocumentID")
                OnFamilyNOARequiredDocumentIDChanged()
            End If
        End Set
    End Property
    Private _FamilyNOARequiredDocumentID As Integer
    Partial Private Sub OnFamilyNOARequiredDocumentIDChanging(ByVal value As Integer)
    End Sub
    Partial Private Sub OnFamilyNOARequiredDocumentIDChanged()
    End Sub
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property FamilyNOAID() As Integer
        Get
            Return _FamilyNOAID
        End Get
        Set(ByVal value As Integer)
            OnFamilyNOAIDChanging(value)
            ReportPropertyChanging("FamilyNOAID")
            _FamilyNOAID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyNOAID")
            OnFamilyNOAIDChanged()
        End Set
    End Property
    Private _FamilyNOAID As Integer
    Partial Private Sub OnFamilyNOAIDChanging(ByVal value As Integer)
    End Sub
    Partial Private Sub OnFamilyNOAIDChanged()
    End Sub
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property RequiredDocumentID() As Integer
        Get
            Return _RequiredDocumentID
        End Get
        Set(ByVal value As Integer)
            OnRequiredDocumentIDChanging(value)
            ReportPropertyChanging("RequiredDocumentID")
            _RequiredDocumentID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RequiredDocumentID")
            OnRequiredDocumentIDChanged()
        End Set
    End Property
    Private _RequiredDocumentID As Integer
    Partial Private Sub OnRequiredDocumentIDChanging(ByVal value As Integer)
    End Sub
    Partial Private Sub OnRequiredDocumentIDChanged()
    End Sub
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(),
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),
     Global.System.Runtime.Serialization.DataMemberAttribute(),
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOARequiredDocument_tlnkFamilyNOA", "tlnkFamilyNOA")>
    Public Property tlnkFamilyNOA() As FamilyNOA
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).
                    RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOARequiredDocument_tlnkFamilyNOA",
                                                                          "tlnkFamilyNOA").Value
        End Get
        Set(ByVal value As FamilyNOA)
            CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).
                        RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOARequiredDocument_tlnkFamilyNOA",
                                                                              "tlnkFamilyNOA").Value = value
        End Set
    End Property
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.ComponentModel.BrowsableAttribute(False),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property tlnkFamilyNOAReference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of FamilyNOA)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).
                    RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOARequiredDocument_tlnkFamilyNOA",
                                                                          "tlnkFamilyNOA")
        End Get
        Set(ByVal value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of FamilyNOA))
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).
                            RelationshipManager.InitializeRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOARequiredDocument_tlnkFamilyNOA",
                                                                                         "tlnkFamilyNOA", value)
            End If
        End Set
    End Property
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(),
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),
     Global.System.Runtime.Serialization.DataMemberAttribute(),
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkFamilyNOARequiredDocument_tlkpRequiredDocument", "tlkpRequiredDocument")>
    Public Property tlkpRequiredDocument() As FamilyRequiredDocument
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).
                    RelationshipManager.GetRelatedReference(Of FamilyRequiredDocument)("CAREData.FK_tlnkFamilyNOARequiredDocument_tlkpRequiredDocument",
                                                                                       "tlkpRequiredDocument").Value
        End Get
        Set(ByVal value As FamilyRequiredDocument)
            CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).
                        RelationshipManager.GetRelatedReference(Of FamilyRequiredDocument)("CAREData.FK_tlnkFamilyNOARequiredDocument_tlkpRequiredDocument",
                                                                                           "tlkpRequiredDocument").Value = value
        End Set
    End Property
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.ComponentModel.BrowsableAttribute(False),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property tlkpRequiredDocumentReference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of FamilyRequiredDocument)
        Get
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).
                    RelationshipManager.GetRelatedReference(Of FamilyRequiredDocument)("CAREData.FK_tlnkFamilyNOARequiredDocument_tlkpRequiredDocument",
                                                                                       "tlkpRequiredDocument")
        End Get
        Set(ByVal value As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of FamilyRequiredDocument))
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).
                            RelationshipManager.InitializeRelatedReference(Of FamilyRequiredDocument)("CAREData.FK_tlnkFamilyNOARequiredDocument_tlkpRequiredDocument",
                                                                                                      "tlkpRequiredDocument", value)
            End If
        End Set
    End Property
End Class
<Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="tmpAttendanceHistoryDetail"),
 Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=True),
 Global.System.Serializable()>
Partial Public Class tmpAttendanceHistoryDetail
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject
    '''<summary>
    ''' Create a new tmpAttendanceHistoryDetail object.
    '''</summary>
    '''<param name="attendanceHistoryDetailID">Initial value of the AttendanceHistoryDetailID property.</param>
    '''<param name="attendanceHistoryID">Initial value of the AttendanceHistoryID property.</param>
    '''<param name="pay">Initial value of the Pay property.</param>
    Public Shared Function CreatetmpAttendanceHistoryDetail(ByVal attendanceHistoryDetailID As Integer, ByVal attendanceHistoryID As Integer, ByVal pay As Boolean) As tmpAttendanceHistoryDetail
        Dim tmpAttendanceHistoryDetail As New tmpAttendanceHistoryDetail()
        tmpAttendanceHistoryDetail.AttendanceHistoryDetailID = attendanceHistoryDetailID
        tmpAttendanceHistoryDetail.AttendanceHistoryID = attendanceHistoryID
        tmpAttendanceHistoryDetail.Pay = pay
        Return tmpAttendanceHistoryDetail
    End Function
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property AttendanceHistoryDetailID() As Integer
        Get
            Return _AttendanceHistoryDetailID
        End Get
        Set(ByVal value As Integer)
            If (_AttendanceHistoryDetailID <> value) Then
                OnAttendanceHistoryDetailIDChanging(value)
                ReportPropertyChanging("AttendanceHistoryDetailID")
                _AttendanceHistoryDetailID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
                ReportPropertyChanged("AttendanceHistoryDetailID")
                OnAttendanceHistoryDetailIDChanged()
            End If
        End Set
    End Property
    Private _AttendanceHistoryDetailID As Integer
    Partial Private Sub OnAttendanceHistoryDetailIDChanging(ByVal value As Integer)
    End Sub
    Partial Private Sub OnAttendanceHistoryDetailIDChanged()
    End Sub
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property AttendanceHistoryID() As Integer
        Get
            Return _AttendanceHistoryID
        End Get
        Set(ByVal value As Integer)
            OnAttendanceHistoryIDChanging(value)
            ReportPropertyChanging("AttendanceHistoryID")
            _AttendanceHistoryID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            ReportPropertyChanged("AttendanceHistoryID")
            OnAttendanceHistoryIDChanged()
        End Set
    End Property
    Private _AttendanceHistoryID As Integer
    Partial Private Sub OnAttendanceHistoryIDChanging(ByVal value As Integer)
    End Sub
    Partial Private Sub OnAttendanceHistoryIDChanged()
    End Sub
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property TimeIn() As Global.System.Nullable(Of Date)
        Get
            Return _TimeIn
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            OnTimeInChanging(value)
            ReportPropertyChanging("TimeIn")
            _TimeIn = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            ReportPropertyChanged("TimeIn")
            OnTimeInChanged()
        End Set
    End Property
    Private _TimeIn As Global.System.Nullable(Of Date)
    Partial Private Sub OnTimeInChanging(ByVal value As Global.System.Nullable(Of Date))
    End Sub
    Partial Private Sub OnTimeInChanged()
    End Sub
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property TimeOut() As Global.System.Nullable(Of Date)
        Get
            Return _TimeOut
        End Get
        Set(ByVal value As Global.System.Nullable(Of Date))
            OnTimeOutChanging(value)
            ReportPropertyChanging("TimeOut")
            _TimeOut = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            ReportPropertyChanged("TimeOut")
            OnTimeOutChanged()
        End Set
    End Property
    Private _TimeOut As Global.System.Nullable(Of Date)
    Partial Private Sub OnTimeOutChanging(ByVal value As Global.System.Nullable(Of Date))
    End Sub
    Partial Private Sub OnTimeOutChanged()
    End Sub
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Hours() As Global.System.Nullable(Of Decimal)
        Get
            Return _Hours
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            OnHoursChanging(value)
            ReportPropertyChanging("Hours")
            _Hours = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Hours")
            OnHoursChanged()
        End Set
    End Property
    Private _Hours As Global.System.Nullable(Of Decimal)
    Partial Private Sub OnHoursChanging(ByVal value As Global.System.Nullable(Of Decimal))
    End Sub
    Partial Private Sub OnHoursChanged()
    End Sub
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property ProgramID() As Global.System.Nullable(Of Integer)
        Get
            Return _ProgramID
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            OnProgramIDChanging(value)
            ReportPropertyChanging("ProgramID")
            _ProgramID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProgramID")
            OnProgramIDChanged()
        End Set
    End Property
    Private _ProgramID As Global.System.Nullable(Of Integer)
    Partial Private Sub OnProgramIDChanging(ByVal value As Global.System.Nullable(Of Integer))
    End Sub
    Partial Private Sub OnProgramIDChanged()
    End Sub
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property ClassroomID() As Global.System.Nullable(Of Integer)
        Get
            Return _ClassroomID
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            OnClassroomIDChanging(value)
            ReportPropertyChanging("ClassroomID")
            _ClassroomID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ClassroomID")
            OnClassroomIDChanged()
        End Set
    End Property
    Private _ClassroomID As Global.System.Nullable(Of Integer)
    Partial Private Sub OnClassroomIDChanging(ByVal value As Global.System.Nullable(Of Integer))
    End Sub
    Partial Private Sub OnClassroomIDChanged()
    End Sub
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property ScheduleDetailID() As Global.System.Nullable(Of Integer)
        Get
            Return _ScheduleDetailID
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            OnScheduleDetailIDChanging(value)
            ReportPropertyChanging("ScheduleDetailID")
            _ScheduleDetailID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ScheduleDetailID")
            OnScheduleDetailIDChanged()
        End Set
    End Property
    Private _ScheduleDetailID As Global.System.Nullable(Of Integer)
    Partial Private Sub OnScheduleDetailIDChanging(ByVal value As Global.System.Nullable(Of Integer))
    End Sub
    Partial Private Sub OnScheduleDetailIDChanged()
    End Sub
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property ScheduleDetailCount() As Global.System.Nullable(Of Integer)
        Get
            Return _ScheduleDetailCount
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            OnScheduleDetailCountChanging(value)
            ReportPropertyChanging("ScheduleDetailCount")
            _ScheduleDetailCount = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ScheduleDetailCount")
            OnScheduleDetailCountChanged()
        End Set
    End Property
    Private _ScheduleDetailCount As Global.System.Nullable(Of Integer)
    Partial Private Sub OnScheduleDetailCountChanging(ByVal value As Global.System.Nullable(Of Integer))
    End Sub
    Partial Private Sub OnScheduleDetailCountChanged()
    End Sub
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property RateTypeID() As Global.System.Nullable(Of Byte)
        Get
            Return _RateTypeID
        End Get
        Set(ByVal value As Global.System.Nullable(Of Byte))
            OnRateTypeIDChanging(value)
            ReportPropertyChanging("RateTypeID")
            _RateTypeID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RateTypeID")
            OnRateTypeIDChanged()
        End Set
    End Property
    Private _RateTypeID As Global.System.Nullable(Of Byte)
    Partial Private Sub OnRateTypeIDChanging(ByVal value As Global.System.Nullable(Of Byte))
    End Sub
    Partial Private Sub OnRateTypeIDChanged()
    End Sub
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property FullTimeRate() As Global.System.Nullable(Of Decimal)
        Get
            Return _FullTimeRate
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            OnFullTimeRateChanging(value)
            ReportPropertyChanging("FullTimeRate")
            _FullTimeRate = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FullTimeRate")
            OnFullTimeRateChanged()
        End Set
    End Property
    Private _FullTimeRate As Global.System.Nullable(Of Decimal)
    Partial Private Sub OnFullTimeRateChanging(ByVal value As Global.System.Nullable(Of Decimal))
    End Sub
    Partial Private Sub OnFullTimeRateChanged()
    End Sub
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property PartTimeRate() As Global.System.Nullable(Of Decimal)
        Get
            Return _PartTimeRate
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            OnPartTimeRateChanging(value)
            ReportPropertyChanging("PartTimeRate")
            _PartTimeRate = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            ReportPropertyChanged("PartTimeRate")
            OnPartTimeRateChanged()
        End Set
    End Property
    Private _PartTimeRate As Global.System.Nullable(Of Decimal)
    Partial Private Sub OnPartTimeRateChanging(ByVal value As Global.System.Nullable(Of Decimal))
    End Sub
    Partial Private Sub OnPartTimeRateChanged()
    End Sub
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property Pay() As Boolean
        Get
            Return _Pay
        End Get
        Set(ByVal value As Boolean)
            OnPayChanging(value)
            ReportPropertyChanging("Pay")
            _Pay = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Pay")
            OnPayChanged()
        End Set
    End Property
    Private _Pay As Boolean
    Partial Private Sub OnPayChanging(ByVal value As Boolean)
    End Sub
    Partial Private Sub OnPayChanged()
    End Sub
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property EveningWeekendPercentageWeekly() As Global.System.Nullable(Of Decimal)
        Get
            Return _EveningWeekendPercentageWeekly
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            OnEveningWeekendPercentageWeeklyChanging(value)
            ReportPropertyChanging("EveningWeekendPercentageWeekly")
            _EveningWeekendPercentageWeekly = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EveningWeekendPercentageWeekly")
            OnEveningWeekendPercentageWeeklyChanged()
        End Set
    End Property
    Private _EveningWeekendPercentageWeekly As Global.System.Nullable(Of Decimal)
    Partial Private Sub OnEveningWeekendPercentageWeeklyChanging(ByVal value As Global.System.Nullable(Of Decimal))
    End Sub
    Partial Private Sub OnEveningWeekendPercentageWeeklyChanged()
    End Sub
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property EveningWeekendPercentageMonthly() As Global.System.Nullable(Of Decimal)
        Get
            Return _EveningWeekendPercentageMonthly
        End Get
        Set(ByVal value As Global.System.Nullable(Of Decimal))
            OnEveningWeekendPercentageMonthlyChanging(value)
            ReportPropertyChanging("EveningWeekendPercentageMonthly")
            _EveningWeekendPercentageMonthly = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            ReportPropertyChanged("EveningWeekendPercentageMonthly")
            OnEveningWeekendPercentageMonthlyChanged()
        End Set
    End Property
    Private _EveningWeekendPercentageMonthly As Global.System.Nullable(Of Decimal)
    Partial Private Sub OnEveningWeekendPercentageMonthlyChanging(ByVal value As Global.System.Nullable(Of Decimal))
    End Sub
    Partial Private Sub OnEveningWeekendPercentageMonthlyChanged()
    End Sub
End Class
<Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="tmpFamilyNOAChildProvider"),
 Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=True),
 Global.System.Serializable()>
Partial Public Class tmpFamilyNOAChildProvider
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject
    '''<summary>
    ''' Create a new tmpFamilyNOAChildProvider object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="familyNOAID">Initial value of the FamilyNOAID property.</param>
    '''<param name="childID">Initial value of the ChildID property.</param>
    '''<param name="userID">Initial value of the UserID property.</param>
    '''<param name="includeOnNOA">Initial value of the IncludeOnNOA property.</param>
    Public Shared Function CreatetmpFamilyNOAChildProvider(ByVal id As Integer, ByVal familyNOAID As Integer, ByVal childID As Integer, ByVal userID As Integer, ByVal includeOnNOA As Boolean) As tmpFamilyNOAChildProvider
        Dim tmpFamilyNOAChildProvider As New tmpFamilyNOAChildProvider()
        tmpFamilyNOAChildProvider.ID = id
        tmpFamilyNOAChildProvider.FamilyNOAID = familyNOAID
        tmpFamilyNOAChildProvider.ChildID = childID
        tmpFamilyNOAChildProvider.UserID = userID
        tmpFamilyNOAChildProvider.IncludeOnNOA = includeOnNOA
        Return tmpFamilyNOAChildProvider
    End Function
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(ByVal value As Integer)
            If (_ID <> value) Then
                OnIDChanging(value)
                ReportPropertyChanging("ID")
                _ID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
                OnIDChanged()
            End If
        End Set
    End Property
    Private _ID As Integer
    Partial Private Sub OnIDChanging(ByVal value As Integer)
    End Sub
    Partial Private Sub OnIDChanged()
    End Sub
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property FamilyNOAID() As Integer
        Get
            Return _FamilyNOAID
        End Get
        Set(ByVal value As Integer)
            OnFamilyNOAIDChanging(value)
            ReportPropertyChanging("FamilyNOAID")
            _FamilyNOAID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyNOAID")
            OnFamilyNOAIDChanged()
        End Set
    End Property
    Private _FamilyNOAID As Integer
    Partial Private Sub OnFamilyNOAIDChanging(ByVal value As Integer)
    End Sub
    Partial Private Sub OnFamilyNOAIDChanged()
    End Sub
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property ProviderID() As Global.System.Nullable(Of Integer)
        Get
            Return _ProviderID
        End Get
        Set(ByVal value As Global.System.Nullable(Of Integer))
            OnProviderIDChanging(value)
            ReportPropertyChanging("ProviderID")
            _ProviderID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ProviderID")
            OnProviderIDChanged()
        End Set
    End Property
    Private _ProviderID As Global.System.Nullable(Of Integer)
    Partial Private Sub OnProviderIDChanging(ByVal value As Global.System.Nullable(Of Integer))
    End Sub
    Partial Private Sub OnProviderIDChanged()
    End Sub
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property ChildID() As Integer
        Get
            Return _ChildID
        End Get
        Set(ByVal value As Integer)
            OnChildIDChanging(value)
            ReportPropertyChanging("ChildID")
            _ChildID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ChildID")
            OnChildIDChanged()
        End Set
    End Property
    Private _ChildID As Integer
    Partial Private Sub OnChildIDChanging(ByVal value As Integer)
    End Sub
    Partial Private Sub OnChildIDChanged()
    End Sub
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property UserID() As Integer
        Get
            Return _UserID
        End Get
        Set(ByVal value As Integer)
            OnUserIDChanging(value)
            ReportPropertyChanging("UserID")
            _UserID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UserID")
            OnUserIDChanged()
        End Set
    End Property
    Private _UserID As Integer
    Partial Private Sub OnUserIDChanging(ByVal value As Integer)
    End Sub
    Partial Private Sub OnUserIDChanged()
    End Sub
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property IncludeOnNOA() As Boolean
        Get
            Return _IncludeOnNOA
        End Get
        Set(ByVal value As Boolean)
            OnIncludeOnNOAChanging(value)
            ReportPropertyChanging("IncludeOnNOA")
            _IncludeOnNOA = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            ReportPropertyChanged("IncludeOnNOA")
            OnIncludeOnNOAChanged()
        End Set
    End Property
    Private _IncludeOnNOA As Boolean
    Partial Private Sub OnIncludeOnNOAChanging(ByVal value As Boolean)
    End Sub
    Partial Private Sub OnIncludeOnNOAChanged()
    End Sub
End Class
<Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="tmpFamilyNOAChildSchedule"),
 Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=True),
 Global.System.Serializable()>
Partial Public Class tmpFamilyNOAChildSchedule
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject
    '''<summary>
    ''' Create a new tmpFamilyNOAChildSchedule object.
    '''</summary>
    '''<param name="id">Initial value of the ID property.</param>
    '''<param name="familyNOAID">Initial value of the FamilyNOAID property.</param>
    '''<param name="scheduleID">Initial value of the ScheduleID property.</param>
    '''<param name="userID">Initial value of the UserID property.</param>
    '''<param name="includeOnNOA">Initial value of the IncludeOnNOA property.</param>
    '''<param name="activeSchedule">Initial value of the ActiveSchedule property.</param>
    Public Shared Function CreatetmpFamilyNOAChildSchedule(ByVal id As Integer, ByVal familyNOAID As Integer, ByVal scheduleID As Integer, ByVal userID As Integer, ByVal includeOnNOA As Boolean, ByVal activeSchedule As Boolean) As tmpFamilyNOAChildSchedule
        Dim tmpFamilyNOAChildSchedule As New tmpFamilyNOAChildSchedule()
        tmpFamilyNOAChildSchedule.ID = id
        tmpFamilyNOAChildSchedule.FamilyNOAID = familyNOAID
        tmpFamilyNOAChildSchedule.ScheduleID = scheduleID
        tmpFamilyNOAChildSchedule.UserID = userID
        tmpFamilyNOAChildSchedule.IncludeOnNOA = includeOnNOA
        tmpFamilyNOAChildSchedule.ActiveSchedule = activeSchedule
        Return tmpFamilyNOAChildSchedule
    End Function
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(ByVal value As Integer)
            If (_ID <> value) Then
                OnIDChanging(value)
                ReportPropertyChanging("ID")
                _ID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
                OnIDChanged()
            End If
        End Set
    End Property
    Private _ID As Integer
    Partial Private Sub OnIDChanging(ByVal value As Integer)
    End Sub
    Partial Private Sub OnIDChanged()
    End Sub
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property FamilyNOAID() As Integer
        Get
            Return _FamilyNOAID
        End Get
        Set(ByVal value As Integer)
            OnFamilyNOAIDChanging(value)
            ReportPropertyChanging("FamilyNOAID")
            _FamilyNOAID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyNOAID")
            OnFamilyNOAIDChanged()
        End Set
    End Property
    Private _FamilyNOAID As Integer
    Partial Private Sub OnFamilyNOAIDChanging(ByVal value As Integer)
    End Sub
    Partial Private Sub OnFamilyNOAIDChanged()
    End Sub
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property ScheduleID() As Integer
        Get
            Return _ScheduleID
        End Get
        Set(ByVal value As Integer)
            OnScheduleIDChanging(value)
            ReportPropertyChanging("ScheduleID")
            _ScheduleID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ScheduleID")
            OnScheduleIDChanged()
        End Set
    End Property
    Private _ScheduleID As Integer
    Partial Private Sub OnScheduleIDChanging(ByVal value As Integer)
    End Sub
    Partial Private Sub OnScheduleIDChanged()
    End Sub
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property UserID() As Integer
        Get
            Return _UserID
        End Get
        Set(ByVal value As Integer)
            OnUserIDChanging(value)
            ReportPropertyChanging("UserID")
            _UserID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UserID")
            OnUserIDChanged()
        End Set
    End Property
    Private _UserID As Integer
    Partial Private Sub OnUserIDChanging(ByVal value As Integer)
    End Sub
    Partial Private Sub OnUserIDChanged()
    End Sub
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property IncludeOnNOA() As Boolean
        Get
            Return _IncludeOnNOA
        End Get
        Set(ByVal value As Boolean)
            OnIncludeOnNOAChanging(value)
            ReportPropertyChanging("IncludeOnNOA")
            _IncludeOnNOA = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            ReportPropertyChanged("IncludeOnNOA")
            OnIncludeOnNOAChanged()
        End Set
    End Property
    Private _IncludeOnNOA As Boolean
    Partial Private Sub OnIncludeOnNOAChanging(ByVal value As Boolean)
    End Sub
    Partial Private Sub OnIncludeOnNOAChanged()
    End Sub
    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
     Global.System.Runtime.Serialization.DataMemberAttribute()>
    Public Property ActiveSchedule() As Boolean
        Get
            Return _ActiveSchedule
        End Get
        Set(ByVal value As Boolean)
            OnActiveScheduleChanging(value)
            ReportPropertyChanging("ActiveSchedule")
            _ActiveSchedule = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            ReportPropertyChanged("ActiveSchedule")
            OnActiveScheduleChanged()
        End Set
    End Property
    Private _ActiveSchedule As Boolean
    Partial Private Sub OnActiveScheduleChanging(ByVal value As Boolean)
    End Sub
    Partial Private Sub OnActiveScheduleChanged()
    End Sub
End Class
