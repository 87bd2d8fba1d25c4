' Loads rows of Albaranes_Compra_Lineas from SQL Server into the typed
' Albaranes_Compra_LineasDataTable and writes inserted, modified and deleted rows back. The read
' joins Articulos and Albaranes_Compra to add the TempCodigo and TempFechaAlta columns, and the
' write commands never touch those two columns. The adapter, the connection and the command array
' are each built on first access. Adapter and CommandCollection both read Connection, so one
' SqlConnection built from the application setting is shared by every command. Fill, GetData and
' daAlbaranesLineas put CommandCollection(0) into the adapter's SelectCommand before use, and the
' Update overloads let the adapter pick the insert, update or delete command for each row by its
' RowState.
Namespace AlbaranesCompraDSTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Albaranes_Compra_LineasTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Stays Nothing until Adapter is first read, when InitAdapter fills in its table mapping
        ''' and its insert, update and delete commands; its SelectCommand is assigned only later, by
        ''' Fill, GetData or daAlbaranesLineas.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        ''' <summary>
        ''' Stays Nothing until Connection is first read; once created, the same instance is given
        ''' to every command the adapter and CommandCollection build.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        ''' <summary>
        ''' After InitCommandCollection this array has exactly one element, the joined SELECT at
        ''' index 0, which every read path uses.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' Defaults to True, so Fill empties the table before loading and the result mirrors
            ' the query; with False, fetched rows are added to whatever the table already holds.
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                ' Lazy creation: the first caller, whether Fill, GetData, an Update overload or
                ' the Connection setter, triggers InitAdapter, and later calls reuse the same
                ' adapter.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                ' Lazy creation from the stored setting; after a caller assigns its own connection
                ' through the setter, this branch no longer runs.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The field is stored first on purpose: if the adapter does not exist yet, reading
                ' Me.Adapter below runs InitAdapter, which reads Connection and so binds the new
                ' value straight away. The reassignments that follow matter when the commands were
                ' built earlier with a different connection.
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
                ' Walks every stored query. SelectCommand is always CommandCollection(0), so this
                ' loop also rebinds the read command even though SelectCommand itself is never
                ' touched here.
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
            ' Builds the adapter that Update uses. The order matters less than that every command
            ' gets Me.Connection, which creates the connection if this is the first access.
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter
            ' "Table" is the name DataAdapter.Fill gives the first result set, so this mapping
            ' sends query results into the typed table. Every column maps to a column of the same
            ' name, including the two Temp columns that only the SELECT supplies.
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Albaranes_Compra_Lineas"
            tableMapping.ColumnMappings.Add("IDAlbaranCompraLinea", "IDAlbaranCompraLinea")
            tableMapping.ColumnMappings.Add("AlbaranCompraID", "AlbaranCompraID")
            tableMapping.ColumnMappings.Add("ArticuloID", "ArticuloID")
            tableMapping.ColumnMappings.Add("Descripcion", "Descripcion")
            tableMapping.ColumnMappings.Add("Cantidad", "Cantidad")
            tableMapping.ColumnMappings.Add("Precio", "Precio")
            tableMapping.ColumnMappings.Add("Dto", "Dto")
            tableMapping.ColumnMappings.Add("OrdenCompraLineaID", "OrdenCompraLineaID")
            tableMapping.ColumnMappings.Add("RecargoEquivalencia", "RecargoEquivalencia")
            tableMapping.ColumnMappings.Add("IVAID", "IVAID")
            tableMapping.ColumnMappings.Add("TempCodigo", "TempCodigo")
            tableMapping.ColumnMappings.Add("TempFechaAlta", "TempFechaAlta")
            Me._adapter.TableMappings.Add(tableMapping)
            ' Optimistic concurrency: the row is deleted only if every stored column still equals
            ' the value originally read. If another user changed the row, zero rows are affected
            ' and the adapter raises a DBConcurrencyException unless ContinueUpdateOnError is set.
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' Descripcion, Dto and OrdenCompraLineaID are the nullable columns, so each one gets
            ' the IsNull pattern, because "column = NULL" never matches in SQL. The other columns
            ' use plain equality.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Albaranes_Compra_Lineas] WHERE (([IDAlbaranCompraLinea] = @Original"& _ 
                "_IDAlbaranCompraLinea) AND ([AlbaranCompraID] = @Original_AlbaranCompraID) AND "& _ 
                "([ArticuloID] = @Original_ArticuloID) AND ((@IsNull_Descripcion = 1 AND [Descrip"& _ 
                "cion] IS NULL) OR ([Descripcion] = @Original_Descripcion)) AND ([Cantidad] = @Or"& _ 
                "iginal_Cantidad) AND ([Precio] = @Original_Precio) AND ((@IsNull_Dto = 1 AND [Dt"& _ 
                "o] IS NULL) OR ([Dto] = @Original_Dto)) AND ((@IsNull_OrdenCompraLineaID = 1 AND"& _ 
                " [OrdenCompraLineaID] IS NULL) OR ([OrdenCompraLineaID] = @Original_OrdenCompraL"& _ 
                "ineaID)) AND ([RecargoEquivalencia] = @Original_RecargoEquivalencia) AND ([IVAID"& _ 
                "] = @Original_IVAID))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' Original-version parameters read the value the row had when it was loaded or last
            ' accepted, not the edited value, so the WHERE clause finds the row as it stands in
            ' the database.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IDAlbaranCompraLinea", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IDAlbaranCompraLinea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AlbaranCompraID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AlbaranCompraID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ArticuloID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ArticuloID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' The sourceColumnNullMapping flag (True) makes this parameter 1 when the original
            ' Descripcion is DBNull and 0 otherwise. For example, if the original is Nothing, the
            ' value is 1 and "[Descripcion] IS NULL" matches; if the original is "abc", the value
            ' is 0 and the equality test decides.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Descripcion", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Precision 10 with scale 2 for Cantidad and Dto, and 10 with scale 4 for Precio.
            ' These must agree with the column definitions, and the same figures appear in the
            ' delete, insert and update commands, so a schema change has to be made in all three.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cantidad", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 10, 2, "Cantidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 10, 4, "Precio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Dto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dto", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 10, 2, "Dto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Same IsNull pattern for OrdenCompraLineaID, so a line that originally had no linked
            ' OrdenCompraLinea can still be matched and deleted.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_OrdenCompraLineaID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrdenCompraLineaID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OrdenCompraLineaID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrdenCompraLineaID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RecargoEquivalencia", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RecargoEquivalencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVAID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IVAID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' The insert leaves out IDAlbaranCompraLinea, which the trailing SELECT reads back
            ' through SCOPE_IDENTITY(), so the column is server-assigned. It also leaves out the
            ' Temp columns, which belong to other tables.
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' The batch's second statement re-reads the inserted row. The command's
            ' UpdatedRowSource then copies the returned values into the DataRow, so the in-memory
            ' row gets its new IDAlbaranCompraLinea; the Temp columns are not in that SELECT and
            ' keep their in-memory values.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Albaranes_Compra_Lineas] ([AlbaranCompraID], [ArticuloID], [Descripc"& _ 
                "ion], [Cantidad], [Precio], [Dto], [OrdenCompraLineaID], [RecargoEquivalencia], "& _ 
                "[IVAID]) VALUES (@AlbaranCompraID, @ArticuloID, @Descripcion, @Cantidad, @Precio"& _ 
                ", @Dto, @OrdenCompraLineaID, @RecargoEquivalencia, @IVAID);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT IDAlbaranCo"& _ 
                "mpraLinea, AlbaranCompraID, ArticuloID, Descripcion, Cantidad, Precio, Dto, Orde"& _ 
                "nCompraLineaID, RecargoEquivalencia, IVAID FROM Albaranes_Compra_Lineas WHERE (ID"& _ 
                "AlbaranCompraLinea = SCOPE_IDENTITY())"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Insert parameters use the Current row version, the values the user entered.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AlbaranCompraID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AlbaranCompraID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ArticuloID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ArticuloID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' No IsNull companion is needed here: a DBNull current value is sent as SQL NULL,
            ' which the nullable columns accept.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cantidad", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 10, 2, "Cantidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 10, 4, "Precio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 10, 2, "Dto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrdenCompraLineaID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrdenCompraLineaID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RecargoEquivalencia", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RecargoEquivalencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVAID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IVAID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' The update writes all nine writable columns from the current values. Its WHERE
            ' clause repeats the delete command's full original-value comparison, so a concurrent
            ' change produces zero affected rows and a concurrency exception.
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' The trailing SELECT refreshes the DataRow after the write, picking up any value the
            ' server changed. It filters on @IDAlbaranCompraLinea, the current id, which equals
            ' the original one because the SET list never changes the key.
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Albaranes_Compra_Lineas] SET [AlbaranCompraID] = @AlbaranCompraID, [Artic"& _ 
                "uloID] = @ArticuloID, [Descripcion] = @Descripcion, [Cantidad] = @Cantidad, [Pre"& _ 
                "cio] = @Precio, [Dto] = @Dto, [OrdenCompraLineaID] = @OrdenCompraLineaID, [Recar"& _ 
                "goEquivalencia] = @RecargoEquivalencia, [IVAID] = @IVAID WHERE (([IDAlbaranCompr"& _ 
                "aLinea] = @Original_IDAlbaranCompraLinea) AND ([AlbaranCompraID] = @Original_Alb"& _ 
                "aranCompraID) AND ([ArticuloID] = @Original_ArticuloID) AND ((@IsNull_Descripcio"& _ 
                "n = 1 AND [Descripcion] IS NULL) OR ([Descripcion] = @Original_Descripcion)) AND"& _ 
                " ([Cantidad] = @Original_Cantidad) AND ([Precio] = @Original_Precio) AND ((@IsNu"& _ 
                "ll_Dto = 1 AND [Dto] IS NULL) OR ([Dto] = @Original_Dto)) AND ((@IsNull_OrdenCom"& _ 
                "praLineaID = 1 AND [OrdenCompraLineaID] IS NULL) OR ([OrdenCompraLineaID] = @Ori"& _ 
                "ginal_OrdenCompraLineaID)) AND ([RecargoEquivalencia] = @Original_RecargoEquival"& _ 
                "encia) AND ([IVAID] = @Original_IVAID));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT IDAlbaranCompraLinea, Albara"& _ 
                "nCompraID, ArticuloID, Descripcion, Cantidad, Precio, Dto, OrdenCompraLineaID,"& _ 
                " RecargoEquivalencia, IVAID FROM Albaranes_Compra_Lineas WHERE (IDAlbaranCompraL"& _ 
                "inea = @IDAlbaranCompraLinea)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' The nine SET parameters come first and carry Current values; the Original-version
            ' parameters from here to the end feed the WHERE clause.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AlbaranCompraID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AlbaranCompraID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ArticuloID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ArticuloID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descripcion", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cantidad", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 10, 2, "Cantidad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 10, 4, "Precio", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Dto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 10, 2, "Dto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrdenCompraLineaID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrdenCompraLineaID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RecargoEquivalencia", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RecargoEquivalencia", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IVAID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IVAID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IDAlbaranCompraLinea", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IDAlbaranCompraLinea", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_AlbaranCompraID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "AlbaranCompraID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ArticuloID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ArticuloID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Works as in the delete command: 1 when the original Descripcion was DBNull, 0
            ' otherwise.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Descripcion", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descripcion", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descripcion", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cantidad", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 10, 2, "Cantidad", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Precio", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 10, 4, "Precio", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Dto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Dto", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Dto", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 10, 2, "Dto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_OrdenCompraLineaID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrdenCompraLineaID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OrdenCompraLineaID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrdenCompraLineaID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RecargoEquivalencia", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RecargoEquivalencia", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IVAID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IVAID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Used only by the refresh SELECT. Its size is 4 bytes for the Int key, and it reads
            ' the Current version, so it finds the row even after the UPDATE has run.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IDAlbaranCompraLinea", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "IDAlbaranCompraLinea", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            ' Only the connection string is set here; the connection is not opened. Adapter.Fill
            ' and Adapter.Update open a closed connection for the duration of the call and close
            ' it again.
            Me._connection = New Global.System.Data.SqlClient.SqlConnection
            ' The string comes from the ElvaZaConnectionString application setting, so changing
            ' the database target means changing that setting, or assigning Connection before the
            ' first query.
            Me._connection.ConnectionString = Global.EnlaceDatos.My.MySettings.Default.ElvaZaConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            ' Declares an array with upper bound 0, that is, one element; this is why the check in
            ' daAlbaranesLineas always finds Length > 0.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(0).Connection = Me.Connection
            ' The INNER JOINs drop any line whose ArticuloID has no match in Articulos or whose
            ' AlbaranCompraID has no match in Albaranes_Compra. With no WHERE clause, every line
            ' of every header is returned. TempCodigo is Articulos.Codigo and TempFechaAlta is
            ' Albaranes_Compra.FechaAlta.
            Me._commandCollection(0).CommandText = "SELECT     Albaranes_Compra_Lineas.IDAlbaranCompraLinea, Albaranes_Compra_Linea"& _ 
                "s.AlbaranCompraID, Albaranes_Compra_Lineas.ArticuloID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Albaran"& _ 
                "es_Compra_Lineas.Descripcion, Albaranes_Compra_Lineas.Cantidad, Albaranes_Compra"& _ 
                "_Lineas.Precio, Albaranes_Compra_Lineas.Dto, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Albaranes_Co"& _ 
                "mpra_Lineas.OrdenCompraLineaID, Albaranes_Compra_Lineas.RecargoEquivalencia, Art"& _ 
                "iculos.Codigo AS TempCodigo, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Albaranes_Compra.FechaAlta AS Te"& _ 
                "mpFechaAlta, Albaranes_Compra_Lineas.IVAID"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         Albaranes_Compra_Lin"& _ 
                "eas INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Articulos ON Albaranes_Compra_Lineas.Ar"& _ 
                "ticuloID = Articulos.IDArticulo INNER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Albarane"& _ 
                "s_Compra ON Albaranes_Compra_Lineas.AlbaranCompraID = Albaranes_Compra.IDAlbaran"& _ 
                "Compra"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As AlbaranesCompraDS.Albaranes_Compra_LineasDataTable) As Integer
            ' SelectCommand is reassigned on each call because the adapter is shared:
            ' daAlbaranesLineas hands it to callers, who may replace the command.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' With the default True, existing rows are cleared first, and with them any pending
            ' changes not yet saved by Update.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Returns the number of rows the adapter added or refreshed, for example 0 when the
            ' join yields nothing.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As AlbaranesCompraDS.Albaranes_Compra_LineasDataTable
            ' Unlike Fill, this ignores ClearBeforeFill, since it always loads into a brand-new
            ' table that the caller then owns.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As AlbaranesCompraDS.Albaranes_Compra_LineasDataTable = New AlbaranesCompraDS.Albaranes_Compra_LineasDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As AlbaranesCompraDS.Albaranes_Compra_LineasDataTable) As Integer
            ' The adapter visits each row: Added rows go to InsertCommand, Modified rows to
            ' UpdateCommand, Deleted rows to DeleteCommand, and Unchanged rows are skipped. The
            ' result is the total number of rows affected, and each successful row has
            ' AcceptChanges applied.
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As AlbaranesCompraDS) As Integer
            ' Works through the DataSet's table of this name via the "Table" mapping. It throws if
            ' the DataSet has no such table.
            Return Me.Adapter.Update(dataSet, "Albaranes_Compra_Lineas")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            ' Wraps the single row in a one-element array so it goes through the same per-row
            ' command choice as the other overloads.
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            ' The rows may come from any table; the adapter uses the commands and column mapping
            ' built here.
            Return Me.Adapter.Update(dataRows)
        End Function
        
        ''' <summary>
        ''' Returns the internal adapter itself, not a copy, so changes a caller makes to its
        ''' commands or connection also affect Fill and the Update overloads of this instance.
        ''' SelectCommand is set first so the adapter can be used to fill straight away.
        ''' </summary>
        Public ReadOnly Property daAlbaranesLineas() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                ' The length check always passes, because InitCommandCollection creates exactly
                ' one command, which this line's read of CommandCollection builds if it does not
                ' exist yet.
                If (Me.CommandCollection.Length > 0) Then
                    Me.Adapter.SelectCommand = Me.CommandCollection(0)
                End If
                Return Me.Adapter
            End Get
        End Property
    End Class
    
End Namespace
