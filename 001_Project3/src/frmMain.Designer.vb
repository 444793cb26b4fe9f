Option Strict Off
Option Explicit On
Partial Class frmMain
#Region "Windows Form Designer generated code "
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents txtX As System.Windows.Forms.TextBox
	Public WithEvents btnCalculate As System.Windows.Forms.Button
	Public WithEvents lblFx As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.txtX = New System.Windows.Forms.TextBox()
		Me.btnCalculate = New System.Windows.Forms.Button()
		Me.lblFx = New System.Windows.Forms.Label()
		Me.SuspendLayout()
		Me.ToolTip1.Active = True
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "F (x)"
		Me.ClientSize = New System.Drawing.Size(312, 167)
		Me.Location = New System.Drawing.Point(384, 301)
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
		Me.ControlBox = True
		Me.Enabled = True
		Me.KeyPreview = False
		Me.MaximizeBox = True
		Me.MinimizeBox = True
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = True
		Me.HelpButton = False
		Me.WindowState = System.Windows.Forms.FormWindowState.Normal
		Me.Name = "frmMain"
		txtX.AutoSize = False
		txtX.Size = New System.Drawing.Size(121, 41)
		txtX.Location = New System.Drawing.Point(8, 8)
		txtX.TabIndex = 1
		txtX.AcceptsReturn = True
		txtX.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		txtX.BackColor = System.Drawing.SystemColors.Window
		txtX.CausesValidation = True
		txtX.Enabled = True
		txtX.ForeColor = System.Drawing.SystemColors.WindowText
		txtX.HideSelection = True
		txtX.ReadOnly = False
		txtX.MaxLength = 0
		txtX.Cursor = System.Windows.Forms.Cursors.IBeam
		txtX.MultiLine = False
		txtX.RightToLeft = System.Windows.Forms.RightToLeft.No
		txtX.ScrollBars = System.Windows.Forms.ScrollBars.None
		txtX.TabStop = True
		txtX.Visible = True
		txtX.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		txtX.Name = "txtX"
		btnCalculate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		btnCalculate.Text = "Изчисли!"
		btnCalculate.Size = New System.Drawing.Size(169, 41)
		btnCalculate.Location = New System.Drawing.Point(136, 8)
		btnCalculate.TabIndex = 0
		btnCalculate.BackColor = System.Drawing.SystemColors.Control
		btnCalculate.CausesValidation = True
		btnCalculate.Enabled = True
		btnCalculate.ForeColor = System.Drawing.SystemColors.ControlText
		btnCalculate.Cursor = System.Windows.Forms.Cursors.Default
		btnCalculate.RightToLeft = System.Windows.Forms.RightToLeft.No
		btnCalculate.TabStop = True
		btnCalculate.Name = "btnCalculate"
		lblFx.TextAlign = System.Drawing.ContentAlignment.TopCenter
		lblFx.Text = "Стойност на функцията"
		lblFx.ForeColor = System.Drawing.Color.Red
		lblFx.Size = New System.Drawing.Size(297, 89)
		lblFx.Location = New System.Drawing.Point(8, 64)
		lblFx.TabIndex = 2
		lblFx.BackColor = System.Drawing.SystemColors.Control
		lblFx.Enabled = True
		lblFx.Cursor = System.Windows.Forms.Cursors.Default
		lblFx.RightToLeft = System.Windows.Forms.RightToLeft.No
		lblFx.UseMnemonic = True
		lblFx.Visible = True
		lblFx.AutoSize = False
		lblFx.BorderStyle = System.Windows.Forms.BorderStyle.None
		lblFx.Name = "lblFx"
		Me.Controls.Add(txtX)
		Me.Controls.Add(btnCalculate)
		Me.Controls.Add(lblFx)
		Me.ResumeLayout(False)
	End Sub
#End Region 
End Class
