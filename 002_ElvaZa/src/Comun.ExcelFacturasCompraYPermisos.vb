' Writes the purchase-invoice register held in a FacturasCompraDS to a new Excel workbook through
' Office interop, and checks whether the current user holds a permission. The export fills a fixed
' header block, then writes one row per invoice with up to three VAT bases (21, 10 and 4 percent)
' and an optional withholding. It saves to the given path and always closes the workbook and quits
' Excel in its Finally block. The four UsuarioTienePermiso overloads each turn their argument into
' a permission name and ask UsuariosDS about it for the user in EnlaceDatos.Comun.IDUsuario.
Option Explicit On

Imports System.Data
Imports System.Data.OleDb
Imports EnlaceDatos
Imports System.IO
Imports Microsoft.Office
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Imports System.Drawing.Printing
Imports System.runtime.InteropServices

Partial Public Class Comun

    ''' <summary>
    ''' Starts its own Excel instance, so a failure at any point still reaches the Finally block,
    ''' which closes the workbook unsaved and quits that instance.
    ''' </summary>
    Public Shared Sub ExportacionExcelFacturasCompra(ByVal Fichero As String, ByVal DS As FacturasCompraDS, ByVal Ejercicio As String)
        Dim libros_trabajo As Microsoft.Office.Interop.Excel._Workbook
        Dim hoja_trabajo As Microsoft.Office.Interop.Excel.Worksheet
        Dim aplicacion As Microsoft.Office.Interop.Excel.Application
        Try
            aplicacion = New Microsoft.Office.Interop.Excel.ApplicationClass
            libros_trabajo = aplicacion.Workbooks.Add
            hoja_trabajo = CType(libros_trabajo.Worksheets(1), Microsoft.Office.Interop.Excel.Worksheet)

            With hoja_trabajo

                .Range("B2").Value = "LIBRO REGISTRO FACTURAS RECIBIDAS"
                .Range("B2").Font.Bold = True
                .Range("B2").Font.Name = "Calibri"
                .Range("B2").Font.Size = 11
                ' Passing True merges each row of the range separately, so the title spans B2 to
                ' G2 as a single cell.
                .Range("B2", "G2").Merge(True)

                .Range("B4").Value = "NIF: " & EmpresaDS.DameCIF
                .Range("B4").Font.Bold = True
                .Range("B4").Font.Name = "Calibri"
                .Range("B4").Font.Size = 11
                .Range("B4", "D4").Merge(True)

                .Range("E4").Value = "Ejercicio: " & Ejercicio
                .Range("E4").Font.Bold = True
                .Range("E4").Font.Name = "Calibri"
                .Range("E4").Font.Size = 11
                .Range("E4", "G4").Merge(True)

                .Range("B5").Value = "Empresa: " & EmpresaDS.DameRazonSocial
                .Range("B5").Font.Bold = True
                .Range("B5").Font.Name = "Calibri"
                .Range("B5").Font.Size = 11
                .Range("B5", "G5").Merge(True)

                ' These four borders outline the B7:U7 block as a whole; no lines are drawn
                ' between the header cells inside it.
                .Range("B7", "U7").Borders(Microsoft.Office.Interop.Excel.XlBordersIndex.xlEdgeLeft).LineStyle = Microsoft.Office.Interop.Excel.XlLineStyle.xlContinuous
                .Range("B7", "U7").Borders(Microsoft.Office.Interop.Excel.XlBordersIndex.xlEdgeTop).LineStyle = Microsoft.Office.Interop.Excel.XlLineStyle.xlContinuous
                .Range("B7", "U7").Borders(Microsoft.Office.Interop.Excel.XlBordersIndex.xlEdgeBottom).LineStyle = Microsoft.Office.Interop.Excel.XlLineStyle.xlContinuous
                .Range("B7", "U7").Borders(Microsoft.Office.Interop.Excel.XlBordersIndex.xlEdgeRight).LineStyle = Microsoft.Office.Interop.Excel.XlLineStyle.xlContinuous
                .Range("B7", "U7").Font.Bold = True
                .Range("B7", "U7").Font.Name = "Calibri"
                .Range("B7", "U7").Font.Size = 11

                .Range("B7").Value = "Registro"
                .Range("C7").Value = "Serie"
                .Range("D7").Value = "Nº Factura"
                .Range("E7").Value = "Fecha"
                .Range("F7").Value = "CIF/DNI"
                .Range("G7").Value = "Proveedor"
                .Range("H7").Value = "Concepto"
                .Range("I7").Value = "Imp. Factura"

                .Range("J7").Value = "Base Impon.1"
                .Range("K7").Value = "IVA 21%"
                .Range("L7").Value = "Cuota IVA 21"

                .Range("M7").Value = "Base Reten."
                .Range("N7").Value = "% Retenc."
                .Range("O7").Value = "Cuota Ret."

                .Range("P7").Value = "Base Impon.2"
                .Range("Q7").Value = "IVA 10%"
                .Range("R7").Value = "Cuota IVA 10"

                .Range("S7").Value = "Base Impon.3"
                .Range("T7").Value = "IVA 4%"
                .Range("U7").Value = "Cuota IVA 4"

                ' The range ends one row past the last invoice row: with 3 invoices, data fills
                ' rows 8 to 10 but the font is set on B8:U11.
                .Range("B8", "U" & CStr(DS.Facturas_Compra.Count + 8)).Font.Name = "Calibri"
                .Range("B8", "U" & CStr(DS.Facturas_Compra.Count + 8)).Font.Size = 11
                Dim registrosIVA() As DataRow
                Dim registrosIVA10() As DataRow
                Dim registrosIVA4() As DataRow
                ' Invoice n goes to sheet row n + 8, so the first invoice sits on row 8, directly
                ' under the header row 7.
                For n As Integer = 0 To DS.Facturas_Compra.Count - 1
                    ' The text format is set before the value so that Excel stores the value as
                    ' text and does not convert it to a number, which keeps any leading zeros.
                    .Range("D" & CStr(n + 8)).NumberFormat = "@"
                    .Range("D" & CStr(n + 8)).Value = DS.Facturas_Compra(n).CodigoProveedor
                    .Range("E" & CStr(n + 8)).Value = DS.Facturas_Compra(n).Fecha
                    .Range("F" & CStr(n + 8)).Value = DS.Facturas_Compra(n).CIF
                    .Range("G" & CStr(n + 8)).Value = DS.Facturas_Compra(n).RazonSocial
                    .Range("H" & CStr(n + 8)).Value = DS.Facturas_Compra(n).Param1
                    .Range("I" & CStr(n + 8)).Value = DS.Facturas_Compra(n).TempImporteTotal
                    ' The filter expression is built from the invoice ID and a fixed rate. Only
                    ' the first matching base is written, so if an invoice has two bases at 21
                    ' percent, just one of them appears.
                    registrosIVA = DS.Bases_Imponibles.Select("FacturaCompraID=" & DS.Facturas_Compra(n).IDFacturaCompra & " AND IVA=21")
                    If registrosIVA.Length > 0 Then
                        .Range("J" & CStr(n + 8)).Value = CType(registrosIVA(0), FacturasCompraDS.Bases_ImponiblesRow).BaseImponible
                        .Range("K" & CStr(n + 8)).Value = CType(registrosIVA(0), FacturasCompraDS.Bases_ImponiblesRow).IVA
                        .Range("L" & CStr(n + 8)).Value = CType(registrosIVA(0), FacturasCompraDS.Bases_ImponiblesRow).ImporteIVA
                    End If
                    ' When the withholding percentage is zero, columns M to O are left blank for
                    ' that row.
                    If DS.Facturas_Compra(n).Retencion <> 0 Then
                        .Range("M" & CStr(n + 8)).Value = DS.Facturas_Compra(n).BaseRetencion
                        .Range("N" & CStr(n + 8)).Value = DS.Facturas_Compra(n).Retencion
                        .Range("O" & CStr(n + 8)).Value = DS.Facturas_Compra(n).TempCuota
                    End If
                    ' The 10 percent and 4 percent lookups follow the same pattern as the 21
                    ' percent one, filling columns P to R and S to U.
                    registrosIVA10 = DS.Bases_Imponibles.Select("FacturaCompraID=" & DS.Facturas_Compra(n).IDFacturaCompra & " AND IVA=10")
                    If registrosIVA10.Length > 0 Then
                        .Range("P" & CStr(n + 8)).Value = CType(registrosIVA10(0), FacturasCompraDS.Bases_ImponiblesRow).BaseImponible
                        .Range("Q" & CStr(n + 8)).Value = CType(registrosIVA10(0), FacturasCompraDS.Bases_ImponiblesRow).IVA
                        .Range("R" & CStr(n + 8)).Value = CType(registrosIVA10(0), FacturasCompraDS.Bases_ImponiblesRow).ImporteIVA
                    End If
                    registrosIVA4 = DS.Bases_Imponibles.Select("FacturaCompraID=" & DS.Facturas_Compra(n).IDFacturaCompra & " AND IVA=4")
                    If registrosIVA4.Length > 0 Then
                        .Range("S" & CStr(n + 8)).Value = CType(registrosIVA4(0), FacturasCompraDS.Bases_ImponiblesRow).BaseImponible
                        .Range("T" & CStr(n + 8)).Value = CType(registrosIVA4(0), FacturasCompraDS.Bases_ImponiblesRow).IVA
                        .Range("U" & CStr(n + 8)).Value = CType(registrosIVA4(0), FacturasCompraDS.Bases_ImponiblesRow).ImporteIVA
                    End If
                Next

                ' Autofit runs after every row is written, so column widths reflect the data as
                ' well as the headers.
                .Columns("B:U").autofit()
            End With
            ' SaveAs fails if the target folder does not exist, so the folder is created first.
            If Not Directory.Exists(Path.GetDirectoryName(Fichero)) Then
                Directory.CreateDirectory(Path.GetDirectoryName(Fichero))
            End If
            libros_trabajo.SaveAs(Fichero)
        Catch ex As Exception
            Throw ex
        Finally
            ' Close(False) discards any unsaved changes without prompting, so a workbook left
            ' half-built by an exception is not saved.
            If libros_trabajo IsNot Nothing Then
                libros_trabajo.Close(False)
                NAR(libros_trabajo)
            End If
            ' Closing the remaining workbooks and calling Quit ends the Excel instance started
            ' above, so no hidden Excel process is left running after each export.
            If aplicacion IsNot Nothing Then
                aplicacion.Workbooks.Close()
                NAR(aplicacion.Workbooks)
                aplicacion.Quit()
                NAR(aplicacion)
            End If
            ' Forces a garbage collection after every interop object has been closed and handed to
            ' NAR.
            GC.Collect()
        End Try
    End Sub

    ' USUARIOS'''''''''''''''''''''''''''''''''''
    Public Shared Function UsuarioTienePermiso(ByRef Formulario As Form) As Object
        ' The form is turned into a permission name by DameNombrePermiso, and that name is checked
        ' for the user in EnlaceDatos.Comun.IDUsuario. The result is returned unchanged as Object.
        Try
            Return UsuariosDS.UsuarioTienePermiso(EnlaceDatos.Comun.IDUsuario, DameNombrePermiso(Formulario))
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' This overload does the same check as the form version, but the permission name is taken from
    ''' a maintenance entity.
    ''' </summary>
    Public Shared Function UsuarioTienePermiso(ByRef Entidad As IMantenimiento) As Object
        Try
            Return UsuariosDS.UsuarioTienePermiso(EnlaceDatos.Comun.IDUsuario, DameNombrePermiso(Entidad))
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' This overload does the same check, but the permission name is taken from a Crystal Reports
    ''' document.
    ''' </summary>
    Public Shared Function UsuarioTienePermiso(ByRef Report As ReportDocument) As Object
        Try
            Return UsuariosDS.UsuarioTienePermiso(EnlaceDatos.Comun.IDUsuario, DameNombrePermiso(Report))
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' The string is used directly as the permission name, with no lookup through
    ''' DameNombrePermiso.
    ''' </summary>
    Public Shared Function UsuarioTienePermiso(ByRef Permiso As String) As Object
        Try
            Return UsuariosDS.UsuarioTienePermiso(EnlaceDatos.Comun.IDUsuario, Permiso)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

End Class
