Imports System.Data.Common

Namespace Global.Fennoren.Shopaid.Data4Sql
    ''' <summary>The first store that matches the filter, a SQL condition on the Store table.</summary>
    Public Class Store
        Public Property StoreBrandName As String
        Public Property Address1 As String
        Public Property Address2 As String
        Public Property Address3 As String
        Public Property Pincode As String
        Public Property LandLine As String
        Public Property Mobile As String
        Public Property TINNumber As String
        Public Property StoreAbbrevation As String

        Public Sub New(ByVal Filter As String, ByVal Con As DbConnection)
            Dim Row As DataRow = Rows4Sql.FirstRow("Store", Filter, Con)
            StoreBrandName = Convert.ToString(Row("StoreBrandName"))
            Address1 = Convert.ToString(Row("Address1"))
            Address2 = Convert.ToString(Row("Address2"))
            Address3 = Convert.ToString(Row("Address3"))
            Pincode = Convert.ToString(Row("Pincode"))
            LandLine = Convert.ToString(Row("LandLine"))
            Mobile = Convert.ToString(Row("Mobile"))
            TINNumber = Convert.ToString(Row("TINNumber"))
            StoreAbbrevation = Convert.ToString(Row("StoreAbbrevation"))
        End Sub
    End Class

    ''' <summary>The first supplier that matches the filter, a SQL condition on the Supplier table.</summary>
    Public Class Supplier
        Public Property SPAddress1 As String
        Public Property SPAddress2 As String
        Public Property SPAddress3 As String
        ''' <summary>The supplier's CityCode; 0 when it has none.</summary>
        Public Property SPCity As Integer
        Public Property SPPinCode As String
        Public Property SPLandLine As String
        Public Property SPMobile As String
        Public Property TDTINNumber As String

        Public Sub New(ByVal Filter As String, ByVal Con As DbConnection)
            Dim Row As DataRow = Rows4Sql.FirstRow("Supplier", Filter, Con)
            SPAddress1 = Convert.ToString(Row("SPAddress1"))
            SPAddress2 = Convert.ToString(Row("SPAddress2"))
            SPAddress3 = Convert.ToString(Row("SPAddress3"))
            SPCity = Convert.ToInt32(Row("SPCity"))
            SPPinCode = Convert.ToString(Row("SPPinCode"))
            SPLandLine = Convert.ToString(Row("SPLandLine"))
            SPMobile = Convert.ToString(Row("SPMobile"))
            TDTINNumber = Convert.ToString(Row("TDTINNumber"))
        End Sub
    End Class

    ''' <summary>The first city that matches the filter, a SQL condition on the City table.</summary>
    Public Class City
        Public Property CityName As String

        Public Sub New(ByVal Filter As String, ByVal Con As DbConnection)
            CityName = Convert.ToString(Rows4Sql.FirstRow("City", Filter, Con)("CityName"))
        End Sub
    End Class

    ''' <summary>The application's setup.</summary>
    Public Class Setup
        ''' <summary>The client name kept in setup.</summary>
        Public Shared Function GetClientName(ByVal Con As DbConnection) As String
            Dim Cmd As DbCommand = Con.CreateCommand()
            Cmd.CommandText = "SELECT ClientName FROM Setup"
            Return Convert.ToString(Cmd.ExecuteScalar())
        End Function
    End Class

    Friend Module Rows4Sql
        ' The first row of the table where the filter, given SQL, holds.
        Friend Function FirstRow(ByVal TableName As String, ByVal Filter As String, ByVal Con As DbConnection) As DataRow
            Dim Cmd As DbCommand = Con.CreateCommand()
            Cmd.CommandText = "SELECT * FROM " & TableName & " WHERE " & Filter
            Dim Table As New DataTable
            Using Reader As DbDataReader = Cmd.ExecuteReader()
                Table.Load(Reader)
            End Using
            Return Table.Rows(0)
        End Function
    End Module
End Namespace
