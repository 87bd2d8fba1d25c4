''' <summary>
''' Selection of the document listings and exports: a date range or some years, optionally
''' customers (or suppliers) and a range of document codes, and the options of the report. An
''' empty list or code means no filter.
''' </summary>
Public Class fSeleccionDatosFacturacion

    Public Enum SeleccionFechasAños
        Fechas
        Años
    End Enum

    ''' <summary>
    ''' The kind of document listed; Ninguno hides the code range.
    ''' </summary>
    Public Enum Tipo
        Ninguno
        Pedido
        Albaran
        Factura
    End Enum

    ''' <summary>
    ''' Decides whether linkSujetos opens customers (Ventas) or suppliers (any other value).
    ''' </summary>
    Private _ComprasVentas As fSeleccionDatosListados.SeleccionComprasVentas
    ''' <summary>
    ''' Written only in btnAceptar_Click. Until then both hold Date's default, 1 January 0001.
    ''' </summary>
    Private _Desde, _Hasta As Date
    ''' <summary>
    ''' Cleared and refilled from chkAños on each Aceptar click, including clicks that fail
    ''' validation.
    ''' </summary>
    Private _Años As New ArrayList
    ''' <summary>
    ''' Replaced by the list returned from the picker each time linkSujetos is used.
    ''' </summary>
    Private _Sujetos As New ArrayList

    ''' <summary>
    ''' MostrarSinDesglose, MostrarPrevisualizar and MostrarBI show the option check boxes of the
    ''' report they name.
    ''' </summary>
    Public Sub New(ByVal Desde As Date, ByVal Hasta As Date, ByVal FiltroFechasAños As fSeleccionDatosListados.SeleccionFechasAños, ByVal ComprasVentas As fSeleccionDatosListados.SeleccionComprasVentas, _
                   ByVal MostrarSinDesglose As Boolean, ByVal MostrarPrevisualizar As Boolean, ByVal TipoDocumento As Tipo, ByVal MostrarBI As Boolean)
        InitializeComponent()
        _ComprasVentas = ComprasVentas
        ' The editors start on the caller's range. These values reach Desde and Hasta only after
        ' Aceptar.
        dtDesde.EditValue = Desde
        dtHasta.EditValue = Hasta
        ' The years of the given range start ticked.
        For i As Integer = 2000 To Math.Max(Date.Today.Year, Hasta.Year)
            ' Years run from 2000 up to the later of this year and Hasta's year. For example,
            ' Desde 2021-03-01, Hasta 2022-06-30 and today in 2024 give 2000 to 2024, with 2021
            ' and 2022 ticked.
            chkAños.Items.Add(i, i >= Desde.Year And i <= Hasta.Year)
        Next
        ' Stored as Integer. FiltroFechasAños turns it back into the enum with CType.
        rgFechasAños.EditValue = CInt(FiltroFechasAños)
        ' For purchases only the link caption changes here; _ComprasVentas decides which list
        ' opens.
        If ComprasVentas = fSeleccionDatosListados.SeleccionComprasVentas.Compras Then linkSujetos.EditValue = "Proveedores"
        chkSinDesglose.Visible = MostrarSinDesglose
        chkPrevisualizar.Visible = MostrarPrevisualizar
        chkMostrarBI.Visible = MostrarBI
        ' The label and both code boxes share one visibility, so the code range is either fully
        ' shown or fully hidden.
        LabelControl4.Visible = (TipoDocumento <> Tipo.Ninguno)
        txtCodigoDesde.Visible = LabelControl4.Visible
        txtCodigoHasta.Visible = LabelControl4.Visible
        ' Called directly so the date editors and year list start in the right enabled state,
        ' whether or not setting rgFechasAños raised a change event.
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

    Public ReadOnly Property FiltroFechasAños() As fSeleccionDatosListados.SeleccionFechasAños
        Get
            Return CType(rgFechasAños.EditValue, fSeleccionDatosListados.SeleccionFechasAños)
        End Get
    End Property

    Public ReadOnly Property CodigoDesde() As String
        Get
            ' Trimmed, so a code made only of spaces becomes an empty string.
            Return Trim(txtCodigoDesde.Text)
        End Get
    End Property

    Public ReadOnly Property CodigoHasta() As String
        Get
            Return Trim(txtCodigoHasta.Text)
        End Get
    End Property

    ''' <summary>
    ''' True shows the documents on screen instead of printing them on the dot-matrix printer.
    ''' </summary>
    Public ReadOnly Property Previsualizar() As Boolean
        Get
            Return chkPrevisualizar.Checked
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
        ' Only one of the two filters is editable at a time: the dates in Fechas mode, the year
        ' list in Años mode.
        dtDesde.Enabled = (FiltroFechasAños = fSeleccionDatosListados.SeleccionFechasAños.Fechas)
        dtHasta.Enabled = dtDesde.Enabled
        chkAños.Enabled = Not dtDesde.Enabled
    End Sub

    Private Sub linkSujetos_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkSujetos.OpenLink
        Try
            Dim Nombres As New ArrayList
            If _ComprasVentas = fSeleccionDatosListados.SeleccionComprasVentas.Ventas Then
                Dim DS As New ClientesDS
                DS.CargarMantenimiento()
                ' The returned list replaces _Sujetos outright, so a pick that returns no rows
                ' clears the subject filter.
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
            ' The names are shown comma-separated, for example three IDs give "A, B, C". The IDs
            ' themselves stay in _Sujetos.
            txtSujetos.Text = String.Join(", ", Nombres.ToArray)
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Try
            dtDesde.DoValidate()
            dtHasta.DoValidate()
            ' Years are collected before validation so the Años check below can count them.
            _Años.Clear()
            For Each Año As Object In chkAños.CheckedItems
                _Años.Add(Año)
            Next
            ' And and Or evaluate both sides. Fechas mode needs both dates; Años mode needs at
            ' least one ticked year.
            If FiltroFechasAños = fSeleccionDatosListados.SeleccionFechasAños.Fechas And (IsNothing(dtDesde.EditValue) Or IsNothing(dtHasta.EditValue)) Then
                ' After either message DialogResult is left unset, so the form stays open for
                ' correction.
                MsgBox("Debe indicar las dos fechas.", MsgBoxStyle.OkOnly, Me.Text)
            ElseIf FiltroFechasAños = fSeleccionDatosListados.SeleccionFechasAños.Años And _Años.Count = 0 Then
                MsgBox("Debe seleccionar al menos un año.", MsgBoxStyle.OkOnly, Me.Text)
            Else
                ' Dates are copied whenever the editors hold them, also in Años mode. There Desde
                ' and Hasta keep the constructor's range unless the user cleared an editor.
                If Not IsNothing(dtDesde.EditValue) Then _Desde = CDate(dtDesde.EditValue).Date
                If Not IsNothing(dtHasta.EditValue) Then _Hasta = CDate(dtHasta.EditValue).Date
                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub
#End Region

End Class
