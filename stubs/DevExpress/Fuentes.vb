' Stand-in for DevExpress WinForms (DevExpress.XtraEditors), not the vendor's code: what its grid, navigator and XtraForm
' make up for in Mono 6.8's BindingSource for ElvaZa's forms, on System.Windows.Forms.
Imports System.ComponentModel

Namespace DevExpress.XtraEditors

    Friend Module Fuentes

        Private Class Tomada
            Inherits Exception
        End Class

        ' AddNew del BindingSource. Si AddingNew devuelve una fila que ya está en la lista (la que el formulario ha
        ' sacado del AddNew de su DataView), el de Mono la añade otra vez y la lista la rechaza ("Cannot add external
        ' objects to this list."): un manejador que corre tras los del formulario toma esa fila y para ahí AddNew.
        Friend Function Anadir(ByVal fuente As BindingSource) As Object
            Dim fila As Object = Nothing
            Dim tomar As AddingNewEventHandler = Sub(s, e)
                                                      If e.NewObject Is Nothing OrElse fuente.IndexOf(e.NewObject) < 0 Then Return
                                                      fila = e.NewObject
                                                      Throw New Tomada
                                                  End Sub
            AddHandler fuente.AddingNew, tomar
            Try
                fila = fuente.AddNew()
            Catch ex As Tomada
            Finally
                RemoveHandler fuente.AddingNew, tomar
            End Try
            fuente.Position = fuente.IndexOf(fila)
            Return fila
        End Function

        ' Un BindingSource sobre una relación de otro (DataSource el de la cabecera, DataMember la relación) solo vuelve
        ' a leer su lista cuando la cabecera lanza CurrentItemChanged, y Mono no lo lanza cuando la cabecera pasa de no
        ' tener filas a tener una ni cuando cambia la clave de su fila (al grabarse una nueva): las líneas se quedan en
        ' una lista vacía que no admite filas nuevas, o en las de la clave de antes. Si la fila actual de la cabecera o
        ' su clave cambian sin ese aviso, la lista del hijo se vuelve a leer como al terminar de iniciarse.
        Friend Sub Seguir(ByVal hijo As BindingSource)
            Dim padre As BindingSource = CType(hijo.DataSource, BindingSource)
            Dim leida As Object() = Lectura(padre, hijo.DataMember)
            AddHandler padre.CurrentItemChanged, Sub(s, e) leida = Lectura(padre, hijo.DataMember)
            AddHandler padre.ListChanged, Sub(s, e)
                                              Dim ahora As Object() = Lectura(padre, hijo.DataMember)
                                              If ahora.SequenceEqual(leida) Then Return
                                              leida = ahora
                                              CType(hijo, ISupportInitialize).BeginInit()
                                              CType(hijo, ISupportInitialize).EndInit()
                                          End Sub
        End Sub

        ' La fila actual de la cabecera y los valores de la clave por la que la relación la une a las líneas.
        Private Function Lectura(ByVal padre As BindingSource, ByVal relacion As String) As Object()
            Dim fila As DataRowView = TryCast(padre.Current, DataRowView)
            If fila Is Nothing OrElse Not fila.Row.Table.ChildRelations.Contains(relacion) Then Return {padre.Current}
            Return New Object() {fila}.Concat(fila.Row.Table.ChildRelations(relacion).ParentColumns.Select(Function(c) fila(c.ColumnName))).ToArray
        End Function

        ' BindingSources de relación a los que están enlazados los controles (editores, rejillas y navegadores) dentro
        ' de uno, con las de relación de las que cuelgan.
        Friend Function DeRelacion(ByVal control As Control) As IEnumerable(Of BindingSource)
            Dim propias As IEnumerable(Of Object) = control.DataBindings.Cast(Of Binding).Select(Function(b) b.DataSource)
            If TypeOf control Is DataGridView Then propias = propias.Concat({CType(control, DataGridView).DataSource})
            If TypeOf control Is DataNavigator Then propias = propias.Concat({CType(control, DataNavigator).DataSource})
            Dim fuentes As New List(Of BindingSource)
            For Each fuente As BindingSource In propias.OfType(Of BindingSource)
                Do While TypeOf fuente.DataSource Is BindingSource AndAlso fuente.DataMember <> ""
                    fuentes.Add(fuente)
                    fuente = CType(fuente.DataSource, BindingSource)
                Loop
            Next
            Return fuentes.Concat(control.Controls.Cast(Of Control).SelectMany(Function(c) DeRelacion(c)))
        End Function
    End Module

    Partial Public Class XtraForm

        ' Al cargarse el formulario, antes de su propio Load, cada BindingSource de relación de sus controles sigue a su cabecera.
        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            For Each fuente As BindingSource In DeRelacion(Me).Distinct.ToList
                Seguir(fuente)
            Next
            MyBase.OnLoad(e)
        End Sub
    End Class

End Namespace
