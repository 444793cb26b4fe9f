' Shows a window whose background turns blue or red when the matching button is clicked, with Main
' starting the message loop on this form.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form
	Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
    End Sub
	Private Sub btnBlu_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnBlu.Click
        ' Child controls without their own BackColor take on the form's colour as well.
        Me.BackColor = System.Drawing.Color.Blue
	End Sub
	Private Sub btnRed_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnRed.Click
        Me.BackColor = System.Drawing.Color.Red
	End Sub
	Private Ime As New VB6.FixedLengthString(5)

    <STAThread()> _
    Public Shared Sub Main()
        Application.Run(Form1)
    End Sub
End Class
