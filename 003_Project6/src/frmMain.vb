' A form that keeps whole numbers typed by the user in the first list box, removes the selected
' entry on request, and shows the numbers in descending order in the second list box. Sorting
' first runs the load handler, which refills the shared Short array from the first list, then
' sorts that array.
Partial Friend Class frmMain
	Public Sub New()
        MyBase.New()
        InitializeComponent()
	End Sub

    Private Sub btnDobavi_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnDobavi.Click
        On Error GoTo ErrHandler
        Dim giStoinost As Short
        Dim ВХОДНИ_ДАННИ As String
        ВХОДНИ_ДАННИ = InputBox("Моля, въведете стойността на новия елемент:", "ВХОД:")

        'Ако х.д са целочисленни
        giStoinost = CShort(ВХОДНИ_ДАННИ)
        lstSpisak1.Items.Add(CStr(giStoinost))
        Exit Sub

' Error 13 covers non-numeric text and error 6 covers values outside the Short range, such as
' 40000; an empty reply, including Cancel, is ignored without a message.
ErrHandler:
        'В случай на некоректни входни данни
        If (Err.Number = 13 Or Err.Number = 6) And ВХОДНИ_ДАННИ <> "" Then MsgBox("Некоректни входни данни!", MsgBoxStyle.Critical, "ГРЕШКА!")
    End Sub

    Private Sub btnIztrivane_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnIztrivane.Click
        If lstSpisak1.SelectedIndex >= 0 Then
            lstSpisak1.Items.RemoveAt(lstSpisak1.SelectedIndex)
        End If
    End Sub

    Private Sub btnSort_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnSort.Click
        Dim iLen As Short
        Dim iTemp As Short
        Dim I As Short
        Dim j As Short

        iLen = lstSpisak1.Items.Count
        ' изпълнява Zaredi
        btnZaredi_Click(btnZaredi, New System.EventArgs())

        ' Сортиране на масива с пряк избор
        For I = 0 To iLen - 1
            For j = I To iLen - 1
                If giMasiv(I) < giMasiv(j) Then
                    iTemp = giMasiv(I)
                    giMasiv(I) = giMasiv(j)
                    giMasiv(j) = iTemp
                End If
            Next j
        Next I

        ' Изчистване на listbox2 и запълване на нов сортиран масив със сортираните данни 
        lstSpisak2.Items.Clear()
        For I = 0 To iLen - 1
            lstSpisak2.Items.Add(CStr(giMasiv(I)))
        Next I
    End Sub

    Dim giMasiv() As Short

    Private Sub btnZaredi_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnZaredi.Click
        Dim iLen As Short ' промлива за броя на елементите
        Dim i As Short

        iLen = lstSpisak1.Items.Count
        ReDim giMasiv(iLen - 1)

        ' Зареждане на масива с всички елементи от listbox1 
        For i = 0 To iLen - 1
            ' Selecting each row makes Text return that item, which is converted to Short.
            lstSpisak1.SelectedIndex = i
            giMasiv(i) = lstSpisak1.Text
        Next i

    End Sub
End Class
