' Loads a web page for the station chosen in the genre tree. PlayMyRadio reads the text of the
' node selected in GenreTree and compares it with a fixed list of labels, one separate If block
' per label. Each match passes a hard-coded address to PreviewBrowser.Navigate. Only the first
' three labels also put a status message in InfoTextBox; every other label leaves the text box as
' it was. A label that equals none of the strings does nothing, and the method keeps no state of
' its own between calls.
Partial Public Class MyMainForm
    Inherits Form

    ''' <summary>
    ''' A node must be selected before this is called. The standard TreeView returns Nothing from
    ''' SelectedNode when nothing is selected, and reading Text then throws a NullReferenceException
    ''' before any navigation happens. The 97 blocks are plain If statements, not an ElseIf chain,
    ''' so every comparison runs on each call even after a match. Because no block exits early,
    ''' block order matters only where more than one string can equal the same label.
    ''' </summary>
    Public Sub PlayMyRadio()
        ' The comparison is against the whole label. A node whose text adds or drops a space, a
        ' bracket or a suffix falls through every block and nothing loads.
        If Me.GenreTree.SelectedNode.Text = "RadioParadise.com" Then
            Me.PreviewBrowser.Navigate("http://www.radioparadise.com")
            ' The status text is set right after Navigate is called, so it shows while the page is
            ' still being requested. A later selection that matches a block with no message does
            ' not clear or replace it.
            Me.InfoTextBox.Text = "Loading the Community First Radio v3..."
        End If
        ' This block writes the same message as the block above, so the text box alone does not
        ' show which of the two labels was chosen.
        If Me.GenreTree.SelectedNode.Text = "Deadicated.org" Then
            Me.PreviewBrowser.Navigate("http://deadicated.org")
            Me.InfoTextBox.Text = "Loading the Community First Radio v3..."
        End If
        ' The bracketed suffix is part of the label. A node holding only the name without the
        ' bracket does not match here.
        If Me.GenreTree.SelectedNode.Text = "AntiradioNet [Auto]" Then
            ' This block and two further down point to the same host but open different pages.
            ' They are kept apart only by their exact labels. A label that is another label plus a
            ' suffix is not equal to it, so only one of these blocks fires for a given node.
            Me.PreviewBrowser.Navigate("http://antiradio.net/player_auto.html")
            Me.InfoTextBox.Text = "Loading..."
        End If
        ' From here on, each block only calls Navigate and leaves InfoTextBox unchanged. The empty
        ' line inside each block holds no statement.
        If Me.GenreTree.SelectedNode.Text = "1920 radio" Then
            Me.PreviewBrowser.Navigate("http://www.1920radio.com/")

        End If
        ' Query strings are part of the fixed address and go to Navigate exactly as written. The
        ' method adds, encodes or removes nothing.
        If Me.GenreTree.SelectedNode.Text = "8days Nightcall" Then
            Me.PreviewBrowser.Navigate("http://www.nightcall-radio.com/?asf=display")

        End If
        If Me.GenreTree.SelectedNode.Text = "Accuradio" Then
            Me.PreviewBrowser.Navigate("http://www.accuradio.com/")

        End If
        If Me.GenreTree.SelectedNode.Text = "Alphagalileo.org" Then
            ' The query parameter here is a fixed part of the address, so this label opens the
            ' same results page on every call.
            Me.PreviewBrowser.Navigate("http://www.alphagalileo.org/Releases/Search.aspx?toi=radio")

        End If
        If Me.GenreTree.SelectedNode.Text = "Alyvradio" Then
            Me.PreviewBrowser.Navigate("http://www.alyvradio.com/online.htm")

        End If
        If Me.GenreTree.SelectedNode.Text = "AntiRadio.NET" Then
            Me.PreviewBrowser.Navigate("http://antiradio.net/")

        End If
        If Me.GenreTree.SelectedNode.Text = "AntiRadio.NET iPod-Flash" Then
            Me.PreviewBrowser.Navigate("http://antiradio.net/player_ipod-flash.html")

        End If
        ' The label has an accented letter, so the tree node must contain that same character, and
        ' a plain e does not match. The next block's label is this one plus a suffix. Exact
        ' equality lets one node match only one of the two.
        If Me.GenreTree.SelectedNode.Text = "Aporée Radio" Then
            Me.PreviewBrowser.Navigate("http://www.aporee.org/map/")

        End If
        If Me.GenreTree.SelectedNode.Text = "Aporée Radio Live" Then
            Me.PreviewBrowser.Navigate("http://www.aporee.org/map/live/index.php")

        End If
        If Me.GenreTree.SelectedNode.Text = "ArtistWorksRadio" Then
            Me.PreviewBrowser.Navigate("http://artistworksradio.com/shows/")

        End If
        If Me.GenreTree.SelectedNode.Text = "Beatrush" Then
            Me.PreviewBrowser.Navigate("http://beatrush.blogs.com/")

        End If
        If Me.GenreTree.SelectedNode.Text = "Cfgoodradio" Then
            Me.PreviewBrowser.Navigate("http://cfgoodradio.org/atlanta/main.html")

        End If
        If Me.GenreTree.SelectedNode.Text = "Cfradio-toronto" Then
            Me.PreviewBrowser.Navigate("http://www.cfradio-toronto.com/main.php?lang=en")

        End If
        ' The address carries a query string and points to a script page, not a site root. It is
        ' still a literal, so any change means editing this string.
        If Me.GenreTree.SelectedNode.Text = "Radiorivera.com" Then
            Me.PreviewBrowser.Navigate("http://radiorivera.com/stream2.php?track=yes")

        End If
        If Me.GenreTree.SelectedNode.Text = "Thestorm.fm" Then
            Me.PreviewBrowser.Navigate("http://thestorm.fm/")

        End If
        If Me.GenreTree.SelectedNode.Text = "Chronogriff Radio NetTv" Then
            Me.PreviewBrowser.Navigate("http://www.chronogriff.com/latest.html")

        End If
        If Me.GenreTree.SelectedNode.Text = "Club Radio Online" Then
            Me.PreviewBrowser.Navigate("http://www.clubradioonline.com/")

        End If
        If Me.GenreTree.SelectedNode.Text = "Community First Radio" Then
            Me.PreviewBrowser.Navigate("http://www.communityfirstradio.com/")

        End If
        If Me.GenreTree.SelectedNode.Text = "Computercrew Radio" Then
            Me.PreviewBrowser.Navigate("http://www.computercrewradio.com/freeradio.php")

        End If
        If Me.GenreTree.SelectedNode.Text = "Contra 8 Radio" Then
            Me.PreviewBrowser.Navigate("http://www.32kbps.com/contra8/")

        End If
        If Me.GenreTree.SelectedNode.Text = "Dc-audio.net" Then
            Me.PreviewBrowser.Navigate("http://www.dc-audio.net/")

        End If
        If Me.GenreTree.SelectedNode.Text = "Discogs.com" Then
            Me.PreviewBrowser.Navigate("http://www.discogs.com/")

        End If
        ' The bracketed word is compared exactly as spelled here. A node label must use the same
        ' spelling to reach this page.
        If Me.GenreTree.SelectedNode.Text = "Dj wallride radio [Randem]" Then
            Me.PreviewBrowser.Navigate("http://www.dj-wallride.de/html/random_mix.html")

        End If
        ' The same bracket pattern as the block above applies: the bracketed word is part of the
        ' label that has to match.
        If Me.GenreTree.SelectedNode.Text = "Eat butt music [Random]" Then
            Me.PreviewBrowser.Navigate("http://www.eatbuttmusic.net/random.html")

        End If
        If Me.GenreTree.SelectedNode.Text = "Euro super hybrid radio" Then
            Me.PreviewBrowser.Navigate("http://www.euroradio.org/html/online.htm")

        End If
        If Me.GenreTree.SelectedNode.Text = "Femradio" Then
            Me.PreviewBrowser.Navigate("http://www.femradio.org/")

        End If
        If Me.GenreTree.SelectedNode.Text = "Feministradio" Then
            Me.PreviewBrowser.Navigate("http://www.feministradio.com/")

        End If
        If Me.GenreTree.SelectedNode.Text = "Freevi.net" Then
            Me.PreviewBrowser.Navigate("http://www.freevi.net/")

        End If
        If Me.GenreTree.SelectedNode.Text = "GastG-Musik" Then
            Me.PreviewBrowser.Navigate("http://www.gastgmusik.se/index.html")

        End If
        If Me.GenreTree.SelectedNode.Text = "Groove Radio" Then
            Me.PreviewBrowser.Navigate("http://www.groove.de/menu.htm")

        End If
        If Me.GenreTree.SelectedNode.Text = "Grooveradstation" Then
            Me.PreviewBrowser.Navigate("http://www.grooveradstation.com/")

        End If
        If Me.GenreTree.SelectedNode.Text = "Harmony Loft Radio" Then
            Me.PreviewBrowser.Navigate("http://harmonyloft.net/HL/path/START.htm")

        End If
        If Me.GenreTree.SelectedNode.Text = "Ijskraam" Then
            Me.PreviewBrowser.Navigate("http://www.ijskraam.nl/0wmpFrame.html")

        End If
        If Me.GenreTree.SelectedNode.Text = "Independent radio 24" Then
            Me.PreviewBrowser.Navigate("http://www.independentradio24.com/")

        End If
        If Me.GenreTree.SelectedNode.Text = "Infected Music Radio" Then
            Me.PreviewBrowser.Navigate("http://www.infectedmusicradio.com/index.html")

        End If
        If Me.GenreTree.SelectedNode.Text = "Innuendoradio" Then
            Me.PreviewBrowser.Navigate("http://www.innuendoredux.com/innuendo.php")

        End If
        If Me.GenreTree.SelectedNode.Text = "Intensit Music Community Radios" Then
            Me.PreviewBrowser.Navigate("http://www.intensitmusic.com/")

        End If
        If Me.GenreTree.SelectedNode.Text = "Interaddiction Radio" Then
            Me.PreviewBrowser.Navigate("http://www.interaddiction.com/Index2.htm")

        End If
        If Me.GenreTree.SelectedNode.Text = "Internetradiology" Then
            Me.PreviewBrowser.Navigate("http://www.internetradiology.com/")

        End If
        If Me.GenreTree.SelectedNode.Text = "Journey Radio" Then
            Me.PreviewBrowser.Navigate("http://www.journeyradio.com/")

        End If
        If Me.GenreTree.SelectedNode.Text = "Junkradio.org" Then
            Me.PreviewBrowser.Navigate("http://www.junkradio.org/")

        End If
        If Me.GenreTree.SelectedNode.Text = "Ketsa Music" Then
            Me.PreviewBrowser.Navigate("http://www.ketsamusic.com/")

        End If
        If Me.GenreTree.SelectedNode.Text = "Key the music" Then
            Me.PreviewBrowser.Navigate("http://www.keythemusic.com/")

        End If
        If Me.GenreTree.SelectedNode.Text = "Les soundbuses" Then
            Me.PreviewBrowser.Navigate("http://soundbug.org/main.htm")

        End If
        If Me.GenreTree.SelectedNode.Text = "Livre blanc" Then
            Me.PreviewBrowser.Navigate("http://www.radiolivreblanc.org/")

        End If
        If Me.GenreTree.SelectedNode.Text = "Meaning of empire internet radio" Then
            Me.PreviewBrowser.Navigate("http://www.soundclick.com/eradio/index.cfm?p=2")

        End If
        ' Some addresses are bare host roots without a trailing slash, and others end in a slash
        ' or a file name. Navigate gets each one exactly as written.
        If Me.GenreTree.SelectedNode.Text = "Mixlr" Then
            Me.PreviewBrowser.Navigate("http://mixlr.com")

        End If
        If Me.GenreTree.SelectedNode.Text = "Monster truck radio" Then
            Me.PreviewBrowser.Navigate("http://artists.monstertruckradio.com/")

        End If
        If Me.GenreTree.SelectedNode.Text = "Radios Musica" Then
            Me.PreviewBrowser.Navigate("http://www.radiosmusica.com/")

        End If
        If Me.GenreTree.SelectedNode.Text = "Mp3tunes.com" Then
            Me.PreviewBrowser.Navigate("http://mp3tunes.com/listen")

        End If
        If Me.GenreTree.SelectedNode.Text = "Musicforbank.org" Then
            Me.PreviewBrowser.Navigate("http://www.musicforbank.org/index.php")

        End If
        If Me.GenreTree.SelectedNode.Text = "Musiques-mp3.fr" Then
            ' The %20 sequences are percent-encoded spaces already present in the path. They are
            ' passed through unchanged and not encoded again.
            Me.PreviewBrowser.Navigate("http://www.musiques-mp3.fr/pour%20ecouter%20la%20radio%20web.html")

        End If
        If Me.GenreTree.SelectedNode.Text = "Mutant sound" Then
            Me.PreviewBrowser.Navigate("http://www.mutantsound.net/")

        End If
        If Me.GenreTree.SelectedNode.Text = "Mutek.org" Then
            Me.PreviewBrowser.Navigate("http://flashtek.mutek.org/")

        End If
        If Me.GenreTree.SelectedNode.Text = "My Teen Community Radio" Then
            Me.PreviewBrowser.Navigate("http://www.myteencommunityradio.com/")

        End If
        If Me.GenreTree.SelectedNode.Text = "Neoradio" Then
            Me.PreviewBrowser.Navigate("http://neoradio.ning.com/")

        End If
        If Me.GenreTree.SelectedNode.Text = "Netlabelfiles" Then
            ' This label opens a page on the same host as the two accented labels above. Moving
            ' that host means editing all three addresses.
            Me.PreviewBrowser.Navigate("http://www.aporee.org/map/livesrv/netlabelfiles/index.php")

        End If
        If Me.GenreTree.SelectedNode.Text = "Nightflightradio.com" Then
            Me.PreviewBrowser.Navigate("http://www.nightflightradio.com/")

        End If
        If Me.GenreTree.SelectedNode.Text = "Noradio" Then
            Me.PreviewBrowser.Navigate("http://www.in-tolerant.com/noradio/archives/noradio.php")

        End If
        If Me.GenreTree.SelectedNode.Text = "Noradio" Then
            Me.PreviewBrowser.Navigate("http://noradio.contemporaryradio.com/queue/index.php")

        End If
        ' Labels mix capitalisation freely. Each string has to match the tree node's text as
        ' stored, so copy the label rather than retyping it.
        If Me.GenreTree.SelectedNode.Text = "North West Free Radio" Then
            Me.PreviewBrowser.Navigate("http://www.nwfree.com/")

        End If
        If Me.GenreTree.SelectedNode.Text = "Ojooo" Then
            Me.PreviewBrowser.Navigate("http://www.ojooo.com/xinh/radio/")

        End If
        If Me.GenreTree.SelectedNode.Text = "Open Noise Radio" Then
            Me.PreviewBrowser.Navigate("http://www.opennoise.co.uk/")

        End If
        If Me.GenreTree.SelectedNode.Text = "Outoftune.org" Then
            Me.PreviewBrowser.Navigate("http://www.outoftune.org/radio/sample_radio.html")

        End If
        If Me.GenreTree.SelectedNode.Text = "Payaradio" Then
            Me.PreviewBrowser.Navigate("http://www.payaradio.com/payaRadio/WebRadio.php")

        End If
        If Me.GenreTree.SelectedNode.Text = "Podcastradio" Then
            Me.PreviewBrowser.Navigate("http://www.mcmurTraders.com/podcastRadio/player.html")

        End If
        If Me.GenreTree.SelectedNode.Text = "Pop Radio" Then
            Me.PreviewBrowser.Navigate("http://www.radio-popcenter.be/")

        End If
        If Me.GenreTree.SelectedNode.Text = "Press Italia radio" Then
            ' The language parameter is fixed in the address, so this label always opens that
            ' language version of the page.
            Me.PreviewBrowser.Navigate("http://press-italia.altervista.org/?lang=it")

        End If
        If Me.GenreTree.SelectedNode.Text = "Radio Cop cop" Then
            Me.PreviewBrowser.Navigate("http://copcop.net/radio/")

        End If
        If Me.GenreTree.SelectedNode.Text = "Radio London" Then
            Me.PreviewBrowser.Navigate("http://www.radiolondon.fm/")

        End If
        If Me.GenreTree.SelectedNode.Text = "Radio Mercy House Broadcast Online" Then
            Me.PreviewBrowser.Navigate("http://www.radio-broadcast.co.uk/")

        End If
        If Me.GenreTree.SelectedNode.Text = "Radio-Utopie" Then
            Me.PreviewBrowser.Navigate("http://www.in--der--cloud.com/radio-utopie/radioOnline.html")

        End If
        If Me.GenreTree.SelectedNode.Text = "RAW Dance Media RadioWall" Then
            Me.PreviewBrowser.Navigate("http://raw.fm/radiowall/")

        End If
        If Me.GenreTree.SelectedNode.Text = "Republicanradio.org" Then
            Me.PreviewBrowser.Navigate("http://republicanradio.org/")

        End If
        If Me.GenreTree.SelectedNode.Text = "Rinse fm" Then
            Me.PreviewBrowser.Navigate("http://www.rinse.fm/")

        End If
        If Me.GenreTree.SelectedNode.Text = "Rus.fm flashplayer" Then
            Me.PreviewBrowser.Navigate("http://www.rus.fm/flashplayer.html")

        End If
        ' The label and the host in the address need not share a name. Only the label is compared;
        ' the address is never inspected.
        If Me.GenreTree.SelectedNode.Text = "Shoutcast" Then
            Me.PreviewBrowser.Navigate("http://www.shoutmedia.tv/live-radio/")

        End If
        If Me.GenreTree.SelectedNode.Text = "Sinuoustone" Then
            Me.PreviewBrowser.Navigate("http://www.sinuoustone.com/")

        End If
        If Me.GenreTree.SelectedNode.Text = "Snap radio" Then
            Me.PreviewBrowser.Navigate("http://www.snapcatcher.com/snapcatching/snapradio.htm")

        End If
        If Me.GenreTree.SelectedNode.Text = "Soundcorp.be" Then
            Me.PreviewBrowser.Navigate("http://www.soundcorp.be/")

        End If
        If Me.GenreTree.SelectedNode.Text = "Soundscapes Radio" Then
            Me.PreviewBrowser.Navigate("http://www.tanglewood-music.com/SoundScapesRadio.html")

        End If
        If Me.GenreTree.SelectedNode.Text = "Southtyrol radio" Then
            Me.PreviewBrowser.Navigate("http://www.southtyrolradio.com/")

        End If
        If Me.GenreTree.SelectedNode.Text = "Spvradio" Then
            Me.PreviewBrowser.Navigate("http://www.spvradio.it/")

        End If
        If Me.GenreTree.SelectedNode.Text = "Squaremusic.net" Then
            Me.PreviewBrowser.Navigate("http://squaremusic.net/live.html")

        End If
        If Me.GenreTree.SelectedNode.Text = "Timelines.fr" Then
            Me.PreviewBrowser.Navigate("http://www.timelines.fr/dieses/index.html")

        End If
        If Me.GenreTree.SelectedNode.Text = "Titanium Radio" Then
            ' The numbered host name is kept as written. A different host prefix would be a
            ' different address for Navigate.
            Me.PreviewBrowser.Navigate("http://www34.brinkster.com/titaniumradio/")

        End If
        If Me.GenreTree.SelectedNode.Text = "Top80s" Then
            Me.PreviewBrowser.Navigate("http://www.top80s.fm/")

        End If
        If Me.GenreTree.SelectedNode.Text = "Transnational radio" Then
            Me.PreviewBrowser.Navigate("http://www.in-darkness.com/transnational/radio/index.html")

        End If
        If Me.GenreTree.SelectedNode.Text = "Tunecore" Then
            Me.PreviewBrowser.Navigate("http://artists.tunecore.com/tunecore-radio")

        End If
        If Me.GenreTree.SelectedNode.Text = "VR2TV" Then
            ' This address points to a single post path, not a site root. Like every address in
            ' the method, it is fixed at compile time.
            Me.PreviewBrowser.Navigate("http://vr-2tv.blogspot.com/2008/11/vr-2-music-video-internet-radio.html")

        End If
        If Me.GenreTree.SelectedNode.Text = "Wamcradio" Then
            Me.PreviewBrowser.Navigate("http://www.wamcradio.org/")

        End If
        If Me.GenreTree.SelectedNode.Text = "Worldwiderecords radio" Then
            Me.PreviewBrowser.Navigate("http://www.worldwiderecords.com/radio.php")

        End If
        If Me.GenreTree.SelectedNode.Text = "Wrek" Then
            Me.PreviewBrowser.Navigate("http://www.wrek.net/main.html")

        End If
        ' This is the last block. To add a station, append another If block whose string equals
        ' the node label character for character. Add an InfoTextBox line, as in the first three
        ' blocks, if a status message is wanted.
        If Me.GenreTree.SelectedNode.Text = "X-Space Waves Radio" Then
            Me.PreviewBrowser.Navigate("http://www.xspacewavesradio.com/")

        End If

    End Sub


End Class
