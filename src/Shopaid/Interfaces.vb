Namespace Global.Fennoren.Shopaid.Interfaces

    ''' <summary>
    ''' A transfer-out print format: callers set the transfer's properties, then CreatePrint returns the
    ''' filled report.
    ''' </summary>
    Public Interface ITOPrint
        Property TransactionDate() As Date
        Property TransactionNumber() As Integer
        Property TransactionSeries() As String
        Property StoreCode() As Integer
        Property ToStoreCode() As Integer
        Property TerminalNumber() As Integer
        Property Type() As String
        Property Mode() As String
        Property FilePath() As String
        Property ImagePath() As String
        Function CreatePrint() As Object
    End Interface

    ''' <summary>
    ''' An invoice (goods-receipt) print format: callers set the transaction's properties, then CreatePrint
    ''' returns the filled report.
    ''' </summary>
    Public Interface IInvoicePrint
        Property TransactionDate() As Date
        Property TransactionNumber() As Integer
        Property TransactionSeries() As String
        Property StoreCode() As Integer
        Property TerminalNumber() As Integer
        Property isTempGRN() As Boolean
        Property Mode() As String
        Property Type() As String
        Property FilePath() As String
        Property ImagePath() As String
        Function CreatePrint() As Object
    End Interface

    ''' <summary>Creates the transfer-out print format of the given class name.</summary>
    Public Class TOPrintFormatFactory
        Public Shared Function PlugFormat(ByVal formatName As String) As ITOPrint
            Return CType(FormatFactory.Create(formatName, GetType(ITOPrint)), ITOPrint)
        End Function
    End Class

    ''' <summary>Creates the invoice print format of the given class name.</summary>
    Public Class InvoiceFormatFactory
        Public Shared Function PlugFormat(ByVal formatName As String) As IInvoicePrint
            Return CType(FormatFactory.Create(formatName, GetType(IInvoicePrint)), IInvoicePrint)
        End Function
    End Class

    Friend Module FormatFactory
        ''' <summary>
        ''' Creates the class of that name, among the loaded assemblies, that implements the format's
        ''' interface; throws ApplicationException for an unknown format.
        ''' </summary>
        Friend Function Create(ByVal formatName As String, ByVal formatInterface As Type) As Object
            For Each loaded As Reflection.Assembly In AppDomain.CurrentDomain.GetAssemblies()
                For Each format As Type In loaded.GetTypes()
                    If format.Name = formatName AndAlso formatInterface.IsAssignableFrom(format) AndAlso Not format.IsAbstract Then
                        Return Activator.CreateInstance(format)
                    End If
                Next
            Next
            Throw New ApplicationException("Unknown print format: " & formatName)
        End Function
    End Module

End Namespace
