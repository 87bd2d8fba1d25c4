Partial Public Class TraspasoSolriRenDS
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("tClientes")) Is Nothing) Then
                MyBase.Tables.Add(New tClientesDataTable(ds.Tables("tClientes")))
            End If
            If (Not (ds.Tables("tClientesAux")) Is Nothing) Then
                MyBase.Tables.Add(New tClientesAuxDataTable(ds.Tables("tClientesAux")))
            End If
            If (Not (ds.Tables("tProveedores")) Is Nothing) Then
                MyBase.Tables.Add(New tProveedoresDataTable(ds.Tables("tProveedores")))
            End If
            If (Not (ds.Tables("tProveedoresAux")) Is Nothing) Then
                MyBase.Tables.Add(New tProveedoresAuxDataTable(ds.Tables("tProveedoresAux")))
            End If
            If (Not (ds.Tables("tFamilias")) Is Nothing) Then
                MyBase.Tables.Add(New tFamiliasDataTable(ds.Tables("tFamilias")))
            End If
            If (Not (ds.Tables("tSubfamilias")) Is Nothing) Then
                MyBase.Tables.Add(New tSubfamiliasDataTable(ds.Tables("tSubfamilias")))
            End If
            If (Not (ds.Tables("tArticulos")) Is Nothing) Then
                MyBase.Tables.Add(New tArticulosDataTable(ds.Tables("tArticulos")))
            End If
            If (Not (ds.Tables("tArticulosTarifas")) Is Nothing) Then
                MyBase.Tables.Add(New tArticulosTarifasDataTable(ds.Tables("tArticulosTarifas")))
            End If
            If (Not (ds.Tables("tAgentes")) Is Nothing) Then
                MyBase.Tables.Add(New tAgentesDataTable(ds.Tables("tAgentes")))
            End If
            If (Not (ds.Tables("tFormasPago")) Is Nothing) Then
                MyBase.Tables.Add(New tFormasPagoDataTable(ds.Tables("tFormasPago")))
            End If
            If (Not (ds.Tables("tSectorActividad")) Is Nothing) Then
                MyBase.Tables.Add(New tSectorActividadDataTable(ds.Tables("tSectorActividad")))
            End If
            If (Not (ds.Tables("tZonaVentas")) Is Nothing) Then
                MyBase.Tables.Add(New tZonaVentasDataTable(ds.Tables("tZonaVentas")))
            End If
            If (Not (ds.Tables("tAlmacenUbiLote")) Is Nothing) Then
                MyBase.Tables.Add(New tAlmacenUbiLoteDataTable(ds.Tables("tAlmacenUbiLote")))
            End If
            If (Not (ds.Tables("tTarifas")) Is Nothing) Then
                MyBase.Tables.Add(New tTarifasDataTable(ds.Tables("tTarifas")))
            End If
            If (Not (ds.Tables("tClientesTarifas")) Is Nothing) Then
                MyBase.Tables.Add(New tClientesTarifasDataTable(ds.Tables("tClientesTarifas")))
            End If
            If (Not (ds.Tables("tCliCondicion")) Is Nothing) Then
                MyBase.Tables.Add(New tCliCondicionDataTable(ds.Tables("tCliCondicion")))
            End If
            If (Not (ds.Tables("tCliOfertas")) Is Nothing) Then
                MyBase.Tables.Add(New tCliOfertasDataTable(ds.Tables("tCliOfertas")))
            End If
            If (Not (ds.Tables("tProOfertas")) Is Nothing) Then
                MyBase.Tables.Add(New tProOfertasDataTable(ds.Tables("tProOfertas")))
            End If
            If (Not (ds.Tables("tProCondicion")) Is Nothing) Then
                MyBase.Tables.Add(New tProCondicionDataTable(ds.Tables("tProCondicion")))
            End If
            If (Not (ds.Tables("tArticulosCodigoBarras")) Is Nothing) Then
                MyBase.Tables.Add(New tArticulosCodigoBarrasDataTable(ds.Tables("tArticulosCodigoBarras")))
            End If
            If (Not (ds.Tables("tCliDirEnvio")) Is Nothing) Then
                MyBase.Tables.Add(New tCliDirEnvioDataTable(ds.Tables("tCliDirEnvio")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletClientes = CType(MyBase.Tables("tClientes"),tClientesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletClientes) Is Nothing) Then
                Me.tabletClientes.InitVars
            End If
        End If
        Me.tabletClientesAux = CType(MyBase.Tables("tClientesAux"),tClientesAuxDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletClientesAux) Is Nothing) Then
                Me.tabletClientesAux.InitVars
            End If
        End If
        Me.tabletProveedores = CType(MyBase.Tables("tProveedores"),tProveedoresDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletProveedores) Is Nothing) Then
                Me.tabletProveedores.InitVars
            End If
        End If
        Me.tabletProveedoresAux = CType(MyBase.Tables("tProveedoresAux"),tProveedoresAuxDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletProveedoresAux) Is Nothing) Then
                Me.tabletProveedoresAux.InitVars
            End If
        End If
        Me.tabletFamilias = CType(MyBase.Tables("tFamilias"),tFamiliasDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletFamilias) Is Nothing) Then
                Me.tabletFamilias.InitVars
            End If
        End If
        Me.tabletSubfamilias = CType(MyBase.Tables("tSubfamilias"),tSubfamiliasDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletSubfamilias) Is Nothing) Then
                Me.tabletSubfamilias.InitVars
            End If
        End If
        Me.tabletArticulos = CType(MyBase.Tables("tArticulos"),tArticulosDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletArticulos) Is Nothing) Then
                Me.tabletArticulos.InitVars
            End If
        End If
        Me.tabletArticulosTarifas = CType(MyBase.Tables("tArticulosTarifas"),tArticulosTarifasDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletArticulosTarifas) Is Nothing) Then
                Me.tabletArticulosTarifas.InitVars
            End If
        End If
        Me.tabletAgentes = CType(MyBase.Tables("tAgentes"),tAgentesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletAgentes) Is Nothing) Then
                Me.tabletAgentes.InitVars
            End If
        End If
        Me.tabletFormasPago = CType(MyBase.Tables("tFormasPago"),tFormasPagoDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletFormasPago) Is Nothing) Then
                Me.tabletFormasPago.InitVars
            End If
        End If
        Me.tabletSectorActividad = CType(MyBase.Tables("tSectorActividad"),tSectorActividadDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletSectorActividad) Is Nothing) Then
                Me.tabletSectorActividad.InitVars
            End If
        End If
        Me.tabletZonaVentas = CType(MyBase.Tables("tZonaVentas"),tZonaVentasDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletZonaVentas) Is Nothing) Then
                Me.tabletZonaVentas.InitVars
            End If
        End If
        Me.tabletAlmacenUbiLote = CType(MyBase.Tables("tAlmacenUbiLote"),tAlmacenUbiLoteDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletAlmacenUbiLote) Is Nothing) Then
                Me.tabletAlmacenUbiLote.InitVars
            End If
        End If
        Me.tabletTarifas = CType(MyBase.Tables("tTarifas"),tTarifasDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletTarifas) Is Nothing) Then
                Me.tabletTarifas.InitVars
            End If
        End If
        Me.tabletClientesTarifas = CType(MyBase.Tables("tClientesTarifas"),tClientesTarifasDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletClientesTarifas) Is Nothing) Then
                Me.tabletClientesTarifas.InitVars
            End If
        End If
        Me.tabletCliCondicion = CType(MyBase.Tables("tCliCondicion"),tCliCondicionDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletCliCondicion) Is Nothing) Then
                Me.tabletCliCondicion.InitVars
            End If
        End If
        Me.tabletCliOfertas = CType(MyBase.Tables("tCliOfertas"),tCliOfertasDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletCliOfertas) Is Nothing) Then
                Me.tabletCliOfertas.InitVars
            End If
        End If
        Me.tabletProOfertas = CType(MyBase.Tables("tProOfertas"),tProOfertasDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletProOfertas) Is Nothing) Then
                Me.tabletProOfertas.InitVars
            End If
        End If
        Me.tabletProCondicion = CType(MyBase.Tables("tProCondicion"),tProCondicionDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletProCondicion) Is Nothing) Then
                Me.tabletProCondicion.InitVars
            End If
        End If
        Me.tabletArticulosCodigoBarras = CType(MyBase.Tables("tArticulosCodigoBarras"),tArticulosCodigoBarrasDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletArticulosCodigoBarras) Is Nothing) Then
                Me.tabletArticulosCodigoBarras.InitVars
            End If
        End If
        Me.tabletCliDirEnvio = CType(MyBase.Tables("tCliDirEnvio"),tCliDirEnvioDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletCliDirEnvio) Is Nothing) Then
                Me.tabletCliDirEnvio.InitVars
            End If
        End If
        Me.relationFK_tClientesAux_tClientes = Me.Relations("FK_tClientesAux_tClientes")
        Me.relationFK_tProveedoresAux_tProveedores = Me.Relations("FK_tProveedoresAux_tProveedores")
        Me.relationFK_tSubfamilias_tFamilias = Me.Relations("FK_tSubfamilias_tFamilias")
        Me.relationFK_tArticulosTarifas_tArticulos = Me.Relations("FK_tArticulosTarifas_tArticulos")
        Me.relationtArticulos_tArticulosCodigoBarras = Me.Relations("tArticulos_tArticulosCodigoBarras")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "TraspasoSolriRenDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/TraspasoSolriRenDS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletClientes = New tClientesDataTable
        MyBase.Tables.Add(Me.tabletClientes)
        Me.tabletClientesAux = New tClientesAuxDataTable
        MyBase.Tables.Add(Me.tabletClientesAux)
        Me.tabletProveedores = New tProveedoresDataTable
        MyBase.Tables.Add(Me.tabletProveedores)
        Me.tabletProveedoresAux = New tProveedoresAuxDataTable
        MyBase.Tables.Add(Me.tabletProveedoresAux)
        Me.tabletFamilias = New tFamiliasDataTable
        MyBase.Tables.Add(Me.tabletFamilias)
        Me.tabletSubfamilias = New tSubfamiliasDataTable
        MyBase.Tables.Add(Me.tabletSubfamilias)
        Me.tabletArticulos = New tArticulosDataTable
        MyBase.Tables.Add(Me.tabletArticulos)
        Me.tabletArticulosTarifas = New tArticulosTarifasDataTable
        MyBase.Tables.Add(Me.tabletArticulosTarifas)
        Me.tabletAgentes = New tAgentesDataTable
        MyBase.Tables.Add(Me.tabletAgentes)
        Me.tabletFormasPago = New tFormasPagoDataTable
        MyBase.Tables.Add(Me.tabletFormasPago)
        Me.tabletSectorActividad = New tSectorActividadDataTable
        MyBase.Tables.Add(Me.tabletSectorActividad)
        Me.tabletZonaVentas = New tZonaVentasDataTable
        MyBase.Tables.Add(Me.tabletZonaVentas)
        Me.tabletAlmacenUbiLote = New tAlmacenUbiLoteDataTable
        MyBase.Tables.Add(Me.tabletAlmacenUbiLote)
        Me.tabletTarifas = New tTarifasDataTable
        MyBase.Tables.Add(Me.tabletTarifas)
        Me.tabletClientesTarifas = New tClientesTarifasDataTable
        MyBase.Tables.Add(Me.tabletClientesTarifas)
        Me.tabletCliCondicion = New tCliCondicionDataTable
        MyBase.Tables.Add(Me.tabletCliCondicion)
        Me.tabletCliOfertas = New tCliOfertasDataTable
        MyBase.Tables.Add(Me.tabletCliOfertas)
        Me.tabletProOfertas = New tProOfertasDataTable
        MyBase.Tables.Add(Me.tabletProOfertas)
        Me.tabletProCondicion = New tProCondicionDataTable
        MyBase.Tables.Add(Me.tabletProCondicion)
        Me.tabletArticulosCodigoBarras = New tArticulosCodigoBarrasDataTable
        MyBase.Tables.Add(Me.tabletArticulosCodigoBarras)
        Me.tabletCliDirEnvio = New tCliDirEnvioDataTable
        MyBase.Tables.Add(Me.tabletCliDirEnvio)
        Me.relationFK_tClientesAux_tClientes = New Global.System.Data.DataRelation("FK_tClientesAux_tClientes", New Global.System.Data.DataColumn() {Me.tabletClientes.IDClienteColumn}, New Global.System.Data.DataColumn() {Me.tabletClientesAux.ClienteIDColumn}, false)
        Me.Relations.Add(Me.relationFK_tClientesAux_tClientes)
        Me.relationFK_tProveedoresAux_tProveedores = New Global.System.Data.DataRelation("FK_tProveedoresAux_tProveedores", New Global.System.Data.DataColumn() {Me.tabletProveedores.IDProveedorColumn}, New Global.System.Data.DataColumn() {Me.tabletProveedoresAux.ProveedorIDColumn}, false)
        Me.Relations.Add(Me.relationFK_tProveedoresAux_tProveedores)
        Me.relationFK_tSubfamilias_tFamilias = New Global.System.Data.DataRelation("FK_tSubfamilias_tFamilias", New Global.System.Data.DataColumn() {Me.tabletFamilias.IDFamiliaColumn}, New Global.System.Data.DataColumn() {Me.tabletSubfamilias.FamiliaIDColumn}, false)
        Me.Relations.Add(Me.relationFK_tSubfamilias_tFamilias)
        Me.relationFK_tArticulosTarifas_tArticulos = New Global.System.Data.DataRelation("FK_tArticulosTarifas_tArticulos", New Global.System.Data.DataColumn() {Me.tabletArticulos.IDArticuloColumn}, New Global.System.Data.DataColumn() {Me.tabletArticulosTarifas.ArticuloIDColumn}, false)
        Me.Relations.Add(Me.relationFK_tArticulosTarifas_tArticulos)
        Me.relationtArticulos_tArticulosCodigoBarras = New Global.System.Data.DataRelation("tArticulos_tArticulosCodigoBarras", New Global.System.Data.DataColumn() {Me.tabletArticulos.IDArticuloColumn}, New Global.System.Data.DataColumn() {Me.tabletArticulosCodigoBarras.ArticuloIDColumn}, false)
        Me.Relations.Add(Me.relationtArticulos_tArticulosCodigoBarras)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetClientes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetClientesAux() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetProveedores() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetProveedoresAux() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetFamilias() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetSubfamilias() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetArticulos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetArticulosTarifas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetAgentes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetFormasPago() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetSectorActividad() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetZonaVentas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetAlmacenUbiLote() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetTarifas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetClientesTarifas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetCliCondicion() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetCliOfertas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetProOfertas() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetProCondicion() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetArticulosCodigoBarras() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetCliDirEnvio() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As TraspasoSolriRenDS = New TraspasoSolriRenDS
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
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
    
End Class
