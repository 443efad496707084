''' <summary>
''' Shows a random sum of powers of two with a number subtracted, then grades the typed answer. Load
''' draws the numbers, loads a font from embedded resource bytes and fills ResultLabel, writing each
''' exponent in superscript digits. Button1_Click works out the expected answer from _thirdOffset
''' and the binary digits of _targetNumber, sets _answerCorrect to 1 on a match and moves on to
''' BinaryZerosForm. FormClosed releases the font collection and the pinned handle that Load took.
''' The fields are Public so other forms can reach them, and ege sets fam before this form is shown.
''' </summary>
Public Class f1
    Dim _random As New Random
    Public _answerCorrect, _targetNumber, _productCD, _productAB, _thirdOffset As Integer
    Public _binaryText, fam As String
    Dim pfc As New System.Drawing.Text.PrivateFontCollection()
    Dim fontHandle As System.Runtime.InteropServices.GCHandle

    ''' <summary>
    ''' Maps each decimal digit to the superscript character at that index in symbols. For a
    ''' negative value it adds the superscript minus and skips the '-' character, so 555 becomes ⁵⁵⁵
    ''' and -12 becomes ⁻¹².
    ''' </summary>
    Private Function getSuperiorFigure(ByVal vv As Integer) As String
        Dim symbols() = {"⁰"c, "¹"c, "²"c, "³"c, "⁴"c, "⁵"c, "⁶"c, "⁷"c, "⁸"c, "⁹"c, "⁺"c, "⁻"c}
        Dim supStr As New List(Of String)
        Dim arrStr() As Char = vv.ToString.ToCharArray
        Dim i1 As Integer = 0
        If vv < 0 Then
            supStr.Add(symbols(11).ToString)
            i1 = i1 + 1
        End If
        For i As Integer = i1 To arrStr.Length - 1
            supStr.Add(symbols(CInt(arrStr(i).ToString)).ToString)
        Next
        Return String.Join("", supStr.ToArray)
    End Function

    Private Sub f1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The bytes are pinned so the address handed to AddMemoryFont stays fixed, until the form closes.
        fontHandle = System.Runtime.InteropServices.GCHandle.Alloc(My.Resources.ar, System.Runtime.InteropServices.GCHandleType.Pinned)
        pfc.AddMemoryFont(fontHandle.AddrOfPinnedObject, My.Resources.ar.Length)
        Dim font1 As New System.Drawing.Font(pfc.Families(0), 28, FontStyle.Bold)
        ResultLabel.Font = font1
        ' The ranges of BinaryZerosForm: 4 to a power, 8 or 16 to a power, so _productCD > _productAB >
        ' _thirdOffset, and _targetNumber has 7 binary digits, fewer than _thirdOffset.
        Dim a As Integer = _random.Next(2, 3)
        Dim b As Integer = _random.Next(555, 999)
        Dim c As Integer = _random.Next(3, 5)
        Dim d As Integer = _random.Next(1111, 2222)
        _thirdOffset = _random.Next(777, 888)
        _targetNumber = _random.Next(77, 125)
        ' 2 ^ a gives a Double, which CStr prints as a whole number such as 4 or 16.
        ResultLabel.Text = CStr(2 ^ a) + getSuperiorFigure(b) + " + " + CStr(2 ^ c) + getSuperiorFigure(d) + " + " + CStr(2) + getSuperiorFigure(_thirdOffset) + " - " + CStr(_targetNumber)
        _productAB = a * b
        _productCD = c * d
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' An empty answer does nothing, and the form stays open.
        If AnswerBox.Text <> "" Then
            ' kk counts the 1 bits. min ends as the power of the lowest 1 bit, because later
            ' positions give a smaller Len - i.
            Dim kk As Integer = 0
            Dim min As Integer = 999
            _binaryText = Convert.ToString(_targetNumber, 2)
            For i As Integer = 1 To Len(_binaryText)
                If Mid(_binaryText, i, 1) = "1" Then
                    kk = kk + 1
                    If (Len(_binaryText) - i) < min Then min = (Len(_binaryText) - i)
                End If
            Next
            ' The count resh1 explains. Non-numeric text counts as wrong, as in the other task forms.
            If IsNumeric(AnswerBox.Text) AndAlso CDbl(AnswerBox.Text) = (_thirdOffset - min) - (kk - 1) + 2 Then
                ' On a wrong answer the field keeps its default of 0.
                _answerCorrect = 1
            End If
            Me.Hide()
            BinaryZerosForm.Show()
        End If
    End Sub

    Private Sub f1_FormClosed(ByVal sender As System.Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' The collection is disposed before the pin is freed, so the font memory stays valid while
        ' the collection can still use it.
        pfc.Dispose()
        fontHandle.Free()
    End Sub
End Class
