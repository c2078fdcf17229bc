' Reads and writes a child's immunization records on top of EntityListRepository, and checks view
' rights before every read. When rights are missing, a read throws ModelValidationException with
' the security error summary. Before the constructor's Initialize call, and again before each
' Create, Update and Delete, the repository looks up the child's family division and family ID and
' stores them. The two read views split the same records by immunization code "01" to "07".
' RequiredVaccines puts the earliest doses of each code into numbered properties of a
' ChildRequiredImmunization, and List returns the remaining records. The per-code cut-offs in the
' two methods match, so changing one means changing the other.
Imports CAREData.ModelValidation

Public Class ChildImmunizationRepository : Inherits EntityListRepository(Of ChildImmunization)
    ''' <summary>
    ''' Built in the constructor over the same EntityData and Username as this repository.
    ''' </summary>
    Public ImmunizationRepository As ImmunizationRepository
    ''' <summary>
    ''' Created with this repository as its argument and also assigned as PrimaryValidator, so both
    ''' names refer to one validator instance.
    ''' </summary>
    Public ChildImmunizationValidator As ChildImmunizationValidator
#Region "Constructor"
    ''' <summary>
    ''' childID defaults to 0. With 0 the family lookup usually finds no child, and the division and
    ''' family fields keep whatever values they already had.
    ''' </summary>
    Public Sub New(ByRef EntityData As CAREEntities, ByVal Username As String, Optional ByVal childID As Integer = 0)
        MyBase.New(EntityData, Username)

        CAREDataRepository = New CAREDataRepository(EntityData, Username)
        ImmunizationRepository = New ImmunizationRepository(EntityData, Username)
        ObjectName = "ChildImmunizationForm"

        ' Every read method here passes CannotViewMessage to SecurityValidations.HasViewRights. A
        ' denied read then throws with ErrorSummary instead of returning data.
        CannotAddMessage = "You do not have permission to add a new child immunization record."
        CannotDeleteMessage = "You do not have permission to delete child immunization records."
        CannotEditMessage = "You do not have permission to edit child immunization records."
        CannotViewMessage = "You do not have permission to view child immunization records."

        ChildImmunizationValidator = New ChildImmunizationValidator(Me)
        PrimaryValidator = ChildImmunizationValidator
        EntityGroup = "ChildImmunizations"
        'Added during task #3264 Validate division access when updating, creating, or deleting entities
        SetFamilyDivisionID(childID)

        ' Runs after the family division and family ID have been set from childID, so Initialize
        ' sees those values.
        Initialize()
    End Sub
    'Added during task #3264 Validate division access when updating, creating, or deleting entities
    Public Overrides Function Create(ByVal record As ChildImmunization) As ChildImmunization
        ' Uses the record's own ChildID instead of the one given to the constructor. The division
        ' and family fields then match the child that this record belongs to.
        SetFamilyDivisionID(record.ChildID)
        Return MyBase.Create(record)
    End Function

    Public Overrides Function Delete(ByVal record As ChildImmunization) As Boolean
        ' Refreshes the division and family fields from the record being deleted before the base
        ' Delete runs.
        SetFamilyDivisionID(record.ChildID)
        Return MyBase.Delete(record)
    End Function
#End Region
#Region "Read"
    ''' <summary>
    ''' Returns Nothing when no record has the given ID, because FirstOrDefault yields the default
    ''' for an empty result.
    ''' </summary>
    Public Overrides Function Find(id As Integer) As ChildImmunization
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            ' Include("Immunization") eager-loads the related Immunization, so callers can read
            ' its fields without another query.
            Return (From e In Entities.ChildImmunizations.Include("Immunization")
                    Where e.ID = id
                    Select e).FirstOrDefault
        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Returns the records that RequiredVaccines does not place into its numbered slots. With the
    ''' default childID of 0 the list is normally empty.
    ''' </summary>
    Public Overrides Function List(Optional childID As Integer = 0) As List(Of ChildImmunization)
        If SecurityValidations.HasViewRights(CannotViewMessage) Then
            Dim result As New List(Of ChildImmunization)
            ' Despite its name, FirstPolio holds the child's records whose code is none of "01" to
            ' "07", newest first. These never appear in RequiredVaccines.
            Dim FirstPolio = (From e In Entities.ChildImmunizations.Include("Immunization")
                              Where e.ChildID = childID And
                                  (e.Immunization.Code <> "01" And
                                  e.Immunization.Code <> "02" And
                                  e.Immunization.Code <> "03" And
                                  e.Immunization.Code <> "04" And
                                  e.Immunization.Code <> "05" And
                                  e.Immunization.Code <> "06" And
                                  e.Immunization.Code <> "07")
                              Select e Order By e.ImmunizationDate Descending).ToList

            ' Each code is fetched in its own query, oldest first, so Skip below drops the same
            ' earliest doses that RequiredVaccines shows through Take.
            Dim AllPolio = (From e In Entities.ChildImmunizations.Include("Immunization")
                            Where e.ChildID = childID And e.Immunization.Code = "01"
                            Select e Order By e.ImmunizationDate).ToList

            Dim AllDPT = (From e In Entities.ChildImmunizations.Include("Immunization")
                          Where e.ChildID = childID And e.Immunization.Code = "02"
                          Select e Order By e.ImmunizationDate).ToList

            Dim AllVar = (From e In Entities.ChildImmunizations.Include("Immunization")
                          Where e.ChildID = childID And e.Immunization.Code = "03"
                          Select e Order By e.ImmunizationDate).ToList

            Dim AllHib = (From e In Entities.ChildImmunizations.Include("Immunization")
                          Where e.ChildID = childID And e.Immunization.Code = "04"
                          Select e Order By e.ImmunizationDate).ToList

            Dim AllHepB = (From e In Entities.ChildImmunizations.Include("Immunization")
                           Where e.ChildID = childID And e.Immunization.Code = "05"
                           Select e Order By e.ImmunizationDate).ToList

            Dim LastMMR = (From e In Entities.ChildImmunizations.Include("Immunization")
                           Where e.ChildID = childID And e.Immunization.Code = "07"
                           Select e Order By e.ImmunizationDate).ToList

            Dim AllHepA = (From e In Entities.ChildImmunizations.Include("Immunization")
                           Where e.ChildID = childID And e.Immunization.Code = "06"
                           Select e Order By e.ImmunizationDate).ToList

            ' The empty list created above is replaced by FirstPolio. Overflow doses are then
            ' appended per code in the order 01, 02, 03, 04, 07, 05, 06, each group oldest first.
            result = FirstPolio

            ' Code "01" fills five slots in RequiredVaccines, so only doses after the fifth are
            ' listed. With 7 records, Skip(5) appends the 6th and 7th. With 5 or fewer records,
            ' nothing is appended, since ">= 6" is the same as "> 5".
            If AllPolio.Count >= 6 Then
                AllPolio = AllPolio.Skip(5).ToList
                result.AddRange(AllPolio)

            End If

            ' Code "02" keeps six slots in RequiredVaccines. With 8 records, the 7th and 8th are
            ' appended.
            If AllDPT.Count >= 7 Then
                AllDPT = AllDPT.Skip(6).ToList
                result.AddRange(AllDPT)
            End If

            ' Code "03" keeps two slots. A third and later dose shows up here.
            If AllVar.Count >= 3 Then
                AllVar = AllVar.Skip(2).ToList
                result.AddRange(AllVar)
            End If

            ' Code "04" keeps four slots, so the fifth dose onward is appended.
            If AllHib.Count >= 5 Then
                AllHib = AllHib.Skip(4).ToList
                result.AddRange(AllHib)
            End If

            ' Code "07" keeps two slots, matching the Take(2) for it in RequiredVaccines.
            If LastMMR.Count >= 3 Then
                LastMMR = LastMMR.Skip(2).ToList
                result.AddRange(LastMMR)
            End If

            ' Code "05" keeps three slots. With 4 records, only the 4th is appended.
            If AllHepB.Count >= 4 Then
                AllHepB = AllHepB.Skip(3).ToList
                result.AddRange(AllHepB)
            End If

            ' Code "06" keeps two slots, matching the Take(2) for it in RequiredVaccines.
            If AllHepA.Count >= 3 Then
                AllHepA = AllHepA.Skip(2).ToList
                result.AddRange(AllHepA)
            End If

            Return result

        Else
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If
    End Function

    ''' <summary>
    ''' Builds one flat object with numbered properties per code. Slot 1 holds the earliest dose,
    ''' because each query orders by ImmunizationDate ascending.
    ''' </summary>
    Public Function RequiredVaccines(ByVal ChildID As Integer) As ChildRequiredImmunization
        If Not SecurityValidations.HasViewRights(CannotViewMessage) Then
            Throw New ModelValidationException(SecurityValidations.ErrorSummary)
        End If

        Dim firstPolioSeries = (From e In Entities.ChildImmunizations.Include("Immunization")
                                Where e.ChildID = ChildID And e.Immunization.Code = "01"
                                Select e Order By e.ImmunizationDate).ToList

        Dim firstDPTSeries = (From e In Entities.ChildImmunizations.Include("Immunization")
                              Where e.ChildID = ChildID And e.Immunization.Code = "02"
                              Select e Order By e.ImmunizationDate).ToList

        Dim ThirdVarSeries = (From e In Entities.ChildImmunizations.Include("Immunization")
                              Where e.ChildID = ChildID And e.Immunization.Code = "03"
                              Select e Order By e.ImmunizationDate).ToList

        Dim FourthHibSeries = (From e In Entities.ChildImmunizations.Include("Immunization")
                               Where e.ChildID = ChildID And e.Immunization.Code = "04"
                               Select e Order By e.ImmunizationDate).ToList

        Dim FifthHepBSeries = (From e In Entities.ChildImmunizations.Include("Immunization")
                               Where e.ChildID = ChildID And e.Immunization.Code = "05"
                               Select e Order By e.ImmunizationDate).ToList

        Dim ThirdHepASeries = (From e In Entities.ChildImmunizations.Include("Immunization")
                               Where e.ChildID = ChildID And e.Immunization.Code = "06"
                               Select e Order By e.ImmunizationDate).ToList
        Dim LastMMRSeries = (From e In Entities.ChildImmunizations.Include("Immunization")
                             Where e.ChildID = ChildID And e.Immunization.Code = "07"
                             Select e Order By e.ImmunizationDate).ToList

        ' ID is set to the child's ID, not to an immunization record ID. Properties for codes with
        ' no records keep their default values.
        Dim result As New ChildRequiredImmunization With {.ID = ChildID}


        ' Each code's block runs only when it has records, and only its first N records by date
        ' are used.
        If firstPolioSeries.Count > 0 Then
            ' Take alone would give the same list, because Take returns every element when there
            ' are fewer. With 3 records, i runs 0 to 2 and fills the slots numbered 1 to 3. With 8
            ' records, only the earliest 5 are used.
            firstPolioSeries = If(firstPolioSeries.Count >= 5, firstPolioSeries.Take(5).ToList, firstPolioSeries)

            ' Properties are found by name through reflection, and GetProperty matches names
            ' case-sensitively. A name with no property gives Nothing, and SetValue on Nothing
            ' throws. The Catch discards any such exception. That ends this code's loop, keeps the
            ' slots already set, and lets the next code's block still run.
            Try
                For i = 0 To firstPolioSeries.Count - 1
                    ' A record with an ExemptStopDate always goes to the single slot past the
                    ' regular ones, slot 6 for this code. Its index slot is left unset. If several
                    ' records are exempt, the later one by date overwrites the earlier. Notes are
                    ' not copied for exempt records, but the exempt stop date is.
                    If firstPolioSeries(i).ExemptStopDate.HasValue Then
                        result.GetType().GetProperty("ImmunizationIDP6").SetValue(result, firstPolioSeries(i).ID)
                        result.GetType().GetProperty("PolioDate6").SetValue(result, firstPolioSeries(i).ImmunizationDate)
                        result.GetType().GetProperty("PolioExemptReason6").SetValue(result, firstPolioSeries(i).ExemptReason)
                        result.GetType().GetProperty("PolioExemptStopDate6").SetValue(result, firstPolioSeries(i).ExemptStopDate)
                    Else
                        ' The slot number is the loop index plus one. For example, the record at
                        ' index 2 fills ImmunizationIDP3, PolioDate3, PolioExemptReason3 and
                        ' PolioNotes3.
                        result.GetType().GetProperty("ImmunizationIDP" & (i + 1).ToString).SetValue(result, firstPolioSeries(i).ID)
                        result.GetType().GetProperty("PolioDate" & (i + 1).ToString).SetValue(result, firstPolioSeries(i).ImmunizationDate)
                        result.GetType().GetProperty("PolioExemptReason" & (i + 1).ToString).SetValue(result, firstPolioSeries(i).ExemptReason)
                        result.GetType().GetProperty("PolioNotes" & (i + 1).ToString).SetValue(result, Utilities.DefaultIfEmpty(firstPolioSeries(i).Notes, ""))
                    End If
                Next
            Catch ex As Exception
            End Try
        End If

        ' Code "02" records fill the DTP-prefixed properties. Up to six regular slots are used,
        ' and exempt records go to slot 7.
        If firstDPTSeries.Count > 0 Then
            firstDPTSeries = If(firstDPTSeries.Count >= 6, firstDPTSeries.Take(6).ToList, firstDPTSeries)

            Try
                For i = 0 To firstDPTSeries.Count - 1
                    If firstDPTSeries(i).ExemptStopDate.HasValue Then
                        result.GetType().GetProperty("ImmunizationIDDTP7").SetValue(result, firstDPTSeries(i).ID)
                        result.GetType().GetProperty("DTPDate7").SetValue(result, firstDPTSeries(i).ImmunizationDate)
                        result.GetType().GetProperty("DTPExemptReason7").SetValue(result, firstDPTSeries(i).ExemptReason)
                        result.GetType().GetProperty("DTPExemptStopDate7").SetValue(result, firstDPTSeries(i).ExemptStopDate)
                    Else
                        result.GetType().GetProperty("ImmunizationIDDTP" & (i + 1).ToString).SetValue(result, firstDPTSeries(i).ID)
                        result.GetType().GetProperty("DTPDate" & (i + 1).ToString).SetValue(result, firstDPTSeries(i).ImmunizationDate)
                        result.GetType().GetProperty("DTPExemptReason" & (i + 1).ToString).SetValue(result, firstDPTSeries(i).ExemptReason)
                        result.GetType().GetProperty("DTPNotes" & (i + 1).ToString).SetValue(result, Utilities.DefaultIfEmpty(firstDPTSeries(i).Notes, ""))
                    End If
                Next
            Catch ex As Exception
            End Try
        End If

        ' Code "03" records fill the MMR-prefixed properties, not the Var ones. Two regular slots
        ' are used, and exempt records go to slot 3.
        If ThirdVarSeries.Count > 0 Then
            ThirdVarSeries = If(ThirdVarSeries.Count >= 2, ThirdVarSeries.Take(2).ToList, ThirdVarSeries)

            Try
                For i = 0 To ThirdVarSeries.Count - 1
                    If ThirdVarSeries(i).ExemptStopDate.HasValue Then
                        result.GetType().GetProperty("ImmunizationIDMMR3").SetValue(result, ThirdVarSeries(i).ID)
                        result.GetType().GetProperty("MMRDate3").SetValue(result, ThirdVarSeries(i).ImmunizationDate)
                        result.GetType().GetProperty("MMRExemptReason3").SetValue(result, ThirdVarSeries(i).ExemptReason)
                        result.GetType().GetProperty("MMRExemptStopDate3").SetValue(result, ThirdVarSeries(i).ExemptStopDate)
                    Else
                        result.GetType().GetProperty("ImmunizationIDMMR" & (i + 1).ToString).SetValue(result, ThirdVarSeries(i).ID)
                        result.GetType().GetProperty("MMRDate" & (i + 1).ToString).SetValue(result, ThirdVarSeries(i).ImmunizationDate)
                        result.GetType().GetProperty("MMRExemptReason" & (i + 1).ToString).SetValue(result, ThirdVarSeries(i).ExemptReason)
                        result.GetType().GetProperty("MMRNotes" & (i + 1).ToString).SetValue(result, Utilities.DefaultIfEmpty(ThirdVarSeries(i).Notes, ""))
                    End If
                Next
            Catch ex As Exception
            End Try
        End If

        ' Code "06" records fill the Var-prefixed properties. Two regular slots are used, and
        ' exempt records go to slot 3.
        If ThirdHepASeries.Count > 0 Then
            ThirdHepASeries = If(ThirdHepASeries.Count >= 2, ThirdHepASeries.Take(2).ToList, ThirdHepASeries)

            Try
                For i = 0 To ThirdHepASeries.Count - 1
                    If ThirdHepASeries(i).ExemptStopDate.HasValue Then
                        result.GetType().GetProperty("ImmunizationIDVar3").SetValue(result, ThirdHepASeries(i).ID)
                        result.GetType().GetProperty("VarDate3").SetValue(result, ThirdHepASeries(i).ImmunizationDate)
                        result.GetType().GetProperty("VarExemptReason3").SetValue(result, ThirdHepASeries(i).ExemptReason)
                        result.GetType().GetProperty("VarExemptStopDate3").SetValue(result, ThirdHepASeries(i).ExemptStopDate)
                    Else
                        result.GetType().GetProperty("ImmunizationIDVar" & (i + 1).ToString).SetValue(result, ThirdHepASeries(i).ID)
                        result.GetType().GetProperty("VarDate" & (i + 1).ToString).SetValue(result, ThirdHepASeries(i).ImmunizationDate)
                        result.GetType().GetProperty("VarExemptReason" & (i + 1).ToString).SetValue(result, ThirdHepASeries(i).ExemptReason)
                        result.GetType().GetProperty("VarNotes" & (i + 1).ToString).SetValue(result, Utilities.DefaultIfEmpty(ThirdHepASeries(i).Notes, ""))
                    End If
                Next
            Catch ex As Exception
            End Try
        End If

        ' Code "04" records fill the HIB-prefixed properties. Four regular slots are used, and
        ' exempt records go to slot 5.
        If FourthHibSeries.Count > 0 Then
            FourthHibSeries = If(FourthHibSeries.Count >= 4, FourthHibSeries.Take(4).ToList, FourthHibSeries)

            Try
                For i = 0 To FourthHibSeries.Count - 1
                    If FourthHibSeries(i).ExemptStopDate.HasValue Then
                        result.GetType().GetProperty("ImmunizationIDHIB5").SetValue(result, FourthHibSeries(i).ID)
                        result.GetType().GetProperty("HIBDate5").SetValue(result, FourthHibSeries(i).ImmunizationDate)
                        result.GetType().GetProperty("HIBExemptReason5").SetValue(result, FourthHibSeries(i).ExemptReason)
                        result.GetType().GetProperty("HIBExemptStopDate5").SetValue(result, FourthHibSeries(i).ExemptStopDate)
                    Else
                        result.GetType().GetProperty("ImmunizationIDHIB" & (i + 1).ToString).SetValue(result, FourthHibSeries(i).ID)
                        result.GetType().GetProperty("HIBDate" & (i + 1).ToString).SetValue(result, FourthHibSeries(i).ImmunizationDate)
                        result.GetType().GetProperty("HIBExemptReason" & (i + 1).ToString).SetValue(result, FourthHibSeries(i).ExemptReason)
                        result.GetType().GetProperty("HIBNotes" & (i + 1).ToString).SetValue(result, Utilities.DefaultIfEmpty(FourthHibSeries(i).Notes, ""))
                    End If
                Next
            Catch ex As Exception
            End Try
        End If

        ' Code "05" records fill the HepB-prefixed properties. Three regular slots are used, and
        ' exempt records go to slot 4.
        If FifthHepBSeries.Count > 0 Then
            FifthHepBSeries = If(FifthHepBSeries.Count >= 3, FifthHepBSeries.Take(3).ToList, FifthHepBSeries)

            Try
                For i = 0 To FifthHepBSeries.Count - 1
                    If FifthHepBSeries(i).ExemptStopDate.HasValue Then
                        result.GetType().GetProperty("ImmunizationIDHepB4").SetValue(result, FifthHepBSeries(i).ID)
                        result.GetType().GetProperty("HepBDate4").SetValue(result, FifthHepBSeries(i).ImmunizationDate)
                        result.GetType().GetProperty("HepBExemptReason4").SetValue(result, FifthHepBSeries(i).ExemptReason)
                        result.GetType().GetProperty("HepBExemptStopDate4").SetValue(result, FifthHepBSeries(i).ExemptStopDate)
                    Else
                        result.GetType().GetProperty("ImmunizationIDHepB" & (i + 1).ToString).SetValue(result, FifthHepBSeries(i).ID)
                        result.GetType().GetProperty("HepBDate" & (i + 1).ToString).SetValue(result, FifthHepBSeries(i).ImmunizationDate)
                        result.GetType().GetProperty("HepBExemptReason" & (i + 1).ToString).SetValue(result, FifthHepBSeries(i).ExemptReason)
                        result.GetType().GetProperty("HepBNotes" & (i + 1).ToString).SetValue(result, Utilities.DefaultIfEmpty(FifthHepBSeries(i).Notes, ""))
                    End If
                Next
            Catch ex As Exception
            End Try
        End If

        ' Code "07" records fill the HepA-prefixed properties. Two regular slots are used, and
        ' exempt records go to slot 3.
        If LastMMRSeries.Count > 0 Then
            LastMMRSeries = If(LastMMRSeries.Count >= 2, LastMMRSeries.Take(2).ToList, LastMMRSeries)

            Try
                For i = 0 To LastMMRSeries.Count - 1
                    If LastMMRSeries(i).ExemptStopDate.HasValue Then
                        result.GetType().GetProperty("ImmunizationIDHepA3").SetValue(result, LastMMRSeries(i).ID)
                        result.GetType().GetProperty("HepADate3").SetValue(result, LastMMRSeries(i).ImmunizationDate)
                        result.GetType().GetProperty("HepAExemptReason3").SetValue(result, LastMMRSeries(i).ExemptReason)
                        ' The property name is spelled "HEPAExemptStopDate3" here. Since the
                        ' lookup is case-sensitive, this line depends on a property with exactly
                        ' that spelling.
                        result.GetType().GetProperty("HEPAExemptStopDate3").SetValue(result, LastMMRSeries(i).ExemptStopDate)
                    Else
                        result.GetType().GetProperty("ImmunizationIDHepA" & (i + 1).ToString).SetValue(result, LastMMRSeries(i).ID)
                        result.GetType().GetProperty("HepADate" & (i + 1).ToString).SetValue(result, LastMMRSeries(i).ImmunizationDate)
                        result.GetType().GetProperty("HepAExemptReason" & (i + 1).ToString).SetValue(result, LastMMRSeries(i).ExemptReason)
                        result.GetType().GetProperty("HepANotes" & (i + 1).ToString).SetValue(result, Utilities.DefaultIfEmpty(LastMMRSeries(i).Notes, ""))
                    End If
                Next
            Catch ex As Exception
            End Try
        End If

        ' Returned even when some blocks stopped early inside their Catch, so a caller cannot tell
        ' a partly filled slot set from a complete one.
        Return result
    End Function
    'A new function added in task #3264 Validate division access when updating, creating, or deleting entities, to get childs family's division id
    Private Sub SetFamilyDivisionID(ByVal childID As Integer)
        ' Include("Family") loads the family with the child, so DivisionID can be read below
        ' without a separate query.
        Dim child = (From c In Entities.Children.Include("Family")
                     Where c.ID = childID).FirstOrDefault

        ' The colon keeps both assignments under the If. When no child matches, familyDivisionID
        ' and UserFamilyID are left unchanged from any earlier call.
        If child IsNot Nothing Then familyDivisionID = child.Family.DivisionID : UserFamilyID = child.FamilyID

    End Sub
#End Region
#Region "Update"
    ''' <summary>
    ''' As in Create and Delete, the division and family fields are reset from the record's ChildID
    ''' before the base Update runs.
    ''' </summary>
    Public Overrides Function Update(ByVal record As ChildImmunization) As ChildImmunization
        SetFamilyDivisionID(record.ChildID)
        Return MyBase.Update(record)
    End Function

#End Region
End Class
