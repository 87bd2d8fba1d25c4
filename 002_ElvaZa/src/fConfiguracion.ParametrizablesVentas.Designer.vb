Imports System.Windows.Forms
Partial Public Class fConfiguracion
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentParametrizablesVentas()
        Me.txtPedido3.Location = New System.Drawing.Point(30, 69)
        Me.txtPedido3.Name = "txtPedido3"
        Me.txtPedido3.Properties.MaxLength = 50
        Me.txtPedido3.Size = New System.Drawing.Size(150, 20)
        Me.txtPedido3.TabIndex = 2
        Me.LabelControl92.Location = New System.Drawing.Point(18, 72)
        Me.LabelControl92.Name = "LabelControl92"
        Me.LabelControl92.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl92.TabIndex = 6
        Me.LabelControl92.Text = "3"
        Me.chkPedido2.Location = New System.Drawing.Point(186, 44)
        Me.chkPedido2.Name = "chkPedido2"
        Me.chkPedido2.Properties.Caption = ""
        Me.chkPedido2.Size = New System.Drawing.Size(29, 19)
        Me.chkPedido2.TabIndex = 3
        Me.txtPedido2.Location = New System.Drawing.Point(30, 43)
        Me.txtPedido2.Name = "txtPedido2"
        Me.txtPedido2.Properties.MaxLength = 50
        Me.txtPedido2.Size = New System.Drawing.Size(150, 20)
        Me.txtPedido2.TabIndex = 1
        Me.LabelControl93.Location = New System.Drawing.Point(18, 46)
        Me.LabelControl93.Name = "LabelControl93"
        Me.LabelControl93.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl93.TabIndex = 3
        Me.LabelControl93.Text = "2"
        Me.chkPedido1.Location = New System.Drawing.Point(186, 18)
        Me.chkPedido1.Name = "chkPedido1"
        Me.chkPedido1.Properties.Caption = ""
        Me.chkPedido1.Size = New System.Drawing.Size(29, 19)
        Me.chkPedido1.TabIndex = 1
        Me.txtPedido1.Location = New System.Drawing.Point(30, 17)
        Me.txtPedido1.Name = "txtPedido1"
        Me.txtPedido1.Properties.MaxLength = 50
        Me.txtPedido1.Size = New System.Drawing.Size(150, 20)
        Me.txtPedido1.TabIndex = 0
        Me.LabelControl94.Location = New System.Drawing.Point(18, 20)
        Me.LabelControl94.Name = "LabelControl94"
        Me.LabelControl94.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl94.TabIndex = 0
        Me.LabelControl94.Text = "1"
        Me.GroupBox9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox9.Controls.Add(Me.chkFV10)
        Me.GroupBox9.Controls.Add(Me.txtFV10)
        Me.GroupBox9.Controls.Add(Me.LabelControl95)
        Me.GroupBox9.Controls.Add(Me.chkFV9)
        Me.GroupBox9.Controls.Add(Me.txtFV9)
        Me.GroupBox9.Controls.Add(Me.LabelControl96)
        Me.GroupBox9.Controls.Add(Me.chkFV8)
        Me.GroupBox9.Controls.Add(Me.txtFV8)
        Me.GroupBox9.Controls.Add(Me.LabelControl97)
        Me.GroupBox9.Controls.Add(Me.chkFV7)
        Me.GroupBox9.Controls.Add(Me.txtFV7)
        Me.GroupBox9.Controls.Add(Me.LabelControl98)
        Me.GroupBox9.Controls.Add(Me.chkFV6)
        Me.GroupBox9.Controls.Add(Me.txtFV6)
        Me.GroupBox9.Controls.Add(Me.LabelControl99)
        Me.GroupBox9.Controls.Add(Me.chkFV5)
        Me.GroupBox9.Controls.Add(Me.txtFV5)
        Me.GroupBox9.Controls.Add(Me.LabelControl100)
        Me.GroupBox9.Controls.Add(Me.chkFV4)
        Me.GroupBox9.Controls.Add(Me.txtFV4)
        Me.GroupBox9.Controls.Add(Me.LabelControl101)
        Me.GroupBox9.Controls.Add(Me.chkFV3)
        Me.GroupBox9.Controls.Add(Me.txtFV3)
        Me.GroupBox9.Controls.Add(Me.LabelControl102)
        Me.GroupBox9.Controls.Add(Me.chkFV2)
        Me.GroupBox9.Controls.Add(Me.txtFV2)
        Me.GroupBox9.Controls.Add(Me.LabelControl103)
        Me.GroupBox9.Controls.Add(Me.chkFV1)
        Me.GroupBox9.Controls.Add(Me.txtFV1)
        Me.GroupBox9.Controls.Add(Me.LabelControl104)
        Me.GroupBox9.Location = New System.Drawing.Point(3, 331)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(662, 158)
        Me.GroupBox9.TabIndex = 5
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Facturas de Venta"
        Me.chkFV10.Location = New System.Drawing.Point(420, 122)
        Me.chkFV10.Name = "chkFV10"
        Me.chkFV10.Properties.Caption = ""
        Me.chkFV10.Size = New System.Drawing.Size(29, 19)
        Me.chkFV10.TabIndex = 19
        Me.txtFV10.Location = New System.Drawing.Point(264, 121)
        Me.txtFV10.Name = "txtFV10"
        Me.txtFV10.Properties.MaxLength = 50
        Me.txtFV10.Size = New System.Drawing.Size(150, 20)
        Me.txtFV10.TabIndex = 9
        Me.LabelControl95.Location = New System.Drawing.Point(246, 124)
        Me.LabelControl95.Name = "LabelControl95"
        Me.LabelControl95.Size = New System.Drawing.Size(12, 13)
        Me.LabelControl95.TabIndex = 27
        Me.LabelControl95.Text = "10"
        Me.chkFV9.Location = New System.Drawing.Point(420, 96)
        Me.chkFV9.Name = "chkFV9"
        Me.chkFV9.Properties.Caption = ""
        Me.chkFV9.Size = New System.Drawing.Size(29, 19)
        Me.chkFV9.TabIndex = 17
        Me.txtFV9.Location = New System.Drawing.Point(264, 95)
        Me.txtFV9.Name = "txtFV9"
        Me.txtFV9.Properties.MaxLength = 50
        Me.txtFV9.Size = New System.Drawing.Size(150, 20)
        Me.txtFV9.TabIndex = 8
        Me.LabelControl96.Location = New System.Drawing.Point(252, 98)
        Me.LabelControl96.Name = "LabelControl96"
        Me.LabelControl96.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl96.TabIndex = 24
        Me.LabelControl96.Text = "9"
        Me.chkFV8.Location = New System.Drawing.Point(420, 70)
        Me.chkFV8.Name = "chkFV8"
        Me.chkFV8.Properties.Caption = ""
        Me.chkFV8.Size = New System.Drawing.Size(29, 19)
        Me.chkFV8.TabIndex = 15
        Me.txtFV8.Location = New System.Drawing.Point(264, 69)
        Me.txtFV8.Name = "txtFV8"
        Me.txtFV8.Properties.MaxLength = 50
        Me.txtFV8.Size = New System.Drawing.Size(150, 20)
        Me.txtFV8.TabIndex = 7
        Me.LabelControl97.Location = New System.Drawing.Point(252, 72)
        Me.LabelControl97.Name = "LabelControl97"
        Me.LabelControl97.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl97.TabIndex = 21
        Me.LabelControl97.Text = "8"
        Me.chkFV7.Location = New System.Drawing.Point(420, 44)
        Me.chkFV7.Name = "chkFV7"
        Me.chkFV7.Properties.Caption = ""
        Me.chkFV7.Size = New System.Drawing.Size(29, 19)
        Me.chkFV7.TabIndex = 13
        Me.txtFV7.Location = New System.Drawing.Point(264, 43)
        Me.txtFV7.Name = "txtFV7"
        Me.txtFV7.Properties.MaxLength = 50
        Me.txtFV7.Size = New System.Drawing.Size(150, 20)
        Me.txtFV7.TabIndex = 6
        Me.LabelControl98.Location = New System.Drawing.Point(252, 46)
        Me.LabelControl98.Name = "LabelControl98"
        Me.LabelControl98.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl98.TabIndex = 18
        Me.LabelControl98.Text = "7"
        Me.chkFV6.Location = New System.Drawing.Point(420, 18)
        Me.chkFV6.Name = "chkFV6"
        Me.chkFV6.Properties.Caption = ""
        Me.chkFV6.Size = New System.Drawing.Size(29, 19)
        Me.chkFV6.TabIndex = 11
        Me.txtFV6.Location = New System.Drawing.Point(264, 17)
        Me.txtFV6.Name = "txtFV6"
        Me.txtFV6.Properties.MaxLength = 50
        Me.txtFV6.Size = New System.Drawing.Size(150, 20)
        Me.txtFV6.TabIndex = 5
        Me.LabelControl99.Location = New System.Drawing.Point(252, 20)
        Me.LabelControl99.Name = "LabelControl99"
        Me.LabelControl99.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl99.TabIndex = 15
        Me.LabelControl99.Text = "6"
        Me.chkFV5.Location = New System.Drawing.Point(186, 122)
        Me.chkFV5.Name = "chkFV5"
        Me.chkFV5.Properties.Caption = ""
        Me.chkFV5.Size = New System.Drawing.Size(29, 19)
        Me.chkFV5.TabIndex = 9
        Me.txtFV5.Location = New System.Drawing.Point(30, 121)
        Me.txtFV5.Name = "txtFV5"
        Me.txtFV5.Properties.MaxLength = 50
        Me.txtFV5.Size = New System.Drawing.Size(150, 20)
        Me.txtFV5.TabIndex = 4
        Me.LabelControl100.Location = New System.Drawing.Point(18, 124)
        Me.LabelControl100.Name = "LabelControl100"
        Me.LabelControl100.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl100.TabIndex = 12
        Me.LabelControl100.Text = "5"
        Me.chkFV4.Location = New System.Drawing.Point(186, 96)
        Me.chkFV4.Name = "chkFV4"
        Me.chkFV4.Properties.Caption = ""
        Me.chkFV4.Size = New System.Drawing.Size(29, 19)
        Me.chkFV4.TabIndex = 7
        Me.txtFV4.Location = New System.Drawing.Point(30, 95)
        Me.txtFV4.Name = "txtFV4"
        Me.txtFV4.Properties.MaxLength = 50
        Me.txtFV4.Size = New System.Drawing.Size(150, 20)
        Me.txtFV4.TabIndex = 3
        Me.LabelControl101.Location = New System.Drawing.Point(18, 98)
        Me.LabelControl101.Name = "LabelControl101"
        Me.LabelControl101.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl101.TabIndex = 9
        Me.LabelControl101.Text = "4"
        Me.chkFV3.Location = New System.Drawing.Point(186, 70)
        Me.chkFV3.Name = "chkFV3"
        Me.chkFV3.Properties.Caption = ""
        Me.chkFV3.Size = New System.Drawing.Size(29, 19)
        Me.chkFV3.TabIndex = 5
        Me.txtFV3.Location = New System.Drawing.Point(30, 69)
        Me.txtFV3.Name = "txtFV3"
        Me.txtFV3.Properties.MaxLength = 50
        Me.txtFV3.Size = New System.Drawing.Size(150, 20)
        Me.txtFV3.TabIndex = 2
        Me.LabelControl102.Location = New System.Drawing.Point(18, 72)
        Me.LabelControl102.Name = "LabelControl102"
        Me.LabelControl102.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl102.TabIndex = 6
        Me.LabelControl102.Text = "3"
        Me.chkFV2.Location = New System.Drawing.Point(186, 44)
        Me.chkFV2.Name = "chkFV2"
        Me.chkFV2.Properties.Caption = ""
        Me.chkFV2.Size = New System.Drawing.Size(29, 19)
        Me.chkFV2.TabIndex = 3
        Me.txtFV2.Location = New System.Drawing.Point(30, 43)
        Me.txtFV2.Name = "txtFV2"
        Me.txtFV2.Properties.MaxLength = 50
        Me.txtFV2.Size = New System.Drawing.Size(150, 20)
        Me.txtFV2.TabIndex = 1
        Me.LabelControl103.Location = New System.Drawing.Point(18, 46)
        Me.LabelControl103.Name = "LabelControl103"
        Me.LabelControl103.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl103.TabIndex = 3
        Me.LabelControl103.Text = "2"
        Me.chkFV1.Location = New System.Drawing.Point(186, 18)
        Me.chkFV1.Name = "chkFV1"
        Me.chkFV1.Properties.Caption = ""
        Me.chkFV1.Size = New System.Drawing.Size(29, 19)
        Me.chkFV1.TabIndex = 1
        Me.txtFV1.Location = New System.Drawing.Point(30, 17)
        Me.txtFV1.Name = "txtFV1"
        Me.txtFV1.Properties.MaxLength = 50
        Me.txtFV1.Size = New System.Drawing.Size(150, 20)
        Me.txtFV1.TabIndex = 0
        Me.LabelControl104.Location = New System.Drawing.Point(18, 20)
        Me.LabelControl104.Name = "LabelControl104"
        Me.LabelControl104.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl104.TabIndex = 0
        Me.LabelControl104.Text = "1"
        Me.GroupBox10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox10.Controls.Add(Me.chkAV10)
        Me.GroupBox10.Controls.Add(Me.txtAV10)
        Me.GroupBox10.Controls.Add(Me.LabelControl105)
        Me.GroupBox10.Controls.Add(Me.chkAV9)
        Me.GroupBox10.Controls.Add(Me.txtAV9)
        Me.GroupBox10.Controls.Add(Me.LabelControl106)
        Me.GroupBox10.Controls.Add(Me.chkAV8)
        Me.GroupBox10.Controls.Add(Me.txtAV8)
        Me.GroupBox10.Controls.Add(Me.LabelControl107)
        Me.GroupBox10.Controls.Add(Me.chkAV7)
        Me.GroupBox10.Controls.Add(Me.txtAV7)
        Me.GroupBox10.Controls.Add(Me.LabelControl108)
        Me.GroupBox10.Controls.Add(Me.chkAV6)
        Me.GroupBox10.Controls.Add(Me.txtAV6)
        Me.GroupBox10.Controls.Add(Me.LabelControl109)
        Me.GroupBox10.Controls.Add(Me.chkAV5)
        Me.GroupBox10.Controls.Add(Me.txtAV5)
        Me.GroupBox10.Controls.Add(Me.LabelControl110)
        Me.GroupBox10.Controls.Add(Me.chkAV4)
        Me.GroupBox10.Controls.Add(Me.txtAV4)
        Me.GroupBox10.Controls.Add(Me.LabelControl111)
        Me.GroupBox10.Controls.Add(Me.chkAV3)
        Me.GroupBox10.Controls.Add(Me.txtAV3)
        Me.GroupBox10.Controls.Add(Me.LabelControl112)
        Me.GroupBox10.Controls.Add(Me.chkAV2)
        Me.GroupBox10.Controls.Add(Me.txtAV2)
        Me.GroupBox10.Controls.Add(Me.LabelControl113)
        Me.GroupBox10.Controls.Add(Me.chkAV1)
        Me.GroupBox10.Controls.Add(Me.txtAV1)
        Me.GroupBox10.Controls.Add(Me.LabelControl114)
        Me.GroupBox10.Location = New System.Drawing.Point(3, 167)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(665, 158)
        Me.GroupBox10.TabIndex = 4
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Albaranes de Venta"
        Me.chkAV10.Location = New System.Drawing.Point(420, 122)
        Me.chkAV10.Name = "chkAV10"
        Me.chkAV10.Properties.Caption = ""
        Me.chkAV10.Size = New System.Drawing.Size(29, 19)
        Me.chkAV10.TabIndex = 19
        Me.txtAV10.Location = New System.Drawing.Point(264, 121)
        Me.txtAV10.Name = "txtAV10"
        Me.txtAV10.Properties.MaxLength = 50
        Me.txtAV10.Size = New System.Drawing.Size(150, 20)
        Me.txtAV10.TabIndex = 9
        Me.LabelControl105.Location = New System.Drawing.Point(246, 124)
        Me.LabelControl105.Name = "LabelControl105"
        Me.LabelControl105.Size = New System.Drawing.Size(12, 13)
        Me.LabelControl105.TabIndex = 27
        Me.LabelControl105.Text = "10"
        Me.chkAV9.Location = New System.Drawing.Point(420, 96)
        Me.chkAV9.Name = "chkAV9"
        Me.chkAV9.Properties.Caption = ""
        Me.chkAV9.Size = New System.Drawing.Size(29, 19)
        Me.chkAV9.TabIndex = 17
        Me.txtAV9.Location = New System.Drawing.Point(264, 95)
        Me.txtAV9.Name = "txtAV9"
        Me.txtAV9.Properties.MaxLength = 50
        Me.txtAV9.Size = New System.Drawing.Size(150, 20)
        Me.txtAV9.TabIndex = 8
        Me.LabelControl106.Location = New System.Drawing.Point(252, 98)
        Me.LabelControl106.Name = "LabelControl106"
        Me.LabelControl106.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl106.TabIndex = 24
        Me.LabelControl106.Text = "9"
        Me.chkAV8.Location = New System.Drawing.Point(420, 70)
        Me.chkAV8.Name = "chkAV8"
        Me.chkAV8.Properties.Caption = ""
        Me.chkAV8.Size = New System.Drawing.Size(29, 19)
        Me.chkAV8.TabIndex = 15
        Me.txtAV8.Location = New System.Drawing.Point(264, 69)
        Me.txtAV8.Name = "txtAV8"
        Me.txtAV8.Properties.MaxLength = 50
        Me.txtAV8.Size = New System.Drawing.Size(150, 20)
        Me.txtAV8.TabIndex = 7
        Me.LabelControl107.Location = New System.Drawing.Point(252, 72)
        Me.LabelControl107.Name = "LabelControl107"
        Me.LabelControl107.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl107.TabIndex = 21
        Me.LabelControl107.Text = "8"
        Me.chkAV7.Location = New System.Drawing.Point(420, 44)
        Me.chkAV7.Name = "chkAV7"
        Me.chkAV7.Properties.Caption = ""
        Me.chkAV7.Size = New System.Drawing.Size(29, 19)
        Me.chkAV7.TabIndex = 13
        Me.txtAV7.Location = New System.Drawing.Point(264, 43)
        Me.txtAV7.Name = "txtAV7"
        Me.txtAV7.Properties.MaxLength = 50
        Me.txtAV7.Size = New System.Drawing.Size(150, 20)
        Me.txtAV7.TabIndex = 6
        Me.LabelControl108.Location = New System.Drawing.Point(252, 46)
        Me.LabelControl108.Name = "LabelControl108"
        Me.LabelControl108.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl108.TabIndex = 18
        Me.LabelControl108.Text = "7"
        Me.chkAV6.Location = New System.Drawing.Point(420, 18)
        Me.chkAV6.Name = "chkAV6"
        Me.chkAV6.Properties.Caption = ""
        Me.chkAV6.Size = New System.Drawing.Size(29, 19)
        Me.chkAV6.TabIndex = 11
        Me.txtAV6.Location = New System.Drawing.Point(264, 17)
        Me.txtAV6.Name = "txtAV6"
        Me.txtAV6.Properties.MaxLength = 50
        Me.txtAV6.Size = New System.Drawing.Size(150, 20)
        Me.txtAV6.TabIndex = 5
        Me.LabelControl109.Location = New System.Drawing.Point(252, 20)
        Me.LabelControl109.Name = "LabelControl109"
        Me.LabelControl109.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl109.TabIndex = 15
        Me.LabelControl109.Text = "6"
        Me.chkAV5.Location = New System.Drawing.Point(186, 122)
        Me.chkAV5.Name = "chkAV5"
        Me.chkAV5.Properties.Caption = ""
        Me.chkAV5.Size = New System.Drawing.Size(29, 19)
        Me.chkAV5.TabIndex = 9
        Me.txtAV5.Location = New System.Drawing.Point(30, 121)
        Me.txtAV5.Name = "txtAV5"
        Me.txtAV5.Properties.MaxLength = 50
        Me.txtAV5.Size = New System.Drawing.Size(150, 20)
        Me.txtAV5.TabIndex = 4
        Me.LabelControl110.Location = New System.Drawing.Point(18, 124)
        Me.LabelControl110.Name = "LabelControl110"
        Me.LabelControl110.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl110.TabIndex = 12
        Me.LabelControl110.Text = "5"
        Me.chkAV4.Location = New System.Drawing.Point(186, 96)
        Me.chkAV4.Name = "chkAV4"
        Me.chkAV4.Properties.Caption = ""
        Me.chkAV4.Size = New System.Drawing.Size(29, 19)
        Me.chkAV4.TabIndex = 7
        Me.txtAV4.Location = New System.Drawing.Point(30, 95)
        Me.txtAV4.Name = "txtAV4"
        Me.txtAV4.Properties.MaxLength = 50
        Me.txtAV4.Size = New System.Drawing.Size(150, 20)
        Me.txtAV4.TabIndex = 3
        Me.LabelControl111.Location = New System.Drawing.Point(18, 98)
        Me.LabelControl111.Name = "LabelControl111"
        Me.LabelControl111.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl111.TabIndex = 9
        Me.LabelControl111.Text = "4"
        Me.chkAV3.Location = New System.Drawing.Point(186, 70)
        Me.chkAV3.Name = "chkAV3"
        Me.chkAV3.Properties.Caption = ""
        Me.chkAV3.Size = New System.Drawing.Size(29, 19)
        Me.chkAV3.TabIndex = 5
        Me.txtAV3.Location = New System.Drawing.Point(30, 69)
        Me.txtAV3.Name = "txtAV3"
        Me.txtAV3.Properties.MaxLength = 50
        Me.txtAV3.Size = New System.Drawing.Size(150, 20)
        Me.txtAV3.TabIndex = 2
        Me.LabelControl112.Location = New System.Drawing.Point(18, 72)
        Me.LabelControl112.Name = "LabelControl112"
        Me.LabelControl112.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl112.TabIndex = 6
        Me.LabelControl112.Text = "3"
        Me.chkAV2.Location = New System.Drawing.Point(186, 44)
        Me.chkAV2.Name = "chkAV2"
        Me.chkAV2.Properties.Caption = ""
        Me.chkAV2.Size = New System.Drawing.Size(29, 19)
        Me.chkAV2.TabIndex = 3
        Me.txtAV2.Location = New System.Drawing.Point(30, 43)
        Me.txtAV2.Name = "txtAV2"
        Me.txtAV2.Properties.MaxLength = 50
        Me.txtAV2.Size = New System.Drawing.Size(150, 20)
        Me.txtAV2.TabIndex = 1
        Me.LabelControl113.Location = New System.Drawing.Point(18, 46)
        Me.LabelControl113.Name = "LabelControl113"
        Me.LabelControl113.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl113.TabIndex = 3
        Me.LabelControl113.Text = "2"
        Me.chkAV1.Location = New System.Drawing.Point(186, 18)
        Me.chkAV1.Name = "chkAV1"
        Me.chkAV1.Properties.Caption = ""
        Me.chkAV1.Size = New System.Drawing.Size(29, 19)
        Me.chkAV1.TabIndex = 1
        Me.txtAV1.Location = New System.Drawing.Point(30, 17)
        Me.txtAV1.Name = "txtAV1"
        Me.txtAV1.Properties.MaxLength = 50
        Me.txtAV1.Size = New System.Drawing.Size(150, 20)
        Me.txtAV1.TabIndex = 0
        Me.LabelControl114.Location = New System.Drawing.Point(18, 20)
        Me.LabelControl114.Name = "LabelControl114"
        Me.LabelControl114.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl114.TabIndex = 0
        Me.LabelControl114.Text = "1"
        Me.xtpCompras.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.xtpCompras.Controls.Add(Me.GroupBox11)
        Me.xtpCompras.Controls.Add(Me.GroupBox12)
        Me.xtpCompras.Controls.Add(Me.GroupBox13)
        Me.xtpCompras.Name = "xtpCompras"
        Me.xtpCompras.Size = New System.Drawing.Size(674, 561)
        Me.xtpCompras.Text = "Compras"
        Me.GroupBox11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox11.Controls.Add(Me.chkOC10)
        Me.GroupBox11.Controls.Add(Me.txtOC10)
        Me.GroupBox11.Controls.Add(Me.LabelControl115)
        Me.GroupBox11.Controls.Add(Me.chkOC9)
        Me.GroupBox11.Controls.Add(Me.txtOC9)
        Me.GroupBox11.Controls.Add(Me.LabelControl116)
        Me.GroupBox11.Controls.Add(Me.chkOC8)
        Me.GroupBox11.Controls.Add(Me.txtOC8)
        Me.GroupBox11.Controls.Add(Me.LabelControl117)
        Me.GroupBox11.Controls.Add(Me.chkOC7)
        Me.GroupBox11.Controls.Add(Me.txtOC7)
        Me.GroupBox11.Controls.Add(Me.LabelControl118)
        Me.GroupBox11.Controls.Add(Me.chkOC6)
        Me.GroupBox11.Controls.Add(Me.txtOC6)
        Me.GroupBox11.Controls.Add(Me.LabelControl119)
        Me.GroupBox11.Controls.Add(Me.chkOC5)
        Me.GroupBox11.Controls.Add(Me.txtOC5)
        Me.GroupBox11.Controls.Add(Me.LabelControl120)
        Me.GroupBox11.Controls.Add(Me.chkOC4)
        Me.GroupBox11.Controls.Add(Me.txtOC4)
        Me.GroupBox11.Controls.Add(Me.LabelControl121)
        Me.GroupBox11.Controls.Add(Me.chkOC3)
        Me.GroupBox11.Controls.Add(Me.txtOC3)
        Me.GroupBox11.Controls.Add(Me.LabelControl122)
        Me.GroupBox11.Controls.Add(Me.chkOC2)
        Me.GroupBox11.Controls.Add(Me.txtOC2)
        Me.GroupBox11.Controls.Add(Me.LabelControl123)
        Me.GroupBox11.Controls.Add(Me.chkOC1)
        Me.GroupBox11.Controls.Add(Me.txtOC1)
        Me.GroupBox11.Controls.Add(Me.LabelControl124)
        Me.GroupBox11.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(665, 158)
        Me.GroupBox11.TabIndex = 6
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Órdenes de Compra"
        Me.chkOC10.Location = New System.Drawing.Point(420, 122)
        Me.chkOC10.Name = "chkOC10"
        Me.chkOC10.Properties.Caption = ""
        Me.chkOC10.Size = New System.Drawing.Size(29, 19)
        Me.chkOC10.TabIndex = 19
        Me.txtOC10.Location = New System.Drawing.Point(264, 121)
        Me.txtOC10.Name = "txtOC10"
        Me.txtOC10.Properties.MaxLength = 50
        Me.txtOC10.Size = New System.Drawing.Size(150, 20)
        Me.txtOC10.TabIndex = 9
        Me.LabelControl115.Location = New System.Drawing.Point(246, 124)
        Me.LabelControl115.Name = "LabelControl115"
        Me.LabelControl115.Size = New System.Drawing.Size(12, 13)
        Me.LabelControl115.TabIndex = 27
        Me.LabelControl115.Text = "10"
        Me.chkOC9.Location = New System.Drawing.Point(420, 96)
        Me.chkOC9.Name = "chkOC9"
        Me.chkOC9.Properties.Caption = ""
        Me.chkOC9.Size = New System.Drawing.Size(29, 19)
        Me.chkOC9.TabIndex = 17
        Me.txtOC9.Location = New System.Drawing.Point(264, 95)
        Me.txtOC9.Name = "txtOC9"
        Me.txtOC9.Properties.MaxLength = 50
        Me.txtOC9.Size = New System.Drawing.Size(150, 20)
        Me.txtOC9.TabIndex = 8
        Me.LabelControl116.Location = New System.Drawing.Point(252, 98)
        Me.LabelControl116.Name = "LabelControl116"
        Me.LabelControl116.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl116.TabIndex = 24
        Me.LabelControl116.Text = "9"
        Me.chkOC8.Location = New System.Drawing.Point(420, 70)
        Me.chkOC8.Name = "chkOC8"
        Me.chkOC8.Properties.Caption = ""
        Me.chkOC8.Size = New System.Drawing.Size(29, 19)
        Me.chkOC8.TabIndex = 15
        Me.txtOC8.Location = New System.Drawing.Point(264, 69)
        Me.txtOC8.Name = "txtOC8"
        Me.txtOC8.Properties.MaxLength = 50
        Me.txtOC8.Size = New System.Drawing.Size(150, 20)
        Me.txtOC8.TabIndex = 7
        Me.LabelControl117.Location = New System.Drawing.Point(252, 72)
        Me.LabelControl117.Name = "LabelControl117"
        Me.LabelControl117.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl117.TabIndex = 21
        Me.LabelControl117.Text = "8"
        Me.chkOC7.Location = New System.Drawing.Point(420, 44)
        Me.chkOC7.Name = "chkOC7"
        Me.chkOC7.Properties.Caption = ""
        Me.chkOC7.Size = New System.Drawing.Size(29, 19)
        Me.chkOC7.TabIndex = 13
        Me.txtOC7.Location = New System.Drawing.Point(264, 43)
        Me.txtOC7.Name = "txtOC7"
        Me.txtOC7.Properties.MaxLength = 50
        Me.txtOC7.Size = New System.Drawing.Size(150, 20)
        Me.txtOC7.TabIndex = 6
        Me.LabelControl118.Location = New System.Drawing.Point(252, 46)
        Me.LabelControl118.Name = "LabelControl118"
        Me.LabelControl118.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl118.TabIndex = 18
        Me.LabelControl118.Text = "7"
        Me.chkOC6.Location = New System.Drawing.Point(420, 18)
        Me.chkOC6.Name = "chkOC6"
        Me.chkOC6.Properties.Caption = ""
        Me.chkOC6.Size = New System.Drawing.Size(29, 19)
        Me.chkOC6.TabIndex = 11
        Me.txtOC6.Location = New System.Drawing.Point(264, 17)
        Me.txtOC6.Name = "txtOC6"
        Me.txtOC6.Properties.MaxLength = 50
        Me.txtOC6.Size = New System.Drawing.Size(150, 20)
        Me.txtOC6.TabIndex = 5
        Me.LabelControl119.Location = New System.Drawing.Point(252, 20)
        Me.LabelControl119.Name = "LabelControl119"
        Me.LabelControl119.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl119.TabIndex = 15
        Me.LabelControl119.Text = "6"
        Me.chkOC5.Location = New System.Drawing.Point(186, 122)
        Me.chkOC5.Name = "chkOC5"
        Me.chkOC5.Properties.Caption = ""
        Me.chkOC5.Size = New System.Drawing.Size(29, 19)
        Me.chkOC5.TabIndex = 9
        Me.txtOC5.Location = New System.Drawing.Point(30, 121)
        Me.txtOC5.Name = "txtOC5"
        Me.txtOC5.Properties.MaxLength = 50
        Me.txtOC5.Size = New System.Drawing.Size(150, 20)
        Me.txtOC5.TabIndex = 4
        Me.LabelControl120.Location = New System.Drawing.Point(18, 124)
        Me.LabelControl120.Name = "LabelControl120"
        Me.LabelControl120.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl120.TabIndex = 12
        Me.LabelControl120.Text = "5"
        Me.chkOC4.Location = New System.Drawing.Point(186, 96)
        Me.chkOC4.Name = "chkOC4"
        Me.chkOC4.Properties.Caption = ""
        Me.chkOC4.Size = New System.Drawing.Size(29, 19)
        Me.chkOC4.TabIndex = 7
        Me.txtOC4.Location = New System.Drawing.Point(30, 95)
        Me.txtOC4.Name = "txtOC4"
        Me.txtOC4.Properties.MaxLength = 50
        Me.txtOC4.Size = New System.Drawing.Size(150, 20)
        Me.txtOC4.TabIndex = 3
        Me.LabelControl121.Location = New System.Drawing.Point(18, 98)
        Me.LabelControl121.Name = "LabelControl121"
        Me.LabelControl121.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl121.TabIndex = 9
        Me.LabelControl121.Text = "4"
        Me.chkOC3.Location = New System.Drawing.Point(186, 70)
        Me.chkOC3.Name = "chkOC3"
        Me.chkOC3.Properties.Caption = ""
        Me.chkOC3.Size = New System.Drawing.Size(29, 19)
        Me.chkOC3.TabIndex = 5
        Me.txtOC3.Location = New System.Drawing.Point(30, 69)
        Me.txtOC3.Name = "txtOC3"
        Me.txtOC3.Properties.MaxLength = 50
        Me.txtOC3.Size = New System.Drawing.Size(150, 20)
        Me.txtOC3.TabIndex = 2
        Me.LabelControl122.Location = New System.Drawing.Point(18, 72)
        Me.LabelControl122.Name = "LabelControl122"
        Me.LabelControl122.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl122.TabIndex = 6
        Me.LabelControl122.Text = "3"
        Me.chkOC2.Location = New System.Drawing.Point(186, 44)
        Me.chkOC2.Name = "chkOC2"
        Me.chkOC2.Properties.Caption = ""
        Me.chkOC2.Size = New System.Drawing.Size(29, 19)
        Me.chkOC2.TabIndex = 3
        Me.txtOC2.Location = New System.Drawing.Point(30, 43)
        Me.txtOC2.Name = "txtOC2"
        Me.txtOC2.Properties.MaxLength = 50
        Me.txtOC2.Size = New System.Drawing.Size(150, 20)
        Me.txtOC2.TabIndex = 1
        Me.LabelControl123.Location = New System.Drawing.Point(18, 46)
        Me.LabelControl123.Name = "LabelControl123"
        Me.LabelControl123.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl123.TabIndex = 3
        Me.LabelControl123.Text = "2"
        Me.chkOC1.Location = New System.Drawing.Point(186, 18)
        Me.chkOC1.Name = "chkOC1"
        Me.chkOC1.Properties.Caption = ""
        Me.chkOC1.Size = New System.Drawing.Size(29, 19)
        Me.chkOC1.TabIndex = 1
        Me.txtOC1.Location = New System.Drawing.Point(30, 17)
        Me.txtOC1.Name = "txtOC1"
        Me.txtOC1.Properties.MaxLength = 50
        Me.txtOC1.Size = New System.Drawing.Size(150, 20)
        Me.txtOC1.TabIndex = 0
        Me.LabelControl124.Location = New System.Drawing.Point(18, 20)
        Me.LabelControl124.Name = "LabelControl124"
        Me.LabelControl124.Size = New System.Drawing.Size(6, 13)
        Me.LabelControl124.TabIndex = 0
        Me.LabelControl124.Text = "1"
        Me.GroupBox12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox12.Controls.Add(Me.chkFC10)
        Me.GroupBox12.Controls.Add(Me.txtFC10)
        Me.GroupBox12.Controls.Add(Me.LabelControl125)
        Me.GroupBox12.Controls.Add(Me.chkFC9)
        Me.GroupBox12.Controls.Add(Me.txtFC9)
        Me.GroupBox12.Controls.Add(Me.LabelControl126)
        Me.GroupBox12.Controls.Add(Me.chkFC8)
        Me.GroupBox12.Controls.Add(Me.txtFC8)

    End Sub

End Class
