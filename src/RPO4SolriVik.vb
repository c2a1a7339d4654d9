' Declares a public class, RPO4SolriVik, that defines no members of its own.
Imports Fennoren.Shopaid4Sql
Imports Fennoren.Web.Help
Imports DevExpress.XtraReports
Imports DevExpress.XtraReports.UI
Imports DevExpress


Public Class RPO4SolriVik

End Class
