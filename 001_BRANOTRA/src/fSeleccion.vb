' Dialog that shows the names in a remote FTP directory in a list box and returns the one the user
' picks. The constructor stores the connection settings. The Load handler fetches the name list
' through FTPclient. The accept button or a double-click stores the selected item in Seleccionado
' and closes with OK, while errors are shown in a message box.
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Windows.Forms

Public Class fSeleccion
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

  Private Sub fSeleccion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
    Try
      Dim cliente As New FTPclient(_HostFTP, _UsuarioFTP, _PasswordFTP)
      cliente.CurrentDirectory = _DirectorioTrabajo
      Dim Lista As List(Of String) = cliente.ListDirectory("")
      ' A Nothing list leaves the box empty instead of failing the load.
      If (Not IsNothing(Lista)) Then
        For i As Integer = 0 To Lista.Count - 1
          Me.lbSeleccion.Items.Add(Lista(i))
        Next i
      End If
    Catch ex As Exception
      MsgBox(ex.Message, , Me.Text)
    End Try
  End Sub

  Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
    Try
      If (Not IsNothing(lbSeleccion.SelectedItem)) Then
        ' The selected item is stored as a string, and callers read it through Seleccionado once
        ' DialogResult is OK.
        _Seleccionado = CStr(lbSeleccion.SelectedItem)
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
      Else
        MsgBox("Es necesario selecionar un archivo.", , Me.Text)
      End If
    Catch ex As Exception
      MsgBox(ex.Message, , Me.Text)
    End Try
  End Sub

  Private Sub lbSeleccion_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbSeleccion.DoubleClick
    Try
      ' Double-clicking with nothing selected is silently ignored, whereas the accept button
      ' warns.
      If (Not IsNothing(lbSeleccion.SelectedItem)) Then
        _Seleccionado = CStr(lbSeleccion.SelectedItem)
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
      End If
    Catch ex As Exception
      MsgBox(ex.Message, , Me.Text)
    End Try
  End Sub
End Class
