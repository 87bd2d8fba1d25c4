' Stand-in for the report engine's viewer control (Crystal Reports), written from the program's calls;
' it is not the vendor's code. It lists the report's rows in a grid: the first table of its data
' source that has rows, or else its parameter values.

Imports CrystalDecisions.CrystalReports.Engine

Namespace CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits UserControl

        Private ReadOnly _Rejilla As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False}
        Private _ReportSource As Object

        Public Sub New()
            Me.Controls.Add(_Rejilla)
        End Sub

        Public Property ActiveViewIndex() As Integer
        Public Property DisplayGroupTree() As Boolean
        Public Property SelectionFormula() As String
        Public Property ViewTimeSelectionFormula() As String

        Public Property ReportSource() As Object
            Get
                Return _ReportSource
            End Get
            Set(ByVal value As Object)
                _ReportSource = value
                Dim Informe As ReportDocument = TryCast(value, ReportDocument)
                Dim Tabla As DataTable = Nothing
                If Informe IsNot Nothing Then
                    Tabla = Informe.Tablas.FirstOrDefault(Function(t) t.Rows.Count > 0)
                    If Tabla Is Nothing Then Tabla = Informe.TablaParametros()
                End If
                _Rejilla.DataSource = Tabla
            End Set
        End Property

    End Class

End Namespace
