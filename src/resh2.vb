' Shows a worked solution on a form by reading a binary string and exponent values from
' BinaryZerosForm and writing the number as a sum and difference of powers of two, with
' superscript exponents. It also derives a digit count, a count of ones and the answer from their
' difference. Load does all the work once, starting by loading a font from resources into a
' private collection. FormClosed releases that collection and the pinned buffer.
Imports System.Drawing.Text
Imports System.Runtime.InteropServices


Public Class resh2
    Dim dd(8) As Integer
    Dim t, kk, min, f, g, h As Integer
    Dim s As String
    Dim pFonts As PrivateFontCollection = New PrivateFontCollection
    Dim fontHandle As GCHandle

    ''' <summary>
    ''' Builds the superscript form of an integer: a leading minus maps to the superscript minus,
    ''' then each remaining digit's text converts to its index in the table, so -12 gives "⁻¹²".
    ''' </summary>
    Private Function getSuperiorFigure(ByVal vv As Integer) As String
        Dim HighFigureArray(11) As Char
        HighFigureArray(0) = "⁰"
        HighFigureArray(1) = "¹"
        HighFigureArray(2) = "²"
        HighFigureArray(3) = "³"
        HighFigureArray(4) = "⁴"
        HighFigureArray(5) = "⁵"
        HighFigureArray(6) = "⁶"
        HighFigureArray(7) = "⁷"
        HighFigureArray(8) = "⁸"
        HighFigureArray(9) = "⁹"
        HighFigureArray(10) = "⁺"
        HighFigureArray(11) = "⁻"

        Dim charlist As New List(Of String)
        Dim oriFigure = vv.ToString.ToCharArray
        Dim i As Integer = 0

        If vv < 0 Then
            charlist.Add(HighFigureArray(11).ToString)
            i += 1
        End If

        For n = i To oriFigure.Length - 1
            charlist.Add(HighFigureArray(oriFigure(n).ToString).ToString)
        Next

        Return String.Join("", charlist.ToArray)
    End Function


    Private Sub resh2_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' Pinned so the address given to AddMemoryFont stays fixed while the font is in use, until
        ' the form closes.
        fontHandle = GCHandle.Alloc(My.Resources.ar, GCHandleType.Pinned)
        pFonts.AddMemoryFont(fontHandle.AddrOfPinnedObject(), My.Resources.ar.Length)

        Dim memFont As Font

        memFont = New Font(pFonts.Families(0), 28, FontStyle.Bold)
        PowersLabel.Font = memFont
        NumberLabel.Font = memFont

        NumberLabel.Text = BinaryZerosForm.ResultLabel.Text
        PowersLabel.Text = ""
        s = BinaryZerosForm._binaryText
        StepOneLabel.Text &= BinaryZerosForm._targetNumber & " = " & s
        ' The digit count is the highest power plus one, e.g. BinaryZerosForm._productCD = 7 gives 8.
        Dim q As Integer = BinaryZerosForm._productCD + 1
        ' min starts at 999 as a sentinel and keeps that value if s has no "1"; kk counts the ones
        ' found.
        min = 999
        For k = 1 To Len(s)
            If Mid(s, k, 1) = "1" Then
                ' A "1" at 1-based position k has power Len(s) - k, so s = "1010" stores 3 and 1,
                ' giving kk = 2 and min = 1.
                dd(k) = Len(s) - k
                kk += 1
                If Len(s) - k < min Then
                    min = Len(s) - k
                End If
            End If
        Next
        ' Bubble sort of dd into ascending order by swapping neighbours; slots never set stay zero
        ' and sort to the front.
        For k = 1 To Len(f1._binaryText)
            For z = 1 To (Len(f1._binaryText) - 1)
                If dd(z) > dd(z + 1) Then
                    t = dd(z)
                    dd(z) = dd(z + 1)
                    dd(z + 1) = t
                End If
            Next
        Next
        PowersLabel.Text &= 2 & getSuperiorFigure(BinaryZerosForm._productCD) & "+" & 2 & getSuperiorFigure(BinaryZerosForm._productAB) & "-" & 2 & getSuperiorFigure(BinaryZerosForm._thirdOffset)
        ' Appends a "-2" term with a superscript power for each "1" in s, from the highest power
        ' to the lowest.
        For k = 1 To Len(f1._binaryText)
            If Mid(s, k, 1) = "1" Then
                PowersLabel.Text &= "-" & 2 & getSuperiorFigure(Len(s) - k)
            End If
        Next
        DigitCountLabel.Text = "Количество разрядов = " & q
        ' With BinaryZerosForm._productAB = 5, min = 1, kk = 2 this gives 5 - 1 - 2 + 1 = 3. The koled text repeats
        ' these terms, so change both together.
        Dim qq As Integer = BinaryZerosForm._productAB - min - kk + 1
        Dim qw As Integer = q - qq

        koled.Text = "Количество единиц = " & BinaryZerosForm._productAB & " - " & min & " - " & kk & " + " & 1 & " = " & qq
        ' f is the third offset minus the lowest set power.
        f = BinaryZerosForm._thirdOffset - min
        AnswerLabel.Text = "Ответ: " & q & " - " & qq & " = " & qw
    End Sub

    Private Sub resh2_FormClosed(sender As System.Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' The collection is disposed before the handle is freed, since the pinned bytes back its
        ' font.
        pFonts.Dispose()
        fontHandle.Free()
    End Sub
End Class
