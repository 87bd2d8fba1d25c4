''' <summary>
''' Lets the user pick one article among those that share a barcode, and exposes the chosen
''' article's ID. On load it fetches the matching article IDs and loads them into the grid's
''' dataset. Double-click, Enter and the accept button all go through Aceptar, which reads the
''' focused row, stores its IDArticulo, sets DialogResult to OK and closes the form. IDArticulo
''' stays -1 unless a row was accepted, so callers should check the dialog result.
''' </summary>
Public Class fSelecArticulosCodBarras

    Private _CodBarras As String
    Private _IDArticulo As Integer

    Public Sub New(ByVal CodigoBarras As String)

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        Me.Text = "Seleccione un Artículo para el Código de Barras " & CodigoBarras
        _CodBarras = CodigoBarras
        ' -1 means no article was chosen, and it stays -1 if the form is closed any other way.
        _IDArticulo = -1
    End Sub

#Region "Eventos"
    Private Sub fSelecArticulosCodBarras_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim arlArticulos As ArrayList = enlacedatos.ArticulosDS.DameIDArticuloConCodigoBarras(_CodBarras)
            ArticulosDS1.Cargar(arlArticulos)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub Aceptar()
        Try
            ' A negative handle means no data row is focused, for example when the grid is empty,
            ' so the form stays open and the ID is not changed.
            If gvArticulos.FocusedRowHandle >= 0 Then
                Dim reg As EnlaceDatos.ArticulosDS.ArticulosRow = gvArticulos.GetDataRow(gvArticulos.FocusedRowHandle)
                _IDArticulo = reg.IDArticulo
                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()
            End If
        Catch ex As Exception
            ' Errors go back to the calling event handler, which shows them to the user.
            Throw ex
        End Try
    End Sub

    Private Sub gvArticulos_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles gvArticulos.DoubleClick
        Try
            Aceptar()
        Catch ex As Exception
            comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Try
            Aceptar()
        Catch ex As Exception
            comun.MsgBox(ex, Me.Text)
        End Try
    End Sub
#End Region

#Region "Propiedades"
    Public ReadOnly Property IDArticulo() As Integer
        Get
            Return _IDArticulo
        End Get
    End Property
#End Region

    Private Sub gvArticulos_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles gvArticulos.KeyDown
        Try
            ' KeyData includes modifier keys, so only a plain Enter accepts the row.
            If e.KeyData = Keys.Enter Then Aceptar()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub
End Class
