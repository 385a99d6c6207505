''' <summary>
''' Titles the list form with the typed text, or runs OpenList, then shows the list form; failures
''' from OpenList are silently ignored.
''' </summary>
Public Class FrmName

	Sub BttnSetName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BttnSetName.Click
		FrmLists.Text = TxtName.Text
		FrmLists.Show()
		Me.Close()
	End Sub

	Private Sub BttnLastClosed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BttnLastClosed.Click
		Try
			OpenList()
			FrmLists.Show()
		Catch ex As Exception

		End Try
	End Sub
End Class
