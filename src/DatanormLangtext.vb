' Assembles the text for one article row from its short texts, a referenced long text and an
' optional dimension text, looking referenced texts up in a DataTable passed in by the caller.
' Get_DNLangtext is the entry point: it copies its settings and the lookup table into module
' fields, finds the long text through GetRowsByFilter, expands the dimension text with
' getDNDimText, which reads that stored table, and joins the pieces with MakeDNLangtext. Mark runs
' in referenced texts are filled by af_MergeText, which pulls values through af_NextToken and its
' module-level position fields. Two further functions read rows by parameterized query from MySQL
' or an Access file and log failures.
Imports MySql.Data.MySqlClient
Imports System.Data
Imports System.Data.OleDb
Imports System.Data.SqlClient

Module DatanormLangtext

    ''' <summary>
    ''' Holds the table from the most recent Get_DNLangtext call; getDNDimText reads its lookups
    ''' from here.
    ''' </summary>
    Private mdt_Langtexte As DataTable
    ''' <summary>
    ''' Connection settings overwritten by every Get_DNLangtext call; the two query functions build
    ''' their connection strings from them.
    ''' </summary>
    Private mServer As String = String.Empty
    Private mUser As String = String.Empty
    Private mPW As String = String.Empty
    Private mPort As String = String.Empty
    Private mMySQL_DB As String = String.Empty
    Private mDB_Auswahl As Integer = 0
    Private mMaterialMDB_Path As String = String.Empty

    Private Function Get_Data_FromMySQL(SQL As String, LfKennz As String, LangtextNr As String) As DataTable

        Dim ConnectionString As String = "server=" & mServer & ";user=" & mUser & ";pwd=" & mPW & ";database=" & mMySQL_DB & ";"

        Dim conn As New MySqlConnection(ConnectionString)
        Dim da As MySqlDataAdapter
        Dim dt As New DataTable

        Using cmd1 As New MySqlCommand(SQL, conn)
            cmd1.Parameters.AddWithValue("@LfKennz", LfKennz)
            cmd1.Parameters.AddWithValue("@LangtextNr", LangtextNr)
            Try
                conn.Open()

                da = New MySqlDataAdapter(cmd1)
                da.Fill(dt)
                conn.Close()
            Catch ex As Exception
                frmMaterialExport.WriteErrorLog(ex.Message & " " & ex.StackTrace)
            End Try
        End Using

        Return dt
    End Function

    ''' <summary>
    ''' Same contract as Get_Data_FromMySQL, but against the Access file at mMaterialMDB_Path
    ''' through the ACE OLE DB provider.
    ''' </summary>
    Private Function Get_Data_FromAccess(SQL As String, LfKennz As String, LangtextNr As String) As DataTable

        Dim ConnectionString As String = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & mMaterialMDB_Path
        Dim conn As New Data.OleDb.OleDbConnection(ConnectionString)
        Dim da As Data.OleDb.OleDbDataAdapter
        Dim dt As New Data.DataTable

        Using cmd1 As New Data.OleDb.OleDbCommand(SQL, conn)
            ' OLE DB binds parameters by position, not by name, so these must be added in the
            ' order their placeholders appear in SQL.
            cmd1.Parameters.AddWithValue("@LfKennz", LfKennz)
            cmd1.Parameters.AddWithValue("@LangtextNr", LangtextNr)
            Try
                conn.Open()
                da = New Data.OleDb.OleDbDataAdapter(cmd1)
                da.Fill(dt)
                conn.Close()
            Catch ex As Exception
                frmMaterialExport.WriteErrorLog(ex.Message & " " & ex.StackTrace)
            End Try
        End Using

        Return dt
    End Function

    ''' <summary>
    ''' Returns a copy of the rows of dt that match the DataView filter expression, leaving out
    ''' deleted rows. An invalid filter is logged and yields an empty table, so callers simply see
    ''' no matches.
    ''' </summary>
    Private Function GetRowsByFilter(dt As DataTable, Filter As String) As DataTable
        Try
            Dim view As New DataView(dt, Filter, "", DataViewRowState.CurrentRows)
            Return view.ToTable()
        Catch ex As Exception
            frmMaterialExport.WriteErrorLog(ex.Message & " " & ex.StackTrace)
            Return New DataTable
        End Try
    End Function

    ''' <summary>
    ''' Returns the assembled text for row, or an empty string when LfKennz or ArtikelNr is empty.
    ''' The row must have the columns LfKennz, ArtikelNr, TextKennz, Kurztext1, Kurztext2, Dimtext
    ''' and LangtextNr.
    ''' </summary>
    Function Get_DNLangtext(row As DataRow, Server As String, User As String, PW As String, Port As String, MySQL_DB As String, DB_Auswahl As Integer, MaterialMDB_Path As String, dt_Langtexte As DataTable) As String
        Dim mLangtext As String = ""

        mServer = Server
        mUser = User
        mPW = PW
        mPort = Port
        mMySQL_DB = MySQL_DB
        mMaterialMDB_Path = MaterialMDB_Path
        mDB_Auswahl = DB_Auswahl
        mdt_Langtexte = dt_Langtexte

        Dim LfKennz As String = row("LfKennz").ToString
        Dim ArtikelNr As String = row("ArtikelNr").ToString
        Dim TextKennz As Integer = 0
        ' A missing or non-numeric TextKennz stays 0, which MakeDNLangtext treats as layout 3.
        Integer.TryParse(row("TextKennz").ToString, TextKennz)
        Dim Kurztext1 As String = row("Kurztext1").ToString
        Dim Kurztext2 As String = row("Kurztext2").ToString
        Dim DimText As String = row("Dimtext").ToString
        Dim LangtextNr As String = row("LangtextNr").ToString

        If LfKennz <> "" And ArtikelNr <> "" Then
            If Not String.IsNullOrEmpty(Trim(LangtextNr)) Then
                Dim SQL As String = "SELECT * FROM Langtexte WHERE LfKennz = @LfKennz AND LangtextNr = @LangtextNr"
                ' Quotes are doubled so the values stay literal inside the filter expression; a
                ' number O'1 becomes 'O''1'.
                Dim dt As DataTable = GetRowsByFilter(dt_Langtexte, "LfKennz = '" & LfKennz.Replace("'", "''") & "' AND LangtextNr = '" & LangtextNr.Replace("'", "''") & "'")
                If dt.Rows.Count > 0 Then
                    ' With several matching rows the last one's text wins.
                    For Each r As DataRow In dt.Rows
                        mLangtext = r("Langtext").ToString
                    Next
                    If mLangtext <> "" Then
                        ' This trailing line break is stripped again by str_Trim when str_sNLs
                        ' joins the parts.
                        mLangtext &= vbNewLine
                    End If
                End If
            End If

            If Not String.IsNullOrEmpty(DimText) Then
                DimText = getDNDimText(DimText, LfKennz)
            End If
            mLangtext = MakeDNLangtext(Kurztext1, Kurztext2, mLangtext, DimText, TextKennz)

        End If

        Return mLangtext
    End Function

    ''' <summary>
    ''' Picks the layout from the tens digit of iKennz by integer division, so codes 0 to 9 fall
    ''' back to 3. E.g. 42 gives 4: Kurztext1, Kurztext2, then Langtext. Parts are joined by
    ''' str_sNLs, so empty parts add no blank lines. A tens value outside 1 to 6, such as 70 or a
    ''' negative code, returns an empty string.
    ''' </summary>
    Function MakeDNLangtext(sKurztext1 As String, sKurztext2 As String, sLangtext As String, sDimtext As String, Optional iKennz As Integer = 0) As String
        Dim s As String = ""
        Dim n As Integer = iKennz

        If n <> 0 Then n = n \ 10
        If n = 0 Then n = 3
        Select Case n
            Case 1
                s = sLangtext
                s = str_sNLs(s, sKurztext2)
            Case 2
                s = sKurztext1
                s = str_sNLs(s, sDimtext)
            Case 3
                s = sLangtext
                s = str_sNLs(s, sDimtext)
            Case 4
                s = sKurztext1
                s = str_sNLs(s, sKurztext2)
                s = str_sNLs(s, sLangtext)
            Case 5
                s = sKurztext1
                s = str_sNLs(s, sKurztext2)
                s = str_sNLs(s, sDimtext)
            Case 6
                s = sKurztext1
                s = str_sNLs(s, sKurztext2)
                s = str_sNLs(s, sLangtext)
                s = str_sNLs(s, sDimtext)
        End Select

        Return s
    End Function

    ''' <summary>
    ''' Trims both values and joins them with a line break only when both are non-empty; otherwise
    ''' returns whichever one has text. A nonzero lmaxLen cuts a longer result to that many
    ''' characters and appends a note naming the limit, so the result can still exceed lmaxLen.
    ''' </summary>
    Function str_sNLs(v1 As String, v2 As String, Optional lmaxLen As Long = 0) As String
        Const sNL As String = vbNewLine
        Dim s As String

        v1 = str_Trim(v1)
        v2 = str_Trim(v2)
        If Len(v1) Then
            If Len(v2) Then
                s = v1 & sNL & v2
            Else
                s = v1
            End If
        Else
            s = v2
        End If

        If lmaxLen Then
            If Len(s) > lmaxLen Then
                s = Left(s, lmaxLen) & " ... #Text gekürzt " & lmaxLen & " Zeichen#"
            End If
        End If

        Return s
    End Function


    ''' <summary>
    ''' Removes trailing spaces, then repeated trailing LF CR pairs, then repeated trailing CR LF
    ''' pairs. RTrim removes spaces only, so a tab or space between line breaks stops the stripping.
    ''' "Text" followed by two vbNewLine becomes "Text".
    ''' </summary>
    Function str_Trim(s)

        Dim mString As String = RTrim(s)
        Do While Right(mString, 2) = vbLf & vbCr
            mString = Left(mString, Len(mString) - 2)
        Loop

        Do While Right(mString, 2) = Microsoft.VisualBasic.vbNewLine
            mString = Left(mString, Len(mString) - 2)
        Loop

        Return mString
    End Function

    ''' <summary>
    ''' When the second character is |, reads sDimtext as CRLF-separated lines of the form
    ''' kind|rest: E looks up the text numbered before the next | and fills its $ runs with the
    ''' values after it, T inserts the text numbered rest, F inserts rest literally, and other kinds
    ''' add nothing. Lookups use sLf and mdt_Langtexte, so Get_DNLangtext must have stored the table
    ''' first. Non-empty parts are joined with line breaks; text without the marker is returned
    ''' unchanged.
    ''' </summary>
    Function getDNDimText(sDimtext As String, sLf As String)
        Dim sLangtext As String = ""
        Const sNL As String = vbNewLine
        Dim sLn As String
        Dim sTeil As String
        Dim sLine As String
        Dim li As Integer
        Dim p1 As Integer = 1
        Dim p2 As Integer = 1

        Dim sT As String = ""
        If Mid(sDimtext, 2, 1) = "|" Then

            Do
                ' p2 is the start of the current line; the loop ends after the line that has no
                ' following line break.
                p1 = InStr(p2, sDimtext, sNL)
                If p1 Then
                    sLine = Mid(sDimtext, p2, p1 - p2)
                    ' Skips the two characters of vbNewLine.
                    p2 = p1 + 2
                Else
                    sLine = Mid(sDimtext, p2)
                End If

                sTeil = ""
                ' Reset for every line so a failed lookup does not reuse the previous line's text.
                sLangtext = ""
                sLn = strLeft(sLine, 1)
                ' Drops the kind letter and its separator; "T|123" leaves "123".
                sLine = Mid(sLine, 3)
                Select Case sLn
                    Case "E"
                        ' An E line without a second | adds nothing.
                        li = InStr(sLine, "|")
                        If li Then

                            Dim SQL As String = "SELECT * FROM Langtexte WHERE LfKennz = @LfKennz AND LangtextNr = @LangtextNr"
                            Dim dt As DataTable = GetRowsByFilter(mdt_Langtexte, "LfKennz = '" & sLf.Replace("'", "''") & "' AND LangtextNr = '" & strLeft(sLine, li - 1).Replace("'", "''") & "'")
                            If dt.Rows.Count > 0 Then
                                For Each r As DataRow In dt.Rows
                                    sLangtext = r("Langtext").ToString
                                Next

                            End If

                            If Len(sLangtext) Then
                                sTeil = getDNEinfText(sLangtext, Mid(sLine, li + 1))
                            End If
                        End If
                    Case "T"

                        Dim SQL As String = "SELECT * FROM Langtexte WHERE LfKennz = @LfKennz AND LangtextNr = @LangtextNr"
                        Dim dt As DataTable = GetRowsByFilter(mdt_Langtexte, "LfKennz = '" & sLf.Replace("'", "''") & "' AND LangtextNr = '" & sLine.Replace("'", "''") & "'")
                        If dt.Rows.Count > 0 Then
                            For Each r As DataRow In dt.Rows
                                sLangtext = r("Langtext").ToString
                            Next

                        End If
                        If Len(sLangtext) Then
                            sTeil = sLangtext
                        End If
                    Case "F"
                        sTeil = sLine
                End Select

                If Len(sTeil) Then
                    If Len(sT) Then sT = sT & sNL
                    sT = sT & sTeil
                End If
            Loop While p1

        Else
            sT = sDimtext
        End If

        Return sT
    End Function

    Function getDNEinfText(sEText As String, sVars As String) As String
        Return af_MergeText(sEText, sVars, "$")
    End Function

    ''' <summary>
    ''' Fills each run of mark characters in sText with the next token from sEinf, padded with
    ''' spaces or cut to the run's width so the text keeps its length; when the tokens run out, the
    ''' remaining runs stay as they are. Example: "L=$$$ mm" with "12$" gives "L=12  mm".
    ''' </summary>
    Function af_MergeText(sText As String, sEinf As String, sMark As String)
        Dim sT As String = sText
        Dim l1 As Integer
        Dim l2 As Integer
        Dim p As Integer
        Dim n As String

        ' Only the first character of sMark counts as the mark.
        If Len(sMark) > 1 Then sMark = strLeft(sMark, 1)

        ' With an empty buffer af_NextToken finds no mark and sets fnd to 0, so the next call
        ' reads sEinf from its first character.
        n = af_NextToken("", sMark)  '// VARs zurücksetzen
        p = 0
        Do
            ' The search resumes one past the last run's start; a filled run holds no mark, since
            ' values are split on it, so the next run is found.
            p = p + 1
            p = InStr(p, sT, sMark)                         '// Am Anfang einer Variablen abwarten
            If p Then
                l1 = p
                Do                                          '// Ende der Variablen markieren
                    l1 = l1 + 1
                Loop While Mid(sT, l1, 1) = sMark
                ' Run length; for "L=$$$ mm" p is 3, l1 stops at 6 and l2 is 3.
                l2 = l1 - p                                 '// Variable aus Text ausschneiden
                n = af_NextToken(sEinf, sMark)              '// Text für die nächste Variable
                ' Out of values: the remaining runs keep their marks.
                If n = vbNullChar Then Exit Do
                If Len(n) < l2 Then
                    'bündig links
                    n = n & Space(l2 - Len(n))              '// Platz an die Variable anpassen
                End If
                If Len(n) > l2 Then
                    n = strLeft(n, l2)
                End If

                Mid(sT, p, l2) = n                          '// neuen Text ersetzen
            End If
        Loop While p > 0 And n <> vbNullChar

        Return sT
    End Function

    ''' <summary>
    ''' Position state of af_NextToken kept between calls: fnd is where the last mark was found, 0
    ''' after a reset or when no mark remains. A sequence of calls must start with a reset and must
    ''' not be interleaved with another sequence.
    ''' </summary>
    Dim ofs As Integer
    Dim fnd As Integer

    ''' <summary>
    ''' Returns the text between the previous mark and the next one in bf, or vbNullChar when no
    ''' further mark exists, so text after the last mark is never returned. For "12$5$" the calls
    ''' give "12", "5", then vbNullChar; fnd is then 0, so a further call starts over at "12".
    ''' </summary>
    Function af_NextToken(bf As String, mark As String) As String
        ofs = IIf(fnd = 0, 1, fnd + Len(mark))
        fnd = InStr(ofs, bf, mark)
        If fnd = 0 Then Return vbNullChar
        Return Mid(bf, ofs, fnd - ofs)
    End Function

    ''' <summary>
    ''' Works like Left with lengths beyond the text clamped; a negative nLen makes Substring throw.
    ''' </summary>
    Function strLeft(sText As String, nLen As Integer) As String
        If nLen > sText.Length Then nLen = sText.Length
        Return sText.Substring(0, nLen)
    End Function

End Module
