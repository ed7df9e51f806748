''' <summary>
''' List_Esp's word-list search in each of its branches, and the letter keys of its search box.
''' </summary>
Public Class ListaTests
    Implements IDisposable

    ''' <summary>
    ''' Field initializers run in declaration order, so the main window is shown, with file_name set
    ''' and its Load run, before List_Esp is created.
    ''' </summary>
    Private ReadOnly E As Esperanto = Hoofdvenster()
    Private ReadOnly F As New List_Esp()

    Public Sub New()
        F.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        F.Dispose()
        E.Dispose()
    End Sub

    Private Sub Zoek(ByVal Titel As String)
        Vorto = Titel
        F.TextWoord.Text = Titel
        F.Opzoeken()
    End Sub

    <Fact>
    Public Sub GewoneTekenreeks()
        Zoek("ka")
        ' Enter goes through the box's own KeyPress after the direct Opzoeken call, and the grid
        ' must still hold just the six matches.
        Getypt(F.TextWoord, ChrW(13))
        Assert.Equal({"kafo", "kaj", "kanti", "kapo", "kato", "katoj"}, Kolom(F.Lijst1, 0))
        Assert.Equal(" kávé [gaszt]", Kolom(F.Lijst1, 1)(0))
        Assert.Equal("A lista  6x tartalmazza a(z) 'ka' karaktersort ", F.AantalText.Text)
    End Sub

    <Fact>
    Public Sub EenTabelLaatGeenRegelVanEenVorigeAchter()
        ' Building HX's table right after KK's must leave N and Woord holding only HX's two
        ' headwords. The check starts at Woord(1), as the main window's lookup loop runs from 1 to
        ' N.
        Letter = "KK"
        TabelOpstellen()
        Letter = "HX"
        TabelOpstellen()
        Assert.Equal({"ðemio", "ðoro"}, Woord.Skip(1).Take(N))
        Assert.Equal(2, N)
    End Sub

    <Fact>
    Public Sub SterVooraanVergelijktHetEinde()
        Zoek("*to")
        Assert.Equal({"frato", "kato", "ýato", "vento"}, Kolom(F.Lijst1, 0))
    End Sub

    <Fact>
    Public Sub VraagtekenInHetMiddenIsEenLetterNaHetBegin()
        ' k?to keeps kato, whose second letter fills the mark; ab?lo puts the mark after two
        ' letters.
        Zoek("k?to")
        Assert.Equal({"kato"}, Kolom(F.Lijst1, 0))
        ' Opkuisen empties the grid between searches, so the next assert sees only ab?lo's rows.
        F.Opkuisen()
        Zoek("ab?lo")
        Assert.Equal({"abelo"}, Kolom(F.Lijst1, 0))
    End Sub

    <Fact>
    Public Sub SpatieVooraanGeeftEenHoofdwoord()
        Zoek(" kato")
        Assert.Equal({"kato", " macska [áll] // kateto: kiscica"}, {Kolom(F.Lijst1, 0).Single(), Kolom(F.Lijst1, 1).Single()})
        F.Opkuisen()
        ' A leading space asks for one whole headword, here from a table whose words begin with a
        ' dictionary letter.
        Zoek(" æevalo")
        Assert.Equal({"æevalo", " ló [áll]"}, {Kolom(F.Lijst1, 0).Single(), Kolom(F.Lijst1, 1).Single()})
    End Sub

    <Fact>
    Public Sub LetterToetsenGevenDeLettersVanHetWoordenboek()
        ' With XYZ at 0, code 8 is not taken for Backspace and becomes ð; the trailing æ and k
        ' pass through unchanged.
        XYZ = 0
        Dim Toetsen As String = "xywq" & ChrW(3) & ChrW(7) & ChrW(8) & ChrW(10) & ChrW(19) & ChrW(21) & "æk"
        Assert.Equal("æøåþæøðåþýæk", New String(Toetsen.Select(Function(T) Getypt(F.TextWoord, T)).ToArray()))
    End Sub
End Class
