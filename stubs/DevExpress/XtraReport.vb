' Stand-in for DevExpress XtraReports (namespace DevExpress.XtraReports.UI): the report and its
' bands. ExportToText writes the filled report as plain text instead of drawing it.
Imports System.Drawing
Imports System.Drawing.Printing
Imports DevExpress.XtraReports.Parameters

Namespace XtraReports.UI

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
        Inherits ReportComponent

        Private Shared ReadOnly PageOrder() As Type = {GetType(ReportHeaderBand), GetType(PageHeaderBand), GetType(GroupHeaderBand),
            GetType(DetailBand), GetType(GroupFooterBand), GetType(ReportFooterBand), GetType(PageFooterBand)}

        Public ReadOnly Property Bands As New List(Of Band)
        Public ReadOnly Property Parameters As New ParameterCollection
        Public Property Font As Font
        Public Property Margins As Margins
        Public Property PageHeight As Integer
        Public Property PageWidth As Integer
        Public Property PaperKind As PaperKind
        Public Property Version As String
        Public Property DataSource As Object
        Public Property DataMember As String

        ''' <summary>
        ''' Writes the report as text: the bands in page order, the detail band once for each row
        ''' of the DataMember table.
        ''' </summary>
        Public Sub ExportToText(ByVal stream As IO.Stream)
            Dim data As DataSet = TryCast(DataSource, DataSet)
            Dim rowCount As Integer = 0
            If data IsNot Nothing AndAlso data.Tables.Contains(DataMember) Then rowCount = data.Tables(DataMember).Rows.Count
            Using writer As New IO.StreamWriter(stream, New System.Text.UTF8Encoding(False), 4096, True)
                For Each band As Band In Bands.OrderBy(Function(b) Array.IndexOf(PageOrder, b.GetType()))
                    Dim rowIndexes As IEnumerable(Of Integer) = If(TypeOf band Is DetailBand, Enumerable.Range(0, rowCount), {-1})
                    For Each rowIndex As Integer In rowIndexes
                        Dim printed As String = band.Render(rowIndex)
                        If printed <> "" Then writer.WriteLine(printed)
                    Next
                Next
            End Using
        End Sub
    End Class

End Namespace
