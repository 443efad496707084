' Builds a worked-solution form: on load it pins an embedded font in memory, registers it with a
' private font collection and applies it to three labels. It then fills the labels with power
' expressions built from NumberBaseForm's base and exponent fields, written with superscript
' digits. The string in s is scanned for '1' characters, whose place exponents feed the term list.
' On close the collection is disposed and the pinned font memory is released.
Imports System.Drawing.Text
Imports System.Runtime.InteropServices


Public Class resh3
    Dim dd(8) As Integer, t As Integer, kk As Integer, min As Integer, f As Integer, g As Integer, h As Integer, s As String
    Dim pfc As PrivateFontCollection = New PrivateFontCollection
    Dim fontHandle As GCHandle
    ''' <summary>
    ''' Maps each decimal digit of vv to its superscript character and, for negatives, adds ⁻ while
    ''' skipping the source '-' sign; for example -12 becomes ⁻¹².
    ''' </summary>
    Private Function getSuperiorFigure(ByVal vv As Integer) As String
        Dim chars As Char() = New Char(11) {"⁰"c, "¹"c, "²"c, "³"c, "⁴"c, "⁵"c, "⁶"c, "⁷"c, "⁸"c, "⁹"c, "⁺"c, "⁻"c}
        Dim superior As List(Of String) = New List(Of String)()
        Dim temp As Char() = vv.ToString().ToCharArray()
        Dim idx As Integer = 0
        If (vv < 0) Then
            superior.Add(chars(11).ToString())
            idx = idx + 1
        End If

        For i As Integer = idx To (temp.Length) - 1
            superior.Add(chars(CInt(temp(i).ToString())).ToString())
        Next
        Return String.Join("", superior.ToArray())
    End Function
    Private Sub resh3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Вставка шрифта из ресурсов:

        fontHandle = GCHandle.Alloc(My.Resources.ar, GCHandleType.Pinned)
        ' The resource array stays pinned so the address passed to AddMemoryFont stays valid until
        ' FormClosed frees the handle.
        pfc.AddMemoryFont( _
                fontHandle _
                .AddrOfPinnedObject(), My.Resources.ar.Length)

        ' Получим новый объект шрифта:
        Dim fnt As Font = New Font(pfc.Families(0), 28, FontStyle.Bold)

        TermsLabel.Font = fnt
        QuestionLabel.Font = fnt
        ExponentLabel.Font = fnt

        QuestionLabel.Text = NumberBaseForm.ResultLabel.Text
        TermsLabel.Text = ""

        ' 999 is larger than any place exponent, so the first '1' found sets min; for s = 0110 the
        ' exponents are 2 and 1, giving min 1.
        min = 999
        For i As Integer = 1 To Len(s)
            If (Mid(s, i, 1) = "1") Then
                dd(i) = Len(s) - i
                kk = kk + 1
                If (Len(s) - i < min) Then
                    min = Len(s) - i
                End If
            End If
        Next


        For i As Integer = 1 To Len(f1._binaryText)
            For j As Integer = 1 To Len(f1._binaryText) - 1
                ' Bubble sort puts dd(1) onward in ascending order, so 2,0,1 becomes 0,1,2; the
                ' range comes from f1._binaryText, not from s.
                If (dd(j) > dd(j + 1)) Then
                    t = dd(j)
                    dd(j) = dd(j + 1)
                    dd(j + 1) = t
                End If
            Next
        Next
        ExponentLabel.Text = NumberBaseForm._baseNumber & getSuperiorFigure(NumberBaseForm._productAB) & " - " & NumberBaseForm._baseNumber & getSuperiorFigure(NumberBaseForm._fourthOffset)
        With TermsLabel
            .Text = .Text & NumberBaseForm._baseNumber & getSuperiorFigure(NumberBaseForm._productCD) & "+" & NumberBaseForm._baseNumber & getSuperiorFigure(NumberBaseForm._productAB) & " - " & NumberBaseForm._baseNumber & getSuperiorFigure(NumberBaseForm._fourthOffset) & "+" & NumberBaseForm._baseNumber & getSuperiorFigure(NumberBaseForm._thirdOffset)
        End With
        For i As Integer = 1 To Len(f1._binaryText)
            If (Mid(s, i, 1) = "1") Then
                With TermsLabel
                    ' Appends a −2ⁿ term for each '1' in s, where n is its place exponent, so 101
                    ' appends -2²-2⁰.
                    .Text = .Text & "-" & 2 & getSuperiorFigure(Len(s) - i)
                End With
            End If
        Next
        ' The count is _productAB minus _fourthOffset, so 10 and 3 give 7.
        f = NumberBaseForm._productAB - NumberBaseForm._fourthOffset

        With StepTwoLabel
            .Text = .Text & NumberBaseForm._fourthOffset & " нулей и " & NumberBaseForm._productAB & " - " & NumberBaseForm._fourthOffset & " цифр " & NumberBaseForm.cifr
        End With

        With AnswerLabel
            .Text = .Text & "Количество цифр " & NumberBaseForm.cifr & " = " & f
        End With

    End Sub

    Private Sub resh3_FormClosed(ByVal sender As System.Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        ' The collection is disposed before the handle is freed, because the registered font reads
        ' from the pinned memory.
        pfc.Dispose()
        fontHandle.Free()
    End Sub
End Class
