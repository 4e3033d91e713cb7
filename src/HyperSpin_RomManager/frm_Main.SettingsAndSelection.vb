' Wires the main form's menu items, game selection and save button to a settings store and a data
' set of games, ROM files, match scores and game-to-ROM links. Loading swaps in the store's data
' set, rebinds the grids and fills the path text boxes, and saving writes those boxes back. Moving
' to another game clears every ROM row's score and check mark, then copies in that game's scores
' and checks its linked ROMs. The save button rewrites the current game's links from the checked
' ROM rows and sums them up on the game row.
Imports Launcher

Namespace HyperSpin_RomManager
Partial Public Class frm_Main
    Inherits MKNetLib.frm_MKBaseform

#Region " Handle Special Control Changes "

    ''' <summary>
    ''' Each text box goes under its own key read from the packed string table, and LoadSettings
    ''' reads the same keys back, so the two key lists must stay in step.
    ''' </summary>
    Private Sub SaveSettings(ByVal sender As System.Object, _
                             ByVal e As System.EventArgs) _
                             Handles SaveMenuItem.Click
        ' store the path settings
        _settings.SetValue(StringTable.ReadPackedString(6768), _
                           MKNetLib.cls_MKTypeConverter.NZ(Me.XmlFileTextBox.Text, ""))

        _settings.SetValue(StringTable.ReadPackedString(6805), _
                           MKNetLib.cls_MKTypeConverter.NZ(Me.SourceDirectoryTextBox.Text, ""))

        _settings.SetValue(StringTable.ReadPackedString(6838), _
                           MKNetLib.cls_MKTypeConverter.NZ(Me.DestinationDirectoryTextBox.Text, ""))

        _settings.SetValue(StringTable.ReadPackedString(6881), _
                           MKNetLib.cls_MKTypeConverter.NZ(Me.RomFileExtensionsTextBox.Text, ""))

        _settings.SetValue(StringTable.ReadPackedString(6920), _
                           MKNetLib.cls_MKTypeConverter.NZ(Me.PreferredTextBox.Text, ""))

        ' The second argument is the same packed entry that LoadSettings passes as its second
        ' argument.
        _settings.Save(StringTable.ReadPackedString(6951), _
                       StringTable.ReadPackedString(6976), 0, _
                       StringTable.ReadPackedString(5477), "")
    End Sub

#End Region

#Region " Base Things "

    Private Sub LoadSettings(ByVal sender As System.Object, _
                             ByVal e As System.EventArgs) _
                             Handles LoadMenuItem.Click
        ' load the settings file
        If Not _settings.Load(StringTable.ReadPackedString(7015), _
                              StringTable.ReadPackedString(6976), 0, "", "") Then
            ' A failed load returns before rebinding, so the current data set and text box
            ' contents stay as they were.
            Exit Sub
        End If

        ' data binding
        RomDataSet = _settings.DS_Settings

        ' Both binding sources are pointed at the newly loaded data set, because the old one is no
        ' longer the one held in RomDataSet.
        Me.GameBindingSource.DataSource = RomDataSet
        Me.RomFilesBindingSource.DataSource = RomDataSet

        ' The boxes are filled from the same keys SaveSettings writes.
        XmlFileTextBox.Text = MKNetLib.cls_MKTypeConverter.NZ _
                           (Me._settings.GetValue(StringTable.ReadPackedString(6768)), "")
        SourceDirectoryTextBox.Text = MKNetLib.cls_MKTypeConverter.NZ _
                                (Me._settings.GetValue(StringTable.ReadPackedString(6805)), "")
        DestinationDirectoryTextBox.Text = MKNetLib.cls_MKTypeConverter.NZ _
                                      (Me._settings.GetValue(StringTable.ReadPackedString(6838)), "")
        RomFileExtensionsTextBox.Text = MKNetLib.cls_MKTypeConverter.NZ _
                               (Me._settings.GetValue(StringTable.ReadPackedString(6881)), "")
        PreferredTextBox.Text = MKNetLib.cls_MKTypeConverter.NZ _
                                 (Me._settings.GetValue(StringTable.ReadPackedString(6920)), "")
    End Sub

    Private Sub OnExitClick(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) _
                            Handles ExitMenuItem.Click
        ' Closing the form is the only action of the exit menu item.
        Me.Close()
    End Sub

#End Region

    Private Sub ShowCurrentGameMatches(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) _
                            Handles GameBindingSource.CurrentChanged
        ' The flag is raised for the whole rebuild and is cleared again on both exit paths, the
        ' early return included.
        _isUpdating = True

        ' reset the filter
        ChoiceBindingSource.Filter = ""
        FilterTextBox.Text = ""

        ' reset all rows
        For Each row In RomFilesTable.Rows
            ' The score and check columns are wiped on every ROM row first, so nothing from the
            ' previously shown game survives.
            If Not (MKNetLib.cls_MKTypeConverter.IsNullNothingOrEmpty(row(StringTable.ReadPackedString(3414)))) Then
                row(StringTable.ReadPackedString(3414)) = ""
            End If

            If (MKNetLib.cls_MKTypeConverter.NZ(Of Boolean)(row(StringTable.ReadPackedString(3433)), True)) Then
                ' uncheck the checked ones
                row(StringTable.ReadPackedString(3433)) = False
            End If
        Next

        ' With no current game the rows stay cleared and nothing is marked.
        If IsNothing(GameBindingSource.Current) Then
            _isUpdating = False
            Exit Sub
        End If

        ' copy the matches to the rows
        Dim selectedIndex As Integer = GameBindingSource.Current(StringTable.ReadPackedString(2941))
        ' The filter expression is a packed prefix with the game's index appended; it picks this
        ' game's match score rows.
        Dim listToCheck() As DataRow =
            MatchScoresTable.Select(StringTable.ReadPackedString(6732) & selectedIndex.ToString)

        For Each row In listToCheck
            ' Each score row is matched to a ROM row by its ROM index, with 0 used when that value
            ' is empty. Only the first matching ROM row gets the score, and a score whose ROM is
            ' not found is skipped.
            Dim matchedRomRows() As DataRow =
                RomFilesTable.Select(StringTable.ReadPackedString(6569) & MKNetLib.cls_MKTypeConverter.NZ(Of Integer) _
                                 (row(StringTable.ReadPackedString(3308)), 0))
            If matchedRomRows.Length > 0 Then
                matchedRomRows(0)(StringTable.ReadPackedString(3414)) = row(StringTable.ReadPackedString(3544))
            End If
        Next

        ' check the assigned ones
        Dim listToSelect() As DataRow =
            SelectedTable.Select(StringTable.ReadPackedString(6732) & selectedIndex)

        ' ROMs linked to this game in SelectedTable are checked again, so the saved selection
        ' shows on the grid.
        For Each row In listToSelect
            Dim romIndex As Integer = row(StringTable.ReadPackedString(3308))
            Dim romRows() As DataRow =
                RomFilesTable.Select(StringTable.ReadPackedString(6569) & romIndex)
            If romRows.Length > 0 Then
                romRows(0)(StringTable.ReadPackedString(3433)) = True
            End If
        Next

        ' When the grid is sorted by ChoiceMatchGridColumn, the edge row is picked by sort order. Descending
        ' goes to the first row and ascending goes to the last.
        If Not (IsNothing(ChoiceDataGridView.SortedColumn)) AndAlso ChoiceDataGridView.SortedColumn Is ChoiceMatchGridColumn Then
            ' move to the edge of the sorted list
            If (ChoiceDataGridView.SortOrder =
                Windows.Forms.SortOrder.Descending) Then
                ChoiceBindingSource.MoveFirst()

            ElseIf (ChoiceDataGridView.SortOrder =
                    Windows.Forms.SortOrder.Ascending) Then
                ChoiceBindingSource.MoveLast()
            End If
        Else
            ' With no sort on the match column, auto-scroll looks for the highest whole-number
            ' score and moves to that row.
            If (AutoScrollBestMatchCheckBox.Checked) Then
                Dim maxid As Integer = 0
                Dim matchValue As Integer = 0

                ' Rows whose score is empty are skipped, and maxid stays 0 when no row has a
                ' score.
                For Each row As DataRow In RomDataSet.Tables(StringTable.ReadPackedString(3283)).Rows
                    If (MKNetLib.cls_MKTypeConverter.IsNullNothingOrEmpty(row(StringTable.ReadPackedString(3414))) = False) Then
                        matchValue = Convert.ToInt32(row(StringTable.ReadPackedString(3414)))

                        ' is the current id higher
                        If (matchValue > maxid) Then maxid = matchValue
                    End If
                Next

                ' move to
                If (maxid > 0) Then
                    ' The row is looked up by the highest score formatted as text. Any exception
                    ' from the lookup is swallowed, and the position is left unchanged.
                    Try
                        ' the last added maybe
                        ChoiceBindingSource.Position =
                            ChoiceBindingSource.Find(StringTable.ReadPackedString(3414), _
                                                     maxid.ToString(StringTable.ReadPackedString(6517)))

                    Catch ex As Exception

                    End Try
                End If
            End If
        End If

        ' Set back to False here, after the reset and re-marking above.
        _isUpdating = False

    End Sub

    ''' <summary>
    ''' Checked ROM rows replace the current game's links, but only when no two of them share a file
    ''' extension.
    ''' </summary>
    Private Sub SaveSelectedRoms(ByVal sender As System.Object, _
                                    ByVal e As System.EventArgs) _
                                    Handles SaveButton.Click

        ' check if the types are all the same
        Dim selectedRoms() As DataRow =
            RomFilesTable.Select(StringTable.ReadPackedString(7040))

        Dim hasRepeatedType As Boolean = False
        Dim fileTypeList As New ArrayList
        Dim thisType As String = ""

        ' The first repeated extension stops the scan, and thisType keeps it for the message. For
        ' example, "a.zip" and "b.zip" stop the loop at the second file with thisType ".zip".
        For Each row In selectedRoms
            thisType = System.IO.Path.GetExtension(row(StringTable.ReadPackedString(3331)))

            If (fileTypeList.Contains(thisType) = True) Then
                hasRepeatedType = True
                Exit For
            Else
                fileTypeList.Add(thisType)
            End If
        Next

        If (hasRepeatedType = True) Then
            ' When the form itself is the sender, a repeated extension ends the save without a
            ' message.
            If sender Is Me Then Exit Sub

            ' The message joins the repeated extension with the game name stripped of its own
            ' extension.
            MsgBox(
                    StringTable.ReadPackedString(7069) & thisType &
                    StringTable.ReadPackedString(7203) &
                    System.IO.Path.GetFileNameWithoutExtension(GameNameTextBox.Text) &
                    thisType &
                    StringTable.ReadPackedString(7272),
                    MsgBoxStyle.Exclamation,
                    StringTable.ReadPackedString(7277))

            Exit Sub
        End If

        ' Without a current game there is nothing to link the ROMs to.
        If IsNothing(GameBindingSource.Current) Then
            Exit Sub
        End If

        ' apply
        For Each row As DataRow In _
            SelectedTable.Select(
                StringTable.ReadPackedString(6732) &
                GameBindingSource.Current(StringTable.ReadPackedString(2941)))

            row.Delete()
        Next

        ' replace
        For Each row In selectedRoms
            ' Each link row pairs the current game's index with the ROM's index.
            Dim linkRow As DataRow =
                SelectedTable.NewRow()
            linkRow(StringTable.ReadPackedString(2941)) = GameBindingSource.Current(StringTable.ReadPackedString(2941))
            linkRow(StringTable.ReadPackedString(3308)) = row(StringTable.ReadPackedString(3308))

            SelectedTable.Rows.Add(linkRow)
        Next

        ' No ROM clears both summary columns, and one ROM copies its name and score.
        If (selectedRoms.Length = 0) Then
            GameBindingSource.Current(StringTable.ReadPackedString(3029)) = System.DBNull.Value
            GameBindingSource.Current(StringTable.ReadPackedString(3272)) = System.DBNull.Value
        ElseIf (selectedRoms.Length = 1) Then
            GameBindingSource.Current(StringTable.ReadPackedString(3029)) = selectedRoms(0)(StringTable.ReadPackedString(3331))
            GameBindingSource.Current(StringTable.ReadPackedString(3272)) = selectedRoms(0)(StringTable.ReadPackedString(3414))
        Else
            ' Several ROMs show their count as text, and the score column gets the average of each
            ' score's first two characters.
            GameBindingSource.Current(StringTable.ReadPackedString(3029)) =
                StringTable.ReadPackedString(7298) & selectedRoms.Length.ToString &
                StringTable.ReadPackedString(7303)

            Try
                Dim average As Integer = 0

                For Each row In selectedRoms
                    ' For example, scores whose text starts with "85" and "92" sum to 177, and the
                    ' integer division below gives 88.
                    average = average + Convert.ToInt32(row(StringTable.ReadPackedString(3414)).ToString().Substring(0, 2))
                Next

                average \= selectedRoms.Length

                GameBindingSource.Current(StringTable.ReadPackedString(3272)) =
                    average.ToString(StringTable.ReadPackedString(6517))

            Catch ex As Exception
                ' A score shorter than two characters or not numeric lands here, and the score
                ' column is cleared.
                GameBindingSource.Current(StringTable.ReadPackedString(3272)) = System.DBNull.Value
            End Try
        End If

        ' EndEdit commits the changes made through GameBindingSource.Current to the underlying
        ' game row.
        GameBindingSource.EndEdit()
    End Sub

End Class
End Namespace
