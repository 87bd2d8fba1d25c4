Option Strict Off
Option Explicit On

Namespace TraspasoINICIO2000DSTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class gestion_cliTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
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
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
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
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "gestion_cli"
            tableMapping.ColumnMappings.Add("codcli", "codcli")
            tableMapping.ColumnMappings.Add("rsfcli", "rsfcli")
            tableMapping.ColumnMappings.Add("rcocli", "rcocli")
            tableMapping.ColumnMappings.Add("abrcli", "abrcli")
            tableMapping.ColumnMappings.Add("dofcli", "dofcli")
            tableMapping.ColumnMappings.Add("pofcli", "pofcli")
            tableMapping.ColumnMappings.Add("prfcli", "prfcli")
            tableMapping.ColumnMappings.Add("dopcli", "dopcli")
            tableMapping.ColumnMappings.Add("popcli", "popcli")
            tableMapping.ColumnMappings.Add("prpcli", "prpcli")
            tableMapping.ColumnMappings.Add("te1cli", "te1cli")
            tableMapping.ColumnMappings.Add("te2cli", "te2cli")
            tableMapping.ColumnMappings.Add("te3cli", "te3cli")
            tableMapping.ColumnMappings.Add("faxcli", "faxcli")
            tableMapping.ColumnMappings.Add("nifcli", "nifcli")
            tableMapping.ColumnMappings.Add("tipcli", "tipcli")
            tableMapping.ColumnMappings.Add("bdocli", "bdocli")
            tableMapping.ColumnMappings.Add("cagcli", "cagcli")
            tableMapping.ColumnMappings.Add("dcocli", "dcocli")
            tableMapping.ColumnMappings.Add("ccbcli", "ccbcli")
            tableMapping.ColumnMappings.Add("zoncli", "zoncli")
            tableMapping.ColumnMappings.Add("rutcli", "rutcli")
            tableMapping.ColumnMappings.Add("actcli", "actcli")
            tableMapping.ColumnMappings.Add("iv1cli", "iv1cli")
            tableMapping.ColumnMappings.Add("fp1cli", "fp1cli")
            tableMapping.ColumnMappings.Add("iv2cli", "iv2cli")
            tableMapping.ColumnMappings.Add("fp2cli", "fp2cli")
            tableMapping.ColumnMappings.Add("df1cli", "df1cli")
            tableMapping.ColumnMappings.Add("df2cli", "df2cli")
            tableMapping.ColumnMappings.Add("feicli", "feicli")
            tableMapping.ColumnMappings.Add("fetcli", "fetcli")
            tableMapping.ColumnMappings.Add("feccli", "feccli")
            tableMapping.ColumnMappings.Add("cfacli", "cfacli")
            tableMapping.ColumnMappings.Add("copcli", "copcli")
            tableMapping.ColumnMappings.Add("pfacli", "pfacli")
            tableMapping.ColumnMappings.Add("crecli", "crecli")
            tableMapping.ColumnMappings.Add("blocli", "blocli")
            tableMapping.ColumnMappings.Add("riecli", "riecli")
            tableMapping.ColumnMappings.Add("ctacli", "ctacli")
            tableMapping.ColumnMappings.Add("buscli", "buscli")
            tableMapping.ColumnMappings.Add("blccli", "blccli")
            tableMapping.ColumnMappings.Add("feacli", "feacli")
            tableMapping.ColumnMappings.Add("femcli", "femcli")
            tableMapping.ColumnMappings.Add("febcli", "febcli")
            tableMapping.ColumnMappings.Add("reccli", "reccli")
            tableMapping.ColumnMappings.Add("fofcli", "fofcli")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection
            Me._connection.ConnectionString = My.MySettings.Default.INICIO_2000ConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT codcli, rsfcli, rcocli, abrcli, dofcli, pofcli, prfcli, dopcli, popcli, p"& _ 
                "rpcli, te1cli, te2cli, te3cli, faxcli, nifcli, tipcli, bdocli, cagcli, dcocli, c"& _ 
                "cbcli, zoncli, rutcli, actcli, iv1cli, fp1cli, iv2cli, fp2cli, df1cli, df2cli, f"& _ 
                "eicli, fetcli, feccli, cfacli, copcli, pfacli, crecli, blocli, riecli, ctacli, b"& _ 
                "uscli, blccli, feacli, femcli, febcli, reccli, fofcli FROM gestion_cli"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As TraspasoINICIO2000DS.gestion_cliDataTable) As Integer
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
        Public Overloads Overridable Function GetData() As TraspasoINICIO2000DS.gestion_cliDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As TraspasoINICIO2000DS.gestion_cliDataTable = New TraspasoINICIO2000DS.gestion_cliDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
    
End Namespace
