''' <summary>
''' One test for each start path and menu command, then the load and save rules, each through the
''' real main form. Sessions start in English (index 0), and the test command runs under the C
''' locale, so a first start is English too. Help > Help has no test: Mono's Process.Start opens no
''' document here, whatever the file, so no test could see it work or break.
''' </summary>
Public Class MainTests

    ''' <summary>
    ''' The type list and boxes, in the order of the weapon line's fields that fill them (BoxFields).
    ''' </summary>
    Shared Function Boxes(f As main) As String()
        ' Element i of this array pairs with BoxFields(i), and the order is not numeric:
        ' TextBox14-16 follow TextBox8, and TextBox13 comes last. Reordering either array alone
        ' breaks the comparison in NormalStart. For example, element 7 is TextBox8, and
        ' BoxFields(7) is 10, the same field the FirstStart and Edit tests read for TextBox8.
        Return {f.ComboBox1.Text, f.TextBox2.Text, f.TextBox3.Text, f.TextBox4.Text, f.TextBox5.Text, f.TextBox6.Text, f.TextBox7.Text, f.TextBox8.Text, f.TextBox14.Text, f.TextBox15.Text, f.TextBox16.Text,
                f.TextBox9.Text, f.TextBox10.Text, f.TextBox11.Text, f.TextBox12.Text, f.TextBox17.Text, f.TextBox18.Text, f.TextBox19.Text, f.TextBox20.Text, f.TextBox21.Text, f.TextBox22.Text, f.TextBox13.Text}
    End Function

    ''' <summary>
    ''' There are 22 indexes into the array Session.Fields returns, one for each entry of Boxes, so
    ''' both arrays must keep the same length. Fields 0, 1, 6 and 24 have no box and are never
    ''' compared here. ComboBox1 pairs with field 2, which matches the Edit test setting edited(2)
    ''' for the type list.
    ''' </summary>
    Shared ReadOnly BoxFields As Integer() = {2, 3, 4, 5, 7, 8, 9, 10, 11, 12, 13, 14, 15, 16, 17, 18, 19, 20, 21, 22, 23, 25}

    ''' <summary>
    ''' Find searches all tree levels by node Name, and (0) takes the first match. If nothing
    ''' matches, Find returns an empty array and the index throws, so a renamed node fails the test
    ''' right here. Setting SelectedNode raises the tree's selection events, which the tests rely on
    ''' to fill the boxes.
    ''' </summary>
    Shared Sub Pick(f As main, node As String)
        f.TreeView1.SelectedNode = f.TreeView1.Nodes.Find(node, True)(0)
    End Sub

    <Fact>
    Public Sub NormalStart_PickedWeaponFillsTheBoxes_HeadingShowsNothing()
        Using s As New Session()
            Dim heading As String() = Nothing, weapon As String() = Nothing
            s.Start(Sub(f)
                        ' The heading node is picked first, and every box it leaves must be empty.
                        ' The weapon node is picked next, and its boxes are checked against the
                        ' file.
                        Pick(f, "Node61")
                        heading = Boxes(f)
                        Pick(f, "Node34")
                        weapon = Boxes(f)
                    End Sub)
            Assert.Empty(s.Shown)
            Assert.All(heading, Sub(t) Assert.Equal("", t))
            ' The expected values come from the unmodified file's line for weapon 34, found
            ' through LineOf, so the check does not depend on where that line sits.
            Dim line = Session.Fields(s.Original(s.LineOf(34)))
            Assert.Equal(BoxFields.Select(Function(k) line(k)), weapon)
        End Using
    End Sub

    <Fact>
    Public Sub FirstStart_RefusesAFolderWithoutWeaponDat_ThenWritesSettings()
        Using s As New Session(settings:=False)
            ' Two folders are queued for two prompts. The first has no data\weapon.dat and must be
            ' refused with the message, and the second is accepted, which is the order the Shown
            ' sequence expects.
            s.Folders.Enqueue(s.Dir)
            s.Folders.Enqueue(s.Game)
            Dim damage As String = Nothing
            s.Start(Sub(f)
                        Pick(f, "Node0")
                        damage = f.TextBox8.Text
                    End Sub)
            Assert.Equal({"folder", "I said that select the SA's folder man!", "folder"}, s.Shown)
            ' The settings hold two values in order: the full weapon.dat path under the chosen
            ' folder, then the language index as text.
            Assert.Equal({s.Game & "\data\weapon.dat", "0"}, s.Settings())
            Assert.Equal(Session.Fields(s.Original(s.LineOf(0)))(10), damage)
        End Using
    End Sub

    <Fact>
    Public Sub FirstStart_CancelEndsTheProgram()
        Using s As New Session(settings:=False)
            ' No folder is queued, so the only prompt yields nothing. The form must not be visible
            ' and no settings.ini may be written.
            s.Start(Sub(f) Assert.False(f.Visible))
            Assert.Equal({"folder"}, s.Shown)
            Assert.False(File.Exists(Path.Combine(s.Dir, "settings.ini")))
        End Using
    End Sub

    <Fact>
    Public Sub Start_WithoutLanguageFile_ShowsItsMessageAndEnds()
        Using s As New Session()
            File.Delete(Path.Combine(s.Dir, "language.txt"))
            s.Start(Sub(f) Assert.False(f.Visible))
            Assert.Equal({"The language.txt file doesn't exist. Please check that it is in the SA Ammunation Tool's directory!"}, s.Shown)
        End Using
    End Sub

    <Fact>
    Public Sub Start_StoredWeaponDatGone_AsksForTheFolder_SavesItAndEnds()
        Using s As New Session()
            Dim other = s.OtherGame()
            File.Delete(s.Weapons)
            s.Folders.Enqueue(other)
            s.Start(Sub(f) Assert.False(f.Visible))
            Assert.Equal({"folder"}, s.Shown)
            Assert.Equal({other & "\data\weapon.dat", "0"}, s.Settings())
        End Using
    End Sub

    <Fact>
    Public Sub Start_WeaponDatCutShort_ShowsMessage7()
        Using s As New Session()
            ' Only the first 100 lines are kept. The load must then report text 128 of language
            ' block 0 instead of failing some other way.
            File.WriteAllLines(s.Weapons, s.Original.Take(100))
            s.Start()
            Assert.Equal({s.Lang(0, 128)}, s.Shown)
        End Using
    End Sub

    <Fact>
    Public Sub Edit_GoesIntoTheWeaponShown_AndOnlyThere()
        Using s As New Session()
            s.Start(Sub(f)
                        Pick(f, "Node34")
                        f.TextBox8.Text = "99"
                        f.ComboBox1.SelectedItem = "AREA_EFFECT"
                        ' Weapon 35 is picked after the edits and before saving. The expected file
                        ' differs only in weapon 34, so the edits must be stored when leaving that
                        ' weapon and must not leak into the next one.
                        Pick(f, "Node35")
                        f.MentésToolStripMenuItem.PerformClick()
                    End Sub)
            Dim expected = s.Resaved()
            Dim edited = Session.Fields(expected(s.LineOf(34)))
            edited(2) = "AREA_EFFECT"
            edited(10) = "99"
            ' The line is rebuilt as "$ " followed by the tab-joined fields after field 0, only
            ' fields 2 and 10 are replaced, and every other line must match Resaved exactly.
            expected(s.LineOf(34)) = "$ " & String.Join(vbTab, edited.Skip(1))
            Assert.Equal(expected, File.ReadAllLines(s.Weapons))
        End Using
    End Sub

    ''' <summary>
    ''' Every weapon line's 25 fields and the 4 extra ones at weapons 0-5, 44, 46, 47 and 48, the
    ''' comment lines, the blank lines and the 32 trailing lines come back where they were read.
    ''' </summary>
    <Fact>
    Public Sub Save_RewritesWeaponDatFromMemory_AndSaysSo()
        Using s As New Session()
            s.Start(Sub(f)
                        ' The file is emptied after the load, so a matching result shows the save
                        ' writes everything from memory rather than patching the file on disk.
                        File.WriteAllText(s.Weapons, "")
                        f.MentésToolStripMenuItem.PerformClick()
                    End Sub)
            Assert.Equal({s.Lang(0, 123)}, s.Shown)
            Assert.Equal(s.Resaved(), File.ReadAllLines(s.Weapons))
        End Using
    End Sub

    <Fact>
    Public Sub BrowseGameFolder_TakesOneWithWeaponDat_RefusesOneWithout()
        Using s As New Session()
            Dim other = s.OtherGame()
            s.Folders.Enqueue(other)
            s.Folders.Enqueue(s.Dir)
            s.Start(Sub(f)
                        f.SABetallózásaToolStripMenuItem.PerformClick()
                        ' The second click offers a folder with no weapon.dat. It must be refused
                        ' with text 120, and the settings must keep the folder from the first
                        ' click.
                        f.SABetallózásaToolStripMenuItem.PerformClick()
                    End Sub)
            Assert.Equal({"folder", "folder", s.Lang(0, 120)}, s.Shown)
            Assert.Equal({other & "\data\weapon.dat", "0"}, s.Settings())
        End Using
    End Sub

    <Fact>
    Public Sub MakeBackup_CopiesWeaponDatBesideIt()
        Using s As New Session()
            s.Start(Sub(f) f.KészítéseToolStripMenuItem.PerformClick())
            Assert.Equal(File.ReadAllBytes(s.Weapons), File.ReadAllBytes(s.Backup))
        End Using
    End Sub

    <Fact>
    Public Sub RestoreLastBackup_WithoutOneSaysSo_WithOneCopiesItBack()
        Using s As New Session()
            s.Start(Sub(f)
                        ' With no backup yet, this click must leave weapon.dat as it was and show
                        ' text 126. With a backup present, the second click must show nothing and
                        ' copy the backup back.
                        f.VisszaállításaToolStripMenuItem.PerformClick()
                        Assert.Equal(s.Original, File.ReadAllLines(s.Weapons))
                        File.WriteAllText(s.Backup, "backup")
                        f.VisszaállításaToolStripMenuItem.PerformClick()
                    End Sub)
            Assert.Equal({s.Lang(0, 126)}, s.Shown)
            Assert.Equal("backup", File.ReadAllText(s.Weapons))
        End Using
    End Sub

    <Fact>
    Public Sub RestoreOriginal_WritesTheEmbeddedFileByteForByte()
        Using s As New Session()
            s.Start(Sub(f) f.EredetiFájlVisszaállításaToolStripMenuItem.PerformClick())
            Assert.Empty(s.Shown)
            ' Success means the bytes equal the embedded resource exactly and no message is shown.
            Assert.Equal(Global.SA_Ammunation_Tool.My.Resources.weapon, File.ReadAllBytes(s.Weapons))
        End Using
    End Sub

    <Fact>
    Public Sub Exit_EndsTheProgram()
        Using s As New Session()
            s.Start(Sub(f)
                        f.KilépésToolStripMenuItem.PerformClick()
                        ' The exit command must dispose the form, not merely hide it.
                        Assert.True(f.IsDisposed)
                    End Sub)
        End Using
    End Sub

    ''' <summary>
    ''' The first and last text of each part of the block show that every part is read from its
    ''' place.
    ''' </summary>
    <Fact>
    Public Sub SwitchLanguage_TakesEveryTextFromItsBlock_AndSavesTheIndex()
        Using s As New Session()
            Dim names As String() = Nothing, texts As String() = Nothing
            s.Start(Sub(f)
                        ' Only Available items are taken, so hidden language entries are left out.
                        ' The five names must be text 3 of blocks 0-4.
                        names = f.NyelvekToolStripMenuItem.DropDownItems.Cast(Of ToolStripItem).Where(Function(i) i.Available).Select(Function(i) i.Text).ToArray()
                        f.Egyébnyelv4ToolStripMenuItem.PerformClick()
                        texts = {f.Label1.Text, f.Label22.Text, f.GroupBox1.Text, f.GroupBox5.Text, f.TreeView1.Nodes(0).Text, f.TreeView1.Nodes(7).Nodes(4).Text,
                                 f.FájlToolStripMenuItem.Text, f.AProgramrólToolStripMenuItem.Text, f.FolderBrowserDialog1.Description}
                        ' This restore has no backup to copy, so its message must come in the new
                        ' language, as text 126 of block 3.
                        f.VisszaállításaToolStripMenuItem.PerformClick()
                    End Sub)
            Assert.Equal({0, 1, 2, 3, 4}.Select(Function(n) s.Lang(n, 3)), names)
            Assert.Equal({4, 25, 26, 30, 32, 99, 101, 112, 124}.Select(Function(i) s.Lang(3, i)), texts)
            Assert.Equal({s.Lang(3, 126)}, s.Shown)
            Assert.Equal({s.Game & "\data\weapon.dat", "3"}, s.Settings())
        End Using
    End Sub

    <Fact>
    Public Sub About_ShowsTheBlocksTexts_AndOKClosesIt()
        Using s As New Session()
            s.Start(Sub(f) f.AProgramrólToolStripMenuItem.PerformClick())
            ' The About texts are joined with "|" into one entry. The fourth text carries a fixed
            ' suffix after a space.
            Assert.Equal({String.Join("|", s.Lang(0, 112), s.Lang(0, 114), s.Lang(0, 115), s.Lang(0, 116) & " Dorvenex (author@mail.example)", s.Lang(0, 117), s.Lang(0, 118))}, s.Shown)
        End Using
    End Sub

End Class
