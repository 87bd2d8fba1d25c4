' The program as it is started by hand: ElvaZa.exe's own Main (My.MyApplication, fLogin as startup form) run in an
' application domain of its own, where it is the entry assembly (Application.ProductVersion is its own). A watcher
' thread plays the user: every few tenths of a second it posts the test's step to the program's UI thread.
Imports System.Reflection
Imports System.Threading

Namespace ElvaZaTests

    Friend NotInheritable Class Programa

        ' Runs the program until it ends, with Datos readable inside through AppDomain.GetData; Usuario (a Shared Sub of
        ' the test) starts the user inside with Vigilar. Returns what the user noted with Anota (name -> lines).
        Public Shared Function Ejecutar(Usuario As CrossAppDomainDelegate, Datos As Dictionary(Of String, String)) As Dictionary(Of String, String())
            Dim Carpeta As String = Path.GetDirectoryName(GetType(Programa).Assembly.Location)
            ' As start.sh, on the Spanish system of the program's users: the domain takes its culture from LANG.
            Dim Idioma As String = Environment.GetEnvironmentVariable("LANG")
            Environment.SetEnvironmentVariable("LANG", "es_ES.UTF-8")
            Dim Dominio As AppDomain = AppDomain.CreateDomain("ElvaZa", Nothing, New AppDomainSetup With {.ApplicationBase = Carpeta})
            Try
                For Each Dato In Datos
                    Dominio.SetData(Dato.Key, Dato.Value)
                Next
                Dominio.SetData("Notas", New String() {})
                Dominio.DoCallBack(Usuario)
                Dominio.ExecuteAssembly(Path.Combine(Carpeta, "ElvaZa.exe"))
                Dim Notas As New Dictionary(Of String, String())
                For Each Nombre As String In CType(Dominio.GetData("Notas"), String())
                    Notas(Nombre) = CType(Dominio.GetData("Nota:" & Nombre), String())
                Next
                Return Notas
            Finally
                AppDomain.Unload(Dominio)
                Environment.SetEnvironmentVariable("LANG", Idioma)
            End Try
        End Function

        ' Inside the program: Paso runs on the UI thread until it returns True (then the program is closed), for at most
        ' Segundos. It also runs inside the modal windows the program opens.
        Public Shared Sub Vigilar(Paso As Func(Of Boolean), Optional Segundos As Integer = 120)
            Dim Hecho As Boolean = False
            Dim Pendiente As Boolean = False
            Dim Hilo As New Thread(Sub()
                                       Dim Limite As Date = Date.Now.AddSeconds(Segundos)
                                       Do Until Hecho OrElse Date.Now > Limite
                                           Thread.Sleep(150)
                                           Dim Alguna As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault()
                                           If Alguna Is Nothing OrElse Pendiente Then Continue Do
                                           Pendiente = True
                                           ' No context flows from this thread: the step runs with the program's own culture.
                                           Using ExecutionContext.SuppressFlow()
                                               Try
                                                   Alguna.BeginInvoke(New Action(Sub()
                                                                                     Pendiente = False
                                                                                     If Not Hecho AndAlso Paso() Then Hecho = True
                                                                                 End Sub))
                                               Catch ex As InvalidOperationException
                                                   Pendiente = False
                                               End Try
                                           End Using
                                       Loop
                                       If Not Hecho Then Anota("Tiempo", "agotado")
                                       Dim Ultima As Form = Application.OpenForms.Cast(Of Form).FirstOrDefault()
                                       If Ultima IsNot Nothing Then Ultima.BeginInvoke(New Action(AddressOf Application.Exit))
                                   End Sub)
            Hilo.IsBackground = True
            Hilo.Start()
        End Sub

        Public Shared Sub Anota(Nombre As String, Linea As String)
            Dim Nombres As New List(Of String)(CType(AppDomain.CurrentDomain.GetData("Notas"), String()))
            If Not Nombres.Contains(Nombre) Then Nombres.Add(Nombre)
            AppDomain.CurrentDomain.SetData("Notas", Nombres.ToArray())
            Dim Lineas As New List(Of String)(If(CType(AppDomain.CurrentDomain.GetData("Nota:" & Nombre), String()), New String() {}))
            Lineas.Add(Linea)
            AppDomain.CurrentDomain.SetData("Nota:" & Nombre, Lineas.ToArray())
        End Sub

        ' True while a modal window (a message box or a dialog) is open; Ventana is the innermost one once it has been on
        ' screen for a step, as the user sees it, else Nothing.
        Private Shared ReadOnly Vistas As New HashSet(Of Form)
        Public Shared Function HayModal(ByRef Ventana As Form) As Boolean
            Ventana = Application.OpenForms.Cast(Of Form).Where(Function(f) f.Modal AndAlso f.Visible).LastOrDefault()
            If Ventana Is Nothing Then Return False
            If Vistas.Add(Ventana) Then Ventana = Nothing
            Return True
        End Function

        ' What a window says (a message box draws its text itself: it is read from the box's own field).
        Public Shared Function Texto(Ventana As Form) As String
            Dim Campo As FieldInfo = Ventana.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            Return If(Campo Is Nothing, Ventana.Text, CStr(Campo.GetValue(Ventana)))
        End Function

    End Class

End Namespace
