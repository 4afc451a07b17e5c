' Edits a weapon data file (data\weapon.dat under a folder the user picks) from a single form. On
' load it gets the file path and a language index from settings.ini, or asks for the folder. It
' then loads localized interface texts from language.txt and splits the data file into four parts:
' a header block, 49 records parsed into parallel field arrays, 21 separator lines kept verbatim,
' and a trailer block. Choosing a tree node copies one record into the editors, and each editor's
' change handler writes back into the arrays at the selected index. Saving rebuilds the file from
' these parts in a fixed order that must mirror the parse order exactly.
Imports System.IO
''' <summary>
''' Holds all parsed file state in form-level fields, so the load, tree selection, editor and save
''' handlers share one in-memory copy of the file and communicate only through these fields.
''' </summary>
Public Class main

    ''' <summary>
    ''' eleje is the header text written back first on save; vege is the trailer text written back
    ''' last; path is the full path of weapon.dat and is also the first line of settings.ini.
    ''' </summary>
    Dim eleje, vege, path As String
    ''' <summary>
    ''' Set only when the first-run folder dialog is cancelled, just before the form closes.
    ''' </summary>
    Dim mentker As Boolean
    ''' <summary>
    ''' Language index: it picks the block in language.txt, the hard-coded fallback message, the
    ''' readme file, and the value saved as the second line of settings.ini. 0 is the default; 1 to
    ''' 4 come from the installed UI culture.
    ''' </summary>
    Dim language As Integer
    ''' <summary>
    ''' Index of the record shown in the editors and the slot every editor change handler writes to.
    ''' It starts at 0, so edits made before any tree selection land in record 0.
    ''' </summary>
    Dim kijelolt As Integer
    ''' <summary>
    ''' Parallel arrays with one slot per record, where index i is the i-th record line of the file.
    ''' The parser fills indices 0 to 48 of the 52 slots. Each array holds one whitespace-separated
    ''' token position of a record line, stored as text.
    ''' </summary>
    Dim tipus(51), celzason(51), golyotav(51), idszam(51), csoport(51), anim(51), ammo(51), damage(51), tuzx(51), tuzy(51), tuzz(51), skill(51), skillfrom(51), accur(51), mozgseb(51), chekk(51), egyeb1(51), egyeb2(51) As String
    Dim animstart(51), animstop(51), animfire(51), animstart2(51), animstop2(51), animfire2(51), egyeb12(51) As String
    ''' <summary>
    ''' Non-record lines of the data section, kept verbatim in file order. The parser stores exactly
    ''' 21 of them, at indices 0 to 20.
    ''' </summary>
    Dim kihagyottsorok(20) As String
    Dim nyelvekszama As Integer
    ''' <summary>
    ''' Localized message texts 0 to 7, filled by languageolvaso from the end of the active language
    ''' block. They stay empty if language.txt could not be read.
    ''' </summary>
    Dim messageboxok(20) As String
    Dim helyespath As Boolean
    ''' <summary>
    ''' Tokens 26 to 29 of those records that carry extra fields, four per record in file order. Ten
    ''' records fill 40 slots, and save consumes them in the same order with its own cursor.
    ''' </summary>
    Dim bonusdata(40) As String
    ''' <summary>
    ''' One less than the number of lines in each language block: loops run 0 To sorokszama, which
    ''' is 129 lines. Adding or removing a text line in languageolvaso requires changing this value
    ''' and every block of language.txt.
    ''' </summary>
    Dim sorokszama As Integer = 128

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' In the parser below, i is the record index, j the bonusdata cursor, k the token position
        ' within a line and l the count of skipped lines. All start at 0 as default-initialized
        ' locals, and k is reset after each record line.
        Dim ii, i, j, k, l, nyelv, sor As Integer
        Dim olvas As String
        'válogatom a nyelvhez szükséges dolgokat
        Dim languagemenupont() As ToolStripMenuItem = New ToolStripMenuItem() {Egyébnyelv1ToolStripMenuItem, Egyébnyelv2ToolStripMenuItem, Egyébnyelv3ToolStripMenuItem, Egyébnyelv4ToolStripMenuItem, Egyébnyelv5ToolStripMenuItem, Egyébnyelv6ToolStripMenuItem, Egyébnyelv7ToolStripMenuItem, Egyébnyelv8ToolStripMenuItem, Egyébnyelv9ToolStripMenuItem}


        'kezdeti fájlbetöltés
        If My.Computer.FileSystem.FileExists("settings.ini") Then
            'ha létezik fájl
            Dim NewStreamReader As New StreamReader("settings.ini")
            ' settings.ini holds the path on line one and the language index on line two. The
            ' second ReadLine is converted implicitly to Integer.
            path = NewStreamReader.ReadLine()
            language = NewStreamReader.ReadLine
            NewStreamReader.Close()
        Else

            language = 0
            ' Each match overwrites the previous one, so with several matches the last check wins.
            ' With no match the language stays 0 and the folder dialog keeps its designer
            ' description.
            If My.Computer.Info.InstalledUICulture.DisplayName.Contains("Hungarian") Then
                language = 1
                FolderBrowserDialog1.Description = "Válaszd ki a San Andreas főkönyvtárát!"
            End If
            If My.Computer.Info.InstalledUICulture.DisplayName.Contains("Italian") Then
                language = 2
                FolderBrowserDialog1.Description = "Selezionare la directory principale di San Andreas!"
            End If
            If My.Computer.Info.InstalledUICulture.DisplayName.Contains("German") Then
                language = 3
                FolderBrowserDialog1.Description = "Wähle das main Dateiverzeichnis von San Andreas aus!"
            End If

            If My.Computer.Info.InstalledUICulture.DisplayName.Contains("Czech") Then
                language = 4
                FolderBrowserDialog1.Description = "Vyberte hlavní složku San Andreas!"
            End If
            Dim ready As Boolean

            ' Repeats until a folder containing data\weapon.dat is chosen and settings.ini is
            ' written. A bad folder or a failed write shows the dialog again.
            While ready = False
                'ha nem létezik fájl
                If FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                    'ha kiválaszt egy mappát
                    path = FolderBrowserDialog1.SelectedPath & "\data\weapon.dat"
                    'adattelpő úgy fájl
                    If Not My.Computer.FileSystem.FileExists(path) Then
                        ' Continue While skips the settings write and shows the folder dialog
                        ' again. For an index outside 0 to 4 it does so without a message.
                        Select Case language
                            Case 0
                                MsgBox("I said that select the SA's folder man!", MsgBoxStyle.Exclamation)
                                Continue While
                            Case 1
                                MsgBox("Nem jó mappát adtál meg!", MsgBoxStyle.Exclamation)
                                Continue While
                            Case 2
                                MsgBox("Ri-selezionare la directory di SA!", MsgBoxStyle.Exclamation)
                                Continue While
                            Case 3
                                MsgBox("Ich sagte nimm den SA Ordner!", MsgBoxStyle.Exclamation)
                                Continue While
                            Case 4
                                MsgBox("Říkal jsem složku s SA!", MsgBoxStyle.Exclamation)
                                Continue While
                            Case Else
                                Continue While
                        End Select
                    End If

                    'ha sikerült kiírattam az inifájlt
                    Try
                        ' Uses the same two-line format that the ReadLine calls above expect: the
                        ' path with a line break, then the language index with none.
                        Dim NewStreamWriter As New StreamWriter("settings.ini")
                        NewStreamWriter.WriteLine(path)
                        NewStreamWriter.Write(language)
                        NewStreamWriter.Close()

                        ' Set only after the write succeeds. If the write throws, the Catch shows
                        ' an error and the loop asks for a folder again.
                        ready = True
                    Catch
                        Select Case language
                            Case 0
                                MsgBox("The settings.ini file couldn't be created!", MsgBoxStyle.Critical)
                            Case 1
                                MsgBox("Nem lehet a beállításokat létrehozni!", MsgBoxStyle.Critical)
                            Case 2
                                MsgBox("Il file settings.ini non puň essere creato!", MsgBoxStyle.Critical)
                            Case 3
                                MsgBox("Die Eigenschaften konnten nicht hergestellt werden!", MsgBoxStyle.Critical)
                            Case 4
                                MsgBox("Toto nastavení nemůže být uloženo!", MsgBoxStyle.Critical)
                        End Select
                    End Try
                Else
                    ' Cancelling the dialog on first run closes the form without loading anything,
                    ' and Exit Sub stops the rest of Load from running.
                    mentker = True
                    Me.Close()
                    Exit Sub
                End If
            End While
        End If

        'nyelvi sztringek legyűjtése
        If File.Exists("language.txt") Then
            Dim NewStreamReader As StreamReader = Nothing
            Try
                ' Encoding.Default is the system ANSI code page, so language.txt must be saved in
                ' that code page for accented texts to show correctly.
                NewStreamReader = New StreamReader("language.txt", System.Text.Encoding.Default)

                ' Only the first character of the first line is taken, so the language count is a
                ' single digit. The count also indexes the nine menu items. A non-digit or an empty
                ' first line throws, and the Catch below shows the error, closes the file and
                ' leaves the designer texts and empty messages in place.
                Dim ideig As String = NewStreamReader.ReadLine(0)

                ' Implicit String-to-Integer conversion of the single character read above, for
                ' example "3" becomes 3.
                nyelvekszama = ideig

                ' Walks every block once to name and reveal the menu items. It reads 129 lines per
                ' language, the same block size that languageolvaso skips with its own loop.
                For nyelv = 0 To nyelvekszama - 1

                    For sor = 0 To sorokszama
                        If sor = 3 Then
                            languagemenupont(nyelv).Text = NewStreamReader.ReadLine()
                            languagemenupont(nyelv).Visible = True
                        Else
                            NewStreamReader.ReadLine()
                        End If
                    Next

                Next

                NewStreamReader.Close()

                ' Applies the texts of the saved or detected language. False keeps settings.ini
                ' unchanged, because Load already read or wrote it.
                languageolvaso(language, False)


            Catch
                'ha nem sikerül kiinicializálni a nyelveket, szólunk, és megyünk tovább a tervezői szövegekkel
                If NewStreamReader IsNot Nothing Then NewStreamReader.Close()
                ' Err.Description is the message of the exception caught here.
                MsgBox("language.txt: " & Err.Description, MsgBoxStyle.Critical)
            End Try
        Else
            ' Without language.txt there are no localized strings, so the hard-coded texts chosen
            ' by language are used and the application exits.
            Select Case language
                Case 0
                    MsgBox("The language.txt file doesn't exist. Please check that it is in the SA Ammunation Tool's directory!", MsgBoxStyle.Critical)
                Case 1
                    MsgBox("A language.txt fájl nem található. Ellenőrizd, hogy a SA Ammunation Tool mappájában van-e!", MsgBoxStyle.Critical)
                Case 2
                    MsgBox("Impossibile trovare il file language.txt. Per favore controllare se il file è presente nella directory del programma.", MsgBoxStyle.Critical)
                Case 3
                    MsgBox("Die language.txt Datei existiert nicht. Bitte überprüfe ob sie sich im Ordner des SA Ammuntaion Tool´s befindet!", MsgBoxStyle.Critical)
                Case 4
                    MsgBox("Toto nastavení nemůže být uloženo!", MsgBoxStyle.Critical)
            End Select
            Application.Exit()
            Exit Sub
        End If

        ' Covers a settings.ini whose path no longer exists. betalloz lets the user pick the
        ' folder and saves the new path, then the application exits, so the next start loads from
        ' that path.
        If Not File.Exists(path) Then
            betalloz(False)
            Application.Exit()
            Exit Sub
        End If
        Dim sr As StreamReader = Nothing
        Try
            'fájl beolvasása előbbi példa kibővítve

            File.SetAttributes(path, CType(0, FileAttributes))
            ' Reads with the same Encoding.Default that the save routine writes with, so bytes
            ' outside ASCII round-trip unchanged.
            sr = New StreamReader(path, System.Text.Encoding.Default)

            'Leszedem az elejét, hogy egyszerűbb legyen
            'Eleje elején kell legyen!
            eleje = "# GENERATED BY DORVENEX'S SA AMMUNATION TOOL" & vbNewLine
            For ii = 1 To 69
                olvas = sr.ReadLine()
                Select Case ii
                    Case 1
                        eleje = "# GENERATED BY DORVENEX'S SA AMMUNATION TOOL" & vbNewLine
                    Case 69
                        eleje = eleje & olvas
                    Case Else
                        eleje = eleje & olvas & vbNewLine
                End Select
            Next

            'sorok beolvasása
            ii = 6
            Dim ilyen() As String
            Dim itt As String
            Dim sorszam As Integer = 0
            ' Processes 70 data lines, positions 0 to 69. Of these, 21 are separators and 49 are
            ' records, giving record indices 0 to 48.
            While sorszam <= 69
                itt = sr.ReadLine
                ' If a data line is missing, ReadLine returns Nothing here and Split throws. The
                ' Catch below then closes the file and shows messageboxok(7), leaving the arrays
                ' only partly filled.
                ilyen = itt.Split(" "c, ControlChars.Tab)
                ' For a separator line, i is decremented here and incremented again at the bottom
                ' of the loop, so the next record keeps the same index. For example, positions 0
                ' to 5 are records 0 to 5, position 6 is separator 0, and position 7 is record 6.
                If sorszam = ii Then
                    i = i - 1
                    kihagyottsorok(l) = itt
                    ' Chain of separator positions: 6, 11, 15, 19, 23, 27, 31, 35, 39, 43, 47, 51,
                    ' 52, 54, 55, 56, 58, 59, 64, 66, 67. After 67 no case matches, so ii stays 67
                    ' and no later position equals it.
                    Select Case ii
                        Case 6
                            ii = 11
                        Case 11
                            ii = 15
                        Case 15
                            ii = 19
                        Case 19
                            ii = 23
                        Case 23
                            ii = 27
                        Case 27
                            ii = 31
                        Case 31
                            ii = 35
                        Case 35
                            ii = 39
                        Case 39
                            ii = 43
                        Case 43
                            ii = 47
                        Case 47
                            ii = 51
                        Case 51
                            ii = 52
                        Case 52
                            ii = 54
                        Case 54
                            ii = 55
                        Case 55
                            ii = 56
                        Case 56
                            ii = 58
                        Case 58
                            ii = 59
                        Case 59
                            ii = 64
                        Case 64
                            ii = 66
                        Case 66
                            ii = 67
                    End Select
                    l = l + 1
                Else


                    ' Splitting on both space and tab yields empty tokens between consecutive
                    ' separators. The test below skips them, so k counts only real tokens.
                    For Each line As String In ilyen

                        If line.Trim <> "" And line.Trim <> " " And line.Trim <> ControlChars.Tab Then
                            ' Token 0, the leading marker, has no case and is dropped; save writes
                            ' "$ " in its place. Tokens 1 to 25 map to the field arrays in column
                            ' order.
                            Select Case k
                                Case 1
                                    egyeb1(i) = line
                                Case 2
                                    tipus(i) = line
                                Case 3
                                    celzason(i) = line
                                Case 4
                                    golyotav(i) = line
                                Case 5
                                    idszam(i) = line
                                Case 6
                                    egyeb2(i) = line
                                Case 7
                                    csoport(i) = line
                                Case 8
                                    anim(i) = line
                                Case 9
                                    ammo(i) = line
                                Case 10
                                    damage(i) = line
                                Case 11
                                    tuzx(i) = line
                                Case 12
                                    tuzy(i) = line
                                Case 13
                                    tuzz(i) = line
                                Case 14
                                    skill(i) = line
                                Case 15
                                    skillfrom(i) = line
                                Case 16
                                    accur(i) = line
                                Case 17
                                    mozgseb(i) = line
                                Case 18
                                    animstart(i) = line
                                Case 19
                                    animstop(i) = line
                                Case 20
                                    animfire(i) = line
                                Case 21
                                    animstart2(i) = line
                                Case 22
                                    animstop2(i) = line
                                Case 23
                                    animfire2(i) = line
                                Case 24
                                    egyeb12(i) = line
                                Case 25
                                    chekk(i) = line
                                ' Tokens 26 to 29 go to bonusdata at the running cursor j. Exit
                                ' For after the fourth drops any further tokens on the line. A
                                ' record with fewer than 29 tokens leaves j short, and every later
                                ' bonus record then shifts in bonusdata.
                                Case 26
                                    bonusdata(j) = line
                                    j = j + 1
                                Case 27
                                    bonusdata(j) = line
                                    j = j + 1
                                Case 28
                                    bonusdata(j) = line
                                    j = j + 1
                                Case 29
                                    bonusdata(j) = line
                                    j = j + 1
                                    Exit For
                            End Select
                            k = k + 1

                        End If

                    Next
                    ' Resets the token position so the next record line starts again at token 0.
                    k = 0
                End If

                i = i + 1
                sorszam = sorszam + 1

            End While

            ' Keeps the next 32 lines as the trailer, each followed by a line break. Save writes
            ' the trailer with Write, so no extra line break is added at the end.
            ii = 1
            While ii <= 32
                olvas = sr.ReadLine()
                vege = vege + olvas & vbNewLine
                ii = ii + 1
            End While


            sr.Close()
        Catch
            If sr IsNot Nothing Then sr.Close()
            ' messageboxok(7) comes from the active language block and is empty when language.txt
            ' could not be loaded.
            MsgBox(messageboxok(7), MsgBoxStyle.Critical)
        End Try

        ' languageolvaso sets the wait cursor and restores it only when it writes settings.ini, so
        ' Load restores it here after calling it with False.
        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Tree nodes are named "Node0", "Node1" and so on. The loop finds the number of the selected
    ''' node by comparing names from 0 upward.
    ''' </summary>
    Private Sub TreeView1_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        Dim i As Integer
        While TreeView1.SelectedNode.Name <> "Node" & i
            i = i + 1
        End While
        ' Only nodes numbered 0 to 48 are records; higher-numbered nodes select nothing. kijelolt
        ' is set before the editors are filled, so the TextChanged handlers fired by these
        ' assignments write the record's own values back into the same slot, not into the
        ' previously selected one.
        If i <= 48 Then
            kijelolt = i
            ComboBox1.SelectedItem = tipus(i)
            TextBox2.Text = celzason(i)
            TextBox3.Text = golyotav(i)
            TextBox4.Text = idszam(i)
            TextBox5.Text = csoport(i)
            TextBox6.Text = anim(i)
            TextBox7.Text = ammo(i)
            TextBox8.Text = damage(i)
            TextBox9.Text = skill(i)
            TextBox10.Text = skillfrom(i)
            TextBox11.Text = accur(i)
            TextBox12.Text = mozgseb(i)
            TextBox13.Text = chekk(i)
            TextBox14.Text = tuzx(i)
            TextBox15.Text = tuzy(i)
            TextBox16.Text = tuzz(i)
            TextBox17.Text = animstart(i)
            TextBox18.Text = animstop(i)
            TextBox19.Text = animfire(i)
            TextBox20.Text = animstart2(i)
            TextBox21.Text = animstop2(i)
            TextBox22.Text = animfire2(i)

        End If
    End Sub

    Private Sub KilépésToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KilépésToolStripMenuItem.Click
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Rebuilds weapon.dat in the same order the parser read it: header, then record groups
    ''' separated by stored separator lines or empty lines, then the trailer. Bonus fields are
    ''' appended to records 0 to 5, 44, 46, 47 and 48, using cursor i in the order Load filled
    ''' bonusdata.
    ''' </summary>
    Private Sub MentésToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MentésToolStripMenuItem.Click

        Dim i, j As Integer

        ' Overwrites the file (append False) using Encoding.Default, the same encoding Load read
        ' it with.
        Dim file As New StreamWriter(path, False, System.Text.Encoding.Default)
        file.WriteLine(eleje)

        ' Records 0 to 5 each take four bonus fields, for example record 2 uses bonusdata(8) to
        ' bonusdata(11). That uses 24 slots before record 44.
        For j = 0 To 5
            file.WriteLine("$ " & egyeb1(j) & vbTab & tipus(j) & vbTab & celzason(j) & vbTab & golyotav(j) & vbTab & idszam(j) & vbTab & egyeb2(j) & vbTab & csoport(j) & vbTab & anim(j) & vbTab & ammo(j) & vbTab & damage(j) & vbTab & tuzx(j) & vbTab & tuzy(j) & vbTab & tuzz(j) & vbTab & skill(j) & vbTab & skillfrom(j) & vbTab & accur(j) & vbTab & mozgseb(j) & vbTab & animstart(j) & vbTab & animstop(j) & vbTab & animfire(j) & vbTab & animstart2(j) & vbTab & animstop2(j) & vbTab & animfire2(j) & vbTab & egyeb12(j) & vbTab & chekk(j) & vbTab & bonusdata(i) & vbTab & bonusdata(i + 1) & vbTab & bonusdata(i + 2) & vbTab & bonusdata(i + 3))
            i = i + 4
        Next


        ' Separator 0, read from data position 6, is written back verbatim.
        file.WriteLine(kihagyottsorok(0))

        For j = 6 To 9
            file.WriteLine("$ " & egyeb1(j) & vbTab & tipus(j) & vbTab & celzason(j) & vbTab & golyotav(j) & vbTab & idszam(j) & vbTab & egyeb2(j) & vbTab & csoport(j) & vbTab & anim(j) & vbTab & ammo(j) & vbTab & damage(j) & vbTab & tuzx(j) & vbTab & tuzy(j) & vbTab & tuzz(j) & vbTab & skill(j) & vbTab & skillfrom(j) & vbTab & accur(j) & vbTab & mozgseb(j) & vbTab & animstart(j) & vbTab & animstop(j) & vbTab & animfire(j) & vbTab & animstart2(j) & vbTab & animstop2(j) & vbTab & animfire2(j) & vbTab & egyeb12(j) & vbTab & chekk(j))
        Next

        ' Writes an empty line where separator 1, from position 11, was read. Separators 2, 4, 5,
        ' 7, 8 and 10 are likewise replaced by empty lines below rather than their stored text.
        file.WriteLine()

        For j = 10 To 12
            file.WriteLine("$ " & egyeb1(j) & vbTab & tipus(j) & vbTab & celzason(j) & vbTab & golyotav(j) & vbTab & idszam(j) & vbTab & egyeb2(j) & vbTab & csoport(j) & vbTab & anim(j) & vbTab & ammo(j) & vbTab & damage(j) & vbTab & tuzx(j) & vbTab & tuzy(j) & vbTab & tuzz(j) & vbTab & skill(j) & vbTab & skillfrom(j) & vbTab & accur(j) & vbTab & mozgseb(j) & vbTab & animstart(j) & vbTab & animstop(j) & vbTab & animfire(j) & vbTab & animstart2(j) & vbTab & animstop2(j) & vbTab & animfire2(j) & vbTab & egyeb12(j) & vbTab & chekk(j))
        Next

        file.WriteLine()

        For j = 13 To 15
            file.WriteLine("$ " & egyeb1(j) & vbTab & tipus(j) & vbTab & celzason(j) & vbTab & golyotav(j) & vbTab & idszam(j) & vbTab & egyeb2(j) & vbTab & csoport(j) & vbTab & anim(j) & vbTab & ammo(j) & vbTab & damage(j) & vbTab & tuzx(j) & vbTab & tuzy(j) & vbTab & tuzz(j) & vbTab & skill(j) & vbTab & skillfrom(j) & vbTab & accur(j) & vbTab & mozgseb(j) & vbTab & animstart(j) & vbTab & animstop(j) & vbTab & animfire(j) & vbTab & animstart2(j) & vbTab & animstop2(j) & vbTab & animfire2(j) & vbTab & egyeb12(j) & vbTab & chekk(j))
        Next

        file.WriteLine(kihagyottsorok(3))

        For j = 16 To 18
            file.WriteLine("$ " & egyeb1(j) & vbTab & tipus(j) & vbTab & celzason(j) & vbTab & golyotav(j) & vbTab & idszam(j) & vbTab & egyeb2(j) & vbTab & csoport(j) & vbTab & anim(j) & vbTab & ammo(j) & vbTab & damage(j) & vbTab & tuzx(j) & vbTab & tuzy(j) & vbTab & tuzz(j) & vbTab & skill(j) & vbTab & skillfrom(j) & vbTab & accur(j) & vbTab & mozgseb(j) & vbTab & animstart(j) & vbTab & animstop(j) & vbTab & animfire(j) & vbTab & animstart2(j) & vbTab & animstop2(j) & vbTab & animfire2(j) & vbTab & egyeb12(j) & vbTab & chekk(j))
        Next

        file.WriteLine()

        For j = 19 To 21
            file.WriteLine("$ " & egyeb1(j) & vbTab & tipus(j) & vbTab & celzason(j) & vbTab & golyotav(j) & vbTab & idszam(j) & vbTab & egyeb2(j) & vbTab & csoport(j) & vbTab & anim(j) & vbTab & ammo(j) & vbTab & damage(j) & vbTab & tuzx(j) & vbTab & tuzy(j) & vbTab & tuzz(j) & vbTab & skill(j) & vbTab & skillfrom(j) & vbTab & accur(j) & vbTab & mozgseb(j) & vbTab & animstart(j) & vbTab & animstop(j) & vbTab & animfire(j) & vbTab & animstart2(j) & vbTab & animstop2(j) & vbTab & animfire2(j) & vbTab & egyeb12(j) & vbTab & chekk(j))
        Next

        file.WriteLine()

        For j = 22 To 24
            file.WriteLine("$ " & egyeb1(j) & vbTab & tipus(j) & vbTab & celzason(j) & vbTab & golyotav(j) & vbTab & idszam(j) & vbTab & egyeb2(j) & vbTab & csoport(j) & vbTab & anim(j) & vbTab & ammo(j) & vbTab & damage(j) & vbTab & tuzx(j) & vbTab & tuzy(j) & vbTab & tuzz(j) & vbTab & skill(j) & vbTab & skillfrom(j) & vbTab & accur(j) & vbTab & mozgseb(j) & vbTab & animstart(j) & vbTab & animstop(j) & vbTab & animfire(j) & vbTab & animstart2(j) & vbTab & animstop2(j) & vbTab & animfire2(j) & vbTab & egyeb12(j) & vbTab & chekk(j))
        Next

        file.WriteLine(kihagyottsorok(6))

        For j = 25 To 27
            file.WriteLine("$ " & egyeb1(j) & vbTab & tipus(j) & vbTab & celzason(j) & vbTab & golyotav(j) & vbTab & idszam(j) & vbTab & egyeb2(j) & vbTab & csoport(j) & vbTab & anim(j) & vbTab & ammo(j) & vbTab & damage(j) & vbTab & tuzx(j) & vbTab & tuzy(j) & vbTab & tuzz(j) & vbTab & skill(j) & vbTab & skillfrom(j) & vbTab & accur(j) & vbTab & mozgseb(j) & vbTab & animstart(j) & vbTab & animstop(j) & vbTab & animfire(j) & vbTab & animstart2(j) & vbTab & animstop2(j) & vbTab & animfire2(j) & vbTab & egyeb12(j) & vbTab & chekk(j))
        Next

        file.WriteLine()

        For j = 28 To 30
            file.WriteLine("$ " & egyeb1(j) & vbTab & tipus(j) & vbTab & celzason(j) & vbTab & golyotav(j) & vbTab & idszam(j) & vbTab & egyeb2(j) & vbTab & csoport(j) & vbTab & anim(j) & vbTab & ammo(j) & vbTab & damage(j) & vbTab & tuzx(j) & vbTab & tuzy(j) & vbTab & tuzz(j) & vbTab & skill(j) & vbTab & skillfrom(j) & vbTab & accur(j) & vbTab & mozgseb(j) & vbTab & animstart(j) & vbTab & animstop(j) & vbTab & animfire(j) & vbTab & animstart2(j) & vbTab & animstop2(j) & vbTab & animfire2(j) & vbTab & egyeb12(j) & vbTab & chekk(j))
        Next

        file.WriteLine()

        For j = 31 To 33
            file.WriteLine("$ " & egyeb1(j) & vbTab & tipus(j) & vbTab & celzason(j) & vbTab & golyotav(j) & vbTab & idszam(j) & vbTab & egyeb2(j) & vbTab & csoport(j) & vbTab & anim(j) & vbTab & ammo(j) & vbTab & damage(j) & vbTab & tuzx(j) & vbTab & tuzy(j) & vbTab & tuzz(j) & vbTab & skill(j) & vbTab & skillfrom(j) & vbTab & accur(j) & vbTab & mozgseb(j) & vbTab & animstart(j) & vbTab & animstop(j) & vbTab & animfire(j) & vbTab & animstart2(j) & vbTab & animstop2(j) & vbTab & animfire2(j) & vbTab & egyeb12(j) & vbTab & chekk(j))
        Next

        file.WriteLine(kihagyottsorok(9))

        For j = 34 To 36
            file.WriteLine("$ " & egyeb1(j) & vbTab & tipus(j) & vbTab & celzason(j) & vbTab & golyotav(j) & vbTab & idszam(j) & vbTab & egyeb2(j) & vbTab & csoport(j) & vbTab & anim(j) & vbTab & ammo(j) & vbTab & damage(j) & vbTab & tuzx(j) & vbTab & tuzy(j) & vbTab & tuzz(j) & vbTab & skill(j) & vbTab & skillfrom(j) & vbTab & accur(j) & vbTab & mozgseb(j) & vbTab & animstart(j) & vbTab & animstop(j) & vbTab & animfire(j) & vbTab & animstart2(j) & vbTab & animstop2(j) & vbTab & animfire2(j) & vbTab & egyeb12(j) & vbTab & chekk(j))
        Next

        file.WriteLine()

        For j = 37 To 39
            file.WriteLine("$ " & egyeb1(j) & vbTab & tipus(j) & vbTab & celzason(j) & vbTab & golyotav(j) & vbTab & idszam(j) & vbTab & egyeb2(j) & vbTab & csoport(j) & vbTab & anim(j) & vbTab & ammo(j) & vbTab & damage(j) & vbTab & tuzx(j) & vbTab & tuzy(j) & vbTab & tuzz(j) & vbTab & skill(j) & vbTab & skillfrom(j) & vbTab & accur(j) & vbTab & mozgseb(j) & vbTab & animstart(j) & vbTab & animstop(j) & vbTab & animfire(j) & vbTab & animstart2(j) & vbTab & animstop2(j) & vbTab & animfire2(j) & vbTab & egyeb12(j) & vbTab & chekk(j))
        Next

        ' Separators 11 and 12 come from positions 51 and 52, two consecutive non-record lines, so
        ' no record is written between them.
        file.WriteLine(kihagyottsorok(11))

        file.WriteLine(kihagyottsorok(12))

        file.WriteLine("$ " & egyeb1(40) & vbTab & tipus(40) & vbTab & celzason(40) & vbTab & golyotav(40) & vbTab & idszam(40) & vbTab & egyeb2(40) & vbTab & csoport(40) & vbTab & anim(40) & vbTab & ammo(40) & vbTab & damage(40) & vbTab & tuzx(40) & vbTab & tuzy(40) & vbTab & tuzz(40) & vbTab & skill(40) & vbTab & skillfrom(40) & vbTab & accur(40) & vbTab & mozgseb(40) & vbTab & animstart(40) & vbTab & animstop(40) & vbTab & animfire(40) & vbTab & animstart2(40) & vbTab & animstop2(40) & vbTab & animfire2(40) & vbTab & egyeb12(40) & vbTab & chekk(40))

        ' Separator 13 is followed by an extra line break, which takes the place of separator 14
        ' (position 55). Separator 15 follows it.
        file.WriteLine(kihagyottsorok(13) + vbNewLine)

        file.WriteLine(kihagyottsorok(15))

        file.WriteLine("$ " & egyeb1(41) & vbTab & tipus(41) & vbTab & celzason(41) & vbTab & golyotav(41) & vbTab & idszam(41) & vbTab & egyeb2(41) & vbTab & csoport(41) & vbTab & anim(41) & vbTab & ammo(41) & vbTab & damage(41) & vbTab & tuzx(41) & vbTab & tuzy(41) & vbTab & tuzz(41) & vbTab & skill(41) & vbTab & skillfrom(41) & vbTab & accur(41) & vbTab & mozgseb(41) & vbTab & animstart(41) & vbTab & animstop(41) & vbTab & animfire(41) & vbTab & animstart2(41) & vbTab & animstop2(41) & vbTab & animfire2(41) & vbTab & egyeb12(41) & vbTab & chekk(41))

        file.WriteLine(kihagyottsorok(16))

        file.WriteLine(kihagyottsorok(17))

        ' Within records 42 to 45, only record 44 carries bonus fields. Its fields are
        ' bonusdata(24) to bonusdata(27), after the 24 slots used by records 0 to 5.
        For j = 42 To 45
            If j <> 44 Then
                file.WriteLine("$ " & egyeb1(j) & vbTab & tipus(j) & vbTab & celzason(j) & vbTab & golyotav(j) & vbTab & idszam(j) & vbTab & egyeb2(j) & vbTab & csoport(j) & vbTab & anim(j) & vbTab & ammo(j) & vbTab & damage(j) & vbTab & tuzx(j) & vbTab & tuzy(j) & vbTab & tuzz(j) & vbTab & skill(j) & vbTab & skillfrom(j) & vbTab & accur(j) & vbTab & mozgseb(j) & vbTab & animstart(j) & vbTab & animstop(j) & vbTab & animfire(j) & vbTab & animstart2(j) & vbTab & animstop2(j) & vbTab & animfire2(j) & vbTab & egyeb12(j) & vbTab & chekk(j))
            Else
                file.WriteLine("$ " & egyeb1(j) & vbTab & tipus(j) & vbTab & celzason(j) & vbTab & golyotav(j) & vbTab & idszam(j) & vbTab & egyeb2(j) & vbTab & csoport(j) & vbTab & anim(j) & vbTab & ammo(j) & vbTab & damage(j) & vbTab & tuzx(j) & vbTab & tuzy(j) & vbTab & tuzz(j) & vbTab & skill(j) & vbTab & skillfrom(j) & vbTab & accur(j) & vbTab & mozgseb(j) & vbTab & animstart(j) & vbTab & animstop(j) & vbTab & animfire(j) & vbTab & animstart2(j) & vbTab & animstop2(j) & vbTab & animfire2(j) & vbTab & egyeb12(j) & vbTab & chekk(j) & vbTab & bonusdata(i) & vbTab & bonusdata(i + 1) & vbTab & bonusdata(i + 2) & vbTab & bonusdata(i + 3))
                i = i + 4
            End If
        Next

        ' After the loop above, j is 46, so the line after separator 18 writes record 46 with
        ' bonusdata(28) to bonusdata(31).
        file.WriteLine(kihagyottsorok(18))
        file.WriteLine("$ " & egyeb1(j) & vbTab & tipus(j) & vbTab & celzason(j) & vbTab & golyotav(j) & vbTab & idszam(j) & vbTab & egyeb2(j) & vbTab & csoport(j) & vbTab & anim(j) & vbTab & ammo(j) & vbTab & damage(j) & vbTab & tuzx(j) & vbTab & tuzy(j) & vbTab & tuzz(j) & vbTab & skill(j) & vbTab & skillfrom(j) & vbTab & accur(j) & vbTab & mozgseb(j) & vbTab & animstart(j) & vbTab & animstop(j) & vbTab & animfire(j) & vbTab & animstart2(j) & vbTab & animstop2(j) & vbTab & animfire2(j) & vbTab & egyeb12(j) & vbTab & chekk(j) & vbTab & bonusdata(i) & vbTab & bonusdata(i + 1) & vbTab & bonusdata(i + 2) & vbTab & bonusdata(i + 3))
        i = i + 4


        file.WriteLine(kihagyottsorok(19))

        file.WriteLine(kihagyottsorok(20))

        ' Records 47 and 48 use bonusdata(32) to bonusdata(39), completing the 40 bonus slots.
        For j = 47 To 48
            file.WriteLine("$ " & egyeb1(j) & vbTab & tipus(j) & vbTab & celzason(j) & vbTab & golyotav(j) & vbTab & idszam(j) & vbTab & egyeb2(j) & vbTab & csoport(j) & vbTab & anim(j) & vbTab & ammo(j) & vbTab & damage(j) & vbTab & tuzx(j) & vbTab & tuzy(j) & vbTab & tuzz(j) & vbTab & skill(j) & vbTab & skillfrom(j) & vbTab & accur(j) & vbTab & mozgseb(j) & vbTab & animstart(j) & vbTab & animstop(j) & vbTab & animfire(j) & vbTab & animstart2(j) & vbTab & animstop2(j) & vbTab & animfire2(j) & vbTab & egyeb12(j) & vbTab & chekk(j) & vbTab & bonusdata(i) & vbTab & bonusdata(i + 1) & vbTab & bonusdata(i + 2) & vbTab & bonusdata(i + 3))
            i = i + 4
        Next

        file.Write(vege)

        file.Close()
        ' messageboxok(3) is the localized confirmation shown after the file is closed.
        MsgBox(messageboxok(3), MsgBoxStyle.Information)
    End Sub

    ''' <summary>
    ''' This handler and the TextChanged handlers below each copy one editor into its field array at
    ''' kijelolt. They are the only way edits reach the data that save writes.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        tipus(kijelolt) = ComboBox1.SelectedItem
    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        idszam(kijelolt) = TextBox4.Text
    End Sub

    Private Sub TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox6.TextChanged
        anim(kijelolt) = TextBox6.Text
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        celzason(kijelolt) = TextBox2.Text
    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        golyotav(kijelolt) = TextBox3.Text
    End Sub

    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged
        csoport(kijelolt) = TextBox5.Text
    End Sub

    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.TextChanged
        ammo(kijelolt) = TextBox7.Text
    End Sub

    Private Sub TextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox8.TextChanged
        damage(kijelolt) = TextBox8.Text
    End Sub

    Private Sub TextBox9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox9.TextChanged
        skill(kijelolt) = TextBox9.Text
    End Sub

    Private Sub TextBox10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox10.TextChanged
        skillfrom(kijelolt) = TextBox10.Text
    End Sub

    Private Sub TextBox11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox11.TextChanged
        accur(kijelolt) = TextBox11.Text
    End Sub

    Private Sub TextBox12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox12.TextChanged
        mozgseb(kijelolt) = TextBox12.Text
    End Sub

    Private Sub TextBox13_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox13.TextChanged
        chekk(kijelolt) = TextBox13.Text
    End Sub

    Private Sub TextBox14_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox14.TextChanged
        tuzx(kijelolt) = TextBox14.Text
    End Sub

    Private Sub TextBox15_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox15.TextChanged
        tuzy(kijelolt) = TextBox15.Text
    End Sub

    Private Sub TextBox16_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox16.TextChanged
        tuzz(kijelolt) = TextBox16.Text
    End Sub

    Private Sub TextBox17_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox17.TextChanged
        animstart(kijelolt) = TextBox17.Text
    End Sub

    Private Sub TextBox18_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox18.TextChanged
        animstop(kijelolt) = TextBox18.Text
    End Sub

    Private Sub TextBox19_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox19.TextChanged
        animfire(kijelolt) = TextBox19.Text
    End Sub

    Private Sub TextBox20_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox20.TextChanged
        animstart2(kijelolt) = TextBox20.Text
    End Sub

    Private Sub TextBox21_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox21.TextChanged
        animstop2(kijelolt) = TextBox21.Text
    End Sub

    Private Sub TextBox22_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox22.TextChanged
        animfire2(kijelolt) = TextBox22.Text
    End Sub

    Private Sub AProgramrólToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AProgramrólToolStripMenuItem.Click
        ' Shows the about form modally; its texts are set by languageolvaso.
        about2.ShowDialog()
    End Sub

    ''' <summary>
    ''' Applies language block melyiket from language.txt to every label, group box, tree node, menu
    ''' item, the about form and the message texts. The line order is fixed, so each ReadLine
    ''' consumes exactly one line of the 129-line block. With kelliras True it also saves the choice
    ''' to settings.ini.
    ''' </summary>
    Private Sub languageolvaso(ByVal melyiket As Integer, ByVal kelliras As Boolean)
        Me.Cursor = Cursors.WaitCursor
        ' The file is read without a Try, so a missing or short language.txt throws to the caller.
        ' A short file makes ReadLine return Nothing, which leaves empty texts.
        Dim file As New StreamReader("language.txt", System.Text.Encoding.Default)
        Dim i, j As Integer

        ' Skips the first line of the file, which holds the language count.
        file.ReadLine()


        For j = 0 To melyiket - 1
            For i = 0 To sorokszama
                file.ReadLine()
            Next
        Next
        file.ReadLine()
        file.ReadLine()
        file.ReadLine()
        file.ReadLine()

        Label1.Text = file.ReadLine()
        Label2.Text = file.ReadLine()
        Label3.Text = file.ReadLine()
        Label4.Text = file.ReadLine()
        Label5.Text = file.ReadLine()
        Label6.Text = file.ReadLine()
        Label7.Text = file.ReadLine()
        Label8.Text = file.ReadLine()
        Label9.Text = file.ReadLine()
        Label10.Text = file.ReadLine()
        Label11.Text = file.ReadLine()
        Label12.Text = file.ReadLine()
        Label13.Text = file.ReadLine()
        Label14.Text = file.ReadLine()
        Label15.Text = file.ReadLine()
        Label16.Text = file.ReadLine()
        Label17.Text = file.ReadLine()
        Label18.Text = file.ReadLine()
        Label19.Text = file.ReadLine()
        Label20.Text = file.ReadLine()
        Label21.Text = file.ReadLine()
        Label22.Text = file.ReadLine()

        GroupBox1.Text = file.ReadLine()
        GroupBox2.Text = file.ReadLine()
        GroupBox3.Text = file.ReadLine()
        GroupBox4.Text = file.ReadLine()
        GroupBox5.Text = file.ReadLine()

        ' Each ReadLine without an assignment skips a separator line inside the block, keeping
        ' later texts aligned.
        file.ReadLine()

        ' Tree node texts are read depth-first in the fixed order of the designer tree, 68 lines
        ' in all. Changing the tree's shape requires changing both this sequence and every block
        ' of language.txt.
        TreeView1.Nodes(0).Text = file.ReadLine()
        TreeView1.Nodes(0).Nodes(0).Text = file.ReadLine()
        TreeView1.Nodes(0).Nodes(0).Nodes(0).Text = file.ReadLine()
        TreeView1.Nodes(0).Nodes(0).Nodes(1).Text = file.ReadLine()
        TreeView1.Nodes(0).Nodes(0).Nodes(2).Text = file.ReadLine()
        TreeView1.Nodes(0).Nodes(0).Nodes(3).Text = file.ReadLine() 'rendőr

        TreeView1.Nodes(0).Nodes(1).Text = file.ReadLine()
        TreeView1.Nodes(0).Nodes(1).Nodes(0).Text = file.ReadLine()
        TreeView1.Nodes(0).Nodes(1).Nodes(1).Text = file.ReadLine()
        TreeView1.Nodes(0).Nodes(1).Nodes(2).Text = file.ReadLine()
        TreeView1.Nodes(0).Nodes(2).Text = file.ReadLine()
        TreeView1.Nodes(0).Nodes(2).Nodes(0).Text = file.ReadLine()
        TreeView1.Nodes(0).Nodes(2).Nodes(1).Text = file.ReadLine()
        TreeView1.Nodes(0).Nodes(2).Nodes(2).Text = file.ReadLine()

        TreeView1.Nodes(1).Text = file.ReadLine()
        TreeView1.Nodes(1).Nodes(0).Text = file.ReadLine()
        TreeView1.Nodes(1).Nodes(0).Nodes(0).Text = file.ReadLine()
        TreeView1.Nodes(1).Nodes(0).Nodes(1).Text = file.ReadLine()
        TreeView1.Nodes(1).Nodes(0).Nodes(2).Text = file.ReadLine()
        TreeView1.Nodes(1).Nodes(1).Text = file.ReadLine()
        TreeView1.Nodes(1).Nodes(1).Nodes(0).Text = file.ReadLine()
        TreeView1.Nodes(1).Nodes(1).Nodes(1).Text = file.ReadLine()
        TreeView1.Nodes(1).Nodes(1).Nodes(2).Text = file.ReadLine()
        TreeView1.Nodes(1).Nodes(2).Text = file.ReadLine()
        TreeView1.Nodes(1).Nodes(2).Nodes(0).Text = file.ReadLine()
        TreeView1.Nodes(1).Nodes(2).Nodes(1).Text = file.ReadLine()
        TreeView1.Nodes(1).Nodes(2).Nodes(2).Text = file.ReadLine()

        TreeView1.Nodes(2).Text = file.ReadLine()
        TreeView1.Nodes(2).Nodes(0).Text = file.ReadLine()
        TreeView1.Nodes(2).Nodes(0).Nodes(0).Text = file.ReadLine()
        TreeView1.Nodes(2).Nodes(0).Nodes(1).Text = file.ReadLine()
        TreeView1.Nodes(2).Nodes(0).Nodes(2).Text = file.ReadLine()
        TreeView1.Nodes(2).Nodes(1).Text = file.ReadLine()
        TreeView1.Nodes(2).Nodes(1).Nodes(0).Text = file.ReadLine()
        TreeView1.Nodes(2).Nodes(1).Nodes(1).Text = file.ReadLine()
        TreeView1.Nodes(2).Nodes(1).Nodes(2).Text = file.ReadLine()
        TreeView1.Nodes(2).Nodes(2).Text = file.ReadLine()
        TreeView1.Nodes(2).Nodes(2).Nodes(0).Text = file.ReadLine()
        TreeView1.Nodes(2).Nodes(2).Nodes(1).Text = file.ReadLine()
        TreeView1.Nodes(2).Nodes(2).Nodes(2).Text = file.ReadLine()

        TreeView1.Nodes(3).Text = file.ReadLine()
        TreeView1.Nodes(3).Nodes(0).Text = file.ReadLine()
        TreeView1.Nodes(3).Nodes(0).Nodes(0).Text = file.ReadLine()
        TreeView1.Nodes(3).Nodes(0).Nodes(1).Text = file.ReadLine()
        TreeView1.Nodes(3).Nodes(0).Nodes(2).Text = file.ReadLine()
        TreeView1.Nodes(3).Nodes(1).Text = file.ReadLine()
        TreeView1.Nodes(3).Nodes(1).Nodes(0).Text = file.ReadLine()
        TreeView1.Nodes(3).Nodes(1).Nodes(1).Text = file.ReadLine()
        TreeView1.Nodes(3).Nodes(1).Nodes(2).Text = file.ReadLine()

        TreeView1.Nodes(4).Text = file.ReadLine()
        TreeView1.Nodes(4).Nodes(0).Text = file.ReadLine()
        TreeView1.Nodes(4).Nodes(1).Text = file.ReadLine()

        TreeView1.Nodes(5).Text = file.ReadLine()
        TreeView1.Nodes(5).Nodes(0).Text = file.ReadLine()
        TreeView1.Nodes(5).Nodes(1).Text = file.ReadLine()
        TreeView1.Nodes(5).Nodes(2).Text = file.ReadLine()
        TreeView1.Nodes(5).Nodes(3).Text = file.ReadLine()

        TreeView1.Nodes(6).Text = file.ReadLine()
        TreeView1.Nodes(6).Nodes(0).Text = file.ReadLine()
        TreeView1.Nodes(6).Nodes(1).Text = file.ReadLine()
        TreeView1.Nodes(6).Nodes(2).Text = file.ReadLine()
        TreeView1.Nodes(6).Nodes(3).Text = file.ReadLine()

        TreeView1.Nodes(7).Text = file.ReadLine()
        TreeView1.Nodes(7).Nodes(0).Text = file.ReadLine()
        TreeView1.Nodes(7).Nodes(1).Text = file.ReadLine()
        TreeView1.Nodes(7).Nodes(2).Text = file.ReadLine()
        TreeView1.Nodes(7).Nodes(3).Text = file.ReadLine()
        TreeView1.Nodes(7).Nodes(4).Text = file.ReadLine()

        file.ReadLine()

        FájlToolStripMenuItem.Text = file.ReadLine()
        SABetallózásaToolStripMenuItem.Text = file.ReadLine()
        MentésToolStripMenuItem.Text = file.ReadLine()
        BiztonságiMásolatToolStripMenuItem.Text = file.ReadLine()
        KészítéseToolStripMenuItem.Text = file.ReadLine()
        VisszaállításaToolStripMenuItem.Text = file.ReadLine()
        EredetiFájlVisszaállításaToolStripMenuItem.Text = file.ReadLine()
        KilépésToolStripMenuItem.Text = file.ReadLine()
        NyelvekToolStripMenuItem.Text = file.ReadLine()
        SegítségToolStripMenuItem.Text = file.ReadLine()
        SegítségToolStripMenuItem1.Text = file.ReadLine()
        AProgramrólToolStripMenuItem.Text = file.ReadLine()
        ' The about form's title copies the menu text instead of using a line of its own.
        about2.Text = AProgramrólToolStripMenuItem.Text

        file.ReadLine()

        about2.Label3.Text = file.ReadLine()
        about2.Label2.Text = file.ReadLine()
        ' The line read here is followed by a fixed suffix, so the block provides only the prefix.
        about2.Label1.Text = file.ReadLine() + " Dorvenex (author@mail.example)"
        about2.TextBoxDescription.Text = file.ReadLine()
        about2.OKButton.Text = file.ReadLine()

        file.ReadLine()

        messageboxok(0) = file.ReadLine()
        messageboxok(1) = file.ReadLine()
        messageboxok(2) = file.ReadLine()
        messageboxok(3) = file.ReadLine()
        ' The folder dialog description sits between messages 3 and 4 in the block, so the message
        ' indices do not match line positions one to one.
        FolderBrowserDialog1.Description = file.ReadLine
        messageboxok(4) = file.ReadLine
        messageboxok(5) = file.ReadLine
        messageboxok(6) = file.ReadLine
        messageboxok(7) = file.ReadLine
        file.Close()

        'fontos az alábbi sor
        language = melyiket
        ' Only the menu handlers pass True. The wait cursor is reset only inside this branch, so a
        ' call with False leaves the cursor to its caller.
        If kelliras = True Then    'volt valami okom ezt így megoldani... valoszinuleg, hogy vmi rendellenessegre gondoltam, mikor nem hagyja felülírni, ha meg van nyitva...
            Dim NewStreamWriter As New StreamWriter("settings.ini")
            NewStreamWriter.WriteLine(path)
            NewStreamWriter.Write(language)
            NewStreamWriter.Close()
            Me.Cursor = Cursors.Default
        End If

    End Sub
    Private Sub Egyébnyelv1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Egyébnyelv1ToolStripMenuItem.Click
        ' Menu item n selects block n-1, matching the order in which Load named and revealed these
        ' items.
        languageolvaso(0, True)
    End Sub
    Private Sub Egyébnyelv2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Egyébnyelv2ToolStripMenuItem.Click
        languageolvaso(1, True)
    End Sub
    Private Sub Egyébnyelv3ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Egyébnyelv3ToolStripMenuItem.Click
        languageolvaso(2, True)
    End Sub
    Private Sub Egyébnyelv4ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Egyébnyelv4ToolStripMenuItem.Click
        languageolvaso(3, True)
    End Sub
    Private Sub Egyébnyelv5ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Egyébnyelv5ToolStripMenuItem.Click
        languageolvaso(4, True)
    End Sub
    Private Sub Egyébnyelv6ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Egyébnyelv6ToolStripMenuItem.Click
        languageolvaso(5, True)
    End Sub
    Private Sub Egyébnyelv7ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Egyébnyelv7ToolStripMenuItem.Click
        languageolvaso(6, True)
    End Sub
    Private Sub Egyébnyelv8ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Egyébnyelv8ToolStripMenuItem.Click
        languageolvaso(7, True)
    End Sub
    Private Sub Egyébnyelv9ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Egyébnyelv9ToolStripMenuItem.Click
        languageolvaso(8, True)
    End Sub

    Private Sub SegítségToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SegítségToolStripMenuItem1.Click
        Try
            ' Chooses the readme file by language index; any index other than 1 to 4 opens the
            ' English file. Process.Start opens it with the program associated with the file type,
            ' and any failure shows messageboxok(4).
            Select Case language
                Case 1
                    System.Diagnostics.Process.Start("readme_hun.txt")
                Case 2
                    System.Diagnostics.Process.Start("readme_ita.txt")
                Case 3
                    System.Diagnostics.Process.Start("readme_ger.txt")
                Case 4
                    System.Diagnostics.Process.Start("readme_cze.txt")
                Case Else
                    System.Diagnostics.Process.Start("readme_eng.txt")
            End Select
        Catch
            MsgBox(messageboxok(4), MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub SABetallózásaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SABetallózásaToolStripMenuItem.Click
        betalloz(True)
    End Sub

    ''' <summary>
    ''' Lets the user pick the game folder again and saves the new path to settings.ini. path is
    ''' replaced before the existence check, so a rejected folder still leaves path pointing at it.
    ''' The in-memory records are not reloaded, so a later save writes them to the new path. When
    ''' cancelelfogad is False, cancelling sets helyespath False.
    ''' </summary>
    Private Sub betalloz(ByVal cancelelfogad As Boolean)
        If FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            path = FolderBrowserDialog1.SelectedPath & "\data\weapon.dat"
            If My.Computer.FileSystem.FileExists(path) Then
                Try
                    Dim NewStreamWriter As New StreamWriter("settings.ini")
                    NewStreamWriter.WriteLine(path)
                    NewStreamWriter.Write(language)
                    NewStreamWriter.Close()
                Catch
                    MsgBox(messageboxok(1), MsgBoxStyle.Exclamation)
                End Try
            Else
                MsgBox(messageboxok(0))
            End If
        Else
            If cancelelfogad = False Then
                helyespath = False
            End If
        End If
    End Sub

    Private Sub KészítéseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KészítéseToolStripMenuItem.Click
        ' The backup sits next to weapon.dat, named by replacing "weapon.dat" in the path. Copy
        ' overwrites any previous backup.
        Dim bkup As String = path.Replace("weapon.dat", "weaponbkup.dat")
        File.Copy(path, bkup, True)
    End Sub

    Private Sub VisszaállításaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VisszaállításaToolStripMenuItem.Click
        Dim bkup As String = path.Replace("weapon.dat", "weaponbkup.dat")
        If File.Exists(bkup) Then
            ' Overwrites weapon.dat with the backup. The records held by the form are not
            ' reloaded, so a later save writes those values over the restored file.
            File.Copy(bkup, path, True)
        Else
            MsgBox(messageboxok(5), MsgBoxStyle.Exclamation)
        End If

    End Sub

    Private Sub EredetiFájlVisszaállításaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EredetiFájlVisszaállításaToolStripMenuItem.Click
        Dim binWriter As BinaryWriter

        ' FileMode.Create truncates or creates weapon.dat before the resource is written, so the
        ' old contents are gone even if the write fails.
        Dim Stream As New FileStream(path, FileMode.Create, FileAccess.Write)

        binWriter = New BinaryWriter(Stream)

        Try
            ' Writes the embedded resource named weapon through the BinaryWriter. Finally closes
            ' the writer and the stream whether or not the write succeeds.
            binWriter.Write(My.Resources.weapon)
        Catch
            MsgBox(messageboxok(6), MsgBoxStyle.Critical)
        Finally
            binWriter.Close()
            Stream.Close()
        End Try

    End Sub
End Class
