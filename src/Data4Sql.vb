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
            Rows4Sql.Fill(Me, "Store", Filter, Con)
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
            Rows4Sql.Fill(Me, "Supplier", Filter, Con)
        End Sub
    End Class

    ''' <summary>The first city that matches the filter, a SQL condition on the City table.</summary>
    Public Class City
        Public Property CityName As String

        Public Sub New(ByVal Filter As String, ByVal Con As DbConnection)
            Rows4Sql.Fill(Me, "City", Filter, Con)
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
        ' Sets each property of the target from the column of the same name, in the first row of the
        ' table where the filter, given SQL, holds. A null column gives an empty text.
        Friend Sub Fill(ByVal Target As Object, ByVal TableName As String, ByVal Filter As String, ByVal Con As DbConnection)
            Dim Cmd As DbCommand = Con.CreateCommand()
            Cmd.CommandText = "SELECT * FROM " & TableName & " WHERE " & Filter
            Dim Table As New DataTable
            Using Reader As DbDataReader = Cmd.ExecuteReader()
                Table.Load(Reader)
            End Using
            For Each Column As Reflection.PropertyInfo In Target.GetType().GetProperties()
                Column.SetValue(Target, Convert.ChangeType(Table.Rows(0)(Column.Name), Column.PropertyType))
            Next
        End Sub
    End Module
End Namespace
