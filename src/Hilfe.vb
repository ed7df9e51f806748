' Shows a help dialog that splits its text into three pages (usage, then feedback with thanks and
' liability, then sources) and lets the user switch between them with three buttons. The Load
' handler fills every text box once and shows the first page. After that, each page button only
' toggles visibility, so no text is rebuilt when switching. Two other handlers close the dialog
' with an OK or Cancel result.
Option Strict On
Option Explicit On


Public Class Hilfe

    ''' <summary>
    ''' Setting DialogResult before Close lets a caller that opened the form with ShowDialog read OK
    ''' as the outcome.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Hiding the page's own button stops the user from reselecting the page already shown,
        ' while Button2 and Button3 stay visible as the way out.
        Me.Button1.Visible = False
        Me.TextBox1.Visible = True
        Me.TextBox1a.Visible = True
        Me.TextBox1b.Visible = True
        Me.TextBox1c.Visible = True
        Me.Button2.Visible = True
        Me.TextBox2.Visible = False
        Me.TextBox2a.Visible = False
        Me.TextBox2b.Visible = False
        Me.TextBox2c.Visible = False
        ' TextBox3a is the page III heading, so it is hidden along with the page II boxes even
        ' though it sits among their lines.
        Me.TextBox3a.Visible = False
        Me.TextBox2e.Visible = False
        Me.Button3.Visible = True
        Me.TextBox3.Visible = False
        Me.TextBox2d.Visible = False
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Button1.Visible = True
        Me.TextBox1.Visible = False
        Me.TextBox1a.Visible = False
        Me.TextBox1b.Visible = False
        Me.TextBox1c.Visible = False
        Me.Button2.Visible = False
        Me.TextBox2.Visible = True
        Me.TextBox2a.Visible = True
        Me.TextBox2b.Visible = True
        Me.TextBox2c.Visible = True
        Me.TextBox2d.Visible = True
        Me.TextBox2e.Visible = True
        ' Button3 is shown here as well as in Button1_Click, so page III is reachable from either
        ' of the other pages.
        Me.Button3.Visible = True
        Me.TextBox3.Visible = False
        Me.TextBox3a.Visible = False
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Button1.Visible = True
        Me.TextBox1.Visible = False
        Me.TextBox1a.Visible = False
        Me.TextBox1b.Visible = False
        Me.TextBox1c.Visible = False
        Me.Button2.Visible = True
        Me.TextBox2.Visible = False
        Me.TextBox2a.Visible = False
        Me.TextBox2b.Visible = False
        Me.TextBox2c.Visible = False
        Me.TextBox2d.Visible = False
        Me.TextBox2e.Visible = False
        Me.Button3.Visible = False
        Me.TextBox3.Visible = True
        Me.TextBox3a.Visible = True
    End Sub

    ''' <summary>
    ''' Closes with a Cancel result, so a caller using ShowDialog can tell this apart from the OK
    ''' path.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub Hilfe_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TextBox1.Visible = True
        Me.TextBox1a.Visible = True
        Me.TextBox1b.Visible = True
        Me.TextBox1c.Visible = True
        ' Each text is assembled from fragments joined with Variabelen.LF, the separator used for
        ' every line break in this handler.
        Me.TextBox1.Text = "Engedély: CC(NC)" & Variabelen.LF & "Szerzők: Szótárprogram() : Lukas Verbeke -  Lexika: Kertész Ádám"
        Me.TextBox1a.Text = "I. A SZÓTÁR HASZNÁLATA"
        ' The usage text describes the search rules for the user: '?' stands for one letter, '*'
        ' for any number of letters, and a leading space requests an exact match. If the search
        ' features change, this wording has to be updated by hand.
        Me.TextBox1b.Text = "1. Keresés a címmezőben" & Variabelen.LF & "A keresett szót írjuk be a címmezőbe, majd nyomjuk le az Enter vagy a gombot:" & Variabelen.LF & "Újabb kereséshez kattintsunk a szócikkablakba vagy nyomjuk le a gombot:" & Variabelen.LF & "NAGYBETŰS VAGY NAGY KEZDŐBETÛS SZAVAKRA IS KISBETŰVEL KELL KERESNI!" & Variabelen.LF & Variabelen.LF & "2. Keresés a szólistában (lista-gomb)" & Variabelen.LF & "Ha nem tudjuk pontosan a keresett szó alakját, a szólistában rákereshetünk." & Variabelen.LF & "Helyettesítő(karakterek)" & Variabelen.LF & " ? : egy betűt helyettesít, pl. am?ko > amiko, amoko;" & Variabelen.LF & " * : tetszőleges számú betűt helyettesít, pl. am*ko > Ameriko, amfibrako, amiko, amoko, amoniako stb." & Variabelen.LF & "Pontos keresés: ha a keresett szó elé egy üres betűközt ütünk, pontosan csak a beütőtt betűsorra keres rá, pl. ' balo' csak a balo szót keresi ki, figyelmen kívül hagyja pl. a balono, balono, baloteo stb." & Variabelen.LF & Variabelen.LF & "3. 'Keresés a szócikkek szövegében (szöveg-gomb)" & Variabelen.LF & "Itt a szótárban lévő bármely eszperantó vagy magyar szóra, szótöredékre kereshetünk." & Variabelen.LF & "A keresett betűsor nagybetűvel jelenik meg a szövegkörnyezetben." & Variabelen.LF & Variabelen.LF & "4. Címke szerinti keresés (címkék-gomb) Itt a szakjelzetek vagy stílusjelzetek alapján listázhatjuk ki az adott terület összes szavát. Pl. az [agr] az összes mezőgazdasági szót, a [pej] pedig az összes pejoratív értelmű szót szedi jegyzékbe."
        ' Lists three alternative ways to type the Esperanto letters. The indentation is literal
        ' spaces inside the string.
        Me.TextBox1c.Text = "Eszperantó betűk írása" & Variabelen.LF & "                    1) Ctr+betű  , pl. Ctrl+c > ĉ" & Variabelen.LF & "                    2) x > ĉ, y > ĝ, w > ĵ, q > ŝ, Ctrl+h > ĥ, Ctrl+u > ŭ" & Variabelen.LF & "                    3) Alt+0230 >  ĉ, Alt+0248 > ĝ, Alt 0229 > ĵ, Alt+0254 > ŝ, Alt+0240 > ĥ, Alt+0253 > ŭ"
        ' Page II headings and bodies are filled here even though the page is not shown yet, so
        ' that Button2_Click only has to change visibility.
        Me.TextBox2.Text = "II. VISSZAJELZÉS"
        Me.TextBox2a.Text = "1. A(szólista)" & Variabelen.LF & "A szólistával kapcsolatos megjegyzéseket, korrekciókat, javaslatokat Kertész Ádám fogadja a lexikon@mail.example e-mail címen. Kűlönösen várom a szakszavakkal kapcsolatos javaslatokat, helyesbítéseket." & Variabelen.LF & Variabelen.LF & "2. Program" & Variabelen.LF & "A programmal kapcsolatos visszajelzéseket Lukas Verbeke fogadja az program@mail.example e-mail címen (eszperantó vagy holland nyelven)."
        Me.TextBox2b.Text = "III. KÖSZÖNET"
        Me.TextBox2c.Text = "Az alábbi személyek járultak hozzá jelentõsen a szótár elkészítéséhez: Lukas Verbeke, Marko Lindqvist, a Reta Vortaro lista tagjai (különösen S. Pokrovszkij, K. Moreno, M. Bavant, B. Wennergren, L. Bianchi, T. Ostrow), Dieter Sommer, Szabó Gergely. De köszönöm az alkalmi segítõk munkáját is."
        Me.TextBox2d.Text = "IV.FELELÕSSÉG"
        Me.TextBox2e.Text = "A szótár használatából eredõ esetleges károkért a szerzõk semmiféle felelõsséget nem vállalnak."
        ' The page III heading goes into TextBox3a, and the list itself goes into TextBox3.
        Me.TextBox3a.Text = "V. FORRÁSOK"
        ' The source list is built in three separate strings only to keep each statement
        ' manageable; the three are joined once at the end.
        Dim temp1, temp2, temp3 As String
        temp1 = "Az eszperantó irodalom és közbeszéd" & Variabelen.LF & "Plena Ilustrita Vortaro de Esperanto 2005" & Variabelen.LF & "L.L. Zamenhof: Fundamento de Esperanto 1963" & Variabelen.LF & "L.L. Zamenhof: Esperanta Proverbaro 1974" & Variabelen.LF & "L.L. Zamenhof: Lingvaj Respondoj 1962" & Variabelen.LF & "Rihej Nomura: Zamenhofa Ekzemplaro 1989" & Variabelen.LF & "Reta Vortaro http://www.reta-vortaro.de/revo/" & Variabelen.LF & "Aktoj de la Akademio" & Variabelen.LF & "Berlina Komentario 2012" & Variabelen.LF & "Kabe: Vortaro de Esperanto 1985" & Variabelen.LF & "Erich-Dieter Krause: Grosses Wörterbuch Deutsch-Esperanto 2007" & Variabelen.LF & "Umberto Broccatelli: Vocabolario Esperanto-Italiano 1984" & Variabelen.LF & "Carlo Minnaja: Vocabolario Italiano-Esperanto 1996" & Variabelen.LF & "Fernando de Diego: Gran Diccionario Español-Esperanto 2003" & Variabelen.LF & "Boris Kontratjev: Bolþoj esperanto-russkij slovar http://eoru.ru/seræo/" & Variabelen.LF & "Peter J. Benson: Comprehensive English-Esperanto Dictionary 1995" & Variabelen.LF & "John C. Wells: English-Esperanto-English Dictionary 2010"
        ' temp2 starts with a separator because temp1 ends without one. Joining them therefore
        ' puts the first entry of temp2 on its own line instead of running it onto the last entry
        ' of temp1.
        temp2 = Variabelen.LF & "Alen Kardec, Alfonso Costa: Novo Dicionário Português-Esperanto 1987" & Variabelen.LF & "Rüdiger Eichholz: Esperanta Bildvortaro 1988" & Variabelen.LF & "Marko(Lindqvist) k Adamo Kertesz: Bildvortaro de Esperanto 2012" & Variabelen.LF & "Sylla Chaves: Originala Esperanta Bildvortaro 1991" & Variabelen.LF & "Praktika Bildvortaro de Esperanto 1979" & Variabelen.LF & "Yamazoe Saburoo: Esperanta-Angla Medicina Terminaro 2006" & Variabelen.LF & "Eugen Wüster: Enciklopedia Vortaro Esperanta-Germana 1923" & Variabelen.LF & "Eugen Wüster: Maþinfaka Esperanto-Vortaro 1923" & Variabelen.LF & "Rudolf Hafenkorn: Technisches Wörterbuch Deutsch-Esperanto 1967" & Variabelen.LF & "K. Kalocsay, G. Waringhien: Plena Analiza Gramatiko de Esperanto 1985" & Variabelen.LF & "Bertilo Wennergren: Plena Manlibro de Esperanta Gramatiko http://bertilow.com/pmeg/menuo.html" & Variabelen.LF & "Internacia komerca-ekonomika vortaro en dekunu lingvoj 1990" & Variabelen.LF & "André Albault: Anatomia Nomenklaturo 1989" & Variabelen.LF & "Fervoja Terminaro Esperanto-Magyar, Magyar-Esperanto 1997" & Variabelen.LF & "Doug Portmann, Donald Rogers: Kemia kaj Scienc-Teknika Vortaro 1993" & Variabelen.LF & "H. Katsumori, S. Makino, J. Makino: Esperanta Terminaro de Fiziko 1992" & Variabelen.LF & "H. Paruzel, E. Wojtakowski, J. Lanzoni, R. di Prinzio: Biblia Vortaro 1984" & Variabelen.LF & "Marc Bavant: Matematika Vortaro kaj Oklingva Leksikono 2003" & Variabelen.LF & "Jan Werner: Matematika Vortaro Esperanta-Ĉeĥa-Germana 1990" & Variabelen.LF & "Ada Csiszár, Kalocsay Kálmán: 6000 Frazeologiaj Esprimoj Hungaran-Esperantaj 1975" & Variabelen.LF & "Stefan Maul: Deklingva Manlibro pri Politiko 1994" & Variabelen.LF & "László Gozmány: Vocabularium Nominum Anomalium Europae septem lingvis redactum 1979" & Variabelen.LF & "Priszter(Szanszló) : Növényneveink(1998)" & Variabelen.LF & "Brecsán: Orvosi Szótár 2006" & Variabelen.LF & "Donáth Tibor: Anatómiai nevek 1986" & Variabelen.LF & "Yves Nevelsteen: Komputeko prikomputila terminokolekto" & Variabelen.LF & "Sergio Pokrovskij: Komputada leksikono 2006" & Variabelen.LF & "M.C. Butler, F. Merrick: Muzika Terminaro kun Alfabeta Indekso" & Variabelen.LF & "Alfredo Aragón: Muzika Terminaro 2011"
        ' temp3 also starts with a separator for the same reason. It ends with a separator
        ' followed by an empty string, so the finished list ends in a trailing line break.
        temp3 = Variabelen.LF & "Terminorum Musicae Index Septem Linguis Redactus 1980" & Variabelen.LF & "V. Horbaæuk, F. Poddubnij, L. Tuðvatullina, G. ŝilo: Jura Vortaro Esprante-Ruse-Ukraine-Angla 1994" & Variabelen.LF & "Tom Arbo Hoeg: Juraj Vortoj kaj Esprimoj 1990" & Variabelen.LF & "O. Nagy Gábor: Magyar szólások és közmondások 1982" & Variabelen.LF & "Wilfried Koch: Építészeti stílusok 2005" & Variabelen.LF & "Gilbert R. Ledon: Aviada Terminaro 2002" & Variabelen.LF & "Polinszky Károly: Mûszaki lexikon 1970" & Variabelen.LF & "Juhász J., Szõke I., O. Nagy G., Kovalovszky M.: Magyar értelmezõ kéziszótár 2003" & Variabelen.LF & "Magyar Nagylexikon 1993" & Variabelen.LF & "Görföl Tibor, Máté-Tóth András: Világvallások 2009" & Variabelen.LF & "Arcanum(DVD - k)" & Variabelen.LF & "...." & Variabelen.LF & ""
        ' The concatenation order temp1, temp2, temp3 fixes the on-screen order of the sources. An
        ' entry is moved by moving its fragment, and its leading separator must be kept.
        Me.TextBox3.Text = (temp1 & temp2 & temp3)
    End Sub
End Class
