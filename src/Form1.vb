''' <summary>
''' Main window of the radio player. All state lives in these fields. The three station arrays run
''' in parallel and are indexed from 1 to pocstat; index 0 is never used. Every handler that changes
''' the station does the same four steps: reset posun, redraw Label1, resize PictureBox2, and load
''' staturl(acstat) into the player.
''' </summary>
Public Class Form1
    Dim Station As String
    ''' <summary>
    ''' Stream address for each station, filled for indices 1 to 349 in Form1_Load. It must match
    ''' namstat and countstat index for index. The index is also shown in the display and stored in
    ''' wrscon.txt, so renumbering an entry changes which station a saved preset points at.
    ''' </summary>
    Dim staturl(1000) As String
    ''' <summary>
    ''' Display name for each station. Form1_Load rewrites each entry into a repeated marquee
    ''' string, so after loading it no longer holds the bare name.
    ''' </summary>
    Dim namstat(1000) As String
    ''' <summary>
    ''' Country text for each station. It is appended to the display string once in Form1_Load and
    ''' is not read afterwards.
    ''' </summary>
    Dim countstat(1000) As String
    ''' <summary>
    ''' Length of one marquee segment " -- (n) name - country" for each station, recorded before the
    ''' segment is repeated. Timer1_Tick needs it to wrap the scroll.
    ''' </summary>
    Dim lennam(1000) As Integer
    ''' <summary>
    ''' Number of stations in the table. It must equal the highest filled index. It bounds
    ''' next/previous wrapping, the random start pick, preset validation and the position bar.
    ''' </summary>
    Dim pocstat As Integer
    ''' <summary>
    ''' Index of the station being played. Once Form1_Load has validated it, it stays in 1..pocstat.
    ''' It is written to wrscon.txt as the twelfth line.
    ''' </summary>
    Dim acstat As Integer
    ''' <summary>
    ''' Count of station and volume presses since the file was last written. It goes back to 0 on
    ''' every fifth press.
    ''' </summary>
    Dim mem As Integer
    ''' <summary>
    ''' Preset store mode: 1 after Button12 is pressed, 0 otherwise. While it is 1, the next preset
    ''' button saves the current station instead of recalling one, and PictureBox3 is shown as the
    ''' indicator.
    ''' </summary>
    Dim inz As Integer
    ''' <summary>
    ''' Preset slots. Only indices 1 to 11 are used, one per preset button. 0 means an empty slot,
    ''' and any value outside 1..pocstat is treated as empty on recall.
    ''' </summary>
    Dim medex(50) As Integer
    ''' <summary>
    ''' Volume read from wrscon.txt at startup (50 if there is no file). It is applied once in
    ''' Form1_Load. Later volume changes go straight to the player's settings and are not copied
    ''' back here.
    ''' </summary>
    Dim rvol As Integer
    Dim nam As String
    ''' <summary>
    ''' 1-based start position of the marquee window inside namstat(acstat). It is set to 1 on every
    ''' station change and moves one character per timer tick.
    ''' </summary>
    Dim posun As Integer
    ''' <summary>
    ''' Width of the marquee window in characters (30), passed to Mid$ for Label1 and used by the
    ''' wrap step in Timer1_Tick.
    ''' </summary>
    Dim disk As Integer
    ''' <summary>
    ''' Window title captured at load. It is put back whenever the window is not minimised.
    ''' </summary>
    Dim namap As String

    ''' <summary>
    ''' Startup: sets defaults, reads or creates wrscon.txt, builds the station table and marquee
    ''' strings, picks the starting station and starts playback. The table must be complete before
    ''' acstat is used as an index at the end.
    ''' </summary>
    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer

        ' Must match the last index filled in staturl, namstat and countstat below.
        pocstat = 349
        acstat = 0
        rvol = 50
        inz = 0
        mem = 0
        ' Defaults. When the file is read, its values replace acstat and rvol.
        posun = 1
        disk = 30

        ' Seeds Rnd from the system timer, so the random starting station differs between runs.
        Randomize()
        ' Keeps the designer title so Timer1_Tick can restore it after showing the marquee in the
        ' title while minimised.
        namap = Me.Text

        ' Any runtime error in the file handling below jumps straight to label 10. A locked,
        ' unreadable or unwritable wrscon.txt therefore does not stop startup. The station table
        ' is still built, and either the defaults above or the values read before the failure stay
        ' in effect.
        On Error GoTo 10
        ' The path is relative. The file is looked up in the current working directory, which is
        ' not necessarily the folder of the executable.
        If IO.File.Exists("wrscon.txt") = False Then
            ' First run: writes the 13-line layout that every save uses: eleven preset lines, the
            ' station line and the volume line. Presets start at 0 (empty) and the station line at
            ' 0, so the next start also picks a random station unless a save happens first. rvol
            ' keeps its default of 50 on this path.
            Using sw As New IO.StreamWriter("wrscon.txt")
                For i = 1 To 11
                    sw.WriteLine(0)
                Next i
                sw.WriteLine(acstat)
                sw.WriteLine(AxWindowsMediaPlayer1.settings.volume)
            End Using
        Else
            ' Reads in the same order the saves write. Val takes the leading number of each line
            ' and gives 0 for text that does not start with one. A damaged line therefore becomes
            ' an empty preset, a random start, or a volume of 0.
            Using sr As New IO.StreamReader("wrscon.txt")
                For i = 1 To 11
                    medex(i) = Val(sr.ReadLine)
                Next i
                acstat = Val(sr.ReadLine)
                rvol = Val(sr.ReadLine)
            End Using
        End If

10:
        ' Station table. The trailing remarks on these lines carry name and country, but the text
        ' actually shown comes from namstat and countstat below. Those arrays must keep the same
        ' order.
        staturl(1) = "http://201.225.119.107:8000/tnt" 'Vision Global Radio -Republica de Panama
        staturl(2) = "http://streaming.promomedios.com:8008/" 'XHMBM  Millenium Bella Musica   - Estados Unidos Mexicanos
        staturl(3) = "http://82.165.199.72/02-xtrafm-cbr.m3u" 'Xtra FM -Reino de Espana
        staturl(4) = "http://podcast.rtvcm.es:8000/stream.m3u" 'RCM -Reino de Espana
        statUrl(5) = "http://www.lt24online.com.ar/lt24am.m3u" 'FM 88 88.3 -Republica Argentina
        statUrl(6) = "http://cdne.unored.com:8000/wapa" 'WAPA -Estado Libre Asociado de Puerto Rico
        statUrl(7) = "http://stream.radio.uchile.cl/" 'Radio Universidad de Chile FM  -Republica de Chile
        statUrl(8) = "http://208.80.54.51/XHCHAFM" 'Stereo Hits FM -Estados Unidos Mexicanos
        statUrl(9) = "http://agendaadm.ula.ve:8080/" 'ULA FM  -Republica Bolivariana de Venezuela
        statUrl(10) = "http://streaming204.radionomy.com/RADIO-RECUERDOS-ONLINE?group=999" 'Radio Recuerdos Online  -Republica de El Salvador
        statUrl(11) = "http://81.95.0.66:8100/" 'Radio Olot -Reino de Espana
        statUrl(12) = "http://84.232.113.170:8000/40Benidorm.mp3.m3u" 'Los 40 Benidorm   -Reino de Espana
        statUrl(13) = "http://4103.live.streamtheworld.com:3690/SER_TOLEDO_SC" 'Cadena Ser Toledo   -Reino de Espana
        statUrl(14) = "http://stream.live-inselradio.com:8000/" 'Mallorca Inselradio  -Reino de Espana
        statUrl(15) = "http://www.chronixradio.com/cxrgrit/listen/listen.asx" 'Chronix Grit  -Estados Unidos Mexicanos
        statUrl(16) = "http://streaming.radiouniversidad.pr:8062" 'Radio Universidad   -Estado Libre Asociado de Puerto Rico
        statUrl(17) = "http://www.listenlive.eu/euskadiirratia.m3u" 'EiTB Euskadi Irratia   -Reino de Espana
        statUrl(18) = "http://usa15.ciudaddigital.com.uy:8088/Reconquista" 'Radio Reconquista  -Republica Oriental del Uruguay
        statUrl(19) = "http://listen.radionomy.com/princoradio" 'PRINCORADIO -Republica del Peru
        statUrl(20) = "http://streaming.localhost.net.ar:8010/" 'LU100 Capital Antena 10  -Republica Argentina
        statUrl(21) = "http://174.122.121.106:8000/movidita-mp3" 'La Movidita - Cinco Radio  -Estados Unidos Mexicanos
        statUrl(22) = "http://85.17.177.8:8040/stream" 'Central FM   -Reino de Espana
        statUrl(23) = "http://radio.sodreuruguay.com:9120/" 'SODRE Clasica -Republica Oriental del Uruguay
        statUrl(24) = "http://radio7.oye.fm:7501/" 'Radio 7   -Reino de Espana
        statUrl(25) = "http://www.xevt.com:8000/" 'XEVT La Imagen de la Radio AM  -Estados Unidos Mexicanos
        statUrl(26) = "http://radio.sodreuruguay.com:9160/" 'Sodre Emisora del Sur -Republica Oriental del Uruguay
        statUrl(27) = "http://streamer1.towebs.com:56661/rivadavia.mp3" 'Rivadavia -Republica Argentina
        statUrl(28) = "http://radio.sodreuruguay.com:9170/" 'Sodre FM Babel -Republica Oriental del Uruguay
        statUrl(29) = "http://www.catmusica.cat/directes/catclassica_http.m3u" 'CatClassica   -Reino de Espana
        statUrl(30) = "http://www.radiovallekas.org/emision.m3u" 'Radio Vallekas -Reino de Espana
        statUrl(31) = "http://fmlafquen.com.ar:8010/" 'FM Lafquen -Republica Argentina
        statUrl(32) = "http://srv5.icecaster.com:8000/radiofmamiga.m3u" 'Radio Amiga  -Republica de Guatemala
        statUrl(33) = "http://streaming01.ib3radio.com:8000/ib3radio.mp3.m3u" 'IB3 Radio -Reino de Espana
        statUrl(34) = "http://5293.live.streamtheworld.com:80/SER_VALENCIA_SC" 'Cadena Ser Radio Valencia  -Reino de Espana
        statUrl(35) = "http://www.live365.com/play/observerradio" 'Observer Radio -State of Antigua and Barbuda
        statUrl(36) = "http://radiolk.cnwks.ws:8199" 'Radio LK - RLK -Republica Argentina
        statUrl(37) = "http://radios.dominiocreativo.net:10250/coolfm.m3u" 'Radio Cool  -Republica de El Salvador
        statUrl(38) = "http://1721.live.streamtheworld.com/MMRDO_SC" 'FM TU   -Estados Unidos Mexicanos
        statUrl(39) = "http://190.9.128.238:8080/radiomundial" 'YVKE Mundial Caracas  -Republica Bolivariana de Venezuela
        statUrl(40) = "http://pwstreaming.net:8658/" 'La Isla FM  -Republica Argentina
        statUrl(41) = "http://radiomdq.serverroom.us:8254/" 'Radio MDQ  -Republica del Paraguay
        statUrl(42) = "http://srv7.icecaster.com:8000/radiocigarra.m3u" 'Cigarra FM   -Republica de Chile
        statUrl(43) = "http://4083.live.streamtheworld.com:3690/SER_EXTREMADURA_SC" 'Cadena Ser Extremadura   -Reino de Espana
        statUrl(44) = "http://www.kebuena105.com/radio.asx" 'Ke Buena 105 FM  -Republica Dominicana
        statUrl(45) = "http://streaming.guaranidigital.com.ar:8000/cadena.m3u" 'LT25 Guarani 970 AM  -Republica Argentina
        statUrl(46) = "http://94.23.4.141:8012/" 'Radio Rapita -Reino de Espana
        statUrl(47) = "http://radio.oporthost.com:8010/" 'Tiempo FM  -Republica Argentina
        statUrl(48) = "http://linux.bahiaservers.com:10270/" 'FM Diez  -Republica Argentina
        statUrl(49) = "http://www.xedu860.com/stream_files/xedu860.m3u" 'XEDU AM  -Estados Unidos Mexicanos
        statUrl(50) = "http://radio6.domint.net:8040" 'La 91 FM  -Republica Dominicana
        statUrl(51) = "http://72.29.70.19:8102/" 'El Imparcial de Chiapas  -Estados Unidos Mexicanos
        statUrl(52) = "http://5243.live.streamtheworld.com:80/SER_ZARAGOZA_SC" 'Cadena Ser Radio Zaragoza   -Reino de Espana
        statUrl(53) = "http://usa15.ciudaddigital.com.uy:8000/carve" 'CX 16 Radio Carve  -Republica Oriental del Uruguay
        statUrl(54) = "http://72.29.81.205:8024" 'AM Lider  -Republica Argentina
        statUrl(55) = "http://www.radiomarina.com/inc/listen.m3u" 'Radio Marina  -Reino de Espana
        statUrl(56) = "http://67.212.189.124:80" 'CEROdB Radio -Republica Argentina
        statUrl(57) = "http://audio.telpin.com.ar:80/power" 'Power Radio  -Republica Argentina
        statUrl(58) = "http://190.9.128.238:8080/mundialzulia" 'YVKE Mundial Zulia  -Republica Bolivariana de Venezuela
        statUrl(59) = "http://www.catradio.cat/directes/icatrumba_http.m3u" 'iCatRumba -Reino de Espana
        statUrl(60) = "http://208.43.9.96:8106/" 'Ace FM   -Reino de Espana
        statUrl(61) = "http://listen.radionomy.com/la-grupera-radio" 'La Grupera -Estados Unidos Mexicanos
        statUrl(62) = "http://canalflamenco.rtva.stream.flumotion.com/rtva/canalflamenco.mp3.m3u" 'RTVA Canal Flamenco Radio -Reino de Espana
        statUrl(63) = "http://fm.uncu.edu.ar:8000" 'Radio UNCUYO  -Republica Argentina
        statUrl(64) = "http://77.68.54.175:9030" 'PRIMERA 88.1 FM  -Republica Dominicana
        statUrl(65) = "http://174.122.121.106:8000/hr-mp3" 'La HR - Cinco Radio  -Estados Unidos Mexicanos
        statUrl(66) = "http://canalfiestaradio.rtva.stream.flumotion.com/rtva/canalfiestaradio_master.mp3.m3u" 'RTVA Canal Fiesta Radio -Reino de Espana
        statUrl(67) = "http://ns5.emisionlocal.com:8016/" 'Radio Aguilar  -Reino de Espana
        statUrl(68) = "http://www.unored.com/streams/redentor104.asx" 'Redentor 104.1 - WERR -Estado Libre Asociado de Puerto Rico
        statUrl(69) = "http://listen.radionomy.com/radioreggaetonpuro" 'Reggateon Puro -Republica Argentina
        statUrl(70) = "http://radioefimera.com:8080/" 'Radio Efimera -Estados Unidos Mexicanos
        statUrl(71) = "http://91.121.134.23:8000/radiografiatj.mp3" 'Radiografia TJ -Estados Unidos Mexicanos
        statUrl(72) = "http://www.listenlive.eu/oyeradio.m3u" 'Oye Radio -Reino de Espana
        statUrl(73) = "http://200.6.211.210:8000" 'Radio Circuito San Juan  -Republica de Guatemala
        statUrl(74) = "http://stream.cibersoft.com:8170" 'Treffpunkt Deutschland  -Republica Argentina
        statUrl(75) = "http://188.93.73.98:8074" 'Radio Popular de Bilbao -Reino de Espana
        statUrl(76) = "http://4613.live.streamtheworld.com:3690/SER_SEVILLA_SC" 'Cadena Ser Radio Sevilla   -Reino de Espana
        statUrl(77) = "http://streaming.jargon.com.ar:15434/" 'Cadena tropical  -Republica Argentina
        statUrl(78) = "http://listen.radionomy.com/radioexpresolatino" 'Radio Expreso Latino -Republica de Colombia
        statUrl(79) = "http://audio.hostmas.biz:8000/estrellacolombia.m3u" 'Estrella Colombia FM  -Republica de Colombia
        statUrl(80) = "http://200.58.125.4:2220/" 'Caseros FM  -Republica Argentina
        statUrl(81) = "http://audio-online.net:23500/" 'Loca FM Madrid  -Reino de Espana
        statUrl(82) = "http://200.43.78.12:8000/" 'LT41 AM   -Republica Argentina
        statUrl(83) = "http://radio.unsl.edu.ar:8000/" 'Universidad Nacional de San Luis -Republica Argentina
        statUrl(84) = "http://64.120.170.53:8000" 'Radio Anglo Latina -Republica de Chile
        statUrl(85) = "http://190.92.51.50:8000/" 'Stereo Azul -Republica de Honduras
        statUrl(86) = "http://95.211.22.17:8002/" 'Radio Planeta -Reino de Espana
        statUrl(87) = "http://cheese.wavestreamer.com:7815/" 'Adi Shakti Net Radio  -Republica Argentina
        statUrl(88) = "http://95.211.8.225:8000/" 'Holiday Gym FM  -Reino de Espana
        statUrl(89) = "http://94.23.22.181:8031/" 'ABC Punto Radio  -Reino de Espana
        statUrl(90) = "http://radio.domint.net:8120/;stream.nsv" 'raices  -Republica Dominicana
        statUrl(91) = "http://radiopepito.purestream.net:8010/" 'Radio Pepito  -Estados Unidos Mexicanos
        statUrl(92) = "http://www.chronixradio.com/cxrmetal/listen/listen.asx" 'Chronix Metal  -Estados Unidos Mexicanos
        statUrl(93) = "http://190.35.127.138:8000/" 'Estereo Vida 105.1 fm  -Republica de Panama
        statUrl(94) = "http://5293.live.streamtheworld.com:80/SER_BARCELONA_SC" 'Cadena Ser Radio Barcelona  -Reino de Espana
        statUrl(95) = "http://67.23.224.213:8006" 'Radio Fa  -Estados Unidos Mexicanos
        statUrl(96) = "http://85.48.163.31:8000/" 'Onda Borox  -Reino de Espana
        statUrl(97) = "http://stream.infomagia.com:8030/" 'Radio Callao  -Republica del Peru
        statUrl(98) = "http://4633.live.streamtheworld.com:443/SER_PAMPLONA_SC" 'Cadena Ser Radio Pamplona  -Reino de Espana
        statUrl(99) = "http://listen.radionomy.com/teguzstereoreggae.m3u" 'TeguZStereo - Reggae  -Republica de Honduras
        statUrl(100) = "http://luxweradio2.luxwer.net:8207" 'VOX FM 101.9 fm  -Republica de Honduras
        statUrl(101) = "http://www.globalpc.net/stereo91/Audios/xhnoe-fm-2.asx" 'Stereo 91  -Estados Unidos Mexicanos
        statUrl(102) = "http://listen.radionomy.com/retro-web" 'Cafulcura radioweb -Republica Argentina
        statUrl(103) = "http://mozart.usm.cl:8000/" 'Radio Utfsm -Republica de Chile
        statUrl(104) = "http://listen.radionomy.com/cristalrelax.m3u" 'Cristal Relax  -Republica de Costa Rica
        statUrl(105) = "http://174.122.121.106:8000/puntodigital-mp3" 'Punto Digital - Cinco Radio  -Estados Unidos Mexicanos
        statUrl(106) = "http://178.19.116.3:60007/stream" 'Yumbo FM  -Reino de Espana
        statUrl(107) = "http://190.223.63.71:6524" 'Radio Nacional del Peru  -Republica del Peru
        statUrl(108) = "http://91.121.68.52:8054/" 'esRadio -Reino de Espana
        statUrl(109) = "http://200.68.81.65:8000/am530" 'La Voz de las Madres  -Republica Argentina
        statUrl(110) = "http://77.68.54.175:10110" 'La N 103.5 -Republica Dominicana
        statUrl(111) = "http://91.121.77.67:8070/" 'Trak FM  -Reino de Espana
        statUrl(112) = "http://streaming.radiorioja.es:9996/" 'Radio Rioja Cadena Ser  -Reino de Espana
        statUrl(113) = "http://65.60.52.122:8597/" 'Radio Caff  -Republica Argentina
        statUrl(114) = "http://67.212.189.122:8173/" 'CNTP Radio -Republica de Panama
        statUrl(115) = "http://76.72.167.27:8014/" 'Radio Sur Adeje  -Reino de Espana
        statUrl(116) = "http://giss.tv:8000/lamil35.mp3" 'Radio Lamil35  -Republica Argentina
        statUrl(117) = "http://www.catradio.cat/directes/totcat_http.m3u" 'totCat  -Reino de Espana
        statUrl(118) = "http://64.150.191.39:8434" 'Bay Radio  -Reino de Espana
        statUrl(119) = "http://91.121.77.67:8056/" 'Onda Cieza  -Reino de Espana
        statUrl(120) = "http://radioam1470.dyndns.org:2290/" 'Radio AM 1470  -Republica Argentina
        statUrl(121) = "http://usa8-vn.mixstream.net:8102" 'Dial fm -Republica de El Salvador
        statUrl(122) = "http://www.radiointerdominios.com:8046/" 'Mataro Radio -Reino de Espana
        statUrl(123) = "http://s3.streammonster.com:8286/" 'Talk Radio Europe  -Reino de Espana
        statUrl(124) = "http://streaming3.radiocat.net/" 'RAC 1  -Reino de Espana
        statUrl(125) = "http://usa8-vn.mixstream.net:8140" 'ABC 100.1 -Republica de El Salvador
        statUrl(126) = "http://www.discomusicradio.com:8100/" 'Disco Music Radio -Reino de Espana
        statUrl(127) = "http://sc.digitalproserver.com:9480/" 'Genesis 98.9 FM  -Republica Argentina
        statUrl(128) = "http://sc.digitalproserver.com:9554/" 'Radio Estrella del Mar  -Republica de Chile
        statUrl(129) = "http://usa8-vn.mixstream.net:8144" 'Super Estrella -Republica de El Salvador
        statUrl(130) = "http://usa8-vn.mixstream.net:8146" 'Radio Astral -Republica de El Salvador
        statUrl(131) = "http://streaming208.radionomy.com/Pumpkin?group=0&countrycode=AR" 'Pumpkin -Republica de Costa Rica
        statUrl(132) = "http://194.169.201.177:8085/liveM80.mp3.m3u" 'M80 Radio -Reino de Espana
        statUrl(133) = "http://derstream.com:3040/" 'Mix 101 -Reino de Espana
        statUrl(134) = "http://www.radiocero.com.uy/radiocero.asx" 'Radiocero -Republica Oriental del Uruguay
        statUrl(135) = "http://109.73.165.217:9986/" 'Portobelo Stereo -Republica de Panama
        statUrl(136) = "http://200.105.233.4:1050/" 'Radio La Red -Republica del Ecuador
        statUrl(137) = "http://listen.radionomy.com/donaorgasmos" 'Radio Dona Orgasmos -Republica del Peru
        statUrl(138) = "http://188.93.73.98:8128/" 'Radio Amistad -Reino de Espana
        statUrl(139) = "http://cast2.chilestreaming.com:8046/" 'Radio Maray FM -Republica de Chile
        statUrl(140) = "http://escuchar.ondaceronoroeste.es/playlists/ondacero.m3u" 'Onda Cero Noroeste -Reino de Espana
        statUrl(141) = "http://adcserver.net:8070/" 'Impacto 93.3 FM -Republica Argentina
        statUrl(142) = "http://realserver2.megalink.com:8020/" 'Estelar FM -Estado Plurinacional de Bolivia
        statUrl(143) = "http://200.43.192.20:8010/" 'Antena 10 -Republica Argentina
        statUrl(144) = "http://listen.radionomy.com/hagaremix" 'HAGA Remix -Republica del Ecuador
        statUrl(145) = "http://radios.dominiocreativo.net:10250/monumental.m3u" 'Radio Monumental -Republica de El Salvador
        statUrl(146) = "http://realserver2.megalink.com:8130/" 'Majestad FM -Estado Plurinacional de Bolivia
        statUrl(147) = "http://4103.live.streamtheworld.com:3690/SER_MALLORCA_SC" 'Cadena Ser I.Ballears -Reino de Espana
        statUrl(148) = "http://multimedia.neunet.com.ar:8000/" 'Radio LU19 -Republica Argentina
        statUrl(149) = "http://www.listenlive.eu/radioeuskadi.m3u" 'EiTB Radio Euskadi -Reino de Espana
        statUrl(150) = "http://174.122.121.106:8000/stereomax-mp3" 'Stereo Max FM -Estados Unidos Mexicanos
        statUrl(151) = "http://148.202.165.1:8000/" 'Red Radio Universidad de Guadalajara -Estados Unidos Mexicanos
        statUrl(152) = "http://moodle.udc.com.mx:8000/;stream.nsv" 'UDCI Radio -Estados Unidos Mexicanos
        statUrl(153) = "http://200.62.54.112:8008/" 'Radio Guemes FM -Republica Argentina
        statUrl(154) = "http://200.87.173.12:8000/" 'Estrella FM -Estado Plurinacional de Bolivia
        statUrl(155) = "http://87.106.247.182:9017/stream.m3u" 'Radio Andujar -Reino de Espana
        statUrl(156) = "http://www.radiomontecarlo.com.uy/cx20.asx" 'Monte Carlo -Republica Oriental del Uruguay
        statUrl(157) = "http://200.58.115.183:5000" 'Radio Independencia -Republica Argentina
        statUrl(158) = "http://radio.alphamx.net:8070/" 'RMX Queretaro -Estados Unidos Mexicanos
        statUrl(159) = "http://radio.alphamx.net:8126/" 'XHOY  Senal 90 90.7 FM -Estados Unidos Mexicanos
        statUrl(160) = "http://66.240.202.106:8062" 'radiovisa 90.1 -Estados Unidos Mexicanos
        statUrl(161) = "http://atanua.broadcastchile.cl:4080/" 'Radio Aconcagua -Republica de Chile
        statUrl(162) = "http://www.radioubb.cl/radioubb.m3u" 'UBB AM -Republica de Chile
        statUrl(163) = "http://stream2.servercristianonetwork.com:8096" 'Radio Maranatha -Republica de Nicaragua
        statUrl(164) = "http://200.69.195.16:8001/" 'FM Record -Republica Argentina
        statUrl(165) = "http://204.45.73.122:8136/" 'Radio 102nueve -Republica de El Salvador
        statUrl(166) = "http://radiosur.dyndns-free.com:8000/" 'Sur 92.1 FM -Republica de Chile
        statUrl(167) = "http://4633.live.streamtheworld.com:3690/SER_TENERIFE_SC" 'Cadena Ser Radio Club Tenerife -Reino de Espana
        statUrl(168) = "http://prositel2.com:8003/live.m3u" 'Vinilo FM -Reino de Espana
        statUrl(169) = "http://216.251.77.56:8000/" 'XEK La Estacion Grande de Nuevo Laredo AM -Estados Unidos Mexicanos
        statUrl(170) = "http://radio.alphamx.net:8068/" 'RMX Torreon -Estados Unidos Mexicanos
        statUrl(171) = "http://65.254.42.234:8060/" 'Radiovision 92.1 FM -Republica Argentina
        statUrl(172) = "http://91.121.166.38:7420/" 'Atlantis FM -Reino de Espana
        statUrl(173) = "http://radio.alphamx.net:8096/" 'RMX Laredo -Estados Unidos Mexicanos
        statUrl(174) = "http://streaming203.radionomy.com/Radio-Retro-Rock--Pop" 'Radio Retro -Republica del Peru
        statUrl(175) = "http://tesla.todoexitos.com:6140/" 'Radio Oasis -Reino de Espana
        statUrl(176) = "http://176.31.245.161:8023/stream" 'AMC Radio 5 -Reino de Espana
        statUrl(177) = "http://65.254.42.234:9060/" 'Del Lago FM -Republica Argentina
        statUrl(178) = "http://190.54.48.154:8040/" 'FM OK IQUIQUE -Republica de Chile
        statUrl(179) = "http://radios.dominiocreativo.net:10250/doremix.m3u" 'Doremix FM -Republica de El Salvador
        statUrl(180) = "http://176.31.245.161:8009" 'Boca Radio -Reino de Espana
        statUrl(181) = "http://65.254.54.218:8500/" 'Radio Ñanduti -Republica del Paraguay
        statUrl(182) = "http://95.211.115.197:8004" 'kmradio -Estados Unidos Mexicanos
        statUrl(183) = "http://65.254.54.218:8600/" 'Rock & Pop -Republica del Paraguay
        statUrl(184) = "http://88.208.232.166:8010" 'La Kalle -Republica Dominicana
        statUrl(185) = "http://s7.voscast.com:7608/" 'Inolvidable FM 95.8 -Reino de Espana
        statUrl(186) = "http://82.165.199.72:8000/" 'Xtra FM -Reino de Espana
        statUrl(187) = "http://94.75.234.135:8052/" 'bi fm -Reino de Espana
        statUrl(188) = "http://listen.radionomy.com/cubania" 'Cubania Radio -Republica de Cuba
        statUrl(189) = "http://stream.radio.uchile.cl:80/;foo.mp3" 'Universidad de Chile -Republica de Chile
        statUrl(190) = "http://www.listenlive.eu/radiovitoria.m3u" 'EiTB Radio Vitoria  -Reino de Espana
        statUrl(191) = "http://radioserver7.profesionalhosting.com:11199/?sid=1" 'Alzira Radio -Reino de Espana
        statUrl(192) = "http://streaming204.radionomy.com/Los-Mimos" 'Música para mimos -Republica Argentina
        statUrl(193) = "http://67.205.76.173:9019/" 'Masters 107.3 FM -Republica Argentina
        statUrl(194) = "http://sc2.digitalproserver.com:8054/" 'Interamericana AM  -Republica de Chile
        statUrl(195) = "http://216.69.177.82:8016/" 'Radio Placeres FM -Republica de Chile
        statUrl(196) = "http://ns102.emisionlocal.com:9016/" 'Atlantico FM -Reino de Espana
        statUrl(197) = "http://4633.live.streamtheworld.com:443/CADENASER_SC" 'Cadena Ser -Reino de Espana
        statUrl(198) = "http://listen.radionomy.com/abaco-libros-y-cafe-radio" 'Abaco Libros y Cafe Radio -Republica de Colombia
        statUrl(199) = "http://usa4-vn.mixstream.net:9436/" 'Radio Del Sur -Republica Oriental del Uruguay
        statUrl(200) = "http://listen.radionomy.com/radio-de-la-esperanza" 'La Nueva Esperanza -Republica de Colombia
        statUrl(201) = "http://streamingraddios.com:7013/" 'FM Estilo -Republica Argentina
        statUrl(202) = "http://flaix.stream.flumotion.com/flaix/FLAIXfm.mp3.m3u" 'Flaix FM -Reino de Espana
        statUrl(203) = "http://www.catmusica.cat/directes/catmusica_http.m3u" 'Catalunya Musica -Reino de Espana
        statUrl(204) = "http://www.chamigonet.com.ar:9000/" 'Confluencia FM -Republica Argentina
        statUrl(205) = "http://200.58.112.14:11320/" 'Radio 911 FM -Republica Argentina
        statUrl(206) = "http://stream2.servercristianonetwork.com:8012" 'Cielos Abiertos -Republica de Colombia
        statUrl(207) = "http://ecuastream.com:9022" 'CRE -Republica del Ecuador
        statUrl(208) = "http://radioubb.cl:8000/online" 'Radio UBB.CL -Republica de Chile
        statUrl(209) = "http://www.radio36.com.uy/radio36.asx" 'CX 36 Radio Centenario -Republica Oriental del Uruguay
        statUrl(210) = "http://200.58.112.14:10090/" 'Flash 99.9 FM -Republica Argentina
        statUrl(211) = "http://200.58.112.14:10415/" 'Radio Murialdo y Familia FM -Republica Argentina
        statUrl(212) = "http://200.108.115.38:2123/" 'Cadena Eco -Republica Argentina
        statUrl(213) = "http://64.15.155.49:8405/vivo.m3u" 'Radio City 89.7 FM -Republica Argentina
        statUrl(214) = "http://927.servemp3.com:8000/" 'Lider FM -Republica Argentina
        statUrl(215) = "http://pirata.biz/mga128.m3u" 'Radio Pirata 99.9 FM Managua, Nicaragua -Republica de Nicaragua
        statUrl(216) = "http://canalsurradio.rtva.stream.flumotion.com/rtva/canalsurradio_master.mp3.m3u" 'RTVA CanalSur Radio -Reino de Espana
        statUrl(217) = "http://200.24.229.253:8020/" 'Radio UVM FM -Republica de Chile
        statUrl(218) = "http://148.202.114.39:8000/" 'XHAUT Universidad de Guadalajara -Estados Unidos Mexicanos
        statUrl(219) = "http://207.210.120.98:9020/" 'Fenix 100.3 FM -Republica Argentina
        statUrl(220) = "http://136.145.101.15:8062/" 'WRTU Radio Universidad NPR -Estado Libre Asociado de Puerto Rico
        statUrl(221) = "http://200.58.112.14:11855/" 'Radio Ciudad -Republica Argentina
        statUrl(222) = "http://91.121.150.156:7032/" 'Wee FM -Grenada
        statUrl(223) = "http://148.202.87.222:8000/" 'XHUGA Universidad de Guadalajara -Estados Unidos Mexicanos
        statUrl(224) = "http://200.24.229.253:8250/" 'Radio Valparaiso -Republica de Chile
        statUrl(225) = "http://72.55.133.101:8100/live.m3u" 'Decadas AM -Republica Argentina
        statUrl(226) = "http://176.28.48.100:11800/" 'torreFM -Reino de Espana
        statUrl(227) = "http://streamingraddios.com:7997/" 'El Valle LU18 640 AM -Republica Argentina
        statUrl(228) = "http://www.catradio.cat/directes/catinfo_http.m3u" 'Catalunya Informacio -Reino de Espana
        statUrl(229) = "http://200.24.229.253:8090/" 'Radio Ritoque FM -Republica de Chile
        statUrl(230) = "http://radioexterior.rtve.stream.flumotion.com/rtve/radioexterior.mp3.m3u" 'Radio Exterior -Reino de Espana
        statUrl(231) = "http://sc9.spacialnet.com:19422" 'La voz de el Tao -Republica de Colombia
        statUrl(232) = "http://173.255.205.241:9200" 'LT 29 Venado Tuerto -Republica Argentina
        statUrl(233) = "http://gum-fm01.streaming-pro.com:8018/" 'Gum FM -Reino de Espana
        statUrl(234) = "http://zonda.netlp.com.ar:8001/" 'Oasis 101.9 FM -Republica Argentina
        statUrl(235) = "http://www.listenlive.eu/gaztea.m3u" 'EiTB Gaztea -Reino de Espana
        statUrl(236) = "http://listen.radionomy.com/radio-cubana.m3u" 'Radio Cubana -Republica de Cuba
        statUrl(237) = "http://www.catradio.cat/directes/icatmon_http.m3u" 'iCatMon -Reino de Espana
        statUrl(238) = "http://190.61.208.74:28502/" 'FM Cristiana 88.3 -Republica Argentina
        statUrl(239) = "http://216.235.94.11:20874/" 'Radio La Primerisima -Republica de Nicaragua
        statUrl(240) = "http://213.251.186.148:9004/stream" '7.7 Radio -Reino de Espana
        statUrl(241) = "http://195.154.72.160:8036/" 'Cool FM -Reino de Espana
        statUrl(242) = "http://media.guardian.co.tt:8000/aakashvaniradio" 'Aakash Vani 106.5fm -Republic of Trinidad and Tobago
        statUrl(243) = "http://184.107.165.66:6036/" 'Radio Rancagua -Republica de Chile
        statUrl(244) = "http://freedom.wavestreamer.com:7429/" 'Bilbo Hiria Irratia -Reino de Espana
        statUrl(245) = "http://radioweb.radiomarcabarcelona.com:9000/stream.m3u" 'Radio Marca -Reino de Espana
        statUrl(246) = "http://5243.live.streamtheworld.com:443/CADENADIAL_SC" 'Cadena Dial -Reino de Espana
        statUrl(247) = "http://95.211.115.197:8068/" 'radio sudcalifornianos.mx -Estados Unidos Mexicanos
        statUrl(248) = "http://streaming105.radiocat.net/" 'RAC105 -Reino de Espana
        statUrl(249) = "http://audio.telpin.com.ar/power.m3u" 'Power 100.3 FM -Republica Argentina
        statUrl(250) = "http://99.198.110.162:8276/" 'Radio Fusion -Republica Argentina
        statUrl(251) = "http://stream2.beatproducciones.com:8012/" 'Activa FM -Reino de Espana
        statUrl(252) = "http://www.canelaradio.com/imagesFTP/mp3/quito/33.como_diablos_edi.mp3" 'Canela - Pichincha -Republica del Ecuador
        statUrl(253) = "http://s9.voscast.com:7586" 'RadioActiva 99.7 -Republica de Honduras
        statUrl(254) = "http://72.55.133.101:8100/live" 'Decadas -Republica Argentina
        statUrl(255) = "http://radioclasica.rtve.stream.flumotion.com/rtve/radioclasica.mp3.m3u" 'RNE Radio Clasica -Reino de Espana
        statUrl(256) = "http://www.catradio.cat/directes/icat_http.m3u" 'iCat FM -Reino de Espana
        statUrl(257) = "http://4083.live.streamtheworld.com:80/SER_BILBAO_SC" 'Cadena Ser Radio Bilbao -Reino de Espana
        statUrl(258) = "http://72.55.133.101:8400/live" 'Radio General San Martín -Republica Argentina
        statUrl(259) = "http://streaming.nuevotiempo.cl:8000/" 'Radio Nuevo Tiempo -Republica de Chile
        statUrl(260) = "http://ecuastream.com:9020/" 'JM Radio -Republica del Ecuador
        statUrl(261) = "http://184.107.176.178:9189/stream" 'Roca Firme Radio -Estados Unidos Mexicanos
        statUrl(262) = "http://ecuastream.com:9022/" 'Radio Colorado FM -Republica del Ecuador
        statUrl(263) = "http://stream2.beatproducciones.com:8076/" 'Radio Balear -Reino de Espana
        statUrl(264) = "http://www.totalfm.pt:8000/" 'FM Total -Republica Bolivariana de Venezuela
        statUrl(265) = "http://200.58.116.222:11130/" 'FM Uruguay -Republica Argentina
        statUrl(266) = "http://listen.radionomy.com/la-merenguera-digital" 'merenguera digital -Republica Dominicana
        statUrl(267) = "http://stream01.streamhier.nl:9010/" 'Holland FM -Reino de Espana
        statUrl(268) = "http://server1.beatproducciones.com:8052/" 'Radio Gigante -Reino de Espana
        statUrl(269) = "http://streaming207.radionomy.com/eblelportalqueuneasantamartaconelmundo" 'EBL Emisoras Bahia Linda -Republica de Colombia
        statUrl(270) = "http://5293.live.streamtheworld.com:443/SER_VALLADOLID_SC" 'Cadena Ser Radio Valladolid -Reino de Espana
        statUrl(271) = "http://srv7.icecaster.com:8000/fmmundo.m3u" 'FM Mundo -Republica del Ecuador
        statUrl(272) = "http://4003.live.streamtheworld.com:80/SER_MURCIA_SC" 'Cadena Ser Radio Murcia -Reino de Espana
        statUrl(273) = "http://audio.telpin.com.ar/radiomaestra.m3u" 'Maestra FM -Republica Argentina
        statUrl(274) = "http://207.210.120.98:19020/" 'Freeway FM -Republica Argentina
        statUrl(275) = "http://sc6.digitalproserver.com:7520/;?1297883496201.mp3" 'Estilo FM -Republica de Chile
        statUrl(276) = "http://radio.uaq.mx:8000/listen.mp3" 'Radio UAQ -Estados Unidos Mexicanos
        statUrl(277) = "http://www.listenlive.eu/cadenacope.m3u" 'Cadena Cope -Reino de Espana
        statUrl(278) = "http://200.58.114.129:11750/" 'Aries FM -Republica Argentina
        statUrl(279) = "http://194.169.201.177:8085/radioasturias.m3u" 'Radio Asturias SER -Reino de Espana
        statUrl(280) = "http://server2.20comunicacion.com:8026/" 'Uribe FM -Reino de Espana
        statUrl(281) = "http://148.202.119.233:8080/" 'XHUGG Universidad de Guadalajara -Estados Unidos Mexicanos
        statUrl(282) = "http://200.20.113.50:8000/lacolectiva.ogg" 'Colectiva Radio -Republica Argentina
        statUrl(283) = "http://server1.20comunicacion.com:8038/" 'Imagina Radio -Reino de Espana
        statUrl(284) = "http://www.radiocoolfm.com/cool.wvx" 'Radio-Cool -Republica de El Salvador
        statUrl(285) = "http://www.wackradio901fm.com:8000/stream128.mp3" 'WACK -Republic of Trinidad and Tobago
        statUrl(286) = "http://radio.udec.cl:8000/radioudec.m3u" 'Radio UDEC -Republica de Chile
        statUrl(287) = "http://4123.live.streamtheworld.com:3690/LOS40_SC" 'Los 40 Principales -Reino de Espana
        statUrl(288) = "http://ignacio.serverroom.us:9000/" 'XHDGO La Super Grupera -Estados Unidos Mexicanos
        statUrl(289) = "http://streaming202.radionomy.com/RADIO-FIESTA-TROPICAL?group=999" 'Radio Fiesta Tropical -Republica de El Salvador
        statUrl(290) = "http://174.122.121.106:8000/formula-mp3" 'FORMULA 1120 -Estados Unidos Mexicanos
        statUrl(291) = "http://audio.telpin.com.ar/estudioplaya.m3u" 'FM Estudio Playa -Republica Argentina
        statUrl(292) = "http://www.ipradio.com.ar/asx/amcolonia.asx" 'AM Colonia CW 1 -Republica Oriental del Uruguay
        statUrl(293) = "http://www.cotemax.com.ar/media/stream.php?id=fmpocahullo" 'Pocahullo FM -Republica Argentina
        statUrl(294) = "http://radios.dominiocreativo.net:10250/ecofm.m3u" 'Radio Eco FM -Republica de El Salvador
        statUrl(295) = "http://servistream.pe:7018/" 'Comas FM -Republica del Peru
        statUrl(296) = "http://78.129.224.154:2078/live.m3u" 'Radio Nova 106.7 -Reino de Espana
        statUrl(297) = "http://184.107.179.162:8964/" 'Cadena Cope Sevilla -Reino de Espana
        statUrl(298) = "http://fmideal.mega.com.ar:2145/fmideal" 'Ideal -Republica Argentina
        statUrl(299) = "http://5243.live.streamtheworld.com:3690/SER_CEUTA_SC" 'Cadena Ser Ceuta -Reino de Espana
        statUrl(300) = "http://fmcalden.no-ip.info:8000/" 'FM Caldin -Republica Argentina
        statUrl(301) = "http://vivo.fmlatribu.com:8000/latribu.mp3.m3u" 'La Tribu FM -Republica Argentina
        statUrl(302) = "http://usa15.ciudaddigital.com.uy:8032/ClarinAM" 'Radio Clarin -Republica Oriental del Uruguay
        statUrl(303) = "http://radio1.rtve.stream.flumotion.com/rtve/radio1.mp3.m3u" 'RNE Radio Nacional -Reino de Espana
        statUrl(304) = "http://www.catradio.cat/directes/icattronica_http.m3u" 'iCatTronica -Reino de Espana
        statUrl(305) = "http://radio3.rtve.stream.flumotion.com/rtve/radio3.mp3.m3u" 'RNE Radio 3 -Reino de Espana
        statUrl(306) = "http://icy-e-01.sharp-stream.com/ssvcbfbs2.mp3" 'BFBS Radio 2 -Falkland Islands
        statUrl(307) = "http://uk1.internet-radio.com:15614/" 'Energy FM -Reino de Espana
        statUrl(308) = "http://174.122.121.106:8000/mas94-mp3" 'Mas 94 - Cinco Radio -Estados Unidos Mexicanos
        statUrl(309) = "http://190.1.0.5:8000/" 'Radio Universal 100.3 FM -Republica Argentina
        statUrl(310) = "http://67.212.163.150/" 'Reggae World Crew Radio -Republica de Costa Rica
        statUrl(311) = "http://radio4.rtve.stream.flumotion.com/rtve/radio4.mp3.m3u" 'RNE Radio 4 -Reino de Espana
        statUrl(312) = "http://radio5.rtve.stream.flumotion.com/rtve/radio5.mp3.m3u" 'RNE Radio 5 Todo Noticias -Reino de Espana
        statUrl(313) = "http://radioandalucia.rtva.stream.flumotion.com/rtva/radioandalucia.mp3.m3u" 'RTVA Radio Andalucia Informacion -Reino de Espana
        statUrl(314) = "http://streaming206.radionomy.com/Radio-del-Amor-Online?group=0&countrycode=AR" 'Radio del Amor -Republica del Peru
        statUrl(315) = "http://www.listenlive.eu/eitbmusika.m3u" 'EiTB Musika -Reino de Espana
        statUrl(316) = "http://radiotec.its.mx:8000/" 'XHINS Radiotec FM -Estados Unidos Mexicanos
        statUrl(317) = "http://radios.dominiocreativo.net:10250/radioluz" 'Radio Luz -Republica de El Salvador
        statUrl(318) = "http://stream.cdigital.com.ar:10320/" 'Universo FM -Republica Argentina
        statUrl(319) = "http://www.catradio.cat/directes/catradio_http.m3u" 'Catalunya Radio -Reino de Espana
        statUrl(320) = "http://www.red92.com/red92/red92.asx" 'Red 92 -Republica Argentina
        statUrl(321) = "http://usa15.ciudaddigital.com.uy:29028/Cuareim" 'Radio Cuareim -Republica Oriental del Uruguay
        statUrl(322) = "http://www.canelaradio.com/imagesFTP/mp3/quito/36.chofercito_carretero_pop_rock_edi.mp3" 'Canela - El Oro -Republica del Ecuador
        statUrl(323) = "http://agenda.org.uy/emite/emite_galicia.m3u" 'FM Galicia -Republica Oriental del Uruguay
        statUrl(324) = "http://vivo.fmlatribu.com:8000/latribu.mp3" 'La Tribu -Republica Argentina
        statUrl(325) = "http://4003.live.streamtheworld.com:80/SER_MELILLA_SC" 'Cadena Ser Radio Melilla -Reino de Espana
        statUrl(326) = "http://sc1.cehis.net:8010/stream" 'ETB Radio -Republica de Colombia
        statUrl(327) = "http://listen.radionomy.com/radio-mixes" 'Radio Mixes -Republica de Colombia
        statUrl(328) = "http://www.frecuenciaprimera.com/radio1.asx" 'Frecuencia Primera Radio TV Net -Republica del Peru
        statUrl(329) = "http://www.festival.cl:8000/" 'Festival AM -Republica de Chile
        statUrl(330) = "http://www.listenlive.eu/radiorm.m3u" 'Radio RM -Reino de Espana
        statUrl(331) = "http://streaming.localhost.net.ar:8002" 'FM Iser -Republica Argentina
        statUrl(332) = "http://www.radiomontealegre.es/directo/directo.m3u" 'Radio Montealegre -Reino de Espana
        statUrl(333) = "http://69.61.11.208:8005/az" 'FM AZ -Republica Argentina
        statUrl(334) = "http://nuevomundodigital.dyndns.org:8080/" 'Nuevo Mundo AM -Republica Argentina
        statUrl(335) = "http://s1.viastreaming.net:7120/" 'Oasis FM -Reino de Espana
        statUrl(336) = "http://gpazos.centrocibernetico.com:20000/" 'XEU La U de Veracruz -Estados Unidos Mexicanos
        statUrl(337) = "http://www.catradio.cat/directes/icatjazz_http.m3u" 'iCatjazz -Reino de Espana
        statUrl(338) = "http://peace.str3am.com:6710/" 'Radio Guanaca -Republica de El Salvador
        statUrl(339) = "http://s1.viastreaming.net:7420/" 'Qfm 94.3 -Reino de Espana
        statUrl(340) = "http://s6.viastreaming.net:7010/" 'Ibiza Radio Global -Reino de Espana
        statUrl(341) = "http://streaming4.wnpower.com:8080/" 'San Pedro 92.3 -Republica Argentina
        statUrl(342) = "http://listen.radionomy.com/alfa-y-omega-stereo" 'Alfa y Omega Stereo -Republica de Colombia
        statUrl(343) = "http://s2.viastreaming.net:7610/" 'La Radio 104.7 FM -Republica Argentina
        statUrl(344) = "http://streaming.promomedios.com:8002/" 'Radio Mujer -Estados Unidos Mexicanos
        statUrl(345) = "http://gpazos.centrocibernetico.com:19000/" 'XHTS YA! 102.9 FM -Estados Unidos Mexicanos
        statUrl(346) = "http://s3.viastreaming.net:8540/" 'Coast FM -Reino de Espana
        statUrl(347) = "http://www.cadenasuper.com:8000" 'Cadena Super Radio -Republica de Colombia
        statUrl(348) = "http://streaming.promomedios.com:8004/" 'XHBIO Fiesta Mexicana -Estados Unidos Mexicanos
        statUrl(349) = "http://s6.viastreaming.net:7450/" 'Global Radio -Reino de Espana

        ' Display names, at the same indices as staturl.
        namstat(1) = "Vision Global Radio"
        namstat(2) = "XHMBM Millenium Bella Musica"
        namstat(3) = "Xtra FM"
        namstat(4) = "RCM"
        namstat(5) = "FM 88 88.3"
        namstat(6) = "WAPA"
        namstat(7) = "Radio Universidad de Chile FM"
        namstat(8) = "Stereo Hits FM"
        namstat(9) = "ULA FM"
        namstat(10) = "Radio Recuerdos Online"
        namstat(11) = "Radio Olot"
        namstat(12) = "Los 40 Benidorm"
        namstat(13) = "Cadena Ser Toledo"
        namstat(14) = "Mallorca Inselradio"
        namstat(15) = "Chronix Grit"
        namstat(16) = "Radio Universidad"
        namstat(17) = "EiTB Euskadi Irratia"
        namstat(18) = "Radio Reconquista"
        namstat(19) = "PRINCORADIO"
        namstat(20) = "LU100 Capital Antena 10"
        namstat(21) = "La Movidita - Cinco Radio"
        namstat(22) = "Central FM"
        namstat(23) = "SODRE Clasica"
        namstat(24) = "Radio 7"
        namstat(25) = "XEVT La Imagen de la Radio AM"
        namstat(26) = "Sodre Emisora del Sur"
        namstat(27) = "Rivadavia"
        namstat(28) = "Sodre FM Babel"
        namstat(29) = "CatClassica"
        namstat(30) = "Radio Vallekas"
        namstat(31) = "FM Lafquen"
        namstat(32) = "Radio Amiga"
        namstat(33) = "IB3 Radio"
        namstat(34) = "Cadena Ser Radio Valencia"
        namstat(35) = "Observer Radio"
        namstat(36) = "Radio LK - RLK"
        namstat(37) = "Radio Cool"
        namstat(38) = "FM TU"
        namstat(39) = "YVKE Mundial Caracas"
        namstat(40) = "La Isla FM"
        namstat(41) = "Radio MDQ"
        namstat(42) = "Cigarra FM"
        namstat(43) = "Cadena Ser Extremadura"
        namstat(44) = "Ke Buena 105 FM"
        namstat(45) = "LT25 Guarani 970 AM"
        namstat(46) = "Radio Rapita"
        namstat(47) = "Tiempo FM"
        namstat(48) = "FM Diez"
        namstat(49) = "XEDU AM"
        namstat(50) = "La 91 FM"
        namstat(51) = "El Imparcial de Chiapas"
        namstat(52) = "Cadena Ser Radio Zaragoza"
        namstat(53) = "CX 16 Radio Carve"
        namstat(54) = "AM Lider"
        namstat(55) = "Radio Marina"
        namstat(56) = "CEROdB Radio"
        namstat(57) = "Power Radio"
        namstat(58) = "YVKE Mundial Zulia"
        namstat(59) = "iCatRumba"
        namstat(60) = "Ace FM"
        namstat(61) = "La Grupera"
        namstat(62) = "RTVA Canal Flamenco Radio"
        namstat(63) = "Radio UNCUYO"
        namstat(64) = "PRIMERA 88.1 FM"
        namstat(65) = "La HR - Cinco Radio"
        namstat(66) = "RTVA Canal Fiesta Radio"
        namstat(67) = "Radio Aguilar"
        namstat(68) = "Redentor 104.1 - WERR"
        namstat(69) = "Reggateon Puro"
        namstat(70) = "Radio Efimera"
        namstat(71) = "Radiografia TJ"
        namstat(72) = "Oye Radio"
        namstat(73) = "Radio Circuito San Juan"
        namstat(74) = "Treffpunkt Deutschland"
        namstat(75) = "Radio Popular de Bilbao"
        namstat(76) = "Cadena Ser Radio Sevilla"
        namstat(77) = "Cadena tropical"
        namstat(78) = "Radio Expreso Latino"
        namstat(79) = "Estrella Colombia FM"
        namstat(80) = "Caseros FM"
        namstat(81) = "Loca FM Madrid"
        namstat(82) = "LT41 AM"
        namstat(83) = "Universidad Nacional de San Luis"
        namstat(84) = "Radio Anglo Latina"
        namstat(85) = "Stereo Azul"
        namstat(86) = "Radio Planeta"
        namstat(87) = "Adi Shakti Net Radio"
        namstat(88) = "Holiday Gym FM"
        namstat(89) = "ABC Punto Radio"
        namstat(90) = "raices"
        namstat(91) = "Radio Pepito"
        namstat(92) = "Chronix Metal"
        namstat(93) = "Estereo Vida 105.1 fm"
        namstat(94) = "Cadena Ser Radio Barcelona"
        namstat(95) = "Radio Fa"
        namstat(96) = "Onda Borox"
        namstat(97) = "Radio Callao"
        namstat(98) = "Cadena Ser Radio Pamplona"
        namstat(99) = "TeguZStereo - Reggae"
        namstat(100) = "VOX FM 101.9 fm"
        namstat(101) = "Stereo 91"
        namstat(102) = "Cafulcura radioweb"
        namstat(103) = "Radio Utfsm"
        namstat(104) = "Cristal Relax"
        namstat(105) = "Punto Digital - Cinco Radio"
        namstat(106) = "Yumbo FM"
        namstat(107) = "Radio Nacional del Peru"
        namstat(108) = "esRadio"
        namstat(109) = "La Voz de las Madres"
        namstat(110) = "La N 103.5"
        namstat(111) = "Trak FM"
        namstat(112) = "Radio Rioja Cadena Ser"
        namstat(113) = "Radio Caff"
        namstat(114) = "CNTP Radio"
        namstat(115) = "Radio Sur Adeje"
        namstat(116) = "Radio Lamil35"
        namstat(117) = "totCat"
        namstat(118) = "Bay Radio"
        namstat(119) = "Onda Cieza"
        namstat(120) = "Radio AM 1470"
        namstat(121) = "Dial fm"
        namstat(122) = "Mataro Radio"
        namstat(123) = "Talk Radio Europe"
        namstat(124) = "RAC 1"
        namstat(125) = "ABC 100.1"
        namstat(126) = "Disco Music Radio"
        namstat(127) = "Genesis 98.9 FM"
        namstat(128) = "Radio Estrella del Mar"
        namstat(129) = "Super Estrella"
        namstat(130) = "Radio Astral"
        namstat(131) = "Pumpkin"
        namstat(132) = "M80 Radio"
        namstat(133) = "Mix 101"
        namstat(134) = "Radiocero"
        namstat(135) = "Portobelo Stereo"
        namstat(136) = "Radio La Red"
        namstat(137) = "Radio Dona Orgasmos"
        namstat(138) = "Radio Amistad"
        namstat(139) = "Radio Maray FM"
        namstat(140) = "Onda Cero Noroeste"
        namstat(141) = "Impacto 93.3 FM"
        namstat(142) = "Estelar FM"
        namstat(143) = "Antena 10"
        namstat(144) = "HAGA Remix"
        namstat(145) = "Radio Monumental"
        namstat(146) = "Majestad FM"
        namstat(147) = "Cadena Ser I.Ballears"
        namstat(148) = "Radio LU19"
        namstat(149) = "EiTB Radio Euskadi"
        namstat(150) = "Stereo Max FM"
        namstat(151) = "Red Radio Universidad de Guadalajara"
        namstat(152) = "UDCI Radio"
        namstat(153) = "Radio Guemes FM"
        namstat(154) = "Estrella FM"
        namstat(155) = "Radio Andujar"
        namstat(156) = "Monte Carlo"
        namstat(157) = "Radio Independencia"
        namstat(158) = "RMX Queretaro"
        namstat(159) = "XHOY Senal 90 90.7 FM"
        namstat(160) = "radiovisa 90.1"
        namstat(161) = "Radio Aconcagua"
        namstat(162) = "UBB AM"
        namstat(163) = "Radio Maranatha"
        namstat(164) = "FM Record"
        namstat(165) = "Radio 102nueve"
        namstat(166) = "Sur 92.1 FM"
        namstat(167) = "Cadena Ser Radio Club Tenerife"
        namstat(168) = "Vinilo FM"
        namstat(169) = "XEK La Estacion Grande de Nuevo Laredo AM"
        namstat(170) = "RMX Torreon"
        namstat(171) = "Radiovision 92.1 FM"
        namstat(172) = "Atlantis FM"
        namstat(173) = "RMX Laredo"
        namstat(174) = "Radio Retro"
        namstat(175) = "Radio Oasis"
        namstat(176) = "AMC Radio 5"
        namstat(177) = "Del Lago FM"
        namstat(178) = "FM OK IQUIQUE"
        namstat(179) = "Doremix FM"
        namstat(180) = "Boca Radio"
        namstat(181) = "Radio Ñanduti"
        namstat(182) = "kmradio"
        namstat(183) = "Rock & Pop"
        namstat(184) = "La Kalle"
        namstat(185) = "Inolvidable FM 95.8"
        namstat(186) = "Xtra FM"
        namstat(187) = "bi fm"
        namstat(188) = "Cubania Radio"
        namstat(189) = "Universidad de Chile"
        namstat(190) = "EiTB Radio Vitoria"
        namstat(191) = "Alzira Radio"
        namstat(192) = "Música para mimos"
        namstat(193) = "Masters 107.3 FM"
        namstat(194) = "Interamericana AM"
        namstat(195) = "Radio Placeres FM"
        namstat(196) = "Atlantico FM"
        namstat(197) = "Cadena Ser"
        namstat(198) = "Abaco Libros y Cafe Radio"
        namstat(199) = "Radio Del Sur"
        namstat(200) = "La Nueva Esperanza"
        namstat(201) = "FM Estilo"
        namstat(202) = "Flaix FM"
        namstat(203) = "Catalunya Musica"
        namstat(204) = "Confluencia FM"
        namstat(205) = "Radio 911 FM"
        namstat(206) = "Cielos Abiertos"
        namstat(207) = "CRE"
        namstat(208) = "Radio UBB.CL"
        namstat(209) = "CX 36 Radio Centenario"
        namstat(210) = "Flash 99.9 FM"
        namstat(211) = "Radio Murialdo y Familia FM"
        namstat(212) = "Cadena Eco"
        namstat(213) = "Radio City 89.7 FM"
        namstat(214) = "Lider FM"
        namstat(215) = "Radio Pirata 99.9 FM Managua, Nicaragua"
        namstat(216) = "RTVA CanalSur Radio"
        namstat(217) = "Radio UVM FM"
        namstat(218) = "XHAUT Universidad de Guadalajara"
        namstat(219) = "Fenix 100.3 FM"
        namstat(220) = "WRTU Radio Universidad NPR"
        namstat(221) = "Radio Ciudad"
        namstat(222) = "Wee FM"
        namstat(223) = "XHUGA Universidad de Guadalajara"
        namstat(224) = "Radio Valparaiso"
        namstat(225) = "Decadas AM"
        namstat(226) = "torreFM"
        namstat(227) = "El Valle LU18 640 AM"
        namstat(228) = "Catalunya Informacio"
        namstat(229) = "Radio Ritoque FM"
        namstat(230) = "Radio Exterior"
        namstat(231) = "La voz de el Tao"
        namstat(232) = "LT 29 Venado Tuerto"
        namstat(233) = "Gum FM"
        namstat(234) = "Oasis 101.9 FM"
        namstat(235) = "EiTB Gaztea"
        namstat(236) = "Radio Cubana"
        namstat(237) = "iCatMon"
        namstat(238) = "FM Cristiana 88.3"
        namstat(239) = "Radio La Primerisima"
        namstat(240) = "7.7 Radio"
        namstat(241) = "Cool FM"
        namstat(242) = "Aakash Vani 106.5fm"
        namstat(243) = "Radio Rancagua"
        namstat(244) = "Bilbo Hiria Irratia"
        namstat(245) = "Radio Marca"
        namstat(246) = "Cadena Dial"
        namstat(247) = "radio sudcalifornianos.mx"
        namstat(248) = "RAC105"
        namstat(249) = "Power 100.3 FM"
        namstat(250) = "Radio Fusion"
        namstat(251) = "Activa FM"
        namstat(252) = "Canela - Pichincha"
        namstat(253) = "RadioActiva 99.7"
        namstat(254) = "Decadas"
        namstat(255) = "RNE Radio Clasica"
        namstat(256) = "iCat FM"
        namstat(257) = "Cadena Ser Radio Bilbao"
        namstat(258) = "Radio General San Martín"
        namstat(259) = "Radio Nuevo Tiempo"
        namstat(260) = "JM Radio"
        namstat(261) = "Roca Firme Radio"
        namstat(262) = "Radio Colorado FM"
        namstat(263) = "Radio Balear"
        namstat(264) = "FM Total"
        namstat(265) = "FM Uruguay"
        namstat(266) = "merenguera digital"
        namstat(267) = "Holland FM"
        namstat(268) = "Radio Gigante"
        namstat(269) = "EBL Emisoras Bahia Linda"
        namstat(270) = "Cadena Ser Radio Valladolid"
        namstat(271) = "FM Mundo"
        namstat(272) = "Cadena Ser Radio Murcia"
        namstat(273) = "Maestra FM"
        namstat(274) = "Freeway FM"
        namstat(275) = "Estilo FM"
        namstat(276) = "Radio UAQ"
        namstat(277) = "Cadena Cope"
        namstat(278) = "Aries FM"
        namstat(279) = "Radio Asturias SER"
        namstat(280) = "Uribe FM"
        namstat(281) = "XHUGG Universidad de Guadalajara"
        namstat(282) = "Colectiva Radio"
        namstat(283) = "Imagina Radio"
        namstat(284) = "Radio-Cool"
        namstat(285) = "WACK"
        namstat(286) = "Radio UDEC"
        namstat(287) = "Los 40 Principales"
        namstat(288) = "XHDGO La Super Grupera"
        namstat(289) = "Radio Fiesta Tropical"
        namstat(290) = "FORMULA 1120"
        namstat(291) = "FM Estudio Playa"
        namstat(292) = "AM Colonia CW 1"
        namstat(293) = "Pocahullo FM"
        namstat(294) = "Radio Eco FM"
        namstat(295) = "Comas FM"
        namstat(296) = "Radio Nova 106.7"
        namstat(297) = "Cadena Cope Sevilla"
        namstat(298) = "Ideal"
        namstat(299) = "Cadena Ser Ceuta"
        namstat(300) = "FM Caldin"
        namstat(301) = "La Tribu FM"
        namstat(302) = "Radio Clarin"
        namstat(303) = "RNE Radio Nacional"
        namstat(304) = "iCatTronica"
        namstat(305) = "RNE Radio 3"
        namstat(306) = "BFBS Radio 2"
        namstat(307) = "Energy FM"
        namstat(308) = "Mas 94 - Cinco Radio"
        namstat(309) = "Radio Universal 100.3 FM"
        namstat(310) = "Reggae World Crew Radio"
        namstat(311) = "RNE Radio 4"
        namstat(312) = "RNE Radio 5 Todo Noticias"
        namstat(313) = "RTVA Radio Andalucia Informacion"
        namstat(314) = "Radio del Amor"
        namstat(315) = "EiTB Musika"
        namstat(316) = "XHINS Radiotec FM"
        namstat(317) = "Radio Luz"
        namstat(318) = "Universo FM"
        namstat(319) = "Catalunya Radio"
        namstat(320) = "Red 92"
        namstat(321) = "Radio Cuareim"
        namstat(322) = "Canela - El Oro"
        namstat(323) = "FM Galicia"
        namstat(324) = "La Tribu"
        namstat(325) = "Cadena Ser Radio Melilla"
        namstat(326) = "ETB Radio"
        namstat(327) = "Radio Mixes"
        namstat(328) = "Frecuencia Primera Radio TV Net"
        namstat(329) = "Festival AM"
        namstat(330) = "Radio RM"
        namstat(331) = "FM Iser"
        namstat(332) = "Radio Montealegre"
        namstat(333) = "FM AZ"
        namstat(334) = "Nuevo Mundo AM"
        namstat(335) = "Oasis FM"
        namstat(336) = "XEU La U de Veracruz"
        namstat(337) = "iCatjazz"
        namstat(338) = "Radio Guanaca"
        namstat(339) = "Qfm 94.3"
        namstat(340) = "Ibiza Radio Global"
        namstat(341) = "San Pedro 92.3"
        namstat(342) = "Alfa y Omega Stereo"
        namstat(343) = "La Radio 104.7 FM"
        namstat(344) = "Radio Mujer"
        namstat(345) = "XHTS YA! 102.9 FM"
        namstat(346) = "Coast FM"
        namstat(347) = "Cadena Super Radio"
        namstat(348) = "XHBIO Fiesta Mexicana"
        namstat(349) = "Global Radio"

        ' Country for each station, at the same indices as staturl. It is joined into the marquee
        ' text below.
        countstat(1) = "Republica de Panama"
        countstat(2) = "Estados Unidos Mexicanos"
        countstat(3) = "Reino de Espana"
        countstat(4) = "Reino de Espana"
        countstat(5) = "Republica Argentina"
        countstat(6) = "Estado Libre Asociado de Puerto Rico"
        countstat(7) = "Republica de Chile"
        countstat(8) = "Estados Unidos Mexicanos"
        countstat(9) = "Republica Bolivariana de Venezuela"
        countstat(10) = "Republica de El Salvador"
        countstat(11) = "Reino de Espana"
        countstat(12) = "Reino de Espana"
        countstat(13) = "Reino de Espana"
        countstat(14) = "Reino de Espana"
        countstat(15) = "Estados Unidos Mexicanos"
        countstat(16) = "Estado Libre Asociado de Puerto Rico"
        countstat(17) = "Reino de Espana"
        countstat(18) = "Republica Oriental del Uruguay"
        countstat(19) = "Republica del Peru"
        countstat(20) = "Republica Argentina"
        countstat(21) = "Estados Unidos Mexicanos"
        countstat(22) = "Reino de Espana"
        countstat(23) = "Republica Oriental del Uruguay"
        countstat(24) = "Reino de Espana"
        countstat(25) = "Estados Unidos Mexicanos"
        countstat(26) = "Republica Oriental del Uruguay"
        countstat(27) = "Republica Argentina"
        countstat(28) = "Republica Oriental del Uruguay"
        countstat(29) = "Reino de Espana"
        countstat(30) = "Reino de Espana"
        countstat(31) = "Republica Argentina"
        countstat(32) = "Republica de Guatemala"
        countstat(33) = "Reino de Espana"
        countstat(34) = "Reino de Espana"
        countstat(35) = "State of Antigua and Barbuda"
        countstat(36) = "Republica Argentina"
        countstat(37) = "Republica de El Salvador"
        countstat(38) = "Estados Unidos Mexicanos"
        countstat(39) = "Republica Bolivariana de Venezuela"
        countstat(40) = "Republica Argentina"
        countstat(41) = "Republica del Paraguay"
        countstat(42) = "Republica de Chile"
        countstat(43) = "Reino de Espana"
        countstat(44) = "Republica Dominicana"
        countstat(45) = "Republica Argentina"
        countstat(46) = "Reino de Espana"
        countstat(47) = "Republica Argentina"
        countstat(48) = "Republica Argentina"
        countstat(49) = "Estados Unidos Mexicanos"
        countstat(50) = "Republica Dominicana"
        countstat(51) = "Estados Unidos Mexicanos"
        countstat(52) = "Reino de Espana"
        countstat(53) = "Republica Oriental del Uruguay"
        countstat(54) = "Republica Argentina"
        countstat(55) = "Reino de Espana"
        countstat(56) = "Republica Argentina"
        countstat(57) = "Republica Argentina"
        countstat(58) = "Republica Bolivariana de Venezuela"
        countstat(59) = "Reino de Espana"
        countstat(60) = "Reino de Espana"
        countstat(61) = "Estados Unidos Mexicanos"
        countstat(62) = "Reino de Espana"
        countstat(63) = "Republica Argentina"
        countstat(64) = "Republica Dominicana"
        countstat(65) = "Estados Unidos Mexicanos"
        countstat(66) = "Reino de Espana"
        countstat(67) = "Reino de Espana"
        countstat(68) = "Estado Libre Asociado de Puerto Rico"
        countstat(69) = "Republica Argentina"
        countstat(70) = "Estados Unidos Mexicanos"
        countstat(71) = "Estados Unidos Mexicanos"
        countstat(72) = "Reino de Espana"
        countstat(73) = "Republica de Guatemala"
        countstat(74) = "Republica Argentina"
        countstat(75) = "Reino de Espana"
        countstat(76) = "Reino de Espana"
        countstat(77) = "Republica Argentina"
        countstat(78) = "Republica de Colombia"
        countstat(79) = "Republica de Colombia"
        countstat(80) = "Republica Argentina"
        countstat(81) = "Reino de Espana"
        countstat(82) = "Republica Argentina"
        countstat(83) = "Republica Argentina"
        countstat(84) = "Republica de Chile"
        countstat(85) = "Republica de Honduras"
        countstat(86) = "Reino de Espana"
        countstat(87) = "Republica Argentina"
        countstat(88) = "Reino de Espana"
        countstat(89) = "Reino de Espana"
        countstat(90) = "Republica Dominicana"
        countstat(91) = "Estados Unidos Mexicanos"
        countstat(92) = "Estados Unidos Mexicanos"
        countstat(93) = "Republica de Panama"
        countstat(94) = "Reino de Espana"
        countstat(95) = "Estados Unidos Mexicanos"
        countstat(96) = "Reino de Espana"
        countstat(97) = "Republica del Peru"
        countstat(98) = "Reino de Espana"
        countstat(99) = "Republica de Honduras"
        countstat(100) = "Republica de Honduras"
        countstat(101) = "Estados Unidos Mexicanos"
        countstat(102) = "Republica Argentina"
        countstat(103) = "Republica de Chile"
        countstat(104) = "Republica de Costa Rica"
        countstat(105) = "Estados Unidos Mexicanos"
        countstat(106) = "Reino de Espana"
        countstat(107) = "Republica del Peru"
        countstat(108) = "Reino de Espana"
        countstat(109) = "Republica Argentina"
        countstat(110) = "Republica Dominicana"
        countstat(111) = "Reino de Espana"
        countstat(112) = "Reino de Espana"
        countstat(113) = "Republica Argentina"
        countstat(114) = "Republica de Panama"
        countstat(115) = "Reino de Espana"
        countstat(116) = "Republica Argentina"
        countstat(117) = "Reino de Espana"
        countstat(118) = "Reino de Espana"
        countstat(119) = "Reino de Espana"
        countstat(120) = "Republica Argentina"
        countstat(121) = "Republica de El Salvador"
        countstat(122) = "Reino de Espana"
        countstat(123) = "Reino de Espana"
        countstat(124) = "Reino de Espana"
        countstat(125) = "Republica de El Salvador"
        countstat(126) = "Reino de Espana"
        countstat(127) = "Republica Argentina"
        countstat(128) = "Republica de Chile"
        countstat(129) = "Republica de El Salvador"
        countstat(130) = "Republica de El Salvador"
        countstat(131) = "Republica de Costa Rica"
        countstat(132) = "Reino de Espana"
        countstat(133) = "Reino de Espana"
        countstat(134) = "Republica Oriental del Uruguay"
        countstat(135) = "Republica de Panama"
        countstat(136) = "Republica del Ecuador"
        countstat(137) = "Republica del Peru"
        countstat(138) = "Reino de Espana"
        countstat(139) = "Republica de Chile"
        countstat(140) = "Reino de Espana"
        countstat(141) = "Republica Argentina"
        countstat(142) = "Estado Plurinacional de Bolivia"
        countstat(143) = "Republica Argentina"
        countstat(144) = "Republica del Ecuador"
        countstat(145) = "Republica de El Salvador"
        countstat(146) = "Estado Plurinacional de Bolivia"
        countstat(147) = "Reino de Espana"
        countstat(148) = "Republica Argentina"
        countstat(149) = "Reino de Espana"
        countstat(150) = "Estados Unidos Mexicanos"
        countstat(151) = "Estados Unidos Mexicanos"
        countstat(152) = "Estados Unidos Mexicanos"
        countstat(153) = "Republica Argentina"
        countstat(154) = "Estado Plurinacional de Bolivia"
        countstat(155) = "Reino de Espana"
        countstat(156) = "Republica Oriental del Uruguay"
        countstat(157) = "Republica Argentina"
        countstat(158) = "Estados Unidos Mexicanos"
        countstat(159) = "Estados Unidos Mexicanos"
        countstat(160) = "Estados Unidos Mexicanos"
        countstat(161) = "Republica de Chile"
        countstat(162) = "Republica de Chile"
        countstat(163) = "Republica de Nicaragua"
        countstat(164) = "Republica Argentina"
        countstat(165) = "Republica de El Salvador"
        countstat(166) = "Republica de Chile"
        countstat(167) = "Reino de Espana"
        countstat(168) = "Reino de Espana"
        countstat(169) = "Estados Unidos Mexicanos"
        countstat(170) = "Estados Unidos Mexicanos"
        countstat(171) = "Republica Argentina"
        countstat(172) = "Reino de Espana"
        countstat(173) = "Estados Unidos Mexicanos"
        countstat(174) = "Republica del Peru"
        countstat(175) = "Reino de Espana"
        countstat(176) = "Reino de Espana"
        countstat(177) = "Republica Argentina"
        countstat(178) = "Republica de Chile"
        countstat(179) = "Republica de El Salvador"
        countstat(180) = "Reino de Espana"
        countstat(181) = "Republica del Paraguay"
        countstat(182) = "Estados Unidos Mexicanos"
        countstat(183) = "Republica del Paraguay"
        countstat(184) = "Republica Dominicana"
        countstat(185) = "Reino de Espana"
        countstat(186) = "Reino de Espana"
        countstat(187) = "Reino de Espana"
        countstat(188) = "Republica de Cuba"
        countstat(189) = "Republica de Chile"
        countstat(190) = "Reino de Espana"
        countstat(191) = "Reino de Espana"
        countstat(192) = "Republica Argentina"
        countstat(193) = "Republica Argentina"
        countstat(194) = "Republica de Chile"
        countstat(195) = "Republica de Chile"
        countstat(196) = "Reino de Espana"
        countstat(197) = "Reino de Espana"
        countstat(198) = "Republica de Colombia"
        countstat(199) = "Republica Oriental del Uruguay"
        countstat(200) = "Republica de Colombia"
        countstat(201) = "Republica Argentina"
        countstat(202) = "Reino de Espana"
        countstat(203) = "Reino de Espana"
        countstat(204) = "Republica Argentina"
        countstat(205) = "Republica Argentina"
        countstat(206) = "Republica de Colombia"
        countstat(207) = "Republica del Ecuador"
        countstat(208) = "Republica de Chile"
        countstat(209) = "Republica Oriental del Uruguay"
        countstat(210) = "Republica Argentina"
        countstat(211) = "Republica Argentina"
        countstat(212) = "Republica Argentina"
        countstat(213) = "Republica Argentina"
        countstat(214) = "Republica Argentina"
        countstat(215) = "Republica de Nicaragua"
        countstat(216) = "Reino de Espana"
        countstat(217) = "Republica de Chile"
        countstat(218) = "Estados Unidos Mexicanos"
        countstat(219) = "Republica Argentina"
        countstat(220) = "Estado Libre Asociado de Puerto Rico"
        countstat(221) = "Republica Argentina"
        countstat(222) = "Grenada"
        countstat(223) = "Estados Unidos Mexicanos"
        countstat(224) = "Republica de Chile"
        countstat(225) = "Republica Argentina"
        countstat(226) = "Reino de Espana"
        countstat(227) = "Republica Argentina"
        countstat(228) = "Reino de Espana"
        countstat(229) = "Republica de Chile"
        countstat(230) = "Reino de Espana"
        countstat(231) = "Republica de Colombia"
        countstat(232) = "Republica Argentina"
        countstat(233) = "Reino de Espana"
        countstat(234) = "Republica Argentina"
        countstat(235) = "Reino de Espana"
        countstat(236) = "Republica de Cuba"
        countstat(237) = "Reino de Espana"
        countstat(238) = "Republica Argentina"
        countstat(239) = "Republica de Nicaragua"
        countstat(240) = "Reino de Espana"
        countstat(241) = "Reino de Espana"
        countstat(242) = "Republic of Trinidad and Tobago"
        countstat(243) = "Republica de Chile"
        countstat(244) = "Reino de Espana"
        countstat(245) = "Reino de Espana"
        countstat(246) = "Reino de Espana"
        countstat(247) = "Estados Unidos Mexicanos"
        countstat(248) = "Reino de Espana"
        countstat(249) = "Republica Argentina"
        countstat(250) = "Republica Argentina"
        countstat(251) = "Reino de Espana"
        countstat(252) = "Republica del Ecuador"
        countstat(253) = "Republica de Honduras"
        countstat(254) = "Republica Argentina"
        countstat(255) = "Reino de Espana"
        countstat(256) = "Reino de Espana"
        countstat(257) = "Reino de Espana"
        countstat(258) = "Republica Argentina"
        countstat(259) = "Republica de Chile"
        countstat(260) = "Republica del Ecuador"
        countstat(261) = "Estados Unidos Mexicanos"
        countstat(262) = "Republica del Ecuador"
        countstat(263) = "Reino de Espana"
        countstat(264) = "Republica Bolivariana de Venezuela"
        countstat(265) = "Republica Argentina"
        countstat(266) = "Republica Dominicana"
        countstat(267) = "Reino de Espana"
        countstat(268) = "Reino de Espana"
        countstat(269) = "Republica de Colombia"
        countstat(270) = "Reino de Espana"
        countstat(271) = "Republica del Ecuador"
        countstat(272) = "Reino de Espana"
        countstat(273) = "Republica Argentina"
        countstat(274) = "Republica Argentina"
        countstat(275) = "Republica de Chile"
        countstat(276) = "Estados Unidos Mexicanos"
        countstat(277) = "Reino de Espana"
        countstat(278) = "Republica Argentina"
        countstat(279) = "Reino de Espana"
        countstat(280) = "Reino de Espana"
        countstat(281) = "Estados Unidos Mexicanos"
        countstat(282) = "Republica Argentina"
        countstat(283) = "Reino de Espana"
        countstat(284) = "Republica de El Salvador"
        countstat(285) = "Republic of Trinidad and Tobago"
        countstat(286) = "Republica de Chile"
        countstat(287) = "Reino de Espana"
        countstat(288) = "Estados Unidos Mexicanos"
        countstat(289) = "Republica de El Salvador"
        countstat(290) = "Estados Unidos Mexicanos"
        countstat(291) = "Republica Argentina"
        countstat(292) = "Republica Oriental del Uruguay"
        countstat(293) = "Republica Argentina"
        countstat(294) = "Republica de El Salvador"
        countstat(295) = "Republica del Peru"
        countstat(296) = "Reino de Espana"
        countstat(297) = "Reino de Espana"
        countstat(298) = "Republica Argentina"
        countstat(299) = "Reino de Espana"
        countstat(300) = "Republica Argentina"
        countstat(301) = "Republica Argentina"
        countstat(302) = "Republica Oriental del Uruguay"
        countstat(303) = "Reino de Espana"
        countstat(304) = "Reino de Espana"
        countstat(305) = "Reino de Espana"
        countstat(306) = "Falkland Islands"
        countstat(307) = "Reino de Espana"
        countstat(308) = "Estados Unidos Mexicanos"
        countstat(309) = "Republica Argentina"
        countstat(310) = "Republica de Costa Rica"
        countstat(311) = "Reino de Espana"
        countstat(312) = "Reino de Espana"
        countstat(313) = "Reino de Espana"
        countstat(314) = "Republica del Peru"
        countstat(315) = "Reino de Espana"
        countstat(316) = "Estados Unidos Mexicanos"
        countstat(317) = "Republica de El Salvador"
        countstat(318) = "Republica Argentina"
        countstat(319) = "Reino de Espana"
        countstat(320) = "Republica Argentina"
        countstat(321) = "Republica Oriental del Uruguay"
        countstat(322) = "Republica del Ecuador"
        countstat(323) = "Republica Oriental del Uruguay"
        countstat(324) = "Republica Argentina"
        countstat(325) = "Reino de Espana"
        countstat(326) = "Republica de Colombia"
        countstat(327) = "Republica de Colombia"
        countstat(328) = "Republica del Peru"
        countstat(329) = "Republica de Chile"
        countstat(330) = "Reino de Espana"
        countstat(331) = "Republica Argentina"
        countstat(332) = "Reino de Espana"
        countstat(333) = "Republica Argentina"
        countstat(334) = "Republica Argentina"
        countstat(335) = "Reino de Espana"
        countstat(336) = "Estados Unidos Mexicanos"
        countstat(337) = "Reino de Espana"
        countstat(338) = "Republica de El Salvador"
        countstat(339) = "Reino de Espana"
        countstat(340) = "Reino de Espana"
        countstat(341) = "Republica Argentina"
        countstat(342) = "Republica de Colombia"
        countstat(343) = "Republica Argentina"
        countstat(344) = "Estados Unidos Mexicanos"
        countstat(345) = "Estados Unidos Mexicanos"
        countstat(346) = "Reino de Espana"
        countstat(347) = "Republica de Colombia"
        countstat(348) = "Estados Unidos Mexicanos"
        countstat(349) = "Reino de Espana"

        ' Turns each bare name into marquee text. For i = 3 with a 7-character name and a
        ' 15-character country, the segment " -- (3) " + name + " - " + country is 8 + 7 + 3 + 15
        ' = 33 characters, so lennam(3) = 33.
        For i = 1 To pocstat
            namstat(i) = " -- (" & i & ") " & namstat(i) & " - " & countstat(i)
            lennam(i) = Len(namstat(i))

            ' Extra copies add roughly 100 characters so the 30-character window always has text
            ' to move through. For the 33-character example, Int(100 / 33) = 3 copies, or 99
            ' characters. A segment longer than 100 characters would get no extra copy.
            nam = ""
            For x = 1 To Int(100 / Len(namstat(i)))
                nam = nam & namstat(i)

            Next x

            ' The four-character trailer " -- " repeats the start of a segment, and the wrap step
            ' in Timer1_Tick relies on that. Total length for the 33-character example: 33 + 99 +
            ' 4 = 136.
            namstat(i) = namstat(i) & nam & " -- "
        Next i

        ' Catches the first run (station 0), a damaged line read as 0, and a saved index beyond
        ' the current table size.
        If acstat > pocstat Or acstat < 1 Then

            ' Rnd returns a value in [0, 1), so this gives 1..pocstat. For example, Rnd = 0.999
            ' gives Int(348.651) + 1 = 349.
            acstat = Int(Rnd() * pocstat) + 1
            If acstat > pocstat Then acstat = pocstat

        End If
        ' Shows the first 30 characters, since posun is 1 at this point.
        Label1.Text = Mid$(namstat(acstat), posun, disk)
        ' Position bar: 1 pixel at station 1, up to 170 at station 349. Station 175 gives 1 +
        ' Int(84.76) = 85.
        PictureBox2.Width = 1 + Int(169 * acstat / pocstat)
        ' Volume bar: the 0..100 volume maps to 0..60 pixels, so the default of 50 gives 30.
        PictureBox1.Width = Int(rvol * 0.6)
        ' Loads that station's stream into the hidden player control. The stored volume is applied
        ' on the next line.
        AxWindowsMediaPlayer1.URL = staturl(acstat)
        AxWindowsMediaPlayer1.settings.volume = rvol
        PictureBox1.Focus()

    End Sub

    ''' <summary>
    ''' Next station. It wraps from pocstat back to 1, cancels store mode, and writes wrscon.txt on
    ''' every fifth press counted through mem.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click

        Dim i As Integer

        If inz = 1 Then

            ' Stepping stations leaves store mode, so a later preset press recalls instead of
            ' overwriting.
            inz = 0
            PictureBox3.Visible = False

        End If

        ' Changed before the save below, so the file records the station being switched to.
        acstat = acstat + 1
        If acstat > pocstat Then acstat = 1

        ' The station and volume buttons share this counter, so the file is written on every fifth
        ' press of any of them. Up to four changes live only in memory until the next save,
        ' FormClosed or Button14.
        mem = mem + 1

        If mem >= 5 Then

            mem = 0

            Using sw As New IO.StreamWriter("wrscon.txt")
                For i = 1 To 11
                    sw.WriteLine(medex(i))
                Next i
                sw.WriteLine(acstat)
                sw.WriteLine(AxWindowsMediaPlayer1.settings.volume)
            End Using

        End If

        ' Starts the marquee at the beginning of the new station's text.
        posun = 1
        Label1.Text = Mid$(namstat(acstat), posun, disk)
        PictureBox2.Width = 1 + Int(169 * acstat / pocstat)
        AxWindowsMediaPlayer1.URL = staturl(acstat)
        PictureBox1.Focus()

    End Sub

    ''' <summary>
    ''' Previous station. It follows the same steps as Button16_Click but wraps from 1 to pocstat.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click

        Dim i As Integer

        If inz = 1 Then

            inz = 0
            PictureBox3.Visible = False

        End If

        ' Changed before the save below, so the file records the station being switched to.
        acstat = acstat - 1
        If acstat < 1 Then acstat = pocstat

        mem = mem + 1

        If mem >= 5 Then

            mem = 0

            Using sw As New IO.StreamWriter("wrscon.txt")
                For i = 1 To 11
                    sw.WriteLine(medex(i))
                Next i
                sw.WriteLine(acstat)
                sw.WriteLine(AxWindowsMediaPlayer1.settings.volume)
            End Using

        End If

        posun = 1
        Label1.Text = Mid$(namstat(acstat), posun, disk)
        PictureBox2.Width = 1 + Int(169 * acstat / pocstat)
        AxWindowsMediaPlayer1.URL = staturl(acstat)
        PictureBox1.Focus()

    End Sub

    ''' <summary>
    ''' Volume up by 5, with the same store-mode cancel and every-fifth-press save as the station
    ''' buttons.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click

        Dim i As Integer

        If inz = 1 Then

            inz = 0
            PictureBox3.Visible = False

        End If

        ' The save runs before the volume change, so the file gets the volume from before this
        ' press.
        mem = mem + 1

        If mem >= 5 Then

            mem = 0

            Using sw As New IO.StreamWriter("wrscon.txt")
                For i = 1 To 11
                    sw.WriteLine(medex(i))
                Next i
                sw.WriteLine(acstat)
                sw.WriteLine(AxWindowsMediaPlayer1.settings.volume)
            End Using

        End If

        ' Steps the player's own volume setting. rvol is not updated.
        AxWindowsMediaPlayer1.settings.volume = AxWindowsMediaPlayer1.settings.volume + 5
        ' The bar width follows the player's volume setting, 0..100 mapped to 0..60 pixels.
        PictureBox1.Width = Int(AxWindowsMediaPlayer1.settings.volume * 0.6)
        PictureBox1.Focus()

    End Sub

    ''' <summary>
    ''' Volume down by 5, with the same order and save rule as Button18_Click. The saved volume is
    ''' the one from before this press.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click

        Dim i As Integer

        If inz = 1 Then

            inz = 0
            PictureBox3.Visible = False

        End If

        mem = mem + 1

        If mem >= 5 Then

            mem = 0

            Using sw As New IO.StreamWriter("wrscon.txt")
                For i = 1 To 11
                    sw.WriteLine(medex(i))
                Next i
                sw.WriteLine(acstat)
                sw.WriteLine(AxWindowsMediaPlayer1.settings.volume)
            End Using

        End If

        AxWindowsMediaPlayer1.settings.volume = AxWindowsMediaPlayer1.settings.volume - 5
        PictureBox1.Width = Int(AxWindowsMediaPlayer1.settings.volume * 0.6)
        PictureBox1.Focus()

    End Sub

    ''' <summary>
    ''' Preset 1. In store mode it saves the current station into slot 1 and leaves playback
    ''' unchanged. Otherwise it switches to the stored station if that lies in 1..pocstat, and does
    ''' nothing for an empty slot (0). Either way the whole file is rewritten at once rather than on
    ''' the fifth press, and mem is not reset.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim i As Integer

        If inz = 1 Then

            ' The slot holds the table index, not the stream address. Reordering the station table
            ' therefore changes what existing presets play.
            medex(1) = acstat
            inz = 0
            PictureBox3.Visible = False

        Else

            ' Rejects empty slots and values from a damaged file that lie outside the current
            ' table.
            If medex(1) >= 1 And medex(1) <= pocstat Then

                acstat = medex(1)
                posun = 1
                Label1.Text = Mid$(namstat(acstat), posun, disk)
                PictureBox2.Width = 1 + Int(169 * acstat / pocstat)
                AxWindowsMediaPlayer1.URL = staturl(acstat)

            End If

        End If

        ' Full 13-line save in the same layout that Form1_Load reads.
        Using sw As New IO.StreamWriter("wrscon.txt")
            For i = 1 To 11
                sw.WriteLine(medex(i))
            Next i
            sw.WriteLine(acstat)
            sw.WriteLine(AxWindowsMediaPlayer1.settings.volume)
        End Using
        PictureBox1.Focus()

    End Sub

    ''' <summary>
    ''' Preset 2, with the same rules as Button1_Click applied to slot 2.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Dim i As Integer

        If inz = 1 Then

            medex(2) = acstat
            inz = 0
            PictureBox3.Visible = False

        Else

            If medex(2) >= 1 And medex(2) <= pocstat Then

                acstat = medex(2)
                posun = 1
                Label1.Text = Mid$(namstat(acstat), posun, disk)
                PictureBox2.Width = 1 + Int(169 * acstat / pocstat)
                AxWindowsMediaPlayer1.URL = staturl(acstat)

            End If

        End If

        Using sw As New IO.StreamWriter("wrscon.txt")
            For i = 1 To 11
                sw.WriteLine(medex(i))
            Next i
            sw.WriteLine(acstat)
            sw.WriteLine(AxWindowsMediaPlayer1.settings.volume)
        End Using
        PictureBox1.Focus()

    End Sub

    ''' <summary>
    ''' Preset 3, with the same rules as Button1_Click applied to slot 3.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Dim i As Integer

        If inz = 1 Then

            medex(3) = acstat
            inz = 0
            PictureBox3.Visible = False

        Else

            If medex(3) >= 1 And medex(3) <= pocstat Then

                acstat = medex(3)
                posun = 1
                Label1.Text = Mid$(namstat(acstat), posun, disk)
                PictureBox2.Width = 1 + Int(169 * acstat / pocstat)
                AxWindowsMediaPlayer1.URL = staturl(acstat)

            End If
        End If

        Using sw As New IO.StreamWriter("wrscon.txt")
            For i = 1 To 11
                sw.WriteLine(medex(i))
            Next i
            sw.WriteLine(acstat)
            sw.WriteLine(AxWindowsMediaPlayer1.settings.volume)
        End Using
        PictureBox1.Focus()

    End Sub

    ''' <summary>
    ''' Preset 4, with the same rules as Button1_Click applied to slot 4.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        Dim i As Integer

        If inz = 1 Then

            medex(4) = acstat
            inz = 0
            PictureBox3.Visible = False

        Else

            If medex(4) >= 1 And medex(4) <= pocstat Then

                acstat = medex(4)
                posun = 1
                Label1.Text = Mid$(namstat(acstat), posun, disk)
                PictureBox2.Width = 1 + Int(169 * acstat / pocstat)
                AxWindowsMediaPlayer1.URL = staturl(acstat)

            End If

        End If

        Using sw As New IO.StreamWriter("wrscon.txt")
            For i = 1 To 11
                sw.WriteLine(medex(i))
            Next i
            sw.WriteLine(acstat)
            sw.WriteLine(AxWindowsMediaPlayer1.settings.volume)
        End Using
        PictureBox1.Focus()

    End Sub

    ''' <summary>
    ''' Preset 5, with the same rules as Button1_Click applied to slot 5.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        Dim i As Integer

        If inz = 1 Then

            medex(5) = acstat
            inz = 0
            PictureBox3.Visible = False

        Else

            If medex(5) >= 1 And medex(5) <= pocstat Then

                acstat = medex(5)
                posun = 1
                Label1.Text = Mid$(namstat(acstat), posun, disk)
                PictureBox2.Width = 1 + Int(169 * acstat / pocstat)
                AxWindowsMediaPlayer1.URL = staturl(acstat)

            End If

        End If

        Using sw As New IO.StreamWriter("wrscon.txt")
            For i = 1 To 11
                sw.WriteLine(medex(i))
            Next i
            sw.WriteLine(acstat)
            sw.WriteLine(AxWindowsMediaPlayer1.settings.volume)
        End Using
        PictureBox1.Focus()

    End Sub

    ''' <summary>
    ''' Preset 6, with the same rules as Button1_Click applied to slot 6.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        Dim i As Integer

        If inz = 1 Then

            medex(6) = acstat
            inz = 0
            PictureBox3.Visible = False

        Else

            If medex(6) >= 1 And medex(6) <= pocstat Then

                acstat = medex(6)
                posun = 1
                Label1.Text = Mid$(namstat(acstat), posun, disk)
                PictureBox2.Width = 1 + Int(169 * acstat / pocstat)
                AxWindowsMediaPlayer1.URL = staturl(acstat)

            End If

        End If

        Using sw As New IO.StreamWriter("wrscon.txt")
            For i = 1 To 11
                sw.WriteLine(medex(i))
            Next i
            sw.WriteLine(acstat)
            sw.WriteLine(AxWindowsMediaPlayer1.settings.volume)
        End Using
        PictureBox1.Focus()

    End Sub

    ''' <summary>
    ''' Preset 7, with the same rules as Button1_Click applied to slot 7.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click

        Dim i As Integer

        If inz = 1 Then

            medex(7) = acstat
            inz = 0
            PictureBox3.Visible = False

        Else

            If medex(7) >= 1 And medex(7) <= pocstat Then

                acstat = medex(7)
                posun = 1
                Label1.Text = Mid$(namstat(acstat), posun, disk)
                PictureBox2.Width = 1 + Int(169 * acstat / pocstat)
                AxWindowsMediaPlayer1.URL = staturl(acstat)

            End If

        End If

        Using sw As New IO.StreamWriter("wrscon.txt")
            For i = 1 To 11
                sw.WriteLine(medex(i))
            Next i
            sw.WriteLine(acstat)
            sw.WriteLine(AxWindowsMediaPlayer1.settings.volume)
        End Using
        PictureBox1.Focus()

    End Sub

    ''' <summary>
    ''' Preset 8, with the same rules as Button1_Click applied to slot 8.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click

        Dim i As Integer

        If inz = 1 Then

            medex(8) = acstat
            inz = 0
            PictureBox3.Visible = False

        Else

            If medex(8) >= 1 And medex(8) <= pocstat Then

                acstat = medex(8)
                posun = 1
                Label1.Text = Mid$(namstat(acstat), posun, disk)
                PictureBox2.Width = 1 + Int(169 * acstat / pocstat)
                AxWindowsMediaPlayer1.URL = staturl(acstat)

            End If

        End If

        Using sw As New IO.StreamWriter("wrscon.txt")
            For i = 1 To 11
                sw.WriteLine(medex(i))
            Next i
            sw.WriteLine(acstat)
            sw.WriteLine(AxWindowsMediaPlayer1.settings.volume)
        End Using
        PictureBox1.Focus()

    End Sub

    ''' <summary>
    ''' Preset 9, with the same rules as Button1_Click applied to slot 9.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click

        Dim i As Integer

        If inz = 1 Then

            medex(9) = acstat
            inz = 0
            PictureBox3.Visible = False

        Else

            If medex(9) >= 1 And medex(9) <= pocstat Then

                acstat = medex(9)
                posun = 1
                Label1.Text = Mid$(namstat(acstat), posun, disk)
                PictureBox2.Width = 1 + Int(169 * acstat / pocstat)
                AxWindowsMediaPlayer1.URL = staturl(acstat)

            End If

        End If

        Using sw As New IO.StreamWriter("wrscon.txt")
            For i = 1 To 11
                sw.WriteLine(medex(i))
            Next i
            sw.WriteLine(acstat)
            sw.WriteLine(AxWindowsMediaPlayer1.settings.volume)
        End Using
        PictureBox1.Focus()

    End Sub

    ''' <summary>
    ''' Preset 10, with the same rules as Button1_Click applied to slot 10.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click

        Dim i As Integer

        If inz = 1 Then

            medex(10) = acstat
            inz = 0
            PictureBox3.Visible = False

        Else

            If medex(10) >= 1 And medex(10) <= pocstat Then

                acstat = medex(10)
                posun = 1
                Label1.Text = Mid$(namstat(acstat), posun, disk)
                PictureBox2.Width = 1 + Int(169 * acstat / pocstat)
                AxWindowsMediaPlayer1.URL = staturl(acstat)

            End If

        End If

        Using sw As New IO.StreamWriter("wrscon.txt")
            For i = 1 To 11
                sw.WriteLine(medex(i))
            Next i
            sw.WriteLine(acstat)
            sw.WriteLine(AxWindowsMediaPlayer1.settings.volume)
        End Using
        PictureBox1.Focus()

    End Sub

    ''' <summary>
    ''' Preset 11, with the same rules as Button1_Click applied to slot 11.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click

        Dim i As Integer

        If inz = 1 Then

            medex(11) = acstat
            inz = 0
            PictureBox3.Visible = False

        Else

            If medex(11) >= 1 And medex(11) <= pocstat Then

                acstat = medex(11)
                posun = 1
                Label1.Text = Mid$(namstat(acstat), posun, disk)
                PictureBox2.Width = 1 + Int(169 * acstat / pocstat)
                AxWindowsMediaPlayer1.URL = staturl(acstat)

            End If

        End If

        Using sw As New IO.StreamWriter("wrscon.txt")
            For i = 1 To 11
                sw.WriteLine(medex(i))
            Next i
            sw.WriteLine(acstat)
            sw.WriteLine(AxWindowsMediaPlayer1.settings.volume)
        End Using
        PictureBox1.Focus()

    End Sub

    ''' <summary>
    ''' Store mode switch. A press toggles inz and the PictureBox3 indicator. Every other button
    ''' except Button14 clears it, so it applies only to the very next preset press.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click

        If inz = 0 Then

            inz = 1
            PictureBox3.Visible = True

        Else

            inz = 0
            PictureBox3.Visible = False

        End If

        PictureBox1.Focus()

    End Sub

    ''' <summary>
    ''' Minimise. It cancels store mode first, so the mode is not left armed while the window is
    ''' minimised.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click

        If inz = 1 Then

            inz = 0
            PictureBox3.Visible = False

        End If

        PictureBox1.Focus()
        WindowState = FormWindowState.Minimized

    End Sub

    ''' <summary>
    ''' Power off. It writes the file itself before End, which ends the process at once.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click

        Dim i As Integer

        Using sw As New IO.StreamWriter("wrscon.txt")
            For i = 1 To 11
                sw.WriteLine(medex(i))
            Next i
            sw.WriteLine(acstat)
            sw.WriteLine(AxWindowsMediaPlayer1.settings.volume)
        End Using

        End

    End Sub

    ''' <summary>
    ''' Saves presets, station and the player's current volume on a normal close. This covers
    ''' changes not yet written under the every-fifth-press rule.
    ''' </summary>
    Private Sub Form1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        Dim i As Integer

        Using sw As New IO.StreamWriter("wrscon.txt")
            For i = 1 To 11
                sw.WriteLine(medex(i))
            Next i
            sw.WriteLine(acstat)
            sw.WriteLine(AxWindowsMediaPlayer1.settings.volume)
        End Using

    End Sub

    ''' <summary>
    ''' Runs every 250 ms (Timer1.Interval), so the marquee moves 4 characters per second. It
    ''' updates the clock, the marquee, the window title and the date line.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        Dim tik As Integer
        Dim nameofday As String
        ' TimeOfDay is turned into text in the current culture's time format.
        Label2.Text = TimeOfDay
        ' Draws the current window before posun moves, so each new position appears on the next
        ' tick.
        Label1.Text = Mid$(namstat(acstat), posun, disk)

        ' While minimised, the title itself carries the scrolling station text.
        If WindowState = FormWindowState.Minimized Then

            Me.Text = Label1.Text

        End If

        If WindowState <> FormWindowState.Minimized Then

            Me.Text = namap

        End If

        ' Wrap check. Once the next 30-character window would pass the end of the string, posun
        ' jumps back into an earlier copy of the segment at the same offset. The text shown then
        ' matches the window just drawn, and the loop shows no jump.
        posun = posun + 1
        If posun + disk > Len(namstat(acstat)) Then

            ' Worked numbers for lennam = 33 and disk = 30. The string is 136 long and the last
            ' window drawn starts at 106. posun becomes 107 and fails the check, tik = Int(30 /
            ' 33) = 0, and posun = 0 + 33 - 30 + 4 = 7. Positions 106 and 7 both sit 6 characters
            ' into a copy, followed by " --". For lennam = 26 the string is 108 long: tik = 1 and
            ' posun = 26 + 26 - 30 + 4 = 26, matching the last window at 78.
            tik = Int(disk / lennam(acstat))
            posun = tik * lennam(acstat) + lennam(acstat) - disk + 4

        End If

        Select Case Date.Today.DayOfWeek 'Determine the days of the week in Spanish
            Case DayOfWeek.Monday
                nameofday = "LUN "
            Case DayOfWeek.Tuesday
                nameofday = "MAR "
            Case DayOfWeek.Wednesday
                nameofday = "MIE "
            Case DayOfWeek.Thursday
                nameofday = "JUE "
            Case DayOfWeek.Friday
                nameofday = "VIE "
            Case DayOfWeek.Saturday
                nameofday = "SAB "
            Case DayOfWeek.Sunday
                nameofday = "DOM "
            Case Else
                nameofday = ""
        End Select

        ' Date.Today is turned into text in the current culture's date format.
        Label3.Text = nameofday & Date.Today

    End Sub

End Class
