Partial Public Class frmHello

	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub

	'Required by the Windows Form Designer

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	Private Sub InitializeComponent()
		Me.lblHello = New System.Windows.Forms.Label
		Me.btnClose = New System.Windows.Forms.Button
		Me.SuspendLayout()
		'
		'lblHello
		'
		Me.lblHello.AutoSize = True
		Me.lblHello.Location = New System.Drawing.Point(27, 24)
		Me.lblHello.Name = "lblHello"
		Me.lblHello.Size = New System.Drawing.Size(139, 13)
		Me.lblHello.TabIndex = 0
		Me.lblHello.Text = "Hello World!  Version 1.0.0"
		'
		'btnClose
		'
		Me.btnClose.Location = New System.Drawing.Point(64, 64)
		Me.btnClose.Name = "btnClose"
		Me.btnClose.Size = New System.Drawing.Size(64, 20)
		Me.btnClose.TabIndex = 1
		Me.btnClose.Text = "Close"
		'
		'frmHello
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.ClientSize = New System.Drawing.Size(192, 101)
		Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnClose, Me.lblHello})
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmHello"
		Me.Text = "Hello World V 1.0.0"
		Me.ResumeLayout(False)

	End Sub

End Class
