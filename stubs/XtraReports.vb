' Stand-in for the report engine DevExpress.XtraReports.UI, with only the types and members that the report
' RBill4ZaltaVan and ZaltaVan use. No renderer: layout members are plain properties. Bands, controls, table rows,
' cells and data bindings are kept as given, and ExportToText writes the filled report out as plain text.
Imports System.ComponentModel
Imports System.Drawing
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI

    Public Class XRControl
        Implements ISupportInitialize
        Private Control_Name As String
        Private Control_Text As String
        Private Control_Location As Point
        Private Control_Size As Size
        Private Control_Padding As PaddingInfo
        Private Control_Borders As BorderSide
        Private Control_Font As Font
        Private Control_ForeColor As Color
        Private Control_TextAlignment As TextAlignment
        Private ReadOnly Control_StylePriority As New StylePriority
        Private ReadOnly Control_Controls As New List(Of XRControl)
        Private ReadOnly Control_DataBindings As New XRBindingCollection

        Public Property Name() As String
            Get
                Return Control_Name
            End Get
            Set(ByVal value As String)
                Control_Name = value
            End Set
        End Property

        Public Property Text() As String
            Get
                Return Control_Text
            End Get
            Set(ByVal value As String)
                Control_Text = value
            End Set
        End Property

        Public Property Location() As Point
            Get
                Return Control_Location
            End Get
            Set(ByVal value As Point)
                Control_Location = value
            End Set
        End Property

        Public Property Size() As Size
            Get
                Return Control_Size
            End Get
            Set(ByVal value As Size)
                Control_Size = value
            End Set
        End Property

        Public Property Padding() As PaddingInfo
            Get
                Return Control_Padding
            End Get
            Set(ByVal value As PaddingInfo)
                Control_Padding = value
            End Set
        End Property

        Public Property Borders() As BorderSide
            Get
                Return Control_Borders
            End Get
            Set(ByVal value As BorderSide)
                Control_Borders = value
            End Set
        End Property

        Public Property Font() As Font
            Get
                Return Control_Font
            End Get
            Set(ByVal value As Font)
                Control_Font = value
            End Set
        End Property

        Public Property ForeColor() As Color
            Get
                Return Control_ForeColor
            End Get
            Set(ByVal value As Color)
                Control_ForeColor = value
            End Set
        End Property

        Public Property TextAlignment() As TextAlignment
            Get
                Return Control_TextAlignment
            End Get
            Set(ByVal value As TextAlignment)
                Control_TextAlignment = value
            End Set
        End Property

        Public ReadOnly Property StylePriority() As StylePriority
            Get
                Return Control_StylePriority
            End Get
        End Property

        Public ReadOnly Property Controls() As List(Of XRControl)
            Get
                Return Control_Controls
            End Get
        End Property

        Public ReadOnly Property DataBindings() As XRBindingCollection
            Get
                Return Control_DataBindings
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>
        ''' The text printed for this control: with a row, a "Text" binding shows the row's value for the column
        ''' that the binding's data member names last (Proper.SNo -> SNo), through the binding's format string.
        ''' </summary>
        Friend Function PrintedText(ByVal row As DataRow) As String
            For Each binding As XRBinding In DataBindings
                If row IsNot Nothing AndAlso binding.PropertyName = "Text" Then
                    Dim value As Object = row(binding.DataMember.Substring(binding.DataMember.LastIndexOf("."c) + 1))
                    If binding.FormatString Is Nothing Then
                        Return Convert.ToString(value)
                    End If
                    Return String.Format(binding.FormatString, value)
                End If
            Next
            Return Text
        End Function

        ''' <summary>Writes the control's text on a line of its own, then the controls it holds.</summary>
        Friend Overridable Sub WriteText(ByVal writer As IO.TextWriter, ByVal row As DataRow)
            Dim own As String = PrintedText(row)
            If Not String.IsNullOrEmpty(own) Then
                writer.WriteLine(own)
            End If
            For Each control As XRControl In Controls
                control.WriteText(writer, row)
            Next
        End Sub
    End Class

    Public Class StylePriority
        Private Priority_UseBorders As Boolean = True
        Private Priority_UseFont As Boolean = True
        Private Priority_UseForeColor As Boolean = True
        Private Priority_UseTextAlignment As Boolean = True

        Public Property UseBorders() As Boolean
            Get
                Return Priority_UseBorders
            End Get
            Set(ByVal value As Boolean)
                Priority_UseBorders = value
            End Set
        End Property

        Public Property UseFont() As Boolean
            Get
                Return Priority_UseFont
            End Get
            Set(ByVal value As Boolean)
                Priority_UseFont = value
            End Set
        End Property

        Public Property UseForeColor() As Boolean
            Get
                Return Priority_UseForeColor
            End Get
            Set(ByVal value As Boolean)
                Priority_UseForeColor = value
            End Set
        End Property

        Public Property UseTextAlignment() As Boolean
            Get
                Return Priority_UseTextAlignment
            End Get
            Set(ByVal value As Boolean)
                Priority_UseTextAlignment = value
            End Set
        End Property
    End Class

    Public Class XRBinding
        Private Binding_PropertyName As String
        Private Binding_DataSource As Object
        Private Binding_DataMember As String
        Private Binding_FormatString As String

        Public Sub New(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String, ByVal formatString As String)
            Binding_PropertyName = propertyName
            Binding_DataSource = dataSource
            Binding_DataMember = dataMember
            Binding_FormatString = formatString
        End Sub

        Public ReadOnly Property PropertyName() As String
            Get
                Return Binding_PropertyName
            End Get
        End Property

        Public ReadOnly Property DataSource() As Object
            Get
                Return Binding_DataSource
            End Get
        End Property

        Public ReadOnly Property DataMember() As String
            Get
                Return Binding_DataMember
            End Get
        End Property

        Public ReadOnly Property FormatString() As String
            Get
                Return Binding_FormatString
            End Get
        End Property
    End Class

    Public Class XRBindingCollection
        Inherits List(Of XRBinding)

        Public Overloads Function Add(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String, Optional ByVal formatString As String = Nothing) As XRBinding
            Dim binding As New XRBinding(propertyName, dataSource, dataMember, formatString)
            Add(binding)
            Return binding
        End Function
    End Class

    Public Class XRLabel
        Inherits XRControl
        Private Label_Multiline As Boolean

        Public Property Multiline() As Boolean
            Get
                Return Label_Multiline
            End Get
            Set(ByVal value As Boolean)
                Label_Multiline = value
            End Set
        End Property
    End Class

    Public Class XRPanel
        Inherits XRControl
    End Class

    Public Class XRTableCell
        Inherits XRLabel
    End Class

    Public Class XRTableRow
        Inherits XRControl
        Private ReadOnly Row_Cells As New List(Of XRTableCell)

        Public ReadOnly Property Cells() As List(Of XRTableCell)
            Get
                Return Row_Cells
            End Get
        End Property
    End Class

    Public Class XRTable
        Inherits XRControl
        Private ReadOnly Table_Rows As New List(Of XRTableRow)

        Public ReadOnly Property Rows() As List(Of XRTableRow)
            Get
                Return Table_Rows
            End Get
        End Property

        ''' <summary>Writes each table row's cell texts on one line, then the controls that its cells hold.</summary>
        Friend Overrides Sub WriteText(ByVal writer As IO.TextWriter, ByVal row As DataRow)
            For Each tableRow As XRTableRow In Rows
                Dim texts As String() = tableRow.Cells.Select(Function(cell) cell.PrintedText(row)).ToArray()
                If texts.Any(Function(text) Not String.IsNullOrEmpty(text)) Then
                    writer.WriteLine(String.Join(" | ", texts))
                End If
                For Each cell As XRTableCell In tableRow.Cells
                    For Each control As XRControl In cell.Controls
                        control.WriteText(writer, row)
                    Next
                Next
            Next
        End Sub
    End Class

    Public Class Band
        Inherits XRControl
        Private Band_Height As Integer

        Public Property Height() As Integer
            Get
                Return Band_Height
            End Get
            Set(ByVal value As Integer)
                Band_Height = value
            End Set
        End Property
    End Class

    Public Class DetailBand
        Inherits Band
    End Class

    Public Class PageHeaderBand
        Inherits Band
    End Class

    Public Class PageFooterBand
        Inherits Band
    End Class

    Public Class ReportHeaderBand
        Inherits Band
    End Class

    Public Class ReportFooterBand
        Inherits Band
    End Class

    Public Class XtraReport
        Inherits XRControl
        Private Report_DataSource As Object
        Private Report_DataMember As String
        Private Report_Margins As Printing.Margins
        Private Report_PageHeight As Integer
        Private Report_PageWidth As Integer
        Private Report_PaperKind As Printing.PaperKind
        Private Report_Version As String
        Private ReadOnly Report_Bands As New List(Of Band)

        Public ReadOnly Property Bands() As List(Of Band)
            Get
                Return Report_Bands
            End Get
        End Property

        Public Property DataSource() As Object
            Get
                Return Report_DataSource
            End Get
            Set(ByVal value As Object)
                Report_DataSource = value
            End Set
        End Property

        Public Property DataMember() As String
            Get
                Return Report_DataMember
            End Get
            Set(ByVal value As String)
                Report_DataMember = value
            End Set
        End Property

        Public Property Margins() As Printing.Margins
            Get
                Return Report_Margins
            End Get
            Set(ByVal value As Printing.Margins)
                Report_Margins = value
            End Set
        End Property

        Public Property PageHeight() As Integer
            Get
                Return Report_PageHeight
            End Get
            Set(ByVal value As Integer)
                Report_PageHeight = value
            End Set
        End Property

        Public Property PageWidth() As Integer
            Get
                Return Report_PageWidth
            End Get
            Set(ByVal value As Integer)
                Report_PageWidth = value
            End Set
        End Property

        Public Property PaperKind() As Printing.PaperKind
            Get
                Return Report_PaperKind
            End Get
            Set(ByVal value As Printing.PaperKind)
                Report_PaperKind = value
            End Set
        End Property

        Public Property Version() As String
            Get
                Return Report_Version
            End Get
            Set(ByVal value As String)
                Report_Version = value
            End Set
        End Property

        ''' <summary>
        ''' Writes the report to the stream as plain text, the bands in print order: report header, page header, the
        ''' detail band once for each row of the DataSource table, report footer, page footer.
        ''' </summary>
        Public Sub ExportToText(ByVal stream As IO.Stream)
            Using writer As New IO.StreamWriter(stream, New System.Text.UTF8Encoding(False), 1024, True)
                WriteBands(Of ReportHeaderBand)(writer, Nothing)
                WriteBands(Of PageHeaderBand)(writer, Nothing)
                For Each row As DataRow In CType(DataSource, DataTable).Rows
                    WriteBands(Of DetailBand)(writer, row)
                Next
                WriteBands(Of ReportFooterBand)(writer, Nothing)
                WriteBands(Of PageFooterBand)(writer, Nothing)
            End Using
        End Sub

        Private Sub WriteBands(Of T As Band)(ByVal writer As IO.TextWriter, ByVal row As DataRow)
            For Each band As T In Bands.OfType(Of T)()
                band.WriteText(writer, row)
            Next
        End Sub
    End Class

End Namespace
