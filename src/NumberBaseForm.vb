''' <summary>
''' Poses a follow-up puzzle in a random base: QuestionLabel asks how many digits equal to base
''' minus one the value of the expression has in that base, and ResultLabel shows four powers of the
''' base. Load draws the base, exponents and offsets, applies a font loaded from embedded resource
''' bytes, and stores _productAB and _productCD. Button1_Click compares the typed number with
''' _productAB minus _fourthOffset, sets _answerCorrect to 1 on a match and moves on to ResultForm.
''' FormClosed releases the font collection and the pinned handle that Load created.
''' </summary>
Public Class NumberBaseForm
    Dim _random As New Random
    Public _answerCorrect, _firstExponent, _firstOffset, _secondExponent, _secondOffset, _spareG, _spareH, _fourthOffset, _oneCount, _thirdOffset, _adjustedValue, min As Integer
    Public _productAB, _productCD, _baseNumber, cifr As Integer
    Public _binaryText, _firstTerm, _secondTerm, _thirdTerm As String
    Public _onePowers(8) As Integer
    Dim pfc As New System.Drawing.Text.PrivateFontCollection()
    Dim fontHandle As System.Runtime.InteropServices.GCHandle

    ''' <summary>
    ''' Same superscript conversion as in BinaryZerosForm: each decimal digit indexes symbols, with
    ''' the superscript minus added first for a negative value.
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

    Private Sub NumberBaseForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        min = 111
        _adjustedValue = 0
        _oneCount = 0

        ' The bytes are pinned so the address handed to AddMemoryFont stays fixed, until the form closes.
        fontHandle = System.Runtime.InteropServices.GCHandle.Alloc(My.Resources.ar, System.Runtime.InteropServices.GCHandleType.Pinned)
        pfc.AddMemoryFont(fontHandle.AddrOfPinnedObject, My.Resources.ar.Length)
        Dim font1 As New System.Drawing.Font(pfc.Families(0), 28, FontStyle.Bold)
        ResultLabel.Font = font1
        ' Next excludes its upper bound, so _baseNumber is 3 to 6 and cifr, the largest digit of
        ' that base, is 2 to 5.
        _baseNumber = _random.Next(3, 7)
        cifr = _baseNumber - 1
        QuestionLabel.Text = "Значение арифметического выражения записали в системе счисления с основанием " + CStr(_baseNumber) + ". Сколько цифр " + CStr(cifr) + " содержится в этой записи?"
        ' _firstExponent is always 2 and _secondExponent always 3, so the first two terms equal
        ' the base raised to _productAB and _productCD; with base 5 and _firstOffset 45, 25⁴⁵ is 5
        ' raised to 90.
        _firstExponent = _random.Next(2, 3)
        _firstOffset = _random.Next(40, 50)
        ' CStr adds no leading space, unlike Str in BinaryZerosForm.
        _firstTerm = CStr(_baseNumber ^ _firstExponent) + getSuperiorFigure(_firstOffset)
        _secondExponent = _random.Next(3, 4)
        _secondOffset = _random.Next(111, 222)
        _secondTerm = " + " + CStr(_baseNumber ^ _secondExponent) + getSuperiorFigure(_secondOffset)
        ' _thirdOffset (9 to 14) always lies below _fourthOffset (17 to 28), so the smaller power
        ' of the base is added and the larger one is subtracted.
        _thirdOffset = _random.Next(9, 15)
        _thirdTerm = " + " + CStr(_baseNumber) + getSuperiorFigure(_thirdOffset)
        _fourthOffset = _random.Next(17, 29)
        Dim s4 As String = " - " + CStr(_baseNumber) + getSuperiorFigure(_fourthOffset)
        ResultLabel.Text = _firstTerm + _secondTerm + _thirdTerm + s4
        _productAB = _firstExponent * _firstOffset
        _productCD = _secondExponent * _secondOffset

    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' An empty box is ignored, and non-numeric text counts as wrong.
        If AnswerBox.Text <> "" Then
            Dim i As Integer
            For i = 1 To Len(_binaryText)
                If Mid(_binaryText, i, 1) = "1" Then
                    _onePowers(i) = (Len(_binaryText) - i)
                    _oneCount = _oneCount + 1
                    If (Len(_binaryText) - i) < min Then min = (Len(_binaryText) - i)
                End If
            Next

            ' With _firstOffset 45, _productAB is 90. With _fourthOffset 20, the expected
            ' answer is 70.
            _adjustedValue = (_productAB - _fourthOffset)

            ' With _firstOffset 40 to 49 and _fourthOffset 17 to 28, the expected answer falls
            ' between 52 and 81.
            If IsNumeric(AnswerBox.Text) AndAlso CDbl(AnswerBox.Text) = _adjustedValue Then
                _answerCorrect = 1
            End If
            ' Hide leaves this instance and its fields in place while ResultForm is shown.
            Me.Hide()
            ResultForm.Show()
        End If
    End Sub

    Private Sub NumberBaseForm_FormClosed(ByVal sender As System.Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' The collection is disposed before the pin on the bytes it was built from is released.
        pfc.Dispose()
        fontHandle.Free()
    End Sub
End Class
