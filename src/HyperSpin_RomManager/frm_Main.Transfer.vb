' Event handlers for the main form: copying or moving the selected ROM files and folders into a
' destination folder, the about dialog, filtering the choice list, clearing selections,
' auto-saving on row changes, and collapsing the preview panel. StartTransfer and HandleRowChanged
' share the _isUpdating flag, so rows changed during a transfer do not each start a save.
' TogglePreviewGroup keeps _expandedPreviewHeight between collapsing and expanding, so an expanded
' panel gets back its last height. The transfer writes its log into the destination folder, and
' its progress bar counts games rather than files.
Imports System.IO
Imports MKNetLib.cls_MKFileSupport
Imports Launcher

Namespace HyperSpin_RomManager
Partial Public Class frm_Main
    Inherits MKNetLib.frm_MKBaseform

    ''' <summary>
    ''' For each game row, this finds its entries in SelectedTable by game id, then each entry's row
    ''' in RomFilesTable, then copies or moves that row's source to a target under the ROM root. A
    ''' source that is an existing file is handled by the first branch, an existing folder by the
    ''' second, and anything else is only logged. askResult lasts for the whole run: None means ask
    ''' on every existing target, and a remembered Yes or No answers all later conflicts, for both
    ''' files and folders.
    ''' </summary>
    Private Sub StartTransfer(sender As System.Object, e As System.EventArgs) Handles RunButton.Click
        ' Set first so RomFilesTable row changes made during the transfer do not start
        ' HandleRowChanged's auto save; every exit below must clear it again.
        _isUpdating = True
        If Not Directory.Exists(DestinationDirectoryTextBox.Text) Then
            MsgBox(StringTable.ReadPackedString(7332), MsgBoxStyle.Exclamation, StringTable.ReadPackedString(7407))
            _isUpdating = False
            Exit Sub
        End If

        ' The user must answer Yes before anything is logged or changed; any other answer clears
        ' the flag and leaves.
        Dim res = MsgBox(StringTable.ReadPackedString(7418) & IIf(MoveCheckBox.Checked, StringTable.ReadPackedString(7447), StringTable.ReadPackedString(7456)) & StringTable.ReadPackedString(7465), _
                         MsgBoxStyle.YesNo Or MsgBoxStyle.Question, StringTable.ReadPackedString(7484))
        If res <> vbYes Then
            _isUpdating = False
            Exit Sub
        End If

        LogFileName = DestinationDirectoryTextBox.Text & StringTable.ReadPackedString(7491)
        AppendLog(StringTable.ReadPackedString(7550) & IIf(MoveCheckBox.Checked, StringTable.ReadPackedString(7575), StringTable.ReadPackedString(7584)) & StringTable.ReadPackedString(7593), True, True, "")
        ' The bar runs from 0 to the number of games, with one step per game, not per file.
        Dim procBar As New MKNetLib.cls_MKBaseform_Progress_Helper(400, 60, ProgressBarStyle.Blocks, False, IIf(Me.MoveCheckBox.Checked, StringTable.ReadPackedString(7612), StringTable.ReadPackedString(7625)) & StringTable.ReadPackedString(7640), 0, GameTable.Rows.Count, False)
        procBar.Start()
        Dim romRootDir = DestinationDirectoryTextBox.Text & StringTable.ReadPackedString(7701)
        Dim askResult As DialogResult = DialogResult.None
        For Each gameRow As DataRow In GameTable.Rows
            ' Advanced before any skip, so skipped games still count.
            procBar.IncreaseCurrentValue(1)
            ' The row values are assigned to typed variables, so gameId must convert to Integer.
            Dim gameName As String = gameRow(StringTable.ReadPackedString(2961)), gameId As Integer = gameRow(StringTable.ReadPackedString(2941))
            Dim dbEntry = SelectedTable.Select(StringTable.ReadPackedString(6732) & gameId.ToString)
            ' A game with no selected entries is logged, and its name is logged again with a path
            ' built under the ROM root as the last argument.
            If dbEntry.Length = 0 Then
                AppendLog(StringTable.ReadPackedString(7704) & gameName, True, True, "")
                AppendLog(gameName, False, True, romRootDir & StringTable.ReadPackedString(7731))
                Continue For
            End If
            AppendLog(IIf(Me.MoveCheckBox.Checked, StringTable.ReadPackedString(7804), StringTable.ReadPackedString(7819)) & dbEntry.Length.ToString & StringTable.ReadPackedString(7836) & gameName, True, True, "")
            ' Every Continue For inside this loop moves on to the next entry of the same game, not
            ' to the next game.
            For Each dbelement In dbEntry
                Dim dbRomData = RomFilesTable.Select(StringTable.ReadPackedString(6569) & dbelement(StringTable.ReadPackedString(3308)).ToString)
                ' The Integer length is used as a condition, so zero matching rows means nothing
                ' is done or logged for this entry.
                If dbRomData.Length Then
                    If File.Exists(dbRomData(0)(StringTable.ReadPackedString(3397))) Then
                        ' Target name is the game name plus the source's extension, e.g. game
                        ' "pacman" with source "game.zip" gives "pacman.zip".
                        Dim target As String = gameName & System.IO.Path.GetExtension(dbRomData(0)(StringTable.ReadPackedString(3331)))
                        AppendLog(StringTable.ReadPackedString(7875) & dbRomData(0)(StringTable.ReadPackedString(3331)) & StringTable.ReadPackedString(7880) & target, True, False, "")
                        Dim dbsource As String = dbRomData(0)(StringTable.ReadPackedString(3397))
                        If Not File.Exists(dbsource) Then
                            AppendLog(StringTable.ReadPackedString(7889), True, True, "")
                            Continue For
                        End If
                        If File.Exists(romRootDir & target) Then
                            ' A remembered No skips every later conflict without asking.
                            If askResult = DialogResult.No Then
                                AppendLog(StringTable.ReadPackedString(7960), True, True, "")
                                Continue For
                            End If
                            If askResult = DialogResult.None Then
                                Dim Frm As New frm_FileOperation(StringTable.ReadPackedString(8035) & target & StringTable.ReadPackedString(8054), StringTable.ReadPackedString(8143))
                                Dim res1 = Frm.ShowDialog
                                ' Only a Yes or No with Remember set is kept. Any other result,
                                ' such as closing the dialog, still skips this file but asks again
                                ' next time.
                                If (res1 = DialogResult.Yes Or res1 = DialogResult.No) And Frm.Remember = True Then
                                    askResult = res1
                                End If
                                If res1 <> DialogResult.Yes Then
                                    AppendLog(StringTable.ReadPackedString(7960), True, True, "")
                                    Continue For
                                End If
                            End If
                            AppendLog(StringTable.ReadPackedString(8166), True, False, "")
                        End If
                        Try
                            If Me.MoveCheckBox.Checked Then
                                ' Overwrite is True: an existing target was either confirmed
                                ' above or skipped before this point.
                                My.Computer.FileSystem.MoveFile(dbsource, romRootDir & target, True)
                            Else
                                System.IO.File.Copy(dbsource, romRootDir & target, True)
                            End If
                            ' A failed move or copy is logged with the exception message, and the
                            ' run goes on with the next entry.
                            AppendLog(StringTable.ReadPackedString(8249), False, True, "")
                        Catch ex As Exception
                            AppendLog(StringTable.ReadPackedString(8256) & ex.Message, False, True, "")
                        End Try
                        ' This skips the folder check, which the same source would otherwise reach
                        ' if a folder also had that path.
                        Continue For
                    End If
                    If Directory.Exists(dbRomData(0)(StringTable.ReadPackedString(3397))) Then
                        ' Folder sources land in a folder named after the game, directly under the
                        ' ROM root.
                        Dim target As String = romRootDir & gameName
                        Dim dbsource As String = dbRomData(0)(StringTable.ReadPackedString(3397))
                        If Not Directory.Exists(dbsource) Then
                            AppendLog(StringTable.ReadPackedString(8295), True, True, "")
                            Continue For
                        End If
                        ' Folder conflicts use the same askResult as file conflicts, so an answer
                        ' remembered for a file also decides folders.
                        If Directory.Exists(target) Then
                            If askResult = DialogResult.No Then
                                AppendLog(StringTable.ReadPackedString(8378), True, True, "")
                                Continue For
                            End If
                            If askResult = DialogResult.None Then
                                Dim Frm As New frm_FileOperation(StringTable.ReadPackedString(8473) & target & StringTable.ReadPackedString(8054), StringTable.ReadPackedString(8502))
                                Dim res1 = Frm.ShowDialog
                                If (res1 = DialogResult.Yes Or res1 = DialogResult.No) And Frm.Remember = True Then
                                    askResult = res1
                                End If
                                If res1 <> DialogResult.Yes Then
                                    AppendLog(StringTable.ReadPackedString(8378), True, True, "")
                                    Continue For
                                End If
                            End If
                            AppendLog(StringTable.ReadPackedString(8535), True, False, "")
                        End If
                        Try
                            If Me.MoveCheckBox.Checked Then
                                ' With overwrite True, these library calls merge into an existing
                                ' target folder and replace files with the same names. Files that
                                ' are only in the target stay.
                                My.Computer.FileSystem.MoveDirectory(dbsource, target, True)
                            Else
                                My.Computer.FileSystem.CopyDirectory(dbsource, target, True)
                            End If
                            AppendLog(StringTable.ReadPackedString(8249), False, True, "")
                        Catch ex As Exception
                            AppendLog(StringTable.ReadPackedString(8256) & ex.Message, False, True, "")
                        End Try
                        Continue For
                    End If
                    ' Reached when the recorded source is neither an existing file nor an existing
                    ' folder.
                    AppendLog(StringTable.ReadPackedString(8638), False, True, "")
                End If
            Next
        Next
        ' The flag is cleared only after every game is done, so no auto save runs in between.
        procBar.Close()
        _isUpdating = False
    End Sub

    Private Sub ShowAboutDialog(sender As System.Object, e As System.EventArgs) Handles AboutMenuItem.Click
        Dim Frm As New frm_About
        Frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' An empty box clears the filter. Otherwise the typed text is escaped and placed inside a
    ''' fixed filter expression.
    ''' </summary>
    Private Sub ApplyFilterText(sender As System.Object, e As System.EventArgs) Handles FilterTextBox.TextChanged
        If MKNetLib.cls_MKTypeConverter.IsNullNothingOrEmpty(FilterTextBox.Text) Then
            ChoiceBindingSource.Filter = ""
        Else
            Try
                ' The Replace calls run in order, and the fourth and fifth take as input the text
                ' that the second and third produced. Reordering them changes the escaped result.
                ChoiceBindingSource.Filter = StringTable.ReadPackedString(8721) & FilterTextBox.Text.Replace(StringTable.ReadPackedString(6457), StringTable.ReadPackedString(6460)).Replace(StringTable.ReadPackedString(6465), StringTable.ReadPackedString(6468)).Replace(StringTable.ReadPackedString(6479), StringTable.ReadPackedString(6482)).Replace(StringTable.ReadPackedString(6468), StringTable.ReadPackedString(6493)).Replace(StringTable.ReadPackedString(6482), StringTable.ReadPackedString(6500)).Replace(StringTable.ReadPackedString(6507), StringTable.ReadPackedString(6510)) & StringTable.ReadPackedString(8754)
            Catch ex As Exception
                'do nothing
            End Try
        End If

    End Sub

    Private Sub ResetSelections(sender As System.Object, e As System.EventArgs) Handles ClearSelectionButton.Click
        ' Clearing does not set _isUpdating, so with auto save on, each cleared row can start its
        ' own save through HandleRowChanged.
        For Each row As DataRow In RomFilesTable.Rows
            ' A null value counts as False. Only rows that are set get written, because each write
            ' raises RowChanged and can start a save when auto save is on.
            If MKNetLib.cls_MKTypeConverter.NZ(Of Boolean)(row.Item(StringTable.ReadPackedString(3433)), False) Then
                row.Item(StringTable.ReadPackedString(3433)) = False
            End If
        Next
    End Sub

    ''' <summary>
    ''' This runs after every committed change to a RomFilesTable row, so the selection is saved as
    ''' soon as it is edited when auto save is on.
    ''' </summary>
    Private Sub HandleRowChanged(sender As Object, e As System.Data.DataRowChangeEventArgs) Handles RomFilesTable.RowChanged
        ' Skips the auto save while a run such as the transfer is changing rows.
        If _isUpdating Then Exit Sub
        If AutoSaveCheckBox.Checked Then
            SaveSelectedRoms(Me, New System.EventArgs)
        End If
    End Sub

    Private Sub TogglePreviewGroup(ByRef sender As System.Object) Handles MainRightPreviewGroupBox.CheckedChanged
        ' When expanding, MaximumSize is cleared before the height is set. A limit of (0, 0) means
        ' no limit, and if the collapsed limit were still there the stored height would be cut
        ' back.
        If MainRightPreviewGroupBox.Checked Then
            For Each itm As Control In MainRightPreviewGroupBox.Controls
                itm.Visible = True
            Next
            MainRightPreviewGroupBox.MaximumSize = New System.Drawing.Size(0, 0)
            MainRightPreviewGroupBox.Height = Me._expandedPreviewHeight
            ' The picture is reloaded because collapsing cleared ImageLocation.
            Call LoadPreviewImage()
        Else
            For Each itm As Control In MainRightPreviewGroupBox.Controls
                ' The type test is exact, so only ctl_MKCheckBox itself stays visible and
                ' subclasses are hidden. The checkbox stays shown so the panel can be expanded
                ' again.
                If itm.GetType Is GetType(MKNetLib.ctl_MKCheckBox) Then
                    Continue For
                End If
                itm.Visible = False
            Next
            ' The height is stored before MaximumSize shrinks the box, because afterwards it would
            ' be the collapsed height.
            _expandedPreviewHeight = MainRightPreviewGroupBox.Height
            ' Setting the maximum equal to the minimum forces the box down to its minimum size.
            MainRightPreviewGroupBox.MaximumSize = MainRightPreviewGroupBox.MinimumSize
            PreviewPictureBox.ImageLocation = ""
        End If

    End Sub
End Class
End Namespace
