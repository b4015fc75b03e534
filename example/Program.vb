Imports System.IO
Imports System.Web
Imports System.Web.Hosting
Imports DevExpress.XtraReports.UI
Imports Fennoren.Shopaid.Interfaces

''' <summary>
''' Does the web host's part for one transfer out: sets up a web request rooted at a folder, creates
''' fentaFen as ITOPrint, sets its properties, calls CreatePrint and writes out the report.
''' Usage: mono Example.exe FromStore ToStore Date Number Series Type [WebRoot]
''' </summary>
Module Program

    Function Main(ByVal args() As String) As Integer
        If args.Length < 6 Then
            Console.Error.WriteLine("usage: mono Example.exe FromStore ToStore Date Number Series Type [WebRoot]")
            Return 2
        End If

        Dim Root As String = Path.GetFullPath(If(args.Length > 6, args(6), "."))
        AppDomain.CurrentDomain.SetData(".appVPath", "/")
        AppDomain.CurrentDomain.SetData(".appPath", Root)
        HttpContext.Current = New HttpContext(New SimpleWorkerRequest("default.aspx", "", Console.Out))

        Dim Print As ITOPrint = New Fennoren.TO.Transaction.fentaFen
        Print.StoreCode = CInt(args(0))
        Print.ToStoreCode = CInt(args(1))
        Print.TransactionDate = CDate(args(2))
        Print.TransactionNumber = CInt(args(3))
        Print.TransactionSeries = args(4)
        Print.Type = args(5)

        Dim rpt As XtraReport
        Try
            rpt = CType(Print.CreatePrint(), XtraReport)
        Catch ex As Exception
            Console.Error.WriteLine(ex.Message)
            Return 1
        End Try

        For Each Band As Band In rpt.Bands
            WriteControl(Band, "")
        Next
        Console.WriteLine("Parameter Precision = " & CStr(rpt.Parameters("Precision").Value))

        Dim Detail As DataTable = CType(rpt.DataSource, DataSet).Tables("TransferOutDetail")
        Console.WriteLine("TransferOutDetail: " & String.Join(" | ", Detail.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName)))
        For Each Row As DataRow In Detail.Rows
            Console.WriteLine("  " & String.Join(" | ", Row.ItemArray))
        Next
        Return 0
    End Function

    ''' <summary>
    ''' Writes the control's name, its text when it has one and its bindings, then its children.
    ''' </summary>
    Private Sub WriteControl(ByVal Control As XRControl, ByVal Indent As String)
        Dim Text As String = If(TypeOf Control Is XRRichText, CType(Control, XRRichText).SerializableRtfString, Control.Text)
        Console.WriteLine(Indent & Control.Name & If(String.IsNullOrEmpty(Text), "", ": " & Text.Replace(vbCrLf, " / ")))
        For Each Binding As XRBinding In Control.DataBindings
            Console.WriteLine(Indent & "  " & Binding.PropertyName & " <- " & Binding.DataMember)
        Next

        Dim Children As IEnumerable(Of XRControl) = Control.Controls
        If TypeOf Control Is XRTable Then
            Children = CType(Control, XRTable).Rows
        ElseIf TypeOf Control Is XRTableRow Then
            Children = CType(Control, XRTableRow).Cells
        End If
        For Each Child As XRControl In Children
            WriteControl(Child, Indent & "  ")
        Next
    End Sub

End Module
