Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'num_t7
        '
        Me.num_t7.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.num_t7.Location = New System.Drawing.Point(191, 27)
        Me.num_t7.Maximum = New Decimal(New Integer() {160, 0, 0, 0})
        Me.num_t7.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.num_t7.Name = "num_t7"
        Me.num_t7.Size = New System.Drawing.Size(60, 22)
        Me.num_t7.TabIndex = 36
        Me.num_t7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.num_t7.Visible = False
        '
        'num_t6
        '
        Me.num_t6.DecimalPlaces = 1
        Me.num_t6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.num_t6.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.num_t6.Location = New System.Drawing.Point(191, 2)
        Me.num_t6.Maximum = New Decimal(New Integer() {160, 0, 0, 0})
        Me.num_t6.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.num_t6.Name = "num_t6"
        Me.num_t6.Size = New System.Drawing.Size(60, 22)
        Me.num_t6.TabIndex = 35
        Me.num_t6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.num_t6.Visible = False
        '
        'num_t5
        '
        Me.num_t5.DecimalPlaces = 1
        Me.num_t5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.num_t5.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.num_t5.Location = New System.Drawing.Point(34, VPIS_TIPALA)
        Me.num_t5.Maximum = New Decimal(New Integer() {160, 0, 0, 0})
        Me.num_t5.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.num_t5.Name = "num_t5"
        Me.num_t5.Size = New System.Drawing.Size(60, 22)
        Me.num_t5.TabIndex = 34
        Me.num_t5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.num_t5.Visible = False
        '
        'num_t4
        '
        Me.num_t4.DecimalPlaces = 1
        Me.num_t4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.num_t4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.num_t4.Location = New System.Drawing.Point(34, 77)
        Me.num_t4.Maximum = New Decimal(New Integer() {160, 0, 0, 0})
        Me.num_t4.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.num_t4.Name = "num_t4"
        Me.num_t4.Size = New System.Drawing.Size(60, 22)
        Me.num_t4.TabIndex = 33
        Me.num_t4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.num_t4.Visible = False
        '
        'num_t3
        '
        Me.num_t3.DecimalPlaces = 1
        Me.num_t3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.num_t3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.num_t3.Location = New System.Drawing.Point(34, 52)
        Me.num_t3.Maximum = New Decimal(New Integer() {160, 0, 0, 0})
        Me.num_t3.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.num_t3.Name = "num_t3"
        Me.num_t3.Size = New System.Drawing.Size(60, 22)
        Me.num_t3.TabIndex = BERI_PROGRAME
        Me.num_t3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.num_t3.Visible = False
        '
        'num_t2
        '
        Me.num_t2.DecimalPlaces = 1
        Me.num_t2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.num_t2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.num_t2.Location = New System.Drawing.Point(34, 27)
        Me.num_t2.Maximum = New Decimal(New Integer() {160, 0, 0, 0})
        Me.num_t2.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.num_t2.Name = "num_t2"
        Me.num_t2.Size = New System.Drawing.Size(60, 22)
        Me.num_t2.TabIndex = 31
        Me.num_t2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.num_t2.Visible = False
        '
        'lb_t3
        '
        Me.lb_t3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb_t3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lb_t3.Location = New System.Drawing.Point(2, 52)
        Me.lb_t3.Name = "lb_t3"
        Me.lb_t3.Size = New System.Drawing.Size(94, 23)
        Me.lb_t3.TabIndex = 12
        Me.lb_t3.Text = "T3="
        Me.lb_t3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'num_t1
        '
        Me.num_t1.DecimalPlaces = 1
        Me.num_t1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.num_t1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.num_t1.Location = New System.Drawing.Point(34, 2)
        Me.num_t1.Maximum = New Decimal(New Integer() {160, 0, 0, 0})
        Me.num_t1.Minimum = New Decimal(New Integer() {20, 0, 0, -2147483648})
        Me.num_t1.Name = "num_t1"
        Me.num_t1.Size = New System.Drawing.Size(60, 22)
        Me.num_t1.TabIndex = 30
        Me.num_t1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.num_t1.Visible = False
        '
        'lb_t1
        '
        Me.lb_t1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb_t1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lb_t1.Location = New System.Drawing.Point(2, 2)
        Me.lb_t1.Name = "lb_t1"
        Me.lb_t1.Size = New System.Drawing.Size(94, 23)
        Me.lb_t1.TabIndex = 10
        Me.lb_t1.Text = "T1="
        Me.lb_t1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_t8
        '
        Me.lb_t8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb_t8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lb_t8.Location = New System.Drawing.Point(156, 52)
        Me.lb_t8.Name = "lb_t8"
        Me.lb_t8.Size = New System.Drawing.Size(97, 23)
        Me.lb_t8.TabIndex = 17
        Me.lb_t8.Text = "T8="
        Me.lb_t8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_t2
        '
        Me.lb_t2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb_t2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lb_t2.Location = New System.Drawing.Point(2, 27)
        Me.lb_t2.Name = "lb_t2"
        Me.lb_t2.Size = New System.Drawing.Size(94, 23)
        Me.lb_t2.TabIndex = 11
        Me.lb_t2.Text = "T2="
        Me.lb_t2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_t7
        '
        Me.lb_t7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb_t7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lb_t7.Location = New System.Drawing.Point(156, 27)
        Me.lb_t7.Name = "lb_t7"
        Me.lb_t7.Size = New System.Drawing.Size(97, 23)
        Me.lb_t7.TabIndex = 16
        Me.lb_t7.Text = "T7="
        Me.lb_t7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_t4
        '
        Me.lb_t4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb_t4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lb_t4.Location = New System.Drawing.Point(2, 77)
        Me.lb_t4.Name = "lb_t4"
        Me.lb_t4.Size = New System.Drawing.Size(94, 23)
        Me.lb_t4.TabIndex = 13
        Me.lb_t4.Text = "T4="
        Me.lb_t4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_t6
        '
        Me.lb_t6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb_t6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lb_t6.Location = New System.Drawing.Point(156, 2)
        Me.lb_t6.Name = "lb_t6"
        Me.lb_t6.Size = New System.Drawing.Size(97, 23)
        Me.lb_t6.TabIndex = 15
        Me.lb_t6.Text = "T6="
        Me.lb_t6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lb_t5
        '
        Me.lb_t5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb_t5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lb_t5.Location = New System.Drawing.Point(2, VPIS_TIPALA)
        Me.lb_t5.Name = "lb_t5"
        Me.lb_t5.Size = New System.Drawing.Size(94, 23)
        Me.lb_t5.TabIndex = 14
        Me.lb_t5.Text = "T5="
        Me.lb_t5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn_vpis_setup
        '
        Me.btn_vpis_setup.Location = New System.Drawing.Point(65, 273)
        Me.btn_vpis_setup.Name = "btn_vpis_setup"
        Me.btn_vpis_setup.Size = New System.Drawing.Size(81, 24)
        Me.btn_vpis_setup.TabIndex = 3
        Me.btn_vpis_setup.Text = "Vpis"
        Me.btn_vpis_setup.UseVisualStyleBackColor = True
        '
        'lb_izrac_t1
        '
        Me.lb_izrac_t1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lb_izrac_t1.Location = New System.Drawing.Point(93, 1)
        Me.lb_izrac_t1.Name = "lb_izrac_t1"
        Me.lb_izrac_t1.Size = New System.Drawing.Size(50, 24)
        Me.lb_izrac_t1.TabIndex = 38
        Me.lb_izrac_t1.Text = "(22,0)"
        Me.lb_izrac_t1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lb_izrac_t1.Visible = False
        '
        'lb_izrac_t2
        '
        Me.lb_izrac_t2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lb_izrac_t2.Location = New System.Drawing.Point(93, 26)
        Me.lb_izrac_t2.Name = "lb_izrac_t2"
        Me.lb_izrac_t2.Size = New System.Drawing.Size(50, 24)
        Me.lb_izrac_t2.TabIndex = 39
        Me.lb_izrac_t2.Text = "(20,0)"
        Me.lb_izrac_t2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lb_izrac_t2.Visible = False
        '
        'lb_izrac_t3
        '
        Me.lb_izrac_t3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lb_izrac_t3.Location = New System.Drawing.Point(93, 51)
        Me.lb_izrac_t3.Name = "lb_izrac_t3"
        Me.lb_izrac_t3.Size = New System.Drawing.Size(50, 24)
        Me.lb_izrac_t3.TabIndex = 40
        Me.lb_izrac_t3.Text = "(20,0)"
        Me.lb_izrac_t3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lb_izrac_t3.Visible = False
        '
        'lb_izrac_t4
        '
        Me.lb_izrac_t4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lb_izrac_t4.Location = New System.Drawing.Point(93, 76)
        Me.lb_izrac_t4.Name = "lb_izrac_t4"
        Me.lb_izrac_t4.Size = New System.Drawing.Size(50, 24)
        Me.lb_izrac_t4.TabIndex = 41
        Me.lb_izrac_t4.Text = "(20,0)"
        Me.lb_izrac_t4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lb_izrac_t4.Visible = False
        '
        'lb_izrac_t5
        '
        Me.lb_izrac_t5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lb_izrac_t5.Location = New System.Drawing.Point(93, BERI_TIPALA)
        Me.lb_izrac_t5.Name = "lb_izrac_t5"
        Me.lb_izrac_t5.Size = New System.Drawing.Size(50, 24)
        Me.lb_izrac_t5.TabIndex = 42
        Me.lb_izrac_t5.Text = "(20,0)"
        Me.lb_izrac_t5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lb_izrac_t5.Visible = False
        '
        'lb_izrac_t6
        '
        Me.lb_izrac_t6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lb_izrac_t6.Location = New System.Drawing.Point(251, 1)
        Me.lb_izrac_t6.Name = "lb_izrac_t6"
        Me.lb_izrac_t6.Size = New System.Drawing.Size(50, 24)
        Me.lb_izrac_t6.TabIndex = 43
        Me.lb_izrac_t6.Text = "(20,0)"
        Me.lb_izrac_t6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lb_izrac_t6.Visible = False
        '
        'lb_izrac_t7
        '
        Me.lb_izrac_t7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lb_izrac_t7.Location = New System.Drawing.Point(251, 26)
        Me.lb_izrac_t7.Name = "lb_izrac_t7"
        Me.lb_izrac_t7.Size = New System.Drawing.Size(50, 24)
        Me.lb_izrac_t7.TabIndex = 44
        Me.lb_izrac_t7.Text = "(20,0)"
        Me.lb_izrac_t7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lb_izrac_t7.Visible = False
        '
        'lb_izrac_tr1
        '
        Me.lb_izrac_tr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lb_izrac_tr1.Location = New System.Drawing.Point(251, 76)
        Me.lb_izrac_tr1.Name = "lb_izrac_tr1"
        Me.lb_izrac_tr1.Size = New System.Drawing.Size(50, 24)
        Me.lb_izrac_tr1.TabIndex = 51
        Me.lb_izrac_tr1.Text = "(20,0)"
        Me.lb_izrac_tr1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lb_izrac_tr1.Visible = False
        '
        'lb_izrac_t8
        '
        Me.lb_izrac_t8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lb_izrac_t8.Location = New System.Drawing.Point(251, 51)
        Me.lb_izrac_t8.Name = "lb_izrac_t8"
        Me.lb_izrac_t8.Size = New System.Drawing.Size(50, 24)
        Me.lb_izrac_t8.TabIndex = 45
        Me.lb_izrac_t8.Text = "(20,0)"
        Me.lb_izrac_t8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lb_izrac_t8.Visible = False
        '
        'lb_izrac_tr2
        '
        Me.lb_izrac_tr2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lb_izrac_tr2.Location = New System.Drawing.Point(251, BERI_TIPALA)
        Me.lb_izrac_tr2.Name = "lb_izrac_tr2"
        Me.lb_izrac_tr2.Size = New System.Drawing.Size(50, 24)
        Me.lb_izrac_tr2.TabIndex = 52
        Me.lb_izrac_tr2.Text = "(20,0)"
        Me.lb_izrac_tr2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lb_izrac_tr2.Visible = False
        '
        'lb_r3
        '
        Me.lb_r3.AutoSize = True
        Me.lb_r3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lb_r3.Location = New System.Drawing.Point(148, 2)
        Me.lb_r3.Name = "lb_r3"
        Me.lb_r3.Size = New System.Drawing.Size(24, 16)
        Me.lb_r3.TabIndex = 22
        Me.lb_r3.Text = "R3"
        '
        'lb_r1
        '
        Me.lb_r1.AutoSize = True
        Me.lb_r1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lb_r1.Location = New System.Drawing.Point(52, 2)
        Me.lb_r1.Name = "lb_r1"
        Me.lb_r1.Size = New System.Drawing.Size(24, 16)
        Me.lb_r1.TabIndex = 20
        Me.lb_r1.Text = "R1"
        '
        'lb_r0
        '
        Me.lb_r0.AutoSize = True
        Me.lb_r0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lb_r0.Location = New System.Drawing.Point(4, 2)
        Me.lb_r0.Name = "lb_r0"
        Me.lb_r0.Size = New System.Drawing.Size(24, 16)
        Me.lb_r0.TabIndex = 29
        Me.lb_r0.Text = "R0"
        Me.lb_r0.Visible = False
        '
        'lb_r2
        '
        Me.lb_r2.AutoSize = True
        Me.lb_r2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lb_r2.Location = New System.Drawing.Point(100, 2)
        Me.lb_r2.Name = "lb_r2"
        Me.lb_r2.Size = New System.Drawing.Size(24, 16)
        Me.lb_r2.TabIndex = 21
        Me.lb_r2.Text = "R2"
        '
        'lb_r9
        '
        Me.lb_r9.AutoSize = True
        Me.lb_r9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lb_r9.Location = New System.Drawing.Point(436, 2)
        Me.lb_r9.Name = "lb_r9"
        Me.lb_r9.Size = New System.Drawing.Size(24, 16)
        Me.lb_r9.TabIndex = 28
        Me.lb_r9.Text = "R9"
        Me.lb_r9.Visible = False
        '
        'lb_r4
        '
        Me.lb_r4.AutoSize = True
        Me.lb_r4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lb_r4.Location = New System.Drawing.Point(196, 2)
        Me.lb_r4.Name = "lb_r4"
        Me.lb_r4.Size = New System.Drawing.Size(24, 16)
        Me.lb_r4.TabIndex = 23
        Me.lb_r4.Text = "R4"
        '
        'lb_r8
        '
        Me.lb_r8.AutoSize = True
        Me.lb_r8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lb_r8.Location = New System.Drawing.Point(388, 2)
        Me.lb_r8.Name = "lb_r8"
        Me.lb_r8.Size = New System.Drawing.Size(24, 16)
        Me.lb_r8.TabIndex = 27
        Me.lb_r8.Text = "R8"
        '
        'lb_r5
        '
        Me.lb_r5.AutoSize = True
        Me.lb_r5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lb_r5.Location = New System.Drawing.Point(244, 2)
        Me.lb_r5.Name = "lb_r5"
        Me.lb_r5.Size = New System.Drawing.Size(24, 16)
        Me.lb_r5.TabIndex = 24
        Me.lb_r5.Text = "R5"
        '
        'lb_r7
        '
        Me.lb_r7.AutoSize = True
        Me.lb_r7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lb_r7.Location = New System.Drawing.Point(340, 2)
        Me.lb_r7.Name = "lb_r7"
        Me.lb_r7.Size = New System.Drawing.Size(24, 16)
        Me.lb_r7.TabIndex = 26
        Me.lb_r7.Text = "R7"
        '
        'lb_r6
        '
        Me.lb_r6.AutoSize = True
        Me.lb_r6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lb_r6.Location = New System.Drawing.Point(292, 2)
        Me.lb_r6.Name = "lb_r6"
        Me.lb_r6.Size = New System.Drawing.Size(24, 16)
        Me.lb_r6.TabIndex = 25
        Me.lb_r6.Text = "R6"
        '
        'lb_stevec_no_crlf
        '
        Me.lb_stevec_no_crlf.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lb_stevec_no_crlf.Location = New System.Drawing.Point(517, 3)
        Me.lb_stevec_no_crlf.Name = "lb_stevec_no_crlf"
        Me.lb_stevec_no_crlf.Size = New System.Drawing.Size(40, 19)
        Me.lb_stevec_no_crlf.TabIndex = 14
        Me.lb_stevec_no_crlf.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_stevec_no_crlf.Visible = False
        '
        'ComboPorts
        '
        Me.ComboPorts.FormattingEnabled = True
        Me.ComboPorts.Location = New System.Drawing.Point(440, 2)
        Me.ComboPorts.Name = "ComboPorts"
        Me.ComboPorts.Size = New System.Drawing.Size(72, 21)
        Me.ComboPorts.Sorted = True
        Me.ComboPorts.TabIndex = 27
        '
        'Timer_modbus
        '
        Me.Timer_modbus.Interval = 250
        '
        'lbport
        '
        Me.lbport.AutoSize = True
        Me.lbport.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lbport.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lbport.ForeColor = System.Drawing.Color.Red
        Me.lbport.Location = New System.Drawing.Point(398, 4)
        Me.lbport.Name = "lbport"
        Me.lbport.Size = New System.Drawing.Size(40, 16)
        Me.lbport.TabIndex = 29
        Me.lbport.Text = "Port:"
        '
        'Timer_online
        '
        Me.Timer_online.Interval = TIME_ONLINE_INTERVAL_USB
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(59, 20)
        Me.ToolStripMenuItem2.Text = "&Program"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(149, 6)
        '
        'IzhodToolStripMenuItem1
        '
        Me.IzhodToolStripMenuItem1.Name = "IzhodToolStripMenuItem1"
        Me.IzhodToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.IzhodToolStripMenuItem1.Text = "&Izhod"
        '
        'lb_tip
        '
        Me.lb_tip.BackColor = System.Drawing.Color.Transparent
        Me.lb_tip.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lb_tip.Location = New System.Drawing.Point(0, 1)
        Me.lb_tip.Name = "lb_tip"
        Me.lb_tip.Size = New System.Drawing.Size(40, 18)
        Me.lb_tip.TabIndex = 30
        Me.lb_tip.Text = "Type:"
        Me.lb_tip.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lb_tipverzija
        '
        Me.lb_tipverzija.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb_tipverzija.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lb_tipverzija.Location = New System.Drawing.Point(40, 3)
        Me.lb_tipverzija.Name = "lb_tipverzija"
        Me.lb_tipverzija.Size = New System.Drawing.Size(140, 16)
        Me.lb_tipverzija.TabIndex = 31
        Me.lb_tipverzija.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_shema
        '
        Me.lb_shema.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb_shema.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lb_shema.Location = New System.Drawing.Point(332, 3)
        Me.lb_shema.Name = "lb_shema"
        Me.lb_shema.Size = New System.Drawing.Size(56, 16)
        Me.lb_shema.TabIndex = BERI_PROGRAME
        Me.lb_shema.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_shemaizpis
        '
        Me.lb_shemaizpis.BackColor = System.Drawing.Color.Transparent
        Me.lb_shemaizpis.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lb_shemaizpis.Location = New System.Drawing.Point(197, 1)
        Me.lb_shemaizpis.Name = "lb_shemaizpis"
        Me.lb_shemaizpis.Size = New System.Drawing.Size(135, 18)
        Me.lb_shemaizpis.TabIndex = 33
        Me.lb_shemaizpis.Text = "Hydrauligschema:"
        Me.lb_shemaizpis.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lb_stevec_no_lrc
        '
        Me.lb_stevec_no_lrc.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lb_stevec_no_lrc.Location = New System.Drawing.Point(563, 3)
        Me.lb_stevec_no_lrc.Name = "lb_stevec_no_lrc"
        Me.lb_stevec_no_lrc.Size = New System.Drawing.Size(40, 19)
        Me.lb_stevec_no_lrc.TabIndex = 34
        Me.lb_stevec_no_lrc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb_stevec_no_lrc.Visible = False
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ShowAlways = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'btn_online
        '
        Me.btn_online.BackgroundImage = Global.ZALVATIA.My.Resources.Resources.PC1
        Me.btn_online.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_online.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_online.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btn_online.Location = New System.Drawing.Point(165, 36)
        Me.btn_online.Name = "btn_online"
        Me.btn_online.Size = New System.Drawing.Size(70, 56)
        Me.btn_online.TabIndex = BERI_PROGRAME
        Me.ToolTip1.SetToolTip(Me.btn_online, "Vklop / izklop zajema podatkov.")
        Me.btn_online.UseVisualStyleBackColor = True
        '
        'btn_tcp_con_online
        '
        Me.btn_tcp_con_online.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.btn_tcp_con_online.ForeColor = System.Drawing.Color.Black
        Me.btn_tcp_con_online.Location = New System.Drawing.Point(315, 0)
        Me.btn_tcp_con_online.Name = "btn_tcp_con_online"
        Me.btn_tcp_con_online.Size = New System.Drawing.Size(31, 20)
        Me.btn_tcp_con_online.TabIndex = 60
        Me.btn_tcp_con_online.Text = "x"
        Me.ToolTip1.SetToolTip(Me.btn_tcp_con_online, "Connect without reading configuration")
        Me.btn_tcp_con_online.UseVisualStyleBackColor = True
        '
        'pn_izhodi
        '
        Me.pn_izhodi.BackColor = System.Drawing.SystemColors.Control
        Me.pn_izhodi.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pn_izhodi.Controls.Add(Me.lb_sr9)
        Me.pn_izhodi.Controls.Add(Me.lb_pwm9)
        Me.pn_izhodi.Controls.Add(Me.pic_r9_rocno)
        Me.pn_izhodi.Controls.Add(Me.pic_r0_rocno)
        Me.pn_izhodi.Controls.Add(Me.pic_r8_rocno)
        Me.pn_izhodi.Controls.Add(Me.pic_r7_rocno)
        Me.pn_izhodi.Controls.Add(Me.pic_r6_rocno)
        Me.pn_izhodi.Controls.Add(Me.pic_r5_rocno)
        Me.pn_izhodi.Controls.Add(Me.pic_r4_rocno)
        Me.pn_izhodi.Controls.Add(Me.pic_r3_rocno)
        Me.pn_izhodi.Controls.Add(Me.pic_r1_rocno)
        Me.pn_izhodi.Controls.Add(Me.pic_r2_rocno)
        Me.pn_izhodi.Controls.Add(Me.lb_sr8)
        Me.pn_izhodi.Controls.Add(Me.lb_sr7)
        Me.pn_izhodi.Controls.Add(Me.lb_sr6)
        Me.pn_izhodi.Controls.Add(Me.lb_sr5)
        Me.pn_izhodi.Controls.Add(Me.lb_sr4)
        Me.pn_izhodi.Controls.Add(Me.lb_sr3)
        Me.pn_izhodi.Controls.Add(Me.lb_sr2)
        Me.pn_izhodi.Controls.Add(Me.lb_sr1)
        Me.pn_izhodi.Controls.Add(Me.lb_sr0)
        Me.pn_izhodi.Controls.Add(Me.lb_r4)
        Me.pn_izhodi.Controls.Add(Me.lb_r6)
        Me.pn_izhodi.Controls.Add(Me.lb_r7)
        Me.pn_izhodi.Controls.Add(Me.lb_r5)
        Me.pn_izhodi.Controls.Add(Me.lb_r8)
        Me.pn_izhodi.Controls.Add(Me.lb_r9)
        Me.pn_izhodi.Controls.Add(Me.lb_r2)
        Me.pn_izhodi.Controls.Add(Me.lb_r0)
        Me.pn_izhodi.Controls.Add(Me.lb_r1)
        Me.pn_izhodi.Controls.Add(Me.lb_r3)
        Me.pn_izhodi.Controls.Add(Me.lb_pwm2)
        Me.pn_izhodi.Controls.Add(Me.lb_pwm3)
        Me.pn_izhodi.Controls.Add(Me.lb_pwm6)
        Me.pn_izhodi.Enabled = False
        Me.pn_izhodi.Location = New System.Drawing.Point(494, 664)
        Me.pn_izhodi.Name = "pn_izhodi"
        Me.pn_izhodi.Size = New System.Drawing.Size(493, 41)
        Me.pn_izhodi.TabIndex = 35
        '
        'lb_sr9
        '
        Me.lb_sr9.BackColor = System.Drawing.Color.Gray
        Me.lb_sr9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_sr9.Location = New System.Drawing.Point(440, 22)
        Me.lb_sr9.Name = "lb_sr9"
        Me.lb_sr9.Size = New System.Drawing.Size(12, 12)
        Me.lb_sr9.TabIndex = 39
        Me.lb_sr9.Visible = False
        '
        'lb_pwm9
        '
        Me.lb_pwm9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lb_pwm9.Location = New System.Drawing.Point(451, 21)
        Me.lb_pwm9.Name = "lb_pwm9"
        Me.lb_pwm9.Size = New System.Drawing.Size(30, 14)
        Me.lb_pwm9.TabIndex = 79
        Me.lb_pwm9.Text = "40%"
        Me.lb_pwm9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lb_pwm9.Visible = False
        '
        'pic_r9_rocno
        '
        Me.pic_r9_rocno.Image = Global.ZALVATIA.My.Resources.Resources.roka_rdeca
        Me.pic_r9_rocno.Location = New System.Drawing.Point(455, 1)
        Me.pic_r9_rocno.Name = "pic_r9_rocno"
        Me.pic_r9_rocno.Size = New System.Drawing.Size(20, 20)
        Me.pic_r9_rocno.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_r9_rocno.TabIndex = 78
        Me.pic_r9_rocno.TabStop = False
        Me.pic_r9_rocno.Visible = False
        '
        'pic_r0_rocno
        '
        Me.pic_r0_rocno.Image = Global.ZALVATIA.My.Resources.Resources.roka_rdeca
        Me.pic_r0_rocno.Location = New System.Drawing.Point(23, 1)
        Me.pic_r0_rocno.Name = "pic_r0_rocno"
        Me.pic_r0_rocno.Size = New System.Drawing.Size(20, 20)
        Me.pic_r0_rocno.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_r0_rocno.TabIndex = 77
        Me.pic_r0_rocno.TabStop = False
        Me.pic_r0_rocno.Visible = False
        '
        'pic_r8_rocno
        '
        Me.pic_r8_rocno.Image = Global.ZALVATIA.My.Resources.Resources.roka_rdeca
        Me.pic_r8_rocno.Location = New System.Drawing.Point(407, 1)
        Me.pic_r8_rocno.Name = "pic_r8_rocno"
        Me.pic_r8_rocno.Size = New System.Drawing.Size(20, 20)
        Me.pic_r8_rocno.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_r8_rocno.TabIndex = 76
        Me.pic_r8_rocno.TabStop = False
        Me.pic_r8_rocno.Visible = False
        '
        'pic_r7_rocno
        '
        Me.pic_r7_rocno.Image = Global.ZALVATIA.My.Resources.Resources.roka_rdeca
        Me.pic_r7_rocno.Location = New System.Drawing.Point(358, 1)
        Me.pic_r7_rocno.Name = "pic_r7_rocno"
        Me.pic_r7_rocno.Size = New System.Drawing.Size(20, 20)
        Me.pic_r7_rocno.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_r7_rocno.TabIndex = 75
        Me.pic_r7_rocno.TabStop = False
        Me.pic_r7_rocno.Visible = False
        '
        'pic_r6_rocno
        '
        Me.pic_r6_rocno.Image = Global.ZALVATIA.My.Resources.Resources.roka_rdeca
        Me.pic_r6_rocno.Location = New System.Drawing.Point(311, 1)
        Me.pic_r6_rocno.Name = "pic_r6_rocno"
        Me.pic_r6_rocno.Size = New System.Drawing.Size(20, 20)
        Me.pic_r6_rocno.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_r6_rocno.TabIndex = 74
        Me.pic_r6_rocno.TabStop = False
        Me.pic_r6_rocno.Visible = False
        '
        'pic_r5_rocno
        '
        Me.pic_r5_rocno.Image = Global.ZALVATIA.My.Resources.Resources.roka_rdeca
        Me.pic_r5_rocno.Location = New System.Drawing.Point(262, 1)
        Me.pic_r5_rocno.Name = "pic_r5_rocno"
        Me.pic_r5_rocno.Size = New System.Drawing.Size(20, 20)
        Me.pic_r5_rocno.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_r5_rocno.TabIndex = 73
        Me.pic_r5_rocno.TabStop = False
        Me.pic_r5_rocno.Visible = False
        '
        'pic_r4_rocno
        '
        Me.pic_r4_rocno.Image = Global.ZALVATIA.My.Resources.Resources.roka_rdeca
        Me.pic_r4_rocno.Location = New System.Drawing.Point(215, 1)
        Me.pic_r4_rocno.Name = "pic_r4_rocno"
        Me.pic_r4_rocno.Size = New System.Drawing.Size(20, 20)
        Me.pic_r4_rocno.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_r4_rocno.TabIndex = 72
        Me.pic_r4_rocno.TabStop = False
        Me.pic_r4_rocno.Visible = False
        '
        'pic_r3_rocno
        '
        Me.pic_r3_rocno.Image = Global.ZALVATIA.My.Resources.Resources.roka_rdeca
        Me.pic_r3_rocno.Location = New System.Drawing.Point(167, 1)
        Me.pic_r3_rocno.Name = "pic_r3_rocno"
        Me.pic_r3_rocno.Size = New System.Drawing.Size(20, 20)
        Me.pic_r3_rocno.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_r3_rocno.TabIndex = 71
        Me.pic_r3_rocno.TabStop = False
        Me.pic_r3_rocno.Visible = False
        '
        'pic_r1_rocno
        '
        Me.pic_r1_rocno.Image = Global.ZALVATIA.My.Resources.Resources.roka_rdeca
        Me.pic_r1_rocno.Location = New System.Drawing.Point(71, 1)
        Me.pic_r1_rocno.Name = "pic_r1_rocno"
        Me.pic_r1_rocno.Size = New System.Drawing.Size(20, 20)
        Me.pic_r1_rocno.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_r1_rocno.TabIndex = 70
        Me.pic_r1_rocno.TabStop = False
        Me.pic_r1_rocno.Visible = False
        '
        'pic_r2_rocno
        '
        Me.pic_r2_rocno.Image = Global.ZALVATIA.My.Resources.Resources.roka_rdeca
        Me.pic_r2_rocno.Location = New System.Drawing.Point(119, 1)
        Me.pic_r2_rocno.Name = "pic_r2_rocno"
        Me.pic_r2_rocno.Size = New System.Drawing.Size(20, 20)
        Me.pic_r2_rocno.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_r2_rocno.TabIndex = 69
        Me.pic_r2_rocno.TabStop = False
        Me.pic_r2_rocno.Visible = False
        '
        'lb_sr8
        '
        Me.lb_sr8.BackColor = System.Drawing.Color.Gray
        Me.lb_sr8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_sr8.Location = New System.Drawing.Point(392, 22)
        Me.lb_sr8.Name = "lb_sr8"
        Me.lb_sr8.Size = New System.Drawing.Size(12, 12)
        Me.lb_sr8.TabIndex = 38
        '
        'lb_sr7
        '
        Me.lb_sr7.BackColor = System.Drawing.Color.Gray
        Me.lb_sr7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_sr7.Location = New System.Drawing.Point(344, 22)
        Me.lb_sr7.Name = "lb_sr7"
        Me.lb_sr7.Size = New System.Drawing.Size(12, 12)
        Me.lb_sr7.TabIndex = 37
        '
        'lb_sr6
        '
        Me.lb_sr6.BackColor = System.Drawing.Color.Gray
        Me.lb_sr6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_sr6.Location = New System.Drawing.Point(296, 22)
        Me.lb_sr6.Name = "lb_sr6"
        Me.lb_sr6.Size = New System.Drawing.Size(12, 12)
        Me.lb_sr6.TabIndex = 36
        '
        'lb_sr5
        '
        Me.lb_sr5.BackColor = System.Drawing.Color.Gray
        Me.lb_sr5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_sr5.Location = New System.Drawing.Point(248, 22)
        Me.lb_sr5.Name = "lb_sr5"
        Me.lb_sr5.Size = New System.Drawing.Size(12, 12)
        Me.lb_sr5.TabIndex = 35
        '
        'lb_sr4
        '
        Me.lb_sr4.BackColor = System.Drawing.Color.Gray
        Me.lb_sr4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_sr4.Location = New System.Drawing.Point(200, 22)
        Me.lb_sr4.Name = "lb_sr4"
        Me.lb_sr4.Size = New System.Drawing.Size(12, 12)
        Me.lb_sr4.TabIndex = 34
        '
        'lb_sr3
        '
        Me.lb_sr3.BackColor = System.Drawing.Color.Gray
        Me.lb_sr3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_sr3.Location = New System.Drawing.Point(152, 22)
        Me.lb_sr3.Name = "lb_sr3"
        Me.lb_sr3.Size = New System.Drawing.Size(12, 12)
        Me.lb_sr3.TabIndex = 33
        '
        'lb_sr2
        '
        Me.lb_sr2.BackColor = System.Drawing.Color.Gray
        Me.lb_sr2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_sr2.Location = New System.Drawing.Point(VPIS_KROGA, 22)
        Me.lb_sr2.Name = "lb_sr2"
        Me.lb_sr2.Size = New System.Drawing.Size(12, 12)
        Me.lb_sr2.TabIndex = BERI_PROGRAME
        '
        'lb_sr1
        '
        Me.lb_sr1.BackColor = System.Drawing.Color.Gray
        Me.lb_sr1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_sr1.Location = New System.Drawing.Point(56, 22)
        Me.lb_sr1.Name = "lb_sr1"
        Me.lb_sr1.Size = New System.Drawing.Size(12, 12)
        Me.lb_sr1.TabIndex = 31
        '
        'lb_sr0
        '
        Me.lb_sr0.BackColor = System.Drawing.Color.Gray
        Me.lb_sr0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_sr0.Location = New System.Drawing.Point(8, 22)
        Me.lb_sr0.Name = "lb_sr0"
        Me.lb_sr0.Size = New System.Drawing.Size(12, 12)
        Me.lb_sr0.TabIndex = 30
        Me.lb_sr0.Visible = False
        '
        'lb_pwm2
        '
        Me.lb_pwm2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lb_pwm2.Location = New System.Drawing.Point(115, 21)
        Me.lb_pwm2.Name = "lb_pwm2"
        Me.lb_pwm2.Size = New System.Drawing.Size(30, 14)
        Me.lb_pwm2.TabIndex = 41
        Me.lb_pwm2.Text = "40%"
        Me.lb_pwm2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lb_pwm2.Visible = False
        '
        'lb_pwm3
        '
        Me.lb_pwm3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lb_pwm3.Location = New System.Drawing.Point(163, 21)
        Me.lb_pwm3.Name = "lb_pwm3"
        Me.lb_pwm3.Size = New System.Drawing.Size(30, 14)
        Me.lb_pwm3.TabIndex = 42
        Me.lb_pwm3.Text = "40%"
        Me.lb_pwm3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lb_pwm3.Visible = False
        '
        'lb_pwm6
        '
        Me.lb_pwm6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lb_pwm6.Location = New System.Drawing.Point(307, 21)
        Me.lb_pwm6.Name = "lb_pwm6"
        Me.lb_pwm6.Size = New System.Drawing.Size(30, 14)
        Me.lb_pwm6.TabIndex = 43
        Me.lb_pwm6.Text = "40%"
        Me.lb_pwm6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lb_pwm6.Visible = False
        '
        'pn_warnerr
        '
        Me.pn_warnerr.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pn_warnerr.Controls.Add(Me.lb_time1)
        Me.pn_warnerr.Controls.Add(Me.lb_picopozorilo)
        Me.pn_warnerr.Controls.Add(Me.lb_picnapaka)
        Me.pn_warnerr.Controls.Add(Me.lb_shemaizpis)
        Me.pn_warnerr.Controls.Add(Me.lb_shema)
        Me.pn_warnerr.Controls.Add(Me.lb_tipverzija)
        Me.pn_warnerr.Controls.Add(Me.lb_tip)
        Me.pn_warnerr.Enabled = False
        Me.pn_warnerr.Location = New System.Drawing.Point(3, 664)
        Me.pn_warnerr.Name = "pn_warnerr"
        Me.pn_warnerr.Size = New System.Drawing.Size(487, 41)
        Me.pn_warnerr.TabIndex = 49
        '
        'lb_time1
        '
        Me.lb_time1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lb_time1.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.lb_time1.Location = New System.Drawing.Point(40, 22)
        Me.lb_time1.Name = "lb_time1"
        Me.lb_time1.Size = New System.Drawing.Size(140, 14)
        Me.lb_time1.TabIndex = 58
        Me.lb_time1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb_picopozorilo
        '
        Me.lb_picopozorilo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_picopozorilo.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lb_picopozorilo.ImageIndex = 16
        Me.lb_picopozorilo.ImageList = Me.ImageList1
        Me.lb_picopozorilo.Location = New System.Drawing.Point(412, 2)
        Me.lb_picopozorilo.Name = "lb_picopozorilo"
        Me.lb_picopozorilo.Size = New System.Drawing.Size(BERI_PROGRAME, BERI_PROGRAME)
        Me.lb_picopozorilo.TabIndex = 53
        '
        'lb_picnapaka
        '
        Me.lb_picnapaka.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb_picnapaka.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.lb_picnapaka.ImageIndex = 14
        Me.lb_picnapaka.ImageList = Me.ImageList1
        Me.lb_picnapaka.Location = New System.Drawing.Point(445, 2)
        Me.lb_picnapaka.Name = "lb_picnapaka"
        Me.lb_picnapaka.Size = New System.Drawing.Size(BERI_PROGRAME, BERI_PROGRAME)
        Me.lb_picnapaka.TabIndex = 52
        '
        'lb_picshema
        '
        Me.lb_picshema.ImageList = Me.ImgListSheme
        Me.lb_picshema.Location = New System.Drawing.Point(307, 537)
        Me.lb_picshema.Name = "lb_picshema"
        Me.lb_picshema.Size = New System.Drawing.Size(180, 120)
        Me.lb_picshema.TabIndex = 50
        '
        'Timer_scan_port
        '
        Me.Timer_scan_port.Interval = 2000
        '
        'pn_navigacija
        '
        Me.pn_navigacija.Controls.Add(Me.btn_on_off)
        Me.pn_navigacija.Controls.Add(Me.lb_piccom)
        Me.pn_navigacija.Controls.Add(Me.pic_reg)
        Me.pn_navigacija.Controls.Add(Me.btn_online)
        Me.pn_navigacija.Enabled = False
        Me.pn_navigacija.Location = New System.Drawing.Point(7, 534)
        Me.pn_navigacija.Name = "pn_navigacija"
        Me.pn_navigacija.Size = New System.Drawing.Size(245, 126)
        Me.pn_navigacija.TabIndex = 55
        '
        'btn_on_off
        '
        Me.btn_on_off.Image = Global.ZALVATIA.My.Resources.Resources.izklop
        Me.btn_on_off.Location = New System.Drawing.Point(9, 43)
        Me.btn_on_off.Name = "btn_on_off"
        Me.btn_on_off.Size = New System.Drawing.Size(40, 40)
        Me.btn_on_off.TabIndex = 55
        Me.btn_on_off.UseVisualStyleBackColor = True
        Me.btn_on_off.Visible = False
        '
        'lb_piccom
        '
        Me.lb_piccom.ImageIndex = 17
        Me.lb_piccom.ImageList = Me.ImageList1
        Me.lb_piccom.Location = New System.Drawing.Point(124, 48)
        Me.lb_piccom.Name = "lb_piccom"
        Me.lb_piccom.Size = New System.Drawing.Size(BERI_PROGRAME, BERI_PROGRAME)
        Me.lb_piccom.TabIndex = 54
        '
        'pic_reg
        '
        Me.pic_reg.Image = Global.ZALVATIA.My.Resources.Resources.regulator
        Me.pic_reg.Location = New System.Drawing.Point(55, 39)
        Me.pic_reg.Name = "pic_reg"
        Me.pic_reg.Size = New System.Drawing.Size(60, 48)
        Me.pic_reg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_reg.TabIndex = 52
        Me.pic_reg.TabStop = False
        '
        'pbar_zagon
        '
        Me.pbar_zagon.Location = New System.Drawing.Point(29, 35)
        Me.pbar_zagon.Name = "pbar_zagon"
        Me.pbar_zagon.Size = New System.Drawing.Size(303, 18)
        Me.pbar_zagon.TabIndex = BERI_PROGRAME
        '
        'pn_zagon
        '
        Me.pn_zagon.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.pn_zagon.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pn_zagon.Controls.Add(Me.lb_zagon)
        Me.pn_zagon.Controls.Add(Me.pbar_zagon)
        Me.pn_zagon.Location = New System.Drawing.Point(310, 290)
        Me.pn_zagon.Name = "pn_zagon"
        Me.pn_zagon.Size = New System.Drawing.Size(366, 66)
        Me.pn_zagon.TabIndex = 33
        '
        'lb_zagon
        '
        Me.lb_zagon.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lb_zagon.Location = New System.Drawing.Point(3, 8)
        Me.lb_zagon.Name = "lb_zagon"
        Me.lb_zagon.Size = New System.Drawing.Size(356, 23)
        Me.lb_zagon.TabIndex = 33
        Me.lb_zagon.Text = "Ni povezave z regulatorjem"
        Me.lb_zagon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ImgListShemeSGC
        '
        Me.ImgListShemeSGC.ImageStream = CType(resources.GetObject("ImgListShemeSGC.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImgListShemeSGC.TransparentColor = System.Drawing.Color.Transparent
        Me.ImgListShemeSGC.Images.SetKeyName(0, "64_shema201.bmp")
        Me.ImgListShemeSGC.Images.SetKeyName(1, "65_shema202.bmp")
        Me.ImgListShemeSGC.Images.SetKeyName(2, "66_shema203.bmp")
        Me.ImgListShemeSGC.Images.SetKeyName(3, "67_shema204.bmp")
        Me.ImgListShemeSGC.Images.SetKeyName(4, "68_shema205.bmp")
        Me.ImgListShemeSGC.Images.SetKeyName(5, "69_shema212b.bmp")
        Me.ImgListShemeSGC.Images.SetKeyName(6, "70_shema212c.bmp")
        Me.ImgListShemeSGC.Images.SetKeyName(7, "71_shema213.bmp")

    End Sub

End Class
