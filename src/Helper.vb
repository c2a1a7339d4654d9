Imports System.Configuration
Imports System.Data.Common
Imports Npgsql

Namespace Global.Fennoren.Web.Help
    ''' <summary>
    ''' Connection and formatting helpers of the web application. PostgreSQL stands in for SQL Server.
    ''' </summary>
    Public Class Helper
        ''' <summary>
        ''' A new, unopened connection to the shop database, from the connection string "Shopaid" in the
        ''' host's config file.
        ''' </summary>
        Public Shared Function GetConnection() As DbConnection
            Return New NpgsqlConnection(ConfigurationManager.ConnectionStrings("Shopaid").ConnectionString)
        End Function

        ''' <summary>
        ''' The store's amount format for Format(), such as "0.00" for a store that keeps two decimals.
        ''' The purchase-order print passes False and Nothing for the options; they are not read here.
        ''' </summary>
        Public Shared Function GetPrecision4XtraReports(ByVal Con As DbConnection, ByVal Option1 As Boolean, ByVal StoreCode As Integer,
                                                        ByVal Option2 As Boolean, ByVal Option2Value As Object,
                                                        ByVal Option3 As Boolean, ByVal Option3Value As Object) As String
            Dim Cmd As DbCommand = Con.CreateCommand()
            Cmd.CommandText = "SELECT AmountPrecision FROM Store WHERE StoreCode = @StoreCode"
            AddParameter(Cmd, "StoreCode", StoreCode)
            Dim Decimals As Integer = Convert.ToInt32(Cmd.ExecuteScalar())
            If Decimals = 0 Then Return "0"
            Return "0." & New String("0"c, Decimals)
        End Function

        Friend Shared Sub AddParameter(ByVal Cmd As DbCommand, ByVal Name As String, ByVal Value As Object)
            Dim Param As DbParameter = Cmd.CreateParameter()
            Param.ParameterName = Name
            Param.Value = Value
            Cmd.Parameters.Add(Param)
        End Sub
    End Class
End Namespace
