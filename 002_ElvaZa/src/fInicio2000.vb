' Windows form that imports data from an Access file chosen by the user into the application, for
' a year picked from a combo box. The import runs on BackgroundWorker1, which calls Traspasar on a
' single shared TraspasoINICIO2000DS instance. That instance raises progress and error events, and
' the form's handlers re-enter themselves on the UI thread through Invoke to update two progress
' bars, the status labels and a text log. The _Errores flag is reset and set in DoWork and then
' read in RunWorkerCompleted to decide whether to show the success message.
Imports EnlaceDatos
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports ElvaZa.Comun
Imports EnlaceDatos.TraspasoINICIO2000DS

Public Class fInicio2000

    ''' <summary>
    ''' WithEvents lets the Handles clauses below bind to this instance's events; the same object
    ''' and connection are reused on every run.
    ''' </summary>
    Private WithEvents oTraspaso As EnlaceDatos.TraspasoINICIO2000DS = New EnlaceDatos.TraspasoINICIO2000DS
    Private _Errores As Boolean = False
    Private Segundos As Int64
    Dim HoraInicio As DateTime
    Dim HoraFin As DateTime

    ''' <summary>
    ''' The three delegate signatures match the handlers they wrap, so each handler can pass itself
    ''' to Invoke with its own arguments.
    ''' </summary>
    Private Delegate Sub ComenzandoMaestroDelegate(ByVal i As Integer, ByVal TotalElementos As Integer, ByVal Arg As String)
    Private Delegate Sub SiguienteElementoDelegate(ByVal Actual As Integer, ByVal Total As Integer)
    Private Delegate Sub LineaLogDelegate(ByVal Linea As String)

    Private Sub fInicio2000_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' The oTraspaso handlers below run on the BackgroundWorker thread and hand their control
            ' updates to the UI thread through Invoke; the cross-thread check stays off for this form.
            CheckForIllegalCrossThreadCalls = False

            pbMaestro.Properties.Minimum = 0
            ' The upper bound of 18 matches the highest index that DameNombreMaestro names,
            ' because the master index itself is used as the bar's value.
            pbMaestro.Properties.Maximum = 18

            ' Lists every year from 2000 through the current year inclusive.
            For i As Integer = 2000 To Date.Today.Year
                Me.cboFecha.Properties.Items.Add(i)
            Next
            cboFecha.Text = "2012"
        Catch ex As Exception
            MsgBox(ex, Text)
        End Try
    End Sub

    Private Sub btnIniciar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIniciar.Click

        Try

            Dim Fichero As OpenFileDialog = New OpenFileDialog

            If Fichero.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' The chosen file path is placed in a Jet 4.0 OLE DB connection string before the
                ' worker starts. If the dialog is cancelled, nothing runs.
                oTraspaso.ActualizaConexion("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + Fichero.FileName)
                ' The trimmed year text is passed as the worker argument. Calling this while the
                ' worker is still busy raises InvalidOperationException, which the Catch below
                ' reports.
                BackgroundWorker1.RunWorkerAsync(Trim(cboFecha.Text))
            End If

        Catch ex As Exception
            MsgBox(ex, Text)
        End Try

    End Sub

    Private Sub oTraspaso_onComenzandoMaestro1(ByVal i As Integer, ByVal TotalElementos As Integer, ByVal Arg As String) Handles oTraspaso.onComenzandoMaestro

        Try
            If InvokeRequired Then
                Invoke(New ComenzandoMaestroDelegate(AddressOf oTraspaso_onComenzandoMaestro1), i, TotalElementos, Arg)
                Return
            End If

            ' Arg is appended only when it is non-empty. For example, i=7 with Arg "X" gives
            ' "Importando Artículos - X".
            lblMaestro.Text = "Importando " & DameNombreMaestro(i) & IIf(Arg <> String.Empty, " - " & Arg, String.Empty)
            pbMaestro.EditValue = i
            ' Resets the per-item bar for the new master, so the Actual values from
            ' onSiguienteElemento fall within 0 to TotalElementos.
            pbEstado.Properties.Minimum = 0
            pbEstado.Properties.Maximum = TotalElementos

        Catch ex As Exception
            MsgBox(ex, Text)
        End Try

    End Sub

    Private Sub oTraspaso_onSiguienteElemento(ByVal Actual As Integer, ByVal Total As Integer) Handles oTraspaso.onSiguienteElemento

        Try
            If InvokeRequired Then
                Invoke(New SiguienteElementoDelegate(AddressOf oTraspaso_onSiguienteElemento), Actual, Total)
                Return
            End If

            lblEstado.Text = "Traspasando " & Actual & " de " & Total
            pbEstado.EditValue = Actual

        Catch ex As Exception
            MsgBox(ex, Text)
        End Try

    End Sub

    Private Sub oTraspaso_onMuestraError(ByVal Texto As String) Handles oTraspaso.onMuestraError

        Try
            ' No Invoke is needed here, because AñadeLineaLog marshals to the UI thread itself.
            AñadeLineaLog(Texto)
        Catch ex As Exception
            MsgBox(ex, Text)
        End Try

    End Sub

    Private Sub AñadeLineaLog(ByVal Linea As String)

        Try
            If InvokeRequired Then
                Invoke(New LineaLogDelegate(AddressOf AñadeLineaLog), Linea)
                Return
            End If
            ' A log that is empty or only whitespace is replaced instead of appended to. Later
            ' calls with "" therefore add a blank separator line.
            If Trim(txtLog.Text) <> String.Empty Then
                txtLog.Text &= ControlChars.NewLine & Linea
            Else
                txtLog.Text = Linea
            End If
            ' Moving the caret to the end and scrolling keeps the newest line in view.
            txtLog.SelectionStart = txtLog.Text.Length
            txtLog.ScrollToCaret()
        Catch ex As Exception
            Throw ex
        End Try

    End Sub

    Private Function DameNombreMaestro(ByVal i As Integer) As String

        Try

            Select Case i
                Case 0
                    Return "Zonas"
                Case 1
                    Return "Bancos"
                Case 2
                    Return "Familias"
                Case 3
                    Return "Formas de Pago - Cobros"
                Case 4
                    Return "Formas de Pago - Pagos"
                Case 5
                    Return "Clientes"
                Case 6
                    Return "Proveedores"
                Case 7
                    Return "Artículos"
                Case 8
                    Return "Albaranes Venta"
                Case 9
                    Return "Importes Albaranes Venta"
                Case 10
                    Return "Facturas Venta"
                Case 11
                    Return "Importes Facturas Venta"
                Case 12
                    Return "Albaranes Compra"
                Case 13
                    Return "Importes Albaranes Compra"
                Case 14
                    Return "Facturas Compra"
                Case 15
                    Return "Importes Facturas Compra"
                Case 16
                    Return "Movimientos de Almacen"
                Case 17
                    Return "Tarifas de Venta"
                Case 18
                    Return "Tarifas de Compra"
                ' Any index outside 0 to 18 yields an empty name, so the label shows only
                ' "Importando ".
                Case Else
                    Return String.Empty
            End Select

        Catch ex As Exception
            Throw ex
        End Try

    End Function

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork

        Try
            HoraInicio = Date.Now
            AñadeLineaLog("Hora de Inicio: " & HoraInicio)
            AñadeLineaLog("")
            ' The flag is cleared at the start of each run. Because DoWork catches its own
            ' exceptions, e.Error stays Nothing, and this flag is the only signal of failure that
            ' RunWorkerCompleted sees.
            _Errores = False
            ' CInt throws if the combo text is not numeric; the Catch then marks the run as
            ' failed.
            oTraspaso.Traspasar(CInt(Trim(CStr(e.Argument))))
        Catch ex As Exception
            _Errores = True
            MsgBox(ex, Text)
        End Try

    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted

        Try
            HoraFin = Date.Now
            AñadeLineaLog("Hora de Fin: " & HoraFin)
            AñadeLineaLog("")

            ' The end time is always logged, but the success message appears only when DoWork
            ' finished without an exception.
            If Not _Errores Then
                MsgBox("Traspaso realizado correctamente.", , Text)
            End If

        Catch ex As Exception
            MsgBox(ex, Text)
        End Try

    End Sub

    Private Sub Hora()
        Try

            Dim Horas As Integer
            Dim Minutos As Integer
            Dim Segundos2 As Integer

            With Me


                ' Splits the running second count into hours, minutes and seconds. For example,
                ' 3725 gives 1 hour, a remainder of 125, then 2 minutes and 5 seconds, shown as
                ' "01:02:05".
                Horas = CInt(Segundos \ 3600)
                Segundos2 = CInt(Segundos Mod 3600)
                Minutos = Segundos2 \ 60
                Segundos2 = (Segundos2 Mod 60)

                lblDuracion.Text = Horas.ToString.PadLeft(2, "0"c) & ":" & _
                                   Minutos.ToString.PadLeft(2, "0"c) & ":" & _
                                   Segundos2.ToString.PadLeft(2, "0"c)

                ' The count is advanced after being displayed, so each call shows the value from
                ' before the increment.
                Segundos = Segundos + 1

            End With

        Catch ex As Exception
            MsgBox(ex, Text)
        End Try
    End Sub

End Class
