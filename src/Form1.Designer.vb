Partial Class Form1
	Inherits System.Windows.Forms.Form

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
	Private components As System.ComponentModel.IContainer

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	Friend WithEvents Label1 As System.Windows.Forms.Label
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.lblOut = New System.Windows.Forms.Label
		Me.Button1 = New System.Windows.Forms.Button
		Me.lbxAdj = New System.Windows.Forms.ListBox
		Me.lbxAdv = New System.Windows.Forms.ListBox
		Me.SuspendLayout()
		'
		'Label1
		'
		Me.Label1.Location = New System.Drawing.Point(264, 25)
		Me.Label1.Name = "Label1"
		Me.Label1.TabIndex = 0
		Me.Label1.Text = "Adjective:"
		'
		'Label2
		'
		Me.Label2.Location = New System.Drawing.Point(20, 25)
		Me.Label2.Name = "Label2"
		Me.Label2.TabIndex = 1
		Me.Label2.Text = "Adverb:"
		'
		'lblOut
		'
		Me.lblOut.Location = New System.Drawing.Point(20, 235)
		Me.lblOut.Name = "lblOut"
		Me.lblOut.Size = New System.Drawing.Size(424, 32)
		Me.lblOut.TabIndex = 2
		'
		'Button1
		'
		Me.Button1.Location = New System.Drawing.Point(264, 139)
		Me.Button1.Name = "Button1"
		Me.Button1.Size = New System.Drawing.Size(56, 32)
		Me.Button1.TabIndex = 3
		Me.Button1.Text = "OK"
		'
		'lbxAdj
		'
		Me.lbxAdj.ItemHeight = 24
		Me.lbxAdj.Items.AddRange(New Object() {"beautiful", "cute", "fine", "handsome", "intelligent", "loveable", "strong", "yummy"})
		Me.lbxAdj.Location = New System.Drawing.Point(264, 57)
		Me.lbxAdj.Name = "lbxAdj"
		Me.lbxAdj.Size = New System.Drawing.Size(144, 52)
		Me.lbxAdj.Sorted = True
		Me.lbxAdj.TabIndex = 4
		'
		'lbxAdv
		'
		Me.lbxAdv.ItemHeight = 24
		Me.lbxAdv.Items.AddRange(New Object() {"awfully", "enormously", "exceedingly", "exceptionally", "extraordinarily", "extremely", "fantastically", "mighty", "totally", "unbelievably", "very"})
		Me.lbxAdv.Location = New System.Drawing.Point(20, 57)
		Me.lbxAdv.Name = "lbxAdv"
		Me.lbxAdv.Size = New System.Drawing.Size(144, 52)
		Me.lbxAdv.Sorted = True
		Me.lbxAdv.TabIndex = 5
		'
		'Form1
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(9, 22)
		Me.ClientSize = New System.Drawing.Size(464, 293)
		Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lbxAdv, Me.lbxAdj, Me.Button1, Me.lblOut, Me.Label2, Me.Label1})
		Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Name = "Form1"
		Me.Text = "Two ListBox compliment"
		Me.ResumeLayout(False)

	End Sub

	Friend WithEvents lbxAdj As System.Windows.Forms.ListBox
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents lbxAdv As System.Windows.Forms.ListBox
	Friend WithEvents lblOut As System.Windows.Forms.Label
	Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
