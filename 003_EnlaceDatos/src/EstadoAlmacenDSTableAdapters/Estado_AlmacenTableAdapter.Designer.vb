Option Strict Off
Option Explicit On

Namespace EstadoAlmacenDSTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Estado_AlmacenTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Estado_Almacen"
            tableMapping.ColumnMappings.Add("ArticuloID", "ArticuloID")
            tableMapping.ColumnMappings.Add("Stock", "Stock")
            tableMapping.ColumnMappings.Add("Ubicacion1", "Ubicacion1")
            tableMapping.ColumnMappings.Add("Ubicacion2", "Ubicacion2")
            tableMapping.ColumnMappings.Add("Ubicacion3", "Ubicacion3")
            tableMapping.ColumnMappings.Add("Ubicacion4", "Ubicacion4")
            tableMapping.ColumnMappings.Add("Lote", "Lote")
            tableMapping.ColumnMappings.Add("Caducidad", "Caducidad")
            tableMapping.ColumnMappings.Add("TempCodigo", "TempCodigo")
            tableMapping.ColumnMappings.Add("TempSubFamiliaID", "TempSubFamiliaID")
            tableMapping.ColumnMappings.Add("TempDescripcion", "TempDescripcion")
            tableMapping.ColumnMappings.Add("AlmacenID", "AlmacenID")
            tableMapping.ColumnMappings.Add("TempAlmacen", "TempAlmacen")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection
            Me._connection.ConnectionString = My.MySettings.Default.ElvaZaConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(9) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT     Movimientos_Almacen.ArticuloID, SUM(Movimientos_Almacen.Cantidad) "& _ 
                "AS Stock, Movimientos_Almacen.Ubicacion1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"          "& _ 
                "            Movimientos_Almacen.Ubicacion2, Movimientos_Almacen.Ubicacion3, Mov"& _ 
                "imientos_Almacen.Ubicacion4, Movimientos_Almacen.Lote, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"          "& _ 
                "            Movimientos_Almacen.Caducidad, Articulos.Codigo AS TempCodigo, Art"& _ 
                "iculos.Descripcion AS TempDescripcion, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"          "& _ 
                "            Articulos.SubFamiliaID AS TempSubFamiliaID, Movimientos_Almacen."& _ 
                "AlmacenID, Almacenes.Descripcion AS TempAlmacen"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         Mov"& _ 
                "imientos_Almacen INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Articu"& _ 
                "los ON Movimientos_Almacen.ArticuloID = Articulos.IDArticulo INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"   "& _ 
                "                   Almacenes ON Movimientos_Almacen.AlmacenID = Almacenes.IDAlmac"& _ 
                "en INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      SubFamilias ON Articulos.SubFamili"& _ 
                "aID = SubFamilias.IDSubFamilia"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (Movimientos_Almacen.Al"& _ 
                "macenID = @almacen)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY Movimientos_Almacen.ArticuloID, M"& _ 
                "ovimientos_Almacen.Ubicacion1, Movimientos_Almacen.Ubicacion2, Movimientos_Almacen."& _ 
                "Ubicacion3, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Movimientos_Almacen.Ubicacion4, Movimientos"& _ 
                "_Almacen.Lote, Movimientos_Almacen.Caducidad, Articulos.SubFamiliaID, Articulos.Co"& _ 
                "digo, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Articulos.Descripcion, Movimientos_Alm"& _ 
                "acen.AlmacenID, Almacenes.Descripcion"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"HAVING      (SUM(Movimientos_Almacen"& _ 
                ".Cantidad) <> 0)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY TempCodigo, TempDescripcion, Movimiento"& _ 
                "s_Almacen.Ubicacion1, Movimientos_Almacen.Ubicacion2, Movimientos_Almacen.Ubicacio"& _ 
                "n3, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Movimientos_Almacen.Ubicacion4, Movimientos"& _ 
                "_Almacen.Lote, Movimientos_Almacen.Caducidad"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@almacen", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "AlmacenID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT     Movimientos_Almacen.ArticuloID, SUM(Movimientos_Almacen.Cantidad) "& _ 
                "AS Stock, Movimientos_Almacen.Ubicacion1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"          "& _ 
                "            Movimientos_Almacen.Ubicacion2, Movimientos_Almacen.Ubicacion3, Mov"& _ 
                "imientos_Almacen.Ubicacion4, Movimientos_Almacen.Lote, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"          "& _ 
                "            Movimientos_Almacen.Caducidad, Articulos.Codigo AS TempCodigo, Art"& _ 
                "iculos.Descripcion AS TempDescripcion, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"          "& _ 
                "            Articulos.SubFamiliaID AS TempSubFamiliaID, Movimientos_Almacen."& _ 
                "AlmacenID, Almacenes.Descripcion AS TempAlmacen"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         Mov"& _ 
                "imientos_Almacen INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Articu"& _ 
                "los ON Movimientos_Almacen.ArticuloID = Articulos.IDArticulo INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"   "& _ 
                "                   Almacenes ON Movimientos_Almacen.AlmacenID = Almacenes.IDAlmac"& _ 
                "en INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      SubFamilias ON Articulos.SubFamili"& _ 
                "aID = SubFamilias.IDSubFamilia"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY Movimientos_Almacen.Ar"& _ 
                "ticuloID, Movimientos_Almacen.Ubicacion1, Movimientos_Almacen.Ubicacion2, Movimien"& _ 
                "tos_Almacen.Ubicacion3, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Movimientos_Almacen.Ubic"& _ 
                "acion4, Movimientos_Almacen.Lote, Movimientos_Almacen.Caducidad, Articulos.SubFami"& _ 
                "liaID, Articulos.Codigo, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Articulos.Descripcion, Mov"& _ 
                "imientos_Almacen.AlmacenID, Almacenes.Descripcion"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"HAVING      (SUM(M"& _ 
                "ovimientos_Almacen.Cantidad) <> 0) AND (Movimientos_Almacen.Caducidad IS NULL OR"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Movimientos_Almacen.Caducidad >= @cadu"& _ 
                "cidad)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY TempCodigo, TempDescripcion, Movimientos_Alma"& _ 
                "cen.Ubicacion1, Movimientos_Almacen.Ubicacion2, Movimientos_Almacen.Ubicacion3, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"   "& _ 
                "                   Movimientos_Almacen.Ubicacion4, Movimientos_Almacen.Lote, Movim"& _ 
                "ientos_Almacen.Caducidad"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@caducidad", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "Caducidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT     Movimientos_Almacen.ArticuloID, SUM(Movimientos_Almacen.Cantidad) "& _ 
                "AS Stock, Movimientos_Almacen.Ubicacion1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"          "& _ 
                "            Movimientos_Almacen.Ubicacion2, Movimientos_Almacen.Ubicacion3, Mov"& _ 
                "imientos_Almacen.Ubicacion4, Movimientos_Almacen.Lote, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"          "& _ 
                "            Movimientos_Almacen.Caducidad, Articulos.Codigo AS TempCodigo, Art"& _ 
                "iculos.Descripcion AS TempDescripcion, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"          "& _ 
                "            Articulos.SubFamiliaID AS TempSubFamiliaID, Movimientos_Almacen."& _ 
                "AlmacenID, Almacenes.Descripcion AS TempAlmacen"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         Mov"& _ 
                "imientos_Almacen INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Articu"& _ 
                "los ON Movimientos_Almacen.ArticuloID = Articulos.IDArticulo INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"   "& _ 
                "                   Almacenes ON Movimientos_Almacen.AlmacenID = Almacenes.IDAlmac"& _ 
                "en INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      SubFamilias ON Articulos.SubFamili"& _ 
                "aID = SubFamilias.IDSubFamilia"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY Movimientos_Almacen.Ar"& _ 
                "ticuloID, Movimientos_Almacen.Ubicacion1, Movimientos_Almacen.Ubicacion2, Movimien"& _ 
                "tos_Almacen.Ubicacion3, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Movimientos_Almacen.Ubic"& _ 
                "acion4, Movimientos_Almacen.Lote, Movimientos_Almacen.Caducidad, Articulos.SubFami"& _ 
                "liaID, Articulos.Codigo, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Articulos.Descripcion, Mov"& _ 
                "imientos_Almacen.AlmacenID, Almacenes.Descripcion"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"HAVING      (SUM("& _ 
                "Movimientos_Almacen.Cantidad) <> 0)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY TempCodigo, TempDesc"& _ 
                "ripcion, Movimientos_Almacen.Ubicacion1, Movimientos_Almacen.Ubicacion2, Movimien"& _ 
                "tos_Almacen.Ubicacion3, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Movimientos_Almacen.Ubic"& _ 
                "acion4, Movimientos_Almacen.Lote, Movimientos_Almacen.Caducidad"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT     Movimientos_Almacen.ArticuloID, SUM(Movimientos_Almacen.Cantidad) "& _ 
                "AS Stock, Movimientos_Almacen.Ubicacion1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"          "& _ 
                "            Movimientos_Almacen.Ubicacion2, Movimientos_Almacen.Ubicacion3, Mov"& _ 
                "imientos_Almacen.Ubicacion4, Movimientos_Almacen.Lote, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"          "& _ 
                "            Movimientos_Almacen.Caducidad, Articulos.Codigo AS TempCodigo, Art"& _ 
                "iculos.Descripcion AS TempDescripcion, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"          "& _ 
                "            Articulos.SubFamiliaID AS TempSubFamiliaID, Movimientos_Almacen."& _ 
                "AlmacenID, Almacenes.Descripcion AS TempAlmacen"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         Mov"& _ 
                "imientos_Almacen INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Articu"& _ 
                "los ON Movimientos_Almacen.ArticuloID = Articulos.IDArticulo INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"   "& _ 
                "                   Almacenes ON Movimientos_Almacen.AlmacenID = Almacenes.IDAlmac"& _ 
                "en"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (Movimientos_Almacen.FechaMovimiento <= @fecha)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP"& _ 
                " BY Movimientos_Almacen.ArticuloID, Movimientos_Almacen.Ubicacion1, Movimientos_A"& _ 
                "lmacen.Ubicacion2, Movimientos_Almacen.Ubicacion3, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      M"& _ 
                "ovimientos_Almacen.Ubicacion4, Movimientos_Almacen.Lote, Movimientos_Almacen.Cadu"& _ 
                "cidad, Articulos.SubFamiliaID, Articulos.Codigo, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"         "& _ 
                "             Articulos.Descripcion, Movimientos_Almacen.AlmacenID, Almacenes.De"& _ 
                "scripcion"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"HAVING      (SUM(Movimientos_Almacen.Cantidad) <> 0)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER"& _ 
                " BY TempCodigo, TempDescripcion, Movimientos_Almacen.Ubicacion1, Movimientos_Alma"& _ 
                "cen.Ubicacion2, Movimientos_Almacen.Ubicacion3, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      M"& _ 
                "ovimientos_Almacen.Ubicacion4, Movimientos_Almacen.Lote, Movimientos_Almacen.Cadu"& _ 
                "cidad"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fecha", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaMovimiento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT     Movimientos_Almacen.ArticuloID, SUM(Movimientos_Almacen.Cantidad) "& _ 
                "AS Stock, Movimientos_Almacen.Ubicacion1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"          "& _ 
                "            Movimientos_Almacen.Ubicacion2, Movimientos_Almacen.Ubicacion3, Mov"& _ 
                "imientos_Almacen.Ubicacion4, Movimientos_Almacen.Lote, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"          "& _ 
                "            Movimientos_Almacen.Caducidad, Articulos.Codigo AS TempCodigo, Art"& _ 
                "iculos.Descripcion AS TempDescripcion, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"          "& _ 
                "            Articulos.SubFamiliaID AS TempSubFamiliaID, Movimientos_Almacen."& _ 
                "AlmacenID, Almacenes.Descripcion AS TempAlmacen"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         Mov"& _ 
                "imientos_Almacen INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Articu"& _ 
                "los ON Movimientos_Almacen.ArticuloID = Articulos.IDArticulo INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"   "& _ 
                "                   Almacenes ON Movimientos_Almacen.AlmacenID = Almacenes.IDAlmac"& _ 
                "en"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (Movimientos_Almacen.ArticuloID = @articulo)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP"& _ 
                " BY Movimientos_Almacen.ArticuloID, Movimientos_Almacen.Ubicacion1, Movimientos_A"& _ 
                "lmacen.Ubicacion2, Movimientos_Almacen.Ubicacion3, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      M"& _ 
                "ovimientos_Almacen.Ubicacion4, Movimientos_Almacen.Lote, Movimientos_Almacen.Cadu"& _ 
                "cidad, Articulos.SubFamiliaID, Articulos.Codigo, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   "& _ 
                "   Articulos.Descripcion, Movimientos_Almacen.AlmacenID, Almacenes.Descripcio"& _ 
                "n"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"HAVING      (SUM(Movimientos_Almacen.Cantidad) <> 0)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY "& _ 
                "TempCodigo, TempDescripcion, Movimientos_Almacen.Ubicacion1, Movimientos_Almacen."& _ 
                "Ubicacion2, Movimientos_Almacen.Ubicacion3, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Mo"& _ 
                "vimientos_Almacen.Ubicacion4, Movimientos_Almacen.Lote, Movimientos_Almacen.Caduc"& _ 
                "idad"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@articulo", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ArticuloID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT     Movimientos_Almacen.ArticuloID, SUM(Movimientos_Almacen.Cantidad) "& _ 
                "AS Stock, Movimientos_Almacen.Ubicacion1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"          "& _ 
                "            Movimientos_Almacen.Ubicacion2, Movimientos_Almacen.Ubicacion3, Mov"& _ 
                "imientos_Almacen.Ubicacion4, Movimientos_Almacen.Lote, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"          "& _ 
                "            Movimientos_Almacen.Caducidad, Articulos.Codigo AS TempCodigo, Art"& _ 
                "iculos.Descripcion AS TempDescripcion, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"          "& _ 
                "            Articulos.SubFamiliaID AS TempSubFamiliaID, Movimientos_Almacen."& _ 
                "AlmacenID, Almacenes.Descripcion AS TempAlmacen"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         Mov"& _ 
                "imientos_Almacen INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Articu"& _ 
                "los ON Movimientos_Almacen.ArticuloID = Articulos.IDArticulo INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"   "& _ 
                "                   Almacenes ON Movimientos_Almacen.AlmacenID = Almacenes.IDAlmac"& _ 
                "en"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (Movimientos_Almacen.FechaMovimiento <= @fech"& _ 
                "a) AND (Movimientos_Almacen.ArticuloID = @articulo)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY Movimien"& _ 
                "tos_Almacen.ArticuloID, Movimientos_Almacen.Ubicacion1, Movimientos_Almacen.Ubica"& _ 
                "cion2, Movimientos_Almacen.Ubicacion3, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Movimien"& _ 
                "tos_Almacen.Ubicacion4, Movimientos_Almacen.Lote, Movimientos_Almacen.Caducidad, A"& _ 
                "rticulos.SubFamiliaID, Articulos.Codigo, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Articul"& _ 
                "os.Descripcion, Movimientos_Almacen.AlmacenID, Almacenes.Descripcion"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"HAVING  "& _ 
                "    (SUM(Movimientos_Almacen.Cantidad) <> 0)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY TempCodigo, Temp"& _ 
                "Descripcion, Movimientos_Almacen.Ubicacion1, Movimientos_Almacen.Ubicacion2, Movi"& _ 
                "mientos_Almacen.Ubicacion3, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Movimientos_Almacen.Ubic"& _ 
                "acion4, Movimientos_Almacen.Lote, Movimientos_Almacen.Caducidad"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fecha", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaMovimiento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(5).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@articulo", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ArticuloID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT     Movimientos_Almacen.ArticuloID, SUM(Movimientos_Almacen.Cantidad) "& _ 
                "AS Stock, Movimientos_Almacen.Ubicacion1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"          "& _ 
                "            Movimientos_Almacen.Ubicacion2, Movimientos_Almacen.Ubicacion3, Mov"& _ 
                "imientos_Almacen.Ubicacion4, Movimientos_Almacen.Lote, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"          "& _ 
                "            Movimientos_Almacen.Caducidad, Articulos.Codigo AS TempCodigo, Art"& _ 
                "iculos.Descripcion AS TempDescripcion, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"          "& _ 
                "            Articulos.SubFamiliaID AS TempSubFamiliaID, Movimientos_Almacen."& _ 
                "AlmacenID, Almacenes.Descripcion AS TempAlmacen"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         Mov"& _ 
                "imientos_Almacen INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Articu"& _ 
                "los ON Movimientos_Almacen.ArticuloID = Articulos.IDArticulo INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"   "& _ 
                "                   Almacenes ON Movimientos_Almacen.AlmacenID = Almacenes.IDAlmac"& _ 
                "en"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (Articulos.SubFamiliaID = @subfamilia)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY Movimien"& _ 
                "tos_Almacen.ArticuloID, Movimientos_Almacen.Ubicacion1, Movimientos_Almacen.Ubica"& _ 
                "cion2, Movimientos_Almacen.Ubicacion3, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Movimien"& _ 
                "tos_Almacen.Ubicacion4, Movimientos_Almacen.Lote, Movimientos_Almacen.Caducidad, A"& _ 
                "rticulos.SubFamiliaID, Articulos.Codigo, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Articul"& _ 
                "os.Descripcion, Movimientos_Almacen.AlmacenID, Almacenes.Descripcion"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"HAVING  "& _ 
                "    (SUM(Movimientos_Almacen.Cantidad) <> 0)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY TempCodigo, Temp"& _ 
                "Descripcion, Movimientos_Almacen.Ubicacion1, Movimientos_Almacen.Ubicacion2, Movi"& _ 
                "mientos_Almacen.Ubicacion3, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Movimientos_Almacen.Ubic"& _ 
                "acion4, Movimientos_Almacen.Lote, Movimientos_Almacen.Caducidad"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@subfamilia", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "TempSubFamiliaID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT     Movimientos_Almacen.ArticuloID, SUM(Movimientos_Almacen.Cantidad) "& _ 
                "AS Stock, Movimientos_Almacen.Ubicacion1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"          "& _ 
                "            Movimientos_Almacen.Ubicacion2, Movimientos_Almacen.Ubicacion3, Mov"& _ 
                "imientos_Almacen.Ubicacion4, Movimientos_Almacen.Lote, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"          "& _ 
                "            Movimientos_Almacen.Caducidad, Articulos.Codigo AS TempCodigo, Art"& _ 
                "iculos.Descripcion AS TempDescripcion, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"          "& _ 
                "            Articulos.SubFamiliaID AS TempSubFamiliaID, Movimientos_Almacen."& _ 
                "AlmacenID, Almacenes.Descripcion AS TempAlmacen"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         Mov"& _ 
                "imientos_Almacen INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Articu"& _ 
                "los ON Movimientos_Almacen.ArticuloID = Articulos.IDArticulo INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"   "& _ 
                "                   Almacenes ON Movimientos_Almacen.AlmacenID = Almacenes.IDAlmac"& _ 
                "en"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (Movimientos_Almacen.FechaMovimiento <= @fech"& _ 
                "a) AND (Articulos.SubFamiliaID = @subfamilia)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY Movimientos_"& _ 
                "Almacen.ArticuloID, Movimientos_Almacen.Ubicacion1, Movimientos_Almacen.Ubicacion"& _ 
                "2, Movimientos_Almacen.Ubicacion3, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Movimient"& _ 
                "os_Almacen.Ubicacion4, Movimientos_Almacen.Lote, Movimientos_Almacen.Caducidad, Ar"& _ 
                "ticulos.SubFamiliaID, Articulos.Codigo, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Articu"& _ 
                "los.Descripcion, Movimientos_Almacen.AlmacenID, Almacenes.Descripcion"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"HAVIN"& _ 
                "G      (SUM(Movimientos_Almacen.Cantidad) <> 0)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY TempCodigo, "& _ 
                "TempDescripcion, Movimientos_Almacen.Ubicacion1, Movimientos_Almacen.Ubicacion2, "& _ 
                "Movimientos_Almacen.Ubicacion3, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Movimient"& _ 
                "os_Almacen.Ubicacion4, Movimientos_Almacen.Lote, Movimientos_Almacen.Caducidad"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fecha", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaMovimiento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(7).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@subfamilia", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "TempSubFamiliaID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(8) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "SELECT     Movimientos_Almacen.ArticuloID, SUM(Movimientos_Almacen.Cantidad) "& _ 
                "AS Stock, Movimientos_Almacen.Ubicacion1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"          "& _ 
                "            Movimientos_Almacen.Ubicacion2, Movimientos_Almacen.Ubicacion3, Mov"& _ 
                "imientos_Almacen.Ubicacion4, Movimientos_Almacen.Lote, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"          "& _ 
                "            Movimientos_Almacen.Caducidad, Articulos.Codigo AS TempCodigo, Art"& _ 
                "iculos.Descripcion AS TempDescripcion, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"          "& _ 
                "            Articulos.SubFamiliaID AS TempSubFamiliaID, Movimientos_Almacen."& _ 
                "AlmacenID, Almacenes.Descripcion AS TempAlmacen"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         Mov"& _ 
                "imientos_Almacen INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Articu"& _ 
                "los ON Movimientos_Almacen.ArticuloID = Articulos.IDArticulo INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"   "& _ 
                "                   SubFamilias ON Articulos.SubFamiliaID = SubFamilias.IDSubFamil"& _ 
                "ia INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Almacenes ON Movimientos_Alma"& _ 
                "cen.AlmacenID = Almacenes.IDAlmacen"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (SubFamilias.FamiliaID = @f"& _ 
                "amilia)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY Movimientos_Almacen.ArticuloID, Movimientos_Alm"& _ 
                "acen.Ubicacion1, Movimientos_Almacen.Ubicacion2, Movimientos_Almacen.Ubicacion3, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       "& _ 
                "               Movimientos_Almacen.Ubicacion4, Movimientos_Almacen.Lote, Movimient"& _ 
                "os_Almacen.Caducidad, Articulos.SubFamiliaID, Articulos.Codigo, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"         "& _ 
                "             Articulos.Descripcion, Movimientos_Almacen.AlmacenID, Almacenes.De"& _ 
                "scripcion"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"HAVING      (SUM(Movimientos_Almacen.Cantidad) <> 0)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY"& _ 
                " TempCodigo, TempDescripcion, Movimientos_Almacen.Ubicacion1, Movimientos_Almacen"& _ 
                ".Ubicacion2, Movimientos_Almacen.Ubicacion3, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Mov"& _ 
                "imientos_Almacen.Ubicacion4, Movimientos_Almacen.Lote, Movimientos_Almacen.Caducid"& _ 
                "ad"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(8).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@familia", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "FamiliaID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "SELECT     Movimientos_Almacen.ArticuloID, SUM(Movimientos_Almacen.Cantidad) "& _ 
                "AS Stock, Movimientos_Almacen.Ubicacion1, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"          "& _ 
                "            Movimientos_Almacen.Ubicacion2, Movimientos_Almacen.Ubicacion3, Mov"& _ 
                "imientos_Almacen.Ubicacion4, Movimientos_Almacen.Lote, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"          "& _ 
                "            Movimientos_Almacen.Caducidad, Articulos.Codigo AS TempCodigo, Art"& _ 
                "iculos.Descripcion AS TempDescripcion, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"          "& _ 
                "            Articulos.SubFamiliaID AS TempSubFamiliaID, Movimientos_Almacen."& _ 
                "AlmacenID, Almacenes.Descripcion AS TempAlmacen"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         Mov"& _ 
                "imientos_Almacen INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Articu"& _ 
                "los ON Movimientos_Almacen.ArticuloID = Articulos.IDArticulo INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"   "& _ 
                "                   SubFamilias ON Articulos.SubFamiliaID = SubFamilias.IDSubFamil"& _ 
                "ia INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Almacenes ON Movimientos_Alma"& _ 
                "cen.AlmacenID = Almacenes.IDAlmacen"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE     (Movimientos_Almacen.Fecha"& _ 
                "Movimiento <= @fecha) AND (SubFamilias.FamiliaID = @familia)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"GROUP BY M"& _ 
                "ovimientos_Almacen.ArticuloID, Movimientos_Almacen.Ubicacion1, Movimientos_Almace"& _ 
                "n.Ubicacion2, Movimientos_Almacen.Ubicacion3, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Mo"& _ 
                "vimientos_Almacen.Ubicacion4, Movimientos_Almacen.Lote, Movimientos_Almacen.Caduci"& _ 
                "dad, Articulos.SubFamiliaID, Articulos.Codigo, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      A"& _ 
                "rticulos.Descripcion, Movimientos_Almacen.AlmacenID, Almacenes.Descripcion"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"H"& _ 
                "AVING      (SUM(Movimientos_Almacen.Cantidad) <> 0)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY TempCodigo, "& _ 
                "TempDescripcion, Movimientos_Almacen.Ubicacion1, Movimientos_Almacen.Ubicacion2, "& _ 
                "Movimientos_Almacen.Ubicacion3, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Movimientos_Almacen."& _ 
                "Ubicacion4, Movimientos_Almacen.Lote, Movimientos_Almacen.Caducidad"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@fecha", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "FechaMovimiento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(9).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@familia", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "FamiliaID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As EstadoAlmacenDS.Estado_AlmacenDataTable, ByVal almacen As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(almacen,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData(ByVal almacen As Integer) As EstadoAlmacenDS.Estado_AlmacenDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(almacen,Integer)
            Dim dataTable As EstadoAlmacenDS.Estado_AlmacenDataTable = New EstadoAlmacenDS.Estado_AlmacenDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function CargarNecesidad(ByVal dataTable As EstadoAlmacenDS.Estado_AlmacenDataTable, ByVal caducidad As Global.System.Nullable(Of Date)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (caducidad.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(caducidad.Value,Date)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function CargarTodo(ByVal dataTable As EstadoAlmacenDS.Estado_AlmacenDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByTodo() As EstadoAlmacenDS.Estado_AlmacenDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Dim dataTable As EstadoAlmacenDS.Estado_AlmacenDataTable = New EstadoAlmacenDS.Estado_AlmacenDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function CargarTodoAFecha(ByVal dataTable As EstadoAlmacenDS.Estado_AlmacenDataTable, ByVal fecha As Date) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(fecha,Date)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByCargarTodoAFecha(ByVal fecha As Date) As EstadoAlmacenDS.Estado_AlmacenDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(fecha,Date)
            Dim dataTable As EstadoAlmacenDS.Estado_AlmacenDataTable = New EstadoAlmacenDS.Estado_AlmacenDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function CargarTodoArticulo(ByVal dataTable As EstadoAlmacenDS.Estado_AlmacenDataTable, ByVal articulo As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(articulo,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByCargarTodoArticulo(ByVal articulo As Integer) As EstadoAlmacenDS.Estado_AlmacenDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(articulo,Integer)
            Dim dataTable As EstadoAlmacenDS.Estado_AlmacenDataTable = New EstadoAlmacenDS.Estado_AlmacenDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function CargarTodoArticuloAFecha(ByVal dataTable As EstadoAlmacenDS.Estado_AlmacenDataTable, ByVal fecha As Date, ByVal articulo As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(fecha,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(articulo,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByCargarTodoArticuloAFechacha(ByVal fecha As Date, ByVal articulo As Integer) As EstadoAlmacenDS.Estado_AlmacenDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(fecha,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(articulo,Integer)
            Dim dataTable As EstadoAlmacenDS.Estado_AlmacenDataTable = New EstadoAlmacenDS.Estado_AlmacenDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function CargarTodoSubFamilia(ByVal dataTable As EstadoAlmacenDS.Estado_AlmacenDataTable, ByVal subfamilia As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(subfamilia,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByCargarTodoSubFamilia(ByVal subfamilia As Integer) As EstadoAlmacenDS.Estado_AlmacenDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(subfamilia,Integer)
            Dim dataTable As EstadoAlmacenDS.Estado_AlmacenDataTable = New EstadoAlmacenDS.Estado_AlmacenDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function CargarTodoSubFamiliaAFecha(ByVal dataTable As EstadoAlmacenDS.Estado_AlmacenDataTable, ByVal fecha As Date, ByVal subfamilia As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(fecha,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(subfamilia,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByCargarTodoSubFamiliaAFecha(ByVal fecha As Date, ByVal subfamilia As Integer) As EstadoAlmacenDS.Estado_AlmacenDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(fecha,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(subfamilia,Integer)
            Dim dataTable As EstadoAlmacenDS.Estado_AlmacenDataTable = New EstadoAlmacenDS.Estado_AlmacenDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function CargaTodoFamilia(ByVal dataTable As EstadoAlmacenDS.Estado_AlmacenDataTable, ByVal familia As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(8)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(familia,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByCargaTodoFamilia(ByVal familia As Integer) As EstadoAlmacenDS.Estado_AlmacenDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(8)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(familia,Integer)
            Dim dataTable As EstadoAlmacenDS.Estado_AlmacenDataTable = New EstadoAlmacenDS.Estado_AlmacenDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function CargaTodoFamiliaAFecha(ByVal dataTable As EstadoAlmacenDS.Estado_AlmacenDataTable, ByVal fecha As Date, ByVal familia As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(9)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(fecha,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(familia,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByCargaTodoFamiliaAFechaha(ByVal fecha As Date, ByVal familia As Integer) As EstadoAlmacenDS.Estado_AlmacenDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(9)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(fecha,Date)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(familia,Integer)
            Dim dataTable As EstadoAlmacenDS.Estado_AlmacenDataTable = New EstadoAlmacenDS.Estado_AlmacenDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        Public ReadOnly Property daEstadoAlmacen() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me.CommandCollection.Length > 0) Then
                    Me.Adapter.SelectCommand = Me.CommandCollection(0)
                End If
                Return Me.Adapter
            End Get
        End Property
    End Class
    
End Namespace
