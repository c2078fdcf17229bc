' Resolves a user's group and reads that group's rights on named application objects from the
' entity context, hiding most objects while the license is expired or the user limit is reached.
' The constructor fixes the current group once, and FindObjectRights and FindAllObjectRights read
' rights for that group. GetPermissions lists rights for any group, and the UpdateObject methods
' clear the Hidden flag and save. License details are cached in a field shared by all instances.
Option Explicit On

Imports System.Data.Entity.Core.Objects
Imports System.Linq.Expressions

Public Class SecurityRepository
    Private CurrentGroupName As String
    Private Entities As CAREEntities
    ''' <summary>
    ''' Shared across instances; it is filled on the first rights lookup and replaced by
    ''' FindObjectRights or UpdateObjectsViewRights.
    ''' </summary>
    Private Shared LicenseInfo As Dictionary(Of String, String)
    Private Log As log4net.ILog

    Public Sub New(ByRef entityData As CAREEntities, ByVal userName As String)
        Entities = entityData
        Log = log4net.LogManager.GetLogger(System.Reflection.MethodBase.GetCurrentMethod().DeclaringType)
        Try
            Dim y = From u In Entities.Users
                    Where u.Logon = userName
                    Select u.Group.Name
            ' When no user has this logon, the thrown exception is caught below and only its stack
            ' trace is logged, so CurrentGroupName stays Nothing.
            If (y.Any()) Then
                CurrentGroupName = y.FirstOrDefault().ToString()
            Else
                Throw New UserNotFoundException()
            End If
        Catch ex As Exception
            Log.Error(ex.StackTrace.ToString())
        End Try
    End Sub

    Public Function FindObjectRights(ByVal objectName As String) As SecurityRight
        Return FindObjectRights(objectName, CurrentGroupName)
    End Function


    Public Function FindObjectRights(ByVal objectName As String, ByVal groupName As String) As SecurityRight
        Dim out = New SecurityRight()
        Try
            Dim rights = (From s In Entities.SecurityRights
                          Where s.Object.CARENETObjectName = objectName And s.Group.Name = groupName Select s).FirstOrDefault()
            If (LicenseInfo Is Nothing) Then
                LicenseInfo = Utilities.GetLicenseInfo()
            ElseIf (LicenseInfo("CurrUser") <> GlobalVariables.CurrentActiveUsers) Then
                LicenseInfo = Utilities.GetLicenseInfo()
            End If
            If Not rights Is Nothing Then
                With out
                    .CanView = rights.CanView
                    .CanAdd = rights.CanAdd
                    .CanEdit = rights.CanEdit
                    .CanDelete = rights.CanDelete
                    ' And and Or evaluate both sides, so both license keys must be present; a
                    ' missing key throws, is logged, and the partly filled out is returned. With
                    ' an expired license, any other object name gives Hidden = True, while
                    ' "SecurityForm" keeps the default.
                    If (CBool(LicenseInfo("IsLicExpired")) Or CBool(LicenseInfo("MaxUserReached"))) And (objectName <> "UtilityMenu" And objectName <> "SecurityUserForm" And objectName <> "SecurityForm") Then
                        ' The entity is tracked, so a later SaveChanges on this context stores
                        ' this Hidden value.
                        rights.Hidden = True
                        .Hidden = True
                    End If

                    Return out
                End With
            End If
            ' This is reached only when no row matches; the catch logs the message with the object
            ' name and returns a default SecurityRight.
            Throw New ObjectNotFoundException
        Catch ex As Exception
            Log.Error(ex.Message.ToString() & " " & objectName)
        End Try
        Return out
    End Function

    Public Function FindAllObjectRights(ByVal objectNames As List(Of String)) As Dictionary(Of String, SecurityRight)
        Dim rightCollection As New Dictionary(Of String, SecurityRight)
        For Each name In objectNames
            Dim currRight = FindObjectRights(name)
            ' Add throws on a duplicate key, so each name must appear only once in objectNames.
            rightCollection.Add(name, currRight)
        Next
        Return rightCollection
    End Function

    ''' <summary>
    ''' The group's rights on every object whose alias starts with filter ("" for all, a kind such
    ''' as "DATA" or "FORM", or a whole alias such as "DATA All Divisions"), ordered by alias. Each
    ''' item has ID (the SecurityID), ObjectID, Name, Description and View/Add/Edit/Delete. Nothing
    ''' when no object matches.
    ''' </summary>
    Public Function GetPermissions(ByVal groupName As String, ByVal filter As String) As IList
        Dim permissions = (From s In Entities.SecurityRights
                           Where s.Group.Name = groupName And s.Object.Alias.StartsWith(filter)
                           Order By s.Object.Alias
                           Select New With {s.ID, s.ObjectID, .Name = s.Object.Alias, s.Object.Description,
                                            .View = s.CanView, .Add = s.CanAdd, .Edit = s.CanEdit, .Delete = s.CanDelete}).ToList()
        Return If(permissions.Count = 0, Nothing, permissions)
    End Function

    Public Sub UpdateObjectsViewRights(ByVal objectNames As List(Of String))
        ' The license cache is reloaded before any Hidden flag is cleared, whatever it held
        ' before.
        LicenseInfo = Utilities.GetLicenseInfo()
        For Each name In objectNames
            ' Each name is saved separately; an unknown name throws ObjectNotFoundException out of
            ' this loop, and earlier names stay saved.
            UpdateObjectViewRight(name)
        Next
    End Sub

    Public Sub UpdateObjectViewRight(ByVal objectName As String)
        Dim rights = (From s In Entities.SecurityRights
                      Where s.Object.CARENETObjectName = objectName And s.Group.Name = CurrentGroupName Select s)
        If rights.Any() Then
            For Each r In rights
                r.Hidden = False
            Next
            ' One save covers every matching row for the current group.
            Entities.SaveChanges()
            Return
        End If
        Throw New ObjectNotFoundException
    End Sub

End Class

Public Class ObjectNotFoundException
    Inherits ApplicationException

    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' The fixed text replaces the base message, so callers see this wording.
    ''' </summary>
    Public Overrides ReadOnly Property Message As String
        Get
            Return "The security object you were looking for does not exist."
        End Get
    End Property

End Class

Public Class UserNotFoundException
    Inherits ApplicationException

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides ReadOnly Property Message As String
        Get
            Return "The user you supplied was not found."
        End Get
    End Property

End Class
