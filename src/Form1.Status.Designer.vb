Partial Class Form1
    Inherits System.Windows.Forms.Form



    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'lb_sgc_st3
        '
        Me.lb_sgc_st3.AutoSize = True
        Me.lb_sgc_st3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lb_sgc_st3.ForeColor = System.Drawing.Color.Black
        Me.lb_sgc_st3.Location = New System.Drawing.Point(136, 85)
        Me.lb_sgc_st3.Name = "lb_sgc_st3"
        Me.lb_sgc_st3.Size = New System.Drawing.Size(27, 19)
        Me.lb_sgc_st3.TabIndex = 44
        Me.lb_sgc_st3.Text = "°C"
        '
        'lb_sgc_st2
        '
        Me.lb_sgc_st2.AutoSize = True
        Me.lb_sgc_st2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lb_sgc_st2.ForeColor = System.Drawing.Color.Black
        Me.lb_sgc_st2.Location = New System.Drawing.Point(136, 57)
        Me.lb_sgc_st2.Name = "lb_sgc_st2"
        Me.lb_sgc_st2.Size = New System.Drawing.Size(27, 19)
        Me.lb_sgc_st2.TabIndex = 43
        Me.lb_sgc_st2.Text = "°C"
        '
        'lb_sgc_st1
        '
        Me.lb_sgc_st1.AutoSize = True
        Me.lb_sgc_st1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lb_sgc_st1.ForeColor = System.Drawing.Color.Black
        Me.lb_sgc_st1.Location = New System.Drawing.Point(136, 29)
        Me.lb_sgc_st1.Name = "lb_sgc_st1"
        Me.lb_sgc_st1.Size = New System.Drawing.Size(27, 19)
        Me.lb_sgc_st1.TabIndex = 42
        Me.lb_sgc_st1.Text = "°C"
        '
        'lb_t5z
        '
        Me.lb_t5z.AutoSize = True
        Me.lb_t5z.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lb_t5z.ForeColor = System.Drawing.Color.Black
        Me.lb_t5z.Location = New System.Drawing.Point(11, 141)
        Me.lb_t5z.Name = "lb_t5z"
        Me.lb_t5z.Size = New System.Drawing.Size(46, 19)
        Me.lb_t5z.TabIndex = 41
        Me.lb_t5z.Text = "T5s="
        '
        'lb_t4z
        '
        Me.lb_t4z.AutoSize = True
        Me.lb_t4z.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lb_t4z.ForeColor = System.Drawing.Color.Black
        Me.lb_t4z.Location = New System.Drawing.Point(11, 113)
        Me.lb_t4z.Name = "lb_t4z"
        Me.lb_t4z.Size = New System.Drawing.Size(46, 19)
        Me.lb_t4z.TabIndex = 40
        Me.lb_t4z.Text = "T4s="
        '
        'lb_t3z
        '
        Me.lb_t3z.AutoSize = True
        Me.lb_t3z.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lb_t3z.ForeColor = System.Drawing.Color.Black
        Me.lb_t3z.Location = New System.Drawing.Point(11, 85)
        Me.lb_t3z.Name = "lb_t3z"
        Me.lb_t3z.Size = New System.Drawing.Size(46, 19)
        Me.lb_t3z.TabIndex = 39
        Me.lb_t3z.Text = "T3s="
        '
        'lb_t2z
        '
        Me.lb_t2z.AutoSize = True
        Me.lb_t2z.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lb_t2z.ForeColor = System.Drawing.Color.Black
        Me.lb_t2z.Location = New System.Drawing.Point(11, 57)
        Me.lb_t2z.Name = "lb_t2z"
        Me.lb_t2z.Size = New System.Drawing.Size(46, 19)
        Me.lb_t2z.TabIndex = 38
        Me.lb_t2z.Text = "T2s="
        '
        'lb_t1z
        '
        Me.lb_t1z.AutoSize = True
        Me.lb_t1z.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lb_t1z.ForeColor = System.Drawing.Color.Black
        Me.lb_t1z.Location = New System.Drawing.Point(11, 29)
        Me.lb_t1z.Name = "lb_t1z"
        Me.lb_t1z.Size = New System.Drawing.Size(46, 19)
        Me.lb_t1z.TabIndex = 37
        Me.lb_t1z.Text = "T1s="
        '
        'num_sgc_t5
        '
        Me.num_sgc_t5.BackColor = System.Drawing.Color.Gainsboro
        Me.num_sgc_t5.DecimalPlaces = 1
        Me.num_sgc_t5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.num_sgc_t5.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.num_sgc_t5.Location = New System.Drawing.Point(59, 138)
        Me.num_sgc_t5.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.num_sgc_t5.Name = "num_sgc_t5"
        Me.num_sgc_t5.Size = New System.Drawing.Size(72, 26)
        Me.num_sgc_t5.TabIndex = 36
        Me.num_sgc_t5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.num_sgc_t5.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'num_sgc_t4
        '
        Me.num_sgc_t4.BackColor = System.Drawing.Color.Gainsboro
        Me.num_sgc_t4.DecimalPlaces = 1
        Me.num_sgc_t4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.num_sgc_t4.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.num_sgc_t4.Location = New System.Drawing.Point(59, 110)
        Me.num_sgc_t4.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.num_sgc_t4.Name = "num_sgc_t4"
        Me.num_sgc_t4.Size = New System.Drawing.Size(72, 26)
        Me.num_sgc_t4.TabIndex = 35
        Me.num_sgc_t4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.num_sgc_t4.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'num_sgc_t3
        '
        Me.num_sgc_t3.BackColor = System.Drawing.Color.Gainsboro
        Me.num_sgc_t3.DecimalPlaces = 1
        Me.num_sgc_t3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.num_sgc_t3.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.num_sgc_t3.Location = New System.Drawing.Point(59, 82)
        Me.num_sgc_t3.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.num_sgc_t3.Name = "num_sgc_t3"
        Me.num_sgc_t3.Size = New System.Drawing.Size(72, 26)
        Me.num_sgc_t3.TabIndex = 34
        Me.num_sgc_t3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.num_sgc_t3.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'num_sgc_t2
        '
        Me.num_sgc_t2.BackColor = System.Drawing.Color.Gainsboro
        Me.num_sgc_t2.DecimalPlaces = 1
        Me.num_sgc_t2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.num_sgc_t2.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.num_sgc_t2.Location = New System.Drawing.Point(59, 54)
        Me.num_sgc_t2.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.num_sgc_t2.Name = "num_sgc_t2"
        Me.num_sgc_t2.Size = New System.Drawing.Size(72, 26)
        Me.num_sgc_t2.TabIndex = 32
        Me.num_sgc_t2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.num_sgc_t2.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'num_sgc_t1
        '
        Me.num_sgc_t1.BackColor = System.Drawing.Color.Gainsboro
        Me.num_sgc_t1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.num_sgc_t1.DecimalPlaces = 1
        Me.num_sgc_t1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.num_sgc_t1.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.num_sgc_t1.Location = New System.Drawing.Point(59, 26)
        Me.num_sgc_t1.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.num_sgc_t1.Name = "num_sgc_t1"
        Me.num_sgc_t1.Size = New System.Drawing.Size(72, 26)
        Me.num_sgc_t1.TabIndex = 31
        Me.num_sgc_t1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.num_sgc_t1.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'pn_berivpisi
        '
        Me.pn_berivpisi.Controls.Add(Me.btn_beri_status)
        Me.pn_berivpisi.Controls.Add(Me.cmd_vpisi_status)
        Me.pn_berivpisi.Enabled = False
        Me.pn_berivpisi.Location = New System.Drawing.Point(493, 394)
        Me.pn_berivpisi.Name = "pn_berivpisi"
        Me.pn_berivpisi.Size = New System.Drawing.Size(145, 75)
        Me.pn_berivpisi.TabIndex = 52
        '
        'btn_beri_status
        '
        Me.btn_beri_status.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_beri_status.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_beri_status.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btn_beri_status.ImageIndex = 20
        Me.btn_beri_status.Location = New System.Drawing.Point(2, 4)
        Me.btn_beri_status.Name = "btn_beri_status"
        Me.btn_beri_status.Size = New System.Drawing.Size(139, 30)
        Me.btn_beri_status.TabIndex = 7
        Me.btn_beri_status.Text = "Beri"
        Me.ToolTip1.SetToolTip(Me.btn_beri_status, "Branje osnovnih nastavitev iz regulatorja.")
        Me.btn_beri_status.UseVisualStyleBackColor = True
        '
        'cmd_vpisi_status
        '
        Me.cmd_vpisi_status.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.cmd_vpisi_status.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmd_vpisi_status.Enabled = False
        Me.cmd_vpisi_status.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.cmd_vpisi_status.ForeColor = System.Drawing.Color.Black
        Me.cmd_vpisi_status.ImageIndex = 22
        Me.cmd_vpisi_status.Location = New System.Drawing.Point(2, 40)
        Me.cmd_vpisi_status.Name = "cmd_vpisi_status"
        Me.cmd_vpisi_status.Size = New System.Drawing.Size(139, 30)
        Me.cmd_vpisi_status.TabIndex = 51
        Me.cmd_vpisi_status.Text = "Vpiši"
        Me.ToolTip1.SetToolTip(Me.cmd_vpisi_status, "Vpis osnovnih nastavitev v regulator")
        Me.cmd_vpisi_status.UseVisualStyleBackColor = True
        '
        'gr_svoda
        '
        Me.gr_svoda.BackColor = System.Drawing.SystemColors.ControlLight
        Me.gr_svoda.Controls.Add(Me.gr_sv_dodatnaf)
        Me.gr_svoda.Controls.Add(Me.gr_sv_casprogram)
        Me.gr_svoda.Controls.Add(Me.gr_sv_pipica)
        Me.gr_svoda.Controls.Add(Me.cmd_vpisi_sv)
        Me.gr_svoda.Controls.Add(Me.gr_sv_rezim)
        Me.gr_svoda.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.gr_svoda.ForeColor = System.Drawing.Color.DarkBlue
        Me.gr_svoda.Location = New System.Drawing.Point(5, 260)
        Me.gr_svoda.Name = "gr_svoda"
        Me.gr_svoda.Size = New System.Drawing.Size(480, 209)
        Me.gr_svoda.TabIndex = 12
        Me.gr_svoda.TabStop = False
        Me.gr_svoda.Text = "Sanitarna voda"
        Me.gr_svoda.UseCompatibleTextRendering = True
        Me.gr_svoda.Visible = False
        '
        'gr_sv_dodatnaf
        '
        Me.gr_sv_dodatnaf.Controls.Add(Me.rb_sv_1x)
        Me.gr_sv_dodatnaf.Controls.Add(Me.rb_sv_1xoff)
        Me.gr_sv_dodatnaf.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.gr_sv_dodatnaf.Location = New System.Drawing.Point(193, 126)
        Me.gr_sv_dodatnaf.Name = "gr_sv_dodatnaf"
        Me.gr_sv_dodatnaf.Size = New System.Drawing.Size(140, 73)
        Me.gr_sv_dodatnaf.TabIndex = 42
        Me.gr_sv_dodatnaf.TabStop = False
        Me.gr_sv_dodatnaf.Text = "Uporabniške funkcije"
        '
        'rb_sv_1x
        '
        Me.rb_sv_1x.Appearance = System.Windows.Forms.Appearance.Button
        Me.rb_sv_1x.BackColor = System.Drawing.SystemColors.ControlLight
        Me.rb_sv_1x.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.rb_sv_1x.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rb_sv_1x.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.ControlDark
        Me.rb_sv_1x.ImageIndex = 12
        Me.rb_sv_1x.ImageList = Me.ImageList1
        Me.rb_sv_1x.Location = New System.Drawing.Point(18, 23)
        Me.rb_sv_1x.Name = "rb_sv_1x"
        Me.rb_sv_1x.Size = New System.Drawing.Size(40, 40)
        Me.rb_sv_1x.TabIndex = 5
        Me.rb_sv_1x.TabStop = True
        Me.ToolTip1.SetToolTip(Me.rb_sv_1x, "Vklop party funkcije")
        Me.rb_sv_1x.UseVisualStyleBackColor = True
        '
        'rb_sv_1xoff
        '
        Me.rb_sv_1xoff.Appearance = System.Windows.Forms.Appearance.Button
        Me.rb_sv_1xoff.BackColor = System.Drawing.SystemColors.ControlLight
        Me.rb_sv_1xoff.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rb_sv_1xoff.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.ControlDark
        Me.rb_sv_1xoff.ImageIndex = 7
        Me.rb_sv_1xoff.ImageList = Me.ImageList1
        Me.rb_sv_1xoff.Location = New System.Drawing.Point(58, 23)
        Me.rb_sv_1xoff.Name = "rb_sv_1xoff"
        Me.rb_sv_1xoff.Size = New System.Drawing.Size(40, 40)
        Me.rb_sv_1xoff.TabIndex = 4
        Me.rb_sv_1xoff.TabStop = True
        Me.ToolTip1.SetToolTip(Me.rb_sv_1xoff, "Izklop dodatne funkcije")
        Me.rb_sv_1xoff.UseVisualStyleBackColor = True
        '
        'gr_sv_casprogram
        '
        Me.gr_sv_casprogram.Controls.Add(Me.rb_sv_p1)
        Me.gr_sv_casprogram.Controls.Add(Me.rb_sv_p2)
        Me.gr_sv_casprogram.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.gr_sv_casprogram.Location = New System.Drawing.Point(193, 37)
        Me.gr_sv_casprogram.Name = "gr_sv_casprogram"
        Me.gr_sv_casprogram.Size = New System.Drawing.Size(140, 73)
        Me.gr_sv_casprogram.TabIndex = 41
        Me.gr_sv_casprogram.TabStop = False
        Me.gr_sv_casprogram.Text = "Časovni programi"
        '
        'rb_sv_p1
        '
        Me.rb_sv_p1.Appearance = System.Windows.Forms.Appearance.Button
        Me.rb_sv_p1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rb_sv_p1.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.ControlDark
        Me.rb_sv_p1.ImageIndex = 9
        Me.rb_sv_p1.ImageList = Me.ImageList1
        Me.rb_sv_p1.Location = New System.Drawing.Point(19, 23)
        Me.rb_sv_p1.Name = "rb_sv_p1"
        Me.rb_sv_p1.Size = New System.Drawing.Size(40, 40)
        Me.rb_sv_p1.TabIndex = 3
        Me.rb_sv_p1.TabStop = True
        Me.ToolTip1.SetToolTip(Me.rb_sv_p1, "Levi klik za izbiro časovnega programa," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "desni klik za urejanje č" & _
        "asovnega programa.")
        Me.rb_sv_p1.UseVisualStyleBackColor = True
        '
        'rb_sv_p2
        '
        Me.rb_sv_p2.Appearance = System.Windows.Forms.Appearance.Button
        Me.rb_sv_p2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rb_sv_p2.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.ControlDark
        Me.rb_sv_p2.ImageIndex = 10
        Me.rb_sv_p2.ImageList = Me.ImageList1
        Me.rb_sv_p2.Location = New System.Drawing.Point(59, 23)
        Me.rb_sv_p2.Name = "rb_sv_p2"
        Me.rb_sv_p2.Size = New System.Drawing.Size(40, 40)
        Me.rb_sv_p2.TabIndex = 4
        Me.rb_sv_p2.TabStop = True
        Me.ToolTip1.SetToolTip(Me.rb_sv_p2, "Levi klik za izbiro časovnega programa," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "desni klik za urejanje č" & _
        "asovnega programa.")
        Me.rb_sv_p2.UseVisualStyleBackColor = True
        '
        'gr_sv_pipica
        '
        Me.gr_sv_pipica.Controls.Add(Me.PictureBox2)
        Me.gr_sv_pipica.Controls.Add(Me.lb_st5)
        Me.gr_sv_pipica.Controls.Add(Me.num_sv)
        Me.gr_sv_pipica.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.gr_sv_pipica.Location = New System.Drawing.Point(20, 124)
        Me.gr_sv_pipica.Name = "gr_sv_pipica"
        Me.gr_sv_pipica.Size = New System.Drawing.Size(148, 73)
        Me.gr_sv_pipica.TabIndex = 40
        Me.gr_sv_pipica.TabStop = False
        Me.gr_sv_pipica.Text = "Temperatura"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.voda
        Me.PictureBox2.Location = New System.Drawing.Point(10, 27)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 39
        Me.PictureBox2.TabStop = False
        '
        'lb_st5
        '
        Me.lb_st5.AutoSize = True
        Me.lb_st5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lb_st5.ForeColor = System.Drawing.Color.Black
        Me.lb_st5.Location = New System.Drawing.Point(110, 31)
        Me.lb_st5.Name = "lb_st5"
        Me.lb_st5.Size = New System.Drawing.Size(27, 19)
        Me.lb_st5.TabIndex = 38
        Me.lb_st5.Text = "°C"
        '
        'num_sv
        '
        Me.num_sv.BackColor = System.Drawing.Color.LightGray
        Me.num_sv.DecimalPlaces = 1
        Me.num_sv.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.num_sv.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.num_sv.Location = New System.Drawing.Point(38, 27)
        Me.num_sv.Maximum = New Decimal(New Integer() {80, 0, 0, 0})
        Me.num_sv.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.num_sv.Name = "num_sv"
        Me.num_sv.Size = New System.Drawing.Size(72, 26)
        Me.num_sv.TabIndex = 31
        Me.num_sv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.num_sv.Value = New Decimal(New Integer() {55, 0, 0, 0})
        '
        'cmd_vpisi_sv
        '
        Me.cmd_vpisi_sv.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmd_vpisi_sv.ForeColor = System.Drawing.Color.Black
        Me.cmd_vpisi_sv.Location = New System.Drawing.Point(390, 165)
        Me.cmd_vpisi_sv.Name = "cmd_vpisi_sv"
        Me.cmd_vpisi_sv.Size = New System.Drawing.Size(69, 24)
        Me.cmd_vpisi_sv.TabIndex = 3
        Me.cmd_vpisi_sv.Text = "Vpiši"
        Me.cmd_vpisi_sv.UseVisualStyleBackColor = True
        Me.cmd_vpisi_sv.Visible = False
        '
        'gr_sv_rezim
        '
        Me.gr_sv_rezim.Controls.Add(Me.rb_sv_off)
        Me.gr_sv_rezim.Controls.Add(Me.rb_sv_on)
        Me.gr_sv_rezim.Controls.Add(Me.rb_sv_ura)
        Me.gr_sv_rezim.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.gr_sv_rezim.Location = New System.Drawing.Point(20, 37)
        Me.gr_sv_rezim.Name = "gr_sv_rezim"
        Me.gr_sv_rezim.Size = New System.Drawing.Size(153, 73)
        Me.gr_sv_rezim.TabIndex = 2
        Me.gr_sv_rezim.TabStop = False
        Me.gr_sv_rezim.Text = "Način delovanja"
        '
        'rb_sv_off
        '
        Me.rb_sv_off.Appearance = System.Windows.Forms.Appearance.Button
        Me.rb_sv_off.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rb_sv_off.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.ControlDark
        Me.rb_sv_off.ImageIndex = 3
        Me.rb_sv_off.ImageList = Me.ImageList1
        Me.rb_sv_off.Location = New System.Drawing.Point(98, 23)
        Me.rb_sv_off.Name = "rb_sv_off"
        Me.rb_sv_off.Size = New System.Drawing.Size(40, 40)
        Me.rb_sv_off.TabIndex = 3
        Me.rb_sv_off.TabStop = True
        Me.rb_sv_off.UseVisualStyleBackColor = True
        '
        'rb_sv_on
        '
        Me.rb_sv_on.Appearance = System.Windows.Forms.Appearance.Button
        Me.rb_sv_on.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rb_sv_on.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.ControlDark
        Me.rb_sv_on.ImageIndex = 8
        Me.rb_sv_on.ImageList = Me.ImageList1
        Me.rb_sv_on.Location = New System.Drawing.Point(58, 23)
        Me.rb_sv_on.Name = "rb_sv_on"
        Me.rb_sv_on.Size = New System.Drawing.Size(40, 40)
        Me.rb_sv_on.TabIndex = 2
        Me.rb_sv_on.TabStop = True
        Me.rb_sv_on.UseVisualStyleBackColor = True
        '
        'rb_sv_ura
        '
        Me.rb_sv_ura.Appearance = System.Windows.Forms.Appearance.Button
        Me.rb_sv_ura.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.rb_sv_ura.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rb_sv_ura.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.ControlDark
        Me.rb_sv_ura.ImageIndex = 0
        Me.rb_sv_ura.ImageList = Me.ImageList1
        Me.rb_sv_ura.Location = New System.Drawing.Point(18, 23)
        Me.rb_sv_ura.Name = "rb_sv_ura"
        Me.rb_sv_ura.Size = New System.Drawing.Size(40, 40)
        Me.rb_sv_ura.TabIndex = 1
        Me.rb_sv_ura.TabStop = True
        Me.rb_sv_ura.UseVisualStyleBackColor = True
        '
        'gr_krog2
        '
        Me.gr_krog2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.gr_krog2.Controls.Add(Me.gr_k2_dodatnaf)
        Me.gr_krog2.Controls.Add(Me.gr_k2_sonceluna)
        Me.gr_krog2.Controls.Add(Me.gr_k2_casprogram)
        Me.gr_krog2.Controls.Add(Me.cmd_vpisi_krog2)
        Me.gr_krog2.Controls.Add(Me.gr_k2_rezim)
        Me.gr_krog2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.gr_krog2.ForeColor = System.Drawing.Color.DarkBlue
        Me.gr_krog2.Location = New System.Drawing.Point(490, 14)
        Me.gr_krog2.Name = "gr_krog2"
        Me.gr_krog2.Size = New System.Drawing.Size(480, 240)
        Me.gr_krog2.TabIndex = 11
        Me.gr_krog2.TabStop = False
        Me.gr_krog2.Text = "Krog 2"
        Me.gr_krog2.UseCompatibleTextRendering = True
        Me.gr_krog2.Visible = False
        '
        'gr_k2_dodatnaf
        '
        Me.gr_k2_dodatnaf.Controls.Add(Me.rb_k2_pocitnice)
        Me.gr_k2_dodatnaf.Controls.Add(Me.rb_k2_eco)
        Me.gr_k2_dodatnaf.Controls.Add(Me.rb_k2_party)
        Me.gr_k2_dodatnaf.Controls.Add(Me.rb_k2_dodatnaoff)
        Me.gr_k2_dodatnaf.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.gr_k2_dodatnaf.Location = New System.Drawing.Point(239, 124)
        Me.gr_k2_dodatnaf.Name = "gr_k2_dodatnaf"
        Me.gr_k2_dodatnaf.Size = New System.Drawing.Size(197, 73)
        Me.gr_k2_dodatnaf.TabIndex = 42
        Me.gr_k2_dodatnaf.TabStop = False
        Me.gr_k2_dodatnaf.Text = "Uporabniške funkcije"
        '
        'rb_k2_pocitnice
        '
        Me.rb_k2_pocitnice.Appearance = System.Windows.Forms.Appearance.Button
        Me.rb_k2_pocitnice.BackColor = System.Drawing.SystemColors.ControlLight
        Me.rb_k2_pocitnice.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rb_k2_pocitnice.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rb_k2_pocitnice.FlatAppearance.CheckedBackColor = System.Drawing.Color.Silver
        Me.rb_k2_pocitnice.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Window
        Me.rb_k2_pocitnice.ImageIndex = 6
        Me.rb_k2_pocitnice.ImageList = Me.ImageList1
        Me.rb_k2_pocitnice.Location = New System.Drawing.Point(98, 23)
        Me.rb_k2_pocitnice.Name = "rb_k2_pocitnice"
        Me.rb_k2_pocitnice.Size = New System.Drawing.Size(40, 40)
        Me.rb_k2_pocitnice.TabIndex = 7
        Me.rb_k2_pocitnice.TabStop = True
        Me.ToolTip1.SetToolTip(Me.rb_k2_pocitnice, "Vklop počitniškega režima")
        Me.rb_k2_pocitnice.UseVisualStyleBackColor = True
        '
        'rb_k2_eco
        '
        Me.rb_k2_eco.Appearance = System.Windows.Forms.Appearance.Button
        Me.rb_k2_eco.BackColor = System.Drawing.SystemColors.ControlLight
        Me.rb_k2_eco.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rb_k2_eco.FlatAppearance.CheckedBackColor = System.Drawing.Color.Silver
        Me.rb_k2_eco.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Window
        Me.rb_k2_eco.ImageIndex = 5
        Me.rb_k2_eco.ImageList = Me.ImageList1
        Me.rb_k2_eco.Location = New System.Drawing.Point(58, 23)
        Me.rb_k2_eco.Name = "rb_k2_eco"
        Me.rb_k2_eco.Size = New System.Drawing.Size(40, 40)
        Me.rb_k2_eco.TabIndex = 6
        Me.rb_k2_eco.TabStop = True
        Me.ToolTip1.SetToolTip(Me.rb_k2_eco, "Vklop eco funkcije")
        Me.rb_k2_eco.UseVisualStyleBackColor = True
        '
        'rb_k2_party
        '
        Me.rb_k2_party.Appearance = System.Windows.Forms.Appearance.Button
        Me.rb_k2_party.BackColor = System.Drawing.SystemColors.ControlLight
        Me.rb_k2_party.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.rb_k2_party.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rb_k2_party.FlatAppearance.CheckedBackColor = System.Drawing.Color.Silver
        Me.rb_k2_party.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Window
        Me.rb_k2_party.ImageIndex = 4
        Me.rb_k2_party.ImageList = Me.ImageList1
        Me.rb_k2_party.Location = New System.Drawing.Point(18, 23)
        Me.rb_k2_party.Name = "rb_k2_party"
        Me.rb_k2_party.Size = New System.Drawing.Size(40, 40)
        Me.rb_k2_party.TabIndex = 5
        Me.rb_k2_party.TabStop = True
        Me.ToolTip1.SetToolTip(Me.rb_k2_party, "Vklop party funkcije")
        Me.rb_k2_party.UseVisualStyleBackColor = True
        '
        'rb_k2_dodatnaoff
        '
        Me.rb_k2_dodatnaoff.Appearance = System.Windows.Forms.Appearance.Button
        Me.rb_k2_dodatnaoff.BackColor = System.Drawing.SystemColors.ControlLight
        Me.rb_k2_dodatnaoff.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rb_k2_dodatnaoff.FlatAppearance.CheckedBackColor = System.Drawing.Color.Silver
        Me.rb_k2_dodatnaoff.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Window
        Me.rb_k2_dodatnaoff.ImageIndex = 7
        Me.rb_k2_dodatnaoff.ImageList = Me.ImageList1
        Me.rb_k2_dodatnaoff.Location = New System.Drawing.Point(138, 23)
        Me.rb_k2_dodatnaoff.Name = "rb_k2_dodatnaoff"
        Me.rb_k2_dodatnaoff.Size = New System.Drawing.Size(40, 40)
        Me.rb_k2_dodatnaoff.TabIndex = 4
        Me.rb_k2_dodatnaoff.TabStop = True
        Me.ToolTip1.SetToolTip(Me.rb_k2_dodatnaoff, "Izklop dodatne funkcije")
        Me.rb_k2_dodatnaoff.UseVisualStyleBackColor = True
        '
        'gr_k2_sonceluna
        '
        Me.gr_k2_sonceluna.Controls.Add(Me.pb_luna2)
        Me.gr_k2_sonceluna.Controls.Add(Me.pb_sonce2)
        Me.gr_k2_sonceluna.Controls.Add(Me.lb_st4)
        Me.gr_k2_sonceluna.Controls.Add(Me.num_sonce2)
        Me.gr_k2_sonceluna.Controls.Add(Me.num_luna2)
        Me.gr_k2_sonceluna.Controls.Add(Me.lb_st3)
        Me.gr_k2_sonceluna.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.gr_k2_sonceluna.Location = New System.Drawing.Point(20, 124)
        Me.gr_k2_sonceluna.Name = "gr_k2_sonceluna"
        Me.gr_k2_sonceluna.Size = New System.Drawing.Size(148, 87)
        Me.gr_k2_sonceluna.TabIndex = 41
        Me.gr_k2_sonceluna.TabStop = False
        Me.gr_k2_sonceluna.Text = "Temperature"
        '
        'pb_luna2
        '
        Me.pb_luna2.Image = My.Resources.Resources.luna
        Me.pb_luna2.Location = New System.Drawing.Point(10, 55)
        Me.pb_luna2.Name = "pb_luna2"
        Me.pb_luna2.Size = New System.Drawing.Size(24, 24)
        Me.pb_luna2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb_luna2.TabIndex = 37
        Me.pb_luna2.TabStop = False
        '
        'pb_sonce2
        '
        Me.pb_sonce2.Image = My.Resources.Resources.sonce
        Me.pb_sonce2.Location = New System.Drawing.Point(10, 23)
        Me.pb_sonce2.Name = "pb_sonce2"
        Me.pb_sonce2.Size = New System.Drawing.Size(24, 24)
        Me.pb_sonce2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb_sonce2.TabIndex = 36
        Me.pb_sonce2.TabStop = False
        '
        'lb_st4
        '
        Me.lb_st4.AutoSize = True
        Me.lb_st4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lb_st4.ForeColor = System.Drawing.Color.Black
        Me.lb_st4.Location = New System.Drawing.Point(110, 56)
        Me.lb_st4.Name = "lb_st4"
        Me.lb_st4.Size = New System.Drawing.Size(27, 19)
        Me.lb_st4.TabIndex = 37
        Me.lb_st4.Text = "°C"
        '
        'num_sonce2
        '
        Me.num_sonce2.BackColor = System.Drawing.Color.Gainsboro
        Me.num_sonce2.DecimalPlaces = 1
        Me.num_sonce2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.num_sonce2.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.num_sonce2.Location = New System.Drawing.Point(38, 23)
        Me.num_sonce2.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.num_sonce2.Minimum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.num_sonce2.Name = "num_sonce2"
        Me.num_sonce2.Size = New System.Drawing.Size(72, 26)
        Me.num_sonce2.TabIndex = 31
        Me.num_sonce2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.num_sonce2, "Nastavitev dnevne temperature")
        Me.num_sonce2.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'num_luna2
        '
        Me.num_luna2.BackColor = System.Drawing.Color.Gainsboro
        Me.num_luna2.DecimalPlaces = 1
        Me.num_luna2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.num_luna2.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.num_luna2.Location = New System.Drawing.Point(38, 54)
        Me.num_luna2.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.num_luna2.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.num_luna2.Name = "num_luna2"
        Me.num_luna2.Size = New System.Drawing.Size(72, 26)
        Me.num_luna2.TabIndex = 32
        Me.num_luna2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.num_luna2, "Nastavitev nočne temperature")
        Me.num_luna2.Value = New Decimal(New Integer() {18, 0, 0, 0})
        '
        'lb_st3
        '
        Me.lb_st3.AutoSize = True
        Me.lb_st3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lb_st3.ForeColor = System.Drawing.Color.Black
        Me.lb_st3.Location = New System.Drawing.Point(110, 25)
        Me.lb_st3.Name = "lb_st3"
        Me.lb_st3.Size = New System.Drawing.Size(27, 19)
        Me.lb_st3.TabIndex = 36
        Me.lb_st3.Text = "°C"
        '
        'gr_k2_casprogram
        '
        Me.gr_k2_casprogram.Controls.Add(Me.rb_k2_p1)
        Me.gr_k2_casprogram.Controls.Add(Me.rb_k2_p2)
        Me.gr_k2_casprogram.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.gr_k2_casprogram.Location = New System.Drawing.Point(239, 38)
        Me.gr_k2_casprogram.Name = "gr_k2_casprogram"
        Me.gr_k2_casprogram.Size = New System.Drawing.Size(140, 73)
        Me.gr_k2_casprogram.TabIndex = 40
        Me.gr_k2_casprogram.TabStop = False
        Me.gr_k2_casprogram.Text = "Časovni programi"
        '
        'rb_k2_p1
        '
        Me.rb_k2_p1.Appearance = System.Windows.Forms.Appearance.Button
        Me.rb_k2_p1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.rb_k2_p1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rb_k2_p1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Silver
        Me.rb_k2_p1.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Window
        Me.rb_k2_p1.ImageIndex = 9
        Me.rb_k2_p1.ImageList = Me.ImageList1
        Me.rb_k2_p1.Location = New System.Drawing.Point(19, 23)
        Me.rb_k2_p1.Name = "rb_k2_p1"
        Me.rb_k2_p1.Size = New System.Drawing.Size(40, 40)
        Me.rb_k2_p1.TabIndex = 3
        Me.rb_k2_p1.TabStop = True
        Me.ToolTip1.SetToolTip(Me.rb_k2_p1, "Levi klik za izbiro časovnega programa," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "desni klik za urejanje č" & _
        "asovnega programa.")
        Me.rb_k2_p1.UseVisualStyleBackColor = True
        '
        'rb_k2_p2
        '
        Me.rb_k2_p2.Appearance = System.Windows.Forms.Appearance.Button
        Me.rb_k2_p2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.rb_k2_p2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rb_k2_p2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Silver
        Me.rb_k2_p2.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Window
        Me.rb_k2_p2.ImageIndex = 10
        Me.rb_k2_p2.ImageList = Me.ImageList1
        Me.rb_k2_p2.Location = New System.Drawing.Point(59, 23)
        Me.rb_k2_p2.Name = "rb_k2_p2"
        Me.rb_k2_p2.Size = New System.Drawing.Size(40, 40)
        Me.rb_k2_p2.TabIndex = 4
        Me.rb_k2_p2.TabStop = True
        Me.ToolTip1.SetToolTip(Me.rb_k2_p2, "Levi klik za izbiro časovnega programa," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "desni klik za urejanje č" & _
        "asovnega programa.")
        Me.rb_k2_p2.UseVisualStyleBackColor = True
        '
        'cmd_vpisi_krog2
        '
        Me.cmd_vpisi_krog2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmd_vpisi_krog2.ForeColor = System.Drawing.Color.Black
        Me.cmd_vpisi_krog2.Location = New System.Drawing.Point(396, 38)
        Me.cmd_vpisi_krog2.Name = "cmd_vpisi_krog2"
        Me.cmd_vpisi_krog2.Size = New System.Drawing.Size(69, 24)
        Me.cmd_vpisi_krog2.TabIndex = 3
        Me.cmd_vpisi_krog2.Text = "Vpiši"
        Me.cmd_vpisi_krog2.UseVisualStyleBackColor = True
        Me.cmd_vpisi_krog2.Visible = False
        '
        'gr_k2_rezim
        '
        Me.gr_k2_rezim.Controls.Add(Me.rb_k2_luna)
        Me.gr_k2_rezim.Controls.Add(Me.rb_k2_sonce)
        Me.gr_k2_rezim.Controls.Add(Me.rb_k2_ura)
        Me.gr_k2_rezim.Controls.Add(Me.rb_k2_izklop)
        Me.gr_k2_rezim.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.gr_k2_rezim.Location = New System.Drawing.Point(20, 38)
        Me.gr_k2_rezim.Name = "gr_k2_rezim"
        Me.gr_k2_rezim.Size = New System.Drawing.Size(198, 73)
        Me.gr_k2_rezim.TabIndex = 2
        Me.gr_k2_rezim.TabStop = False
        Me.gr_k2_rezim.Text = "Način delovanja"
        '
        'rb_k2_luna
        '
        Me.rb_k2_luna.Appearance = System.Windows.Forms.Appearance.Button
        Me.rb_k2_luna.BackColor = System.Drawing.SystemColors.ControlLight
        Me.rb_k2_luna.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rb_k2_luna.FlatAppearance.CheckedBackColor = System.Drawing.Color.Silver
        Me.rb_k2_luna.ImageIndex = 2
        Me.rb_k2_luna.ImageList = Me.ImageList1
        Me.rb_k2_luna.Location = New System.Drawing.Point(98, 23)
        Me.rb_k2_luna.Name = "rb_k2_luna"
        Me.rb_k2_luna.Size = New System.Drawing.Size(40, 40)
        Me.rb_k2_luna.TabIndex = 3
        Me.rb_k2_luna.TabStop = True
        Me.rb_k2_luna.UseVisualStyleBackColor = True
        '
        'rb_k2_sonce
        '
        Me.rb_k2_sonce.Appearance = System.Windows.Forms.Appearance.Button
        Me.rb_k2_sonce.BackColor = System.Drawing.SystemColors.ControlLight
        Me.rb_k2_sonce.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rb_k2_sonce.FlatAppearance.CheckedBackColor = System.Drawing.Color.Silver
        Me.rb_k2_sonce.ImageIndex = 1
        Me.rb_k2_sonce.ImageList = Me.ImageList1
        Me.rb_k2_sonce.Location = New System.Drawing.Point(58, 23)
        Me.rb_k2_sonce.Name = "rb_k2_sonce"
        Me.rb_k2_sonce.Size = New System.Drawing.Size(40, 40)
        Me.rb_k2_sonce.TabIndex = 2
        Me.rb_k2_sonce.TabStop = True
        Me.rb_k2_sonce.UseVisualStyleBackColor = True
        '
        'rb_k2_ura
        '
        Me.rb_k2_ura.Appearance = System.Windows.Forms.Appearance.Button
        Me.rb_k2_ura.BackColor = System.Drawing.SystemColors.ControlLight
        Me.rb_k2_ura.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.rb_k2_ura.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rb_k2_ura.FlatAppearance.CheckedBackColor = System.Drawing.Color.Silver
        Me.rb_k2_ura.ImageIndex = 0
        Me.rb_k2_ura.ImageList = Me.ImageList1
        Me.rb_k2_ura.Location = New System.Drawing.Point(18, 23)
        Me.rb_k2_ura.Name = "rb_k2_ura"
        Me.rb_k2_ura.Size = New System.Drawing.Size(40, 40)
        Me.rb_k2_ura.TabIndex = 1
        Me.rb_k2_ura.TabStop = True
        Me.rb_k2_ura.UseVisualStyleBackColor = True
        '
        'rb_k2_izklop
        '
        Me.rb_k2_izklop.Appearance = System.Windows.Forms.Appearance.Button
        Me.rb_k2_izklop.BackColor = System.Drawing.SystemColors.ControlLight
        Me.rb_k2_izklop.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rb_k2_izklop.FlatAppearance.CheckedBackColor = System.Drawing.Color.Silver
        Me.rb_k2_izklop.ImageIndex = 3
        Me.rb_k2_izklop.ImageList = Me.ImageList1
        Me.rb_k2_izklop.Location = New System.Drawing.Point(138, 23)
        Me.rb_k2_izklop.Name = "rb_k2_izklop"
        Me.rb_k2_izklop.Size = New System.Drawing.Size(40, 40)
        Me.rb_k2_izklop.TabIndex = 0
        Me.rb_k2_izklop.TabStop = True
        Me.rb_k2_izklop.UseVisualStyleBackColor = True
        '
        'gr_krog1
        '
        Me.gr_krog1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.gr_krog1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.gr_krog1.Controls.Add(Me.gr_k1_dodatnaf)
        Me.gr_krog1.Controls.Add(Me.gr_k1_casprogram)
        Me.gr_krog1.Controls.Add(Me.gr_k1_sonceluna)
        Me.gr_krog1.Controls.Add(Me.cmd_vpisi_krog1)
        Me.gr_krog1.Controls.Add(Me.gr_k1_rezim)
        Me.gr_krog1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.gr_krog1.ForeColor = System.Drawing.Color.DarkBlue
        Me.gr_krog1.Location = New System.Drawing.Point(5, 14)
        Me.gr_krog1.Name = "gr_krog1"
        Me.gr_krog1.Size = New System.Drawing.Size(480, 240)
        Me.gr_krog1.TabIndex = 10
        Me.gr_krog1.TabStop = False
        Me.gr_krog1.Text = "Krog 1"
        Me.gr_krog1.UseCompatibleTextRendering = True
        Me.gr_krog1.Visible = False
        '
        'gr_k1_dodatnaf
        '
        Me.gr_k1_dodatnaf.Controls.Add(Me.rb_k1_pocitnice)
        Me.gr_k1_dodatnaf.Controls.Add(Me.rb_k1_eco)
        Me.gr_k1_dodatnaf.Controls.Add(Me.rb_k1_party)
        Me.gr_k1_dodatnaf.Controls.Add(Me.rb_k1_dodatnaoff)
        Me.gr_k1_dodatnaf.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.gr_k1_dodatnaf.Location = New System.Drawing.Point(239, 124)
        Me.gr_k1_dodatnaf.Name = "gr_k1_dodatnaf"
        Me.gr_k1_dodatnaf.Size = New System.Drawing.Size(197, 73)
        Me.gr_k1_dodatnaf.TabIndex = 40
        Me.gr_k1_dodatnaf.TabStop = False
        Me.gr_k1_dodatnaf.Text = "Uporabniške funkcije"
        '
        'rb_k1_pocitnice
        '
        Me.rb_k1_pocitnice.Appearance = System.Windows.Forms.Appearance.Button
        Me.rb_k1_pocitnice.BackColor = System.Drawing.SystemColors.ControlLight
        Me.rb_k1_pocitnice.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rb_k1_pocitnice.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rb_k1_pocitnice.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.ControlDark
        Me.rb_k1_pocitnice.ImageIndex = 6
        Me.rb_k1_pocitnice.ImageList = Me.ImageList1
        Me.rb_k1_pocitnice.Location = New System.Drawing.Point(98, 23)
        Me.rb_k1_pocitnice.Name = "rb_k1_pocitnice"
        Me.rb_k1_pocitnice.Size = New System.Drawing.Size(40, 40)
        Me.rb_k1_pocitnice.TabIndex = 7
        Me.rb_k1_pocitnice.TabStop = True
        Me.ToolTip1.SetToolTip(Me.rb_k1_pocitnice, "Vklop počitniškega režima")
        Me.rb_k1_pocitnice.UseVisualStyleBackColor = True
        '
        'rb_k1_eco
        '
        Me.rb_k1_eco.Appearance = System.Windows.Forms.Appearance.Button
        Me.rb_k1_eco.BackColor = System.Drawing.SystemColors.ControlLight
        Me.rb_k1_eco.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rb_k1_eco.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.ControlDark
        Me.rb_k1_eco.ImageIndex = 5
        Me.rb_k1_eco.ImageList = Me.ImageList1
        Me.rb_k1_eco.Location = New System.Drawing.Point(58, 23)
        Me.rb_k1_eco.Name = "rb_k1_eco"
        Me.rb_k1_eco.Size = New System.Drawing.Size(40, 40)
        Me.rb_k1_eco.TabIndex = 6
        Me.rb_k1_eco.TabStop = True
        Me.ToolTip1.SetToolTip(Me.rb_k1_eco, "Vklop eco funkcije")
        Me.rb_k1_eco.UseVisualStyleBackColor = True
        '
        'rb_k1_party
        '
        Me.rb_k1_party.Appearance = System.Windows.Forms.Appearance.Button
        Me.rb_k1_party.BackColor = System.Drawing.SystemColors.ControlLight
        Me.rb_k1_party.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.rb_k1_party.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rb_k1_party.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.ControlDark
        Me.rb_k1_party.ImageIndex = 4
        Me.rb_k1_party.ImageList = Me.ImageList1
        Me.rb_k1_party.Location = New System.Drawing.Point(18, 23)
        Me.rb_k1_party.Name = "rb_k1_party"
        Me.rb_k1_party.Size = New System.Drawing.Size(40, 40)
        Me.rb_k1_party.TabIndex = 5
        Me.rb_k1_party.TabStop = True
        Me.ToolTip1.SetToolTip(Me.rb_k1_party, "Vklop party funkcije")
        Me.rb_k1_party.UseVisualStyleBackColor = True
        '
        'rb_k1_dodatnaoff
        '
        Me.rb_k1_dodatnaoff.Appearance = System.Windows.Forms.Appearance.Button
        Me.rb_k1_dodatnaoff.BackColor = System.Drawing.SystemColors.ControlLight
        Me.rb_k1_dodatnaoff.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rb_k1_dodatnaoff.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.ControlDark
        Me.rb_k1_dodatnaoff.ImageIndex = 7
        Me.rb_k1_dodatnaoff.ImageList = Me.ImageList1
        Me.rb_k1_dodatnaoff.Location = New System.Drawing.Point(138, 23)
        Me.rb_k1_dodatnaoff.Name = "rb_k1_dodatnaoff"
        Me.rb_k1_dodatnaoff.Size = New System.Drawing.Size(40, 40)
        Me.rb_k1_dodatnaoff.TabIndex = 4
        Me.rb_k1_dodatnaoff.TabStop = True
        Me.ToolTip1.SetToolTip(Me.rb_k1_dodatnaoff, "Izklop dodatne funkcije")
        Me.rb_k1_dodatnaoff.UseVisualStyleBackColor = True
        '
        'gr_k1_casprogram
        '
        Me.gr_k1_casprogram.Controls.Add(Me.rb_k1_p2)
        Me.gr_k1_casprogram.Controls.Add(Me.rb_k1_p1)
        Me.gr_k1_casprogram.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.gr_k1_casprogram.Location = New System.Drawing.Point(239, 38)
        Me.gr_k1_casprogram.Name = "gr_k1_casprogram"
        Me.gr_k1_casprogram.Size = New System.Drawing.Size(140, 73)
        Me.gr_k1_casprogram.TabIndex = 39
        Me.gr_k1_casprogram.TabStop = False
        Me.gr_k1_casprogram.Text = "Časovni programi"
        '
        'rb_k1_p2
        '
        Me.rb_k1_p2.Appearance = System.Windows.Forms.Appearance.Button
        Me.rb_k1_p2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.rb_k1_p2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rb_k1_p2.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.ControlDark
        Me.rb_k1_p2.ImageIndex = 10
        Me.rb_k1_p2.ImageList = Me.ImageList1
        Me.rb_k1_p2.Location = New System.Drawing.Point(59, 23)
        Me.rb_k1_p2.Name = "rb_k1_p2"
        Me.rb_k1_p2.Size = New System.Drawing.Size(40, 40)
        Me.rb_k1_p2.TabIndex = 4
        Me.rb_k1_p2.TabStop = True
        Me.ToolTip1.SetToolTip(Me.rb_k1_p2, "Levi klik za izbiro časovnega programa," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "desni klik za urejanje č" & _
        "asovnega programa.")
        Me.rb_k1_p2.UseVisualStyleBackColor = True
        '
        'rb_k1_p1
        '
        Me.rb_k1_p1.Appearance = System.Windows.Forms.Appearance.Button
        Me.rb_k1_p1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.rb_k1_p1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rb_k1_p1.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.ControlDark
        Me.rb_k1_p1.ImageIndex = 9
        Me.rb_k1_p1.ImageList = Me.ImageList1
        Me.rb_k1_p1.Location = New System.Drawing.Point(19, 23)
        Me.rb_k1_p1.Name = "rb_k1_p1"
        Me.rb_k1_p1.Size = New System.Drawing.Size(40, 40)
        Me.rb_k1_p1.TabIndex = 3
        Me.rb_k1_p1.TabStop = True
        Me.ToolTip1.SetToolTip(Me.rb_k1_p1, "Levi klik za izbiro časovnega programa," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "desni klik za urejanje č" & _
        "asovnega programa.")
        Me.rb_k1_p1.UseVisualStyleBackColor = True
        '
        'gr_k1_sonceluna
        '
        Me.gr_k1_sonceluna.Controls.Add(Me.PictureBox1)
        Me.gr_k1_sonceluna.Controls.Add(Me.pb_sonce1)
        Me.gr_k1_sonceluna.Controls.Add(Me.lb_st2)
        Me.gr_k1_sonceluna.Controls.Add(Me.lb_st1)
        Me.gr_k1_sonceluna.Controls.Add(Me.num_luna1)
        Me.gr_k1_sonceluna.Controls.Add(Me.num_sonce1)
    End Sub

End Class
