''' <summary>
''' Poses a puzzle built from powers of two and checks the typed answer against a count derived from
''' the exponents and the binary digits of _targetNumber. Load draws the random values, shows the
''' expression in ResultLabel using a font loaded from embedded resource bytes, and stores the two
''' exponent products. Button1_Click uses those products to compute the expected number, sets
''' _answerCorrect to 1 on a match and moves on to NumberBaseForm. FormClosed releases the font
''' collection and the pinned handle that Load created.
''' </summary>
Public Class BinaryZerosForm
    Dim _random As New Random
    Public _answerCorrect, _firstExponent, _firstOffset, _secondExponent, _secondOffset, _spareG, _spareH, _targetNumber, _oneCount, _thirdOffset, _resultValue, min, res, _maxValueA, _maxValueB As Integer
    Public _binaryText, _firstTerm, _secondTerm, _thirdTerm As String
    Public _onePowers(8), _productAB, _productCD As Integer
    Dim pfc As New System.Drawing.Text.PrivateFontCollection()
    Dim fontHandle As System.Runtime.InteropServices.GCHandle

    ''' <summary>
    ''' Each decimal digit of vv indexes the symbols array, so 567 becomes ⁵⁶⁷; for a negative value
    ''' the superscript minus at index 11 goes first and the loop starts at 1 to skip the '-'
    ''' character.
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

    Private Sub BinaryZerosForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' 111 is above any bit weight a target below 128 can have, so the first 1 found in
        ' Button1_Click replaces it.
        min = 111
        _resultValue = 0
        _oneCount = 0
        res = 0

        ' The bytes are pinned so the address handed to AddMemoryFont stays fixed, until the form closes.
        fontHandle = System.Runtime.InteropServices.GCHandle.Alloc(My.Resources.ar, System.Runtime.InteropServices.GCHandleType.Pinned)
        pfc.AddMemoryFont(fontHandle.AddrOfPinnedObject, My.Resources.ar.Length)
        Dim font1 As New System.Drawing.Font(pfc.Families(0), 28, FontStyle.Bold)
        ResultLabel.Font = font1
        ' Random.Next excludes its upper bound, so _firstExponent is always 2 and the first term
        ' always shows 4 as its base.
        _firstExponent = _random.Next(2, 3)
        _firstOffset = _random.Next(555, 999)
        ' Str puts a leading space before a non-negative number, so the label text starts with a
        ' space.
        _firstTerm = Str(2 ^ _firstExponent) + getSuperiorFigure(_firstOffset)
        _secondExponent = _random.Next(3, 5)
        _secondOffset = _random.Next(1111, 2222)
        _secondTerm = " + " + Str(2 ^ _secondExponent) + getSuperiorFigure(_secondOffset)
        _thirdOffset = _random.Next(777, 888)
        _thirdTerm = " - " + CStr(2) + getSuperiorFigure(_thirdOffset)
        ' Below 128, so at most 7 binary digits, which fit indices 1 to 7 of _onePowers.
        _targetNumber = _random.Next(77, 125)

        ResultLabel.Text = _firstTerm + _secondTerm + _thirdTerm + " - " + CStr(_targetNumber)
        ' These are the powers of two the first two terms equal: 4 raised to 600 is 2 raised to
        ' 1200.
        _productAB = _firstExponent * _firstOffset
        _productCD = _secondExponent * _secondOffset

    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If AnswerBox.Text <> "" Then
            Dim nns As Integer
            Dim vvs As Integer
            Dim zeros As Integer
            Dim i As Integer
            ' 2 raised to _productCD has _productCD + 1 binary digits.
            nns = _productCD + 1
            _binaryText = Convert.ToString(_targetNumber, 2)
            ' Mid is 1-based, so character i has weight Len - i; each 1 records that weight, bumps
            ' _oneCount and lowers min to the smallest weight, which is the number of trailing
            ' zeros.
            For i = 1 To Len(_binaryText)
                If Mid(_binaryText, i, 1) = "1" Then
                    _onePowers(i) = (Len(_binaryText) - i)
                    _oneCount = _oneCount + 1
                    If (Len(_binaryText) - i) < min Then min = (Len(_binaryText) - i)
                End If
            Next
            ' For target 80 (1010000: two ones, lowest at 4) and _productAB 1200, this gives 1195.
            vvs = _productAB - min - _oneCount + 1
            zeros = nns - vvs
            ' Non-numeric text counts as wrong. A wrong answer leaves _answerCorrect at 0.
            If IsNumeric(AnswerBox.Text) AndAlso CDbl(AnswerBox.Text) = zeros Then
                _answerCorrect = 1
            End If
            ' Hide leaves this instance and its fields in place while NumberBaseForm is shown.
            Me.Hide()
            NumberBaseForm.Show()
        End If
    End Sub

    Private Sub BinaryZerosForm_FormClosed(ByVal sender As System.Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' The collection is disposed before the pin on the bytes it was built from is released.
        pfc.Dispose()
        fontHandle.Free()
    End Sub
End Class
