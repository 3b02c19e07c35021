' Builds a printable stock transfer-out document as an XtraBellalor report through the ITOPrint
' contract: a caller sets the properties, then calls CreatePrint. CreatePrint opens a connection
' and uses ToPrintHelper to fetch the header XML and the detail XML, keyed by date, number, series
' and both store codes. It reads each store's address record through the
' ssp_GetStoreDetails4PrintOut procedure. Header values fill the title, number, date, user and
' remarks. The detail XML becomes a DataSet that serves as the report's data source, with columns
' bound to the row cells. The Finally block closes the connection whether the build succeeds or
' throws.
Imports Fennoren.Shopaid.Interfaces
Imports Fennoren.Shopaid4Sql
Imports Fennoren.Shopaid.Data4Sql
Imports Fennoren.Web.Help
Imports Fennoren.Web.Util4TOPrint
Imports System.Data.Common
Imports System.Xml
Imports System.Text


''' <summary>
''' CreatePrint reads the Print_ backing fields directly, so an unset store code or number arrives
''' as 0 and an unset series as Nothing.
''' </summary>
Public Class SynoNo
    Implements ITOPrint

    Private Con As DbConnection
    Private Cmd As DbCommand

    ''' <summary>
    ''' Returns the filled XtraBellalor report as Object. Throws ApplicationException when the
    ''' header, the detail or either store lookup comes back empty.
    ''' </summary>
    Public Function CreatePrint() As Object Implements ITOPrint.CreatePrint
        Dim TOCRHead As String
        Dim TOCRDetail As String
        Dim Bool As Boolean = False
        Dim TotalQty As Double = 0
        Dim TotalMRP As Double = 0
        Dim Taxes As New ArrayList
        Dim TaxNames As New ArrayList
        Dim TaxDesc As String
        Dim ProductTax As String
        Dim PrecisionCell As String
        Dim pTaxCost As String
        Dim PTaxDesc As String
        Dim tempArr As New ArrayList
        Dim Tempstr As String
        Dim Cols(1) As DataColumn
        Dim TaxPercents As New ArrayList
        Dim Tax As Double = 0
        Dim TaxType As String
        Dim TaxableAmount As Double = 0
        Dim TargetDBConnection As System.Data.IDbConnection
        Dim StoreName As String
        Dim fstorename As String
        Dim ToStoreName As String
        Dim LFDate As String
        Dim Success As Boolean
        Dim TaxPercentage As String = ""
        Dim ToStoreAbbrevationName As String
        Dim FromStoreAbbrevationName As String
        Dim ClientName As String = ""
        Dim CellNumber As String = "1"
        Dim CellName As String
        Dim Precision As String
        Dim SNo As Integer = 1
        Dim fullCount As Integer = 1
        
        Try
            ' Helper supplies the connection, and it is opened only if not already open; it is
            ' passed to both ToPrintHelper calls, to Setup and to the option lookups.
            TargetDBConnection = Helper.GetConnection()
            If Not TargetDBConnection.State = ConnectionState.Open Then
                TargetDBConnection.Open()
            End If

            ' The printed number is the series text followed by the number, e.g. series "TO" and
            ' number 42 give "TO42", shown later as ": TO42".
            Dim transferno As String = Print_TransactionSeries & Print_TransactionNumber
            ' Both the header call and the detail call receive this same table, so its keys
            ' describe one transfer.
            Dim OptionParams As New Hashtable
            OptionParams.Add("ToDate", Print_TransactionDate)
            OptionParams.Add("ToNumber", Print_TransactionNumber)
            OptionParams.Add("ToStore", Print_ToStoreCode)
            OptionParams.Add("FromStore", Print_StoreCode)
            OptionParams.Add("ToSeries", Print_TransactionSeries)


            'GetTransferOutCopyHeader4Print getting header...
            'this is a function which return a string
            TOCRHead = ToPrintHelper.GetTransferOutCopyHeader4Print(TargetDBConnection, OptionParams, Precision, CellName)


            'transferoutcopyheader string converted into
            If TOCRHead Is Nothing Or TOCRHead = "No Record Found" Or TOCRHead = "" Then
                ' A header is rejected when it is Nothing, empty or the literal "No Record Found";
                ' the message carries the returned text so the cause stays visible.
                Throw New System.ApplicationException("Invalid Header: " & TOCRHead)
            End If


            ' xml for further processing
            Dim doc As New XmlDocument
            ' Malformed header text makes LoadXml throw, and the Catch block passes that on to the
            ' caller.
            doc.LoadXml(TOCRHead)

            'Deatil: 1 Str ; 0 non str
            TOCRDetail = ToPrintHelper.GetTransferOutCopyDetail4Print(TargetDBConnection, OptionParams, 0, Precision, CellName)
            ' The detail passes the same three checks as the header before it is parsed into the
            ' DataSet further down.
            If TOCRDetail Is Nothing Or TOCRDetail = "No Record Found" Or TOCRDetail = "" Then
                Throw New System.ApplicationException("Invalid Detail: " & TOCRDetail)
            End If
            'Getting store details

            Dim storeDoc As XmlDocument
            fstorename = Print_StoreCode
            ' The procedure result counts as valid only if it contains a "<StoreDetails>" element;
            ' otherwise the message pairs the store code held in fstorename with the procedure
            ' name.
            Dim strXMl As String = Helper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", Print_StoreCode)
            If strXMl.Contains("<StoreDetails>") Then
                storeDoc = New XmlDocument()
                storeDoc.LoadXml(strXMl)
            Else
                Throw New System.ApplicationException(fstorename & " - " & "ssp_GetStoreDetails4PrintOut")
            End If

            ' Only the first Store element is used; a missing attribute makes Attributes(...)
            ' return Nothing, and reading .Value then throws NullReferenceException.
            Dim StoreDetailstNode As XmlNode = storeDoc.DocumentElement.SelectSingleNode("//StoreDetails/Store")
            Dim FromStoreAddress1 As String = StoreDetailstNode.Attributes("Address1").Value
            Dim FromStoreAddress2 As String = StoreDetailstNode.Attributes("Address2").Value
            Dim FromStoreAddress3 As String = StoreDetailstNode.Attributes("Address3").Value
            Dim FromStoreLLand As String = StoreDetailstNode.Attributes("LandLine").Value

            ClientName = Setup.GetClientName(TargetDBConnection)

            ' With an abbreviation, the name becomes name plus the abbreviation in brackets, e.g.
            ' "Central" and "CT" give "Central(CT)"; without one, the plain name is used.
            If Not StoreDetailstNode.Attributes("StoreAbbrevation").Value = "" Then
                StoreName = StoreDetailstNode.Attributes("StoreName").Value & "(" & _
                    StoreDetailstNode.Attributes("StoreAbbrevation").Value & ")"
                FromStoreAbbrevationName = StoreDetailstNode.Attributes("StoreName").Value & "(" & _
                 StoreDetailstNode.Attributes("StoreAbbrevation").Value & ")"
            Else
                StoreName = StoreDetailstNode.Attributes("StoreName").Value
                FromStoreAbbrevationName = StoreDetailstNode.Attributes("StoreName").Value
            End If

            Dim FromStoreTinNumber As String = StoreDetailstNode.Attributes("TINNumber").Value
            Dim FromStoreDlNumber As String = StoreDetailstNode.Attributes("DLNumber").Value

            'Getting store details 
            fstorename = Print_ToStoreCode
            ' The second lookup reuses strXMl and storeDoc for the destination store, under the
            ' same "<StoreDetails>" rule.
            strXMl = Helper.GetResult4StoredProcedure("ssp_GetStoreDetails4PrintOut", Print_ToStoreCode)
            If strXMl.Contains("<StoreDetails>") Then
                storeDoc = New XmlDocument()
                storeDoc.LoadXml(strXMl)
            Else
                Throw New System.ApplicationException(fstorename & " - " & "ssp_GetStoreDetails4PrintOut")
            End If

            Dim ToStoreDetailstNode As XmlNode = storeDoc.DocumentElement.SelectSingleNode("//StoreDetails/Store")

            Dim ToStoreAddress1 As String = ToStoreDetailstNode.Attributes("Address1").Value
            Dim ToStoreAddress2 As String = ToStoreDetailstNode.Attributes("Address2").Value
            Dim ToStoreAddress3 As String = ToStoreDetailstNode.Attributes("Address3").Value

            Dim ToStoreTinNumber As String = ToStoreDetailstNode.Attributes("TINNumber").Value
            Dim ToStoreDlNumber As String = ToStoreDetailstNode.Attributes("DLNumber").Value

            Dim ToStoreLLand As String = ToStoreDetailstNode.Attributes("LandLine").Value

            If Not ToStoreDetailstNode.Attributes("StoreAbbrevation").Value = "" Then
                ToStoreName = ToStoreDetailstNode.Attributes("StoreName").Value & _
                    "(" & ToStoreDetailstNode.Attributes("StoreAbbrevation").Value & ")"
                ToStoreAbbrevationName = ToStoreDetailstNode.Attributes("StoreName").Value & "(" & ToStoreDetailstNode.Attributes("StoreAbbrevation").Value & ")"
            Else
                ToStoreName = ToStoreDetailstNode.Attributes("StoreName").Value
                ToStoreAbbrevationName = ToStoreDetailstNode.Attributes("StoreName").Value
            End If

            'getting transfer out copy node
            Dim TOCRCopy As XmlNode = doc.DocumentElement.SelectSingleNode("//TransferOutCopy/TransferOut")

            ' variables for fields
            Dim tstoreName As String
            Dim ttinNumber As String
            Dim TOCRAmount As String
            Dim TOCRQty As String
            Dim TOCRPCode As String
            Dim TOCRDate As String
            Dim TOCRNo As String
            Dim Taxnodes As XmlNodeList
            Dim Taxnode As XmlNode

            'First----------Getting Footer Returns
            Dim footerMsg As String = Helper.GetOptionValue4ParamKey("TOutFooterMsg", Print_StoreCode, TargetDBConnection, Nothing)
 
            Dim rpt = New XtraBellalor
            rpt.cellFromStore.Text = ToStoreName
            If ToStoreAddress1 <> "" Then
                rpt.cellFromAddress.Text = ToStoreAddress1 & vbCrLf

            End If
            If ToStoreAddress2 <> "" Then
                rpt.cellFromAddress.Text += ToStoreAddress2 & vbCrLf
            End If
            If ToStoreAddress3 <> "" Then
                rpt.cellFromAddress.Text += ToStoreAddress3
            End If


            If ToStoreLLand <> "" Then
                ' Each present value gets its own line in this order: phone, TIN, then the DL
                ' attribute printed under the label "CIN Number".
                rpt.cellFromPhone.Text = Trim("Phone : " & ToStoreLLand) & _
                    vbCrLf

            End If

            If ToStoreTinNumber <> "" Then
                rpt.cellFromPhone.Text += Trim("TIN Number : " & ToStoreTinNumber) & _
                    vbCrLf
            End If

            If ToStoreDlNumber <> "" Then
                rpt.cellFromPhone.Text += Trim("CIN Number  : " & ToStoreDlNumber)
            End If

            Dim tempSB As New StringBuilder


            'try..filling toStore name & address
            rpt.cellToStoreName.Text = StoreName

            If FromStoreAddress1 <> "" Then
                rpt.cellToAddress1.Text = FromStoreAddress1 & vbCrLf
            End If
            If FromStoreAddress2 <> "" Then
                rpt.cellToAddress1.Text += FromStoreAddress2 & vbCrLf
                
            End If
            If FromStoreAddress3 <> "" Then
                rpt.cellToAddress1.Text += FromStoreAddress3
            End If

            If FromStoreLLand <> "" Then
                rpt.cellToPhone.Text = Trim("Phone : " & FromStoreLLand) & vbCrLf
            End If

            If FromStoreTinNumber <> "" Then
                rpt.cellToPhone.Text += Trim("TIN Number : " & FromStoreTinNumber) & vbCrLf
            End If
            If FromStoreDlNumber <> "" Then
                rpt.cellToPhone.Text += Trim("CIN Number  : " & FromStoreDlNumber)
            End If


            rpt.lblSetupName1.Text = ClientName
            ' Head Indicating cancelled or not....
            If TOCRCopy.Attributes("TransactionValidity").Value = 0 Then
                rpt.CellHead.Text = vbCrLf & vbCrLf & "Stock " & Type & vbCrLf

            ElseIf TOCRCopy.Attributes("TransactionValidity").Value = 1 Then
                rpt.CellHead.Text = "Stock Transferout Copy  Cancelled"
            End If
            rpt.lblTONo.Text = ": " & transferno
            rpt.lblTODate.Text = " Date : " & TOCRCopy.Attributes("TransferOutDate").Value

            'FIRST making that dataset
            Dim dsBill As New DataSet("ProductDetail")
            'seond converting the xml(detail) into dataset
            dsBill.ReadXml(New System.IO.StringReader(TOCRDetail))

            rpt.DataSource = dsBill
            rpt.DataMember = "ProductDetail"

            Dim TOCRDetailCount As Integer = dsBill.Tables("TransferOutDetail").Rows.Count
            TaxPercentage = dsBill.Tables(0).Rows(0).Item("TaxPercentage").ToString
            ' ToString on a DBNull value yields an empty string, so a null percentage also leads
            ' to TaxDesc being read.
            If TaxPercentage = "" Then
                TaxDesc = dsBill.Tables(0).Rows(0).Item("TaxDescription").ToString
            End If

            ' When there are fewer than five rows, as many blank rows are appended as there
            ' already are, e.g. 3 rows become 6 and 4 become 8; five or more rows are left as they
            ' are. Every column of the new rows is null.
            If TOCRDetailCount < 5 Then
                For i = 1 To TOCRDetailCount
                    Dim emptyrow As DataRow
                    emptyrow = dsBill.Tables("TransferOutDetail").NewRow
                    dsBill.Tables("TransferOutDetail").Rows.Add(emptyrow)
                Next
            End If

            ' Each binding names its column through the dataset path "ProductDetail.<column>",
            ' matching the DataMember set above.
            rpt.cellSNo.DataBindings.Add("Text", dsBill, "ProductDetail.SNo")

            rpt.CellPName.DataBindings.Add("Text", dsBill, "ProductDetail.ProductName")

            rpt.CellPCode.DataBindings.Add("Text", dsBill, "ProductDetail.ProductCode")


            rpt.cellColor.DataBindings.Add("Text", dsBill, "ProductDetail.Color")

            rpt.cellSize.DataBindings.Add("Text", dsBill, "ProductDetail.Size")

            rpt.CellQty.DataBindings.Add("Text", dsBill, "ProductDetail.Quantity")

            rpt.cellMRP.DataBindings.Add("Text", dsBill, "ProductDetail.ItemCost")
            ' Precision is the value handed to the two ToPrintHelper calls, passed on unchanged as
            ' the report's Precision parameter.
            rpt.Parameters("Precision").Value = Precision

            Dim TaxFreeTransferout As Boolean = Helper.GetOptionValue(1, 20, Print_StoreCode, TargetDBConnection, Nothing)
            ' The total-quantity cell is bound to the same Quantity column as the row quantity
            ' cell.
            rpt.cellTotalQty.DataBindings.Add("Text", dsBill, "ProductDetail.Quantity")

            rpt.cellMRP.DataBindings.Add("Text", dsBill, "ProductDetail.ItemCost")


            rpt.lblUserName.Text = TOCRCopy.Attributes("UserName").Value
            rpt.lblSetupName.Text = ClientName
            rpt.lblTrDate.Text = TOCRCopy.Attributes("TransferOutDate").Value
            ' The summary labels show the store fetched with ToStoreCode. Its three address lines
            ' are joined with no separator and only the outer spaces are trimmed.
            rpt.lblStore.Text = ToStoreAbbrevationName
            rpt.lblStrAddress.Text = Trim(ToStoreAddress1 & _
                                                  ToStoreAddress2 & ToStoreAddress3)
            If Not ToStoreTinNumber = "" Then
                rpt.lblDLNo.Text = Trim("TIN Number : " & ToStoreTinNumber)

            End If

            ' A nonzero TotVat shows the TaxPercentage text taken from the first detail row, which
            ' may be an empty string.
            If Not TOCRCopy.Attributes("TotVat").Value = 0 Then
                rpt.lblTaxAmt.Text = TaxPercentage

            End If

            rpt.lblStatus.Text = "Goods received in good condition"
            ' The "Remarks :" prefix appears only when remarks exist; otherwise the label is
            ' cleared.
            If Not TOCRCopy.Attributes("Remarks").Value = "" Then
                rpt.lblRemarks.Text = "Remarks :" & TOCRCopy.Attributes("Remarks").Value
            Else
                rpt.lblRemarks.Text = ""
            End If

            ' MapPath depends on HttpContext.Current, so this runs only inside a web request. Each
            ' rich-text file is loaded only if it exists, and the label stays as designed when it
            ' is missing.
            If System.IO.File.Exists(System.Web.HttpContext.Current.Request.MapPath("/shopaid/transferoutpages/transferouts/Terms.rtf")) Then
                rpt.lblTerms.LoadFile(System.Web.HttpContext.Current.Request.MapPath("/shopaid/transferoutpages/transferouts/Terms.rtf"))
            End If
            If System.IO.File.Exists(System.Web.HttpContext.Current.Request.MapPath("/shopaid/transferoutpages/transferouts/Address.rtf")) Then
                rpt.lblHOAddress.LoadFile(System.Web.HttpContext.Current.Request.MapPath("/shopaid/transferoutpages/transferouts/Address.rtf"))
            End If
            rpt.lblGreetings.Text = footerMsg
            ' The report is returned as Object, as ITOPrint requires, so callers cast it back to
            ' XtraBellalor.
            rpt.Visible = True
            Return rpt

        Catch ex As Exception
            ' Every failure, including the ApplicationExceptions above, reaches the caller after
            ' the Finally block has run.
            Throw ex
        Finally
            ' TargetDBConnection is still Nothing if GetConnection itself failed, hence the check
            ' before Close.
            If TargetDBConnection IsNot Nothing Then TargetDBConnection.Close()
        End Try
    End Function

#Region "Properties"
    Private Print_FilePath As String
    Public Property FilePath() As String Implements ITOPrint.FilePath
        Get
            Return Print_FilePath
        End Get
        Set(ByVal value As String)
            Print_FilePath = value
        End Set
    End Property

    Private Print_ImagePath As String
    Public Property ImagePath() As String Implements ITOPrint.ImagePath
        Get
            Return Print_ImagePath
        End Get
        Set(ByVal value As String)
            Print_ImagePath = value
        End Set
    End Property

    Private Print_Mode As Integer
    ''' <summary>
    ''' Mode is a String property stored in an Integer field, so both directions convert; setting
    ''' non-numeric text raises InvalidCastException.
    ''' </summary>
    Public Property Mode() As String Implements ITOPrint.Mode
        Get
            Return Print_Mode
        End Get
        Set(ByVal value As String)
            Print_Mode = value
        End Set
    End Property

    ''' <summary>
    ''' This is the source store: it keys the FromStore parameter, the first store lookup, the
    ''' footer option and the option read by GetOptionValue.
    ''' </summary>
    Private Print_StoreCode As Integer
    Public Property StoreCode() As Integer Implements ITOPrint.StoreCode
        Get
            Return Print_StoreCode
        End Get
        Set(ByVal value As Integer)
            Print_StoreCode = value
        End Set
    End Property

    Private Print_TerminalNumber As Integer
    Public Property TerminalNumber() As Integer Implements ITOPrint.TerminalNumber
        Get
            Return Print_TerminalNumber
        End Get
        Set(ByVal value As Integer)
            Print_TerminalNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Sent to the header and detail helpers under the key "ToDate".
    ''' </summary>
    Private Print_TransactionDate As Date
    Public Property TransactionDate() As Date Implements ITOPrint.TransactionDate
        Get
            Return Print_TransactionDate
        End Get
        Set(ByVal value As Date)
            Print_TransactionDate = value
        End Set
    End Property

    ''' <summary>
    ''' Sent as "ToNumber" and appended after the series in the printed transfer number.
    ''' </summary>
    Private Print_TransactionNumber As Integer
    Public Property TransactionNumber() As Integer Implements ITOPrint.TransactionNumber
        Get
            Return Print_TransactionNumber
        End Get
        Set(ByVal value As Integer)
            Print_TransactionNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Sent as "ToSeries" and used as the prefix of the printed transfer number.
    ''' </summary>
    Private Print_TransactionSeries As String
    Public Property TransactionSeries() As String Implements ITOPrint.TransactionSeries
        Get
            Return Print_TransactionSeries
        End Get
        Set(ByVal value As String)
            Print_TransactionSeries = value
        End Set
    End Property

    ''' <summary>
    ''' This is the destination store: it keys the ToStore parameter and the second store lookup,
    ''' which fills the cellFrom* cells and the summary labels.
    ''' </summary>
    Private Print_ToStoreCode As Integer
    Public Property ToStoreCode() As Integer Implements ITOPrint.ToStoreCode
        Get
            Return Print_ToStoreCode
        End Get
        Set(ByVal value As Integer)
            Print_ToStoreCode = value
        End Set
    End Property

    ''' <summary>
    ''' Inserted after "Stock " in the heading when TransactionValidity is 0.
    ''' </summary>
    Private Print_Type As String
    Public Property Type() As String Implements ITOPrint.Type
        Get
            Return Print_Type
        End Get
        Set(ByVal value As String)
            Print_Type = value
        End Set
    End Property

#End Region

   
End Class
