Imports System.Data

Namespace CAREWeb
    ' The codes that Utilities.FixDataType turns form values by: its Select Case reads SqlDbType values.
    ' Utilities.DataTypes, SRDataType and GetTypeCode (and FixtureOptions, a project import) point at these members.
    Public Enum DataType
        BigInt = SqlDbType.BigInt
        Int64 = SqlDbType.BigInt
        Bit = SqlDbType.Bit
        [Boolean] = SqlDbType.Bit
        [Char] = SqlDbType.Char
        [Date] = SqlDbType.Date
        DateTime = SqlDbType.DateTime
        DateType = SqlDbType.DateTime
        [Decimal] = SqlDbType.Decimal
        Int = SqlDbType.Int
        Int32 = SqlDbType.Int
        [Integer] = SqlDbType.Int
        IntegerType = SqlDbType.Int
        Number = SqlDbType.Int
        ' ByteType carries record IDs (FamilyID, ProviderID, ...), which do not fit a byte.
        ByteType = SqlDbType.Int
        ByteInput = SqlDbType.TinyInt
        [String] = SqlDbType.VarChar
        Name = SqlDbType.VarChar
        TEXT20 = SqlDbType.VarChar
        ' Random passes the value through as it came.
        Random = SqlDbType.Variant
    End Enum
End Namespace

Partial Public Module Utilities
    Public Enum DataTypes
        Int = CAREWeb.DataType.Int
        [Integer] = CAREWeb.DataType.Integer
        [Date] = CAREWeb.DataType.Date
        DateTime = CAREWeb.DataType.DateTime
        [Char] = CAREWeb.DataType.Char
        [String] = CAREWeb.DataType.String
        TEXT20 = CAREWeb.DataType.TEXT20
        Random = CAREWeb.DataType.Random
    End Enum

    Public Enum SRDataType
        Int = CAREWeb.DataType.Int
        [Date] = CAREWeb.DataType.Date
        [Decimal] = CAREWeb.DataType.Decimal
    End Enum

    Public Enum GetTypeCode
        Int64 = CAREWeb.DataType.Int64
    End Enum
End Module
