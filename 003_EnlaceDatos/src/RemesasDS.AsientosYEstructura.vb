Option Strict Off
Option Explicit On

Imports System
Imports System.Data

Partial Public Class RemesasDS
    Inherits System.Data.DataSet
    Implements IMantenimiento, IReglas

    ''' <summary>
    ''' Looks only at remittances whose Enviada column is currently True. For each, HaCambiadoCampo
    ''' is given the row and the Enviada column name, and entries are generated only when it returns
    ''' True. A remittance that already showed Enviada True with no change is skipped, and so is any
    ''' row the filter leaves out. Every entry generated here goes into the single oAsientos dataset
    ''' passed in by the caller.
    ''' </summary>
    Private Sub GeneraAsientos(ByRef oAsientos As AsientosDS)
        Try
            Dim oDataView As DataView
            oDataView = New DataView
            oDataView.Table = Me.Remesas
            oDataView.RowFilter = "Enviada=True"
            Dim i As Integer
            For i = 0 To oDataView.Count - 1
                If HaCambiadoCampo(oDataView(i).Row, Me.Remesas.EnviadaColumn.ColumnName) Then
                    ' The IDRemesa value comes out of the DataRowView as Object and is converted
                    ' to Integer by late binding, which Option Strict Off allows.
                    Call GeneraAsientosEnviada(oDataView(i)(Me.Remesas.IDRemesaColumn.ColumnName), oAsientos)
                End If
            Next
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Builds one accounting entry numbered j for the remittance. It writes one line per efecto
    ''' against that efecto's subject account, then one closing line against the bank account for
    ''' the remittance total. TipoEfectoID decides which amount argument of Nuevo holds each figure.
    ''' For a given TipoEfectoID, the bank line always uses the other amount position from the one
    ''' used by the efecto lines.
    ''' </summary>
    Private Sub GeneraAsientosEnviada(ByVal IDRemesa As Integer, ByRef oAsientos As AsientosDS)
        Try
            Dim oDataView As DataView
            oDataView = New DataView
            oDataView.Table = Me.EfectosDS.Efectos
            ' RemesaID is an Integer, so it is concatenated into the filter expression without
            ' quotes.
            oDataView.RowFilter = "RemesaID=" & IDRemesa
            ' Ese dataview sólo puede tener un efecto
            Dim oRowRemesa As RemesasDS.RemesasRow = Remesas.FindByIDRemesa(IDRemesa)
            ' The entry number is fetched once, so every line written for this remittance, efecto
            ' lines and bank line alike, shares the same number j.
            Dim j As Integer = oAsientos.DameProximoNumeroAsiento()
            ' The bank account is resolved through the remittance's BancoID. If FindByIDRemesa
            ' returned Nothing, reading BancoID here throws, and the Catch rethrows it.
            Dim CO As String = BancosDS.DameCuentaContable(oRowRemesa.BancoID)
            Dim i As Integer
            Dim SO As String
            For i = 0 To oDataView.Count - 1
                ' A TipoSujetoID of 1 resolves the account through ClientesDS. Any other value
                ' falls through to ProveedoresDS.
                If oDataView(i)(Me.EfectosDS.Efectos.TipoSujetoIDColumn.ColumnName) = 1 Then
                    SO = ClientesDS.DameCuentaContable(oDataView(i)(Me.EfectosDS.Efectos.SujetoIDColumn.ColumnName))
                Else
                    SO = ProveedoresDS.DameCuentaContable(oDataView(i)(Me.EfectosDS.Efectos.SujetoIDColumn.ColumnName))
                End If
                ' When TipoEfectoID is 1, the efecto's TempImportePendiente goes in the seventh
                ' argument and the other amount arguments are zero. The line carries code 11 and
                ' references both IDEfecto and IDRemesa.
                If oRowRemesa.TipoEfectoID = 1 Then
                    Call oAsientos.Nuevo(j, SO, String.Empty, oRowRemesa.FechaValor, "R: E: S:", 0, oDataView(i)(Me.EfectosDS.Efectos.TempImportePendienteColumn.ColumnName), 0, 0, 0, oDataView(i)(Me.EfectosDS.Efectos.IDEfectoColumn.ColumnName), oRowRemesa.IDRemesa, 11, False)
                ElseIf oRowRemesa.TipoEfectoID = 2 Then
                    ' When TipoEfectoID is 2, the same amount moves to the sixth argument. For any
                    ' other TipoEfectoID, neither branch writes an efecto line.
                    Call oAsientos.Nuevo(j, SO, String.Empty, oRowRemesa.FechaValor, "R: E: S:", oDataView(i)(Me.EfectosDS.Efectos.TempImportePendienteColumn.ColumnName), 0, 0, 0, 0, oDataView(i)(Me.EfectosDS.Efectos.IDEfectoColumn.ColumnName), oRowRemesa.IDRemesa, 11, False)
                End If
            Next
            ' The bank line carries code 10, the remittance's TempImporte and IDRemesa in both
            ' reference arguments. As with the efecto lines, a TipoEfectoID other than 1 or 2
            ' writes nothing.
            If oRowRemesa.TipoEfectoID = 1 Then
                Call oAsientos.Nuevo(j, CO, String.Empty, oRowRemesa.FechaValor, "R:", oRowRemesa.TempImporte, 0, 0, 0, 0, oRowRemesa.IDRemesa, oRowRemesa.IDRemesa, 10, False)
            ElseIf oRowRemesa.TipoEfectoID = 2 Then
                Call oAsientos.Nuevo(j, CO, String.Empty, oRowRemesa.FechaValor, "R:", 0, oRowRemesa.TempImporte, 0, 0, 0, oRowRemesa.IDRemesa, oRowRemesa.IDRemesa, 10, False)
            End If
            oRowRemesa = Nothing
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Reads BancoID through a SQL query built by concatenating the integer ID, instead of looking
    ''' at the Remesas rows loaded in this dataset. Being Shared, it needs no instance.
    ''' </summary>
    Public Shared Function DameBancoID(ByVal IDRemesa As Integer) As Integer
        Try
            Return ConsultaDevuelveValor("SELECT BancoID FROM Remesas WHERE IDRemesa=" & IDRemesa, TipoValor.ID)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Produces the remittance file for IDRemesa. It first rotates any existing file to a .bak copy
    ''' and opens an ASCII writer. If the remittance has no efectos it stops and returns False.
    ''' Otherwise it builds the ordered list of logical records, grouped or per efecto, and writes
    ''' each through EscribeLineaRemesa. After closing the writer, the Norma19 and both Norma34
    ''' cases pass the file to ConversorSEPA_XML together with the bank's SWIFT code, while Norma58
    ''' keeps the plain file. Every False exit deletes the partial file.
    ''' </summary>
    Public Function CrearBinarioSEPA(ByVal IDRemesa As Integer, ByVal Norma As Norma, ByVal Fichero As String) As Boolean
        Dim objSW As System.IO.StreamWriter = Nothing
        Try
            'Preparamos el fichero
            If Not System.IO.Directory.Exists(System.IO.Path.GetDirectoryName(Fichero)) Then
                ' The directory is created first so that opening the StreamWriter on a new folder
                ' path does not fail.
                System.IO.Directory.CreateDirectory(System.IO.Path.GetDirectoryName(Fichero))
            End If
            ' The previous .bak is deleted first because File.Copy without the overwrite flag
            ' throws when the destination already exists.
            If System.IO.File.Exists(Fichero) Then
                'Comprobamos si existe el fichero de copia de seguridad y lo eliminamos
                If System.IO.File.Exists(System.IO.Path.ChangeExtension(Fichero, "bak")) Then
                    System.IO.File.Delete(System.IO.Path.ChangeExtension(Fichero, "bak"))
                End If
                'Movemos el fichero actual a origen (bak)
                System.IO.File.Copy(Fichero, System.IO.Path.ChangeExtension(Fichero, "bak"))
                ' Deleting the original after copying it means the writer, although opened in
                ' append mode, always starts from an empty file.
                System.IO.File.Delete(Fichero)
            End If

            'Abrimos el fichero con permisos de escritura
            objSW = New System.IO.StreamWriter(Fichero, True, System.Text.Encoding.ASCII)
            ' The count comes from the Efectos rows in memory, not from the database.
            Dim NumEfectos As Integer = DameNumEfectos(IDRemesa)
            Dim i As Integer

            ' With no efectos, the handlers of onErrorRemesandoSinEfectos are notified and the
            ' empty file is closed and deleted. The method then returns False without throwing.
            If NumEfectos = 0 Then
                'Evento de error remesando
                RaiseEvent onErrorRemesandoSinEfectos()
                'Cerramos el objeto StreamWrite
                Call EliminaFichero(objSW, Fichero)
                Return False
            End If

            ' This initial list is replaced below. The list that replaces it holds RegistroRemesa
            ' values in the exact order the lines are written.
            Dim DataTableEstructuraRemesa As New ArrayList

            ' The DameAgruparEfectos setting decides whether efectos of the same subject are
            ' merged into one record or written one record per efecto.
            If DameAgruparEfectos() Then
                DataTableEstructuraRemesa = DameEstructuraRemesaAgrupada(IDRemesa, Norma)
            Else
                DataTableEstructuraRemesa = DameEstructuraRemesa(IDRemesa, Norma)
            End If

            'Generamos la cabecera del fichero

            For i = 0 To DataTableEstructuraRemesa.Count - 1
                ' EscribeLineaRemesa receives the current record and also the whole list. On its
                ' first False, writing stops, the file is deleted and False is returned, so no
                ' partial file is left behind.
                If Not EscribeLineaRemesa(objSW, IDRemesa, DataTableEstructuraRemesa(i), DataTableEstructuraRemesa) Then
                    Call EliminaFichero(objSW, Fichero)
                    Return False
                End If
            Next
            ' The writer must be closed here, before the conversion step opens the same file at
            ' Fichero.
            objSW.Close()

            ' Both Norma34 variants use the same Norma34 conversion. Norma58 matches neither
            ' branch and is left as written.
            If Norma = Norma.Norma19 Then
                BRANOTRA.RemesasXML.ConversorSEPA_XML(Fichero, BancosDS.DameSWIFT(Me.Remesas.FindByIDRemesa(IDRemesa).BancoID), BRANOTRA.RemesasXML.Norma.Norma19)
            ElseIf Norma = Norma.Norma34PorCheque Or Norma = Norma.Norma34PorOrdenTransferencia Then
                BRANOTRA.RemesasXML.ConversorSEPA_XML(Fichero, BancosDS.DameSWIFT(Me.Remesas.FindByIDRemesa(IDRemesa).BancoID), BRANOTRA.RemesasXML.Norma.Norma34)
            End If
            Return True
        Catch ex As Exception
            ' On an exception the writer is closed before rethrowing, but the partially written
            ' file stays on disk.
            If Not IsNothing(objSW) Then objSW.Close()
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' DataTable.Select with only a filter counts the current rows, so rows marked deleted are not
    ''' counted.
    ''' </summary>
    Private Function DameNumEfectos(ByVal IDRemesa As Integer) As Integer
        Try
            Return Me.EfectosDS.Efectos.Select("RemesaID=" & IDRemesa).Length
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Closes the writer and deletes the file. When objSW is Nothing, nothing happens at all, so
    ''' the file is not deleted even if Fichero is given.
    ''' </summary>
    Private Sub EliminaFichero(ByVal objSW As System.IO.StreamWriter, ByVal Fichero As String)
        Try
            If Not IsNothing(objSW) Then
                objSW.Close()
                If Not Fichero = String.Empty Then
                    System.IO.File.Delete(Fichero)
                End If
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Builds the ordered list of logical records with one record per efecto. Header and total
    ''' records carry -1 for subject and efecto IDs, a zero amount and an empty concept, leaving the
    ''' writer to fill them in. Norma19 groups efectos by due date, while Norma34 and Norma58 write
    ''' one flat block of efecto records between their headers and totals. A Norma value not handled
    ''' by any Case returns an empty list.
    ''' </summary>
    Private Function DameEstructuraRemesa(ByVal IDRemesa As Integer, ByVal Norma As Norma) As ArrayList
        Try
            'Generamos la estructura de la remesa
            Dim oDataViewEfectos As New DataView
            oDataViewEfectos.Table = Me.EfectosDS.Efectos
            oDataViewEfectos.RowFilter = "RemesaID=" & IDRemesa

            ' The 1900 sentinel is never compared. It is overwritten from the first row before any
            ' comparison is made.
            Dim FechaVto As Date = New Date(1900, 1, 1)
            Dim estructura As New ArrayList

            Select Case Norma
                Case RemesasDS.Norma.Norma19
                    ' Only Norma19 sorts here, because its date grouping needs equal due dates to
                    ' be contiguous. The other normas set no Sort and follow the view's default
                    ' row order.
                    oDataViewEfectos.Sort = "FechaVencimiento"
                    ' The presenter header is dated with the remittance's FechaCreacion, not with
                    ' any due date.
                    Call AñadeRegistroRemesa(estructura, RemesasDS.TipoRegistroRemesa.CabeceraPresentadorNorma19, -1, -1, Me.Remesas.FindByIDRemesa(IDRemesa).FechaCreacion, 0, -1, "")

                    Dim i As Integer
                    For i = 0 To oDataViewEfectos.Count - 1

                        Dim orowEfecto As EfectosDS.EfectosRow = oDataViewEfectos(i).Row
                        ' The first row opens the first date group without closing anything, since
                        ' no group is open yet.
                        If i = 0 Then 'El primer registro empezamos a detectar cambios de fecha
                            FechaVto = orowEfecto.FechaVencimiento.Date
                            Call AñadeRegistroRemesa(estructura, RemesasDS.TipoRegistroRemesa.CabeceraAcreedorFechaNorma19, -1, -1, FechaVto, 0, -1, "")
                            Call AñadeRegistroRemesa(estructura, RemesasDS.TipoRegistroRemesa.IndividualAdeudoNorma19, orowEfecto.TipoSujetoID, orowEfecto.SujetoID, FechaVto, orowEfecto.TempImportePendiente, orowEfecto.IDEfecto, orowEfecto.Concepto)
                        Else
                            ' Comparison uses .Date, so efectos on the same day with different
                            ' times stay in one group. For due days A, A, B the list becomes:
                            ' CabeceraAcreedorFecha(A), two Individual records,
                            ' TotalAcreedorFecha(A), CabeceraAcreedorFecha(B), one Individual
                            ' record, then the closing totals.
                            If FechaVto <> orowEfecto.FechaVencimiento.Date Then
                                'Cerramos el total de registro
                                Call AñadeRegistroRemesa(estructura, RemesasDS.TipoRegistroRemesa.TotalAcreedorFechaNorma19, -1, -1, FechaVto, 0, -1, "")
                                FechaVto = orowEfecto.FechaVencimiento.Date 'Actualizamos la fechaVto
                                Call AñadeRegistroRemesa(estructura, RemesasDS.TipoRegistroRemesa.CabeceraAcreedorFechaNorma19, -1, -1, FechaVto, 0, -1, "")
                                Call AñadeRegistroRemesa(estructura, RemesasDS.TipoRegistroRemesa.IndividualAdeudoNorma19, orowEfecto.TipoSujetoID, orowEfecto.SujetoID, FechaVto, orowEfecto.TempImportePendiente, orowEfecto.IDEfecto, orowEfecto.Concepto)
                            Else
                                Call AñadeRegistroRemesa(estructura, RemesasDS.TipoRegistroRemesa.IndividualAdeudoNorma19, orowEfecto.TipoSujetoID, orowEfecto.SujetoID, FechaVto, orowEfecto.TempImportePendiente, orowEfecto.IDEfecto, orowEfecto.Concepto)
                            End If
                        End If
                        orowEfecto = Nothing
                    Next
                    ' The closing totals are written only when at least one efecto exists.
                    ' TotalAcreedorFecha and TotalAcreedor take the last group's date, and
                    ' TotalFichero takes the 1900 date. With no efectos the list holds only the
                    ' presenter header, although CrearBinarioSEPA already returns before reaching
                    ' this point in that case.
                    If oDataViewEfectos.Count > 0 Then
                        'Tenemos que cerrar los tres últimos cortes
                        Call AñadeRegistroRemesa(estructura, RemesasDS.TipoRegistroRemesa.TotalAcreedorFechaNorma19, -1, -1, FechaVto, 0, -1, "")
                        Call AñadeRegistroRemesa(estructura, RemesasDS.TipoRegistroRemesa.TotalAcreedorNorma19, -1, -1, FechaVto, 0, -1, "")
                        Call AñadeRegistroRemesa(estructura, RemesasDS.TipoRegistroRemesa.TotalFicheroNorma19, -1, -1, New Date(1900, 1, 1), 0, -1, "")
                    End If
                ' Both Norma34 variants share one layout: two headers, one transfer record per
                ' efecto dated with its own due date, then two totals. Every header and total is
                ' dated with FechaCreacion.
                Case RemesasDS.Norma.Norma34PorOrdenTransferencia, RemesasDS.Norma.Norma34PorCheque
                    Call AñadeRegistroRemesa(estructura, RemesasDS.TipoRegistroRemesa.CabeceraOrdenanteNorma34, -1, -1, Me.Remesas.FindByIDRemesa(IDRemesa).FechaCreacion, 0, -1, "")
                    Call AñadeRegistroRemesa(estructura, RemesasDS.TipoRegistroRemesa.CabeceraTransferenciaNorma34, -1, -1, Me.Remesas.FindByIDRemesa(IDRemesa).FechaCreacion, 0, -1, "")
                    Dim i As Integer
                    For i = 0 To oDataViewEfectos.Count - 1
                        Dim orowEfecto As EfectosDS.EfectosRow = oDataViewEfectos(i).Row
                        Call AñadeRegistroRemesa(estructura, RemesasDS.TipoRegistroRemesa.RegistroTransferenciaNorma34, orowEfecto.TipoSujetoID, orowEfecto.SujetoID, orowEfecto.FechaVencimiento, orowEfecto.TempImportePendiente, orowEfecto.IDEfecto, orowEfecto.Concepto)
                        orowEfecto = Nothing
                    Next
                    Call AñadeRegistroRemesa(estructura, RemesasDS.TipoRegistroRemesa.TotalTransferenciaNorma34, -1, -1, Me.Remesas.FindByIDRemesa(IDRemesa).FechaCreacion, 0, -1, "")
                    Call AñadeRegistroRemesa(estructura, RemesasDS.TipoRegistroRemesa.TotalOrdenanteNorma34, -1, -1, Me.Remesas.FindByIDRemesa(IDRemesa).FechaCreacion, 0, -1, "")
                ' Norma58 writes two records for each efecto, an obligatory individual record and
                ' a domicile record, both carrying the same data, including the full concept.
                Case RemesasDS.Norma.Norma58
                    Call AñadeRegistroRemesa(estructura, RemesasDS.TipoRegistroRemesa.CabeceraPresentadorNorma58, -1, -1, Me.Remesas.FindByIDRemesa(IDRemesa).FechaCreacion, 0, -1, "")
                    Call AñadeRegistroRemesa(estructura, RemesasDS.TipoRegistroRemesa.CabeceraOrdenanteNorma58, -1, -1, Me.Remesas.FindByIDRemesa(IDRemesa).FechaCreacion, 0, -1, "")
                    Dim i As Integer
                    For i = 0 To oDataViewEfectos.Count - 1
                        Dim orowEfecto As EfectosDS.EfectosRow = oDataViewEfectos(i).Row
                        Call AñadeRegistroRemesa(estructura, RemesasDS.TipoRegistroRemesa.IndividualObligatorioNorma58, orowEfecto.TipoSujetoID, orowEfecto.SujetoID, orowEfecto.FechaVencimiento, orowEfecto.TempImportePendiente, orowEfecto.IDEfecto, orowEfecto.Concepto)
                        Call AñadeRegistroRemesa(estructura, RemesasDS.TipoRegistroRemesa.RegistroDomicilioNorma58, orowEfecto.TipoSujetoID, orowEfecto.SujetoID, orowEfecto.FechaVencimiento, orowEfecto.TempImportePendiente, orowEfecto.IDEfecto, orowEfecto.Concepto)
                        orowEfecto = Nothing
                    Next
                    Call AñadeRegistroRemesa(estructura, RemesasDS.TipoRegistroRemesa.TotalOrdenanteNorma58, -1, -1, Me.Remesas.FindByIDRemesa(IDRemesa).FechaCreacion, 0, -1, "")
                    Call AñadeRegistroRemesa(estructura, RemesasDS.TipoRegistroRemesa.TotalGeneralNorma58, -1, -1, Me.Remesas.FindByIDRemesa(IDRemesa).FechaCreacion, 0, -1, "")
            End Select

            Return estructura
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Uses the same record types as DameEstructuraRemesa but merges efectos. Norma19 and Norma58
    ''' write one record per subject and due date, and Norma34 writes one per subject. The amount
    ''' and concept come from the DameAcumulado helpers, not from the row itself. The IDEfecto
    ''' written is that of the first efecto of each group in sort order.
    ''' </summary>
    Private Function DameEstructuraRemesaAgrupada(ByVal IDRemesa As Integer, ByVal Norma As Norma) As ArrayList
        Try
            'Generamos la estructura de la remesa
            Dim oDataViewEfectos As New DataView
            oDataViewEfectos.Table = Me.EfectosDS.Efectos
            oDataViewEfectos.RowFilter = "RemesaID=" & IDRemesa

            Dim FechaVto As Date = New Date(1900, 1, 1)
            Dim estructura As New ArrayList

            Select Case Norma
                Case RemesasDS.Norma.Norma19
                    ' Sorting by date and then by subject makes each subject's efectos within a
                    ' date contiguous. The change detection below depends on that, because it
                    ' compares only against the previous row.
                    oDataViewEfectos.Sort = "FechaVencimiento, TipoSujetoID, SujetoID"
                    Call AñadeRegistroRemesa(estructura, RemesasDS.TipoRegistroRemesa.CabeceraPresentadorNorma19, -1, -1, Me.Remesas.FindByIDRemesa(IDRemesa).FechaCreacion, 0, -1, "")
                    ' These hold the subject of the last record written within the current date.
                    ' They are reset whenever a new date group opens.
                    Dim TipoSujetoID As Integer = -1
                    Dim SujetoID As Integer = -1
                    Dim i As Integer
                    For i = 0 To oDataViewEfectos.Count - 1

                        Dim orowEfecto As EfectosDS.EfectosRow = oDataViewEfectos(i).Row
                        If i = 0 Then 'El primer registro empezamos a detectar cambios de fecha
                            FechaVto = orowEfecto.FechaVencimiento.Date
                            Call AñadeRegistroRemesa(estructura, RemesasDS.TipoRegistroRemesa.CabeceraAcreedorFechaNorma19, -1, -1, FechaVto, 0, -1, "")
                            Dim totalImporteAcumuladoFecha As Decimal = 0
                            Dim strconcepto As String = String.Empty
                            ' The accumulator and concept variables are handed to
                            ' DameAcumuladoPorSujetoFecha and then written as this record's amount
                            ' and concept. The record does not use the row's own
                            ' TempImportePendiente.
                            Call DameAcumuladoPorSujetoFecha(IDRemesa, orowEfecto.TipoSujetoID, orowEfecto.SujetoID, FechaVto, totalImporteAcumuladoFecha, strconcepto)
                            Call AñadeRegistroRemesa(estructura, RemesasDS.TipoRegistroRemesa.IndividualAdeudoNorma19, orowEfecto.TipoSujetoID, orowEfecto.SujetoID, FechaVto, totalImporteAcumuladoFecha, orowEfecto.IDEfecto, strconcepto)
                            TipoSujetoID = orowEfecto.TipoSujetoID
                            SujetoID = orowEfecto.SujetoID
                        Else
                            ' A new date closes the current group and opens the next one. It
                            ' always writes the first subject's record, because that subject
                            ' starts the new group.
                            If FechaVto <> orowEfecto.FechaVencimiento.Date Then
                                'Cerramos el total de registro
                                Call AñadeRegistroRemesa(estructura, RemesasDS.TipoRegistroRemesa.TotalAcreedorFechaNorma19, -1, -1, FechaVto, 0, -1, "")
                                FechaVto = orowEfecto.FechaVencimiento.Date 'Actualizamos la fechaVto
                                Call AñadeRegistroRemesa(estructura, RemesasDS.TipoRegistroRemesa.CabeceraAcreedorFechaNorma19, -1, -1, FechaVto, 0, -1, "")
                                Dim totalImporteAcumuladoFecha As Decimal = 0
                                Dim strconcepto As String = String.Empty
                                Call DameAcumuladoPorSujetoFecha(IDRemesa, orowEfecto.TipoSujetoID, orowEfecto.SujetoID, FechaVto, totalImporteAcumuladoFecha, strconcepto)
                                Call AñadeRegistroRemesa(estructura, RemesasDS.TipoRegistroRemesa.IndividualAdeudoNorma19, orowEfecto.TipoSujetoID, orowEfecto.SujetoID, FechaVto, totalImporteAcumuladoFecha, orowEfecto.IDEfecto, strconcepto)
                                TipoSujetoID = orowEfecto.TipoSujetoID
                                SujetoID = orowEfecto.SujetoID
                            Else
                                ' Within the same date, only a change of subject writes a record.
                                ' Rows for a subject already written add nothing, since its
                                ' accumulated total already covers them. For rows
                                ' (A,s1),(A,s1),(A,s2),(B,s1) this gives records s1 and s2 under
                                ' A, then s1 again under B.
                                If TipoSujetoID <> orowEfecto.TipoSujetoID Or SujetoID <> orowEfecto.SujetoID Then
                                    Dim totalImporteAcumuladoFecha As Decimal = 0
                                    Dim strconcepto As String = String.Empty
                                    Call DameAcumuladoPorSujetoFecha(IDRemesa, orowEfecto.TipoSujetoID, orowEfecto.SujetoID, FechaVto, totalImporteAcumuladoFecha, strconcepto)
                                    Call AñadeRegistroRemesa(estructura, RemesasDS.TipoRegistroRemesa.IndividualAdeudoNorma19, orowEfecto.TipoSujetoID, orowEfecto.SujetoID, FechaVto, totalImporteAcumuladoFecha, orowEfecto.IDEfecto, strconcepto)
                                    TipoSujetoID = orowEfecto.TipoSujetoID
                                    SujetoID = orowEfecto.SujetoID
                                End If
                            End If
                        End If
                        orowEfecto = Nothing
                    Next
                    If oDataViewEfectos.Count > 0 Then
                        'Tenemos que cerrar los tres últimos cortes
                        Call AñadeRegistroRemesa(estructura, RemesasDS.TipoRegistroRemesa.TotalAcreedorFechaNorma19, -1, -1, FechaVto, 0, -1, "")
                        Call AñadeRegistroRemesa(estructura, RemesasDS.TipoRegistroRemesa.TotalAcreedorNorma19, -1, -1, FechaVto, 0, -1, "")
                        Call AñadeRegistroRemesa(estructura, RemesasDS.TipoRegistroRemesa.TotalFicheroNorma19, -1, -1, New Date(1900, 1, 1), 0, -1, "")
                    End If
                Case RemesasDS.Norma.Norma34PorOrdenTransferencia, RemesasDS.Norma.Norma34PorCheque
                    ' Sorting by subject first groups all of a subject's efectos together whatever
                    ' their dates. Because the sort is ascending, the record carries the subject's
                    ' earliest due date.
                    oDataViewEfectos.Sort = "TipoSujetoID, SujetoID, FechaVencimiento"
                    Call AñadeRegistroRemesa(estructura, RemesasDS.TipoRegistroRemesa.CabeceraOrdenanteNorma34, -1, -1, Me.Remesas.FindByIDRemesa(IDRemesa).FechaCreacion, 0, -1, "")
                    Call AñadeRegistroRemesa(estructura, RemesasDS.TipoRegistroRemesa.CabeceraTransferenciaNorma34, -1, -1, Me.Remesas.FindByIDRemesa(IDRemesa).FechaCreacion, 0, -1, "")
                    Dim TipoSujetoID As Integer = -1
                    Dim SujetoID As Integer = -1
                    Dim i As Integer
                    For i = 0 To oDataViewEfectos.Count - 1
                        Dim orowEfecto As EfectosDS.EfectosRow = oDataViewEfectos(i).Row
                        ' The -1 starting values make the first row always write a record, since
                        ' it cannot match them when IDs are non-negative.
                        If TipoSujetoID <> orowEfecto.TipoSujetoID Or SujetoID <> orowEfecto.SujetoID Then
                            Dim totalImporteAcumuladoFecha As Decimal
                            Dim strconcepto As String
                            ' DameAcumuladoPorSujeto receives no date, so the amount covers the
                            ' subject across all of its due dates in the remittance.
                            Call DameAcumuladoPorSujeto(IDRemesa, orowEfecto.TipoSujetoID, orowEfecto.SujetoID, totalImporteAcumuladoFecha, strconcepto)
                            Call AñadeRegistroRemesa(estructura, RemesasDS.TipoRegistroRemesa.RegistroTransferenciaNorma34, orowEfecto.TipoSujetoID, orowEfecto.SujetoID, orowEfecto.FechaVencimiento, totalImporteAcumuladoFecha, orowEfecto.IDEfecto, strconcepto)
                            TipoSujetoID = orowEfecto.TipoSujetoID
                            SujetoID = orowEfecto.SujetoID
                        End If
                        orowEfecto = Nothing
                    Next
                    Call AñadeRegistroRemesa(estructura, RemesasDS.TipoRegistroRemesa.TotalTransferenciaNorma34, -1, -1, Me.Remesas.FindByIDRemesa(IDRemesa).FechaCreacion, 0, -1, "")
                    Call AñadeRegistroRemesa(estructura, RemesasDS.TipoRegistroRemesa.TotalOrdenanteNorma34, -1, -1, Me.Remesas.FindByIDRemesa(IDRemesa).FechaCreacion, 0, -1, "")
                Case RemesasDS.Norma.Norma58
                    ' Grouping here uses subject and due date together. The date is compared as
                    ' the full value, without .Date, so different times on the same day form
                    ' separate groups.
                    oDataViewEfectos.Sort = "TipoSujetoID, SujetoID, FechaVencimiento"
                    Call AñadeRegistroRemesa(estructura, RemesasDS.TipoRegistroRemesa.CabeceraPresentadorNorma58, -1, -1, Me.Remesas.FindByIDRemesa(IDRemesa).FechaCreacion, 0, -1, "")
                    Call AñadeRegistroRemesa(estructura, RemesasDS.TipoRegistroRemesa.CabeceraOrdenanteNorma58, -1, -1, Me.Remesas.FindByIDRemesa(IDRemesa).FechaCreacion, 0, -1, "")
                    Dim TipoSujetoID As Integer = -1
                    Dim SujetoID As Integer = -1
                    ' The day and month are both 01, so parsing gives the same date under either
                    ' day-first or month-first culture formats.
                    Dim FechaVencimiento As Date = CDate("01/01/1900")
                    Dim i As Integer
                    For i = 0 To oDataViewEfectos.Count - 1
                        Dim orowEfecto As EfectosDS.EfectosRow = oDataViewEfectos(i).Row
                        If TipoSujetoID <> orowEfecto.TipoSujetoID Or SujetoID <> orowEfecto.SujetoID Or FechaVencimiento <> orowEfecto.FechaVencimiento Then
                            Dim totalImporteAcumuladoFecha As Decimal
                            Dim strconcepto As String
                            Call DameAcumuladoPorSujetoFecha(IDRemesa, orowEfecto.TipoSujetoID, orowEfecto.SujetoID, orowEfecto.FechaVencimiento, totalImporteAcumuladoFecha, strconcepto)
                            ' The concept is split into pieces. The first 40 characters go to the
                            ' obligatory record, and the rest fill up to five optional records of
                            ' 120 characters each. A 300-character concept gives 40 here, then 120
                            ' in Primero (40–159), 120 in Segundo (160–279) and 20 in Tercero
                            ' (280–299). Characters past 640 are not written anywhere.
                            Call AñadeRegistroRemesa(estructura, RemesasDS.TipoRegistroRemesa.IndividualObligatorioNorma58, orowEfecto.TipoSujetoID, orowEfecto.SujetoID, orowEfecto.FechaVencimiento, totalImporteAcumuladoFecha, orowEfecto.IDEfecto, strconcepto.Substring(0, IIf(strconcepto.Length > 40, 40, strconcepto.Length)))
                            If strconcepto.Length > 40 Then
                                'Opcional 1
                                Call AñadeRegistroRemesa(estructura, RemesasDS.TipoRegistroRemesa.PrimeroOpcionalNorma58, orowEfecto.TipoSujetoID, orowEfecto.SujetoID, orowEfecto.FechaVencimiento, totalImporteAcumuladoFecha, orowEfecto.IDEfecto, strconcepto.Substring(40, IIf(strconcepto.Length > (40 + 120), 120, strconcepto.Length - 40)))
                            End If
                            If strconcepto.Length > (40 + 120) Then
                                'Opcional 2
                                Call AñadeRegistroRemesa(estructura, RemesasDS.TipoRegistroRemesa.SegundoOpcionalNorma58, orowEfecto.TipoSujetoID, orowEfecto.SujetoID, orowEfecto.FechaVencimiento, totalImporteAcumuladoFecha, orowEfecto.IDEfecto, strconcepto.Substring(40 + 120, IIf(strconcepto.Length > (40 + 120 + 120), 120, strconcepto.Length - (40 + 120))))
                            End If
                            If strconcepto.Length > (40 + 120 + 120) Then
                                'Opcional 3
                                Call AñadeRegistroRemesa(estructura, RemesasDS.TipoRegistroRemesa.TerceroOpcionalNorma58, orowEfecto.TipoSujetoID, orowEfecto.SujetoID, orowEfecto.FechaVencimiento, totalImporteAcumuladoFecha, orowEfecto.IDEfecto, strconcepto.Substring(40 + 120 + 120, IIf(strconcepto.Length > (40 + 120 + 120 + 120), 120, strconcepto.Length - (40 + 120 + 120))))
                            End If
                            If strconcepto.Length > (40 + 120 + 120 + 120) Then
                                'Opcional 4
                                Call AñadeRegistroRemesa(estructura, RemesasDS.TipoRegistroRemesa.CuartoOpcionalNorma58, orowEfecto.TipoSujetoID, orowEfecto.SujetoID, orowEfecto.FechaVencimiento, totalImporteAcumuladoFecha, orowEfecto.IDEfecto, strconcepto.Substring(40 + 120 + 120 + 120, IIf(strconcepto.Length > (40 + 120 + 120 + 120 + 120), 120, strconcepto.Length - (40 + 120 + 120 + 120))))
                            End If
                            If strconcepto.Length > (40 + 120 + 120 + 120 + 120) Then
                                'Opcional 5
                                Call AñadeRegistroRemesa(estructura, RemesasDS.TipoRegistroRemesa.QuintoOpcionalNorma58, orowEfecto.TipoSujetoID, orowEfecto.SujetoID, orowEfecto.FechaVencimiento, totalImporteAcumuladoFecha, orowEfecto.IDEfecto, strconcepto.Substring(40 + 120 + 120 + 120 + 120, IIf(strconcepto.Length > (40 + 120 + 120 + 120 + 120 + 120), 120, strconcepto.Length - (40 + 120 + 120 + 120 + 120))))
                            End If
                            ' The domicile record closes each group after any optional records. It
                            ' carries an empty concept because the text has already been placed in
                            ' the records above.
                            Call AñadeRegistroRemesa(estructura, RemesasDS.TipoRegistroRemesa.RegistroDomicilioNorma58, orowEfecto.TipoSujetoID, orowEfecto.SujetoID, orowEfecto.FechaVencimiento, totalImporteAcumuladoFecha, orowEfecto.IDEfecto, "")
                            TipoSujetoID = orowEfecto.TipoSujetoID
                            SujetoID = orowEfecto.SujetoID
                            FechaVencimiento = orowEfecto.FechaVencimiento
                        End If
                        orowEfecto = Nothing
                    Next
                    Call AñadeRegistroRemesa(estructura, RemesasDS.TipoRegistroRemesa.TotalOrdenanteNorma58, -1, -1, Me.Remesas.FindByIDRemesa(IDRemesa).FechaCreacion, 0, -1, "")
                    Call AñadeRegistroRemesa(estructura, RemesasDS.TipoRegistroRemesa.TotalGeneralNorma58, -1, -1, Me.Remesas.FindByIDRemesa(IDRemesa).FechaCreacion, 0, -1, "")
            End Select

            Return estructura
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Appends one RegistroRemesa built from the arguments. The order of calls is the order in
    ''' which EscribeLineaRemesa later writes the lines, so callers must add headers, detail records
    ''' and totals exactly in file sequence.
    ''' </summary>
    Private Sub AñadeRegistroRemesa(ByRef Registros As ArrayList, ByVal TipoRegistro As RemesasDS.TipoRegistroRemesa, ByVal TipoSujetoID As Integer, ByVal SujetoID As Integer, ByVal Fecha As Date, ByVal Importe As Decimal, ByVal IDEfecto As Integer, ByVal Concepto As String)
        Try
            Dim nuevoRegistro As RemesasDS.RegistroRemesa
            nuevoRegistro.TipoRegistro = TipoRegistro
            nuevoRegistro.TipoSujetoID = TipoSujetoID
            nuevoRegistro.SujetoID = SujetoID
            nuevoRegistro.Fecha = Fecha
            nuevoRegistro.Importe = Importe
            nuevoRegistro.IDEfecto = IDEfecto
            nuevoRegistro.Concepto = Concepto
            Registros.Add(nuevoRegistro)
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

End Class
