' Cleans and completes the stored bank details of customers, suppliers and banks, saving each set
' and writing a running log into the form. On load the OK button is disabled and a background
' worker is started. Its DoWork handler re-enters itself on the form thread and walks the three
' data sets in turn, moving two progress bars and appending to the log through AñadeLineaLog. For
' each row, account, IBAN and SWIFT values are cleaned, nulls become empty strings, and a missing
' IBAN or SWIFT is derived from an account that passes the check. The Errores field carries a
' failure from DoWork to RunWorkerCompleted, which decides whether to show the success message and
' then re-enables OK.
Imports EnlaceDatos

Public Class fCorreccionCuentas
    ''' <summary>
    ''' Set only by the catch in DoWork and read in RunWorkerCompleted. It is never reset, so it
    ''' describes the single run started by Load.
    ''' </summary>
    Dim Errores As Boolean = False
    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Try
            ' The button only becomes enabled after RunWorkerCompleted, so OK is returned only
            ' once the run has ended.
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub

    Private Sub fCorreccionCuentas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Desactivar la verificación entre Thread (diferentes formularios)
            Form.CheckForIllegalCrossThreadCalls = False

            ' Stays disabled until RunWorkerCompleted, so the dialog cannot be accepted while rows
            ' are still being corrected.
            btnAceptar.Enabled = False

            ' Starts the correction run; DoWork does all the work and RunWorkerCompleted follows
            ' when it returns.
            BackgroundWorker1.RunWorkerAsync()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub

    Private Sub fCorreccionCuentas_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            ' Closing while the worker is busy asks first. Cancel sets e.Cancel and keeps the form
            ' open, while OK lets the form close with the run unfinished.
            If BackgroundWorker1.IsBusy Then
                If MsgBox("El proceso no ha finalizado. ¿Desea salir igualmente?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Cancel Then
                    e.Cancel = True
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub

    Private Sub AñadeLineaLog(ByVal Linea As String)
        Try
            ' Appends on a new line unless the log is blank after trimming, in which case the text
            ' is replaced. Example: from "" adding "A" gives "A", then adding "B" gives "A" + CRLF
            ' + "B", and adding "" after that leaves a trailing empty line.
            If Trim(txtLog.Text) <> String.Empty Then
                txtLog.Text &= vbCrLf & Linea
            Else
                txtLog.Text = Linea
            End If

            ' Moves the caret to the end and scrolls, so the newest line stays visible.
            txtLog.SelectionStart = txtLog.Text.Length
            txtLog.ScrollToCaret()
        Catch ex As Exception
            ' Rethrows to the caller's Try. Inside DoWork this stops the run and sets Errores.
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Invoke is synchronous, so the worker thread waits until the whole correction returns. IsBusy
    ''' therefore stays true for the full run, which is what FormClosing checks.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' The work writes to the form's controls: it runs on the form's thread (Mono's controls fail when touched from another).
        If InvokeRequired Then Invoke(Sub() BackgroundWorker1_DoWork(sender, e)) : Exit Sub
        Try
            AñadeLineaLog("-------------------------------------------------------------------------")
            AñadeLineaLog("Herramienta de Corrección de Cuentas Bancarias")
            AñadeLineaLog("-------------------------------------------------------------------------")
            AñadeLineaLog("")

            AñadeLineaLog("Corrigiendo clientes")
            AñadeLineaLog("")

            Dim dsClientes As New ClientesDS
            dsClientes.CargarMantenimiento()

            lblProceso.Text = "Corrigiendo Clientes"
            ' pbProceso counts phases out of 3: 1 for customers, 2 for suppliers, 3 for banks.
            pbProceso.Properties.Minimum = 0
            pbProceso.Properties.Maximum = 3
            pbProceso.EditValue = 1

            pbEstado.Properties.Minimum = 0
            ' pbEstado runs over row indexes. With 3 rows the maximum is 2, and the label reads
            ' "Revisando Cliente 0 de 2" up to "Revisando Cliente 2 de 2".
            pbEstado.Properties.Maximum = dsClientes.Clientes.Count - 1
            pbEstado.EditValue = 0

            Dim drC As ClientesDS.ClientesRow
            For i As Integer = 0 To dsClientes.Clientes.Count - 1
                drC = dsClientes.Clientes(i)
                lblEstado.Text = "Revisando Cliente " & i & " de " & (dsClientes.Clientes.Count - 1)
                pbEstado.EditValue = i

                Dim RazonSocial As String = String.Empty

                If Not drC.IsRazonSocialNull Then RazonSocial = drC.RazonSocial

                ' A null field becomes an empty string, so the later "= String.Empty" checks and
                ' the DigitoControl call always get a non-null value.
                If Not drC.IsCuentaBancariaNull Then
                    Dim CuentaBanco As String = EnlaceDatos.Comun.EliminaCaracteresRaros(drC.CuentaBancaria)

                    ' The change is logged only when cleaning altered the value and the original
                    ' was not blank. The cleaned value is written back in either case, so a blank
                    ' original is overwritten without a log line.
                    If CuentaBanco <> drC.CuentaBancaria And Trim(drC.CuentaBancaria) <> String.Empty Then
                        AñadeLineaLog("Modificada la cuenta del Cliente " & RazonSocial & " de " & drC.CuentaBancaria & " a " & CuentaBanco)
                    End If

                    drC.CuentaBancaria = CuentaBanco
                Else
                    drC.CuentaBancaria = String.Empty
                End If

                If Not drC.IsIBANNull Then
                    Dim Iban As String = EnlaceDatos.Comun.EliminaCaracteresRaros(drC.IBAN)

                    If Iban <> drC.IBAN And Trim(drC.IBAN) <> String.Empty Then
                        AñadeLineaLog("Modificado el IBAN del Cliente " & RazonSocial & " de " & drC.IBAN & " a " & Iban)
                    End If

                    drC.IBAN = Iban
                Else
                    drC.IBAN = String.Empty
                End If

                If Not drC.IsSWIFTNull Then
                    Dim Swift As String = EnlaceDatos.Comun.EliminaCaracteresRaros(drC.SWIFT)

                    If Swift <> drC.SWIFT And Trim(drC.SWIFT) <> String.Empty Then
                        AñadeLineaLog("Modificado el SWIFT del Cliente " & RazonSocial & " de " & drC.SWIFT & " a " & Swift)
                    End If

                    drC.SWIFT = Swift
                Else
                    drC.SWIFT = String.Empty
                End If

                ' IBAN and SWIFT are derived only when the cleaned account passes DigitoControl.
                ' An existing IBAN or SWIFT is never replaced here; they are only filled when
                ' empty.
                If BRANOTRA.Comun.DigitoControl(drC.CuentaBancaria) Then
                    If drC.IBAN = String.Empty Then
                        Dim IBAN As String = BRANOTRA.Comun.DameIBAN(drC.CuentaBancaria)
                        AñadeLineaLog("Añadido el IBAN del Cliente " & RazonSocial & " IBAN: " & IBAN)
                        drC.IBAN = IBAN
                    End If

                    If drC.SWIFT = String.Empty Then
                        Dim BIC As String = EnlaceDatos.Comun.DameBIC(drC.CuentaBancaria)
                        ' If DameBIC returns a blank value, SWIFT stays empty and the log asks the
                        ' user to check with the bank. The row is still updated.
                        If Trim(BIC) <> String.Empty Then
                            AñadeLineaLog("Añadido el SWIFT del Cliente " & RazonSocial & " SWIFT: " & BIC)
                            drC.SWIFT = BIC
                        Else
                            AñadeLineaLog("No ha sido posible conseguir el SWIFT para el Cliente " & RazonSocial & ". Consulte con la entidad financiera.")
                        End If
                    End If
                End If

                drC = Nothing

                ' For customers, Actualizar runs inside the loop, once per row, each time with -1
                ' cast to DataViewRowState. Suppliers and banks call it once after their loops.
                dsClientes.Actualizar(CType(-1, DataViewRowState))
            Next

            AñadeLineaLog("")
            AñadeLineaLog("Actualizando Clientes")
            AñadeLineaLog("")

            AñadeLineaLog("Corrigiendo Proveedores")
            AñadeLineaLog("")

            Dim dsProveedores As New ProveedoresDS
            dsProveedores.CargarMantenimiento()

            lblProceso.Text = "Corrigiendo Proveedores"
            pbProceso.EditValue = 2

            pbEstado.Properties.Minimum = 0
            pbEstado.Properties.Maximum = dsProveedores.Proveedores.Count - 1
            pbEstado.EditValue = 0

            Dim drP As ProveedoresDS.ProveedoresRow
            For i As Integer = 0 To dsProveedores.Proveedores.Count - 1
                drP = dsProveedores.Proveedores(i)
                lblEstado.Text = "Revisando Proveedor " & i & " de " & (dsProveedores.Proveedores.Count - 1)
                pbEstado.EditValue = i

                Dim NombreComercial As String = String.Empty

                ' Same per-row steps as for customers, but the log identifies each supplier by
                ' NombreComercial instead of RazonSocial.
                If Not drP.IsNombreComercialNull Then NombreComercial = drP.NombreComercial

                If Not drP.IsCuentaBancariaNull Then
                    Dim CuentaBanco As String = EnlaceDatos.Comun.EliminaCaracteresRaros(drP.CuentaBancaria)

                    If CuentaBanco <> drP.CuentaBancaria And Trim(drP.CuentaBancaria) <> String.Empty Then
                        AñadeLineaLog("Modificada la cuenta del Proveedor " & NombreComercial & " de " & drP.CuentaBancaria & " a " & CuentaBanco)
                    End If

                    drP.CuentaBancaria = CuentaBanco
                Else
                    drP.CuentaBancaria = String.Empty
                End If

                If Not drP.IsIBANNull Then
                    Dim Iban As String = EnlaceDatos.Comun.EliminaCaracteresRaros(drP.IBAN)

                    If Iban <> drP.IBAN And Trim(drP.IBAN) <> String.Empty Then
                        AñadeLineaLog("Modificado el IBAN del Proveedor " & NombreComercial & " de " & drP.IBAN & " a " & Iban)
                    End If

                    drP.IBAN = Iban
                Else
                    drP.IBAN = String.Empty
                End If

                If Not drP.IsSWIFTNull Then
                    Dim Swift As String = EnlaceDatos.Comun.EliminaCaracteresRaros(drP.SWIFT)

                    If Swift <> drP.SWIFT And Trim(drP.SWIFT) <> String.Empty Then
                        AñadeLineaLog("Modificado el SWIFT del Proveedor " & NombreComercial & " de " & drP.SWIFT & " a " & Swift)
                    End If

                    drP.SWIFT = Swift
                Else
                    drP.SWIFT = String.Empty
                End If

                If BRANOTRA.Comun.DigitoControl(drP.CuentaBancaria) Then
                    If drP.IBAN = String.Empty Then
                        Dim IBAN As String = BRANOTRA.Comun.DameIBAN(drP.CuentaBancaria)
                        AñadeLineaLog("Añadido el IBAN del Proveedor " & NombreComercial & " IBAN: " & IBAN)
                        drP.IBAN = IBAN
                    End If

                    If drP.SWIFT = String.Empty Then
                        Dim BIC As String = EnlaceDatos.Comun.DameBIC(drP.CuentaBancaria)
                        If Trim(BIC) <> String.Empty Then
                            AñadeLineaLog("Añadido el SWIFT del Proveedor " & NombreComercial & " SWIFT: " & BIC)
                            drP.SWIFT = BIC
                        Else
                            AñadeLineaLog("No ha sido posible conseguir el SWIFT para el Proveedor " & NombreComercial & ". Consulte con la entidad financiera.")
                        End If
                    End If
                End If

                drP = Nothing
            Next

            AñadeLineaLog("")
            AñadeLineaLog("Actualizando Proveedores")
            AñadeLineaLog("")

            ' A single update call covers all supplier rows corrected in the loop above.
            dsProveedores.Actualizar(CType(-1, DataViewRowState))

            AñadeLineaLog("Corrigiendo Bancos")
            AñadeLineaLog("")

            Dim dsBancos As New BancosDS
            dsBancos.CargarMantenimiento()

            lblProceso.Text = "Corrigiendo Bancos"
            pbProceso.EditValue = 3

            pbEstado.Properties.Minimum = 0
            pbEstado.Properties.Maximum = dsBancos.Bancos.Count - 1
            pbEstado.EditValue = 0

            Dim drB As BancosDS.BancosRow
            For i As Integer = 0 To dsBancos.Bancos.Count - 1
                drB = dsBancos.Bancos(i)
                lblEstado.Text = "Revisando Banco " & i & " de " & (dsBancos.Bancos.Count - 1)
                pbEstado.EditValue = i

                Dim Nombre As String = String.Empty

                ' Banks are identified in the log by Nombre. Only the account and IBAN are
                ' cleaned; bank rows get no SWIFT cleaning or derivation.
                If Not drB.IsNombreNull Then Nombre = drB.Nombre

                If Not drB.IsCuentaBancariaNull Then
                    Dim CuentaBanco As String = EnlaceDatos.Comun.EliminaCaracteresRaros(drB.CuentaBancaria)

                    If CuentaBanco <> drB.CuentaBancaria And Trim(drB.CuentaBancaria) <> String.Empty Then
                        AñadeLineaLog("Modificada la cuenta del Banco " & Nombre & " de " & drB.CuentaBancaria & " a " & CuentaBanco)
                    End If

                    drB.CuentaBancaria = CuentaBanco
                Else
                    drB.CuentaBancaria = String.Empty
                End If

                If Not drB.IsIBANNull Then
                    Dim Iban As String = EnlaceDatos.Comun.EliminaCaracteresRaros(drB.IBAN)

                    If Iban <> drB.IBAN And Trim(drB.IBAN) <> String.Empty Then
                        AñadeLineaLog("Modificado el IBAN del Banco " & Nombre & " de " & drB.IBAN & " a " & Iban)
                    End If

                    drB.IBAN = Iban
                Else
                    drB.IBAN = String.Empty
                End If

                ' Only a missing IBAN is derived here, under the same DigitoControl condition as
                ' for customers and suppliers.
                If BRANOTRA.Comun.DigitoControl(drB.CuentaBancaria) Then
                    If drB.IBAN = String.Empty Then
                        Dim IBAN As String = BRANOTRA.Comun.DameIBAN(drB.CuentaBancaria)
                        AñadeLineaLog("Añadido el IBAN del Banco " & Nombre & " IBAN: " & IBAN)
                        drB.IBAN = IBAN
                    End If
                End If

                drB = Nothing

            Next

            AñadeLineaLog("")
            AñadeLineaLog("Actualizando Bancos")
            AñadeLineaLog("")

            ' A single update call covers all bank rows, after every row has been corrected.
            dsBancos.Actualizar(CType(-1, DataViewRowState))

            AñadeLineaLog("----------------------------------------------------------------")
            AñadeLineaLog("Proceso de Corrección completado")
            AñadeLineaLog("----------------------------------------------------------------")
            AñadeLineaLog("")

        Catch ex As Exception
            ' Any exception ends the run at that step, so later phases are not run. The message is
            ' shown here, and Errores makes RunWorkerCompleted skip its success message.
            Errores = True
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Try
            ' The success message appears only when DoWork did not set Errores. OK is enabled in
            ' both cases, so the user can always close the dialog after the run.
            If Errores = False Then
                AñadeLineaLog("")
                MsgBox("Proceso finalizado correctamente.", MsgBoxStyle.OkOnly, Me.Text)
            End If

            btnAceptar.Enabled = True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub
End Class
