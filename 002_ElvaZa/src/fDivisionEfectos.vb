''' <summary>
''' Splits the pending amount of an effect into several new effects, each with its own due date
''' and form. The parts must add up to the amount; EfectosDS.DivideEfectos creates them.
''' </summary>
Public Class fDivisionEfectos

    Private _FormaEfectoID, _SujetoID, _TipoSujetoID As Integer
    Private _Importe As Decimal
    Private _Resultado As New ArrayList

    ''' <summary>
    ''' Only stores the arguments; the controls are filled in Load, once the list of forms is
    ''' loaded.
    ''' </summary>
    Public Sub New(ByVal FormaEfectoID As Integer, ByVal Importe As Decimal, ByVal SujetoID As Integer, ByVal TipoSujetoID As Integer)
        InitializeComponent()
        _FormaEfectoID = FormaEfectoID
        _Importe = Importe
        _SujetoID = SujetoID
        _TipoSujetoID = TipoSujetoID
    End Sub

    Private Sub fDivisionEfectos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            FormasEfectosDS1.Cargar()
            ' Preselects the effect's current form, which needs FormasEfectosDS1 loaded first so
            ' the combo can find that ID.
            cboFormaEfecto.EditValue = _FormaEfectoID
            dtVencimiento.EditValue = Date.Today
            ' Any subject type other than the client type is looked up as a supplier.
            If _TipoSujetoID = ClientesDS.IDTipoSujeto Then
                txtSujeto.Text = ClientesDS.DameNombreComercial(_SujetoID)
            Else
                txtSujeto.Text = ProveedoresDS.DameNombreComercial(_SujetoID)
            End If
            ' With no parts yet, the pending amount equals the whole amount, so the amount box
            ' starts with all of it.
            MuestraPendiente()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' One EfectosDS.DivisionEfectos per part, in the order they were added.
    ''' </summary>
    Public ReadOnly Property Resultado() As ArrayList
        Get
            Return _Resultado
        End Get
    End Property

    ''' <summary>
    ''' Subtracts every part added so far from the amount. Example: 1000 with parts of 300 and 250
    ''' gives 450. The result can go negative, because btnAñadir does not cap a part at what is
    ''' pending.
    ''' </summary>
    Private Function DamePendiente() As Decimal
        Dim Pendiente As Decimal = _Importe
        For Each Division As EfectosDS.DivisionEfectos In _Resultado
            Pendiente -= Division.Importe
        Next
        Return Pendiente
    End Function

    Private Sub MuestraPendiente()
        lblImporte.Text = "Importe: " & FormatNumber(_Importe, 2) & "   Pendiente de dividir: " & FormatNumber(DamePendiente, 2)
        ' Prefills the box with what is still pending, so pressing Añadir without typing covers
        ' the rest.
        txtImporte.EditValue = DamePendiente()
    End Sub

    Private Sub btnAñadir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAñadir.Click
        Try
            ' Commits any text typed in the date editor to EditValue before it is checked.
            dtVencimiento.DoValidate()
            ' Negative amounts pass these checks; only zero is rejected below.
            If IsNothing(dtVencimiento.EditValue) Or IsNothing(cboFormaEfecto.EditValue) Or Not IsNumeric(txtImporte.Text) Then
                MsgBox("Debe indicar el vencimiento, la forma y el importe del efecto.", MsgBoxStyle.OkOnly, Me.Text)
            ElseIf CDec(txtImporte.Text) = 0 Then
                MsgBox("El importe del efecto no puede ser cero.", MsgBoxStyle.OkOnly, Me.Text)
            Else
                Dim Division As EfectosDS.DivisionEfectos
                ' Keeps only the date part, dropping any time of day.
                Division.Vencimiento = CDate(dtVencimiento.EditValue).Date
                Division.IDFormaEfecto = CInt(cboFormaEfecto.EditValue)
                Division.Importe = CDec(txtImporte.Text)
                ' _Resultado and lstEfectos get their items in the same order, so each list row
                ' matches the part at the same index.
                _Resultado.Add(Division)
                lstEfectos.Items.Add(Division.Vencimiento.ToShortDateString & "  " & cboFormaEfecto.Text & "  " & FormatNumber(Division.Importe, 2))
                MuestraPendiente()
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub btnBorrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBorrar.Click
        Try
            ' Parts cannot be removed one by one; both lists are emptied together so they stay in
            ' step.
            _Resultado.Clear()
            lstEfectos.Items.Clear()
            MuestraPendiente()
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Try
            ' Exact Decimal comparison with no tolerance. Example: 100 split into 33.33, 33.33 and
            ' 33.34 leaves 0 and is accepted. A negative pending amount also blocks.
            If DamePendiente() <> 0 Then
                MsgBox("Los importes de los efectos deben sumar " & FormatNumber(_Importe, 2) & ".", MsgBoxStyle.OkOnly, Me.Text)
            Else
                ' An OK result is only set here, once the parts add up.
                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

End Class
