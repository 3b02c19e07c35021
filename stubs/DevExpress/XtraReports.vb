' Stand-in for DevExpress XtraReports 8.2 (DevExpress.XtraReports.UI and .Parameters): only the types and
' members that this project's files use, with a plain print pass that lets the project's own report code run.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Globalization
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.Parameters

Namespace DevExpress.XtraReports.UI

    Public Enum SummaryRunning
        None
        Report
    End Enum

    Public Enum PageBreak
        None
        AfterBand
    End Enum

    Public Enum GroupFooterUnion
        None
        WithLastDetail
    End Enum

    Public Class StylePriority
        Public Property UseBorderColor As Boolean
        Public Property UseBorders As Boolean
        Public Property UseBorderWidth As Boolean
        Public Property UseFont As Boolean
        Public Property UsePadding As Boolean
        Public Property UseTextAlignment As Boolean
    End Class

    Public Class XRSummary
        Public Property FormatString As String
        Public Property Running As SummaryRunning
    End Class

    ''' <summary>Bindings of a control: each prints the column named after the member's last dot.</summary>
    Public Class XRBindingCollection
        Friend ReadOnly Columns As New List(Of String)

        Public Sub Add(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String)
            Columns.Add(dataMember.Substring(dataMember.LastIndexOf("."c) + 1))
        End Sub
    End Class

    Public Class XRControl
        Inherits Component
        Implements ISupportInitialize

        Public Event BeforePrint As PrintEventHandler

        Public Property Name As String
        Public Property Text As String
        Public Property Visible As Boolean = True
        Public Property CanShrink As Boolean
        Public Property Borders As BorderSide
        Public Property BorderColor As Color
        Public Property BorderWidth As Integer
        Public Property Font As Font
        Public Property Location As Point
        Public Property Size As Size
        Public Property Padding As PaddingInfo
        Public Property TextAlignment As TextAlignment
        Public ReadOnly Property StylePriority As New StylePriority
        Public ReadOnly Property Controls As New List(Of XRControl)
        Public ReadOnly Property DataBindings As New XRBindingCollection

        Friend Sub RaiseBeforePrint()
            RaiseEvent BeforePrint(Me, New PrintEventArgs())
        End Sub

        Private Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Private Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class XRLabel
        Inherits XRControl
        Public Property Multiline As Boolean
        Public Property Summary As XRSummary
    End Class

    Public Class XRTableCell
        Inherits XRLabel
    End Class

    ''' <summary>A table row: its cells are its controls.</summary>
    Public Class XRTableRow
        Inherits XRControl
        Public ReadOnly Property Cells As List(Of XRControl) = Controls
    End Class

    ''' <summary>A table: its rows are its controls.</summary>
    Public Class XRTable
        Inherits XRControl
        Public ReadOnly Property Rows As List(Of XRControl) = Controls
    End Class

    ''' <summary>Keeps the RTF it is given; the stand-in does not render it.</summary>
    Public Class XRRichText
        Inherits XRControl
        Public Property SerializableRtfString As String

        Public Sub LoadFile(ByVal path As String)
            SerializableRtfString = IO.File.ReadAllText(path)
        End Sub
    End Class

    Public Class Band
        Inherits XRControl
        Public Property Height As Integer
        Public Property KeepTogether As Boolean
        Public Property PageBreak As PageBreak
    End Class

    Public Class ReportHeaderBand
        Inherits Band
    End Class

    Public Class PageHeaderBand
        Inherits Band
    End Class

    Public Class GroupHeaderBand
        Inherits Band
        Public Property RepeatEveryPage As Boolean
    End Class

    Public Class DetailBand
        Inherits Band
    End Class

    Public Class GroupFooterBand
        Inherits Band
        Public Property GroupUnion As GroupFooterUnion
    End Class

    Public Class ReportFooterBand
        Inherits Band
    End Class

    Public Class PageFooterBand
        Inherits Band
    End Class

    ''' <summary>One printed band: the text of each control it printed, in layout order.</summary>
    Friend Class PrintedBand
        Friend ReadOnly Band As Band
        Friend ReadOnly Texts As New List(Of String)

        Friend Sub New(ByVal band As Band)
            Me.Band = band
        End Sub
    End Class

    Public Class XtraReport
        Inherits Band

        Private Shared ReadOnly PrintOrder() As Type = {GetType(ReportHeaderBand), GetType(PageHeaderBand), _
            GetType(GroupHeaderBand), GetType(DetailBand), GetType(GroupFooterBand), GetType(ReportFooterBand), _
            GetType(PageFooterBand)}

        Public Property DataSource As Object
        Public Property DataMember As String
        Public Property Margins As Margins
        Public Property PageHeight As Integer
        Public Property PageWidth As Integer
        Public Property PaperKind As PaperKind
        Public Property Version As String
        Public ReadOnly Property Bands As New List(Of Band)
        Public ReadOnly Property Parameters As New ParameterCollection

        ''' <summary>The print pass: the report's BeforePrint, then every band in print order, the detail band once per data row.</summary>
        Friend Function CreateDocument() As List(Of PrintedBand)
            RaiseBeforePrint()
            Dim table As DataTable = SourceTable()
            Dim printed As New List(Of PrintedBand)
            For Each kind As Type In PrintOrder
                For Each band As Band In Bands.Where(Function(b) b.GetType() Is kind)
                    If kind Is GetType(DetailBand) Then
                        For Each row As DataRow In table.Rows
                            printed.Add(PrintBand(band, row, table))
                        Next
                    Else
                        printed.Add(PrintBand(band, Nothing, table))
                    End If
                Next
            Next
            Return printed
        End Function

        ' The DataSource DataSet's table named by DataMember, else its first table.
        Private Function SourceTable() As DataTable
            Dim data As DataSet = TryCast(DataSource, DataSet)
            If data Is Nothing OrElse data.Tables.Count = 0 Then Return New DataTable()
            If DataMember IsNot Nothing AndAlso data.Tables.Contains(DataMember) Then Return data.Tables(DataMember)
            Return data.Tables(0)
        End Function

        Private Function PrintBand(ByVal band As Band, ByVal row As DataRow, ByVal table As DataTable) As PrintedBand
            Dim printed As New PrintedBand(band)
            For Each control As XRControl In band.Controls
                PrintControl(control, row, table, printed.Texts)
            Next
            Return printed
        End Function

        Private Sub PrintControl(ByVal control As XRControl, ByVal row As DataRow, ByVal table As DataTable, ByVal texts As List(Of String))
            Dim summary As XRSummary = If(TypeOf control Is XRLabel, CType(control, XRLabel).Summary, Nothing)
            For Each column As String In control.DataBindings.Columns
                If summary IsNot Nothing AndAlso summary.Running <> SummaryRunning.None Then
                    control.Text = String.Format(summary.FormatString, Sum(table, column))
                ElseIf row IsNot Nothing Then
                    control.Text = row(column).ToString()
                End If
            Next
            control.RaiseBeforePrint()
            If control.Controls.Any() Then
                For Each child As XRControl In control.Controls
                    PrintControl(child, row, table, texts)
                Next
            Else
                texts.Add(If(control.Text, ""))
            End If
        End Sub

        Private Shared Function Sum(ByVal table As DataTable, ByVal column As String) As Double
            Dim total As Double = 0
            For Each row As DataRow In table.Rows
                If Not row.IsNull(column) Then total += Convert.ToDouble(row(column), CultureInfo.InvariantCulture)
            Next
            Return total
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraReports.Parameters

    Public Class Parameter
        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class ParameterCollection
        Inherits List(Of Parameter)

        Default Public Overloads ReadOnly Property Item(ByVal name As String) As Parameter
            Get
                Return Find(Function(p) p.Name = name)
            End Get
        End Property
    End Class

End Namespace
