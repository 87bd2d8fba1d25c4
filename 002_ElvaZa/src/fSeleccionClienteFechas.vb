''' <summary>
''' Selection of the paid-effects listing: a customer or supplier (none = all) and an optional due
''' date range; an empty date means no limit on that side.
''' </summary>
Public Class fSeleccionClienteFechas

    ''' <summary>
    ''' Holds -1, the no-subject value, until linkSujeto_OpenLink stores a picked ID. Each change of
    ''' subject type resets it to -1.
    ''' </summary>
    Private _IDSujeto As Integer = -1

    Public ReadOnly Property IDSujeto() As Integer
        Get
            Return _IDSujeto
        End Get
    End Property

    ''' <summary>
    ''' ClientesDS.IDTipoSujeto or ProveedoresDS.IDTipoSujeto.
    ''' </summary>
    Public ReadOnly Property IDTipoSujeto() As Integer
        Get
            ' linkSujeto_OpenLink uses this value to choose between the customer and supplier
            ' lists. The constructor starts it on customers.
            Return CInt(rgTipoSujeto.EditValue)
        End Get
    End Property

    Public ReadOnly Property FiltroDesde() As Boolean
        Get
            ' False when the editor is empty, meaning no lower limit. Read FechaDesde only when
            ' this is True.
            Return Not IsNothing(dtDesde.EditValue)
        End Get
    End Property

    Public ReadOnly Property FechaDesde() As Date
        Get
            ' The time of day is dropped, so 15/03/2024 17:40 yields 15/03/2024 00:00.
            Return CDate(dtDesde.EditValue).Date
        End Get
    End Property

    Public ReadOnly Property FiltroHasta() As Boolean
        Get
            Return Not IsNothing(dtHasta.EditValue)
        End Get
    End Property

    Public ReadOnly Property FechaHasta() As Date
        Get
            ' Truncated to midnight like FechaDesde. Read it only when FiltroHasta is True.
            Return CDate(dtHasta.EditValue).Date
        End Get
    End Property

    Public Sub New()
        InitializeComponent()
        ' Customers are the starting subject type. Any EditValueChanged this raises only resets a
        ' subject that is still empty.
        rgTipoSujeto.EditValue = ClientesDS.IDTipoSujeto
    End Sub

    Private Sub rgTipoSujeto_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rgTipoSujeto.EditValueChanged
        Try
            ' An ID of one subject type means nothing for the other, so the choice is cleared.
            _IDSujeto = -1
            txtSujeto.Text = String.Empty
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub linkSujeto_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles linkSujeto.OpenLink
        Try
            Dim Lista As ArrayList
            ' The customer or supplier dataset is loaded according to the current type and shown
            ' as a picker. Only the first returned ID is used, so a return with several rows still
            ' yields one subject.
            If IDTipoSujeto = ClientesDS.IDTipoSujeto Then
                Dim DS As New ClientesDS
                DS.CargarMantenimiento()
                Lista = Comun.AbrirMantenimiento(DS, Me.Text, False, False)
                If Lista.Count > 0 Then txtSujeto.Text = ClientesDS.DameNombreComercial(Lista(0))
            Else
                Dim DS As New ProveedoresDS
                DS.CargarMantenimiento()
                Lista = Comun.AbrirMantenimiento(DS, Me.Text, False, False)
                If Lista.Count > 0 Then txtSujeto.Text = ProveedoresDS.DameNombreComercial(Lista(0))
            End If
            ' An empty list leaves the previous subject ID and name unchanged.
            If Lista.Count > 0 Then _IDSujeto = CInt(Lista(0))
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Try
            ' DoValidate commits any text still being typed into EditValue, so the Filtro and
            ' Fecha properties read what the user sees. No date or subject is required to accept.
            dtDesde.DoValidate()
            dtHasta.DoValidate()
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

End Class
