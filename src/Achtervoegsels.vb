''' <summary>
''' Fills a read-only reference table of Esperanto suffixes with Hungarian meanings and worked
''' examples, and closes when its button is pressed. When BLD equals 1.4, the Load handler first
''' enlarges the form, grid, row height, columns and button, and then adds the rows. Button2 is the
''' only way out the code provides, and it reports OK to whoever opened the form.
''' </summary>
Public Class Achtervoegsels
    Private Sub Achtervoegsels_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The enlarged layout applies only when BLD is exactly 1.4. Any other value keeps the
        ' sizes set in the designer.
        If BLD = 1.4 Then
            Size = New Drawing.Size(1100, 544)
            DataGridView1.Size = New Drawing.Size(1092, 424)
            ' Setting the template height here, before the rows are added further down, is what
            ' gives the added rows the 35-pixel height. Rows added before this line would keep the
            ' old height.
            DataGridView1.RowTemplate.Height = 35
            ' The four widths add up to 90 + 650 + 140 + 190 = 1070 pixels, so the columns fit
            ' inside the 1092-pixel grid. The grid therefore needs at least four columns.
            DataGridView1.Columns(0).Width = 90
            DataGridView1.Columns(1).Width = 650
            DataGridView1.Columns(2).Width = 140
            DataGridView1.Columns(3).Width = 190
           ' The button spans x 1010 to 1082, inside the 1100-wide form. It starts at y 430, just
           ' below the grid, which is 424 pixels high.
           Button2.Size = New Drawing.Size(72, 65)
           Button2.Location = New Drawing.Point(1010, 430)
        End If

        ' Each suffix opens with a row holding the suffix, its meaning, an Esperanto root and the
        ' derived word. The rows that follow leave the first two cells empty and pair a Hungarian
        ' translation with each example.
        With DataGridView1.Rows
            ' Suffix cells begin with a space and mark the attachment points with tildes, as in "
            ' ~aĉ~". A few entries use a leading hyphen instead, as in " -aĵ~".
            .Add(" ~aĉ~", "fizikailag rossz, silány", "domo", "domaĉo")
            ' This row translates the example above it, so "domo" → "domaĉo" is shown as "ház" →
            ' "viskó". A suffix with several examples, such as ~aĵ~, alternates Esperanto rows and
            ' Hungarian rows.
            .Add("", "", "ház", "viskó")
            .Add(" ~ad~", "gyakori vagy tartós cselekvés, cselekvést jelentő főnév", "paroli", "parolado")
            .Add("", "", "beszél", "beszélget")
            .Add("", "", "krono", "kronado")
            .Add("", "", "korona", "koronázás")
            .Add(" -aĵ~", "eredmény, konkrétum", "amiko", "amikaĵo")
            .Add("", "", "barát", "baráti gesztus")
            .Add("", "", "fluido", "fluidaĵo")
            .Add("", "", "folyékony", "folyadék")
            .Add("", "", "segi", "segaĵo")
            .Add("", "", "fűrésze", "fűrészáru")
            .Add("", "", "bovo", "bovaĵo")
            .Add("", "", "marha", "marhahús")
            .Add(" ~an~", "vmihez/vkihez tartozó", "klubo", "klubano")
            .Add("", "", "klub", "klubtag")
            .Add("", "", "Kristo", "kristano")
            .Add("", "", "Krisztus", "keresztény")
            .Add(" ~ar~", "csoport, több egyed együtt", "arbo", "arbaro")
            .Add("", "", "fa", "erdő")
            .Add(" ~ĉj~", "férfi név becéző alakja", "patro", "paĉjo")
            .Add("", "", "apa", "apuka")
            .Add(" ~ebl~", "~hető, ~ható, lehetőség", "legi", "legebla")
            .Add("", "", "olvas", "olvasható")
            .Add(" ~ec~", "tulajdonság, állapot", "bela", "beleco")
            .Add("", "", "szép", "szépség")
            .Add("", "", "graveda", "gravedeco")
            .Add("", "", "terhes", "terhesség")
            .Add(" ~eg~", "nagy", "vento", "ventego")
            .Add("", "", "szél", "szélvihar")
            .Add(" ~ej~", "~hely", "lerni", "lernejo")
            .Add("", "", "tanul", "iskola")
            .Add(" ~em~", "hajlamos vmire", "helpi", "helpema")
            .Add("", "", "segít", "segítőkész")
            .Add(" ~end~", "endő, ~andó", "pagi", "pagenda")
            .Add("", "", "fizet", "fizetendő")
            .Add(" ~er~", "az egész része, darabja", "neĝo", "neĝero")
            .Add("", "", "hó", "hópehely")
            .Add(" ~estr~", "vezér, vezető, igazgató", "lernejo", "lernejestro")
            .Add("", "", "iskola", "iskolaigazgató")
            .Add(" ~et~", "kicsi", "monto", "monteto")
            .Add("", "", "hegy", "domb")
            .Add(" ~id~", "utód, fióka, kölyök", "bovo", "bovido")
            .Add("", "", "marha", "borjú")
            .Add(" ~ig~", "~tat, ~tet, műveltetés, tárgyasigeképző", "skribi", "skribigi")
            .Add("", "", "ír", "irat")
            .Add("", "", "pendi", "pendigi")
            .Add("", "", "függ", "függeszt")
            .Add(" ~iĝ~", "válik vmivé/vmilyenné", "pala", "paliĝi")
            .Add("", "", "sápadt", "elsápad")
            .Add(" ~il~", "szerszám, eszköz", "tranĉi", "tranĉilo")
            .Add("", "", "vág", "kés")
            .Add(" ~in~", "~nő, nőnemű egyed", "patro", "patrino")
            .Add("", "", "apa", "anya")
            .Add(" ~ind~", "~méltó vmire", "vidi", "vidinda")
            .Add("", "", "lát", "látnivaló")
            .Add(" ~ing~", "~tok, hüvely", "glavo", "glavingo")
            .Add("", "", "kard", "kardhüvely")
            .Add(" ~ism~", "~izmus", "materialo", "materialismo")
            .Add("", "", "anyag", "materializmus")
            .Add(" ~ist~", "~ista, foglalkozás", "instrui", "instruisto")
            .Add("", "", "tanít", "tanító, tanár")
            .Add(" ~nj~", "női név becéző alakja", "patrino", "panjo")
            .Add("", "", "anya", "anyuka")
            .Add(" ~obl~", "~szor, szorzóképző", "tri", "trioble")
            .Add("", "", "három", "háromszor")
            .Add(" ~on~", "tört", "kvar", "kvarono")
            .Add("", "", "négy", "negyed")
            .Add(" ~op~", "~csoport", "du", "duope")
            .Add("", "", "kettő", "ketten")
            .Add(" ~uj~", "~ország, tartály, ~fa", "anglo", "Anglujo")
            .Add("", "", "angol", "Anglia")
            .Add("", "", "cigaro", "cigarujo")
            .Add("", "", "szivar", "szivardoboz")
            .Add("", "", "pomo", "pomujo")
            .Add("", "", "alma", "almafa")
            .Add(" ~ul~", "ember", "riĉa", "riĉulo")
            .Add("", "", "gazdag", "gazdag ember")
            .Add(" ~um~", "kapcsolatos dolog, cselekvés", "kafo", "kafumi")
            .Add("", "", "kávé", "kávézik")
        End With
    End Sub
    ''' <summary>
    ''' Setting DialogResult to OK before closing lets a caller that opened the form with ShowDialog
    ''' receive OK as the result.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        DialogResult = Windows.Forms.DialogResult.OK
        Close()
    End Sub

End Class
