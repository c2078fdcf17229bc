Public Class RosterReport_FENRONOR

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Runs for each row before it prints, so every cell takes the tallest box's height.
    ''' </summary>
    Private Sub Detail_BeforePrint(sender As Object, e As EventArgs) Handles Detail.BeforePrint

        Dim i As Integer, WeekDay As String = "", MaxBoxHeight As Double = 0.0#

        'Obtain the greatest height of the text boxes, excluding Date

        If Me.Detail.Controls("txtChildName").Height > MaxBoxHeight Then MaxBoxHeight = Me.Detail.Controls("txtChildName").Height
        If Me.Detail.Controls("txtFamilyName").Height > MaxBoxHeight Then MaxBoxHeight = Me.Detail.Controls("txtFamilyName").Height
        If Me.Detail.Controls("txtBirthDate").Height > MaxBoxHeight Then MaxBoxHeight = Me.Detail.Controls("txtBirthDate").Height
        If Me.Detail.Controls("txtProgCode").Height > MaxBoxHeight Then MaxBoxHeight = Me.Detail.Controls("txtProgCode").Height
        ' DayOfWeek 1 through 5 give the English names Monday to Friday whatever the current culture,
        ' so the day boxes must stay named txt plus that day name or the lookup fails.
        For i = 2 To 6
            WeekDay = CType(i - 1, DayOfWeek).ToString()
            If Me.Detail.Controls("txt" & WeekDay).Height > MaxBoxHeight Then MaxBoxHeight = Me.Detail.Controls("txt" & WeekDay).Height
        Next

        'Set them subsequently equal to the greatest
        '1 = Sunday, but this report starts with Monday

        For i = 2 To 6
            WeekDay = CType(i - 1, DayOfWeek).ToString()
            Me.Detail.Controls("txt" & WeekDay).Height = MaxBoxHeight
        Next

        Me.Detail.Controls("txtCounter").Height = MaxBoxHeight
        Me.Detail.Controls("txtChildName").Height = MaxBoxHeight
        Me.Detail.Controls("txtFamilyName").Height = MaxBoxHeight
        Me.Detail.Controls("txtBirthDate").Height = MaxBoxHeight
        Me.Detail.Controls("txtProgCode").Height = MaxBoxHeight
        ' The row frame grows with the cells so its border encloses them.
        Me.Detail.Controls("Detailbox").Height = MaxBoxHeight

    End Sub

End Class
