''' <summary>
''' Tests for the DatanormLangtext routines that assemble an article's long text, fed from in-memory
''' DataTables instead of a database. LangtextTable turns alternating number and text arguments into
''' Langtexte rows of supplier LF1. ArticleRow builds one article row with a fixed article number
''' and fixed short texts, so each test varies only the supplier, text code, long-text number and
''' dimension lines.
''' </summary>
Public Class DatanormLangtextTests

    Private Shared Function LangtextTable(ParamArray Texts() As String) As DataTable
        Dim dt As New DataTable
        dt.Columns.Add("LfKennz")
        dt.Columns.Add("LangtextNr")
        dt.Columns.Add("Langtext")
        ' The arguments must come in pairs of number and text; an odd count fails on Texts(i + 1).
        For i As Integer = 0 To Texts.Length - 1 Step 2
            dt.Rows.Add("LF1", Texts(i), Texts(i + 1))
        Next
        Return dt
    End Function

    Private Shared Function ArticleRow(LfKennz As String, TextKennz As String, LangtextNr As String, Dimtext As String) As DataRow
        Dim dt As New DataTable
        For Each c As String In {"LfKennz", "ArtikelNr", "TextKennz", "Kurztext1", "Kurztext2", "Dimtext", "LangtextNr"}
            dt.Columns.Add(c)
        Next
        Return dt.Rows.Add(LfKennz, "A-1", TextKennz, "Kurz eins", "Kurz zwei", Dimtext, LangtextNr)
    End Function

    <Fact>
    Public Sub Get_DNLangtext_JoinsShortTextsLongTextAndDimensionLines()
        ' Text code 62 has tens digit 6, which asks for both short texts, the long text and the
        ' dimension lines. In the dimension lines, T|1 adds text 1 ("Erster"), T|9 adds nothing
        ' because there is no text 9, E|2|12$ fills text 2's template to give "L=12  mm", and
        ' F|frei is copied as it stands.
        Dim dimtext As String = "T|1" & vbNewLine & "T|9" & vbNewLine & "E|2|12$" & vbNewLine & "F|frei"
        Dim row As DataRow = ArticleRow("LF1", "62", "100", dimtext)
        Dim texts As DataTable = LangtextTable("100", "Langer Text", "1", "Erster", "2", "L=$$$ mm")

        Dim result As String = DatanormLangtext.Get_DNLangtext(row, "", "", "", "", "", 0, "", texts)

        Assert.Equal(String.Join(vbNewLine, "Kurz eins", "Kurz zwei", "Langer Text", "Erster", "L=12  mm", "frei"), result)
    End Sub

    ''' <summary>
    ''' Only the tens digit matters. 0 and 5 give the same parts, 69 gives all four parts, and 71
    ''' gives nothing.
    ''' </summary>
    <Theory>
    <InlineData(0, "L" & vbCrLf & "D")>
    <InlineData(5, "L" & vbCrLf & "D")>
    <InlineData(12, "L" & vbCrLf & "K2")>
    <InlineData(21, "K1" & vbCrLf & "D")>
    <InlineData(42, "K1" & vbCrLf & "K2" & vbCrLf & "L")>
    <InlineData(55, "K1" & vbCrLf & "K2" & vbCrLf & "D")>
    <InlineData(69, "K1" & vbCrLf & "K2" & vbCrLf & "L" & vbCrLf & "D")>
    <InlineData(71, "")>
    Public Sub MakeDNLangtext_TensDigitPicksTheParts(Kennz As Integer, Expected As String)
        Assert.Equal(Expected, DatanormLangtext.MakeDNLangtext("K1", "K2", "L", "D", Kennz))
    End Sub

    <Fact>
    Public Sub af_MergeText_PadsAndCutsEachFieldToItsWidth()
        ' Each run of $ is one field, filled left-aligned by the next value ending in $. The value
        ' is padded with spaces or cut to the run's width, so 1234 becomes 123 in three places.
        ' Fields left without a value keep their $ signs.
        Assert.Equal("L=12  mm", DatanormLangtext.af_MergeText("L=$$$ mm", "12$", "$"))
        Assert.Equal("A123 B5  ", DatanormLangtext.af_MergeText("A$$$ B$$$", "1234$5$", "$"))
        Assert.Equal("A1  B$$ C$$", DatanormLangtext.af_MergeText("A$$ B$$ C$$", "1$", "$"))
    End Sub

    <Fact>
    Public Sub str_sNLs_JoinsSkipsEmptyPartsAndCutsAtMaximum()
        ' Trailing spaces and line breaks are trimmed and empty parts are skipped. With a maximum
        ' of 4, "abc", a line break and "def" are cut to "abc" plus vbCr, followed by a note
        ' naming the limit.
        Assert.Equal("a" & vbNewLine & "b", DatanormLangtext.str_sNLs("a  ", "b" & vbNewLine))
        Assert.Equal("b", DatanormLangtext.str_sNLs("", "b"))
        Assert.Equal("abc" & vbCr & " ... #Text gekürzt 4 Zeichen#", DatanormLangtext.str_sNLs("abc", "def", 4))
    End Sub

    <Fact>
    Public Sub Get_DNLangtext_EmptyLfKennzGivesEmptyText()
        ' An article without a supplier code gets no text at all, even though it has short texts
        ' and a dimension line.
        Dim row As DataRow = ArticleRow("", "42", "100", "F|frei")
        Assert.Equal("", DatanormLangtext.Get_DNLangtext(row, "", "", "", "", "", 0, "", LangtextTable("100", "Langer Text")))
    End Sub

    <Fact>
    Public Sub Get_DNLangtext_UnusableLangtextTableIsLogged()
        Dim logFile As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ErrorLog.txt")
        IO.File.Delete(logFile)
        Dim row As DataRow = ArticleRow("LF1", "42", "100", "")

        ' An empty DataTable has no LfKennz column. The short texts are still returned, and the
        ' missing column is named in the log.
        Dim result As String = DatanormLangtext.Get_DNLangtext(row, "", "", "", "", "", 0, "", New DataTable)

        Assert.Equal("Kurz eins" & vbNewLine & "Kurz zwei", result)
        Assert.Contains("LfKennz", IO.File.ReadAllText(logFile))
    End Sub

End Class
