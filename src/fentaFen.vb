' Builds a printable transfer-out copy as a DevExpress report from the keys of one transfer set
' through the ITOPrint properties. CreatePrint uses those keys to fetch header and detail XML
' through ToPrintHelper, store details for both stores through a stored procedure, and option and
' setup values through Helper and Setup. Header and store values become cell and label texts,
' while the detail XML is loaded into a DataSet that the report's row cells bind to. The
' properties must be set before CreatePrint runs, because it reads their backing fields directly.
Imports Fennoren.Shopaid.Data4Sql
Imports Fennoren.Shopaid.Interfaces
Imports Fennoren.Web.Help
Imports System.Data.Common
Imports System.Xml
Imports System.Web
Imports System.Drawing.Printing
Imports System.IO
Imports DevExpress.XtraReports.UI
Imports Fennoren.Web.Util4TOPrint
Imports Fennoren.Shopaid

''' <summary>
''' Apart from the property values, an instance keeps no state between calls, and each CreatePrint
''' call builds a new report object.
''' </summary>
Public Class fentaFen

    Implements Fennoren.Shopaid.Interfaces.ITOPrint

    Private Con As DbConnection
    Private Cmd As DbCommand
    ''' <summary>
    ''' These are the backing fields for the ITOPrint properties. CreatePrint reads StoreCode,
    ''' ToStoreCode, TransactionDate, TransactionNumber and TransactionSeries directly, and Type
    ''' through its property.
    ''' </summary>
    Private Print_FilePath As String
    Private Print_ImagePath As String
    Private Print_Mode As Integer
    Private Print_StoreCode As Integer
    Private Print_TerminalNumber As Integer
    Private Print_TransactionDate As DateTime
    Private Print_TransactionNumber As Integer
    Private Print_TransactionSeries As String
    Private Print_Type As String
    Private Print_ToStoreCode As Integer

    ''' <summary>
    ''' Builds and returns an XtraNorneno report. StoreCode, ToStoreCode, TransactionDate,
    ''' TransactionNumber and TransactionSeries must be set first, because they key every
    ''' lookup. Any failure is rethrown to the caller.
    ''' </summary>
    Public Function CreatePrint() As Object Implements Shopaid.Interfaces.ITOPrint.CreatePrint
        Dim PM As String
        Dim Msg As String
        Dim Precision As String
        Dim FrmStoreName As String
        Dim ClientName As String = ""
        Dim Row As DataRow
        Dim ProductDetailCount As Integer
        Dim Connection As IDbConnection
        Dim DoWeHavePrintQtyLines As Boolean
        Dim AdditionalInfo As String
        Dim strHeader As String
        Dim xmlHeader As XmlDocument
        Dim DetailXml As String
        Dim strResult As String
        Dim xmlResult As XmlDocument
        Dim FrmTin, FrmCST, FrmDL, ToBrandName, FrmBrandName As String
        Dim nodeStore As XmlNode
        Dim FrmAddress1, FrmAddress2, FrmAddress3, FrmPhone, ToAddress1, ToAddress2, ToAddress3, ToStoreName, ToTin, ToCST, ToDL, ToPhone As String
        Dim nodeTO As XmlNode
        Dim reader As StringReader
        Dim ds As DataSet
        Dim rpt As XtraNorneno
        Dim i As Integer
        Dim TotalAmt As Double
        Try

            ' The connection is opened only if it is not already open. The header, detail,
            ' client-name, option and setup calls below all share it.
            Connection = Helper.GetConnection()

            If Not Connection.State = ConnectionState.Open Then
                Connection.Open()
            End If

            Dim j As Integer
            ' The displayed number is the series text followed by the number, so series TO with
            ' number 42 gives TO42.
            Dim ToNumberSeries As String = Print_TransactionSeries & Print_TransactionNumber

            ' The store code is kept as a string for the footer-message option lookup and
            ' converted back with Convert.ToInt32 for the numeric option lookup.
            Dim FromStoreID As String = Print_StoreCode

            Dim htbParams As New Hashtable
            htbParams.Add("ToDate", Print_TransactionDate)
            htbParams.Add("ToNumber", Print_TransactionNumber)
            htbParams.Add("ToStore", Print_ToStoreCode)
            htbParams.Add("FromStore", Print_StoreCode)
            htbParams.Add("ToSeries", Print_TransactionSeries)

            ' Precision and PM are passed to both the header and the detail call, and Precision
            ' later becomes the report's Precision parameter.
            strHeader = ToPrintHelper.GetTransferOutCopyHeader4Print(Connection, htbParams, Precision, PM)
            xmlHeader = New XmlDocument
            xmlHeader.LoadXml(strHeader)

            ' The same five keys are set to the same values again before the detail call, so the
            ' detail query is keyed exactly like the header query.
            htbParams("ToDate") = Print_TransactionDate
            htbParams("ToNumber") = Print_TransactionNumber
            htbParams("ToStore") = Print_ToStoreCode
            htbParams("FromStore") = Print_StoreCode
            htbParams("ToSeries") = Print_TransactionSeries

            DetailXml = ToPrintHelper.GetTransferOutCopyDetail4Print(Connection, htbParams, Nothing, Precision, PM)

            'get store information
            strResult = Helper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", Print_StoreCode)
            'Get the Result As the Xml Result
            If strResult.Contains("<StoreDetails>") Then
                ' Only a result containing a StoreDetails element is parsed. Any other result
                ' stops the print with an ApplicationException that names the procedure.
                xmlResult = New XmlDocument
                xmlResult.LoadXml(strResult)
            Else
                Throw New ApplicationException(Msg & " - " & "ssp_GetStoreDetails4PrintOut")
            End If
            'Set the Node to the Particular Info For which we had fired the Query
            nodeStore = xmlResult.DocumentElement.SelectSingleNode("//StoreDetails/Store")

            ' Each attribute must exist on the Store node, because GetNamedItem returns Nothing
            ' for a missing attribute and reading Value from it then throws.
            FrmAddress1 = nodeStore.Attributes.GetNamedItem("Address1").Value
            FrmAddress2 = nodeStore.Attributes.GetNamedItem("Address2").Value
            FrmAddress3 = nodeStore.Attributes.GetNamedItem("Address3").Value
            FrmPhone = nodeStore.Attributes.GetNamedItem("LandLine").Value
            ClientName = Setup.GetClientName(Connection)
            FrmStoreName = nodeStore.Attributes.GetNamedItem("StoreName").Value
            FrmTin = nodeStore.Attributes.GetNamedItem("TINNumber").Value
            FrmCST = nodeStore.Attributes.GetNamedItem("CSTNumber").Value
            FrmDL = nodeStore.Attributes.GetNamedItem("DLNumber").Value
            FrmBrandName = nodeStore.Attributes.GetNamedItem("StoreBrandName").Value

            ' The same lookup is repeated for the receiving store, reusing xmlResult and
            ' nodeStore, so the sending store's values must already be copied into locals above.
            strResult = Helper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", Print_ToStoreCode)
            'Get the Result As the Xml Result
            If strResult.Contains("<StoreDetails>") Then
                xmlResult = New XmlDocument
                xmlResult.LoadXml(strResult)
            Else
                Throw New ApplicationException(Msg & " - " & "ssp_GetStoreDetails4PrintOut")
            End If
            'Set the Node to the Particular Info For which we had fired the Query
            nodeStore = xmlResult.DocumentElement.SelectSingleNode("//StoreDetails/Store")

            ToAddress1 = nodeStore.Attributes.GetNamedItem("Address1").Value
            ToAddress2 = nodeStore.Attributes.GetNamedItem("Address2").Value
            ToAddress3 = nodeStore.Attributes.GetNamedItem("Address3").Value
            ToStoreName = nodeStore.Attributes.GetNamedItem("StoreName").Value
            ToTin = nodeStore.Attributes.GetNamedItem("TINNumber").Value
            ToCST = nodeStore.Attributes.GetNamedItem("CSTNumber").Value
            ToDL = nodeStore.Attributes.GetNamedItem("DLNumber").Value
            ToPhone = nodeStore.Attributes.GetNamedItem("LandLine").Value
            ToBrandName = nodeStore.Attributes.GetNamedItem("StoreBrandName").Value

            ' The transfer header node supplies the validity flag, the date and the remarks used
            ' further down.
            nodeTO = xmlHeader.DocumentElement.SelectSingleNode("//TransferOutCopy/TransferOut")

            'Getting the Footer Message
            AdditionalInfo = Helper.GetOptionValue4ParamKey("TOutFooterMsg", FromStoreID, Connection, Nothing)

            ' In each multi-line cell, the first part assigns and later parts append, so if the
            ' first value is empty the later ones are appended to whatever text the cell has from
            ' the report's design.
            rpt = New XtraNorneno

            ' The cellFrom cells are filled from the ToStoreCode lookup, and the cellTo cells from
            ' the StoreCode lookup.
            If Not ToBrandName = "" Then
                rpt.cellFromStore.Text = ToBrandName & vbCrLf
            End If

            If Not ToStoreName = "" Then
                rpt.cellFromStore.Text &= ToStoreName
            End If

            If Not ToAddress1 = "" Then

                rpt.cellFromAddress.Text = ToAddress1 & vbCrLf
            End If

            If Not ToAddress2 = "" Then
                rpt.cellFromAddress.Text &= ToAddress2 & vbCrLf
            End If

            If Not ToAddress3 = "" Then
                rpt.cellFromAddress.Text &= ToAddress3
            End If

            If Not ToPhone = "" Then
                ' Trim only affects the ends of the joined text, so a trailing space in the value
                ' is dropped but a leading space stays after the colon.
                rpt.cellFromPhone.Text = Trim("Phone : " & ToPhone) & vbCrLf
            End If
            If Not ToTin = "" Then
                rpt.cellFromPhone.Text &= Trim("TIN Number : " & ToTin) & vbCrLf
            End If
            If Not ToCST = "" Then
                rpt.cellFromPhone.Text &= Trim("CST Number : " & ToCST) & vbCrLf
            End If
            If Not ToDL = "" Then
                rpt.cellFromPhone.Text &= Trim("DL Number  : " & ToDL)
            End If

            If Not FrmBrandName = "" Then
                rpt.cellToStoreName.Text = FrmBrandName & vbCrLf
            End If

            If Not FrmStoreName = "" Then
                rpt.cellToStoreName.Text &= FrmStoreName
            End If

            If Not FrmAddress1 = "" Then

                rpt.cellToAddress1.Text = FrmAddress1 & vbCrLf
            End If

            If Not FrmAddress2 = "" Then
                rpt.cellToAddress1.Text &= FrmAddress2 & vbCrLf
            End If

            If Not FrmAddress3 = "" Then
                rpt.cellToAddress1.Text &= FrmAddress3
            End If

            If Not FrmPhone = "" Then
                rpt.cellToPhone.Text = Trim("Phone : " & FrmPhone) & vbCrLf
            End If
            If Not FrmTin = "" Then
                rpt.cellToPhone.Text &= Trim("TIN Number : " & FrmTin) & vbCrLf
            End If
            If Not FrmCST = "" Then
                rpt.cellToPhone.Text &= Trim("CST Number : " & FrmCST) & vbCrLf
            End If
            If Not FrmDL = "" Then
                rpt.cellToPhone.Text &= Trim("DL Number  : " & FrmDL)
            End If

            ' The attribute text is compared with a number, so "0" matches 0. A value of 0 shows
            ' the Type property between blank lines, 1 shows the cancelled title, and any other
            ' value leaves CellHead as designed.
            If nodeTO.Attributes.GetNamedItem("TransactionValidity").Value = 0 Then
                rpt.CellHead.Text = vbCrLf & vbCrLf & Type & vbCrLf
            ElseIf nodeTO.Attributes.GetNamedItem("TransactionValidity").Value = 1 Then
                rpt.CellHead.Text = " Transferout Copy  Cancelled"

            End If

            rpt.lblTONo.Text = ": " & ToNumberSeries

            ' The date is shown exactly as the header XML holds it, with no reformatting.
            rpt.lblTODate.Text = " Date : " & nodeTO.Attributes.GetNamedItem("TransferOutDate").Value

            rpt.lblTOSeries.Text = ": " & Print_TransactionSeries

            rpt.lblFrmStore.Text = ": " & FrmStoreName

            rpt.lblToStore.Text = ": " & ToStoreName

            ' ReadXml infers the tables from the detail XML. The code below expects a
            ' TransferOutDetail table and binds through ProductDetail paths.
            ds = New DataSet("ProductDetail")

            reader = New StringReader(DetailXml)
            ds.ReadXml(reader)

            rpt.DataSource = ds
            rpt.DataMember = "ProductDetail"

            ProductDetailCount = ds.Tables("TransferOutDetail").Rows.Count
            ' Fewer than five detail rows are padded with empty rows up to five, so 3 rows get 2
            ' blank ones. Five or more rows are left unchanged.
            If ProductDetailCount < 5 Then

                For j = 1 To 5 - ProductDetailCount
                    Row = ds.Tables("TransferOutDetail").NewRow
                    ds.Tables("TransferOutDetail").Rows.Add(Row)
                Next
            End If

            ' The Information text of setup row 1, lower-cased, decides whether the EAN cell shows
            ' the Style or the EANCode column.
            Dim oSetup As New Setup("SetupID=1", Connection)
            Dim Information As String = oSetup.Information.ToLower

            rpt.cellSNo.DataBindings.Add("Text", ds, "ProductDetail.SNo")
            rpt.CellPName.DataBindings.Add("Text", ds, "ProductDetail.ProductName")

            If Information.Contains("lorvivex") Then
                rpt.cellEAN.DataBindings.Add("Text", ds, "ProductDetail.Style")
            Else
                rpt.cellEAN.DataBindings.Add("Text", ds, "ProductDetail.EANCode")
            End If

            rpt.CellArticle.DataBindings.Add("Text", ds, "ProductDetail.Article")
            rpt.cellColor.DataBindings.Add("Text", ds, "ProductDetail.Color")
            rpt.cellSize.DataBindings.Add("Text", ds, "ProductDetail.Size")
            rpt.CellQty.DataBindings.Add("Text", ds, "ProductDetail.Quantity")
            rpt.cellMRP.DataBindings.Add("Text", ds, "ProductDetail.MRP")
            rpt.cellAmount.DataBindings.Add("Text", ds, "ProductDetail.GrossAmount")


            ' Precision goes to the report as a parameter rather than being applied to the bound
            ' values here.
            rpt.Parameters("Precision").Value = Precision

            'Sum of the Gross AMount
            TotalAmt = 0
            ' The loop sums GrossAmount over the first table of the DataSet and skips values whose
            ' text is empty, such as DBNull. Each value is added through late binding, so it must
            ' convert to a number.
            For i = 0 To ds.Tables(0).Rows.Count - 1
                If Not ds.Tables(0).Rows(i).Item("GrossAmount").ToString = "" Then
                    TotalAmt = TotalAmt + ds.Tables(0).Rows(i).Item("GrossAmount")

                End If

            Next

            ' The total is grouped with two decimals, so amounts of 1200 and 34.5 add up to 1234.5
            ' and show as 1,234.50.
            rpt.cellTotalAmount.Text = Format(TotalAmt, "##,##0.00")

            DoWeHavePrintQtyLines = Helper.GetOptionValue(1, 20, Convert.ToInt32(FromStoreID), Connection, Nothing)

            ' The total quantity cell is bound to the same Quantity column as the row cell and is
            ' not computed here.
            rpt.cellTotalQty.DataBindings.Add("Text", ds, "ProductDetail.Quantity")

            ' The lblCus labels take the StoreCode store and the lblStore labels the ToStoreCode
            ' store. Address parts are joined with single spaces and only the ends are trimmed, so
            ' an empty middle part leaves a double space.
            rpt.lblCusName.Text = FrmStoreName
            rpt.lblCusAddress.Text = Trim(FrmAddress1 & " " & FrmAddress2 & " " & FrmAddress3)
            rpt.lblTrNo.Text = "Transfer Memo No   : " & Print_TransactionNumber
            rpt.lblTrDate.Text = "Date :" & nodeTO.Attributes.GetNamedItem("TransferOutDate").Value
            rpt.lblStore.Text = ToStoreName
            rpt.lblStrAddress.Text = Trim(ToAddress1 & " " & ToAddress2 & " " & ToAddress3)

            ' lblDLNo is given the receiving store's TIN text, and only when that TIN is
            ' non-empty.
            If Not ToTin = "" Then
                rpt.lblDLNo.Text = Trim("TIN Number : " & ToTin)
            End If

            rpt.lblStatus.Text = "Goods received in good condition"

            rpt.lblSign.Text = "Signature & Seal"

            ' An empty Remarks attribute clears the label, so no bare "Remarks :" caption is
            ' printed.
            If Not nodeTO.Attributes.GetNamedItem("Remarks").Value = "" Then
                rpt.lblRemarks.Text = "Remarks :" & nodeTO.Attributes.GetNamedItem("Remarks").Value
            Else
                rpt.lblRemarks.Text = ""
            End If

            ' The path is resolved through the current HTTP request, so this needs an active
            ' request. If the file is absent, lblTerms keeps its designed content.
            If File.Exists(HttpContext.Current.Request.MapPath("/shopaid/transferoutpages/transferouts/Terms.rtf")) Then
                rpt.lblTerms.LoadFile(HttpContext.Current.Request.MapPath("/shopaid/transferoutpages/transferouts/Terms.rtf"))
            End If

            ' The footer text is the TOutFooterMsg option value for the sending store.
            rpt.lblGreetings.Text = AdditionalInfo

            rpt.Visible = True

            Return rpt

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' FilePath, ImagePath, Mode and TerminalNumber are stored for the interface, but CreatePrint
    ''' does not read them.
    ''' </summary>
    Public Property FilePath() As String Implements Shopaid.Interfaces.ITOPrint.FilePath
        Get
            Return Print_FilePath
        End Get
        Set(ByVal value As String)
            Print_FilePath = value
        End Set
    End Property

    Public Property ImagePath() As String Implements Shopaid.Interfaces.ITOPrint.ImagePath
        Get
            Return Print_ImagePath
        End Get
        Set(ByVal value As String)
            Print_ImagePath = value
        End Set
    End Property

    ''' <summary>
    ''' Mode is stored as an integer: CInt converts the set value, so "3" is kept as 3 and read back
    ''' as "3", and non-numeric text throws.
    ''' </summary>
    Public Property Mode() As String Implements Shopaid.Interfaces.ITOPrint.Mode
        Get
            Return CStr(Print_Mode)
        End Get
        Set(ByVal value As String)
            Print_Mode = CInt(value)
        End Set
    End Property

    ''' <summary>
    ''' StoreCode keys the header and detail queries, the sending store's details and both option
    ''' lookups.
    ''' </summary>
    Public Property StoreCode() As Integer Implements Shopaid.Interfaces.ITOPrint.StoreCode
        Get
            Return Print_StoreCode
        End Get
        Set(ByVal value As Integer)
            Print_StoreCode = value
        End Set
    End Property

    Public Property TerminalNumber() As Integer Implements Shopaid.Interfaces.ITOPrint.TerminalNumber
        Get
            Return Print_TerminalNumber
        End Get
        Set(ByVal value As Integer)
            Print_TerminalNumber = value
        End Set
    End Property

    Public Property TransactionDate() As Date Implements Shopaid.Interfaces.ITOPrint.TransactionDate
        Get
            Return Print_TransactionDate
        End Get
        Set(ByVal value As Date)
            Print_TransactionDate = value
        End Set
    End Property

    Public Property TransactionNumber() As Integer Implements Shopaid.Interfaces.ITOPrint.TransactionNumber
        Get
            Return Print_TransactionNumber
        End Get
        Set(ByVal value As Integer)
            Print_TransactionNumber = value
        End Set
    End Property

    Public Property TransactionSeries() As String Implements Shopaid.Interfaces.ITOPrint.TransactionSeries
        Get
            Return Print_TransactionSeries
        End Get
        Set(ByVal value As String)
            Print_TransactionSeries = value
        End Set
    End Property

    ''' <summary>
    ''' ToStoreCode keys the receiving store's details and is passed to the header and detail
    ''' queries as ToStore.
    ''' </summary>
    Public Property ToStoreCode() As Integer Implements Shopaid.Interfaces.ITOPrint.ToStoreCode
        Get
            Return Print_ToStoreCode
        End Get
        Set(ByVal value As Integer)
            Print_ToStoreCode = value
        End Set
    End Property

    ''' <summary>
    ''' Type becomes the report heading when the transfer's TransactionValidity is 0.
    ''' </summary>
    Public Property Type() As String Implements Shopaid.Interfaces.ITOPrint.Type
        Get
            Return Print_Type
        End Get
        Set(ByVal value As String)
            Print_Type = value
        End Set
    End Property
End Class
