' Exports sales invoices from a FacturasVentaDS to a new Excel workbook through Office Interop,
' then saves it to the given file path. The single shared method writes a company header (rows 2
' to 5) and a column header row (row 7). It then writes one data row per invoice from row 8,
' filling each invoice's tax bases at 21%, 10% and 4% by looking them up in the Bases_Imponibles
' table. The Finally block closes the workbook and quits Excel whether or not the export
' succeeded.
Imports System.IO
Imports EnlaceDatos
Imports System.Security.Cryptography
Imports System.Drawing.Imaging
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.ToolBar

Partial Public Class Comun

#Region "Exportación Excel"

    ''' <summary>
    ''' DS must hold the invoices and their Bases_Imponibles rows, linked by FacturaVentaID.
    ''' Ejercicio only appears as text in the sheet header and does not filter the invoices.
    ''' </summary>
    Public Shared Sub ExportacionExcelFacturasVenta(ByVal Fichero As String, ByVal DS As FacturasVentaDS, ByVal Ejercicio As String)

        ' These locals start as Nothing, so if Excel cannot be started or the workbook cannot be
        ' added, the IsNot Nothing checks in Finally skip cleanup for whatever was never created.
        Dim oXls As Microsoft.Office.Interop.Excel.Application
        Dim oWB As Microsoft.Office.Interop.Excel._Workbook
        Dim oSheet As Microsoft.Office.Interop.Excel.Worksheet
        Dim i As Integer
        Dim rows() As DataRow

        Dim registrosIVA10() As DataRow
        Dim registrosIVA4() As DataRow

        Try

            ' Iniciar una nueva instancia de Excel
            oXls = New Microsoft.Office.Interop.Excel.Application
            ' Añadir libro
            oWB = oXls.Workbooks.Add
            ' Añadir hoja
            oSheet = oWB.Worksheets(1)
            ' Asignar formato deseado
            With oSheet

                .Range("B2").Value = "LIBRO REGISTRO FACTURAS ENVIADAS"
                .Range("B2").Font.Bold = True
                .Range("B2").Font.Name = "Calibri"
                .Range("B2").Font.Size = 11
                ' The merge comes after the value is set; B2 is the top-left cell of B2:G2, so its
                ' text is kept as the merged cell's content.
                .Range("B2:G2").Merge()

                .Range("B4").Value = "NIF: " & EmpresaDS.DameCIF()
                .Range("B4").Font.Bold = True
                .Range("B4").Font.Name = "Calibri"
                .Range("B4").Font.Size = 11
                .Range("B4:D4").Merge()

                .Range("E4").Value = "Ejercicio: " & Ejercicio
                .Range("E4").Font.Bold = True
                .Range("E4").Font.Name = "Calibri"
                .Range("E4").Font.Size = 11
                .Range("E4:G4").Merge()

                .Range("B5").Value = "Empresa: " & EmpresaDS.DameRazonSocial()
                .Range("B5").Font.Bold = True
                .Range("B5").Font.Name = "Calibri"
                .Range("B5").Font.Size = 11
                .Range("B5:G5").Merge()

                ' Rellenar enunciados
                .Range("B7:R7").Borders(Microsoft.Office.Interop.Excel.XlBordersIndex.xlEdgeLeft).LineStyle = Microsoft.Office.Interop.Excel.XlLineStyle.xlContinuous
                .Range("B7:R7").Borders(Microsoft.Office.Interop.Excel.XlBordersIndex.xlEdgeTop).LineStyle = Microsoft.Office.Interop.Excel.XlLineStyle.xlContinuous
                .Range("B7:R7").Borders(Microsoft.Office.Interop.Excel.XlBordersIndex.xlEdgeBottom).LineStyle = Microsoft.Office.Interop.Excel.XlLineStyle.xlContinuous
                .Range("B7:R7").Borders(Microsoft.Office.Interop.Excel.XlBordersIndex.xlEdgeRight).LineStyle = Microsoft.Office.Interop.Excel.XlLineStyle.xlContinuous

                .Range("B7:R7").Font.Bold = True
                .Range("B7:R7").Font.Name = "Calibri"
                .Range("B7:R7").Font.Size = 11

                .Range("B7").Value = "Registro"
                .Range("C7").Value = "Serie"
                .Range("D7").Value = "Nº Factura"
                .Range("E7").Value = "Fecha"
                .Range("F7").Value = "CIF/DNI"
                .Range("G7").Value = "Cliente"
                .Range("H7").Value = "Concepto"
                .Range("I7").Value = "Imp. Factura"
                .Range("J7").Value = "Base Impon.1"
                .Range("K7").Value = "IVA 21%"
                .Range("L7").Value = "Cuota IVA 21"
                .Range("M7").Value = "Base Impon.2"
                .Range("N7").Value = "IVA 10%"
                .Range("O7").Value = "Cuota IVA 10"
                .Range("P7").Value = "Base Impon.3"
                .Range("Q7").Value = "IVA 4%"
                .Range("R7").Value = "Cuota IVA 4"

                ' Rellenar datos
                .Range("B8:R" & DS.Facturas_Venta.Count + 8).Font.Name = "Calibri"
                .Range("B8:R" & DS.Facturas_Venta.Count + 8).Font.Size = 11


                For i = 0 To DS.Facturas_Venta.Count - 1

                    ' Invoice i is written to row i + 8: invoice 0 goes to row 8 and invoice 5 to
                    ' row 13. Columns B and C are not filled here.
                    .Range("D" & i + 8).Value = DS.Facturas_Venta(i).Codigo
                    .Range("E" & i + 8).Value = DS.Facturas_Venta(i).Fecha
                    .Range("F" & i + 8).Value = DS.Facturas_Venta(i).CIF
                    .Range("G" & i + 8).Value = DS.Facturas_Venta(i).RazonSocial
                    .Range("H" & i + 8).Value = DS.Facturas_Venta(i).Param1
                    .Range("I" & i + 8).Value = DS.Facturas_Venta(i).TempImporteTotal

                    ' The filter is built by concatenating the invoice ID, so ID 42 gives
                    ' "FacturaVentaID=42 AND IVA=21". Only the first matching row is written, so
                    ' an invoice with two 21% bases shows just one of them.
                    rows = DS.Bases_Imponibles.Select("FacturaVentaID=" & DS.Facturas_Venta(i).IDFacturaVenta & " AND IVA=21")
                    ' With no 21% base, columns J to L stay empty for that row.
                    If rows.Length > 0 Then
                        .Range("J" & i + 8).Value = DirectCast(rows(0), EnlaceDatos.FacturasVentaDS.Bases_ImponiblesRow).BaseImponible
                        .Range("K" & i + 8).Value = DirectCast(rows(0), EnlaceDatos.FacturasVentaDS.Bases_ImponiblesRow).IVA
                        .Range("L" & i + 8).Value = DirectCast(rows(0), EnlaceDatos.FacturasVentaDS.Bases_ImponiblesRow).ImporteIVA
                    End If
                    ' Same lookup for the 10% rate, written to columns M to O. Bases at rates
                    ' other than 21, 10 or 4 are not written anywhere.
                    registrosIVA10 = DS.Bases_Imponibles.Select("FacturaVentaID=" & DS.Facturas_Venta(i).IDFacturaVenta & " AND IVA=10")
                    If registrosIVA10.Length > 0 Then
                        .Range("M" & i + 8).Value = DirectCast(registrosIVA10(0), EnlaceDatos.FacturasVentaDS.Bases_ImponiblesRow).BaseImponible
                        .Range("N" & i + 8).Value = DirectCast(registrosIVA10(0), EnlaceDatos.FacturasVentaDS.Bases_ImponiblesRow).IVA
                        .Range("O" & i + 8).Value = DirectCast(registrosIVA10(0), EnlaceDatos.FacturasVentaDS.Bases_ImponiblesRow).ImporteIVA
                    End If
                    ' Same lookup for the 4% rate, written to columns P to R.
                    registrosIVA4 = DS.Bases_Imponibles.Select("FacturaVentaID=" & DS.Facturas_Venta(i).IDFacturaVenta & " AND IVA=4")
                    If registrosIVA4.Length > 0 Then
                        .Range("P" & i + 8).Value = DirectCast(registrosIVA4(0), EnlaceDatos.FacturasVentaDS.Bases_ImponiblesRow).BaseImponible
                        .Range("Q" & i + 8).Value = DirectCast(registrosIVA4(0), EnlaceDatos.FacturasVentaDS.Bases_ImponiblesRow).IVA
                        .Range("R" & i + 8).Value = DirectCast(registrosIVA4(0), EnlaceDatos.FacturasVentaDS.Bases_ImponiblesRow).ImporteIVA
                    End If

                Next

                ' Autofit runs after all rows are written, so column widths fit the longest value
                ' in each column.
                .Columns("B:R").autofit

            End With

            ' Guardar el fichero
            If Not Directory.Exists(Path.GetDirectoryName(Fichero)) Then Directory.CreateDirectory(Path.GetDirectoryName(Fichero))
            oWB.SaveAs(Fichero)

        Catch ex As Exception
            ' The error goes to the caller, and the Finally block still runs its cleanup.
            Throw ex
        Finally

            ' Guardamos y cerramos el libro
            If oWB IsNot Nothing Then
                ' The workbook is closed before the Workbooks collection and the application. This
                ' releases the objects from child to parent before Quit.
                oWB.Close()
                NAR(oWB)
            End If

            ' Cerramos la instancia de Excel
            If oXls IsNot Nothing Then
                oXls.Workbooks.Close()
                NAR(oXls.Workbooks)
                ' Quit ends the Excel process started by this method, so no Excel instance is left
                ' running after each export.
                oXls.Quit()
                NAR(oXls)
            End If

            ' Forzar al recolector de basura 
            ' para liberar memoria
            GC.Collect()

        End Try

    End Sub

#End Region


End Class
