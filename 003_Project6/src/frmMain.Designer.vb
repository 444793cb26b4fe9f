Partial Friend Class frmMain
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    'Форм Overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
    'Изисква се за Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents btnIztrivane As System.Windows.Forms.Button
	Public WithEvents btnSort As System.Windows.Forms.Button
	Public WithEvents btnZaredi As System.Windows.Forms.Button
	Public WithEvents btnDobavi As System.Windows.Forms.Button
	Public WithEvents lstSpisak2 As System.Windows.Forms.ListBox
	Public WithEvents lstSpisak1 As System.Windows.Forms.ListBox
    'Забележка: Следващият код е изискван от Windows Form Designer
    'Той може да бъде променен с помощта на Windows Form Designer.  
    'Не го променяйте с помощта редактора на кода.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.btnIztrivane = New System.Windows.Forms.Button
        Me.btnSort = New System.Windows.Forms.Button
        Me.btnZaredi = New System.Windows.Forms.Button
        Me.btnDobavi = New System.Windows.Forms.Button
        Me.lstSpisak2 = New System.Windows.Forms.ListBox
        Me.lstSpisak1 = New System.Windows.Forms.ListBox
        Me.SuspendLayout()
        Me.ToolTip1.Active = True
        Me.Text = "Масиви и сортиране..."
        Me.ClientSize = New System.Drawing.Size(312, 358)
        Me.Location = New System.Drawing.Point(4, 30)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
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
        Me.btnIztrivane.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnIztrivane.Text = "Изтрий избрания елемент!"
        Me.btnIztrivane.Size = New System.Drawing.Size(113, 33)
        Me.btnIztrivane.Location = New System.Drawing.Point(96, 112)
        Me.btnIztrivane.TabIndex = 5
        Me.btnIztrivane.BackColor = System.Drawing.SystemColors.Control
        Me.btnIztrivane.CausesValidation = True
        Me.btnIztrivane.Enabled = True
        Me.btnIztrivane.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnIztrivane.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnIztrivane.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnIztrivane.TabStop = True
        Me.btnIztrivane.Name = "btnIztrivane"
        Me.btnSort.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnSort.Text = "Сортирай масива!"
        Me.btnSort.Size = New System.Drawing.Size(113, 25)
        Me.btnSort.Location = New System.Drawing.Point(96, 80)
        Me.btnSort.TabIndex = 4
        Me.btnSort.BackColor = System.Drawing.SystemColors.Control
        Me.btnSort.CausesValidation = True
        Me.btnSort.Enabled = True
        Me.btnSort.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnSort.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnSort.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnSort.TabStop = True
        Me.btnSort.Name = "btnSort"
        Me.btnZaredi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnZaredi.Text = "Зареди масива!"
        Me.btnZaredi.Size = New System.Drawing.Size(113, 25)
        Me.btnZaredi.Location = New System.Drawing.Point(96, 48)
        Me.btnZaredi.TabIndex = 3
        Me.btnZaredi.BackColor = System.Drawing.SystemColors.Control
        Me.btnZaredi.CausesValidation = True
        Me.btnZaredi.Enabled = True
        Me.btnZaredi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnZaredi.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnZaredi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnZaredi.TabStop = True
        Me.btnZaredi.Name = "btnZaredi"
        Me.btnDobavi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDobavi.Text = "Добави!"
        Me.btnDobavi.Size = New System.Drawing.Size(113, 25)
        Me.btnDobavi.Location = New System.Drawing.Point(96, 16)
        Me.btnDobavi.TabIndex = 2
        Me.btnDobavi.BackColor = System.Drawing.SystemColors.Control
        Me.btnDobavi.CausesValidation = True
        Me.btnDobavi.Enabled = True
        Me.btnDobavi.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btnDobavi.Cursor = System.Windows.Forms.Cursors.Default
        Me.btnDobavi.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnDobavi.TabStop = True
        Me.btnDobavi.Name = "btnDobavi"
        Me.lstSpisak2.Size = New System.Drawing.Size(81, 332)
        Me.lstSpisak2.Location = New System.Drawing.Point(216, 8)
        Me.lstSpisak2.TabIndex = 1
        Me.lstSpisak2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lstSpisak2.BackColor = System.Drawing.SystemColors.Window
        Me.lstSpisak2.CausesValidation = True
        Me.lstSpisak2.Enabled = True
        Me.lstSpisak2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstSpisak2.IntegralHeight = True
        Me.lstSpisak2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstSpisak2.SelectionMode = System.Windows.Forms.SelectionMode.One
        Me.lstSpisak2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstSpisak2.Sorted = False
        Me.lstSpisak2.TabStop = True
        Me.lstSpisak2.Visible = True
        Me.lstSpisak2.MultiColumn = False
        Me.lstSpisak2.Name = "lstSpisak2"
        Me.lstSpisak1.Size = New System.Drawing.Size(81, 332)
        Me.lstSpisak1.Location = New System.Drawing.Point(8, 8)
        Me.lstSpisak1.TabIndex = 0
        Me.lstSpisak1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lstSpisak1.BackColor = System.Drawing.SystemColors.Window
        Me.lstSpisak1.CausesValidation = True
        Me.lstSpisak1.Enabled = True
        Me.lstSpisak1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lstSpisak1.IntegralHeight = True
        Me.lstSpisak1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lstSpisak1.SelectionMode = System.Windows.Forms.SelectionMode.One
        Me.lstSpisak1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstSpisak1.Sorted = False
        Me.lstSpisak1.TabStop = True
        Me.lstSpisak1.Visible = True
        Me.lstSpisak1.MultiColumn = False
        Me.lstSpisak1.Name = "lstSpisak1"
        Me.Controls.Add(btnIztrivane)
        Me.Controls.Add(btnSort)
        Me.Controls.Add(btnZaredi)
        Me.Controls.Add(btnDobavi)
        Me.Controls.Add(lstSpisak2)
        Me.Controls.Add(lstSpisak1)
        Me.ResumeLayout(False)
    End Sub
#End Region
End Class
