<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dod_funkcija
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dod_funkcija))
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.cal_pocitnice = New System.Windows.Forms.MonthCalendar()
        Me.dtp_caspartieco = New System.Windows.Forms.DateTimePicker()
        Me.lb_st1 = New System.Windows.Forms.Label()
        Me.num_dodatna = New System.Windows.Forms.NumericUpDown()
        Me.ToolTip3 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.lb_dodatna = New System.Windows.Forms.Label()
        Me.lb_pic_konec = New System.Windows.Forms.Label()
        CType(Me.num_dodatna, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(279, 179)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(279, 219)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'cal_pocitnice
        '
        Me.cal_pocitnice.BackColor = System.Drawing.SystemColors.Menu
        Me.cal_pocitnice.Location = New System.Drawing.Point(70, 80)
        Me.cal_pocitnice.MaxSelectionCount = 1
        Me.cal_pocitnice.Name = "cal_pocitnice"
        Me.cal_pocitnice.TabIndex = 1
        Me.ToolTip3.SetToolTip(Me.cal_pocitnice, "Datum vrnitve s počitnic")
        '
        'dtp_caspartieco
        '
        Me.dtp_caspartieco.CustomFormat = "HH:mm"
        Me.dtp_caspartieco.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.dtp_caspartieco.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtp_caspartieco.Location = New System.Drawing.Point(119, 80)
        Me.dtp_caspartieco.Name = "dtp_caspartieco"
        Me.dtp_caspartieco.ShowUpDown = True
        Me.dtp_caspartieco.Size = New System.Drawing.Size(83, 31)
        Me.dtp_caspartieco.TabIndex = 66
        '
        'lb_st1
        '
        Me.lb_st1.AutoSize = True
        Me.lb_st1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lb_st1.Location = New System.Drawing.Point(207, 34)
        Me.lb_st1.Name = "lb_st1"
        Me.lb_st1.Size = New System.Drawing.Size(33, 24)
        Me.lb_st1.TabIndex = 68
        Me.lb_st1.Text = "°C"
        '
        'num_dodatna
        '
        Me.num_dodatna.BackColor = System.Drawing.SystemColors.Window
        Me.num_dodatna.DecimalPlaces = 1
        Me.num_dodatna.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.num_dodatna.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.num_dodatna.Location = New System.Drawing.Point(119, 32)
        Me.num_dodatna.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.num_dodatna.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.num_dodatna.Name = "num_dodatna"
        Me.num_dodatna.Size = New System.Drawing.Size(82, 32)
        Me.num_dodatna.TabIndex = 67
        Me.num_dodatna.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip3.SetToolTip(Me.num_dodatna, "Temperatura prostorov v času počitnic")
        Me.num_dodatna.Value = New Decimal(New Integer() {20, 0, 0, 0})
        '
        'ToolTip3
        '
        Me.ToolTip3.IsBalloon = True
        Me.ToolTip3.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "party.png")
        Me.ImageList1.Images.SetKeyName(1, "eco.png")
        Me.ImageList1.Images.SetKeyName(2, "pocitnice.png")
        Me.ImageList1.Images.SetKeyName(3, "konec.png")
        '
        'lb_dodatna
        '
        Me.lb_dodatna.ImageIndex = 0
        Me.lb_dodatna.ImageList = Me.ImageList1
        Me.lb_dodatna.Location = New System.Drawing.Point(26, 32)
        Me.lb_dodatna.Name = "lb_dodatna"
        Me.lb_dodatna.Size = New System.Drawing.Size(32, 32)
        Me.lb_dodatna.TabIndex = 70
        '
        'lb_pic_konec
        '
        Me.lb_pic_konec.ImageIndex = 3
        Me.lb_pic_konec.ImageList = Me.ImageList1
        Me.lb_pic_konec.Location = New System.Drawing.Point(26, 80)
        Me.lb_pic_konec.Name = "lb_pic_konec"
        Me.lb_pic_konec.Size = New System.Drawing.Size(32, 32)
        Me.lb_pic_konec.TabIndex = 71
        '
        'Dod_funkcija
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(358, 248)
        Me.Controls.Add(Me.lb_pic_konec)
        Me.Controls.Add(Me.lb_dodatna)
        Me.Controls.Add(Me.Cancel_Button)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.lb_st1)
        Me.Controls.Add(Me.num_dodatna)
        Me.Controls.Add(Me.dtp_caspartieco)
        Me.Controls.Add(Me.cal_pocitnice)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Dod_funkcija"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Dod_funkcija"
        CType(Me.num_dodatna, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents cal_pocitnice As System.Windows.Forms.MonthCalendar
    Friend WithEvents dtp_caspartieco As System.Windows.Forms.DateTimePicker
    Friend WithEvents lb_st1 As System.Windows.Forms.Label
    Friend WithEvents num_dodatna As System.Windows.Forms.NumericUpDown
    Friend WithEvents ToolTip3 As System.Windows.Forms.ToolTip
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents lb_dodatna As System.Windows.Forms.Label
    Friend WithEvents lb_pic_konec As System.Windows.Forms.Label

End Class
