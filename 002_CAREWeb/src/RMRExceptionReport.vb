' Adds three calculated name fields to this ActiveReports section report, then fills each one per
' fetched record from paired first- and last-name source fields through Utilities.FixName.
Imports GrapeCity.ActiveReports

Public Class RMRExceptionReport

  Private Sub RMRExceptionReport_DataInitialize(sender As Object, e As System.EventArgs) Handles MyBase.DataInitialize
    Fields.Add("SpecialistName")
    Fields.Add("FamilyName")
    Fields.Add("ChildName")
  End Sub

  ''' <summary>
  ''' Relies on DataInitialize having added the target fields; the data source must supply all six
  ''' name fields read here.
  ''' </summary>
  Private Sub RMRExceptionReport_FetchData(sender As Object, eArgs As SectionReport.FetchEventArgs) Handles MyBase.FetchData
    Me.Fields("SpecialistName").Value = Utilities.FixName(Me.Fields("SpecialistFirstName").Value, Me.Fields("SpecialistLastName").Value, 0)
    Me.Fields("FamilyName").Value = Utilities.FixName(Me.Fields("PrimaryFirstName").Value, Me.Fields("PrimaryLastName").Value, 0)
    Me.Fields("ChildName").Value = Utilities.FixName(Me.Fields("ChildFirstName").Value, Me.Fields("ChildLastName").Value, 0)
  End Sub

End Class
