''' <summary>
''' The main window. Its state is a current station index, eleven preset slots and the player
''' volume, and all three are written to wrscon.txt.
''' </summary>
Public Class Form1
    Dim Station As String 'Station from wich u wanna listen to
    ''' <summary>
    ''' staturl, namstat and countstat are parallel tables. The same index is the same station, and
    ''' index 0 is never used. Adding a station means filling all three and raising pocstat.
    ''' </summary>
    Dim staturl(1000) As String
    ''' <summary>
    ''' After Form1_Load each entry no longer holds the bare name from the table below. It holds the
    ''' decorated, repeated scroll text, and Label1, the timer and the minimized title all read
    ''' 30-character windows out of it.
    ''' </summary>
    Dim namstat(1000) As String
    ''' <summary>
    ''' countstat is read once per station while Form1_Load builds the scroll text, where its value
    ''' is appended after " - ".
    ''' </summary>
    Dim countstat(1000) As String 'country
    ''' <summary>
    ''' This holds the length of one decorated copy of each name, recorded before the padding copies
    ''' are appended in Form1_Load.
    ''' </summary>
    Dim lennam(1000) As Integer 'lena dlzky kazdeho nazvu pre counstation
    ''' <summary>
    ''' pocstat is assigned once in Form1_Load and never changed afterwards, so every wrap, range
    ''' check and bar width in this class measures against the same count.
    ''' </summary>
    Dim pocstat As Integer
    ''' <summary>
    ''' acstat is the 1-based index of the station playing now. It is saved to the settings file and
    ''' range-checked after loading.
    ''' </summary>
    Dim acstat As Integer
    ''' <summary>
    ''' This counts step and volume presses so that the settings file is rewritten only on every
    ''' fifth one.
    ''' </summary>
    Dim mem As Integer 'hround memory
    ''' <summary>
    ''' inz is 1 while store mode is on: the next preset press saves the current station instead of
    ''' recalling one. Every other button turns store mode off.
    ''' </summary>
    Dim inz As Integer
    ''' <summary>
    ''' Only slots 1 to 11 are used, one per preset button. A value of 0, or anything outside
    ''' 1..pocstat, means the slot is empty.
    ''' </summary>
    Dim medex(50) As Integer
    ''' <summary>
    ''' rvol is only used at load time. Afterwards the player's own volume setting is the live
    ''' value.
    ''' </summary>
    Dim rvol As Integer 'readvol
    ''' <summary>
    ''' nam is a scratch buffer for the padding loop in Form1_Load and is not read anywhere else.
    ''' </summary>
    Dim nam As String
    ''' <summary>
    ''' posun is the 1-based start position of the visible window inside the padded name. Any
    ''' station change resets it to 1.
    ''' </summary>
    Dim posun As Integer
    ''' <summary>
    ''' disk is the window width in characters for Label1.
    ''' </summary>
    Dim disk As Integer
    ''' <summary>
    ''' namap keeps the designer title so it can be put back when the window is restored from
    ''' minimized.
    ''' </summary>
    Dim namap As String

    ''' <summary>
    ''' Load runs its steps in a fixed order: defaults, the settings file, the three station tables,
    ''' the scroll text, the check on the saved station, and only then the label, the bars and the
    ''' stream. The range check needs pocstat, the label needs the built scroll text, and the player
    ''' needs the URL table. Moving the player calls above the table filling would hand it an
    ''' unfilled entry.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This must equal the highest index filled in staturl, namstat and countstat. It drives
        ' the random pick, the wrap on next and previous, the preset range check and the position
        ' bar. The arrays stop at index 1000.
        pocstat = 381 ' kolko je tam stanic ak ich pribudne tak treba zmenit
        ' 0 lies outside 1..pocstat, so the check after the tables picks a random station if the
        ' file is new or reading stops before its twelfth line.
        acstat = 0
        ' 50 is the volume used when the file is created on this run, or when reading stops before
        ' the thirteenth line.
        rvol = 50
        ' Store mode starts off, so the first preset press of a session recalls.
        inz = 0
        ' mem counts from zero, so the first periodic save comes on the fifth step or volume press
        ' of the session.
        mem = 0
        ' Mid is 1-based, so 1 is the first character of the scroll text.
        posun = 1
        ' The load-time padding, the wrap formula in Timer1_Tick and every Mid call use this
        ' width, so it must stay the same for all of them. With 30, the 129-character text of a
        ' 25-character name gives 99 scroll positions before the wrap.
        disk = 30

        ' Randomize seeds Rnd from the system timer, so the random station chosen when no valid
        ' saved index exists differs between runs.
        Randomize()
        ' The designer title is captured before anything changes it. Timer1_Tick overwrites
        ' Me.Text while minimized and uses this copy to put it back.
        namap = Me.Text
        ' Any error while creating or reading the settings file jumps straight to label 10. Values
        ' read before the error are kept, and the rest stay at the defaults set above.
        On Error GoTo 10
        ' The path is relative, so the file lives in whatever working directory the program was
        ' started from.
        If IO.File.Exists("wrscon.txt") = False Then
            ' The file has 13 lines: eleven preset indices, the current station index, then the
            ' volume. Every writer in this class must keep that order.
            Using wri = New IO.StreamWriter("wrscon.txt")
                ' On first run all eleven presets are stored as 0, which the preset buttons treat
                ' as empty.
                For i = 1 To 11
                    ' Each value is written as its decimal text on its own line, the form Val
                    ' reads back on the next start.
                    wri.WriteLine(0)
                Next i
                ' acstat is still 0 here, so the first run also falls through to the random pick
                ' below.
                wri.WriteLine(acstat)
                ' This writes the player's volume at this moment, while rvol stays at 50 and is
                ' what gets applied below.
                wri.WriteLine(AxWindowsMediaPlayer1.settings.volume)

            End Using
        Else

            ' ReadLine returns Nothing once the file runs out, and Val turns that into 0. A file
            ' shorter than 13 lines therefore gives empty presets, a random station and, when the
            ' last line is missing, a volume of 0.
            Using rea = New IO.StreamReader("wrscon.txt")
                ' Only slots 1 to 11 are filled here. medex(0) and medex(12) to medex(50) stay 0,
                ' and no preset button or writer reads them.
                For i = 1 To 11
                    ' Val turns a line that is not a number into 0, which then reads as an empty
                    ' preset.
                    medex(i) = Val(rea.ReadLine)
                Next i
                ' Val returns a Double, which the assignment rounds to an Integer. No range check
                ' happens here, because the one after the tables handles both a bad file value and
                ' the 0 of a first run.
                acstat = Val(rea.ReadLine)
                ' A saved volume is applied as read. Only the station index is range-checked.
                rvol = Val(rea.ReadLine)
            End Using
        End If
10:

        ' The tables start after label 10, so they are filled whether the settings step finished
        ' normally or jumped here on an error. Index i of staturl is the address handed to the
        ' player whenever station i is chosen.
        staturl(1) = "http://www.live9.fr/ecoute/192.m3u"
        staturl(2) = "http://media.autorouteinfo.fr:8000/direct_nord.mp3.m3u"
        staturl(3) = "http://str20.creacast.com/bpm.m3u"
        staturl(4) = "http://www.streamakaci.com/radios/radiopresence.m3u"
        staturl(5) = "http://www.tv-radio.com/station/france_bleu_isere_mp3/france_bleu_isere_mp3-32k.m3u"
        staturl(6) = "http://str31.creacast.com/vfm.m3u"
        staturl(7) = "http://www.tv-radio.com/station/le_mouv_mp3/le_mouv_mp3-128k.m3u"
        staturl(8) = "http://stream.divergence-fm.org:8000/divergence.mp3.m3u"
        staturl(9) = "http://broadcast.infomaniak.ch/start-sud-high.mp3.m3u"
        ' Entries mix playlist files and bare server addresses, and each one is passed unchanged
        ' to the player's URL property.
        staturl(10) = "http://rs1.radiostreamer.com:8920/"
        staturl(11) = "http://broadcast.infomaniak.ch/playlists/freqplus-high.mp3.m3u"
        staturl(12) = "http://streaming.radio.rtl.fr/rtl2-1-44-128.m3u"
        staturl(13) = "http://broadcast.infomaniak.ch/lalaradio-high.mp3.m3u"
        staturl(14) = "http://broadcast.infomaniak.ch/hit-sport-high.mp3.m3u"
        staturl(15) = "http://stream.franclr.fr:8000/radioaviva.m3u"
        staturl(16) = "http://espace100.ice.infomaniak.ch/espace100-high.mp3.m3u"
        staturl(17) = "http://www.listenlive.eu/nostalgie_fr.m3u"
        staturl(18) = "http://www.streamakaci.com/radios/asbl.m3u"
        staturl(19) = "http://www.tv-radio.com/station/france_bleu_berry_mp3/france_bleu_berry_mp3-32k.m3u"
        staturl(20) = "http://www.tv-radio.com/station/france_inter_mp3/france_inter_mp3-128k.m3u"
        staturl(21) = "http://www.streamakaci.com/radios/ram72.m3u"
        staturl(22) = "http://broadcast.infomaniak.ch/jazzladiescrooners-high.mp3.m3u"
        staturl(23) = "http://nostalgielove.ice.infomaniak.ch/nostalgielove-128.mp3.m3u"
        staturl(24) = "http://www.pulsradio.com/pls/puls-adsl.m3u"
        staturl(25) = "http://broadcast.infomaniak.ch/radionova-high.mp3.m3u"
        staturl(26) = "http://broadcast.infomaniak.ch/perrinefm-high.mp3.m3u"
        staturl(27) = "http://www.listenlive.eu/bfm.m3u"
        staturl(28) = "http://www.listenlive.eu/cheriefm_lovesongs_mp3.m3u"
        staturl(29) = "http://stream.radioscoop.com/scoop1.mp3.m3u"
        staturl(30) = "http://stream.radioscoop.com/scoop2.mp3.m3u"
        staturl(31) = "http://stream.radioscoop.com/scoop3.mp3.m3u"
        staturl(32) = "http://stream.radioscoop.com/scoop4.mp3.m3u"
        staturl(33) = "http://broadcast.infomaniak.ch/mistralfm-high.mp3.m3u"
        staturl(34) = "http://www.listenlive.eu/rmc.m3u"
        staturl(35) = "http://radiovitamine.ice.infomaniak.ch/playlists/radiovitamine-128.mp3.m3u"
        staturl(36) = "http://broadcast.infomaniak.ch/jazzblues-high.mp3.m3u"
        staturl(37) = "http://live.campusgrenoble.org:9000/rcg112.m3u"
        staturl(38) = "http://www.tv-radio.com/station/arl/arl.m3u"
        staturl(39) = "http://www.tv-radio.com/station/france_bleu_breiz_izel_mp3/france_bleu_breiz_izel_mp3-32k.m3u"
        staturl(40) = "http://radioayp.streamakaci.com/"
        staturl(41) = "http://champagnefm.ice.infomaniak.ch/champagnefm-128-marne.mp3.m3u"
        staturl(42) = "http://manager2.streaming-ingenierie.fr:8026/"
        staturl(43) = "http://www.atomicfm.fr/Atomic.m3u"
        staturl(44) = "http://radiobruaysis.ice.infomaniak.ch/playlists/radiobruaysis-128.mp3.m3u"
        staturl(45) = "http://www.tv-radio.com/station/france_bleu_basse_normandie_mp3/france_bleu_basse_normandie_mp3-32k.m3u"
        staturl(46) = "http://www.streamakaci.com/radios/frequencesille.m3u"
        staturl(47) = "http://wr-classic21-60.ice.rtbf.be/wr-classic21-60-128.mp3.m3u"
        staturl(48) = "http://www.tv-radio.com/station/fip_mp3/fip_mp3-128k.m3u"
        staturl(49) = "http://wr-classic21-80.ice.rtbf.be/wr-classic21-80-128.mp3.m3u"
        staturl(50) = "http://www.tv-radio.com/station/france_bleu_haute_normandie_mp3/france_bleu_haute_normandie_mp3-32k.m3u"
        staturl(51) = "http://wr-pure2.ice.rtbf.be/wr-pure2-128.mp3.m3u"
        staturl(52) = "http://stream.franclr.fr:8000/radioarrels.m3u"
        staturl(53) = "http://broadcast.infomaniak.ch/funradiobe-high.mp3.m3u"
        staturl(54) = "http://www.listenlive.eu/rire_sketches.m3u"
        staturl(55) = "http://www.melodiefm.net/live.m3u"
        staturl(56) = "http://www4.radiorbs.com:8000/RBS.m3u"
        staturl(57) = "http://www.streamakaci.com/radios/solfm.m3u"
        staturl(58) = "http://nostalgierockparty.ice.infomaniak.ch/nostalgierockparty-128.mp3.m3u"
        staturl(59) = "http://www.tv-radio.com/station/collines/collines.m3u"
        staturl(60) = "http://www.listenlive.eu/cheriefm_nouveautes_mp3.m3u"
        staturl(61) = "http://www.listenlive.eu/nrj_nouveates.m3u"
        staturl(62) = "http://skyserver5.skydisc.net:8000/"
        staturl(63) = "http://www.tv-radio.com/station/france_bleu_alsace_mp3/france_bleu_alsace_mp3-32k.m3u"
        staturl(64) = "http://www.listenlive.eu/rire_nouveaux.m3u"
        staturl(65) = "http://www.tv-radio.com/station/france_bleu_roussillon_mp3/france_bleu_roussillon_mp3-32k.m3u"
        staturl(66) = "http://www.listenlive.eu/rire.m3u"
        staturl(67) = "http://broadcast.infomaniak.ch/jazzlounge-high.mp3.m3u"
        staturl(68) = "http://www.listenlive.eu/mint.m3u"
        staturl(69) = "http://nostalgiesoulparty.ice.infomaniak.ch/nostalgiesoulparty-128.mp3.m3u"
        staturl(70) = "http://vivacitebruxelles.ice.rtbf.be/vivabxl-128.mp3.m3u"
        staturl(71) = "http://broadcast.infomaniak.ch/start-adofm-high.mp3.m3u"
        staturl(72) = "http://listen.48fm.com:8000/48FM.mp3.m3u"
        staturl(73) = "http://www.m2radio.fr/pls/m2hit.m3u"
        staturl(74) = "http://ouifm3.ice.infomaniak.ch/ouifm3.mp3.m3u"
        staturl(75) = "http://radiotrg.ice.infomaniak.ch/radiotrg-high.mp3.m3u"
        staturl(76) = "http://ouifm3.ice.infomaniak.ch/ouifm4.mp3.m3u"
        staturl(77) = "http://ouifm3.ice.infomaniak.ch/ouifm5.mp3.m3u"
        staturl(78) = "http://classicandjazz.ice.infomaniak.ch/classicandjazz-128.mp3.m3u"
        staturl(79) = "http://radiosun.ice.infomaniak.ch/radiosun-high.mp3.m3u"
        staturl(80) = "http://live.radio-campus.org:8000/toulouse.m3u"
        staturl(81) = "http://www.tv-radio.com/station/france_bleu_creuse_mp3/france_bleu_creuse_mp3-32k.m3u"
        staturl(82) = "http://www.fmcradio.fr/module/radio/fmc_haut_debit.m3u"
        staturl(83) = "http://nostalgietop1000.ice.infomaniak.ch/nostalgietop1000-128.mp3.m3u"
        staturl(84) = "http://broadcast.infomaniak.ch/radioespace-high.mp3.m3u"
        staturl(85) = "http://broadcast.infomaniak.ch/start-forum-high.mp3.m3u"
        staturl(86) = "http://www.tv-radio.com/station/france_bleu_la_rochelle_mp3/france_bleu_la_rochelle_mp3-32k.m3u"
        staturl(87) = "http://reprises.ice.infomaniak.ch/reprises-high.mp3.m3u"
        staturl(88) = "http://www.listenlive.eu/goldfmbordeaux.m3u"
        staturl(89) = "http://www.listenlive.eu/nostalgie_rock.m3u"
        staturl(90) = "http://www.listenlive.eu/nostalgie_funk.m3u"
        staturl(91) = "http://www.tv-radio.com/station/france_bleu_loire_ocean_mp3/france_bleu_loire_ocean_mp3-32k.m3u"
        staturl(92) = "http://vt-net.org:8094/stream.ogg.m3u"
        staturl(93) = "http://www.listenlive.eu/nostalgie_jazz.m3u"
        staturl(94) = "http://classic21.ice.rtbf.be/classic21-128.mp3.m3u"
        staturl(95) = "http://str2.creacast.com/capsao.m3u"
        staturl(96) = "http://start-voltage.ice.infomaniak.ch/playlists/start-voltage-high.mp3.m3u"
        staturl(97) = "http://broadcast.infomaniak.ch/laradioplus-high.mp3.m3u"
        staturl(98) = "http://www.listenlive.eu/nostalgie_slow.m3u"
        staturl(99) = "http://www.listenlive.eu/cheriefm_80s_mp3.m3u"
        staturl(100) = "http://broadcast.infomaniak.net/generations-caraibes-high.mp3.m3u"
        staturl(101) = "http://streaming.radio-totem.net:8000/tarn-et-garonne.m3u"
        staturl(102) = "http://champagnefmardennes.ice.infomaniak.ch/champagnefm-128-ardennes.mp3.m3u"
        staturl(103) = "http://www.tv-radio.com/station/france_bleu_gard_lozere_mp3/france_bleu_gard_lozere_mp3-32k.m3u"
        staturl(104) = "http://www.tv-radio.com/station/france_bleu_poitou_mp3/france_bleu_poitou_mp3-32k.m3u"
        staturl(105) = "http://gisv3.tv-radio.com/station/montagne/montagne.m3u"
        staturl(106) = "http://www.listenlive.eu/nostalgie_top100.m3u"
        staturl(107) = "http://www.m2radio.fr/pls/m2club.m3u"
        staturl(108) = "http://broadcast.infomaniak.net/generationfm-slowjam-high.mp3.m3u"
        staturl(109) = "http://www.lesonunique.com/sun.m3u"
        staturl(110) = "http://www.tv-radio.com/station/france_bleu_pays_basque_mp3/france_bleu_pays_basque_mp3-32k.m3u"
        staturl(111) = "http://www.m2radio.fr/pls/m2rock.m3u"
        staturl(112) = "http://www.m2radio.fr/pls/m2funk.m3u"
        staturl(113) = "http://www.buzzradio.be/stream/buzzradio.m3u"
        staturl(114) = "http://www.m2radio.fr/pls/m2love.m3u"
        staturl(115) = "http://niceradio.stream.ideocast.fr:8000/niceradio.mp3.m3u"
        staturl(116) = "http://www.m2radio.fr/pls/m2jazz.m3u"
        staturl(117) = "http://broadcast.infomaniak.net/ouifm2.mp3.m3u"
        staturl(118) = "http://radiocampuslille.ice.infomaniak.ch/radiocampuslille-128.m3u"
        staturl(119) = "http://www.77fm.net/77FM.m3u"
        staturl(120) = "http://espace-vintage.ice.infomaniak.ch/espace-vintage-high.mp3.m3u"
        staturl(121) = "http://vivaciteluxembourg.ice.rtbf.be/vivalux-128.mp3.m3u"
        staturl(122) = "http://www.listenlive.eu/nostalgie_disco.m3u"
        staturl(123) = "http://stream.run.be:8000/run128.mp3.m3u"
        staturl(124) = "http://www.listenlive.eu/nostalgie_blues.m3u"
        staturl(125) = "http://idfm98.fr/live/idfm_m3u_hq.m3u"
        staturl(126) = "http://www.activradio.com/component/popupStream/ecouteRoanne.m3u"
        staturl(127) = "http://broadcast.infomaniak.ch/generationfm-high.mp3.m3u"
        staturl(128) = "http://nostalgie60.ice.infomaniak.ch/nostalgie60-128.mp3.m3u"
        staturl(129) = "http://broadcast.infomaniak.ch/radiocristal-high.mp3.m3u"
        staturl(130) = "http://nostalgie70.ice.infomaniak.ch/nostalgie70-128.mp3.m3u"
        staturl(131) = "http://nostalgie80.ice.infomaniak.ch/nostalgie80-128.mp3.m3u"
        staturl(132) = "http://str2.creacast.com/melodie.m3u"
        staturl(133) = "http://nostalgie90.ice.infomaniak.ch/nostalgie90-128.mp3.m3u"
        staturl(134) = "http://str0.creacast.com/pharefm.m3u"
        staturl(135) = "http://www.listenlive.eu/cheriefm_rnb_mp3.m3u"
        staturl(136) = "http://broadcast.infomaniak.net/virageradio-high.mp3.m3u"
        staturl(137) = "http://www.streamakaci.com/radios/kernews.m3u"
        staturl(138) = "http://www.listenlive.eu/cheriefm_zen_mp3.m3u"
        staturl(139) = "http://players.creacast.com/creacast/lorfm/playlist.m3u"
        staturl(140) = "http://www.listenlive.eu/nrj_fr.m3u"
        staturl(141) = "http://www.listenlive.eu/cheriefm_pop_mp3.m3u"
        staturl(142) = "http://www.alouette.fr/alouette.m3u"
        staturl(143) = "http://vivacitehainaut.ice.rtbf.be/vivahainaut-128.mp3.m3u"
        staturl(144) = "http://www.listenlive.eu/belrtl.m3u"
        staturl(145) = "http://champagnefmaube.ice.infomaniak.ch/champagnefm-128-aube.mp3.m3u"
        staturl(146) = "http://stream.08informatique.com:8002/"
        staturl(147) = "http://broadcast.infomaniak.ch/ods-high.mp3.m3u"
        staturl(148) = "http://stream.08informatique.com:8008/"
        staturl(149) = "http://www.streamakaci.com/radios/hagfmmp3.m3u"
        staturl(150) = "http://www.tv-radio.com/station/catalogne_nord/catalogne_nord.m3u"
        staturl(151) = "http://broadcast.infomaniak.ch/rva-high.mp3.m3u"
        staturl(152) = "http://www.hotmixradio.fr/funky.m3u"
        staturl(153) = "http://diffusion.lafrap.fr/alternantes.mp3.m3u"
        staturl(154) = "http://stream01.warm.fm:9002/"
        staturl(155) = "http://www.generationdiscofunk.com/v3/pls/stream03/hd.m3u"
        staturl(156) = "http://ks3094264.kimsufi.com/"
        staturl(157) = "http://www.listenlive.eu/rire_100.m3u"
        staturl(158) = "http://stream2.radiomti.net:9800/radiomti.mp3.m3u"
        staturl(159) = "http://www.tv-radio.com/station/france_bleu_gironde_mp3/france_bleu_gironde_mp3-32k.m3u"
        staturl(160) = "http://streaming.radio-totem.net:8000/lozere.m3u"
        staturl(161) = "http://broadcast.infomaniak.ch/francemaghreb-high.mp3.m3u"
        staturl(162) = "http://www.tv-radio.com/station/france_bleu_mayenne_mp3/france_bleu_mayenne_mp3-32k.m3u"
        staturl(163) = "http://www.tv-radio.com/station/france_bleu_belfort_mp3/france_bleu_belfort_mp3-32k.m3u"
        staturl(164) = "http://live140.impek.com:8000/"
        staturl(165) = "http://broadcast.infomaniak.net/start-latina-high.mp3.m3u"
        staturl(166) = "http://www.listenlive.eu/europe1.m3u"
        staturl(167) = "http://www.listenlive.eu/nrj_extravadance.m3u"
        staturl(168) = "http://www.tv-radio.com/station/france_bleu_orleans_mp3/france_bleu_orleans_mp3-32k.m3u"
        staturl(169) = "http://www.tv-radio.com/station/france_bleu_herault_mp3/france_bleu_herault_mp3-32k.m3u"
        staturl(170) = "http://radio-shoutcast.cyber-streaming.com:8010/"
        staturl(171) = "http://www.tv-radio.com/station/france_bleu_ile-de-france_mp3/france_bleu_ile-de-france_mp3-128k.m3u"
        staturl(172) = "http://www.tv-radio.com/station/rocfm-mp3/rocfm-mp3-128k.m3u"
        staturl(173) = "http://live140.impek.com:9962/"
        staturl(174) = "http://www.tv-radio.com/station/beaub/beaub.m3u"
        staturl(175) = "http://live140.impek.com:9974/"
        staturl(176) = "http://live140.impek.com:9976/"
        staturl(177) = "http://www.tv-radio.com/station/france_bleu_auxerre_mp3/france_bleu_auxerre_mp3-32k.m3u"
        staturl(178) = "http://www.listenlive.eu/nostalgie_poetes.m3u"
        staturl(179) = "http://streaming.radio.funradio.fr/fun-1-44-128.m3u"
        staturl(180) = "http://www.tv-radio.com/station/france_culture_mp3/france_culture_mp3-128k.m3u"
        staturl(181) = "http://www.tv-radio.com/station/rfiafrique-mp3/rfiafrique-mp3-64k.m3u"
        staturl(182) = "http://www.listenlive.eu/nrj_rnb.m3u"
        staturl(183) = "http://happyfm.08informatique.com:8010/"
        staturl(184) = "http://www.tv-radio.com/station/france_musique_mp3/france_musique_mp3-128k.m3u"
        staturl(185) = "http://www.listenlive.eu/scoopcl.m3u"
        staturl(186) = "http://www.listenlive.eu/nrj_pop.m3u"
        staturl(187) = "http://broadcast.infomaniak.ch/alpes1grenoble-high.mp3.m3u"
        staturl(188) = "http://www.hotmixradio.fr/hotmix.m3u"
        staturl(189) = "http://arvorig-fm.online.stalig.net/live.mp3.m3u"
        staturl(190) = "http://mfm-wr4.ice.infomaniak.ch/playlists/mfm-wr4-64.mp3.m3u"
        staturl(191) = "http://www.tv-radio.com/station/france_bleu_sud_lorraine_mp3/france_bleu_sud_lorraine_mp3-32k.m3u"
        staturl(192) = "http://www.listenlive.eu/scoopst.m3u"
        staturl(193) = "http://streaming.radio-totem.net:8000/herault.m3u"
        staturl(194) = "http://stream.rtsfm.com:8000/"
        staturl(195) = "http://streaming.radio-totem.net:8000/correze.m3u"
        staturl(196) = "http://vivacitenamur-brabantwallo.ice.rtbf.be/vivanamurbw-128.mp3.m3u"
        staturl(197) = "http://broadcast.infomaniak.ch/fcradio-128.mp3.m3u"
        staturl(198) = "http://91.121.103.73:8000/"
        staturl(199) = "http://91.121.62.121:8310/"
        staturl(200) = "http://80.13.146.243:8000/"
        staturl(201) = "http://www.musicboxtv.com:8000/live.m3u"
        staturl(202) = "http://91.121.62.121:7450/"
        staturl(203) = "http://91.121.160.48:8050/"
        staturl(204) = "http://nostalgiechansonfrancaise.ice.infomaniak.ch/nostalgiechansonfrancaise-128.mp3.m3u"
        staturl(205) = "http://mfm-wr2.ice.infomaniak.ch/playlists/mfm-wr2-128.mp3.m3u"
        staturl(206) = "http://91.121.176.26:7900/"
        staturl(207) = "http://91.121.69.161:9402/"
        staturl(208) = "http://91.121.29.128:8072/"
        staturl(209) = "http://mfm-wr3.ice.infomaniak.ch/playlists/mfm-wr3-128.mp3.m3u"
        staturl(210) = "http://91.121.21.162:8958/"
        staturl(211) = "http://www.tv-radio.com/station/sea_fm-mp3/sea_fm-mp3-32k.m3u"
        staturl(212) = "http://streams.frequence3.net/f3-only90s/mp3-160.m3u"
        staturl(213) = "http://www.listenlive.eu/cheriefm.m3u"
        staturl(214) = "http://broadcast.infomaniak.ch/jazzblackmusic-high.mp3.m3u"
        staturl(215) = "http://www.listenlive.eu/canalsud.m3u"
        staturl(216) = "http://www.listenlive.eu/scoopbeb.m3u"
        staturl(217) = "http://www.listenlive.eu/nrj_rock.m3u"
        staturl(218) = "http://stream.florfm.com:8000/florfm.m3u"
        staturl(219) = "http://www.tv-radio.com/station/france_bleu_picardie_mp3/france_bleu_picardie_mp3-32k.m3u"
        staturl(220) = "http://www.listenlive.eu/nrj_hits.m3u"
        staturl(221) = "http://www.listenlive.eu/cheriefm_party_mp3.m3u"
        staturl(222) = "http://www.hotmixradio.fr/hotmix80.m3u"
        staturl(223) = "http://www.tv-radio.com/station/france_bleu_gascogne_mp3/france_bleu_gascogne_mp3-32k.m3u"
        staturl(224) = "http://www.hotmixradio.fr/hotmix90.m3u"
        staturl(225) = "http://broadcast.infomaniak.ch/ouifm-high.mp3.m3u"
        staturl(226) = "http://www.listenlive.eu/cheriefm_jazzy_mp3.m3u"
        staturl(227) = "http://www.m2radio.fr/pls/m2classic.m3u"
        staturl(228) = "http://www.tv-radio.com/station/france_bleu_besancon_mp3/france_bleu_besancon_mp3-32k.m3u"
        staturl(229) = "http://bacfm.net:8000/bacfm.m3u"
        staturl(230) = "http://213.186.45.173:8045/"
        staturl(231) = "http://88.191.151.167:8012/"
        staturl(232) = "http://champagnefmaisne.ice.infomaniak.ch/champagnefm-128-aisne.mp3.m3u"
        staturl(233) = "http://streaming.radio-totem.net:8000/auvergne.m3u"
        staturl(234) = "http://broadcast.infomaniak.ch/jazz-wr01-128.mp3.m3u"
        staturl(235) = "http://broadcast.infomaniak.ch/jazz-wr10-128.mp3.m3u"
        staturl(236) = "http://broadcast.infomaniak.ch/jazz-wr02-128.mp3.m3u"
        staturl(237) = "http://www.tv-radio.com/station/courtoisie/courtoisie.m3u"
        staturl(238) = "http://broadcast.infomaniak.ch/jazz-wr03-128.mp3.m3u"
        staturl(239) = "http://broadcast.infomaniak.ch/jazz-wr12-128.mp3.m3u"
        staturl(240) = "http://broadcast.infomaniak.ch/jazz-wr04-128.mp3.m3u"
        staturl(241) = "http://broadcast.infomaniak.ch/jazz-wr05-128.mp3.m3u"
        staturl(242) = "http://broadcast.infomaniak.ch/jazz-wr06-128.mp3.m3u"
        staturl(243) = "http://broadcast.infomaniak.ch/jazz-wr07-128.mp3.m3u"
        staturl(244) = "http://broadcast.infomaniak.ch/jazz-wr08-128.mp3.m3u"
        staturl(245) = "http://stream1.chantefrance.com/Chante_France.m3u"
        staturl(246) = "http://nostalgiespecial.ice.infomaniak.ch/nostalgiespecial-128.mp3.m3u"
        staturl(247) = "http://serveur-webradio.com/listen/listen-9070.m3u"
        staturl(248) = "http://streams.frequence3.net/mp3-192.m3u"
        staturl(249) = "http://www.tv-radio.com/station/france_bleu_perigord_mp3/france_bleu_perigord_mp3-32k.m3u"
        staturl(250) = "http://broadcast.infomaniak.ch/impactfm-128.mp3.m3u"
        staturl(251) = "http://194.206.248.215:8000/"
        staturl(252) = "http://www.listenlive.eu/canalfmhd.m3u"
        staturl(253) = "http://www.tv-radio.com/station/france_bleu_provence_mp3/france_bleu_provence_mp3-32k.m3u"
        staturl(254) = "http://www.tv-radio.com/station/france_bleu_cotentin_mp3/france_bleu_cotentin_mp3-32k.m3u"
        staturl(255) = "http://broadcast.infomaniak.ch/deltafmboulogne-high.mp3.m3u"
        staturl(256) = "http://www.listenlive.eu/nostalgie_chansons.m3u"
        staturl(257) = "http://www.listenlive.eu/nrj_dance.m3u"
        staturl(258) = "http://www.tv-radio.com/station/france_bleu_touraine_mp3/france_bleu_touraine_mp3-32k.m3u"
        staturl(259) = "http://www.tv-radio.com/station/france_bleu_vaucluse_mp3/france_bleu_vaucluse_mp3-32k.m3u"
        staturl(260) = "http://sv3.vestaradio.com:4220/"
        staturl(261) = "http://sv3.vestaradio.com:4420/"
        staturl(262) = "http://sv3.vestaradio.com:4520/"
        staturl(263) = "http://wr-ouftivi.ice.rtbf.be/wr-ouftivi-128.mp3.m3u"
        staturl(264) = "http://www.listenlive.eu/cheriefm_latino_mp3.m3u"
        staturl(265) = "http://www.tv-radio.com/station/france_bleu_limousin_mp3/france_bleu_limousin_mp3-32k.m3u"
        staturl(266) = "http://www.listenlive.eu/cheriefm_lounge_mp3.m3u"
        staturl(267) = "http://nostalgiepremium.ice.infomaniak.ch/nostalgiepremium-128.mp3.m3u"
        staturl(268) = "http://wr-francofolies.ice.rtbf.be/wr-francofolies-128.mp3.m3u"
        staturl(269) = "http://streaming.brf.be/brf1-high.mp3.m3u"
        staturl(270) = "http://broadcast.infomaniak.ch/radio74-high.mp3.m3u"
        staturl(271) = "http://www.listenlive.eu/contactfr.m3u"
        staturl(272) = "http://streaming.brf.be/brf2-high.mp3.m3u"
        staturl(273) = "http://www.listenlive.eu/evasionfm.m3u"
        staturl(274) = "http://broadcast.infomaniak.ch/monafm-high.mp3.m3u"
        staturl(275) = "http://lapremiere.ice.rtbf.be/lapremiere-128.mp3.m3u"
        staturl(276) = "http://broadcast.infomaniak.ch/beurfm-high.mp3.m3u"
        staturl(277) = "http://www.listenlive.eu/cheriefm_atwork_mp3.m3u"
        staturl(278) = "http://wr-francosphere.ice.rtbf.be/wr-francosphere-128.mp3.m3u"
        staturl(279) = "http://stream.devclic.net:8200/"
        staturl(280) = "http://www.listenlive.eu/jazzradio.m3u"
        staturl(281) = "http://www.m2radio.fr/pls/m2caliente.m3u"
        staturl(282) = "http://players.creacast.com/creacast/topmusic/playlist.m3u"
        staturl(283) = "http://broadcast.infomaniak.net/nrjbe-high.mp3.m3u"
        staturl(284) = "http://www.tv-radio.com/station/france_bleu_lorraine_nord_mp3/france_bleu_lorraine_nord_mp3-32k.m3u"
        staturl(285) = "http://www.tv-radio.com/station/france_bleu_toulouse_mp3/france_bleu_toulouse_mp3-32k.m3u"
        staturl(286) = "http://nostalgielastory.ice.infomaniak.ch/nostalgielastory-128.mp3.m3u"
        staturl(287) = "http://live.francra.org:8000/Radiodici.m3u"
        staturl(288) = "http://broadcast.infomaniak.net/generationfm-underground-high.mp3.m3u"
        staturl(289) = "http://stream.nexilia.net:8170/"
        staturl(290) = "http://www.listenlive.eu/scooplyon.m3u"
        staturl(291) = "http://swingfm.ice.infomaniak.ch/swingfm-128.mp3.m3u"
        staturl(292) = "http://www.m2radio.fr/pls/m2chillout.m3u"
        staturl(293) = "http://www.m2radio.fr/pls/m2sunshine.m3u"
        staturl(294) = "http://www.magic-radio.net/stream192k.m3u"
        staturl(295) = "http://statslive.infomaniak.ch/playlist/vibrationbelgique/vibrationbelgique-high.mp3/playlist.pls"
        staturl(296) = "http://www.radiocontact.de/media/contacteupen.m3u"
        staturl(297) = "http://cristalfm.no-ip.biz:8000/"
        staturl(298) = "http://www.listenlive.eu/franceinfo.m3u"
        staturl(299) = "http://broadcast.infomaniak.ch/deltafmsaintomer-high.mp3.m3u"
        staturl(300) = "http://broadcast.infomaniak.ch/judaica-high.mp3.m3u"
        staturl(301) = "http://broadcast.infomaniak.ch/deltafmdunkerque-high.mp3.m3u"
        staturl(302) = "http://www.tv-radio.com/station/france_bleu_nord_mp3/france_bleu_nord_mp3-32k.m3u"
        staturl(303) = "http://www.listenlive.eu/nrj_french.m3u"
        staturl(304) = "http://musiq3.ice.rtbf.be/musiq3-128.mp3.m3u"
        staturl(305) = "http://www.listenlive.eu/cheriefm_frenchy_mp3.m3u"
        staturl(306) = "http://www.tv-radio.com/station/france_bleu_champagne_mp3/france_bleu_champagne_mp3-32k.m3u"
        staturl(307) = "http://vivacitecharleroi.ice.rtbf.be/vivacharleroi-128.mp3.m3u"
        staturl(308) = "http://str0.creacast.com/pharefmhits.m3u"
        staturl(309) = "http://fgc.impek.tv/"
        staturl(310) = "http://fgd.impek.tv/"
        staturl(311) = "http://www.listenlive.eu/contactrnb.m3u"
        staturl(312) = "http://62.161.48.48:8000/stream.mp3.m3u"
        staturl(313) = "http://www.listenlive.eu/nrj_lounge.m3u"
        staturl(314) = "http://www.listenlive.eu/nrj_lounge.m3u"
        staturl(315) = "http://rs1.vdl.fm:8700/"
        staturl(316) = "http://www.tv-radio.com/station/france_bleu_azur_mp3/france_bleu_azur_mp3-32k.m3u"
        staturl(317) = "http://stream.radioneo.org:8000/"
        staturl(318) = "http://www.hotmixradio.fr/hotmixhit.m3u"
        staturl(319) = "http://broadcast.infomaniak.ch/onlyrai-high.mp3.m3u"
        staturl(320) = "http://broadcast.infomaniak.ch/ouestfm-high.mp3.m3u"
        staturl(321) = "http://broadcast.infomaniak.ch/hitwest-high.mp3.m3u"
        staturl(322) = "http://start-witfm.ice.infomaniak.ch/playlists/start-witfm-high.mp3.m3u"
        staturl(323) = "http://www.listenlive.eu/toulousefm.m3u"
        staturl(324) = "http://str30.creacast.com/pharefmlive.m3u"
        staturl(325) = "http://broadcast.infomaniak.net/generationfm-rap-high.mp3.m3u"
        staturl(326) = "http://82.224.106.32:8000/stream.mp3.m3u"
        staturl(327) = "http://jazz-wr12.ice.infomaniak.ch/jazz-wr12-128.mp3.m3u"
        staturl(328) = "http://jazz-wr13.ice.infomaniak.ch/jazz-wr13-128.mp3.m3u"
        staturl(329) = "http://jazz-wr14.ice.infomaniak.ch/jazz-wr14-128.mp3.m3u"
        staturl(330) = "http://live.radiogrenouille.com/live.m3u"
        staturl(331) = "http://jazz-wr15.ice.infomaniak.ch/jazz-wr15-128.mp3.m3u"
        staturl(332) = "http://www.radio-sunshine.info/livestream/radiosunshine.m3u"
        staturl(333) = "http://wr-lesclassiquesdeclassic.ice.rtbf.be/wr-lesclassiquesdeclassic-128.mp3.m3u"
        staturl(334) = "http://jazz-wr16.ice.infomaniak.ch/jazz-wr16-128.mp3.m3u"
        staturl(335) = "http://www.activradio.com/component/popupStream/ecouteSaintTienne.m3u"
        staturl(336) = "http://www.tv-radio.com/station/france_bleu_bourgogne_mp3/france_bleu_bourgogne_mp3-32k.m3u"
        staturl(337) = "http://jazz-wr17.ice.infomaniak.ch/jazz-wr17-128.mp3.m3u"
        staturl(338) = "http://jazz-wr09.ice.infomaniak.ch/jazz-wr09-128.mp3.m3u"
        staturl(339) = "http://jazz-wr18.ice.infomaniak.ch/jazz-wr18-128.mp3.m3u"
        staturl(340) = "http://relay1.clicknrock.fr:8050/"
        staturl(341) = "http://souvenirsfm.bcast.infomaniak.ch/souvenirsfm-128.mp3.m3u"
        staturl(342) = "http://media.autorouteinfo.fr:8000/direct_sud.mp3.m3u"
        staturl(343) = "http://icecast.infini.fr:8000/radiou.mp3.m3u"
        staturl(344) = "http://espace-disco.ice.infomaniak.ch/espace-disco-high.mp3.m3u"
        staturl(345) = "http://broadcast.infomaniak.ch/lyon1ere-high.mp3.m3u"
        staturl(346) = "http://stream-input.live.tv-radio.com:9452/"
        staturl(347) = "http://www.streamakaci.com/radios/nordbretagne.m3u"
        staturl(348) = "http://purefm.ice.rtbf.be/purefm-128.mp3.m3u"
        staturl(349) = "http://www.tv-radio.com/station/france_bleu_armorique_mp3/france_bleu_armorique_mp3-32k.m3u"
        staturl(350) = "http://mfm.ice.infomaniak.ch/playlists/mfm-128.mp3.m3u"
        staturl(351) = "http://radiocourchevel.doubleclic.fr:8888/"
        staturl(352) = "http://www.listenlive.eu/nrj_clubbin.m3u"
        staturl(353) = "http://www.listenlive.eu/nostalgie_60.m3u"
        staturl(354) = "http://www.listenlive.eu/nostalgie_70.m3u"
        staturl(355) = "http://www.listenlive.eu/nostalgie_80.m3u"
        staturl(356) = "http://www.listenlive.eu/cheriefm_acoustic_mp3.m3u"
        staturl(357) = "http://broadcast.infomaniak.ch/helenefm-high.mp3.m3u"
        staturl(358) = "http://str0.creacast.com/pharefm_mons.m3u"
        staturl(359) = "http://broadcast.infomaniak.ch/radioefm-high.mp3.m3u"
        staturl(360) = "http://www.tv-radio.com/station/france_bleu_pays_de_savoie_mp3/france_bleu_pays_de_savoie_mp3-32k.m3u"
        staturl(361) = "http://ecoutez.radio-libertaire.org:8080/radiolib.m3u"
        staturl(362) = "http://vivaciteliege.ice.rtbf.be/vivaliege-128.mp3.m3u"
        staturl(363) = "http://www.listenlive.eu/cheriefm_softrock_mp3.m3u"
        staturl(364) = "http://str80.streamakaci.com:7020/"
        staturl(365) = "http://www.hotmixradio.fr/hotmixrock.m3u"
        staturl(366) = "http://espace-dancefloor.ice.infomaniak.ch/espace-dancefloor-high.mp3.m3u"
        staturl(367) = "http://str76.streamakaci.com:7620/"
        staturl(368) = "http://str81.streamakaci.com:6950/"
        staturl(369) = "http://www.tv-radio.com/station/bonheur/bonheur.m3u"
        staturl(370) = "http://www.tv-radio.com/station/france_bleu_pays_dauvergne_mp3/france_bleu_pays_dauvergne_mp3-32k.m3u"
        staturl(371) = "http://www.tv-radio.com/station/france_bleu_frequenza_mora_mp3/france_bleu_frequenza_mora_mp3-32k.m3u"
        staturl(372) = "http://rtbfinternational.ice.rtbf.be/rtbfi-128.mp3.m3u"
        staturl(373) = "http://217.128.133.215:8000/stream.mp3.m3u"
        staturl(374) = "http://dedibox-linux.sweetfm.fr:8000/alc.m3u"
        staturl(375) = "http://broadcast.infomaniak.ch/alpes1gap-high.mp3.m3u"
        staturl(376) = "http://www.tv-radio.com/station/france_bleu_bearn_mp3/france_bleu_bearn_mp3-32k.m3u"
        staturl(377) = "http://www.radioatlantis.fr:8000/"
        staturl(378) = "http://www.tv-radio.com/station/france_bleu_maine_mp3/france_bleu_maine_mp3-32k.m3u"
        staturl(379) = "http://radiomer.ice.infomaniak.ch/playlists/radiomer-128.mp3.m3u"
        staturl(380) = "http://www.m2radio.fr/pls/m280.m3u"
        ' 381 is the last filled index and the value given to pocstat at the top of this handler.
        ' If pocstat were lower, the last entries could not be reached. If it were higher,
        ' stepping or a random pick could select an index with no address or name.
        staturl(381) = "http://www.m2radio.fr/pls/m290.m3u"

        ' Lookups go purely by index, so several stations can share a name without clashing. The
        ' number the loop below inserts into each entry tells them apart on screen.
        namstat(1) = "Live9"
        namstat(2) = "Autoroute INFO Nord"
        namstat(3) = "BPM"
        namstat(4) = "Radio Presence"
        namstat(5) = "France Bleu Isere"
        namstat(6) = "VFM"
        namstat(7) = "Le Mouv'"
        namstat(8) = "Divergence FM 93.9"
        namstat(9) = "Sud Radio"
        namstat(10) = "Antipode"
        namstat(11) = "Frequence Plus"
        namstat(12) = "RTL2"
        namstat(13) = "La La Radio"
        namstat(14) = "Hit & Sport 98,4"
        namstat(15) = "Radio Aviva"
        namstat(16) = "Espace Lounge"
        namstat(17) = "Nostalgie"
        namstat(18) = "Frequence Plus"
        namstat(19) = "France Bleu Berry"
        namstat(20) = "France Inter"
        namstat(21) = "Radio Alpes Mancelles"
        namstat(22) = "Jazz Radio Ladies & Crooners"
        namstat(23) = "Nostalgie Love"
        namstat(24) = "Puls' Radio"
        namstat(25) = "Radio Nova"
        namstat(26) = "Perrine FM"
        namstat(27) = "BFM"
        namstat(28) = "Cherie FM Love Songs"
        namstat(29) = "Radio Scoop 100% Annees 80"
        namstat(30) = "Radio Scoop 100% Music Pod"
        namstat(31) = "Radio Scoop 100% Powerdance"
        namstat(32) = "Radio Scoop 100% Salon du Mariage"
        namstat(33) = "Mistral FM"
        namstat(34) = "RMC"
        namstat(35) = "Vitamine"
        namstat(36) = "Jazz Radio Blues"
        namstat(37) = "Radio Campus Grenoble"
        namstat(38) = "ARL"
        namstat(39) = "France Bleu Breiz Izel"
        namstat(40) = "Ayp FM"
        namstat(41) = "Champagne FM"
        namstat(42) = "Radio Quartz"
        namstat(43) = "Atomic Radio"
        namstat(44) = "Radio Bruaysis"
        namstat(45) = "France Bleu Basse Normandie"
        namstat(46) = "Frequence Sille"
        namstat(47) = "RTBF Classic 21 60's"
        namstat(48) = "FIP"
        namstat(49) = "RTBF Classic 21 80's"
        namstat(50) = "France Bleu Haut Normandie"
        namstat(51) = "RTBF Pure 2"
        namstat(52) = "Radio Arrels"
        namstat(53) = "Fun Radio"
        namstat(54) = "Rire et Chansons 100% Sketchs"
        namstat(55) = "Melodie FM"
        namstat(56) = "RBS"
        namstat(57) = "SOL FM 100.7"
        namstat(58) = "Nostalgie RockParty"
        namstat(59) = "Collines FM"
        namstat(60) = "Cherie FM Nouveautes"
        namstat(61) = "NRJ Nouveautes"
        namstat(62) = "100'5 Das Hitradio"
        namstat(63) = "France Bleu Alsace"
        namstat(64) = "Rire et Chansons 100% Nouveaux Talents"
        namstat(65) = "France Bleu Roussillon"
        namstat(66) = "Rire et Chansons"
        namstat(67) = "Jazz Radio Lounge"
        namstat(68) = "Mint"
        namstat(69) = "Nostalgie SoulParty"
        namstat(70) = "RTBF VivaCite"
        namstat(71) = "Ado FM"
        namstat(72) = "48FM"
        namstat(73) = "M2 HIT"
        namstat(74) = "OUÏ FM - Collector"
        namstat(75) = "Enjoy 33"
        namstat(76) = "OUÏ FM - Blues"
        namstat(77) = "OUÏ FM - Inde"
        namstat(78) = "Classic and Jazz Radio"
        namstat(79) = "Radio Sun"
        namstat(80) = "Campus FM"
        namstat(81) = "France Bleu Creuse"
        namstat(82) = "FMC Radio"
        namstat(83) = "Nostalgie Top 1000"
        namstat(84) = "Radio Espace"
        namstat(85) = "Forum"
        namstat(86) = "France Bleu La Rochelle"
        namstat(87) = "Jazz Radio Reprises"
        namstat(88) = "Gold FM"
        namstat(89) = "Nostalgie Rock"
        namstat(90) = "Nostalgie Funk"
        namstat(91) = "France Bleu Loire Ocean"
        namstat(92) = "Equinoxe FM"
        namstat(93) = "Nostalgie Jazz"
        namstat(94) = "RTBF Classic 21"
        namstat(95) = "RCT CapSao"
        namstat(96) = "Voltage"
        namstat(97) = "La Radio Plus"
        namstat(98) = "Nostalgie Slow"
        namstat(99) = "Cherie FM 80s"
        namstat(100) = "Generations Reggae"
        namstat(101) = "Totem Tarn-et-Garonne"
        namstat(102) = "Champagne FM"
        namstat(103) = "France Bleu Gard Lozere"
        namstat(104) = "France Bleu Poitou"
        namstat(105) = "Montagne FM"
        namstat(106) = "Nostalgie Top 100"
        namstat(107) = "M2 CLUB"
        namstat(108) = "Generations R&B Soul"
        namstat(109) = "SUN - Le Son Unique a Nantes"
        namstat(110) = "France Bleu Pays Basque"
        namstat(111) = "M2 ROCK"
        namstat(112) = "M2 FUNK"
        namstat(113) = "Buzz Radio"
        namstat(114) = "M2 LOVE"
        namstat(115) = "Nice Radio 102.3"
        namstat(116) = "M2 JAZZ"
        namstat(117) = "OUÏ FM - Alternatif"
        namstat(118) = "Radio Campus Lille"
        namstat(119) = "77 FM"
        namstat(120) = "Espace Hot 30"
        namstat(121) = "RTBF VivaCite"
        namstat(122) = "Nostalgie Disco"
        namstat(123) = "Radio universitaire namuroise"
        namstat(124) = "Nostalgie Blues"
        namstat(125) = "idFM Radio Enghien"
        namstat(126) = "Activ Radio"
        namstat(127) = "Generations 88.2"
        namstat(128) = "Nostalgie 60"
        namstat(129) = "Radio Cristal"
        namstat(130) = "Nostalgie 70"
        namstat(131) = "Nostalgie 80"
        namstat(132) = "Radio Melodie"
        namstat(133) = "Nostalgie 90"
        namstat(134) = "Phare FM"
        namstat(135) = "Cherie FM RnB"
        namstat(136) = "Virage Radio"
        namstat(137) = "Kernews"
        namstat(138) = "Cherie FM Zen"
        namstat(139) = "LOR'FM"
        namstat(140) = "NRJ"
        namstat(141) = "Cherie FM Pop"
        namstat(142) = "Alouette"
        namstat(143) = "RTBF VivaCite"
        namstat(144) = "Bel RTL"
        namstat(145) = "Champagne FM"
        namstat(146) = "RVM"
        namstat(147) = "ODS Radio"
        namstat(148) = "Radio Jeunes Reims"
        namstat(149) = "Hag'FM"
        namstat(150) = "Catalogne Nord"
        namstat(151) = "Radio RVA"
        namstat(152) = "HotmixRadio Funky"
        namstat(153) = "AlterNantes"
        namstat(154) = "Warm FM"
        namstat(155) = "Generation Disco Funk"
        namstat(156) = "Tendance Ouest"
        namstat(157) = "Rire et Chansons 100% Live"
        namstat(158) = "MTI"
        namstat(159) = "France Bleu Gironde"
        namstat(160) = "Totem Lozere"
        namstat(161) = "France Maghreb"
        namstat(162) = "France Bleu Mayenne"
        namstat(163) = "France Bleu Belfort"
        namstat(164) = "Flash FM"
        namstat(165) = "Radio Latina"
        namstat(166) = "Europe 1"
        namstat(167) = "NRJ Extravadance"
        namstat(168) = "France Bleu Orleans"
        namstat(169) = "France Bleu Herault"
        namstat(170) = "Radio Craponne"
        namstat(171) = "France Bleu 107.1"
        namstat(172) = "Metropolys"
        namstat(173) = "RTF 95.4"
        namstat(174) = "Beaub FM"
        namstat(175) = "Radio Brume"
        namstat(176) = "Emergence FM"
        namstat(177) = "France Bleu Auxerre"
        namstat(178) = "Nostalgie Poetes"
        namstat(179) = "Fun Radio"
        namstat(180) = "France Culture"
        namstat(181) = "RFI Afrique"
        namstat(182) = "NRJ RnB"
        namstat(183) = "Happy FM"
        namstat(184) = "France Musique"
        namstat(185) = "Radio Scoop 98.8"
        namstat(186) = "NRJ Pop"
        namstat(187) = "Alpes 1 Grenoble"
        namstat(188) = "HotmixRadio Dance"
        namstat(189) = "Arvorig FM"
        namstat(190) = "MFM Flashback"
        namstat(191) = "France Bleu Sud Lorraine"
        namstat(192) = "Radio Scoop 91.3"
        namstat(193) = "Totem Herault"
        namstat(194) = "RTS FM"
        namstat(195) = "Totem Correze"
        namstat(196) = "RTBF VivaCite"
        namstat(197) = "FC Radio l'Essentiel"
        namstat(198) = "Vallee FM"
        namstat(199) = "Radio Alpine Meilleure"
        namstat(200) = "Isabelle FM"
        namstat(201) = "Music Box"
        namstat(202) = "Cocktail FM"
        namstat(203) = "Radio Alfa"
        namstat(204) = "Nostalgie Chansons Francaises"
        namstat(205) = "MFM Serenite"
        namstat(206) = "O2 Radio"
        namstat(207) = "Radio Plus"
        namstat(208) = "L'Acoustique Radio"
        namstat(209) = "MFM Sexy"
        namstat(210) = "Gold FM"
        namstat(211) = "Sea FM"
        namstat(212) = "Frequence3 Only 90s"
        namstat(213) = "Cherie FM"
        namstat(214) = "Jazz Radio Black Music"
        namstat(215) = "Canal Sud"
        namstat(216) = "Radio Scoop 89.2"
        namstat(217) = "NRJ Rock"
        namstat(218) = "Flor FM"
        namstat(219) = "France Bleu Picardie"
        namstat(220) = "NRJ Hits"
        namstat(221) = "Cherie Party"
        namstat(222) = "HotmixRadio 80"
        namstat(223) = "France Bleu Gascogne"
        namstat(224) = "HotmixRadio 90"
        namstat(225) = "Oui FM"
        namstat(226) = "Cherie FM Jazzy"
        namstat(227) = "M2 CLASSIC"
        namstat(228) = "France Bleu Besancon"
        namstat(229) = "Bac FM"
        namstat(230) = "Radio Lodeve"
        namstat(231) = "Radio Prevert"
        namstat(232) = "Champagne FM"
        namstat(233) = "Totem Auverge"
        namstat(234) = "Jazz Radio Classic Jazz"
        namstat(235) = "Jazz Radio Jazz Soul"
        namstat(236) = "Jazz Radio Manouche"
        namstat(237) = "Radio Courtoisie"
        namstat(238) = "Jazz Radio New Orleans"
        namstat(239) = "Jazz Radio Jazz Soul Food"
        namstat(240) = "Jazz Radio Electro Swing"
        namstat(241) = "Jazz Radio Jazz Contemporary"
        namstat(242) = "Jazz Radio Jazz Funk"
        namstat(243) = "Jazz Radio Jazz Gospel"
        namstat(244) = "Jazz Radio Jazz Groove"
        namstat(245) = "Chante France"
        namstat(246) = "Nostalgie Summer Party"
        namstat(247) = "Radio Inside"
        namstat(248) = "Frequence3"
        namstat(249) = "France Bleu Perigord"
        namstat(250) = "Impact FM"
        namstat(251) = "Plus FM"
        namstat(252) = "Canal FM"
        namstat(253) = "France Bleu Provence"
        namstat(254) = "France Bleu Cotentin"
        namstat(255) = "Delta FM Boulogne 100.7"
        namstat(256) = "Nostalgie Chansons Francaises"
        namstat(257) = "NRJ Dance"
        namstat(258) = "France Bleu Touraine"
        namstat(259) = "France Bleu Vaucluse"
        namstat(260) = "Azur FM"
        namstat(261) = "Radio Pays de Aurillac"
        namstat(262) = "Mix 98.5"
        namstat(263) = "RTBF OUFtivi"
        namstat(264) = "Cherie FM Latino"
        namstat(265) = "France Bleu Limousin"
        namstat(266) = "Cherie FM Lounge"
        namstat(267) = "Nostalgie"
        namstat(268) = "RTBF Francofolies"
        namstat(269) = "BRF 1"
        namstat(270) = "Radio 74"
        namstat(271) = "Radio Contact"
        namstat(272) = "BRF 2"
        namstat(273) = "Evasion FM"
        namstat(274) = "Mona FM"
        namstat(275) = "RTBF La Premiere"
        namstat(276) = "Beur FM"
        namstat(277) = "Cherie At Work"
        namstat(278) = "RTBF La Premiere Franco'Sphere"
        namstat(279) = "Direct FM"
        namstat(280) = "Jazz Radio"
        namstat(281) = "M2 CALIENTE"
        namstat(282) = "Top Music"
        namstat(283) = "NRJ"
        namstat(284) = "France Bleu Lorraine Nord"
        namstat(285) = "France Bleu Toulouse"
        namstat(286) = "Nostalgie La Story"
        namstat(287) = "Radio d'ici"
        namstat(288) = "Generations Rap US"
        namstat(289) = "Frequence eghezee"
        namstat(290) = "Radio Scoop"
        namstat(291) = "Swing FM"
        namstat(292) = "M2 CHILLOUT"
        namstat(293) = "M2 SUNSHINE"
        namstat(294) = "Magic Radio"
        namstat(295) = "Vibration 107.2"
        namstat(296) = "Radio Contact (Eupen)"
        namstat(297) = "Cristal FM"
        namstat(298) = "France Info"
        namstat(299) = "Delta FM Saint Omer 98.8"
        namstat(300) = "Radio Judaica"
        namstat(301) = "Delta FM Dunkerque 100.7"
        namstat(302) = "France Bleu Nord"
        namstat(303) = "NRJ French"
        namstat(304) = "RTBF Musiq 3"
        namstat(305) = "Cherie FM Frenchy"
        namstat(306) = "France Bleu Champagne"
        namstat(307) = "RTBF VivaCite"
        namstat(308) = "Phare FM Hits"
        namstat(309) = "Radio FG House Chic"
        namstat(310) = "Radio FG Dance"
        namstat(311) = "Radio Contact RnB"
        namstat(312) = "Fugi FM"
        namstat(313) = "NRJ Lounge"
        namstat(314) = "NRJ Lounge"
        namstat(315) = "Must FM"
        namstat(316) = "France Bleu Azur"
        namstat(317) = "Radio Neo"
        namstat(318) = "HotmixRadio Hits"
        namstat(319) = "Urban Hit"
        namstat(320) = "Ouest FM"
        namstat(321) = "Hit West"
        namstat(322) = "Wit FM"
        namstat(323) = "Toulouse FM"
        namstat(324) = "Phare FM Live"
        namstat(325) = "Generations Rap FR"
        namstat(326) = "Radio Occitania"
        namstat(327) = "Jazz Radio Soul Food Radio"
        namstat(328) = "Jazz Radio Groov’up Radio"
        namstat(329) = "Jazz Radio Happy Hour Radio"
        namstat(330) = "Radio Grenouille"
        namstat(331) = "Jazz Radio Stax & Motown"
        namstat(332) = "Radio Sunshine"
        namstat(333) = "RTBF Classic 21 Les Classiques"
        namstat(334) = "Jazz Radio Beatles Jazz"
        namstat(335) = "Activ Radio"
        namstat(336) = "France Bleu Bourgogne"
        namstat(337) = "Jazz Radio Jazz & Classique"
        namstat(338) = "Jazz Radio Jazz Latin"
        namstat(339) = "Jazz Radio Jazzy French"
        namstat(340) = "Vivre FM"
        namstat(341) = "Souvenirs FM"
        namstat(342) = "Autoroute INFO Sud"
        namstat(343) = "Radio U"
        namstat(344) = "Espace Dance 90"
        namstat(345) = "Lyon 1ere"
        namstat(346) = "Radio 8"
        namstat(347) = "Radio Nord Bretagne"
        namstat(348) = "RTBF Pure FM"
        namstat(349) = "France Bleu Armorique"
        namstat(350) = "MFM"
        namstat(351) = "R'Courcheval 93.2"
        namstat(352) = "NRJ Clubbin"
        namstat(353) = "Nostalgie Best of 60's"
        namstat(354) = "Nostalgie Best of 70's"
        namstat(355) = "Nostalgie Best of 80's"
        namstat(356) = "Cherie FM Acoustic"
        namstat(357) = "Helene FM"
        namstat(358) = "Phare FM"
        namstat(359) = "EFM"
        namstat(360) = "France Bleu Pays de Savoie"
        namstat(361) = "Radio Libertaire"
        namstat(362) = "RTBF VivaCite"
        namstat(363) = "Cherie FM Soft Rock"
        namstat(364) = "Alta Frequenza"
        namstat(365) = "HotmixRadio Rock"
        namstat(366) = "Espace Dance Floor"
        namstat(367) = "Radio Oxygene"
        namstat(368) = "Radio Maritima"
        namstat(369) = "Radio Bonheur"
        namstat(370) = "France Bleu Pays d’Auvergne"
        namstat(371) = "France Bleu Frequenza Mora"
        namstat(372) = "RTBFi"
        namstat(373) = "Radio Laser"
        namstat(374) = "Sweet FM"
        namstat(375) = "Alpes 1 Gap"
        namstat(376) = "France Bleu Bearn"
        namstat(377) = "Radio Atlantis"
        namstat(378) = "France Bleu Maine"
        namstat(379) = "Radio De La Mer"
        namstat(380) = "M2 80"
        namstat(381) = "M2 90"

        ' Each country is appended after " - " in the scroll text built below and is not read
        ' anywhere else.
        countstat(1) = "La France"
        countstat(2) = "La France"
        countstat(3) = "La France"
        countstat(4) = "La France"
        countstat(5) = "La France"
        countstat(6) = "La France"
        countstat(7) = "La France"
        countstat(8) = "La France"
        countstat(9) = "La France"
        countstat(10) = "Belgique"
        countstat(11) = "La France"
        countstat(12) = "La France"
        countstat(13) = "La France"
        countstat(14) = "La France"
        countstat(15) = "La France"
        countstat(16) = "La France"
        countstat(17) = "La France"
        countstat(18) = "Belgique"
        countstat(19) = "La France"
        countstat(20) = "La France"
        countstat(21) = "La France"
        countstat(22) = "La France"
        countstat(23) = "Belgique"
        countstat(24) = "La France"
        countstat(25) = "La France"
        countstat(26) = "La France"
        countstat(27) = "La France"
        countstat(28) = "La France"
        countstat(29) = "La France"
        countstat(30) = "La France"
        countstat(31) = "La France"
        countstat(32) = "La France"
        countstat(33) = "La France"
        countstat(34) = "La France"
        countstat(35) = "La France"
        countstat(36) = "La France"
        countstat(37) = "La France"
        countstat(38) = "La France"
        countstat(39) = "La France"
        countstat(40) = "La France"
        countstat(41) = "La France"
        countstat(42) = "Belgique"
        countstat(43) = "La France"
        countstat(44) = "La France"
        countstat(45) = "La France"
        countstat(46) = "La France"
        countstat(47) = "Belgique"
        countstat(48) = "La France"
        countstat(49) = "Belgique"
        countstat(50) = "La France"
        countstat(51) = "Belgique"
        countstat(52) = "La France"
        countstat(53) = "Belgique"
        countstat(54) = "La France"
        countstat(55) = "La France"
        countstat(56) = "La France"
        countstat(57) = "La France"
        countstat(58) = "Belgique"
        countstat(59) = "La France"
        countstat(60) = "La France"
        countstat(61) = "La France"
        countstat(62) = "Belgique"
        countstat(63) = "La France"
        countstat(64) = "La France"
        countstat(65) = "La France"
        countstat(66) = "La France"
        countstat(67) = "La France"
        countstat(68) = "Belgique"
        countstat(69) = "Belgique"
        countstat(70) = "Belgique"
        countstat(71) = "La France"
        countstat(72) = "Belgique"
        countstat(73) = "La France"
        countstat(74) = "La France"
        countstat(75) = "La France"
        countstat(76) = "La France"
        countstat(77) = "La France"
        countstat(78) = "La France"
        countstat(79) = "La France"
        countstat(80) = "La France"
        countstat(81) = "La France"
        countstat(82) = "La France"
        countstat(83) = "Belgique"
        countstat(84) = "La France"
        countstat(85) = "La France"
        countstat(86) = "La France"
        countstat(87) = "La France"
        countstat(88) = "La France"
        countstat(89) = "La France"
        countstat(90) = "La France"
        countstat(91) = "La France"
        countstat(92) = "Belgique"
        countstat(93) = "La France"
        countstat(94) = "Belgique"
        countstat(95) = "La France"
        countstat(96) = "La France"
        countstat(97) = "La France"
        countstat(98) = "La France"
        countstat(99) = "La France"
        countstat(100) = "La France"
        countstat(101) = "La France"
        countstat(102) = "La France"
        countstat(103) = "La France"
        countstat(104) = "La France"
        countstat(105) = "La France"
        countstat(106) = "La France"
        countstat(107) = "La France"
        countstat(108) = "La France"
        countstat(109) = "La France"
        countstat(110) = "La France"
        countstat(111) = "La France"
        countstat(112) = "La France"
        countstat(113) = "Belgique"
        countstat(114) = "La France"
        countstat(115) = "La France"
        countstat(116) = "La France"
        countstat(117) = "La France"
        countstat(118) = "La France"
        countstat(119) = "La France"
        countstat(120) = "La France"
        countstat(121) = "Belgique"
        countstat(122) = "La France"
        countstat(123) = "Belgique"
        countstat(124) = "La France"
        countstat(125) = "La France"
        countstat(126) = "La France"
        countstat(127) = "La France"
        countstat(128) = "Belgique"
        countstat(129) = "La France"
        countstat(130) = "Belgique"
        countstat(131) = "Belgique"
        countstat(132) = "La France"
        countstat(133) = "Belgique"
        countstat(134) = "La France"
        countstat(135) = "La France"
        countstat(136) = "La France"
        countstat(137) = "La France"
        countstat(138) = "La France"
        countstat(139) = "La France"
        countstat(140) = "La France"
        countstat(141) = "La France"
        countstat(142) = "La France"
        countstat(143) = "Belgique"
        countstat(144) = "Belgique"
        countstat(145) = "La France"
        countstat(146) = "La France"
        countstat(147) = "La France"
        countstat(148) = "La France"
        countstat(149) = "La France"
        countstat(150) = "La France"
        countstat(151) = "La France"
        countstat(152) = "La France"
        countstat(153) = "La France"
        countstat(154) = "Belgique"
        countstat(155) = "La France"
        countstat(156) = "La France"
        countstat(157) = "La France"
        countstat(158) = "La France"
        countstat(159) = "La France"
        countstat(160) = "La France"
        countstat(161) = "La France"
        countstat(162) = "La France"
        countstat(163) = "La France"
        countstat(164) = "La France"
        countstat(165) = "La France"
        countstat(166) = "La France"
        countstat(167) = "La France"
        countstat(168) = "La France"
        countstat(169) = "La France"
        countstat(170) = "La France"
        countstat(171) = "La France"
        countstat(172) = "La France"
        countstat(173) = "La France"
        countstat(174) = "La France"
        countstat(175) = "La France"
        countstat(176) = "La France"
        countstat(177) = "La France"
        countstat(178) = "La France"
        countstat(179) = "La France"
        countstat(180) = "La France"
        countstat(181) = "La France"
        countstat(182) = "La France"
        countstat(183) = "La France"
        countstat(184) = "La France"
        countstat(185) = "La France"
        countstat(186) = "La France"
        countstat(187) = "La France"
        countstat(188) = "La France"
        countstat(189) = "La France"
        countstat(190) = "La France"
        countstat(191) = "La France"
        countstat(192) = "La France"
        countstat(193) = "La France"
        countstat(194) = "La France"
        countstat(195) = "La France"
        countstat(196) = "Belgique"
        countstat(197) = "La France"
        countstat(198) = "La France"
        countstat(199) = "La France"
        countstat(200) = "La France"
        countstat(201) = "La France"
        countstat(202) = "La France"
        countstat(203) = "La France"
        countstat(204) = "Belgique"
        countstat(205) = "La France"
        countstat(206) = "La France"
        countstat(207) = "Belgique"
        countstat(208) = "La France"
        countstat(209) = "La France"
        countstat(210) = "Belgique"
        countstat(211) = "La France"
        countstat(212) = "La France"
        countstat(213) = "La France"
        countstat(214) = "La France"
        countstat(215) = "La France"
        countstat(216) = "La France"
        countstat(217) = "La France"
        countstat(218) = "La France"
        countstat(219) = "La France"
        countstat(220) = "La France"
        countstat(221) = "La France"
        countstat(222) = "La France"
        countstat(223) = "La France"
        countstat(224) = "La France"
        countstat(225) = "La France"
        countstat(226) = "La France"
        countstat(227) = "La France"
        countstat(228) = "La France"
        countstat(229) = "La France"
        countstat(230) = "La France"
        countstat(231) = "La France"
        countstat(232) = "La France"
        countstat(233) = "La France"
        countstat(234) = "La France"
        countstat(235) = "La France"
        countstat(236) = "La France"
        countstat(237) = "La France"
        countstat(238) = "La France"
        countstat(239) = "La France"
        countstat(240) = "La France"
        countstat(241) = "La France"
        countstat(242) = "La France"
        countstat(243) = "La France"
        countstat(244) = "La France"
        countstat(245) = "La France"
        countstat(246) = "Belgique"
        countstat(247) = "La France"
        countstat(248) = "La France"
        countstat(249) = "La France"
        countstat(250) = "La France"
        countstat(251) = "La France"
        countstat(252) = "La France"
        countstat(253) = "La France"
        countstat(254) = "La France"
        countstat(255) = "La France"
        countstat(256) = "La France"
        countstat(257) = "La France"
        countstat(258) = "La France"
        countstat(259) = "La France"
        countstat(260) = "La France"
        countstat(261) = "La France"
        countstat(262) = "La France"
        countstat(263) = "Belgique"
        countstat(264) = "La France"
        countstat(265) = "La France"
        countstat(266) = "La France"
        countstat(267) = "Belgique"
        countstat(268) = "Belgique"
        countstat(269) = "Belgique"
        countstat(270) = "La France"
        countstat(271) = "Belgique"
        countstat(272) = "Belgique"
        countstat(273) = "La France"
        countstat(274) = "La France"
        countstat(275) = "Belgique"
        countstat(276) = "La France"
        countstat(277) = "La France"
        countstat(278) = "Belgique"
        countstat(279) = "La France"
        countstat(280) = "La France"
        countstat(281) = "La France"
        countstat(282) = "La France"
        countstat(283) = "Belgique"
        countstat(284) = "La France"
        countstat(285) = "La France"
        countstat(286) = "Belgique"
        countstat(287) = "La France"
        countstat(288) = "La France"
        countstat(289) = "Belgique"
        countstat(290) = "La France"
        countstat(291) = "La France"
        countstat(292) = "La France"
        countstat(293) = "La France"
        countstat(294) = "La France"
        countstat(295) = "Belgique"
        countstat(296) = "Belgique"
        countstat(297) = "La France"
        countstat(298) = "La France"
        countstat(299) = "La France"
        countstat(300) = "La France"
        countstat(301) = "La France"
        countstat(302) = "La France"
        countstat(303) = "La France"
        countstat(304) = "Belgique"
        countstat(305) = "La France"
        countstat(306) = "La France"
        countstat(307) = "Belgique"
        countstat(308) = "La France"
        countstat(309) = "La France"
        countstat(310) = "La France"
        countstat(311) = "Belgique"
        countstat(312) = "La France"
        countstat(313) = "La France"
        countstat(314) = "La France"
        countstat(315) = "Belgique"
        countstat(316) = "La France"
        countstat(317) = "La France"
        countstat(318) = "La France"
        countstat(319) = "La France"
        countstat(320) = "La France"
        countstat(321) = "La France"
        countstat(322) = "La France"
        countstat(323) = "La France"
        countstat(324) = "La France"
        countstat(325) = "La France"
        countstat(326) = "La France"
        countstat(327) = "La France"
        countstat(328) = "La France"
        countstat(329) = "La France"
        countstat(330) = "La France"
        countstat(331) = "La France"
        countstat(332) = "Belgique"
        countstat(333) = "Belgique"
        countstat(334) = "La France"
        countstat(335) = "La France"
        countstat(336) = "La France"
        countstat(337) = "La France"
        countstat(338) = "La France"
        countstat(339) = "La France"
        countstat(340) = "La France"
        countstat(341) = "La France"
        countstat(342) = "La France"
        countstat(343) = "La France"
        countstat(344) = "La France"
        countstat(345) = "La France"
        countstat(346) = "La France"
        countstat(347) = "La France"
        countstat(348) = "Belgique"
        countstat(349) = "La France"
        countstat(350) = "La France"
        countstat(351) = "La France"
        countstat(352) = "La France"
        countstat(353) = "La France"
        countstat(354) = "La France"
        countstat(355) = "La France"
        countstat(356) = "La France"
        countstat(357) = "La France"
        countstat(358) = "Belgique"
        countstat(359) = "La France"
        countstat(360) = "La France"
        countstat(361) = "La France"
        countstat(362) = "Belgique"
        countstat(363) = "La France"
        countstat(364) = "La France"
        countstat(365) = "La France"
        countstat(366) = "La France"
        countstat(367) = "La France"
        countstat(368) = "La France"
        countstat(369) = "La France"
        countstat(370) = "La France"
        countstat(371) = "La France"
        countstat(372) = "Belgique"
        countstat(373) = "La France"
        countstat(374) = "La France"
        countstat(375) = "La France"
        countstat(376) = "La France"
        countstat(377) = "La France"
        countstat(378) = "La France"
        countstat(379) = "La France"
        countstat(380) = "La France"
        countstat(381) = "La France"

        ' This runs once per load and changes namstat in place. Running it again would decorate
        ' names that are already decorated.
        For j = 1 To pocstat

            ' Each entry becomes one decorated copy, " -- (n) name - country". For station 1 that
            ' is " -- (1) Live9 - La France", 25 characters. The station number shown is the array
            ' index, so reordering the tables renumbers the display.
            namstat(j) = " -- (" & j & ") " & namstat(j) & " - " & countstat(j)
            ' This length is taken before the copies are appended. The wrap arithmetic in
            ' Timer1_Tick depends on it being the length of a single copy.
            lennam(j) = Len(namstat(j))

            ' Without this reset, each station's padding would begin with the copies built for the
            ' previous station.
            nam = ""
            ' This appends whole copies until about 100 extra characters are added, so the
            ' 30-character window always has text to scroll through. For a 25-character copy that
            ' is Int(100 / 25) = 4 copies, giving 25 + 100 + 4 = 129 characters. A decorated copy
            ' longer than 100 characters would get no extra copy.
            For i = 1 To Int(100 / Len(namstat(j)))
                ' At this point namstat(j) is still the single decorated copy, because the padded
                ' text is only assigned after the loop. Each appended piece is therefore exactly
                ' lennam(j) characters long.
                nam = nam & namstat(j)
            Next i
            ' The closing " -- " means the last window before the wrap ends the same way the
            ' window after the wrap begins.
            namstat(j) = namstat(j) & nam & " -- "

        Next j
        ' A station index of 0 (first run) or one outside the table, for example after pocstat was
        ' lowered, is replaced by a random station.
        If acstat > pocstat Or acstat < 1 Then
            ' Rnd returns a value in [0, 1), so this yields 1..pocstat. The check below is only a
            ' guard for the upper edge.
            acstat = Int(Rnd() * pocstat) + 1
            If acstat > pocstat Then
                acstat = pocstat
            End If
        End If
        ' This shows the first window of the name straight away instead of waiting for the first
        ' timer tick.
        Label1.Text = Mid(namstat(acstat), posun, disk)


        ' The position bar runs from 1 px for station 1 to 170 px for station 381. Station 190
        ' gives 1 + Int(32110 / 381) = 85.
        PictureBox2.Width = 1 + Int((169 * acstat) / pocstat) 'int len na cele cislo a neprekrocilo 169 teda sa to vzdy nezmestilo tak tu je int()


        ' Volume 0..100 maps to a 0..60 px bar, inside the 70 px maximum width of PictureBox1.
        ' Volume 50 gives 30 px.
        PictureBox1.Width = Int(rvol * 0.6)

        ' Setting URL starts the stream. The volume is applied just after, so the first moments
        ' play at the player's previous volume.
        AxWindowsMediaPlayer1.URL = staturl(acstat)
        ' This is the only place rvol reaches the player. From here on the volume buttons read and
        ' change settings.volume directly.
        AxWindowsMediaPlayer1.settings.volume = rvol
        ' Load and every button handler except Button14 call Focus on PictureBox1. Button13 calls
        ' it just before minimizing.
        PictureBox1.Focus()

    End Sub
    ''' <summary>
    ''' This steps to the next station and wraps from the last to the first. It also cancels store
    ''' mode, so a preset press afterwards recalls instead of storing.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        If inz = 1 Then
            inz = 0
            ' PictureBox3 is hidden at the same moment inz is cleared, so the indicator matches
            ' the mode.
            PictureBox3.Visible = False
        End If


        ' After load, acstat lies within 1..pocstat, so this gives at most pocstat + 1. At station
        ' 381 it becomes 382, and the check below turns it into 1.
        acstat = acstat + 1
        If acstat > pocstat Then
            acstat = 1
        End If
        ' The settings file is saved only every fifth step or volume press, so up to four changes
        ' are lost if the process ends without closing the form.
        mem = mem + 1
        ' mem is shared by the two step handlers and the two volume handlers, so any mix of five
        ' such presses triggers the save, for example three steps and two volume changes. The
        ' preset buttons do not touch mem.
        If mem >= 5 Then
            mem = 0
            ' The file is written before acstat's player is switched, but acstat already holds the
            ' new index, so the saved station is the one about to play.
            Using wri = New IO.StreamWriter("wrscon.txt")
                ' The 11 preset slots go first, medex(1) to medex(11), in the order Form1_Load
                ' reads them back.
                For a = 1 To 11
                    wri.WriteLine(medex(a))
                Next a
                wri.WriteLine(acstat)
                ' The volume saved is the player's current setting, which this handler does not
                ' change.
                wri.WriteLine(AxWindowsMediaPlayer1.settings.volume)
            End Using
        End If
        ' The scroll restarts at the beginning because the new name has a different length and
        ' repetition.
        posun = 1
        ' With posun at 1 this shows the first 30 characters of the new scroll text at once. The
        ' next tick shows the same window again and only then advances.
        Label1.Text = Mid(namstat(acstat), posun, disk)


        ' Wrapping from 381 to 1 shrinks the bar from 170 px to 1 px. Station 2 also gives 1 +
        ' Int(338 / 381) = 1 px.
        PictureBox2.Width = 1 + Int((169 * acstat) / pocstat)

        ' Assigning a new URL switches the player to that stream. On a fifth press, the file has
        ' already been written above.
        AxWindowsMediaPlayer1.URL = staturl(acstat)
        PictureBox1.Focus()
    End Sub

    ''' <summary>
    ''' This steps to the previous station and wraps from the first to the last. The rest matches
    ''' Button16.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        If inz = 1 Then
            inz = 0
            PictureBox3.Visible = False
        End If
        ' At station 1 this yields 0, and the check below moves it to pocstat, station 381.
        acstat = acstat - 1
        If acstat < 1 Then
            acstat = pocstat
        End If
        mem = mem + 1
        ' This is the same counter that the next handler and the two volume handlers advance.
        If mem >= 5 Then
            mem = 0
            Using wri = New IO.StreamWriter("wrscon.txt")
                For a = 1 To 11
                    wri.WriteLine(medex(a))
                Next a
                ' The index written is the one already stepped back, the station about to play.
                wri.WriteLine(acstat)
                wri.WriteLine(AxWindowsMediaPlayer1.settings.volume)
            End Using
        End If
        posun = 1
        Label1.Text = Mid(namstat(acstat), posun, disk)


        ' Wrapping back from station 1 to 381 gives the full 1 + Int(64389 / 381) = 170 px bar.
        PictureBox2.Width = 1 + Int((169 * acstat) / pocstat)

        AxWindowsMediaPlayer1.URL = staturl(acstat)
        PictureBox1.Focus()
    End Sub

    ''' <summary>
    ''' Volume up by 5 steps, sharing the fifth-press save counter with the station buttons.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        If inz = 1 Then
            inz = 0
            PictureBox3.Visible = False
        End If
        ' This press counts toward the same five-press save as the station steps.
        mem = mem + 1
        If mem >= 5 Then
            mem = 0
            ' The save runs before the change below, so the file holds the volume from before this
            ' press. The close handlers write the final value.
            Using wri = New IO.StreamWriter("wrscon.txt")
                For a = 1 To 11
                    wri.WriteLine(medex(a))
                Next a
                wri.WriteLine(acstat)
                wri.WriteLine(AxWindowsMediaPlayer1.settings.volume)
            End Using
        End If
        ' Volume 50 becomes 55 here, and the next line draws Int(55 * 0.6) = 33 px.
        AxWindowsMediaPlayer1.settings.volume = AxWindowsMediaPlayer1.settings.volume + 5
        ' The bar is sized from the player's setting read back, not from the requested value.
        PictureBox1.Width = Int(AxWindowsMediaPlayer1.settings.volume * 0.6)

        PictureBox1.Focus()
    End Sub


    ''' <summary>
    ''' Volume down by 5. Otherwise the same as Button18.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        If inz = 1 Then
            inz = 0
            PictureBox3.Visible = False
        End If
        mem = mem + 1
        If mem >= 5 Then
            mem = 0
            Using wri = New IO.StreamWriter("wrscon.txt")
                For a = 1 To 11
                    wri.WriteLine(medex(a))
                Next a
                wri.WriteLine(acstat)
                wri.WriteLine(AxWindowsMediaPlayer1.settings.volume)
            End Using
        End If
        ' From volume 5 this asks for 0, and the bar then becomes Int(0 * 0.6) = 0 px wide.
        AxWindowsMediaPlayer1.settings.volume = AxWindowsMediaPlayer1.settings.volume - 5
        PictureBox1.Width = Int(AxWindowsMediaPlayer1.settings.volume * 0.6)
        PictureBox1.Focus()
    End Sub

    ''' <summary>
    ''' Preset 1. In store mode it saves the current station into slot 1 without changing what
    ''' plays; otherwise it recalls slot 1 if that slot holds a valid index.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Store mode takes priority: the press stores and does not also recall, whatever the slot
        ' held before.
        If inz = 1 Then
            ' Storing overwrites the slot. The same station may sit in several slots.
            medex(1) = acstat
            ' One press stores into one slot and ends store mode, so storing into a second slot
            ' needs Button12 again.
            inz = 0
            PictureBox3.Visible = False
        Else
            ' Empty (0) or out-of-range slots, including bad values read from the file, do
            ' nothing, and the current station keeps playing.
            If medex(1) >= 1 And medex(1) <= pocstat Then

                ' The slot value is copied into acstat, so later next and previous presses
                ' continue from the recalled station.
                acstat = medex(1)
                posun = 1
                Label1.Text = Mid(namstat(acstat), posun, disk)


                PictureBox2.Width = 1 + Int((169 * acstat) / pocstat)

                ' Only the recall branch reaches the player. Storing leaves the current stream,
                ' label and bar as they were.
                AxWindowsMediaPlayer1.URL = staturl(acstat)
            End If
        End If
        ' Unlike stepping, every preset press saves at once, whether it stored, recalled or did
        ' nothing.
        Using wri = New IO.StreamWriter("wrscon.txt")
            ' The file gets the new slot value or the recalled station straight away. mem is
            ' neither advanced nor reset, so a pending periodic save still arrives on its own
            ' count.
            For a = 1 To 11
                wri.WriteLine(medex(a))
            Next a
            wri.WriteLine(acstat)
            wri.WriteLine(AxWindowsMediaPlayer1.settings.volume)
        End Using
        PictureBox1.Focus()
    End Sub

    ''' <summary>
    ''' Preset 2. Same rules as Button1, for slot 2.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Slot 2 takes acstat, which after load lies within 1..pocstat. A slot stored here
        ' therefore passes the recall check below as long as pocstat is unchanged.
        If inz = 1 Then
            medex(2) = acstat
            inz = 0
            PictureBox3.Visible = False
        Else
            If medex(2) >= 1 And medex(2) <= pocstat Then

                acstat = medex(2)
                posun = 1
                Label1.Text = Mid(namstat(acstat), posun, disk)

                PictureBox2.Width = 1 + Int((169 * acstat) / pocstat)
                ' A slot that holds the station already playing still reaches this line, and the
                ' same URL is assigned again.
                AxWindowsMediaPlayer1.URL = staturl(acstat)
            End If
        End If
        ' This is the same 13-line rewrite every preset performs: medex(1) to medex(11), then the
        ' station, then the volume.
        Using wri = New IO.StreamWriter("wrscon.txt")
            For a = 1 To 11
                wri.WriteLine(medex(a))
            Next a
            wri.WriteLine(acstat)
            wri.WriteLine(AxWindowsMediaPlayer1.settings.volume)
        End Using
        PictureBox1.Focus()
    End Sub

    ''' <summary>
    ''' Preset 3. Same rules as Button1, for slot 3.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If inz = 1 Then
            medex(3) = acstat
            inz = 0
            PictureBox3.Visible = False
        Else

            ' A slot read from the file as 500, or as a negative number, fails this test. The
            ' press then changes nothing except rewriting the file.
            If medex(3) >= 1 And medex(3) <= pocstat Then

                acstat = medex(3)

                ' posun goes back to 1, so the window starts at the " -- (" that opens the
                ' recalled name.
                posun = 1
                Label1.Text = Mid(namstat(acstat), posun, disk)


                PictureBox2.Width = 1 + Int((169 * acstat) / pocstat)

                AxWindowsMediaPlayer1.URL = staturl(acstat)
            End If
        End If
        Using wri = New IO.StreamWriter("wrscon.txt")
            For a = 1 To 11
                wri.WriteLine(medex(a))
            Next a
            wri.WriteLine(acstat)
            wri.WriteLine(AxWindowsMediaPlayer1.settings.volume)
        End Using
        PictureBox1.Focus()
    End Sub

    ''' <summary>
    ''' Preset 4. Same rules as Button1, for slot 4.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If inz = 1 Then
            medex(4) = acstat
            inz = 0
            PictureBox3.Visible = False
        Else
            ' In VB, And evaluates both comparisons, which has no side effect here because both
            ' are plain comparisons.
            If medex(4) >= 1 And medex(4) <= pocstat Then


                acstat = medex(4)
                posun = 1
                Label1.Text = Mid(namstat(acstat), posun, disk)


                PictureBox2.Width = 1 + Int((169 * acstat) / pocstat)

                AxWindowsMediaPlayer1.URL = staturl(acstat)
            End If
        End If
        Using wri = New IO.StreamWriter("wrscon.txt")
            For a = 1 To 11
                wri.WriteLine(medex(a))
            Next a
            wri.WriteLine(acstat)
            wri.WriteLine(AxWindowsMediaPlayer1.settings.volume)
        End Using
        PictureBox1.Focus()
    End Sub

    ''' <summary>
    ''' Preset 5. Same rules as Button1, for slot 5.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If inz = 1 Then
            medex(5) = acstat
            inz = 0
            PictureBox3.Visible = False
        Else
            ' Slot 5 corresponds to the fifth of the 11 preset lines written below.
            If medex(5) >= 1 And medex(5) <= pocstat Then

                acstat = medex(5)
                posun = 1
                Label1.Text = Mid(namstat(acstat), posun, disk)


                PictureBox2.Width = 1 + Int((169 * acstat) / pocstat)

                AxWindowsMediaPlayer1.URL = staturl(acstat)
            End If
        End If
        Using wri = New IO.StreamWriter("wrscon.txt")
            For a = 1 To 11
                wri.WriteLine(medex(a))
            Next a
            wri.WriteLine(acstat)
            wri.WriteLine(AxWindowsMediaPlayer1.settings.volume)
        End Using
        PictureBox1.Focus()
    End Sub

    ''' <summary>
    ''' Preset 6. Same rules as Button1, for slot 6.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If inz = 1 Then
            medex(6) = acstat
            inz = 0
            PictureBox3.Visible = False
        Else
            If medex(6) >= 1 And medex(6) <= pocstat Then

                acstat = medex(6)
                posun = 1
                Label1.Text = Mid(namstat(acstat), posun, disk)


                ' A recalled station 100 gives 1 + Int(16900 / 381) = 45 px.
                PictureBox2.Width = 1 + Int((169 * acstat) / pocstat)

                AxWindowsMediaPlayer1.URL = staturl(acstat)
            End If
        End If
        Using wri = New IO.StreamWriter("wrscon.txt")
            For a = 1 To 11
                wri.WriteLine(medex(a))
            Next a
            wri.WriteLine(acstat)
            wri.WriteLine(AxWindowsMediaPlayer1.settings.volume)
        End Using
        PictureBox1.Focus()
    End Sub

    ''' <summary>
    ''' Preset 7. Same rules as Button1, for slot 7.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Storing copies the index, not the address, so slot 7 follows whatever station that index
        ' names in the tables.
        If inz = 1 Then
            medex(7) = acstat
            inz = 0
            PictureBox3.Visible = False
        Else
            If medex(7) >= 1 And medex(7) <= pocstat Then

                acstat = medex(7)


                posun = 1
                Label1.Text = Mid(namstat(acstat), posun, disk)


                PictureBox2.Width = 1 + Int((169 * acstat) / pocstat)

                AxWindowsMediaPlayer1.URL = staturl(acstat)
            End If
        End If
        Using wri = New IO.StreamWriter("wrscon.txt")
            For a = 1 To 11
                wri.WriteLine(medex(a))
            Next a
            wri.WriteLine(acstat)
            wri.WriteLine(AxWindowsMediaPlayer1.settings.volume)
        End Using
        PictureBox1.Focus()
    End Sub

    ''' <summary>
    ''' Preset 8. Same rules as Button1, for slot 8.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        If inz = 1 Then
            medex(8) = acstat
            inz = 0
            PictureBox3.Visible = False
        Else
            If medex(8) >= 1 And medex(8) <= pocstat Then

                acstat = medex(8)


                posun = 1
                Label1.Text = Mid(namstat(acstat), posun, disk)


                ' Station 381 in slot 8 gives 1 + Int(64389 / 381) = 170 px, the widest the bar
                ' gets.
                PictureBox2.Width = 1 + Int((169 * acstat) / pocstat)

                AxWindowsMediaPlayer1.URL = staturl(acstat)
            End If
        End If
        Using wri = New IO.StreamWriter("wrscon.txt")
            For a = 1 To 11
                wri.WriteLine(medex(a))
            Next a
            wri.WriteLine(acstat)
            wri.WriteLine(AxWindowsMediaPlayer1.settings.volume)
        End Using
        PictureBox1.Focus()
    End Sub

    ''' <summary>
    ''' Preset 9. Same rules as Button1, for slot 9.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        If inz = 1 Then
            medex(9) = acstat
            inz = 0
            PictureBox3.Visible = False
        Else
            ' A slot value of 0, the first-run default, fails this test and leaves the current
            ' station playing.
            If medex(9) >= 1 And medex(9) <= pocstat Then

                acstat = medex(9)


                posun = 1
                Label1.Text = Mid(namstat(acstat), posun, disk)


                PictureBox2.Width = 1 + Int((169 * acstat) / pocstat)

                AxWindowsMediaPlayer1.URL = staturl(acstat)
            End If
        End If
        Using wri = New IO.StreamWriter("wrscon.txt")
            For a = 1 To 11
                wri.WriteLine(medex(a))
            Next a
            wri.WriteLine(acstat)
            wri.WriteLine(AxWindowsMediaPlayer1.settings.volume)
        End Using
        PictureBox1.Focus()
    End Sub

    ''' <summary>
    ''' Preset 10. Same rules as Button1, for slot 10.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        If inz = 1 Then
            medex(10) = acstat
            inz = 0
            PictureBox3.Visible = False
        Else
            ' Presets are positional in the file, so slot 10 is read from and written to the tenth
            ' line.
            If medex(10) >= 1 And medex(10) <= pocstat Then

                acstat = medex(10)
                posun = 1
                Label1.Text = Mid(namstat(acstat), posun, disk)


                PictureBox2.Width = 1 + Int((169 * acstat) / pocstat)

                AxWindowsMediaPlayer1.URL = staturl(acstat)
            End If
        End If
        Using wri = New IO.StreamWriter("wrscon.txt")
            For a = 1 To 11
                wri.WriteLine(medex(a))
            Next a
            wri.WriteLine(acstat)
            wri.WriteLine(AxWindowsMediaPlayer1.settings.volume)
        End Using
        PictureBox1.Focus()
    End Sub

    ''' <summary>
    ''' Preset 11. Same rules as Button1, for slot 11.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        If inz = 1 Then
            medex(11) = acstat
            inz = 0
            PictureBox3.Visible = False
        Else
            ' Slot 11 is the last preset line. The line after it in the file is the station index.
            If medex(11) >= 1 And medex(11) <= pocstat Then
                acstat = medex(11)
                posun = 1
                Label1.Text = Mid(namstat(acstat), posun, disk)


                PictureBox2.Width = 1 + Int((169 * acstat) / pocstat)

                AxWindowsMediaPlayer1.URL = staturl(acstat)
            End If
        End If
        Using wri = New IO.StreamWriter("wrscon.txt")
            For a = 1 To 11
                wri.WriteLine(medex(a))
            Next a
            wri.WriteLine(acstat)
            wri.WriteLine(AxWindowsMediaPlayer1.settings.volume)
        End Using
        PictureBox1.Focus()
    End Sub

    ''' <summary>
    ''' This toggles store mode, and PictureBox3 is its indicator. Pressing it again leaves store
    ''' mode without saving anything.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click

        ' inz is only ever set to 0 or 1, so this works as a plain toggle.
        If inz = 0 Then
            inz = 1
            ' The indicator stays visible while a store is pending.
            PictureBox3.Visible = True
        Else
            inz = 0
            PictureBox3.Visible = False
        End If
        PictureBox1.Focus()

    End Sub

    ''' <summary>
    ''' This minimizes the window. While minimized, the timer copies the scrolling name into the
    ''' title.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        ' Minimizing cancels a pending store, as the other non-preset buttons do.
        If inz = 1 Then
            inz = 0
            PictureBox3.Visible = False
        End If
        PictureBox1.Focus()
        ' From the next tick on, Timer1_Tick copies the scrolling window into the title for as
        ' long as the window stays minimized.
        Me.WindowState = FormWindowState.Minimized

    End Sub

    ''' <summary>
    ''' End stops the program at once, so the settings are written here first rather than relying on
    ''' the FormClosed handler.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        ' The StreamWriter replaces the whole file, so all 13 lines must be written every time.
        Using wri = New IO.StreamWriter("wrscon.txt")
            ' The Using block closes the file before End executes, so all 13 lines are on disk
            ' when the process stops.
            For a = 1 To 11
                wri.WriteLine(medex(a))
            Next a
            wri.WriteLine(acstat)
            wri.WriteLine(AxWindowsMediaPlayer1.settings.volume)
        End Using
        End
    End Sub

    ''' <summary>
    ''' This covers closing by the window's own close box. It uses the same 13-line layout as the
    ''' other writers.
    ''' </summary>
    Private Sub Form1_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' This write runs on every close that raises FormClosed. The station and volume therefore
        ' reach the file even when mem never got to 5 during the session.
        Using wri = New IO.StreamWriter("wrscon.txt")
            For a = 1 To 11
                wri.WriteLine(medex(a))
            Next a
            wri.WriteLine(acstat)
            wri.WriteLine(AxWindowsMediaPlayer1.settings.volume)
        End Using
    End Sub

    ''' <summary>
    ''' This runs every 250 ms. It updates the clock, the date and the scrolling station name, and
    ''' advances the scroll.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Both locals are rebuilt on every tick, so the date label changes on the first tick after
        ' midnight.
        Dim dayName As String
        ' A DayOfWeek value converts to its integer, 0 for Sunday through 6 for Saturday, and the
        ' Case labels compare against the same enum values.
        Dim dayNumber As Integer

        ' TimeOfDay carries no date part, so converting it to text shows only the time.
        Label2.Text = TimeOfDay
        ' This shows the window at the current posun, then moves posun on for the next tick.
        Label1.Text = Mid(namstat(acstat), posun, disk)
        ' While minimized the title scrolls with the name; otherwise the saved title is put back
        ' on every tick.
        If Me.WindowState = FormWindowState.Minimized Then
            ' The title then shows exactly the window Label1 just received, so both scroll
            ' together.
            Me.Text = Label1.Text
        End If
        If Me.WindowState <> FormWindowState.Minimized Then
            ' Restoring the window therefore puts the designer title back within one tick.
            Me.Text = namap
        End If

        ' posun moves one character each tick, so with the 250 ms timer the name scrolls four
        ' characters a second.
        posun = posun + 1
        ' This wraps the scroll before the 30-character window would run past the end of the
        ' padded name. With a 25-character name the padded string is 129 long, so this fires when
        ' posun reaches 100.
        If posun + disk > Len(namstat(acstat)) Then
            ' For a 40-character copy the padded text is 40 + 80 + 4 = 124 long. The wrap fires at
            ' posun 95, wholeCopies is Int(30 / 40) = 0, and posun becomes 0 + 40 - 30 + 4 + 1 =
            ' 15. Position 95 sits at the same place in the third copy as 15 does in the first, so
            ' the window shows the same characters.
            Dim wholeCopies As Integer
            ' wholeCopies is how many whole decorated copies fit in one window. It is 1 when the copy
            ' is shorter than disk (for example Int(30 / 25)) and 0 when the copy is longer.
            wholeCopies = Int(disk / lennam(acstat)) 'poce celych opakuvani retazca v label
            ' For the 25-character example this gives 1*25 + 25 - 30 + 4 + 1 = 25. The window at
            ' 25 holds the characters the window at 100 would, one on from the window at 99 that
            ' was just shown, because the copies repeat every 25 characters and each copy starts
            ' with " -- ". The scroll therefore carries on without a visible jump.
            posun = wholeCopies * lennam(acstat) + lennam(acstat) - disk + 4 + 1 ' 4 su pozicie do ktorych sa vzdy vsunie koniec a potom zasec prikaz na pustenie prvej posun =1
        End If
        ' DayOfWeek covers all seven days, so Case Else only sets an empty prefix.
        dayNumber = DateTime.Today.DayOfWeek
        Select Case dayNumber
            Case DayOfWeek.Monday
                ' Each abbreviation ends with a space that separates it from the date in Label3.
                dayName = "LUN "
            Case DayOfWeek.Tuesday
                dayName = "MAR "
            Case DayOfWeek.Wednesday
                dayName = "MER "
            Case DayOfWeek.Thursday
                dayName = "JEU "
            Case DayOfWeek.Friday
                dayName = "VEN "
            Case DayOfWeek.Saturday
                dayName = "SAM "
            Case DayOfWeek.Sunday
                dayName = "DIM "

            Case Else
                dayName = ""
        End Select

        ' DateTime.Today has a midnight time, so VB string conversion shows just the date,
        ' formatted by the current culture, after the French day abbreviation.
        Label3.Text = dayName & DateTime.Today
    End Sub
End Class
