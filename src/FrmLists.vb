' Edits a list of text items in a list box: typed text is added or replaces the selected item, and
' items can be removed, cleared, loaded from a text file or saved to one, one item per line.
' Loading appends to the current items, puts the file path in the title and stores it in settings
' as LastFile. The add button is enabled only while the text box holds text.
Imports System.IO 'Enables saving

Public Class FrmLists

	Private Sub BttnAddItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BttnAddItem.Click
		If TypeAddItem.Text <> "" Then
			Lst1.Items.Add(TypeAddItem.Text)
			TypeAddItem.Text = ""
		End If
	End Sub

	Private Sub BttnRemoveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BttnRemoveItem.Click
		' With nothing selected, SelectedIndex is -1, which RemoveAt would reject.
		If Lst1.SelectedItem IsNot Nothing Then
			Lst1.Items.RemoveAt(Lst1.SelectedIndex)
		End If
	End Sub

	Private Sub Lst1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Lst1.MouseDoubleClick
		' Switching to None and back to One clears the selection that the double-click made.
		Lst1.SelectionMode = SelectionMode.None
		Lst1.SelectionMode = SelectionMode.One
	End Sub

	Private Sub BttnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BttnClear.Click
		Lst1.Items.Clear()
	End Sub

	Private Sub TypeAddItem_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TypeAddItem.TextChanged

		If TypeAddItem.Text = "" Then
			BttnAddItem.Enabled = False
		End If

		If TypeAddItem.Text <> "" Then
			BttnAddItem.Enabled = True
		End If

	End Sub

	Sub BttnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BttnOpen.Click
		If OFD.ShowDialog() = Windows.Forms.DialogResult.OK Then
			Dim Sr As New StreamReader(OFD.FileName)
			Dim Txt = Sr.ReadToEnd()
			Sr.Close()
			' StringSplitOptions.None keeps empty lines, and each line is appended to whatever the
			' list already holds. Save ends the last line too, so the empty piece after it is no item.
			Dim Txtarray = Txt.Split(New String() {vbCrLf}, StringSplitOptions.None)
			' For "a" & vbCrLf & "b" & vbCrLf the pieces are {"a","b",""} and the last is cut off;
			' an empty file gives {""}, which shrinks to no items.
			If Txtarray(UBound(Txtarray)) = "" Then ReDim Preserve Txtarray(UBound(Txtarray) - 1)

			For Each Item As String In Txtarray
				Lst1.Items.Add(Item)
			Next
			Me.Text = "List(" & OFD.FileName & ")"

			My.Settings.LastFile = OFD.FileName
			My.Settings.Save()
		End If
	End Sub

	Private Sub BttnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BttnSave.Click
		If SFD.ShowDialog() = Windows.Forms.DialogResult.OK Then
			Dim Sw As New StreamWriter(SFD.FileName)
			' CrLf matches the separator that Open splits on, so a saved list reloads item for
			' item.
			Sw.NewLine = vbCrLf

			For i = 0 To Lst1.Items.Count - 1
				Sw.WriteLine(Lst1.Items.Item(i))
			Next
			Sw.Close()
		End If

	End Sub

	Private Sub BttnEditItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BttnEditItem.Click
		If Lst1.SelectedItem IsNot Nothing Then
			' Unlike adding, this accepts an empty text box.
			Lst1.Items.Item(Lst1.SelectedIndex) = TypeAddItem.Text
		End If
	End Sub

	Private Sub LblLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblLink.Click
		Try
			Process.Start("http://s1.listmaker.example/webserver/")
		Catch ex As Exception

		End Try

	End Sub

	Private Sub BttnLastClosed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BttnLastClosed.Click
		' Any exception from OpenList is swallowed, so a failed reopen shows nothing.
		Try
			OpenList()
		Catch ex As Exception

		End Try
	End Sub

	Private Sub BttnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BttnClose.Click
		Me.Close()
	End Sub
End Class
