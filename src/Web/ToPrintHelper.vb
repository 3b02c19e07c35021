Imports System.Globalization
Imports Fennoren.Web.Help

Namespace Global.Fennoren.Web.Util4TOPrint

    ''' <summary>
    ''' Reads a stock transfer-out for its print. The transfer is the one named by the Hashtable's ToDate,
    ''' ToNumber, ToStore, FromStore and ToSeries; each reader returns "No Record Found" when there is none.
    ''' </summary>
    Public Module ToPrintHelper

        Private Const TransferFilter As String = _
            " WHERE h.to_date = @p0 AND h.to_number = @p1 AND h.to_store = @p2 AND h.from_store = @p3 AND h.to_series = @p4"

        ''' <summary>
        ''' The header as &lt;TransferOutCopy&gt;&lt;TransferOut …/&gt;&lt;/TransferOutCopy&gt;; Precision and
        ''' CellName come back from the from-store's option values.
        ''' </summary>
        Public Function GetTransferOutCopyHeader4Print(ByVal connection As IDbConnection, ByVal params As Hashtable, ByRef Precision As String, ByRef CellName As String) As String
            ReadPrecision(connection, params, Precision, CellName)
            Using command As IDbCommand = TransferCommand(connection, params, _
                "SELECT h.to_date, h.user_name, h.transaction_validity, h.tot_vat, h.remarks FROM transfer_out_header h" & TransferFilter)
                Using reader As IDataReader = command.ExecuteReader()
                    If Not reader.Read() Then Return "No Record Found"
                    Dim header As XElement = _
                        <TransferOutCopy>
                            <TransferOut
                                TransferOutDate=<%= CDate(reader("to_date")).ToString("dd/MM/yyyy", CultureInfo.InvariantCulture) %>
                                UserName=<%= Text(reader("user_name")) %>
                                TransactionValidity=<%= Text(reader("transaction_validity")) %>
                                TotVat=<%= Text(reader("tot_vat")) %>
                                Remarks=<%= Text(reader("remarks")) %>/>
                        </TransferOutCopy>
                    Return header.ToString(SaveOptions.DisableFormatting)
                End Using
            End Using
        End Function

        ''' <summary>
        ''' The lines as &lt;ProductDetail&gt;&lt;TransferOutDetail …/&gt;…&lt;/ProductDetail&gt;, in line order;
        ''' Precision and CellName come back from the from-store's option values.
        ''' </summary>
        Public Function GetTransferOutCopyDetail4Print(ByVal connection As IDbConnection, ByVal params As Hashtable, ByVal detailFlag As Integer, ByRef Precision As String, ByRef CellName As String) As String
            ReadPrecision(connection, params, Precision, CellName)
            Dim detail As XElement = <ProductDetail/>
            Using command As IDbCommand = TransferCommand(connection, params, _
                "SELECT d.s_no, d.product_code, d.product_name, d.color, d.size, d.quantity, d.item_cost, d.tax_percentage, d.tax_description" & _
                " FROM transfer_out_detail d JOIN transfer_out_header h USING (from_store, to_series, to_number)" & TransferFilter & " ORDER BY d.s_no")
                Using reader As IDataReader = command.ExecuteReader()
                    While reader.Read()
                        detail.Add(<TransferOutDetail
                                       SNo=<%= Text(reader("s_no")) %>
                                       ProductCode=<%= Text(reader("product_code")) %>
                                       ProductName=<%= Text(reader("product_name")) %>
                                       Color=<%= Text(reader("color")) %>
                                       Size=<%= Text(reader("size")) %>
                                       Quantity=<%= Text(reader("quantity")) %>
                                       ItemCost=<%= Text(reader("item_cost")) %>
                                       TaxPercentage=<%= Text(reader("tax_percentage")) %>
                                       TaxDescription=<%= Text(reader("tax_description")) %>/>)
                    End While
                End Using
            End Using
            If Not detail.HasElements Then Return "No Record Found"
            Return detail.ToString(SaveOptions.DisableFormatting)
        End Function

        Private Sub ReadPrecision(ByVal connection As IDbConnection, ByVal params As Hashtable, ByRef Precision As String, ByRef CellName As String)
            Precision = GetOptionValue4ParamKey("Precision", params("FromStore"), connection, Nothing)
            CellName = GetOptionValue4ParamKey("CellName", params("FromStore"), connection, Nothing)
        End Sub

        Private Function TransferCommand(ByVal connection As IDbConnection, ByVal params As Hashtable, ByVal sql As String) As IDbCommand
            Return CreateCommand(connection, Nothing, sql, params("ToDate"), params("ToNumber"), params("ToStore"), params("FromStore"), params("ToSeries"))
        End Function

        ' Every attribute is written even when empty: DBNull gives "".
        Private Function Text(ByVal value As Object) As String
            Return Convert.ToString(value, CultureInfo.InvariantCulture)
        End Function

    End Module

End Namespace
