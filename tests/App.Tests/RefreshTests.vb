' Refresh reads and writes its columns under the names the form's data set gives them.
Public Class RefreshTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets its own folder under the temp path, named by a new GUID, so no test sees
    ''' another's files; Dispose deletes it.
    ''' </summary>
    Private ReadOnly _root As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())
    Private ReadOnly _form As New frm_Main()

    Public Sub New()
        Directory.CreateDirectory(Path.Combine(_root, "roms"))
        ' The three games are chosen so that pacmanjr contains the name pacman and competes with
        ' that game for the same ROM.
        File.WriteAllText(Path.Combine(_root, "games.xml"),
            "<NewDataSet><tbl_Threads Description=""pacman"" /><tbl_Threads Description=""galaga"" /><tbl_Threads Description=""pacmanjr"" /></NewDataSet>")
        _form.XmlFileTextBox.Text = Path.Combine(_root, "games.xml")
        _form.SourceDirectoryTextBox.Text = Path.Combine(_root, "roms")
        _form.Show()
    End Sub

    Private Function Game(name As String) As DataRow
        ' The name is put between single quotes in the filter, so it must not contain one; index 0
        ' throws if no game has that Description.
        Return _form.GameTable.Select("Description = '" & name & "'")(0)
    End Function

    Private Function RomRow(fileName As String) As DataRow
        Return _form.RomFilesTable.Select("Descr = '" & fileName & "'")(0)
    End Function

    Private Sub ClickRefresh()
        ' The click ends where ShowCurrentGameMatches reads the first hidden string, after the matches are written.
        Assert.Throws(Of NotSupportedException)(Sub() _form.ScanButton.PerformClick())
    End Sub

    <Fact>
    Public Sub FilesModeMatchesEachGameToItsFileAndKeepsOnlyTheBestMatchOfEachRom()
        Dim roms As String = _form.SourceDirectoryTextBox.Text
        Directory.CreateDirectory(Path.Combine(roms, "sub"))
        File.WriteAllText(Path.Combine(roms, "pacman.zip"), "")
        File.WriteAllText(Path.Combine(roms, "sub", "galaga.7z"), "")
        ' galaga.7z sits in a subfolder, so the check that it is matched shows that files mode
        ' also searches below the top folder.
        File.WriteAllText(Path.Combine(roms, "readme.txt"), "")

        ClickRefresh()

        Assert.Equal(3, _form.RomFilesTable.Rows.Count)
        For Each pair In {({"pacman", "pacman.zip"}), ({"galaga", "galaga.7z"})}
            Dim row As DataRow = Game(pair(0))
            ' ExePath holds only the matched file name, without its folder, and IsDef holds the
            ' accuracy as four digits: 0100 for an exact name.
            Assert.Equal(pair(1), row("ExePath"))
            Assert.Equal("0100", row("IsDef"))
            ' A link row in SelectedTable ties the game's ThreadID to the ROM's PlatformID, and
            ' each matched game must have exactly one.
            Dim links() As DataRow = _form.SelectedTable.Select("ThreadID = " & row("ThreadID"))
            Assert.Equal(RomRow(pair(1))("PlatformID"), Assert.Single(links)("PlatformID"))
        Next
        ' pacmanjr also matched pacman.zip (accuracy 75); that ROM keeps only its best match, so
        ' pacmanjr is left without a ROM.
        Assert.Single(_form.MatchScoresTable.Select("PlatformID = " & RomRow("pacman.zip")("PlatformID")))
        Assert.True(IsDBNull(Game("pacmanjr")("ExePath")))
        Assert.Empty(_form.SelectedTable.Select("ThreadID = " & Game("pacmanjr")("ThreadID")))
    End Sub

    <Fact>
    Public Sub DirectoryModeMatchesEachGameToTheFolderOfItsName()
        Dim roms As String = _form.SourceDirectoryTextBox.Text
        Directory.CreateDirectory(Path.Combine(roms, "pacman", "nested"))
        Directory.CreateDirectory(Path.Combine(roms, "galaga"))
        File.WriteAllText(Path.Combine(roms, "readme.txt"), "")
        ' In directory mode only the folders directly under the ROM folder become rows, so
        ' readme.txt and pacman\nested add none.
        _form.DirectoryModeCheckBox.Checked = True
        _form.OnlyKeepBestMatchCheckBox.Checked = False

        ClickRefresh()

        Assert.Equal(2, _form.RomFilesTable.Rows.Count)
        ' The ROM row's GlobalHSPath keeps the folder's full path, while the game's ExePath gets
        ' only the folder's name.
        Assert.Equal(Path.Combine(roms, "pacman"), RomRow("pacman")("GlobalHSPath"))
        Assert.Equal("pacman", Game("pacman")("ExePath"))
        Assert.Equal("galaga", Game("galaga")("ExePath"))
        ' Without the only-keep-best-match pass, pacmanjr keeps its own best match, the pacman folder.
        Assert.Equal("pacman", Game("pacmanjr")("ExePath"))
        ' With the same four-digit padding, the 75 accuracy is stored as 0075.
        Assert.Equal("0075", Game("pacmanjr")("IsDef"))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The form is disposed first, and the test folder is then deleted with everything in it.
        _form.Dispose()
        Directory.Delete(_root, True)
    End Sub
End Class
