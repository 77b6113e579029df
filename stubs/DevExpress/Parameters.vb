' Stand-in for DevExpress XtraReports (namespace DevExpress.XtraReports.Parameters): a report
' parameter is a named value.
Namespace XtraReports.Parameters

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
