<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SmartRS485Dbox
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SmartRS485Dbox))
        Me.Mode_group = New System.Windows.Forms.GroupBox()
        Me.PIE_MECHANICAL = New System.Windows.Forms.RadioButton()
        Me.DONG_HWA = New System.Windows.Forms.RadioButton()
        Me.TATSUNO = New System.Windows.Forms.RadioButton()
        Me.PMC_DISPENSER = New System.Windows.Forms.RadioButton()
        Me.BENNETT = New System.Windows.Forms.RadioButton()
        Me.Standard = New System.Windows.Forms.RadioButton()
        Me.WAYNE_CAT = New System.Windows.Forms.RadioButton()
        Me.USE_CTRL = New System.Windows.Forms.CheckBox()
        Me.INVERT_CTRL = New System.Windows.Forms.CheckBox()
        Me.LOOP_BACK = New System.Windows.Forms.CheckBox()
        Me.diagnostics = New System.Windows.Forms.CheckBox()
        Me.jp1_off = New System.Windows.Forms.PictureBox()
        Me.jp1_on = New System.Windows.Forms.PictureBox()
        Me.jp2_off = New System.Windows.Forms.PictureBox()
        Me.jp2_on = New System.Windows.Forms.PictureBox()
        Me.jp3_off = New System.Windows.Forms.PictureBox()
        Me.jp3_on = New System.Windows.Forms.PictureBox()
        Me.jp4_off = New System.Windows.Forms.PictureBox()
        Me.jp4_on = New System.Windows.Forms.PictureBox()
        Me.jp5_off = New System.Windows.Forms.PictureBox()
        Me.jp6_off = New System.Windows.Forms.PictureBox()
        Me.jp7_off = New System.Windows.Forms.PictureBox()
        Me.jp8_off = New System.Windows.Forms.PictureBox()
        Me.jp5_on = New System.Windows.Forms.PictureBox()
        Me.jp6_on = New System.Windows.Forms.PictureBox()
        Me.jp7_on = New System.Windows.Forms.PictureBox()
        Me.jp8_on = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.Mode_group.SuspendLayout()
        CType(Me.jp1_off, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.jp1_on, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.jp2_off, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.jp2_on, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.jp3_off, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.jp3_on, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.jp4_off, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.jp4_on, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.jp5_off, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.jp6_off, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.jp7_off, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.jp8_off, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.jp5_on, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.jp6_on, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.jp7_on, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.jp8_on, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Mode_group
        '
        Me.Mode_group.Controls.Add(Me.PIE_MECHANICAL)
        Me.Mode_group.Controls.Add(Me.DONG_HWA)
        Me.Mode_group.Controls.Add(Me.TATSUNO)
        Me.Mode_group.Controls.Add(Me.PMC_DISPENSER)
        Me.Mode_group.Controls.Add(Me.BENNETT)
        Me.Mode_group.Controls.Add(Me.Standard)
        Me.Mode_group.Controls.Add(Me.WAYNE_CAT)
        Me.Mode_group.Location = New System.Drawing.Point(35, 27)
        Me.Mode_group.Name = "Mode_group"
        Me.Mode_group.Size = New System.Drawing.Size(127, 174)
        Me.Mode_group.TabIndex = 16
        Me.Mode_group.TabStop = False
        Me.Mode_group.Text = "Mode"
        '
        'PIE_MECHANICAL
        '
        Me.PIE_MECHANICAL.AutoSize = True
        Me.PIE_MECHANICAL.Location = New System.Drawing.Point(4, 154)
        Me.PIE_MECHANICAL.Name = "PIE_MECHANICAL"
        Me.PIE_MECHANICAL.Size = New System.Drawing.Size(114, 17)
        Me.PIE_MECHANICAL.TabIndex = 6
        Me.PIE_MECHANICAL.TabStop = True
        Me.PIE_MECHANICAL.Text = "PIE MECHANICAL"
        Me.PIE_MECHANICAL.UseVisualStyleBackColor = True
        '
        'DONG_HWA
        '
        Me.DONG_HWA.AutoSize = True
        Me.DONG_HWA.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DONG_HWA.ForeColor = System.Drawing.Color.Black
        Me.DONG_HWA.Location = New System.Drawing.Point(4, 131)
        Me.DONG_HWA.Name = "DONG_HWA"
        Me.DONG_HWA.Size = New System.Drawing.Size(85, 17)
        Me.DONG_HWA.TabIndex = 5
        Me.DONG_HWA.TabStop = True
        Me.DONG_HWA.Text = "DONG HWA"
        Me.DONG_HWA.UseVisualStyleBackColor = True
        '
        'TATSUNO
        '
        Me.TATSUNO.AutoSize = True
        Me.TATSUNO.Location = New System.Drawing.Point(4, 108)
        Me.TATSUNO.Name = "TATSUNO"
        Me.TATSUNO.Size = New System.Drawing.Size(77, 17)
        Me.TATSUNO.TabIndex = 4
        Me.TATSUNO.TabStop = True
        Me.TATSUNO.Text = "TATSUNO"
        Me.TATSUNO.UseVisualStyleBackColor = True
        '
        'PMC_DISPENSER
        '
        Me.PMC_DISPENSER.AutoSize = True
        Me.PMC_DISPENSER.Location = New System.Drawing.Point(4, 62)
        Me.PMC_DISPENSER.Name = "PMC_DISPENSER"
        Me.PMC_DISPENSER.Size = New System.Drawing.Size(48, 17)
        Me.PMC_DISPENSER.TabIndex = 3
        Me.PMC_DISPENSER.TabStop = True
        Me.PMC_DISPENSER.Text = "PMC"
        Me.PMC_DISPENSER.UseVisualStyleBackColor = True
        '
        'BENNETT
        '
        Me.BENNETT.AutoSize = True
        Me.BENNETT.Location = New System.Drawing.Point(4, 85)
        Me.BENNETT.Name = "BENNETT"
        Me.BENNETT.Size = New System.Drawing.Size(112, 17)
        Me.BENNETT.TabIndex = 2
        Me.BENNETT.TabStop = True
        Me.BENNETT.Text = "BENNETT RS485"
        Me.BENNETT.UseVisualStyleBackColor = True
        '
        'Standard
        '
        Me.Standard.AutoSize = True
        Me.Standard.Checked = True
        Me.Standard.Location = New System.Drawing.Point(4, 16)
        Me.Standard.Name = "Standard"
        Me.Standard.Size = New System.Drawing.Size(85, 17)
        Me.Standard.TabIndex = 0
        Me.Standard.TabStop = True
        Me.Standard.Text = "STANDARD"
        Me.Standard.UseVisualStyleBackColor = True
        '
        'WAYNE_CAT
        '
        Me.WAYNE_CAT.AutoSize = True
        Me.WAYNE_CAT.Location = New System.Drawing.Point(4, 39)
        Me.WAYNE_CAT.Name = "WAYNE_CAT"
        Me.WAYNE_CAT.Size = New System.Drawing.Size(89, 17)
        Me.WAYNE_CAT.TabIndex = 1
        Me.WAYNE_CAT.TabStop = True
        Me.WAYNE_CAT.Text = "WAYNE CAT"
        Me.WAYNE_CAT.UseVisualStyleBackColor = True
        '
        'USE_CTRL
        '
        Me.USE_CTRL.AutoSize = True
        Me.USE_CTRL.Location = New System.Drawing.Point(195, 39)
        Me.USE_CTRL.Name = "USE_CTRL"
        Me.USE_CTRL.Size = New System.Drawing.Size(79, 17)
        Me.USE_CTRL.TabIndex = 17
        Me.USE_CTRL.Text = "USE CTRL"
        Me.USE_CTRL.UseVisualStyleBackColor = True
        '
        'INVERT_CTRL
        '
        Me.INVERT_CTRL.AutoSize = True
        Me.INVERT_CTRL.Location = New System.Drawing.Point(194, 66)
        Me.INVERT_CTRL.Name = "INVERT_CTRL"
        Me.INVERT_CTRL.Size = New System.Drawing.Size(97, 17)
        Me.INVERT_CTRL.TabIndex = 18
        Me.INVERT_CTRL.Text = "INVERT CTRL"
        Me.INVERT_CTRL.UseVisualStyleBackColor = True
        '
        'LOOP_BACK
        '
        Me.LOOP_BACK.AutoSize = True
        Me.LOOP_BACK.Location = New System.Drawing.Point(195, 132)
        Me.LOOP_BACK.Name = "LOOP_BACK"
        Me.LOOP_BACK.Size = New System.Drawing.Size(86, 17)
        Me.LOOP_BACK.TabIndex = 19
        Me.LOOP_BACK.Text = "LOOP BACK"
        Me.LOOP_BACK.UseVisualStyleBackColor = True
        '
        'diagnostics
        '
        Me.diagnostics.AutoSize = True
        Me.diagnostics.Location = New System.Drawing.Point(194, 171)
        Me.diagnostics.Name = "diagnostics"
        Me.diagnostics.Size = New System.Drawing.Size(99, 17)
        Me.diagnostics.TabIndex = 20
        Me.diagnostics.Text = "DIAGNOSTICS"
        Me.diagnostics.UseVisualStyleBackColor = True
        '
        'jp1_off
        '
        Me.jp1_off.Image = CType(resources.GetObject("jp1_off.Image"), System.Drawing.Image)
        Me.jp1_off.Location = New System.Drawing.Point(55, 227)
        Me.jp1_off.Name = "jp1_off"
        Me.jp1_off.Size = New System.Drawing.Size(15, 45)
        Me.jp1_off.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.jp1_off.TabIndex = 0
        Me.jp1_off.TabStop = False
        '
        'jp1_on
        '
        Me.jp1_on.Image = CType(resources.GetObject("jp1_on.Image"), System.Drawing.Image)
        Me.jp1_on.Location = New System.Drawing.Point(55, 242)
        Me.jp1_on.Name = "jp1_on"
        Me.jp1_on.Size = New System.Drawing.Size(15, 30)
        Me.jp1_on.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.jp1_on.TabIndex = 1
        Me.jp1_on.TabStop = False
        '
        'jp2_off
        '
        Me.jp2_off.Image = CType(resources.GetObject("jp2_off.Image"), System.Drawing.Image)
        Me.jp2_off.Location = New System.Drawing.Point(80, 227)
        Me.jp2_off.Name = "jp2_off"
        Me.jp2_off.Size = New System.Drawing.Size(15, 45)
        Me.jp2_off.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.jp2_off.TabIndex = 2
        Me.jp2_off.TabStop = False
        '
        'jp2_on
        '
        Me.jp2_on.Image = CType(resources.GetObject("jp2_on.Image"), System.Drawing.Image)
        Me.jp2_on.Location = New System.Drawing.Point(80, 242)
        Me.jp2_on.Name = "jp2_on"
        Me.jp2_on.Size = New System.Drawing.Size(15, 30)
        Me.jp2_on.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.jp2_on.TabIndex = 3
        Me.jp2_on.TabStop = False
        '
        'jp3_off
        '
        Me.jp3_off.Image = CType(resources.GetObject("jp3_off.Image"), System.Drawing.Image)
        Me.jp3_off.Location = New System.Drawing.Point(105, 227)
        Me.jp3_off.Name = "jp3_off"
        Me.jp3_off.Size = New System.Drawing.Size(15, 45)
        Me.jp3_off.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.jp3_off.TabIndex = 4
        Me.jp3_off.TabStop = False
        '
        'jp3_on
        '
        Me.jp3_on.Image = CType(resources.GetObject("jp3_on.Image"), System.Drawing.Image)
        Me.jp3_on.Location = New System.Drawing.Point(105, 242)
        Me.jp3_on.Name = "jp3_on"
        Me.jp3_on.Size = New System.Drawing.Size(15, 30)
        Me.jp3_on.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.jp3_on.TabIndex = 5
        Me.jp3_on.TabStop = False
        '
        'jp4_off
        '
        Me.jp4_off.Image = CType(resources.GetObject("jp4_off.Image"), System.Drawing.Image)
        Me.jp4_off.Location = New System.Drawing.Point(130, 227)
        Me.jp4_off.Name = "jp4_off"
        Me.jp4_off.Size = New System.Drawing.Size(15, 45)
        Me.jp4_off.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.jp4_off.TabIndex = 6
        Me.jp4_off.TabStop = False
        '
        'jp4_on
        '
        Me.jp4_on.Image = CType(resources.GetObject("jp4_on.Image"), System.Drawing.Image)
        Me.jp4_on.Location = New System.Drawing.Point(130, 242)
        Me.jp4_on.Name = "jp4_on"
        Me.jp4_on.Size = New System.Drawing.Size(15, 30)
        Me.jp4_on.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.jp4_on.TabIndex = 7
        Me.jp4_on.TabStop = False
        '
        'jp5_off
        '
        Me.jp5_off.Image = CType(resources.GetObject("jp5_off.Image"), System.Drawing.Image)
        Me.jp5_off.Location = New System.Drawing.Point(155, 227)
        Me.jp5_off.Name = "jp5_off"
        Me.jp5_off.Size = New System.Drawing.Size(15, 45)
        Me.jp5_off.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.jp5_off.TabIndex = 8
        Me.jp5_off.TabStop = False
        '
        'jp6_off
        '
        Me.jp6_off.Image = CType(resources.GetObject("jp6_off.Image"), System.Drawing.Image)
        Me.jp6_off.Location = New System.Drawing.Point(180, 227)
        Me.jp6_off.Name = "jp6_off"
        Me.jp6_off.Size = New System.Drawing.Size(15, 45)
        Me.jp6_off.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.jp6_off.TabIndex = 9
        Me.jp6_off.TabStop = False
        '
        'jp7_off
        '
        Me.jp7_off.Image = CType(resources.GetObject("jp7_off.Image"), System.Drawing.Image)
        Me.jp7_off.Location = New System.Drawing.Point(205, 227)
        Me.jp7_off.Name = "jp7_off"
        Me.jp7_off.Size = New System.Drawing.Size(15, 45)
        Me.jp7_off.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.jp7_off.TabIndex = 10
        Me.jp7_off.TabStop = False
        '
        'jp8_off
        '
        Me.jp8_off.Image = CType(resources.GetObject("jp8_off.Image"), System.Drawing.Image)
        Me.jp8_off.Location = New System.Drawing.Point(230, 227)
        Me.jp8_off.Name = "jp8_off"
        Me.jp8_off.Size = New System.Drawing.Size(15, 45)
        Me.jp8_off.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.jp8_off.TabIndex = 11
        Me.jp8_off.TabStop = False
        '
        'jp5_on
        '
        Me.jp5_on.Image = CType(resources.GetObject("jp5_on.Image"), System.Drawing.Image)
        Me.jp5_on.Location = New System.Drawing.Point(155, 242)
        Me.jp5_on.Name = "jp5_on"
        Me.jp5_on.Size = New System.Drawing.Size(15, 30)
        Me.jp5_on.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.jp5_on.TabIndex = 12
        Me.jp5_on.TabStop = False
        '
        'jp6_on
        '
        Me.jp6_on.Image = CType(resources.GetObject("jp6_on.Image"), System.Drawing.Image)
        Me.jp6_on.Location = New System.Drawing.Point(180, 242)
        Me.jp6_on.Name = "jp6_on"
        Me.jp6_on.Size = New System.Drawing.Size(15, 30)
        Me.jp6_on.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.jp6_on.TabIndex = 13
        Me.jp6_on.TabStop = False
        '
        'jp7_on
        '
        Me.jp7_on.Image = CType(resources.GetObject("jp7_on.Image"), System.Drawing.Image)
        Me.jp7_on.Location = New System.Drawing.Point(205, 242)
        Me.jp7_on.Name = "jp7_on"
        Me.jp7_on.Size = New System.Drawing.Size(15, 30)
        Me.jp7_on.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.jp7_on.TabIndex = 14
        Me.jp7_on.TabStop = False
        '
        'jp8_on
        '
        Me.jp8_on.Image = CType(resources.GetObject("jp8_on.Image"), System.Drawing.Image)
        Me.jp8_on.Location = New System.Drawing.Point(230, 242)
        Me.jp8_on.Name = "jp8_on"
        Me.jp8_on.Size = New System.Drawing.Size(15, 30)
        Me.jp8_on.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.jp8_on.TabIndex = 15
        Me.jp8_on.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(225, 278)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(25, 103)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 21
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(200, 278)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(25, 103)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 22
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(175, 278)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(25, 103)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 23
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(150, 278)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(25, 103)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 24
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(125, 278)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(25, 103)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 25
        Me.PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(100, 278)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(25, 103)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 26
        Me.PictureBox6.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(75, 278)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(25, 103)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 27
        Me.PictureBox7.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(50, 278)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(25, 103)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox8.TabIndex = 28
        Me.PictureBox8.TabStop = False
        '
        'SmartRS485Dbox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(301, 403)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.diagnostics)
        Me.Controls.Add(Me.LOOP_BACK)
        Me.Controls.Add(Me.INVERT_CTRL)
        Me.Controls.Add(Me.USE_CTRL)
        Me.Controls.Add(Me.Mode_group)
        Me.Controls.Add(Me.jp8_on)
        Me.Controls.Add(Me.jp7_on)
        Me.Controls.Add(Me.jp6_on)
        Me.Controls.Add(Me.jp5_on)
        Me.Controls.Add(Me.jp8_off)
        Me.Controls.Add(Me.jp7_off)
        Me.Controls.Add(Me.jp6_off)
        Me.Controls.Add(Me.jp5_off)
        Me.Controls.Add(Me.jp4_on)
        Me.Controls.Add(Me.jp4_off)
        Me.Controls.Add(Me.jp3_on)
        Me.Controls.Add(Me.jp3_off)
        Me.Controls.Add(Me.jp2_on)
        Me.Controls.Add(Me.jp2_off)
        Me.Controls.Add(Me.jp1_on)
        Me.Controls.Add(Me.jp1_off)
        Me.ForeColor = System.Drawing.Color.Black
        Me.Name = "SmartRS485Dbox"
        Me.Text = "Smart RS485 Dbox Tool"
        Me.Mode_group.ResumeLayout(False)
        Me.Mode_group.PerformLayout()
        CType(Me.jp1_off, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.jp1_on, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.jp2_off, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.jp2_on, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.jp3_off, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.jp3_on, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.jp4_off, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.jp4_on, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.jp5_off, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.jp6_off, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.jp7_off, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.jp8_off, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.jp5_on, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.jp6_on, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.jp7_on, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.jp8_on, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Mode_group As GroupBox
    Friend WithEvents PIE_MECHANICAL As RadioButton
    Friend WithEvents DONG_HWA As RadioButton
    Friend WithEvents TATSUNO As RadioButton
    Friend WithEvents PMC_DISPENSER As RadioButton
    Friend WithEvents BENNETT As RadioButton
    Friend WithEvents WAYNE_CAT As RadioButton
    Friend WithEvents Standard As RadioButton
    Friend WithEvents USE_CTRL As CheckBox
    Friend WithEvents INVERT_CTRL As CheckBox
    Friend WithEvents LOOP_BACK As CheckBox
    Friend WithEvents diagnostics As CheckBox
    Friend WithEvents jp1_off As PictureBox
    Friend WithEvents jp1_on As PictureBox
    Friend WithEvents jp2_off As PictureBox
    Friend WithEvents jp2_on As PictureBox
    Friend WithEvents jp3_off As PictureBox
    Friend WithEvents jp3_on As PictureBox
    Friend WithEvents jp4_off As PictureBox
    Friend WithEvents jp4_on As PictureBox
    Friend WithEvents jp5_off As PictureBox
    Friend WithEvents jp6_off As PictureBox
    Friend WithEvents jp7_off As PictureBox
    Friend WithEvents jp8_off As PictureBox
    Friend WithEvents jp5_on As PictureBox
    Friend WithEvents jp6_on As PictureBox
    Friend WithEvents jp7_on As PictureBox
    Friend WithEvents jp8_on As PictureBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents PictureBox5 As PictureBox
    Friend WithEvents PictureBox6 As PictureBox
    Friend WithEvents PictureBox7 As PictureBox
    Friend WithEvents PictureBox8 As PictureBox
End Class
