Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rewrites every translated caption, tooltip and grid header on the form for the language held
    ''' in jezik; a code other than the five tested falls through to the English branch. Each branch
    ''' assigns the same set of controls, as one left out would keep the previous language's text.
    ''' </summary>
    Public Sub menjaj_jezik()


        ' All six language menu items are cleared before any branch runs. Each branch then sets
        ' exactly one of them back to True, so after the call one item is checked no matter which
        ' were checked before. Without these six lines, switching from one language to another
        ' would leave the old item ticked beside the new one.
        mnangleski.Checked = False
        mnnemski.Checked = False
        mnfrancoski.Checked = False
        mnnizozemski.Checked = False
        mnitalijanski.Checked = False
        mnslovenski.Checked = False

        ' The tests run top to bottom against the current value of jezik. This sub only reads
        ' jezik and never assigns it, so a caller must store the new code in jezik before calling.
        ' The first constant that matches wins. If two of the constants ever held the same value,
        ' the later branch could never be reached. After whichever branch runs, the call below End
        ' If runs once, for every language including the fallback.
        If jezik = JEZIK_SLO Then

            ' An ampersand in a menu caption is not displayed; it marks the following letter as
            ' the keyboard access key. So "&Datoteka" shows as Datoteka with D as its access key.
            ' A literal ampersand in any of these captions would have to be written as two
            ' ampersands.
            mnprogram.Text = "&Datoteka"
            mnfileopen.Text = "&Odpri datoteko parametrov"
            mnfilesave.Text = "&Shrani parametre v datoteko"
            mnizhod.Text = "&Izhod"

            ' Only the Text properties of the menu items are assigned. Event wiring, item order
            ' and enabled state are left as they are, so switching language changes nothing but
            ' the visible words.
            mnnastavitve.Text = "&Možnosti"
            mnjezik.Text = "&Jezik"
            mnsavesettings.Text = "&Shrani nastavitve"
            ' This is the single True assignment in the Slovenian branch, and it pairs with the
            ' clearing at the top. Example: with jezik equal to JEZIK_SLO, all six items go to
            ' False, then mnslovenski alone returns to True.
            mnslovenski.Checked = True

            mnhelp.Text = "&Pomoč"
            mnvizitka.Text = "&Vizitka"

            ' The three outer group captions come first, and the inner groups follow. Adding
            ' another area would need its own caption lines in every one of the six branches, not
            ' only this one.
            gr_krog1.Text = "Krog 1"
            gr_krog2.Text = "Krog 2"
            gr_svoda.Text = "Sanitarna voda"

            ' Each of the four areas (k1, k2, sv, sgc) has four groups, and they receive their
            ' captions in the same slot order: mode, time programs, temperatures, user functions.
            ' gr_sv_pipica and gr_sgc_zelene fill the temperature slot in their areas, in place of
            ' a sonceluna group.
            gr_k1_rezim.Text = "Način delovanja"
            gr_k1_casprogram.Text = "Časovni programi"
            gr_k1_sonceluna.Text = "Temperature"
            gr_k1_dodatnaf.Text = "Uporabniške funkcije"

            gr_k2_rezim.Text = "Način delovanja"
            gr_k2_casprogram.Text = "Časovni programi"
            gr_k2_sonceluna.Text = "Temperature"
            gr_k2_dodatnaf.Text = "Uporabniške funkcije"

            gr_sv_rezim.Text = "Način delovanja"
            gr_sv_casprogram.Text = "Časovni programi"
            gr_sv_pipica.Text = "Temperature"
            gr_sv_dodatnaf.Text = "Uporabniške funkcije"

            gr_sgc_rezim.Text = "Način delovanja"
            gr_sgc_casprogram.Text = "Časovni programi"
            gr_sgc_zelene.Text = "Temperature"
            gr_sgc_dodatnaf.Text = "Uporabniške funkcije"

            ' Tab pages are addressed by index 0 to 3, not by name, so each caption follows tab
            ' position. Moving a page in the designer would put the wrong caption on it. A tab
            ' control with fewer than four pages would throw at the first missing index. The
            ' leading and trailing spaces in each caption widen the tab header slightly.
            Tab1.TabPages.Item(0).Text = " Osnovne nastavitve "
            Tab1.TabPages.Item(1).Text = " Parametri "
            Tab1.TabPages.Item(2).Text = " Statistika "
            Tab1.TabPages.Item(3).Text = " Zajem podatkov "

            '// -------- Krog 1 -------

            ToolTip1.SetToolTip(rb_k1_ura, "Delovanje po časovnem programu.")
            ' SetToolTip replaces any text the control already has on ToolTip1 rather than adding
            ' to it. That is why calling this sub again for another language leaves only the new
            ' text on each control it touches.
            ToolTip1.SetToolTip(rb_k1_sonce, "Delovanje po dnevni temperaturi.")
            ToolTip1.SetToolTip(rb_k1_luna, "Delovanje po nočni temperaturi.")
            ToolTip1.SetToolTip(rb_k1_izklop, "Izklop.")
            ' vbCrLf splits the tooltip into two lines: the first names the program, the second
            ' gives the mouse hint. The same hint string is repeated verbatim for every program
            ' button in this branch, so a wording change must be made in each copy.
            ToolTip1.SetToolTip(rb_k1_p1, "Prvi časovni program. " & vbCrLf & "Levi klik za izbiro programa, desni klik za urejanje programa.")
            ToolTip1.SetToolTip(rb_k1_p2, "Drugi časovni program. " & vbCrLf & "Levi klik za izbiro programa, desni klik za urejanje programa.")
            ' These tooltips are attached to the numeric input controls themselves, not to their
            ' group. The hint therefore appears when the pointer rests over the value field.
            ToolTip1.SetToolTip(num_sonce1, "Želena dnevna temperatura.")
            ToolTip1.SetToolTip(num_luna1, "Želena nočna temperatura.")
            ' rb_k1_party, rb_k1_eco and rb_k1_pocitnice each get a mode description.
            ' rb_k1_dodatnaoff, set last in this block, gets the text for switching the function
            ' off.
            ToolTip1.SetToolTip(rb_k1_party, "Party način delovanja.")
            ToolTip1.SetToolTip(rb_k1_eco, "Eco način delovanja.")
            ToolTip1.SetToolTip(rb_k1_pocitnice, "Počitniški način delovanja.")
            ToolTip1.SetToolTip(rb_k1_dodatnaoff, "Izklop funkcije.")

            '// -------- Krog 2 -------

            ToolTip1.SetToolTip(rb_k2_ura, "Delovanje po časovnem programu.")
            ' The k2 block repeats the k1 block line for line, with k2 control names and identical
            ' strings. Any text change made for one circuit has to be copied to the other, or the
            ' two circuits will read differently.
            ToolTip1.SetToolTip(rb_k2_sonce, "Delovanje po dnevni temperaturi.")
            ToolTip1.SetToolTip(rb_k2_luna, "Delovanje po nočni temperaturi.")
            ToolTip1.SetToolTip(rb_k2_izklop, "Izklop.")
            ToolTip1.SetToolTip(rb_k2_p1, "Prvi časovni program. " & vbCrLf & "Levi klik za izbiro programa, desni klik za urejanje programa.")
            ToolTip1.SetToolTip(rb_k2_p2, "Drugi časovni program. " & vbCrLf & "Levi klik za izbiro programa, desni klik za urejanje programa.")
            ToolTip1.SetToolTip(num_sonce2, "Želena dnevna temperatura.")
            ToolTip1.SetToolTip(num_luna2, "Želena nočna temperatura.")
            ToolTip1.SetToolTip(rb_k2_party, "Party način delovanja.")
            ToolTip1.SetToolTip(rb_k2_eco, "Eco način delovanja.")
            ToolTip1.SetToolTip(rb_k2_pocitnice, "Počitniški način delovanja.")
            ToolTip1.SetToolTip(rb_k2_dodatnaoff, "Izklop funkcije.")

            '// -------- Sanitarna voda -------

            ToolTip1.SetToolTip(rb_sv_ura, "Delovanje po časovnem programu.")
            ' In this area rb_sv_on and rb_sv_off stand where the circuits have day, night and off
            ' buttons. The only temperature field given a tooltip here is num_sv.
            ToolTip1.SetToolTip(rb_sv_on, "Stalni vklop ogravanja sanitarne vode.")
            ToolTip1.SetToolTip(rb_sv_off, "Izklop.")
            ToolTip1.SetToolTip(rb_sv_p1, "Prvi časovni program. " & vbCrLf & "Levi klik za izbiro programa, desni klik za urejanje programa.")
            ToolTip1.SetToolTip(rb_sv_p2, "Drugi časovni program. " & vbCrLf & "Levi klik za izbiro programa, desni klik za urejanje programa.")
            ' num_sv takes a single target-temperature text. It has no day and night pair, unlike
            ' num_sonce1 and num_luna1 in the circuits.
            ToolTip1.SetToolTip(num_sv, "Želena temperatura sanitarne vode.")
            ToolTip1.SetToolTip(rb_sv_1x, "Enkratni vklop ogrevanja sanitarne vode.")
            ToolTip1.SetToolTip(rb_sv_1xoff, "Izklop funkcije.")


            '// -------- Sinhronizator ogrevalnih virov -------

            ToolTip1.SetToolTip(rb_sgc_on, "Vklop.")
            ' rb_sgc_1x receives the same one-time hot-water text as rb_sv_1x in this branch, and
            ' rb_sgc_pocitnice the same holiday text as the circuit buttons. A change to those
            ' shared wordings therefore touches several lines per branch.
            ToolTip1.SetToolTip(rb_sgc_off, "Izklop.")
            ToolTip1.SetToolTip(rb_sgc_1x, "Enkratni vklop ogrevanja sanitarne vode.")
            ToolTip1.SetToolTip(rb_sgc_pocitnice, "Počitniški način delovanja.")
            ToolTip1.SetToolTip(rb_sgc_dodatnaoff, "Izklop funkcije.")
            ' The circuits and hot water have two program buttons each, but sgc has four numbered
            ' ones plus rb_sgc_p0. That makes five program tooltips per branch for this area.
            ToolTip1.SetToolTip(rb_sgc_p1, "Prvi časovni program. " & vbCrLf & "Levi klik za izbiro programa, desni klik za urejanje programa.")
            ToolTip1.SetToolTip(rb_sgc_p2, "Drugi časovni program. " & vbCrLf & "Levi klik za izbiro programa, desni klik za urejanje programa.")
            ToolTip1.SetToolTip(rb_sgc_p3, "Tretji časovni program. " & vbCrLf & "Levi klik za izbiro programa, desni klik za urejanje programa.")
            ToolTip1.SetToolTip(rb_sgc_p4, "Četrti časovni program. " & vbCrLf & "Levi klik za izbiro programa, desni klik za urejanje programa.")
            ToolTip1.SetToolTip(rb_sgc_p0, "Brez časovnega programa. ")

            '//--------- Dolg gumb ---------

            btn_beri_status.Text = "Beri"
            ' Both the caption and the tooltip of btn_beri_status are set. This keeps the button
            ' Text to one word, while the tooltip says that it reads operating settings from the
            ' controller. cmd_vpisi_status, two lines below, is the matching write button and is
            ' set the same way.
            ToolTip1.SetToolTip(btn_beri_status, "Beri nastavitve delovanja iz regulatorja.")
            cmd_vpisi_status.Text = "Vpiši"
            ToolTip1.SetToolTip(cmd_vpisi_status, "Vpiši nastavitve delovanja v regulator.")
            ' lb_picnapaka and lb_picopozorilo take only a tooltip. No branch assigns their Text.
            ToolTip1.SetToolTip(lb_picnapaka, "Seznam opozoril.")
            ToolTip1.SetToolTip(lb_picopozorilo, "Seznam obvestil.")

            ' btn_beri_param, btvpisiparam and btvpisiparametre get captions and no tooltips, the
            ' reverse of the statistics buttons that follow.
            btn_beri_param.Text = "Beri parametre"
            btvpisiparam.Text = "Vpisi parameter"
            btvpisiparametre.Text = "Vpiši konfiguracijo"
            ' The statistics and export buttons get tooltips only. No branch assigns their Text,
            ' so their Text keeps whatever value it held before the call, whatever language is
            ' chosen.
            ToolTip1.SetToolTip(btn_beristatistiko, "Beri statistiko temperatur")
            ToolTip1.SetToolTip(btn_beriobratcase, "Beri statistiko izhodov")
            ToolTip1.SetToolTip(btn_berigorilnik, "Beri statistiko gorilnika")
            ToolTip1.SetToolTip(btn_berienergijo, "Beri statistiko genergije")
            ToolTip1.SetToolTip(btn_stat_export, "Izvoz statistike v datoteko")
            ' Only the captions of chb_datetofile and chb_porttofile are assigned. Nothing here
            ' reads or writes their Checked property, so a language switch leaves the user's
            ' selections as they were.
            chb_datetofile.Text = "Dodaj datum k imenu datokeke"
            chb_porttofile.Text = "Dodaj port k imenu datoteke"
            ' btn_zoom and btn_zoom_stat receive the same tooltip string in every branch. Keeping
            ' them identical means editing both lines together.
            ToolTip1.SetToolTip(btn_zoom, "Poglej celoten graf")
            ToolTip1.SetToolTip(btn_zoom_stat, "Poglej celoten graf")

            '// -------- Vse na strani -------

            ToolTip1.SetToolTip(lb_time1, "Čas v regulatorju." & vbCrLf & "Dvojni klik za sinhronizacijo s časom računalnika.")
            ' lb_tip and lb_shemaizpis get only their caption text, ending in a colon. This sub
            ' writes nothing after the colon.
            lb_tip.Text = "Tip:"
            lb_shemaizpis.Text = "Hidravlična shema:"
            ' Every branch writes the no-connection message into lb_zagon, whatever the link state
            ' is at the time of the call. Any text the label held before is replaced by this
            ' message.
            lb_zagon.Text = "Ni povezave z regulatorjem!"
            chb_logfile.Text = "Vpiši v datoteko"
            ToolTip1.SetToolTip(btn_browselogfile, "Prebrskaj")
            ToolTip1.SetToolTip(btn_clearchart, "Počisti graf")
            ' Grid headers are set by column position 0 to 2. DGView1 must already have at least
            ' three columns when this runs, and the column order must stay name, value, default.
            ' The leading spaces differ between branches and only shift the header text inside its
            ' cell; cell contents are never touched here.
            DGView1.Columns(0).HeaderText = " Ime"
            DGView1.Columns(1).HeaderText = "Vrednost"
            DGView1.Columns(2).HeaderText = "Privzeta"
            ' btn_online's tooltip names both states in one string. The text therefore does not
            ' need changing when the state toggles.
            ToolTip1.SetToolTip(btn_online, "Aktivna povezava / Brez povezave")

            '//Konec if
        ElseIf jezik = JEZIK_DEU Then

            'Nemski jezuk

            mnprogram.Text = "&Datei"
            ' The ampersand need not lead the caption. In "Parameterdatei &speichern" the access
            ' key is the s of the second word, not the first letter, so it differs from the P used
            ' by mnfileopen just above.
            mnfileopen.Text = "&Parameterdatei öffnen"
            mnfilesave.Text = "Parameterdatei &speichern"
            mnizhod.Text = "&Beenden"

            mnnastavitve.Text = "&Optionen"
            mnjezik.Text = "&Sprache"
            mnsavesettings.Text = "&Einstellungen speichern"
            ' Only mnnemski returns to True here. With jezik equal to JEZIK_DEU, the Slovenian
            ' test fails, this test matches, and the four later comparisons are never evaluated.
            mnnemski.Checked = True

            mnhelp.Text = "&Hilfe"
            ' In "&Über" the umlaut Ü becomes the access key. A menu mnemonic may be any character
            ' that follows the ampersand, not only a plain ASCII letter.
            mnvizitka.Text = "&Über Software zum KMS-D"

            gr_krog1.Text = "Heizkreis 1"
            gr_krog2.Text = "Heizkreis 2"
            gr_svoda.Text = "Brauchwasser"

            gr_k1_rezim.Text = "Betriebsart"
            gr_k1_casprogram.Text = "Zeitprogramme"
            gr_k1_sonceluna.Text = "Temperaturen"
            gr_k1_dodatnaf.Text = "Benutzer funktionen"

            gr_k2_rezim.Text = "Betriebsart"
            gr_k2_casprogram.Text = "Zeitprogramme"
            gr_k2_sonceluna.Text = "Temperaturen"
            gr_k2_dodatnaf.Text = "Benutzer funktionen"

            gr_sv_rezim.Text = "Betriebsart"
            gr_sv_casprogram.Text = "Zeitprogramme"
            gr_sv_pipica.Text = "Temperaturen"
            gr_sv_dodatnaf.Text = "Benutzer funktionen"

            gr_sgc_rezim.Text = "Betriebsart"
            gr_sgc_casprogram.Text = "Zeitprogramme"
            gr_sgc_zelene.Text = "Temperaturen"
            gr_sgc_dodatnaf.Text = "Benutzer funktionen"

            ' The German tab captions keep the same one-space padding at each end as the other
            ' branches. Tab widths therefore vary only with the length of the words.
            Tab1.TabPages.Item(0).Text = " Grundeinstellungen "
            Tab1.TabPages.Item(1).Text = " Parameter "
            Tab1.TabPages.Item(2).Text = " Statistik "
            Tab1.TabPages.Item(3).Text = " Aufzeichnung "

            '// -------- Krog 1 -------

            ToolTip1.SetToolTip(rb_k1_ura, "Betrieb nach Zeitprogramm.")
            ' In this branch the day and night tooltips are short mode names. The Slovenian and
            ' English branches use longer sentences for them. Each branch's strings are
            ' independent, so wording need not match across languages for the code to work.
            ToolTip1.SetToolTip(rb_k1_sonce, "Tagesbetrieb.")
            ToolTip1.SetToolTip(rb_k1_luna, "Nachtbetrieb.")
            ToolTip1.SetToolTip(rb_k1_izklop, "Ausschalten.")
            ' vbCrLf again separates the program name from the click hint. All six branches keep
            ' that two-line layout for every program button, k1, k2, sv and sgc alike.
            ToolTip1.SetToolTip(rb_k1_p1, "Erstes Zeitprogramm. " & vbCrLf & "Linksklick für Auswahl, Rechtsklick für Ändern von Zeitprogramm.")
            ToolTip1.SetToolTip(rb_k1_p2, "Zweites Zeitprogramm. " & vbCrLf & "Linksklick für Auswahl, Rechtsklick für Ändern von Zeitprogramm.")
            ToolTip1.SetToolTip(num_sonce1, "Soll Tagestemperatur.")
            ToolTip1.SetToolTip(num_luna1, "Soll Nachttemperatur.")
            ToolTip1.SetToolTip(rb_k1_party, "Party Betriebsart.")
            ToolTip1.SetToolTip(rb_k1_eco, "Eco Betriebsart.")
            ToolTip1.SetToolTip(rb_k1_pocitnice, "Ferien Betriebsart.")
            ToolTip1.SetToolTip(rb_k1_dodatnaoff, "Funktion beenden.")

            '// -------- Krog 2 -------

            ToolTip1.SetToolTip(rb_k2_ura, "Betrieb nach Zeitprogramm.")
            ToolTip1.SetToolTip(rb_k2_sonce, "Tagesbetrieb.")
            ToolTip1.SetToolTip(rb_k2_luna, "Nachtbetrieb.")
            ToolTip1.SetToolTip(rb_k2_izklop, "Ausschalten.")
            ToolTip1.SetToolTip(rb_k2_p1, "Erstes Zeitprogramm. " & vbCrLf & "Linksklick für Auswahl, Rechtsklick für Ändern von Zeitprogramm.")
            ToolTip1.SetToolTip(rb_k2_p2, "Zweites Zeitprogramm. " & vbCrLf & "Linksklick für Auswahl, Rechtsklick für Ändern von Zeitprogramm.")
            ToolTip1.SetToolTip(num_sonce2, "Soll Tagestemperatur.")
            ToolTip1.SetToolTip(num_luna2, "Soll Nachttemperatur.")
            ToolTip1.SetToolTip(rb_k2_party, "Party Betriebsart.")
            ToolTip1.SetToolTip(rb_k2_eco, "Eco Betriebsart.")
            ToolTip1.SetToolTip(rb_k2_pocitnice, "Ferien Betriebsart.")
            ToolTip1.SetToolTip(rb_k2_dodatnaoff, "Funktion beenden.")

            '// -------- Sanitarna voda -------

            ToolTip1.SetToolTip(rb_sv_ura, "Betrieb nach Zeitprogramm.")
            ' rb_sv_on's tooltip describes permanent hot-water heating, the same meaning its text
            ' carries in the Slovenian and English branches.
            ToolTip1.SetToolTip(rb_sv_on, "Permanentbetrieb von Brauchwassererwärmung.")
            ToolTip1.SetToolTip(rb_sv_off, "Ausschalten.")
            ToolTip1.SetToolTip(rb_sv_p1, "Erstes Zeitprogramm. " & vbCrLf & "Linksklick für Auswahl, Rechtsklick für Ändern von Zeitprogramm.")
            ToolTip1.SetToolTip(rb_sv_p2, "Zweites Zeitprogramm. " & vbCrLf & "Linksklick für Auswahl, Rechtsklick für Ändern von Zeitprogramm.")
            ToolTip1.SetToolTip(num_sv, "Soll-Brauchwassertemperatur.")
            ToolTip1.SetToolTip(rb_sv_1x, "Einmalige Brauchwassererwärmung.")
            ToolTip1.SetToolTip(rb_sv_1xoff, "Funktion beenden.")

            '// -------- Sinhronizator ogrevalnih virov -------

            ToolTip1.SetToolTip(rb_sgc_on, "Einschalten.")
            ToolTip1.SetToolTip(rb_sgc_off, "Ausschalten.")
            ToolTip1.SetToolTip(rb_sgc_1x, "Einmalige Brauchwassererwärmung.")
            ToolTip1.SetToolTip(rb_sgc_pocitnice, "Ferien Betriebsart.")
            ToolTip1.SetToolTip(rb_sgc_dodatnaoff, "Funktion beenden.")
            ToolTip1.SetToolTip(rb_sgc_p1, "Erstes Zeitprogramm. " & vbCrLf & "Linksklick für Auswahl, Rechtsklick für Ändern von Zeitprogramm.")
            ToolTip1.SetToolTip(rb_sgc_p2, "Zweites Zeitprogramm. " & vbCrLf & "Linksklick für Auswahl, Rechtsklick für Ändern von Zeitprogramm.")
            ToolTip1.SetToolTip(rb_sgc_p3, "Drittes Zeitprogramm. " & vbCrLf & "Linksklick für Auswahl, Rechtsklick für Ändern von Zeitprogramm.")
            ToolTip1.SetToolTip(rb_sgc_p4, "Viertes Zeitprogramm. " & vbCrLf & "Linksklick für Auswahl, Rechtsklick für Ändern von Zeitprogramm.")
            ToolTip1.SetToolTip(rb_sgc_p0, "Ohne Zeitprogramm. ")

            '//--------- Dolg gumb ---------

            ToolTip1.SetToolTip(lb_picnapaka, "Warnungen.")
            ' From this branch on, the lb_picnapaka and lb_picopozorilo tooltips come before the
            ' status buttons, the reverse of the Slovenian order. Each line writes its own
            ' property, so the order inside a branch has no effect on the result.
            ToolTip1.SetToolTip(lb_picopozorilo, "Meldungen.")
            btn_beri_status.Text = "Lesen"
            ToolTip1.SetToolTip(btn_beri_status, "Regler-Betriebseinstellungen lesen.")
            cmd_vpisi_status.Text = "Schreiben"
            ToolTip1.SetToolTip(cmd_vpisi_status, "Regler-Betriebseinstellungen schreiben.")
            ' Caption lengths differ a lot between languages, for example "Lesen" here against
            ' "Read" in English. This sub does not resize or reposition any control, so longer
            ' captions depend on the sizes and layout the controls already have.
            btn_beri_param.Text = "Parametern lesen"
            btvpisiparam.Text = "Parameter schreiben"
            btvpisiparametre.Text = "Konfiguration schreiben"
            ToolTip1.SetToolTip(btn_beristatistiko, "Temperaturstatistik lesen")
            ToolTip1.SetToolTip(btn_beriobratcase, "Statistik der Ausgänge lesen")
            ToolTip1.SetToolTip(btn_berigorilnik, "Brennerstatistik ablesen")
            ToolTip1.SetToolTip(btn_berienergijo, "Energiestatistiken ablesen")
            ToolTip1.SetToolTip(btn_stat_export, "In Datei speichern")
            chb_datetofile.Text = "Datum in Dateiname einfügen "
            chb_porttofile.Text = "Port Nummer in Dateiname einfügen"
            ToolTip1.SetToolTip(btn_zoom, "Kompleten Graph Ansicht ")
            ToolTip1.SetToolTip(btn_zoom_stat, "Kompleten Graph Ansicht ")

            '// -------- Vse na strani -------

            ToolTip1.SetToolTip(lb_time1, "Uhr im Regler." & vbCrLf & "Doppelklick für Synchronisierung mit der Computeruhr.")
            lb_tip.Text = "Typ:"
            lb_shemaizpis.Text = "Hydraulikschema:"
            lb_zagon.Text = "Keine verbindung mit Regler!"
            chb_logfile.Text = "Schreib in Datei"
            ToolTip1.SetToolTip(btn_browselogfile, "Durchsuchen")
            ToolTip1.SetToolTip(btn_clearchart, "Diagramm löschen")
            ' Column 0 gets no leading space in this branch while column 1 gets two. The padding
            ' is purely visual, and the headers stay tied to their columns by index.
            DGView1.Columns(0).HeaderText = "Name"
            DGView1.Columns(1).HeaderText = "  Wert"
            DGView1.Columns(2).HeaderText = " Werks"
            ToolTip1.SetToolTip(btn_online, "Online Modus / Offline Modus")

            '//Konec if
        ElseIf jezik = JEZIK_FRA Then

            'Francoski jezik

            mnprogram.Text = "&Données"
            ' mnfileopen, mnfilesave and mnizhod get the access keys O, F and T in this branch,
            ' set by the ampersand before each letter.
            mnfileopen.Text = "&Ouvrir les paramètres"
            mnfilesave.Text = "&Fermer  les paramètres"
            mnizhod.Text = "&Terminer"

            mnnastavitve.Text = "&Options"
            mnjezik.Text = "&Langue"
            mnsavesettings.Text = "&Mémoriser les réglages"
            mnfrancoski.Checked = True

            mnhelp.Text = "&Aide"
            ' "A&u" puts the access key on the second letter, u, since the ampersand may stand
            ' anywhere in the caption.
            mnvizitka.Text = "A&u sujet du Software zum KMS-D"

            gr_krog1.Text = "Circuit de chauffe 1"
            gr_krog2.Text = "Circuit de chauffe 2"
            gr_svoda.Text = "Eau sanitaire"

            gr_k1_rezim.Text = "Mode de fonctionnement"
            gr_k1_casprogram.Text = "Programmes de temps"
            gr_k1_sonceluna.Text = "Températures"
            gr_k1_dodatnaf.Text = "Fonctions utilisateur"

            gr_k2_rezim.Text = "Mode de fonctionnement"
            gr_k2_casprogram.Text = "Programmes de temps"
            gr_k2_sonceluna.Text = "Températures"
            gr_k2_dodatnaf.Text = "Fonctions utilisateur"

            gr_sv_rezim.Text = "Mode de fonctionnement"
            gr_sv_casprogram.Text = "Programmes de temps"
            gr_sv_pipica.Text = "Températures"
            gr_sv_dodatnaf.Text = "Fonctions utilisateur"

            gr_sgc_rezim.Text = "Mode de fonctionnement"
            gr_sgc_casprogram.Text = "Programmes de temps"
            gr_sgc_zelene.Text = "Températures"
            gr_sgc_dodatnaf.Text = "Fonctions utilisateur"

            Tab1.TabPages.Item(0).Text = " Réglages de base "
            Tab1.TabPages.Item(1).Text = " Paramètres "
            Tab1.TabPages.Item(2).Text = " Statistiques "
            Tab1.TabPages.Item(3).Text = " Enregistrement "

            '// -------- Krog 1 -------

            ToolTip1.SetToolTip(rb_k1_ura, "Service selon programme temps.")
            ' The French day and night tooltips name a service period rather than a temperature.
            ' The text is only shown on hover and has no effect on what the buttons do.
            ToolTip1.SetToolTip(rb_k1_sonce, "Service de jour.")
            ToolTip1.SetToolTip(rb_k1_luna, "Service de nuit.")
            ToolTip1.SetToolTip(rb_k1_izklop, "Arrêter.")
            ' The French click hint on the second line is shorter than in the other branches. The
            ' vbCrLf split between the two lines is the same as everywhere else.
            ToolTip1.SetToolTip(rb_k1_p1, "Premier programme de temps. " & vbCrLf & "Clic à gauche pour choix, à droite pour modifier.")
            ToolTip1.SetToolTip(rb_k1_p2, "Deuxième programme de temps. " & vbCrLf & "Clic à gauche pour choix, à droite pour modifier.")
            ToolTip1.SetToolTip(num_sonce1, "Température cible jour.")
            ToolTip1.SetToolTip(num_luna1, "Température cible nuit.")
            ToolTip1.SetToolTip(rb_k1_party, "Mode Party.")
            ToolTip1.SetToolTip(rb_k1_eco, "Mode Éco.")
            ToolTip1.SetToolTip(rb_k1_pocitnice, "Mode Vacances.")
            ToolTip1.SetToolTip(rb_k1_dodatnaoff, "Terminer fonction.")

            '// -------- Krog 2 -------

            ToolTip1.SetToolTip(rb_k2_ura, "Service selon programme temps.")
            ToolTip1.SetToolTip(rb_k2_sonce, "Service de jour.")
            ToolTip1.SetToolTip(rb_k2_luna, "Service de nuit.")
            ToolTip1.SetToolTip(rb_k2_izklop, "Arrêter.")
            ToolTip1.SetToolTip(rb_k2_p1, "Premier programme de temps. " & vbCrLf & "Clic à gauche pour choix, à droite pour modifier.")
            ToolTip1.SetToolTip(rb_k2_p2, "Deuxième programme de temps. " & vbCrLf & "Clic à gauche pour choix, à droite pour modifier.")
            ToolTip1.SetToolTip(num_sonce2, "Température cible jour.")
            ToolTip1.SetToolTip(num_luna2, "Température cible nuit.")
            ToolTip1.SetToolTip(rb_k2_party, "Mode Party.")
            ToolTip1.SetToolTip(rb_k2_eco, "Mode Éco.")
            ToolTip1.SetToolTip(rb_k2_pocitnice, "Mode Vacances.")
            ToolTip1.SetToolTip(rb_k2_dodatnaoff, "Terminer fonction.")

            '// -------- Sanitarna voda -------

            ToolTip1.SetToolTip(rb_sv_ura, "Service selon programme temps.")
            ' Each sv tooltip in this block is a full sentence. The ones for rb_sv_1x and
            ' rb_sv_1xoff pair a one-time heating action with ending that function.
            ToolTip1.SetToolTip(rb_sv_on, "Service permanent du réchauffement eau sanitaire.")
            ToolTip1.SetToolTip(rb_sv_off, "Arrêter.")
            ToolTip1.SetToolTip(rb_sv_p1, "Premier programme de temps. " & vbCrLf & "Clic à gauche pour choix, à droite pour modifier.")
            ToolTip1.SetToolTip(rb_sv_p2, "Deuxième programme de temps. " & vbCrLf & "Clic à gauche pour choix, à droite pour modifier.")
            ToolTip1.SetToolTip(num_sv, "Température cible eau sanitaire.")
            ToolTip1.SetToolTip(rb_sv_1x, "Réchauffement unique eau sanitaire.")
            ToolTip1.SetToolTip(rb_sv_1xoff, "Terminer fonction.")

            '// -------- Sinhronizator ogrevalnih virov -------

            ToolTip1.SetToolTip(rb_sgc_on, "Switch-on.")
            ToolTip1.SetToolTip(rb_sgc_off, "Arrêter.")
            ToolTip1.SetToolTip(rb_sgc_1x, "Réchauffement unique eau sanitaire.")
            ToolTip1.SetToolTip(rb_sgc_pocitnice, "Mode Vacances.")
            ToolTip1.SetToolTip(rb_sgc_dodatnaoff, "Terminer fonction.")
            ToolTip1.SetToolTip(rb_sgc_p1, "Premier programme de temps. " & vbCrLf & "Clic à gauche pour choix, à droite pour modifier.")
            ToolTip1.SetToolTip(rb_sgc_p2, "Deuxième programme de temps. " & vbCrLf & "Clic à gauche pour choix, à droite pour modifier.")
            ToolTip1.SetToolTip(rb_sgc_p3, "Troisième programme de temps. " & vbCrLf & "Clic à gauche pour choix, à droite pour modifier.")
            ToolTip1.SetToolTip(rb_sgc_p4, "Quatrième programme de temps. " & vbCrLf & "Clic à gauche pour choix, à droite pour modifier.")
            ToolTip1.SetToolTip(rb_sgc_p0, "Sans programme horaire. ")

            '//--------- Dolg gumb ---------

            ToolTip1.SetToolTip(lb_picnapaka, "Avertissements.")
            ToolTip1.SetToolTip(lb_picopozorilo, "Avis.")
            btn_beri_status.Text = "Lire"
            ToolTip1.SetToolTip(btn_beri_status, "Lire les réglages de service de la régulation")
            cmd_vpisi_status.Text = "Ecrire"
            ToolTip1.SetToolTip(cmd_vpisi_status, "Ecrire les réglages de service de la régulation")
            btn_beri_param.Text = "Lire les paramètres"
            btvpisiparam.Text = "Mémoriser les paramètres"

            btvpisiparametre.Text = "Write configuration"
            ToolTip1.SetToolTip(btn_beristatistiko, "Lire les statistiques de température")
            ToolTip1.SetToolTip(btn_beriobratcase, "Lire les statistiques de sortie")
            ToolTip1.SetToolTip(btn_berigorilnik, "Statistiques du brûleur")
            ToolTip1.SetToolTip(btn_berienergijo, "Statistiques énergétiques")
            ToolTip1.SetToolTip(btn_stat_export, "Sauvegarde des données")

            chb_datetofile.Text = "Ajouter la date dans le fichier"
            chb_porttofile.Text = "Ajouter la numéro de port dans le fichier"
            ToolTip1.SetToolTip(btn_zoom, "Vue complete sour forme de graphique")
            ToolTip1.SetToolTip(btn_zoom_stat, "Vue complete sour forme de graphique")

            '// -------- Vse na strani -------

            ToolTip1.SetToolTip(lb_time1, "Pour la" & ChrW(160) & "synchronisation avec l'ordinateur" & ChrW(160) & "et l'heure de la régulation, " & vbCrLf & "effectué un double clic.")
            lb_tip.Text = "Type:"
            lb_shemaizpis.Text = "Schéma Hydraulique:"
            lb_zagon.Text = "Pas de liaison avec la régulation!"
            chb_logfile.Text = "Ecrire dans données"
            ToolTip1.SetToolTip(btn_browselogfile, "Chercher")
            ToolTip1.SetToolTip(btn_clearchart, "Supprimer diagramme")
            DGView1.Columns(0).HeaderText = " Nom"
            DGView1.Columns(1).HeaderText = "  Valeur"
            DGView1.Columns(2).HeaderText = " D´usine"
            ToolTip1.SetToolTip(btn_online, "Mode online / Mode offline")

            '// Konec if
        ElseIf jezik = JEZIK_NIZ Then

            'Nizozemski jezuk
            mnprogram.Text = "&Bestand"
            mnfileopen.Text = "&Parameterbestand openen"
            mnfilesave.Text = "&Parameterbestand opslaan"
            ' In "B&eëindigen" the ampersand sits after the B, so the access key is e, not the
            ' first letter.
            mnizhod.Text = "B&eëindigen"

            mnnastavitve.Text = "&Opties"
            mnjezik.Text = "&Taal"
            mnsavesettings.Text = "&Instellingen opslaan"
            ' mnnizozemski is set True only in this branch. JEZIK_NIZ is tested fourth, so it is
            ' reached only after the three earlier comparisons have failed.
            mnnizozemski.Checked = True

            mnhelp.Text = "&Help"
            mnvizitka.Text = "&Over Software zum KMS-D"

            gr_krog1.Text = "Verwarmingscircuit 1"
            gr_krog2.Text = "Verwarmingscircuit 2"
            gr_svoda.Text = "Proceswater"

            gr_k1_rezim.Text = "Bedrijfsfunctie"
            gr_k1_casprogram.Text = "Tijdprogramma's"
            gr_k1_sonceluna.Text = "Temperaturen"
            gr_k1_dodatnaf.Text = "Gebruikersfuncties"

            gr_k2_rezim.Text = "Bedrijfsfunctie"
            gr_k2_casprogram.Text = "Tijdprogramma's"
            gr_k2_sonceluna.Text = "Temperaturen"
            gr_k2_dodatnaf.Text = "Gebruikersfuncties"

            gr_sv_rezim.Text = "Bedrijfsfunctie"
            gr_sv_casprogram.Text = "Tijdprogramma's"
            gr_sv_pipica.Text = "Temperaturen"
            gr_sv_dodatnaf.Text = "Gebruikersfuncties"

            gr_sgc_rezim.Text = "Bedrijfsfunctie"
            gr_sgc_casprogram.Text = "Tijdprogramma's"
            gr_sgc_zelene.Text = "Temperaturen"
            gr_sgc_dodatnaf.Text = "Gebruikersfuncties"

            ' The Dutch tab captions keep the same index order 0 to 3 as every other branch. The
            ' page at each position always receives the matching meaning, whatever the language.
            Tab1.TabPages.Item(0).Text = " Basisinstellingen "
            Tab1.TabPages.Item(1).Text = " Parameters "
            Tab1.TabPages.Item(2).Text = " Statistiek "
            Tab1.TabPages.Item(3).Text = " Opname "

            '// -------- Krog 1 -------
            ToolTip1.SetToolTip(rb_k1_ura, "Werking volgens tijdprogramma.")
            ToolTip1.SetToolTip(rb_k1_sonce, "Dagwerking.")
            ToolTip1.SetToolTip(rb_k1_luna, "Nachtwerking.")
            ToolTip1.SetToolTip(rb_k1_izklop, "Uitschakelen.")
            ' The Dutch click hint is the longest second line among the circuit program tooltips
            ' except the Italian one. Both are shown as a single line after the vbCrLf.
            ToolTip1.SetToolTip(rb_k1_p1, "Eerste tijdprogramma. " & vbCrLf & "Klik links voor keuze, klik rechts voor verandering van het tijdprogramma.")
            ToolTip1.SetToolTip(rb_k1_p2, "Tweede tijdprogramma. " & vbCrLf & "Klik links voor keuze, klik rechts voor verandering van het tijdprogramma.")
            ToolTip1.SetToolTip(num_sonce1, "Gewenste dagtemperatuur.")
            ToolTip1.SetToolTip(num_luna1, "Gewenste nachttemperatuur.")
            ToolTip1.SetToolTip(rb_k1_party, "Partyfunctie.")
            ToolTip1.SetToolTip(rb_k1_eco, "Ecofunctie.")
            ToolTip1.SetToolTip(rb_k1_pocitnice, "Vakantiefunctie.")
            ToolTip1.SetToolTip(rb_k1_dodatnaoff, "Functie beëindigen.")

            '// -------- Krog 2 -------
            ToolTip1.SetToolTip(rb_k2_ura, "Werking volgens tijdprogramma.")
            ToolTip1.SetToolTip(rb_k2_sonce, "Dagwerking.")
            ToolTip1.SetToolTip(rb_k2_luna, "Nachtwerking.")
            ToolTip1.SetToolTip(rb_k2_izklop, "Uitschakelen.")
            ToolTip1.SetToolTip(rb_k2_p1, "Eerste tijdprogramma. " & vbCrLf & "Klik links voor keuze, klik rechts voor verandering van het tijdprogramma.")
            ToolTip1.SetToolTip(rb_k2_p2, "Tweede tijdprogramma. " & vbCrLf & "Klik links voor keuze, klik rechts voor verandering van het tijdprogramma.")
            ToolTip1.SetToolTip(num_sonce2, "Gewenste dagtemperatuur.")
            ToolTip1.SetToolTip(num_luna2, "Gewenste nachttemperatuur.")
            ToolTip1.SetToolTip(rb_k2_party, "Partyfunctie.")
            ToolTip1.SetToolTip(rb_k2_eco, "Ecofunctie.")
            ToolTip1.SetToolTip(rb_k2_pocitnice, "Vakantiefunctie.")
            ToolTip1.SetToolTip(rb_k2_dodatnaoff, "Functie beëindigen.")

            '// -------- Sanitarna voda -------
            ToolTip1.SetToolTip(rb_sv_ura, "Werking volgens tijdprogramma.")
            ' rb_sv_on's tooltip here is again about continuous hot-water heating. The meaning for
            ' this control is the same in every branch, though the words differ.
            ToolTip1.SetToolTip(rb_sv_on, "Continue werking van de proceswaterverwarming.")
            ToolTip1.SetToolTip(rb_sv_off, "Uitschakelen.")
            ToolTip1.SetToolTip(rb_sv_p1, "Eerste tijdprogramma. " & vbCrLf & "Klik links voor keuze, klik rechts voor verandering van het tijdprogramma.")
            ToolTip1.SetToolTip(rb_sv_p2, "Tweede tijdprogramma. " & vbCrLf & "Klik links voor keuze, klik rechts voor verandering van het tijdprogramma.")
            ToolTip1.SetToolTip(num_sv, "Gewenste proceswatertemperatuur.")
            ToolTip1.SetToolTip(rb_sv_1x, "Eenmalige proceswaterverwarming.")
            ToolTip1.SetToolTip(rb_sv_1xoff, "Functie beëindigen.")

            '// -------- Sinhronizator ogrevalnih virov -------
            ToolTip1.SetToolTip(rb_sgc_on, "Switch-on.")
            ToolTip1.SetToolTip(rb_sgc_off, "Uitschakelen.")
            ToolTip1.SetToolTip(rb_sgc_1x, "Eenmalige proceswaterverwarming.")
            ToolTip1.SetToolTip(rb_sgc_pocitnice, "Vakantiefunctie.")
            ToolTip1.SetToolTip(rb_sgc_dodatnaoff, "Functie beëindigen.")
            ToolTip1.SetToolTip(rb_sgc_p1, "Eerste tijdprogramma. " & vbCrLf & "Klik links voor keuze, klik rechts voor verandering van het tijdprogramma.")
            ToolTip1.SetToolTip(rb_sgc_p2, "Tweede tijdprogramma. " & vbCrLf & "Klik links voor keuze, klik rechts voor verandering van het tijdprogramma.")
            ToolTip1.SetToolTip(rb_sgc_p3, "Derde tijdprogramma. " & vbCrLf & "Klik links voor keuze, klik rechts voor verandering van het tijdprogramma.")
            ToolTip1.SetToolTip(rb_sgc_p4, "Vierde tijdprogramma. " & vbCrLf & "Klik links voor keuze, klik rechts voor verandering van het tijdprogramma.")
            ToolTip1.SetToolTip(rb_sgc_p0, "Zonder tijdprogramma. ")

            '//--------- Dolg gumb ---------
            ToolTip1.SetToolTip(lb_picnapaka, "Waarschuwingen.")
            ToolTip1.SetToolTip(lb_picopozorilo, "Meldingen.")
            btn_beri_status.Text = "Lezen"
            ToolTip1.SetToolTip(btn_beri_status, "Regelaar-bedrijfsinstellingen lezen.")
            cmd_vpisi_status.Text = "Schrijven"
            ToolTip1.SetToolTip(cmd_vpisi_status, "Regelaar-bedrijfsinstellingen schrijven.")
            btn_beri_param.Text = "Parameters lezen"
            btvpisiparam.Text = "Parameters schrijven"

            btvpisiparametre.Text = "Write configuration"
            ToolTip1.SetToolTip(btn_beristatistiko, "Temperatuurstatistiek lezen")
            ToolTip1.SetToolTip(btn_beriobratcase, "Statistiek van de uitgangen lezen")
            ToolTip1.SetToolTip(btn_berigorilnik, "Branderstatistieken uitlezen")
            ToolTip1.SetToolTip(btn_berienergijo, "Energiestatistieken uitlezen")
            ToolTip1.SetToolTip(btn_stat_export, "Opslaan naar bestand")

            chb_datetofile.Text = "Datum in bestandsnaam invoegen"
            chb_porttofile.Text = "Poortnummer in bestandsnaam invoegen"
            ToolTip1.SetToolTip(btn_zoom, "Complete grafiek inzien")
            ToolTip1.SetToolTip(btn_zoom_stat, "Complete grafiek inzien")

            '// -------- Vse na strani  --------
            ToolTip1.SetToolTip(lb_time1, "Klok in de controller." & vbCrLf & "Dubbelklik voor synchronisatie met de computerklok.")
            ' lb_tip, lb_shemaizpis and lb_zagon get the same three kinds of caption as in every
            ' branch: two colon-ended prefixes and the no-connection message.
            lb_tip.Text = "Type:"
            lb_shemaizpis.Text = "Hydraulische schema:"
            lb_zagon.Text = "Geen verbinding met de regelaar!"
            chb_logfile.Text = "Schijf naar bestand"
            ToolTip1.SetToolTip(btn_browselogfile, "Doorzoeken")
            ToolTip1.SetToolTip(btn_clearchart, "Diagram wissen")
            DGView1.Columns(0).HeaderText = "Naam"
            DGView1.Columns(1).HeaderText = "  Waarde"
            DGView1.Columns(2).HeaderText = " Fabrieks."
            ToolTip1.SetToolTip(btn_online, "Online functie / Offline functie")

            '// Konec if
        ElseIf jezik = JEZIK_ITA Then

            'Italijanski jezik

            mnprogram.Text = "&Dati"
            ' Italian is the last constant tested. Any value of jezik that equals none of the five
            ' constants passes this test and lands in the Else branch below.
            mnfileopen.Text = "&Impostazioni aperto"
            mnfilesave.Text = "&Salvare file di parametri"
            mnizhod.Text = "&Uscita"

            mnnastavitve.Text = "&Opzioni"
            mnjezik.Text = "&Lingua"
            mnsavesettings.Text = "&Memorizzare le impostazioni"
            ' mnitalijanski is set True only here. It is the fifth and last named comparison
            ' before the fallback.
            mnitalijanski.Checked = True

            mnhelp.Text = "&Aiuto"
            mnvizitka.Text = "&Chi Software zum KMS-D"

            ' The Italian circuit captions are the longest group captions in the sub: "Circuito di
            ' riscaldamento 1" has 27 characters against 9 for "Circuit 1" in English. This branch
            ' is the one to check when group sizes are changed.
            gr_krog1.Text = "Circuito di riscaldamento 1"
            gr_krog2.Text = "Circuito di riscaldamento 2"
            gr_svoda.Text = "Acqua potabile"

            gr_k1_rezim.Text = "Modalità di funzionamento"
            gr_k1_casprogram.Text = "Tempo di programmi"
            gr_k1_sonceluna.Text = "Temperature"
            gr_k1_dodatnaf.Text = "Funzioni utente"

            gr_k2_rezim.Text = "Modalità di funzionamento"
            gr_k2_casprogram.Text = "Tempo di programmi"
            gr_k2_sonceluna.Text = "Temperature"
            gr_k2_dodatnaf.Text = "Funzioni utente"

            gr_sv_rezim.Text = "Modalità di funzionamento"
            gr_sv_casprogram.Text = "Tempo di programmi"
            gr_sv_pipica.Text = "Temperature"
            gr_sv_dodatnaf.Text = "Funzioni utente"

            gr_sgc_rezim.Text = "Modalità di funzionamento"
            gr_sgc_casprogram.Text = "Tempo di programmi"
            gr_sgc_zelene.Text = "Temperature"
            gr_sgc_dodatnaf.Text = "Funzioni utente"

            ' Tab captions again go by position 0 to 3. Tab widths depend on the text, so longer
            ' words here make the tab strip wider than in the other branches.
            Tab1.TabPages.Item(0).Text = " Impostazioni di base "
            Tab1.TabPages.Item(1).Text = " Parametro "
            Tab1.TabPages.Item(2).Text = " Statica "
            Tab1.TabPages.Item(3).Text = " Registrazione "

            '// -------- Krog 1 -------
            ToolTip1.SetToolTip(rb_k1_ura, "Servizio secondo programma orario.")
            ToolTip1.SetToolTip(rb_k1_sonce, "Servizio di giorno.")
            ToolTip1.SetToolTip(rb_k1_luna, "Servizio di notte.")
            ToolTip1.SetToolTip(rb_k1_izklop, "Spegnere.")
            ' The Italian program tooltips keep the two-line form. The first line names the
            ' program number and the second carries the click hint after vbCrLf.
            ToolTip1.SetToolTip(rb_k1_p1, "Primo tempo del programma. " & vbCrLf & "Clicca sulla sinistra per scegliere, clicca sulla destra per cambiare il  programma orario.")
            ToolTip1.SetToolTip(rb_k1_p2, "Secondo tempo di programma. " & vbCrLf & "Clicca sulla sinistra per scegliere, clicca sulla destra per cambiare il  programma orario.")
            ToolTip1.SetToolTip(num_sonce1, "Temparatura di giorno obiettivo.")
            ToolTip1.SetToolTip(num_luna1, "Temparatura di notte obiettivo.")
            ToolTip1.SetToolTip(rb_k1_party, "Modalità Party.")
            ToolTip1.SetToolTip(rb_k1_eco, "Modalità Eco.")
            ToolTip1.SetToolTip(rb_k1_pocitnice, "Modalità Vacanza.")
            ToolTip1.SetToolTip(rb_k1_dodatnaoff, "Fine di funzione.")

            '// -------- Krog 2 -------
            ToolTip1.SetToolTip(rb_k2_ura, "Servizio secondo programma orario.")
            ToolTip1.SetToolTip(rb_k2_sonce, "Servizio di giorno.")
            ToolTip1.SetToolTip(rb_k2_luna, "Servizio di notte.")
            ToolTip1.SetToolTip(rb_k2_izklop, "Spegnere.")
            ToolTip1.SetToolTip(rb_k2_p1, "Primo tempo del programma. " & vbCrLf & "Clicca sulla sinistra per scegliere, clicca sulla destra per cambiare il  programma orario.")
            ToolTip1.SetToolTip(rb_k2_p2, "Secondo tempo di programma. " & vbCrLf & "Clicca sulla sinistra per scegliere, clicca sulla destra per cambiare il  programma orario.")
            ToolTip1.SetToolTip(num_sonce2, "Temparatura di giorno obiettivo.")
            ToolTip1.SetToolTip(num_luna2, "Temparatura di notte obiettivo.")
            ToolTip1.SetToolTip(rb_k2_party, "Modalità Party.")
            ToolTip1.SetToolTip(rb_k2_eco, "Modalità Eco.")
            ToolTip1.SetToolTip(rb_k2_pocitnice, "Modalità Vacanza.")
            ToolTip1.SetToolTip(rb_k2_dodatnaoff, "Fine di funzione.")

            '// -------- Sanitarna voda -------
            ToolTip1.SetToolTip(rb_sv_ura, "Servizio secondo programma orario.")
            ToolTip1.SetToolTip(rb_sv_on, "Funzionamento continuo del riscaldamento dell'acqua sanitaria.")
            ToolTip1.SetToolTip(rb_sv_off, "Spegnere.")
            ToolTip1.SetToolTip(rb_sv_p1, "Primo tempo del programma. " & vbCrLf & "Clicca sulla sinistra per scegliere, clicca sulla destra per cambiare il  programma orario.")
            ToolTip1.SetToolTip(rb_sv_p2, "Secondo tempo di programma. " & vbCrLf & "Clicca sulla sinistra per scegliere, clicca sulla destra per cambiare il  programma orario.")
            ToolTip1.SetToolTip(num_sv, "Obiettivo della temperatura dell'acqua calda.")
            ToolTip1.SetToolTip(rb_sv_1x, "Singolo di riscaldamento ad acqua calda.")
            ToolTip1.SetToolTip(rb_sv_1xoff, "Fine di funzione.")

            '// -------- Sinhronizator ogrevalnih virov -------
            ToolTip1.SetToolTip(rb_sgc_on, "Switch-on.")
            ToolTip1.SetToolTip(rb_sgc_off, "Spegnere.")
            ToolTip1.SetToolTip(rb_sgc_1x, "Singolo di riscaldamento ad acqua calda.")
            ToolTip1.SetToolTip(rb_sgc_pocitnice, "Modalità Vacanza..")
            ToolTip1.SetToolTip(rb_sgc_dodatnaoff, "Fine di funzione.")
            ToolTip1.SetToolTip(rb_sgc_p1, "Primo tempo del programma. " & vbCrLf & "Clicca sulla sinistra per scegliere, clicca sulla destra per cambiare il  programma orario.")
            ToolTip1.SetToolTip(rb_sgc_p2, "Secondo tempo di programma. " & vbCrLf & "Clicca sulla sinistra per scegliere, clicca sulla destra per cambiare il  programma orario.")
            ToolTip1.SetToolTip(rb_sgc_p3, "Terzo tempo di programma. " & vbCrLf & "Clicca sulla sinistra per scegliere, clicca sulla destra per cambiare il  programma orario.")
            ToolTip1.SetToolTip(rb_sgc_p4, "Quarto tempo di programma. " & vbCrLf & "Clicca sulla sinistra per scegliere, clicca sulla destra per cambiare il  programma orario.")
            ToolTip1.SetToolTip(rb_sgc_p0, "Senza programma a tempo. ")

            '//--------- Dolg gumb ---------
            ToolTip1.SetToolTip(lb_picnapaka, "Avertenze.")
            ToolTip1.SetToolTip(lb_picopozorilo, "Comunicazioni.")
            ' btn_beri_status and cmd_vpisi_status get one-word captions with longer tooltips, as
            ' in the other branches. Only their strings change from one branch to the next.
            btn_beri_status.Text = "Leggere"
            ToolTip1.SetToolTip(btn_beri_status, "Leggere le impostazioni del regolamento di servizio.")
            cmd_vpisi_status.Text = "Scrivere"
            ToolTip1.SetToolTip(cmd_vpisi_status, "Scrivere le impostazioni del regolamento di servizio.")
            btn_beri_param.Text = "Lettura dei parametri"
            btvpisiparam.Text = "Parametri di alimentazione"
            btvpisiparametre.Text = "Write configuration"
            ToolTip1.SetToolTip(btn_beristatistiko, "Leggi le statistiche della temperatura")
            ToolTip1.SetToolTip(btn_beriobratcase, "Leggere le statistiche di uscita")
            ToolTip1.SetToolTip(btn_berigorilnik, "Vedi statistiche del bruciatore")
            ToolTip1.SetToolTip(btn_berienergijo, "Vedi statistiche energia")
            ToolTip1.SetToolTip(btn_stat_export, "Salvare al file")

            ' The caption text of chb_datetofile and chb_porttofile changes here, while any
            ' checked state they hold is left alone, as in every branch.
            chb_datetofile.Text = "Aggiugngi la data al nome del file"
            chb_porttofile.Text = "Aggiugngi il numero di porta al nome del file"
            ToolTip1.SetToolTip(btn_zoom, "Aprire tutto")
            ToolTip1.SetToolTip(btn_zoom_stat, "Aprire tutto")

            '// --------VSE na straniloka ---------
            ToolTip1.SetToolTip(lb_time1, "Ora della centralina." & vbCrLf & "Doppio click per sincronizzarla con il PC.")
            ' lb_tip's prefix here is "Tipo:", and lb_zagon again gets the no-connection message
            ' whatever the state of the link.
            lb_tip.Text = "Tipo:"
            lb_shemaizpis.Text = "Schema idraulico:"
            lb_zagon.Text = "Nessuna connessione con regolatore!"
            chb_logfile.Text = "Scrivere i dati"
            ToolTip1.SetToolTip(btn_browselogfile, "Ricerca")
            ToolTip1.SetToolTip(btn_clearchart, "Cancellare il diagramma")
            ' The grid headers are set by column index, the same as in every branch. The third
            ' column, as everywhere, gets the text for the default value.
            DGView1.Columns(0).HeaderText = "Nome"
            DGView1.Columns(1).HeaderText = "  Valore"
            DGView1.Columns(2).HeaderText = " Fabbrica"
            ToolTip1.SetToolTip(btn_online, "Mode online / Mode offline")

            '//Konec elseif
        Else

            'Angleski Jezik ----

            mnprogram.Text = "&File"
            ' The Else branch serves both the English code and any value of jezik that matches
            ' none of the five constants. Example: a code outside those five yields these
            ' captions, with mnangleski as the checked item.
            mnfileopen.Text = "&Open parameter file"
            mnfilesave.Text = "&Save parameter file"
            mnizhod.Text = "&Exit"

            mnnastavitve.Text = "&Options"
            mnjezik.Text = "&Language"

            mnsavesettings.Text = "&Save settings"
            ' mnangleski is the item left checked for the fallback. That means an unknown code
            ' shows English as the chosen language in the menu.
            mnangleski.Checked = True

            mnhelp.Text = "&Help"
            mnvizitka.Text = "&About Software zum KMS-D"

            ' The English group captions are the shortest in the sub. The group sizes must still
            ' fit the longer texts written by the other branches.
            gr_krog1.Text = "Circuit 1"
            gr_krog2.Text = "Circuit 2"
            gr_svoda.Text = "Domestic hot water"

            gr_k1_rezim.Text = "Operation mode"
            gr_k1_casprogram.Text = "Time programs"
            gr_k1_sonceluna.Text = "Temperatures"
            gr_k1_dodatnaf.Text = "User functions"

            gr_k2_rezim.Text = "Operation mode"
            gr_k2_casprogram.Text = "Time programs"
            gr_k2_sonceluna.Text = "Temperatures"
            gr_k2_dodatnaf.Text = "User functions"

            gr_sv_rezim.Text = "Operation mode"
            gr_sv_casprogram.Text = "Time programs"
            gr_sv_pipica.Text = "Temperature"
            gr_sv_dodatnaf.Text = "User functions"

            gr_sgc_rezim.Text = "Operation mode"
            gr_sgc_casprogram.Text = "Time programs"
            gr_sgc_zelene.Text = "Temperatures"
            gr_sgc_dodatnaf.Text = "User functions"

            ' The English tab captions use the same padding and index order as the other branches.
            ' Tab position alone decides which page gets which caption.
            Tab1.TabPages.Item(0).Text = " Basic settings "
            Tab1.TabPages.Item(1).Text = " Parameters "
            Tab1.TabPages.Item(2).Text = " Statistics "
            Tab1.TabPages.Item(3).Text = " Recording "

            '// -------- Krog 1 -------

            ToolTip1.SetToolTip(rb_k1_ura, "Operation according to program timer.")
            ' The day and night tooltips describe operation by day or night temperature, matching
            ' what the Slovenian branch says for the same buttons.
            ToolTip1.SetToolTip(rb_k1_sonce, "Operation according to day temperature.")
            ToolTip1.SetToolTip(rb_k1_luna, "Operation according to night temperature.")
            ToolTip1.SetToolTip(rb_k1_izklop, "Switch-off.")
            ' The program tooltips keep the same two-line pattern. The first line is the program's
            ' ordinal name and the second is the click hint after vbCrLf.
            ToolTip1.SetToolTip(rb_k1_p1, "First time program. " & vbCrLf & "Left click to select program, right click to edit program.")
            ToolTip1.SetToolTip(rb_k1_p2, "Second time program. " & vbCrLf & "Left click to select program, right click to edit program.")
            ToolTip1.SetToolTip(num_sonce1, "Requested day temperature.")
            ToolTip1.SetToolTip(num_luna1, "Requested night temperature.")
            ToolTip1.SetToolTip(rb_k1_party, "Party operation mode.")
            ToolTip1.SetToolTip(rb_k1_eco, "Eco operation mode.")
            ToolTip1.SetToolTip(rb_k1_pocitnice, "Holiday operation mode.")
            ToolTip1.SetToolTip(rb_k1_dodatnaoff, "Abort function.")

            '// -------- Krog 2 -------

            ToolTip1.SetToolTip(rb_k2_ura, "Operation according to program timer.")
            ToolTip1.SetToolTip(rb_k2_sonce, "Operation according to day temperature.")
            ToolTip1.SetToolTip(rb_k2_luna, "Operation according to night temperature.")
            ToolTip1.SetToolTip(rb_k2_izklop, "Switch-off.")
            ToolTip1.SetToolTip(rb_k2_p1, "First time program. " & vbCrLf & "Left click to select program, right click to edit program.")
            ToolTip1.SetToolTip(rb_k2_p2, "Second time program. " & vbCrLf & "Left click to select program, right click to edit program.")
            ToolTip1.SetToolTip(num_sonce2, "Requested day temperature.")
            ToolTip1.SetToolTip(num_luna2, "Requested night temperature.")
            ToolTip1.SetToolTip(rb_k2_party, "Party operation mode.")
            ToolTip1.SetToolTip(rb_k2_eco, "Eco operation mode.")
            ToolTip1.SetToolTip(rb_k2_pocitnice, "Holiday operation mode.")
            ToolTip1.SetToolTip(rb_k2_dodatnaoff, "Abort function.")

            '// -------- Sanitarna voda -------

            ToolTip1.SetToolTip(rb_sv_ura, "Operation according to program timer.")
            ' rb_sv_on's English tooltip describes permanent hot-water warming. rb_sv_1x, a few
            ' lines down, describes the one-time form.
            ToolTip1.SetToolTip(rb_sv_on, "Permanent domestic hot water warming.")
            ToolTip1.SetToolTip(rb_sv_off, "Switch-off.")
            ToolTip1.SetToolTip(rb_sv_p1, "First time program. " & vbCrLf & "Left click to select program, right click to edit program.")
            ToolTip1.SetToolTip(rb_sv_p2, "Second time program. " & vbCrLf & "Left click to select program, right click to edit program.")
            ToolTip1.SetToolTip(num_sv, "Requested domestic hot water temperature.")
            ToolTip1.SetToolTip(rb_sv_1x, "One-time domestic hot water warming.")
            ToolTip1.SetToolTip(rb_sv_1xoff, "Abort function.")


            '// -------- Sinhronizator ogrevalnih virov -------

            ToolTip1.SetToolTip(rb_sgc_on, "Switch-on.")
            ' The sgc on and off tooltips are set in the same block as its one-time and holiday
            ' buttons. All five program buttons follow, ending with rb_sgc_p0 for running without
            ' a program.
            ToolTip1.SetToolTip(rb_sgc_off, "Switch-off.")
            ToolTip1.SetToolTip(rb_sgc_1x, "One-time domestic hot water warming.")
            ToolTip1.SetToolTip(rb_sgc_pocitnice, "Holiday operation mode.")
            ToolTip1.SetToolTip(rb_sgc_dodatnaoff, "Abort function.")
            ToolTip1.SetToolTip(rb_sgc_p1, "First time program. " & vbCrLf & "Left click to select program, right click to edit program.")
            ToolTip1.SetToolTip(rb_sgc_p2, "Second time program. " & vbCrLf & "Left click to select program, right click to edit program.")
            ToolTip1.SetToolTip(rb_sgc_p3, "Third time program. " & vbCrLf & "Left click to select program, right click to edit program.")
            ToolTip1.SetToolTip(rb_sgc_p4, "Fourth time program. " & vbCrLf & "Left click to select program, right click to edit program.")
            ToolTip1.SetToolTip(rb_sgc_p0, "Without time program. ")

            '//--------- Dolg gumb ---------

            ToolTip1.SetToolTip(lb_picnapaka, "Warnings log.")
            ' lb_picopozorilo's tooltip is set right after lb_picnapaka's, in the same place as in
            ' the German, French, Dutch and Italian branches.
            ToolTip1.SetToolTip(lb_picopozorilo, "Notifications log.")
            ' btn_beri_status and cmd_vpisi_status each get a one-word caption and a descriptive
            ' tooltip. The tooltips describe reading from and writing to the controller.
            btn_beri_status.Text = "Read"
            ToolTip1.SetToolTip(btn_beri_status, "Read operation settings from controller.")
            cmd_vpisi_status.Text = "Write"
            ToolTip1.SetToolTip(cmd_vpisi_status, "Write operation settings to controller.")
            btn_beri_param.Text = "Read parameters"
            btvpisiparam.Text = "Write parameter"
            btvpisiparametre.Text = "Write configuration"
            ToolTip1.SetToolTip(btn_beristatistiko, "Read temperature statistics")
            ToolTip1.SetToolTip(btn_beriobratcase, "Read output statistics")
            ToolTip1.SetToolTip(btn_berigorilnik, "Read burner statistics")
            ToolTip1.SetToolTip(btn_berienergijo, "Read energy statistics")
            ToolTip1.SetToolTip(btn_stat_export, "Save to file")

            ' The two filename options get captions only. Their checked state is carried over
            ' unchanged across the language switch.
            chb_datetofile.Text = "Add date to filename"
            chb_porttofile.Text = "Add port to filename"
            ToolTip1.SetToolTip(btn_zoom, "Zoom all")
            ToolTip1.SetToolTip(btn_zoom_stat, "Zoom all")

            '// -------- Vse na strani -------

            ToolTip1.SetToolTip(lb_time1, "Controller time." & vbCrLf & "Double click to synchronize with PC time.")
            ' lb_tip, lb_shemaizpis and lb_zagon end the label captions. The no-connection message
            ' is written here too, whatever the current state.
            lb_tip.Text = "Type:"
            lb_shemaizpis.Text = "Hydraulic scheme:"
            lb_zagon.Text = "No connection with controller!"
            chb_logfile.Text = "Write to file"
            ToolTip1.SetToolTip(btn_browselogfile, "Browse")
            ToolTip1.SetToolTip(btn_clearchart, "Clear diagram")
            ' The grid header texts are set by index in the order name, value, default. The
            ' leading spaces on columns 1 and 2 only shift the header text.
            DGView1.Columns(0).HeaderText = "Name"
            DGView1.Columns(1).HeaderText = "  Value"
            DGView1.Columns(2).HeaderText = " Default"
            ' This is the last assignment in the fallback branch. Once End If is reached, the sub
            ' makes its single remaining call, the same for all six outcomes.
            ToolTip1.SetToolTip(btn_online, "Online mode / Offline mode")

        End If

        ' menjava teksta v combo boxu v sifrantu
        odpri_datoteko_opisov()

    End Sub

End Class
