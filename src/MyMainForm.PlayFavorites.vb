' Loads the stream, playlist or page that belongs to the entry currently selected in LogList into
' PreviewBrowser. PlayFavorites is one long run of separate If blocks. Each block compares the
' selected entry's text with one station name and calls Navigate with the address tied to that
' name. Nothing is returned: the effect is the navigation itself, and for three entries a fixed
' text written into InfoTextBox. The last three name and address pairs are looked up through
' AppText.TextResources instead of being written inline. The list and the browser are controls
' shared by the form, so the list must hold a selection whose text matches a name here before
' anything happens.
Partial Public Class MyMainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These are separate If statements, not ElseIf, so every test runs on every call, even after
    ''' one has matched. If two tests ever matched the same selection, both Navigate calls would
    ''' run, and the lower one in the method would decide the page. A selection that matches no name
    ''' leaves both the browser and InfoTextBox as they were.
    ''' </summary>
    Public Sub PlayFavorites()

        ' The whole text is compared, so a list entry must be spelled exactly as written here,
        ' spaces, digits and punctuation included. If it differs, its branch is skipped and no
        ' message is shown.
        If LogList.SelectedItem = "آيديوم" Then
            PreviewBrowser.Navigate("http://212.0.153.13:8400/")
            ' Only the first three branches write to InfoTextBox. Every other station leaves the
            ' box with whatever it held before, which can be this same text if one of these three
            ' stations was chosen earlier.
            Me.InfoTextBox.Text = "قطع"
        End If

        ' Example: selecting this name passes this test and navigates to port 8000 on this host.
        ' It then sets the same InfoTextBox text as the branch above. All the later tests in the
        ' method are still evaluated, and they fail.
        If LogList.SelectedItem = "تمام العروس" Then
            PreviewBrowser.Navigate("http://89.163.223.13:8000/")
            Me.InfoTextBox.Text = "قطع"
        End If

        If LogList.SelectedItem = "خليك بيتك" Then
            PreviewBrowser.Navigate("http://eliasaly.alamaseiah.com:8030/")
            Me.InfoTextBox.Text = "قطع"
        End If


        ' From here on the branches only navigate. The address can be a raw stream, a playlist
        ' file such as .m3u, .pls or .m3u8, or an ordinary page, and what the user hears depends
        ' on how the browser handles that kind of content.
        If LogList.SelectedItem = "المصرية" Then
            PreviewBrowser.Navigate("http://io.mbc.net/mbcmasr?source=mbconline.com")
        End If
        If LogList.SelectedItem = "النيل للاخبار" Then
            PreviewBrowser.Navigate("php.shoutcdn.com/1247.php")

        End If


        If LogList.SelectedItem = "نمش 97.4 FM" Then
            PreviewBrowser.Navigate("http://live.namashfm.ma:8102/namash")
        End If

        If LogList.SelectedItem = "سماعي شعبي 104.3 FM" Then
            PreviewBrowser.Navigate("http://www.abu-jad.net:81/")

        End If


        If LogList.SelectedItem = "مشكاة 98.7 FM" Then
            ' This uses the same host as the entry named at the second test, but on port 7400
            ' instead of 8000, so the two are separate streams. Editing one address does not
            ' change the other.
            PreviewBrowser.Navigate("http://89.163.223.13:7400/")

        End If

        If LogList.SelectedItem = "FM99" Then
            PreviewBrowser.Navigate("http://217.144.84.52:8405/")

        End If

        If LogList.SelectedItem = "بوم" Then
            PreviewBrowser.Navigate("http://nobordermedia.dyndns.biz:8005/")

        End If

        If LogList.SelectedItem = "VFM" Then
            PreviewBrowser.Navigate("http://bipone.serverroom.us:8000/")

        End If

        If LogList.SelectedItem = "Wavenet.ps" Then
            PreviewBrowser.Navigate("http://www.wavenet.ps:51160/")

        End If

        If LogList.SelectedItem = "PBC" Then
            PreviewBrowser.Navigate("http://card5.maxsposting.com:8006/")

        End If

        If LogList.SelectedItem = "پیام پاسارگاد" Then
            PreviewBrowser.Navigate("http://198.27.115.122:80/stream/1/")

        End If
        If LogList.SelectedItem = "پارادایز 2000" Then
            PreviewBrowser.Navigate("http://176.31.159.185:7632/;stream.mp3")

        End If

        If LogList.SelectedItem = "بيت المقدس" Then
            PreviewBrowser.Navigate("http://www.alqudsfm.ps:8080/live.m3u")

        End If

        If LogList.SelectedItem = "Jawamea3.net" Then
            PreviewBrowser.Navigate("http://www.jawamea3.net:83/")

        End If

        If LogList.SelectedItem = "مصرنا" Then
            PreviewBrowser.Navigate("http://nmsmisr.mirror.xName.org/current.m3u")

        End If

        ' This entry and the next one share one server and port and differ only in the path of the
        ' playlist file. Keep the paths distinct when editing, or both names will open the same
        ' stream.
        If LogList.SelectedItem = "المجد" Then
            PreviewBrowser.Navigate("http://radioz.fm:8000/NMAL64.ogg.m3u")

        End If

        If LogList.SelectedItem = "رؤيا" Then
            PreviewBrowser.Navigate("http://radioz.fm:8000/RoyaAL64.ogg.m3u")

        End If

        If LogList.SelectedItem = "سما الشام" Then
            PreviewBrowser.Navigate("http://s2.voscast.com:10540/listen.ram")

        End If

        If LogList.SelectedItem = "بصيرة" Then
            PreviewBrowser.Navigate("http://www.wahah.net:8000")

        End If

        If LogList.SelectedItem = "الجامعة الاسلامية" Then
            PreviewBrowser.Navigate("http://itqan.live.streamtheworld.com:80/ITQAN_2322_64AAC_SC")

        End If

        If LogList.SelectedItem = "صوت الرافضين2" Then
            PreviewBrowser.Navigate("http://www.sawtaldahiya2.net:8080/")

        End If

        If LogList.SelectedItem = "صوت الرافضين" Then
            PreviewBrowser.Navigate("http://www.sawtaldahiyah.net:8080/")

        End If

        If LogList.SelectedItem = "يمن ديو" Then
            PreviewBrowser.Navigate("http://stream1.myonlineradio.com:8018/;stream.mp3")

        End If

        If LogList.SelectedItem = "Jokerz" Then
            PreviewBrowser.Navigate("http://144.76.168.34:8002/;stream.mp3")

        End If

        If LogList.SelectedItem = "Maminkas" Then
            PreviewBrowser.Navigate("http://radio11.pl:8400/;stream.mp3")

        End If

        If LogList.SelectedItem = "Tsfat99" Then
            PreviewBrowser.Navigate("http://stream.radioparadise.com/mp3-128")

        End If

        If LogList.SelectedItem = "Gold Dash" Then
            PreviewBrowser.Navigate("http://gr8s.st-kent.com/radio/32.m3u")

        End If

        If LogList.SelectedItem = "Childrens" Then
            PreviewBrowser.Navigate("http://wfmt-hi.streamguys.com/wfmt-hi")

        End If

        If LogList.SelectedItem = "Antenn Nostalgi" Then
            PreviewBrowser.Navigate("http://149.9.1.130:80/;8")

        End If

        ' This address is a long path ending in an .m3u8 playlist. It is passed to Navigate
        ' exactly as written, so any change to the path changes what loads.
        If LogList.SelectedItem = "BBCArabic" Then
            PreviewBrowser.Navigate("http://a.files.bbci.co.uk/media/live/manifesto/audio/simulcast/hls/ar/pc_hd_abr_v2/uk/audio_syndication/p013k8rt.m3u8")

        End If


        If LogList.SelectedItem = "Amigo Radio" Then
            PreviewBrowser.Navigate("http://stream1.amigoradio.co.ao:8000/;stream.mp3")

        End If


        If LogList.SelectedItem = "Ke ta e nang you" Then
            PreviewBrowser.Navigate("http://42.96.168.75:8021/listen.pls")

        End If


        If LogList.SelectedItem = "Radyo Bir" Then
            PreviewBrowser.Navigate("http://s2.yayin.com.tr:1010/listen.pls")

        End If


        ' This name and the next one are different entries that lead to the same address, so
        ' choosing either opens the same stream. Changing one line does not update the other.
        If LogList.SelectedItem = "BBCUrdu" Then
            PreviewBrowser.Navigate("http://bbcwssc.ic.llnwd.net/stream/bbcwssc_mp1_ws-eieuk")

        End If


        If LogList.SelectedItem = "BBCAfrica" Then
            PreviewBrowser.Navigate("http://bbcwssc.ic.llnwd.net/stream/bbcwssc_mp1_ws-eieuk")

        End If


        If LogList.SelectedItem = "Fair&Funky" Then
            PreviewBrowser.Navigate("http://live.indie88.com:8000/indie88_main_high.mp3")

        End If

        If LogList.SelectedItem = "Movies" Then
            PreviewBrowser.Navigate("http://56056.live.streamtheworld.com:3690/MOVIES_R1MA3_AAC")

        End If

        If LogList.SelectedItem = "Sisters Radio" Then
            PreviewBrowser.Navigate("http://stream1.sistersradio.com:8000/;stream.mp3")

        End If

        If LogList.SelectedItem = "Ondas Gold" Then
            PreviewBrowser.Navigate("http://ondasgold.admin24.eu:8026/;stream.mp3")

        End If


        If LogList.SelectedItem = "Jossisoft Colombia" Then
            PreviewBrowser.Navigate("http://www.jossisoft.com:5559/")

        End If



        If LogList.SelectedItem = "Diamante FM" Then
            PreviewBrowser.Navigate("http://149.56.254.189:9999/stream")

        End If

        If LogList.SelectedItem = "Radio Positive" Then
            PreviewBrowser.Navigate("http://212.48.194.163:8080/radio")

        End If


        If LogList.SelectedItem = "Cherno More" Then
            PreviewBrowser.Navigate("http://62.5.36.120:80/")

        End If

        ' This entry, the one named AL-hayat and the one named Elrissalah all use the same host on
        ' ports 88, 8050 and 8000. They differ only by port and by the playlist path after it.
        If LogList.SelectedItem = "AL-RISSALAH" Then
            PreviewBrowser.Navigate("http://www.elrissalah.com:88/listen.pls?sid=1")

        End If

        If LogList.SelectedItem = "AL-hayat" Then
            PreviewBrowser.Navigate("http://www.elrissalah.com:8050/tunein.m3u")

        End If

        If LogList.SelectedItem = "Chillhop Radio" Then
            PreviewBrowser.Navigate("http://curiosity.shoutca.st:8019/")

        End If


        If LogList.SelectedItem = "Elrissalah" Then
            PreviewBrowser.Navigate("http://www.elrissalah.com:8000/tunein.m3u")

        End If

        If LogList.SelectedItem = "radyo" Then
            PreviewBrowser.Navigate("http://s3.radyogurme.com:8018/;")

        End If

        If LogList.SelectedItem = "sunrise FM" Then
            PreviewBrowser.Navigate("http://s1.morfradio.ru:8000/320.mp3")

        End If


        If LogList.SelectedItem = "Alhurra television" Then
            PreviewBrowser.Navigate("http://live.alhurrainternetaudio.c.nmdn.net/live/alhurrainternetaudio/aacaudio24k/hls/cloud.m3u8")

        End If

        If LogList.SelectedItem = "Vicious radio (bollywood)" Then
            PreviewBrowser.Navigate("http://centova.radioheart.in:8058;http://centova.radioheart.in:8058/")

        End If

        If LogList.SelectedItem = "Amici della Radio" Then
            PreviewBrowser.Navigate("http://93.186.202.229:8011/;")

        End If


        ' Channel 1 and Channel 2 below point at the same server and differ only in port: 8005
        ' here and 8003 there.
        If LogList.SelectedItem = "Rock & Pop Radio Channel 1" Then
            PreviewBrowser.Navigate("http://178.32.165.136:8005/;")

        End If

        If LogList.SelectedItem = "Rock & Pop Radio Channel 2" Then
            PreviewBrowser.Navigate(" http://178.32.165.136:8003/;")

        End If

        If LogList.SelectedItem = "Grenoble chrétienne" Then
            PreviewBrowser.Navigate("http://www.ice.grenoble-chretienne.net/grenoble-chretienne;")

        End If

        If LogList.SelectedItem = "U2 the best" Then
            PreviewBrowser.Navigate(" http://178.32.201.202:8024/;")

        End If


        If LogList.SelectedItem = "Viaradio" Then
            PreviewBrowser.Navigate(" http://78.100.199.87:7124/")

        End If


        If LogList.SelectedItem = "Jamm FM" Then
            PreviewBrowser.Navigate("http://live.mediaserver.co.uk/ams01/03/rbe_http_1.sdp/playlist.m3u8")

        End If


        If LogList.SelectedItem = "Promenade" Then
            PreviewBrowser.Navigate("http://95.168.161.233:8000/Promenade.mp3")

        End If

        ' This entry and the next one share a host and the path /stream. They differ only in port,
        ' 8000 here and 8068 for the next.
        If LogList.SelectedItem = "SundanceFM" Then
            PreviewBrowser.Navigate("http://192.111.139.165:8000/stream")

        End If

        If LogList.SelectedItem = "Triple 555fm" Then
            PreviewBrowser.Navigate("http://192.111.139.165:8068/stream")

        End If


        If LogList.SelectedItem = "Healthy Sleep Music" Then
            PreviewBrowser.Navigate("http://konomisound.ddns.net/proxy/curious?mp=/;")

        End If


        If LogList.SelectedItem = "SLAM!!! 08.00" Then
            PreviewBrowser.Navigate("http://80.81.68.195:9000/stream")

        End If


        If LogList.SelectedItem = "Radio vampire" Then
            PreviewBrowser.Navigate("http://radiovampire.findhere.org:8468/;")

        End If

        If LogList.SelectedItem = "RADIODERMIE" Then
            PreviewBrowser.Navigate("http://radiodermie-ecoute.ice.infomaniak.ch/radiodermie-ecoute.mp3")

        End If


        If LogList.SelectedItem = "Lacie" Then
            PreviewBrowser.Navigate("http://s33.myradiostream.com:13580/;")

        End If


        If LogList.SelectedItem = "Radio Crystal" Then
            PreviewBrowser.Navigate("http://51.254.26.20:8000/stream-64")

        End If


        If LogList.SelectedItem = "Next Radio" Then
            PreviewBrowser.Navigate("http://178.33.228.136:8333/;")

        End If

        If LogList.SelectedItem = "Golden Rain" Then
            PreviewBrowser.Navigate("http://goldenrain.eu:7501/;stream.mp3")

        End If

        If LogList.SelectedItem = "haraj" Then
            PreviewBrowser.Navigate("http://sh12.scastserver.com:8151")

        End If

        If LogList.SelectedItem = "Hooggbar" Then
            PreviewBrowser.Navigate("http://hostingradios.com:8888")

        End If

        If LogList.SelectedItem = "Proxima" Then
            PreviewBrowser.Navigate("http://proxmhlsfastdia.cloudapp.net/live/proxmahls/playlist.m3u8")

        End If

        ' The query string is part of the address and is sent as written. Editing or dropping it
        ' changes the request made to the server.
        If LogList.SelectedItem = "syrian" Then
            PreviewBrowser.Navigate("http://flash.voscast.com/shakercast/9376/live?ff=1412160773871")

        End If

        If LogList.SelectedItem = "srbija" Then
            PreviewBrowser.Navigate("http://panel.streaming4all.it:9108/;")

        End If

        If LogList.SelectedItem = "bar" Then
            PreviewBrowser.Navigate("http://209.133.216.3:10540/;")

        End If

        If LogList.SelectedItem = "antenna" Then
            PreviewBrowser.Navigate("http://streaming.ibs.net:8494/;")

        End If

        If LogList.SelectedItem = "beauty" Then
            PreviewBrowser.Navigate("http://udp.studio-ting.com:8000/")

        End If

        If LogList.SelectedItem = "now" Then
            PreviewBrowser.Navigate("http://112.123.18.154:8000/listen.pls")

        End If

        If LogList.SelectedItem = "viking" Then
            PreviewBrowser.Navigate("http://www.sveriges8.net:8020/live.mp3")

        End If



        If LogList.SelectedItem = "Hitradio" Then
            PreviewBrowser.Navigate("http://46.105.121.4:8002/;")

        End If




        If LogList.SelectedItem = "Aply" Then
            PreviewBrowser.Navigate("http://gdt.proradio.ru:8002/;")

        End If


        If LogList.SelectedItem = "Aly" Then
            PreviewBrowser.Navigate("http://juicy.shoutca.st:8369/")

        End If

        If LogList.SelectedItem = "ali" Then
            PreviewBrowser.Navigate("http://stream.proradio.ru:8000/;")

        End If

        If LogList.SelectedItem = "moy" Then
            PreviewBrowser.Navigate("http://playme64.ice.infomaniak.ch/playme64.mp3.m3u")

        End If

        If LogList.SelectedItem = "armin" Then
            PreviewBrowser.Navigate("http://armin.digitalrm.pl:5616/;")


        End If
        If LogList.SelectedItem = "miros" Then
            PreviewBrowser.Navigate("http://fs1.vts.su:8080/;")

        End If

        ' The percent escapes in the query are kept literally in the string. They are part of the
        ' address, so they must not be unescaped when this line is edited.
        If LogList.SelectedItem = "BBC2-arab" Then
            PreviewBrowser.Navigate("https://bbcwssc.ic.llnwd.net/stream/bbcwssc_mp3_HD_BBC_ARABIC?aamsparams=exitdest%3Dhttp%3A%2F%2Fwww.bbc.co.uk%2Farabic%2Fimg%2Fposter.jpg%26exitdestid%3Dc23d6ca6-a8b1-473a-92b2-2e4a744c33da")

        End If

        If LogList.SelectedItem = "busin" Then
            ' This host also serves the entries named 3orob, 3clby and 3laa further down, on ports
            ' 8531, 7012 and 7990. Each entry is told apart only by its port and path.
            PreviewBrowser.Navigate("http://ibizaglobalradio.streaming-pro.com:8219/;.mp3")

        End If
        If LogList.SelectedItem = "BBCworld" Then
            PreviewBrowser.Navigate("http://www.radio-uk.co.uk/php/playlists/html5@bbc_worldservice.m3u8")

        End If

        If LogList.SelectedItem = "aaa" Then
            PreviewBrowser.Navigate("http://stream.biougra.ma:11360/stream")

        End If

        If LogList.SelectedItem = "arCBSM" Then
            PreviewBrowser.Navigate("http://strmqa.lebtive.com/cbsmradio")

        End If

        If LogList.SelectedItem = "ARABRADIO" Then
            PreviewBrowser.Navigate("http://www.arabradio.com:8000/")

        End If


        If LogList.SelectedItem = "7olom" Then
            PreviewBrowser.Navigate("http://live.hoummik.com:7201")

        End If

        If LogList.SelectedItem = "3orob" Then
            PreviewBrowser.Navigate("http://ibizaglobalradio.streaming-pro.com:8531/;.mp3")

        End If


        If LogList.SelectedItem = "3clby" Then
            PreviewBrowser.Navigate("http://ibizaglobalradio.streaming-pro.com:7012/live")

        End If


        If LogList.SelectedItem = "3laa" Then
            PreviewBrowser.Navigate("http://ibizaglobalradio.streaming-pro.com:7990/;live")

        End If


        If LogList.SelectedItem = "hpmagrpms" Then
            PreviewBrowser.Navigate("http://live5.radio.com.gr:10940/;stream.mp3")

        End If


        If LogList.SelectedItem = "arClangaCom" Then
            PreviewBrowser.Navigate("http://ir.clanga.com:8000/;stream.mp3")

        End If


        If LogList.SelectedItem = "nahas" Then
            PreviewBrowser.Navigate("http://eliasaly.dyndns.tv:8387/")

        End If


        If LogList.SelectedItem = "RadoStumb" Then
            PreviewBrowser.Navigate("http://stream.tvhuszonot.ro:1000/RadoStumb.mp3")

        End If


        ' This name is made only of digits, but it is compared as text like every other name. The
        ' list entry must therefore hold exactly these characters, not a number.
        If LogList.SelectedItem = "654820875" Then
            PreviewBrowser.Navigate("http://live3.creacast.com:9038/")

        End If



        If LogList.SelectedItem = "Putumayo Radio GPTA" Then
            ' Unlike most addresses here, this one ends in an .html page. The browser therefore
            ' loads a web page rather than a stream or playlist file.
            PreviewBrowser.Navigate("http://5009ind.net/live/putumayo_radio/index.html")


        End If

        If LogList.SelectedItem = "حياة إف إم" Then
            ' This is the last inline pair. The blocks below match and navigate in the same way,
            ' but both the name and the address are fetched at run time.
            PreviewBrowser.Navigate("http://fms1.safla.net/EldaniaFM/EldaniaFMLive.m3u8")


        End If

        ' The name and the address for these three stations both come from
        ' AppText.TextResources.GetText by number. The name and its address use different
        ' numbers, for example 71598 and 71614 here. The list entry must equal whatever that call
        ' returns for the first number. Changing either number changes which station is matched or
        ' where it goes.
        If LogList.SelectedItem = AppText.TextResources.GetText(71598) Then
            PreviewBrowser.Navigate(AppText.TextResources.GetText(71614))

        End If

        ' This follows the same pattern as the pair above, with its own two numbers. Both lookups
        ' for the name run on every call, even when an earlier branch has already matched, because
        ' every test in the method is always evaluated.
        If LogList.SelectedItem = AppText.TextResources.GetText(71696) Then
            PreviewBrowser.Navigate(AppText.TextResources.GetText(71716))

        End If

        ' This is the final test in the method. If the text looked up here ever equalled a name
        ' matched above, this address would be the one left loaded in PreviewBrowser.
        If LogList.SelectedItem = AppText.TextResources.GetText(71814) Then
            PreviewBrowser.Navigate(AppText.TextResources.GetText(71830))

        End If
    End Sub

End Class
