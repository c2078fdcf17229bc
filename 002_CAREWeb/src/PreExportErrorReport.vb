' Lists each record's source columns as label/value pairs and boxes any value reading "MISSING".
' DataInitialize first adds Label0–Label21 and Field0–Field21, FetchData fills the next free pair
' from each other field in order, and Detail_Format then sets or clears a solid border on each
' control.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Math
Imports GrapeCity.ActiveReports.Document.Section
Imports System.Reflection

Partial Public Class PreExportErrorReport
    Inherits SectionReport

     ''' <summary>
     ''' Pairs run from 0 to this value inclusive, so 21 gives 22 pairs.
     ''' </summary>
     Dim maxFieldNumber As Integer = 21  'set numvber equal to the highest # field name.


    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs)


        Dim objControl As Object
        For Each objControl In Detail.Controls
            If objControl.Value = "MISSING" Then
                objControl.Border.LeftStyle = BorderLineStyle.Solid
                objControl.Border.TopStyle = BorderLineStyle.Solid
                objControl.Border.BottomStyle = BorderLineStyle.Solid
                objControl.Border.RightStyle = BorderLineStyle.Solid
            Else
                ' Borders are cleared explicitly so that a border set for an earlier row does not
                ' stay on.
                objControl.Border.LeftStyle = BorderLineStyle.None
                objControl.Border.TopStyle = BorderLineStyle.None
                objControl.Border.BottomStyle = BorderLineStyle.None
                objControl.Border.RightStyle = BorderLineStyle.None
            End If
        Next


    End Sub

    'Create the Label and Field Pairs.
    Private Sub PreExportErrorReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize

        For nFieldNr As Integer = 0 To maxFieldNumber

            Me.Fields.Add("Label" & nFieldNr)
            Me.Fields.Add("Field" & nFieldNr)

        Next

    End Sub

    Private Sub PreExportErrorReport_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData

        'copy the Fields from Jet and put them into the label and data fields.
        Dim CntOfFields As Integer = 0

        ' for each record, Read a value.
        For Each fld In Fields
            ' Skips the generated pairs themselves, so only source columns are counted.
            If Left$(CStr(fld.name), 5) <> "Label" And Left$(CStr(fld.name), 5) <> "Field" Then

                ' Columns past the 22nd are counted but not shown; for example, the 23rd column
                ' reaches CntOfFields 22 and is dropped.
                If CntOfFields <= maxFieldNumber Then

                    Fields("Label" & CntOfFields).Value = fld.Name
                    ' Values that DefaultIfEmpty replaces with "MISSING" get outlined by
                    ' Detail_Format.
                    Fields("Field" & CntOfFields).Value = Utilities.DefaultIfEmpty(fld.value ,"MISSING")
                End If
                CntOfFields += 1
            End If
        Next

    End Sub


End Class
