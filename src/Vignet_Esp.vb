''' <summary>
''' A dialog that lets the user pick one of 83 bracketed labels and then lists every dictionary line
''' carrying that label in a grid, with a count of the matches. On load, AA(1) to AA(83) are filled
''' with "label, tab, description" strings and copied into the list box in the same order, so list
''' index i always matches AA(i + 1). Picking an item hides the list and scans the tables built by
''' TabelOpstellen, one letter L(1) to L(28) at a time. Each matching line is split at its first "y"
''' into a headword and a data column. Any click on the results, or the other-word button, goes
''' through Opkuisen, which clears everything and refills the list. OK closes the dialog and shows
''' the Esperanto form again.
''' </summary>
Public Class Vignet_Esp

    ''' <summary>
    ''' Closes the dialog with an OK result and calls FileClose to close every file still open
    ''' through the Visual Basic file functions before handing control back to the Esperanto form.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
        FileClose()
        Esperanto.Show()
    End Sub

    ''' <summary>
    ''' Runs the whole search for the chosen label: it sizes the grid rows, rejects two indices,
    ''' cuts the label out of the item text, walks all 28 letter tables, fills the grid and reports
    ''' the match count.
    ''' </summary>
    Private Sub Lijst1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lijst1.SelectedIndexChanged
        Dim IX, Toets, WN As Integer
        Dim PL As Integer

        Dim telnw As Integer = 0

        ' RGL gets the raw number, but the box is reset to "3" when it lies outside 1 to 9, so the
        ' row height below is always computed from the box text, not from RGL.
        RGL = Val(TextBox2.Text)
        If RGL < 1 Or RGL > 9 Then TextBox2.Text = "3"
        ' Row height is a per-line height times the line count in TextBox2: "2" gives 38 pixels,
        ' or 52 when BLD is 1.2 and 60 when BLD is 1.4.
        Lijst.RowTemplate.Height = 19 * Val(TextBox2.Text)
        If BLD = 1.2 Then Lijst.RowTemplate.Height = 26 * Val(TextBox2.Text)
        If BLD = 1.4 Then Lijst.RowTemplate.Height = 30 * Val(TextBox2.Text)
        TextBox1.Visible = False
        TextBox2.Visible = False

        'kijkt of het één van de uit te sluiten vignetten is.
        If Lijst1.SelectedIndex = 83 Then
            ' The message shows AA(84) twice, and Opkuisen then resets the form and refills the
            ' list so another label can be chosen.
            MsgBox("Az alábbi címkékre nem lehet keresni:" + LF + LF + AA(84) + "  " + AA(84), , "Hiba…")
            Opkuisen()
            Exit Sub
        End If

        If Lijst1.SelectedIndex = 84 Then
            MsgBox("Az alábbi címkékre nem lehet keresni:" + LF + LF + AA(85) + "  " + AA(85), , "Hiba…")
            Opkuisen()
            Exit Sub
        End If

        ' Vignet keeps the label up to the tab, so the first "]" closes the label itself. For
        ' "[agr]" PL is 5 and Vinjet becomes "[agr]"; "[átv is]" gives PL 8.
        Vignet = Mid(Lijst1.Text, 1, InStr(Lijst1.Text, vbTab))

        ' Keeping both brackets in Vinjet stops short labels from matching longer ones: "[tr]" is
        ' not found inside "[ntr]", and "[átv]" is not found inside "[átv is]".
        PL = InStr(Vignet, "]")
        Vinjet = Mid(Lijst1.Text, 1, PL)

        'zet keuzeopschrift in de tekstbox
        KeuzeText.Text = Lijst1.Text
        Lijst1.Visible = False
        Lijst.Visible = True
        'lege de lijsten
        Lijst.Rows.Clear()
        Letters()

        'doorloopt de letters in L()
        For Toets = 1 To 28
            'geeft Letter de waarde van L(Toets)
            Letter = L(Toets)
            'stelt de tabel Tekst() op
            TabelOpstellen()
            'doorzoekt de tabel naar het gekozen vignet
            For IX = 1 To N
                ' Cleared for every table line, so a line that does not match never reuses the
                ' previous row's values.
                Gegevens = ""
                Woord1 = ""

                ' The label may stand anywhere in the line, and each matching line adds exactly
                ' one grid row.
                If InStr(Tekst(IX), Vinjet) <> 0 Then
                    ' The first "y" in the line splits the headword from its data; if a matching
                    ' line has none, Exit For skips the rest of this letter's table and moves on
                    ' to the next letter.
                    XYZ = InStr(Tekst(IX), "y")
                    'slaat de index van de y in de insteek op
                    If XYZ = 0 Then Exit For
                    ' For a line such as "abc y foo xz bar", Woord1 becomes "abc" and Gegevens
                    ' becomes " foo xz bar"; the third Mid argument only needs to reach the end of
                    ' the line.
                    Woord1 = Trim(Mid(Tekst(IX), 1, XYZ - 1))
                    Gegevens = Mid(Tekst(IX), XYZ + 1, Len(Tekst(IX)))
                    ' Each "xz" pair is overwritten in place by "//". Because the replacement has
                    ' the same length, the loop bound stays valid, and " foo xz bar" ends up as "
                    ' foo // bar".
                    For WN = 1 To Len(Gegevens)
                        If Mid(Gegevens, WN, 2) = "xz" Then Mid(Gegevens, WN, 2) = "//"
                    Next
                    ' The grid's first column gets the headword and its second gets the data;
                    ' telnw counts these rows for the summary text.
                    Lijst.Rows.Add(Woord1, Gegevens)
                    telnw = telnw + 1
                End If
            Next
        Next
        'verwijderd het vignette
        LE = InStr(Lijst1.Text, vbTab)
        ' Nomo is everything after the tab. For "[agr]", the tab sits at position 6, so Nomo is
        ' "mezőgazdaság (agrikulturo)".
        Nomo = Mid(Lijst1.Text, LE + 1, Len(Lijst1.Text) - LE)
        ' SelectedIndex is zero-based while AA starts at 1, so index 0 maps to AA(1).
        VK = Lijst1.SelectedIndex + 1
        ' Str puts a leading space before a non-negative count, and the summary shows the full AA
        ' entry, description included.
        AantalText.Text = "A szótár " + Str(telnw) + "x tartalmazza a(z) " + AA(VK) + " címkét"
        AnderWoordKnop.Visible = True
    End Sub

    ''' <summary>
    ''' Resets the dialog so another label can be chosen.
    ''' </summary>
    Private Sub AnderWoordKnop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnderWoordKnop.Click
        Opkuisen()
    End Sub

    ''' <summary>
    ''' Any mouse click on the result grid returns to the label list.
    ''' </summary>
    Private Sub Lijst_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Lijst.MouseClick
        Opkuisen()
    End Sub

    ''' <summary>
    ''' Clicking the count text also returns to the label list.
    ''' </summary>
    Private Sub AantalText_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles AantalText.MouseClick
        Opkuisen()
    End Sub

    ''' <summary>
    ''' Puts the dialog back into its label-choosing state: it empties the grid and the list,
    ''' restores the prompt and visibility, closes open files, and refills the list.
    ''' </summary>
    Private Sub Opkuisen()
        'maakt de lijsten leeg
        Lijst.Rows.Clear()
        ' The list must be emptied here, because Opvullen only appends and would otherwise add a
        ' second copy of all 83 labels.
        Lijst1.Items.Clear()
        AantalText.Text = ""
        Zoek = ""
        KeuzeText.Text = "Címke választása:"
        AnderWoordKnop.Visible = False
        Lijst.Visible = False
        Lijst1.Visible = True
        TextBox1.Visible = True
        TextBox2.Visible = True
        ' Closes every file left open by the table building before a new search starts.
        FileClose()
        Opvullen()
    End Sub

    ''' <summary>
    ''' Enlarges and rearranges the controls when BLD is 1.4, then builds the label table and fills
    ''' the list.
    ''' </summary>
    Private Sub VignetEsp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If BLD = 1.4 Then
            Me.Size = New Size(890, 610)
            KeuzeText.Height = 30
            KeuzeText.Width = 866
            Lijst1.ColumnWidth = 438
            Lijst1.Size = New Size(865, 450)
            Lijst1.Location = New Point(10, 50)
            Lijst.Size = New Size(866, 444)
            Lijst.Location = New Point(10, 50)
            AnderWoordKnop.Size = New Size(72, 60)
            AnderWoordKnop.Location = New Point(10, 498)
            OK_Button.Size = New Size(72, 60)
            OK_Button.Location = New Point(804, 498)
        End If

        'plaatst de inhoud van de vignet-array
        AA(1) = "[agr]" + vbTab + "mezőgazdaság (agrikulturo)"
        AA(2) = "[áll]" + vbTab + "állattan (zoologio)"
        AA(3) = "[ált]" + vbTab + "általában (en komunuza senco)"
        AA(4) = "[anat]" + vbTab + "anatómia (anatomio)"
        AA(5) = "[ásv]" + vbTab + "ásványok, ásványtan (mineraloj, mineralogio)"
        AA(6) = "[átv is]" + vbTab + "átvitt értelemben is (ankaŭ en figura senco)"
        AA(7) = "[átv]" + vbTab + "átvitt értelemben (en figura senco)"
        AA(8) = "[bakt]" + vbTab + "bakterológia és virusológia (bakteriologio kaj virusologio)"
        AA(9) = "[bibl]" + vbTab + "Biblia (Biblio)"
        AA(10) = "[biol]" + vbTab + "biológia (biologio)"
        AA(11) = "[biz]" + vbTab + "bizalmas, kötetlen (familiara)"
        AA(12) = "[bud]" + vbTab + "buddhizmus (budhismo)"
        AA(13) = "[cím]" + vbTab + "címertan (heraldiko)"
        AA(14) = "[csill]" + vbTab + "csillagászat (astronomio)"
        AA(15) = "[durv]" + vbTab + "durva (kruda)"
        AA(16) = "[eltr]" + vbTab + "elektronika (elektroniko)"
        AA(17) = "[eo]" + vbTab + "eszperantizmus, sajátos eszperantó kifejezés (esperantismo, nuresperantaĵo)"
        AA(18) = "[ép]" + vbTab + "építészet (konstruado)"
        AA(19) = "[ex]" + vbTab + "régies, elavult (malnoveca, eksmodiĝinta)"
        AA(20) = "[fil]" + vbTab + "filozófia (filozofio)"
        AA(21) = "[film]" + vbTab + "filmezés (filmado)"
        AA(22) = "[fiz]" + vbTab + "fizika (fiziko)"
        AA(23) = "[fn]" + vbTab + "főnév (substantivo)"
        AA(24) = "[fot]" + vbTab + "fényképészet (fotografio)"
        AA(25) = "[gaszt]" + vbTab + "konyhaművészet (gastronomio)"
        AA(26) = "[gazd]" + vbTab + "gazdaság (ekonomio)"
        AA(27) = "[geo]" + vbTab + "földtudományok (tersciencoj)"
        AA(28) = "[gysz]" + vbTab + "gyógyszerészet, gyógyászati eszközök (farmacio, kuraciloj)"
        AA(29) = "[hajó]" + vbTab + "hajózás (marnavigado kaj ŝipoj)"
        AA(30) = "[hgut]" + vbTab + "hangutánzószó (sonimito)"
        AA(31) = "[hsz]" + vbTab + "határozószó (adverbo)"
        AA(32) = "[ige]" + vbTab + "igei alak (verbo)"
        AA(33) = "[inf]" + vbTab + "informatika, számítástechnika (informadiko, komputiko)"
        AA(34) = "[ip]" + vbTab + "ipar, gyártás (industrio, fabrikado)"
        AA(35) = "[ir]" + vbTab + "szépirodalom (beletro)"
        AA(36) = "[isk]" + vbTab + "oktatás, nevelés (instruado, edukado)"
        AA(37) = "[isz]" + vbTab + "indulatszó (interjekcio)"
        AA(38) = "[iszl]" + vbTab + "iszlám (islamo)"
        AA(39) = "[jm]" + vbTab + "járművek (veturiloj)"
        AA(40) = "[jog]" + vbTab + "jog (juro)"
        AA(41) = "[jték]" + vbTab + "játék (ludoj)"
        AA(42) = "[kat]" + vbTab + "hadművészet (militarto)"
        AA(43) = "[kb]" + vbTab + "körülbelül (proksimume)"
        AA(44) = "[kém]" + vbTab + "vegytan (ĥemio)"
        AA(45) = "[knyv]" + vbTab + "nyomdászat, könyvészet (tipografarto kaj libroj)"
        AA(46) = "[koh]" + vbTab + "kohászat (metalurgio)"
        AA(47) = "[közl]" + vbTab + "közlekedés (trafiko)"
        AA(48) = "[közm]" + vbTab + "közmondás (proverbo)"
        AA(49) = "[kr]" + vbTab + "kereszténység (kristanismo)"
        AA(50) = "[mat]" + vbTab + "matematikai tudományok (matematikaj sciencoj)"
        AA(51) = "[met]" + vbTab + "meteorológia (meteologio)"
        AA(52) = "[mit]" + vbTab + "mitológia (mitologio)"
        AA(53) = "[mn]" + vbTab + "melléknév (adjektivo)"
        AA(54) = "[muv]" + vbTab + "képzőművészet (belartoj)"
        AA(55) = "[ne]" + vbTab + "kerülendő, hibás (evitenda)"
        AA(56) = "[növ]" + vbTab + "növénytan (botaniko)"
        AA(57) = "[ntr]" + vbTab + "tárgyatlan ige (netransitiva verbo)"
        AA(58) = "[nyt]" + vbTab + "nyelvek, nyelvtudomány (lingvoj, lingvoscienco)"
        AA(59) = "[orv]" + vbTab + "gyógyászat (kuracado)"
        AA(60) = "[öko]" + vbTab + "könyezet, ökológia (ekologio)"
        AA(61) = "[osl]" + vbTab + "őslénytan (paleontologio)"
        AA(62) = "[pl.]" + vbTab + "például (ekzemple)"
        AA(63) = "[pej]" + vbTab + "pejoratív (pejorativa)"
        AA(64) = "[pol]" + vbTab + "politika (politiko)"
        AA(65) = "[pszi]" + vbTab + "pszichológia, pszichiátria (psiĥologio, psiĥiatrio)"
        AA(66) = "[rep]" + vbTab + "repülés (aviado)"
        AA(67) = "[ritk]" + vbTab + "ritka (malofte uzata)"
        AA(68) = "[sp]" + vbTab + "sport (sporto)"
        AA(69) = "[szin]" + vbTab + "szinonima (sinonimo)"
        AA(70) = "[távk]" + vbTab + "távközlés (telekomuniko)"
        AA(71) = "[tech]" + vbTab + "technika (teĥniko)"
        AA(72) = "[tex]" + vbTab + "textilipar, ruhák (teksindustrio, vestoj)"
        AA(73) = "[tört]" + vbTab + "történelem, történetírás (historio, historiografio)"
        AA(74) = "[tr]" + vbTab + "tárgyas ige (transitiva verbo)"
        AA(75) = "[tréf]" + vbTab + "tréfás (ŝerca)"
        AA(76) = "[tud]" + vbTab + "tudomány, tudományos (sciencoj, scienca)"
        AA(77) = "[vall]" + vbTab + "vallás (religio)"
        AA(78) = "[vill]" + vbTab + "villamosság (elektriko)"
        AA(79) = "[víz]" + vbTab + "vízügy (akvofako)"
        AA(80) = "[vö]" + vbTab + "vesd össze! (komparu)"
        AA(81) = "[vsút]" + vbTab + "vasút (fervojoj)"
        AA(82) = "[Z]" + vbTab + "Zamenhofi szóhasználat (Zamenhofa uzo)"
        AA(83) = "[zene]" + vbTab + "zene (muziko)"

        ' Called only after all of AA is set, so the list box receives complete strings.
        Opvullen()
    End Sub

    ''' <summary>
    ''' Adds AA(1) to AA(83) in order without clearing the list first, so callers must empty Lijst1
    ''' before calling it.
    ''' </summary>
    Private Sub Opvullen()
        'vult de listbox Vignet()
        Lijst1.Items.Add(AA(1))
        Lijst1.Items.Add(AA(2))
        Lijst1.Items.Add(AA(3))
        Lijst1.Items.Add(AA(4))
        Lijst1.Items.Add(AA(5))
        Lijst1.Items.Add(AA(6))
        Lijst1.Items.Add(AA(7))
        Lijst1.Items.Add(AA(8))
        Lijst1.Items.Add(AA(9))
        Lijst1.Items.Add(AA(10))
        Lijst1.Items.Add(AA(11))
        Lijst1.Items.Add(AA(12))
        Lijst1.Items.Add(AA(13))
        Lijst1.Items.Add(AA(14))
        Lijst1.Items.Add(AA(15))
        Lijst1.Items.Add(AA(16))
        Lijst1.Items.Add(AA(17))
        Lijst1.Items.Add(AA(18))
        Lijst1.Items.Add(AA(19))
        Lijst1.Items.Add(AA(20))
        Lijst1.Items.Add(AA(21))
        Lijst1.Items.Add(AA(22))
        Lijst1.Items.Add(AA(23))
        Lijst1.Items.Add(AA(24))
        Lijst1.Items.Add(AA(25))
        Lijst1.Items.Add(AA(26))
        Lijst1.Items.Add(AA(27))
        Lijst1.Items.Add(AA(28))
        Lijst1.Items.Add(AA(29))
        Lijst1.Items.Add(AA(30))
        Lijst1.Items.Add(AA(31))
        Lijst1.Items.Add(AA(32))
        Lijst1.Items.Add(AA(33))
        Lijst1.Items.Add(AA(34))
        Lijst1.Items.Add(AA(35))
        Lijst1.Items.Add(AA(36))
        Lijst1.Items.Add(AA(37))
        Lijst1.Items.Add(AA(38))
        Lijst1.Items.Add(AA(39))
        Lijst1.Items.Add(AA(40))
        Lijst1.Items.Add(AA(41))
        Lijst1.Items.Add(AA(42))
        Lijst1.Items.Add(AA(43))
        Lijst1.Items.Add(AA(44))
        Lijst1.Items.Add(AA(45))
        Lijst1.Items.Add(AA(46))
        Lijst1.Items.Add(AA(47))
        Lijst1.Items.Add(AA(48))
        Lijst1.Items.Add(AA(49))
        Lijst1.Items.Add(AA(50))
        Lijst1.Items.Add(AA(51))
        Lijst1.Items.Add(AA(52))
        Lijst1.Items.Add(AA(53))
        Lijst1.Items.Add(AA(54))
        Lijst1.Items.Add(AA(55))
        Lijst1.Items.Add(AA(56))
        Lijst1.Items.Add(AA(57))
        Lijst1.Items.Add(AA(58))
        Lijst1.Items.Add(AA(59))
        Lijst1.Items.Add(AA(60))
        Lijst1.Items.Add(AA(61))
        Lijst1.Items.Add(AA(62))
        Lijst1.Items.Add(AA(63))
        Lijst1.Items.Add(AA(64))
        Lijst1.Items.Add(AA(65))
        Lijst1.Items.Add(AA(66))
        Lijst1.Items.Add(AA(67))
        Lijst1.Items.Add(AA(68))
        Lijst1.Items.Add(AA(69))
        Lijst1.Items.Add(AA(70))
        Lijst1.Items.Add(AA(71))
        Lijst1.Items.Add(AA(72))
        Lijst1.Items.Add(AA(73))
        Lijst1.Items.Add(AA(74))
        Lijst1.Items.Add(AA(75))
        Lijst1.Items.Add(AA(76))
        Lijst1.Items.Add(AA(77))
        Lijst1.Items.Add(AA(78))
        Lijst1.Items.Add(AA(79))
        Lijst1.Items.Add(AA(80))
        Lijst1.Items.Add(AA(81))
        Lijst1.Items.Add(AA(82))
        Lijst1.Items.Add(AA(83))
    End Sub

    ''' <summary>
    ''' Clicking a cell's content likewise resets the dialog.
    ''' </summary>
    Private Sub Lijst_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Lijst.CellContentClick
        Opkuisen()
    End Sub

End Class
