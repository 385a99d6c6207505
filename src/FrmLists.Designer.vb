<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmLists
	Inherits System.Windows.Forms.Form

	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		Try
			If disposing AndAlso components IsNot Nothing Then
				components.Dispose()
			End If
		Finally
			MyBase.Dispose(disposing)
		End Try
	End Sub

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmLists))
		Me.OFD = New System.Windows.Forms.OpenFileDialog()
		Me.SFD = New System.Windows.Forms.SaveFileDialog()
		Me.LblLink = New System.Windows.Forms.Label()
		Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
		Me.ListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.ThemeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.BttnClose = New System.Windows.Forms.Button()
		Me.BttnLastClosed = New System.Windows.Forms.Button()
		Me.BttnEditItem = New System.Windows.Forms.Button()
		Me.BttnOpen = New System.Windows.Forms.Button()
		Me.BttnSave = New System.Windows.Forms.Button()
		Me.BttnClear = New System.Windows.Forms.Button()
		Me.TypeAddItem = New System.Windows.Forms.TextBox()
		Me.BttnRemoveItem = New System.Windows.Forms.Button()
		Me.BttnAddItem = New System.Windows.Forms.Button()
		Me.Lst1 = New System.Windows.Forms.ListBox()
		Me.MenuStrip1.SuspendLayout()
		Me.SuspendLayout()
		'
		'OFD
		'
		Me.OFD.DefaultExt = "txt"
		Me.OFD.Filter = "Text Files|*.txt"
		Me.OFD.SupportMultiDottedExtensions = True
		'
		'LblLink
		'
		Me.LblLink.AutoSize = True
		Me.LblLink.Location = New System.Drawing.Point(354, 0)
		Me.LblLink.Name = "LblLink"
		Me.LblLink.Size = New System.Drawing.Size(36, 13)
		Me.LblLink.TabIndex = 9
		Me.LblLink.Text = "zenvario®"
		'
		'MenuStrip1
		'
		Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ListToolStripMenuItem, Me.ThemeToolStripMenuItem})
		Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
		Me.MenuStrip1.Name = "MenuStrip1"
		Me.MenuStrip1.Size = New System.Drawing.Size(401, 24)
		Me.MenuStrip1.TabIndex = 11
		Me.MenuStrip1.Text = "MenuStrip1"
		'
		'ListToolStripMenuItem
		'
		Me.ListToolStripMenuItem.Name = "ListToolStripMenuItem"
		Me.ListToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
		Me.ListToolStripMenuItem.Text = "List"
		'
		'ThemeToolStripMenuItem
		'
		Me.ThemeToolStripMenuItem.Name = "ThemeToolStripMenuItem"
		Me.ThemeToolStripMenuItem.Size = New System.Drawing.Size(51, 20)
		Me.ThemeToolStripMenuItem.Text = "Theme"
		'
		'BttnClose
		'
		Me.BttnClose.Location = New System.Drawing.Point(272, 255)
		Me.BttnClose.Name = "BttnClose"
		Me.BttnClose.Size = New System.Drawing.Size(118, 20)
		Me.BttnClose.TabIndex = 31
		Me.BttnClose.Text = "Exit"
		Me.BttnClose.UseVisualStyleBackColor = True
		'
		'BttnLastClosed
		'
		Me.BttnLastClosed.Location = New System.Drawing.Point(272, 167)
		Me.BttnLastClosed.Name = "BttnLastClosed"
		Me.BttnLastClosed.Size = New System.Drawing.Size(118, 20)
		Me.BttnLastClosed.TabIndex = 30
		Me.BttnLastClosed.Text = "Open Last Closed"
		Me.BttnLastClosed.UseVisualStyleBackColor = True
		'
		'BttnEditItem
		'
		Me.BttnEditItem.Location = New System.Drawing.Point(272, 63)
		Me.BttnEditItem.Name = "BttnEditItem"
		Me.BttnEditItem.Size = New System.Drawing.Size(118, 20)
		Me.BttnEditItem.TabIndex = 29
		Me.BttnEditItem.Text = "Edit Item"
		Me.BttnEditItem.UseVisualStyleBackColor = True
		'
		'BttnOpen
		'
		Me.BttnOpen.Location = New System.Drawing.Point(272, 193)
		Me.BttnOpen.Name = "BttnOpen"
		Me.BttnOpen.Size = New System.Drawing.Size(118, 20)
		Me.BttnOpen.TabIndex = 28
		Me.BttnOpen.Text = "Open List"
		Me.BttnOpen.UseVisualStyleBackColor = True
		'
		'BttnSave
		'
		Me.BttnSave.Location = New System.Drawing.Point(273, 219)
		Me.BttnSave.Name = "BttnSave"
		Me.BttnSave.Size = New System.Drawing.Size(118, 20)
		Me.BttnSave.TabIndex = 27
		Me.BttnSave.Text = "Save List"
		Me.BttnSave.UseVisualStyleBackColor = True
		'
		'BttnClear
		'
		Me.BttnClear.Location = New System.Drawing.Point(272, 128)
		Me.BttnClear.Name = "BttnClear"
		Me.BttnClear.Size = New System.Drawing.Size(118, 20)
		Me.BttnClear.TabIndex = 26
		Me.BttnClear.Text = "Clear List"
		Me.BttnClear.UseVisualStyleBackColor = True
		'
		'TypeAddItem
		'
		Me.TypeAddItem.Location = New System.Drawing.Point(12, 37)
		Me.TypeAddItem.Name = "TypeAddItem"
		Me.TypeAddItem.Size = New System.Drawing.Size(236, 20)
		Me.TypeAddItem.TabIndex = 25
		'
		'BttnRemoveItem
		'
		Me.BttnRemoveItem.Location = New System.Drawing.Point(272, 102)
		Me.BttnRemoveItem.Name = "BttnRemoveItem"
		Me.BttnRemoveItem.Size = New System.Drawing.Size(118, 20)
		Me.BttnRemoveItem.TabIndex = 24
		Me.BttnRemoveItem.Text = "Delete Item"
		Me.BttnRemoveItem.UseVisualStyleBackColor = True
		'
		'BttnAddItem
		'
		Me.BttnAddItem.Location = New System.Drawing.Point(272, 37)
		Me.BttnAddItem.Name = "BttnAddItem"
		Me.BttnAddItem.Size = New System.Drawing.Size(118, 20)
		Me.BttnAddItem.TabIndex = 23
		Me.BttnAddItem.Text = "Add Item"
		Me.BttnAddItem.UseVisualStyleBackColor = True
		'
		'Lst1
		'
		Me.Lst1.FormattingEnabled = True
		Me.Lst1.Location = New System.Drawing.Point(12, 63)
		Me.Lst1.Name = "Lst1"
		Me.Lst1.Size = New System.Drawing.Size(236, 212)
		Me.Lst1.TabIndex = 22
		'
		'FrmLists
		'
		Me.AllowDrop = True
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(401, 287)
		Me.Controls.Add(Me.BttnClose)
		Me.Controls.Add(Me.BttnLastClosed)
		Me.Controls.Add(Me.BttnEditItem)
		Me.Controls.Add(Me.BttnOpen)
		Me.Controls.Add(Me.BttnSave)
		Me.Controls.Add(Me.BttnClear)
		Me.Controls.Add(Me.TypeAddItem)
		Me.Controls.Add(Me.BttnRemoveItem)
		Me.Controls.Add(Me.BttnAddItem)
		Me.Controls.Add(Me.Lst1)
		Me.Controls.Add(Me.LblLink)
		Me.Controls.Add(Me.MenuStrip1)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.MainMenuStrip = Me.MenuStrip1
		Me.Name = "FrmLists"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Your List"
		Me.MenuStrip1.ResumeLayout(False)
		Me.MenuStrip1.PerformLayout()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
	Friend WithEvents OFD As System.Windows.Forms.OpenFileDialog
	Friend WithEvents SFD As System.Windows.Forms.SaveFileDialog
	Friend WithEvents LblLink As System.Windows.Forms.Label
	Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
	Friend WithEvents ListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents ThemeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents BttnClose As System.Windows.Forms.Button
	Friend WithEvents BttnLastClosed As System.Windows.Forms.Button
	Friend WithEvents BttnEditItem As System.Windows.Forms.Button
	Friend WithEvents BttnOpen As System.Windows.Forms.Button
	Friend WithEvents BttnSave As System.Windows.Forms.Button
	Friend WithEvents BttnClear As System.Windows.Forms.Button
	Friend WithEvents TypeAddItem As System.Windows.Forms.TextBox
	Friend WithEvents BttnRemoveItem As System.Windows.Forms.Button
	Friend WithEvents BttnAddItem As System.Windows.Forms.Button
	Friend WithEvents Lst1 As System.Windows.Forms.ListBox
End Class
