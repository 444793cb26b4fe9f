''' <summary>
''' Computes a piecewise function of the number typed in txtX (3x+2 below -5, 0 from -5 to 5, 3x-2
''' above 5) and shows the result in lblFx.
''' </summary>
Friend Class frmMain
	Inherits System.Windows.Forms.Form

	<STAThread()> Public Shared Sub Main()
		System.Windows.Forms.Application.Run(My.Forms.frmMain)
	End Sub

	Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub

	Private Sub btnCalculate_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnCalculate.Click
		On Error GoTo DataInvalid
		Dim Fx As Single
		Dim X As Single
		' The text is converted implicitly to Single, so non-numeric text raises an error that
		' jumps to DataInvalid.
		X = txtX.Text
		If X < -5 Then
			Fx = 3 * X + 2
		ElseIf (X >= -5) And (X <= 5) Then
			Fx = 0
		Else
			' For example, x = 6 gives 16.
			Fx = 3 * X - 2
		End If
		lblFx.Text = "Стойността на функцията F (x)" & vbNewLine & "за x = " & CStr(X) & vbNewLine & "е " & CStr(Fx)
		Exit Sub
DataInvalid: 
		MsgBox("Невалидни входни данни", MsgBoxStyle.Critical + MsgBoxStyle.OKOnly + MsgBoxStyle.DefaultButton1, "ГРЕШКА:")
		Exit Sub
	End Sub
End Class
