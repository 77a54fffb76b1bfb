' Stand-in for the report controls of DevExpress XtraReports, which no registry here serves:
' the members that the report designer files and AlvaVex use, and the text each control gives
' to XtraReport.ExportToText.
Imports System.ComponentModel
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI

    Public Class StylePriority
        Public UseBorders, UseFont, UsePadding, UseTextAlignment As Boolean
    End Class

    Public Class XRBinding
        Public PropertyName, DataMember, FormatString As String
    End Class

    Public Class XRBindingCollection
        Inherits List(Of XRBinding)

        Public Overloads Sub Add(ByVal PropertyName As String, ByVal DataSource As Object, ByVal DataMember As String, Optional ByVal FormatString As String = "")
            Add(New XRBinding With {.PropertyName = PropertyName, .DataMember = DataMember, .FormatString = FormatString})
        End Sub
    End Class

    Public Class XRControl
        Implements ISupportInitialize

        Public Property Name As String
        Public Property Text As String = ""
        Public Property Font As Font
        Public Property Borders As BorderSide
        Public Property Location As Point
        Public Property Size As Size
        Public Property Padding As PaddingInfo
        Public Property TextAlignment As TextAlignment
        Public Property Multiline As Boolean
        Public ReadOnly Property StylePriority As New StylePriority
        Public ReadOnly Property Controls As New List(Of XRControl)
        Public ReadOnly Property DataBindings As New XRBindingCollection

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Protected Overridable Function Children() As IEnumerable(Of XRControl)
            Return Controls
        End Function

        ' Sets each bound property from the row's column (the member after the table name); a
        ' format string is applied to the number that the text holds, or else to the value.
        Friend Sub Bind(ByVal Row As DataRow)
            For Each Binding As XRBinding In DataBindings
                Dim Value As Object = Row(Binding.DataMember.Substring(Binding.DataMember.IndexOf(".") + 1))
                Dim Number As Decimal
                If Binding.FormatString <> "" AndAlso Decimal.TryParse(CStr(Value), NumberStyles.Number, CultureInfo.InvariantCulture, Number) Then Value = Number
                If Binding.FormatString <> "" Then Value = String.Format(Binding.FormatString, Value)
                CallByName(Me, Binding.PropertyName, CallType.Let, CStr(Value))
            Next
            For Each Child As XRControl In Children()
                Child.Bind(Row)
            Next
        End Sub

        ' A control that holds controls gives their texts, top to bottom and left to right.
        Friend Overridable Function ExportText() As String
            If Not Children().Any() Then Return Text
            Return String.Join(vbNewLine, Children().OrderBy(Function(c) c.Location.Y).ThenBy(Function(c) c.Location.X).Select(Function(c) c.ExportText()).Where(Function(t) t <> ""))
        End Function
    End Class

    Public Class XRLabel
        Inherits XRControl
    End Class

    Public Class XRTableCell
        Inherits XRControl
    End Class

    Public Class XRTableRow
        Inherits XRControl

        Public ReadOnly Property Cells As New List(Of XRTableCell)

        Protected Overrides Function Children() As IEnumerable(Of XRControl)
            Return Cells
        End Function

        Friend Overrides Function ExportText() As String
            Return String.Join(" | ", Cells.Select(Function(c) c.ExportText()))
        End Function
    End Class

    Public Class XRTable
        Inherits XRControl

        Public ReadOnly Property Rows As New List(Of XRTableRow)

        Protected Overrides Function Children() As IEnumerable(Of XRControl)
            Return Rows
        End Function
    End Class

    Public Class XRPictureBox
        Inherits XRControl

        Public Property ImageUrl As String = ""

        Friend Overrides Function ExportText() As String
            Return ImageUrl
        End Function
    End Class

    Public Class XRRichText
        Inherits XRControl

        Public Property SerializableRtfString As String = ""

        Public Sub LoadFile(ByVal Path As String)
            SerializableRtfString = IO.File.ReadAllText(Path)
        End Sub

        ' The RTF with its paragraph marks as line breaks, and its other control words (with the
        ' space or line break that ends them), braces and source line breaks left out.
        Friend Overrides Function ExportText() As String
            Return Regex.Replace(SerializableRtfString, "\\([a-z]+)-?\d*(?: |\r?\n)?|\r?\n|[{}]", Function(m) If(m.Groups(1).Value = "par", vbNewLine, "")).Trim()
        End Function
    End Class

    Public Class Band
        Inherits XRControl

        Public Property Height As Integer
    End Class

    Public Class PageHeaderBand
        Inherits Band
    End Class

    Public Class ReportHeaderBand
        Inherits Band
    End Class

    Public Class GroupHeaderBand
        Inherits Band
    End Class

    Public Class DetailBand
        Inherits Band
    End Class

    Public Class ReportFooterBand
        Inherits Band
    End Class

End Namespace
