Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series10 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series11 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series12 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series13 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series14 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series15 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series16 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series17 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series5 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series6 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series7 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series8 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series9 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series18 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series19 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series20 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series21 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series22 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series23 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series24 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series25 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series26 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series27 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series28 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series29 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series30 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series31 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series32 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series1.Legend = "Legend1"
        Series1.Name = "T1"
        Series10.ChartArea = "ChartArea1"
        Series10.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series10.Legend = "Legend1"
        Series10.Name = "T2"
        Series11.ChartArea = "ChartArea1"
        Series11.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series11.Legend = "Legend1"
        Series11.Name = "T3"
        Series12.ChartArea = "ChartArea1"
        Series12.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series12.Legend = "Legend1"
        Series12.Name = "T4"
        Series13.ChartArea = "ChartArea1"
        Series13.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series13.Legend = "Legend1"
        Series13.Name = "T5"
        Series14.ChartArea = "ChartArea1"
        Series14.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series14.Legend = "Legend1"
        Series14.Name = "T6"
        Series15.ChartArea = "ChartArea1"
        Series15.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series15.Legend = "Legend1"
        Series15.Name = "T7"
        Series16.ChartArea = "ChartArea1"
        Series16.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series16.Legend = "Legend1"
        Series16.Name = "T8"
        Me.Chart2.Series.Add(Series1)
        Me.Chart2.Series.Add(Series10)
        Me.Chart2.Series.Add(Series11)
        Me.Chart2.Series.Add(Series12)
        Me.Chart2.Series.Add(Series13)
        Me.Chart2.Series.Add(Series14)
        Me.Chart2.Series.Add(Series15)
        Me.Chart2.Series.Add(Series16)
        Me.Chart2.Size = New System.Drawing.Size(603, 409)
        Me.Chart2.TabIndex = 22
        Me.Chart2.Text = "Chart2"
        Me.pb_statistika.Location = New System.Drawing.Point(284, 439)
        Me.pb_statistika.Name = "pb_statistika"
        Me.pb_statistika.Size = New System.Drawing.Size(161, 16)
        Me.pb_statistika.TabIndex = 10
        Me.pb_statistika.Visible = False
        Me.btn_beristatistiko.BackgroundImage = Global.ZALVATIA.My.Resources.Resources.chart32x32_icon
        Me.btn_beristatistiko.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btn_beristatistiko.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_beristatistiko.Location = New System.Drawing.Point(6, 420)
        Me.btn_beristatistiko.Name = "btn_beristatistiko"
        Me.btn_beristatistiko.Size = New System.Drawing.Size(40, 40)
        Me.btn_beristatistiko.TabIndex = 0
        Me.btn_beristatistiko.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TabPage5.Controls.Add(Me.pn_graf)
        Me.TabPage5.Location = New System.Drawing.Point(4, 24)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(978, 475)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Zajem podatkov"
        '
        'pn_graf
        '
        Me.pn_graf.BackColor = System.Drawing.SystemColors.ControlLight
        Me.pn_graf.Controls.Add(Me.chb_porttofile)
        Me.pn_graf.Controls.Add(Me.chb_datetofile)
        Me.pn_graf.Controls.Add(Me.cmb_frekv_log)
        Me.pn_graf.Controls.Add(Me.chk_r10)
        Me.pn_graf.Controls.Add(Me.chk_r9)
        Me.pn_graf.Controls.Add(Me.chk_tr2z)
        Me.pn_graf.Controls.Add(Me.chk_tr1z)
        Me.pn_graf.Controls.Add(Me.chk_tr2)
        Me.pn_graf.Controls.Add(Me.chk_tr1)
        Me.pn_graf.Controls.Add(Me.chk_t6z)
        Me.pn_graf.Controls.Add(Me.chk_t4z)
        Me.pn_graf.Controls.Add(Me.btn_zoom)
        Me.pn_graf.Controls.Add(Me.tb_imelogfile)
        Me.pn_graf.Controls.Add(Me.tb_logfile)
        Me.pn_graf.Controls.Add(Me.btn_browselogfile)
        Me.pn_graf.Controls.Add(Me.btn_clearchart)
        Me.pn_graf.Controls.Add(Me.chb_logfile)
        Me.pn_graf.Controls.Add(Me.chk_r8)
        Me.pn_graf.Controls.Add(Me.chk_r7)
        Me.pn_graf.Controls.Add(Me.chk_r6)
        Me.pn_graf.Controls.Add(Me.chk_r5)
        Me.pn_graf.Controls.Add(Me.chk_r4)
        Me.pn_graf.Controls.Add(Me.chk_r3)
        Me.pn_graf.Controls.Add(Me.chk_r2)
        Me.pn_graf.Controls.Add(Me.chk_r1)
        Me.pn_graf.Controls.Add(Me.chk_t8)
        Me.pn_graf.Controls.Add(Me.chk_t7)
        Me.pn_graf.Controls.Add(Me.chk_t6)
        Me.pn_graf.Controls.Add(Me.chk_t5)
        Me.pn_graf.Controls.Add(Me.chk_t4)
        Me.pn_graf.Controls.Add(Me.chk_t3)
        Me.pn_graf.Controls.Add(Me.chk_t2)
        Me.pn_graf.Controls.Add(Me.chk_t1)
        Me.pn_graf.Controls.Add(Me.Chart1)
        Me.pn_graf.Controls.Add(Me.Label1)
        Me.pn_graf.Location = New System.Drawing.Point(2, 4)
        Me.pn_graf.Name = "pn_graf"
        Me.pn_graf.Size = New System.Drawing.Size(970, 468)
        Me.pn_graf.TabIndex = 38
        '
        'chb_porttofile
        '
        Me.chb_porttofile.AutoSize = True
        Me.chb_porttofile.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chb_porttofile.Location = New System.Drawing.Point(682, 448)
        Me.chb_porttofile.Name = "chb_porttofile"
        Me.chb_porttofile.Size = New System.Drawing.Size(135, 19)
        Me.chb_porttofile.TabIndex = 57
        Me.chb_porttofile.Text = "Add port to filename"
        Me.chb_porttofile.UseVisualStyleBackColor = True
        '
        'chb_datetofile
        '
        Me.chb_datetofile.AutoSize = True
        Me.chb_datetofile.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chb_datetofile.Location = New System.Drawing.Point(682, 431)
        Me.chb_datetofile.Name = "chb_datetofile"
        Me.chb_datetofile.Size = New System.Drawing.Size(138, 19)
        Me.chb_datetofile.TabIndex = 51
        Me.chb_datetofile.Text = "Add date to filename"
        Me.chb_datetofile.UseVisualStyleBackColor = True
        '
        'cmb_frekv_log
        '
        Me.cmb_frekv_log.FormattingEnabled = True
        Me.cmb_frekv_log.Items.AddRange(New Object() {"1  sek", "2  sek", "5  sek", "10 sek", "15 sek", "30 sek", "1 min", "2 min", "5 min", "10 min", "15 min", "30 min"})
        Me.cmb_frekv_log.Location = New System.Drawing.Point(3, 438)
        Me.cmb_frekv_log.Name = "cmb_frekv_log"
        Me.cmb_frekv_log.Size = New System.Drawing.Size(66, 21)
        Me.cmb_frekv_log.TabIndex = 50
        '
        'chk_r10
        '
        Me.chk_r10.AutoSize = True
        Me.chk_r10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chk_r10.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.chk_r10.Location = New System.Drawing.Point(864, 370)
        Me.chk_r10.Name = "chk_r10"
        Me.chk_r10.Size = New System.Drawing.Size(50, 17)
        Me.chk_r10.TabIndex = 49
        Me.chk_r10.Text = "- R0"
        Me.chk_r10.UseVisualStyleBackColor = True
        '
        'chk_r9
        '
        Me.chk_r9.AutoSize = True
        Me.chk_r9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chk_r9.ForeColor = System.Drawing.Color.Turquoise
        Me.chk_r9.Location = New System.Drawing.Point(864, 217)
        Me.chk_r9.Name = "chk_r9"
        Me.chk_r9.Size = New System.Drawing.Size(50, 17)
        Me.chk_r9.TabIndex = 48
        Me.chk_r9.Text = "- R9"
        Me.chk_r9.UseVisualStyleBackColor = True
        '
        'chk_tr2z
        '
        Me.chk_tr2z.AutoSize = True
        Me.chk_tr2z.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chk_tr2z.ForeColor = System.Drawing.Color.Tan
        Me.chk_tr2z.Location = New System.Drawing.Point(914, 156)
        Me.chk_tr2z.Name = "chk_tr2z"
        Me.chk_tr2z.Size = New System.Drawing.Size(46, 17)
        Me.chk_tr2z.TabIndex = 47
        Me.chk_tr2z.Text = "- ( )"
        Me.chk_tr2z.UseVisualStyleBackColor = True
        '
        'chk_tr1z
        '
        Me.chk_tr1z.AutoSize = True
        Me.chk_tr1z.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chk_tr1z.ForeColor = System.Drawing.Color.ForestGreen
        Me.chk_tr1z.Location = New System.Drawing.Point(914, 139)
        Me.chk_tr1z.Name = "chk_tr1z"
        Me.chk_tr1z.Size = New System.Drawing.Size(46, 17)
        Me.chk_tr1z.TabIndex = 46
        Me.chk_tr1z.Text = "- ( )"
        Me.chk_tr1z.UseVisualStyleBackColor = True
        '
        'chk_tr2
        '
        Me.chk_tr2.AutoSize = True
        Me.chk_tr2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chk_tr2.ForeColor = System.Drawing.Color.Tan
        Me.chk_tr2.Location = New System.Drawing.Point(864, 156)
        Me.chk_tr2.Name = "chk_tr2"
        Me.chk_tr2.Size = New System.Drawing.Size(49, 17)
        Me.chk_tr2.TabIndex = 45
        Me.chk_tr2.Text = "-Tr2"
        Me.chk_tr2.UseVisualStyleBackColor = True
        '
        'chk_tr1
        '
        Me.chk_tr1.AutoSize = True
        Me.chk_tr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chk_tr1.ForeColor = System.Drawing.Color.ForestGreen
        Me.chk_tr1.Location = New System.Drawing.Point(864, 139)
        Me.chk_tr1.Name = "chk_tr1"
        Me.chk_tr1.Size = New System.Drawing.Size(49, 17)
        Me.chk_tr1.TabIndex = 44
        Me.chk_tr1.Text = "-Tr1"
        Me.chk_tr1.UseVisualStyleBackColor = True
        '
        'chk_t6z
        '
        Me.chk_t6z.AutoSize = True
        Me.chk_t6z.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chk_t6z.ForeColor = System.Drawing.Color.Brown
        Me.chk_t6z.Location = New System.Drawing.Point(914, 88)
        Me.chk_t6z.Name = "chk_t6z"
        Me.chk_t6z.Size = New System.Drawing.Size(46, 17)
        Me.chk_t6z.TabIndex = 41
        Me.chk_t6z.Text = "- ( )"
        Me.chk_t6z.UseVisualStyleBackColor = True
        '
        'chk_t4z
        '
        Me.chk_t4z.AutoSize = True
        Me.chk_t4z.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chk_t4z.ForeColor = System.Drawing.Color.DimGray
        Me.chk_t4z.Location = New System.Drawing.Point(914, 54)
        Me.chk_t4z.Name = "chk_t4z"
        Me.chk_t4z.Size = New System.Drawing.Size(46, 17)
        Me.chk_t4z.TabIndex = 40
        Me.chk_t4z.Text = "- ( )"
        Me.chk_t4z.UseVisualStyleBackColor = True
        '
        'btn_zoom
        '
        Me.btn_zoom.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btn_zoom.Image = Global.ZALVATIA.My.Resources.Resources.ZoomOut1
        Me.btn_zoom.Location = New System.Drawing.Point(864, 398)
        Me.btn_zoom.Name = "btn_zoom"
        Me.btn_zoom.Size = New System.Drawing.Size(BERI_PROGRAME, BERI_PROGRAME)
        Me.btn_zoom.TabIndex = 38
        Me.btn_zoom.UseVisualStyleBackColor = True
        '
        'tb_imelogfile
        '
        Me.tb_imelogfile.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tb_imelogfile.Location = New System.Drawing.Point(503, 438)
        Me.tb_imelogfile.Name = "tb_imelogfile"
        Me.tb_imelogfile.Size = New System.Drawing.Size(BERI_PARAMETRE, 21)
        Me.tb_imelogfile.TabIndex = 36
        Me.tb_imelogfile.Text = "kms"
        '
        'tb_logfile
        '
        Me.tb_logfile.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.tb_logfile.Location = New System.Drawing.Point(241, 438)
        Me.tb_logfile.Name = "tb_logfile"
        Me.tb_logfile.ReadOnly = True
        Me.tb_logfile.Size = New System.Drawing.Size(225, 21)
        Me.tb_logfile.TabIndex = 35
        Me.tb_logfile.Text = "c:\"
        '
        'btn_browselogfile
        '
        Me.btn_browselogfile.BackgroundImage = Global.ZALVATIA.My.Resources.Resources.Folder
        Me.btn_browselogfile.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_browselogfile.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btn_browselogfile.Location = New System.Drawing.Point(469, 432)
        Me.btn_browselogfile.Name = "btn_browselogfile"
        Me.btn_browselogfile.Size = New System.Drawing.Size(BERI_PROGRAME, BERI_PROGRAME)
        Me.btn_browselogfile.TabIndex = 34
        Me.btn_browselogfile.UseVisualStyleBackColor = True
        '
        'btn_clearchart
        '
        Me.btn_clearchart.BackgroundImage = Global.ZALVATIA.My.Resources.Resources.delete_chart_icon
        Me.btn_clearchart.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btn_clearchart.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btn_clearchart.Location = New System.Drawing.Point(900, 398)
        Me.btn_clearchart.Name = "btn_clearchart"
        Me.btn_clearchart.Size = New System.Drawing.Size(BERI_PROGRAME, BERI_PROGRAME)
        Me.btn_clearchart.TabIndex = 33
        Me.btn_clearchart.UseVisualStyleBackColor = True
        '
        'chb_logfile
        '
        Me.chb_logfile.AutoSize = True
        Me.chb_logfile.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chb_logfile.Location = New System.Drawing.Point(78, 440)
        Me.chb_logfile.Name = "chb_logfile"
        Me.chb_logfile.Size = New System.Drawing.Size(86, 19)
        Me.chb_logfile.TabIndex = 30
        Me.chb_logfile.Text = "Write to file"
        Me.chb_logfile.UseVisualStyleBackColor = True
        '
        'chk_r8
        '
        Me.chk_r8.AutoSize = True
        Me.chk_r8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chk_r8.ForeColor = System.Drawing.Color.MediumTurquoise
        Me.chk_r8.Location = New System.Drawing.Point(864, 234)
        Me.chk_r8.Name = "chk_r8"
        Me.chk_r8.Size = New System.Drawing.Size(50, 17)
        Me.chk_r8.TabIndex = 29
        Me.chk_r8.Text = "- R8"
        Me.chk_r8.UseVisualStyleBackColor = True
        '
        'chk_r7
        '
        Me.chk_r7.AutoSize = True
        Me.chk_r7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chk_r7.ForeColor = System.Drawing.Color.DeepPink
        Me.chk_r7.Location = New System.Drawing.Point(864, 251)
        Me.chk_r7.Name = "chk_r7"
        Me.chk_r7.Size = New System.Drawing.Size(50, 17)
        Me.chk_r7.TabIndex = 28
        Me.chk_r7.Text = "- R7"
        Me.chk_r7.UseVisualStyleBackColor = True
        '
        'chk_r6
        '
        Me.chk_r6.AutoSize = True
        Me.chk_r6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chk_r6.ForeColor = System.Drawing.Color.Violet
        Me.chk_r6.Location = New System.Drawing.Point(864, 268)
        Me.chk_r6.Name = "chk_r6"
        Me.chk_r6.Size = New System.Drawing.Size(50, 17)
        Me.chk_r6.TabIndex = 27
        Me.chk_r6.Text = "- R6"
        Me.chk_r6.UseVisualStyleBackColor = True
        '
        'chk_r5
        '
        Me.chk_r5.AutoSize = True
        Me.chk_r5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chk_r5.ForeColor = System.Drawing.Color.DarkGray
        Me.chk_r5.Location = New System.Drawing.Point(864, 285)
        Me.chk_r5.Name = "chk_r5"
        Me.chk_r5.Size = New System.Drawing.Size(50, 17)
        Me.chk_r5.TabIndex = 26
        Me.chk_r5.Text = "- R5"
        Me.chk_r5.UseVisualStyleBackColor = True
        '
        'chk_r4
        '
        Me.chk_r4.AutoSize = True
        Me.chk_r4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chk_r4.ForeColor = System.Drawing.Color.LightSeaGreen
        Me.chk_r4.Location = New System.Drawing.Point(864, 302)
        Me.chk_r4.Name = "chk_r4"
        Me.chk_r4.Size = New System.Drawing.Size(50, 17)
        Me.chk_r4.TabIndex = 25
        Me.chk_r4.Text = "- R4"
        Me.chk_r4.UseVisualStyleBackColor = True
        '
        'chk_r3
        '
        Me.chk_r3.AutoSize = True
        Me.chk_r3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chk_r3.ForeColor = System.Drawing.Color.Tomato
        Me.chk_r3.Location = New System.Drawing.Point(864, 319)
        Me.chk_r3.Name = "chk_r3"
        Me.chk_r3.Size = New System.Drawing.Size(50, 17)
        Me.chk_r3.TabIndex = 24
        Me.chk_r3.Text = "- R3"
        Me.chk_r3.UseVisualStyleBackColor = True
        '
        'chk_r2
        '
        Me.chk_r2.AutoSize = True
        Me.chk_r2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chk_r2.ForeColor = System.Drawing.Color.Chocolate
        Me.chk_r2.Location = New System.Drawing.Point(864, 336)
        Me.chk_r2.Name = "chk_r2"
        Me.chk_r2.Size = New System.Drawing.Size(50, 17)
        Me.chk_r2.TabIndex = 23
        Me.chk_r2.Text = "- R2"
        Me.chk_r2.UseVisualStyleBackColor = True
        '
        'chk_r1
        '
        Me.chk_r1.AutoSize = True
        Me.chk_r1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chk_r1.ForeColor = System.Drawing.Color.Olive
        Me.chk_r1.Location = New System.Drawing.Point(864, 353)
        Me.chk_r1.Name = "chk_r1"
        Me.chk_r1.Size = New System.Drawing.Size(50, 17)
        Me.chk_r1.TabIndex = 22
        Me.chk_r1.Text = "- R1"
        Me.chk_r1.UseVisualStyleBackColor = True
        '
        'chk_t8
        '
        Me.chk_t8.AutoSize = True
        Me.chk_t8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chk_t8.ForeColor = System.Drawing.Color.Orange
        Me.chk_t8.Location = New System.Drawing.Point(864, 122)
        Me.chk_t8.Name = "chk_t8"
        Me.chk_t8.Size = New System.Drawing.Size(45, 17)
        Me.chk_t8.TabIndex = 20
        Me.chk_t8.Text = "-T8"
        Me.chk_t8.UseVisualStyleBackColor = True
        '
        'chk_t7
        '
        Me.chk_t7.AutoSize = True
        Me.chk_t7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chk_t7.ForeColor = System.Drawing.Color.YellowGreen
        Me.chk_t7.Location = New System.Drawing.Point(864, 105)
        Me.chk_t7.Name = "chk_t7"
        Me.chk_t7.Size = New System.Drawing.Size(45, 17)
        Me.chk_t7.TabIndex = 19
        Me.chk_t7.Text = "-T7"
        Me.chk_t7.UseVisualStyleBackColor = True
        '
        'chk_t6
        '
        Me.chk_t6.AutoSize = True
        Me.chk_t6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chk_t6.ForeColor = System.Drawing.Color.Brown
        Me.chk_t6.Location = New System.Drawing.Point(864, 88)
        Me.chk_t6.Name = "chk_t6"
        Me.chk_t6.Size = New System.Drawing.Size(45, 17)
        Me.chk_t6.TabIndex = 18
        Me.chk_t6.Text = "-T6"
        Me.chk_t6.UseVisualStyleBackColor = True
        '
        'chk_t5
        '
        Me.chk_t5.AutoSize = True
        Me.chk_t5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chk_t5.ForeColor = System.Drawing.Color.Black
        Me.chk_t5.Location = New System.Drawing.Point(864, 71)
        Me.chk_t5.Name = "chk_t5"
        Me.chk_t5.Size = New System.Drawing.Size(45, 17)
        Me.chk_t5.TabIndex = 17
        Me.chk_t5.Text = "-T5"
        Me.chk_t5.UseVisualStyleBackColor = True
        '
        'chk_t4
        '
        Me.chk_t4.AutoSize = True
        Me.chk_t4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chk_t4.ForeColor = System.Drawing.Color.DimGray
        Me.chk_t4.Location = New System.Drawing.Point(864, 54)
        Me.chk_t4.Name = "chk_t4"
        Me.chk_t4.Size = New System.Drawing.Size(45, 17)
        Me.chk_t4.TabIndex = 16
        Me.chk_t4.Text = "-T4"
        Me.chk_t4.UseVisualStyleBackColor = True
        '
        'chk_t3
        '
        Me.chk_t3.AutoSize = True
        Me.chk_t3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chk_t3.ForeColor = System.Drawing.Color.Blue
        Me.chk_t3.Location = New System.Drawing.Point(864, 37)
        Me.chk_t3.Name = "chk_t3"
        Me.chk_t3.Size = New System.Drawing.Size(45, 17)
        Me.chk_t3.TabIndex = 15
        Me.chk_t3.Text = "-T3"
        Me.chk_t3.UseVisualStyleBackColor = True
        '
        'chk_t2
        '
        Me.chk_t2.AutoSize = True
        Me.chk_t2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chk_t2.ForeColor = System.Drawing.Color.Green
        Me.chk_t2.Location = New System.Drawing.Point(864, 20)
        Me.chk_t2.Name = "chk_t2"
        Me.chk_t2.Size = New System.Drawing.Size(45, 17)
        Me.chk_t2.TabIndex = 14
        Me.chk_t2.Text = "-T2"
        Me.chk_t2.UseVisualStyleBackColor = True
        '
        'chk_t1
        '
        Me.chk_t1.AutoSize = True
        Me.chk_t1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.chk_t1.ForeColor = System.Drawing.Color.Red
        Me.chk_t1.Location = New System.Drawing.Point(864, 3)
        Me.chk_t1.Name = "chk_t1"
        Me.chk_t1.Size = New System.Drawing.Size(45, 17)
        Me.chk_t1.TabIndex = 13
        Me.chk_t1.Text = "-T1"
        Me.chk_t1.UseVisualStyleBackColor = True
        '
        'Chart1
        '
        Me.Chart1.AntiAliasing = System.Windows.Forms.DataVisualization.Charting.AntiAliasingStyles.None
        Me.Chart1.BackColor = System.Drawing.Color.PowderBlue
        Me.Chart1.BorderlineColor = System.Drawing.Color.DarkGray
        Me.Chart1.BorderlineDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Solid
        Me.Chart1.BorderlineWidth = 2
        Me.Chart1.BorderSkin.BorderWidth = 2
        Me.Chart1.BorderSkin.PageColor = System.Drawing.Color.Gainsboro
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
        ChartArea1.AxisY2.Maximum = 2000.0R
        ChartArea1.BackColor = System.Drawing.Color.White
        ChartArea1.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea1)
        Legend1.Enabled = False
        Legend1.LegendStyle = System.Windows.Forms.DataVisualization.Charting.LegendStyle.Column
        Legend1.Name = "Legend1"
        Me.Chart1.Legends.Add(Legend1)
        Me.Chart1.Location = New System.Drawing.Point(3, 3)
        Me.Chart1.Name = "Chart1"
        Series17.ChartArea = "ChartArea1"
        Series17.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series17.Legend = "Legend1"
        Series17.Name = "T1"
        Series17.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.[Single]
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series2.Legend = "Legend1"
        Series2.Name = "T2"
        Series2.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.[Single]
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series3.Legend = "Legend1"
        Series3.Name = "T3"
        Series3.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.[Single]
        Series4.ChartArea = "ChartArea1"
        Series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series4.Legend = "Legend1"
        Series4.Name = "T4"
        Series4.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.[Single]
        Series5.ChartArea = "ChartArea1"
        Series5.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series5.Legend = "Legend1"
        Series5.Name = "T5"
        Series5.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.[Single]
        Series6.ChartArea = "ChartArea1"
        Series6.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series6.Legend = "Legend1"
        Series6.Name = "T6"
        Series6.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.[Single]
        Series7.ChartArea = "ChartArea1"
        Series7.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series7.Legend = "Legend1"
        Series7.Name = "T7"
        Series7.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.[Single]
        Series8.ChartArea = "ChartArea1"
        Series8.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series8.Legend = "Legend1"
        Series8.Name = "T8"
        Series8.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.[Single]
        Series9.ChartArea = "ChartArea1"
        Series9.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series9.Legend = "Legend1"
        Series9.Name = "Tr1"
        Series9.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.[Single]
        Series18.ChartArea = "ChartArea1"
        Series18.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series18.Legend = "Legend1"
        Series18.Name = "Tr2"
        Series18.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.[Single]
        Series19.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.DashDotDot
        Series19.ChartArea = "ChartArea1"
        Series19.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series19.Legend = "Legend1"
        Series19.Name = "T4z"
        Series19.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.[Single]
        Series20.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.DashDotDot
        Series20.ChartArea = "ChartArea1"
        Series20.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series20.Legend = "Legend1"
        Series20.Name = "T6z"
        Series20.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.[Single]
        Series21.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.DashDotDot
        Series21.ChartArea = "ChartArea1"
        Series21.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series21.Legend = "Legend1"
        Series21.Name = "Tr1z"
        Series21.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.[Single]
        Series22.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.DashDotDot
        Series22.ChartArea = "ChartArea1"
        Series22.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series22.Legend = "Legend1"
        Series22.Name = "Tr2z"
        Series22.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.[Single]
        Series23.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        Series23.BorderWidth = 2
        Series23.ChartArea = "ChartArea1"
        Series23.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series23.Legend = "Legend1"
        Series23.Name = "R1"
        Series23.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Series23.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Int32
        Series24.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        Series24.BorderWidth = 2
        Series24.ChartArea = "ChartArea1"
        Series24.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series24.Legend = "Legend1"
        Series24.Name = "R2"
        Series24.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Series24.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Int32
        Series25.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        Series25.BorderWidth = 2
        Series25.ChartArea = "ChartArea1"
        Series25.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series25.Legend = "Legend1"
        Series25.Name = "R3"
        Series25.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Series25.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Int32
        Series26.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        Series26.BorderWidth = 2
        Series26.ChartArea = "ChartArea1"
        Series26.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series26.Legend = "Legend1"
        Series26.Name = "R4"
        Series26.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Series26.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Int32
        Series27.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        Series27.BorderWidth = 2
        Series27.ChartArea = "ChartArea1"
        Series27.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series27.Legend = "Legend1"
        Series27.Name = "R5"
        Series27.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Series27.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Int32
        Series28.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        Series28.BorderWidth = 2
        Series28.ChartArea = "ChartArea1"
        Series28.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series28.Legend = "Legend1"
        Series28.Name = "R6"
        Series28.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Series28.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Int32
        Series29.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        Series29.BorderWidth = 2
        Series29.ChartArea = "ChartArea1"
        Series29.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series29.Legend = "Legend1"
        Series29.Name = "R7"
        Series29.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Series29.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Int32
        Series30.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        Series30.BorderWidth = 2
        Series30.ChartArea = "ChartArea1"
        Series30.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series30.Legend = "Legend1"
        Series30.Name = "R8"
        Series30.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Series30.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Int32
        Series31.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        Series31.BorderWidth = 2
        Series31.ChartArea = "ChartArea1"
        Series31.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series31.Color = System.Drawing.Color.MediumTurquoise
        Series31.Enabled = False
        Series31.Legend = "Legend1"
        Series31.Name = "R9"
        Series31.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Series31.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Int32
        Series32.BorderDashStyle = System.Windows.Forms.DataVisualization.Charting.ChartDashStyle.Dot
        Series32.BorderWidth = 2
        Series32.ChartArea = "ChartArea1"
        Series32.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.FastLine
        Series32.Color = System.Drawing.Color.OliveDrab
        Series32.Enabled = False
        Series32.Legend = "Legend1"
        Series32.Name = "R10"
        Series32.YAxisType = System.Windows.Forms.DataVisualization.Charting.AxisType.Secondary
        Series32.YValueType = System.Windows.Forms.DataVisualization.Charting.ChartValueType.Int32
        Me.Chart1.Series.Add(Series17)
        Me.Chart1.Series.Add(Series2)
        Me.Chart1.Series.Add(Series3)
        Me.Chart1.Series.Add(Series4)
        Me.Chart1.Series.Add(Series5)
        Me.Chart1.Series.Add(Series6)
        Me.Chart1.Series.Add(Series7)
        Me.Chart1.Series.Add(Series8)
        Me.Chart1.Series.Add(Series9)
        Me.Chart1.Series.Add(Series18)
        Me.Chart1.Series.Add(Series19)
        Me.Chart1.Series.Add(Series20)
        Me.Chart1.Series.Add(Series21)
        Me.Chart1.Series.Add(Series22)
        Me.Chart1.Series.Add(Series23)
        Me.Chart1.Series.Add(Series24)
        Me.Chart1.Series.Add(Series25)
        Me.Chart1.Series.Add(Series26)
        Me.Chart1.Series.Add(Series27)
        Me.Chart1.Series.Add(Series28)
        Me.Chart1.Series.Add(Series29)
        Me.Chart1.Series.Add(Series30)
        Me.Chart1.Series.Add(Series31)
        Me.Chart1.Series.Add(Series32)
        Me.Chart1.Size = New System.Drawing.Size(855, 427)
        Me.Chart1.TabIndex = 21
        Me.Chart1.Text = "Chart1"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(631, 439)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 18)
        Me.Label1.TabIndex = 52
        Me.Label1.Text = ".log"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pn_temperature
        '
        Me.pn_temperature.BackColor = System.Drawing.SystemColors.Control
        Me.pn_temperature.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pn_temperature.Controls.Add(Me.pn_energija)
        Me.pn_temperature.Controls.Add(Me.num_tr2)
        Me.pn_temperature.Controls.Add(Me.num_tr1)
        Me.pn_temperature.Controls.Add(Me.lb_tr1)
        Me.pn_temperature.Controls.Add(Me.lb_tr2)
        Me.pn_temperature.Controls.Add(Me.num_t8)
        Me.pn_temperature.Controls.Add(Me.num_t7)
        Me.pn_temperature.Controls.Add(Me.num_t6)
        Me.pn_temperature.Controls.Add(Me.num_t5)
        Me.pn_temperature.Controls.Add(Me.num_t4)
        Me.pn_temperature.Controls.Add(Me.num_t3)
        Me.pn_temperature.Controls.Add(Me.num_t2)
        Me.pn_temperature.Controls.Add(Me.lb_t3)
        Me.pn_temperature.Controls.Add(Me.num_t1)
        Me.pn_temperature.Controls.Add(Me.lb_t1)
        Me.pn_temperature.Controls.Add(Me.lb_t8)
        Me.pn_temperature.Controls.Add(Me.lb_t2)
        Me.pn_temperature.Controls.Add(Me.lb_t7)
        Me.pn_temperature.Controls.Add(Me.lb_t4)
        Me.pn_temperature.Controls.Add(Me.lb_t6)
        Me.pn_temperature.Controls.Add(Me.lb_t5)
        Me.pn_temperature.Controls.Add(Me.btn_vpis_setup)
        Me.pn_temperature.Controls.Add(Me.lb_izrac_t1)
        Me.pn_temperature.Controls.Add(Me.lb_izrac_t2)
        Me.pn_temperature.Controls.Add(Me.lb_izrac_t3)
        Me.pn_temperature.Controls.Add(Me.lb_izrac_t4)
        Me.pn_temperature.Controls.Add(Me.lb_izrac_t5)
        Me.pn_temperature.Controls.Add(Me.lb_izrac_t6)
        Me.pn_temperature.Controls.Add(Me.lb_izrac_t7)
        Me.pn_temperature.Controls.Add(Me.lb_izrac_tr1)
        Me.pn_temperature.Controls.Add(Me.lb_izrac_t8)
        Me.pn_temperature.Controls.Add(Me.lb_izrac_tr2)
        Me.pn_temperature.Enabled = False
        Me.pn_temperature.Location = New System.Drawing.Point(494, 532)
        Me.pn_temperature.Name = "pn_temperature"
        Me.pn_temperature.Size = New System.Drawing.Size(493, 130)
        Me.pn_temperature.TabIndex = 8
        '
        'pn_energija
        '
        Me.pn_energija.Controls.Add(Me.lb_mocelek)
        Me.pn_energija.Controls.Add(Me.lb_energija24h)
        Me.pn_energija.Controls.Add(Me.lb_energija)
        Me.pn_energija.Controls.Add(Me.lb_pretok)
        Me.pn_energija.Controls.Add(Me.lb_mocsonce)
        Me.pn_energija.Location = New System.Drawing.Point(311, 54)
        Me.pn_energija.Name = "pn_energija"
        Me.pn_energija.Size = New System.Drawing.Size(178, 72)
        Me.pn_energija.TabIndex = 54
        Me.pn_energija.Visible = False
        '
        'lb_mocelek
        '
        Me.lb_mocelek.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb_mocelek.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lb_mocelek.Location = New System.Drawing.Point(1, 1)
        Me.lb_mocelek.Name = "lb_mocelek"
        Me.lb_mocelek.Size = New System.Drawing.Size(83, 16)
        Me.lb_mocelek.TabIndex = 16
        Me.lb_mocelek.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lb_mocelek.Visible = False
        '
        'lb_energija24h
        '
        Me.lb_energija24h.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb_energija24h.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lb_energija24h.Location = New System.Drawing.Point(1, 55)
        Me.lb_energija24h.Name = "lb_energija24h"
        Me.lb_energija24h.Size = New System.Drawing.Size(175, 16)
        Me.lb_energija24h.TabIndex = 14
        Me.lb_energija24h.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_energija
        '
        Me.lb_energija.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb_energija.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lb_energija.Location = New System.Drawing.Point(1, 37)
        Me.lb_energija.Name = "lb_energija"
        Me.lb_energija.Size = New System.Drawing.Size(175, 16)
        Me.lb_energija.TabIndex = 13
        Me.lb_energija.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_pretok
        '
        Me.lb_pretok.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb_pretok.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lb_pretok.Location = New System.Drawing.Point(85, 19)
        Me.lb_pretok.Name = "lb_pretok"
        Me.lb_pretok.Size = New System.Drawing.Size(91, 16)
        Me.lb_pretok.TabIndex = 12
        Me.lb_pretok.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_mocsonce
        '
        Me.lb_mocsonce.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb_mocsonce.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lb_mocsonce.Location = New System.Drawing.Point(1, 19)
        Me.lb_mocsonce.Name = "lb_mocsonce"
        Me.lb_mocsonce.Size = New System.Drawing.Size(83, 16)
        Me.lb_mocsonce.TabIndex = 11
        Me.lb_mocsonce.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'num_tr2
        '
        Me.num_tr2.DecimalPlaces = 1
        Me.num_tr2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.num_tr2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.num_tr2.Location = New System.Drawing.Point(191, VPIS_TIPALA)
        Me.num_tr2.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.num_tr2.Name = "num_tr2"
        Me.num_tr2.Size = New System.Drawing.Size(60, 22)
        Me.num_tr2.TabIndex = 50
        Me.num_tr2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.num_tr2.Visible = False
        '
        'num_tr1
        '
        Me.num_tr1.DecimalPlaces = 1
        Me.num_tr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.num_tr1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.num_tr1.Location = New System.Drawing.Point(191, 77)
        Me.num_tr1.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.num_tr1.Name = "num_tr1"
        Me.num_tr1.Size = New System.Drawing.Size(60, 22)
        Me.num_tr1.TabIndex = 49
        Me.num_tr1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.num_tr1.Visible = False
        '
        'lb_tr1
        '
        Me.lb_tr1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb_tr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lb_tr1.Location = New System.Drawing.Point(156, 77)
        Me.lb_tr1.Name = "lb_tr1"
        Me.lb_tr1.Size = New System.Drawing.Size(97, 23)
        Me.lb_tr1.TabIndex = 47
        Me.lb_tr1.Text = "Tr1="
        Me.lb_tr1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_tr2
        '
        Me.lb_tr2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb_tr2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lb_tr2.Location = New System.Drawing.Point(156, VPIS_TIPALA)
        Me.lb_tr2.Name = "lb_tr2"
        Me.lb_tr2.Size = New System.Drawing.Size(97, 23)
        Me.lb_tr2.TabIndex = 48
        Me.lb_tr2.Text = "Tr2="
        Me.lb_tr2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'num_t8
        '
        Me.num_t8.DecimalPlaces = 1
        Me.num_t8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.num_t8.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.num_t8.Location = New System.Drawing.Point(191, 52)
        Me.num_t8.Maximum = New Decimal(New Integer() {160, 0, 0, 0})
        Me.num_t8.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.num_t8.Name = "num_t8"
        Me.num_t8.Size = New System.Drawing.Size(60, 22)
        Me.num_t8.TabIndex = 37
        Me.num_t8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.num_t8.Visible = False
        '
        'num_t7
        '
        Me.num_t7.DecimalPlaces = 1
        Me.num_t7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
    End Sub

End Class
