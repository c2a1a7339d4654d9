Imports System.Web
Imports System.Web.Hosting
Imports DevExpress.XtraReports.UI
Imports Fennoren.PO.Transaction
Imports Fennoren.Shopaid.Interfaces

''' <summary>
''' Does the web application's part, and no more: in an ASP.NET application domain over a site folder,
''' a request's HttpContext, then the purchase-order print through IPOPrint, returned as printed lines.
''' </summary>
Public Class PrintHost
    Inherits MarshalByRefObject

    ''' <summary>A host in a new ASP.NET application domain over the site folder, whose bin holds this program.</summary>
    Public Shared Function Create(ByVal SiteFolder As String) As PrintHost
        Return CType(ApplicationHost.CreateApplicationHost(GetType(PrintHost), "/", SiteFolder), PrintHost)
    End Function

    ''' <summary>
    ''' Prints one order: each control's name and text band by band (the terms as RTF), then the detail
    ''' report's bindings and its rows under the columns they bind. SolriVik's ApplicationException passes
    ''' to the caller.
    ''' </summary>
    Public Function Print(ByVal StoreCode As Integer, ByVal PODate As Date, ByVal Series As String,
                          ByVal Number As Integer, ByVal IsPending As Boolean) As List(Of String)
        HttpContext.Current = New HttpContext(New SimpleWorkerRequest("page.aspx", "", New IO.StringWriter))
        Dim POPrint As IPOPrint = New SolriVik
        POPrint.StoreCode = StoreCode
        POPrint.TransactionDate = PODate
        POPrint.TransactionSeries = Series
        POPrint.TransactionNumber = Number
        POPrint.IsPending = IsPending
        Dim Report As XtraReport = POPrint.CreatePrint()
        Dim Lines As New List(Of String)
        AddBands(Lines, Report.Bands)
        Return Lines
    End Function

    Private Sub AddBands(ByVal Lines As List(Of String), ByVal Bands As List(Of Band))
        For Each Band As Band In Bands
            Lines.Add("[" & Band.Name & "]")
            For Each Control As XRControl In Walk(Band.Controls)
                If TypeOf Control Is XRRichText Then
                    Lines.Add(Control.Name & ": " & CType(Control, XRRichText).SerializableRtfString)
                Else
                    Lines.Add(Control.Name & ": " & Control.Text)
                End If
            Next
            Dim Detail As DetailReportBand = TryCast(Band, DetailReportBand)
            If Detail IsNot Nothing Then
                AddBands(Lines, Detail.Bands)
                Dim Bindings As List(Of XRBinding) = (From Inner In Detail.Bands, Control In Walk(Inner.Controls),
                                                      Binding In Control.DataBindings Select Binding).ToList()
                Lines.Add(String.Join(" | ", Bindings.Select(Function(Binding) Binding.DataMember)))
                For Each Row As DataRow In CType(Detail.DataSource, DataSet).Tables(Detail.DataMember).Rows
                    Lines.Add(String.Join(" | ", Bindings.Select(Function(Binding) Row(Binding.DataMember.Substring(Detail.DataMember.Length + 1)))))
                Next
            End If
        Next
    End Sub

    ' The controls, with each table's cells in the place of the table.
    Private Iterator Function Walk(ByVal Controls As List(Of XRControl)) As IEnumerable(Of XRControl)
        For Each Control As XRControl In Controls
            If TypeOf Control Is XRTable Then
                For Each Row As XRTableRow In CType(Control, XRTable).Rows
                    For Each Cell As XRTableCell In Row.Cells
                        Yield Cell
                    Next
                Next
            Else
                Yield Control
            End If
        Next
    End Function
End Class
