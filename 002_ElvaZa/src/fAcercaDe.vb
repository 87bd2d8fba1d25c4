Public NotInheritable Class fAcercaDe
    ''' <summary>
    ''' Title falls back to the assembly file name when the assembly has no title.
    ''' </summary>
    Private Sub fAcercaDe_Load(ByVal sender As Object, _
                               ByVal e As EventArgs) _
                               Handles MyBase.Load

        'Establecemos el nombre del producto y la versión
        Dim Title As String = If(My.Application.Info.Title <> "", _
                                  My.Application.Info.Title, _
                                  System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName))
        Me.Text = String.Format("Acerca de {0}", Title)

        ' Replaces the designer text with the assembly version, e.g. 1.0.0.0.
        Me.lblProductoVersion.Text = String.Format("Elvaza - Versión {0}", _
                                                    My.Application.Info.Version.ToString)

    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, _
                               ByVal e As System.EventArgs)
        Me.Close()
    End Sub

End Class
