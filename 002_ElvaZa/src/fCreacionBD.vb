' Lets the user create an empty database or skip that step and close the form. On success, the
' localhost connection string is saved to the installation's configuration file and set as the
' shared connection string. Events raised by the maintenance object are shown to the user as
' messages.
Imports EnlaceDatos
Imports DevExpress.XtraEditors
Imports System.Drawing
Imports System.Windows.Forms
Public Class fCreacionBD

    ''' <summary>
    ''' WithEvents is needed for the Handles clauses below to receive this object's events.
    ''' </summary>
    Private WithEvents oMantenimientoBD As New MantenimientoBD


#Region " Creacion de la Base de Datos "

    ''' <summary>
    ''' Closes without creating anything, so the current connection settings stay as they are.
    ''' </summary>
    Private Sub btnContinuarEjecucion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContinuarEjecucion.Click
        Try
            Me.Close()

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub btnCreacionBD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreacionBD.Click
        Try
            ' If this throws, the catch below runs and neither the configuration file nor the
            ' shared connection string is changed.
            oMantenimientoBD.CreacionBD(String.Empty)
            BRANOTRA.GestionXML.AsignaValorNodo(Comun.DameRutaInstalacion(), "Configuracion.agi", _
                                               "Configuracion", "CadenaConexion", MantenimientoBD.CadenaConexionLocalhost)
            ' The file is written first and then the in-memory value is set, so both point at the
            ' same localhost database.
            EnlaceDatos.Comun.CadenaConexion = MantenimientoBD.CadenaConexionLocalhost

            MsgBox("Base de Datos creada correctamente.", MsgBoxStyle.OkOnly, Me.Text)
            Me.Close()

        Catch ex As Exception
            MsgBox(ex.Message & vbNewLine & _
                    "No ha sido posible crear una Base de Datos vacía." & vbNewLine & _
                    "Póngase en contacto con el servicio técnico de Nortesoft.", MsgBoxStyle.OkOnly, Me.Text)
        End Try
    End Sub

#End Region


    Public Sub New()
        InitializeComponent()
        ' Set after InitializeComponent so the designer's start position is overridden.
        Me.StartPosition = FormStartPosition.CenterScreen
    End Sub


#Region " Mensajes informativos "

    Private Sub oMantenimientoBD_onErrorInstanciaNoEncontrada() Handles oMantenimientoBD.onErrorInstanciaNoEncontrada
        Try
            MsgBox("No se ha encontrado ninguna instancia de Base de Datos donde poder crear una Base de Datos Vacía." & vbNewLine & _
                   "Póngase en contacto con el servicio técnico de Nortesoft.", MsgBoxStyle.OkOnly, Me.Text)

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub oMantenimientoBD_onErrorYaExisteBD() Handles oMantenimientoBD.onErrorYaExisteBD
        Try
            MsgBox("Ya existe una Base de Datos en el ordenador. No será necesario crear otra.", MsgBoxStyle.OkOnly, Me.Text)

        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

#End Region

End Class
