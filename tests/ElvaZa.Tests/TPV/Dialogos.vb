' Answers the modal windows the program opens while a test clicks through a form: a WinForms timer of the test's
' own thread, which the dialog's message loop runs, finds the dialog and does what the test asked. Any other modal
' window (a message box nobody asked for) is closed and its text kept, so that a failure shows instead of a hang.
Namespace TPVTests

    Public Class Dialogos
        Implements IDisposable

        Private ReadOnly Pendientes As New Queue(Of KeyValuePair(Of String, Action(Of Form)))
        Public ReadOnly Mensajes As New List(Of String)
        Private WithEvents Reloj As New Timer With {.Interval = 50}

        Public Sub New()
            Reloj.Start()
        End Sub

        ''' <summary>
        ''' The next modal window whose type is named Tipo gets Accion (it must close it).
        ''' </summary>
        Public Sub Responder(Tipo As String, Accion As Action(Of Form))
            Pendientes.Enqueue(New KeyValuePair(Of String, Action(Of Form))(Tipo, Accion))
        End Sub

        Public ReadOnly Property SinResponder As Integer
            Get
                Return Pendientes.Count
            End Get
        End Property

        Private Sub Reloj_Tick(sender As Object, e As EventArgs) Handles Reloj.Tick
            For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
                If Not f.Visible OrElse Not f.Modal Then Continue For
                If Pendientes.Count > 0 AndAlso Pendientes.Peek.Key = f.GetType.Name Then
                    ' Taken off first: the answer may open the next dialog, whose loop runs this timer again.
                    Pendientes.Dequeue.Value.Invoke(f)
                Else
                    Dim Texto As Reflection.FieldInfo = f.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                    Mensajes.Add(If(Texto Is Nothing, f.GetType.Name & " " & f.Text, f.Text & ": " & CStr(Texto.GetValue(f))))
                    f.Close()
                End If
            Next
        End Sub

        ''' <summary>
        ''' fMantenimiento's choice: the row whose Columna is Clave, then Aceptar.
        ''' </summary>
        Public Shared Sub Elegir(f As Form, Columna As String, Clave As Integer)
            Dim Rejilla As DataGridView = CType(f.Controls.Find("dgSeleccion", True)(0), DataGridView)
            Rejilla.ClearSelection()
            For Each Fila As DataGridViewRow In Rejilla.Rows
                If CInt(CType(Fila.DataBoundItem, DataRowView)(Columna)) = Clave Then
                    Rejilla.CurrentCell = Fila.Cells.Cast(Of DataGridViewCell).First(Function(c) c.Visible)
                    Fila.Selected = True
                End If
            Next
            Pulsar(f, "tsbAceptar")
        End Sub

        ''' <summary>
        ''' Clicks a button, tool strip button or menu entry of a form by its name.
        ''' </summary>
        Public Shared Sub Pulsar(f As Form, Nombre As String)
            Dim Botones As Control() = f.Controls.Find(Nombre, True)
            If Botones.Length > 0 Then
                CType(Botones(0), Button).PerformClick()
            Else
                Todos(f).OfType(Of ToolStrip).SelectMany(Function(b) Elementos(b.Items)).Single(Function(i) i.Name = Nombre).PerformClick()
            End If
        End Sub

        Private Shared Function Elementos(Lista As ToolStripItemCollection) As IEnumerable(Of ToolStripItem)
            Return Lista.Cast(Of ToolStripItem).SelectMany(Function(i) {i}.Concat(If(TypeOf i Is ToolStripDropDownItem, Elementos(CType(i, ToolStripDropDownItem).DropDownItems), New ToolStripItem() {})))
        End Function

        Public Shared Function Todos(c As Control) As IEnumerable(Of Control)
            Return c.Controls.Cast(Of Control).SelectMany(Function(h) {h}.Concat(Todos(h)))
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            Reloj.Dispose()
        End Sub
    End Class

End Namespace
