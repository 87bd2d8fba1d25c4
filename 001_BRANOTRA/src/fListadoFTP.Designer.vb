<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fListadoFTP
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.dgFicheros = New System.Windows.Forms.DataGridView
        Me.bsFTP = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsFTP1 = New BRANOTRA.dsFTP
        Me.btnAceptar = New System.Windows.Forms.Button
        Me.btnCancelar = New System.Windows.Forms.Button
        Me.FileName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FileDateTime = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Size = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.dgFicheros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsFTP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsFTP1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgFicheros
        '
        Me.dgFicheros.AllowUserToAddRows = False
        Me.dgFicheros.AllowUserToDeleteRows = False
        Me.dgFicheros.AllowUserToOrderColumns = True
        Me.dgFicheros.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dgFicheros.AutoGenerateColumns = False
        Me.dgFicheros.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgFicheros.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FileName, Me.FileDateTime, Me.Size})
        Me.dgFicheros.DataSource = Me.bsFTP
        Me.dgFicheros.Location = New System.Drawing.Point(12, 12)
        Me.dgFicheros.MultiSelect = False
        Me.dgFicheros.Name = "dgFicheros"
        Me.dgFicheros.ReadOnly = True
        Me.dgFicheros.RowHeadersWidth = 20
        Me.dgFicheros.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgFicheros.Size = New System.Drawing.Size(473, 285)
        Me.dgFicheros.TabIndex = 0
        '
        'bsFTP
        '
        Me.bsFTP.AllowNew = False
        Me.bsFTP.DataMember = "Ficheros"
        Me.bsFTP.DataSource = Me.DsFTP1
        '
        'DsFTP1
        '
        Me.DsFTP1.DataSetName = "dsFTP"
        Me.DsFTP1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnAceptar
        '
        Me.btnAceptar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAceptar.Location = New System.Drawing.Point(410, 303)
        Me.btnAceptar.Name = "btnAceptar"
        Me.btnAceptar.Size = New System.Drawing.Size(75, 23)
        Me.btnAceptar.TabIndex = 1
        Me.btnAceptar.Text = "Aceptar"
        Me.btnAceptar.UseVisualStyleBackColor = True
        '
        'btnCancelar
        '
        Me.btnCancelar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCancelar.Location = New System.Drawing.Point(12, 303)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(75, 23)
        Me.btnCancelar.TabIndex = 2
        Me.btnCancelar.Text = "Cancelar"
        Me.btnCancelar.UseVisualStyleBackColor = True
        '
        'FileName
        '
        Me.FileName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.FileName.DataPropertyName = "FileName"
        Me.FileName.HeaderText = "Archivo"
        Me.FileName.Name = "FileName"
        Me.FileName.ReadOnly = True
        '
        'FileDateTime
        '
        Me.FileDateTime.DataPropertyName = "FileDateTime"
        Me.FileDateTime.HeaderText = "Fecha"
        Me.FileDateTime.Name = "FileDateTime"
        Me.FileDateTime.ReadOnly = True
        '
        'Size
        '
        Me.Size.DataPropertyName = "Size"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Size.DefaultCellStyle = DataGridViewCellStyle1
        Me.Size.HeaderText = "Tamaño"
        Me.Size.Name = "Size"
        Me.Size.ReadOnly = True
        '
        'fListadoFTP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(497, 338)
        Me.Controls.Add(Me.btnCancelar)
        Me.Controls.Add(Me.btnAceptar)
        Me.Controls.Add(Me.dgFicheros)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "fListadoFTP"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "fListadoFTP"
        CType(Me.dgFicheros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsFTP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsFTP1, System.ComponentModel.ISupportInitialize).EndInit()
        ' Sorted here: under Mono the binding source gets its list only once it and the DataSet end their initialization
        Me.bsFTP.Sort = "FileDateTime DESC"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgFicheros As System.Windows.Forms.DataGridView
    Friend WithEvents bsFTP As System.Windows.Forms.BindingSource
    Friend WithEvents DsFTP1 As BRANOTRA.dsFTP
    Friend WithEvents btnAceptar As System.Windows.Forms.Button
    Friend WithEvents btnCancelar As System.Windows.Forms.Button
    Friend WithEvents NombreDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CreacionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TamañoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FileName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FileDateTime As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Size As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
