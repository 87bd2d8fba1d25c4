Option Strict Off
Option Explicit On

Partial Public Class TraspasoINICIO2000DS
    Inherits Global.System.Data.DataSet
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        ' Sets the dataset-level identity and serialization mode before any table exists: the name
        ' and namespace feed the XML schema built by GetTypedDataSetSchema, EnforceConstraints set
        ' to true makes any fill that breaks a table constraint throw, and IncludeSchema writes
        ' the schema along with the data when the dataset is serialized.
        Me.DataSetName = "TraspasoINICIO2000DS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/TraspasoINICIO2000DS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Each typed table is created and then added to the base Tables collection in this fixed
        ' order, so the collection's index order follows this sequence; the typed fields and the
        ' collection must point to the same instances.
        Me.tablegestion_zon = New gestion_zonDataTable()
        MyBase.Tables.Add(Me.tablegestion_zon)
        Me.tablegestion_ban = New gestion_banDataTable()
        MyBase.Tables.Add(Me.tablegestion_ban)
        Me.tablegestion_div = New gestion_divDataTable()
        MyBase.Tables.Add(Me.tablegestion_div)
        Me.tablegestion_fpa = New gestion_fpaDataTable()
        MyBase.Tables.Add(Me.tablegestion_fpa)
        Me.tablegestion_cli = New gestion_cliDataTable()
        MyBase.Tables.Add(Me.tablegestion_cli)
        Me.tablegestion_pro = New gestion_proDataTable()
        MyBase.Tables.Add(Me.tablegestion_pro)
        Me.tablegestion_art = New gestion_artDataTable()
        MyBase.Tables.Add(Me.tablegestion_art)
        Me.tablegestion_lin = New gestion_linDataTable()
        MyBase.Tables.Add(Me.tablegestion_lin)
        Me.tablegestion_lic = New gestion_licDataTable()
        MyBase.Tables.Add(Me.tablegestion_lic)
        Me.tablegestion_tar = New gestion_tarDataTable()
        MyBase.Tables.Add(Me.tablegestion_tar)
        Me.tablegestion_inv = New gestion_invDataTable()
        MyBase.Tables.Add(Me.tablegestion_inv)
        Me.tablegestion_ar3 = New gestion_ar3DataTable()
        MyBase.Tables.Add(Me.tablegestion_ar3)
        Me.tablegestion_pr1 = New gestion_pr1DataTable()
        MyBase.Tables.Add(Me.tablegestion_pr1)
        Me.tablegestion_cl1 = New gestion_cl1DataTable()
        MyBase.Tables.Add(Me.tablegestion_cl1)
        Me.tablegestion_cl7 = New gestion_cl7DataTable()
        MyBase.Tables.Add(Me.tablegestion_cl7)
        Me.tablegestion_pr7 = New gestion_pr7DataTable()
        MyBase.Tables.Add(Me.tablegestion_pr7)
        Me.tablegestion_ara = New gestion_araDataTable()
        MyBase.Tables.Add(Me.tablegestion_ara)
        Me.tablegestion_ar2 = New gestion_ar2DataTable()
        MyBase.Tables.Add(Me.tablegestion_ar2)
    End Sub
    
    ''' <summary>
    ''' Returning false from a ShouldSerialize&lt;Property&gt; method tells designer serialization
    ''' to skip that property. All eighteen table properties here do the same, so none of them is
    ''' persisted by the designer.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializegestion_zon() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializegestion_ban() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializegestion_div() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializegestion_fpa() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializegestion_cli() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializegestion_pro() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializegestion_art() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializegestion_lin() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializegestion_lic() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializegestion_tar() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializegestion_inv() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializegestion_ar3() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializegestion_pr1() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializegestion_cl1() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializegestion_cl7() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializegestion_pr7() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializegestion_ara() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializegestion_ar2() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As TraspasoINICIO2000DS = New TraspasoINICIO2000DS()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny  = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        ' The dataset's own schema is added to xs only when no byte-identical schema with the same
        ' target namespace is already there, so repeated calls do not register duplicates.
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream  = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream  = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' Both schemas are written to memory streams and compared byte by byte, and only
                ' candidates of equal length are compared at all. The inner loop stops at the
                ' first differing byte, so reaching the end of s1 means the two streams are
                ' identical and the type can be returned without adding anything.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' s2 is emptied before each candidate is written, so the length check and the
                    ' comparison only ever see the current schema.
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The streams are closed on every path, including the early Return from inside the
                ' loop.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Runs when the dataset's Initialized event fires and creates one table adapter for every
    ''' table except gestion_inv. ActualizaConexion and every Cargar method dereference these
    ''' fields, so they must not be called before this handler has run, or a NullReferenceException
    ''' follows.
    ''' </summary>
    Private Sub TraspasoINICIO2000DS_Initialized(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Initialized
        Me.taZonas = New EnlaceDatos.TraspasoINICIO2000DSTableAdapters.gestion_zonTableAdapter
        Me.taBancos = New EnlaceDatos.TraspasoINICIO2000DSTableAdapters.gestion_banTableAdapter
        Me.taFamilias = New EnlaceDatos.TraspasoINICIO2000DSTableAdapters.gestion_divTableAdapter
        Me.taFP = New EnlaceDatos.TraspasoINICIO2000DSTableAdapters.gestion_fpaTableAdapter
        Me.taClientes = New EnlaceDatos.TraspasoINICIO2000DSTableAdapters.gestion_cliTableAdapter
        Me.taProveedores = New EnlaceDatos.TraspasoINICIO2000DSTableAdapters.gestion_proTableAdapter
        Me.taArticulos = New EnlaceDatos.TraspasoINICIO2000DSTableAdapters.gestion_artTableAdapter
        Me.taVentas = New EnlaceDatos.TraspasoINICIO2000DSTableAdapters.gestion_linTableAdapter
        Me.taCompras = New EnlaceDatos.TraspasoINICIO2000DSTableAdapters.gestion_licTableAdapter
        Me.taAlmacen = New EnlaceDatos.TraspasoINICIO2000DSTableAdapters.gestion_araTableAdapter
        Me.taTarifas = New EnlaceDatos.TraspasoINICIO2000DSTableAdapters.gestion_tarTableAdapter
        Me.taUbi = New EnlaceDatos.TraspasoINICIO2000DSTableAdapters.gestion_ar3TableAdapter
        Me.taContactosProv = New EnlaceDatos.TraspasoINICIO2000DSTableAdapters.gestion_pr1TableAdapter
        Me.taContactosCli = New EnlaceDatos.TraspasoINICIO2000DSTableAdapters.gestion_cl1TableAdapter
        Me.taTarifasCliente = New EnlaceDatos.TraspasoINICIO2000DSTableAdapters.gestion_cl7TableAdapter
        Me.taTarifasProveedor = New EnlaceDatos.TraspasoINICIO2000DSTableAdapters.gestion_pr7TableAdapter
        Me.taTarifasCompra = New EnlaceDatos.TraspasoINICIO2000DSTableAdapters.gestion_ar2TableAdapter
    End Sub
    
    ''' <summary>
    ''' Points all seventeen adapters at the same connection string. An exception while doing this
    ''' is rethrown, so any adapters after the failing one keep their previous connection.
    ''' </summary>
    Public Sub ActualizaConexion(ByVal Conexion As String)
        Try
            Me.taZonas.Connection.ConnectionString = Conexion
            Me.taBancos.Connection.ConnectionString = Conexion
            Me.taFamilias.Connection.ConnectionString = Conexion
            Me.taFP.Connection.ConnectionString = Conexion
            Me.taClientes.Connection.ConnectionString = Conexion
            Me.taProveedores.Connection.ConnectionString = Conexion
            Me.taArticulos.Connection.ConnectionString = Conexion
            Me.taVentas.Connection.ConnectionString = Conexion
            Me.taCompras.Connection.ConnectionString = Conexion
            Me.taAlmacen.Connection.ConnectionString = Conexion
            Me.taTarifas.Connection.ConnectionString = Conexion
            Me.taUbi.Connection.ConnectionString = Conexion
            Me.taContactosProv.Connection.ConnectionString = Conexion
            Me.taContactosCli.Connection.ConnectionString = Conexion
            Me.taTarifasCliente.Connection.ConnectionString = Conexion
            Me.taTarifasProveedor.Connection.ConnectionString = Conexion
            Me.taTarifasCompra.Connection.ConnectionString = Conexion
            
        Catch ex As Exception
            Throw ex
        End Try
        
    End Sub
    
    Private Sub CargarAlbaranesVentas(ByVal Año As Integer)
        ' Every Cargar method follows the same pattern: save the adapter's base SELECT, append a
        ' WHERE and ORDER BY, fill the typed table, then restore the base text in Finally. Because
        ' of that restore, the next call always builds on the unfiltered query, even when Fill
        ' throws.
        Dim SelCommand As String = Me.taVentas.daVentas.SelectCommand.CommandText
        
        Try
            ' The year is concatenated as an integer literal, so a call with 2005 appends " WHERE
            ' aanlin=2005 ORDER BY ...". Fill adds these rows to whatever gestion_lin already
            ' holds.
            Me.taVentas.daVentas.SelectCommand.CommandText = SelCommand & " WHERE aanlin=" & Año & " ORDER BY aanlin, adolin, aselin, anrlin, linlin"
            Me.taVentas.Fill(Me.gestion_lin)
        Catch ex As Exception
            Throw ex
        Finally
            Me.taVentas.daVentas.SelectCommand.CommandText = SelCommand
        End Try
    End Sub
    
    Private Sub CargarAlbaranesVentasAñosAnteriores(ByVal Año As Integer)
        Dim SelCommand As String = Me.taVentas.daVentas.SelectCommand.CommandText
        
        Try
            ' Selects rows from earlier aanlin years whose fanlin is the given year or later. For
            ' 2005, a row with aanlin 2004 and fanlin 2005 is loaded, while a row with aanlin 2005
            ' is left to CargarAlbaranesVentas.
            Me.taVentas.daVentas.SelectCommand.CommandText = SelCommand & " WHERE fanlin >= " & Año & " AND aanlin < " & Año & " ORDER BY aanlin, adolin, aselin, anrlin, linlin"
            Me.taVentas.Fill(Me.gestion_lin)
        Catch ex As Exception
            Throw ex
        Finally
            Me.taVentas.daVentas.SelectCommand.CommandText = SelCommand
        End Try
    End Sub
    
    Private Sub CargarFacturasVentas(ByVal Año As Integer)
        Dim SelCommand As String = Me.taVentas.daVentas.SelectCommand.CommandText
        
        Try
            ' Filters on fanlin alone, and the sort uses fnrlin in place of anrlin. A row matched
            ' by one of the other ventas loaders can match here as well, because the filters use
            ' different columns.
            Me.taVentas.daVentas.SelectCommand.CommandText = SelCommand & " WHERE fanlin=" & Año & " ORDER BY aanlin, adolin, aselin, fnrlin, linlin"
            Me.taVentas.Fill(Me.gestion_lin)
        Catch ex As Exception
            Throw ex
        Finally
            Me.taVentas.daVentas.SelectCommand.CommandText = SelCommand
        End Try
        
    End Sub
    
    Private Sub CargarAlbaranesCompras(ByVal Año As Integer)
        Dim SelCommand As String = Me.taCompras.daCompras.SelectCommand.CommandText
        
        Try
            ' The purchase-line counterpart of CargarAlbaranesVentas: it filters on anolic and
            ' fills gestion_lic.
            Me.taCompras.daCompras.SelectCommand.CommandText = SelCommand & " WHERE anolic=" & Año & " ORDER BY anolic, serlic, nrolic, linlic"
            Me.taCompras.Fill(Me.gestion_lic)
        Catch ex As Exception
            Throw ex
        Finally
            Me.taCompras.daCompras.SelectCommand.CommandText = SelCommand
        End Try
        
    End Sub
    
    Private Sub CargarAlbaranesComprasAñosAnteriores(ByVal Año As Integer)
        Dim SelCommand As String = Me.taCompras.daCompras.SelectCommand.CommandText
        
        Try
            ' For year 2005, this loads rows with anolic before 2005 and anflic of 2005 or later,
            ' mirroring CargarAlbaranesVentasAñosAnteriores.
            Me.taCompras.daCompras.SelectCommand.CommandText = SelCommand & " WHERE anflic >= " & Año & " AND anolic < " & Año & " ORDER BY anolic, serlic, nrolic, linlic"
            Me.taCompras.Fill(Me.gestion_lic)
        Catch ex As Exception
            Throw ex
        Finally
            Me.taCompras.daCompras.SelectCommand.CommandText = SelCommand
        End Try
    End Sub
    
    Private Sub CargarFacturasCompras(ByVal Año As Integer)
        Dim SelCommand As String = Me.taCompras.daCompras.SelectCommand.CommandText
        
        Try
            ' Filters and sorts on the anflic, seflic and faclic columns in place of the anolic
            ' ones.
            Me.taCompras.daCompras.SelectCommand.CommandText = SelCommand & " WHERE anflic=" & Año & " ORDER BY anflic, seflic, faclic, linlic"
            Me.taCompras.Fill(Me.gestion_lic)
        Catch ex As Exception
            Throw ex
        Finally
            Me.taCompras.daCompras.SelectCommand.CommandText = SelCommand
        End Try
    End Sub
    
    Private Sub CargarTarifas()
        Dim SelCommand As String = Me.taTarifas.daTarifas.SelectCommand.CommandText
        
        Try
            ' The IIf wrapper turns a NULL pvptar into 0, so the condition drops rows whose pvptar
            ' is either NULL or zero.
            Me.taTarifas.daTarifas.SelectCommand.CommandText = SelCommand & " WHERE iif(ISNULL(pvptar),0,pvptar)" & " <> 0"
            Me.taTarifas.Fill(Me.gestion_tar)
        Catch ex As Exception
            Throw ex
        Finally
            Me.taTarifas.daTarifas.SelectCommand.CommandText = SelCommand
        End Try
    End Sub
    
    Private Sub CargarTarifasCompra()
        Dim SelCommand As String = Me.taTarifasCompra.daTarifasCompra.SelectCommand.CommandText
        
        Try
            ' No filter is appended, so every row of the base query lands in gestion_ar2. The
            ' command text is still saved and restored in the same way as in the other loaders.
            Me.taTarifasCompra.Fill(Me.gestion_ar2)
        Catch ex As Exception
            Throw ex
        Finally
            Me.taTarifasCompra.daTarifasCompra.SelectCommand.CommandText = SelCommand
        End Try
    End Sub
    
    Private Sub CargarUbicaciones()
        Dim SelCommand As String = Me.taUbi.daUbi.SelectCommand.CommandText
        
        Try
            ' Only rows with almar3 equal to 1 are loaded into gestion_ar3.
            Me.taUbi.daUbi.SelectCommand.CommandText = SelCommand & " WHERE almar3 = 1"
            Me.taUbi.Fill(Me.gestion_ar3)
        Catch ex As Exception
            Throw ex
        Finally
            Me.taUbi.daUbi.SelectCommand.CommandText = SelCommand
        End Try
    End Sub
    
    ''' <summary>
    ''' Writes one purchase price per article: it loads all gestion_ar2 rows, walks every article
    ''' from ArticulosDS, takes the newest matching gestion_ar2 row, and saves it as a single tariff
    ''' through TarifasDS. Articles with no matching row are skipped.
    ''' </summary>
    Public Sub Traspasar(ByVal Año As Integer)
        Try
            Dim i As Integer
            ' 166386 / 1000 gives 166.386, the divisor applied below when monar2 equals 1.
            Dim FV_IVA As Decimal = 166386 / 1000
            ' gestion_ar2 must be filled before the loop, because every per-article lookup is a
            ' Select against this in-memory table.
            Me.CargarTarifasCompra()
            Dim DT_Articulos As New ArticulosDS()
            
            Dim DRS() As DataRow
            
            DT_Articulos.CargarMantenimiento(True)
            
            ' Progress reporting: one start event carrying 18 and the last article index, then one
            ' onSiguienteElemento per article, with i running from 0 to that same last index.
            RaiseEvent onComenzandoMaestro(18, DT_Articulos.Articulos.Count - 1, String.Empty)
            Dim DT_Tarifas As New TarifasDS()
            For i = 0 To DT_Articulos.Articulos.Count - 1
                RaiseEvent onSiguienteElemento(i, DT_Articulos.Articulos.Count - 1)
                
                ' Apostrophes in the article code are replaced with "." so they cannot end the
                ' quoted literal in the filter expression; a code containing a quote therefore
                ' only matches an artar2 that holds "." in that position. Sorting by fecar2 DESC
                ' puts the most recent row at DRS(0).
                DRS = Me.gestion_ar2.Select("artar2='" & DT_Articulos.Articulos(i).Codigo.Replace("'", ".") & "'", "fecar2 DESC")
                If DRS.Length > 0 Then
                    With CType(DRS(0), TraspasoINICIO2000DS.gestion_ar2Row)
                        ' The Clear comes before NuevoArticulo, so Tarifas(0) is the only tariff
                        ' row present when Actualizar runs. If NuevoArticulo added no row,
                        ' Tarifas(0) would throw.
                        DT_Tarifas.Clear()
                        DT_Tarifas.NuevoArticulo(DT_Articulos.Articulos(i).IDArticulo, 1)
                        
                        If .monar2 = 1 Then
                            ' When monar2 is 1, the cost is divided by 166.386 and rounded to 4
                            ' decimals: a cosar2 of 1000 gives 6.0101. Any other monar2 copies
                            ' cosar2 unchanged.
                            DT_Tarifas.Tarifas(0).Precio = Math.Round(.cosar2 / FV_IVA, 4)
                        Else
                            DT_Tarifas.Tarifas(0).Precio = .cosar2
                        End If
                        
                        DT_Tarifas.Actualizar(CType(-1, DataViewRowState))
                    End With
                End If
            Next i
            
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
    
    ''' <summary>
    ''' Left-pads Cadena with zeros up to Longitud characters. Aux starts as Nothing, and
    ''' concatenating Nothing acts as an empty string, so ("42", 5) runs the loop for i = 2 to 4 and
    ''' returns "00042". A string already at or past Longitud comes back unchanged, and an empty or
    ''' all-blank string returns "".
    ''' </summary>
    Public Function RellenaCeros(ByVal Cadena As String, ByVal Longitud As Integer) As String
        Dim Aux As String, i As Integer
        
        Try
            If Trim(Cadena) <> "" Then
                For i = Len(Cadena) To Longitud - 1
                    Aux = Aux & "0"
                Next i
                
                Return (Aux) & Cadena
            Else
                Return ""
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    
    ''' <summary>
    ''' Maps a numeric code to a place name. Code 0 returns "". Codes 1 to 4 match empty cases, and
    ''' any code not listed matches no case at all, so both return Nothing.
    ''' </summary>
    Public Function DameProvincia(ByVal Cod As Integer) As String
        Dim Retorno As String = Nothing
        
        Try
            Select Case Cod
                Case 0 : Retorno = ""
                Case 1
                Case 2
                Case 3
                Case 4
                
                Case 20 : Retorno = "San Sebastian"
                Case 22 : Retorno = "Huesca"
                Case 15 : Retorno = "La Coruña"
                Case 24 : Retorno = "Leon"
                Case 14 : Retorno = "Cordoba"
                Case 26 : Retorno = "La Rioja"
                Case 8 : Retorno = "Barcelona"
                Case 5 : Retorno = "Avila"
                Case 29 : Retorno = "Malaga"
                Case 28 : Retorno = "Madrid"
                Case 25 : Retorno = "Lerida"
                Case 30 : Retorno = "Murcia"
                Case 33 : Retorno = "Asturias"
                Case 36 : Retorno = "Alemania"
                Case 37 : Retorno = "Salamanca"
                Case 39 : Retorno = "Santander"
                Case 31 : Retorno = "Navarra"
                Case 41 : Retorno = "Sevilla"
                Case 44 : Retorno = "Teruel"
                Case 18 : Retorno = "Granada"
                Case 46 : Retorno = "Valencia"
                Case 47 : Retorno = "Valladolid"
                Case 48 : Retorno = "Bilbao"
                Case 50 : Retorno = "Zaragoza"
                Case 60 : Retorno = "Frankfurt"
                Case 64 : Retorno = "Francia"
                Case 23 : Retorno = "Jaen"
            End Select
            
            Return Retorno
            
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    
    ''' <summary>
    ''' Returns the first five characters only when there are at least five and IsNumeric accepts
    ''' them. "28001 Madrid" gives "28001"; "Madrid" or "2800" gives "".
    ''' </summary>
    Public Function DameCodPostal(ByVal Texto As String) As String
        Try
            Dim Retorno As String
            If Len(Texto) >= 5 Then
                Retorno = Mid(Texto, 1, 5)
                
                If IsNumeric(Retorno) Then
                    Return Retorno
                Else
                    Return ""
                End If
            Else
                Return ""
            End If
            
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    
    ''' <summary>
    ''' Works alongside DameCodPostal: when the text starts with five numeric characters, it skips
    ''' them plus one separator character, so "28001 Madrid" gives "Madrid". Any other text is
    ''' returned whole. A text that is exactly "28001" gives "", because Mid returns an empty string
    ''' when the start position lies past the end.
    ''' </summary>
    Public Function DamePoblacion(ByVal Texto As String) As String
        Try
            Dim Aux As String, Numero As Boolean = False
            If Len(Texto) >= 5 Then
                Aux = Mid(Texto, 1, 5)
                If IsNumeric(Aux) Then
                    Numero = True
                End If
            End If
            
            If Numero Then
                Return Mid(Texto, 7)
            Else
                Return Texto
            End If
            
            
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    
    ''' <summary>
    ''' Maps codes 1 to 4 to 5, 6, 3 and 4. Any other value leaves the function without a Return, so
    ''' Visual Basic returns the Integer default, 0.
    ''' </summary>
    Public Function DameIVA(ByVal IVA As Integer) As Integer
        Try
            Select Case IVA
                Case 1 : Return 5
                Case 2 : Return 6
                Case 3 : Return 3
                Case 4 : Return 4
            End Select
            
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    
    ''' <summary>
    ''' "C" gives 3 and "G" gives 2. The comparison is case-sensitive under the default Option
    ''' Compare Binary, and every other string, lowercase included, yields the default 0.
    ''' </summary>
    Public Function DameFormaEfecto(ByVal Forma As String) As Integer
        Try
            Select Case Forma
                Case "C" : Return 3
                Case "G" : Return 2
            End Select
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    
    Public Function DameFPCliente(ByVal IDFP As Integer) As Integer
        Try
            ' Code 1 is kept as 1 and every other code is shifted up by one, so 3 becomes 4 and 0
            ' becomes 1.
            If IDFP = 1 Then Return 1 Else Return IDFP + 1
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    
    Public Function DameFPProveedor(ByVal FP As String) As Integer
        Try
            ' Only exactly "C" gives 2. Every other value gives 6, including Nothing, which Visual
            ' Basic compares as an empty string.
            If FP = "C" Then Return 2 Else Return 6
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    
    Private Function DameNumAlbaranVentasI2000(ByVal Año As Integer, ByVal Serie As Integer, ByVal Alb As Integer, ByVal AT As String) As String
        Try
            ' Builds "AV", the last two digits of a four-digit year, AT, Serie, then Alb
            ' zero-padded to seven digits. For (2005, 1, 42, "A") the result is "AV05A10000042". A
            ' year of fewer than four digits, or an Alb longer than seven digits, makes Substring
            ' throw.
            Return "AV" & Año.ToString.Substring(2, 2) & AT & Serie & "0000000".Substring(0, "0000000".Length - Alb.ToString.Length) & Alb.ToString
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    
    Private Function DameNumFacturaVentasI2000(ByVal Año As Integer, ByVal Serie As Integer, ByVal Fac As Integer, ByVal AT As String) As String
        Try
            ' Same layout as the sales delivery-note number, with the prefix "FV": (2005, 1, 42,
            ' "A") gives "FV05A10000042".
            Return "FV" & Año.ToString.Substring(2, 2) & AT & Serie & "0000000".Substring(0, "0000000".Length - Fac.ToString.Length) & Fac.ToString
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    
    Private Function DameNumAlbaranComprasI2000(ByVal Año As Integer, ByVal Serie As String, ByVal Alb As Integer) As String
        Try
            ' A one-character Serie is padded to two characters, so (2005, "3", 7) gives
            ' "AC05030000007". IIf evaluates both branches, which is harmless here because both
            ' are plain concatenations. Serie has no AT segment here, and an Alb longer than seven
            ' digits makes Substring throw.
            Return "AC" & Año.ToString.Substring(2, 2) & IIf(Serie.ToString.Length = 1, "0" & Serie, Serie) & "0000000".Substring(0, "0000000".Length - Alb.ToString.Length) & Alb.ToString
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    
End Class
