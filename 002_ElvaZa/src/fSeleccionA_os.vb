''' <summary>
''' Shows a checklist of years and returns the years the user checked. On load it lists every year
''' from 1950 to fifty years after the current one, selects the current year and creates an empty
''' result list. Accept copies the checked years into that list and closes with OK, or shows a
''' warning if nothing is checked.
''' </summary>
Public Class fSeleccionAños

    Private _Años As ArrayList

#Region "Eventos"
    Private Sub fSeleccionAños_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim i As Integer
            For i = 1950 To Now.Year + 50
                chkAños.Items.Add(i)
            Next
            ' The index is the year minus 1950 because the list starts at 1950 and goes up by one;
            ' this only highlights the item and does not check it.
            chkAños.SelectedItem = chkAños.Items.Item(Now.Year - 1950)
            _Años = New ArrayList
        Catch ex As Exception
            comun.MsgBox(ex, Me.Text)
        End Try
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        Try
            If chkAños.CheckedItems.Count > 0 Then
                Dim i As Integer
                For i = 0 To chkAños.CheckedItems.Count - 1
                    _Años.Add(chkAños.CheckedItems.Item(i))
                Next
                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()
            Else
                MsgBox("Debe seleccionar al menos un año.", MsgBoxStyle.OkOnly, Me.Text)
            End If
        Catch ex As Exception
            Comun.MsgBox(ex, Me.Text)
        End Try
    End Sub
#End Region

#Region "Propiedades"
    Public ReadOnly Property Años() As ArrayList
        Get
            Return _Años
        End Get
    End Property
#End Region
End Class
