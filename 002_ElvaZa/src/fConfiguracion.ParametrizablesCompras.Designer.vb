Partial Class fConfiguracion
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentParametrizablesCompras()
        Me.GroupBox12.Controls.Add(Me.LabelControl127)
        Me.GroupBox12.Controls.Add(Me.chkFC7)
        Me.GroupBox12.Controls.Add(Me.txtFC7)
        Me.GroupBox12.Controls.Add(Me.LabelControl128)
        Me.GroupBox12.Controls.Add(Me.chkFC6)
        Me.GroupBox12.Controls.Add(Me.txtFC6)
        Me.GroupBox12.Controls.Add(Me.LabelControl129)
        Me.GroupBox12.Controls.Add(Me.chkFC5)
        Me.GroupBox12.Controls.Add(Me.txtFC5)
        Me.GroupBox12.Controls.Add(Me.LabelControl130)
        Me.GroupBox12.Controls.Add(Me.chkFC4)
        Me.GroupBox12.Controls.Add(Me.txtFC4)
        Me.GroupBox12.Controls.Add(Me.LabelControl131)
        Me.GroupBox12.Controls.Add(Me.chkFC3)
        Me.GroupBox12.Controls.Add(Me.txtFC3)
        Me.GroupBox12.Controls.Add(Me.LabelControl132)
        Me.GroupBox12.Controls.Add(Me.chkFC2)
        Me.GroupBox12.Controls.Add(Me.txtFC2)
        Me.GroupBox12.Controls.Add(Me.LabelControl133)
        Me.GroupBox12.Controls.Add(Me.chkFC1)
        Me.GroupBox12.Controls.Add(Me.txtFC1)
        Me.GroupBox12.Controls.Add(Me.LabelControl134)
        Me.GroupBox12.Location = New System.Drawing.Point(3, 331)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(662, 158)
        Me.GroupBox12.TabIndex = 8
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Facturas de Compra"
        '
        'chkFC10
        '
        Me.chkFC10.Location = New System.Drawing.Point(420, 122)
        Me.chkFC10.Name = "chkFC10"
        Me.chkFC10.Properties.Caption = ""
        Me.chkFC10.Size = New System.Drawing.Size(29, 19)
        Me.chkFC10.TabIndex = 19
        '
        'txtFC10
        '
        Me.txtFC10.Location = New System.Drawing.Point(264, 121)
        Me.txtFC10.Name = "txtFC10"
        Me.txtFC10.Properties.MaxLength = 50
        Me.txtFC10.Size = New System.Drawing.Size(150, 20)
        Me.txtFC10.TabIndex = 9
        '
        'LabelControl125
        '
        Me.LabelControl125.Location = New System.Drawing.Point(246, 124)
        Me.LabelControl125.Name = "LabelControl125"
        Me.LabelControl125.Size = New System.Drawing.Size(12, 13)
        Me.LabelControl125.TabIndex = 27
        Me.LabelControl125.Text = "10"
        '
        'chkFC9
        '
        Me.chkFC9.Location = New System.Drawing.Point(420, 96)
        Me.chkFC9.Name = "chkFC9"
        Me.chkFC9.Properties.Caption = ""
        Me.chkFC9.Size = New System.Drawing.Size(29, 19)
        Me.chkFC9.TabIndex = 17
        '
        'txtFC9
        '
        Me.txtFC9.Location = New System.Drawing.Point(264, 95)
        Me.txtFC9.Name = "txtFC9"
        Me.txtFC9.Properties.MaxLength = 50
        Me.txtFC9.Size = New System.Drawing.Size(150, 20)
        Me.txtFC9.TabIndex = 8
        '
        'LabelControl126
        '
        Me.LabelControl126.Location = New System.Drawing.Point(252, 98)
        Me.LabelControl126.Name = "LabelControl126"
        Me.LabelControl126.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl126.TabIndex = 24
        Me.LabelControl126.Text = "9"
        '
        'chkFC8
        '
        Me.chkFC8.Location = New System.Drawing.Point(420, 70)
        Me.chkFC8.Name = "chkFC8"
        Me.chkFC8.Properties.Caption = ""
        Me.chkFC8.Size = New System.Drawing.Size(29, 19)
        Me.chkFC8.TabIndex = 15
        '
        'txtFC8
        '
        Me.txtFC8.Location = New System.Drawing.Point(264, 69)
        Me.txtFC8.Name = "txtFC8"
        Me.txtFC8.Properties.MaxLength = 50
        Me.txtFC8.Size = New System.Drawing.Size(150, 20)
        Me.txtFC8.TabIndex = 7
        '
        'LabelControl127
        '
        Me.LabelControl127.Location = New System.Drawing.Point(252, 72)
        Me.LabelControl127.Name = "LabelControl127"
        Me.LabelControl127.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl127.TabIndex = 21
        Me.LabelControl127.Text = "8"
        '
        'chkFC7
        '
        Me.chkFC7.Location = New System.Drawing.Point(420, 44)
        Me.chkFC7.Name = "chkFC7"
        Me.chkFC7.Properties.Caption = ""
        Me.chkFC7.Size = New System.Drawing.Size(29, 19)
        Me.chkFC7.TabIndex = 13
        '
        'txtFC7
        '
        Me.txtFC7.Location = New System.Drawing.Point(264, 43)
        Me.txtFC7.Name = "txtFC7"
        Me.txtFC7.Properties.MaxLength = 50
        Me.txtFC7.Size = New System.Drawing.Size(150, 20)
        Me.txtFC7.TabIndex = 6
        '
        'LabelControl128
        '
        Me.LabelControl128.Location = New System.Drawing.Point(252, 46)
        Me.LabelControl128.Name = "LabelControl128"
        Me.LabelControl128.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl128.TabIndex = 18
        Me.LabelControl128.Text = "7"
        '
        'chkFC6
        '
        Me.chkFC6.Location = New System.Drawing.Point(420, 18)
        Me.chkFC6.Name = "chkFC6"
        Me.chkFC6.Properties.Caption = ""
        Me.chkFC6.Size = New System.Drawing.Size(29, 19)
        Me.chkFC6.TabIndex = 11
        '
        'txtFC6
        '
        Me.txtFC6.Location = New System.Drawing.Point(264, 17)
        Me.txtFC6.Name = "txtFC6"
        Me.txtFC6.Properties.MaxLength = 50
        Me.txtFC6.Size = New System.Drawing.Size(150, 20)
        Me.txtFC6.TabIndex = 5
        '
        'LabelControl129
        '
        Me.LabelControl129.Location = New System.Drawing.Point(252, 20)
        Me.LabelControl129.Name = "LabelControl129"
        Me.LabelControl129.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl129.TabIndex = 15
        Me.LabelControl129.Text = "6"
        '
        'chkFC5
        '
        Me.chkFC5.Location = New System.Drawing.Point(186, 122)
        Me.chkFC5.Name = "chkFC5"
        Me.chkFC5.Properties.Caption = ""
        Me.chkFC5.Size = New System.Drawing.Size(29, 19)
        Me.chkFC5.TabIndex = 9
        '
        'txtFC5
        '
        Me.txtFC5.Location = New System.Drawing.Point(30, 121)
        Me.txtFC5.Name = "txtFC5"
        Me.txtFC5.Properties.MaxLength = 50
        Me.txtFC5.Size = New System.Drawing.Size(150, 20)
        Me.txtFC5.TabIndex = 4
        '
        'LabelControl130
        '
        Me.LabelControl130.Location = New System.Drawing.Point(18, 124)
        Me.LabelControl130.Name = "LabelControl130"
        Me.LabelControl130.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl130.TabIndex = 12
        Me.LabelControl130.Text = "5"
        '
        'chkFC4
        '
        Me.chkFC4.Location = New System.Drawing.Point(186, 96)
        Me.chkFC4.Name = "chkFC4"
        Me.chkFC4.Properties.Caption = ""
        Me.chkFC4.Size = New System.Drawing.Size(29, 19)
        Me.chkFC4.TabIndex = 7
        '
        'txtFC4
        '
        Me.txtFC4.Location = New System.Drawing.Point(30, 95)
        Me.txtFC4.Name = "txtFC4"
        Me.txtFC4.Properties.MaxLength = 50
        Me.txtFC4.Size = New System.Drawing.Size(150, 20)
        Me.txtFC4.TabIndex = 3
        '
        'LabelControl131
        '
        Me.LabelControl131.Location = New System.Drawing.Point(18, 98)
        Me.LabelControl131.Name = "LabelControl131"
        Me.LabelControl131.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl131.TabIndex = 9
        Me.LabelControl131.Text = "4"
        '
        'chkFC3
        '
        Me.chkFC3.Location = New System.Drawing.Point(186, 70)
        Me.chkFC3.Name = "chkFC3"
        Me.chkFC3.Properties.Caption = ""
        Me.chkFC3.Size = New System.Drawing.Size(29, 19)
        Me.chkFC3.TabIndex = 5
        '
        'txtFC3
        '
        Me.txtFC3.Location = New System.Drawing.Point(30, 69)
        Me.txtFC3.Name = "txtFC3"
        Me.txtFC3.Properties.MaxLength = 50
        Me.txtFC3.Size = New System.Drawing.Size(150, 20)
        Me.txtFC3.TabIndex = 2
        '
        'LabelControl132
        '
        Me.LabelControl132.Location = New System.Drawing.Point(18, 72)
        Me.LabelControl132.Name = "LabelControl132"
        Me.LabelControl132.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl132.TabIndex = 6
        Me.LabelControl132.Text = "3"
        '
        'chkFC2
        '
        Me.chkFC2.Location = New System.Drawing.Point(186, 44)
        Me.chkFC2.Name = "chkFC2"
        Me.chkFC2.Properties.Caption = ""
        Me.chkFC2.Size = New System.Drawing.Size(29, 19)
        Me.chkFC2.TabIndex = 3
        '
        'txtFC2
        '
        Me.txtFC2.Location = New System.Drawing.Point(30, 43)
        Me.txtFC2.Name = "txtFC2"
        Me.txtFC2.Properties.MaxLength = 50
        Me.txtFC2.Size = New System.Drawing.Size(150, 20)
        Me.txtFC2.TabIndex = 1
        '
        'LabelControl133
        '
        Me.LabelControl133.Location = New System.Drawing.Point(18, 46)
        Me.LabelControl133.Name = "LabelControl133"
        Me.LabelControl133.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl133.TabIndex = 3
        Me.LabelControl133.Text = "2"
        '
        'chkFC1
        '
        Me.chkFC1.Location = New System.Drawing.Point(186, 18)
        Me.chkFC1.Name = "chkFC1"
        Me.chkFC1.Properties.Caption = ""
        Me.chkFC1.Size = New System.Drawing.Size(29, 19)
        Me.chkFC1.TabIndex = 1
        '
        'txtFC1
        '
        Me.txtFC1.Location = New System.Drawing.Point(30, 17)
        Me.txtFC1.Name = "txtFC1"
        Me.txtFC1.Properties.MaxLength = 50
        Me.txtFC1.Size = New System.Drawing.Size(150, 20)
        Me.txtFC1.TabIndex = 0
        '
        'LabelControl134
        '
        Me.LabelControl134.Location = New System.Drawing.Point(18, 20)
        Me.LabelControl134.Name = "LabelControl134"
        Me.LabelControl134.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl134.TabIndex = 0
        Me.LabelControl134.Text = "1"
        '
        'GroupBox13
        '
        Me.GroupBox13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox13.Controls.Add(Me.chkAC10)
        Me.GroupBox13.Controls.Add(Me.txtAC10)
        Me.GroupBox13.Controls.Add(Me.LabelControl135)
        Me.GroupBox13.Controls.Add(Me.chkAC9)
        Me.GroupBox13.Controls.Add(Me.txtAC9)
        Me.GroupBox13.Controls.Add(Me.LabelControl136)
        Me.GroupBox13.Controls.Add(Me.chkAC8)
        Me.GroupBox13.Controls.Add(Me.txtAC8)
        Me.GroupBox13.Controls.Add(Me.LabelControl137)
        Me.GroupBox13.Controls.Add(Me.chkAC7)
        Me.GroupBox13.Controls.Add(Me.txtAC7)
        Me.GroupBox13.Controls.Add(Me.LabelControl138)
        Me.GroupBox13.Controls.Add(Me.chkAC6)
        Me.GroupBox13.Controls.Add(Me.txtAC6)
        Me.GroupBox13.Controls.Add(Me.LabelControl139)
        Me.GroupBox13.Controls.Add(Me.chkAC5)
        Me.GroupBox13.Controls.Add(Me.txtAC5)
        Me.GroupBox13.Controls.Add(Me.LabelControl140)
        Me.GroupBox13.Controls.Add(Me.chkAC4)
        Me.GroupBox13.Controls.Add(Me.txtAC4)
        Me.GroupBox13.Controls.Add(Me.LabelControl141)
        Me.GroupBox13.Controls.Add(Me.chkAC3)
        Me.GroupBox13.Controls.Add(Me.txtAC3)
        Me.GroupBox13.Controls.Add(Me.LabelControl142)
        Me.GroupBox13.Controls.Add(Me.chkAC2)
        Me.GroupBox13.Controls.Add(Me.txtAC2)
        Me.GroupBox13.Controls.Add(Me.LabelControl143)
        Me.GroupBox13.Controls.Add(Me.chkAC1)
        Me.GroupBox13.Controls.Add(Me.txtAC1)
        Me.GroupBox13.Controls.Add(Me.LabelControl144)
        Me.GroupBox13.Location = New System.Drawing.Point(3, 167)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(665, 158)
        Me.GroupBox13.TabIndex = 7
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Albaranes de Compra"
        '
        'chkAC10
        '
        Me.chkAC10.Location = New System.Drawing.Point(420, 122)
        Me.chkAC10.Name = "chkAC10"
        Me.chkAC10.Properties.Caption = ""
        Me.chkAC10.Size = New System.Drawing.Size(29, 19)
        Me.chkAC10.TabIndex = 19
        '
        'txtAC10
        '
        Me.txtAC10.Location = New System.Drawing.Point(264, 121)
        Me.txtAC10.Name = "txtAC10"
        Me.txtAC10.Properties.MaxLength = 50
        Me.txtAC10.Size = New System.Drawing.Size(150, 20)
        Me.txtAC10.TabIndex = 9
        '
        'LabelControl135
        '
        Me.LabelControl135.Location = New System.Drawing.Point(246, 124)
        Me.LabelControl135.Name = "LabelControl135"
        Me.LabelControl135.Size = New System.Drawing.Size(12, 13)
        Me.LabelControl135.TabIndex = 27
        Me.LabelControl135.Text = "10"
        '
        'chkAC9
        '
        Me.chkAC9.Location = New System.Drawing.Point(420, 96)
        Me.chkAC9.Name = "chkAC9"
        Me.chkAC9.Properties.Caption = ""
        Me.chkAC9.Size = New System.Drawing.Size(29, 19)
        Me.chkAC9.TabIndex = 17
        '
        'txtAC9
        '
        Me.txtAC9.Location = New System.Drawing.Point(264, 95)
        Me.txtAC9.Name = "txtAC9"
        Me.txtAC9.Properties.MaxLength = 50
        Me.txtAC9.Size = New System.Drawing.Size(150, 20)
        Me.txtAC9.TabIndex = 8
        '
        'LabelControl136
        '
        Me.LabelControl136.Location = New System.Drawing.Point(252, 98)
        Me.LabelControl136.Name = "LabelControl136"
        Me.LabelControl136.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl136.TabIndex = 24
        Me.LabelControl136.Text = "9"
        '
        'chkAC8
        '
        Me.chkAC8.Location = New System.Drawing.Point(420, 70)
        Me.chkAC8.Name = "chkAC8"
        Me.chkAC8.Properties.Caption = ""
        Me.chkAC8.Size = New System.Drawing.Size(29, 19)
        Me.chkAC8.TabIndex = 15
        '
        'txtAC8
        '
        Me.txtAC8.Location = New System.Drawing.Point(264, 69)
        Me.txtAC8.Name = "txtAC8"
        Me.txtAC8.Properties.MaxLength = 50
        Me.txtAC8.Size = New System.Drawing.Size(150, 20)
        Me.txtAC8.TabIndex = 7
        '
        'LabelControl137
        '
        Me.LabelControl137.Location = New System.Drawing.Point(252, 72)
        Me.LabelControl137.Name = "LabelControl137"
        Me.LabelControl137.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl137.TabIndex = 21
        Me.LabelControl137.Text = "8"
        '
        'chkAC7
        '
        Me.chkAC7.Location = New System.Drawing.Point(420, 44)
        Me.chkAC7.Name = "chkAC7"
        Me.chkAC7.Properties.Caption = ""
        Me.chkAC7.Size = New System.Drawing.Size(29, 19)
        Me.chkAC7.TabIndex = 13
        '
        'txtAC7
        '
        Me.txtAC7.Location = New System.Drawing.Point(264, 43)
        Me.txtAC7.Name = "txtAC7"
        Me.txtAC7.Properties.MaxLength = 50
        Me.txtAC7.Size = New System.Drawing.Size(150, 20)
        Me.txtAC7.TabIndex = 6
        '
        'LabelControl138
        '
        Me.LabelControl138.Location = New System.Drawing.Point(252, 46)
        Me.LabelControl138.Name = "LabelControl138"
        Me.LabelControl138.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl138.TabIndex = 18
        Me.LabelControl138.Text = "7"
        '
        'chkAC6
        '
        Me.chkAC6.Location = New System.Drawing.Point(420, 18)
        Me.chkAC6.Name = "chkAC6"
        Me.chkAC6.Properties.Caption = ""
        Me.chkAC6.Size = New System.Drawing.Size(29, 19)
        Me.chkAC6.TabIndex = 11
        '
        'txtAC6
        '
        Me.txtAC6.Location = New System.Drawing.Point(264, 17)
        Me.txtAC6.Name = "txtAC6"
        Me.txtAC6.Properties.MaxLength = 50
        Me.txtAC6.Size = New System.Drawing.Size(150, 20)
        Me.txtAC6.TabIndex = 5
        '
        'LabelControl139
        '
        Me.LabelControl139.Location = New System.Drawing.Point(252, 20)
        Me.LabelControl139.Name = "LabelControl139"
        Me.LabelControl139.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl139.TabIndex = 15
        Me.LabelControl139.Text = "6"
        '
        'chkAC5
        '
        Me.chkAC5.Location = New System.Drawing.Point(186, 122)
        Me.chkAC5.Name = "chkAC5"
        Me.chkAC5.Properties.Caption = ""
        Me.chkAC5.Size = New System.Drawing.Size(29, 19)
        Me.chkAC5.TabIndex = 9
        '
        'txtAC5
        '
        Me.txtAC5.Location = New System.Drawing.Point(30, 121)
        Me.txtAC5.Name = "txtAC5"
        Me.txtAC5.Properties.MaxLength = 50
        Me.txtAC5.Size = New System.Drawing.Size(150, 20)
        Me.txtAC5.TabIndex = 4
        '
        'LabelControl140
        '
        Me.LabelControl140.Location = New System.Drawing.Point(18, 124)
        Me.LabelControl140.Name = "LabelControl140"
        Me.LabelControl140.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl140.TabIndex = 12
        Me.LabelControl140.Text = "5"
        '
        'chkAC4
        '
        Me.chkAC4.Location = New System.Drawing.Point(186, 96)
        Me.chkAC4.Name = "chkAC4"
        Me.chkAC4.Properties.Caption = ""
        Me.chkAC4.Size = New System.Drawing.Size(29, 19)
        Me.chkAC4.TabIndex = 7
        '
        'txtAC4
        '
        Me.txtAC4.Location = New System.Drawing.Point(30, 95)
        Me.txtAC4.Name = "txtAC4"
        Me.txtAC4.Properties.MaxLength = 50
        Me.txtAC4.Size = New System.Drawing.Size(150, 20)
        Me.txtAC4.TabIndex = 3
        '
        'LabelControl141
        '
        Me.LabelControl141.Location = New System.Drawing.Point(18, 98)
        Me.LabelControl141.Name = "LabelControl141"
        Me.LabelControl141.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl141.TabIndex = 9
        Me.LabelControl141.Text = "4"
        '
        'chkAC3
        '
        Me.chkAC3.Location = New System.Drawing.Point(186, 70)
        Me.chkAC3.Name = "chkAC3"
        Me.chkAC3.Properties.Caption = ""
        Me.chkAC3.Size = New System.Drawing.Size(29, 19)
        Me.chkAC3.TabIndex = 5
        '
        'txtAC3
        '
        Me.txtAC3.Location = New System.Drawing.Point(30, 69)
        Me.txtAC3.Name = "txtAC3"
        Me.txtAC3.Properties.MaxLength = 50
        Me.txtAC3.Size = New System.Drawing.Size(150, 20)
        Me.txtAC3.TabIndex = 2
        '
        'LabelControl142
        '
        Me.LabelControl142.Location = New System.Drawing.Point(18, 72)
        Me.LabelControl142.Name = "LabelControl142"
        Me.LabelControl142.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl142.TabIndex = 6
        Me.LabelControl142.Text = "3"
        '
        'chkAC2
        '
        Me.chkAC2.Location = New System.Drawing.Point(186, 44)
        Me.chkAC2.Name = "chkAC2"
        Me.chkAC2.Properties.Caption = ""
        Me.chkAC2.Size = New System.Drawing.Size(29, 19)
        Me.chkAC2.TabIndex = 3
        '
        'txtAC2
        '
        Me.txtAC2.Location = New System.Drawing.Point(30, 43)
        Me.txtAC2.Name = "txtAC2"
        Me.txtAC2.Properties.MaxLength = 50
        Me.txtAC2.Size = New System.Drawing.Size(150, 20)
        Me.txtAC2.TabIndex = 1
        '
        'LabelControl143
        '
        Me.LabelControl143.Location = New System.Drawing.Point(18, 46)
        Me.LabelControl143.Name = "LabelControl143"
        Me.LabelControl143.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl143.TabIndex = 3
        Me.LabelControl143.Text = "2"
        '
        'chkAC1
        '
        Me.chkAC1.Location = New System.Drawing.Point(186, 18)
        Me.chkAC1.Name = "chkAC1"
        Me.chkAC1.Properties.Caption = ""
        Me.chkAC1.Size = New System.Drawing.Size(29, 19)
        Me.chkAC1.TabIndex = 1
        '
        'txtAC1
        '
        Me.txtAC1.Location = New System.Drawing.Point(30, 17)
        Me.txtAC1.Name = "txtAC1"
        Me.txtAC1.Properties.MaxLength = 50
        Me.txtAC1.Size = New System.Drawing.Size(150, 20)
        Me.txtAC1.TabIndex = 0
        '
        'LabelControl144
        '
        Me.LabelControl144.Location = New System.Drawing.Point(18, 20)
        Me.LabelControl144.Name = "LabelControl144"
        Me.LabelControl144.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl144.TabIndex = 0
        Me.LabelControl144.Text = "1"
        '
        'xtpOtros
        '
        Me.xtpOtros.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.xtpOtros.Controls.Add(Me.GroupBox14)
        Me.xtpOtros.Name = "xtpOtros"
        Me.xtpOtros.Size = New System.Drawing.Size(674, 561)
        Me.xtpOtros.Text = "Otros"
        '
        'GroupBox14
        '
        Me.GroupBox14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox14.Controls.Add(Me.chkMontaje10)
        Me.GroupBox14.Controls.Add(Me.txtMontaje10)
        Me.GroupBox14.Controls.Add(Me.LabelControl145)
        Me.GroupBox14.Controls.Add(Me.chkMontaje9)
        Me.GroupBox14.Controls.Add(Me.txtMontaje9)
        Me.GroupBox14.Controls.Add(Me.LabelControl146)
        Me.GroupBox14.Controls.Add(Me.chkMontaje8)
        Me.GroupBox14.Controls.Add(Me.txtMontaje8)
        Me.GroupBox14.Controls.Add(Me.LabelControl147)
        Me.GroupBox14.Controls.Add(Me.chkMontaje7)
        Me.GroupBox14.Controls.Add(Me.txtMontaje7)
        Me.GroupBox14.Controls.Add(Me.LabelControl148)
        Me.GroupBox14.Controls.Add(Me.chkMontaje6)
        Me.GroupBox14.Controls.Add(Me.txtMontaje6)
        Me.GroupBox14.Controls.Add(Me.LabelControl149)
        Me.GroupBox14.Controls.Add(Me.chkMontaje5)
        Me.GroupBox14.Controls.Add(Me.txtMontaje5)
        Me.GroupBox14.Controls.Add(Me.LabelControl150)
        Me.GroupBox14.Controls.Add(Me.chkMontaje4)
        Me.GroupBox14.Controls.Add(Me.txtMontaje4)
        Me.GroupBox14.Controls.Add(Me.LabelControl151)
        Me.GroupBox14.Controls.Add(Me.chkMontaje3)
        Me.GroupBox14.Controls.Add(Me.txtMontaje3)
        Me.GroupBox14.Controls.Add(Me.LabelControl152)
        Me.GroupBox14.Controls.Add(Me.chkMontaje2)
        Me.GroupBox14.Controls.Add(Me.txtMontaje2)
        Me.GroupBox14.Controls.Add(Me.LabelControl153)
        Me.GroupBox14.Controls.Add(Me.chkMontaje1)
        Me.GroupBox14.Controls.Add(Me.txtMontaje1)
        Me.GroupBox14.Controls.Add(Me.LabelControl154)
        Me.GroupBox14.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(665, 158)
        Me.GroupBox14.TabIndex = 7
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Documentos de Montaje"
        '
        'chkMontaje10
        '
        Me.chkMontaje10.Location = New System.Drawing.Point(420, 122)
        Me.chkMontaje10.Name = "chkMontaje10"
        Me.chkMontaje10.Properties.Caption = ""
        Me.chkMontaje10.Size = New System.Drawing.Size(29, 19)
        Me.chkMontaje10.TabIndex = 19
        '
        'txtMontaje10
        '
        Me.txtMontaje10.Location = New System.Drawing.Point(264, 121)
        Me.txtMontaje10.Name = "txtMontaje10"
        Me.txtMontaje10.Properties.MaxLength = 50
        Me.txtMontaje10.Size = New System.Drawing.Size(150, 20)
        Me.txtMontaje10.TabIndex = 9
        '
        'LabelControl145
        '
        Me.LabelControl145.Location = New System.Drawing.Point(246, 124)
        Me.LabelControl145.Name = "LabelControl145"
        Me.LabelControl145.Size = New System.Drawing.Size(12, 13)
        Me.LabelControl145.TabIndex = 27
        Me.LabelControl145.Text = "10"
        '
        'chkMontaje9
        '
        Me.chkMontaje9.Location = New System.Drawing.Point(420, 96)
        Me.chkMontaje9.Name = "chkMontaje9"
        Me.chkMontaje9.Properties.Caption = ""
        Me.chkMontaje9.Size = New System.Drawing.Size(29, 19)
        Me.chkMontaje9.TabIndex = 17
        '
        'txtMontaje9
        '
        Me.txtMontaje9.Location = New System.Drawing.Point(264, 95)
        Me.txtMontaje9.Name = "txtMontaje9"
        Me.txtMontaje9.Properties.MaxLength = 50
        Me.txtMontaje9.Size = New System.Drawing.Size(150, 20)
        Me.txtMontaje9.TabIndex = 8
        '
        'LabelControl146
        '
        Me.LabelControl146.Location = New System.Drawing.Point(252, 98)
        Me.LabelControl146.Name = "LabelControl146"
        Me.LabelControl146.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl146.TabIndex = 24
        Me.LabelControl146.Text = "9"
        '
        'chkMontaje8
        '
        Me.chkMontaje8.Location = New System.Drawing.Point(420, 70)
        Me.chkMontaje8.Name = "chkMontaje8"
        Me.chkMontaje8.Properties.Caption = ""
        Me.chkMontaje8.Size = New System.Drawing.Size(29, 19)
        Me.chkMontaje8.TabIndex = 15
        '
        'txtMontaje8
        '
        Me.txtMontaje8.Location = New System.Drawing.Point(264, 69)
        Me.txtMontaje8.Name = "txtMontaje8"
        Me.txtMontaje8.Properties.MaxLength = 50
        Me.txtMontaje8.Size = New System.Drawing.Size(150, 20)
        Me.txtMontaje8.TabIndex = 7
        '
        'LabelControl147
        '
        Me.LabelControl147.Location = New System.Drawing.Point(252, 72)
        Me.LabelControl147.Name = "LabelControl147"
        Me.LabelControl147.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl147.TabIndex = 21
        Me.LabelControl147.Text = "8"
        '
        'chkMontaje7
        '
        Me.chkMontaje7.Location = New System.Drawing.Point(420, 44)
        Me.chkMontaje7.Name = "chkMontaje7"
        Me.chkMontaje7.Properties.Caption = ""
        Me.chkMontaje7.Size = New System.Drawing.Size(29, 19)
        Me.chkMontaje7.TabIndex = 13
        '
        'txtMontaje7
        '
        Me.txtMontaje7.Location = New System.Drawing.Point(264, 43)
        Me.txtMontaje7.Name = "txtMontaje7"
        Me.txtMontaje7.Properties.MaxLength = 50
        Me.txtMontaje7.Size = New System.Drawing.Size(150, 20)
        Me.txtMontaje7.TabIndex = 6
        '
        'LabelControl148
        '
        Me.LabelControl148.Location = New System.Drawing.Point(252, 46)
        Me.LabelControl148.Name = "LabelControl148"
        Me.LabelControl148.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl148.TabIndex = 18
        Me.LabelControl148.Text = "7"
        '
        'chkMontaje6
        '
        Me.chkMontaje6.Location = New System.Drawing.Point(420, 18)
        Me.chkMontaje6.Name = "chkMontaje6"
        Me.chkMontaje6.Properties.Caption = ""
        Me.chkMontaje6.Size = New System.Drawing.Size(29, 19)
        Me.chkMontaje6.TabIndex = 11
        '
        'txtMontaje6
        '
        Me.txtMontaje6.Location = New System.Drawing.Point(264, 17)
        Me.txtMontaje6.Name = "txtMontaje6"
        Me.txtMontaje6.Properties.MaxLength = 50
        Me.txtMontaje6.Size = New System.Drawing.Size(150, 20)
        Me.txtMontaje6.TabIndex = 5
        '
        'LabelControl149
        '
        Me.LabelControl149.Location = New System.Drawing.Point(252, 20)
        Me.LabelControl149.Name = "LabelControl149"
        Me.LabelControl149.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl149.TabIndex = 15
        Me.LabelControl149.Text = "6"
        '
        'chkMontaje5
        '
        Me.chkMontaje5.Location = New System.Drawing.Point(186, 122)
        Me.chkMontaje5.Name = "chkMontaje5"
        Me.chkMontaje5.Properties.Caption = ""
        Me.chkMontaje5.Size = New System.Drawing.Size(29, 19)
        Me.chkMontaje5.TabIndex = 9
        '
        'txtMontaje5
        '
        Me.txtMontaje5.Location = New System.Drawing.Point(30, 121)
        Me.txtMontaje5.Name = "txtMontaje5"
        Me.txtMontaje5.Properties.MaxLength = 50
        Me.txtMontaje5.Size = New System.Drawing.Size(150, 20)
        Me.txtMontaje5.TabIndex = 4
        '
        'LabelControl150
        '
        Me.LabelControl150.Location = New System.Drawing.Point(18, 124)
        Me.LabelControl150.Name = "LabelControl150"
        Me.LabelControl150.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl150.TabIndex = 12
        Me.LabelControl150.Text = "5"
        '
        'chkMontaje4
        '
        Me.chkMontaje4.Location = New System.Drawing.Point(186, 96)
        Me.chkMontaje4.Name = "chkMontaje4"
        Me.chkMontaje4.Properties.Caption = ""
        Me.chkMontaje4.Size = New System.Drawing.Size(29, 19)
        Me.chkMontaje4.TabIndex = 7
        '
        'txtMontaje4
        '
        Me.txtMontaje4.Location = New System.Drawing.Point(30, 95)
        Me.txtMontaje4.Name = "txtMontaje4"
        Me.txtMontaje4.Properties.MaxLength = 50
        Me.txtMontaje4.Size = New System.Drawing.Size(150, 20)
        Me.txtMontaje4.TabIndex = 3
        '
        'LabelControl151
        '
        Me.LabelControl151.Location = New System.Drawing.Point(18, 98)
        Me.LabelControl151.Name = "LabelControl151"
        Me.LabelControl151.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl151.TabIndex = 9
        Me.LabelControl151.Text = "4"
        '
        'chkMontaje3
        '
        Me.chkMontaje3.Location = New System.Drawing.Point(186, 70)
        Me.chkMontaje3.Name = "chkMontaje3"
        Me.chkMontaje3.Properties.Caption = ""
        Me.chkMontaje3.Size = New System.Drawing.Size(29, 19)
        Me.chkMontaje3.TabIndex = 5
        '
        'txtMontaje3
        '
        Me.txtMontaje3.Location = New System.Drawing.Point(30, 69)
        Me.txtMontaje3.Name = "txtMontaje3"
        Me.txtMontaje3.Properties.MaxLength = 50
        Me.txtMontaje3.Size = New System.Drawing.Size(150, 20)
        Me.txtMontaje3.TabIndex = 2
        '
        'LabelControl152
        '
        Me.LabelControl152.Location = New System.Drawing.Point(18, 72)
        Me.LabelControl152.Name = "LabelControl152"
        Me.LabelControl152.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl152.TabIndex = 6
        Me.LabelControl152.Text = "3"
        '
        'chkMontaje2
        '
        Me.chkMontaje2.Location = New System.Drawing.Point(186, 44)
        Me.chkMontaje2.Name = "chkMontaje2"
        Me.chkMontaje2.Properties.Caption = ""
        Me.chkMontaje2.Size = New System.Drawing.Size(29, 19)
        Me.chkMontaje2.TabIndex = 3
        '
        'txtMontaje2
        '
        Me.txtMontaje2.Location = New System.Drawing.Point(30, 43)
        Me.txtMontaje2.Name = "txtMontaje2"
        Me.txtMontaje2.Properties.MaxLength = 50
        Me.txtMontaje2.Size = New System.Drawing.Size(150, 20)
        Me.txtMontaje2.TabIndex = 1
        '
        'LabelControl153
        '
        Me.LabelControl153.Location = New System.Drawing.Point(18, 46)
        Me.LabelControl153.Name = "LabelControl153"
        Me.LabelControl153.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl153.TabIndex = 3
        Me.LabelControl153.Text = "2"
        '
        'chkMontaje1
        '
        Me.chkMontaje1.Location = New System.Drawing.Point(186, 18)
        Me.chkMontaje1.Name = "chkMontaje1"
        Me.chkMontaje1.Properties.Caption = ""
        Me.chkMontaje1.Size = New System.Drawing.Size(29, 19)
        Me.chkMontaje1.TabIndex = 1
        '
        'txtMontaje1
        '
        Me.txtMontaje1.Location = New System.Drawing.Point(30, 17)
        Me.txtMontaje1.Name = "txtMontaje1"
        Me.txtMontaje1.Properties.MaxLength = 50
        Me.txtMontaje1.Size = New System.Drawing.Size(150, 20)
        Me.txtMontaje1.TabIndex = 0
        '
        'LabelControl154
        '
        Me.LabelControl154.Location = New System.Drawing.Point(18, 20)
        Me.LabelControl154.Name = "LabelControl154"
        Me.LabelControl154.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl154.TabIndex = 0
        Me.LabelControl154.Text = "1"
        '
        'tpBusquedas
        '
        Me.tpBusquedas.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tpBusquedas.Controls.Add(Me.TableLayoutPanel1)
        Me.tpBusquedas.Name = "tpBusquedas"
        Me.tpBusquedas.Size = New System.Drawing.Size(692, 598)
        Me.tpBusquedas.Text = "Búsquedas"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel3, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel4, 2, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(686, 392)
        Me.TableLayoutPanel1.TabIndex = 24
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.LabelControl79)
        Me.Panel2.Controls.Add(Me.dgArticulos)
        Me.Panel2.Controls.Add(Me.btnArticulosAñadir)
        Me.Panel2.Controls.Add(Me.btnArticulosEliminar)
        Me.Panel2.Controls.Add(Me.btnArticulosUp)
        Me.Panel2.Controls.Add(Me.btnArticulosDown)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(3, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(222, 386)
        Me.Panel2.TabIndex = 0
        '
        'LabelControl79
        '
        Me.LabelControl79.Location = New System.Drawing.Point(3, 3)
        Me.LabelControl79.Name = "LabelControl79"
        Me.LabelControl79.Size = New System.Drawing.Size(41, 13)
        Me.LabelControl79.TabIndex = 0
        Me.LabelControl79.Text = "Artículos"
        '
        'dgArticulos
        '
        Me.dgArticulos.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgArticulos.DataSource = Me.bsColumnasArticulos
        Me.dgArticulos.Location = New System.Drawing.Point(3, 22)
        Me.dgArticulos.MainView = Me.gvArticulos
        Me.dgArticulos.Name = "dgArticulos"
        Me.dgArticulos.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemComboBox1})
        Me.dgArticulos.Size = New System.Drawing.Size(182, 332)
        Me.dgArticulos.TabIndex = 0
        Me.dgArticulos.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvArticulos, Me.GridView2})
        '
        'bsColumnasArticulos
        '
        Me.bsColumnasArticulos.DataMember = "Columnas_Mantenimiento"
        Me.bsColumnasArticulos.DataSource = Me.ColumnasMantenimientoDS1
        Me.bsColumnasArticulos.Filter = "TipoParametrizableID=1"
        '
        'ColumnasMantenimientoDS1
        '
        Me.ColumnasMantenimientoDS1.DataSetName = "ColumnasMantenimientoDS"

    End Sub

End Class
