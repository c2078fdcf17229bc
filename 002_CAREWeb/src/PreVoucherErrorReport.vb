' Lays each data row's other fields out as numbered name/value pairs and draws a box around any
' value shown as MISSING. DataInitialize creates the slot fields, FetchData fills them row by row,
' and Detail_Format styles the detail controls.
Imports GrapeCity.ActiveReports

Public Class PreVoucherErrorReport
  ''' <summary>
  ''' The loops run 0 to 21 inclusive, so there are 22 Label/Field pairs.
  ''' </summary>
  Private maxFieldNumber As Integer = 21 ' maximum number of columns on report

    Private Sub PreVoucherErrorReport_DataInitialize(sender As Object, e As System.EventArgs) Handles MyBase.DataInitialize
        Dim i As Integer
        For i = 0 To maxFieldNumber
            Me.Fields.Add("Label" + CStr(i))
            Me.Fields.Add("Field" + CStr(i))
        Next
    End Sub

    Private Sub PreVoucherErrorReport_FetchData(sender As Object, eArgs As FetchEventArgs) Handles MyBase.FetchData
        Dim field As Integer = 0
        For Each f In Me.Fields
            ' Skips the slot fields themselves, so only the other fields are copied, in the
            ' collection's order.
            If Not (Left(f.name, 5) = "Label") And Not (Left(f.name, 5) = "Field") Then
                ' A 23rd copied field would get index 22 and is dropped, since no slot exists for
                ' it.
                If field <= maxFieldNumber Then
                    Me.Fields("Label" + CStr(field)).Value = f.Name
                    Me.Fields("Field" + CStr(field)).Value = Utilities.DefaultIfEmpty(f.value, "MISSING")
                End If
                field = field + 1
            End If
        Next
    End Sub

Private Sub Detail_Format(ByVal sender As Object, ByVal e As EventArgs) Handles Detail.Format

  For Each ctrl In Me.Detail.Controls
    ' Line controls and controls without a value keep their current borders.
    If Not ctrl.Name.ToString.Contains("Line") AndAlso ctrl.Value <> Nothing Then
      ' Each other control's borders are set on every row, so a box from an earlier row is
      ' cleared.
      If ctrl.Value.ToString = "MISSING" Then
        ctrl.Border.LeftStyle = BorderLineStyle.Solid
        ctrl.Border.TopStyle = BorderLineStyle.Solid
        ctrl.Border.BottomStyle = BorderLineStyle.Solid
        ctrl.Border.RightStyle = BorderLineStyle.Solid
      Else
        ctrl.Border.LeftStyle = BorderLineStyle.None
        ctrl.Border.TopStyle = BorderLineStyle.None
        ctrl.Border.BottomStyle = BorderLineStyle.None
        ctrl.Border.RightStyle = BorderLineStyle.None
      End If
    End If
  Next
End Sub
End Class
