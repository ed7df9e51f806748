Module Variabelen
    Public Punt, XYZ, LT1, BL, Toets, Zoek, Voort, ZoekVorto, ESP, Eindelijst As Object
    Public Vorto, Vignet, LF, Letter, Vinjet, Nomo, Gegevens, NVorto, Uitleg, Woord1 As String
    Public Structure RecordIndex1
        Dim FW As Short
        <VBFixedString(2)> Dim Punt As Double
    End Structure
    Public BLD As Double
    Public X, YY, XY, LE, A, C, N, FW, VK, RGL, TROV As Integer
    Private I, J As Object
    Public Gegevensindex1 As RecordIndex1
    Public AA(86) As String
    Public Tekst(6000), Woord(6000) As String
    Public L(28) As Object
    Public file_name As String = Application.StartupPath & "\"
    ''' <summary>
    ''' Fills L(1) to L(28) only; L(0) stays unset.
    ''' </summary>
    Public Sub Letters()
        L(1) = "AA"
        L(2) = "BB"
        L(3) = "CC"
        L(4) = "CX"
        L(5) = "DD"
        L(6) = "EE"
        L(7) = "FF"
        L(8) = "GG"
        L(9) = "GX"
        L(10) = "HH"
        L(11) = "HX"
        L(12) = "II"
        L(13) = "JJ"
        L(14) = "JX"
        L(15) = "KK"
        L(16) = "LL"
        L(17) = "MM"
        L(18) = "NN"
        L(19) = "OO"
        L(20) = "PP"
        L(21) = "RR"
        L(22) = "SS"
        L(23) = "SX"
        L(24) = "TT"
        L(25) = "UU"
        L(26) = "UX"
        L(27) = "VV"
        L(28) = "ZZ"
    End Sub
    ''' <summary>
    ''' The table in L() for a word's first letter, by that letter's place in the alphabet:
    ''' "kato" gives "KK", "æevalo" gives "CX"; a first character outside it gives the unset L(0).
    ''' </summary>
    Public Function TabelVan(ByVal W As String) As String
        Return L(InStr("ABCÆDEFGØHÐIJÅKLMNOPRSÞTUÝVZ", UCase(Mid(W, 1, 1))))
    End Function
    Public Sub TabelOpstellen()
        FileOpen(1, file_name & Letter & ".TXT", OpenMode.Input)
        A = 1
        Do Until EOF(1)
            Tekst(A) = LineInput(1)
            XY = InStr(Tekst(A), "y")
            ' InStr gives 0 when the line has no "y", and 0 equals Nothing here, so reading stops
            ' at that line; it stays in Tekst without a Woord.
            If XY = Nothing Then Exit Do
            Woord(A) = Trim(LCase(Mid$(Tekst(A), 1, XY - 1)))
            A = A + 1
        Loop
        FileClose(1)
        ' N is the last headword read, so entries run 1 to N; three lines read give N = 3.
        N = A - 1
    End Sub
End Module
