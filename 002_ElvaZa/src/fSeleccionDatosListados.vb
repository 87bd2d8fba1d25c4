''' <summary>
''' Selection of the general sales/purchases listings: a date range or some years, and optionally
''' customers (or suppliers), articles and subfamilies, with the grouping of the report. Empty lists
''' mean no filter.
''' </summary>
Public Class fSeleccionDatosListados

    Public Enum SeleccionFechasAños
        Fechas
        Años
    End Enum

    Public Enum SeleccionComprasVentas
        Compras
        Ventas
    End Enum

    Public Enum AgrupacionDatos
        Clientes
        Articulos
    End Enum

    ''' <summary>
    ''' Ventas opens the customer list in linkSujetos; Compras opens the supplier list.
    ''' </summary>
    Private _ComprasVentas As SeleccionComprasVentas
    ''' <summary>
    ''' Set only by a successful Aceptar. Read Desde and Hasta after DialogResult is OK.
    ''' </summary>
    Private _Desde, _Hasta As Date
    Private _Años As New ArrayList
    ''' <summary>
    ''' Each of these three lists is swapped for the picker's result when its link is used, so a
    ''' caller holding an earlier reference keeps the old list.
    ''' </summary>
    Private _Sujetos As New ArrayList
    Private _Articulos As New ArrayList
    Private _SubFamilias As New ArrayList

    ''' <summary>
    ''' MostrarAgrupacion shows the choice of grouping; hidden, the report groups by customer.
    ''' </summary>
    Public Sub New(ByVal Desde As Date, ByVal Hasta As Date, ByVal FiltroFechasAños As SeleccionFechasAños, ByVal ComprasVentas As SeleccionComprasVentas, ByVal MostrarAgrupacion As Boolean)
        InitializeComponent()
        _ComprasVentas = ComprasVentas
        ' The caller's range fills the editors and decides which years start ticked below.
        dtDesde.EditValue = Desde
        dtHasta.EditValue = Hasta
        ' The years of the given range start ticked.
        For i As Integer = 2000 To Math.Max(Date.Today.Year, Hasta.Year)
            ' The upper bound is the later of the current year and Hasta.Year, so a range ending
            ' in a future year still lists that year. With Hasta in 2030 and today in 2025, the
            ' list runs 2000 to 2030.
            chkAños.Items.Add(i, i >= Desde.Year And i <= Hasta.Year)
        Next
        ' Set as Integer. FiltroFechasAños reads it back with CType.
        rgFechasAños.EditValue = CInt(FiltroFechasAños)
        ' Set before the control is hidden, so a hidden grouping still carries a valid value.
        rgAgrupacion.EditValue = CInt(AgrupacionDatos.Clientes)
        rgAgrupacion.Visible = MostrarAgrupacion
        If ComprasVentas = SeleccionComprasVentas.Compras Then linkSujetos.EditValue = "Proveedores"
        ' Applied after rgFechasAños is set so the enabled state matches the starting mode.
        ActivaFechasAños()
    End Sub

#Region "Propiedades"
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

    Public ReadOnly Property Años() As ArrayList
        Get
            Return _Años
        End Get
    End Property

    ''' <summary>
    ''' IDs of customers (sales) or suppliers (purchases).
    ''' </summary>
    Public ReadOnly Property Sujetos() As ArrayList
        Get
            Return _Sujetos
        End Get
    End Property

    Public ReadOnly Property Articulos() As ArrayList
        Get
            Return _Articulos
        End Get
    End Property

    Public ReadOnly Property SubFamilias() As ArrayList
        Get
            Return _SubFamilias
        End Get
    End Property

    Public ReadOnly Property FiltroFechasAños() As SeleccionFechasAños
        Get
            ' CType relies on the radio group holding the enum's integer values, which the
            ' constructor writes with CInt.
            Return CType(rgFechasAños.EditValue, SeleccionFechasAños)
        End Get
    End Property

    Public ReadOnly Property Agrupacion() As AgrupacionDatos
        Get
            Return CType(rgAgrupacion.EditValue, AgrupacionDatos)
        End Get
    End Property
#End Region

#Region "Eventos"
    Private Sub rgFechasAños_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rgFechasAños.EditValueChanged
        Try
            ActivaFechasAños()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub ActivaFechasAños()
        ' Dates and years are exclusive inputs: exactly one of them is enabled.
        dtDesde.Enabled = (FiltroFechasAños = SeleccionFechasAños.Fechas)
        dtHasta.Enabled = dtDesde.Enabled
        chkAños.Enabled = Not dtDesde.Enabled
    End Sub

    Private Sub linkSujetos_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkSujetos.OpenLink
        Try
            Dim Nombres As New ArrayList
            If _ComprasVentas = SeleccionComprasVentas.Ventas Then
                Dim DS As New ClientesDS
                DS.CargarMantenimiento()
                ' _Sujetos is replaced by whatever the picker returns, so an empty result clears
                ' the subject filter.
                _Sujetos = Comun.AbrirMantenimiento(DS, Me.Text, False, True)
                For Each ID As Object In _Sujetos
                    Nombres.Add(ClientesDS.DameNombreComercial(ID))
                Next
            Else
                Dim DS As New ProveedoresDS
                DS.CargarMantenimiento()
                _Sujetos = Comun.AbrirMantenimiento(DS, Me.Text, False, True)
                For Each ID As Object In _Sujetos
                    Nombres.Add(ProveedoresDS.DameNombreComercial(ID))
                Next
            End If
            ' The box shows the trade names joined by ", ", in the order of the returned IDs.
            txtSujetos.Text = String.Join(", ", Nombres.ToArray)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub linkArticulos_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkArticulos.OpenLink
        Try
            Dim DS As New ArticulosDS
            Dim Nombres As New ArrayList
            DS.CargarMantenimiento()
            ' Articles are named by description rather than trade name. Otherwise this follows the
            ' same replace-and-show steps as the subject picker.
            _Articulos = Comun.AbrirMantenimiento(DS, Me.Text, False, True)
            For Each ID As Object In _Articulos
                Nombres.Add(ArticulosDS.DameDescripcion(ID))
            Next
            txtArticulos.Text = String.Join(", ", Nombres.ToArray)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub linkSubFamilias_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkSubFamilias.OpenLink
        Try
            Dim DS As New FamiliasDS
            Dim Nombres As New ArrayList
            DS.CargarMantenimiento()
            ' FamiliasDS is the dataset opened, and each returned ID is described through
            ' DameDescripcionSubFamilia.
            _SubFamilias = Comun.AbrirMantenimiento(DS, Me.Text, False, True)
            For Each ID As Object In _SubFamilias
                Nombres.Add(FamiliasDS.DameDescripcionSubFamilia(ID))
            Next
            txtSubFamilias.Text = String.Join(", ", Nombres.ToArray)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Try
            ' DoValidate pushes text still being edited into EditValue before the emptiness checks
            ' read it.
            dtDesde.DoValidate()
            dtHasta.DoValidate()
            ' Cleared first so repeated clicks do not pile up years. The list is refilled from the
            ' ticked items in either mode.
            _Años.Clear()
            For Each Año As Object In chkAños.CheckedItems
                _Años.Add(Año)
            Next
            ' For example, Fechas mode with Hasta cleared shows the two-dates message, and Años
            ' mode with nothing ticked shows the one-year message. Neither closes the form.
            If FiltroFechasAños = SeleccionFechasAños.Fechas And (IsNothing(dtDesde.EditValue) Or IsNothing(dtHasta.EditValue)) Then
                MsgBox("Debe indicar las dos fechas.", MsgBoxStyle.OkOnly, Me.Text)
            ElseIf FiltroFechasAños = SeleccionFechasAños.Años And _Años.Count = 0 Then
                MsgBox("Debe seleccionar al menos un año.", MsgBoxStyle.OkOnly, Me.Text)
            Else
                ' Each date is taken only if present and is truncated to midnight. An empty editor
                ' leaves the previous field value.
                If Not IsNothing(dtDesde.EditValue) Then _Desde = CDate(dtDesde.EditValue).Date
                If Not IsNothing(dtHasta.EditValue) Then _Hasta = CDate(dtHasta.EditValue).Date
                ' DialogResult is set before Close so the ShowDialog caller sees OK and can then
                ' read the properties.
                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub
#End Region

End Class
