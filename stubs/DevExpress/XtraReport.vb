' A plain stand-in for the DevExpress XtraReports report and its bands, not the library itself. It
' prints the bands in the library's order to a plain text export in place of the library's renderer.
Namespace DevExpress.XtraReports.UI

    Public MustInherit Class Band
        Inherits XRControl

        Public Property Height As Integer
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
        Inherits XRControl

        ' The order in which the bands print; the detail band prints once for each data row.
        Private Shared ReadOnly PrintOrder As Type() = {GetType(ReportHeaderBand), GetType(PageHeaderBand), GetType(GroupHeaderBand), GetType(DetailBand), GetType(GroupFooterBand), GetType(ReportFooterBand), GetType(PageFooterBand)}

        Public ReadOnly Property Bands As New List(Of Band)
        Public Property Margins As Margins
        Public Property PageHeight As Integer
        Public Property PageWidth As Integer
        Public Property PaperKind As PaperKind
        Public Property Version As String
        ' The item rows: a DataTable.
        Public Property DataSource As Object

        Protected Friend Overrides ReadOnly Property Children As IEnumerable(Of XRControl)
            Get
                Return Bands
            End Get
        End Property

        ' Writes the printed report as text: a line for each table row, label and rich text.
        Public Sub ExportToText(ByVal stream As Stream)
            Dim writer As New StreamWriter(stream, New UTF8Encoding(False), 1024, True)
            For Each kind As Type In PrintOrder
                For Each band As Band In Bands.Where(Function(b) kind.IsInstanceOfType(b))
                    If TypeOf band Is DetailBand Then
                        For Each row As DataRow In CType(DataSource, DataTable).Rows
                            band.Bind(row)
                            band.Print(writer)
                        Next
                    Else
                        band.Print(writer)
                    End If
                Next
            Next
            writer.Flush()
        End Sub
    End Class

End Namespace
