Imports DevExpress.XtraEditors

Public Class fImportacionArticulos

#Region " ** Inicialización Formulario **"

    ''' <summary>
    ''' Constructor del Formulario de Importación. Por defecto.
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().

    End Sub

    ''' <summary>
    ''' Constructor del Formulario de Importación. Sobrecarga.
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New(ByVal Fichero As String)

        ' Llamada necesaria para el diseñador.
        InitializeComponent()

        ' Agregue cualquier inicialización después de la llamada a InitializeComponent().
        _FicheroInicial = Fichero

    End Sub

    ''' <summary>
    ''' Evento que salta cuando se pulsa sobre el Botón de Seleccionar Fichero.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnFichero_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFichero.Click
        Try

            Dim BuscarDirectorio As New OpenFileDialog
            ' No Filter is set, so any file type can be chosen.
            BuscarDirectorio.DefaultExt = "xml"
            BuscarDirectorio.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)

            If BuscarDirectorio.ShowDialog = DialogResult.OK Then
                If BuscarDirectorio.FileName <> String.Empty Then
                    lblFichero.Text = BuscarDirectorio.FileName
                End If
            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Evento que salta cuando se pulsa sobre el Botón Aceptar.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnAceptar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Try

            ' A path made only of spaces counts as empty and starts nothing.
            If Trim(lblFichero.Text) <> String.Empty Then
                ' RunWorkerAsync throws if the worker is still busy, so a second click during an
                ' import ends in the message of the catch.
                bwImportacion.RunWorkerAsync(Trim(lblFichero.Text))
                txtImportacion.Text = "Realizando Importación..."
            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Evento que salta cuando se abre el formulario.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub fImportacionArticulos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try

            Me.StartPosition = FormStartPosition.CenterScreen

            bwImportacion.WorkerSupportsCancellation = True

            ' With the default constructor the field is Nothing, which VB treats as equal to an
            ' empty string, so the label is left as it is.
            If _FicheroInicial <> String.Empty Then lblFichero.Text = _FicheroInicial

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Evento que salta cuando se está cerrando el formulario.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub fImportacionArticulos_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try

            If bwImportacion.IsBusy Then
                If MsgBox("El proceso de Importación aún no ha terminado." & vbCrLf & "¿Desea salir igualmente?", MsgBoxStyle.OkCancel, Me.Text) = MsgBoxResult.Ok Then
                    ' CancelAsync sets CancellationPending, which the progress handler reads: the
                    ' import stops at its next article, before anything is saved.
                    bwImportacion.CancelAsync()
                Else
                    e.Cancel = True
                End If
            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Método que salta tras cerrar el formulario.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub fImportacionArticulos_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try

            ' Keeps the cross-thread check on for the whole application.
            CheckForIllegalCrossThreadCalls = True

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

#Region " ** Importación **"

    ''' <summary>
    ''' Declaración de las Eventos BackgroundWorker.
    ''' </summary>
    ''' <remarks></remarks>
    Private WithEvents bwImportacion As New System.ComponentModel.BackgroundWorker

    ''' <summary>
    ''' Evento Donde se Efectuará la Importación.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub bwImportacion_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bwImportacion.DoWork
        Try

            Dim Fichero As String = CStr(e.Argument)
            ' Imports whatever the label showed when Aceptar was pressed, so a file chosen with the
            ' button replaces the initial one.
            ArticulosDS1.ImportacionArticulos(Fichero)
            'Actualizamos Fecha de última actualización.
            If _FicheroInicial <> String.Empty AndAlso Fichero = Trim(_FicheroInicial) Then EnlaceDatos.Comun.ActualizaActualizacionTarifas(EnlaceDatos.Comun.StringToFecha(IO.Path.GetFileNameWithoutExtension(_FicheroInicial).Substring(7, 8)))
            ErrorImportacion = False

        Catch ex As Exception When bwImportacion.CancellationPending
            ' The form was closed during the import (the progress handler stopped it, on this
            ' thread or on the form's): it is cancelled, with nothing saved.
            e.Cancel = True
        Catch ex As Exception
            ' Exceptions are caught here, so RunWorkerCompleted never gets one in e.Error. This
            ' flag (or e.Cancelled) is the only way the result reaches it.
            ErrorImportacion = True
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Evento que se saltará al acabar el Proceso de Actualización.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub bwImportacion_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bwImportacion.RunWorkerCompleted
        Try

            ' A cancelled import belongs to a form that is already closed.
            If e.Cancelled Then Exit Sub
            If Not ErrorImportacion Then
                MsgBox("Importación realizada Correctamente", MsgBoxStyle.OkOnly, Me.Text)
                lblProgreso.Text = "Importación realizada Correctamente."
            Else
                lblProgreso.Text = String.Empty
                ' Overwrites any summary already written by onImportacionFinalizada.
                txtImportacion.Text = "Error en la Importación."
            End If

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Event del DataSet de Artículos para Exportación / Importación.
    ''' </summary>
    ''' <param name="Actual"></param>
    ''' <param name="Total"></param>
    ''' <remarks></remarks>
    Private Sub ArticulosDS1_onMovimientoExportacionImportacion(ByVal Actual As Integer, ByVal Total As Integer) Handles ArticulosDS1.onMovimientoExportacionImportacion
        ' Raised for each article before the import saves: once the form is closing, this ends the
        ' import (DoWork takes it as cancelled) instead of reaching the closed form.
        If bwImportacion.CancellationPending Then Throw New OperationCanceledException
        Try

            If Me.InvokeRequired Then
                Me.Invoke(New MovimientoDelegate(AddressOf ArticulosDS1_onMovimientoExportacionImportacion), Actual, Total)
                Return
            End If

            ' The maximum is set before the value so that Actual is never compared with an older,
            ' smaller maximum.
            ProgressBarControl1.Properties.Maximum = Total
            ProgressBarControl1.EditValue = Actual
            ' Actual equal to Total means the rows are done and the data set is saving. With Total
            ' = 0 this shows at once.
            If Actual <> Total Then
                lblProgreso.Text = "Importando Artículos " & Actual & " de " & Total
            Else
                lblProgreso.Text = "Grabando Cambios..."
            End If

        Catch ex As Exception When Not bwImportacion.CancellationPending
            ' Once the form is closing, an error here (the stop above, thrown on the form's thread)
            ' goes on to DoWork, which ends the import as cancelled.
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Event del DataSet de Artículos para Exportación / Importación.
    ''' </summary>
    ''' <param name="numCreados"></param>
    ''' <param name="numModificados"></param>
    ''' <param name="numFamCreadas"></param>
    ''' <param name="numSubFamCreadas"></param>
    ''' <param name="numTarifasCreadas"></param>
    ''' <param name="numTarifasModificadas"></param>
    ''' <remarks></remarks>
    Private Sub ArticulosDS1_onImportacionFinalizada(ByVal numCreados As Integer, ByVal numModificados As Integer, ByVal numFamCreadas As Integer, ByVal numSubFamCreadas As Integer, ByVal numTarifasCreadas As Integer, ByVal numTarifasModificadas As Integer) Handles ArticulosDS1.onImportacionFinalizada
        ' The form closed while the import was saving: the import is done, and there is no form to
        ' show its summary.
        If bwImportacion.CancellationPending Then Return
        Try

            If Me.InvokeRequired Then
                Me.Invoke(New FinalizadaDelegate(AddressOf ArticulosDS1_onImportacionFinalizada), numCreados, numModificados, numFamCreadas, numSubFamCreadas, numTarifasCreadas, numTarifasModificadas)
                Return
            End If

            Dim sb As New Text.StringBuilder
            sb.AppendLine("Importación Finalizada.")
            sb.AppendLine("-----------------------")
            sb.AppendLine()
            sb.AppendLine("Nº Artículos Creados: " & numCreados)
            sb.AppendLine("Nº Artículos Modificados: " & numModificados)
            sb.AppendLine("Nº Familias Creadas: " & numFamCreadas)
            sb.AppendLine("Nº SubFamilias Creadas: " & numSubFamCreadas)
            sb.AppendLine("Nº Tarifas Creadas: " & numTarifasCreadas)
            sb.AppendLine("Nº Tarifas Modificadas: " & numTarifasModificadas)

            txtImportacion.Text = sb.ToString

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    ''' <summary>
    ''' Declaración de Variable Local para Errores en la Exportación / Importación.
    ''' </summary>
    ''' <remarks></remarks>
    Private ErrorImportacion As Boolean = False

    Private Delegate Sub MovimientoDelegate(ByVal Actual As Integer, ByVal Total As Integer)

    Private Delegate Sub FinalizadaDelegate(ByVal numCreados As Integer, ByVal numModificados As Integer, ByVal numFamCreadas As Integer, ByVal numSubFamCreadas As Integer, ByVal numTarifasCreadas As Integer, ByVal numTarifasModificadas As Integer)

    ''' <summary>
    ''' Declaración de Variable Local para Fichero origen.
    ''' </summary>
    ''' <remarks></remarks>
    Private _FicheroInicial As String

#End Region

End Class
