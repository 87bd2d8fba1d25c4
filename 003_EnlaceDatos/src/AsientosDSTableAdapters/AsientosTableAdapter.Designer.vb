Namespace AsientosDSTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
	<Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 Global.System.ComponentModel.ToolboxItem(true),  _
	 Global.System.ComponentModel.DataObjectAttribute(true),  _
	 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
	 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
	 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
	Public Class AsientosTableAdapter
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
			tableMapping.DataSetTable = "Asientos"
			tableMapping.ColumnMappings.Add("IDAsiento", "IDAsiento")
			tableMapping.ColumnMappings.Add("Asiento", "Asiento")
			tableMapping.ColumnMappings.Add("Fecha", "Fecha")
			tableMapping.ColumnMappings.Add("Cuenta", "Cuenta")
			tableMapping.ColumnMappings.Add("Contra", "Contra")
			tableMapping.ColumnMappings.Add("Concepto", "Concepto")
			tableMapping.ColumnMappings.Add("Debe", "Debe")
			tableMapping.ColumnMappings.Add("Haber", "Haber")
			tableMapping.ColumnMappings.Add("Iva", "Iva")
			tableMapping.ColumnMappings.Add("RecargoEqu", "RecargoEqu")
			tableMapping.ColumnMappings.Add("BaseImponible", "BaseImponible")
			tableMapping.ColumnMappings.Add("CodigoDocumento", "CodigoDocumento")
			tableMapping.ColumnMappings.Add("DocumentoID", "DocumentoID")
			tableMapping.ColumnMappings.Add("TipoDocumentoID", "TipoDocumentoID")
			tableMapping.ColumnMappings.Add("Exportado", "Exportado")
			tableMapping.ColumnMappings.Add("RegIva", "RegIva")
			Me._adapter.TableMappings.Add(tableMapping)
			Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand
			Me._adapter.DeleteCommand.Connection = Me.Connection
			Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Asientos] WHERE (([IDAsiento] = @Original_IDAsiento) AND ((@IsNull_A"& _ 
                "siento = 1 AND [Asiento] IS NULL) OR ([Asiento] = @Original_Asiento)) AND ((@IsN"& _ 
                "ull_Fecha = 1 AND [Fecha] IS NULL) OR ([Fecha] = @Original_Fecha)) AND ((@IsNull"& _ 
                "_Cuenta = 1 AND [Cuenta] IS NULL) OR ([Cuenta] = @Original_Cuenta)) AND ((@IsNul"& _ 
                "l_Contra = 1 AND [Contra] IS NULL) OR ([Contra] = @Original_Contra)) AND ((@IsNu"& _ 
                "ll_Concepto = 1 AND [Concepto] IS NULL) OR ([Concepto] = @Original_Concepto)) AN"& _ 
                "D ((@IsNull_Debe = 1 AND [Debe] IS NULL) OR ([Debe] = @Original_Debe)) AND ((@IsN"& _ 
                "ull_Haber = 1 AND [Haber] IS NULL) OR ([Haber] = @Original_Haber)) AND ((@IsNull"& _ 
                "_Iva = 1 AND [Iva] IS NULL) OR ([Iva] = @Original_Iva)) AND ((@IsNull_RecargoEqu"& _ 
                " = 1 AND [RecargoEqu] IS NULL) OR ([RecargoEqu] = @Original_RecargoEqu)) AND ((@"& _ 
                "IsNull_BaseImponible = 1 AND [BaseImponible] IS NULL) OR ([BaseImponible] = @Ori"& _ 
                "ginal_BaseImponible)) AND ((@IsNull_CodigoDocumento = 1 AND [CodigoDocumento] IS"& _ 
                " NULL) OR ([CodigoDocumento] = @Original_CodigoDocumento)) AND ([DocumentoID] = "& _ 
                "@Original_DocumentoID) AND ([TipoDocumentoID] = @Original_TipoDocumentoID) AND ("& _ 
                "[Exportado] = @Original_Exportado) AND ((@IsNull_RegIva = 1 AND [RegIva] IS NULL"& _ 
                ") OR ([RegIva] = @Original_RegIva)))"
			Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IDAsiento", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IDAsiento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Asiento", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Asiento", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Asiento", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Asiento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Fecha", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Cuenta", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cuenta", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cuenta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cuenta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Contra", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Contra", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Contra", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Contra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Concepto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Concepto", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Concepto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Concepto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Debe", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Debe", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Debe", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 10, 2, "Debe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Haber", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Haber", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Haber", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 10, 2, "Haber", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Iva", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Iva", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Iva", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 10, 2, "Iva", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RecargoEqu", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RecargoEqu", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RecargoEqu", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 10, 2, "RecargoEqu", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_BaseImponible", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BaseImponible", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BaseImponible", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 10, 2, "BaseImponible", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CodigoDocumento", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoDocumento", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodigoDocumento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoDocumento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DocumentoID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentoID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoDocumentoID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoDocumentoID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Exportado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Exportado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RegIva", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegIva", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RegIva", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegIva", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand
			Me._adapter.InsertCommand.Connection = Me.Connection
			Me._adapter.InsertCommand.CommandText = "INSERT INTO [Asientos] ([Asiento], [Fecha], [Cuenta], [Contra], [Concepto], [Debe"& _ 
                "], [Haber], [Iva], [RecargoEqu], [BaseImponible], [CodigoDocumento], [Documento"& _ 
                "ID], [TipoDocumentoID], [Exportado], [RegIva]) VALUES (@Asiento, @Fecha, @Cuenta"& _ 
                ", @Contra, @Concepto, @Debe, @Haber, @Iva, @RecargoEqu, @BaseImponible, @CodigoD"& _ 
                "ocumento, @DocumentoID, @TipoDocumentoID, @Exportado, @RegIva);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT IDAsiento, Asiento, Fecha, Cuenta, Co"& _ 
                "ntra, Concepto, Debe, Haber, Iva, RecargoEqu, BaseImponible, CodigoDocumento, Do"& _ 
                "cumentoID, TipoDocumentoID, Exportado, RegIva FROM Asientos WHERE (IDAsiento = SC"& _ 
                "OPE_IDENTITY())"
			Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Asiento", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Asiento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cuenta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cuenta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Contra", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Contra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Concepto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Concepto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Debe", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 10, 2, "Debe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Haber", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 10, 2, "Haber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Iva", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 10, 2, "Iva", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RecargoEqu", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 10, 2, "RecargoEqu", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BaseImponible", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 10, 2, "BaseImponible", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodigoDocumento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoDocumento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocumentoID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentoID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoDocumentoID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoDocumentoID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Exportado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Exportado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RegIva", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegIva", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand
			Me._adapter.UpdateCommand.Connection = Me.Connection
			Me._adapter.UpdateCommand.CommandText = "UPDATE [Asientos] SET [Asiento] = @Asiento, [Fecha] = @Fecha, [Cuenta] = @Cuenta,"& _ 
                " [Contra] = @Contra, [Concepto] = @Concepto, [Debe] = @Debe, [Haber] = @Haber, ["& _ 
                "Iva] = @Iva, [RecargoEqu] = @RecargoEqu, [BaseImponible] = @BaseImponible, [Codi"& _ 
                "goDocumento] = @CodigoDocumento, [DocumentoID] = @DocumentoID, [TipoDocumentoID]"& _ 
                " = @TipoDocumentoID, [Exportado] = @Exportado, [RegIva] = @RegIva WHERE (([IDAsi"& _ 
                "ento] = @Original_IDAsiento) AND ((@IsNull_Asiento = 1 AND [Asiento] IS NULL) OR "& _ 
                "([Asiento] = @Original_Asiento)) AND ((@IsNull_Fecha = 1 AND [Fecha] IS NULL) OR "& _ 
                "([Fecha] = @Original_Fecha)) AND ((@IsNull_Cuenta = 1 AND [Cuenta] IS NULL) OR ("& _ 
                "[Cuenta] = @Original_Cuenta)) AND ((@IsNull_Contra = 1 AND [Contra] IS NULL) OR "& _ 
                "([Contra] = @Original_Contra)) AND ((@IsNull_Concepto = 1 AND [Concepto] IS NULL"& _ 
                ") OR ([Concepto] = @Original_Concepto)) AND ((@IsNull_Debe = 1 AND [Debe] IS NUL"& _ 
                "L) OR ([Debe] = @Original_Debe)) AND ((@IsNull_Haber = 1 AND [Haber] IS NULL) OR"& _ 
                " ([Haber] = @Original_Haber)) AND ((@IsNull_Iva = 1 AND [Iva] IS NULL) OR ([Iva]"& _ 
                " = @Original_Iva)) AND ((@IsNull_RecargoEqu = 1 AND [RecargoEqu] IS NULL) OR ([R"& _ 
                "ecargoEqu] = @Original_RecargoEqu)) AND ((@IsNull_BaseImponible = 1 AND [BaseImp"& _ 
                "onible] IS NULL) OR ([BaseImponible] = @Original_BaseImponible)) AND ((@IsNull_C"& _ 
                "odigoDocumento = 1 AND [CodigoDocumento] IS NULL) OR ([CodigoDocumento] = @Origi"& _ 
                "nal_CodigoDocumento)) AND ([DocumentoID] = @Original_DocumentoID) AND ([TipoDocu"& _ 
                "mentoID] = @Original_TipoDocumentoID) AND ([Exportado] = @Original_Exportado) AN"& _ 
                "D ((@IsNull_RegIva = 1 AND [RegIva] IS NULL) OR ([RegIva] = @Original_RegIva)));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT IDAsien"& _ 
                "to, Asiento, Fecha, Cuenta, Contra, Concepto, Debe, Haber, Iva, RecargoEqu, Base"& _ 
                "Imponible, CodigoDocumento, DocumentoID, TipoDocumentoID, Exportado, RegIva FROM "& _ 
                "Asientos WHERE (IDAsiento = @IDAsiento)"
			Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Asiento", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Asiento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cuenta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cuenta", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Contra", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Contra", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Concepto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Concepto", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Debe", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 10, 2, "Debe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Haber", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 10, 2, "Haber", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Iva", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 10, 2, "Iva", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RecargoEqu", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 10, 2, "RecargoEqu", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BaseImponible", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 10, 2, "BaseImponible", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodigoDocumento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoDocumento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DocumentoID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentoID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TipoDocumentoID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoDocumentoID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Exportado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Exportado", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RegIva", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegIva", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_IDAsiento", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "IDAsiento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Asiento", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Asiento", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Asiento", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Asiento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Fecha", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Fecha", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Fecha", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Cuenta", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cuenta", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cuenta", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cuenta", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Contra", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Contra", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Contra", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Contra", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Concepto", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Concepto", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Concepto", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Concepto", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Debe", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Debe", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Debe", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 10, 2, "Debe", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Haber", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Haber", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Haber", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 10, 2, "Haber", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Iva", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Iva", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Iva", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 10, 2, "Iva", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RecargoEqu", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RecargoEqu", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RecargoEqu", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 10, 2, "RecargoEqu", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_BaseImponible", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "BaseImponible", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_BaseImponible", Global.System.Data.SqlDbType.[Decimal], 0, Global.System.Data.ParameterDirection.Input, 10, 2, "BaseImponible", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_CodigoDocumento", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoDocumento", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodigoDocumento", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodigoDocumento", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DocumentoID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DocumentoID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TipoDocumentoID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TipoDocumentoID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Exportado", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Exportado", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RegIva", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegIva", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RegIva", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegIva", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
			Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IDAsiento", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "IDAsiento", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Private Sub InitConnection()
			Me._connection = New Global.System.Data.SqlClient.SqlConnection
			Me._connection.ConnectionString = My.MySettings.Default.ElvaZaConnectionString
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Private Sub InitCommandCollection()
			Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
			Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
			Me._commandCollection(0).Connection = Me.Connection
			Me._commandCollection(0).CommandText = "SELECT     IDAsiento, Asiento, Fecha, Cuenta, Contra, Concepto, Debe, Haber, Iva"& _ 
                ", RecargoEqu, BaseImponible, CodigoDocumento, DocumentoID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      T"& _ 
                "ipoDocumentoID, Exportado, RegIva"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM         Asientos"
			Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
		Public Overloads Overridable Function Fill(ByVal dataTable As AsientosDS.AsientosDataTable) As Integer
			Me.Adapter.SelectCommand = Me.CommandCollection(0)
			If (Me.ClearBeforeFill = true) Then
				dataTable.Clear
			End If
			Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
			Return returnValue
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
		Public Overloads Overridable Function GetData() As AsientosDS.AsientosDataTable
			Me.Adapter.SelectCommand = Me.CommandCollection(0)
			Dim dataTable As AsientosDS.AsientosDataTable = New AsientosDS.AsientosDataTable
			Me.Adapter.Fill(dataTable)
			Return dataTable
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
		Public Overloads Overridable Function Update(ByVal dataTable As AsientosDS.AsientosDataTable) As Integer
			Return Me.Adapter.Update(dataTable)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
		Public Overloads Overridable Function Update(ByVal dataSet As AsientosDS) As Integer
			Return Me.Adapter.Update(dataSet, "Asientos")
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
		Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
			Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
		Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
			Return Me.Adapter.Update(dataRows)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
		Public Overloads Overridable Function Delete(ByVal Original_IDAsiento As Integer, ByVal Original_Asiento As Global.System.Nullable(Of Integer), ByVal Original_Fecha As Global.System.Nullable(Of Date), ByVal Original_Cuenta As String, ByVal Original_Contra As String, ByVal Original_Concepto As String, ByVal Original_Debe As Global.System.Nullable(Of Decimal), ByVal Original_Haber As Global.System.Nullable(Of Decimal), ByVal Original_Iva As Global.System.Nullable(Of Decimal), ByVal Original_RecargoEqu As Global.System.Nullable(Of Decimal), ByVal Original_BaseImponible As Global.System.Nullable(Of Decimal), ByVal Original_CodigoDocumento As String, ByVal Original_DocumentoID As Integer, ByVal Original_TipoDocumentoID As Integer, ByVal Original_Exportado As Boolean, ByVal Original_RegIva As Global.System.Nullable(Of Boolean)) As Integer
			Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_IDAsiento,Integer)
			If (Original_Asiento.HasValue = true) Then
				Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
				Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Asiento.Value,Integer)
			Else
				Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
				Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
			End If
			If (Original_Fecha.HasValue = true) Then
				Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
				Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Fecha.Value,Date)
			Else
				Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
				Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
			End If
			If (Original_Cuenta Is Nothing) Then
				Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
				Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
				Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Cuenta,String)
			End If
			If (Original_Contra Is Nothing) Then
				Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
				Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
				Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_Contra,String)
			End If
			If (Original_Concepto Is Nothing) Then
				Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
				Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
				Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_Concepto,String)
			End If
			If (Original_Debe.HasValue = true) Then
				Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
				Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Debe.Value,Decimal)
			Else
				Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
				Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
			End If
			If (Original_Haber.HasValue = true) Then
				Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0,Object)
				Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Haber.Value,Decimal)
			Else
				Me.Adapter.DeleteCommand.Parameters(13).Value = CType(1,Object)
				Me.Adapter.DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
			End If
			If (Original_Iva.HasValue = true) Then
				Me.Adapter.DeleteCommand.Parameters(15).Value = CType(0,Object)
				Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_Iva.Value,Decimal)
			Else
				Me.Adapter.DeleteCommand.Parameters(15).Value = CType(1,Object)
				Me.Adapter.DeleteCommand.Parameters(16).Value = Global.System.DBNull.Value
			End If
			If (Original_RecargoEqu.HasValue = true) Then
				Me.Adapter.DeleteCommand.Parameters(17).Value = CType(0,Object)
				Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_RecargoEqu.Value,Decimal)
			Else
				Me.Adapter.DeleteCommand.Parameters(17).Value = CType(1,Object)
				Me.Adapter.DeleteCommand.Parameters(18).Value = Global.System.DBNull.Value
			End If
			If (Original_BaseImponible.HasValue = true) Then
				Me.Adapter.DeleteCommand.Parameters(19).Value = CType(0,Object)
				Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_BaseImponible.Value,Decimal)
			Else
				Me.Adapter.DeleteCommand.Parameters(19).Value = CType(1,Object)
				Me.Adapter.DeleteCommand.Parameters(20).Value = Global.System.DBNull.Value
			End If
			If (Original_CodigoDocumento Is Nothing) Then
				Me.Adapter.DeleteCommand.Parameters(21).Value = CType(1,Object)
				Me.Adapter.DeleteCommand.Parameters(22).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.DeleteCommand.Parameters(21).Value = CType(0,Object)
				Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_CodigoDocumento,String)
			End If
			Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_DocumentoID,Integer)
			Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_TipoDocumentoID,Integer)
			Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_Exportado,Boolean)
			If (Original_RegIva.HasValue = true) Then
				Me.Adapter.DeleteCommand.Parameters(26).Value = CType(0,Object)
				Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_RegIva.Value,Boolean)
			Else
				Me.Adapter.DeleteCommand.Parameters(26).Value = CType(1,Object)
				Me.Adapter.DeleteCommand.Parameters(27).Value = Global.System.DBNull.Value
			End If
			Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
			If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
						<> Global.System.Data.ConnectionState.Open) Then
				Me.Adapter.DeleteCommand.Connection.Open
			End If
			Try 
				Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
				Return returnValue
			Finally
				If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
					Me.Adapter.DeleteCommand.Connection.Close
				End If
			End Try
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
		Public Overloads Overridable Function Insert(ByVal Asiento As Global.System.Nullable(Of Integer), ByVal Fecha As Global.System.Nullable(Of Date), ByVal Cuenta As String, ByVal Contra As String, ByVal Concepto As String, ByVal Debe As Global.System.Nullable(Of Decimal), ByVal Haber As Global.System.Nullable(Of Decimal), ByVal Iva As Global.System.Nullable(Of Decimal), ByVal RecargoEqu As Global.System.Nullable(Of Decimal), ByVal BaseImponible As Global.System.Nullable(Of Decimal), ByVal CodigoDocumento As String, ByVal DocumentoID As Integer, ByVal TipoDocumentoID As Integer, ByVal Exportado As Boolean, ByVal RegIva As Global.System.Nullable(Of Boolean)) As Integer
			If (Asiento.HasValue = true) Then
				Me.Adapter.InsertCommand.Parameters(0).Value = CType(Asiento.Value,Integer)
			Else
				Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
			End If
			If (Fecha.HasValue = true) Then
				Me.Adapter.InsertCommand.Parameters(1).Value = CType(Fecha.Value,Date)
			Else
				Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
			End If
			If (Cuenta Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(2).Value = CType(Cuenta,String)
			End If
			If (Contra Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(3).Value = CType(Contra,String)
			End If
			If (Concepto Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(4).Value = CType(Concepto,String)
			End If
			If (Debe.HasValue = true) Then
				Me.Adapter.InsertCommand.Parameters(5).Value = CType(Debe.Value,Decimal)
			Else
				Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
			End If
			If (Haber.HasValue = true) Then
				Me.Adapter.InsertCommand.Parameters(6).Value = CType(Haber.Value,Decimal)
			Else
				Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
			End If
			If (Iva.HasValue = true) Then
				Me.Adapter.InsertCommand.Parameters(7).Value = CType(Iva.Value,Decimal)
			Else
				Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
			End If
			If (RecargoEqu.HasValue = true) Then
				Me.Adapter.InsertCommand.Parameters(8).Value = CType(RecargoEqu.Value,Decimal)
			Else
				Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
			End If
			If (BaseImponible.HasValue = true) Then
				Me.Adapter.InsertCommand.Parameters(9).Value = CType(BaseImponible.Value,Decimal)
			Else
				Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
			End If
			If (CodigoDocumento Is Nothing) Then
				Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.InsertCommand.Parameters(10).Value = CType(CodigoDocumento,String)
			End If
			Me.Adapter.InsertCommand.Parameters(11).Value = CType(DocumentoID,Integer)
			Me.Adapter.InsertCommand.Parameters(12).Value = CType(TipoDocumentoID,Integer)
			Me.Adapter.InsertCommand.Parameters(13).Value = CType(Exportado,Boolean)
			If (RegIva.HasValue = true) Then
				Me.Adapter.InsertCommand.Parameters(14).Value = CType(RegIva.Value,Boolean)
			Else
				Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
			End If
			Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
			If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
						<> Global.System.Data.ConnectionState.Open) Then
				Me.Adapter.InsertCommand.Connection.Open
			End If
			Try 
				Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
				Return returnValue
			Finally
				If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
					Me.Adapter.InsertCommand.Connection.Close
				End If
			End Try
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
		Public Overloads Overridable Function Update(ByVal Asiento As Global.System.Nullable(Of Integer), ByVal Fecha As Global.System.Nullable(Of Date), ByVal Cuenta As String, ByVal Contra As String, ByVal Concepto As String, ByVal Debe As Global.System.Nullable(Of Decimal), ByVal Haber As Global.System.Nullable(Of Decimal), ByVal Iva As Global.System.Nullable(Of Decimal), ByVal RecargoEqu As Global.System.Nullable(Of Decimal), ByVal BaseImponible As Global.System.Nullable(Of Decimal), ByVal CodigoDocumento As String, ByVal DocumentoID As Integer, ByVal TipoDocumentoID As Integer, ByVal Exportado As Boolean, ByVal RegIva As Global.System.Nullable(Of Boolean), ByVal Original_IDAsiento As Integer, ByVal Original_Asiento As Global.System.Nullable(Of Integer), ByVal Original_Fecha As Global.System.Nullable(Of Date), ByVal Original_Cuenta As String, ByVal Original_Contra As String, ByVal Original_Concepto As String, ByVal Original_Debe As Global.System.Nullable(Of Decimal), ByVal Original_Haber As Global.System.Nullable(Of Decimal), ByVal Original_Iva As Global.System.Nullable(Of Decimal), ByVal Original_RecargoEqu As Global.System.Nullable(Of Decimal), ByVal Original_BaseImponible As Global.System.Nullable(Of Decimal), ByVal Original_CodigoDocumento As String, ByVal Original_DocumentoID As Integer, ByVal Original_TipoDocumentoID As Integer, ByVal Original_Exportado As Boolean, ByVal Original_RegIva As Global.System.Nullable(Of Boolean), ByVal IDAsiento As Integer) As Integer
			If (Asiento.HasValue = true) Then
				Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Asiento.Value,Integer)
			Else
				Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
			End If
			If (Fecha.HasValue = true) Then
				Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Fecha.Value,Date)
			Else
				Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
			End If
			If (Cuenta Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Cuenta,String)
			End If
			If (Contra Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(3).Value = CType(Contra,String)
			End If
			If (Concepto Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Concepto,String)
			End If
			If (Debe.HasValue = true) Then
				Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Debe.Value,Decimal)
			Else
				Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
			End If
			If (Haber.HasValue = true) Then
				Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Haber.Value,Decimal)
			Else
				Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
			End If
			If (Iva.HasValue = true) Then
				Me.Adapter.UpdateCommand.Parameters(7).Value = CType(Iva.Value,Decimal)
			Else
				Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
			End If
			If (RecargoEqu.HasValue = true) Then
				Me.Adapter.UpdateCommand.Parameters(8).Value = CType(RecargoEqu.Value,Decimal)
			Else
				Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
			End If
			If (BaseImponible.HasValue = true) Then
				Me.Adapter.UpdateCommand.Parameters(9).Value = CType(BaseImponible.Value,Decimal)
			Else
				Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
			End If
			If (CodigoDocumento Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(10).Value = CType(CodigoDocumento,String)
			End If
			Me.Adapter.UpdateCommand.Parameters(11).Value = CType(DocumentoID,Integer)
			Me.Adapter.UpdateCommand.Parameters(12).Value = CType(TipoDocumentoID,Integer)
			Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Exportado,Boolean)
			If (RegIva.HasValue = true) Then
				Me.Adapter.UpdateCommand.Parameters(14).Value = CType(RegIva.Value,Boolean)
			Else
				Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
			End If
			Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_IDAsiento,Integer)
			If (Original_Asiento.HasValue = true) Then
				Me.Adapter.UpdateCommand.Parameters(16).Value = CType(0,Object)
				Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_Asiento.Value,Integer)
			Else
				Me.Adapter.UpdateCommand.Parameters(16).Value = CType(1,Object)
				Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
			End If
			If (Original_Fecha.HasValue = true) Then
				Me.Adapter.UpdateCommand.Parameters(18).Value = CType(0,Object)
				Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_Fecha.Value,Date)
			Else
				Me.Adapter.UpdateCommand.Parameters(18).Value = CType(1,Object)
				Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
			End If
			If (Original_Cuenta Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(20).Value = CType(1,Object)
				Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(20).Value = CType(0,Object)
				Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_Cuenta,String)
			End If
			If (Original_Contra Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(22).Value = CType(1,Object)
				Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(22).Value = CType(0,Object)
				Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_Contra,String)
			End If
			If (Original_Concepto Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(24).Value = CType(1,Object)
				Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(24).Value = CType(0,Object)
				Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_Concepto,String)
			End If
			If (Original_Debe.HasValue = true) Then
				Me.Adapter.UpdateCommand.Parameters(26).Value = CType(0,Object)
				Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_Debe.Value,Decimal)
			Else
				Me.Adapter.UpdateCommand.Parameters(26).Value = CType(1,Object)
				Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
			End If
			If (Original_Haber.HasValue = true) Then
				Me.Adapter.UpdateCommand.Parameters(28).Value = CType(0,Object)
				Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_Haber.Value,Decimal)
			Else
				Me.Adapter.UpdateCommand.Parameters(28).Value = CType(1,Object)
				Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
			End If
			If (Original_Iva.HasValue = true) Then
				Me.Adapter.UpdateCommand.Parameters(30).Value = CType(0,Object)
				Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_Iva.Value,Decimal)
			Else
				Me.Adapter.UpdateCommand.Parameters(30).Value = CType(1,Object)
				Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
			End If
			If (Original_RecargoEqu.HasValue = true) Then
				Me.Adapter.UpdateCommand.Parameters(32).Value = CType(0,Object)
				Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_RecargoEqu.Value,Decimal)
			Else
				Me.Adapter.UpdateCommand.Parameters(32).Value = CType(1,Object)
				Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
			End If
			If (Original_BaseImponible.HasValue = true) Then
				Me.Adapter.UpdateCommand.Parameters(34).Value = CType(0,Object)
				Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_BaseImponible.Value,Decimal)
			Else
				Me.Adapter.UpdateCommand.Parameters(34).Value = CType(1,Object)
				Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
			End If
			If (Original_CodigoDocumento Is Nothing) Then
				Me.Adapter.UpdateCommand.Parameters(36).Value = CType(1,Object)
				Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
			Else
				Me.Adapter.UpdateCommand.Parameters(36).Value = CType(0,Object)
				Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_CodigoDocumento,String)
			End If
			Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_DocumentoID,Integer)
			Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_TipoDocumentoID,Integer)
			Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_Exportado,Boolean)
			If (Original_RegIva.HasValue = true) Then
				Me.Adapter.UpdateCommand.Parameters(41).Value = CType(0,Object)
				Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_RegIva.Value,Boolean)
			Else
				Me.Adapter.UpdateCommand.Parameters(41).Value = CType(1,Object)
				Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
			End If
			Me.Adapter.UpdateCommand.Parameters(43).Value = CType(IDAsiento,Integer)
			Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
			If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
						<> Global.System.Data.ConnectionState.Open) Then
				Me.Adapter.UpdateCommand.Connection.Open
			End If
			Try 
				Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
				Return returnValue
			Finally
				If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
					Me.Adapter.UpdateCommand.Connection.Close
				End If
			End Try
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
		 Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
		Public Overloads Overridable Function Update(ByVal Asiento As Global.System.Nullable(Of Integer), ByVal Fecha As Global.System.Nullable(Of Date), ByVal Cuenta As String, ByVal Contra As String, ByVal Concepto As String, ByVal Debe As Global.System.Nullable(Of Decimal), ByVal Haber As Global.System.Nullable(Of Decimal), ByVal Iva As Global.System.Nullable(Of Decimal), ByVal RecargoEqu As Global.System.Nullable(Of Decimal), ByVal BaseImponible As Global.System.Nullable(Of Decimal), ByVal CodigoDocumento As String, ByVal DocumentoID As Integer, ByVal TipoDocumentoID As Integer, ByVal Exportado As Boolean, ByVal RegIva As Global.System.Nullable(Of Boolean), ByVal Original_IDAsiento As Integer, ByVal Original_Asiento As Global.System.Nullable(Of Integer), ByVal Original_Fecha As Global.System.Nullable(Of Date), ByVal Original_Cuenta As String, ByVal Original_Contra As String, ByVal Original_Concepto As String, ByVal Original_Debe As Global.System.Nullable(Of Decimal), ByVal Original_Haber As Global.System.Nullable(Of Decimal), ByVal Original_Iva As Global.System.Nullable(Of Decimal), ByVal Original_RecargoEqu As Global.System.Nullable(Of Decimal), ByVal Original_BaseImponible As Global.System.Nullable(Of Decimal), ByVal Original_CodigoDocumento As String, ByVal Original_DocumentoID As Integer, ByVal Original_TipoDocumentoID As Integer, ByVal Original_Exportado As Boolean, ByVal Original_RegIva As Global.System.Nullable(Of Boolean)) As Integer
			Return Me.Update(Asiento, Fecha, Cuenta, Contra, Concepto, Debe, Haber, Iva, RecargoEqu, BaseImponible, CodigoDocumento, DocumentoID, TipoDocumentoID, Exportado, RegIva, Original_IDAsiento, Original_Asiento, Original_Fecha, Original_Cuenta, Original_Contra, Original_Concepto, Original_Debe, Original_Haber, Original_Iva, Original_RecargoEqu, Original_BaseImponible, Original_CodigoDocumento, Original_DocumentoID, Original_TipoDocumentoID, Original_Exportado, Original_RegIva, Original_IDAsiento)
		End Function
		
		Public ReadOnly Property daAsientos() As Global.System.Data.SqlClient.SqlDataAdapter
			Get
				If (Me.CommandCollection.Length > 0) Then
					Me.Adapter.SelectCommand = Me.CommandCollection(0)
				End If
				Return Me.Adapter
			End Get
		End Property
	End Class
	
End Namespace
