' Dialog that gathers the filters for a warehouse-movements listing: one article picked through a
' maintenance lookup, plus optional from and to dates. The caller shows it modally and checks for
' DialogResult.OK. Only then does it read the read-only properties, trusting each date only when
' its Tiene flag is True.
Option Explicit On 

Public Class fListadoMovimientosAlmacen
    ''' <summary>
    ''' -1 means no article has been chosen yet, and Aceptar refuses to close while it stays -1.
    ''' </summary>
    Private _IDArticulo As Integer = -1
    Private _Desde As Date
    Private _Hasta As Date
    ''' <summary>
    ''' These flags say whether a bound was given, because a Date field cannot be Nothing.
    ''' </summary>
    Private _TieneDesde As Boolean = False
    Private _TieneHasta As Boolean = False

    Public Sub New()


        ' Llamada necesaria para Windows Forms.
        InitializeComponent()

        ' Establecer la posición de inicio del formulario
        Me.StartPosition = FormStartPosition.CenterScreen
    End Sub

    Private Sub linkArticulo_OpenLink(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkArticulo.OpenLink
        Try
            'Mostrar el formulario de elección de artículo
            Dim tabla As New EnlaceDatos.ArticulosDS
            tabla.CargarMantenimiento(False)
            ' The first element of the returned list is taken as the chosen article ID. An empty
            ' list keeps the previous choice.
            Dim arr As ArrayList = Comun.AbrirMantenimiento(tabla, Me.Text, False, False)

            'Mostrar el artículo.
            If arr.Count > 0 Then
                _IDArticulo = CInt(arr(0))
                txtArticulo.Text = EnlaceDatos.ArticulosDS.DameDescripcion(_IDArticulo)
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Try
            If _IDArticulo <> -1 Then
                'Las fechas
                If Not IsNothing(dtDesde.EditValue) Then
                    _TieneDesde = True
                    _Desde = CDate(dtDesde.EditValue)
                End If
                If Not IsNothing(dtHasta.EditValue) Then
                    _TieneHasta = True
                    _Hasta = CDate(dtHasta.EditValue)
                End If
                ' Setting DialogResult to OK tells the caller that an article was selected.
                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()
            Else
                MsgBox("Debe seleccionar un artículo.", MsgBoxStyle.OkOnly, Me.Text)
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Public ReadOnly Property IDArticulo() As Integer
        Get
            Return _IDArticulo
        End Get
    End Property

    Public ReadOnly Property TieneDesde() As Boolean
        Get
            Return _TieneDesde
        End Get
    End Property

    Public ReadOnly Property TieneHasta() As Boolean
        Get
            Return _TieneHasta
        End Get
    End Property

    ''' <summary>
    ''' Unless TieneDesde is True, this returns the default Date value.
    ''' </summary>
    Public ReadOnly Property Desde() As Date
        Get
            Return _Desde
        End Get
    End Property

    Public ReadOnly Property Hasta() As Date
        Get
            Return _Hasta
        End Get
    End Property
End Class
