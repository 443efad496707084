' Shows a worked answer built from values held on form f1, written in an embedded font with
' superscript powers of two. On load, the font resource is pinned and registered, then applied
' bold at 28 points to two labels. Each "1" in f1's binary string is recorded as its power of two,
' counting the set bits (kk) and keeping the smallest power (min). The labels then show three
' powers of two minus each set bit's power, followed by the difference f and the final value g.
' Closing the form releases the font collection and then unpins the resource.
Imports System.Runtime.InteropServices
Imports System.Drawing.Text

Public Class resh1

    Dim dd(8) As Integer, t, kk, min, f, g, h As Integer, s As String
    Dim pfc As New PrivateFontCollection()
    Dim fontHandle As GCHandle

    ''' <summary>
    ''' Maps each decimal digit to its superscript character by using the digit itself as the array
    ''' index, so -12 becomes "⁻¹²".
    ''' </summary>
    Private Function getSuperiorFigure(ByVal vv As Integer) As String
        '''задаём текстовые представления верхнего регистра для значений 0-9
        Dim s_display() As Char = {"⁰", "¹", "²", "³", "⁴", "⁵", "⁶", "⁷", "⁸", "⁹", "⁺", "⁻"}
        '''переменная для хранения результирующей строки
        Dim result As New List(Of String)
        '''переменная для преобразования типа int в строковый массив
        Dim value_array() As Char = vv.ToString.ToCharArray
        '''переменная для корректировки индексов для массива представлением в виде строк
        Dim op As Integer = 0
        If vv < 0 Then
            result.Add(s_display(11).ToString)
            ' Skips the "-" character in value_array, since the minus sign has already been added.
            op += 1
        End If
        For count As Integer = op To value_array.Length - 1
            result.Add(s_display(CInt(value_array(count).ToString)).ToString)
        Next
        Return String.Join("", result.ToArray)
    End Function

    Private Sub resh1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Pinned so the address handed to AddMemoryFont does not move, until the form closes.
        fontHandle = GCHandle.Alloc(My.Resources.ar, GCHandleType.Pinned)
        pfc.AddMemoryFont( _
                            fontHandle.AddrOfPinnedObject(), _
                            My.Resources.ar.Length _
                            )
        Dim superior_font As New Font( _
                                    pfc.Families(0), 28, FontStyle.Bold _
                                    )
        Me.ExpansionLabel.Font = superior_font
        Me.TitleLabel.Font = superior_font

        TitleLabel.Text = f1.ResultLabel.Text
        ExpansionLabel.Text = ""
        s = f1._binaryText
        StepDescriptionLabel.Text &= f1._targetNumber & " = " & s
        min = 999
        ' dd(o) gets the power of the bit at string position o. For s = "1010" this gives dd(1)=3,
        ' dd(3)=1, kk=2 and min=1.
        For o = 1 To Len(s)
            If Mid(s, o, 1) = "1" Then
                dd(o) = Len(s) - o
                kk = kk + 1
                If Len(s) - o < min Then min = Len(s) - o
            End If
        Next

        ' Bubble sort of dd(1..Len(s)) into ascending order, so the zeros from "0" positions move
        ' to the front.
        For i = 1 To Len(f1._binaryText)
            For j = 1 To Len(f1._binaryText) - 1
                If dd(j) > dd(j + 1) Then
                    t = dd(j)
                    dd(j) = dd(j + 1)
                    dd(j + 1) = t
                End If
            Next
        Next

        Me.ExpansionLabel.Text = ExpansionLabel.Text & 2 & getSuperiorFigure(f1._productCD) & "+" & 2 & getSuperiorFigure(f1._productAB) & "+" & 2 & getSuperiorFigure(f1._thirdOffset)
        ' Adds a "-2^p" term for each set bit from left to right, so the highest power comes
        ' first.
        For j = 1 To Len(f1._binaryText)
            If Mid(s, j, 1) = "1" Then
                ExpansionLabel.Text = ExpansionLabel.Text & "-" & 2 & getSuperiorFigure(Len(s) - j)
            End If
        Next
        f = f1._thirdOffset - min
        DifferenceLabel.Text = f1._thirdOffset & " - " & min & " = " & f
        ' kk - 1 leaves out the smallest power already used in f; e.g. _thirdOffset=10, min=2, kk=3
        ' gives f=8 and g=8.
        g = f - (kk - 1) + 2
        AnswerLabel.Text = AnswerLabel.Text & f & " - " & kk - 1 & " + 2 = " & g
    End Sub

    Private Sub resh1_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        pfc.Dispose()
        fontHandle.Free()
    End Sub
End Class
