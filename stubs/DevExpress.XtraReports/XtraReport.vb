' Stand-in for the report class of DevExpress XtraReports, which no registry here serves: the
' members that the report designer files and AlvaVex use, and ExportToText, which writes the
' report's text for the host in place of a printed page.
Imports System.Drawing.Printing

Namespace DevExpress.XtraReports.UI

    Public Class XtraReport
        Inherits XRControl

        Public ReadOnly Property Bands As New List(Of Band)
        Public Property Margins As Margins
        Public Property PageWidth As Integer
        Public Property PageHeight As Integer
        Public Property PaperKind As PaperKind
        Public Property Version As String
        Public Property DataSource As Object
        Public Property DataMember As String

        ' Writes the bands in page order, the detail band once for each row of the data member's
        ' table, one line for each control's text and one for each table row, each line ending
        ' in vbNewLine as the texts that AlvaVex builds do.
        Public Sub ExportToText(ByVal Path As String)
            Dim Lines As New List(Of String)
            For Each Kind As Type In {GetType(PageHeaderBand), GetType(ReportHeaderBand), GetType(GroupHeaderBand), GetType(DetailBand), GetType(ReportFooterBand)}
                For Each Band As Band In Bands.Where(Function(b) b.GetType() Is Kind)
                    If TypeOf Band Is DetailBand Then
                        For Each Row As DataRow In CType(DataSource, DataSet).Tables(DataMember).Rows
                            Band.Bind(Row)
                            Lines.Add(Band.ExportText())
                        Next
                    Else
                        Lines.Add(Band.ExportText())
                    End If
                Next
            Next
            IO.File.WriteAllText(Path, String.Join(vbNewLine, Lines.Where(Function(l) l <> "")) & vbNewLine)
        End Sub
    End Class

End Namespace
