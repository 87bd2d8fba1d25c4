' Dialog that lists a remote FTP directory in detail and lets the user pick one entry. The
' constructor only stores the host, user, password and working directory. The Load handler
' connects with FTPclient and adds one row per entry to the Ficheros table of DsFTP1. The accept
' button or a double-click copies the FileName cell of the chosen row into Seleccionado and closes
' with OK. Cancel leaves Seleccionado unset, so callers should check DialogResult first. Failures
' appear in a message box instead of propagating.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Public Class fListadoFTP
  Private _HostFTP As String
  Private _UsuarioFTP As String
  Private _PasswordFTP As String
  Private _DirectorioTrabajo As String
  Private _Seleccionado As String

  Public ReadOnly Property Seleccionado() As String
    Get
      Return _Seleccionado
    End Get
  End Property

  Public Sub New(ByVal Titulo As String, ByVal HostFTP As String, ByVal UsuarioFTP As String, ByVal PasswordFTP As String, ByVal DirectorioTrabajo As String)
    InitializeComponent()
    Me.Text = Titulo

    _HostFTP = HostFTP
    _UsuarioFTP = UsuarioFTP
    _PasswordFTP = PasswordFTP
    _DirectorioTrabajo = DirectorioTrabajo
  End Sub

  Private Sub fListadoFTP_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
    Try
      Dim cliente As New FTPclient(_HostFTP, _UsuarioFTP, _PasswordFTP)
      cliente.CurrentDirectory = _DirectorioTrabajo

      Dim directory As FTPdirectory = cliente.ListDirectoryDetail("")
      For i As Integer = 0 To directory.Count - 1
        Dim File As FTPfileInfo = directory.Item(i)
        Dim Fila As dsFTP.FicherosRow = DsFTP1.Ficheros.NewFicherosRow()
        Fila.Extension = File.Extension()
        Fila.FileDateTime = File.FileDateTime
        Fila.FileName = File.Filename
        ' Any entry type other than File is labelled as a directory.
        If (File.FileType() = FTPfileInfo.DirectoryEntryTypes.File) Then
          Fila.FileType = "Archivo"
        Else
          Fila.FileType = "Directorio"
        End If
        Dim kb As Decimal
        ' Sizes are divided by 1024, rounded to two decimals and shown in the culture's N format.
        ' For example, 1536 bytes gives 1.5, shown as 1.50 KB where the culture uses a decimal
        ' point. A zero size skips the division and shows 0 KB.
        If (File.Size() <> 0) Then
          kb = CDec(Math.Round(File.Size() / 1024, 2))
          Fila.Size = kb.ToString("N") + " KB"
        Else
          Fila.Size = "0 KB"
        End If
        Fila.FullName = File.FullName()
        Fila.NameOnly = File.NameOnly()
        Fila.Path = File.Path()
        Fila.Permission = File.Permission()
        DsFTP1.Ficheros.AddFicherosRow(Fila)

        File = Nothing
      Next i

    Catch ex As Exception
      MsgBox(ex.Message, , Me.Text)
    End Try

  End Sub

  Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
    Try
      If (dgFicheros.SelectedRows.Count > 0) Then
        ' Only the first selected row counts. Its value in the FileName column is what the caller
        ' reads through Seleccionado after the dialog closes with OK.
        _Seleccionado = dgFicheros.SelectedRows(0).Cells(FileName.Name).Value
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
      Else
        MsgBox("Es necesario selecionar un archivo.", , Me.Text)
      End If
    Catch ex As Exception
      MsgBox(ex.Message, , Me.Text)
    End Try
  End Sub

  Private Sub dgFicheros_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgFicheros.CellDoubleClick
    Try
      ' Unlike the accept button, a double-click with no selected row does nothing and shows no
      ' warning.
      If (dgFicheros.SelectedRows.Count > 0) Then
        _Seleccionado = dgFicheros.SelectedRows(0).Cells(FileName.Name).Value
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
      End If
    Catch ex As Exception
      MsgBox(ex.Message, , Me.Text)
    End Try
  End Sub

  Private Sub btnCancelar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelar.Click
    Me.DialogResult = Windows.Forms.DialogResult.Cancel
    Me.Close()
  End Sub
End Class
