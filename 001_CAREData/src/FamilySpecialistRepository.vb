' Handles data access for the records that link families to specialists. Find and List return
' results only after a view-rights check and throw a ModelValidationException otherwise; the other
' public methods query without that check. The constructor sets up the base repository, the
' permission messages, a FamilySpecialistValidator and the family's division before it calls
' Initialize. Every query runs against the Entities context inherited from the base class.
Imports CAREData.ModelValidation
Imports System.Data.Entity.Infrastructure


Public Class FamilySpecialistRepository

    Inherits EntityListRepository(Of FamilySpecialist)


    Public SpecialistValidator As FamilySpecialistValidator

    ''' <summary>
    ''' familyID defaults to 0. SetFamilyDivisionID runs before Initialize, so the division is
    ''' already set when base initialization starts. If the ID matches no family, familyDivisionID
    ''' keeps whatever value it had.
    ''' </summary>
    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String, Optional ByVal familyID As Integer = 0)
        MyBase.New(EntityData, Username)
        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ObjectName = "FamilySpecialistForm"
        CannotAddMessage = "You do not have permission to add a new family specialist record."
        CannotDeleteMessage = "You do not have permission to delete family specialist records."
        CannotEditMessage = "You do not have permission to edit family specialist records."
        CannotViewMessage = "You do not have permission to view family specialist records."
        ' The validator receives this repository, and the same instance also becomes
        ' PrimaryValidator.
        SpecialistValidator = New FamilySpecialistValidator(Me)
        PrimaryValidator = SpecialistValidator
        EntityGroup = "FamilySpecialists"
        Me.UserFamilyID = familyID

        Call SetFamilyDivisionID(familyID)

        Initialize()
    End Sub

    ''' <summary>
    ''' Loads the Specialist navigation eagerly and returns Nothing when no row has the given ID.
    ''' </summary>
    Public Overrides Function Find(id As Integer) As FamilySpecialist
        If SecurityValidations.HasViewRights(Me.CannotViewMessage) Then
            Dim qry = (From fs In Me.Entities.FamilySpecialists.Include("Specialist")
                       Where fs.ID = id
                       Select fs).FirstOrDefault()

            Return qry
        Else
            Throw New ModelValidationException(Me.SecurityValidations.ErrorSummary)
        End If

    End Function

    ''' <summary>
    ''' Keeps only links whose specialist has Active equal to -1, the value SpecialsitListByStatus
    ''' also uses for status 1. With the default familyID of 0, only rows whose family ID is 0
    ''' match.
    ''' </summary>
    Public Overrides Function List(Optional ByVal familyID As Integer = 0) As System.Collections.Generic.List(Of FamilySpecialist)

        If Me.SecurityValidations.HasViewRights(Me.CannotViewMessage) Then
            Dim qry = (From fs In Me.Entities.FamilySpecialists.Include("Family").Include("Specialist")
                       Where fs.Family.ID = familyID And fs.Specialist.Active = -1
                       Select fs).ToList

            Return qry
        Else
            Throw New ModelValidationException(Me.SecurityValidations.ErrorSummary)
        End If

    End Function

    ''' <summary>
    ''' Maps the status before filtering: 1 becomes -1, so only active specialists match; 2 matches
    ''' every row because "flag = 2" is true; any other value is compared directly, so 0 returns the
    ''' rows with Active equal to 0. Results are sorted by last name, then first name.
    ''' </summary>
    Public Function SpecialsitListByStatus(ByVal familyID As Integer, ByVal SpecialistStatus As Integer) As System.Collections.Generic.List(Of FamilySpecialist)

        Dim flag As Integer = Nothing

        If SpecialistStatus = 1 Then
            flag = -1
        Else
            flag = SpecialistStatus
        End If

        Dim qry = (From e In Me.Entities.FamilySpecialists.Include("Specialist")
                           Where e.FamilyID = familyID And (e.Specialist.Active = flag Or flag = 2)
                           Order By e.Specialist.LastName, e.Specialist.FirstName).ToList()

        Return qry

    End Function

    ''' <summary>
    ''' Returns another link with the same family and specialist, skipping the row whose ID is
    ''' FamilySpecialistID. Passing 0 checks against all existing rows.
    ''' </summary>
    Public Function FindFamilySpecialist(ByVal FamilyID As Integer, ByVal SpecialistID As Integer, ByVal FamilySpecialistID As Integer) As FamilySpecialist

        Dim qry = (From fs In Me.Entities.FamilySpecialists
                   Where fs.FamilyID = FamilyID And fs.SpecialistID = SpecialistID And fs.ID <> FamilySpecialistID
                   Select fs).FirstOrDefault()

        Return qry

    End Function

    ''' <summary>
    ''' Returns the SpecialistID of the first link flagged primary for the family, or Nothing if
    ''' there is none. If several links are flagged, no ordering picks which one is returned.
    ''' </summary>
    Public Function PrimarySpecialist(ByVal FamilyID As Integer) As Integer?

        Dim qry = (From fs In Me.Entities.FamilySpecialists
                   Where fs.FamilyID = FamilyID And fs.PrimarySpecialist = True
                   Select fs).FirstOrDefault()

        Dim PrimarySpecialistID As Integer? = Nothing

        If Not qry Is Nothing Then
            PrimarySpecialistID = qry.SpecialistID
        End If

        Return PrimarySpecialistID

    End Function

    ''' <summary>
    ''' Returns True only when the family has a primary specialist and one of that specialist's
    ''' SpecialistUser rows has a userID equal to the current UserID.
    ''' </summary>
    Public Function IsPrimarySpecialistUser(ByVal FamilyID As Integer) As Boolean

        Dim PrimarySpecialistID = PrimarySpecialist(FamilyID)
        Dim u As SpecialistUser = Nothing

        If Not PrimarySpecialistID Is Nothing Then
            Dim spcUserList = (From e In Me.Entities.SpecialistUsers
                               Where e.SpecialistID = PrimarySpecialistID).ToList()

            For Each spc_user In spcUserList
                If spc_user.userID = Me.UserID Then
                    u = spc_user
                End If
            Next
        End If

        If u Is Nothing Then
            Return False
        End If

        Return True

    End Function

    ''' <summary>
    ''' Same lookup as PrimarySpecialist, but it includes Specialist so the name can be read. It
    ''' returns Nothing when no primary link exists.
    ''' </summary>
    Public Function PrimSpecialistName(ByVal FamilyID As Integer) As String

        Dim qry = (From fs In Me.Entities.FamilySpecialists.Include("Specialist")
                   Where fs.FamilyID = FamilyID And fs.PrimarySpecialist = True
                   Select fs).FirstOrDefault()

        Dim PrimarySpecialistName As String = Nothing

        If Not qry Is Nothing Then
            PrimarySpecialistName = qry.Specialist.Name
        End If

        Return PrimarySpecialistName

    End Function

    Private Sub SetFamilyDivisionID(ByVal familyID As Integer)

        Dim qry = (From f In Me.Entities.Families
                   Where f.ID = familyID
                   Select f).FirstOrDefault

        If Not qry Is Nothing Then
            familyDivisionID = qry.DivisionID

        End If

    End Sub

    ''' <summary>
    ''' Reads the system option and returns 0 when the value is empty.
    ''' </summary>
    Public Function InactiveSpecialistOption() As Integer

        Dim _utilities As New DatabaseUtilities(Me.Entities.Connection)
        Return CInt(Utilities.DefaultIfEmpty(_utilities.GetSystemOption("InactiveSpecialistValidation"), 0))

    End Function

    ''' <summary>
    ''' Returns True if any family link exists for this specialist whose Specialist has Active equal
    ''' to False.
    ''' </summary>
    Public Function CheckInactiveStatus(ByVal SpecialistID As Integer) As Boolean

        Dim qry = (From e In Me.Entities.FamilySpecialists.Include("Specialist")
                           Where e.SpecialistID = SpecialistID And e.Specialist.Active = False).FirstOrDefault()

        If qry Is Nothing Then
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Returns the first match. Because Integer defaults to 0, the result is 0 when no specialist
    ''' has both names.
    ''' </summary>
    Public Function SpecialistIDByName(ByVal FirstName As String, ByVal LastName As String) As Integer

        Dim qry = (From e In Me.Entities.Specialists
                   Where e.FirstName = FirstName And e.LastName = LastName
                   Select e.ID).FirstOrDefault

        Return qry

    End Function

End Class
