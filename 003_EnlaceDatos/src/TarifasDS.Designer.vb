Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("TarifasDS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class TarifasDS
    Inherits Global.System.Data.DataSet
    
    Private tableTarifas As TarifasDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Tarifas")) Is Nothing) Then
                MyBase.Tables.Add(New TarifasDataTable(ds.Tables("Tarifas")))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tarifas() As TarifasDataTable
        Get
            Return Me.tableTarifas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As TarifasDS = CType(MyBase.Clone,TarifasDS)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Tarifas")) Is Nothing) Then
                MyBase.Tables.Add(New TarifasDataTable(ds.Tables("Tarifas")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
        Me.tableTarifas = CType(MyBase.Tables("Tarifas"),TarifasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTarifas) Is Nothing) Then
                Me.tableTarifas.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "TarifasDS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/TarifasDS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTarifas = New TarifasDataTable()
        MyBase.Tables.Add(Me.tableTarifas)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTarifas() As Boolean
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
        Dim ds As TarifasDS = New TarifasDS()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
    
    Public Delegate Sub TarifasRowChangeEventHandler(ByVal sender As Object, ByVal e As TarifasRowChangeEvent)
    
    Public Event onErrorAgrupacionConPrecio()
    
    Public Event onErrorPrecioAcumulable()
    
    Public Event onErrorTarifaArticuloExistente()


#Region "Cargar tarifas"

    ''' <summary>
    ''' Carga todas las tarifas.
    ''' </summary>
    ''' <returns>Num registros.</returns>
    ''' <remarks></remarks>
    Public Function Cargar() As Integer
        QuitarEventos()

        Try
            Me.Clear()

            taTarifas.Fill(Me.Tarifas)

            Return Tarifas.Count
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Función que carga las lineas de tarifa con precio para un sujeto determinado
    ''' y un artículo determinado.
    ''' </summary>
    ''' <param name="IDTipoTarifa">ID del tipo de tarifa. Cliente (_TipoTarifaClienteDefecto) o Proveedor (_TipoTarifaProveedorDefecto).</param>
    ''' <param name="IDSujeto">ID del cliente o proveedor</param>
    ''' <param name="IDArticulo">ID del artículo</param>
    ''' <returns>Num registros.</returns>
    ''' <remarks></remarks>
    Private Function CargarTarifasPrecioSujeto(ByVal IDTipoTarifa As Integer, ByVal IDSujeto As Integer, ByVal IDArticulo As Integer, ByVal Fecha As Date, ByVal Cantidad As Decimal) As Integer
        Dim SQLBase As String = taTarifas.daTarifas.SelectCommand.CommandText

        QuitarEventos()

        Try
            Me.Clear()

            Dim sb As New System.Text.StringBuilder
            Dim IDSubFamilia As Integer = ArticulosDS.DameSubFamiliaID(IDArticulo)

            sb.Append("tarifas.TipoTarifaID=" & IDTipoTarifa & " AND (tarifas.FechaInicio IS NULL OR tarifas.FechaInicio <= '" & FechaSQL(Fecha) & "') AND (tarifas.FechaFin IS NULL OR tarifas.FechaFin >= '" & FechaSQL(Fecha) & "') AND tarifas.CantidadMin <= " & Cantidad.ToString(System.Globalization.CultureInfo.InvariantCulture) & " AND tarifas.Precio IS NOT NULL")

            If IDTipoTarifa = 1 Then        '' TARIFA PROVEEDOR
                sb.Append(" AND tarifas.ProveedorID=" & IDSujeto & " AND tarifas.ArticuloID=" & IDArticulo)
            ElseIf IDTipoTarifa = 2 Then        '' TARIFA CLIENTE
                sb.Append(" AND tarifas.ClienteID=" & IDSujeto & " AND tarifas.ArticuloID=" & IDArticulo)
            End If

            taTarifas.daTarifas.SelectCommand.CommandText = SQLBase & " WHERE " & sb.ToString
            taTarifas.Fill(Me.Tarifas)

            Return Tarifas.Count
        Catch ex As Exception
            Throw ex
        Finally
            taTarifas.daTarifas.SelectCommand.CommandText = SQLBase

            PonerEventos()
        End Try
    End Function
    ''' <summary>
    ''' Función que carga las lineas de tarifa con precio para una forma de tarifa determinada
    ''' y un artículo determinado.
    ''' </summary>
    ''' <param name="IDTipoTarifa">ID del tipo de tarifa. Cliente (_TipoTarifaClienteDefecto) o Proveedor (_TipoTarifaProveedorDefecto).</param>
    ''' <param name="IDFormaTarifa">ID de la forma de tarifa</param>
    ''' <param name="IDArticulo">ID del artículo</param>
    ''' <returns>Num registros.</returns>
    ''' <remarks></remarks>
    Private Function CargarTarifasPrecioFormaTarifa(ByVal IDTipoTarifa As Integer, ByVal IDFormaTarifa As Integer, ByVal IDArticulo As Integer, ByVal Fecha As Date, ByVal Cantidad As Decimal) As Integer
        Dim SQLBase As String = taTarifas.daTarifas.SelectCommand.CommandText

        QuitarEventos()

        Try
            Me.Clear()

            Dim sb As New System.Text.StringBuilder
            Dim IDSubFamilia As Integer = ArticulosDS.DameSubFamiliaID(IDArticulo)

            sb.Append("tarifas.TipoTarifaID=" & IDTipoTarifa & " AND (tarifas.FechaInicio IS NULL OR tarifas.FechaInicio <= '" & FechaSQL(Fecha) & "') AND (tarifas.FechaFin IS NULL OR tarifas.FechaFin >= '" & FechaSQL(Fecha) & "') AND tarifas.CantidadMin <= " & Cantidad.ToString(System.Globalization.CultureInfo.InvariantCulture) & " AND tarifas.ArticuloID=" & IDArticulo & " AND tarifas.FormaTarifaID=" & IDFormaTarifa & " AND tarifas.Precio IS NOT NULL")

            taTarifas.daTarifas.SelectCommand.CommandText = SQLBase & " WHERE " & sb.ToString
            taTarifas.Fill(Me.Tarifas)

            Return Tarifas.Count
        Catch ex As Exception
            Throw ex
        Finally
            taTarifas.daTarifas.SelectCommand.CommandText = SQLBase

            PonerEventos()
        End Try
    End Function
    ''' <summary>
    ''' Función que carga las lineas de tarifa con precio para un artículo determinado.
    ''' </summary>
    ''' <param name="IDTipoTarifa">ID del tipo de tarifa. Cliente (_TipoTarifaClienteDefecto) o Proveedor (_TipoTarifaProveedorDefecto).</param>
    ''' <param name="IDArticulo">ID del artículo</param>
    ''' <returns>Num registros.</returns>
    ''' <remarks></remarks>
    Private Function CargarTarifasPrecioArticulo(ByVal IDTipoTarifa As Integer, ByVal IDArticulo As Integer, ByVal Fecha As Date, ByVal Cantidad As Decimal) As Integer
        Dim SQLBase As String = taTarifas.daTarifas.SelectCommand.CommandText

        QuitarEventos()

        Try
            Me.Clear()

            Dim sb As New System.Text.StringBuilder
            Dim IDSubFamilia As Integer = ArticulosDS.DameSubFamiliaID(IDArticulo)

            sb.Append("tarifas.TipoTarifaID=" & IDTipoTarifa & " AND (tarifas.FechaInicio IS NULL OR tarifas.FechaInicio <= '" & FechaSQL(Fecha) & "') AND (tarifas.FechaFin IS NULL OR tarifas.FechaFin >= '" & FechaSQL(Fecha) & "') AND tarifas.CantidadMin <= " & Cantidad.ToString(System.Globalization.CultureInfo.InvariantCulture) & " AND tarifas.ArticuloID=" & IDArticulo & " AND tarifas.Precio IS NOT NULL")

            taTarifas.daTarifas.SelectCommand.CommandText = SQLBase & " WHERE " & sb.ToString
            taTarifas.Fill(Me.Tarifas)

            Return Tarifas.Count
        Catch ex As Exception
            Throw ex
        Finally
            taTarifas.daTarifas.SelectCommand.CommandText = SQLBase

            PonerEventos()
        End Try
    End Function
    ''' <summary>
    ''' Función que carga las lineas de tarifa con descuento para un sujeto determinado
    ''' y un artículo determinado.
    ''' </summary>
    ''' <param name="IDTipoTarifa">ID del tipo de tarifa. Cliente (_TipoTarifaClienteDefecto) o Proveedor (_TipoTarifaProveedorDefecto).</param>
    ''' <param name="IDSujeto">ID del sujeto</param>
    ''' <param name="IDArticulo">ID del artículo</param>
    ''' <returns>Num registros.</returns>
    ''' <remarks></remarks>
    Private Function CargarTarifasDescuento(ByVal IDTipoTarifa As Integer, ByVal IDSujeto As Integer, ByVal IDArticulo As Integer, ByVal Fecha As Date, ByVal Cantidad As Decimal, Optional ByVal DescargaDataset As Boolean = False) As Integer
        Dim SQLBase As String = taTarifas.daTarifas.SelectCommand.CommandText

        QuitarEventos()

        Try
            If DescargaDataset Then
                Me.Clear()  'borra el datadset
            End If

            Dim sb As New System.Text.StringBuilder
            Dim IDSubFamilia As Integer = ArticulosDS.DameSubFamiliaID(IDArticulo)

            'Se cargan las tarifas
            sb.Append("tarifas.TipoTarifaID=" & IDTipoTarifa & " AND (tarifas.FechaInicio IS NULL OR tarifas.FechaInicio <= '" & FechaSQL(Fecha) & "') AND (tarifas.FechaFin IS NULL OR tarifas.FechaFin >= '" & FechaSQL(Fecha) & "') AND tarifas.CantidadMin <= " & Cantidad.ToString(System.Globalization.CultureInfo.InvariantCulture) & " AND tarifas.Dto IS NOT NULL")
            If IDTipoTarifa = 1 Then    '' TARIFA PROVEEDOR
                '' SE CARGAN LAS LINEAS DEL PROVEEDOR
                sb.Append(" AND ((tarifas.ProveedorID=" & IDSujeto & " AND tarifas.ArticuloID=" & IDArticulo & ")")
                sb.Append(" OR (tarifas.ProveedorID=" & IDSujeto & " AND tarifas.SubFamiliaID=" & IDSubFamilia & ")")
                sb.Append(" OR (tarifas.ProveedorID=" & IDSujeto & " AND tarifas.FamiliaID=" & FamiliasDS.DameFamiliaID(IDSubFamilia) & ")")
                sb.Append(" OR (tarifas.ProveedorID=" & IDSujeto & " AND tarifas.FamiliaID IS NULL AND tarifas.SubFamiliaID IS NULL AND tarifas.ArticuloID IS NULL)")

                '' GENERICO PARA TODOS LOS PROVEEDORES
                sb.Append(" OR (tarifas.ProveedorID IS NULL AND tarifas.SectorID IS NULL AND tarifas.SubFamiliaID=" & IDSubFamilia & ")")
                sb.Append(" OR (tarifas.ProveedorID IS NULL AND tarifas.SectorID IS NULL AND tarifas.FamiliaID=" & FamiliasDS.DameFamiliaID(IDSubFamilia) & ")")
                sb.Append(" OR (tarifas.ProveedorID IS NULL AND tarifas.SectorID IS NULL AND tarifas.SubFamiliaID IS NULL AND tarifas.FamiliaID IS NULL AND tarifas.ArticuloID=" & IDArticulo & ")")

                '' SE CARGAN LAS LINEAS DEL SECTOR DEL PROVEEDOR
                Dim IDSector As Integer = ProveedoresDS.DameSectorID(IDSujeto)

                If IDSector <> -1 Then
                    sb.Append(" OR (tarifas.SectorID=" & IDSector & " AND tarifas.SubFamiliaID IS NULL AND tarifas.FamiliaID IS NULL AND tarifas.ArticuloID IS NULL)")
                    sb.Append(" OR (tarifas.SectorID=" & IDSector & " AND tarifas.ArticuloID=" & IDArticulo & ")")
                    sb.Append(" OR (tarifas.SectorID=" & IDSector & " AND tarifas.SubFamiliaID=" & IDSubFamilia & ")")
                    sb.Append(" OR (tarifas.SectorID=" & IDSector & " AND tarifas.FamiliaID=" & FamiliasDS.DameFamiliaID(IDSubFamilia) & ")")
                End If

                sb.Append(")")
            ElseIf IDTipoTarifa = 2 Then    '' TARIFA CLIENTE
                '' SE CARGA LA LINEA DEL CLIENTE
                sb.Append(" AND ((tarifas.ClienteID=" & IDSujeto & " AND tarifas.ArticuloID=" & IDArticulo & ")")
                sb.Append(" OR (tarifas.ClienteID=" & IDSujeto & " AND tarifas.SubFamiliaID=" & IDSubFamilia & ")")
                sb.Append(" OR (tarifas.ClienteID=" & IDSujeto & " AND tarifas.FamiliaID=" & FamiliasDS.DameFamiliaID(IDSubFamilia) & ")")
                sb.Append(" OR (tarifas.ClienteID=" & IDSujeto & " AND tarifas.FamiliaID IS NULL AND tarifas.SubFamiliaID IS NULL AND tarifas.ArticuloID IS NULL)")

                '' GENERICO PARA TODOS LOS CLIENTES
                sb.Append(" OR (tarifas.ClienteID IS NULL AND tarifas.SectorID IS NULL AND tarifas.ZonaVentasID IS NULL AND tarifas.SubFamiliaID=" & IDSubFamilia & ")")
                sb.Append(" OR (tarifas.ClienteID IS NULL AND tarifas.SectorID IS NULL AND tarifas.ZonaVentasID IS NULL AND tarifas.FamiliaID=" & FamiliasDS.DameFamiliaID(IDSubFamilia) & ")")
                sb.Append(" OR (tarifas.ClienteID IS NULL AND tarifas.SectorID IS NULL AND tarifas.ZonaVentasID IS NULL AND tarifas.SubFamiliaID IS NULL AND tarifas.FamiliaID IS NULL AND tarifas.ArticuloID=" & IDArticulo & ")")

                '' SE CARGAN LAS LINEAS DEL SECTOR DEL CLIENTE
                Dim IDSector As Integer = ClientesDS.DameSectorID(IDSujeto)
                If IDSector <> -1 Then
                    sb.Append(" OR (tarifas.SectorID=" & IDSector & " AND tarifas.SubFamiliaID IS NULL AND tarifas.FamiliaID IS NULL AND tarifas.ArticuloID IS NULL)")
                    sb.Append(" OR (tarifas.SectorID=" & IDSector & " AND tarifas.ArticuloID=" & IDArticulo & ")")
                    sb.Append(" OR (tarifas.SectorID=" & IDSector & " AND tarifas.SubFamiliaID=" & IDSubFamilia & ")")
                    sb.Append(" OR (tarifas.SectorID=" & IDSector & " AND tarifas.FamiliaID=" & FamiliasDS.DameFamiliaID(IDSubFamilia) & ")")
                End If

                '' SE CARGAN LAS LINEAS DE LA ZONA DEL CLIENTE
                Dim IDZonaVentas As Integer = ClientesDS.DameZonaVentasID(IDSujeto)
                If IDZonaVentas <> -1 Then
                    sb.Append(" OR (tarifas.ZonaVentasID=" & IDZonaVentas & " AND tarifas.SubFamiliaID IS NULL AND tarifas.FamiliaID IS NULL AND tarifas.ArticuloID IS NULL)")
                    sb.Append(" OR (tarifas.ZonaVentasID=" & IDZonaVentas & " AND tarifas.ArticuloID=" & IDArticulo & ")")
                    sb.Append(" OR (tarifas.ZonaVentasID=" & IDZonaVentas & " AND tarifas.SubFamiliaID=" & IDSubFamilia & ")")
                    sb.Append(" OR (tarifas.ZonaVentasID=" & IDZonaVentas & " AND tarifas.FamiliaID=" & FamiliasDS.DameFamiliaID(IDSubFamilia) & ")")
                End If

                sb.Append(")")
            End If

            taTarifas.daTarifas.SelectCommand.CommandText = SQLBase & " WHERE " & sb.ToString
            taTarifas.Fill(Me.Tarifas)

            Return Tarifas.Count
        Catch ex As Exception
            Throw ex
        Finally
            taTarifas.daTarifas.SelectCommand.CommandText = SQLBase

            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Carga las tarifas de un artículo
    ''' </summary>
    ''' <param name="IDArticulo">ID del artículo</param>
    ''' <returns>Num registros</returns>
    ''' <remarks></remarks>
    Public Function CargarArticulo(ByVal IDArticulo As Integer) As Integer
        QuitarEventos()

        Try
            Dim ID As New ArrayList
            ID.Add(IDArticulo)
            Return CargarArticulo(ID)
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Carga las tarifas de un array de artículos
    ''' </summary>
    ''' <param name="ID">ArrayList de IDs de artículos</param>
    ''' <returns>Num registros</returns>
    ''' <remarks></remarks>
    Public Function CargarArticulo(ByVal ID As ArrayList) As Integer
        QuitarEventos()

        Dim SQLBase As String = taTarifas.daTarifas.SelectCommand.CommandText

        Try
            Me.Clear()  'borra el datadset

            If ID.Count > 0 Then
                taTarifas.daTarifas.SelectCommand.CommandText = _
                    SQLBase & _
                    " WHERE tarifas.ArticuloID IN (" & Comun.ArrayListToString(ID) & ")" & _
                    " AND tarifas.ZonaVentasID IS NULL" & _
                    " AND tarifas.SectorID IS NULL" & _
                    " AND tarifas.ClienteID IS NULL" & _
                    " AND tarifas.ProveedorID IS NULL"

                taTarifas.Fill(Me.Tarifas)
            End If

            Return Tarifas.Count
        Catch ex As Exception
            Throw ex
        Finally
            taTarifas.daTarifas.SelectCommand.CommandText = SQLBase
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Carga las tarifas Cliente de un cliente
    ''' </summary>
    ''' <param name="IDCliente">ID del cliente</param>
    ''' <returns>Num registros</returns>
    ''' <remarks></remarks>
    Public Function CargarCliente(ByVal IDCliente As Integer) As Integer
        QuitarEventos()

        Try
            Dim ID As New ArrayList
            ID.Add(IDCliente)
            Return CargarCliente(ID)
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Carga las tarifas Cliente de un array de clientes
    ''' </summary>
    ''' <param name="ID">ArrayList de IDs de clientes</param>
    ''' <returns>Num registros</returns>
    ''' <remarks></remarks>
    Public Function CargarCliente(ByVal ID As ArrayList) As Integer
        QuitarEventos()

        Dim SQLBase As String = taTarifas.daTarifas.SelectCommand.CommandText

        Try
            Me.Clear()  'borra el datadset

            If ID.Count > 0 Then
                taTarifas.daTarifas.SelectCommand.CommandText = _
                    SQLBase & _
                    " WHERE ClienteID IN (" & Comun.ArrayListToString(ID) & ")"

                taTarifas.Fill(Me.Tarifas)
            End If

            Return Tarifas.Count
        Catch ex As Exception
            Throw ex
        Finally
            taTarifas.daTarifas.SelectCommand.CommandText = SQLBase
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Carga las tarifas Proveedor de un proveedor
    ''' </summary>
    ''' <param name="IDProveedor">ID del proveedor</param>
    ''' <returns>Num registros</returns>
    ''' <remarks></remarks>
    Public Function CargarProveedor(ByVal IDProveedor As Integer) As Integer
        QuitarEventos()

        Try
            Dim ID As New ArrayList
            ID.Add(IDProveedor)
            Return CargarProveedor(ID)
        Catch ex As Exception
            Throw ex
        Finally
            PonerEventos()
        End Try
    End Function

    ''' <summary>
    ''' Carga las tarifas Proveedor de un array de proveedores
    ''' </summary>
    ''' <param name="ID">ArrayList de IDs de proveedores</param>
    ''' <returns>Num registros</returns>
    ''' <remarks></remarks>
    Public Function CargarProveedor(ByVal ID As ArrayList) As Integer
        QuitarEventos()

        Dim SQLBase As String = taTarifas.daTarifas.SelectCommand.CommandText

        Try
            Me.Clear()  'borra el datadset

            If ID.Count > 0 Then
                taTarifas.daTarifas.SelectCommand.CommandText = _
                    SQLBase & _
                    " WHERE tarifas.ProveedorID IN (" & Comun.ArrayListToString(ID) & ")"

                taTarifas.Fill(Me.Tarifas)
            End If

            Return Tarifas.Count
        Catch ex As Exception
            Throw ex
        Finally
            taTarifas.daTarifas.SelectCommand.CommandText = SQLBase
            PonerEventos()
        End Try
    End Function

#End Region

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TarifasDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnIDTarifa As Global.System.Data.DataColumn
        
        Private columnTipoTarifaID As Global.System.Data.DataColumn
        
        Private columnArticuloID As Global.System.Data.DataColumn
        
        Private columnFamiliaID As Global.System.Data.DataColumn
        
        Private columnSubFamiliaID As Global.System.Data.DataColumn
        
        Private columnZonaVentasID As Global.System.Data.DataColumn
        
        Private columnSectorID As Global.System.Data.DataColumn
        
        Private columnPrecio As Global.System.Data.DataColumn
        
        Private columnDto As Global.System.Data.DataColumn
        
        Private columnFechaInicio As Global.System.Data.DataColumn
        
        Private columnFechaFin As Global.System.Data.DataColumn
        
        Private columnCantidadMin As Global.System.Data.DataColumn
        
        Private columnAcumulable As Global.System.Data.DataColumn
        
        Private columnClienteID As Global.System.Data.DataColumn
        
        Private columnProveedorID As Global.System.Data.DataColumn
        
        Private columnTempValida As Global.System.Data.DataColumn
        
        Private columnFormaTarifaID As Global.System.Data.DataColumn
        
        Private columnTempFamilia As Global.System.Data.DataColumn
        
        Private columnTempSubFamilia As Global.System.Data.DataColumn
        
        Private columnTempArticulo As Global.System.Data.DataColumn
        
        Private columnTempZonaVentas As Global.System.Data.DataColumn
        
        Private columnTempSector As Global.System.Data.DataColumn
        
        Private columnTempCliente As Global.System.Data.DataColumn
        
        Private columnTempProveedor As Global.System.Data.DataColumn
        
        Private columnTempFormaTarifa As Global.System.Data.DataColumn
        
        Private columnTempTipoTarifa As Global.System.Data.DataColumn
        
        Private columnTempPrioridad As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Tarifas"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDTarifaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDTarifa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TipoTarifaIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoTarifaID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ArticuloIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArticuloID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FamiliaIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFamiliaID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SubFamiliaIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubFamiliaID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZonaVentasIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZonaVentasID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SectorIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSectorID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrecioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DtoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaInicioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaInicio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FechaFinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaFin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CantidadMinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCantidadMin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AcumulableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcumulable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClienteIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClienteID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProveedorIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProveedorID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempValidaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempValida
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FormaTarifaIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormaTarifaID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempFamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempFamilia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempSubFamiliaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempSubFamilia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempArticuloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempArticulo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempZonaVentasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempZonaVentas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempSectorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempSector
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempProveedorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempProveedor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempFormaTarifaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempFormaTarifa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempTipoTarifaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempTipoTarifa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TempPrioridadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTempPrioridad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TarifasRow
            Get
                Return CType(Me.Rows(index),TarifasRow)
            End Get
        End Property
        
        Public Event TarifasRowChanging As TarifasRowChangeEventHandler
        
        Public Event TarifasRowChanged As TarifasRowChangeEventHandler
        
        Public Event TarifasRowDeleting As TarifasRowChangeEventHandler
        
        Public Event TarifasRowDeleted As TarifasRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTarifasRow(ByVal row As TarifasRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTarifasRow(ByVal TipoTarifaID As Integer, ByVal ArticuloID As Integer, ByVal FamiliaID As Integer, ByVal SubFamiliaID As Integer, ByVal ZonaVentasID As Integer, ByVal SectorID As Integer, ByVal Precio As Decimal, ByVal Dto As Decimal, ByVal FechaInicio As Date, ByVal FechaFin As Date, ByVal CantidadMin As Decimal, ByVal Acumulable As Boolean, ByVal ClienteID As Integer, ByVal ProveedorID As Integer, ByVal TempValida As Boolean, ByVal FormaTarifaID As Integer, ByVal TempFamilia As String, ByVal TempSubFamilia As String, ByVal TempArticulo As String, ByVal TempZonaVentas As String, ByVal TempSector As String, ByVal TempCliente As String, ByVal TempProveedor As String, ByVal TempFormaTarifa As String, ByVal TempTipoTarifa As String, ByVal TempPrioridad As Integer) As TarifasRow
            Dim rowTarifasRow As TarifasRow = CType(Me.NewRow,TarifasRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, TipoTarifaID, ArticuloID, FamiliaID, SubFamiliaID, ZonaVentasID, SectorID, Precio, Dto, FechaInicio, FechaFin, CantidadMin, Acumulable, ClienteID, ProveedorID, TempValida, FormaTarifaID, TempFamilia, TempSubFamilia, TempArticulo, TempZonaVentas, TempSector, TempCliente, TempProveedor, TempFormaTarifa, TempTipoTarifa, TempPrioridad}
            rowTarifasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTarifasRow)
            Return rowTarifasRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIDTarifa(ByVal IDTarifa As Integer) As TarifasRow
            Return CType(Me.Rows.Find(New Object() {IDTarifa}),TarifasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TarifasDataTable = CType(MyBase.Clone,TarifasDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TarifasDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIDTarifa = MyBase.Columns("IDTarifa")
            Me.columnTipoTarifaID = MyBase.Columns("TipoTarifaID")
            Me.columnArticuloID = MyBase.Columns("ArticuloID")
            Me.columnFamiliaID = MyBase.Columns("FamiliaID")
            Me.columnSubFamiliaID = MyBase.Columns("SubFamiliaID")
            Me.columnZonaVentasID = MyBase.Columns("ZonaVentasID")
            Me.columnSectorID = MyBase.Columns("SectorID")
            Me.columnPrecio = MyBase.Columns("Precio")
            Me.columnDto = MyBase.Columns("Dto")
            Me.columnFechaInicio = MyBase.Columns("FechaInicio")
            Me.columnFechaFin = MyBase.Columns("FechaFin")
            Me.columnCantidadMin = MyBase.Columns("CantidadMin")
            Me.columnAcumulable = MyBase.Columns("Acumulable")
            Me.columnClienteID = MyBase.Columns("ClienteID")
            Me.columnProveedorID = MyBase.Columns("ProveedorID")
            Me.columnTempValida = MyBase.Columns("TempValida")
            Me.columnFormaTarifaID = MyBase.Columns("FormaTarifaID")
            Me.columnTempFamilia = MyBase.Columns("TempFamilia")
            Me.columnTempSubFamilia = MyBase.Columns("TempSubFamilia")
            Me.columnTempArticulo = MyBase.Columns("TempArticulo")
            Me.columnTempZonaVentas = MyBase.Columns("TempZonaVentas")
            Me.columnTempSector = MyBase.Columns("TempSector")
            Me.columnTempCliente = MyBase.Columns("TempCliente")
            Me.columnTempProveedor = MyBase.Columns("TempProveedor")
            Me.columnTempFormaTarifa = MyBase.Columns("TempFormaTarifa")
            Me.columnTempTipoTarifa = MyBase.Columns("TempTipoTarifa")
            Me.columnTempPrioridad = MyBase.Columns("TempPrioridad")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIDTarifa = New Global.System.Data.DataColumn("IDTarifa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDTarifa)
            Me.columnTipoTarifaID = New Global.System.Data.DataColumn("TipoTarifaID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoTarifaID)
            Me.columnArticuloID = New Global.System.Data.DataColumn("ArticuloID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArticuloID)
            Me.columnFamiliaID = New Global.System.Data.DataColumn("FamiliaID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFamiliaID)
            Me.columnSubFamiliaID = New Global.System.Data.DataColumn("SubFamiliaID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubFamiliaID)
            Me.columnZonaVentasID = New Global.System.Data.DataColumn("ZonaVentasID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZonaVentasID)
            Me.columnSectorID = New Global.System.Data.DataColumn("SectorID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSectorID)
            Me.columnPrecio = New Global.System.Data.DataColumn("Precio", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecio)
            Me.columnDto = New Global.System.Data.DataColumn("Dto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDto)
            Me.columnFechaInicio = New Global.System.Data.DataColumn("FechaInicio", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaInicio)
            Me.columnFechaFin = New Global.System.Data.DataColumn("FechaFin", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaFin)
            Me.columnCantidadMin = New Global.System.Data.DataColumn("CantidadMin", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidadMin)
            Me.columnAcumulable = New Global.System.Data.DataColumn("Acumulable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcumulable)
            Me.columnClienteID = New Global.System.Data.DataColumn("ClienteID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClienteID)
            Me.columnProveedorID = New Global.System.Data.DataColumn("ProveedorID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProveedorID)
            Me.columnTempValida = New Global.System.Data.DataColumn("TempValida", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempValida)
            Me.columnFormaTarifaID = New Global.System.Data.DataColumn("FormaTarifaID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormaTarifaID)
            Me.columnTempFamilia = New Global.System.Data.DataColumn("TempFamilia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempFamilia)
            Me.columnTempSubFamilia = New Global.System.Data.DataColumn("TempSubFamilia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempSubFamilia)
            Me.columnTempArticulo = New Global.System.Data.DataColumn("TempArticulo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempArticulo)
            Me.columnTempZonaVentas = New Global.System.Data.DataColumn("TempZonaVentas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempZonaVentas)
            Me.columnTempSector = New Global.System.Data.DataColumn("TempSector", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempSector)
            Me.columnTempCliente = New Global.System.Data.DataColumn("TempCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempCliente)
            Me.columnTempProveedor = New Global.System.Data.DataColumn("TempProveedor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempProveedor)
            Me.columnTempFormaTarifa = New Global.System.Data.DataColumn("TempFormaTarifa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempFormaTarifa)
            Me.columnTempTipoTarifa = New Global.System.Data.DataColumn("TempTipoTarifa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempTipoTarifa)
            Me.columnTempPrioridad = New Global.System.Data.DataColumn("TempPrioridad", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTempPrioridad)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDTarifa}, true))
            Me.columnIDTarifa.AutoIncrement = true
            Me.columnIDTarifa.AutoIncrementSeed = -1
            Me.columnIDTarifa.AutoIncrementStep = -1
            Me.columnIDTarifa.AllowDBNull = false
            Me.columnIDTarifa.ReadOnly = true
            Me.columnIDTarifa.Unique = true
            Me.columnTipoTarifaID.AllowDBNull = false
            Me.columnAcumulable.AllowDBNull = false
            Me.columnTempValida.DefaultValue = CType(false,Object)
            Me.columnTempFamilia.MaxLength = 150
            Me.columnTempSubFamilia.MaxLength = 150
            Me.columnTempArticulo.MaxLength = 2000
            Me.columnTempZonaVentas.MaxLength = 50
            Me.columnTempSector.MaxLength = 150
            Me.columnTempCliente.MaxLength = 150
            Me.columnTempProveedor.MaxLength = 150
            Me.columnTempFormaTarifa.MaxLength = 150
            Me.columnTempTipoTarifa.AllowDBNull = false
            Me.columnTempTipoTarifa.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTarifasRow() As TarifasRow
            Return CType(Me.NewRow,TarifasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TarifasRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TarifasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TarifasRowChangedEvent) Is Nothing) Then
                RaiseEvent TarifasRowChanged(Me, New TarifasRowChangeEvent(CType(e.Row,TarifasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TarifasRowChangingEvent) Is Nothing) Then
                RaiseEvent TarifasRowChanging(Me, New TarifasRowChangeEvent(CType(e.Row,TarifasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TarifasRowDeletedEvent) Is Nothing) Then
                RaiseEvent TarifasRowDeleted(Me, New TarifasRowChangeEvent(CType(e.Row,TarifasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TarifasRowDeletingEvent) Is Nothing) Then
                RaiseEvent TarifasRowDeleting(Me, New TarifasRowChangeEvent(CType(e.Row,TarifasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTarifasRow(ByVal row As TarifasRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As TarifasDS = New TarifasDS()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TarifasDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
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
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TarifasRow
        Inherits Global.System.Data.DataRow
        
        Private tableTarifas As TarifasDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTarifas = CType(Me.Table,TarifasDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDTarifa() As Integer
            Get
                Return CType(Me(Me.tableTarifas.IDTarifaColumn),Integer)
            End Get
            Set
                Me(Me.tableTarifas.IDTarifaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TipoTarifaID() As Integer
            Get
                Return CType(Me(Me.tableTarifas.TipoTarifaIDColumn),Integer)
            End Get
            Set
                Me(Me.tableTarifas.TipoTarifaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ArticuloID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTarifas.ArticuloIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ArticuloID' de la tabla 'Tarifas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarifas.ArticuloIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FamiliaID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTarifas.FamiliaIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FamiliaID' de la tabla 'Tarifas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarifas.FamiliaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubFamiliaID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTarifas.SubFamiliaIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SubFamiliaID' de la tabla 'Tarifas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarifas.SubFamiliaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ZonaVentasID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTarifas.ZonaVentasIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ZonaVentasID' de la tabla 'Tarifas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarifas.ZonaVentasIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SectorID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTarifas.SectorIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SectorID' de la tabla 'Tarifas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarifas.SectorIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Precio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTarifas.PrecioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Precio' de la tabla 'Tarifas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarifas.PrecioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTarifas.DtoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Dto' de la tabla 'Tarifas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarifas.DtoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaInicio() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTarifas.FechaInicioColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaInicio' de la tabla 'Tarifas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarifas.FechaInicioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FechaFin() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTarifas.FechaFinColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaFin' de la tabla 'Tarifas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarifas.FechaFinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CantidadMin() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTarifas.CantidadMinColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CantidadMin' de la tabla 'Tarifas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarifas.CantidadMinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Acumulable() As Boolean
            Get
                Return CType(Me(Me.tableTarifas.AcumulableColumn),Boolean)
            End Get
            Set
                Me(Me.tableTarifas.AcumulableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClienteID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTarifas.ClienteIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ClienteID' de la tabla 'Tarifas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarifas.ClienteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProveedorID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTarifas.ProveedorIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ProveedorID' de la tabla 'Tarifas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarifas.ProveedorIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempValida() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTarifas.TempValidaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempValida' de la tabla 'Tarifas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarifas.TempValidaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FormaTarifaID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTarifas.FormaTarifaIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FormaTarifaID' de la tabla 'Tarifas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarifas.FormaTarifaIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempFamilia() As String
            Get
                Try 
                    Return CType(Me(Me.tableTarifas.TempFamiliaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempFamilia' de la tabla 'Tarifas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarifas.TempFamiliaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempSubFamilia() As String
            Get
                Try 
                    Return CType(Me(Me.tableTarifas.TempSubFamiliaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempSubFamilia' de la tabla 'Tarifas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarifas.TempSubFamiliaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempArticulo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTarifas.TempArticuloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempArticulo' de la tabla 'Tarifas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarifas.TempArticuloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempZonaVentas() As String
            Get
                Try 
                    Return CType(Me(Me.tableTarifas.TempZonaVentasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempZonaVentas' de la tabla 'Tarifas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarifas.TempZonaVentasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempSector() As String
            Get
                Try 
                    Return CType(Me(Me.tableTarifas.TempSectorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempSector' de la tabla 'Tarifas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarifas.TempSectorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempCliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableTarifas.TempClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempCliente' de la tabla 'Tarifas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarifas.TempClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempProveedor() As String
            Get
                Try 
                    Return CType(Me(Me.tableTarifas.TempProveedorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempProveedor' de la tabla 'Tarifas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarifas.TempProveedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempFormaTarifa() As String
            Get
                Try 
                    Return CType(Me(Me.tableTarifas.TempFormaTarifaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempFormaTarifa' de la tabla 'Tarifas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarifas.TempFormaTarifaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempTipoTarifa() As String
            Get
                Return CType(Me(Me.tableTarifas.TempTipoTarifaColumn),String)
            End Get
            Set
                Me(Me.tableTarifas.TempTipoTarifaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TempPrioridad() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTarifas.TempPrioridadColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TempPrioridad' de la tabla 'Tarifas' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTarifas.TempPrioridadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArticuloIDNull() As Boolean
            Return Me.IsNull(Me.tableTarifas.ArticuloIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArticuloIDNull()
            Me(Me.tableTarifas.ArticuloIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFamiliaIDNull() As Boolean
            Return Me.IsNull(Me.tableTarifas.FamiliaIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFamiliaIDNull()
            Me(Me.tableTarifas.FamiliaIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubFamiliaIDNull() As Boolean
            Return Me.IsNull(Me.tableTarifas.SubFamiliaIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubFamiliaIDNull()
            Me(Me.tableTarifas.SubFamiliaIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZonaVentasIDNull() As Boolean
            Return Me.IsNull(Me.tableTarifas.ZonaVentasIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZonaVentasIDNull()
            Me(Me.tableTarifas.ZonaVentasIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSectorIDNull() As Boolean
            Return Me.IsNull(Me.tableTarifas.SectorIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSectorIDNull()
            Me(Me.tableTarifas.SectorIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrecioNull() As Boolean
            Return Me.IsNull(Me.tableTarifas.PrecioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrecioNull()
            Me(Me.tableTarifas.PrecioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDtoNull() As Boolean
            Return Me.IsNull(Me.tableTarifas.DtoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDtoNull()
            Me(Me.tableTarifas.DtoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaInicioNull() As Boolean
            Return Me.IsNull(Me.tableTarifas.FechaInicioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaInicioNull()
            Me(Me.tableTarifas.FechaInicioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFechaFinNull() As Boolean
            Return Me.IsNull(Me.tableTarifas.FechaFinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFechaFinNull()
            Me(Me.tableTarifas.FechaFinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCantidadMinNull() As Boolean
            Return Me.IsNull(Me.tableTarifas.CantidadMinColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCantidadMinNull()
            Me(Me.tableTarifas.CantidadMinColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClienteIDNull() As Boolean
            Return Me.IsNull(Me.tableTarifas.ClienteIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClienteIDNull()
            Me(Me.tableTarifas.ClienteIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProveedorIDNull() As Boolean
            Return Me.IsNull(Me.tableTarifas.ProveedorIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProveedorIDNull()
            Me(Me.tableTarifas.ProveedorIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempValidaNull() As Boolean
            Return Me.IsNull(Me.tableTarifas.TempValidaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempValidaNull()
            Me(Me.tableTarifas.TempValidaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFormaTarifaIDNull() As Boolean
            Return Me.IsNull(Me.tableTarifas.FormaTarifaIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFormaTarifaIDNull()
            Me(Me.tableTarifas.FormaTarifaIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempFamiliaNull() As Boolean
            Return Me.IsNull(Me.tableTarifas.TempFamiliaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempFamiliaNull()
            Me(Me.tableTarifas.TempFamiliaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempSubFamiliaNull() As Boolean
            Return Me.IsNull(Me.tableTarifas.TempSubFamiliaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempSubFamiliaNull()
            Me(Me.tableTarifas.TempSubFamiliaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempArticuloNull() As Boolean
            Return Me.IsNull(Me.tableTarifas.TempArticuloColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempArticuloNull()
            Me(Me.tableTarifas.TempArticuloColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempZonaVentasNull() As Boolean
            Return Me.IsNull(Me.tableTarifas.TempZonaVentasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempZonaVentasNull()
            Me(Me.tableTarifas.TempZonaVentasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempSectorNull() As Boolean
            Return Me.IsNull(Me.tableTarifas.TempSectorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempSectorNull()
            Me(Me.tableTarifas.TempSectorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempClienteNull() As Boolean
            Return Me.IsNull(Me.tableTarifas.TempClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempClienteNull()
            Me(Me.tableTarifas.TempClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempProveedorNull() As Boolean
            Return Me.IsNull(Me.tableTarifas.TempProveedorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempProveedorNull()
            Me(Me.tableTarifas.TempProveedorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempFormaTarifaNull() As Boolean
            Return Me.IsNull(Me.tableTarifas.TempFormaTarifaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempFormaTarifaNull()
            Me(Me.tableTarifas.TempFormaTarifaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTempPrioridadNull() As Boolean
            Return Me.IsNull(Me.tableTarifas.TempPrioridadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTempPrioridadNull()
            Me(Me.tableTarifas.TempPrioridadColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TarifasRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TarifasRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TarifasRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TarifasRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class

End Class
