Partial Public Class fConfiguracion
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentParametrizablesMaestros()
        '
        'txtArticulo5
        '
        Me.txtArticulo5.Location = New System.Drawing.Point(30, 121)
        Me.txtArticulo5.Name = "txtArticulo5"
        Me.txtArticulo5.Properties.MaxLength = 50
        Me.txtArticulo5.Size = New System.Drawing.Size(150, 20)
        Me.txtArticulo5.TabIndex = 4
        '
        'LabelControl53
        '
        Me.LabelControl53.Location = New System.Drawing.Point(18, 124)
        Me.LabelControl53.Name = "LabelControl53"
        Me.LabelControl53.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl53.TabIndex = 12
        Me.LabelControl53.Text = "5"
        '
        'chkArticulo4
        '
        Me.chkArticulo4.Location = New System.Drawing.Point(186, 96)
        Me.chkArticulo4.Name = "chkArticulo4"
        Me.chkArticulo4.Properties.Caption = ""
        Me.chkArticulo4.Size = New System.Drawing.Size(29, 19)
        Me.chkArticulo4.TabIndex = 7
        '
        'txtArticulo4
        '
        Me.txtArticulo4.Location = New System.Drawing.Point(30, 95)
        Me.txtArticulo4.Name = "txtArticulo4"
        Me.txtArticulo4.Properties.MaxLength = 50
        Me.txtArticulo4.Size = New System.Drawing.Size(150, 20)
        Me.txtArticulo4.TabIndex = 3
        '
        'LabelControl52
        '
        Me.LabelControl52.Location = New System.Drawing.Point(18, 98)
        Me.LabelControl52.Name = "LabelControl52"
        Me.LabelControl52.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl52.TabIndex = 9
        Me.LabelControl52.Text = "4"
        '
        'chkArticulo3
        '
        Me.chkArticulo3.Location = New System.Drawing.Point(186, 70)
        Me.chkArticulo3.Name = "chkArticulo3"
        Me.chkArticulo3.Properties.Caption = ""
        Me.chkArticulo3.Size = New System.Drawing.Size(29, 19)
        Me.chkArticulo3.TabIndex = 5
        '
        'txtArticulo3
        '
        Me.txtArticulo3.Location = New System.Drawing.Point(30, 69)
        Me.txtArticulo3.Name = "txtArticulo3"
        Me.txtArticulo3.Properties.MaxLength = 50
        Me.txtArticulo3.Size = New System.Drawing.Size(150, 20)
        Me.txtArticulo3.TabIndex = 2
        '
        'LabelControl51
        '
        Me.LabelControl51.Location = New System.Drawing.Point(18, 72)
        Me.LabelControl51.Name = "LabelControl51"
        Me.LabelControl51.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl51.TabIndex = 6
        Me.LabelControl51.Text = "3"
        '
        'chkArticulo2
        '
        Me.chkArticulo2.Location = New System.Drawing.Point(186, 44)
        Me.chkArticulo2.Name = "chkArticulo2"
        Me.chkArticulo2.Properties.Caption = ""
        Me.chkArticulo2.Size = New System.Drawing.Size(29, 19)
        Me.chkArticulo2.TabIndex = 3
        '
        'txtArticulo2
        '
        Me.txtArticulo2.Location = New System.Drawing.Point(30, 43)
        Me.txtArticulo2.Name = "txtArticulo2"
        Me.txtArticulo2.Properties.MaxLength = 50
        Me.txtArticulo2.Size = New System.Drawing.Size(150, 20)
        Me.txtArticulo2.TabIndex = 1
        '
        'LabelControl49
        '
        Me.LabelControl49.Location = New System.Drawing.Point(18, 46)
        Me.LabelControl49.Name = "LabelControl49"
        Me.LabelControl49.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl49.TabIndex = 3
        Me.LabelControl49.Text = "2"
        '
        'chkArticulo1
        '
        Me.chkArticulo1.Location = New System.Drawing.Point(186, 18)
        Me.chkArticulo1.Name = "chkArticulo1"
        Me.chkArticulo1.Properties.Caption = ""
        Me.chkArticulo1.Size = New System.Drawing.Size(29, 19)
        Me.chkArticulo1.TabIndex = 1
        '
        'txtArticulo1
        '
        Me.txtArticulo1.Location = New System.Drawing.Point(30, 17)
        Me.txtArticulo1.Name = "txtArticulo1"
        Me.txtArticulo1.Properties.MaxLength = 50
        Me.txtArticulo1.Size = New System.Drawing.Size(150, 20)
        Me.txtArticulo1.TabIndex = 0
        '
        'LabelControl48
        '
        Me.LabelControl48.Location = New System.Drawing.Point(18, 20)
        Me.LabelControl48.Name = "LabelControl48"
        Me.LabelControl48.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl48.TabIndex = 0
        Me.LabelControl48.Text = "1"
        '
        'GroupBox6
        '
        Me.GroupBox6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox6.Controls.Add(Me.chkProveedor10)
        Me.GroupBox6.Controls.Add(Me.txtProveedor10)
        Me.GroupBox6.Controls.Add(Me.LabelControl69)
        Me.GroupBox6.Controls.Add(Me.chkProveedor9)
        Me.GroupBox6.Controls.Add(Me.txtProveedor9)
        Me.GroupBox6.Controls.Add(Me.LabelControl70)
        Me.GroupBox6.Controls.Add(Me.chkProveedor8)
        Me.GroupBox6.Controls.Add(Me.txtProveedor8)
        Me.GroupBox6.Controls.Add(Me.LabelControl71)
        Me.GroupBox6.Controls.Add(Me.chkProveedor7)
        Me.GroupBox6.Controls.Add(Me.txtProveedor7)
        Me.GroupBox6.Controls.Add(Me.LabelControl72)
        Me.GroupBox6.Controls.Add(Me.chkProveedor6)
        Me.GroupBox6.Controls.Add(Me.txtProveedor6)
        Me.GroupBox6.Controls.Add(Me.LabelControl73)
        Me.GroupBox6.Controls.Add(Me.chkProveedor5)
        Me.GroupBox6.Controls.Add(Me.txtProveedor5)
        Me.GroupBox6.Controls.Add(Me.LabelControl74)
        Me.GroupBox6.Controls.Add(Me.chkProveedor4)
        Me.GroupBox6.Controls.Add(Me.txtProveedor4)
        Me.GroupBox6.Controls.Add(Me.LabelControl75)
        Me.GroupBox6.Controls.Add(Me.chkProveedor3)
        Me.GroupBox6.Controls.Add(Me.txtProveedor3)
        Me.GroupBox6.Controls.Add(Me.LabelControl76)
        Me.GroupBox6.Controls.Add(Me.chkProveedor2)
        Me.GroupBox6.Controls.Add(Me.txtProveedor2)
        Me.GroupBox6.Controls.Add(Me.LabelControl77)
        Me.GroupBox6.Controls.Add(Me.chkProveedor1)
        Me.GroupBox6.Controls.Add(Me.txtProveedor1)
        Me.GroupBox6.Controls.Add(Me.LabelControl78)
        Me.GroupBox6.Location = New System.Drawing.Point(3, 331)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(662, 158)
        Me.GroupBox6.TabIndex = 2
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Proveedores"
        '
        'chkProveedor10
        '
        Me.chkProveedor10.Location = New System.Drawing.Point(420, 122)
        Me.chkProveedor10.Name = "chkProveedor10"
        Me.chkProveedor10.Properties.Caption = ""
        Me.chkProveedor10.Size = New System.Drawing.Size(29, 19)
        Me.chkProveedor10.TabIndex = 19
        '
        'txtProveedor10
        '
        Me.txtProveedor10.Location = New System.Drawing.Point(264, 121)
        Me.txtProveedor10.Name = "txtProveedor10"
        Me.txtProveedor10.Properties.MaxLength = 50
        Me.txtProveedor10.Size = New System.Drawing.Size(150, 20)
        Me.txtProveedor10.TabIndex = 9
        '
        'LabelControl69
        '
        Me.LabelControl69.Location = New System.Drawing.Point(246, 124)
        Me.LabelControl69.Name = "LabelControl69"
        Me.LabelControl69.Size = New System.Drawing.Size(12, 13)
        Me.LabelControl69.TabIndex = 27
        Me.LabelControl69.Text = "10"
        '
        'chkProveedor9
        '
        Me.chkProveedor9.Location = New System.Drawing.Point(420, 96)
        Me.chkProveedor9.Name = "chkProveedor9"
        Me.chkProveedor9.Properties.Caption = ""
        Me.chkProveedor9.Size = New System.Drawing.Size(29, 19)
        Me.chkProveedor9.TabIndex = 17
        '
        'txtProveedor9
        '
        Me.txtProveedor9.Location = New System.Drawing.Point(264, 95)
        Me.txtProveedor9.Name = "txtProveedor9"
        Me.txtProveedor9.Properties.MaxLength = 50
        Me.txtProveedor9.Size = New System.Drawing.Size(150, 20)
        Me.txtProveedor9.TabIndex = 8
        '
        'LabelControl70
        '
        Me.LabelControl70.Location = New System.Drawing.Point(252, 98)
        Me.LabelControl70.Name = "LabelControl70"
        Me.LabelControl70.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl70.TabIndex = 24
        Me.LabelControl70.Text = "9"
        '
        'chkProveedor8
        '
        Me.chkProveedor8.Location = New System.Drawing.Point(420, 70)
        Me.chkProveedor8.Name = "chkProveedor8"
        Me.chkProveedor8.Properties.Caption = ""
        Me.chkProveedor8.Size = New System.Drawing.Size(29, 19)
        Me.chkProveedor8.TabIndex = 15
        '
        'txtProveedor8
        '
        Me.txtProveedor8.Location = New System.Drawing.Point(264, 69)
        Me.txtProveedor8.Name = "txtProveedor8"
        Me.txtProveedor8.Properties.MaxLength = 50
        Me.txtProveedor8.Size = New System.Drawing.Size(150, 20)
        Me.txtProveedor8.TabIndex = 7
        '
        'LabelControl71
        '
        Me.LabelControl71.Location = New System.Drawing.Point(252, 72)
        Me.LabelControl71.Name = "LabelControl71"
        Me.LabelControl71.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl71.TabIndex = 21
        Me.LabelControl71.Text = "8"
        '
        'chkProveedor7
        '
        Me.chkProveedor7.Location = New System.Drawing.Point(420, 44)
        Me.chkProveedor7.Name = "chkProveedor7"
        Me.chkProveedor7.Properties.Caption = ""
        Me.chkProveedor7.Size = New System.Drawing.Size(29, 19)
        Me.chkProveedor7.TabIndex = 13
        '
        'txtProveedor7
        '
        Me.txtProveedor7.Location = New System.Drawing.Point(264, 43)
        Me.txtProveedor7.Name = "txtProveedor7"
        Me.txtProveedor7.Properties.MaxLength = 50
        Me.txtProveedor7.Size = New System.Drawing.Size(150, 20)
        Me.txtProveedor7.TabIndex = 6
        '
        'LabelControl72
        '
        Me.LabelControl72.Location = New System.Drawing.Point(252, 46)
        Me.LabelControl72.Name = "LabelControl72"
        Me.LabelControl72.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl72.TabIndex = 18
        Me.LabelControl72.Text = "7"
        '
        'chkProveedor6
        '
        Me.chkProveedor6.Location = New System.Drawing.Point(420, 18)
        Me.chkProveedor6.Name = "chkProveedor6"
        Me.chkProveedor6.Properties.Caption = ""
        Me.chkProveedor6.Size = New System.Drawing.Size(29, 19)
        Me.chkProveedor6.TabIndex = 11
        '
        'txtProveedor6
        '
        Me.txtProveedor6.Location = New System.Drawing.Point(264, 17)
        Me.txtProveedor6.Name = "txtProveedor6"
        Me.txtProveedor6.Properties.MaxLength = 50
        Me.txtProveedor6.Size = New System.Drawing.Size(150, 20)
        Me.txtProveedor6.TabIndex = 5
        '
        'LabelControl73
        '
        Me.LabelControl73.Location = New System.Drawing.Point(252, 20)
        Me.LabelControl73.Name = "LabelControl73"
        Me.LabelControl73.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl73.TabIndex = 15
        Me.LabelControl73.Text = "6"
        '
        'chkProveedor5
        '
        Me.chkProveedor5.Location = New System.Drawing.Point(186, 122)
        Me.chkProveedor5.Name = "chkProveedor5"
        Me.chkProveedor5.Properties.Caption = ""
        Me.chkProveedor5.Size = New System.Drawing.Size(29, 19)
        Me.chkProveedor5.TabIndex = 9
        '
        'txtProveedor5
        '
        Me.txtProveedor5.Location = New System.Drawing.Point(30, 121)
        Me.txtProveedor5.Name = "txtProveedor5"
        Me.txtProveedor5.Properties.MaxLength = 50
        Me.txtProveedor5.Size = New System.Drawing.Size(150, 20)
        Me.txtProveedor5.TabIndex = 4
        '
        'LabelControl74
        '
        Me.LabelControl74.Location = New System.Drawing.Point(18, 124)
        Me.LabelControl74.Name = "LabelControl74"
        Me.LabelControl74.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl74.TabIndex = 12
        Me.LabelControl74.Text = "5"
        '
        'chkProveedor4
        '
        Me.chkProveedor4.Location = New System.Drawing.Point(186, 96)
        Me.chkProveedor4.Name = "chkProveedor4"
        Me.chkProveedor4.Properties.Caption = ""
        Me.chkProveedor4.Size = New System.Drawing.Size(29, 19)
        Me.chkProveedor4.TabIndex = 7
        '
        'txtProveedor4
        '
        Me.txtProveedor4.Location = New System.Drawing.Point(30, 95)
        Me.txtProveedor4.Name = "txtProveedor4"
        Me.txtProveedor4.Properties.MaxLength = 50
        Me.txtProveedor4.Size = New System.Drawing.Size(150, 20)
        Me.txtProveedor4.TabIndex = 3
        '
        'LabelControl75
        '
        Me.LabelControl75.Location = New System.Drawing.Point(18, 98)
        Me.LabelControl75.Name = "LabelControl75"
        Me.LabelControl75.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl75.TabIndex = 9
        Me.LabelControl75.Text = "4"
        '
        'chkProveedor3
        '
        Me.chkProveedor3.Location = New System.Drawing.Point(186, 70)
        Me.chkProveedor3.Name = "chkProveedor3"
        Me.chkProveedor3.Properties.Caption = ""
        Me.chkProveedor3.Size = New System.Drawing.Size(29, 19)
        Me.chkProveedor3.TabIndex = 5
        '
        'txtProveedor3
        '
        Me.txtProveedor3.Location = New System.Drawing.Point(30, 69)
        Me.txtProveedor3.Name = "txtProveedor3"
        Me.txtProveedor3.Properties.MaxLength = 50
        Me.txtProveedor3.Size = New System.Drawing.Size(150, 20)
        Me.txtProveedor3.TabIndex = 2
        '
        'LabelControl76
        '
        Me.LabelControl76.Location = New System.Drawing.Point(18, 72)
        Me.LabelControl76.Name = "LabelControl76"
        Me.LabelControl76.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl76.TabIndex = 6
        Me.LabelControl76.Text = "3"
        '
        'chkProveedor2
        '
        Me.chkProveedor2.Location = New System.Drawing.Point(186, 44)
        Me.chkProveedor2.Name = "chkProveedor2"
        Me.chkProveedor2.Properties.Caption = ""
        Me.chkProveedor2.Size = New System.Drawing.Size(29, 19)
        Me.chkProveedor2.TabIndex = 3
        '
        'txtProveedor2
        '
        Me.txtProveedor2.Location = New System.Drawing.Point(30, 43)
        Me.txtProveedor2.Name = "txtProveedor2"
        Me.txtProveedor2.Properties.MaxLength = 50
        Me.txtProveedor2.Size = New System.Drawing.Size(150, 20)
        Me.txtProveedor2.TabIndex = 1
        '
        'LabelControl77
        '
        Me.LabelControl77.Location = New System.Drawing.Point(18, 46)
        Me.LabelControl77.Name = "LabelControl77"
        Me.LabelControl77.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl77.TabIndex = 3
        Me.LabelControl77.Text = "2"
        '
        'chkProveedor1
        '
        Me.chkProveedor1.Location = New System.Drawing.Point(186, 18)
        Me.chkProveedor1.Name = "chkProveedor1"
        Me.chkProveedor1.Properties.Caption = ""
        Me.chkProveedor1.Size = New System.Drawing.Size(29, 19)
        Me.chkProveedor1.TabIndex = 1
        '
        'txtProveedor1
        '
        Me.txtProveedor1.Location = New System.Drawing.Point(30, 17)
        Me.txtProveedor1.Name = "txtProveedor1"
        Me.txtProveedor1.Properties.MaxLength = 50
        Me.txtProveedor1.Size = New System.Drawing.Size(150, 20)
        Me.txtProveedor1.TabIndex = 0
        '
        'LabelControl78
        '
        Me.LabelControl78.Location = New System.Drawing.Point(18, 20)
        Me.LabelControl78.Name = "LabelControl78"
        Me.LabelControl78.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl78.TabIndex = 0
        Me.LabelControl78.Text = "1"
        '
        'GroupBox5
        '
        Me.GroupBox5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox5.Controls.Add(Me.chkClientes10)
        Me.GroupBox5.Controls.Add(Me.txtCliente10)
        Me.GroupBox5.Controls.Add(Me.LabelControl59)
        Me.GroupBox5.Controls.Add(Me.chkClientes9)
        Me.GroupBox5.Controls.Add(Me.txtCliente9)
        Me.GroupBox5.Controls.Add(Me.LabelControl60)
        Me.GroupBox5.Controls.Add(Me.chkClientes8)
        Me.GroupBox5.Controls.Add(Me.txtCliente8)
        Me.GroupBox5.Controls.Add(Me.LabelControl61)
        Me.GroupBox5.Controls.Add(Me.chkClientes7)
        Me.GroupBox5.Controls.Add(Me.txtCliente7)
        Me.GroupBox5.Controls.Add(Me.LabelControl62)
        Me.GroupBox5.Controls.Add(Me.chkClientes6)
        Me.GroupBox5.Controls.Add(Me.txtCliente6)
        Me.GroupBox5.Controls.Add(Me.LabelControl63)
        Me.GroupBox5.Controls.Add(Me.chkClientes5)
        Me.GroupBox5.Controls.Add(Me.txtCliente5)
        Me.GroupBox5.Controls.Add(Me.LabelControl64)
        Me.GroupBox5.Controls.Add(Me.chkClientes4)
        Me.GroupBox5.Controls.Add(Me.txtCliente4)
        Me.GroupBox5.Controls.Add(Me.LabelControl65)
        Me.GroupBox5.Controls.Add(Me.chkClientes3)
        Me.GroupBox5.Controls.Add(Me.txtCliente3)
        Me.GroupBox5.Controls.Add(Me.LabelControl66)
        Me.GroupBox5.Controls.Add(Me.chkClientes2)
        Me.GroupBox5.Controls.Add(Me.txtCliente2)
        Me.GroupBox5.Controls.Add(Me.LabelControl67)
        Me.GroupBox5.Controls.Add(Me.chkClientes1)
        Me.GroupBox5.Controls.Add(Me.txtCliente1)
        Me.GroupBox5.Controls.Add(Me.LabelControl68)
        Me.GroupBox5.Location = New System.Drawing.Point(3, 167)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(665, 158)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Clientes"
        '
        'chkClientes10
        '
        Me.chkClientes10.Location = New System.Drawing.Point(420, 122)
        Me.chkClientes10.Name = "chkClientes10"
        Me.chkClientes10.Properties.Caption = ""
        Me.chkClientes10.Size = New System.Drawing.Size(29, 19)
        Me.chkClientes10.TabIndex = 19
        '
        'txtCliente10
        '
        Me.txtCliente10.Location = New System.Drawing.Point(264, 121)
        Me.txtCliente10.Name = "txtCliente10"
        Me.txtCliente10.Properties.MaxLength = 50
        Me.txtCliente10.Size = New System.Drawing.Size(150, 20)
        Me.txtCliente10.TabIndex = 9
        '
        'LabelControl59
        '
        Me.LabelControl59.Location = New System.Drawing.Point(246, 124)
        Me.LabelControl59.Name = "LabelControl59"
        Me.LabelControl59.Size = New System.Drawing.Size(12, 13)
        Me.LabelControl59.TabIndex = 27
        Me.LabelControl59.Text = "10"
        '
        'chkClientes9
        '
        Me.chkClientes9.Location = New System.Drawing.Point(420, 96)
        Me.chkClientes9.Name = "chkClientes9"
        Me.chkClientes9.Properties.Caption = ""
        Me.chkClientes9.Size = New System.Drawing.Size(29, 19)
        Me.chkClientes9.TabIndex = 17
        '
        'txtCliente9
        '
        Me.txtCliente9.Location = New System.Drawing.Point(264, 95)
        Me.txtCliente9.Name = "txtCliente9"
        Me.txtCliente9.Properties.MaxLength = 50
        Me.txtCliente9.Size = New System.Drawing.Size(150, 20)
        Me.txtCliente9.TabIndex = 8
        '
        'LabelControl60
        '
        Me.LabelControl60.Location = New System.Drawing.Point(252, 98)
        Me.LabelControl60.Name = "LabelControl60"
        Me.LabelControl60.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl60.TabIndex = 24
        Me.LabelControl60.Text = "9"
        '
        'chkClientes8
        '
        Me.chkClientes8.Location = New System.Drawing.Point(420, 70)
        Me.chkClientes8.Name = "chkClientes8"
        Me.chkClientes8.Properties.Caption = ""
        Me.chkClientes8.Size = New System.Drawing.Size(29, 19)
        Me.chkClientes8.TabIndex = 15
        '
        'txtCliente8
        '
        Me.txtCliente8.Location = New System.Drawing.Point(264, 69)
        Me.txtCliente8.Name = "txtCliente8"
        Me.txtCliente8.Properties.MaxLength = 50
        Me.txtCliente8.Size = New System.Drawing.Size(150, 20)
        Me.txtCliente8.TabIndex = 7
        '
        'LabelControl61
        '
        Me.LabelControl61.Location = New System.Drawing.Point(252, 72)
        Me.LabelControl61.Name = "LabelControl61"
        Me.LabelControl61.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl61.TabIndex = 21
        Me.LabelControl61.Text = "8"
        '
        'chkClientes7
        '
        Me.chkClientes7.Location = New System.Drawing.Point(420, 44)
        Me.chkClientes7.Name = "chkClientes7"
        Me.chkClientes7.Properties.Caption = ""
        Me.chkClientes7.Size = New System.Drawing.Size(29, 19)
        Me.chkClientes7.TabIndex = 13
        '
        'txtCliente7
        '
        Me.txtCliente7.Location = New System.Drawing.Point(264, 43)
        Me.txtCliente7.Name = "txtCliente7"
        Me.txtCliente7.Properties.MaxLength = 50
        Me.txtCliente7.Size = New System.Drawing.Size(150, 20)
        Me.txtCliente7.TabIndex = 6
        '
        'LabelControl62
        '
        Me.LabelControl62.Location = New System.Drawing.Point(252, 46)
        Me.LabelControl62.Name = "LabelControl62"
        Me.LabelControl62.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl62.TabIndex = 18
        Me.LabelControl62.Text = "7"
        '
        'chkClientes6
        '
        Me.chkClientes6.Location = New System.Drawing.Point(420, 18)
        Me.chkClientes6.Name = "chkClientes6"
        Me.chkClientes6.Properties.Caption = ""
        Me.chkClientes6.Size = New System.Drawing.Size(29, 19)
        Me.chkClientes6.TabIndex = 11
        '
        'txtCliente6
        '
        Me.txtCliente6.Location = New System.Drawing.Point(264, 17)
        Me.txtCliente6.Name = "txtCliente6"
        Me.txtCliente6.Properties.MaxLength = 50
        Me.txtCliente6.Size = New System.Drawing.Size(150, 20)
        Me.txtCliente6.TabIndex = 5
        '
        'LabelControl63
        '
        Me.LabelControl63.Location = New System.Drawing.Point(252, 20)
        Me.LabelControl63.Name = "LabelControl63"
        Me.LabelControl63.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl63.TabIndex = 15
        Me.LabelControl63.Text = "6"
        '
        'chkClientes5
        '
        Me.chkClientes5.Location = New System.Drawing.Point(186, 122)
        Me.chkClientes5.Name = "chkClientes5"
        Me.chkClientes5.Properties.Caption = ""
        Me.chkClientes5.Size = New System.Drawing.Size(29, 19)
        Me.chkClientes5.TabIndex = 9
        '
        'txtCliente5
        '
        Me.txtCliente5.Location = New System.Drawing.Point(30, 121)
        Me.txtCliente5.Name = "txtCliente5"
        Me.txtCliente5.Properties.MaxLength = 50
        Me.txtCliente5.Size = New System.Drawing.Size(150, 20)
        Me.txtCliente5.TabIndex = 4
        '
        'LabelControl64
        '
        Me.LabelControl64.Location = New System.Drawing.Point(18, 124)
        Me.LabelControl64.Name = "LabelControl64"
        Me.LabelControl64.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl64.TabIndex = 12
        Me.LabelControl64.Text = "5"
        '
        'chkClientes4
        '
        Me.chkClientes4.Location = New System.Drawing.Point(186, 96)
        Me.chkClientes4.Name = "chkClientes4"
        Me.chkClientes4.Properties.Caption = ""
        Me.chkClientes4.Size = New System.Drawing.Size(29, 19)
        Me.chkClientes4.TabIndex = 7
        '
        'txtCliente4
        '
        Me.txtCliente4.Location = New System.Drawing.Point(30, 95)
        Me.txtCliente4.Name = "txtCliente4"
        Me.txtCliente4.Properties.MaxLength = 50
        Me.txtCliente4.Size = New System.Drawing.Size(150, 20)
        Me.txtCliente4.TabIndex = 3
        '
        'LabelControl65
        '
        Me.LabelControl65.Location = New System.Drawing.Point(18, 98)
        Me.LabelControl65.Name = "LabelControl65"
        Me.LabelControl65.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl65.TabIndex = 9
        Me.LabelControl65.Text = "4"
        '
        'chkClientes3
        '
        Me.chkClientes3.Location = New System.Drawing.Point(186, 70)
        Me.chkClientes3.Name = "chkClientes3"
        Me.chkClientes3.Properties.Caption = ""
        Me.chkClientes3.Size = New System.Drawing.Size(29, 19)
        Me.chkClientes3.TabIndex = 5
        '
        'txtCliente3
        '
        Me.txtCliente3.Location = New System.Drawing.Point(30, 69)
        Me.txtCliente3.Name = "txtCliente3"
        Me.txtCliente3.Properties.MaxLength = 50
        Me.txtCliente3.Size = New System.Drawing.Size(150, 20)
        Me.txtCliente3.TabIndex = 2
        '
        'LabelControl66
        '
        Me.LabelControl66.Location = New System.Drawing.Point(18, 72)
        Me.LabelControl66.Name = "LabelControl66"
        Me.LabelControl66.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl66.TabIndex = 6
        Me.LabelControl66.Text = "3"
        '
        'chkClientes2
        '
        Me.chkClientes2.Location = New System.Drawing.Point(186, 44)
        Me.chkClientes2.Name = "chkClientes2"
        Me.chkClientes2.Properties.Caption = ""
        Me.chkClientes2.Size = New System.Drawing.Size(29, 19)
        Me.chkClientes2.TabIndex = 3
        '
        'txtCliente2
        '
        Me.txtCliente2.Location = New System.Drawing.Point(30, 43)
        Me.txtCliente2.Name = "txtCliente2"
        Me.txtCliente2.Properties.MaxLength = 50
        Me.txtCliente2.Size = New System.Drawing.Size(150, 20)
        Me.txtCliente2.TabIndex = 1
        '
        'LabelControl67
        '
        Me.LabelControl67.Location = New System.Drawing.Point(18, 46)
        Me.LabelControl67.Name = "LabelControl67"
        Me.LabelControl67.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl67.TabIndex = 3
        Me.LabelControl67.Text = "2"
        '
        'chkClientes1
        '
        Me.chkClientes1.Location = New System.Drawing.Point(186, 18)
        Me.chkClientes1.Name = "chkClientes1"
        Me.chkClientes1.Properties.Caption = ""
        Me.chkClientes1.Size = New System.Drawing.Size(29, 19)
        Me.chkClientes1.TabIndex = 1
        '
        'txtCliente1
        '
        Me.txtCliente1.Location = New System.Drawing.Point(30, 17)
        Me.txtCliente1.Name = "txtCliente1"
        Me.txtCliente1.Properties.MaxLength = 50
        Me.txtCliente1.Size = New System.Drawing.Size(150, 20)
        Me.txtCliente1.TabIndex = 0
        '
        'LabelControl68
        '
        Me.LabelControl68.Location = New System.Drawing.Point(18, 20)
        Me.LabelControl68.Name = "LabelControl68"
        Me.LabelControl68.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl68.TabIndex = 0
        Me.LabelControl68.Text = "1"
        '
        'xtpVentas
        '
        Me.xtpVentas.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.xtpVentas.Controls.Add(Me.GroupBox8)
        Me.xtpVentas.Controls.Add(Me.GroupBox9)
        Me.xtpVentas.Controls.Add(Me.GroupBox10)
        Me.xtpVentas.Name = "xtpVentas"
        Me.xtpVentas.Size = New System.Drawing.Size(674, 561)
        Me.xtpVentas.Text = "Ventas"
        '
        'GroupBox8
        '
        Me.GroupBox8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox8.Controls.Add(Me.chkPedido10)
        Me.GroupBox8.Controls.Add(Me.txtPedido10)
        Me.GroupBox8.Controls.Add(Me.LabelControl85)
        Me.GroupBox8.Controls.Add(Me.chkPedido9)
        Me.GroupBox8.Controls.Add(Me.txtPedido9)
        Me.GroupBox8.Controls.Add(Me.LabelControl86)
        Me.GroupBox8.Controls.Add(Me.chkPedido8)
        Me.GroupBox8.Controls.Add(Me.txtPedido8)
        Me.GroupBox8.Controls.Add(Me.LabelControl87)
        Me.GroupBox8.Controls.Add(Me.chkPedido7)
        Me.GroupBox8.Controls.Add(Me.txtPedido7)
        Me.GroupBox8.Controls.Add(Me.LabelControl88)
        Me.GroupBox8.Controls.Add(Me.chkPedido6)
        Me.GroupBox8.Controls.Add(Me.txtPedido6)
        Me.GroupBox8.Controls.Add(Me.LabelControl89)
        Me.GroupBox8.Controls.Add(Me.chkPedido5)
        Me.GroupBox8.Controls.Add(Me.txtPedido5)
        Me.GroupBox8.Controls.Add(Me.LabelControl90)
        Me.GroupBox8.Controls.Add(Me.chkPedido4)
        Me.GroupBox8.Controls.Add(Me.txtPedido4)
        Me.GroupBox8.Controls.Add(Me.LabelControl91)
        Me.GroupBox8.Controls.Add(Me.chkPedido3)
        Me.GroupBox8.Controls.Add(Me.txtPedido3)
        Me.GroupBox8.Controls.Add(Me.LabelControl92)
        Me.GroupBox8.Controls.Add(Me.chkPedido2)
        Me.GroupBox8.Controls.Add(Me.txtPedido2)
        Me.GroupBox8.Controls.Add(Me.LabelControl93)
        Me.GroupBox8.Controls.Add(Me.chkPedido1)
        Me.GroupBox8.Controls.Add(Me.txtPedido1)
        Me.GroupBox8.Controls.Add(Me.LabelControl94)
        Me.GroupBox8.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(665, 158)
        Me.GroupBox8.TabIndex = 3
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Pedidos"
        '
        'chkPedido10
        '
        Me.chkPedido10.Location = New System.Drawing.Point(420, 122)
        Me.chkPedido10.Name = "chkPedido10"
        Me.chkPedido10.Properties.Caption = ""
        Me.chkPedido10.Size = New System.Drawing.Size(29, 19)
        Me.chkPedido10.TabIndex = 19
        '
        'txtPedido10
        '
        Me.txtPedido10.Location = New System.Drawing.Point(264, 121)
        Me.txtPedido10.Name = "txtPedido10"
        Me.txtPedido10.Properties.MaxLength = 50
        Me.txtPedido10.Size = New System.Drawing.Size(150, 20)
        Me.txtPedido10.TabIndex = 9
        '
        'LabelControl85
        '
        Me.LabelControl85.Location = New System.Drawing.Point(246, 124)
        Me.LabelControl85.Name = "LabelControl85"
        Me.LabelControl85.Size = New System.Drawing.Size(12, 13)
        Me.LabelControl85.TabIndex = 27
        Me.LabelControl85.Text = "10"
        '
        'chkPedido9
        '
        Me.chkPedido9.Location = New System.Drawing.Point(420, 96)
        Me.chkPedido9.Name = "chkPedido9"
        Me.chkPedido9.Properties.Caption = ""
        Me.chkPedido9.Size = New System.Drawing.Size(29, 19)
        Me.chkPedido9.TabIndex = 17
        '
        'txtPedido9
        '
        Me.txtPedido9.Location = New System.Drawing.Point(264, 95)
        Me.txtPedido9.Name = "txtPedido9"
        Me.txtPedido9.Properties.MaxLength = 50
        Me.txtPedido9.Size = New System.Drawing.Size(150, 20)
        Me.txtPedido9.TabIndex = 8
        '
        'LabelControl86
        '
        Me.LabelControl86.Location = New System.Drawing.Point(252, 98)
        Me.LabelControl86.Name = "LabelControl86"
        Me.LabelControl86.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl86.TabIndex = 24
        Me.LabelControl86.Text = "9"
        '
        'chkPedido8
        '
        Me.chkPedido8.Location = New System.Drawing.Point(420, 70)
        Me.chkPedido8.Name = "chkPedido8"
        Me.chkPedido8.Properties.Caption = ""
        Me.chkPedido8.Size = New System.Drawing.Size(29, 19)
        Me.chkPedido8.TabIndex = 15
        '
        'txtPedido8
        '
        Me.txtPedido8.Location = New System.Drawing.Point(264, 69)
        Me.txtPedido8.Name = "txtPedido8"
        Me.txtPedido8.Properties.MaxLength = 50
        Me.txtPedido8.Size = New System.Drawing.Size(150, 20)
        Me.txtPedido8.TabIndex = 7
        '
        'LabelControl87
        '
        Me.LabelControl87.Location = New System.Drawing.Point(252, 72)
        Me.LabelControl87.Name = "LabelControl87"
        Me.LabelControl87.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl87.TabIndex = 21
        Me.LabelControl87.Text = "8"
        '
        'chkPedido7
        '
        Me.chkPedido7.Location = New System.Drawing.Point(420, 44)
        Me.chkPedido7.Name = "chkPedido7"
        Me.chkPedido7.Properties.Caption = ""
        Me.chkPedido7.Size = New System.Drawing.Size(29, 19)
        Me.chkPedido7.TabIndex = 13
        '
        'txtPedido7
        '
        Me.txtPedido7.Location = New System.Drawing.Point(264, 43)
        Me.txtPedido7.Name = "txtPedido7"
        Me.txtPedido7.Properties.MaxLength = 50
        Me.txtPedido7.Size = New System.Drawing.Size(150, 20)
        Me.txtPedido7.TabIndex = 6
        '
        'LabelControl88
        '
        Me.LabelControl88.Location = New System.Drawing.Point(252, 46)
        Me.LabelControl88.Name = "LabelControl88"
        Me.LabelControl88.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl88.TabIndex = 18
        Me.LabelControl88.Text = "7"
        '
        'chkPedido6
        '
        Me.chkPedido6.Location = New System.Drawing.Point(420, 18)
        Me.chkPedido6.Name = "chkPedido6"
        Me.chkPedido6.Properties.Caption = ""
        Me.chkPedido6.Size = New System.Drawing.Size(29, 19)
        Me.chkPedido6.TabIndex = 11
        '
        'txtPedido6
        '
        Me.txtPedido6.Location = New System.Drawing.Point(264, 17)
        Me.txtPedido6.Name = "txtPedido6"
        Me.txtPedido6.Properties.MaxLength = 50
        Me.txtPedido6.Size = New System.Drawing.Size(150, 20)
        Me.txtPedido6.TabIndex = 5
        '
        'LabelControl89
        '
        Me.LabelControl89.Location = New System.Drawing.Point(252, 20)
        Me.LabelControl89.Name = "LabelControl89"
        Me.LabelControl89.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl89.TabIndex = 15
        Me.LabelControl89.Text = "6"
        '
        'chkPedido5
        '
        Me.chkPedido5.Location = New System.Drawing.Point(186, 122)
        Me.chkPedido5.Name = "chkPedido5"
        Me.chkPedido5.Properties.Caption = ""
        Me.chkPedido5.Size = New System.Drawing.Size(29, 19)
        Me.chkPedido5.TabIndex = 9
        '
        'txtPedido5
        '
        Me.txtPedido5.Location = New System.Drawing.Point(30, 121)
        Me.txtPedido5.Name = "txtPedido5"
        Me.txtPedido5.Properties.MaxLength = 50
        Me.txtPedido5.Size = New System.Drawing.Size(150, 20)
        Me.txtPedido5.TabIndex = 4
        '
        'LabelControl90
        '
        Me.LabelControl90.Location = New System.Drawing.Point(18, 124)
        Me.LabelControl90.Name = "LabelControl90"
        Me.LabelControl90.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl90.TabIndex = 12
        Me.LabelControl90.Text = "5"
        '
        'chkPedido4
        '
        Me.chkPedido4.Location = New System.Drawing.Point(186, 96)
        Me.chkPedido4.Name = "chkPedido4"
        Me.chkPedido4.Properties.Caption = ""
        Me.chkPedido4.Size = New System.Drawing.Size(29, 19)
        Me.chkPedido4.TabIndex = 7
        '
        'txtPedido4
        '
        Me.txtPedido4.Location = New System.Drawing.Point(30, 95)
        Me.txtPedido4.Name = "txtPedido4"
        Me.txtPedido4.Properties.MaxLength = 50
        Me.txtPedido4.Size = New System.Drawing.Size(150, 20)
        Me.txtPedido4.TabIndex = 3
        '
        'LabelControl91
        '
        Me.LabelControl91.Location = New System.Drawing.Point(18, 98)
        Me.LabelControl91.Name = "LabelControl91"
        Me.LabelControl91.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl91.TabIndex = 9
        Me.LabelControl91.Text = "4"
        '
        'chkPedido3
        '
        Me.chkPedido3.Location = New System.Drawing.Point(186, 70)
        Me.chkPedido3.Name = "chkPedido3"
        Me.chkPedido3.Properties.Caption = ""
        Me.chkPedido3.Size = New System.Drawing.Size(29, 19)
        Me.chkPedido3.TabIndex = 5
    End Sub

End Class
