' A modal dialog that gathers filters for a warehouse listing: a family, optionally a subfamily,
' and optionally a date. Each link editor opens a maintenance picker over a FamiliasDS dataset and
' keeps the first selected ID with its description. Picking a subfamily also fills in its parent
' family, while picking a family clears the subfamily. The read-only properties expose these
' values once Aceptar sets DialogResult to OK. The _Cargando flag stops the check box handler from
' touching the date editor until Load has finished.
Imports EnlaceDatos
Public Class fListadosAlmacen

    ''' <summary>
    ''' -1 means no family or subfamily has been chosen, and it stays so until a picker returns a
    ''' selection.
    ''' </summary>
    Private _IDFamilia As Integer = -1
    Private _IDSubFamilia As Integer = -1
    Private _Fecha As Date
    Private _AFecha As Boolean = False
    Private _Cargando As Boolean = True

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.StartPosition = FormStartPosition.CenterScreen

    End Sub

    Private Sub fListadosAlmacen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            ' Runs while _Cargando is still True, so chkFecha_CheckedChanged ignores this change
            ' and dtFecha keeps its designer-set Enabled state.
            chkFecha.Checked = False

            _Cargando = False

        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try

    End Sub

    Private Sub linkFamilia_OpenLink(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkFamilia.OpenLink

        Try

            Dim DataSetDatos As New EnlaceDatos.FamiliasDS()
            DataSetDatos.TablaMantenimiento = DataSetDatos.Familias
            DataSetDatos.CargarMantenimiento()

            'Datos del Mantenimiento de Familias
            Dim IDSel As ArrayList = Comun.AbrirMantenimiento(DataSetDatos, Me.Text, False, False)
            ' An empty selection leaves the earlier family and subfamily untouched. With several
            ' selected IDs, only the first one is used.
            If IDSel.Count > 0 Then
                _IDFamilia = IDSel.Item(0)
                txtFamilia.Text = FamiliasDS.DameDescripcionFamilia(_IDFamilia)
                ' The subfamily is cleared because the one chosen before may belong to a different
                ' family.
                _IDSubFamilia = -1
                txtSubFamilia.Text = String.Empty
            End If

        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try

    End Sub

    Private Sub linkSubFamilia_OpenLink(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkSubFamilia.OpenLink

        Try

            Dim DataSetDatos As New EnlaceDatos.FamiliasDS()
            DataSetDatos.TablaMantenimiento = DataSetDatos.SubFamilias
            DataSetDatos.CargarMantenimiento()

            'Datos del Mantenimiento de Subfamilias
            Dim IDSel As ArrayList = Comun.AbrirMantenimiento(DataSetDatos, Me.Text, False, False)
            If IDSel.Count > 0 Then
                _IDSubFamilia = IDSel.Item(0)
                txtSubFamilia.Text = FamiliasDS.DameDescripcionSubFamilia(_IDSubFamilia)
                ' The parent family is looked up from the subfamily so that both text boxes and
                ' IDs stay consistent.
                _IDFamilia = FamiliasDS.DameFamiliaID(_IDSubFamilia)
                txtFamilia.Text = FamiliasDS.DameDescripcionFamilia(_IDFamilia)
            End If

        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try

    End Sub

#Region "Propiedades"

    Public ReadOnly Property AFecha() As Boolean
        Get
            Return _AFecha
        End Get
    End Property

    Public ReadOnly Property Fecha() As Date
        Get
            Return _Fecha
        End Get
    End Property

    Public ReadOnly Property IDSubFamilia() As Integer
        Get
            Return _IDSubFamilia
        End Get
    End Property

    Public ReadOnly Property IDFamilia() As Integer
        Get
            Return _IDFamilia
        End Get
    End Property

#End Region

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click

        Try

            ' _AFecha becomes True only when the box is checked and the editor holds a value.
            ' Otherwise Fecha is left at its default and should be ignored.
            If chkFecha.Checked Then
                If Not IsNothing(dtFecha.EditValue) Then
                    _Fecha = dtFecha.EditValue
                    _AFecha = True
                End If
            End If

            DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub chkFecha_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkFecha.CheckedChanged

        Try

            If Not _Cargando Then
                If chkFecha.Checked Then
                    dtFecha.Enabled = True
                Else
                    dtFecha.Enabled = False
                End If
            End If

        Catch ex As Exception
            MsgBox(ex, Me.Text)
        End Try
    End Sub
End Class
