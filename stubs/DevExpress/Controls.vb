' Stand-in for DevExpress XtraReports (namespace DevExpress.XtraReports.UI): the report controls.
' What the designer only sets stays a plain property; Render gives the text a control prints.
Imports System.Drawing
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting

Namespace XtraReports.UI

    ''' <summary>A report component; it has nothing to do between BeginInit and EndInit.</summary>
    Public Class ReportComponent
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class XRControl
        Inherits ReportComponent

        Public Property Name As String
        Public Property Text As String = ""
        Public Property Font As Font
        Public Property Location As Point
        Public Property Size As Size
        Public Property Padding As PaddingInfo
        Public Property Borders As BorderSide
        Public Property BorderColor As Color
        Public Property BorderWidth As Integer
        Public Property TextAlignment As TextAlignment
        Public ReadOnly Property StylePriority As New StylePriority
        Public ReadOnly Property Controls As New List(Of XRControl)
        Public ReadOnly Property DataBindings As New XRBindingCollection

        Public Event BeforePrint As PrintEventHandler

        ''' <summary>
        ''' The text this control prints for the detail row at rowIndex (-1 outside the detail
        ''' band): the bindings set Text, BeforePrint is raised, then Text is printed, or, where
        ''' the control holds controls, their texts from top to bottom.
        ''' </summary>
        Friend Overridable Function Render(ByVal rowIndex As Integer) As String
            ' Only the Text property is bound in this project.
            For Each binding As XRBinding In DataBindings
                Dim value As String = BoundText(binding, rowIndex)
                If value IsNot Nothing Then Text = value
            Next
            RaiseEvent BeforePrint(Me, New PrintEventArgs)
            If Controls.Count = 0 Then Return Text
            Return String.Join(vbCrLf, From control In Controls Order By control.Location.Y, control.Location.X
                                       Let printed = control.Render(rowIndex) Where printed <> "" Select printed)
        End Function

        Friend Overridable Function BoundText(ByVal binding As XRBinding, ByVal rowIndex As Integer) As String
            If rowIndex < 0 Then Return Nothing
            Return binding.Value(rowIndex)
        End Function
    End Class

    Public Class StylePriority
        Public Property UseFont As Boolean = True
        Public Property UseBorders As Boolean = True
        Public Property UseBorderColor As Boolean = True
        Public Property UseBorderWidth As Boolean = True
        Public Property UseTextAlignment As Boolean = True
        Public Property UsePadding As Boolean = True
    End Class

    ''' <summary>Binds a property to the column DataMember names as "Table.Column".</summary>
    Public Class XRBinding
        Public ReadOnly Property PropertyName As String
        Public ReadOnly Property DataSource As Object
        Public ReadOnly Property DataMember As String

        Public Sub New(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String)
            Me.PropertyName = propertyName
            Me.DataSource = dataSource
            Me.DataMember = dataMember
        End Sub

        Private Function Column() As DataColumn
            Dim parts() As String = DataMember.Split("."c)
            Return DirectCast(DataSource, DataSet).Tables(parts(0)).Columns(parts(1))
        End Function

        Friend Function Value(ByVal rowIndex As Integer) As String
            Dim bound As DataColumn = Column()
            Return bound.Table.Rows(rowIndex)(bound).ToString
        End Function

        Friend Function Sum() As Decimal
            Dim bound As DataColumn = Column()
            Return bound.Table.Rows.Cast(Of DataRow).Sum(Function(row) CDec(row(bound)))
        End Function
    End Class

    Public Class XRBindingCollection
        Inherits List(Of XRBinding)

        Public Overloads Sub Add(ByVal propertyName As String, ByVal dataSource As Object, ByVal dataMember As String)
            Add(New XRBinding(propertyName, dataSource, dataMember))
        End Sub
    End Class

    Public Enum SummaryRunning
        None
        Group
        Page
        Report
    End Enum

    Public Class XRSummary
        Public Property FormatString As String = "{0}"
        Public Property Running As SummaryRunning = SummaryRunning.None
    End Class

    Public Class XRLabel
        Inherits XRControl

        Public Property Multiline As Boolean
        Public Property Summary As New XRSummary

        ''' <summary>A running summary prints the sum of its bound column over all rows.</summary>
        Friend Overrides Function BoundText(ByVal binding As XRBinding, ByVal rowIndex As Integer) As String
            If Summary.Running = SummaryRunning.None Then Return MyBase.BoundText(binding, rowIndex)
            Return String.Format(Summary.FormatString, binding.Sum())
        End Function
    End Class

    Public Class XRTableCell
        Inherits XRLabel
    End Class

    Public Class XRTableRow
        Inherits XRControl

        Public ReadOnly Property Cells As New List(Of XRTableCell)
    End Class

    ''' <summary>Prints each row as one line, its cells separated by " | ".</summary>
    Public Class XRTable
        Inherits XRControl

        Public ReadOnly Property Rows As New List(Of XRTableRow)

        Friend Overrides Function Render(ByVal rowIndex As Integer) As String
            Return String.Join(vbCrLf, From row In Rows Select String.Join(" | ", From cell In row.Cells Select cell.Render(rowIndex)))
        End Function
    End Class

End Namespace
