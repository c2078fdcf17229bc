' Adds read-only display text to the FamilyContact entity, built from its related Family and
' ContactType. A ParentTypeID of 1 selects the family's primary name, and any other value selects
' the secondary name. A blank name falls back to a bracketed placeholder.
Partial Public Class FamilyContact

    Public ReadOnly Property ParentName As String
        Get
            Dim parent As String
            If Me.ParentTypeID = 1 Then
                ' VB's Trim returns an empty string for Nothing, so a null name or a
                ' whitespace-only name both give the placeholder.
                If Trim(Family.PrimaryName) <> "" Then
                    parent = Family.PrimaryName
                Else
                    parent = "[Primary Parent]"
                End If
            Else
                If Trim(Family.SecondaryName) <> "" Then
                    parent = Family.SecondaryName
                Else
                    parent = "[Secondary Parent]"
                End If
            End If
            Return parent
        End Get
    End Property

    ''' <summary>
    ''' Chooses the parent the same way as ParentName, but also copes with a missing Family or a
    ''' missing name, then appends the contact type's name. Example: ParentTypeID 2, an empty
    ''' SecondaryName and a ContactType named "Cell" give "[Secondary Parent] (Cell)".
    ''' </summary>
    Public ReadOnly Property ContactInfo As String
        Get
            Dim parent As String = ""
            Dim detail As String = ""
            If Me.ParentTypeID = 1 Then
                If IsNothing(Me.Family) Then
                    parent = "[Primary Parent]"
                ElseIf IsNothing(Me.Family.PrimaryName) = False Then
                    If Trim(Family.PrimaryName) <> "" Then
                        parent = Family.PrimaryName
                    Else
                        parent = "[Primary Parent]"
                    End If
                Else
                    parent = "[Primary Parent]"
                End If
            Else
                If IsNothing(Me.Family) Then
                    parent = "[Secondary Parent]"
                ElseIf IsNothing(Me.Family.SecondaryName) = False Then
                    If Trim(Family.SecondaryName) <> "" Then
                        parent = Family.SecondaryName
                    Else
                        parent = "[Secondary Parent]"
                    End If
                Else
                    parent = "[Secondary Parent]"
                End If
            End If
            ' With no related ContactType, detail stays empty and the result is the parent text
            ' alone.
            If IsNothing(Me.ContactType) = False Then
                detail = " (" & ContactType.Name & ")"
            End If
            Return parent & detail
        End Get
    End Property

End Class
