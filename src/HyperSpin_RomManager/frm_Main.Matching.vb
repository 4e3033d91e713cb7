' Matches each game description in a MAME .dat file to a file or folder in a frontend directory,
' and records the best match for each game. The click handler first loads the .dat XML into the
' dataset. It then collects either the files under the source directory (optionally one search per
' comma-separated name) or its direct subdirectories, and adds one RomFilesTable row per new path.
' Next it fuzzy-matches every game against the collected names and stores one score row per usable
' candidate. Without "only best match" each game is assigned at once. With it, two further passes
' first keep one game per ROM and then assign per game.
Imports System.IO

Imports MKNetLib


Namespace HyperSpin_RomManager
Partial Public NotInheritable Class frm_Main
	Inherits MKNetLib.frm_MKBaseform


    ''' <summary>
    ''' Rebuilds all match data from scratch on each click. Every phase shows its own progress
    ''' dialog, sized to the rows or items that phase walks.
    ''' </summary>
    Private Sub MatchRomsClick(ByVal sender As Object, ByVal e As EventArgs) Handles ScanButton.Click
        Me._isUpdating = True
        ' Clearing first means a failed path check leaves an empty dataset, not rows from the
        ' previous run.
        Me.RomDataSet.Clear()
        If (Not System.IO.File.Exists(Me.XmlFileTextBox.Text)) Then
            MsgBox("Das angegebene MAME .dat File existiert nicht!", MsgBoxStyle.Exclamation, "Daten ungültig")
            Return
        End If
        If (Not System.IO.Directory.Exists(Me.SourceDirectoryTextBox.Text)) Then
            MsgBox("Das angegebene Frontend Verzeichnis !", MsgBoxStyle.Exclamation, "Daten ungültig")
            Return
        End If
        Try
            Dim readerSettings As New System.Xml.XmlReaderSettings()
            ' DTD parsing is allowed so .dat files that start with a DOCTYPE still load. With no
            ' XmlResolver, external DTDs and entities are not fetched.
            readerSettings.DtdProcessing = System.Xml.DtdProcessing.Parse
            readerSettings.XmlResolver = Nothing
            Using reader As System.Xml.XmlReader = System.Xml.XmlReader.Create(Me.XmlFileTextBox.Text, readerSettings)
                Me.RomDataSet.ReadXml(reader)
            End Using
        Catch ex As Exception
            ' Clearing again drops any rows that were read before the exception, so no half-loaded
            ' data is matched.
            Me.RomDataSet.Clear()
            MsgBox("Beim einlesen, vom .dat File, ist ein Fehler aufgetreten!" & ex.Message, MsgBoxStyle.Exclamation, "Daten ungültig")
            Return
        End Try
        ' The list holds FileInfo items or DirectoryInfo items depending on the checkbox. The
        ' loops below cast by the same checkbox, so both branches must agree on the mode.
        Dim foundItems As New ArrayList
        If (Not Me.DirectoryModeCheckBox.Checked) Then
            ' FileSystemObjects auflisten
            If (MKNetLib.cls_MKTypeConverter.IsNullNothingOrEmpty(Me.RomFileExtensionsTextBox.Text)) Then
                ' Alle Dateien durchsuchen
                Dim fileSearch As New cls_MKFileSearch(New DirectoryInfo(Me.SourceDirectoryTextBox.Text), "Nach Dateien suchen", "Sucht alle Dateien nach Named Promise Namen! In allen Unterverzeichnissen.")
                fileSearch.Search(New DirectoryInfo(Me.SourceDirectoryTextBox.Text), "Sucht alle Dateien nach Named Promise Namen! In allen Unterverzeichnissen.", Nothing)
                foundItems.AddRange(fileSearch.Files)
            Else
                ' Dateien in Dateinames liste Suchen und einfügen
                ' Names are not trimmed, so a space after a comma stays part of the searched name.
                Dim fileNames() As String = Me.RomFileExtensionsTextBox.Text.Split(","c)

                ' Each name gets its own search and its results are appended. A file found by two
                ' names therefore appears twice here, but the Find check below adds its row only
                ' once.
                For Each fileName As String In fileNames
                    Dim fileSearch As New cls_MKFileSearch(New DirectoryInfo(Me.SourceDirectoryTextBox.Text), "Nach Dateien suchen", "Sucht alle Dateien nach Named Promise Namen! In allen Unterverzeichnissen.")
                    fileSearch.Search(New DirectoryInfo(Me.SourceDirectoryTextBox.Text), "Sucht alle namen:" & fileName, Nothing)
                    foundItems.AddRange(fileSearch.Files)
                Next
            End If
        Else
            ' Verzeichnisse als mögliche Einträge abfragen
            Dim baseDirectory As New System.IO.DirectoryInfo(Me.SourceDirectoryTextBox.Text)
            ' Only the first level of folders is taken; nested folders are not listed.
            For Each subDirectory As DirectoryInfo In baseDirectory.GetDirectories
                foundItems.Add(subDirectory)
            Next
        End If
        Dim progress As New cls_MKBaseform_Progress_Helper(400, 60, ProgressBarStyle.Blocks, False, "Lade Vorhandene Dateien...", 0, foundItems.Count, False)
        progress.Start()
        If (Not Me.DirectoryModeCheckBox.Checked) Then
            For Each foundFile As FileInfo In foundItems
                progress.IncreaseCurrentValue(1)
                ' Find returns -1 when no row in the binding source's view has this path, which
                ' keeps GlobalHSPath unique.
                If (RomFilesBindingSource.Find("GlobalHSPath", foundFile.FullName) = -1) Then
                    Dim newRow As DataRow = Me.RomFilesTable.NewRow()
                    newRow("GlobalHSPath") = foundFile.FullName
                    ' Descr keeps the extension and HSAlterPath drops it. For example,
                    ' "C:\roms\pacman.zip" gives "pacman.zip" and "pacman", and only HSAlterPath
                    ' is fuzzy-matched later.
                    newRow("Descr") = System.IO.Path.GetFileName(foundFile.Name)
                    newRow("HSAlterPath") = System.IO.Path.GetFileNameWithoutExtension(foundFile.FullName)
                    Me.RomFilesTable.Rows.Add(newRow)
                End If
            Next
        Else
            For Each foundDirectory As DirectoryInfo In foundItems
                progress.IncreaseCurrentValue(1)
                If (RomFilesBindingSource.Find("GlobalHSPath", foundDirectory.FullName) = -1) Then
                    Dim newRow As DataRow = Me.RomFilesTable.NewRow()
                    newRow("GlobalHSPath") = foundDirectory.FullName
                    newRow("Descr") = foundDirectory.Name
                    newRow("HSAlterPath") = foundDirectory.Name
                    Me.RomFilesTable.Rows.Add(newRow)
                End If
            Next
        End If
        progress.Close()

        progress = New cls_MKBaseform_Progress_Helper(400, 60, ProgressBarStyle.Blocks, False, "Suche Texturen in Datei Liste", 0, Me.GameTable.Rows.Count, False)
        progress.Start()

        ' Empty text splits into a single empty string; empty words are skipped below, so an
        ' empty bonus list gives no bonus. Words are trimmed, so "a, b" also finds "b".
        Dim bonusWords() As String = Me.PreferredTextBox.Text.Split(","c)
        Dim bonusValue As Integer = Convert.ToInt32(Me.PreferBonusSpinBox.Value)
        ' Liste von allen Dateinamen aufbauen
        Dim romNames() As String = (From row As DataRow In Me.RomFilesTable.Rows Select CStr(row.Item("HSAlterPath"))).ToArray
        Dim romNameList As New List(Of String)
        romNameList.AddRange(romNames)

        For Each gameRow As DataRow In Me.GameTable.Rows
            progress.LabelText = "Suche Texturen von: " & gameRow.Item("Description")
            progress.IncreaseCurrentValue(1)

            ' The description is lowercased, but the candidate names are not. The bonus check uses
            ' case-sensitive Contains with a lowercased word, so it only hits lowercase text in
            ' the candidate.
            Dim gameName As String = gameRow.Item("Description").ToString.ToLower

            Dim candidates As List(Of String) = cls_MKStringSupport.FuzzySearch.Search(gameName, romNameList, 0.3)

            ' A bestRomId of 0 stands for "no match", so a real PlatformID of 0 could never be
            ' picked here.
            Dim bestRomId As Integer = 0
            Dim bestRomName As String = ""
            Dim bestSimilarity As Double = 0.0
            Dim bestAccuracy As String = ""

            For Each candidate As String In candidates

                Dim distance As Integer = cls_MKStringSupport.FuzzySearch.LevenshteinDistance(gameName, candidate)
                Dim maxLength As Integer = Math.Max(gameName.Length, candidate.Length)
                ' Similarity is one minus the edit distance over the longer length. "pacman"
                ' against "pac-man" has distance 1 and length 7, giving 0.857 and an accuracy of
                ' 86. With bonus word "man" and a bonus of 10 that becomes 96, and several hits
                ' are capped at 100.
                Dim similarity As Double = 1 - (distance / maxLength)
                Dim accuracy As Integer = CInt((similarity * 100))
                For Each bonusWord As String In bonusWords
                    If bonusWord.Trim <> "" AndAlso candidate.Contains(bonusWord.Trim.ToLower) Then
                        accuracy = Math.Min(accuracy + bonusValue, 100)
                    End If
                Next

                ' The candidate has quotes and brackets stripped so the filter expression parses.
                ' Only the first matching ROM row is used.
                Dim matchingRoms() As DataRow = Me.RomFilesTable.Select("HSAlterPath = '" & candidate.Replace("'", "").Replace("[", "(").Replace("]", ")").Replace("(", "").Replace(")", "").Replace("[", "") & "'")
                If matchingRoms.Length > 0 Then
                    Dim matchRow As DataRow = Me.MatchScoresTable.NewRow()
                    matchRow("PlatformID") = matchingRoms(0).Item("PlatformID")
                    matchRow("ThreadID") = gameRow.Item("ThreadID")
                    ' The score is stored as four-digit text, so 86 becomes "0086". The later
                    ' passes read it back with Convert.ToInt32.
                    matchRow("Path") = accuracy.ToString("0000")
                    matchRow("isOkay") = False
                    Me.MatchScoresTable.Rows.Add(matchRow)
                    ' The immediate pick compares raw similarity, so the bonus changes the stored
                    ' scores but not this choice. On a tie the earlier candidate stays.
                    If similarity > bestSimilarity Then
                        bestRomId = matchingRoms(0).Item("PlatformID")
                        bestRomName = matchingRoms(0).Item("Descr")
                        bestSimilarity = similarity
                        bestAccuracy = accuracy.ToString("0000")
                    End If
                End If
            Next

            ' With only the best match kept, assignment waits for the second pass below. Otherwise a
            ' game with no candidate keeps its previous ROM columns.
            If Me.OnlyKeepBestMatchCheckBox.Checked OrElse bestRomId = 0 Then
                Continue For
            End If

            ' The link row in SelectedTable ties the game's ThreadID to the chosen PlatformID.
            ' ExePath and IsDef on the game row show the chosen name and score.
            Dim fileRow As DataRow = Me.SelectedTable.NewRow()
            fileRow("ThreadID") = gameRow.Item("ThreadID")
            fileRow("PlatformID") = bestRomId
            Me.SelectedTable.Rows.Add(fileRow)
            gameRow.Item("ExePath") = bestRomName
            gameRow.Item("IsDef") = bestAccuracy
        Next
        progress.Close()

        ' In this mode each ROM is given to at most one game: the one that scored it highest. Each
        ' game then takes its best remaining score.
        If (Me.OnlyKeepBestMatchCheckBox.Checked) Then
            progress = New cls_MKBaseform_Progress_Helper(400, 60, ProgressBarStyle.Blocks, False, "Entferne nicht gefundene Texturen!", 0, Me.RomFilesTable.Rows.Count, False)
            progress.Start()
            For Each romRow As DataRow In Me.RomFilesTable.Rows
                progress.IncreaseCurrentValue(1)
                ' A null PlatformID is read as 0 for the filter.
                Dim scoreRows() As DataRow = Me.RomDataSet.Tables("tbl_Roms").Select("PlatformID = " & MKNetLib.cls_MKTypeConverter.NZ(Of Integer)(romRow.Item("PlatformID"), 0))
                Dim bestGameId As Integer = 0
                Dim bestValue As Integer = 0
                For Each scoreRow As DataRow In scoreRows
                    If (MKNetLib.cls_MKTypeConverter.IsNullNothingOrEmpty(scoreRow.Item("Path"))) Then
                        Continue For
                    End If
                    Dim currentValue As Integer = Convert.ToInt32(scoreRow.Item("Path"))
                    ' Strict greater-than keeps the first row on equal scores, and it skips scores
                    ' of 0.
                    If (currentValue <= bestValue) Then
                        Continue For
                    End If
                    bestValue = currentValue
                    bestGameId = CInt(scoreRow.Item("ThreadID"))
                Next
                ' A ROM without any positive score keeps all its rows.
                If bestValue <= 0 Then
                    Continue For
                End If
                ' Every score row for this ROM except the one for the winning game is deleted.
                ' Rows are only marked deleted until the changes are accepted.
                scoreRows = Me.RomDataSet.Tables("tbl_Roms").Select("PlatformID = " & MKNetLib.cls_MKTypeConverter.NZ(Of Integer)(romRow.Item("PlatformID"), 0) & " AND ThreadID <> " & bestGameId)
                For Each obsoleteRow As DataRow In scoreRows
                    obsoleteRow.Delete()
                Next
            Next
            progress.Close()

            progress = New cls_MKBaseform_Progress_Helper(400, 60, ProgressBarStyle.Blocks, False, "Schreibe Bild Pfade der gefunden Texturen!", 0, Me.GameTable.Rows.Count, False)
            progress.Start()
            For Each gameRow As DataRow In Me.GameTable.Rows
                Dim bestRomId As Integer = 0
                Dim bestValue As Integer = 0
                Dim bestAccuracy As String = ""
                Dim bestRomName As String = ""
                ' Walks this game's score rows and keeps the highest positive score, along with
                ' its PlatformID and the matching ROM's Descr.
                For Each matchRow As DataRow In Me.MatchScoresTable.Select("ThreadID = " & gameRow.Item("ThreadID"))
                    If (MKNetLib.cls_MKTypeConverter.IsNullNothingOrEmpty(matchRow.Item("Path"))) Then
                        Continue For
                    End If
                    Dim currentValue As Integer = Convert.ToInt32(matchRow.Item("Path"))
                    If (currentValue <= bestValue) Then
                        Continue For
                    End If
                    bestValue = currentValue
                    bestRomId = CInt(matchRow.Item("PlatformID"))
                    bestAccuracy = matchRow.Item("Path")
                    Dim romRows() As DataRow = Me.RomFilesTable.Select("PlatformID = " & matchRow.Item("PlatformID"))
                    If (romRows.Length = 0) Then
                        Continue For
                    End If
                    bestRomName = romRows(0).Item("Descr")
                Next
                ' Games whose scores were all removed or zero get no link row and keep their
                ' previous ExePath and IsDef.
                If bestRomId <> 0 Then
                    Dim newRow As DataRow = Me.SelectedTable.NewRow()
                    newRow("ThreadID") = gameRow.Item("ThreadID")
                    newRow("PlatformID") = bestRomId
                    Me.SelectedTable.Rows.Add(newRow)
                    gameRow.Item("ExePath") = bestRomName
                    gameRow.Item("IsDef") = bestAccuracy
                End If
            Next
            progress.Close()
        End If

        ' Refreshes the match view for the current game while the update flag is still raised, and
        ' lowers the flag afterwards.
        Me.ShowCurrentGameMatches(Me.GameBindingSource, New System.EventArgs())
        Me._isUpdating = False
    End Sub

End Class
End Namespace
