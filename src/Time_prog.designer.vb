<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Time_prog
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
        Me.components = New System.ComponentModel.Container()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.lb_ned = New System.Windows.Forms.Label()
        Me.pn_ned_cas = New System.Windows.Forms.Panel()
        Me.pn_ned = New System.Windows.Forms.Panel()
        Me.lb_sob = New System.Windows.Forms.Label()
        Me.pn_sob_cas = New System.Windows.Forms.Panel()
        Me.pn_sob = New System.Windows.Forms.Panel()
        Me.lb_pet = New System.Windows.Forms.Label()
        Me.pn_pet_cas = New System.Windows.Forms.Panel()
        Me.pn_pet = New System.Windows.Forms.Panel()
        Me.lb_cet = New System.Windows.Forms.Label()
        Me.pn_cet_cas = New System.Windows.Forms.Panel()
        Me.pn_cet = New System.Windows.Forms.Panel()
        Me.lb_sre = New System.Windows.Forms.Label()
        Me.pn_sre_cas = New System.Windows.Forms.Panel()
        Me.pn_sre = New System.Windows.Forms.Panel()
        Me.lb_tor = New System.Windows.Forms.Label()
        Me.pn_tor_cas = New System.Windows.Forms.Panel()
        Me.pn_tor = New System.Windows.Forms.Panel()
        Me.lb_pon = New System.Windows.Forms.Label()
        Me.pn_pon_cas = New System.Windows.Forms.Panel()
        Me.pn_pon = New System.Windows.Forms.Panel()
        Me.Timer_start = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.lb_sr7 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lb_dnevni = New System.Windows.Forms.Label()
        Me.lb_nocni = New System.Windows.Forms.Label()
        Me.pic_levigumb = New System.Windows.Forms.PictureBox()
        Me.pic_desnigumb = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.pic_levigumb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_desnigumb, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(543, 472)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'lb_ned
        '
        Me.lb_ned.AutoSize = True
        Me.lb_ned.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lb_ned.Location = New System.Drawing.Point(20, 400)
        Me.lb_ned.Name = "lb_ned"
        Me.lb_ned.Size = New System.Drawing.Size(57, 16)
        Me.lb_ned.TabIndex = 66
        Me.lb_ned.Text = "Nedelja"
        '
        'pn_ned_cas
        '
        Me.pn_ned_cas.Location = New System.Drawing.Point(97, 420)
        Me.pn_ned_cas.Name = "pn_ned_cas"
        Me.pn_ned_cas.Size = New System.Drawing.Size(592, 20)
        Me.pn_ned_cas.TabIndex = 65
        '
        'pn_ned
        '
        Me.pn_ned.BackColor = System.Drawing.SystemColors.Window
        Me.pn_ned.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pn_ned.Location = New System.Drawing.Point(104, 398)
        Me.pn_ned.Name = "pn_ned"
        Me.pn_ned.Size = New System.Drawing.Size(580, 22)
        Me.pn_ned.TabIndex = 64
        '
        'lb_sob
        '
        Me.lb_sob.AutoSize = True
        Me.lb_sob.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lb_sob.Location = New System.Drawing.Point(20, 340)
        Me.lb_sob.Name = "lb_sob"
        Me.lb_sob.Size = New System.Drawing.Size(53, 16)
        Me.lb_sob.TabIndex = 63
        Me.lb_sob.Text = "Sobota"
        '
        'pn_sob_cas
        '
        Me.pn_sob_cas.Location = New System.Drawing.Point(97, 360)
        Me.pn_sob_cas.Name = "pn_sob_cas"
        Me.pn_sob_cas.Size = New System.Drawing.Size(592, 20)
        Me.pn_sob_cas.TabIndex = 62
        '
        'pn_sob
        '
        Me.pn_sob.BackColor = System.Drawing.SystemColors.Window
        Me.pn_sob.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pn_sob.Location = New System.Drawing.Point(104, 338)
        Me.pn_sob.Name = "pn_sob"
        Me.pn_sob.Size = New System.Drawing.Size(580, 22)
        Me.pn_sob.TabIndex = 61
        '
        'lb_pet
        '
        Me.lb_pet.AutoSize = True
        Me.lb_pet.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lb_pet.Location = New System.Drawing.Point(20, 280)
        Me.lb_pet.Name = "lb_pet"
        Me.lb_pet.Size = New System.Drawing.Size(44, 16)
        Me.lb_pet.TabIndex = 60
        Me.lb_pet.Text = "Petek"
        '
        'pn_pet_cas
        '
        Me.pn_pet_cas.Location = New System.Drawing.Point(97, 300)
        Me.pn_pet_cas.Name = "pn_pet_cas"
        Me.pn_pet_cas.Size = New System.Drawing.Size(592, 20)
        Me.pn_pet_cas.TabIndex = 59
        '
        'pn_pet
        '
        Me.pn_pet.BackColor = System.Drawing.SystemColors.Window
        Me.pn_pet.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pn_pet.Location = New System.Drawing.Point(104, 278)
        Me.pn_pet.Name = "pn_pet"
        Me.pn_pet.Size = New System.Drawing.Size(580, 22)
        Me.pn_pet.TabIndex = 58
        '
        'lb_cet
        '
        Me.lb_cet.AutoSize = True
        Me.lb_cet.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lb_cet.Location = New System.Drawing.Point(20, 220)
        Me.lb_cet.Name = "lb_cet"
        Me.lb_cet.Size = New System.Drawing.Size(53, 16)
        Me.lb_cet.TabIndex = 57
        Me.lb_cet.Text = "Četrtek"
        '
        'pn_cet_cas
        '
        Me.pn_cet_cas.Location = New System.Drawing.Point(97, 240)
        Me.pn_cet_cas.Name = "pn_cet_cas"
        Me.pn_cet_cas.Size = New System.Drawing.Size(592, 20)
        Me.pn_cet_cas.TabIndex = 56
        '
        'pn_cet
        '
        Me.pn_cet.BackColor = System.Drawing.SystemColors.Window
        Me.pn_cet.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pn_cet.Location = New System.Drawing.Point(104, 218)
        Me.pn_cet.Name = "pn_cet"
        Me.pn_cet.Size = New System.Drawing.Size(580, 22)
        Me.pn_cet.TabIndex = 55
        '
        'lb_sre
        '
        Me.lb_sre.AutoSize = True
        Me.lb_sre.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lb_sre.Location = New System.Drawing.Point(20, 160)
        Me.lb_sre.Name = "lb_sre"
        Me.lb_sre.Size = New System.Drawing.Size(46, 16)
        Me.lb_sre.TabIndex = 54
        Me.lb_sre.Text = "Sreda"
        '
        'pn_sre_cas
        '
        Me.pn_sre_cas.Location = New System.Drawing.Point(97, 180)
        Me.pn_sre_cas.Name = "pn_sre_cas"
        Me.pn_sre_cas.Size = New System.Drawing.Size(592, 20)
        Me.pn_sre_cas.TabIndex = 53
        '
        'pn_sre
        '
        Me.pn_sre.BackColor = System.Drawing.SystemColors.Window
        Me.pn_sre.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pn_sre.Location = New System.Drawing.Point(104, 158)
        Me.pn_sre.Name = "pn_sre"
        Me.pn_sre.Size = New System.Drawing.Size(580, 22)
        Me.pn_sre.TabIndex = 52
        '
        'lb_tor
        '
        Me.lb_tor.AutoSize = True
        Me.lb_tor.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lb_tor.Location = New System.Drawing.Point(20, 100)
        Me.lb_tor.Name = "lb_tor"
        Me.lb_tor.Size = New System.Drawing.Size(44, 16)
        Me.lb_tor.TabIndex = 51
        Me.lb_tor.Text = "Torek"
        '
        'pn_tor_cas
        '
        Me.pn_tor_cas.Location = New System.Drawing.Point(97, 120)
        Me.pn_tor_cas.Name = "pn_tor_cas"
        Me.pn_tor_cas.Size = New System.Drawing.Size(592, 20)
        Me.pn_tor_cas.TabIndex = 50
        '
        'pn_tor
        '
        Me.pn_tor.BackColor = System.Drawing.SystemColors.Window
        Me.pn_tor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pn_tor.Location = New System.Drawing.Point(104, 98)
        Me.pn_tor.Name = "pn_tor"
        Me.pn_tor.Size = New System.Drawing.Size(580, 22)
        Me.pn_tor.TabIndex = 49
        '
        'lb_pon
        '
        Me.lb_pon.AutoSize = True
        Me.lb_pon.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lb_pon.Location = New System.Drawing.Point(20, 40)
        Me.lb_pon.Name = "lb_pon"
        Me.lb_pon.Size = New System.Drawing.Size(80, 16)
        Me.lb_pon.TabIndex = 48
        Me.lb_pon.Text = "Ponedeljek"
        '
        'pn_pon_cas
        '
        Me.pn_pon_cas.Location = New System.Drawing.Point(97, 60)
        Me.pn_pon_cas.Name = "pn_pon_cas"
        Me.pn_pon_cas.Size = New System.Drawing.Size(592, 20)
        Me.pn_pon_cas.TabIndex = 47
        '
        'pn_pon
        '
        Me.pn_pon.BackColor = System.Drawing.SystemColors.Window
        Me.pn_pon.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pn_pon.Location = New System.Drawing.Point(104, 38)
        Me.pn_pon.Name = "pn_pon"
        Me.pn_pon.Size = New System.Drawing.Size(576, 22)
        Me.pn_pon.TabIndex = 46
        '
        'Timer_start
        '
        Me.Timer_start.Interval = 1500
        '
        'ToolTip2
        '
        Me.ToolTip2.AutomaticDelay = 0
        Me.ToolTip2.IsBalloon = True
        Me.ToolTip2.ShowAlways = True
        '
        'lb_sr7
        '
        Me.lb_sr7.BackColor = System.Drawing.Color.OrangeRed
        Me.lb_sr7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb_sr7.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.lb_sr7.Location = New System.Drawing.Point(39, 475)
        Me.lb_sr7.Name = "lb_sr7"
        Me.lb_sr7.Size = New System.Drawing.Size(16, 20)
        Me.lb_sr7.TabIndex = 68
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlLight
        Me.Label1.Location = New System.Drawing.Point(303, 476)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(16, 20)
        Me.Label1.TabIndex = 69
        '
        'lb_dnevni
        '
        Me.lb_dnevni.AutoSize = True
        Me.lb_dnevni.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lb_dnevni.Location = New System.Drawing.Point(57, 478)
        Me.lb_dnevni.Name = "lb_dnevni"
        Me.lb_dnevni.Size = New System.Drawing.Size(150, 16)
        Me.lb_dnevni.TabIndex = 70
        Me.lb_dnevni.Text = "- dnevni interval - levi klik"
        '
        'lb_nocni
        '
        Me.lb_nocni.AutoSize = True
        Me.lb_nocni.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lb_nocni.Location = New System.Drawing.Point(320, 478)
        Me.lb_nocni.Name = "lb_nocni"
        Me.lb_nocni.Size = New System.Drawing.Size(158, 16)
        Me.lb_nocni.TabIndex = 71
        Me.lb_nocni.Text = "- nočni interval - desni klik"
        '
        'pic_levigumb
        '
        Me.pic_levigumb.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pic_levigumb.Image = My.Resources.Resources.levi_gumb
        Me.pic_levigumb.Location = New System.Drawing.Point(7, 469)
        Me.pic_levigumb.Name = "pic_levigumb"
        Me.pic_levigumb.Size = New System.Drawing.Size(32, 32)
        Me.pic_levigumb.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_levigumb.TabIndex = 73
        Me.pic_levigumb.TabStop = False
        '
        'pic_desnigumb
        '
        Me.pic_desnigumb.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pic_desnigumb.Image = My.Resources.Resources.desni_gumb
        Me.pic_desnigumb.Location = New System.Drawing.Point(271, 469)
        Me.pic_desnigumb.Name = "pic_desnigumb"
        Me.pic_desnigumb.Size = New System.Drawing.Size(32, 32)
        Me.pic_desnigumb.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_desnigumb.TabIndex = 72
        Me.pic_desnigumb.TabStop = False
        '
        'Time_prog
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(730, 526)
        Me.Controls.Add(Me.pic_levigumb)
        Me.Controls.Add(Me.pic_desnigumb)
        Me.Controls.Add(Me.lb_nocni)
        Me.Controls.Add(Me.lb_dnevni)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lb_sr7)
        Me.Controls.Add(Me.lb_ned)
        Me.Controls.Add(Me.pn_ned_cas)
        Me.Controls.Add(Me.pn_ned)
        Me.Controls.Add(Me.lb_sob)
        Me.Controls.Add(Me.pn_sob_cas)
        Me.Controls.Add(Me.pn_sob)
        Me.Controls.Add(Me.lb_pet)
        Me.Controls.Add(Me.pn_pet_cas)
        Me.Controls.Add(Me.pn_pet)
        Me.Controls.Add(Me.lb_cet)
        Me.Controls.Add(Me.pn_cet_cas)
        Me.Controls.Add(Me.pn_cet)
        Me.Controls.Add(Me.lb_sre)
        Me.Controls.Add(Me.pn_sre_cas)
        Me.Controls.Add(Me.pn_sre)
        Me.Controls.Add(Me.lb_tor)
        Me.Controls.Add(Me.pn_tor_cas)
        Me.Controls.Add(Me.pn_tor)
        Me.Controls.Add(Me.lb_pon)
        Me.Controls.Add(Me.pn_pon_cas)
        Me.Controls.Add(Me.pn_pon)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Time_prog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.pic_levigumb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_desnigumb, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents lb_ned As System.Windows.Forms.Label
    Friend WithEvents pn_ned_cas As System.Windows.Forms.Panel
    Friend WithEvents pn_ned As System.Windows.Forms.Panel
    Friend WithEvents lb_sob As System.Windows.Forms.Label
    Friend WithEvents pn_sob_cas As System.Windows.Forms.Panel
    Friend WithEvents pn_sob As System.Windows.Forms.Panel
    Friend WithEvents lb_pet As System.Windows.Forms.Label
    Friend WithEvents pn_pet_cas As System.Windows.Forms.Panel
    Friend WithEvents pn_pet As System.Windows.Forms.Panel
    Friend WithEvents lb_cet As System.Windows.Forms.Label
    Friend WithEvents pn_cet_cas As System.Windows.Forms.Panel
    Friend WithEvents pn_cet As System.Windows.Forms.Panel
    Friend WithEvents lb_sre As System.Windows.Forms.Label
    Friend WithEvents pn_sre_cas As System.Windows.Forms.Panel
    Friend WithEvents pn_sre As System.Windows.Forms.Panel
    Friend WithEvents lb_tor As System.Windows.Forms.Label
    Friend WithEvents pn_tor_cas As System.Windows.Forms.Panel
    Friend WithEvents pn_tor As System.Windows.Forms.Panel
    Friend WithEvents lb_pon As System.Windows.Forms.Label
    Friend WithEvents pn_pon_cas As System.Windows.Forms.Panel
    Friend WithEvents pn_pon As System.Windows.Forms.Panel
    Friend WithEvents Timer_start As System.Windows.Forms.Timer
    Friend WithEvents ToolTip2 As System.Windows.Forms.ToolTip
    Friend WithEvents lb_sr7 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lb_dnevni As System.Windows.Forms.Label
    Friend WithEvents lb_nocni As System.Windows.Forms.Label
    Friend WithEvents pic_desnigumb As System.Windows.Forms.PictureBox
    Friend WithEvents pic_levigumb As System.Windows.Forms.PictureBox

End Class
