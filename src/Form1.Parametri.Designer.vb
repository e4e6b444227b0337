Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Me.gr_k1_sonceluna.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.gr_k1_sonceluna.Location = New System.Drawing.Point(20, 124)
        Me.gr_k1_sonceluna.Name = "gr_k1_sonceluna"
        Me.gr_k1_sonceluna.Size = New System.Drawing.Size(148, 87)
        Me.gr_k1_sonceluna.TabIndex = 38
        Me.gr_k1_sonceluna.TabStop = False
        Me.gr_k1_sonceluna.Text = "Temperature"
        Me.PictureBox1.Image = My.Resources.Resources.luna
        Me.PictureBox1.Location = New System.Drawing.Point(10, 55)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 37
        Me.PictureBox1.TabStop = False
        Me.pb_sonce1.Image = My.Resources.Resources.sonce
        Me.pb_sonce1.Location = New System.Drawing.Point(10, 23)
        Me.pb_sonce1.Name = "pb_sonce1"
        Me.pb_sonce1.Size = New System.Drawing.Size(24, 24)
        Me.pb_sonce1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pb_sonce1.TabIndex = 36
        Me.pb_sonce1.TabStop = False
        Me.lb_st2.AutoSize = True
        Me.lb_st2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lb_st2.ForeColor = System.Drawing.Color.Black
        Me.lb_st2.Location = New System.Drawing.Point(110, 56)
        Me.lb_st2.Name = "lb_st2"
        Me.lb_st2.Size = New System.Drawing.Size(27, 19)
        Me.lb_st2.TabIndex = 35
        Me.lb_st2.Text = "°C"
        Me.lb_st1.AutoSize = True
        Me.lb_st1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lb_st1.ForeColor = System.Drawing.Color.Black
        Me.lb_st1.Location = New System.Drawing.Point(110, 25)
        Me.lb_st1.Name = "lb_st1"
        Me.lb_st1.Size = New System.Drawing.Size(27, 19)
        Me.lb_st1.TabIndex = 34
        Me.lb_st1.Text = "°C"
        Me.num_luna1.BackColor = System.Drawing.Color.LightGray
        Me.num_luna1.DecimalPlaces = 1
        Me.num_luna1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.num_luna1.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.num_luna1.Location = New System.Drawing.Point(38, 54)
        Me.num_luna1.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.num_luna1.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.num_luna1.Name = "num_luna1"
        Me.num_luna1.Size = New System.Drawing.Size(72, 26)
        Me.num_luna1.TabIndex = 32
        Me.num_luna1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.num_luna1, "Nastavitev nočne temperature")
        Me.num_luna1.Value = New Decimal(New Integer() {18, 0, 0, 0})
        Me.num_sonce1.BackColor = System.Drawing.Color.LightGray
        Me.num_sonce1.DecimalPlaces = 1
        Me.num_sonce1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.num_sonce1.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.num_sonce1.Location = New System.Drawing.Point(38, 23)
        Me.num_sonce1.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.num_sonce1.Minimum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.num_sonce1.Name = "num_sonce1"
        Me.num_sonce1.Size = New System.Drawing.Size(72, 26)
        Me.num_sonce1.TabIndex = 31
        Me.num_sonce1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.num_sonce1, "Nastavitev dnevne temperature")
        Me.num_sonce1.Value = New Decimal(New Integer() {20, 0, 0, 0})
        Me.cmd_vpisi_krog1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmd_vpisi_krog1.ForeColor = System.Drawing.Color.Black
        Me.cmd_vpisi_krog1.Location = New System.Drawing.Point(402, 38)
        Me.cmd_vpisi_krog1.Name = "cmd_vpisi_krog1"
        Me.cmd_vpisi_krog1.Size = New System.Drawing.Size(69, 24)
        Me.cmd_vpisi_krog1.TabIndex = 3
        Me.cmd_vpisi_krog1.Text = "Vpiši"
        Me.cmd_vpisi_krog1.UseVisualStyleBackColor = True
        Me.cmd_vpisi_krog1.Visible = False
        Me.gr_k1_rezim.Controls.Add(Me.rb_k1_luna)
        Me.gr_k1_rezim.Controls.Add(Me.rb_k1_sonce)
        Me.gr_k1_rezim.Controls.Add(Me.rb_k1_ura)
        Me.gr_k1_rezim.Controls.Add(Me.rb_k1_izklop)
        Me.gr_k1_rezim.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.gr_k1_rezim.Location = New System.Drawing.Point(20, 38)
        Me.gr_k1_rezim.Name = "gr_k1_rezim"
        Me.gr_k1_rezim.Size = New System.Drawing.Size(197, 73)
        Me.gr_k1_rezim.TabIndex = 2
        Me.gr_k1_rezim.TabStop = False
        Me.gr_k1_rezim.Text = "Način delovanja"
        Me.rb_k1_luna.Appearance = System.Windows.Forms.Appearance.Button
        Me.rb_k1_luna.BackColor = System.Drawing.SystemColors.ControlLight
        Me.rb_k1_luna.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rb_k1_luna.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.ControlDark
        Me.rb_k1_luna.ImageIndex = 2
        Me.rb_k1_luna.ImageList = Me.ImageList1
        Me.rb_k1_luna.Location = New System.Drawing.Point(98, 23)
        Me.rb_k1_luna.Name = "rb_k1_luna"
        Me.rb_k1_luna.Size = New System.Drawing.Size(40, 40)
        Me.rb_k1_luna.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.rb_k1_luna, "Nočni režim")
        Me.rb_k1_luna.UseVisualStyleBackColor = True
        Me.rb_k1_sonce.Appearance = System.Windows.Forms.Appearance.Button
        Me.rb_k1_sonce.BackColor = System.Drawing.SystemColors.ControlLight
        Me.rb_k1_sonce.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rb_k1_sonce.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.ControlDark
        Me.rb_k1_sonce.ImageIndex = 1
        Me.rb_k1_sonce.ImageList = Me.ImageList1
        Me.rb_k1_sonce.Location = New System.Drawing.Point(58, 23)
        Me.rb_k1_sonce.Name = "rb_k1_sonce"
        Me.rb_k1_sonce.Size = New System.Drawing.Size(40, 40)
        Me.rb_k1_sonce.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.rb_k1_sonce, "Dnevni režim")
        Me.rb_k1_sonce.UseVisualStyleBackColor = True
        Me.rb_k1_ura.Appearance = System.Windows.Forms.Appearance.Button
        Me.rb_k1_ura.BackColor = System.Drawing.SystemColors.ControlLight
        Me.rb_k1_ura.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.rb_k1_ura.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rb_k1_ura.FlatAppearance.BorderSize = 2
        Me.rb_k1_ura.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.ControlDark
        Me.rb_k1_ura.ImageIndex = 0
        Me.rb_k1_ura.ImageList = Me.ImageList1
        Me.rb_k1_ura.Location = New System.Drawing.Point(18, 23)
        Me.rb_k1_ura.Name = "rb_k1_ura"
        Me.rb_k1_ura.Size = New System.Drawing.Size(40, 40)
        Me.rb_k1_ura.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.rb_k1_ura, "Delovanje po uri")
        Me.rb_k1_ura.UseVisualStyleBackColor = True
        Me.rb_k1_izklop.Appearance = System.Windows.Forms.Appearance.Button
        Me.rb_k1_izklop.BackColor = System.Drawing.SystemColors.ControlLight
        Me.rb_k1_izklop.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rb_k1_izklop.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.ControlDark
        Me.rb_k1_izklop.ImageIndex = 3
        Me.rb_k1_izklop.ImageList = Me.ImageList1
        Me.rb_k1_izklop.Location = New System.Drawing.Point(138, 23)
        Me.rb_k1_izklop.Name = "rb_k1_izklop"
        Me.rb_k1_izklop.Size = New System.Drawing.Size(40, 40)
        Me.rb_k1_izklop.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.rb_k1_izklop, "Izklop regulacije")
        Me.rb_k1_izklop.UseVisualStyleBackColor = True
        Me.TabPage3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TabPage3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPage3.Controls.Add(Me.pn_servis)
        Me.TabPage3.Controls.Add(Me.pbbranjepar)
        Me.TabPage3.Controls.Add(Me.gbcas)
        Me.TabPage3.Controls.Add(Me.DGView1)
        Me.TabPage3.Controls.Add(Me.pn_editpar)
        Me.TabPage3.Controls.Add(Me.pn_editpar2)
        Me.TabPage3.Location = New System.Drawing.Point(4, 24)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(978, 475)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "  Parametri  "
        Me.pn_servis.Controls.Add(Me.btn_servis_reset_energija)
        Me.pn_servis.Controls.Add(Me.btn_servis_mode2)
        Me.pn_servis.Controls.Add(Me.btn_servis_mode1)
        Me.pn_servis.Controls.Add(Me.lst_status)
        Me.pn_servis.Location = New System.Drawing.Point(685, 131)
        Me.pn_servis.Name = "pn_servis"
        Me.pn_servis.Size = New System.Drawing.Size(276, 296)
        Me.pn_servis.TabIndex = 19
        Me.pn_servis.Visible = False
        Me.btn_servis_reset_energija.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_servis_reset_energija.Location = New System.Drawing.Point(11, 261)
        Me.btn_servis_reset_energija.Name = "btn_servis_reset_energija"
        Me.btn_servis_reset_energija.Size = New System.Drawing.Size(242, 30)
        Me.btn_servis_reset_energija.TabIndex = 23
        Me.btn_servis_reset_energija.Text = "Reset energije"
        Me.ToolTip1.SetToolTip(Me.btn_servis_reset_energija, "Briše statistiko energije")
        Me.btn_servis_reset_energija.UseVisualStyleBackColor = True
        Me.btn_servis_mode2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_servis_mode2.Location = New System.Drawing.Point(11, 225)
        Me.btn_servis_mode2.Name = "btn_servis_mode2"
        Me.btn_servis_mode2.Size = New System.Drawing.Size(242, 30)
        Me.btn_servis_mode2.TabIndex = 18
        Me.btn_servis_mode2.Text = "Preklop servis mode 2"
        Me.ToolTip1.SetToolTip(Me.btn_servis_mode2, "Vklopi prikaz maskiranih parametrov v menijih.")
        Me.btn_servis_mode2.UseVisualStyleBackColor = True
        Me.btn_servis_mode1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_servis_mode1.Location = New System.Drawing.Point(11, 189)
        Me.btn_servis_mode1.Name = "btn_servis_mode1"
        Me.btn_servis_mode1.Size = New System.Drawing.Size(242, 30)
        Me.btn_servis_mode1.TabIndex = 17
        Me.btn_servis_mode1.Text = "Preklop servis mode 1"
        Me.ToolTip1.SetToolTip(Me.btn_servis_mode1, "Vklopi prikaz maskiranih parametrov na Selset-u.")
        Me.btn_servis_mode1.UseVisualStyleBackColor = True
        Me.lst_status.FormattingEnabled = True
        Me.lst_status.Location = New System.Drawing.Point(11, 13)
        Me.lst_status.Name = "lst_status"
        Me.lst_status.Size = New System.Drawing.Size(242, 160)
        Me.lst_status.TabIndex = 12
        Me.pbbranjepar.Location = New System.Drawing.Point(25, 200)
        Me.pbbranjepar.Name = "pbbranjepar"
        Me.pbbranjepar.Size = New System.Drawing.Size(308, 17)
        Me.pbbranjepar.TabIndex = 9
        Me.pbbranjepar.Visible = False
        Me.gbcas.Controls.Add(Me.btn_set_time)
        Me.gbcas.Controls.Add(Me.btn_read_time)
        Me.gbcas.Controls.Add(Me.lb_time)
        Me.gbcas.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.gbcas.Location = New System.Drawing.Point(673, 18)
        Me.gbcas.Name = "gbcas"
        Me.gbcas.Size = New System.Drawing.Size(277, 97)
        Me.gbcas.TabIndex = 10
        Me.gbcas.TabStop = False
        Me.gbcas.Text = "Čas v regulatorju:"
        Me.gbcas.Visible = False
        Me.btn_set_time.Location = New System.Drawing.Point(6, 64)
        Me.btn_set_time.Name = "btn_set_time"
        Me.btn_set_time.Size = New System.Drawing.Size(264, 25)
        Me.btn_set_time.TabIndex = 9
        Me.btn_set_time.Text = "Sinhroniziraj z računalnikom"
        Me.btn_set_time.UseVisualStyleBackColor = True
        Me.btn_read_time.Location = New System.Drawing.Point(195, 28)
        Me.btn_read_time.Name = "btn_read_time"
        Me.btn_read_time.Size = New System.Drawing.Size(75, 25)
        Me.btn_read_time.TabIndex = 8
        Me.btn_read_time.Text = "Beri"
        Me.btn_read_time.UseVisualStyleBackColor = True
        Me.lb_time.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lb_time.Location = New System.Drawing.Point(6, 28)
        Me.lb_time.Name = "lb_time"
        Me.lb_time.Size = New System.Drawing.Size(183, 26)
        Me.lb_time.TabIndex = 7
        Me.lb_time.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.DGView1.AllowUserToAddRows = False
        Me.DGView1.AllowUserToDeleteRows = False
        Me.DGView1.AllowUserToResizeColumns = False
        Me.DGView1.AllowUserToResizeRows = False
        Me.DGView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Col1, Me.Col2, Me.Col3, Me.Col4, Me.Col5})
        Me.DGView1.Location = New System.Drawing.Point(17, 15)
        Me.DGView1.Name = "DGView1"
        Me.DGView1.ReadOnly = True
        Me.DGView1.RowHeadersWidth = 21
        Me.DGView1.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DGView1.Size = New System.Drawing.Size(327, 415)
        Me.DGView1.TabIndex = 3
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        Me.Col1.DefaultCellStyle = DataGridViewCellStyle1
        Me.Col1.HeaderText = "Ime"
        Me.Col1.Name = "Col1"
        Me.Col1.ReadOnly = True
        Me.Col1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Col1.Width = 40
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Col2.DefaultCellStyle = DataGridViewCellStyle2
        Me.Col2.HeaderText = "Vrednost"
        Me.Col2.Name = "Col2"
        Me.Col2.ReadOnly = True
        Me.Col2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Col2.Width = 60
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Col3.DefaultCellStyle = DataGridViewCellStyle3
        Me.Col3.HeaderText = "Privzeta"
        Me.Col3.Name = "Col3"
        Me.Col3.ReadOnly = True
        Me.Col3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Col3.Width = 60
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Col4.DefaultCellStyle = DataGridViewCellStyle4
        Me.Col4.HeaderText = "    Min."
        Me.Col4.Name = "Col4"
        Me.Col4.ReadOnly = True
        Me.Col4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Col4.Width = 60
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Col5.DefaultCellStyle = DataGridViewCellStyle5
        Me.Col5.HeaderText = "    Max."
        Me.Col5.Name = "Col5"
        Me.Col5.ReadOnly = True
        Me.Col5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Col5.Width = 60
        Me.pn_editpar.BackColor = System.Drawing.SystemColors.ControlLight
        Me.pn_editpar.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pn_editpar.Controls.Add(Me.btn_okpar)
        Me.pn_editpar.Controls.Add(Me.btvpisiparametre)
        Me.pn_editpar.Controls.Add(Me.lb_picparshema)
        Me.pn_editpar.Controls.Add(Me.btvpisiparam)
        Me.pn_editpar.Controls.Add(Me.lbime)
        Me.pn_editpar.Controls.Add(Me.lbvred)
        Me.pn_editpar.Controls.Add(Me.lbmax)
        Me.pn_editpar.Controls.Add(Me.btn_beri_param)
        Me.pn_editpar.Controls.Add(Me.lbmin)
        Me.pn_editpar.Controls.Add(Me.hsparam)
        Me.pn_editpar.Controls.Add(Me.lbopis)
        Me.pn_editpar.Controls.Add(Me.btn_opis)
        Me.pn_editpar.Enabled = False
        Me.pn_editpar.Location = New System.Drawing.Point(8, 3)
        Me.pn_editpar.Name = "pn_editpar"
        Me.pn_editpar.Size = New System.Drawing.Size(662, 468)
        Me.pn_editpar.TabIndex = 8
        Me.btn_okpar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_okpar.Location = New System.Drawing.Point(465, 172)
        Me.btn_okpar.Name = "btn_okpar"
        Me.btn_okpar.Size = New System.Drawing.Size(73, 30)
        Me.btn_okpar.TabIndex = 53
        Me.btn_okpar.Text = "Ok"
        Me.btn_okpar.UseVisualStyleBackColor = True
        Me.btn_okpar.Visible = False
        Me.btvpisiparametre.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btvpisiparametre.Location = New System.Drawing.Point(358, 394)
        Me.btvpisiparametre.Name = "btvpisiparametre"
        Me.btvpisiparametre.Size = New System.Drawing.Size(281, 30)
        Me.btvpisiparametre.TabIndex = 52
        Me.btvpisiparametre.Text = "Vpiši konfiguracijo"
        Me.btvpisiparametre.UseVisualStyleBackColor = True
        Me.btvpisiparametre.Visible = False
        Me.lb_picparshema.ImageList = Me.ImgListSheme
        Me.lb_picparshema.Location = New System.Drawing.Point(406, 210)
        Me.lb_picparshema.Name = "lb_picparshema"
        Me.lb_picparshema.Size = New System.Drawing.Size(180, 120)
        Me.lb_picparshema.TabIndex = 51
        Me.ImgListSheme.ImageStream = CType(resources.GetObject("ImgListSheme.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImgListSheme.TransparentColor = System.Drawing.Color.Transparent
        Me.ImgListSheme.Images.SetKeyName(0, "shema401ar.bmp")
        Me.ImgListSheme.Images.SetKeyName(1, "shema401at.bmp")
        Me.ImgListSheme.Images.SetKeyName(2, "shema401br.bmp")
        Me.ImgListSheme.Images.SetKeyName(3, "shema401bt.bmp")
        Me.ImgListSheme.Images.SetKeyName(4, "shema401cr.bmp")
        Me.ImgListSheme.Images.SetKeyName(5, "shema401ct.bmp")
        Me.ImgListSheme.Images.SetKeyName(6, "shema401dr.bmp")
        Me.ImgListSheme.Images.SetKeyName(7, "shema401dt.bmp")
        Me.ImgListSheme.Images.SetKeyName(8, "shema401er.bmp")
        Me.ImgListSheme.Images.SetKeyName(9, "shema401et.bmp")
        Me.ImgListSheme.Images.SetKeyName(10, "shema402ar.bmp")
        Me.ImgListSheme.Images.SetKeyName(11, "shema402at.bmp")
        Me.ImgListSheme.Images.SetKeyName(12, "shema403ar.bmp")
        Me.ImgListSheme.Images.SetKeyName(13, "shema403at.bmp")
        Me.ImgListSheme.Images.SetKeyName(14, "shema404ar.bmp")
        Me.ImgListSheme.Images.SetKeyName(15, "shema404at.bmp")
        Me.ImgListSheme.Images.SetKeyName(16, "shema404br.bmp")
        Me.ImgListSheme.Images.SetKeyName(17, "shema404bt.bmp")
        Me.ImgListSheme.Images.SetKeyName(18, "shema404cr.bmp")
        Me.ImgListSheme.Images.SetKeyName(19, "shema404ct.bmp")
        Me.ImgListSheme.Images.SetKeyName(20, "shema404dr.bmp")
        Me.ImgListSheme.Images.SetKeyName(21, "shema404dt.bmp")
        Me.ImgListSheme.Images.SetKeyName(22, "shema404er.bmp")
        Me.ImgListSheme.Images.SetKeyName(23, "shema404et.bmp")
        Me.ImgListSheme.Images.SetKeyName(24, "shema404fr.bmp")
        Me.ImgListSheme.Images.SetKeyName(25, "shema404ft.bmp")
        Me.ImgListSheme.Images.SetKeyName(26, "shema405ar.bmp")
        Me.ImgListSheme.Images.SetKeyName(27, "shema405at.bmp")
        Me.ImgListSheme.Images.SetKeyName(28, "shema406ar.bmp")
        Me.ImgListSheme.Images.SetKeyName(29, "shema406at.bmp")
        Me.ImgListSheme.Images.SetKeyName(30, "shema407ar.bmp")
        Me.ImgListSheme.Images.SetKeyName(31, "shema407at.bmp")
        Me.ImgListSheme.Images.SetKeyName(32, "shema407br.bmp")
        Me.ImgListSheme.Images.SetKeyName(33, "shema407bt.bmp")
        Me.ImgListSheme.Images.SetKeyName(34, "shema408ar.bmp")
        Me.ImgListSheme.Images.SetKeyName(35, "shema408at.bmp")
        Me.ImgListSheme.Images.SetKeyName(36, "shema408br.bmp")
        Me.ImgListSheme.Images.SetKeyName(37, "shema408bt.bmp")
        Me.ImgListSheme.Images.SetKeyName(38, "shema409ar.bmp")
        Me.ImgListSheme.Images.SetKeyName(39, "shema409at.bmp")
        Me.ImgListSheme.Images.SetKeyName(40, "shema409br.bmp")
        Me.ImgListSheme.Images.SetKeyName(41, "shema409bt.bmp")
        Me.ImgListSheme.Images.SetKeyName(42, "shema410ar.bmp")
        Me.ImgListSheme.Images.SetKeyName(43, "shema410at.bmp")
        Me.ImgListSheme.Images.SetKeyName(44, "shema410br.bmp")
        Me.ImgListSheme.Images.SetKeyName(45, "shema410bt.bmp")
        Me.ImgListSheme.Images.SetKeyName(46, "shema410cr.bmp")
        Me.ImgListSheme.Images.SetKeyName(47, "shema410ct.bmp")
        Me.ImgListSheme.Images.SetKeyName(48, "shema411ar.bmp")
        Me.ImgListSheme.Images.SetKeyName(49, "shema411at.bmp")
        Me.ImgListSheme.Images.SetKeyName(50, "shema412ar.bmp")
        Me.ImgListSheme.Images.SetKeyName(51, "shema412at.bmp")
        Me.ImgListSheme.Images.SetKeyName(52, "shema413ar.bmp")
        Me.ImgListSheme.Images.SetKeyName(53, "shema413at.bmp")
        Me.ImgListSheme.Images.SetKeyName(54, "shema414ar.bmp")
        Me.ImgListSheme.Images.SetKeyName(55, "shema414at.bmp")
        Me.ImgListSheme.Images.SetKeyName(56, "shema414br.bmp")
        Me.ImgListSheme.Images.SetKeyName(57, "shema414bt.bmp")
        Me.ImgListSheme.Images.SetKeyName(58, "shema415ar.bmp")
        Me.ImgListSheme.Images.SetKeyName(59, "shema415at.bmp")
        Me.ImgListSheme.Images.SetKeyName(60, "shema415br.bmp")
        Me.ImgListSheme.Images.SetKeyName(61, "shema415bt.bmp")
        Me.ImgListSheme.Images.SetKeyName(62, "shema415cr.bmp")
        Me.ImgListSheme.Images.SetKeyName(63, "shema415ct.bmp")
        Me.ImgListSheme.Images.SetKeyName(64, "shema416ar.bmp")
        Me.ImgListSheme.Images.SetKeyName(65, "shema416at.bmp")
        Me.ImgListSheme.Images.SetKeyName(66, "shema416br.bmp")
        Me.ImgListSheme.Images.SetKeyName(67, "shema416bt.bmp")
        Me.ImgListSheme.Images.SetKeyName(68, "shema416cr.bmp")
        Me.ImgListSheme.Images.SetKeyName(69, "shema416ct.bmp")
        Me.ImgListSheme.Images.SetKeyName(70, "shema417ar.bmp")
        Me.ImgListSheme.Images.SetKeyName(71, "shema417at.bmp")
        Me.ImgListSheme.Images.SetKeyName(72, "shema418ar.bmp")
        Me.ImgListSheme.Images.SetKeyName(73, "shema418at.bmp")
        Me.ImgListSheme.Images.SetKeyName(74, "shema419ar.bmp")
        Me.ImgListSheme.Images.SetKeyName(75, "shema419at.bmp")
        Me.ImgListSheme.Images.SetKeyName(76, "shema420ar.bmp")
        Me.ImgListSheme.Images.SetKeyName(77, "shema420at.bmp")
        Me.ImgListSheme.Images.SetKeyName(78, "shema421ar.bmp")
        Me.ImgListSheme.Images.SetKeyName(79, "shema421at.bmp")
        Me.ImgListSheme.Images.SetKeyName(80, "shema422ar.bmp")
        Me.ImgListSheme.Images.SetKeyName(81, "shema422at.bmp")
        Me.ImgListSheme.Images.SetKeyName(82, "shema422br.bmp")
        Me.ImgListSheme.Images.SetKeyName(83, "shema422bt.bmp")
        Me.ImgListSheme.Images.SetKeyName(84, "shema422cr.bmp")
        Me.ImgListSheme.Images.SetKeyName(85, "shema422ct.bmp")
        Me.ImgListSheme.Images.SetKeyName(86, "shema422dr.bmp")
        Me.ImgListSheme.Images.SetKeyName(87, "shema422dt.bmp")
        Me.ImgListSheme.Images.SetKeyName(88, "shema423a1rr.bmp")
        Me.ImgListSheme.Images.SetKeyName(89, "shema423a2tr.bmp")
        Me.ImgListSheme.Images.SetKeyName(90, "shema423a3rt.bmp")
        Me.ImgListSheme.Images.SetKeyName(91, "shema423a4tt.bmp")
        Me.ImgListSheme.Images.SetKeyName(92, "shema423b1rr.bmp")
        Me.ImgListSheme.Images.SetKeyName(93, "shema423b2tr.bmp")
        Me.ImgListSheme.Images.SetKeyName(94, "shema423b3rt.bmp")
        Me.ImgListSheme.Images.SetKeyName(95, "shema423b4tt.bmp")
        Me.ImgListSheme.Images.SetKeyName(96, "shema423c1rr.bmp")
        Me.ImgListSheme.Images.SetKeyName(97, "shema423c2tr.bmp")
        Me.ImgListSheme.Images.SetKeyName(98, "shema423c3rt.bmp")
        Me.ImgListSheme.Images.SetKeyName(99, "shema423c4tt.bmp")
        Me.ImgListSheme.Images.SetKeyName(100, "shema423d1rr.bmp")
        Me.ImgListSheme.Images.SetKeyName(101, "shema423d2tr.bmp")
        Me.ImgListSheme.Images.SetKeyName(102, "shema423d3rt.bmp")
        Me.ImgListSheme.Images.SetKeyName(103, "shema423d4tt.bmp")
        Me.ImgListSheme.Images.SetKeyName(104, "shema423e1rr.bmp")
        Me.ImgListSheme.Images.SetKeyName(105, "shema423e2tr.bmp")
        Me.ImgListSheme.Images.SetKeyName(106, "shema423e3rt.bmp")
        Me.ImgListSheme.Images.SetKeyName(107, "shema423e4tt.bmp")
        Me.ImgListSheme.Images.SetKeyName(108, "shema423f1rr.bmp")
        Me.ImgListSheme.Images.SetKeyName(109, "shema423f2tr.bmp")
        Me.ImgListSheme.Images.SetKeyName(110, "shema423f3rt.bmp")
        Me.ImgListSheme.Images.SetKeyName(111, "shema423f4tt.bmp")
        Me.ImgListSheme.Images.SetKeyName(112, "shema423g1rr.bmp")
        Me.ImgListSheme.Images.SetKeyName(113, "shema423g2tr.bmp")
        Me.ImgListSheme.Images.SetKeyName(114, "shema423g3rt.bmp")
        Me.ImgListSheme.Images.SetKeyName(115, "shema423g4tt.bmp")
        Me.ImgListSheme.Images.SetKeyName(116, "shema423h1rr.bmp")
        Me.ImgListSheme.Images.SetKeyName(117, "shema423h2tr.bmp")
        Me.ImgListSheme.Images.SetKeyName(118, "shema423h3rt.bmp")
        Me.ImgListSheme.Images.SetKeyName(119, "shema423h4tt.bmp")
        Me.btvpisiparam.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btvpisiparam.Location = New System.Drawing.Point(358, 430)
        Me.btvpisiparam.Name = "btvpisiparam"
        Me.btvpisiparam.Size = New System.Drawing.Size(281, 30)
        Me.btvpisiparam.TabIndex = 14
        Me.btvpisiparam.Text = "Vpiši parameter"
        Me.btvpisiparam.UseVisualStyleBackColor = True
        Me.lbime.AutoSize = True
        Me.lbime.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbime.Location = New System.Drawing.Point(351, 10)
        Me.lbime.Name = "lbime"
        Me.lbime.Size = New System.Drawing.Size(83, 37)
        Me.lbime.TabIndex = 13
        Me.lbime.Text = "S1.1"
        Me.lbvred.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbvred.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbvred.Location = New System.Drawing.Point(353, 81)
        Me.lbvred.Name = "lbvred"
        Me.lbvred.Size = New System.Drawing.Size(106, 38)
        Me.lbvred.TabIndex = 12
        Me.lbvred.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbmax.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbmax.Location = New System.Drawing.Point(581, 169)
        Me.lbmax.Name = "lbmax"
        Me.lbmax.Size = New System.Drawing.Size(62, 16)
        Me.lbmax.TabIndex = 11
        Me.lbmax.Text = "0"
        Me.lbmax.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.btn_beri_param.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_beri_param.Location = New System.Drawing.Point(7, 430)
        Me.btn_beri_param.Name = "btn_beri_param"
        Me.btn_beri_param.Size = New System.Drawing.Size(327, 30)
        Me.btn_beri_param.TabIndex = 1
        Me.btn_beri_param.Text = "Beri parametre"
        Me.btn_beri_param.UseVisualStyleBackColor = True
        Me.lbmin.AutoSize = True
        Me.lbmin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbmin.Location = New System.Drawing.Point(355, 169)
        Me.lbmin.Name = "lbmin"
        Me.lbmin.Size = New System.Drawing.Size(15, 16)
        Me.lbmin.TabIndex = 10
        Me.lbmin.Text = "0"
        Me.hsparam.Location = New System.Drawing.Point(353, 136)
        Me.hsparam.Maximum = 120
        Me.hsparam.Name = "hsparam"
        Me.hsparam.Size = New System.Drawing.Size(286, 24)
        Me.hsparam.TabIndex = 9
        Me.lbopis.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbopis.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbopis.Location = New System.Drawing.Point(465, 10)
        Me.lbopis.Name = "lbopis"
        Me.lbopis.Size = New System.Drawing.Size(174, 109)
        Me.lbopis.TabIndex = 8
        Me.lbopis.UseMnemonic = False
        Me.btn_opis.Location = New System.Drawing.Point(353, 50)
        Me.btn_opis.Name = "btn_opis"
        Me.btn_opis.Size = New System.Drawing.Size(65, 22)
        Me.btn_opis.TabIndex = 4
        Me.btn_opis.Text = "Beri opis"
        Me.btn_opis.UseVisualStyleBackColor = True
        Me.btn_opis.Visible = False
        Me.pn_editpar2.Controls.Add(Me.btn_skrij_pn)
        Me.pn_editpar2.Controls.Add(Me.DGView2)
        Me.pn_editpar2.Controls.Add(Me.Button1)
        Me.pn_editpar2.Location = New System.Drawing.Point(674, 17)
        Me.pn_editpar2.Name = "pn_editpar2"
        Me.pn_editpar2.Size = New System.Drawing.Size(300, 450)
        Me.pn_editpar2.TabIndex = 54
        Me.pn_editpar2.Visible = False
        Me.btn_skrij_pn.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_skrij_pn.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_skrij_pn.Location = New System.Drawing.Point(245, 417)
        Me.btn_skrij_pn.Name = "btn_skrij_pn"
        Me.btn_skrij_pn.Size = New System.Drawing.Size(37, 32)
        Me.btn_skrij_pn.TabIndex = 53
        Me.btn_skrij_pn.UseVisualStyleBackColor = True
        Me.DGView2.AllowUserToAddRows = False
        Me.DGView2.AllowUserToDeleteRows = False
        Me.DGView2.AllowUserToResizeColumns = False
        Me.DGView2.AllowUserToResizeRows = False
        Me.DGView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5})
        Me.DGView2.Location = New System.Drawing.Point(0, 0)
        Me.DGView2.Name = "DGView2"
        Me.DGView2.ReadOnly = True
        Me.DGView2.RowHeadersWidth = 15
        Me.DGView2.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DGView2.Size = New System.Drawing.Size(300, 415)
        Me.DGView2.TabIndex = 14
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.White
        Me.DataGridViewTextBoxColumn1.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewTextBoxColumn1.HeaderText = "Ime"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn1.Width = 40
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewTextBoxColumn2.HeaderText = "Vrednost"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn2.Width = 55
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn3.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewTextBoxColumn3.HeaderText = "Privzeta"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn3.Width = 55
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn4.DefaultCellStyle = DataGridViewCellStyle9
        Me.DataGridViewTextBoxColumn4.HeaderText = "    Min."
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn4.Width = 55
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridViewTextBoxColumn5.HeaderText = "    Max."
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn5.Width = 55
        Me.Button1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button1.Location = New System.Drawing.Point(8, 418)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(139, 30)
        Me.Button1.TabIndex = 52
        Me.Button1.Text = "Vpiši konfiguracijo"
        Me.Button1.UseVisualStyleBackColor = True
        Me.TabPage4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TabPage4.Controls.Add(Me.pn_statistika)
        Me.TabPage4.Location = New System.Drawing.Point(4, 24)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(978, 475)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "  Statistika  "
        Me.pn_statistika.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pn_statistika.Controls.Add(Me.btn_berienergijo)
        Me.pn_statistika.Controls.Add(Me.btn_zoom_stat)
        Me.pn_statistika.Controls.Add(Me.btn_berigorilnik)
        Me.pn_statistika.Controls.Add(Me.btn_stat_export)
        Me.pn_statistika.Controls.Add(Me.lst_obratovalnicasi)
        Me.pn_statistika.Controls.Add(Me.btn_beriobratcase)
        Me.pn_statistika.Controls.Add(Me.chk_t8_stat)
        Me.pn_statistika.Controls.Add(Me.chk_t7_stat)
        Me.pn_statistika.Controls.Add(Me.chk_t6_stat)
        Me.pn_statistika.Controls.Add(Me.chk_t5_stat)
        Me.pn_statistika.Controls.Add(Me.chk_t4_stat)
        Me.pn_statistika.Controls.Add(Me.chk_t3_stat)
        Me.pn_statistika.Controls.Add(Me.chk_t2_stat)
        Me.pn_statistika.Controls.Add(Me.chk_t1_stat)
        Me.pn_statistika.Controls.Add(Me.Chart2)
        Me.pn_statistika.Controls.Add(Me.pb_statistika)
        Me.pn_statistika.Controls.Add(Me.btn_beristatistiko)
        Me.pn_statistika.Enabled = False
        Me.pn_statistika.Location = New System.Drawing.Point(4, 5)
        Me.pn_statistika.Name = "pn_statistika"
        Me.pn_statistika.Size = New System.Drawing.Size(966, 466)
        Me.pn_statistika.TabIndex = 39
        Me.btn_berienergijo.BackgroundImage = My.Resources.Resources.en_chart32x32_icon
        Me.btn_berienergijo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_berienergijo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_berienergijo.Location = New System.Drawing.Point(791, 420)
        Me.btn_berienergijo.Name = "btn_berienergijo"
        Me.btn_berienergijo.Size = New System.Drawing.Size(40, 40)
        Me.btn_berienergijo.TabIndex = 45
        Me.ToolTip1.SetToolTip(Me.btn_berienergijo, "Read energy statistics ")
        Me.btn_berienergijo.UseVisualStyleBackColor = True
        Me.btn_berienergijo.Visible = False
        Me.btn_zoom_stat.BackgroundImage = My.Resources.Resources.ZoomOut1
        Me.btn_zoom_stat.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btn_zoom_stat.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btn_zoom_stat.Location = New System.Drawing.Point(615, 382)
        Me.btn_zoom_stat.Name = "btn_zoom_stat"
        Me.btn_zoom_stat.Size = New System.Drawing.Size(32, 32)
        Me.btn_zoom_stat.TabIndex = 43
        Me.btn_zoom_stat.UseVisualStyleBackColor = True
        Me.btn_berigorilnik.BackgroundImage = My.Resources.Resources.gor_chart32x32_icon
        Me.btn_berigorilnik.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_berigorilnik.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_berigorilnik.Location = New System.Drawing.Point(745, 420)
        Me.btn_berigorilnik.Name = "btn_berigorilnik"
        Me.btn_berigorilnik.Size = New System.Drawing.Size(40, 40)
        Me.btn_berigorilnik.TabIndex = 42
        Me.btn_berigorilnik.UseVisualStyleBackColor = True
        Me.btn_stat_export.BackgroundImage = My.Resources.Resources.save
        Me.btn_stat_export.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.btn_stat_export.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_stat_export.Location = New System.Drawing.Point(52, 420)
        Me.btn_stat_export.Name = "btn_stat_export"
        Me.btn_stat_export.Size = New System.Drawing.Size(40, 40)
        Me.btn_stat_export.TabIndex = 41
        Me.ToolTip1.SetToolTip(Me.btn_stat_export, "Save to file")
        Me.btn_stat_export.UseVisualStyleBackColor = True
        Me.lst_obratovalnicasi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lst_obratovalnicasi.FormattingEnabled = True
        Me.lst_obratovalnicasi.ItemHeight = 15
        Me.lst_obratovalnicasi.Location = New System.Drawing.Point(699, 5)
        Me.lst_obratovalnicasi.Name = "lst_obratovalnicasi"
        Me.lst_obratovalnicasi.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.lst_obratovalnicasi.Size = New System.Drawing.Size(267, 409)
        Me.lst_obratovalnicasi.TabIndex = 38
        Me.btn_beriobratcase.BackgroundImage = My.Resources.Resources.out_chart32x32_icon
        Me.btn_beriobratcase.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_beriobratcase.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_beriobratcase.Location = New System.Drawing.Point(699, 420)
        Me.btn_beriobratcase.Name = "btn_beriobratcase"
        Me.btn_beriobratcase.Size = New System.Drawing.Size(40, 40)
        Me.btn_beriobratcase.TabIndex = 37
        Me.btn_beriobratcase.UseVisualStyleBackColor = True
        Me.chk_t8_stat.AutoSize = True
        Me.chk_t8_stat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chk_t8_stat.ForeColor = System.Drawing.Color.Orange
        Me.chk_t8_stat.Location = New System.Drawing.Point(615, 151)
        Me.chk_t8_stat.Name = "chk_t8_stat"
        Me.chk_t8_stat.Size = New System.Drawing.Size(49, 17)
        Me.chk_t8_stat.TabIndex = 31
        Me.chk_t8_stat.Text = "- T8"
        Me.chk_t8_stat.UseVisualStyleBackColor = True
        Me.chk_t7_stat.AutoSize = True
        Me.chk_t7_stat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chk_t7_stat.ForeColor = System.Drawing.Color.YellowGreen
        Me.chk_t7_stat.Location = New System.Drawing.Point(615, 131)
        Me.chk_t7_stat.Name = "chk_t7_stat"
        Me.chk_t7_stat.Size = New System.Drawing.Size(49, 17)
        Me.chk_t7_stat.TabIndex = 30
        Me.chk_t7_stat.Text = "- T7"
        Me.chk_t7_stat.UseVisualStyleBackColor = True
        Me.chk_t6_stat.AutoSize = True
        Me.chk_t6_stat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chk_t6_stat.ForeColor = System.Drawing.Color.Brown
        Me.chk_t6_stat.Location = New System.Drawing.Point(615, 111)
        Me.chk_t6_stat.Name = "chk_t6_stat"
        Me.chk_t6_stat.Size = New System.Drawing.Size(49, 17)
        Me.chk_t6_stat.TabIndex = 29
        Me.chk_t6_stat.Text = "- T6"
        Me.chk_t6_stat.UseVisualStyleBackColor = True
        Me.chk_t5_stat.AutoSize = True
        Me.chk_t5_stat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chk_t5_stat.ForeColor = System.Drawing.Color.Black
        Me.chk_t5_stat.Location = New System.Drawing.Point(615, 91)
        Me.chk_t5_stat.Name = "chk_t5_stat"
        Me.chk_t5_stat.Size = New System.Drawing.Size(49, 17)
        Me.chk_t5_stat.TabIndex = 28
        Me.chk_t5_stat.Text = "- T5"
        Me.chk_t5_stat.UseVisualStyleBackColor = True
        Me.chk_t4_stat.AutoSize = True
        Me.chk_t4_stat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chk_t4_stat.ForeColor = System.Drawing.Color.DimGray
        Me.chk_t4_stat.Location = New System.Drawing.Point(615, 71)
        Me.chk_t4_stat.Name = "chk_t4_stat"
        Me.chk_t4_stat.Size = New System.Drawing.Size(49, 17)
        Me.chk_t4_stat.TabIndex = 27
        Me.chk_t4_stat.Text = "- T4"
        Me.chk_t4_stat.UseVisualStyleBackColor = True
        Me.chk_t3_stat.AutoSize = True
        Me.chk_t3_stat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chk_t3_stat.ForeColor = System.Drawing.Color.Blue
        Me.chk_t3_stat.Location = New System.Drawing.Point(615, 51)
        Me.chk_t3_stat.Name = "chk_t3_stat"
        Me.chk_t3_stat.Size = New System.Drawing.Size(49, 17)
        Me.chk_t3_stat.TabIndex = 26
        Me.chk_t3_stat.Text = "- T3"
        Me.chk_t3_stat.UseVisualStyleBackColor = True
        Me.chk_t2_stat.AutoSize = True
        Me.chk_t2_stat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chk_t2_stat.ForeColor = System.Drawing.Color.Green
        Me.chk_t2_stat.Location = New System.Drawing.Point(615, 31)
        Me.chk_t2_stat.Name = "chk_t2_stat"
        Me.chk_t2_stat.Size = New System.Drawing.Size(49, 17)
        Me.chk_t2_stat.TabIndex = 25
        Me.chk_t2_stat.Text = "- T2"
        Me.chk_t2_stat.UseVisualStyleBackColor = True
        Me.chk_t1_stat.AutoSize = True
        Me.chk_t1_stat.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chk_t1_stat.ForeColor = System.Drawing.Color.Red
        Me.chk_t1_stat.Location = New System.Drawing.Point(615, 11)
        Me.chk_t1_stat.Name = "chk_t1_stat"
        Me.chk_t1_stat.Size = New System.Drawing.Size(49, 17)
        Me.chk_t1_stat.TabIndex = 24
        Me.chk_t1_stat.Text = "- T1"
        Me.chk_t1_stat.UseVisualStyleBackColor = True
        Me.Chart2.BackColor = System.Drawing.Color.PowderBlue
        Me.Chart2.BorderlineColor = System.Drawing.Color.DarkGray
        Me.Chart2.BorderlineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Solid
        Me.Chart2.BorderlineWidth = 2
        Me.Chart2.BorderSkin.BorderWidth = 2
        Me.Chart2.BorderSkin.PageColor = System.Drawing.Color.Gainsboro
        ChartArea1.AxisX.LabelAutoFitMaxFontSize = 8
        ChartArea1.AxisX.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea1.AxisX.MajorGrid.LineColor = System.Drawing.Color.LightGray
        ChartArea1.AxisX.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea1.AxisY.LabelAutoFitMaxFontSize = 8
        ChartArea1.AxisY.MajorGrid.LineColor = System.Drawing.Color.LightGray
        ChartArea1.AxisY.MajorGrid.LineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dash
        ChartArea1.AxisY2.LabelAutoFitMaxFontSize = 8
        ChartArea1.AxisY2.LabelStyle.Enabled = False
        ChartArea1.AxisY2.MajorGrid.Enabled = False
        ChartArea1.AxisY2.MajorTickMark.Enabled = False
        ChartArea1.BackColor = System.Drawing.Color.White
        ChartArea1.Name = "ChartArea1"
        Me.Chart2.ChartAreas.Add(ChartArea1)
        Legend1.Enabled = False
        Legend1.LegendStyle = System.Windows.Forms.DataVisualization.Charting.LegendStyle.[Column]
        Legend1.Name = "Legend1"
        Me.Chart2.Legends.Add(Legend1)
        Me.Chart2.Location = New System.Drawing.Point(6, 5)
        Me.Chart2.Name = "Chart2"
    End Sub

End Class
