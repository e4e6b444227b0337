Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.menu_trak = New System.Windows.Forms.MenuStrip()
        Me.mnprogram = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnfileopen = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnfilesave = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnizhod = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnnastavitve = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnjezik = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnangleski = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnnemski = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnfrancoski = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnnizozemski = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnitalijanski = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnslovenski = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnsavesettings = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnhelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnvizitka = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProgramToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OdpriToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShraniDatotekoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.IzhodToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MožnostiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CommPortToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PomočToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VizitkaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.Tab1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.gr_sgc1 = New System.Windows.Forms.GroupBox()
        Me.gr_sgc_dodatnaf = New System.Windows.Forms.GroupBox()
        Me.rb_sgc_pocitnice = New System.Windows.Forms.RadioButton()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.rb_sgc_1x = New System.Windows.Forms.RadioButton()
        Me.rb_sgc_dodatnaoff = New System.Windows.Forms.RadioButton()
        Me.gr_sgc_rezim = New System.Windows.Forms.GroupBox()
        Me.rb_sgc_off = New System.Windows.Forms.RadioButton()
        Me.rb_sgc_on = New System.Windows.Forms.RadioButton()
        Me.gr_sgc_casprogram = New System.Windows.Forms.GroupBox()
        Me.rb_sgc_p4 = New System.Windows.Forms.RadioButton()
        Me.rb_sgc_p3 = New System.Windows.Forms.RadioButton()
        Me.rb_sgc_p0 = New System.Windows.Forms.RadioButton()
        Me.rb_sgc_p1 = New System.Windows.Forms.RadioButton()
        Me.rb_sgc_p2 = New System.Windows.Forms.RadioButton()
        Me.cmd_vpisi_sgc1 = New System.Windows.Forms.Button()
        Me.gr_sgc_zelene = New System.Windows.Forms.GroupBox()
        Me.lb_sgc_st6 = New System.Windows.Forms.Label()
        Me.lb_t6z = New System.Windows.Forms.Label()
        Me.num_sgc_t6 = New System.Windows.Forms.NumericUpDown()
        Me.lb_sgc_st5 = New System.Windows.Forms.Label()
        Me.lb_sgc_st4 = New System.Windows.Forms.Label()
        Me.lb_sgc_st3 = New System.Windows.Forms.Label()
        Me.lb_sgc_st2 = New System.Windows.Forms.Label()
        Me.lb_sgc_st1 = New System.Windows.Forms.Label()
        Me.lb_t5z = New System.Windows.Forms.Label()
        Me.lb_t4z = New System.Windows.Forms.Label()
        Me.lb_t3z = New System.Windows.Forms.Label()
        Me.lb_t2z = New System.Windows.Forms.Label()
        Me.lb_t1z = New System.Windows.Forms.Label()
        Me.num_sgc_t5 = New System.Windows.Forms.NumericUpDown()
        Me.num_sgc_t4 = New System.Windows.Forms.NumericUpDown()
        Me.num_sgc_t3 = New System.Windows.Forms.NumericUpDown()
        Me.num_sgc_t2 = New System.Windows.Forms.NumericUpDown()
        Me.num_sgc_t1 = New System.Windows.Forms.NumericUpDown()
        Me.pn_berivpisi = New System.Windows.Forms.Panel()
        Me.btn_beri_status = New System.Windows.Forms.Button()
        Me.cmd_vpisi_status = New System.Windows.Forms.Button()
        Me.gr_svoda = New System.Windows.Forms.GroupBox()
        Me.gr_sv_dodatnaf = New System.Windows.Forms.GroupBox()
        Me.rb_sv_1x = New System.Windows.Forms.RadioButton()
        Me.rb_sv_1xoff = New System.Windows.Forms.RadioButton()
        Me.gr_sv_casprogram = New System.Windows.Forms.GroupBox()
        Me.rb_sv_p1 = New System.Windows.Forms.RadioButton()
        Me.rb_sv_p2 = New System.Windows.Forms.RadioButton()
        Me.gr_sv_pipica = New System.Windows.Forms.GroupBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.lb_st5 = New System.Windows.Forms.Label()
        Me.num_sv = New System.Windows.Forms.NumericUpDown()
        Me.cmd_vpisi_sv = New System.Windows.Forms.Button()
        Me.gr_sv_rezim = New System.Windows.Forms.GroupBox()
        Me.rb_sv_off = New System.Windows.Forms.RadioButton()
        Me.rb_sv_on = New System.Windows.Forms.RadioButton()
        Me.rb_sv_ura = New System.Windows.Forms.RadioButton()
        Me.gr_krog2 = New System.Windows.Forms.GroupBox()
        Me.gr_k2_dodatnaf = New System.Windows.Forms.GroupBox()
        Me.rb_k2_pocitnice = New System.Windows.Forms.RadioButton()
        Me.rb_k2_eco = New System.Windows.Forms.RadioButton()
        Me.rb_k2_party = New System.Windows.Forms.RadioButton()
        Me.rb_k2_dodatnaoff = New System.Windows.Forms.RadioButton()
        Me.gr_k2_sonceluna = New System.Windows.Forms.GroupBox()
        Me.pb_luna2 = New System.Windows.Forms.PictureBox()
        Me.pb_sonce2 = New System.Windows.Forms.PictureBox()
        Me.lb_st4 = New System.Windows.Forms.Label()
        Me.num_sonce2 = New System.Windows.Forms.NumericUpDown()
        Me.num_luna2 = New System.Windows.Forms.NumericUpDown()
        Me.lb_st3 = New System.Windows.Forms.Label()
        Me.gr_k2_casprogram = New System.Windows.Forms.GroupBox()
        Me.rb_k2_p1 = New System.Windows.Forms.RadioButton()
        Me.rb_k2_p2 = New System.Windows.Forms.RadioButton()
        Me.cmd_vpisi_krog2 = New System.Windows.Forms.Button()
        Me.gr_k2_rezim = New System.Windows.Forms.GroupBox()
        Me.rb_k2_luna = New System.Windows.Forms.RadioButton()
        Me.rb_k2_sonce = New System.Windows.Forms.RadioButton()
        Me.rb_k2_ura = New System.Windows.Forms.RadioButton()
        Me.rb_k2_izklop = New System.Windows.Forms.RadioButton()
        Me.gr_krog1 = New System.Windows.Forms.GroupBox()
        Me.gr_k1_dodatnaf = New System.Windows.Forms.GroupBox()
        Me.rb_k1_pocitnice = New System.Windows.Forms.RadioButton()
        Me.rb_k1_eco = New System.Windows.Forms.RadioButton()
        Me.rb_k1_party = New System.Windows.Forms.RadioButton()
        Me.rb_k1_dodatnaoff = New System.Windows.Forms.RadioButton()
        Me.gr_k1_casprogram = New System.Windows.Forms.GroupBox()
        Me.rb_k1_p2 = New System.Windows.Forms.RadioButton()
        Me.rb_k1_p1 = New System.Windows.Forms.RadioButton()
        Me.gr_k1_sonceluna = New System.Windows.Forms.GroupBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.pb_sonce1 = New System.Windows.Forms.PictureBox()
        Me.lb_st2 = New System.Windows.Forms.Label()
        Me.lb_st1 = New System.Windows.Forms.Label()
        Me.num_luna1 = New System.Windows.Forms.NumericUpDown()
        Me.num_sonce1 = New System.Windows.Forms.NumericUpDown()
        Me.cmd_vpisi_krog1 = New System.Windows.Forms.Button()
        Me.gr_k1_rezim = New System.Windows.Forms.GroupBox()
        Me.rb_k1_luna = New System.Windows.Forms.RadioButton()
        Me.rb_k1_sonce = New System.Windows.Forms.RadioButton()
        Me.rb_k1_ura = New System.Windows.Forms.RadioButton()
        Me.rb_k1_izklop = New System.Windows.Forms.RadioButton()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.pn_servis = New System.Windows.Forms.Panel()
        Me.btn_servis_reset_energija = New System.Windows.Forms.Button()
        Me.btn_servis_mode2 = New System.Windows.Forms.Button()
        Me.btn_servis_mode1 = New System.Windows.Forms.Button()
        Me.lst_status = New System.Windows.Forms.ListBox()
        Me.pbbranjepar = New System.Windows.Forms.ProgressBar()
        Me.gbcas = New System.Windows.Forms.GroupBox()
        Me.btn_set_time = New System.Windows.Forms.Button()
        Me.btn_read_time = New System.Windows.Forms.Button()
        Me.lb_time = New System.Windows.Forms.Label()
        Me.DGView1 = New System.Windows.Forms.DataGridView()
        Me.Col1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Col2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Col3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Col4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Col5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pn_editpar = New System.Windows.Forms.Panel()
        Me.btn_okpar = New System.Windows.Forms.Button()
        Me.btvpisiparametre = New System.Windows.Forms.Button()
        Me.lb_picparshema = New System.Windows.Forms.Label()
        Me.ImgListSheme = New System.Windows.Forms.ImageList(Me.components)
        Me.btvpisiparam = New System.Windows.Forms.Button()
        Me.lbime = New System.Windows.Forms.Label()
        Me.lbvred = New System.Windows.Forms.Label()
        Me.lbmax = New System.Windows.Forms.Label()
        Me.btn_beri_param = New System.Windows.Forms.Button()
        Me.lbmin = New System.Windows.Forms.Label()
        Me.hsparam = New System.Windows.Forms.HScrollBar()
        Me.lbopis = New System.Windows.Forms.Label()
        Me.btn_opis = New System.Windows.Forms.Button()
        Me.pn_editpar2 = New System.Windows.Forms.Panel()
        Me.btn_skrij_pn = New System.Windows.Forms.Button()
        Me.DGView2 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.pn_statistika = New System.Windows.Forms.Panel()
        Me.btn_berienergijo = New System.Windows.Forms.Button()
        Me.btn_zoom_stat = New System.Windows.Forms.Button()
        Me.btn_berigorilnik = New System.Windows.Forms.Button()
        Me.btn_stat_export = New System.Windows.Forms.Button()
        Me.lst_obratovalnicasi = New System.Windows.Forms.ListBox()
        Me.btn_beriobratcase = New System.Windows.Forms.Button()
        Me.chk_t8_stat = New System.Windows.Forms.CheckBox()
        Me.chk_t7_stat = New System.Windows.Forms.CheckBox()
        Me.chk_t6_stat = New System.Windows.Forms.CheckBox()
        Me.chk_t5_stat = New System.Windows.Forms.CheckBox()
        Me.chk_t4_stat = New System.Windows.Forms.CheckBox()
        Me.chk_t3_stat = New System.Windows.Forms.CheckBox()
        Me.chk_t2_stat = New System.Windows.Forms.CheckBox()
        Me.chk_t1_stat = New System.Windows.Forms.CheckBox()
        Me.Chart2 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.pb_statistika = New System.Windows.Forms.ProgressBar()
        Me.btn_beristatistiko = New System.Windows.Forms.Button()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.pn_graf = New System.Windows.Forms.Panel()
        Me.chb_porttofile = New System.Windows.Forms.CheckBox()
        Me.chb_datetofile = New System.Windows.Forms.CheckBox()
        Me.cmb_frekv_log = New System.Windows.Forms.ComboBox()
        Me.chk_r10 = New System.Windows.Forms.CheckBox()
        Me.chk_r9 = New System.Windows.Forms.CheckBox()
        Me.chk_tr2z = New System.Windows.Forms.CheckBox()
        Me.chk_tr1z = New System.Windows.Forms.CheckBox()
        Me.chk_tr2 = New System.Windows.Forms.CheckBox()
        Me.chk_tr1 = New System.Windows.Forms.CheckBox()
        Me.chk_t6z = New System.Windows.Forms.CheckBox()
        Me.chk_t4z = New System.Windows.Forms.CheckBox()
        Me.btn_zoom = New System.Windows.Forms.Button()
        Me.tb_imelogfile = New System.Windows.Forms.TextBox()
        Me.tb_logfile = New System.Windows.Forms.TextBox()
        Me.btn_browselogfile = New System.Windows.Forms.Button()
        Me.btn_clearchart = New System.Windows.Forms.Button()
        Me.chb_logfile = New System.Windows.Forms.CheckBox()
        Me.chk_r8 = New System.Windows.Forms.CheckBox()
        Me.chk_r7 = New System.Windows.Forms.CheckBox()
        Me.chk_r6 = New System.Windows.Forms.CheckBox()
        Me.chk_r5 = New System.Windows.Forms.CheckBox()
        Me.chk_r4 = New System.Windows.Forms.CheckBox()
        Me.chk_r3 = New System.Windows.Forms.CheckBox()
        Me.chk_r2 = New System.Windows.Forms.CheckBox()
        Me.chk_r1 = New System.Windows.Forms.CheckBox()
        Me.chk_t8 = New System.Windows.Forms.CheckBox()
        Me.chk_t7 = New System.Windows.Forms.CheckBox()
        Me.chk_t6 = New System.Windows.Forms.CheckBox()
        Me.chk_t5 = New System.Windows.Forms.CheckBox()
        Me.chk_t4 = New System.Windows.Forms.CheckBox()
        Me.chk_t3 = New System.Windows.Forms.CheckBox()
        Me.chk_t2 = New System.Windows.Forms.CheckBox()
        Me.chk_t1 = New System.Windows.Forms.CheckBox()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pn_temperature = New System.Windows.Forms.Panel()
        Me.pn_energija = New System.Windows.Forms.Panel()
        Me.lb_mocelek = New System.Windows.Forms.Label()
        Me.lb_energija24h = New System.Windows.Forms.Label()
        Me.lb_energija = New System.Windows.Forms.Label()
        Me.lb_pretok = New System.Windows.Forms.Label()
        Me.lb_mocsonce = New System.Windows.Forms.Label()
        Me.num_tr2 = New System.Windows.Forms.NumericUpDown()
        Me.num_tr1 = New System.Windows.Forms.NumericUpDown()
        Me.lb_tr1 = New System.Windows.Forms.Label()
        Me.lb_tr2 = New System.Windows.Forms.Label()
        Me.num_t8 = New System.Windows.Forms.NumericUpDown()
        Me.num_t7 = New System.Windows.Forms.NumericUpDown()
        Me.num_t6 = New System.Windows.Forms.NumericUpDown()
        Me.num_t5 = New System.Windows.Forms.NumericUpDown()
        Me.num_t4 = New System.Windows.Forms.NumericUpDown()
        Me.num_t3 = New System.Windows.Forms.NumericUpDown()
        Me.num_t2 = New System.Windows.Forms.NumericUpDown()
        Me.lb_t3 = New System.Windows.Forms.Label()
        Me.num_t1 = New System.Windows.Forms.NumericUpDown()
        Me.lb_t1 = New System.Windows.Forms.Label()
        Me.lb_t8 = New System.Windows.Forms.Label()
        Me.lb_t2 = New System.Windows.Forms.Label()
        Me.lb_t7 = New System.Windows.Forms.Label()
        Me.lb_t4 = New System.Windows.Forms.Label()
        Me.lb_t6 = New System.Windows.Forms.Label()
        Me.lb_t5 = New System.Windows.Forms.Label()
        Me.btn_vpis_setup = New System.Windows.Forms.Button()
        Me.lb_izrac_t1 = New System.Windows.Forms.Label()
        Me.lb_izrac_t2 = New System.Windows.Forms.Label()
        Me.lb_izrac_t3 = New System.Windows.Forms.Label()
        Me.lb_izrac_t4 = New System.Windows.Forms.Label()
        Me.lb_izrac_t5 = New System.Windows.Forms.Label()
        Me.lb_izrac_t6 = New System.Windows.Forms.Label()
        Me.lb_izrac_t7 = New System.Windows.Forms.Label()
        Me.lb_izrac_tr1 = New System.Windows.Forms.Label()
        Me.lb_izrac_t8 = New System.Windows.Forms.Label()
        Me.lb_izrac_tr2 = New System.Windows.Forms.Label()
        Me.lb_r3 = New System.Windows.Forms.Label()
        Me.lb_r1 = New System.Windows.Forms.Label()
        Me.lb_r0 = New System.Windows.Forms.Label()
        Me.lb_r2 = New System.Windows.Forms.Label()
        Me.lb_r9 = New System.Windows.Forms.Label()
        Me.lb_r4 = New System.Windows.Forms.Label()
        Me.lb_r8 = New System.Windows.Forms.Label()
        Me.lb_r5 = New System.Windows.Forms.Label()
        Me.lb_r7 = New System.Windows.Forms.Label()
        Me.lb_r6 = New System.Windows.Forms.Label()
        Me.lb_stevec_no_crlf = New System.Windows.Forms.Label()
        Me.ComboPorts = New System.Windows.Forms.ComboBox()
        Me.Timer_modbus = New System.Windows.Forms.Timer(Me.components)
        Me.lbport = New System.Windows.Forms.Label()
        Me.Timer_online = New System.Windows.Forms.Timer(Me.components)
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.IzhodToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.lb_tip = New System.Windows.Forms.Label()
        Me.lb_tipverzija = New System.Windows.Forms.Label()
        Me.lb_shema = New System.Windows.Forms.Label()
        Me.lb_shemaizpis = New System.Windows.Forms.Label()
        Me.lb_stevec_no_lrc = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btn_online = New System.Windows.Forms.Button()
        Me.btn_tcp_con_online = New System.Windows.Forms.Button()
        Me.pn_izhodi = New System.Windows.Forms.Panel()
        Me.lb_sr9 = New System.Windows.Forms.Label()
        Me.lb_pwm9 = New System.Windows.Forms.Label()
        Me.pic_r9_rocno = New System.Windows.Forms.PictureBox()
        Me.pic_r0_rocno = New System.Windows.Forms.PictureBox()
        Me.pic_r8_rocno = New System.Windows.Forms.PictureBox()
        Me.pic_r7_rocno = New System.Windows.Forms.PictureBox()
        Me.pic_r6_rocno = New System.Windows.Forms.PictureBox()
        Me.pic_r5_rocno = New System.Windows.Forms.PictureBox()
        Me.pic_r4_rocno = New System.Windows.Forms.PictureBox()
        Me.pic_r3_rocno = New System.Windows.Forms.PictureBox()
        Me.pic_r1_rocno = New System.Windows.Forms.PictureBox()
        Me.pic_r2_rocno = New System.Windows.Forms.PictureBox()
        Me.lb_sr8 = New System.Windows.Forms.Label()
        Me.lb_sr7 = New System.Windows.Forms.Label()
        Me.lb_sr6 = New System.Windows.Forms.Label()
        Me.lb_sr5 = New System.Windows.Forms.Label()
        Me.lb_sr4 = New System.Windows.Forms.Label()
        Me.lb_sr3 = New System.Windows.Forms.Label()
        Me.lb_sr2 = New System.Windows.Forms.Label()
        Me.lb_sr1 = New System.Windows.Forms.Label()
        Me.lb_sr0 = New System.Windows.Forms.Label()
        Me.lb_pwm2 = New System.Windows.Forms.Label()
        Me.lb_pwm3 = New System.Windows.Forms.Label()
        Me.lb_pwm6 = New System.Windows.Forms.Label()
        Me.pn_warnerr = New System.Windows.Forms.Panel()
        Me.lb_time1 = New System.Windows.Forms.Label()
        Me.lb_picopozorilo = New System.Windows.Forms.Label()
        Me.lb_picnapaka = New System.Windows.Forms.Label()
        Me.OpenFiledlg = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFiledlg = New System.Windows.Forms.SaveFileDialog()
        Me.lb_picshema = New System.Windows.Forms.Label()
        Me.Timer_scan_port = New System.Windows.Forms.Timer(Me.components)
        Me.pn_navigacija = New System.Windows.Forms.Panel()
        Me.btn_on_off = New System.Windows.Forms.Button()
        Me.lb_piccom = New System.Windows.Forms.Label()
        Me.pic_reg = New System.Windows.Forms.PictureBox()
        Me.pbar_zagon = New System.Windows.Forms.ProgressBar()
        Me.pn_zagon = New System.Windows.Forms.Panel()
        Me.lb_zagon = New System.Windows.Forms.Label()
        Me.ImgListShemeSGC = New System.Windows.Forms.ImageList(Me.components)
        Me.ImgListShemaKSF = New System.Windows.Forms.ImageList(Me.components)
        Me.lbip = New System.Windows.Forms.Label()
        Me.tb_ip = New System.Windows.Forms.TextBox()
        Me.tb_socket = New System.Windows.Forms.TextBox()
        Me.btn_tcp_connect = New System.Windows.Forms.Button()
        Me.pn_tcp = New System.Windows.Forms.Panel()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.menu_trak.SuspendLayout()
        Me.Tab1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.gr_sgc1.SuspendLayout()
        Me.gr_sgc_dodatnaf.SuspendLayout()
        Me.gr_sgc_rezim.SuspendLayout()
        Me.gr_sgc_casprogram.SuspendLayout()
        Me.gr_sgc_zelene.SuspendLayout()
        CType(Me.num_sgc_t6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_sgc_t5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_sgc_t4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_sgc_t3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_sgc_t2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_sgc_t1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pn_berivpisi.SuspendLayout()
        Me.gr_svoda.SuspendLayout()
        Me.gr_sv_dodatnaf.SuspendLayout()
        Me.gr_sv_casprogram.SuspendLayout()
        Me.gr_sv_pipica.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_sv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gr_sv_rezim.SuspendLayout()
        Me.gr_krog2.SuspendLayout()
        Me.gr_k2_dodatnaf.SuspendLayout()
        Me.gr_k2_sonceluna.SuspendLayout()
        CType(Me.pb_luna2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_sonce2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_sonce2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_luna2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gr_k2_casprogram.SuspendLayout()
        Me.gr_k2_rezim.SuspendLayout()
        Me.gr_krog1.SuspendLayout()
        Me.gr_k1_dodatnaf.SuspendLayout()
        Me.gr_k1_casprogram.SuspendLayout()
        Me.gr_k1_sonceluna.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pb_sonce1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_luna1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_sonce1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gr_k1_rezim.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.pn_servis.SuspendLayout()
        Me.gbcas.SuspendLayout()
        CType(Me.DGView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pn_editpar.SuspendLayout()
        Me.pn_editpar2.SuspendLayout()
        CType(Me.DGView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.pn_statistika.SuspendLayout()
        CType(Me.Chart2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.pn_graf.SuspendLayout()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pn_temperature.SuspendLayout()
        Me.pn_energija.SuspendLayout()
        CType(Me.num_tr2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_tr1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_t8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_t7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_t6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_t5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_t4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_t3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_t2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_t1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pn_izhodi.SuspendLayout()
        CType(Me.pic_r9_rocno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_r0_rocno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_r8_rocno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_r7_rocno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_r6_rocno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_r5_rocno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_r4_rocno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_r3_rocno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_r1_rocno, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_r2_rocno, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pn_warnerr.SuspendLayout()
        Me.pn_navigacija.SuspendLayout()
        CType(Me.pic_reg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pn_zagon.SuspendLayout()
        Me.pn_tcp.SuspendLayout()
        Me.SuspendLayout()
        '
        'menu_trak
        '
        Me.menu_trak.BackColor = System.Drawing.Color.LightSteelBlue
        Me.menu_trak.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnprogram, Me.mnnastavitve, Me.mnhelp})
        Me.menu_trak.Location = New System.Drawing.Point(0, 0)
        Me.menu_trak.Name = "menu_trak"
        Me.menu_trak.Size = New System.Drawing.Size(990, 24)
        Me.menu_trak.TabIndex = 25
        Me.menu_trak.Text = "MenuStrip1"
        '
        'mnprogram
        '
        Me.mnprogram.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnfileopen, Me.mnfilesave, Me.ToolStripMenuItem4, Me.mnizhod})
        Me.mnprogram.Name = "mnprogram"
        Me.mnprogram.Size = New System.Drawing.Size(66, 20)
        Me.mnprogram.Text = "&Datoteka"
        '
        'mnfileopen
        '
        Me.mnfileopen.Name = "mnfileopen"
        Me.mnfileopen.Size = New System.Drawing.Size(223, 22)
        Me.mnfileopen.Text = "&Odpri datoteko parametrov"
        '
        'mnfilesave
        '
        Me.mnfilesave.Name = "mnfilesave"
        Me.mnfilesave.Size = New System.Drawing.Size(223, 22)
        Me.mnfilesave.Text = "&Shrani parametre v datoteko"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(220, 6)
        '
        'mnizhod
        '
        Me.mnizhod.Name = "mnizhod"
        Me.mnizhod.Size = New System.Drawing.Size(223, 22)
        Me.mnizhod.Text = "&Izhod"
        '
        'mnnastavitve
        '
        Me.mnnastavitve.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnjezik, Me.ToolStripSeparator1, Me.mnsavesettings})
        Me.mnnastavitve.Name = "mnnastavitve"
        Me.mnnastavitve.Size = New System.Drawing.Size(68, 20)
        Me.mnnastavitve.Text = "&Možnosti"
        '
        'mnjezik
        '
        Me.mnjezik.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnangleski, Me.mnnemski, Me.mnfrancoski, Me.mnnizozemski, Me.mnitalijanski, Me.mnslovenski})
        Me.mnjezik.Name = "mnjezik"
        Me.mnjezik.Size = New System.Drawing.Size(163, 22)
        Me.mnjezik.Text = "&Jezik"
        '
        'mnangleski
        '
        Me.mnangleski.Name = "mnangleski"
        Me.mnangleski.Size = New System.Drawing.Size(134, 22)
        Me.mnangleski.Text = "&English"
        '
        'mnnemski
        '
        Me.mnnemski.Name = "mnnemski"
        Me.mnnemski.Size = New System.Drawing.Size(134, 22)
        Me.mnnemski.Text = "&Deutsch"
        '
        'mnfrancoski
        '
        Me.mnfrancoski.Name = "mnfrancoski"
        Me.mnfrancoski.Size = New System.Drawing.Size(134, 22)
        Me.mnfrancoski.Text = "&Français"
        '
        'mnnizozemski
        '
        Me.mnnizozemski.Name = "mnnizozemski"
        Me.mnnizozemski.Size = New System.Drawing.Size(134, 22)
        Me.mnnizozemski.Text = "&Nederlands"
        '
        'mnitalijanski
        '
        Me.mnitalijanski.Name = "mnitalijanski"
        Me.mnitalijanski.Size = New System.Drawing.Size(134, 22)
        Me.mnitalijanski.Text = "&Italiano"
        '
        'mnslovenski
        '
        Me.mnslovenski.Name = "mnslovenski"
        Me.mnslovenski.Size = New System.Drawing.Size(134, 22)
        Me.mnslovenski.Text = "&Slovenski"
        Me.mnslovenski.Visible = False
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(160, 6)
        '
        'mnsavesettings
        '
        Me.mnsavesettings.Name = "mnsavesettings"
        Me.mnsavesettings.Size = New System.Drawing.Size(163, 22)
        Me.mnsavesettings.Text = "&Shrani nastavitve"
        '
        'mnhelp
        '
        Me.mnhelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnvizitka})
        Me.mnhelp.Name = "mnhelp"
        Me.mnhelp.Size = New System.Drawing.Size(57, 20)
        Me.mnhelp.Text = "P&omoč"
        '
        'mnvizitka
        '
        Me.mnvizitka.Name = "mnvizitka"
        Me.mnvizitka.Size = New System.Drawing.Size(108, 22)
        Me.mnvizitka.Text = "&Vizitka"
        '
        'ProgramToolStripMenuItem
        '
        Me.ProgramToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OdpriToolStripMenuItem, Me.ShraniDatotekoToolStripMenuItem, Me.ToolStripMenuItem1, Me.IzhodToolStripMenuItem})
        Me.ProgramToolStripMenuItem.Name = "ProgramToolStripMenuItem"
        Me.ProgramToolStripMenuItem.Size = New System.Drawing.Size(59, 20)
        Me.ProgramToolStripMenuItem.Text = "&Program"
        '
        'OdpriToolStripMenuItem
        '
        Me.OdpriToolStripMenuItem.Name = "OdpriToolStripMenuItem"
        Me.OdpriToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.OdpriToolStripMenuItem.Text = "&Odpri datoteko"
        '
        'ShraniDatotekoToolStripMenuItem
        '
        Me.ShraniDatotekoToolStripMenuItem.Name = "ShraniDatotekoToolStripMenuItem"
        Me.ShraniDatotekoToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.ShraniDatotekoToolStripMenuItem.Text = "&Shrani datoteko"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(154, 6)
        '
        'IzhodToolStripMenuItem
        '
        Me.IzhodToolStripMenuItem.Name = "IzhodToolStripMenuItem"
        Me.IzhodToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.IzhodToolStripMenuItem.Text = "&Izhod"
        '
        'MožnostiToolStripMenuItem
        '
        Me.MožnostiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CommPortToolStripMenuItem})
        Me.MožnostiToolStripMenuItem.Name = "MožnostiToolStripMenuItem"
        Me.MožnostiToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.MožnostiToolStripMenuItem.Text = "&Možnosti"
        '
        'CommPortToolStripMenuItem
        '
        Me.CommPortToolStripMenuItem.Name = "CommPortToolStripMenuItem"
        Me.CommPortToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.CommPortToolStripMenuItem.Text = "&Shrani nastavitve"
        '
        'PomočToolStripMenuItem
        '
        Me.PomočToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VizitkaToolStripMenuItem})
        Me.PomočToolStripMenuItem.Name = "PomočToolStripMenuItem"
        Me.PomočToolStripMenuItem.Size = New System.Drawing.Size(50, 20)
        Me.PomočToolStripMenuItem.Text = "P&omoč"
        '
        'VizitkaToolStripMenuItem
        '
        Me.VizitkaToolStripMenuItem.Name = "VizitkaToolStripMenuItem"
        Me.VizitkaToolStripMenuItem.Size = New System.Drawing.Size(108, 22)
        Me.VizitkaToolStripMenuItem.Text = "&Vizitka"
        '
        'SerialPort1
        '
        Me.SerialPort1.DtrEnable = True
        Me.SerialPort1.ReadBufferSize = VPIS_PARAMETROV
        Me.SerialPort1.ReadTimeout = 2000
        '
        'Tab1
        '
        Me.Tab1.Controls.Add(Me.TabPage1)
        Me.Tab1.Controls.Add(Me.TabPage3)
        Me.Tab1.Controls.Add(Me.TabPage4)
        Me.Tab1.Controls.Add(Me.TabPage5)
        Me.Tab1.ItemSize = New System.Drawing.Size(72, 20)
        Me.Tab1.Location = New System.Drawing.Point(3, 29)
        Me.Tab1.Name = "Tab1"
        Me.Tab1.SelectedIndex = 0
        Me.Tab1.Size = New System.Drawing.Size(986, 503)
        Me.Tab1.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.Tab1.TabIndex = 26
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TabPage1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TabPage1.Controls.Add(Me.gr_sgc1)
        Me.TabPage1.Controls.Add(Me.pn_berivpisi)
        Me.TabPage1.Controls.Add(Me.gr_svoda)
        Me.TabPage1.Controls.Add(Me.gr_krog2)
        Me.TabPage1.Controls.Add(Me.gr_krog1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(978, 475)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = " Osnovne nastavitve  "
        '
        'gr_sgc1
        '
        Me.gr_sgc1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.gr_sgc1.Controls.Add(Me.gr_sgc_dodatnaf)
        Me.gr_sgc1.Controls.Add(Me.gr_sgc_rezim)
        Me.gr_sgc1.Controls.Add(Me.gr_sgc_casprogram)
        Me.gr_sgc1.Controls.Add(Me.cmd_vpisi_sgc1)
        Me.gr_sgc1.Controls.Add(Me.gr_sgc_zelene)
        Me.gr_sgc1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.gr_sgc1.ForeColor = System.Drawing.Color.DarkBlue
        Me.gr_sgc1.Location = New System.Drawing.Point(5, 14)
        Me.gr_sgc1.Name = "gr_sgc1"
        Me.gr_sgc1.Size = New System.Drawing.Size(480, 454)
        Me.gr_sgc1.TabIndex = 53
        Me.gr_sgc1.TabStop = False
        Me.gr_sgc1.Text = "SGC"
        Me.gr_sgc1.Visible = False
        '
        'gr_sgc_dodatnaf
        '
        Me.gr_sgc_dodatnaf.Controls.Add(Me.rb_sgc_pocitnice)
        Me.gr_sgc_dodatnaf.Controls.Add(Me.rb_sgc_1x)
        Me.gr_sgc_dodatnaf.Controls.Add(Me.rb_sgc_dodatnaoff)
        Me.gr_sgc_dodatnaf.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.gr_sgc_dodatnaf.Location = New System.Drawing.Point(206, 124)
        Me.gr_sgc_dodatnaf.Name = "gr_sgc_dodatnaf"
        Me.gr_sgc_dodatnaf.Size = New System.Drawing.Size(158, 73)
        Me.gr_sgc_dodatnaf.TabIndex = 43
        Me.gr_sgc_dodatnaf.TabStop = False
        Me.gr_sgc_dodatnaf.Text = "Uporabniške funkcije"
        '
        'rb_sgc_pocitnice
        '
        Me.rb_sgc_pocitnice.Appearance = System.Windows.Forms.Appearance.Button
        Me.rb_sgc_pocitnice.BackColor = System.Drawing.SystemColors.ControlLight
        Me.rb_sgc_pocitnice.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.rb_sgc_pocitnice.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rb_sgc_pocitnice.FlatAppearance.CheckedBackColor = System.Drawing.Color.Silver
        Me.rb_sgc_pocitnice.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Window
        Me.rb_sgc_pocitnice.ImageIndex = 6
        Me.rb_sgc_pocitnice.ImageList = Me.ImageList1
        Me.rb_sgc_pocitnice.Location = New System.Drawing.Point(58, 23)
        Me.rb_sgc_pocitnice.Name = "rb_sgc_pocitnice"
        Me.rb_sgc_pocitnice.Size = New System.Drawing.Size(40, 40)
        Me.rb_sgc_pocitnice.TabIndex = 44
        Me.rb_sgc_pocitnice.TabStop = True
        Me.ToolTip1.SetToolTip(Me.rb_sgc_pocitnice, "Vklop počitniškega režima")
        Me.rb_sgc_pocitnice.UseVisualStyleBackColor = True
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "ura.png")
        Me.ImageList1.Images.SetKeyName(1, "sonce.png")
        Me.ImageList1.Images.SetKeyName(2, "luna.png")
        Me.ImageList1.Images.SetKeyName(3, "izklop.png")
        Me.ImageList1.Images.SetKeyName(4, "party.png")
        Me.ImageList1.Images.SetKeyName(5, "eco.png")
        Me.ImageList1.Images.SetKeyName(6, "pocitnice.png")
        Me.ImageList1.Images.SetKeyName(7, "preklic.png")
        Me.ImageList1.Images.SetKeyName(8, "sanitarnaON.png")
        Me.ImageList1.Images.SetKeyName(9, "ura1.png")
        Me.ImageList1.Images.SetKeyName(10, "ura2.png")
        Me.ImageList1.Images.SetKeyName(11, "sanitarna.png")
        Me.ImageList1.Images.SetKeyName(12, "sanitarna1x.png")
        Me.ImageList1.Images.SetKeyName(13, "opozorilo.png")
        Me.ImageList1.Images.SetKeyName(14, "warning_sivo.png")
        Me.ImageList1.Images.SetKeyName(15, "obvestilo.png")
        Me.ImageList1.Images.SetKeyName(16, "info_sivo.png")
        Me.ImageList1.Images.SetKeyName(17, "povezava_off.png")
        Me.ImageList1.Images.SetKeyName(18, "povezava_on1.png")
        Me.ImageList1.Images.SetKeyName(19, "povezava_on2.png")
        Me.ImageList1.Images.SetKeyName(20, "desno.png")
        Me.ImageList1.Images.SetKeyName(21, "levo.png")
        Me.ImageList1.Images.SetKeyName(22, "levo_sivo.png")
        Me.ImageList1.Images.SetKeyName(23, "DD2_1.png")
        Me.ImageList1.Images.SetKeyName(24, "DD2_2.png")
        Me.ImageList1.Images.SetKeyName(25, "DD2_12.png")
        Me.ImageList1.Images.SetKeyName(26, "ura3.png")
        Me.ImageList1.Images.SetKeyName(27, "ura4.png")
        Me.ImageList1.Images.SetKeyName(28, "delovanje.png")
        Me.ImageList1.Images.SetKeyName(29, "uraX.png")
        '
        'rb_sgc_1x
        '
        Me.rb_sgc_1x.Appearance = System.Windows.Forms.Appearance.Button
        Me.rb_sgc_1x.BackColor = System.Drawing.SystemColors.ControlLight
        Me.rb_sgc_1x.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.rb_sgc_1x.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rb_sgc_1x.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.ControlDark
        Me.rb_sgc_1x.ImageIndex = 12
        Me.rb_sgc_1x.ImageList = Me.ImageList1
        Me.rb_sgc_1x.Location = New System.Drawing.Point(18, 23)
        Me.rb_sgc_1x.Name = "rb_sgc_1x"
        Me.rb_sgc_1x.Size = New System.Drawing.Size(40, 40)
        Me.rb_sgc_1x.TabIndex = 5
        Me.rb_sgc_1x.TabStop = True
        Me.ToolTip1.SetToolTip(Me.rb_sgc_1x, "Vklop party funkcije")
        Me.rb_sgc_1x.UseVisualStyleBackColor = True
        '
        'rb_sgc_dodatnaoff
        '
        Me.rb_sgc_dodatnaoff.Appearance = System.Windows.Forms.Appearance.Button
        Me.rb_sgc_dodatnaoff.BackColor = System.Drawing.SystemColors.ControlLight
        Me.rb_sgc_dodatnaoff.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rb_sgc_dodatnaoff.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.ControlDark
        Me.rb_sgc_dodatnaoff.ImageIndex = 7
        Me.rb_sgc_dodatnaoff.ImageList = Me.ImageList1
        Me.rb_sgc_dodatnaoff.Location = New System.Drawing.Point(98, 23)
        Me.rb_sgc_dodatnaoff.Name = "rb_sgc_dodatnaoff"
        Me.rb_sgc_dodatnaoff.Size = New System.Drawing.Size(40, 40)
        Me.rb_sgc_dodatnaoff.TabIndex = 4
        Me.rb_sgc_dodatnaoff.TabStop = True
        Me.ToolTip1.SetToolTip(Me.rb_sgc_dodatnaoff, "Izklop dodatne funkcije")
        Me.rb_sgc_dodatnaoff.UseVisualStyleBackColor = True
        '
        'gr_sgc_rezim
        '
        Me.gr_sgc_rezim.Controls.Add(Me.rb_sgc_off)
        Me.gr_sgc_rezim.Controls.Add(Me.rb_sgc_on)
        Me.gr_sgc_rezim.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.gr_sgc_rezim.Location = New System.Drawing.Point(20, 38)
        Me.gr_sgc_rezim.Name = "gr_sgc_rezim"
        Me.gr_sgc_rezim.Size = New System.Drawing.Size(125, 73)
        Me.gr_sgc_rezim.TabIndex = 42
        Me.gr_sgc_rezim.TabStop = False
        Me.gr_sgc_rezim.Text = "Način delovanja"
        '
        'rb_sgc_off
        '
        Me.rb_sgc_off.Appearance = System.Windows.Forms.Appearance.Button
        Me.rb_sgc_off.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rb_sgc_off.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.ControlDark
        Me.rb_sgc_off.ImageIndex = 3
        Me.rb_sgc_off.ImageList = Me.ImageList1
        Me.rb_sgc_off.Location = New System.Drawing.Point(58, 23)
        Me.rb_sgc_off.Name = "rb_sgc_off"
        Me.rb_sgc_off.Size = New System.Drawing.Size(40, 40)
        Me.rb_sgc_off.TabIndex = 3
        Me.rb_sgc_off.TabStop = True
        Me.rb_sgc_off.UseVisualStyleBackColor = True
        '
        'rb_sgc_on
        '
        Me.rb_sgc_on.Appearance = System.Windows.Forms.Appearance.Button
        Me.rb_sgc_on.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rb_sgc_on.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.ControlDark
        Me.rb_sgc_on.ImageIndex = 28
        Me.rb_sgc_on.ImageList = Me.ImageList1
        Me.rb_sgc_on.Location = New System.Drawing.Point(18, 23)
        Me.rb_sgc_on.Name = "rb_sgc_on"
        Me.rb_sgc_on.Size = New System.Drawing.Size(40, 40)
        Me.rb_sgc_on.TabIndex = 2
        Me.rb_sgc_on.TabStop = True
        Me.rb_sgc_on.UseVisualStyleBackColor = True
        '
        'gr_sgc_casprogram
        '
        Me.gr_sgc_casprogram.Controls.Add(Me.rb_sgc_p4)
        Me.gr_sgc_casprogram.Controls.Add(Me.rb_sgc_p3)
        Me.gr_sgc_casprogram.Controls.Add(Me.rb_sgc_p0)
        Me.gr_sgc_casprogram.Controls.Add(Me.rb_sgc_p1)
        Me.gr_sgc_casprogram.Controls.Add(Me.rb_sgc_p2)
        Me.gr_sgc_casprogram.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.gr_sgc_casprogram.Location = New System.Drawing.Point(206, 38)
        Me.gr_sgc_casprogram.Name = "gr_sgc_casprogram"
        Me.gr_sgc_casprogram.Size = New System.Drawing.Size(241, 73)
        Me.gr_sgc_casprogram.TabIndex = 41
        Me.gr_sgc_casprogram.TabStop = False
        Me.gr_sgc_casprogram.Text = "Časovni programi"
        '
        'rb_sgc_p4
        '
        Me.rb_sgc_p4.Appearance = System.Windows.Forms.Appearance.Button
        Me.rb_sgc_p4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.rb_sgc_p4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rb_sgc_p4.FlatAppearance.CheckedBackColor = System.Drawing.Color.Silver
        Me.rb_sgc_p4.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Window
        Me.rb_sgc_p4.ImageIndex = 27
        Me.rb_sgc_p4.ImageList = Me.ImageList1
        Me.rb_sgc_p4.Location = New System.Drawing.Point(178, 23)
        Me.rb_sgc_p4.Name = "rb_sgc_p4"
        Me.rb_sgc_p4.Size = New System.Drawing.Size(40, 40)
        Me.rb_sgc_p4.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.rb_sgc_p4, "Levi klik za izbiro časovnega programa," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "desni klik za urejanje ča" & _
                "sovnega programa.")
        Me.rb_sgc_p4.UseVisualStyleBackColor = True
        '
        'rb_sgc_p3
        '
        Me.rb_sgc_p3.Appearance = System.Windows.Forms.Appearance.Button
        Me.rb_sgc_p3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.rb_sgc_p3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rb_sgc_p3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Silver
        Me.rb_sgc_p3.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Window
        Me.rb_sgc_p3.ImageIndex = 26
        Me.rb_sgc_p3.ImageList = Me.ImageList1
        Me.rb_sgc_p3.Location = New System.Drawing.Point(138, 23)
        Me.rb_sgc_p3.Name = "rb_sgc_p3"
        Me.rb_sgc_p3.Size = New System.Drawing.Size(40, 40)
        Me.rb_sgc_p3.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.rb_sgc_p3, "Levi klik za izbiro časovnega programa," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "desni klik za urejanje ča" & _
                "sovnega programa.")
        Me.rb_sgc_p3.UseVisualStyleBackColor = True
        '
        'rb_sgc_p0
        '
        Me.rb_sgc_p0.Appearance = System.Windows.Forms.Appearance.Button
        Me.rb_sgc_p0.BackColor = System.Drawing.SystemColors.ControlLight
        Me.rb_sgc_p0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rb_sgc_p0.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.ControlDark
        Me.rb_sgc_p0.ImageIndex = 29
        Me.rb_sgc_p0.ImageList = Me.ImageList1
        Me.rb_sgc_p0.Location = New System.Drawing.Point(18, 23)
        Me.rb_sgc_p0.Name = "rb_sgc_p0"
        Me.rb_sgc_p0.Size = New System.Drawing.Size(40, 40)
        Me.rb_sgc_p0.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.rb_sgc_p0, "Izklop dodatne funkcije")
        Me.rb_sgc_p0.UseVisualStyleBackColor = True
        '
        'rb_sgc_p1
        '
        Me.rb_sgc_p1.Appearance = System.Windows.Forms.Appearance.Button
        Me.rb_sgc_p1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.rb_sgc_p1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rb_sgc_p1.FlatAppearance.CheckedBackColor = System.Drawing.Color.Silver
        Me.rb_sgc_p1.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Window
        Me.rb_sgc_p1.ImageIndex = 9
        Me.rb_sgc_p1.ImageList = Me.ImageList1
        Me.rb_sgc_p1.Location = New System.Drawing.Point(58, 23)
        Me.rb_sgc_p1.Name = "rb_sgc_p1"
        Me.rb_sgc_p1.Size = New System.Drawing.Size(40, 40)
        Me.rb_sgc_p1.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.rb_sgc_p1, "Levi klik za izbiro časovnega programa," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "desni klik za urejanje ča" & _
                "sovnega programa.")
        Me.rb_sgc_p1.UseVisualStyleBackColor = True
        '
        'rb_sgc_p2
        '
        Me.rb_sgc_p2.Appearance = System.Windows.Forms.Appearance.Button
        Me.rb_sgc_p2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.rb_sgc_p2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rb_sgc_p2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Silver
        Me.rb_sgc_p2.FlatAppearance.MouseDownBackColor = System.Drawing.SystemColors.Window
        Me.rb_sgc_p2.ImageIndex = 10
        Me.rb_sgc_p2.ImageList = Me.ImageList1
        Me.rb_sgc_p2.Location = New System.Drawing.Point(98, 23)
        Me.rb_sgc_p2.Name = "rb_sgc_p2"
        Me.rb_sgc_p2.Size = New System.Drawing.Size(40, 40)
        Me.rb_sgc_p2.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.rb_sgc_p2, "Levi klik za izbiro časovnega programa," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "desni klik za urejanje ča" & _
                "sovnega programa.")
        Me.rb_sgc_p2.UseVisualStyleBackColor = True
        '
        'cmd_vpisi_sgc1
        '
        Me.cmd_vpisi_sgc1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.cmd_vpisi_sgc1.ForeColor = System.Drawing.Color.Black
        Me.cmd_vpisi_sgc1.Location = New System.Drawing.Point(387, 310)
        Me.cmd_vpisi_sgc1.Name = "cmd_vpisi_sgc1"
        Me.cmd_vpisi_sgc1.Size = New System.Drawing.Size(69, 24)
        Me.cmd_vpisi_sgc1.TabIndex = 3
        Me.cmd_vpisi_sgc1.Text = "Vpiši"
        Me.cmd_vpisi_sgc1.UseVisualStyleBackColor = True
        Me.cmd_vpisi_sgc1.Visible = False
        '
        'gr_sgc_zelene
        '
        Me.gr_sgc_zelene.Controls.Add(Me.lb_sgc_st6)
        Me.gr_sgc_zelene.Controls.Add(Me.lb_t6z)
        Me.gr_sgc_zelene.Controls.Add(Me.num_sgc_t6)
        Me.gr_sgc_zelene.Controls.Add(Me.lb_sgc_st5)
        Me.gr_sgc_zelene.Controls.Add(Me.lb_sgc_st4)
        Me.gr_sgc_zelene.Controls.Add(Me.lb_sgc_st3)
        Me.gr_sgc_zelene.Controls.Add(Me.lb_sgc_st2)
        Me.gr_sgc_zelene.Controls.Add(Me.lb_sgc_st1)
        Me.gr_sgc_zelene.Controls.Add(Me.lb_t5z)
        Me.gr_sgc_zelene.Controls.Add(Me.lb_t4z)
        Me.gr_sgc_zelene.Controls.Add(Me.lb_t3z)
        Me.gr_sgc_zelene.Controls.Add(Me.lb_t2z)
        Me.gr_sgc_zelene.Controls.Add(Me.lb_t1z)
        Me.gr_sgc_zelene.Controls.Add(Me.num_sgc_t5)
        Me.gr_sgc_zelene.Controls.Add(Me.num_sgc_t4)
        Me.gr_sgc_zelene.Controls.Add(Me.num_sgc_t3)
        Me.gr_sgc_zelene.Controls.Add(Me.num_sgc_t2)
        Me.gr_sgc_zelene.Controls.Add(Me.num_sgc_t1)
        Me.gr_sgc_zelene.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.gr_sgc_zelene.Location = New System.Drawing.Point(20, 124)
        Me.gr_sgc_zelene.Name = "gr_sgc_zelene"
        Me.gr_sgc_zelene.Size = New System.Drawing.Size(167, 210)
        Me.gr_sgc_zelene.TabIndex = 2
        Me.gr_sgc_zelene.TabStop = False
        Me.gr_sgc_zelene.Text = "Temperature"
        '
        'lb_sgc_st6
        '
        Me.lb_sgc_st6.AutoSize = True
        Me.lb_sgc_st6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lb_sgc_st6.ForeColor = System.Drawing.Color.Black
        Me.lb_sgc_st6.Location = New System.Drawing.Point(135, 170)
        Me.lb_sgc_st6.Name = "lb_sgc_st6"
        Me.lb_sgc_st6.Size = New System.Drawing.Size(27, 19)
        Me.lb_sgc_st6.TabIndex = 49
        Me.lb_sgc_st6.Text = "°C"
        '
        'lb_t6z
        '
        Me.lb_t6z.AutoSize = True
        Me.lb_t6z.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lb_t6z.ForeColor = System.Drawing.Color.Black
        Me.lb_t6z.Location = New System.Drawing.Point(11, 169)
        Me.lb_t6z.Name = "lb_t6z"
        Me.lb_t6z.Size = New System.Drawing.Size(46, 19)
        Me.lb_t6z.TabIndex = 48
        Me.lb_t6z.Text = "T6s="
        '
        'num_sgc_t6
        '
        Me.num_sgc_t6.BackColor = System.Drawing.Color.Gainsboro
        Me.num_sgc_t6.DecimalPlaces = 1
        Me.num_sgc_t6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.num_sgc_t6.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.num_sgc_t6.Location = New System.Drawing.Point(59, 166)
        Me.num_sgc_t6.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.num_sgc_t6.Name = "num_sgc_t6"
        Me.num_sgc_t6.Size = New System.Drawing.Size(72, 26)
        Me.num_sgc_t6.TabIndex = 47
        Me.num_sgc_t6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.num_sgc_t6.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'lb_sgc_st5
        '
        Me.lb_sgc_st5.AutoSize = True
        Me.lb_sgc_st5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lb_sgc_st5.ForeColor = System.Drawing.Color.Black
        Me.lb_sgc_st5.Location = New System.Drawing.Point(135, 142)
        Me.lb_sgc_st5.Name = "lb_sgc_st5"
        Me.lb_sgc_st5.Size = New System.Drawing.Size(27, 19)
        Me.lb_sgc_st5.TabIndex = 46
        Me.lb_sgc_st5.Text = "°C"
        '
        'lb_sgc_st4
        '
        Me.lb_sgc_st4.AutoSize = True
        Me.lb_sgc_st4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.lb_sgc_st4.ForeColor = System.Drawing.Color.Black
        Me.lb_sgc_st4.Location = New System.Drawing.Point(136, 114)
        Me.lb_sgc_st4.Name = "lb_sgc_st4"
        Me.lb_sgc_st4.Size = New System.Drawing.Size(27, 19)
        Me.lb_sgc_st4.TabIndex = 45
        Me.lb_sgc_st4.Text = "°C"
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub

End Class
