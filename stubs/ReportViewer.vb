' Stand-in for Microsoft.Reporting.WinForms (no registry serves the report viewer). Only the
' members the program calls. It renders no report: the viewer lists every parameter it was
' given, name and value, in the order given, so the datasheet can be read on screen.
Namespace Microsoft.Reporting.WinForms

    Public Enum ProcessingMode
        Local = 0
    End Enum

    Public Class ReportParameter
        Public Property Name As String
        Public Property Value As String

        Public Sub New(name As String, value As String)
            Me.Name = name
            Me.Value = value
        End Sub
    End Class

    Public Class LocalReport
        Friend ReadOnly Parameters As New List(Of ReportParameter)

        Public Property ReportEmbeddedResource As String

        ''' <summary>A name given again keeps its place and takes the new value.</summary>
        Public Sub SetParameters(parameter As ReportParameter)
            Dim i = Parameters.FindIndex(Function(p) p.Name = parameter.Name)
            If i >= 0 Then Parameters(i) = parameter Else Parameters.Add(parameter)
        End Sub

        Public Sub Refresh()
        End Sub
    End Class

    Public Class ReportViewer
        Inherits UserControl

        Private ReadOnly _report As New LocalReport
        Private ReadOnly _list As New ListView With {.Dock = DockStyle.Fill, .View = View.Details, .FullRowSelect = True, .Name = "ParameterList"}

        Public Property ProcessingMode As ProcessingMode

        Public ReadOnly Property LocalReport As LocalReport
            Get
                Return _report
            End Get
        End Property

        Public Sub New()
            _list.Columns.Add("Name", 200)
            _list.Columns.Add("Value", 300)
            Controls.Add(_list)
        End Sub

        Public Sub RefreshReport()
            _list.BeginUpdate()
            _list.Items.Clear()
            For Each p In _report.Parameters
                _list.Items.Add(New ListViewItem(New String() {p.Name, p.Value}))
            Next
            _list.EndUpdate()
        End Sub
    End Class

End Namespace
