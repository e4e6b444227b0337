<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Err_warn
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Err_warn))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Timer_start = New System.Windows.Forms.Timer(Me.components)
        Me.lb_picopozorilo = New System.Windows.Forms.Label()
        Me.lb_picnapaka = New System.Windows.Forms.Label()
        Me.pic_warn = New System.Windows.Forms.PictureBox()
        Me.pic_err = New System.Windows.Forms.PictureBox()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.DGV2 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DGV1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewImageColumn()
        CType(Me.pic_warn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_err, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(330, 319)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(93, 37)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Timer_start
        '
        Me.Timer_start.Interval = 1500
        '
        'lb_picopozorilo
        '
        Me.lb_picopozorilo.ImageIndex = 16
        Me.lb_picopozorilo.Location = New System.Drawing.Point(68, 31)
        Me.lb_picopozorilo.Name = "lb_picopozorilo"
        Me.lb_picopozorilo.Size = New System.Drawing.Size(32, 32)
        Me.lb_picopozorilo.TabIndex = 55
        '
        'lb_picnapaka
        '
        Me.lb_picnapaka.ImageIndex = 14
        Me.lb_picnapaka.Location = New System.Drawing.Point(35, 31)
        Me.lb_picnapaka.Name = "lb_picnapaka"
        Me.lb_picnapaka.Size = New System.Drawing.Size(32, 32)
        Me.lb_picnapaka.TabIndex = 54
        '
        'pic_warn
        '
        Me.pic_warn.Image = Global.ZALVATIA.My.Resources.Resources.obvestilo64
        Me.pic_warn.Location = New System.Drawing.Point(12, 31)
        Me.pic_warn.Name = "pic_warn"
        Me.pic_warn.Size = New System.Drawing.Size(73, 68)
        Me.pic_warn.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_warn.TabIndex = 57
        Me.pic_warn.TabStop = False
        Me.pic_warn.Visible = False
        '
        'pic_err
        '
        Me.pic_err.Image = Global.ZALVATIA.My.Resources.Resources.opozorilo64
        Me.pic_err.Location = New System.Drawing.Point(12, 31)
        Me.pic_err.Name = "pic_err"
        Me.pic_err.Size = New System.Drawing.Size(73, 68)
        Me.pic_err.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_err.TabIndex = 56
        Me.pic_err.TabStop = False
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "OP00_kotel1_max.png")
        Me.ImageList1.Images.SetKeyName(1, "OP01_kotel2_max.png")
        Me.ImageList1.Images.SetKeyName(2, "OP02_hranilnik_max.png")
        Me.ImageList1.Images.SetKeyName(3, "OP03_bojler_max.png")
        Me.ImageList1.Images.SetKeyName(4, "OP04_zmrz_zunaj.png")
        Me.ImageList1.Images.SetKeyName(5, "OP05_zmrz_znotraj.png")
        Me.ImageList1.Images.SetKeyName(6, "OP06_plin_max.png")
        Me.ImageList1.Images.SetKeyName(7, "OP07_dvokur_max.png")
        Me.ImageList1.Images.SetKeyName(8, "OP08_nalezno_max.png")
        Me.ImageList1.Images.SetKeyName(9, "OP09_v_kolektorje.png")
        Me.ImageList1.Images.SetKeyName(10, "OP10_v_vir.png")
        Me.ImageList1.Images.SetKeyName(11, "OP11_kolekt_mejna.png")
        Me.ImageList1.Images.SetKeyName(12, "OP12_kolekt_max.png")
        Me.ImageList1.Images.SetKeyName(13, "OP13_zmrz_kolekt.png")
        Me.ImageList1.Images.SetKeyName(14, "OP14_trdo_dodat_mejna.png")
        Me.ImageList1.Images.SetKeyName(15, "OP15_trdo_dodat_max.png")
        Me.ImageList1.Images.SetKeyName(16, "OP16_none.png")
        Me.ImageList1.Images.SetKeyName(17, "OP00_max.png")
        Me.ImageList1.Images.SetKeyName(18, "OP01_sgc_kolekt_zamrz.png")
        Me.ImageList1.Images.SetKeyName(19, "OP02_sgc_kolekt_max.png")
        Me.ImageList1.Images.SetKeyName(20, "OP03_sgc_hr_max.png")
        '
        'DGV2
        '
        Me.DGV2.AllowUserToAddRows = False
        Me.DGV2.AllowUserToDeleteRows = False
        Me.DGV2.AllowUserToResizeColumns = False
        Me.DGV2.AllowUserToResizeRows = False
        Me.DGV2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV2.ColumnHeadersVisible = False
        Me.DGV2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewImageColumn1})
        Me.DGV2.Location = New System.Drawing.Point(90, 32)
        Me.DGV2.Name = "DGV2"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.Format = "N0"
        DataGridViewCellStyle1.NullValue = Nothing
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV2.RowHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DGV2.RowHeadersWidth = 50
        Me.DGV2.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.DisableResizing
        Me.DGV2.RowTemplate.Height = 40
        Me.DGV2.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DGV2.ShowEditingIcon = False
        Me.DGV2.Size = New System.Drawing.Size(332, 271)
        Me.DGV2.TabIndex = 61
        Me.DGV2.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "Opis"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn1.Width = 160
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.HeaderText = "Slika"
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewImageColumn1.Width = 120
        '
        'DGV1
        '
        Me.DGV1.AllowUserToAddRows = False
        Me.DGV1.AllowUserToDeleteRows = False
        Me.DGV1.AllowUserToResizeColumns = False
        Me.DGV1.AllowUserToResizeRows = False
        Me.DGV1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV1.ColumnHeadersVisible = False
        Me.DGV1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3})
        Me.DGV1.Location = New System.Drawing.Point(90, 32)
        Me.DGV1.Name = "DGV1"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGV1.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGV1.RowHeadersWidth = 50
        Me.DGV1.RowTemplate.Height = 40
        Me.DGV1.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGV1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DGV1.ShowEditingIcon = False
        Me.DGV1.Size = New System.Drawing.Size(332, 271)
        Me.DGV1.TabIndex = 60
        Me.DGV1.Visible = False
        '
        'Column1
        '
        Me.Column1.HeaderText = "Opis"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column1.Width = 160
        '
        'Column2
        '
        Me.Column2.HeaderText = "Slika"
        Me.Column2.Name = "Column2"
        Me.Column2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column2.Width = 60
        '
        'Column3
        '
        Me.Column3.HeaderText = "Slika2"
        Me.Column3.Name = "Column3"
        Me.Column3.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Column3.Width = 60
        '
        'Err_warn
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(446, 368)
        Me.Controls.Add(Me.DGV2)
        Me.Controls.Add(Me.DGV1)
        Me.Controls.Add(Me.OK_Button)
        Me.Controls.Add(Me.pic_warn)
        Me.Controls.Add(Me.pic_err)
        Me.Controls.Add(Me.lb_picopozorilo)
        Me.Controls.Add(Me.lb_picnapaka)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Err_warn"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Dnevnik napak"
        CType(Me.pic_warn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_err, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Timer_start As System.Windows.Forms.Timer
    Friend WithEvents lb_picopozorilo As System.Windows.Forms.Label
    Friend WithEvents lb_picnapaka As System.Windows.Forms.Label
    Friend WithEvents pic_err As System.Windows.Forms.PictureBox
    Friend WithEvents pic_warn As System.Windows.Forms.PictureBox
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents DGV2 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGV1 As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewImageColumn

End Class
