<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test runs on a new instance of this class: the constructor prepares the windows and Dispose
''' closes them and deletes the folder. The tests share the My.Forms default instances and
''' My.Settings, which is why the assembly runs them one at a time.
''' </summary>
Public Class FormTests
	Implements IDisposable

	Private ReadOnly Lists As FrmLists
	' Each test keeps its files in a folder of its own, which the file dialogs list: a dialog on the
	' busy temp folder was seen to hang under Mono.
	Private ReadOnly Folder As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString())).FullName
	Private ReadOnly ListFile As String = IO.Path.Combine(Folder, "list.txt")

	' Each test starts from fresh default instances, shown as the program shows them.
	Public Sub New()
		My.Forms.FrmName.Show()
		My.Forms.FrmName.TxtName.Text = "Groceries"
		My.Forms.FrmName.BttnSetName.PerformClick()
		' Kept for the test's whole run; a test that closes this window must read
		' My.Forms.FrmLists again to get a new instance.
		Lists = My.Forms.FrmLists
	End Sub

	Public Sub Dispose() Implements IDisposable.Dispose
		' ToList copies OpenForms first, because closing a form removes it from that collection
		' while the loop is still running.
		For Each Window In Application.OpenForms.Cast(Of Form).ToList()
			Window.Close()
		Next
		IO.Directory.Delete(Folder, True)
	End Sub

	' Accepts the next file dialog that the list window opens.
	Private Shared Sub AcceptNextDialog()
		' The click that opens a dialog does not return until the dialog closes, so a timer
		' started beforehand polls every 100 ms while the dialog runs.
		Dim Ticker As New Timer With {.Interval = 100}
		AddHandler Ticker.Tick, Sub()
									For Each Window As Form In Application.OpenForms
										Dim Accept = TryCast(Window.AcceptButton, Button)
										If Accept IsNot Nothing AndAlso Accept.CanSelect Then
											' Stopped before the click, so only one dialog is
											' accepted per call.
											Ticker.Stop()
											Accept.PerformClick()
											Exit For
										End If
									Next
								End Sub
		Ticker.Start()
	End Sub

	Private Sub AddItems(ParamArray Items() As String)
		For Each Item In Items
			' Items are typed and added one at a time, so the list keeps their order.
			Lists.TypeAddItem.Text = Item
			Lists.BttnAddItem.PerformClick()
		Next
	End Sub

	Private Function Items() As String()
		Return Lists.Lst1.Items.Cast(Of String).ToArray()
	End Function

	<Fact>
	Public Sub NamingAListShowsTheListWindowUnderThatName()
		Assert.True(Lists.Visible)
		Assert.Equal("Groceries", Lists.Text)
	End Sub

	<Fact>
	Public Sub AddItemAddsTheTextAndEmptiesTheBox()
		' Clicking Add with an empty box must add nothing.
		Lists.BttnAddItem.PerformClick()
		Assert.Empty(Items())
		AddItems("milk")
		Assert.Equal({"milk"}, Items())
		Assert.Equal("", Lists.TypeAddItem.Text)
		Assert.False(Lists.BttnAddItem.Enabled)
	End Sub

	<Fact>
	Public Sub EditItemReplacesTheSelectedItem()
		AddItems("milk", "eggs")
		' Index 1 is "eggs", the item that gets replaced.
		Lists.Lst1.SelectedIndex = 1
		Lists.TypeAddItem.Text = "bread"
		Lists.BttnEditItem.PerformClick()
		Assert.Equal({"milk", "bread"}, Items())
	End Sub

	<Fact>
	Public Sub DeleteItemRemovesTheSelectedItem()
		AddItems("milk", "eggs")
		Lists.Lst1.SelectedIndex = 1
		Lists.BttnRemoveItem.PerformClick()
		Assert.Equal({"milk"}, Items())
	End Sub

	<Fact>
	Public Sub DoubleClickOnTheListClearsTheSelection()
		AddItems("milk")
		Lists.Lst1.SelectedIndex = 0
		' The list raises its double-click from the mouse's second release.
		GetType(Control).GetMethod("OnMouseUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
			.Invoke(Lists.Lst1, {New MouseEventArgs(MouseButtons.Left, 2, 5, 5, 0)})
		' A SelectedIndex of -1 means nothing is selected.
		Assert.Equal(-1, Lists.Lst1.SelectedIndex)
	End Sub

	<Fact>
	Public Sub ClearListEmptiesTheList()
		AddItems("milk", "eggs")
		Lists.BttnClear.PerformClick()
		Assert.Empty(Items())
	End Sub

	<Fact>
	Public Sub OpenListAppendsEachLineAndKeepsThePath()
		' The trailing line break must not produce an empty item.
		IO.File.WriteAllText(ListFile, "milk" & vbCrLf & "eggs" & vbCrLf)
		AddItems("bread")
		Lists.OFD.FileName = ListFile
		AcceptNextDialog()
		Lists.BttnOpen.PerformClick()
		' "bread" stays first, and the file's lines follow it in their order.
		Assert.Equal({"bread", "milk", "eggs"}, Items())
		Assert.Equal("List(" & ListFile & ")", Lists.Text)
		Assert.Equal(ListFile, My.Settings.LastFile)
	End Sub

	<Fact>
	Public Sub SaveListWritesOneItemALine()
		AddItems("milk", "eggs")
		Lists.SFD.FileName = ListFile
		AcceptNextDialog()
		Lists.BttnSave.PerformClick()
		' Every item, including the last, ends with vbCrLf, so a saved file reads back as the same
		' list.
		Assert.Equal("milk" & vbCrLf & "eggs" & vbCrLf, IO.File.ReadAllText(ListFile))
	End Sub

	<Fact>
	Public Sub OpenLastClosedLoadsTheFileThatLastFileNames()
		IO.File.WriteAllText(ListFile, "milk" & vbCrLf & "eggs" & vbCrLf)
		My.Settings.LastFile = ListFile
		Lists.BttnLastClosed.PerformClick()
		Assert.Equal({"milk", "eggs"}, Items())
		' A missing file must leave the loaded items as they are.
		My.Settings.LastFile = IO.Path.Combine(Folder, "none.txt")
		Lists.BttnLastClosed.PerformClick()
		Assert.Equal({"milk", "eggs"}, Items())
	End Sub

	<Fact>
	Public Sub OpenLastClosedListOnTheStartWindowShowsTheListWindow()
		Lists.Close()
		My.Settings.LastFile = IO.Path.Combine(Folder, "none.txt")
		My.Forms.FrmName.Show()
		My.Forms.FrmName.BttnLastClosed.PerformClick()
		' With a missing file, the list window stays hidden.
		Assert.False(My.Forms.FrmLists.Visible)
		' This file has no final line break, yet it still gives two items.
		IO.File.WriteAllText(ListFile, "milk" & vbCrLf & "eggs")
		My.Settings.LastFile = ListFile
		My.Forms.FrmName.BttnLastClosed.PerformClick()
		Assert.True(My.Forms.FrmLists.Visible)
		Assert.Equal({"milk", "eggs"}, My.Forms.FrmLists.Lst1.Items.Cast(Of String).ToArray())
	End Sub

	<Fact>
	Public Sub ExitClosesTheListWindow()
		Lists.BttnClose.PerformClick()
		' Closing a window shown without ShowDialog disposes it.
		Assert.True(Lists.IsDisposed)
	End Sub
End Class
