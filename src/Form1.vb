' Holds the main window's startup, language and settings handling, and the state for its Modbus
' exchange with a device over a local port or TCP. Form1_Load reads the saved settings into the
' controls, and the save-settings menu item writes the same keys back, so the two lists must stay
' in step. Pending work is kept as single-bit flags Or'ed into zahteve, with separate interval
' constants for USB and RS-485 links. Picking a language from the menu sets jezik and calls
' menjaj_jezik, and odpri_datoteko_opisov loads the description file that matches jezik.
Imports System.Net

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents pic_r4_rocno As System.Windows.Forms.PictureBox
    Friend WithEvents pic_r3_rocno As System.Windows.Forms.PictureBox
    Friend WithEvents pic_r1_rocno As System.Windows.Forms.PictureBox
    Friend WithEvents pic_r2_rocno As System.Windows.Forms.PictureBox
    Friend WithEvents lb_pwm9 As System.Windows.Forms.Label
    Friend WithEvents pic_r9_rocno As System.Windows.Forms.PictureBox
    Friend WithEvents pic_r0_rocno As System.Windows.Forms.PictureBox
    Friend WithEvents ImgListShemaKSF As System.Windows.Forms.ImageList
    Friend WithEvents btn_on_off As System.Windows.Forms.Button
    Friend WithEvents pn_servis As System.Windows.Forms.Panel
    Friend WithEvents btn_servis_mode2 As System.Windows.Forms.Button
    Friend WithEvents btn_servis_mode1 As System.Windows.Forms.Button
    Friend WithEvents chk_r10 As System.Windows.Forms.CheckBox
    Friend WithEvents chk_r9 As System.Windows.Forms.CheckBox
    Friend WithEvents lbip As System.Windows.Forms.Label
    Friend WithEvents tb_ip As System.Windows.Forms.TextBox
    Friend WithEvents tb_socket As System.Windows.Forms.TextBox
    Friend WithEvents btn_tcp_connect As System.Windows.Forms.Button
    Friend WithEvents pn_tcp As System.Windows.Forms.Panel
    Friend WithEvents cmb_frekv_log As System.Windows.Forms.ComboBox
    Friend WithEvents btn_stat_export As System.Windows.Forms.Button
    Friend WithEvents btn_berigorilnik As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As FolderBrowserDialog
    Friend WithEvents chb_datetofile As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lb_time1 As System.Windows.Forms.Label
    Friend WithEvents chb_porttofile As System.Windows.Forms.CheckBox
    Friend WithEvents lb_mocelek As System.Windows.Forms.Label
    Friend WithEvents btn_tcp_con_online As System.Windows.Forms.Button
    Friend WithEvents btn_berienergijo As System.Windows.Forms.Button
    Friend WithEvents btn_zoom_stat As System.Windows.Forms.Button
    Friend WithEvents btn_servis_reset_energija As System.Windows.Forms.Button
    Friend WithEvents pn_editpar2 As Panel
    Friend WithEvents btn_skrij_pn As Button
    Friend WithEvents DGView2 As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents Button1 As Button

    Private port_status As Integer
    Private tip_oddaje As Integer
    Private korak_oddaje As Integer
    Private podkorak_oddaje As Integer
    Private korak_config As Integer
    Private comPorts As String()
    Private brisanje_grid As Short
    Private go_online As Short
    Private prg_vpisi As Short
    Private dan_vpisi As Short
    Private m_beri_programe As Short
    Private m_hsparam_shema As Short
    Private oddaja As String
    Private tcpsprejem As String
    Private tcp_modbus_in As String
    Private form_load As Boolean
    Private sprememba_hsparam As Boolean
    Private refresh_graf As Boolean
    Private scan_portov As Boolean
    Private savedport As String
    Private izbrani_par As Integer
    Private old_shema As Integer
    Private izbrani_opis_cakaj As Integer
    Private cas_mod_interval As Integer
    Private opis_parametra As String()
    Private modbus_funkcija As Integer
    Private modbus_funkcija_online As Integer
    Private modbus_start As Integer
    Private modbus_start_online As Integer
    Private modbus_dolzina As Integer
    Private modbus_dolzina_online As Integer
    Private modbus_naslov As Integer
    Private modbus_naslov_online As Integer
    ''' <summary>
    ''' Each of funkcija, start, dolzina, naslov and send has an _online twin, so the two sets hold
    ''' separate values; only modbus_naslov is given a value here, 1, in Form1_Load.
    ''' </summary>
    Private mod_send As String
    Private mod_send_online As String
    Private mod_recieve As String
    Private tick_05s As Boolean
    Private zahteva_sim As Integer
    Private izklop_sim As Integer
    Private m_beri_param As Integer
    Private zahteva_online As Integer
    Private online As Integer
    Private m_beri_param_online As Integer
    Private log_buf As String()
    Private log_index As Integer
    Private stevec_no_crlr As Integer
    Private stevec_no_lrc As Integer
    Private korak_statistika As Integer
    Private stat_temp As Integer(,)
    Private oldday As Integer
    Private oldpoz As Integer
    Private oldtipka As Integer
    Private vpis_status As Integer
    Private krog_vpisan As Integer
    Private chart1_num_points As Integer
    Private sekunda_reg As Integer
    Private m_beri_uro As Boolean

    ''' <summary>
    ''' Each value is a distinct power of two, so each takes its own bit of one Integer (BERI_TIP,
    ''' below, takes the next one, 262144).
    ''' </summary>
    Private Const BERI_STATUS As Integer = 1
    ''' <summary>
    ''' The value 8 is not taken by any of these flags, so that bit of zahteve has no name among
    ''' these constants.
    ''' </summary>
    Private Const VPIS_K1_ONLINE As Integer = 2
    Private Const VPISI_URO As Integer = 4
    Private Const VPIS_SGC_ONLINE1 As Integer = 16
    Private Const BERI_PROGRAME As Integer = 32
    Private Const VPIS_PROGRAMA As Integer = 64
    Private Const BERI_PARAMETRE As Integer = 128
    Private Const VPIS_PARAMETRA As Integer = 256
    Private Const BERI_OPIS_PARAMETRA As Integer = 512
    Private Const BERI_STATISTIKO As Integer = 1024
    Private Const BERI_NAPAKE As Integer = 2048
    Private Const BERI_OPOZORILA As Integer = 4096
    Private Const BERI_OBRATCASE As Integer = 8192
    Private Const VPIS_PARAMETROV As Integer = 16384
    Private Const VPIS_ROCNO As Integer = 32768
    Private Const VPIS_SERVIS As Integer = 65536
    Private Const VPIS_ON_OFF As Integer = 131072
    ''' <summary>
    ''' Unlike the flags above, 101 to 104 are not single bits (101 is 64 + 32 + 4 + 1), so Or-ing
    ''' one of them into a mask would set several flag bits at once.
    ''' </summary>
    Private Const BERI_TIPALA As Integer = 101
    Private Const VPIS_TIPALA As Integer = 102
    Private Const IZKLOP_TIPALA As Integer = 103
    Private Const VPIS_KROGA As Integer = 104
    ''' <summary>
    ''' The RS-485 pair is longer than the USB pair: 800 against 350 for a Modbus exchange, and 1300
    ''' against 500 for the online interval.
    ''' </summary>
    Private Const TIME_MODBUS_INTERVAL_USB As Integer = 350
    Private Const TIME_ONLINE_INTERVAL_USB As Integer = 500
    Private Const TIME_MODBUS_INTERVAL_485 As Integer = 800
    Private Const TIME_ONLINE_INTERVAL_485 As Integer = 1300
    ''' <summary>
    ''' Pending requests: an Or of the single-bit flags above, served lowest bit first; tip_oddaje
    ''' holds the one being served, taken out of zahteve as it starts, so that one asked again
    ''' meanwhile is served again.
    ''' </summary>
    Private zahteve As Integer
    Private stevec_ponovitev As Integer
    ''' <summary>
    ''' The connect sequence's read of type, version and scheme.
    ''' </summary>
    Private Const BERI_TIP As Integer = 262144
    ''' <summary>
    ''' Registers in one frame, and how often a frame without a good answer is sent.
    ''' </summary>
    Private Const MODBUS_BLOK As Integer = 60
    Private Const MODBUS_POSKUSI As Integer = 3

    Private sheme_wdc As String()
    Private sheme_ksf As String()
    Private maske_wdc As Short()
    Private sheme_sgc As String()
    Private sheme_wxd As String()
    Private log_frekvenca As Short()
    Private _Connection As TcpConnectionInfo
    Private _ServerAddress As IPAddress

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' form_load is True only while this method runs, bracketing the assignments to Checked,
        ' Text and SelectedIndex below, which raise the controls' change events.
        form_load = True
        ' Twelve ascending steps, 1 to 1800, built before the log combo's selection is restored
        ' below.
        log_frekvenca = New Short() {1, 2, 5, 10, 15, 30, 60, 120, 300, 600, 900, 1800}
        jezik = My.Settings.saved_jezik
        savedport = My.Settings.saved_port
        pn_tcp.Visible = My.Settings.saved_tcpip
        tb_ip.Text = My.Settings.saved_ipnaslov
        tb_socket.Text = My.Settings.saved_tcpport
        tb_logfile.Text = My.Settings.saved_logpath
        tb_imelogfile.Text = My.Settings.saved_logfilename
        chb_logfile.Checked = My.Settings.saved_writelog
        chb_datetofile.Checked = My.Settings.saved_datetofile
        chb_porttofile.Checked = My.Settings.saved_porttofile
        ' The saved index comes from SelectedIndex in mnsavesettings_Click, so -1 (no selection)
        ' round-trips, but an index past the combo's item count makes the assignment throw
        ' ArgumentOutOfRangeException.
        cmb_frekv_log.SelectedIndex = My.Settings.saved_flog
        ' The port list is refreshed first, and only then is the saved port name written into the
        ' combo's text.
        osvezi_porte()
        ComboPorts.Text = savedport
        modbus_naslov = 1
        ' The port-scan timer runs only when the TCP panel was not saved as visible;
        ' pn_tcp.Visible doubles as the stored choice of TCP, since mnsavesettings_Click writes it
        ' back to saved_tcpip.
        Timer_scan_port.Enabled = Not My.Settings.saved_tcpip
        Chart1.ChartAreas(0).CursorX.IsUserSelectionEnabled = True
        ' menjaj_jezik runs last, after jezik has been restored from the settings, and while
        ' form_load is still True.
        menjaj_jezik()
        form_load = False
    End Sub

    Private Sub mnjezik_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnangleski.Click, mnnemski.Click, mnfrancoski.Click, mnnizozemski.Click, mnitalijanski.Click, mnslovenski.Click
        ' One handler serves all six language items; a sender that matches none of the five tests,
        ' mnangleski included, gets English, so a new language item needs both a Handles entry and
        ' its own branch.
        If sender Is mnnemski Then
            jezik = JEZIK_DEU
        ElseIf sender Is mnfrancoski Then
            jezik = JEZIK_FRA
        ElseIf sender Is mnnizozemski Then
            jezik = JEZIK_NIZ
        ElseIf sender Is mnitalijanski Then
            jezik = JEZIK_ITA
        ElseIf sender Is mnslovenski Then
            jezik = JEZIK_SLO
        Else
            jezik = JEZIK_ENG
        End If
        menjaj_jezik()
    End Sub

    Private Sub mnsavesettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnsavesettings.Click
        ' Writes back exactly the keys Form1_Load reads; the port saved is the savedport field,
        ' not ComboPorts.Text, so a port typed into the combo is saved only once savedport has
        ' been set to it.
        My.Settings.saved_jezik = jezik
        My.Settings.saved_port = savedport
        My.Settings.saved_tcpip = pn_tcp.Visible
        My.Settings.saved_ipnaslov = tb_ip.Text
        My.Settings.saved_tcpport = tb_socket.Text
        My.Settings.saved_logpath = tb_logfile.Text
        My.Settings.saved_logfilename = tb_imelogfile.Text
        My.Settings.saved_writelog = chb_logfile.Checked
        My.Settings.saved_datetofile = chb_datetofile.Checked
        My.Settings.saved_porttofile = chb_porttofile.Checked
        My.Settings.saved_flog = cmb_frekv_log.SelectedIndex
        My.Settings.Save()
    End Sub

    Private Sub mnvizitka_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnvizitka.Click
        ' The ampersand is stripped from the menu text so the access-key marker does not show in
        ' the title bar; Version.ToString gives the four dotted parts of the assembly version.
        MsgBox(My.Application.Info.ProductName & vbCrLf & "v" & My.Application.Info.Version.ToString(), MsgBoxStyle.Information, mnvizitka.Text.Replace("&", ""))
    End Sub

    Private Sub mnizhod_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnizhod.Click
        ' Close goes through the form's normal FormClosing and FormClosed events rather than
        ' ending the process directly.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Loads the parameter names and descriptions for the language in jezik from opisi/opisi_*.txt
    ''' beside the program, line n for parameter n, and shows them again in the grid.
    ''' </summary>
    Private Sub odpri_datoteko_opisov()
        Dim ime As String
        ' Any jezik value other than the five matched here falls back to the English file.
        If jezik = JEZIK_SLO Then
            ime = "opisi_slo.txt"
        ElseIf jezik = JEZIK_DEU Then
            ime = "opisi_deu.txt"
        ElseIf jezik = JEZIK_FRA Then
            ime = "opisi_fra.txt"
        ElseIf jezik = JEZIK_NIZ Then
            ime = "opisi_niz.txt"
        ElseIf jezik = JEZIK_ITA Then
            ime = "opisi_ita.txt"
        Else
            ime = "opisi_eng.txt"
        End If
        ' The path is built from the program's base directory, so it does not depend on the
        ' working directory; ReadAllLines throws if the folder or file is missing, and nothing
        ' here catches that.
        opis_parametra = IO.File.ReadAllLines(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "opisi", ime))
        ' Called only after opis_parametra holds the lines of the newly chosen language.
        poimenuj_parametre()
        ' On an empty grid the description label is left as it was; otherwise it is refilled for
        ' izbrani_par from the new texts.
        If DGView1.Rows.Count > 0 Then lbopis.Text = opis(izbrani_par, 1)
    End Sub
End Class
