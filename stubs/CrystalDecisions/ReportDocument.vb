' Stand-in for the report engine (Crystal Reports renderer), written from the program's calls; it is
' not the vendor's code. A report keeps what the program gives it (data source, parameter values,
' subreports, sections and objects it names) and writes them out as plain text. The .rpt layouts are
' not read: a section, object or subreport exists once the program names it.

Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Inherits System.ComponentModel.Component

        Private _FileName As String
        Friend Nombre As String
        Friend ReadOnly Tablas As New List(Of DataTable)
        Private ReadOnly _ReportDefinition As New ReportDefinition
        Private ReadOnly _DataDefinition As New DataDefinition
        Private ReadOnly _Subreports As New ColeccionInforme(Of ReportDocument)(Function(n) New ReportDocument With {.Nombre = n})
        Private ReadOnly _PrintOptions As New PrintOptions

        Public Overridable Sub Load(ByVal filename As String)
            _FileName = filename
        End Sub

        ''' <summary>
        ''' Unloads the report: its file and data source are let go.
        ''' </summary>
        Public Sub Close()
            _FileName = Nothing
            Tablas.Clear()
        End Sub

        Public Overridable ReadOnly Property FileName() As String
            Get
                Return _FileName
            End Get
        End Property

        Public ReadOnly Property ReportDefinition() As ReportDefinition
            Get
                Return _ReportDefinition
            End Get
        End Property

        Public ReadOnly Property DataDefinition() As DataDefinition
            Get
                Return _DataDefinition
            End Get
        End Property

        Public ReadOnly Property Subreports() As ColeccionInforme(Of ReportDocument)
            Get
                Return _Subreports
            End Get
        End Property

        Public ReadOnly Property PrintOptions() As PrintOptions
            Get
                Return _PrintOptions
            End Get
        End Property

        Public Sub SetDataSource(ByVal dataSet As DataSet)
            Tablas.Clear()
            Tablas.AddRange(dataSet.Tables.Cast(Of DataTable))
        End Sub

        Public Sub SetDataSource(ByVal dataTable As DataTable)
            Tablas.Clear()
            Tablas.Add(dataTable)
        End Sub

        Public Sub SetParameterValue(ByVal name As String, ByVal val As Object)
            _DataDefinition.ParameterFields(name).Value = val
        End Sub

        ''' <summary>
        ''' Writes the report as plain text whatever the format asked: there is no renderer here.
        ''' </summary>
        Public Sub ExportToDisk(ByVal formatType As CrystalDecisions.Shared.ExportFormatType, ByVal fileName As String)
            Dim sb As New System.Text.StringBuilder
            Escribir(sb, "Informe: " & If(Nombre, IO.Path.GetFileName(Me.FileName)))
            IO.File.WriteAllText(fileName, sb.ToString, System.Text.Encoding.UTF8)
        End Sub

        ''' <summary>
        ''' Accepted: no printer is reached from this stand-in, the printer name stays in PrintOptions.
        ''' </summary>
        Public Sub PrintToPrinter(ByVal nCopies As Integer, ByVal collated As Boolean, ByVal startPageN As Integer, ByVal endPageN As Integer)
        End Sub

        Private Sub Escribir(ByVal sb As System.Text.StringBuilder, ByVal titulo As String)
            sb.AppendLine(titulo)
            For Each p As ParameterFieldDefinition In _DataDefinition.ParameterFields
                sb.AppendLine(p.Name & " = " & Celda(p.Value))
            Next
            For Each t As DataTable In Tablas
                sb.AppendLine("Tabla: " & t.TableName)
                sb.AppendLine(String.Join(vbTab, t.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName)))
                For Each r As DataRow In t.Rows
                    If r.RowState <> DataRowState.Deleted Then sb.AppendLine(String.Join(vbTab, r.ItemArray.Select(AddressOf Celda)))
                Next
            Next
            For Each s As ReportDocument In _Subreports
                s.Escribir(sb, "Subinforme: " & s.Nombre)
            Next
        End Sub

        Private Shared Function Celda(ByVal valor As Object) As String
            If TypeOf valor Is Byte() Then Return "(" & CType(valor, Byte()).Length & " bytes)"
            Return Convert.ToString(valor).Replace(vbTab, " ").Replace(vbCr, " ").Replace(vbLf, " ")
        End Function

        ''' <summary>
        ''' The parameter values as a table, for a report that has no rows of its own.
        ''' </summary>
        Friend Function TablaParametros() As DataTable
            Dim t As New DataTable("Parametros")
            t.Columns.Add("Parametro")
            t.Columns.Add("Valor")
            For Each p As ParameterFieldDefinition In _DataDefinition.ParameterFields
                t.Rows.Add(p.Name, Celda(p.Value))
            Next
            Return t
        End Function
    End Class

    Public Class ReportClass
        Inherits ReportDocument

        Public Overridable Property ResourceName() As String

        ''' <summary>A compiled report names its embedded .rpt until a file is loaded.</summary>
        Public Overrides ReadOnly Property FileName() As String
            Get
                Return If(MyBase.FileName, ResourceName)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Items kept by name in the order first named; a name not yet seen gets a new item.
    ''' </summary>
    Public Class ColeccionInforme(Of T)
        Implements IEnumerable(Of T)

        Private ReadOnly _Nombres As New List(Of String)
        Private ReadOnly _Elementos As New List(Of T)
        Private ReadOnly _Crear As Func(Of String, T)

        Friend Sub New(ByVal crear As Func(Of String, T))
            _Crear = crear
        End Sub

        Default Public ReadOnly Property Item(ByVal name As String) As T
            Get
                Dim i As Integer = _Nombres.FindIndex(Function(n) String.Equals(n, name, StringComparison.OrdinalIgnoreCase))
                If i < 0 Then
                    _Nombres.Add(name)
                    _Elementos.Add(_Crear(name))
                    i = _Elementos.Count - 1
                End If
                Return _Elementos(i)
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As T
            Get
                Return _Elementos(index)
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return _Elementos.Count
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator(Of T) Implements IEnumerable(Of T).GetEnumerator
            Return _Elementos.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _Elementos.GetEnumerator()
        End Function
    End Class

    Public Class ReportDefinition
        Public ReadOnly Property Sections() As New ColeccionInforme(Of Section)(Function(n) New Section With {.Name = n})
    End Class

    Public Class Section
        Public Property Name() As String
        Public Property Height() As Integer
        Public ReadOnly Property ReportObjects() As New ColeccionInforme(Of ReportObject)(Function(n) New ReportObject With {.Name = n})
    End Class

    Public Class ReportObject
        Public Property Name() As String
        Public Property Height() As Integer
        Public Property Width() As Integer
    End Class

    Public Class DataDefinition
        Public ReadOnly Property ParameterFields() As New ColeccionInforme(Of ParameterFieldDefinition)(Function(n) New ParameterFieldDefinition With {.Name = n})
    End Class

    Public Class ParameterFieldDefinition
        Implements CrystalDecisions.Shared.IParameterField
        Public Property Name() As String Implements CrystalDecisions.Shared.IParameterField.Name
        Public Property Value() As Object Implements CrystalDecisions.Shared.IParameterField.Value
    End Class

    Public Class PrintOptions
        Public Property PrinterName() As String
    End Class

End Namespace
