Partial Friend Class Form1
#Region "Windows Form Designer generated code "
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
	Friend WithEvents btnBlu As System.Windows.Forms.Button
	Friend WithEvents btnRed As System.Windows.Forms.Button
	Friend WithEvents Label1 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.btnBlu = New System.Windows.Forms.Button
		Me.btnRed = New System.Windows.Forms.Button
		Me.Label1 = New System.Windows.Forms.Label
		Me.SuspendLayout()
		Me.btnBlu.BackColor = System.Drawing.SystemColors.ButtonHighlight
		Me.btnBlu.Cursor = System.Windows.Forms.Cursors.Default
		Me.btnBlu.ForeColor = System.Drawing.SystemColors.ControlText
		Me.btnBlu.Location = New System.Drawing.Point(0, 0)
		Me.btnBlu.Name = "btnBlu"
		Me.btnBlu.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.btnBlu.Size = New System.Drawing.Size(153, 33)
		Me.btnBlu.TabIndex = 1
		Me.btnBlu.Text = "Син!"
		Me.btnRed.BackColor = System.Drawing.SystemColors.ButtonHighlight
		Me.btnRed.Cursor = System.Windows.Forms.Cursors.Default
		Me.btnRed.ForeColor = System.Drawing.SystemColors.ControlText
		Me.btnRed.Location = New System.Drawing.Point(152, 0)
		Me.btnRed.Name = "btnRed"
		Me.btnRed.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.btnRed.Size = New System.Drawing.Size(161, 33)
		Me.btnRed.TabIndex = 0
		Me.btnRed.Text = "Червен!"
		Me.Label1.AutoSize = True
		Me.Label1.BackColor = System.Drawing.Color.Transparent
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(109, 89)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(85, 13)
		Me.Label1.TabIndex = 2
		Me.Label1.Text = "Здравей Свят!"
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(312, 206)
		Me.Controls.Add(Me.btnBlu)
		Me.Controls.Add(Me.btnRed)
		Me.Controls.Add(Me.Label1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Location = New System.Drawing.Point(4, 30)
		Me.Name = "Form1"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Text = "Form1"
		Me.ResumeLayout(False)
	End Sub
#End Region 
End Class
