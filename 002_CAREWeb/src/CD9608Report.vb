Public Class CD9608Report

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        'This function is used to determine which control to change

        ' Handling the individual closing of boxes here because group closing causes spacing issues
        ' that aren't easy to overcome


        For Each myControl In Detail.Controls
            ' Both language suffixes are seven characters; any control without one, including the
            ' indicator and the hidden notes, is always hidden.
            Select Case Right(myControl.Name, 7)
                Case "English"
                    ' English shows only when the Spanish flag converts to False.
                    myControl.Visible = Not CBool(txtSpanishIndicator.Value)
                Case "Spanish"
                    myControl.Visible = CBool(txtSpanishIndicator.Value)
                Case Else
                    myControl.Visible = False
            End Select
        Next

    End Sub

    'this sub is meant to make sure the field handling is the same whether the bound is running
    'on the server or client side
    Private Sub CD9608Report_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.DataInitialize
        ' These calculated fields must exist before FetchData assigns them, since the ChildName
        ' and AgencyAddress text boxes bind to them by DataField.
        Me.Fields.Add("ChildName")
        Me.Fields.Add("AgencyAddress")
    End Sub

    Private Sub CD9608Report_FetchData(ByVal sender As Object, ByVal eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        Me.Fields("ChildName").Value = FixName(Me.Fields("FirstName").Value, Me.Fields("LastName").Value, 0)
        ' A blank address line is left out so no double space appears, e.g. Address1 "12 Main St"
        ' with an empty Address2 gives "12 Main St", one space, then the city, state and zip text.
        If DefaultIfEmpty(Fields("Address1").Value, "") = "" And DefaultIfEmpty(Fields("Address2").Value, "") = "" Then
            Me.Fields("AgencyAddress").Value = FixCityStateZip(Fields("City").Value, Fields("State").Value, Fields("ZipCode").Value, False)
        ElseIf DefaultIfEmpty(Fields("Address2").Value, "") = "" Then
            Me.Fields("AgencyAddress").Value = Nz(Fields("Address1").Value, "") & " " & FixCityStateZip(Fields("City").Value, Fields("State").Value, Fields("ZipCode").Value, False)
        ElseIf DefaultIfEmpty(Fields("Address1").Value, "") = "" Then
            Me.Fields("AgencyAddress").Value = Nz(Fields("Address2").Value, "") & " " & FixCityStateZip(Fields("City").Value, Fields("State").Value, Fields("ZipCode").Value, False)
        Else
            If DefaultIfEmpty(Fields("Address1").Value, "") = "" And DefaultIfEmpty(Fields("Address2").Value, "") = "" Then
                Me.Fields("AgencyAddress").Value = FixCityStateZip(Fields("City").Value, Fields("State").Value, Fields("ZipCode").Value, False)
            Else
                Me.Fields("AgencyAddress").Value = Nz(Fields("Address1").Value, "") & " " & Nz(Fields("Address2").Value, "") & " " & FixCityStateZip(Fields("City").Value, Fields("State").Value, Fields("ZipCode").Value, False)
            End If
        End If


    End Sub
End Class
