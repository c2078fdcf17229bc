' Writes one audit row for each changed entity in an Entity Framework object context, through the
' sinsAuditLog stored procedure. Add asks the context's ObjectStateManager for entries that are
' added, modified or deleted. For each entry that is not a relationship, it works out an action
' label, a detail string, and the family, child, schedule and provider IDs found among the entry's
' values. The user ID and the context are set in the constructor and shared by every call. Add
' reads pending state, so it has to run before SaveChanges accepts the changes, because accepted
' entries are no longer in those states.
Imports System.Data.Entity
Imports System.Data.Entity.Core.EntityClient
Imports System.Data.Entity.Core.Objects
Imports System.Data.SqlClient

Public Class AuditLog
#Region "Define Properties"
    Public Property UserID() As Integer
        Get
            Return _UserID
        End Get
        Set(ByVal value As Integer)
            _UserID = value
        End Set
    End Property
    Private _UserID As Integer

    Public Property CAREEntities() As CAREEntities
        Get
            Return _CAREEntities
        End Get
        Set(ByVal value As CAREEntities)
            _CAREEntities = value
        End Set
    End Property
    Private _CAREEntities As CAREEntities

#End Region

    ''' <summary>
    ''' Keeps the caller's context rather than creating one, so Add sees exactly the changes that
    ''' caller has pending.
    ''' </summary>
    Public Sub New(userID As Integer, careEntities As CAREEntities)
        _UserID = userID
        _CAREEntities = careEntities
    End Sub

    Public Sub Add()

        Try
            ' The three flags are joined with Or, so one call returns entries in any of the three
            ' states, and each entry is handled on its own.
            For Each changedEntity As ObjectStateEntry In _CAREEntities.ObjectStateManager.GetObjectStateEntries(EntityState.Modified Or EntityState.Added Or EntityState.Deleted)
                ' Relationship entries describe links between entities rather than entity rows, so
                ' only entity entries are logged.
                If changedEntity.IsRelationship = False Then
                    Dim entityName As String = changedEntity.Entity.GetType().Name
                    Dim action As String = ""
                    Dim detail As String = ""
                    ' Upper bound 7 gives the eight slots filled below, indexes 0 to 7.
                    Dim auditParms(7) As SqlParameter
                    ' The four IDs stay 0 unless a matching field is found, and 0 is what gets
                    ' sent for an entity with no such field.
                    Dim intFamilyID As Integer
                    Dim intChildID As Integer
                    Dim intScheduleID As Integer
                    Dim intProviderID As Integer

                    ' States are tested as bit flags, and the first match sets the action label.
                    If changedEntity.State And EntityState.Added Then
                        action = "Add"
                    ElseIf changedEntity.State And EntityState.Modified Then
                        action = "Edit"
                    ElseIf changedEntity.State And EntityState.Deleted Then
                        action = "Delete"
                    End If

                    ' Added entries are left out because a new entity's key has no permanent key
                    ' values yet.
                    If changedEntity.State And (EntityState.Modified Or EntityState.Deleted) Then
                        ' Only the first key member is recorded; a key member FamilyID with value
                        ' 12 gives "FamilyID=12".
                        detail = changedEntity.EntityKey.EntityKeyValues(0).Key.ToString & "=" & changedEntity.EntityKey.EntityKeyValues(0).Value.ToString

                    End If

                    If changedEntity.State And (EntityState.Added Or EntityState.Modified) Then
                        ' Deleted entries have no current values, which is why this branch only
                        ' covers added and modified entries.
                        Dim changedProperties As CurrentValueRecord = CType(changedEntity.CurrentValues, DbUpdatableDataRecord)
                        Dim numOfAttributes As Integer = changedProperties.FieldCount

                        ' Field metadata is in the same order as the record's fields, so index i
                        ' lines up with CurrentValues(i) and OriginalValues(i).
                        Dim attribs = changedProperties.DataRecordInfo.FieldMetadata
                        For i = 0 To numOfAttributes - 1
                            Select Case attribs(i).FieldType.Name
                                ' A plain ID field is taken as the entity's own key, and the
                                ' entity type name decides which of the four ID variables it
                                ' fills.
                                Case "ID"
                                    Select Case entityName
                                        Case "Family"
                                            intFamilyID = changedEntity.CurrentValues(i)
                                        Case "Child"
                                            intChildID = changedEntity.CurrentValues(i)
                                        Case "Schedule"
                                            intScheduleID = changedEntity.CurrentValues(i)
                                        Case "Provider"
                                            intProviderID = changedEntity.CurrentValues(i)
                                    End Select
                                ' Foreign-key fields fill their ID variable whatever the entity
                                ' type is, so, for example, a Child row is logged with its
                                ' FamilyID.
                                Case "FamilyID"
                                    intFamilyID = changedEntity.CurrentValues(i)
                                Case "PrimaryFirstName"
                                    changedEntity.CurrentValues(i).ToString()
                                Case "PrimaryLastName"
                                    changedEntity.CurrentValues(i).ToString()
                                Case "ChildID"
                                    intChildID = changedEntity.CurrentValues(i)
                                Case "FirstName"
                                    If entityName = "Child" Then
                                        changedEntity.CurrentValues(i).ToString()
                                    End If
                                Case "LastName"
                                    If entityName = "Child" Then
                                        changedEntity.CurrentValues(i).ToString()
                                    End If
                                Case "ScheduleID"
                                    intScheduleID = changedEntity.CurrentValues(i)
                                Case "ProviderID"
                                    intProviderID = changedEntity.CurrentValues(i)
                                Case "Name"
                                    If entityName = "Provider" Then
                                        changedEntity.CurrentValues(i).ToString()
                                    End If
                            End Select

                            ' Values are compared as text, so only fields whose printed value
                            ' differs are added to the detail.
                            If changedEntity.State And EntityState.Modified Then
                                If changedEntity.OriginalValues(i).ToString() <> changedEntity.CurrentValues(i).ToString Then
                                    If detail <> "" Then
                                        detail = detail & ";"
                                    End If
                                    If Right(attribs(i).FieldType.Name, 2) = "ID" And Len(attribs(i).FieldType.Name) > 2 Then
                                        Left(attribs(i).FieldType.Name, Len(attribs(i).FieldType.Name) - 2)
                                    End If
                                    ' With the key part "FamilyID=12", a changed Status from 1 to
                                    ' 2 gives "FamilyID=12;Status: Old - 1, New - 2".
                                    detail = detail & attribs(i).FieldType.Name & ": Old - " & changedEntity.OriginalValues(i).ToString & ", New - " & changedEntity.CurrentValues(i).ToString
                                End If
                            End If
                        Next
                    ElseIf changedEntity.State And EntityState.Deleted Then
                    End If
                    ' These parameter names have to match the ones the sinsAuditLog procedure
                    ' declares.
                    auditParms(0) = New SqlParameter("@criUserID", _UserID)
                    auditParms(1) = New SqlParameter("@criAuditType", entityName)
                    auditParms(2) = New SqlParameter("@criAction", action)
                    auditParms(3) = New SqlParameter("@criFamilyID", intFamilyID)
                    auditParms(4) = New SqlParameter("@criChildID", intChildID)
                    auditParms(5) = New SqlParameter("@criScheduleID", intScheduleID)
                    auditParms(6) = New SqlParameter("@criProviderID", intProviderID)
                    auditParms(7) = New SqlParameter("@criDetail", detail)
                    Dim utility As New DatabaseUtilities()
                    ' One procedure call is made for each entity entry, before the next entry is
                    ' read.
                    utility.ExecuteProcedure("sinsAuditLog", auditParms)

                End If
            Next

        Catch ex As System.Exception
            ' Callers receive a plain Exception whose message holds the original exception's full
            ' text, including its stack trace.
            Throw New Exception(ex.ToString)
        End Try

    End Sub

End Class
