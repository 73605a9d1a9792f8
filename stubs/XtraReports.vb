' Stand-in for DevExpress XtraReports 8.2 (DevExpress.XtraReports.UI): only the members the bill print
' plug-in calls, plus ExportToText, which writes the report's text in print order. No layout, fonts or
' drawing. The real report engine is commercial and served by no registry here.
Namespace DevExpress.XtraReports.UI

    Public Class PrintOnPageEventArgs
        Inherits EventArgs
    End Class

    Public Class StylePriority
        Public Property UseBorderColor As Boolean = True
        Public Property UseBorders As Boolean = True
        Public Property UseFont As Boolean = True
        Public Property UsePadding As Boolean = True
        Public Property UseTextAlignment As Boolean = True
    End Class

    Public Class XRControlStyle
        Public Property Name As String
    End Class

    ''' <summary>A control property bound to a "Table.Column" of the report's data.</summary>
    Public Class XRBinding
        Public ReadOnly PropertyName As String
        Public ReadOnly DataMember As String
        Public ReadOnly FormatString As String

        Public Sub New(ByVal propertyName As String, ByVal dataMember As String, ByVal formatString As String)
            Me.PropertyName = propertyName
            Me.DataMember = dataMember
            Me.FormatString = formatString
        End Sub

        ''' <summary>The row's value through the format string; empty for DBNull or a table or column that does not match.</summary>
        Public Function Value(ByVal row As DataRow) As String
            Dim parts() As String = DataMember.Split("."c)
            If parts(0) <> row.Table.TableName OrElse Not row.Table.Columns.Contains(parts(1)) OrElse IsDBNull(row(parts(1))) Then
                Return ""
            End If
            Return String.Format(If(FormatString, "{0}"), row(parts(1)))
        End Function
    End Class

    Public Class XRBindingCollection
        Inherits List(Of XRBinding)

        Public Overloads Sub Add(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String, Optional ByVal formatString As String = Nothing)
            Add(New XRBinding(propertyName, dataMember, formatString))
        End Sub
    End Class

    Public Class XRControl
        Public Event PrintOnPage(ByVal sender As Object, ByVal e As PrintOnPageEventArgs)

        Public Property Name As String
        Public Property Text As String
        Public Property Location As Point
        Public Property Size As Size
        Public Property Borders As BorderSide
        Public Property BorderColor As Color
        Public Property Padding As PaddingInfo
        Public Property TextAlignment As TextAlignment
        Public Property Font As Font
        Public Property Multiline As Boolean
        Public Property Visible As Boolean = True
        Public ReadOnly Property StylePriority As New StylePriority
        Public ReadOnly Property Controls As New List(Of XRControl)
        Public ReadOnly Property DataBindings As New XRBindingCollection

        Public Property Top As Integer
            Get
                Return Location.Y
            End Get
            Set(ByVal value As Integer)
                Location = New Point(Location.X, value)
            End Set
        End Property

        Public Property Height As Integer
            Get
                Return Size.Height
            End Get
            Set(ByVal value As Integer)
                Size = New Size(Size.Width, value)
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return Size.Width
            End Get
            Set(ByVal value As Integer)
                Size = New Size(value, Size.Height)
            End Set
        End Property

        ''' <summary>Applies the bindings for a data row (Nothing outside the detail band), then raises PrintOnPage.</summary>
        Friend Sub Print(ByVal row As DataRow)
            If row IsNot Nothing Then
                For Each binding As XRBinding In DataBindings
                    CallByName(Me, binding.PropertyName, CallType.Let, binding.Value(row))
                Next
            End If
            RaiseEvent PrintOnPage(Me, New PrintOnPageEventArgs())
        End Sub

        ''' <summary>Writes this control, when visible, and then its child controls, depth-first.</summary>
        Friend Sub Write(ByVal lines As List(Of String), ByVal row As DataRow)
            If Not Visible Then Return
            Print(row)
            WriteContent(lines, row)
            For Each child As XRControl In Controls
                child.Write(lines, row)
            Next
        End Sub

        Friend Overridable Sub WriteContent(ByVal lines As List(Of String), ByVal row As DataRow)
        End Sub
    End Class

    Public Class XRLabel
        Inherits XRControl

        Friend Overrides Sub WriteContent(ByVal lines As List(Of String), ByVal row As DataRow)
            lines.Add(Text)
        End Sub
    End Class

    Public Class XRTableCell
        Inherits XRLabel
    End Class

    Public Class XRTableRow
        Inherits XRControl

        Public ReadOnly Property Cells As New List(Of XRTableCell)

        ''' <summary>The visible cells' text on one line, then the cells' own controls.</summary>
        Friend Overrides Sub WriteContent(ByVal lines As List(Of String), ByVal row As DataRow)
            Dim shown As List(Of XRTableCell) = Cells.FindAll(Function(cell) cell.Visible)
            Dim texts As New List(Of String)
            For Each cell As XRTableCell In shown
                cell.Print(row)
                texts.Add(cell.Text)
            Next
            lines.Add(String.Join(" | ", texts))
            For Each cell As XRTableCell In shown
                For Each child As XRControl In cell.Controls
                    child.Write(lines, row)
                Next
            Next
        End Sub
    End Class

    Public Class XRTable
        Inherits XRControl
        Implements System.ComponentModel.ISupportInitialize

        Public ReadOnly Property Rows As New List(Of XRTableRow)

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Friend Overrides Sub WriteContent(ByVal lines As List(Of String), ByVal row As DataRow)
            For Each tableRow As XRTableRow In Rows
                tableRow.Write(lines, row)
            Next
        End Sub
    End Class

    Public Class XRPictureBox
        Inherits XRControl

        Public Property ImageUrl As String
        Public Property Sizing As ImageSizeMode

        Friend Overrides Sub WriteContent(ByVal lines As List(Of String), ByVal row As DataRow)
            lines.Add(ImageUrl)
        End Sub
    End Class

    Public Class Band
        Inherits XRControl
    End Class

    Public Class ReportHeaderBand
        Inherits Band
    End Class

    Public Class PageHeaderBand
        Inherits Band
    End Class

    Public Class GroupHeaderBand
        Inherits Band
    End Class

    Public Class DetailBand
        Inherits Band
    End Class

    Public Class GroupFooterBand
        Inherits Band
    End Class

    Public Class ReportFooterBand
        Inherits Band
    End Class

    Public Class PageFooterBand
        Inherits Band
    End Class

    Public Class XtraReport
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize

        Private Shared ReadOnly PrintOrder() As Type = {GetType(ReportHeaderBand), GetType(PageHeaderBand), GetType(GroupHeaderBand), GetType(DetailBand), GetType(GroupFooterBand), GetType(ReportFooterBand), GetType(PageFooterBand)}

        Public ReadOnly Property Bands As New List(Of Band)
        Public ReadOnly Property StyleSheet As New List(Of XRControlStyle)
        Public Property Margins As System.Drawing.Printing.Margins
        Public Property PageWidth As Integer
        Public Property PageHeight As Integer
        Public Property PaperKind As System.Drawing.Printing.PaperKind
        Public Property Version As String
        Public Property DataSource As Object
        Public Property DataMember As String

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        ''' <summary>
        ''' Writes the report as text: bands in print order, the detail band once per row of the
        ''' DataSource's DataMember table.
        ''' </summary>
        Public Sub ExportToText(ByVal path As String)
            Dim lines As New List(Of String)
            For Each kind As Type In PrintOrder
                For Each band As Band In Bands.FindAll(Function(b) b.GetType() Is kind)
                    If kind Is GetType(DetailBand) Then
                        For Each row As DataRow In CType(DataSource, DataSet).Tables(DataMember).Rows
                            band.Write(lines, row)
                        Next
                    Else
                        band.Write(lines, Nothing)
                    End If
                Next
            Next
            File.WriteAllLines(path, lines)
        End Sub
    End Class

End Namespace
