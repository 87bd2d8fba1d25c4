' Stand-in for Excel (the host program reached through Microsoft.Office.Interop.Excel), written from
' the program's calls; it is not the vendor's code. A workbook keeps its cells in memory, SaveAs
' writes them as tab-separated text (one line a row from A1, a form-feed line naming each sheet
' after the first) and Workbooks.Open reads such a file back. Cell formats (font, borders,
' alignment, widths) are accepted and not written.

Imports System.IO

Namespace Microsoft.Office.Interop.Excel

    Public Enum Constants
        xlCenter
    End Enum

    Public Enum XlBordersIndex
        xlEdgeLeft
        xlEdgeTop
        xlEdgeBottom
        xlEdgeRight
    End Enum

    Public Enum XlLineStyle
        xlContinuous
    End Enum

    Public Class Application
        Public ReadOnly Property Workbooks() As New Workbooks
        Public ReadOnly Property WorksheetFunction() As New WorksheetFunction

        Public Sub Quit()
            ' Quit here only empties the workbook list without saving anything, while Excel's Quit
            ' ends the host program itself.
            Workbooks.Close()
        End Sub
    End Class

    Public Class ApplicationClass
        Inherits Application
    End Class

    Public Class WorksheetFunction
        Public Function CountA(ByVal Arg1 As Range) As Double
            Return Arg1.Celdas().Count
        End Function
    End Class

    Public Class Workbooks
        Private ReadOnly _Libros As New List(Of _Workbook)

        Public Function Add() As _Workbook
            Dim Libro As New _Workbook(Me)
            Libro.Worksheets.Nueva("Hoja1")
            _Libros.Add(Libro)
            Return Libro
        End Function

        ''' <summary>Reads a workbook written by SaveAs (tab-separated text).</summary>
        Public Function Open(ByVal Filename As String) As _Workbook
            Dim Libro As New _Workbook(Me) With {.FullName = Filename}
            Dim Hoja As Worksheet = Libro.Worksheets.Nueva("Hoja1")
            Dim Fila As Integer = 0
            For Each Linea As String In File.ReadAllLines(Filename)
                If Linea.StartsWith(ChrW(12)) Then
                    Hoja = Libro.Worksheets.Nueva(Linea.Substring(1))
                    Fila = 0
                    Continue For
                End If
                Fila += 1
                Dim Campos() As String = Linea.Split(ControlChars.Tab)
                For Col As Integer = 1 To Campos.Length
                    If Campos(Col - 1) <> String.Empty Then Hoja.Celda(Fila, Col) = Campos(Col - 1)
                Next
            Next
            _Libros.Add(Libro)
            Return Libro
        End Function

        Public ReadOnly Property Count() As Integer
            Get
                Return _Libros.Count
            End Get
        End Property

        Public Sub Close()
            _Libros.Clear()
        End Sub

        Friend Sub Quitar(ByVal Libro As _Workbook)
            _Libros.Remove(Libro)
        End Sub
    End Class

    Public Class _Workbook
        Private ReadOnly _Libros As Workbooks
        Public Property FullName() As String
        Public ReadOnly Property Worksheets() As New Sheets

        Friend Sub New(ByVal Libros As Workbooks)
            _Libros = Libros
        End Sub

        Public Sub SaveAs(ByVal Filename As String)
            Using sw As New StreamWriter(Filename, False, System.Text.Encoding.UTF8)
                For i As Integer = 1 To Worksheets.Count
                    If i > 1 Then sw.WriteLine(ChrW(12) & Worksheets(i).Name)
                    Worksheets(i).Escribir(sw)
                Next
            End Using
            FullName = Filename
        End Sub

        Public Sub Close(Optional ByVal SaveChanges As Boolean = False)
            ' When SaveChanges is left out, this stub discards changes; Excel, given no argument,
            ' asks the user whether to save when alerts are on.
            If SaveChanges AndAlso FullName IsNot Nothing Then SaveAs(FullName)
            _Libros.Quitar(Me)
        End Sub
    End Class

    Public Class Sheets
        Private ReadOnly _Hojas As New List(Of Worksheet)

        Default Public ReadOnly Property Item(ByVal Index As Integer) As Worksheet
            Get
                Return _Hojas(Index - 1)
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return _Hojas.Count
            End Get
        End Property

        Friend Function Nueva(ByVal Nombre As String) As Worksheet
            Dim Hoja As New Worksheet With {.Name = Nombre}
            _Hojas.Add(Hoja)
            Return Hoja
        End Function
    End Class

    Public Class Worksheet
        Private Const MaxFilas As Integer = 1048576
        Private Const MaxColumnas As Integer = 16384
        ' Cells that hold a value, by (column, row).
        Private ReadOnly _Celdas As New Dictionary(Of Point, Object)

        Public Property Name() As String

        Friend Property Celda(ByVal Fila As Integer, ByVal Col As Integer) As Object
            Get
                Dim Valor As Object = Nothing
                _Celdas.TryGetValue(New Point(Col, Fila), Valor)
                Return Valor
            End Get
            Set(ByVal value As Object)
                If value Is Nothing OrElse TypeOf value Is DBNull Then
                    _Celdas.Remove(New Point(Col, Fila))
                Else
                    _Celdas(New Point(Col, Fila)) = value
                End If
            End Set
        End Property

        Friend ReadOnly Property Usadas() As IEnumerable(Of Point)
            Get
                Return _Celdas.Keys
            End Get
        End Property

        ''' <summary>Range("B2"), Range("B2:G2"), Range("B4", "K4"): the box that holds both.</summary>
        Public Function Range(ByVal Cell1 As Object, Optional ByVal Cell2 As Object = Nothing) As Range
            ' Only address strings are read here; Excel also accepts Range objects for either
            ' argument, which CStr cannot turn into an address.
            Dim r As Rectangle = Direccion(CStr(Cell1))
            If Cell2 IsNot Nothing Then r = Rectangle.Union(r, Direccion(CStr(Cell2)))
            Return New Range(Me, r.Top, r.Left, r.Bottom - 1, r.Right - 1)
        End Function

        Public ReadOnly Property Cells() As Range
            Get
                Return New Range(Me, 1, 1, MaxFilas, MaxColumnas)
            End Get
        End Property

        ''' <summary>Columns("B:K"): whole columns.</summary>
        Public Function Columns(ByVal Index As String) As Range
            Return Range(Index)
        End Function

        ' "B2" or "B2:G9" or "B:K" as a rectangle of columns (X) and rows (Y).
        Private Shared Function Direccion(ByVal Texto As String) As Rectangle
            Dim Partes() As String = Texto.Split(":"c)
            Dim a As Point = Referencia(Partes(0), 1)
            Dim b As Point = Referencia(Partes(Partes.Length - 1), MaxFilas)
            Return Rectangle.FromLTRB(Math.Min(a.X, b.X), Math.Min(a.Y, b.Y), Math.Max(a.X, b.X) + 1, Math.Max(a.Y, b.Y) + 1)
        End Function

        Private Shared Function Referencia(ByVal Texto As String, ByVal FilaSinNumero As Integer) As Point
            Dim Col As Integer = 0
            Dim i As Integer = 0
            Texto = Texto.Trim.Replace("$", "").ToUpperInvariant
            While i < Texto.Length AndAlso Char.IsLetter(Texto(i))
                Col = Col * 26 + AscW(Texto(i)) - AscW("A"c) + 1
                i += 1
            End While
            Return New Point(Col, If(i < Texto.Length, CInt(Texto.Substring(i)), FilaSinNumero))
        End Function

        Friend Sub Escribir(ByVal sw As TextWriter)
            If _Celdas.Count = 0 Then Return
            Dim UltimaFila As Integer = _Celdas.Keys.Max(Function(p) p.Y)
            Dim UltimaCol As Integer = _Celdas.Keys.Max(Function(p) p.X)
            For Fila As Integer = 1 To UltimaFila
                Dim Campos(UltimaCol - 1) As String
                For Col As Integer = 1 To UltimaCol
                    Campos(Col - 1) = Texto(Celda(Fila, Col))
                Next
                sw.WriteLine(String.Join(ControlChars.Tab, Campos))
            Next
        End Sub

        Private Shared Function Texto(ByVal Valor As Object) As String
            If TypeOf Valor Is Date AndAlso CDate(Valor).TimeOfDay = TimeSpan.Zero Then Return CDate(Valor).ToShortDateString
            Return Convert.ToString(Valor).Replace(ControlChars.Tab, " ").Replace(vbCr, " ").Replace(vbLf, " ")
        End Function
    End Class

    Public Class Range
        Private ReadOnly _Hoja As Worksheet
        Private ReadOnly _Fila1, _Col1, _Fila2, _Col2 As Integer
        Private ReadOnly _Bordes As New Dictionary(Of XlBordersIndex, Border)

        Friend Sub New(ByVal Hoja As Worksheet, ByVal Fila1 As Integer, ByVal Col1 As Integer, ByVal Fila2 As Integer, ByVal Col2 As Integer)
            _Hoja = Hoja
            _Fila1 = Fila1
            _Col1 = Col1
            _Fila2 = Fila2
            _Col2 = Col2
        End Sub

        Public ReadOnly Property Font() As New Font
        Public Property NumberFormat() As Object
        Public Property HorizontalAlignment() As Object

        Public ReadOnly Property Row() As Integer
            Get
                Return _Fila1
            End Get
        End Property

        ''' <summary>Cells(Fila, Col) counts from the range's first cell.</summary>
        Default Public ReadOnly Property Item(ByVal RowIndex As Integer, ByVal ColumnIndex As Integer) As Range
            Get
                Return New Range(_Hoja, _Fila1 + RowIndex - 1, _Col1 + ColumnIndex - 1, _Fila1 + RowIndex - 1, _Col1 + ColumnIndex - 1)
            End Get
        End Property

        ''' <summary>Reads the first cell; writes every cell of the range.</summary>
        Public Property Value() As Object
            Get
                ' Excel returns a two-dimensional array for a range of several cells, but this
                ' getter gives only the first cell's value.
                Return _Hoja.Celda(_Fila1, _Col1)
            End Get
            Set(ByVal value As Object)
                For Fila As Integer = _Fila1 To _Fila2
                    For Col As Integer = _Col1 To _Col2
                        _Hoja.Celda(Fila, Col) = value
                    Next
                Next
            End Set
        End Property

        Public ReadOnly Property Borders(ByVal Index As XlBordersIndex) As Border
            Get
                If Not _Bordes.ContainsKey(Index) Then _Bordes(Index) = New Border
                Return _Bordes(Index)
            End Get
        End Property

        ''' <summary>Keeps the value of the first cell (of each row with Across) and empties the rest.</summary>
        Public Sub Merge(Optional ByVal Across As Boolean = False)
            For Each p As Point In Celdas()
                If p.X <> _Col1 OrElse (p.Y <> _Fila1 AndAlso Not Across) Then _Hoja.Celda(p.Y, p.X) = Nothing
            Next
        End Sub

        ''' <summary>Column widths are not kept in a text file.</summary>
        Public Sub AutoFit()
        End Sub

        ''' <summary>
        ''' The next (SearchDirection 1) or previous (2) cell after After, by rows (SearchOrder 1) or by
        ''' columns (2), whose value is like What (whole value with LookAt 1, part of it with 2);
        ''' Nothing when no cell matches.
        ''' </summary>
        Public Function Find(ByVal What As Object, ByVal After As Range, ByVal LookIn As Object, ByVal LookAt As Object, ByVal SearchOrder As Object, ByVal SearchDirection As Object, ByVal MatchCase As Object) As Range
            ' LookIn is ignored here, so every stored value is searched, whereas Excel uses it to
            ' choose between formulas, values and comments. The pattern goes through VB's Like,
            ' which treats [ ], # and ? as special, while Excel's Find gives special meaning only
            ' to *, ? and ~.
            Dim Patron As String = CStr(What)
            If CInt(LookAt) = 2 Then Patron = "*" & Patron & "*"
            If Not CBool(MatchCase) Then Patron = Patron.ToUpper
            Dim Orden As Func(Of Point, Long) = If(CInt(SearchOrder) = 2, Function(p As Point) CLng(p.X) * 2000000 + p.Y, Function(p As Point) CLng(p.Y) * 20000 + p.X)
            Dim Encontradas As List(Of Point) = Celdas().Where(Function(p) If(CBool(MatchCase), Texto(p), Texto(p).ToUpper) Like Patron).OrderBy(Orden).ToList
            If Encontradas.Count = 0 Then Return Nothing
            Dim Desde As Long = Orden(New Point(After._Col1, After._Fila1))
            Dim p1 As Point
            If CInt(SearchDirection) = 2 Then
                p1 = Encontradas.Where(Function(p) Orden(p) < Desde).DefaultIfEmpty(Encontradas.Last).Last
            Else
                p1 = Encontradas.Where(Function(p) Orden(p) > Desde).DefaultIfEmpty(Encontradas.First).First
            End If
            Return New Range(_Hoja, p1.Y, p1.X, p1.Y, p1.X)
        End Function

        Private Function Texto(ByVal p As Point) As String
            Return Convert.ToString(_Hoja.Celda(p.Y, p.X))
        End Function

        ' The cells of this range that hold a value.
        Friend Function Celdas() As List(Of Point)
            Return _Hoja.Usadas.Where(Function(p) p.Y >= _Fila1 AndAlso p.Y <= _Fila2 AndAlso p.X >= _Col1 AndAlso p.X <= _Col2).ToList
        End Function
    End Class

    Public Class Font
        Public Property Bold() As Object
        Public Property Name() As Object
        Public Property Size() As Object
    End Class

    Public Class Border
        Public Property LineStyle() As Object
    End Class

End Namespace
