
''' <summary>
''' Dialog that asks how much of a pending amount to settle, on which bank and date, and hands the
''' choice back through read-only properties once it closes with OK. The caller passes the pending
''' amount to the constructor, shows the dialog, and then reads LiquidacionTotal, Importe,
''' SeAnulaResto and IDBanco. Full settlement disables the partial-amount group and makes Importe
''' return the stored pending amount. Partial settlement takes the amount typed in the text box
''' instead.
''' </summary>
Public Class fLiquidarEfecto
    Inherits DevExpress.XtraEditors.XtraForm

    Private _ImportPendiente As Decimal = 0
    ''' <summary>
    ''' Stays True until Load finishes, so the radio change handler ignores the value that Load
    ''' itself sets.
    ''' </summary>
    Private _Cargando As Boolean = True

    Sub New(ByVal ImportePendiente As Decimal)

        ' Llamada necesaria para el Diseñador de Windows Forms.
        InitializeComponent()
        _ImportPendiente = ImportePendiente

    End Sub

    Private Sub fLiquidarEfecto_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            rbLiquidacionTotal.EditValue = True
            GroupBox1.Enabled = False

            ' The box starts with the whole pending amount, so switching to partial settlement
            ' begins from the full figure.
            txtImporte.Text = _ImportPendiente
            chkAnulacionResto.Checked = False

            'Cargamos la tabla de bancos
            BancosDS1.CargarMantenimiento()

            dtFecha.EditValue = Date.Today

            _Cargando = False
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try

    End Sub

    Private Sub rbLiquidacionTotal_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbLiquidacionTotal.EditValueChanged
        Try
            If Not _Cargando Then

                If rbLiquidacionTotal.EditValue = True Then
                    GroupBox1.Enabled = False
                Else
                    GroupBox1.Enabled = True
                End If

            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try

    End Sub

    Public ReadOnly Property LiquidacionTotal() As Boolean
        Get
            Return rbLiquidacionTotal.EditValue
        End Get
    End Property

    Public ReadOnly Property Importe() As Decimal
        Get
            If rbLiquidacionTotal.EditValue = True Then
                Return _ImportPendiente
            Else
                ' The text is converted implicitly to Decimal when it is returned.
                Return txtImporte.Text
            End If
        End Get
    End Property

    Public ReadOnly Property SeAnulaResto() As Boolean
        Get
            If rbLiquidacionTotal.EditValue = True Then
                Return True
            Else
                ' With a pending amount of 150 and "150" typed, this returns True whatever the
                ' checkbox says. With "100" typed, the checkbox decides.
                If txtImporte.Text = _ImportPendiente Then
                    'Si se liquida parcialmente pero se liquida todo el importe marcamos toda la liq. como total (por si cambia la moneda al pasarlo a fija)
                    Return True
                Else
                    Return chkAnulacionResto.Checked
                End If
            End If
        End Get
    End Property

    Public ReadOnly Property IDBanco() As Integer
        Get
            Return cboBanco.EditValue
        End Get
    End Property

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Try

            ' With no bank chosen, the click does nothing and the dialog stays open.
            If Not IsNothing(cboBanco.EditValue) Then
                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()
            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub
End Class
