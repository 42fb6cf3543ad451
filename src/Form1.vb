Imports System.Drawing 'Voláme knihovně System.drawing
Imports System.IO 'Voláme knihovně input output
''' <summary>
''' Main window. It plays staturl(acstat) through the hidden media player, scrolls namstat(acstat)
''' in Label1, shows clock and weekday, and keeps favourites, station and volume in wrscon.txt. All
''' station tables are 1-based, and index 0 is never filled.
''' </summary>
Public Class Form1
    Dim Station As String
    ''' <summary>
    ''' Index i of staturl, namstat and countstat describes the same station, so the three tables
    ''' must stay aligned.
    ''' </summary>
    Dim staturl(1000) As String
    ''' <summary>
    ''' Filled with bare names further down, then rewritten once in Form1_Load into the repeated
    ''' scroll text. Every later reader (the step and favourite buttons and Timer1_Tick) therefore
    ''' sees the long display string and cuts a window out of it with Mid, never the plain name.
    ''' </summary>
    Dim namstat(1000) As String
    ''' <summary>
    ''' Read only by the scroll builder in Form1_Load, which appends the entry after " - " in each
    ''' station unit. Nothing reads it after start-up, but its indexes must still match the other
    ''' two tables whenever stations are added or moved.
    ''' </summary>
    Dim countstat(1000) As String
    ''' <summary>
    ''' Length of one display unit per station, set in Form1_Load and used by the scroll wrap.
    ''' </summary>
    Dim lennam(1000) As Integer
    ''' <summary>
    ''' Number of stations in the tables.
    ''' </summary>
    Dim pocstat As Integer
    ''' <summary>
    ''' Current station, kept in 1 to pocstat once Form1_Load has run.
    ''' </summary>
    Dim acstat As Integer
    ''' <summary>
    ''' Counts step and volume clicks between saves.
    ''' </summary>
    Dim mem As Integer
    ''' <summary>
    ''' 1 while the next favourite button stores the current station, 0 while it recalls.
    ''' PictureBox3 is visible exactly while it is 1.
    ''' </summary>
    Dim inz As Integer
    ''' <summary>
    ''' Slots 1 to 11 hold favourite station numbers for Button1 to Button11; 0 means an empty slot.
    ''' </summary>
    Dim medex(50) As Integer
    ''' <summary>
    ''' Start volume, from the file or 50. After start-up the player's own value is read back
    ''' instead.
    ''' </summary>
    Dim rvol As Integer
    ''' <summary>
    ''' Scratch buffer, used only while building the repeated text in Form1_Load.
    ''' </summary>
    Dim nam As String
    ''' <summary>
    ''' 1-based start of the visible part of the scroll text, because Mid counts from 1.
    ''' </summary>
    Dim posun As Integer
    ''' <summary>
    ''' Width of the visible part in characters.
    ''' </summary>
    Dim disk As Integer
    ''' <summary>
    ''' Window title as set in the designer.
    ''' </summary>
    Dim namap As String
    ''' <summary>
    ''' Sets up all shared state in one pass, and the order matters. Defaults come first, then the
    ''' settings file, which may replace acstat, rvol and the favourite slots. Then come the three
    ''' tables and the scroll texts built from them. Only after that come the range check on acstat,
    ''' the first label window, both bars and the player. The range check must come before any table
    ''' is indexed with acstat, because a value from the file can be 0 or larger than pocstat.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Highest filled index of the station tables. Stepping, wrapping, the random pick, the bar
        ' width and the favourite check all use it. It must stay at or below 1000, the upper bound
        ' of those arrays.
        pocstat = 545 ' tady se upravuje pocet stanic
        ' 0 means no station yet; unless the file gives a valid number, the range check picks a
        ' random one.
        acstat = 0 ' tady se nastavuje vychozi stanice
        ' Used only when no saved volume is read.
        rvol = 50
        ' Recall mode at start, so the first favourite press tunes to its stored station. Store
        ' mode is entered only through Button12. It is left after one store, by pressing Button12
        ' again, or by any step, volume or minimise click.
        inz = 0
        ' Every fifth step or volume click writes the settings file.
        mem = 0 ' Promena na urceni novych konfiguraci
        ' Mid raises an error for a start below 1, so posun must never reach 0. Every reset in
        ' this class sets it to 1, and the wrap in Timer1_Tick sets it to at least 6.
        posun = 1 ' nastaveni vychozi hodnoty pro posunovani vypisu
        ' Also enters the wrap formula in Timer1_Tick; it must stay at or below 100 for the wrap
        ' to land inside the text.
        disk = 30  ' nastaveni poctu zobrazovanych znaku najednou
        ' Seeds Rnd from the system timer, so the random start station differs between runs.
        Randomize() ' pro zajisteni nahodneho chodu vyberu pri spusteni
        ' Kept so Timer1_Tick can restore the title after showing the scrolling name while
        ' minimised.
        namap = Me.Text 'ulozeni nazvu aplikace
        ' If creating or reading the file fails, execution jumps to label 10, so the station
        ' tables are still filled. Values read before the failure are kept, and the rest keep the
        ' defaults set above.
        On Error GoTo 10 'ochrana proti chybe
        ' wrscon.txt holds 13 lines: favourite slots 1 to 11, the current station, then the
        ' volume. Every save in this class writes that order, and this read expects it. The
        ' relative path resolves against the current working directory.
        If File.Exists("wrscon.txt") = False Then 'pokud nexistoval soubor s temi cisly pouzij to pod if
            ' On first start all slots are written as 0 (empty) and the station line as 0, which
            ' the range check below turns into a random station. rvol keeps 50 because the file is
            ' not read on this path.
            Using sw1 As StreamWriter = New StreamWriter("wrscon.txt") 'muzeme psat
                Dim ifd As Integer
                For ifd = 1 To 11
                    sw1.WriteLine(0)
                Next ifd
                ' acstat is still 0 here, so the next start also reads 0 and picks a random
                ' station again, unless a later save in this run writes the station actually
                ' playing.
                sw1.WriteLine(acstat)
                ' This is the player's volume before rvol is applied to it.
                sw1.WriteLine(AxWindowsMediaPlayer1.settings.volume)
            End Using 'zavreno
        Else
            ' Reads the first 13 lines in the order every writer uses; any line after the
            ' thirteenth is never looked at.
            Using sr1 As StreamReader = New StreamReader("wrscon.txt") 'mozno cist jedenkrat nezapomenout zavrit
                Dim ifd As Integer
                For ifd = 1 To 11
                    ' Val gives 0 for a non-numeric line, which leaves that slot empty. The
                    ' favourite buttons ignore numbers outside 1 to pocstat.
                    medex(ifd) = Val(sr1.ReadLine())
                Next ifd
                ' A station number outside 1 to pocstat, 0 included, is replaced by a random one
                ' further down.
                acstat = Val(sr1.ReadLine())
                ' Not range checked here; it goes straight to the volume bar width and the player
                ' volume.
                rvol = Val(sr1.ReadLine())
            End Using 'automaticke zavrani
        End If 'pokud existuje soubor s temi cisly pouzij to pod else
10:     staturl(1) = "http://rmnradio.powerstream.de:8022/"
        ' From here to index 545 each assignment is plain data, and the index is the station's
        ' identity. It is the number shown in brackets, the order used by the step buttons, and
        ' the value kept in favourite slots and in the settings file. Inserting or removing an
        ' entry shifts every later index, so saved favourites and the saved station would then
        ' point at different stations than before.
        staturl(2) = "http://mp3.radioherford.c.nmdn.net/ps-radioherford/livestream.mp3.m3u"
        staturl(3) = "http://streaming01.sr-online.de/unserding_2.m3u"
        staturl(4) = "http://www.listenlive.eu/kissfmde-electro.m3u"
        staturl(5) = "http://edge.live.mp3.mdn.newmedia.nacamar.net/ostseewellelive/livestream.mp3.m3u"
        staturl(6) = "http://srv01.radio7.fmstreams.de/stream1/livestream.mp3.m3u"
        staturl(7) = "http://webradio.antennevorarlberg.at/live.m3u"
        staturl(8) = "http://62.27.26.45:8000/ps-radiorur/livestream.mp3.m3u"
        staturl(9) = "http://live.radio-ton.de/live-na.m3u"
        staturl(10) = "http://scast.regenbogen.de/live.m3u"
        staturl(11) = "http://webradio.antennevorarlberg.at/hits.m3u"
        staturl(12) = "http://koelncampus.uni-koeln.de:8001/"
        staturl(13) = "http://radio-mainwelle.mwsc.tmt.de/"
        staturl(14) = "http://edge.live.mp3.mdn.newmedia.nacamar.net/ps-rocklandradio/livestream.mp3.m3u"
        staturl(15) = "http://streams.ffh.de/ffhchannels/mp3/hq80er.m3u"
        staturl(16) = "http://stream.radio-smile.de:8000/radio-smile.m3u"
        staturl(17) = "http://edge.live.mp3.mdn.newmedia.nacamar.net/ps-radiomuelheim/livestream.mp3.m3u"
        staturl(18) = "http://www.wdr.de/wdrlive/media/audioevent.m3u"
        staturl(19) = "http://radiator.nci.de:8000/high_q.m3u"
        staturl(20) = "http://www.wdr.de/wdrlive/media/wdr2_aachen.m3u"
        staturl(21) = "http://radio2day.ip-streaming.net/radio2day.m3u"
        staturl(22) = "http://edge.live.mp3.mdn.newmedia.nacamar.net/ps-radioduisburg/livestream.mp3.m3u"
        staturl(23) = "http://live.welle1.at:6128/"
        staturl(24) = "http://stream.105.ch:8000/105hitradio.m3u"
        staturl(25) = "http://149.5.240.33/WR-DE-WR51.m3u"
        staturl(26) = "http://live.welle1.at:7128/"
        staturl(27) = "http://stream.105.ch:8000/105classics.m3u"
        staturl(28) = "http://149.5.240.33/WR-DE-WR52.m3u"
        staturl(29) = "http://live.welle1.at:8128/"
        staturl(30) = "http://149.5.240.33/WR-DE-WR53.m3u"
        staturl(31) = "http://live.welle1.at:9128/"
        staturl(32) = "http://149.5.240.33/WR-DE-WR54.m3u"
        staturl(33) = "http://149.5.240.33/WR-DE-WR55.m3u"
        staturl(34) = "http://rpr1.fmstreams.de/stream2.m3u"
        staturl(35) = "http://webradio.rsa-radio.de/rsa.m3u"
        staturl(36) = "http://149.5.240.33/WR-DE-WR56.m3u"
        staturl(37) = "http://onair.krone.at/kronehit-clubland.mp3.m3u"
        staturl(38) = "http://149.5.240.33/WR-DE-WR57.m3u"
        staturl(39) = "http://broadcast.infomaniak.ch/energyinstore0-high.mp3.m3u"
        staturl(40) = "http://rs5.stream24.net:8000/stream.m3u"
        staturl(41) = "http://edge.live.mp3.mdn.newmedia.nacamar.net/ps-koelnhotmusic/livestream.mp3.m3u"
        staturl(42) = "http://mp3-live.swr.de/swrinfo_m.m3u"
        staturl(43) = "http://www.listenlive.eu/sport1.m3u"
        staturl(44) = "http://www.wdr.de/wdrlive/media/wdr2_siegen.m3u"
        staturl(45) = "http://www.ndr.de/resources/metadaten/audio/m3u/ndr1niedersachsen.m3u"
        staturl(46) = "http://schlager-high.rautemusik.fm/"
        staturl(47) = "http://stream.hoerradar.de/rsh128.m3u"
        staturl(48) = "http://radiostream.de/stream/36525.m3u"
        staturl(49) = "http://radiostream.de/stream/36165.m3u"
        staturl(50) = "http://62.27.26.45:8000/ps-radioberg/livestream.mp3.m3u"
        staturl(51) = "http://www.antenne.de/webradio/channels/hits-fuer-kids.m3u"
        staturl(52) = "http://stream.hoerradar.de/mp3-rsasachsen-128.m3u"
        staturl(53) = "http://stream.hoerradar.de/psr128.m3u"
        staturl(54) = "http://www.listenlive.eu/rs2-80er.m3u"
        staturl(55) = "http://webradio.radio-seefunk.de:8000/"
        staturl(56) = "http://www.listenlive.eu/rs2-90er.m3u"
        staturl(57) = "http://www.freequenns.at/stream.m3u"
        staturl(58) = "http://oriental-high.rautemusik.fm/"
        staturl(59) = "http://www.listenlive.eu/radius.m3u"
        staturl(60) = "http://62.27.26.45:8000/ps-radioerft/livestream.mp3.m3u"
        staturl(61) = "http://www.listenlive.eu/erfpop.m3u"
        staturl(62) = "http://edge.live.mp3.mdn.newmedia.nacamar.net/ps-radiobielefeld/livestream.mp3.m3u"
        staturl(63) = "http://radioerzgebirge.mp3.green.ch/"
        staturl(64) = "http://orfradio.liwest.at/liveHQ.m3u"
        staturl(65) = "http://edge.live.mp3.mdn.newmedia.nacamar.net/ps-dieneue_80er/livestream_hi.mp3.m3u"
        staturl(66) = "http://mfm1.webradiostreaming.de:8200/"
        staturl(67) = "http://server.schlagerhoelle.de:30842/"
        staturl(68) = "http://drumstep-high.rautemusik.fm/"
        staturl(69) = "http://heimatklangradio.zic-network.ch/heimatklang.mp3.m3u"
        staturl(70) = "http://live.radio-ton.de/live-mgh.m3u"
        staturl(71) = "http://gffstream.ic.llnwd.net/stream/gffstream_mp3_w50a.m3u"
        staturl(72) = "http://www.radiofm1.ch/streaming/fm1melody128.m3u"
        staturl(73) = "http://www.sputnik.de/m3u/club.hi.m3u"
        staturl(74) = "http://streamer.campusradio.at/campusradio.m3u"
        staturl(75) = "http://stream.105.ch:8000/rocknation.m3u"
        staturl(76) = "http://gffstream.ic.llnwd.net/stream/gffstream_mp3_w48a.m3u"
        staturl(77) = "http://streaming02.sr-online.de/sr1klassiker.m3u"
        staturl(78) = "http://live.radio-ton.de/live-owb.m3u"
        staturl(79) = "http://streaming02.sr-online.de/sr3oldiewelt.m3u"
        staturl(80) = "http://radiokaiseregg128k.ice.infomaniak.ch/playlists/stream128k.mp3.m3u"
        staturl(81) = "http://www.byte.fm/stream/bytefm.m3u"
        staturl(82) = "http://www.sputnik.de/m3u/rock.hi.m3u"
        staturl(83) = "http://www.sputnik.de/m3u/live.hi.m3u"
        staturl(84) = "http://edge.live.mp3.mdn.newmedia.nacamar.net/ps-radiosauerland/livestream.mp3.m3u"
        staturl(85) = "http://streams.ffh.de/ffhchannels/mp3/hqrock.m3u"
        staturl(86) = "http://www.jumpradio.de/static/webchannel/jump_live_channel_high.m3u"
        staturl(87) = "http://livestream.triquency.de:8000/live128.mp3.m3u"
        staturl(88) = "http://mp3.radio.ch/128k.m3u"
        staturl(89) = "http://www.listenlive.eu/saw-70er.m3u"
        staturl(90) = "http://www.listenlive.eu/saw-80er.m3u"
        staturl(91) = "http://www.listenlive.eu/saw-90er.m3u"
        staturl(92) = "http://streams.ffh.de/ffhchannels/mp3/hqtop40.m3u"
        staturl(93) = "http://89.207.144.68:8080/live.m3u"
        staturl(94) = "http://streams.ffh.de/ffhchannels/mp3/hqjazz.m3u"
        staturl(95) = "http://stream.srg-ssr.ch/rr/mp3_128.m3u"
        staturl(96) = "http://fc.macjingle.at:8000/"
        staturl(97) = "http://www.liferadio-tirol.at/popup/webradio/liferadio.m3u"
        staturl(98) = "http://www.wdr.de/wdrlive/media/wdr2_essen_duesseldorf.m3u"
        staturl(99) = "http://www.ndr.de/resources/metadaten/audio/m3u/ndrinfo.m3u"
        staturl(100) = "http://radio.cdn.deluxemusic.tv/deluxemusic.tv/gold.mp3.m3u"
        staturl(101) = "http://xgrid04.ruf.uni-freiburg.de:8000/"
        staturl(102) = "http://edge.live.mp3.mdn.newmedia.nacamar.net/ps-radiowuppertal/livestream.mp3.m3u"
        staturl(103) = "http://liferadio.liwest.at:8000/mia.m3u"
        staturl(104) = "http://www.jam.fm/streams/black-n-dance/jamfm.m3u"
        staturl(105) = "http://stream.hoerradar.de/nora128.m3u"
        staturl(106) = "http://radio.cdn.deluxemusic.tv/deluxemusic.tv/rock.mp3.m3u"
        staturl(107) = "http://metafiles.gl-systemhaus.de/hr/youfm_2.m3u"
        staturl(108) = "http://www.dradio.de/streaming/dradiowissen.m3u"
        staturl(109) = "http://edge.live.mp3.mdn.newmedia.nacamar.net/ps-radiotrausnitz/livestream.mp3.m3u"
        staturl(110) = "http://live.radioct.de:8008/"
        staturl(111) = "http://metafiles.gl-systemhaus.de/wdr/channel_einslive.m3u"
        staturl(112) = "http://streams.harmonyfm.de/harmonyfm/mp3/hqlivestream.m3u"
        staturl(113) = "http://stream.srg-ssr.ch/regi_be_fr_vs/mp3_128.m3u"
        ' Not every entry names a playlist file: this one ends in neither an extension nor a
        ' slash, and several others end in a bare port and slash. Each string goes to the player
        ' unchanged, with no check of its form.
        staturl(114) = "http://dms-cl-023.skypro-media.net/radiocanal3de-128"
        staturl(115) = "http://mp3-live.swr.de/swr2raka01_m.m3u"
        staturl(116) = "http://www.listenlive.eu/rs2-kids.m3u"
        staturl(117) = "http://techhouse-high.rautemusik.fm/"
        staturl(118) = "http://62.27.47.15:8000/ps-radiokoeln/livestream.mp3.m3u"
        staturl(119) = "http://charthits-high.rautemusik.fm/"
        staturl(120) = "http://stream.hoerradar.de/lwtmp3.m3u"
        staturl(121) = "http://stream.antenne.com/antenne-nds-hb/mp3-128/listenlive-eu/stream.m3u"
        staturl(122) = "http://www.listenlive.eu/absolut.m3u"
        staturl(123) = "http://www.antenne.de/webradio/channels/info.m3u"
        staturl(124) = "http://www.distler-tontechnik.de/Radio-Z-Live.m3u"
        staturl(125) = "http://www.sputnik.de/m3u/black.hi.m3u"
        staturl(126) = "http://edge.live.mp3.mdn.newmedia.nacamar.net/ps-dieneue_rock/livestream_hi.mp3.m3u"
        staturl(127) = "http://www.radiox.de/files/radiox.m3u"
        staturl(128) = "http://webradio.antennevorarlberg.at/oldies.m3u"
        staturl(129) = "http://streamserver.smartcast.de:8004/"
        staturl(130) = "http://s9.pop-stream.de:9700/"
        staturl(131) = "http://s7.pop-stream.de:7830/"
        staturl(132) = "http://gffstream.ic.llnwd.net/stream/gffstream_gffwdr1a.m3u"
        staturl(133) = "http://webradio.antennevorarlberg.at/lounge.m3u"
        staturl(134) = "http://www.rockantenne.de/webradio/channels/heavy-metal.m3u"
        staturl(135) = "http://www.cartwall.at:7200/"
        staturl(136) = "http://www.cartwall.at:7210/"
        staturl(137) = "http://ga-stream01.ga-bonn.de/live128.m3u"
        staturl(138) = "http://www.cartwall.at:7320/"
        ' Playlist types are mixed. Most entries end in .m3u, this one and a few others in .asx,
        ' and one further down in .pls. The code hands them all to the player's URL property
        ' alike.
        staturl(139) = "http://www.toxic.fm/streaming/live/toxicfmLivestream128.asx"
        staturl(140) = "http://edge.live.mp3.mdn.newmedia.nacamar.net/ps-radioeuskirchen/livestream.mp3.m3u"
        staturl(141) = "http://www.listenlive.eu/saw-rock.m3u"
        staturl(142) = "http://edge.live.mp3.mdn.newmedia.nacamar.net/ps-chari/livestream.mp3.m3u"
        staturl(143) = "http://82.197.165.150/"
        staturl(144) = "http://212.77.178.166/"
        staturl(145) = "http://www.antenne.de/webradio/channels/top-40.m3u"
        staturl(146) = "http://stream.srg-ssr.ch/rsj/mp3_128.m3u"
        staturl(147) = "http://www.radioharmonie.at/stream/mp3stream.m3u"
        staturl(148) = "http://stream.srg-ssr.ch/rsp/mp3_128.m3u"
        staturl(149) = "http://metafiles.gl-systemhaus.de/hr/hrinfo_2.m3u"
        staturl(150) = "http://radio.cdn.deluxemusic.tv/deluxemusic.tv/disco.mp3.m3u"
        staturl(151) = "http://217.151.152.243/stream11.m3u"
        staturl(152) = "http://217.151.152.243/stream13.m3u"
        staturl(153) = "http://217.151.152.243/stream14.m3u"
        staturl(154) = "http://live.lora924.de:8000/loramp3.mp3.m3u"
        staturl(155) = "http://217.151.152.243/stream15.m3u"
        staturl(156) = "http://217.151.152.243/stream17.m3u"
        staturl(157) = "http://www.listenlive.eu/rockland.m3u"
        staturl(158) = "http://www.dradio.de/streaming/dlf.m3u"
        staturl(159) = "http://www.listenlive.eu/berliner.m3u"
        staturl(160) = "http://www.listenlive.eu/kissfmde.m3u"
        staturl(161) = "http://liferadio.liwest.at:8000/xmas.m3u"
        staturl(162) = "http://realserver3.hdm-stuttgart.de:8080/horads.m3u"
        staturl(163) = "http://www.rockantenne.de/webradio/channels/alternative.m3u"
        staturl(164) = "http://stream.srg-ssr.ch/drs1/mp3_128.m3u"
        staturl(165) = "http://s12.pop-stream.de:12090/"
        staturl(166) = "http://stream.srg-ssr.ch/drs2/mp3_128.m3u"
        staturl(167) = "http://stream.srg-ssr.ch/drs3/mp3_128.m3u"
        staturl(168) = "http://www.listenlive.eu/rs2-relax.m3u"
        staturl(169) = "http://www.wdr.de/wdrlive/media/wdr2_dortmund.m3u"
        staturl(170) = "http://icecast.radio24.ch/radio24pop.m3u"
        staturl(171) = "http://avw.mdr.de/livestreams/mdr1_radio_sachsen_live_128.m3u"
        staturl(172) = "http://www.jumpradio.de/static/webchannel/jump_inthemix_channel_128.m3u"
        staturl(173) = "http://www.wdr.de/wdrlive/media/wdr2_muenster.m3u"
        staturl(174) = "http://www.listenlive.eu/kissfmde-freshbeats.m3u"
        staturl(175) = "http://87.230.91.7:443/"
        staturl(176) = "http://87.230.91.7:443/"
        staturl(177) = "http://broadcast.infomaniak.ch/energysoundtrack-high.mp3.m3u"
        staturl(178) = "http://stream.antenne.com/antenne-nds-80er/mp3-128/listenlive-eu/stream.m3u"
        staturl(179) = "http://energybasel.ice.infomaniak.ch/energybasel-high.mp3.m3u"
        staturl(180) = "http://broadcast.infomaniak.ch/tropic-high.mp3.m3u"
        staturl(181) = "http://www.vilradio.de/streams/vlc.m3u"
        ' Uses the mms scheme instead of http, as a few other entries do; the code treats it like
        ' any other string and does not look at the scheme.
        staturl(182) = "mms://media.webquake.com/gw"
        staturl(183) = "http://62.75.162.209:8000/galaxy.m3u"
        staturl(184) = "http://evans.hochschulradio.rwth-aachen.de:8000/hoeren/high.m3u"
        staturl(185) = "http://edge.live.mp3.mdn.newmedia.nacamar.net/klassikradioopera128/livestream.mp3.m3u"
        staturl(186) = "http://edge.live.mp3.mdn.newmedia.nacamar.net/ps-news894/livestream.mp3.m3u"
        staturl(187) = "http://radio32-stream.customer.solnet.ch:8100/radio32goldies.m3u"
        staturl(188) = "http://streams.ffh.de/ffhchannels/mp3/hqlounge.m3u"
        staturl(189) = "http://edge.live.mp3.mdn.newmedia.nacamar.net/klassikradiomovie128/livestream.mp3.m3u"
        staturl(190) = "http://www.wdr.de/wdrlive/media/wdr2_bielefeld.m3u"
        staturl(191) = "http://188.40.63.198:8000/stream.m3u"
        staturl(192) = "http://icecast.argovia.ch/argovia128.m3u"
        staturl(193) = "http://edge.live.mp3.mdn.newmedia.nacamar.net/ps-radio21/livestream.mp3.m3u"
        staturl(194) = "http://icerobl.srv.co.at/plsfiles/robl/robl_hi.m3u"
        staturl(195) = "http://stream.radiorst.de:8000/rst128k.m3u"
        staturl(196) = "http://stream.radiowmw.de:8000/wmw128k.m3u"
        staturl(197) = "http://www.antenne.de/webradio/channels/classic-rock-live.m3u"
        staturl(198) = "http://www.listenlive.eu/saw-party.m3u"
        staturl(199) = "http://edge.live.mp3.mdn.newmedia.nacamar.net/ps-gongwb/livestream.mp3.m3u"
        staturl(200) = "http://host6.cartwall.at:9500/"
        staturl(201) = "http://radio.cdn.deluxemusic.tv/deluxemusic.tv/dinner.mp3.m3u"
        staturl(202) = "http://195.190.137.104:8000/deluxemusic.tv/radio_web/mp3.m3u"
        staturl(203) = "http://streaming01.sr-online.de/sr1_2.m3u"
        staturl(204) = "mms://stream.green.ch/rottu"
        staturl(205) = "http://streaming01.sr-online.de/sr2_2.m3u"
        staturl(206) = "http://asx.skypro.ch/radio/internet-128/grischa.asx"
        staturl(207) = "http://stream.hoerradar.de/deltaradio-grunge128.m3u"
        staturl(208) = "http://streaming01.sr-online.de/sr3_2.m3u"
        staturl(209) = "http://asx.skypro.ch/radio/internet-128/fm1-sued.asx"
        staturl(210) = "http://www.galaxyansbach.de:8000/live.m3u"
        staturl(211) = "http://radio.cdn.deluxemusic.tv/deluxemusic.tv/lounge.mp3.m3u"
        staturl(212) = "http://www.inparty-fm.de:8002/"
        staturl(213) = "http://server3.digital-webstream.de:7945/"
        staturl(214) = "http://streams.br-online.de/b5plus_2.m3u"
        staturl(215) = "http://host5.cartwall.at:8888/"
        staturl(216) = "http://icecast.radio24.ch/radio24rock.m3u"
        staturl(217) = "http://www.listenlive.eu/radiotop40.m3u"
        staturl(218) = "http://www.ndr.de/resources/metadaten/audio/m3u/ndrkultur.m3u"
        staturl(219) = "http://avw.mdr.de/livestreams/mdr_info_live_128.m3u"
        staturl(220) = "http://www.fritz.de/live.m3u"
        staturl(221) = "http://www.wdr.de/wdrlive/media/wdr2.m3u"
        staturl(222) = "http://www.wdr.de/wdrlive/media/wdr2_wuppertal.m3u"
        staturl(223) = "http://www.wdr.de/wdrlive/media/wdr3.m3u"
        staturl(224) = "http://www.wdr.de/wdrlive/media/wdr4.m3u"
        staturl(225) = "http://www.wdr.de/wdrlive/media/wdr5.m3u"
        staturl(226) = "http://stream.rabe.ch:8000/livestream/rabe-mid.mp3.m3u"
        staturl(227) = "http://webradio.gong971.de:8000/"
        staturl(228) = "http://stream.antenne.com/antenne-nds-top40/mp3-128/listenlive-eu/stream.m3u"
        staturl(229) = "http://www.listenlive.eu/radiobern1.m3u"
        staturl(230) = "http://streaming02.sr-online.de/sr3schlagerwelt.m3u"
        staturl(231) = "http://server1.webradiostreaming.de:2640/"
        staturl(232) = "http://mp3.radio.ch/radiozuerisee128k.m3u"
        staturl(233) = "http://stream.radioaktiv.org:8233/HiFi.m3u"
        staturl(234) = "http://mp3.radiohochstift.c.nmdn.net/ps-radiohochstift/livestream.mp3.m3u"
        staturl(235) = "http://212.48.110.70:8030/"
        staturl(236) = "http://server1.webradiostreaming.de:2814/"
        staturl(237) = "http://212.48.110.70:8040/"
        staturl(238) = "http://212.48.110.70:8023/"
        staturl(239) = "http://streams.ffh.de/ffhchannels/mp3/hqdeutsch.m3u"
        staturl(240) = "http://edge.live.mp3.mdn.newmedia.nacamar.net/ps-radioemscherlippe/livestream.mp3.m3u"
        staturl(241) = "http://www.swissradio.ch/streams/6060.m3u"
        staturl(242) = "http://www.swissradio.ch/streams/6034.m3u"
        staturl(243) = "http://stream.105.ch:8000/rmc.m3u"
        staturl(244) = "http://www.swissradio.ch/streams/6054.m3u"
        staturl(245) = "http://edge.live.mp3.mdn.newmedia.nacamar.net/klassikradiolounge128/livestream.mp3.m3u"
        staturl(246) = "http://www.swissradio.ch/streams/6092.m3u"
        staturl(247) = "http://www.oldie-radio.de:8000/"
        staturl(248) = "http://stream.radio-rum.de:8000/rum.mp3.m3u"
        staturl(249) = "http://webradio.antennevorarlberg.at/partymix.m3u"
        staturl(250) = "http://tuner.radiopaloma.de/"
        staturl(251) = "http://94.126.18.195:8000/"
        staturl(252) = "http://streams.ffh.de/radioffh/mp3/hqlivestream.m3u"
        staturl(253) = "http://edge.live.mp3.mdn.newmedia.nacamar.net/ps-radioen/livestream.mp3.m3u"
        staturl(254) = "http://edge.live.mp3.mdn.newmedia.nacamar.net/ps-radiomg/livestream.mp3.m3u"
        staturl(255) = "http://webradio.radiof.de:8000/"
        staturl(256) = "http://www.sputnik.de/m3u/popkult.hi.m3u"
        staturl(257) = "http://stream.srg-ssr.ch/drsmw/mp3_128.m3u"
        staturl(258) = "http://streams.br-online.de/bayern1_2.m3u"
        staturl(259) = "http://streams.br-online.de/bayern2_2.m3u"
        staturl(260) = "http://srv04.bigstreams.de/bigfm-mp3-64.m3u"
        staturl(261) = "http://streams.br-online.de/bayern3_2.m3u"
        staturl(262) = "http://edge.live.mp3.mdn.newmedia.nacamar.net/ps-radiokw/livestream.mp3.m3u"
        staturl(263) = "http://www.lounge-radio.com/listen128.m3u"
        staturl(264) = "http://www.antenne.de/webradio/channels/oldies-but-goldies.m3u"
        staturl(265) = "http://www.rockantenne.de/webradio/rockantenne.m3u"
        staturl(266) = "http://stream.105.ch:8000/105fm.m3u"
        staturl(267) = "http://87.118.110.235:8000/"
        staturl(268) = "http://www.listenlive.eu/alpenwelle.m3u"
        staturl(269) = "http://onair.krone.at/kronehit-hd.mp3.m3u"
        staturl(270) = "http://edge.live.mp3.mdn.newmedia.nacamar.net/ps-egofm_128/livestream.mp3.m3u"
        staturl(271) = "http://tuner.classical102.com/"
        staturl(272) = "http://80.237.158.63/fantasy.mp3.m3u"
        staturl(273) = "http://onair.krone.at/kronehit-greatesthits.mp3.m3u"
        staturl(274) = "http://liferadio.liwest.at:8000/hitmix.m3u"
        staturl(275) = "http://81.169.129.219:8000/"
        staturl(276) = "http://asx.skypro.ch/radio/internet-128/radiotop.asx"
        staturl(277) = "http://www.listenlive.eu/thueringen.m3u"
        staturl(278) = "http://stream.antenne.com/antenne-nds-crock/mp3-128/listenlive-eu/stream.m3u"
        staturl(279) = "http://broadcast.infomaniak.ch/energy00s-high.mp3.m3u"
        staturl(280) = "http://www.ndr.de/resources/metadaten/audio/m3u/ndr1radiomv.m3u"
        staturl(281) = "http://broadcast.infomaniak.ch/nrjlatin-high.mp3.m3u"
        staturl(282) = "http://streams.ffh.de/ffhchannels/mp3/hqschlager.m3u"
        staturl(283) = "http://www.rockantenne.de/webradio/channels/classic-perlen.m3u"
        staturl(284) = "http://stream.srg-ssr.ch/rsc_de/mp3_128.m3u"
        staturl(285) = "http://194.232.200.145:8000/"
        staturl(286) = "http://194.232.200.146:8000/"
        staturl(287) = "http://mp3stream.sunshine.ch/"
        staturl(288) = "http://metafiles.gl-systemhaus.de/hr/youfm_club.m3u"
        staturl(289) = "http://stream-02.zic-network.ch:8000/neo1.m3u"
        staturl(290) = "http://dd11422.kasserver.com:8010/"
        staturl(291) = "http://fra.radiostream.de:37540/"
        staturl(292) = "http://132.252.179.253:8000/"
        staturl(293) = "http://www.sputnik.de/m3u/insomnia.hi.m3u"
        staturl(294) = "http://metafiles.gl-systemhaus.de/hr/youfm_rock.m3u"
        staturl(295) = "http://webradio.antennevorarlberg.at/lovesongs.m3u"
        staturl(296) = "http://stream.srg-ssr.ch/rsc_fr/mp3_128.m3u"
        staturl(297) = "http://stream.srg-ssr.ch/rsc_it/mp3_128.m3u"
        staturl(298) = "http://ber.radiostream.de:36889/"
        staturl(299) = "http://ber.radiostream.de:36889/"
        staturl(300) = "http://streams.planetradio.de/planetradio/mp3/hqlivestream.m3u"
        staturl(301) = "http://dd28838.kasserver.com:8004/"
        staturl(302) = "http://asx.skypro.ch/radio/internet-128/engiadina.asx"
        staturl(303) = "http://edge.live.mp3.mdn.newmedia.nacamar.net/ps-radiorsg/livestream.mp3.m3u"
        staturl(304) = "http://liferadio.liwest.at:8000/special.m3u"
        staturl(305) = "http://edge.live.mp3.mdn.newmedia.nacamar.net/ps-ramasuri/livestream.mp3.m3u"
        staturl(306) = "http://edge.live.mp3.mdn.newmedia.nacamar.net/ps-inthemix/livestream.mp3.m3u"
        staturl(307) = "http://edge.live.mp3.mdn.newmedia.nacamar.net/ps-inthemix/livestream.mp3.m3u"
        staturl(308) = "http://webradio.antennevorarlberg.at/blackbeats.m3u"
        staturl(309) = "http://radio-charivari.de/external/Streams/Stream_Charivari.m3u"
        staturl(310) = "http://bcb-high.rautemusik.fm/"
        staturl(311) = "http://avw.mdr.de/livestreams/mdr_figaro_folk_128.m3u"
        staturl(312) = "http://icebwso.srv.co.at/plsfiles_bwbgl/bwbgl_hi.m3u"
        staturl(313) = "http://streams.ffh.de/ffhchannels/mp3/hqhits4kids.m3u"
        staturl(314) = "http://avw.mdr.de/livestreams/mdr_figaro_live_128.m3u"
        staturl(315) = "http://jam-high.rautemusik.fm/"
        staturl(316) = "http://onair.krone.at/kronehit-yam.mp3.m3u"
        staturl(317) = "http://www.okerwelle.de/webradio/live.m3u"
        staturl(318) = "http://streaming.dokom21.de:8000/radio-mk.m3u"
        staturl(319) = "http://edge.live.mp3.mdn.newmedia.nacamar.net/radiogalaxy/livestream.mp3.m3u"
        staturl(320) = "http://dms-cl-021.skypro-media.net/radiox-128"
        staturl(321) = "http://metafiles.gl-systemhaus.de/hr/youfm_black.m3u"
        staturl(322) = "http://stream.antenne.com/antenne-nds-oldies/mp3-128/listenlive-eu/stream.m3u"
        staturl(323) = "http://icecast.argovia.ch/argovialove.m3u"
        staturl(324) = "http://www.antenne.de/webradio/channels/chillout.m3u"
        staturl(325) = "http://icecast.argovia.ch/argovianews.m3u"
        staturl(326) = "http://streams.ffh.de/ffhchannels/mp3/hqeurodance.m3u"
        staturl(327) = "http://avw.mdr.de/livestreams/mdr1_radio_thueringen_live_128.m3u"
        staturl(328) = "http://hub.fueralle.org/coloradio160mp3.m3u"
        staturl(329) = "http://mp3.89.0rtl.de/"
        staturl(330) = "http://ndrstream.ic.llnwd.net/stream/ndrstream_ndrinfo_spezial_hi_mp3.m3u"
        staturl(331) = "http://broadcast.infomaniak.ch/energymix-high.mp3.m3u"
        staturl(332) = "http://www.radiobremen.de/stream/live/bremenvier.m3u"
        staturl(333) = "http://studio.njoyradio.at:8000/"
        staturl(334) = "http://www.listenlive.eu/saw-schlager.m3u"
        staturl(335) = "http://62.75.162.209:8000/primavera.m3u"
        staturl(336) = "http://www.listenlive.eu/kissfmde-rnb.m3u"
        staturl(337) = "http://mp3.radiolippe.c.nmdn.net/ps-radiolippe/livestream.mp3.m3u"
        staturl(338) = "http://www.antennebrandenburg.de/live.m3u"
        staturl(339) = "http://62.27.47.15:8000/ps-rt1nordschwaben/livestream.mp3.m3u"
        staturl(340) = "http://62.27.47.15:8000/ps-rt1nordschwaben/livestream.mp3.m3u"
        staturl(341) = "http://streamintern.orange.or.at/live3.m3u"
        staturl(342) = "http://radio32-stream.customer.solnet.ch:8000/radio32.m3u"
        staturl(343) = "http://stream01.arabella.vss.kapper.net:8000/"
        staturl(344) = "http://stream02.arabella.vss.kapper.net:8000/"
        ' The only entry that ends in .pls; like all the others it is assigned to the player's URL
        ' as it stands.
        staturl(345) = "http://admin2.321stream.de/tunein.php/kd185/playlist.pls"
        staturl(346) = "http://stream03.arabella.vss.kapper.net:8000/"
        staturl(347) = "http://stream04.arabella.vss.kapper.net:8000/"
        staturl(348) = "http://stream05.arabella.vss.kapper.net:8000/"
        staturl(349) = "http://stream06.arabella.vss.kapper.net:8000/"
        staturl(350) = "http://streams.br-online.de/b5aktuell_2.m3u"
        staturl(351) = "http://edge.live.mp3.mdn.newmedia.nacamar.net/ps-antennenr/livestream.mp3.m3u"
        staturl(352) = "http://metafiles.gl-systemhaus.de/wdr/channel_einslivediggi.m3u"
        staturl(353) = "http://stream.105.ch:8000/105dope.m3u"
        staturl(354) = "http://edge.live.mp3.mdn.newmedia.nacamar.net/ps-radiovest/livestream.mp3.m3u"
        staturl(355) = "http://stream.105.ch:8000/105rock.m3u"
        staturl(356) = "http://62.27.26.45:8000/ps-radiowestfalica/livestream.mp3.m3u"
        staturl(357) = "http://www.antenne.de/webradio/antenne.m3u"
        staturl(358) = "http://asx.skypro.ch/radio/internet-128/radioeviva.asx"
        staturl(359) = "http://stream.105.ch:8000/105love.m3u"
        staturl(360) = "mms://dms-cl-022.skypro-media.net/basilisk-128"
        staturl(361) = "http://62.27.26.45:8000/ps-radiooberhausen/livestream.mp3.m3u"
        staturl(362) = "http://mp3.oldie95.c.nmdn.net/oldie95/livestream80.mp3.m3u"
        staturl(363) = "http://main-high.rautemusik.fm/"
        staturl(364) = "http://club-high.rautemusik.fm/"
        staturl(365) = "http://webradio.antennevorarlberg.at/classicrock.m3u"
        staturl(366) = "http://onair.krone.at/kronehit-love.mp3.m3u"
        staturl(367) = "http://avw.mdr.de/livestreams/mdr_klassik_live_128.m3u"
        staturl(368) = "http://www.listenlive.eu/absolutrelax.m3u"
        staturl(369) = "http://rock-high.rautemusik.fm/"
        staturl(370) = "http://62.27.26.45:8000/ps-radioguetersloh/livestream.mp3.m3u"
        staturl(371) = "http://stream.srg-ssr.ch/drs4news/mp3_128.m3u"
        staturl(372) = "http://62.27.26.45:8000/ps-radioleverkusen/livestream.mp3.m3u"
        staturl(373) = "http://broadcast.infomaniak.ch/energygirl-high.mp3.m3u"
        staturl(374) = "http://shoutcast.argovia.ch:8090/"
        staturl(375) = "http://broadcast.infomaniak.ch/energyrock-high.mp3.m3u"
        staturl(376) = "http://broadcast.infomaniak.ch/energylive-high.mp3.m3u"
        staturl(377) = "http://www.ndr.de/resources/metadaten/audio/m3u/ndr1wellenord.m3u"
        staturl(378) = "http://shoutcast.argovia.ch:8095/"
        staturl(379) = "http://www.listenlive.eu/pr.m3u"
        staturl(380) = "http://www.dradio.de/streaming/dkultur.m3u"
        staturl(381) = "http://www.sputnik.de/m3u/soundcheck.hi.m3u"
        staturl(382) = "http://edge.live.mp3.mdn.newmedia.nacamar.net/ps-dieneue_livesongs/livestream_hi.mp3.m3u"
        staturl(383) = "http://www.antenne.de/webradio/channels/lovesongs.m3u"
        staturl(384) = "http://mp3-live.swr.de/swr2_m.m3u"
        staturl(385) = "http://edge.live.mp3.mdn.newmedia.nacamar.net/ps-radiohagen/livestream.mp3.m3u"
        staturl(386) = "http://www.radiofm1.ch/streaming/fm1sg128.m3u"
        staturl(387) = "http://www.fantasy967.de/fileadmin/streamcodecs/dsl_stream.mp3.m3u"
        staturl(388) = "http://www.listenlive.eu/kissfmde-raps.m3u"
        staturl(389) = "http://www.listenlive.eu/saw-neuheiten.m3u"
        staturl(390) = "http://stream.srg-ssr.ch/regi_ost/mp3_128.m3u"
        staturl(391) = "http://streams.ffh.de/ffhchannels/mp3/hqsoundtrack.m3u"
        staturl(392) = "http://mp3.lifechannel.ch/LC128.m3u"
        staturl(393) = "http://stream.hoerradar.de/deltaradio128.m3u"
        staturl(394) = "http://edge.live.mp3.mdn.newmedia.nacamar.net/ps-neandertal/livestream.mp3.m3u"
        staturl(395) = "http://edge.live.mp3.mdn.newmedia.nacamar.net/ps-radioherne/livestream.mp3.m3u"
        staturl(396) = "http://radio-galaxy.mwsc.tmt.de/"
        staturl(397) = "http://edge.live.mp3.mdn.newmedia.nacamar.net/ps-radioessen/livestream.mp3.m3u"
        staturl(398) = "http://streams.br-online.de/br-klassik_2.m3u"
        staturl(399) = "http://radio.cdn.deluxemusic.tv/deluxemusic.tv/lounge_web/mp3.m3u"
        staturl(400) = "http://www.listenlive.eu/rs2.m3u"
        staturl(401) = "http://onair.krone.at/kronehit-dance.mp3.m3u"
        staturl(402) = "http://edge.live.mp3.mdn.newmedia.nacamar.net/ps-antennedus/livestream.mp3.m3u"
        staturl(403) = "http://antenne1.fmstreams.de/stream1/livestream.mp3.m3u"
        staturl(404) = "http://www.inforadio.de/live.m3u"
        staturl(405) = "http://www.radioeins.de/live.m3u"
        staturl(406) = "http://www.listenlive.eu/radioparadiso.m3u"
        staturl(407) = "http://mp3-live.swr3.de/swr3_m.m3u"
        staturl(408) = "http://stream.srg-ssr.ch/drsvirus/mp3_128.m3u"
        staturl(409) = "http://broadcast.infomaniak.ch/energydance-high.mp3.m3u"
        staturl(410) = "http://stream01.hoerradar.de/mp3-radiobob.m3u"
        staturl(411) = "http://gffstream.ic.llnwd.net/stream/gffstream_w20a.m3u"
        staturl(412) = "http://onair.krone.at/kronehit-fresh.mp3.m3u"
        staturl(413) = "http://streaming.tidenet.de:8000/tide-40.mp3.m3u"
        staturl(414) = "http://icecast.argovia.ch/argoviacomedy.m3u"
        staturl(415) = "http://metal-high.rautemusik.fm/"
        staturl(416) = "http://www.listenlive.eu/erf.m3u"
        staturl(417) = "http://liferadio.liwest.at:8000/liferadio2.m3u"
        staturl(418) = "http://onair.krone.at/kronehit-house.mp3.m3u"
        staturl(419) = "http://www.listenlive.eu/awn.m3u"
        staturl(420) = "http://webradio.antennevorarlberg.at/schlagerkult.m3u"
        staturl(421) = "http://www.sender-kw.de/stream/sender-kw.m3u"
        staturl(422) = "http://webradio.hitradion1.de:8000/"
        staturl(423) = "http://www.listenlive.eu/saw.m3u"
        staturl(424) = "http://www.antenne.de/webradio/channels/black-beatz.m3u"
        staturl(425) = "http://streamplus4.leonex.de:10406/"
        staturl(426) = "http://radiodresden.mp3.green.ch/"
        staturl(427) = "http://house-high.rautemusik.fm/"
        staturl(428) = "http://edge.live.mp3.mdn.newmedia.nacamar.net/ps-hitradiort1/livestream.mp3.m3u"
        staturl(429) = "http://edge.live.mp3.mdn.newmedia.nacamar.net/ps-hitradiort1/livestream.mp3.m3u"
        staturl(430) = "http://asx.skypro.ch/radio/internet-128/radiotoptwo.asx"
        staturl(431) = "http://mp3stream2.apasf.apa.at:8000/"
        staturl(432) = "http://mp3stream7.apasf.apa.at:8000/"
        staturl(433) = "http://mp3stream8.apasf.apa.at:8000/"
        staturl(434) = "http://stream.radiotell.ch/radiotell.mp3.m3u"
        staturl(435) = "http://stream.hoerradar.de/antennemv-mp3.m3u"
        staturl(436) = "http://mp3stream9.apasf.apa.at:8000/"
        staturl(437) = "http://www.ndr.de/resources/metadaten/audio/m3u/ndr2.m3u"
        staturl(438) = "http://www.s2.onlinestream.de:6640/"
        staturl(439) = "http://stream.rmnsoulstar.de:8010/"
        staturl(440) = "http://rs6.stream24.net/stream.m3u"
        staturl(441) = "http://streams.br-online.de/bayernplus_2.m3u"
        staturl(442) = "http://listen.radyoturk.de:2222/radyoturk.m3u"
        staturl(443) = "http://www.radiofm1.ch/streaming/fm1hot128.m3u"
        staturl(444) = "http://broadcast.infomaniak.ch/energyswiss-high.mp3.m3u"
        staturl(445) = "http://live.meine-neue-welle.de/dnw_128.mp3.m3u"
        staturl(446) = "http://streaming02.sr-online.de/sr1lounge.m3u"
        staturl(447) = "http://edge.live.mp3.mdn.newmedia.nacamar.net/ps-radiosiegen/livestream.mp3.m3u"
        staturl(448) = "http://edge.live.mp3.mdn.newmedia.nacamar.net/klassikradio128/livestream.mp3.m3u"
        staturl(449) = "http://edge.live.mp3.mdn.newmedia.nacamar.net/ps-radiobochum/livestream.mp3.m3u"
        staturl(450) = "http://edge.live.mp3.mdn.newmedia.nacamar.net/ps-charivariwb/livestream.mp3.m3u"
        staturl(451) = "http://mp3-live.dasding.de/dasdingraka01_m.m3u"
        staturl(452) = "http://87.237.169.123:8000/radiobeo.mp3.m3u"
        staturl(453) = "http://mp3-live.dasding.de/dasdingraka02_m.m3u"
        staturl(454) = "http://mp3-live.dasding.de/dasdingraka03_m.m3u"
        staturl(455) = "http://live-two.dmd2.ch:8080/radiogloria_lo.m3u"
        staturl(456) = "http://www.antenne.de/webradio/channels/das-schlager-karussell.m3u"
        staturl(457) = "http://login.streamplus.de/app.php/shoutcast/public/playlist/download/22469.m3u"
        staturl(458) = "http://onair.krone.at/kronehit-balkan.mp3.m3u"
        staturl(459) = "http://www.burn-fm.de/live_mp3.m3u"
        staturl(460) = "http://www.top-fm.de/stream/stream-top-fm.m3u"
        staturl(461) = "http://streamplus14.leonex.de:24954/"
        staturl(462) = "http://asx.skypro.ch/radio/internet-128/radiocentral.asx"
        staturl(463) = "mms://81.201.201.50/iischers"
        staturl(464) = "http://stream.hoerradar.de/deltaradio-alternative128.m3u"
        staturl(465) = "http://avw.mdr.de/livestreams/mdr_figaro_classic_128.m3u"
        staturl(466) = "http://stream.powerstream.de:30846/"
        staturl(467) = "http://www.radioblau.de/stream/radioblau.m3u"
        staturl(468) = "http://rs21.stream24.net/stream.m3u"
        staturl(469) = "http://www.antenne.de/webradio/channels/soundgarage.m3u"
        staturl(470) = "http://harder-high.rautemusik.fm/"
        staturl(471) = "http://live96.106acht.de/"
        staturl(472) = "http://onair.krone.at/kronehit-charts.mp3.m3u"
        staturl(473) = "http://onair.krone.at/kronehit-charts.mp3.m3u"
        staturl(474) = "http://onair.krone.at/kronehit-charts.mp3.m3u"
        staturl(475) = "http://live.radio-ton.de/live64.m3u"
        staturl(476) = "http://skyserver3.skydisc.net:9000/"
        staturl(477) = "http://stream01.arabella-at.vss.kapper.net:8000/"
        staturl(478) = "http://trance-high.rautemusik.fm/"
        staturl(479) = "http://stream.srg-ssr.ch/regi_bs_bl/mp3_128.m3u"
        staturl(480) = "http://stream08.arabella-at.vss.kapper.net:8000/"
        staturl(481) = "http://stream09.arabella-at.vss.kapper.net:8000/"
        staturl(482) = "http://www.jumpradio.de/static/webchannel/jump_rock_channel_128.m3u"
        staturl(483) = "http://mp3.radiohamburg.c.nmdn.net/radiohamburg/livestream192.mp3.m3u"
        staturl(484) = "http://stream.srg-ssr.ch/regi_ag_so/mp3_128.m3u"
        staturl(485) = "mms://dms-cl-022.skypro-media.net/radiomunot-128"
        staturl(486) = "http://lounge-high.rautemusik.fm/"
        staturl(487) = "http://webradio.charivari986.de:8000/"
        staturl(488) = "http://broadcast.infomaniak.ch/energylounge-high.mp3.m3u"
        staturl(489) = "http://streaming02.sr-online.de/sr2offbeat.m3u"
        staturl(490) = "http://metafiles.gl-systemhaus.de/hr/hr1_2.m3u"
        staturl(491) = "http://metafiles.gl-systemhaus.de/hr/hr2_2.m3u"
        staturl(492) = "http://metafiles.gl-systemhaus.de/hr/hr3_2.m3u"
        staturl(493) = "http://webradio.antennevorarlberg.at/80er.m3u"
        staturl(494) = "http://metafiles.gl-systemhaus.de/hr/hr4_2.m3u"
        staturl(495) = "http://www.ndr.de/resources/metadaten/audio/m3u/ndr903.m3u"
        staturl(496) = "http://webradio.antennevorarlberg.at/90er.m3u"
        staturl(497) = "http://www.radiofm1.ch/streaming/fm1gold128.m3u"
        staturl(498) = "http://stream.srg-ssr.ch/regi_zh_sh/mp3_128.m3u"
        staturl(499) = "http://62.27.26.45:8000/ps-wellenr/livestream.mp3.m3u"
        staturl(500) = "http://streams.ffh.de/ffhchannels/mp3/hqelectrobeatz.m3u"
        staturl(501) = "http://mp3-live.swr.de/swr1bw_m.m3u"
        staturl(502) = "http://stream.antennemuenster.de:8000/am128k.m3u"
        staturl(503) = "http://avw.mdr.de/livestreams/mdr1_radio_sachsen-anhalt_live_128.m3u"
        staturl(504) = "http://mp3-live.swr.de/swr4bw_m.m3u"
        staturl(505) = "http://radiochemnitz.mp3.green.ch/"
        staturl(506) = "http://www.ndr.de/resources/metadaten/audio/m3u/n-joy.m3u"
        staturl(507) = "http://mp3-live.swr.de/swr1rp_m.m3u"
        staturl(508) = "http://stream.radio8.de:8000/live.m3u"
        staturl(509) = "http://mp3-live.swr.de/swr4rp_m.m3u"
        staturl(510) = "http://freefm.lauschangriff.org/freefm128k.m3u"
        staturl(511) = "http://www.radioflora.de/stream/live192.mp3.m3u"
        staturl(512) = "http://streams.br-online.de/jugend-radio_2.m3u"
        staturl(513) = "http://stream.srg-ssr.ch/regi_zentr/mp3_128.m3u"
        staturl(514) = "http://www.radioberlin.de/live.m3u"
        staturl(515) = "http://stream.105.ch:8000/105djnight.m3u"
        staturl(516) = "http://www.antenne.de/webradio/channels/80er-kulthits.m3u"
        staturl(517) = "http://avw.mdr.de/livestreams/mdr_figaro_figarino_128.m3u"
        staturl(518) = "http://badenfm.ip-streaming.net:8006/badenfm.m3u"
        staturl(519) = "http://domradio-mp3-l.akacast.akamaistream.net/7/809/237368/v1/gnl.akacast.akamaistream.net/domradio-mp3-l.m3u"
        staturl(520) = "http://www.novaradio.de/stream.m3u"
        staturl(521) = "http://streaming.fueralle.org:8000/corax.mp3.m3u"
        staturl(522) = "http://stream.antenne.com/antenne-nds/mp3-128/listenlive-eu/stream.m3u"
        staturl(523) = "http://www.digital-webstream.de/stream/10885.m3u"
        staturl(524) = "http://4broadcast.de:8100/"
        staturl(525) = "http://217.151.151.91/live2.m3u"
        staturl(526) = "http://stream01.energy.at:8000/ibk.m3u"
        staturl(527) = "http://217.151.151.91/live3.m3u"
        staturl(528) = "http://4broadcast.de:8300/"
        staturl(529) = "http://217.151.151.91/live4.m3u"
        staturl(530) = "http://broadcast.infomaniak.ch/radiofreiburg-high.mp3.m3u"
        staturl(531) = "http://radio.cdn.deluxemusic.tv/deluxemusic.tv/80s.mp3.m3u"
        staturl(532) = "http://217.151.151.91/live6.m3u"
        staturl(533) = "http://217.151.151.91/live6.m3u"
        staturl(534) = "http://stream01.energy.at:8000/sbg.m3u"
        staturl(535) = "http://radiopilatus.bcast.infomaniak.ch/pilatus192.mp3.m3u"
        staturl(536) = "http://goldies-high.rautemusik.fm/"
        staturl(537) = "http://icecast.radio24.ch/radio24.m3u"
        staturl(538) = "http://stream01.energy.at:8000/vie.m3u"
        staturl(539) = "http://onair.krone.at/kronehit-vollgas.mp3.m3u"
        staturl(540) = "http://62.27.47.15:8000/ps-radiokoelnchillout/livestream.mp3.m3u"
        staturl(541) = "http://www.kulturradio.de/live.m3u"
        staturl(542) = "http://62.27.26.45:8000/ps-radiowaf/livestream.mp3.m3u"
        staturl(543) = "http://www.jumpradio.de/static/webchannel/jump_trend_channel_128.m3u"
        staturl(544) = "http://streaming.freies-radio.de:8000/listen.m3u"
        ' The last filled index, 545, equals pocstat set at the top of this method. Adding a
        ' station takes three steps: add a new line here and a name and country at the same index,
        ' and raise pocstat, while staying within the 1000 the arrays allow.
        staturl(545) = "http://stream.lohro.de:8000/lohro.m3u"

        ' Display names; index must match staturl.
        namstat(1) = "RMN Radio"
        ' Names are plain text. The scroll builder later adds the bracketed number in front and "
        ' - " plus the country after, so neither belongs in the name itself.
        namstat(2) = "Radio Herford"
        namstat(3) = "103.7 UnserDing"
        namstat(4) = "Kiss FM Electro"
        namstat(5) = "Ostseewelle Hit Radio"
        namstat(6) = "Radio 7"
        namstat(7) = "Antenne Vorarlberg"
        namstat(8) = "Radio Rur"
        namstat(9) = "Radio TON Neckar Alb"
        namstat(10) = "Radio Regenbogen"
        namstat(11) = "Antenne Vorarlberg Hits"
        namstat(12) = "Kolncampus"
        namstat(13) = "Radio Mainwelle"
        namstat(14) = "Rockland Radio"
        namstat(15) = "FFH Digital Die 80-er"
        namstat(16) = "Radio Smile"
        namstat(17) = "92.9 Radio Mulheim"
        namstat(18) = "WDR Event"
        namstat(19) = "Radio Gong 96,3"
        namstat(20) = "WDR 2 Aachen und Region"
        namstat(21) = "Radio 2Day"
        namstat(22) = "Radio Duisburg"
        namstat(23) = "Welle 1 Steyr 102,6"
        namstat(24) = "105 Hitradio"
        namstat(25) = "Energy Hamburg"
        namstat(26) = "Welle 1 Linz 91,8"
        namstat(27) = "105 Classics"
        namstat(28) = "Energy Berlin"
        namstat(29) = "Welle 1 Salzburg 102,6"
        namstat(30) = "Energy Stuttgart"
        namstat(31) = "Welle 1 Graz 104,6"
        namstat(32) = "Energy Nurnberg"
        namstat(33) = "Energy Munchen"
        ' Worked example of a short name: the unit " -- (34) ... - Deutschland" is 27 characters,
        ' and Int(100 / 27) = 3 copies are added. With the closing " -- " the text is 4 * 27 + 4 =
        ' 112 long. Since 27 is less than 30, por is 1 in Timer1_Tick, and posun 83 wraps to 27 +
        ' 27 - 30 + 5 = 29, exactly 54 = 2 * 27 earlier.
        namstat(34) = "RPR2"
        namstat(35) = "RSA 1"
        namstat(36) = "Energy Bremen"
        namstat(37) = "Kronehit Clubland"
        namstat(38) = "Energy Sachsen"
        namstat(39) = "Energy Coop Instore"
        namstat(40) = "Charivari Partyhitmix"
        namstat(41) = "Radio Koln Hot Music"
        namstat(42) = "SWRinfo"
        namstat(43) = "SPORT1.fm"
        namstat(44) = "WDR 2 Sudwestfalen"
        namstat(45) = "NDR 1 Niedersachsen"
        namstat(46) = "RauteMusik #Musik.Schlager"
        namstat(47) = "Radio Schleswig Holstein"
        namstat(48) = "multicult.fm"
        namstat(49) = "Offener Kanal Nordhausen"
        namstat(50) = "Radio Berg"
        namstat(51) = "Antenne Bayern Hits fur Kids"
        namstat(52) = "R.SA"
        namstat(53) = "Radio PSR"
        namstat(54) = "rs2 80s"
        namstat(55) = "Radio Seefunk"
        namstat(56) = "rs2 90s"
        namstat(57) = "Radio FREEQUENNS"
        namstat(58) = "RauteMusik #Musik.Oriental"
        namstat(59) = "Radius 106,6"
        namstat(60) = "Radio Erft"
        namstat(61) = "ERF Pop"
        namstat(62) = "Radio Bielefeld"
        namstat(63) = "Radio Erzgebirge"
        namstat(64) = "ORF Radio Oberosterreich"
        namstat(65) = "Die Neue 107,7 80er Radio"
        namstat(66) = "Metropol FM"
        namstat(67) = "Radio Schlagerparadies"
        namstat(68) = "RauteMusik #Musik.Drumstep"
        namstat(69) = "Radio Heimatklang"
        namstat(70) = "Radio TON Bad Mergentheim"
        namstat(71) = "Nordwestradio"
        namstat(72) = "FM1 Melody"
        namstat(73) = "MDR SPUTNIK Club Channel"
        namstat(74) = "Campus Radio"
        namstat(75) = "Rock Nation"
        namstat(76) = "Bremen Eins"
        namstat(77) = "SR 1 - Klassiker"
        namstat(78) = "Radio TON Ostwurttemberg"
        namstat(79) = "SR 3 - Oldiewelt"
        namstat(80) = "Radio Kaiseregg"
        namstat(81) = "Byte FM"
        namstat(82) = "MDR SPUTNIK Rock Channel"
        namstat(83) = "MDR SPUTNIK OnAir Channel"
        namstat(84) = "Radio Sauerland"
        namstat(85) = "FFH Digital Rock over Germany"
        namstat(86) = "MDR JUMP Livestream"
        namstat(87) = "Radio Triquency"
        namstat(88) = "Radio 1"
        namstat(89) = "Radio SAW 70er"
        namstat(90) = "Radio SAW 80er"
        namstat(91) = "Radio SAW 90er"
        namstat(92) = "FFH Digital Top 40"
        namstat(93) = "98.3 Superfly"
        namstat(94) = "FFH Digital Jazz"
        namstat(95) = "RTR Radio Rumantsch"
        namstat(96) = "macjingle Todays Best"
        namstat(97) = "Life Radio Tirol"
        namstat(98) = "WDR 2 Rhein und Ruhr"
        namstat(99) = "NDR Info"
        namstat(100) = "Deluxe Gold"
        namstat(101) = "echo-fm 88,4"
        namstat(102) = "Radio Wuppertal"
        namstat(103) = "Life Radio Made in Austria"
        namstat(104) = "Jam FM"
        namstat(105) = "Radio Nora"
        namstat(106) = "Deluxe Rock"
        namstat(107) = "YOU FM-Livestream"
        namstat(108) = "DRadio Wissen"
        namstat(109) = "Radio Trausnitz"
        namstat(110) = "CT das radio"
        namstat(111) = "WDR 1LIVE"
        namstat(112) = "Harmony FM"
        ' Worked example of a long name: its unit " -- (113) ... - Schweiz" is 53 characters, so
        ' Int(100 / 53) = 1 copy is added and the text is 2 * 53 + 4 = 110 long. In Timer1_Tick
        ' por = Int(30 / 53) = 0, and posun 81 wraps to 53 - 30 + 5 = 28, exactly one unit back.
        namstat(113) = "Radio SRF 1 Bern Freibourg Wallis"
        namstat(114) = "Canal 3"
        namstat(115) = "SWR2 Archivradio"
        namstat(116) = "rs2 Kids"
        namstat(117) = "RauteMusik #Musik.TechHouse"
        namstat(118) = "Radio Koln"
        namstat(119) = "RauteMusik #Musik.ChartHits"
        namstat(120) = "LandesWelle Thuringen"
        namstat(121) = "Antenne Niedersachsen Bremen"
        namstat(122) = "Absolut Radio"
        namstat(123) = "Antenne Bayern Info Digital"
        namstat(124) = "Radio Z"
        namstat(125) = "MDR SPUTNIK Black Channel"
        namstat(126) = "Die Neue 107,7"
        namstat(127) = "Radio X"
        namstat(128) = "Antenne Vorarlberg Oldies"
        namstat(129) = "Radio Hitwelle"
        namstat(130) = "Radio FDZ"
        namstat(131) = "RaSA"
        namstat(132) = "WDR Kiraka"
        namstat(133) = "Antenne Vorarlberg Lounge"
        namstat(134) = "Rock Antenne Heavy Metal"
        namstat(135) = "macjingle Heartbeat"
        namstat(136) = "macjingle Classic Hits"
        namstat(137) = "Radio Bonn/Rhein-Sieg"
        namstat(138) = "Unzmarkt-Frauenburg LIVE"
        namstat(139) = "Radio Toxic FM"
        namstat(140) = "Radio Euskirchen"
        namstat(141) = "Radio SAW Rock"
        namstat(142) = "Charivari Regensburg"
        namstat(143) = "Kanal K"
        namstat(144) = "Radio Heimatmelodie"
        namstat(145) = "Antenne Bayern Top 40"
        namstat(146) = "Radio Swiss Jazz"
        namstat(147) = "Radio Harmonie"
        namstat(148) = "Rasio Swiss Pop"
        namstat(149) = "hr-info"
        namstat(150) = "Deluxe Disco"
        namstat(151) = "RPR1"
        namstat(152) = "RPR1 Rock"
        namstat(153) = "RPR1 80er"
        namstat(154) = "LORA Munchen"
        namstat(155) = "RPR1 Top 40"
        namstat(156) = "RPR1 Lounge"
        namstat(157) = "Rockland Digital"
        namstat(158) = "Deutschlandfunk"
        namstat(159) = "Berliner Rundfunk"
        namstat(160) = "Kiss FM"
        namstat(161) = "Life Radio Christmas"
        namstat(162) = "horads 99.2 FM"
        namstat(163) = "Rock Antenne Alternative"
        namstat(164) = "Radio SRF 1"
        namstat(165) = "Radio Ko"
        namstat(166) = "Radio SRF 2 Kultur"
        namstat(167) = "Radio SRF 3"
        namstat(168) = "rs2 Relax"
        namstat(169) = "WDR 2 Ruhrgebiet"
        namstat(170) = "Radio 24 Pop"
        namstat(171) = "MDR 1 Radio Sachsen"
        namstat(172) = "MDR JUMP In The Mix Channel"
        namstat(173) = "WDR 2 Munsterland"
        namstat(174) = "Kiss FM Fresh Beats"
        namstat(175) = "Antenne Sylt"
        namstat(176) = "DasDing"
        namstat(177) = "Energy Soundtrack"
        namstat(178) = "Antenne Niedersachsen 80er"
        namstat(179) = "Energy Basel"
        namstat(180) = "Radio Tropic"
        namstat(181) = "Vil Radio"
        namstat(182) = "Radio Grun-Weiss"
        namstat(183) = "Radio Galaxy 91,6"
        namstat(184) = "Hochschulradio Aachen"
        namstat(185) = "Klassik Opera"
        namstat(186) = "NE-WS 89.4"
        namstat(187) = "Radio 32 Goldies"
        namstat(188) = "FFH Digital Lounge"
        namstat(189) = "Klassik Movie"
        namstat(190) = "WDR 2 Ostwestfalen-Lippe"
        namstat(191) = "Wuste Welle"
        namstat(192) = "Radio Argovia"
        namstat(193) = "Radio 21"
        namstat(194) = "Radio Oberland"
        namstat(195) = "Radio RST"
        namstat(196) = "Radio WMV"
        namstat(197) = "Antenne Bayern Classic Rock Live"
        namstat(198) = "Radio SAW Party"
        namstat(199) = "Radio Gong 106,9"
        namstat(200) = "KarntenLive"
        namstat(201) = "Deluxe Dinner & Bar Tunes"
        namstat(202) = "Deluxe Radio"
        namstat(203) = "SR 1 Europawelle"
        namstat(204) = "Radio Rottu Oberwallis"
        namstat(205) = "SR 2 KulturRadio"
        namstat(206) = "Radio Grischa"
        namstat(207) = "Delta Radio Grunge"
        namstat(208) = "SR 3 Saarlandwelle"
        namstat(209) = "FM1 Sud"
        namstat(210) = "Radio Galaxy 105,8"
        namstat(211) = "Deluxe Lounge"
        namstat(212) = "Radio Kiepenkerl"
        namstat(213) = "Radio Volksmusik"
        namstat(214) = "B5 Plus"
        namstat(215) = "Radio Uno"
        namstat(216) = "Radio 24 Rock"
        namstat(217) = "Radio Top 40"
        namstat(218) = "NDR Kultur"
        namstat(219) = "MDR INFO Livestream"
        namstat(220) = "RBB Fritz"
        namstat(221) = "WDR 2"
        namstat(222) = "WDR 2 Bergisches Land"
        namstat(223) = "WDR 3"
        namstat(224) = "WDR 4"
        namstat(225) = "WDR5"
        namstat(226) = "Radio RaBe"
        namstat(227) = "Radio Gong 97,1"
        namstat(228) = "Antenne Niedersachsen Top40"
        namstat(229) = "Radio Bern1"
        namstat(230) = "SR 3 - Schlagerwelt"
        namstat(231) = "Donau 3 FM"
        namstat(232) = "Radio Zurisee"
        namstat(233) = "RadioAktiv"
        namstat(234) = "Radio Hochstift"
        namstat(235) = "Electrosonic.fm"
        namstat(236) = "osradio 104,8"
        namstat(237) = "RMN Kuschel.fm"
        namstat(238) = "RMNrelax"
        namstat(239) = "FFH Digital Deutsch Pur"
        namstat(240) = "Radio Emscher Lippe"
        namstat(241) = "Radio Crazy Opera"
        namstat(242) = "Radio Crazy Classical"
        namstat(243) = "Radio Monte Carlo Swiss"
        namstat(244) = "Radio Crazy Jazz"
        namstat(245) = "Klassik Lounge"
        namstat(246) = "Radio Crazy Modern Jazz"
        namstat(247) = "Oldie-Radio"
        namstat(248) = "Radio Unerhort Marburg"
        namstat(249) = "Antenne Vorarlberg Partymix"
        namstat(250) = "Radio Paloma"
        namstat(251) = "Radio 3fach"
        namstat(252) = "Hit Radio FFH"
        namstat(253) = "Radio Ennepe Ruhr"
        namstat(254) = "Radio 90,1"
        namstat(255) = "Radio F"
        namstat(256) = "MDR SPUTNIK Popkult Channel"
        namstat(257) = "Radio SRF Musikwelle"
        namstat(258) = "Bayern 1"
        namstat(259) = "Bayern 2"
        namstat(260) = "Big FM"
        namstat(261) = "Bayern 3"
        namstat(262) = "Radio K.W."
        namstat(263) = "Lounge-Radio.com"
        namstat(264) = "Antenne Bayern Oldies but Goldies"
        namstat(265) = "Rock Antenne"
        namstat(266) = "Radio 105"
        namstat(267) = "Radio Lippewelle Hamm"
        namstat(268) = "Radio Alpenwelle"
        namstat(269) = "Kronehit"
        namstat(270) = "egoFM"
        namstat(271) = "Classical 102"
        namstat(272) = "Radio Fantasy"
        namstat(273) = "Kronehit Greatest Hits"
        namstat(274) = "Life Radio Hitmix"
        namstat(275) = "Antenne Frankfurt"
        namstat(276) = "Radio Top"
        namstat(277) = "Antenne Thuringen"
        namstat(278) = "Antenne Niedersachsen Classic Rock"
        namstat(279) = "Energy 00s"
        namstat(280) = "NDR 1 Radio MV"
        namstat(281) = "Energy Latin"
        namstat(282) = "FFH Digital Schlagerkult"
        namstat(283) = "Rock Antenne Classic Perlen"
        namstat(284) = "Radio Swiss Classic"
        namstat(285) = "ORF Radio Karnten"
        namstat(286) = "ORF Radio Burgenland"
        namstat(287) = "Radio Sunshine"
        namstat(288) = "YOU FM-Clubstream"
        ' Worked example of a very short name: the unit " -- (289) ... - Schweiz" is 24 characters
        ' and gets Int(100 / 24) = 4 copies, so the text is 5 * 24 + 4 = 124 long. In Timer1_Tick
        ' por is 1, and posun 95 wraps to 24 + 24 - 30 + 5 = 23, three whole units back.
        namstat(289) = "neo1"
        namstat(290) = "Antenne Unna"
        namstat(291) = "88.6 Der Musiksender"
        namstat(292) = "CampusFM"
        namstat(293) = "MDR SPUTNIK Insomnia Channel"
        namstat(294) = "YOU FM-Rockstream"
        namstat(295) = "Antenne Vorarlberg Love Songs"
        namstat(296) = "Radio Suisse Classique"
        namstat(297) = "Radio Svizzera Classica"
        namstat(298) = "88.6 Der Musiksender"
        namstat(299) = "Radio 88.6"
        namstat(300) = "Planet Radio"
        namstat(301) = "Radio 91.2"
        namstat(302) = "Radio Engiadina"
        namstat(303) = "Radio RSG"
        namstat(304) = "Life Radio Love Life"
        namstat(305) = "Radio Ramasuri"
        namstat(306) = "Hitradio RT1 In The Mix"
        namstat(307) = "rt1.in the mix"
        namstat(308) = "Antenne Vorarlberg Black Beats"
        namstat(309) = "Radio Charivari"
        namstat(310) = "RauteMusik #Musik.BigCityBeats"
        namstat(311) = "MDR FIGARO Folk in Concert"
        namstat(312) = "Bayernwelle Sud Ost"
        namstat(313) = "FFH Digital Hits fur Kids"
        namstat(314) = "MDR FIGARO Livestream"
        namstat(315) = "RauteMusik #Musik.JaM"
        namstat(316) = "Kronehit YAM"
        namstat(317) = "Radio Okerwelle"
        namstat(318) = "Radio MK"
        namstat(319) = "Radio Galaxy 94,0"
        namstat(320) = "Radio X"
        namstat(321) = "YOU FM-Blackstream"
        namstat(322) = "Antenne Niedersachsen Oldies"
        namstat(323) = "Argovia Love"
        namstat(324) = "Antenne Bayern Chillout"
        namstat(325) = "Argovia News"
        namstat(326) = "FFH Digital Eurodance"
        namstat(327) = "MDR 1 Radio Thuringen"
        namstat(328) = "coloRadio"
        namstat(329) = "89.0 RTL"
        namstat(330) = "NDR Info Spezial"
        namstat(331) = "Energy Mix"
        namstat(332) = "Bremen Vier"
        namstat(333) = "NJOY Radio"
        namstat(334) = "Radio SAW Schlager"
        namstat(335) = "Radio Primavera"
        namstat(336) = "Kiss FM RnB"
        namstat(337) = "Radio Lippe"
        namstat(338) = "RBB Antenne Brandenburg"
        namstat(339) = "Hitradio RT1 Nordschwaben"
        namstat(340) = "Hitradio RT1 Sudschwaben"
        namstat(341) = "Orange 94,0"
        namstat(342) = "Radio 32"
        namstat(343) = "Radio Arabella Lovesongs"
        namstat(344) = "Radio Arabella Wiener Schmah"
        namstat(345) = "Radio Plassenburg"
        namstat(346) = "Radio Arabella Austropop"
        namstat(347) = "Radio Arabella Kultschlager"
        namstat(348) = "Radio Arabella Classic Rock"
        namstat(349) = "Radio Arabella Party"
        namstat(350) = "B5 Aktuell"
        namstat(351) = "Antenne Niederrhein"
        namstat(352) = "WDR 1LIVE Diggi"
        namstat(353) = "105 Dope"
        namstat(354) = "Radio Vest"
        namstat(355) = "105 Rock Radio"
        namstat(356) = "Radio Westfalica"
        namstat(357) = "Antenne Bayern"
        namstat(358) = "Radio Eviva"
        namstat(359) = "105 Love"
        namstat(360) = "Radio Basilisk"
        namstat(361) = "Radio Oberhausen"
        namstat(362) = "Oldie 95"
        namstat(363) = "RauteMusik #Musik.Main"
        namstat(364) = "RauteMusik #Musik.Club"
        namstat(365) = "Antenne Vorarlberg Classic Rock"
        namstat(366) = "Kronehit Love"
        namstat(367) = "MDR KLASSIK Livestream"
        namstat(368) = "Absolut relax"
        namstat(369) = "RauteMusik #Musik.Rock"
        namstat(370) = "Radio Gutersloh"
        namstat(371) = "Radio SRF 4 News"
        namstat(372) = "Radio Leverkusen"
        namstat(373) = "Energy Girl"
        namstat(374) = "Argovia Classic Rock"
        namstat(375) = "Energy Rock"
        namstat(376) = "Energy Live"
        namstat(377) = "NDR 1 Welle Nord"
        namstat(378) = "Argovia Hit Mix"
        namstat(379) = "Project Reloaded"
        namstat(380) = "DeutschlandRadio Kultur"
        namstat(381) = "MDR SPUTNIK Soundcheck Channel"
        namstat(382) = "Die Neue 107,7 Livesongs"
        namstat(383) = "Antenne Bayern Lovesongs"
        namstat(384) = "SWR2"
        namstat(385) = "Radio Hagen"
        namstat(386) = "FM1 Nord"
        namstat(387) = "Fantasy Dance FM"
        namstat(388) = "Kiss FM Raps"
        namstat(389) = "Radio SAW Neuheiten"
        namstat(390) = "Radio SRF 1 Ostschweiz"
        namstat(391) = "FFH Digital Soundtrack"
        namstat(392) = "Life Channel"
        namstat(393) = "Delta Radio"
        namstat(394) = "Radio Neandertal"
        namstat(395) = "Radio Herne90acht"
        namstat(396) = "Radio Galaxy 92,7"
        namstat(397) = "Radio Essen"
        namstat(398) = "BR-Klassik"
        namstat(399) = "Deluxe Lounge Radio"
        namstat(400) = "94'3 rs2"
        namstat(401) = "Kronehit Dance"
        namstat(402) = "Antenne Dusseldorf"
        namstat(403) = "Hit-Radio ANTENNE 1"
        namstat(404) = "RBB InfoRadio"
        namstat(405) = "RBB Radio Eins"
        namstat(406) = "Radio Paradiso"
        namstat(407) = "SWR3"
        namstat(408) = "Radio SRF Virus"
        namstat(409) = "Energy Dance"
        namstat(410) = "Radio Bob!"
        namstat(411) = "WDR Funkhaus Europa"
        namstat(412) = "Kronehit Fresh"
        namstat(413) = "Tide Radio"
        namstat(414) = "Argovia Comedy"
        namstat(415) = "RauteMusik #Musik.Metal"
        namstat(416) = "ERF Radio"
        namstat(417) = "Life Radio"
        namstat(418) = "Kronehit House"
        namstat(419) = "Radio AWN"
        namstat(420) = "Antenne Vorarlberg Schlagerkult"
        namstat(421) = "Sender KW"
        namstat(422) = "Hit Radio N1"
        namstat(423) = "Radio SAW"
        namstat(424) = "Antenne Bayern Black Beatz"
        namstat(425) = "Radio U1 Tirol"
        namstat(426) = "Radio Dresden 103.5"
        namstat(427) = "RauteMusik #Musik.House"
        namstat(428) = "Hitradio RT1"
        namstat(429) = "rt.1"
        namstat(430) = "Radio Top Two"
        namstat(431) = "ORF Radio Wien"
        namstat(432) = "ORF o3"
        namstat(433) = "ORF Radio Niederosterreich"
        namstat(434) = "Radio Tell"
        namstat(435) = "Antenne MV"
        namstat(436) = "ORF Radio Steiermark"
        namstat(437) = "NDR 2"
        namstat(438) = "Radio Rheinwelle"
        namstat(439) = "RMN Soulstar"
        namstat(440) = "Radio Arabella"
        namstat(441) = "Bayern Plus"
        namstat(442) = "RadyoTurk.de"
        namstat(443) = "FM1 Hot"
        namstat(444) = "Energy Swiss"
        namstat(445) = "Die Neue Welle"
        namstat(446) = "SR 1 - Lounge"
        namstat(447) = "Radio Siegen"
        namstat(448) = "Klassik Radio"
        namstat(449) = "Radio Bochum"
        namstat(450) = "Charivari 102.4"
        namstat(451) = "DasDing Lautstark"
        namstat(452) = "Radio BEO"
        namstat(453) = "DasDing Sprechstunde"
        namstat(454) = "DasDing Plattenleger"
        namstat(455) = "Radio Gloria"
        namstat(456) = "Antenne Bayern Schlagersahne"
        namstat(457) = "Radio Augsburg"
        namstat(458) = "Kronehit Balkan Beats"
        namstat(459) = "BurnFM"
        namstat(460) = "Top FM"
        namstat(461) = "Radio o24"
        namstat(462) = "Radio Central"
        namstat(463) = "iischers Radio"
        namstat(464) = "Delta Radio Alternative Max"
        namstat(465) = "MDR FIGARO Classic in Concert"
        namstat(466) = "RMNpowerstream"
        namstat(467) = "Radio Blau"
        namstat(468) = "Radio Galaxy 104.7"
        namstat(469) = "Antenne Bayern Soundgarage"
        namstat(470) = "RauteMusik #Musik.HardeR"
        namstat(471) = "alsterradio"
        namstat(472) = "Kronehit Charts"
        namstat(473) = "Kronehit Black"
        namstat(474) = "Kronehit Youngsters"
        namstat(475) = "Radio TON"
        namstat(476) = "Antenne AC"
        namstat(477) = "Radio Arabella"
        namstat(478) = "RauteMusik #Musik.Trance"
        namstat(479) = "Radio SRF 1 Basel Baselland"
        namstat(480) = "Radio Arabella Ti Amo"
        namstat(481) = "Radio Arabella 4 Kids"
        namstat(482) = "MDR JUMP Rock Channel"
        namstat(483) = "Radio Hamburg"
        namstat(484) = "Radio SRF 1 Aargau Solothurn"
        namstat(485) = "Radio Munot"
        namstat(486) = "RauteMusik #Musik.Lounge"
        namstat(487) = "Charivari 98.6"
        namstat(488) = "Energy Lounge"
        namstat(489) = "SR 2 - Off-Beat"
        namstat(490) = "HR1"
        namstat(491) = "HR2"
        namstat(492) = "HR3"
        namstat(493) = "Antenne Vorarlberg Die 80er"
        namstat(494) = "HR4"
        namstat(495) = "NDR 90,3"
        namstat(496) = "Antenne Vorarlberg Die 90er"
        namstat(497) = "FM1 Gold"
        namstat(498) = "Radio SRF 1 Zurich Schaffhausen"
        namstat(499) = "Welle Niederrhein"
        namstat(500) = "FFH Digital Electrobeats"
        namstat(501) = "SWR1 BW"
        namstat(502) = "Antenne Munster"
        namstat(503) = "MDR 1 Radio Sachsen-Anhalt"
        namstat(504) = "SWR4 BW"
        namstat(505) = "Radio Chemnitz 102.1"
        namstat(506) = "N-Joy Radio"
        namstat(507) = "SWR1 RP"
        namstat(508) = "Radio 8"
        namstat(509) = "SWR4 RP"
        namstat(510) = "Radio freeFM"
        namstat(511) = "Radio Flora"
        namstat(512) = "BR Puls"
        namstat(513) = "Radio SRF 1 Zentralschweiz"
        namstat(514) = "RBB radioBERLIN 88,8"
        namstat(515) = "105 DJ Night"
        namstat(516) = "Antenne Bayern 80er Kulthits"
        namstat(517) = "MDR FIGARO Figarino"
        namstat(518) = "baden.fm"
        namstat(519) = "domradio"
        namstat(520) = "Nova Radio"
        namstat(521) = "Radio Corax"
        namstat(522) = "Antenne Niedersachsen"
        namstat(523) = "Radio Flensburg"
        namstat(524) = "Radio Galaxy 107,9"
        namstat(525) = "Radio Regenbogen Season"
        namstat(526) = "Energy 99,9"
        namstat(527) = "Radio Regenbogen Top 40"
        namstat(528) = "Radio IN"
        namstat(529) = "Radio Regenbogen 80er"
        namstat(530) = "Radio Freiburg"
        namstat(531) = "Deluxe 80s Extreme"
        namstat(532) = "Radio Regenbogen Rock"
        namstat(533) = "Radio Regenbogen Soft&Lazy"
        namstat(534) = "Energy 94,0"
        namstat(535) = "Radio Pilatus"
        namstat(536) = "RauteMusik #Musik.Goldies"
        namstat(537) = "Radio 24"
        namstat(538) = "Energy 104,2"
        namstat(539) = "Kronehit Vollgas"
        namstat(540) = "Radio Koln Chillout Lounge"
        namstat(541) = "RBB Kulturradio"
        namstat(542) = "Radio WAF"
        namstat(543) = "MDR JUMP Trend Channel"
        namstat(544) = "Freies Radio fur Stuttgart"
        ' The last name sits at the same index as the last stream and the last country. A name
        ' left out at some index would still build a unit, just with nothing between the bracket
        ' and " - ".
        namstat(545) = "LOHRO 90,2FM"

        ' Country shown after each name; index must match namstat.
        countstat(1) = "Deutschland"
        ' Only three different strings appear in this table, each appended verbatim after " - ".
        ' The country counts toward the unit length, so it also affects how many copies each
        ' scroll text gets.
        countstat(2) = "Deutschland"
        countstat(3) = "Deutschland"
        countstat(4) = "Deutschland"
        countstat(5) = "Deutschland"
        countstat(6) = "Deutschland"
        ' Written without umlauts, as the names are; the label shows exactly these characters.
        countstat(7) = "Osterreich"
        countstat(8) = "Deutschland"
        countstat(9) = "Deutschland"
        countstat(10) = "Deutschland"
        countstat(11) = "Osterreich"
        countstat(12) = "Deutschland"
        countstat(13) = "Deutschland"
        countstat(14) = "Deutschland"
        countstat(15) = "Deutschland"
        countstat(16) = "Deutschland"
        countstat(17) = "Deutschland"
        countstat(18) = "Deutschland"
        countstat(19) = "Deutschland"
        countstat(20) = "Deutschland"
        countstat(21) = "Deutschland"
        countstat(22) = "Deutschland"
        countstat(23) = "Osterreich"
        countstat(24) = "Schweiz"
        countstat(25) = "Deutschland"
        countstat(26) = "Osterreich"
        countstat(27) = "Schweiz"
        countstat(28) = "Deutschland"
        countstat(29) = "Osterreich"
        countstat(30) = "Deutschland"
        countstat(31) = "Osterreich"
        countstat(32) = "Deutschland"
        countstat(33) = "Deutschland"
        countstat(34) = "Deutschland"
        countstat(35) = "Deutschland"
        countstat(36) = "Deutschland"
        countstat(37) = "Osterreich"
        countstat(38) = "Deutschland"
        countstat(39) = "Schweiz"
        countstat(40) = "Deutschland"
        countstat(41) = "Deutschland"
        countstat(42) = "Deutschland"
        countstat(43) = "Deutschland"
        countstat(44) = "Deutschland"
        countstat(45) = "Deutschland"
        countstat(46) = "Deutschland"
        countstat(47) = "Deutschland"
        countstat(48) = "Deutschland"
        countstat(49) = "Deutschland"
        countstat(50) = "Deutschland"
        countstat(51) = "Deutschland"
        countstat(52) = "Deutschland"
        countstat(53) = "Deutschland"
        countstat(54) = "Deutschland"
        countstat(55) = "Deutschland"
        countstat(56) = "Deutschland"
        countstat(57) = "Osterreich"
        countstat(58) = "Deutschland"
        countstat(59) = "Osterreich"
        countstat(60) = "Deutschland"
        countstat(61) = "Deutschland"
        countstat(62) = "Deutschland"
        countstat(63) = "Deutschland"
        countstat(64) = "Osterreich"
        countstat(65) = "Deutschland"
        countstat(66) = "Deutschland"
        countstat(67) = "Deutschland"
        countstat(68) = "Deutschland"
        countstat(69) = "Schweiz"
        countstat(70) = "Deutschland"
        countstat(71) = "Deutschland"
        countstat(72) = "Schweiz"
        countstat(73) = "Deutschland"
        countstat(74) = "Osterreich"
        countstat(75) = "Schweiz"
        countstat(76) = "Deutschland"
        countstat(77) = "Deutschland"
        countstat(78) = "Deutschland"
        countstat(79) = "Deutschland"
        countstat(80) = "Schweiz"
        countstat(81) = "Deutschland"
        countstat(82) = "Deutschland"
        countstat(83) = "Deutschland"
        countstat(84) = "Deutschland"
        countstat(85) = "Deutschland"
        countstat(86) = "Deutschland"
        countstat(87) = "Deutschland"
        countstat(88) = "Schweiz"
        countstat(89) = "Deutschland"
        countstat(90) = "Deutschland"
        countstat(91) = "Deutschland"
        countstat(92) = "Deutschland"
        countstat(93) = "Osterreich"
        countstat(94) = "Deutschland"
        countstat(95) = "Schweiz"
        countstat(96) = "Osterreich"
        countstat(97) = "Osterreich"
        countstat(98) = "Deutschland"
        countstat(99) = "Deutschland"
        countstat(100) = "Deutschland"
        countstat(101) = "Deutschland"
        countstat(102) = "Deutschland"
        countstat(103) = "Osterreich"
        countstat(104) = "Deutschland"
        countstat(105) = "Deutschland"
        countstat(106) = "Deutschland"
        countstat(107) = "Deutschland"
        countstat(108) = "Deutschland"
        countstat(109) = "Deutschland"
        countstat(110) = "Deutschland"
        countstat(111) = "Deutschland"
        countstat(112) = "Deutschland"
        countstat(113) = "Schweiz"
        countstat(114) = "Schweiz"
        countstat(115) = "Deutschland"
        countstat(116) = "Deutschland"
        countstat(117) = "Deutschland"
        countstat(118) = "Deutschland"
        countstat(119) = "Deutschland"
        countstat(120) = "Deutschland"
        countstat(121) = "Deutschland"
        countstat(122) = "Deutschland"
        countstat(123) = "Deutschland"
        countstat(124) = "Deutschland"
        countstat(125) = "Deutschland"
        countstat(126) = "Deutschland"
        countstat(127) = "Deutschland"
        countstat(128) = "Osterreich"
        countstat(129) = "Deutschland"
        countstat(130) = "Deutschland"
        countstat(131) = "Schweiz"
        countstat(132) = "Deutschland"
        countstat(133) = "Osterreich"
        countstat(134) = "Deutschland"
        countstat(135) = "Osterreich"
        countstat(136) = "Osterreich"
        countstat(137) = "Deutschland"
        countstat(138) = "Osterreich"
        countstat(139) = "Schweiz"
        countstat(140) = "Deutschland"
        countstat(141) = "Deutschland"
        countstat(142) = "Deutschland"
        countstat(143) = "Schweiz"
        countstat(144) = "Deutschland"
        countstat(145) = "Deutschland"
        countstat(146) = "Schweiz"
        countstat(147) = "Osterreich"
        countstat(148) = "Schweiz"
        countstat(149) = "Deutschland"
        countstat(150) = "Deutschland"
        countstat(151) = "Deutschland"
        countstat(152) = "Deutschland"
        countstat(153) = "Deutschland"
        countstat(154) = "Deutschland"
        countstat(155) = "Deutschland"
        countstat(156) = "Deutschland"
        countstat(157) = "Deutschland"
        countstat(158) = "Deutschland"
        countstat(159) = "Deutschland"
        countstat(160) = "Deutschland"
        countstat(161) = "Osterreich"
        countstat(162) = "Deutschland"
        countstat(163) = "Deutschland"
        countstat(164) = "Schweiz"
        countstat(165) = "Deutschland"
        countstat(166) = "Schweiz"
        countstat(167) = "Schweiz"
        countstat(168) = "Deutschland"
        countstat(169) = "Deutschland"
        countstat(170) = "Schweiz"
        countstat(171) = "Deutschland"
        countstat(172) = "Deutschland"
        countstat(173) = "Deutschland"
        countstat(174) = "Deutschland"
        countstat(175) = "Deutschland"
        countstat(176) = "Deutschland"
        countstat(177) = "Schweiz"
        countstat(178) = "Deutschland"
        countstat(179) = "Schweiz"
        countstat(180) = "Schweiz"
        countstat(181) = "Deutschland"
        countstat(182) = "Osterreich"
        countstat(183) = "Deutschland"
        countstat(184) = "Deutschland"
        countstat(185) = "Deutschland"
        countstat(186) = "Deutschland"
        countstat(187) = "Schweiz"
        countstat(188) = "Deutschland"
        countstat(189) = "Deutschland"
        countstat(190) = "Deutschland"
        countstat(191) = "Deutschland"
        countstat(192) = "Schweiz"
        countstat(193) = "Deutschland"
        countstat(194) = "Deutschland"
        countstat(195) = "Deutschland"
        countstat(196) = "Deutschland"
        countstat(197) = "Deutschland"
        countstat(198) = "Deutschland"
        countstat(199) = "Deutschland"
        countstat(200) = "Osterreich"
        countstat(201) = "Deutschland"
        countstat(202) = "Deutschland"
        countstat(203) = "Deutschland"
        countstat(204) = "Schweiz"
        countstat(205) = "Deutschland"
        countstat(206) = "Schweiz"
        countstat(207) = "Deutschland"
        countstat(208) = "Deutschland"
        countstat(209) = "Schweiz"
        countstat(210) = "Deutschland"
        countstat(211) = "Deutschland"
        countstat(212) = "Deutschland"
        countstat(213) = "Osterreich"
        countstat(214) = "Deutschland"
        countstat(215) = "Osterreich"
        countstat(216) = "Schweiz"
        countstat(217) = "Deutschland"
        countstat(218) = "Deutschland"
        countstat(219) = "Deutschland"
        countstat(220) = "Deutschland"
        countstat(221) = "Deutschland"
        countstat(222) = "Deutschland"
        countstat(223) = "Deutschland"
        countstat(224) = "Deutschland"
        countstat(225) = "Deutschland"
        countstat(226) = "Schweiz"
        countstat(227) = "Deutschland"
        countstat(228) = "Deutschland"
        countstat(229) = "Schweiz"
        countstat(230) = "Deutschland"
        countstat(231) = "Deutschland"
        countstat(232) = "Schweiz"
        countstat(233) = "Deutschland"
        countstat(234) = "Deutschland"
        countstat(235) = "Deutschland"
        countstat(236) = "Deutschland"
        countstat(237) = "Deutschland"
        countstat(238) = "Deutschland"
        countstat(239) = "Deutschland"
        countstat(240) = "Deutschland"
        countstat(241) = "Schweiz"
        countstat(242) = "Schweiz"
        countstat(243) = "Schweiz"
        countstat(244) = "Schweiz"
        countstat(245) = "Deutschland"
        countstat(246) = "Schweiz"
        countstat(247) = "Deutschland"
        countstat(248) = "Deutschland"
        countstat(249) = "Osterreich"
        countstat(250) = "Deutschland"
        countstat(251) = "Schweiz"
        countstat(252) = "Deutschland"
        countstat(253) = "Deutschland"
        countstat(254) = "Deutschland"
        countstat(255) = "Deutschland"
        countstat(256) = "Deutschland"
        countstat(257) = "Schweiz"
        countstat(258) = "Deutschland"
        countstat(259) = "Deutschland"
        countstat(260) = "Deutschland"
        countstat(261) = "Deutschland"
        countstat(262) = "Deutschland"
        countstat(263) = "Schweiz"
        countstat(264) = "Deutschland"
        countstat(265) = "Deutschland"
        countstat(266) = "Schweiz"
        countstat(267) = "Deutschland"
        countstat(268) = "Deutschland"
        countstat(269) = "Osterreich"
        countstat(270) = "Deutschland"
        countstat(271) = "Deutschland"
        countstat(272) = "Deutschland"
        countstat(273) = "Osterreich"
        countstat(274) = "Osterreich"
        countstat(275) = "Deutschland"
        countstat(276) = "Schweiz"
        countstat(277) = "Deutschland"
        countstat(278) = "Deutschland"
        countstat(279) = "Schweiz"
        countstat(280) = "Deutschland"
        countstat(281) = "Schweiz"
        countstat(282) = "Deutschland"
        countstat(283) = "Deutschland"
        countstat(284) = "Schweiz"
        countstat(285) = "Osterreich"
        countstat(286) = "Osterreich"
        countstat(287) = "Schweiz"
        countstat(288) = "Deutschland"
        countstat(289) = "Schweiz"
        countstat(290) = "Deutschland"
        countstat(291) = "Osterreich"
        countstat(292) = "Deutschland"
        countstat(293) = "Deutschland"
        countstat(294) = "Deutschland"
        countstat(295) = "Osterreich"
        countstat(296) = "Schweiz"
        countstat(297) = "Schweiz"
        countstat(298) = "Osterreich"
        countstat(299) = "Osterreich"
        countstat(300) = "Deutschland"
        countstat(301) = "Deutschland"
        countstat(302) = "Schweiz"
        countstat(303) = "Deutschland"
        countstat(304) = "Osterreich"
        countstat(305) = "Deutschland"
        countstat(306) = "Deutschland"
        countstat(307) = "Deutschland"
        countstat(308) = "Osterreich"
        countstat(309) = "Deutschland"
        countstat(310) = "Deutschland"
        countstat(311) = "Deutschland"
        countstat(312) = "Deutschland"
        countstat(313) = "Deutschland"
        countstat(314) = "Deutschland"
        countstat(315) = "Deutschland"
        countstat(316) = "Osterreich"
        countstat(317) = "Deutschland"
        countstat(318) = "Deutschland"
        countstat(319) = "Deutschland"
        countstat(320) = "Schweiz"
        countstat(321) = "Deutschland"
        countstat(322) = "Deutschland"
        countstat(323) = "Schweiz"
        countstat(324) = "Deutschland"
        countstat(325) = "Schweiz"
        countstat(326) = "Deutschland"
        countstat(327) = "Deutschland"
        countstat(328) = "Deutschland"
        countstat(329) = "Deutschland"
        countstat(330) = "Deutschland"
        countstat(331) = "Schweiz"
        countstat(332) = "Deutschland"
        countstat(333) = "Osterreich"
        countstat(334) = "Deutschland"
        countstat(335) = "Deutschland"
        countstat(336) = "Deutschland"
        countstat(337) = "Deutschland"
        countstat(338) = "Deutschland"
        countstat(339) = "Deutschland"
        countstat(340) = "Deutschland"
        countstat(341) = "Osterreich"
        countstat(342) = "Schweiz"
        countstat(343) = "Osterreich"
        countstat(344) = "Osterreich"
        countstat(345) = "Deutschland"
        countstat(346) = "Osterreich"
        countstat(347) = "Osterreich"
        countstat(348) = "Osterreich"
        countstat(349) = "Osterreich"
        countstat(350) = "Deutschland"
        countstat(351) = "Deutschland"
        countstat(352) = "Deutschland"
        countstat(353) = "Schweiz"
        countstat(354) = "Deutschland"
        countstat(355) = "Schweiz"
        countstat(356) = "Deutschland"
        countstat(357) = "Deutschland"
        countstat(358) = "Schweiz"
        countstat(359) = "Schweiz"
        countstat(360) = "Schweiz"
        countstat(361) = "Deutschland"
        countstat(362) = "Deutschland"
        countstat(363) = "Deutschland"
        countstat(364) = "Deutschland"
        countstat(365) = "Osterreich"
        countstat(366) = "Osterreich"
        countstat(367) = "Deutschland"
        countstat(368) = "Deutschland"
        countstat(369) = "Deutschland"
        countstat(370) = "Deutschland"
        countstat(371) = "Schweiz"
        countstat(372) = "Deutschland"
        countstat(373) = "Schweiz"
        countstat(374) = "Schweiz"
        countstat(375) = "Schweiz"
        countstat(376) = "Schweiz"
        countstat(377) = "Deutschland"
        countstat(378) = "Schweiz"
        countstat(379) = "Deutschland"
        countstat(380) = "Deutschland"
        countstat(381) = "Deutschland"
        countstat(382) = "Deutschland"
        countstat(383) = "Deutschland"
        countstat(384) = "Deutschland"
        countstat(385) = "Deutschland"
        countstat(386) = "Schweiz"
        countstat(387) = "Deutschland"
        countstat(388) = "Deutschland"
        countstat(389) = "Deutschland"
        countstat(390) = "Schweiz"
        countstat(391) = "Deutschland"
        countstat(392) = "Schweiz"
        countstat(393) = "Deutschland"
        countstat(394) = "Deutschland"
        countstat(395) = "Deutschland"
        countstat(396) = "Deutschland"
        countstat(397) = "Deutschland"
        countstat(398) = "Deutschland"
        countstat(399) = "Deutschland"
        countstat(400) = "Deutschland"
        countstat(401) = "Osterreich"
        countstat(402) = "Deutschland"
        countstat(403) = "Deutschland"
        countstat(404) = "Deutschland"
        countstat(405) = "Deutschland"
        countstat(406) = "Deutschland"
        countstat(407) = "Deutschland"
        countstat(408) = "Schweiz"
        countstat(409) = "Schweiz"
        countstat(410) = "Deutschland"
        countstat(411) = "Deutschland"
        countstat(412) = "Osterreich"
        countstat(413) = "Deutschland"
        countstat(414) = "Schweiz"
        countstat(415) = "Deutschland"
        countstat(416) = "Deutschland"
        countstat(417) = "Osterreich"
        countstat(418) = "Osterreich"
        countstat(419) = "Deutschland"
        countstat(420) = "Osterreich"
        countstat(421) = "Deutschland"
        countstat(422) = "Deutschland"
        countstat(423) = "Deutschland"
        countstat(424) = "Deutschland"
        countstat(425) = "Osterreich"
        countstat(426) = "Deutschland"
        countstat(427) = "Deutschland"
        countstat(428) = "Deutschland"
        countstat(429) = "Deutschland"
        countstat(430) = "Schweiz"
        countstat(431) = "Osterreich"
        countstat(432) = "Osterreich"
        countstat(433) = "Osterreich"
        countstat(434) = "Schweiz"
        countstat(435) = "Deutschland"
        countstat(436) = "Osterreich"
        countstat(437) = "Deutschland"
        countstat(438) = "Deutschland"
        countstat(439) = "Deutschland"
        countstat(440) = "Deutschland"
        countstat(441) = "Deutschland"
        countstat(442) = "Deutschland"
        countstat(443) = "Schweiz"
        countstat(444) = "Schweiz"
        countstat(445) = "Deutschland"
        countstat(446) = "Deutschland"
        countstat(447) = "Deutschland"
        countstat(448) = "Deutschland"
        countstat(449) = "Deutschland"
        countstat(450) = "Deutschland"
        countstat(451) = "Deutschland"
        countstat(452) = "Schweiz"
        countstat(453) = "Deutschland"
        countstat(454) = "Deutschland"
        countstat(455) = "Schweiz"
        countstat(456) = "Deutschland"
        countstat(457) = "Deutschland"
        countstat(458) = "Osterreich"
        countstat(459) = "Deutschland"
        countstat(460) = "Deutschland"
        countstat(461) = "Osterreich"
        countstat(462) = "Schweiz"
        countstat(463) = "Schweiz"
        countstat(464) = "Deutschland"
        countstat(465) = "Deutschland"
        countstat(466) = "Deutschland"
        countstat(467) = "Deutschland"
        countstat(468) = "Deutschland"
        countstat(469) = "Deutschland"
        countstat(470) = "Deutschland"
        countstat(471) = "Deutschland"
        countstat(472) = "Osterreich"
        countstat(473) = "Osterreich"
        countstat(474) = "Osterreich"
        countstat(475) = "Deutschland"
        countstat(476) = "Deutschland"
        countstat(477) = "Osterreich"
        countstat(478) = "Deutschland"
        countstat(479) = "Schweiz"
        countstat(480) = "Osterreich"
        countstat(481) = "Osterreich"
        countstat(482) = "Deutschland"
        countstat(483) = "Deutschland"
        countstat(484) = "Schweiz"
        countstat(485) = "Schweiz"
        countstat(486) = "Deutschland"
        countstat(487) = "Deutschland"
        countstat(488) = "Schweiz"
        countstat(489) = "Deutschland"
        countstat(490) = "Deutschland"
        countstat(491) = "Deutschland"
        countstat(492) = "Deutschland"
        countstat(493) = "Osterreich"
        countstat(494) = "Deutschland"
        countstat(495) = "Deutschland"
        countstat(496) = "Osterreich"
        countstat(497) = "Schweiz"
        countstat(498) = "Schweiz"
        countstat(499) = "Deutschland"
        countstat(500) = "Deutschland"
        countstat(501) = "Deutschland"
        countstat(502) = "Deutschland"
        countstat(503) = "Deutschland"
        countstat(504) = "Deutschland"
        countstat(505) = "Deutschland"
        countstat(506) = "Deutschland"
        countstat(507) = "Deutschland"
        countstat(508) = "Deutschland"
        countstat(509) = "Deutschland"
        countstat(510) = "Deutschland"
        countstat(511) = "Deutschland"
        countstat(512) = "Deutschland"
        countstat(513) = "Schweiz"
        countstat(514) = "Deutschland"
        countstat(515) = "Schweiz"
        countstat(516) = "Deutschland"
        countstat(517) = "Deutschland"
        countstat(518) = "Deutschland"
        countstat(519) = "Deutschland"
        countstat(520) = "Deutschland"
        countstat(521) = "Deutschland"
        countstat(522) = "Deutschland"
        countstat(523) = "Deutschland"
        countstat(524) = "Deutschland"
        countstat(525) = "Deutschland"
        countstat(526) = "Osterreich"
        countstat(527) = "Deutschland"
        countstat(528) = "Deutschland"
        countstat(529) = "Deutschland"
        countstat(530) = "Schweiz"
        countstat(531) = "Deutschland"
        countstat(532) = "Deutschland"
        countstat(533) = "Deutschland"
        countstat(534) = "Osterreich"
        countstat(535) = "Schweiz"
        countstat(536) = "Deutschland"
        countstat(537) = "Schweiz"
        countstat(538) = "Osterreich"
        countstat(539) = "Osterreich"
        countstat(540) = "Deutschland"
        countstat(541) = "Deutschland"
        countstat(542) = "Deutschland"
        countstat(543) = "Deutschland"
        countstat(544) = "Deutschland"
        ' Last country entry. The builder loop stops at pocstat, so a country assigned above index
        ' 545 would never be shown.
        countstat(545) = "Deutschland"
        ' Index for the builder loop below, which visits only 1 to pocstat, so index 0 and every
        ' index above pocstat keep whatever they held.
        Dim i As Integer
        ' Only a pass counter, never read inside its loop. It is a Double because its bound comes
        ' from Int(...), which returns a Double here.
        Dim j As Double
        ' Runs once and overwrites namstat with the scroll text; from here on namstat holds the
        ' display string, not the bare name.
        For i = 1 To pocstat
            ' Each unit reads " -- (number) name - country". The number comes from the loop index,
            ' so it follows the position in the tables.
            namstat(i) = " -- (" & i & ") " & namstat(i) & " - " & countstat(i)
            ' lennam keeps the length of one unit before the copies are added; Timer1_Tick needs
            ' it to jump back by whole units.
            lennam(i) = Len(namstat(i))
            ' Cleared for every station; without this the copies built for the previous station
            ' would be carried into the next station's text.
            nam = ""
            ' Appends Int(100 / length) extra copies, so every scroll text is longer than 100
            ' characters. A 29-character unit gets 3 copies, 4 in all, 116 characters before the
            ' closing " -- ". A unit longer than 100 characters gets no copy.
            For j = 1 To Int(100 / Len(namstat(i)))
                ' namstat(i) still holds the single unit while this loop runs, because it is
                ' extended only after Next j. Each pass therefore appends exactly one unit.
                nam = nam & namstat(i)
            Next j
            ' The closing " -- " is 4 characters, and the wrap formula in Timer1_Tick adds 4 for it
            ' (plus 1 for the next window), so both must change together.
            namstat(i) = namstat(i) & nam & " -- "
        Next i
        ' Rnd is in [0, 1), so Int(Rnd() * pocstat) + 1 lies in 1 to pocstat. For example, 0.5
        ' gives Int(272.5) + 1 = 273.
        If acstat > pocstat Or acstat < 1 Then 'pokud stanice vetsi nez pocet, urci si sama jinou nahodnou
            acstat = Int(Rnd() * pocstat) + 1
            ' Keeps acstat inside the tables even if the product comes out as pocstat.
            If acstat > pocstat Then acstat = pocstat 'pokud je stanice vetsi nez pocet dopln pocet
        End If
        ' Shows the first window at once instead of waiting for the first timer tick.
        Label1.Text = Mid(namstat(acstat), posun, disk)
        ' Station bar width runs from 1 to 170 px. Station 1 gives 1 + Int(0.31) = 1, and station
        ' 545 gives 1 + 169 = 170, inside the 195 px maximum of PictureBox2.
        PictureBox2.Width = 1 + Int(169 * acstat / pocstat) 'urceni rozsahu podsvetlovani stanic
        ' The volume bar is 0.6 px per volume point: 50 gives 30 px and 100 gives 60 px, inside
        ' the 70 px maximum of PictureBox1.
        PictureBox1.Width = Int(rvol * 0.6) 'urceni rozsahu podsvetlovani hlasitosti
        ' Loads the stream of the chosen station into the player.
        AxWindowsMediaPlayer1.URL = staturl(acstat)
        ' Applies the start volume; later code reads the player's value, not rvol.
        AxWindowsMediaPlayer1.settings.volume = rvol
        ' Every handler here except OFF, the close handler and the timer ends by asking for focus
        ' on PictureBox1, the volume bar, rather than leaving it on the clicked control.
        PictureBox1.Focus()
    End Sub
    ''' <summary>
    ''' Next station. Any click here first leaves store mode, so a pending store is dropped rather
    ''' than applied on the next favourite press.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        If inz = 1 Then
            inz = 0
            ' Hidden together with clearing inz, so PictureBox3 keeps showing store mode exactly
            ' while it is on.
            PictureBox3.Visible = False
        End If
        ' acstat lies in 1 to pocstat before this line, so it can be at most pocstat + 1 here. The
        ' single check below covers the only way it can leave the range.
        acstat = acstat + 1
        ' Wraps from the last station to the first.
        If acstat > pocstat Then acstat = 1
        ' mem is shared by the step and volume buttons. Clicks 1 to 4 only count, and the fifth
        ' reaches 5, saves and resets. Favourite buttons, OFF and closing the window save every
        ' time.
        mem = mem + 1
        ' Runs after the step but before the label, bar and stream are updated, so the station
        ' written is the new one this click reaches.
        If mem >= 5 Then
            mem = 0
            ' A StreamWriter given only a path creates the file or truncates it, so every save
            ' replaces all 13 lines instead of appending to them.
            Using sw2 As StreamWriter = New StreamWriter("wrscon.txt")
                ' Only slots 1 to 11 are written; medex(0) and slots 12 to 50 never reach the
                ' file.
                For i = 1 To 11
                    sw2.WriteLine(medex(i))
                Next
                ' Same 13-line layout as read in Form1_Load.
                sw2.WriteLine(acstat)
                ' Taken from the player rather than rvol, so the level set with Button17 and
                ' Button18 is what the next start restores.
                sw2.WriteLine(AxWindowsMediaPlayer1.settings.volume)
            End Using
        End If
        ' Starts the new name from its beginning; an old posun could lie past the end of a shorter
        ' text.
        posun = 1
        ' The next timer tick shows position 1 again before advancing, so the first frame of a new
        ' station stays up for one to two ticks, 250 to 500 ms.
        Label1.Text = Mid(namstat(acstat), posun, disk)
        ' Worked example: stepping from 272 to 273 gives 169 * 273 / 545, about 84.66. The /
        ' operator yields a Double, Int cuts it to 84, and the bar becomes 85 px. Wrapping from
        ' 545 back to 1 gives 1 + Int(0.31) = 1 px.
        PictureBox2.Width = 1 + Int(169 * acstat / pocstat)
        ' The new stream is given to the player only by assigning URL; the old stream is not
        ' stopped by a separate call first.
        AxWindowsMediaPlayer1.URL = staturl(acstat)
        PictureBox1.Focus()
    End Sub
    ''' <summary>
    ''' Previous station, leaving store mode first.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        ' A click on any step or volume button cancels an armed store, so a station has to be
        ' chosen before Button12 is pressed, not after.
        If inz = 1 Then
            inz = 0
            PictureBox3.Visible = False
        End If
        ' acstat is at least 1 before this line, so it can fall only to 0 here, which the next
        ' check turns into pocstat.
        acstat = acstat - 1
        ' Wraps from the first station to the last.
        If acstat < 1 Then acstat = pocstat
        ' The same counter as in Button16_Click and the volume buttons, so mixed clicks count
        ' together. Three steps back and two volume clicks also make five and trigger a save.
        mem = mem + 1
        If mem >= 5 Then
            mem = 0
            ' The same overwrite and 13-line layout recur in eighteen StreamWriter blocks in this
            ' class, sw1 to sw18. A change to the file format has to reach every one of them and
            ' the reader in Form1_Load.
            Using sw3 As StreamWriter = New StreamWriter("wrscon.txt")
                For i = 1 To 11
                    sw3.WriteLine(medex(i))
                Next
                ' Written after the wrap above, so a step back from station 1 saves pocstat, not
                ' 0.
                sw3.WriteLine(acstat)
                sw3.WriteLine(AxWindowsMediaPlayer1.settings.volume)
            End Using
        End If
        posun = 1
        Label1.Text = Mid(namstat(acstat), posun, disk)
        ' From station 1 the wrap gives 545, and the bar becomes 1 + Int(169 * 545 / 545) = 170
        ' px, its widest setting.
        PictureBox2.Width = 1 + Int(169 * acstat / pocstat)
        AxWindowsMediaPlayer1.URL = staturl(acstat)
        PictureBox1.Focus()
    End Sub
    ''' <summary>
    ''' Volume up by 5, leaving store mode first.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        ' Store mode is dropped by volume clicks too, not only by station steps.
        If inz = 1 Then
            inz = 0
            PictureBox3.Visible = False
        End If
        mem = mem + 1
        ' This save runs before the volume change below, so the file holds the volume from before
        ' this click. The exit paths write the final value.
        If mem >= 5 Then
            mem = 0
            Using sw4 As StreamWriter = New StreamWriter("wrscon.txt")
                For i = 1 To 11
                    sw4.WriteLine(medex(i))
                Next
                sw4.WriteLine(acstat)
                sw4.WriteLine(AxWindowsMediaPlayer1.settings.volume)
            End Using
        End If
        ' Raises the player's own value by 5 rather than a separate counter, so each step starts
        ' from whatever level the player holds, including the rvol set at start-up. Worked
        ' example: 50 becomes 55, and the bar below becomes Int(55 * 0.6) = 33 px.
        AxWindowsMediaPlayer1.settings.volume = AxWindowsMediaPlayer1.settings.volume() + 5
        ' The bar follows the value read back from the player, not the requested one.
        PictureBox1.Width = Int(AxWindowsMediaPlayer1.settings.volume() * 0.6)
        PictureBox1.Focus()
    End Sub
    ''' <summary>
    ''' Volume down by 5, leaving store mode first.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        If inz = 1 Then
            inz = 0
            PictureBox3.Visible = False
        End If
        mem = mem + 1
        ' As in Button18_Click, the saved volume is the one from before this click.
        If mem >= 5 Then
            mem = 0
            Using sw5 As StreamWriter = New StreamWriter("wrscon.txt")
                For i = 1 To 11
                    sw5.WriteLine(medex(i))
                Next
                ' Volume clicks never change acstat, so this line writes the station that was
                ' already current. It differs from the file only if steps changed the station
                ' since the last save.
                sw5.WriteLine(acstat)
                sw5.WriteLine(AxWindowsMediaPlayer1.settings.volume)
            End Using
        End If
        ' Lowers the player's current value by 5. From 50 the player is asked for 45, and the bar
        ' becomes Int(45 * 0.6) = 27 px.
        AxWindowsMediaPlayer1.settings.volume = AxWindowsMediaPlayer1.settings.volume() - 5
        ' The 0.6 px per point appears in Form1_Load, Button18_Click and here; a new bar size
        ' means changing all three.
        PictureBox1.Width = Int(AxWindowsMediaPlayer1.settings.volume() * 0.6)
        PictureBox1.Focus()
    End Sub
    ''' <summary>
    ''' Favourite slot 1. In store mode it takes the current station without changing playback.
    ''' Otherwise it tunes to the stored station if that number lies in 1 to pocstat, so an empty
    ''' slot (0) does nothing. Either way the file is written at once.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' inz is 1 only after Button12 armed store mode, so this branch runs at most once per
        ' arming; the Else branch is the normal press.
        If inz = 1 Then
            ' Stores the station number, not its name or stream, so the slot keeps pointing at
            ' whatever sits at that index in the tables.
            medex(1) = acstat
            ' Store mode lasts for one press, so the next press of any favourite recalls again.
            inz = 0
            PictureBox3.Visible = False
        Else
            ' Rejects 0 and any number beyond the current list, such as one from a file saved for
            ' a longer list.
            If medex(1) >= 1 And medex(1) <= pocstat Then
                ' The stored number now indexes all three tables directly; the check above is what
                ' keeps it inside them.
                acstat = medex(1)
                ' Without this reset, a posun left from a longer text could lie past the end of
                ' the new one. Mid would then return an empty label until the next tick wraps
                ' posun back.
                posun = 1
                Label1.Text = Mid(namstat(acstat), posun, disk)
                PictureBox2.Width = 1 + Int(169 * acstat / pocstat)
                ' If the slot holds the station already playing, the URL is assigned again all the
                ' same.
                AxWindowsMediaPlayer1.URL = staturl(acstat)
            End If
        End If
        ' Written even when nothing changed, with the same 13-line layout as Form1_Load reads.
        Using sw6 As StreamWriter = New StreamWriter("wrscon.txt")
            ' Written after the store or recall, so the file holds the new slot value or the
            ' recalled station, together with the player's current volume.
            For i = 1 To 11
                sw6.WriteLine(medex(i))
            Next
            sw6.WriteLine(acstat)
            sw6.WriteLine(AxWindowsMediaPlayer1.settings.volume)
        End Using
        PictureBox1.Focus()
    End Sub
    ''' <summary>
    ''' Favourite slot 2, with the same store and recall rule as Button1_Click.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If inz = 1 Then
            ' Overwrites whatever slot 2 held; no other slot is checked, so one station may sit in
            ' several slots.
            medex(2) = acstat
            inz = 0
            PictureBox3.Visible = False
        Else
            ' And evaluates both comparisons, unlike AndAlso; with two plain integer comparisons
            ' the result is the same either way.
            If medex(2) >= 1 And medex(2) <= pocstat Then
                acstat = medex(2)
                posun = 1
                Label1.Text = Mid(namstat(acstat), posun, disk)
                PictureBox2.Width = 1 + Int(169 * acstat / pocstat)
                AxWindowsMediaPlayer1.URL = staturl(acstat)
            End If
        End If
        ' A favourite press saves every time and leaves mem untouched, so pending step and volume
        ' clicks still count toward their own save.
        Using sw7 As StreamWriter = New StreamWriter("wrscon.txt")
            For i = 1 To 11
                sw7.WriteLine(medex(i))
            Next
            sw7.WriteLine(acstat)
            sw7.WriteLine(AxWindowsMediaPlayer1.settings.volume)
        End Using
        PictureBox1.Focus()
    End Sub
    ''' <summary>
    ''' Favourite slot 3, with the same rule as Button1_Click.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If inz = 1 Then
            medex(3) = acstat
            inz = 0
            PictureBox3.Visible = False
        Else
            If medex(3) >= 1 And medex(3) <= pocstat Then
                ' Worked example: slot 3 holding 273 passes 1 <= 273 <= 545, so acstat becomes 273
                ' and the bar below becomes 1 + Int(84.66) = 85 px.
                acstat = medex(3)
                posun = 1
                Label1.Text = Mid(namstat(acstat), posun, disk)
                PictureBox2.Width = 1 + Int(169 * acstat / pocstat)
                AxWindowsMediaPlayer1.URL = staturl(acstat)
            End If
        End If
        Using sw8 As StreamWriter = New StreamWriter("wrscon.txt")
            For i = 1 To 11
                sw8.WriteLine(medex(i))
            Next
            sw8.WriteLine(acstat)
            sw8.WriteLine(AxWindowsMediaPlayer1.settings.volume)
        End Using
        PictureBox1.Focus()
    End Sub
    ''' <summary>
    ''' Favourite slot 4, with the same rule as Button1_Click.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If inz = 1 Then
            medex(4) = acstat
            inz = 0
            PictureBox3.Visible = False
        Else
            If medex(4) >= 1 And medex(4) <= pocstat Then
                ' acstat changes only inside the check, so a rejected slot leaves the station,
                ' label and bar as they were, while the file below is still rewritten.
                acstat = medex(4)
                posun = 1
                Label1.Text = Mid(namstat(acstat), posun, disk)
                PictureBox2.Width = 1 + Int(169 * acstat / pocstat)
                AxWindowsMediaPlayer1.URL = staturl(acstat)
            End If
        End If
        Using sw9 As StreamWriter = New StreamWriter("wrscon.txt")
            For i = 1 To 11
                sw9.WriteLine(medex(i))
            Next
            sw9.WriteLine(acstat)
            sw9.WriteLine(AxWindowsMediaPlayer1.settings.volume)
        End Using
        PictureBox1.Focus()
    End Sub
    ''' <summary>
    ''' Favourite slot 5, with the same rule as Button1_Click.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If inz = 1 Then
            ' After a store nothing on screen changes except PictureBox3 hiding; the label, bar
            ' and stream stay on the current station.
            medex(5) = acstat
            inz = 0
            PictureBox3.Visible = False
        Else
            If medex(5) >= 1 And medex(5) <= pocstat Then
                acstat = medex(5)
                posun = 1
                Label1.Text = Mid(namstat(acstat), posun, disk)
                PictureBox2.Width = 1 + Int(169 * acstat / pocstat)
                ' Only this branch touches the player, so pressing an empty slot never interrupts
                ' the stream.
                AxWindowsMediaPlayer1.URL = staturl(acstat)
            End If
        End If
        Using sw10 As StreamWriter = New StreamWriter("wrscon.txt")
            For i = 1 To 11
                sw10.WriteLine(medex(i))
            Next
            sw10.WriteLine(acstat)
            sw10.WriteLine(AxWindowsMediaPlayer1.settings.volume)
        End Using
        PictureBox1.Focus()
    End Sub
    ''' <summary>
    ''' Favourite slot 6, with the same rule as Button1_Click.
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
                PictureBox2.Width = 1 + Int(169 * acstat / pocstat)
                AxWindowsMediaPlayer1.URL = staturl(acstat)
            End If
        End If
        ' Writing all slots on every press also normalises the file: a slot whose line Val turned
        ' into 0 at start-up is saved as 0 from now on.
        Using sw11 As StreamWriter = New StreamWriter("wrscon.txt")
            For i = 1 To 11
                sw11.WriteLine(medex(i))
            Next
            sw11.WriteLine(acstat)
            sw11.WriteLine(AxWindowsMediaPlayer1.settings.volume)
        End Using
        PictureBox1.Focus()
    End Sub
    ''' <summary>
    ''' Favourite slot 7, with the same rule as Button1_Click.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If inz = 1 Then
            ' Storing the station this slot already holds writes the same number again, and the
            ' file is still rewritten below.
            medex(7) = acstat
            inz = 0
            PictureBox3.Visible = False
        Else
            ' Recall compares with the current pocstat, not the one in force when the slot was
            ' stored, so lowering pocstat makes every slot above the new count do nothing.
            If medex(7) >= 1 And medex(7) <= pocstat Then
                acstat = medex(7)
                posun = 1
                Label1.Text = Mid(namstat(acstat), posun, disk)
                PictureBox2.Width = 1 + Int(169 * acstat / pocstat)
                AxWindowsMediaPlayer1.URL = staturl(acstat)
            End If
        End If
        Using sw12 As StreamWriter = New StreamWriter("wrscon.txt")
            For i = 1 To 11
                sw12.WriteLine(medex(i))
            Next
            sw12.WriteLine(acstat)
            sw12.WriteLine(AxWindowsMediaPlayer1.settings.volume)
        End Using
        PictureBox1.Focus()
    End Sub
    ''' <summary>
    ''' Favourite slot 8, with the same rule as Button1_Click.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        If inz = 1 Then
            ' The slot number is written out in each of the eleven handlers, so a copied handler
            ' needs every medex index changed. A twelfth slot would also move the station and
            ' volume lines down in every writer and in the reader.
            medex(8) = acstat
            inz = 0
            PictureBox3.Visible = False
        Else
            If medex(8) >= 1 And medex(8) <= pocstat Then
                acstat = medex(8)
                posun = 1
                Label1.Text = Mid(namstat(acstat), posun, disk)
                PictureBox2.Width = 1 + Int(169 * acstat / pocstat)
                AxWindowsMediaPlayer1.URL = staturl(acstat)
            End If
        End If
        Using sw13 As StreamWriter = New StreamWriter("wrscon.txt")
            For i = 1 To 11
                sw13.WriteLine(medex(i))
            Next
            sw13.WriteLine(acstat)
            sw13.WriteLine(AxWindowsMediaPlayer1.settings.volume)
        End Using
        PictureBox1.Focus()
    End Sub
    ''' <summary>
    ''' Favourite slot 9, with the same rule as Button1_Click.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        If inz = 1 Then
            medex(9) = acstat
            inz = 0
            PictureBox3.Visible = False
        Else
            ' Negative numbers from the file also fail the lower bound, since Val accepts a
            ' leading minus sign.
            If medex(9) >= 1 And medex(9) <= pocstat Then
                acstat = medex(9)
                posun = 1
                Label1.Text = Mid(namstat(acstat), posun, disk)
                PictureBox2.Width = 1 + Int(169 * acstat / pocstat)
                AxWindowsMediaPlayer1.URL = staturl(acstat)
            End If
        End If
        Using sw14 As StreamWriter = New StreamWriter("wrscon.txt")
            For i = 1 To 11
                sw14.WriteLine(medex(i))
            Next
            sw14.WriteLine(acstat)
            sw14.WriteLine(AxWindowsMediaPlayer1.settings.volume)
        End Using
        PictureBox1.Focus()
    End Sub
    ''' <summary>
    ''' Favourite slot 10, with the same rule as Button1_Click.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        If inz = 1 Then
            ' acstat is always in 1 to pocstat once Form1_Load has run, so a number stored here
            ' passes the recall check later as long as pocstat is not lowered.
            medex(10) = acstat
            inz = 0
            PictureBox3.Visible = False
        Else
            If medex(10) >= 1 And medex(10) <= pocstat Then
                acstat = medex(10)
                posun = 1
                Label1.Text = Mid(namstat(acstat), posun, disk)
                PictureBox2.Width = 1 + Int(169 * acstat / pocstat)
                AxWindowsMediaPlayer1.URL = staturl(acstat)
            End If
        End If
        Using sw15 As StreamWriter = New StreamWriter("wrscon.txt")
            For i = 1 To 11
                sw15.WriteLine(medex(i))
            Next
            sw15.WriteLine(acstat)
            sw15.WriteLine(AxWindowsMediaPlayer1.settings.volume)
        End Using
        PictureBox1.Focus()
    End Sub
    ''' <summary>
    ''' Favourite slot 11, with the same rule as Button1_Click.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        If inz = 1 Then
            ' Slot 11 is the last slot the file holds; medex is sized to 50, but slots 12 upward
            ' are never read, written or recalled.
            medex(11) = acstat
            inz = 0
            PictureBox3.Visible = False
        Else
            If medex(11) >= 1 And medex(11) <= pocstat Then
                acstat = medex(11)
                posun = 1
                Label1.Text = Mid(namstat(acstat), posun, disk)
                PictureBox2.Width = 1 + Int(169 * acstat / pocstat)
                AxWindowsMediaPlayer1.URL = staturl(acstat)
            End If
        End If
        Using sw16 As StreamWriter = New StreamWriter("wrscon.txt")
            For i = 1 To 11
                sw16.WriteLine(medex(i))
            Next
            sw16.WriteLine(acstat)
            sw16.WriteLine(AxWindowsMediaPlayer1.settings.volume)
        End Using
        PictureBox1.Focus()
    End Sub
    ''' <summary>
    ''' Toggles store mode; PictureBox3 shows while it is on. Nothing is saved until a favourite
    ''' button is pressed.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        ' Each press flips the mode, so pressing twice cancels an armed store without touching any
        ' slot or the file.
        If inz = 0 Then
            inz = 1
            ' PictureBox3 is the only visible sign that the next favourite press will store
            ' instead of tune.
            PictureBox3.Visible = True
        Else
            inz = 0
            PictureBox3.Visible = False
        End If
        PictureBox1.Focus()
    End Sub
    ''' <summary>
    ''' Minimise button. It leaves store mode first; the next tick then puts the scroll text into
    ''' the title.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        ' Leaving store mode here means a store armed before minimising is gone when the window
        ' comes back.
        If inz = 1 Then
            inz = 0
            PictureBox3.Visible = False
        End If
        PictureBox1.Focus()
        ' The timer keeps running while minimised, and Timer1_Tick checks WindowState on each run,
        ' so the title starts showing the scroll text within one tick.
        Me.WindowState = FormWindowState.Minimized
    End Sub
    ''' <summary>
    ''' OFF button. The file is written here first because End stops the program at once.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        ' Does not clear store mode first; inz is never saved, so an armed store is simply lost on
        ' exit.
        Using sw17 As StreamWriter = New StreamWriter("wrscon.txt")
            For i = 1 To 11
                sw17.WriteLine(medex(i))
            Next
            sw17.WriteLine(acstat)
            sw17.WriteLine(AxWindowsMediaPlayer1.settings.volume)
        End Using
        End
    End Sub
    ''' <summary>
    ''' Saves when the window is closed by other means, in the same 13-line layout.
    ''' </summary>
    Private Sub Form1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Saves regardless of mem, so step or volume clicks still below the fifth are not lost
        ' when the window closes this way.
        Using sw18 As StreamWriter = New StreamWriter("wrscon.txt")
            For i = 1 To 11
                sw18.WriteLine(medex(i))
            Next
            sw18.WriteLine(acstat)
            sw18.WriteLine(AxWindowsMediaPlayer1.settings.volume)
        End Using
    End Sub
    ''' <summary>
    ''' Runs every 250 ms (Timer1.Interval), so the name moves four characters per second and the
    ''' clock refreshes at the same rate.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' TimeOfDay carries no date part, so its string form shows only the time.
        Label2.Text = TimeOfDay
        ' Shows the window at posun before advancing it, so after a station change position 1 is
        ' the first frame shown.
        Label1.Text = Mid(namstat(acstat), posun, disk)
        ' While minimised, the title shows the scrolling window, so the station name appears on
        ' the taskbar button.
        If Me.WindowState = FormWindowState.Minimized Then
            ' Label1.Text was set just above, so the title carries the same 30 characters as the
            ' label and moves with it once per tick.
            Me.Text = Label1.Text
        End If
        ' Restores the title saved in namap once the window is no longer minimised.
        If Not Me.WindowState = FormWindowState.Minimized Then
            ' Assigned on every tick while the window is not minimised, not only once after a
            ' restore; the value is the same each time.
            Me.Text = namap
        End If
        ' Advanced after the frame is shown, so the wrap check below sets the start of the next
        ' tick's frame, not the one just drawn.
        posun = posun + 1
        ' When the window would run past the end of the text, posun jumps back by whole copies of
        ' one station unit. The label keeps the same characters, so the name seems to scroll
        ' without end. The new start is always at least 6 and lands inside the text only while
        ' disk stays at or below the 100 used to build the copies in Form1_Load.
        If posun + disk > Len(namstat(acstat)) Then
            ' por counts how many whole units fit inside the window: Int(30 / L) is 0 for units
            ' longer than 30 characters, 1 for 16 to 30, and 2 for 11 to 15. Example for 0: a
            ' 31-character unit has 3 copies and a 128-character text, so posun 99 wraps to 0 * 31
            ' + 31 - 30 + 5 = 6, exactly 93 = 3 * 31 back.
            Dim por As Integer = Int(disk / lennam(acstat))
            ' Worked example for " -- (6) Radio 7 - Deutschland". Here lennam is 29, and the text
            ' is 4 copies plus " -- ", 120 characters. The last window shown starts at 90, so the
            ' next tick gives 91, and 91 + 30 > 120. Then por = Int(30 / 29) = 1 and posun = 1 * 29
            ' + 29 - 30 + 5 = 33. Position 33 lies 58 = 2 * 29 before 91, so window 33 shows the
            ' same 30 characters as window 91, and the name moves on by one character. The +5 is
            ' the length of the closing " -- " added in Form1_Load, plus 1 for the next window.
            posun = por * lennam(acstat) + lennam(acstat) - disk + 5
        End If
        ' Takes the weekday as a number, the enum value converting to Integer on assignment, so
        ' the cases below compare plain numbers.
        Dim dt As Integer
        ' Set by every branch of the Select below before it is read.
        Dim den As String
        ' DayOfWeek counts Sunday as 0 and Saturday as 6. The cases map them to German
        ' abbreviations, each with a trailing space before the date.
        dt = Today.DayOfWeek
        Select Case dt
            ' Monday is 1 in DayOfWeek, so the list starts here and Sunday, 0, comes last.
            Case 1 : den = "MON "
            Case 2 : den = "DIE "
            Case 3 : den = "MIT "
            Case 4 : den = "DON "
            Case 5 : den = "FRE "
            Case 6 : den = "SAM "
            ' Sunday sits at the end of the list but still matches value 0; the order of the cases
            ' does not matter because each value appears once.
            Case 0 : den = "SON "
            Case Else : den = ""
        End Select
        ' Today has midnight as its time, so its string form shows only the date, in the current
        ' culture's format.
        Label3.Text = den & Today
    End Sub
End Class
