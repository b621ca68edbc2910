Partial Class Preview
	Inherits System.Windows.Forms.Form

	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub

	Private components As System.ComponentModel.IContainer

	Friend WithEvents Panel1 As System.Windows.Forms.Panel
	Friend WithEvents PrintPreview As System.Windows.Forms.Button
	Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
	Friend WithEvents PPreview As System.Windows.Forms.PrintPreviewControl

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.Panel1 = New System.Windows.Forms.Panel
		Me.PrintPreview = New System.Windows.Forms.Button
		Me.PPreview = New System.Windows.Forms.PrintPreviewControl
		Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
		Me.Panel1.SuspendLayout()
		Me.SuspendLayout()
		'
		'Panel1
		'
		Me.Panel1.Controls.Add(Me.PrintPreview)
		Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
		Me.Panel1.Location = New System.Drawing.Point(0, 0)
		Me.Panel1.Name = "Panel1"
		Me.Panel1.Size = New System.Drawing.Size(540, 40)
		Me.Panel1.TabIndex = 0
		'
		'PrintPreview
		'
		Me.PrintPreview.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.PrintPreview.Location = New System.Drawing.Point(8, 8)
		Me.PrintPreview.Name = "PrintPreview"
		Me.PrintPreview.Size = New System.Drawing.Size(84, 23)
		Me.PrintPreview.TabIndex = 0
		Me.PrintPreview.Text = "Print Preview"
		'
		'PPreview
		'
		Me.PPreview.AutoZoom = False
		Me.PPreview.Dock = System.Windows.Forms.DockStyle.Fill
		Me.PPreview.Location = New System.Drawing.Point(0, 40)
		Me.PPreview.Name = "PPreview"
		Me.PPreview.Size = New System.Drawing.Size(540, 377)
		Me.PPreview.TabIndex = 1
		Me.PPreview.Zoom = 1
		'
		'Preview
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.ClientSize = New System.Drawing.Size(540, 417)
		Me.Controls.Add(Me.PPreview)
		Me.Controls.Add(Me.Panel1)
		Me.Name = "Preview"
		Me.Text = "Preview"
		Me.Panel1.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub

End Class
