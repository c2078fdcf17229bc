Imports CAREWeb
Imports CAREWeb.CAREWeb

''' <summary>
''' Rules of the web layer that run without a request or a database.
''' </summary>
Public Class WebRulesTests

    <Fact>
    Public Sub FixDataTypeTurnsFormTextIntoTheValueOfItsCodeAndAnEmptyFieldIntoTheDefault()
        ' The report controllers send each criteria field as DefaultIfEmpty(FixDataType(form(...), code), default).
        Assert.Equal(42, FixDataType("42", DataType.Int))
        Assert.Equal(1234, FixDataType("1234", DataType.ByteType))
        Assert.Equal(7, FixDataType("7", Utilities.SRDataType.Int))
        Assert.Equal(New Date(2024, 2, 29), FixDataType("2024-02-29", DataType.Date))
        Assert.Equal(True, FixDataType("1", DataType.Boolean))
        Assert.Equal("A-1", FixDataType("A-1", Utilities.DataTypes.Random))

        Assert.Equal(0, DefaultIfEmpty(FixDataType("", DataType.Int), 0))
        Assert.Equal(DBNull.Value, DefaultIfEmpty(FixDataType("", DataType.DateType), DBNull.Value))
    End Sub

End Class
