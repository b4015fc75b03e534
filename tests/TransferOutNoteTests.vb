Imports System.IO
Imports System.Web
Imports System.Web.Hosting
Imports DevExpress.XtraReports.UI
Imports Fennoren.Shopaid.Data4Sql
Imports Fennoren.Shopaid.Interfaces
Imports Npgsql
Imports Xunit

''' <summary>
''' The transfer-out note as the web host prints it: a request rooted at a web folder, fentaFen as
''' ITOPrint, and the database of src/Schema.sql holding TransferOut.sql and each case's changes.
''' </summary>
Public Class TransferOutNoteTests

    Private Shared ReadOnly WebRoot As String = AppDomain.CurrentDomain.BaseDirectory
    Private Shared ReadOnly TermsFile As String = Path.Combine(WebRoot, "shopaid/transferoutpages/transferouts/Terms.rtf")

    ''' <summary>
    ''' Sets up a web request rooted at the test folder, as the host does. Mono reads the connection string
    ''' from the root's web.config only for an application marked as hosted, as its web server marks it.
    ''' </summary>
    Public Sub New()
        AppDomain.CurrentDomain.SetData(".appVPath", "/")
        AppDomain.CurrentDomain.SetData(".appPath", WebRoot)
        AppDomain.CurrentDomain.SetData(".:!MonoAspNetHostedApp!:.", "yes")
        HttpContext.Current = New HttpContext(New SimpleWorkerRequest("default.aspx", "", New StringWriter))
        Directory.CreateDirectory(Path.GetDirectoryName(TermsFile))
        File.Delete(TermsFile)
        Execute(File.ReadAllText("TransferOut.sql"))
    End Sub

    Private Shared Sub Execute(ByVal sql As String, ByVal ParamArray values() As Object)
        Using Connection As NpgsqlConnection = CType(Helper.GetConnection(), NpgsqlConnection)
            Connection.Open()
            Using Cmd As New NpgsqlCommand(sql, Connection)
                For Each Value As Object In values
                    Cmd.Parameters.Add(New NpgsqlParameter With {.Value = Value})
                Next
                Cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Private Shared Function Print(Optional ByVal toStoreCode As Integer = 102) As XtraReport
        Dim Job As ITOPrint = New fentaFen
        Job.StoreCode = 101
        Job.ToStoreCode = toStoreCode
        Job.TransactionDate = #12/1/2026#
        Job.TransactionNumber = 125
        Job.TransactionSeries = "TO"
        Job.Type = "Transfer Out"
        Return CType(Job.CreatePrint(), XtraReport)
    End Function

    ''' <summary>
    ''' The control of that name, found as a caller walks the report: bands, controls, table rows, cells.
    ''' </summary>
    Private Shared Function Find(ByVal rpt As XtraReport, ByVal name As String) As XRControl
        Dim Pending As New Stack(Of XRControl)(rpt.Bands)
        While Pending.Count > 0
            Dim Control As XRControl = Pending.Pop()
            If Control.Name = name Then Return Control
            Dim Children As IEnumerable(Of XRControl) = Control.Controls
            If TypeOf Control Is XRTable Then Children = CType(Control, XRTable).Rows
            If TypeOf Control Is XRTableRow Then Children = CType(Control, XRTableRow).Cells
            For Each Child As XRControl In Children
                Pending.Push(Child)
            Next
        End While
        Throw New ArgumentException("no control " & name)
    End Function

    Private Shared Function BoundMembers(ByVal Control As XRControl) As String()
        Return Control.DataBindings.Select(Function(b) b.DataMember).ToArray()
    End Function

    <Fact>
    Public Sub PrintsTheWholeNoteOfAValidTransfer()
        Dim rpt As XtraReport = Print()

        Assert.Equal("Fennoren" & vbCrLf & "Mall Road", Find(rpt, "cellToStoreName").Text)
        Assert.Equal("12 Mall Road" & vbCrLf & "Civil Lines" & vbCrLf & "Kanpur 208001", Find(rpt, "cellToAddress1").Text)
        Assert.Equal("Phone : 0512-2304455" & vbCrLf & "TIN Number : TIN-101" & vbCrLf & "CST Number : CST-101" & vbCrLf & "DL Number  : DL-101", Find(rpt, "cellToPhone").Text)
        Assert.Equal("Norneno" & vbCrLf & "Lake View", Find(rpt, "cellFromStore").Text)
        Assert.Equal("4 Lake View Street" & vbCrLf & "Arera Hills" & vbCrLf & "Bhopal 462001", Find(rpt, "cellFromAddress").Text)
        Assert.Equal("Phone : 0755-2661020" & vbCrLf & "TIN Number : TIN-102" & vbCrLf & "CST Number : CST-102" & vbCrLf & "DL Number  : DL-102", Find(rpt, "cellFromPhone").Text)

        Assert.Equal(vbCrLf & vbCrLf & "Transfer Out" & vbCrLf, Find(rpt, "CellHead").Text)
        Assert.Equal(": TO125", Find(rpt, "lblTONo").Text)
        Assert.Equal(": TO", Find(rpt, "lblTOSeries").Text)
        Assert.Equal(" Date : 01/12/2026", Find(rpt, "lblTODate").Text)
        Assert.Equal(": Mall Road", Find(rpt, "lblFrmStore").Text)
        Assert.Equal(": Lake View", Find(rpt, "lblToStore").Text)

        Dim Detail As DataTable = CType(rpt.DataSource, DataSet).Tables("TransferOutDetail")
        Assert.Equal(5, Detail.Rows.Count)
        Assert.Equal({"1", "Cotton Kurta", "KU-114", "8901234567890", "A1140", "Indigo", "M", "4", "899.00", "3596.00"}, Detail.Rows(0).ItemArray)
        Assert.Equal("2599.00", Detail.Rows(1)("GrossAmount"))
        Assert.True(IsDBNull(Detail.Rows(4)("SNo")))
        Assert.Equal({"ProductDetail.EANCode"}, BoundMembers(Find(rpt, "cellEAN")))
        Assert.Equal({"ProductDetail.MRP"}, BoundMembers(Find(rpt, "cellMRP")))
        Assert.Equal({"ProductDetail.GrossAmount"}, BoundMembers(Find(rpt, "cellAmount")))
        Assert.Equal("6,195.00", Find(rpt, "cellTotalAmount").Text)
        Assert.Equal("2", rpt.Parameters("Precision").Value)

        Assert.Equal("Mall Road", Find(rpt, "lblCusName").Text)
        Assert.Equal("12 Mall Road Civil Lines Kanpur 208001", Find(rpt, "lblCusAddress").Text)
        Assert.Equal("Transfer Memo No   : 125", Find(rpt, "lblTrNo").Text)
        Assert.Equal("Date :01/12/2026", Find(rpt, "lblTrDate").Text)
        Assert.Equal("Lake View", Find(rpt, "lblStore").Text)
        Assert.Equal("4 Lake View Street Arera Hills Bhopal 462001", Find(rpt, "lblStrAddress").Text)
        Assert.Equal("TIN Number : TIN-102", Find(rpt, "lblDLNo").Text)
        Assert.Equal("Goods received in good condition", Find(rpt, "lblStatus").Text)
        Assert.Equal("Signature & Seal", Find(rpt, "lblSign").Text)
        Assert.Equal("Remarks :Handle with care", Find(rpt, "lblRemarks").Text)
        Assert.Equal("Thank you", Find(rpt, "lblGreetings").Text)
    End Sub

    <Fact>
    Public Sub HeadsACancelledTransferAsCancelled()
        Execute("UPDATE TransferOutHeader SET TransactionValidity = $1", 1)

        Assert.Equal(" Transferout Copy  Cancelled", Find(Print(), "CellHead").Text)
    End Sub

    <Fact>
    Public Sub PrintsOnlyTheNameOfAStoreWithoutBrand()
        Execute("UPDATE Store SET StoreBrandName = NULL WHERE StoreCode = $1", 102)

        Assert.Equal("Lake View", Find(Print(), "cellFromStore").Text)
    End Sub

    <Fact>
    Public Sub BindsTheEANCellToStyleForLorvivexInAnyCase()
        Execute("UPDATE Setup SET Information = $1", "Made for LorViVex stores")

        Assert.Equal({"ProductDetail.Style"}, BoundMembers(Find(Print(), "cellEAN")))
    End Sub

    <Fact>
    Public Sub LoadsTheTermsFileUnderTheWebRoot()
        Dim Terms As String = "{\rtf1\ansi Goods once sent are not taken back.\par}"
        File.WriteAllText(TermsFile, Terms)

        Assert.Equal(Terms, CType(Find(Print(), "lblTerms"), XRRichText).SerializableRtfString)
    End Sub

    <Fact>
    Public Sub LeavesOutRemarksFooterAndSetupInformationThatAreNotThere()
        Execute("UPDATE TransferOutHeader SET Remarks = NULL; DELETE FROM StoreOption; UPDATE Setup SET Information = NULL")
        Dim rpt As XtraReport = Print()

        Assert.Equal("", Find(rpt, "lblRemarks").Text)
        Assert.Equal("", Find(rpt, "lblGreetings").Text)
        Assert.Equal("ProductDetail.EANCode", BoundMembers(Find(rpt, "cellEAN"))(0))
    End Sub

    <Fact>
    Public Sub FailsForAToStoreNotInTheDatabase()
        Dim ex As ApplicationException = Assert.Throws(Of ApplicationException)(Function() Print(999))

        Assert.Contains("ssp_GetStoreDetails4PrintOut", ex.Message)
    End Sub

End Class
