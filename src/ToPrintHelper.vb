Imports System.Globalization
Imports System.Xml
Imports Fennoren.Shopaid.Data4Sql
Imports Npgsql

Namespace Global.Fennoren.Web.Util4TOPrint

    ''' <summary>
    ''' The header and lines of one transfer out, as XML for the print. The parameters hold the keys
    ''' of the transfer: FromStore, ToSeries, ToNumber, ToDate and ToStore.
    ''' </summary>
    Public Class ToPrintHelper

        ''' <summary>
        ''' Returns &lt;TransferOutCopy&gt;&lt;TransferOut TransactionValidity TransferOutDate Remarks/&gt;&lt;/TransferOutCopy&gt;,
        ''' with no TransferOut when there is no such transfer, and hands back the setup row's amount
        ''' precision and PM.
        ''' </summary>
        Public Shared Function GetTransferOutCopyHeader4Print(ByVal connection As IDbConnection, ByVal params As Hashtable, ByRef precision As String, ByRef pm As String) As String
            Dim xmlHeader As New XmlDocument
            Dim nodeCopy As XmlNode = xmlHeader.AppendChild(xmlHeader.CreateElement("TransferOutCopy"))

            Using Cmd As NpgsqlCommand = NewTransferOutCommand("SELECT TransactionValidity, ToDate, Remarks FROM TransferOutHeader", connection, Nothing, params)
                Using Reader As NpgsqlDataReader = Cmd.ExecuteReader()
                    If Reader.Read() Then
                        Dim nodeTO As XmlElement = xmlHeader.CreateElement("TransferOut")
                        nodeTO.SetAttribute("TransactionValidity", CStr(Reader("TransactionValidity")))
                        nodeTO.SetAttribute("TransferOutDate", CDate(Reader("ToDate")).ToString("dd/MM/yyyy", CultureInfo.InvariantCulture))
                        nodeTO.SetAttribute("Remarks", If(IsDBNull(Reader("Remarks")), "", CStr(Reader("Remarks"))))
                        nodeCopy.AppendChild(nodeTO)
                    End If
                End Using
            End Using

            Using Cmd As NpgsqlCommand = Helper.NewCommand("SELECT AmountPrecision, PM FROM Setup ORDER BY SetupID LIMIT 1", connection, Nothing)
                Using Reader As NpgsqlDataReader = Cmd.ExecuteReader()
                    If Reader.Read() Then
                        precision = CStr(Reader("AmountPrecision"))
                        pm = If(IsDBNull(Reader("PM")), "", CStr(Reader("PM")))
                    End If
                End Using
            End Using

            Return xmlHeader.OuterXml
        End Function

        ''' <summary>
        ''' Returns the transfer's lines in serial-number order as the XML of a DataSet ProductDetail
        ''' holding one table TransferOutDetail, GrossAmount being quantity times MRP, and the amounts
        ''' rounded to the precision.
        ''' </summary>
        Public Shared Function GetTransferOutCopyDetail4Print(ByVal connection As IDbConnection, ByVal params As Hashtable, ByVal transaction As IDbTransaction, ByVal precision As String, ByVal pm As String) As String
            Dim ds As New DataSet("ProductDetail")

            Using Cmd As NpgsqlCommand = NewTransferOutCommand("SELECT SNo AS ""SNo"", ProductName AS ""ProductName"", Style AS ""Style"", EANCode AS ""EANCode"", " &
                    "Article AS ""Article"", Color AS ""Color"", Size AS ""Size"", Quantity AS ""Quantity"", ROUND(MRP, $6) AS ""MRP"", " &
                    "ROUND(Quantity * MRP, $6) AS ""GrossAmount"" FROM TransferOutDetail JOIN TransferOutHeader USING (FromStore, ToSeries, ToNumber)", connection, transaction, params, " ORDER BY SNo")
                Cmd.Parameters.Add(New NpgsqlParameter With {.Value = CInt(precision)})
                Using Reader As NpgsqlDataReader = Cmd.ExecuteReader()
                    ds.Tables.Add("TransferOutDetail").Load(Reader)
                End Using
            End Using

            Return ds.GetXml()
        End Function

        ''' <summary>
        ''' The query with the transfer's keys as $1 to $5 in its condition, followed by the rest.
        ''' </summary>
        Private Shared Function NewTransferOutCommand(ByVal sql As String, ByVal connection As IDbConnection, ByVal transaction As IDbTransaction, ByVal params As Hashtable, Optional ByVal rest As String = "") As NpgsqlCommand
            Return Helper.NewCommand(sql & " WHERE FromStore = $1 AND ToSeries = $2 AND ToNumber = $3 AND ToDate = CAST($4 AS date) AND ToStore = $5" & rest,
                                     connection, transaction, params("FromStore"), params("ToSeries"), params("ToNumber"), params("ToDate"), params("ToStore"))
        End Function

    End Class

End Namespace
