' Drives the main form's image preview and its grid context menu. When the current choice changes
' and the preview group box is checked, LoadPreviewImage takes a path from the current choice and
' shows it only if its extension is one of four listed values and its size is within the spin box
' limit. Double-clicking the choice grid toggles that group box. The context menu retitles its
' remove item by selection count. Removing deletes matching rows from SelectedTable and nulls two
' fields on each selected bound item.
Imports System.IO
Imports Launcher

Namespace HyperSpin_RomManager
Partial Public NotInheritable Class frm_Main
    Inherits MKNetLib.frm_MKBaseform

    Private Sub LoadPreviewImage()
        ' Cleared first, so a skipped or failed load never leaves the previous image showing.
        Me.PreviewPictureBox.ImageLocation = ""
        If Me.ChoiceBindingSource.Current Is Nothing OrElse _
           MKNetLib.cls_MKTypeConverter.IsNullNothingOrEmpty(Me.ChoiceBindingSource.Current(StringTable.ReadPackedString(3397))) Then Exit Sub
        ' Any error, such as reading Length of a file that no longer exists, is swallowed and the
        ' preview stays empty.
        Try
            Dim ext As String = IO.Path.GetExtension(CStr(Me.ChoiceBindingSource.Current(StringTable.ReadPackedString(3397)))).ToLower
            Select Case ext
                Case StringTable.ReadPackedString(8759), StringTable.ReadPackedString(8768), StringTable.ReadPackedString(8777), StringTable.ReadPackedString(8786)
                    Dim fi As New FileInfo(CStr(Me.ChoiceBindingSource.Current(StringTable.ReadPackedString(3397))))
                    ' Integer division truncates, so a 2047-byte file counts as 1 KB and passes a
                    ' limit of 1, while 2048 bytes counts as 2 and fails.
                    If fi.Length \ 1024 <= Me.PreviewLimitSpinBox.Value Then
                        Me.PreviewPictureBox.ImageLocation = CStr(Me.ChoiceBindingSource.Current(StringTable.ReadPackedString(3397)))
                    End If
            End Select
        Catch ex As Exception
        End Try
    End Sub

    Private Sub OnChoiceCurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChoiceBindingSource.CurrentChanged
        ' Cleared even when preview is off, so a hidden pane holds no stale image.
        Me.PreviewPictureBox.ImageLocation = ""
        If Me.MainRightPreviewGroupBox.Checked = True Then LoadPreviewImage()
    End Sub

    Private Sub OnPreviewToggleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChoiceDataGridView.DoubleClick
        Me.MainRightPreviewGroupBox.Checked = Not Me.MainRightPreviewGroupBox.Checked
    End Sub

    Private Sub OnContextMenuOpening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MainContextMenuStrip.Opening
        ' No current game cancels the menu.
        If MKNetLib.cls_MKTypeConverter.IsNullNothingOrEmpty(Me.GameBindingSource.Current) Then e.Cancel = True : Exit Sub
        If Me.MainDataGridView.SelectedRows.Count = 1 Then
            Me.RemoveMatchMenuItem.Text = StringTable.ReadPackedString(8795)
        Else
            ' The selection count is placed between two fixed text pieces.
            Me.RemoveMatchMenuItem.Text = StringTable.ReadPackedString(8838) + Me.MainDataGridView.SelectedRows.Count.ToString + StringTable.ReadPackedString(8853)
        End If
    End Sub

    Private Sub OnRemoveMatchClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles RemoveMatchMenuItem.Click
        For Each selRow As DataGridViewRow In Me.MainDataGridView.SelectedRows
            Dim rowID As Integer
            ' The ID is read late-bound from the bound item, and NZ falls back to 0.
            rowID = MKNetLib.cls_MKTypeConverter.NZ(Of Integer)(CallByName(selRow.DataBoundItem, StringTable.ReadPackedString(8888), CallType.Get, StringTable.ReadPackedString(2941)), 0)
            Dim rows As DataRow() = Me.SelectedTable.Select(StringTable.ReadPackedString(6732) & rowID.ToString)
            For Each row As DataRow In rows
                ' Select returned an array, so deleting inside this loop does not disturb the
                ' iteration.
                row.Delete()
            Next
            ' After its matched rows are deleted, the bound row's two link fields are reset to
            ' DBNull.
            CallByName(selRow.DataBoundItem, StringTable.ReadPackedString(8888), CallType.Let, StringTable.ReadPackedString(3029), DBNull.Value)
            CallByName(selRow.DataBoundItem, StringTable.ReadPackedString(8888), CallType.Let, StringTable.ReadPackedString(3272), DBNull.Value)
        Next
    End Sub

    Private Sub OnMoveCheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MoveCheckBox.CheckedChanged
        If Me.MoveCheckBox.Checked Then
            If MsgBox(StringTable.ReadPackedString(8895), MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then
                ' Unchecking re-raises CheckedChanged, but the Checked test then skips the prompt.
                Me.MoveCheckBox.Checked = False
            End If
        End If
    End Sub

    Private Shared Function AsDataRow(ByVal item As Object) As DataRow
        Return CType(item, DataRow)
    End Function

    Private Shared Function GetNormalizedName(ByVal row As DataRow) As String
        ' NZ substitutes an empty string before lowercasing.
        Return MKNetLib.cls_MKTypeConverter.NZ(row(StringTable.ReadPackedString(3348)), "").ToLower
    End Function
End Class
End Namespace
