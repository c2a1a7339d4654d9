''' <summary>
''' Prints one purchase order as the web application would:
''' PrintExample.exe StoreCode yyyy-MM-dd Series Number [pending]
''' </summary>
Module Program
    Function Main(ByVal Args() As String) As Integer
        ' This program runs from the site folder's bin.
        Dim Host As PrintHost = PrintHost.Create(IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..")))
        Try
            For Each Line As String In Host.Print(CInt(Args(0)), Date.ParseExact(Args(1), "yyyy-MM-dd", Nothing), Args(2), CInt(Args(3)),
                                                  Args.Length > 4 AndAlso Args(4) = "pending")
                Console.WriteLine(Line)
            Next
            Return 0
        Catch ex As ApplicationException
            Console.WriteLine(ex.Message)
            Return 1
        End Try
    End Function
End Module
