<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmName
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
		Me.TxtName = New System.Windows.Forms.TextBox()
		Me.BttnSetName = New System.Windows.Forms.Button()
		Me.BttnLastClosed = New System.Windows.Forms.Button()
		Me.SuspendLayout()
		'
		'TxtName
		'
		Me.TxtName.Location = New System.Drawing.Point(12, 12)
		Me.TxtName.Name = "TxtName"
		Me.TxtName.Size = New System.Drawing.Size(255, 20)
		Me.TxtName.TabIndex = 0
		'
		'BttnSetName
		'
		Me.BttnSetName.Location = New System.Drawing.Point(12, 38)
		Me.BttnSetName.Name = "BttnSetName"
		Me.BttnSetName.Size = New System.Drawing.Size(257, 23)
		Me.BttnSetName.TabIndex = 1
		Me.BttnSetName.Text = "Set the Name of a List"
		Me.BttnSetName.UseVisualStyleBackColor = True
		'
		'BttnLastClosed
		'
		Me.BttnLastClosed.Location = New System.Drawing.Point(12, 67)
		Me.BttnLastClosed.Name = "BttnLastClosed"
		Me.BttnLastClosed.Size = New System.Drawing.Size(257, 23)
		Me.BttnLastClosed.TabIndex = 2
		Me.BttnLastClosed.Text = "Open Last Closed List"
		Me.BttnLastClosed.UseVisualStyleBackColor = True
		'
		'FrmName
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(281, 103)
		Me.Controls.Add(Me.BttnLastClosed)
		Me.Controls.Add(Me.BttnSetName)
		Me.Controls.Add(Me.TxtName)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Name = "FrmName"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Your List "
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
	Friend WithEvents TxtName As System.Windows.Forms.TextBox
	Friend WithEvents BttnSetName As System.Windows.Forms.Button
	Friend WithEvents BttnLastClosed As System.Windows.Forms.Button
End Class
