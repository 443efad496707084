Imports System.Numerics
Imports System.Text.RegularExpressions
Imports CCstep.My
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The forms reach each other through My.Forms, so each test starts with none of them open.
Public Class FormTests
    Private ReadOnly Forms As MyProject.MyForms = MyProject.Forms

    ''' <summary>
    ''' Assigning Nothing to a My.Forms property means the next access builds a new form, so every
    ''' test reads freshly drawn task numbers and no earlier grade or surname.
    ''' </summary>
    Public Sub New()
        Forms.ege = Nothing
        Forms.f1 = Nothing
        Forms.BinaryZerosForm = Nothing
        Forms.NumberBaseForm = Nothing
        Forms.ResultForm = Nothing
        Forms.resh1 = Nothing
        Forms.resh2 = Nothing
        Forms.resh3 = Nothing
    End Sub

    ' Evaluates the expression a task form shows, e.g. "4⁵⁹⁰ + 16¹⁸⁵⁶ - 2⁸⁰⁷ - 90", and counts the
    ' digit in its record in the base.
    Private Shared Function CountDigits(ByVal expression As String, ByVal base As Integer, ByVal digit As Integer) As Integer
        ' Sums the signed terms exactly as BigInteger, since powers such as 16 to the 1856th far
        ' exceed any fixed-size integer.
        Dim value As BigInteger = 0
        ' Each match is an optional sign, a base in ordinary digits and an optional superscript
        ' exponent; "2³ - 1" gives the terms +2³ and -1.
        For Each term As Match In Regex.Matches(expression, "([+-]?)\s*(\d+)([⁰¹²³⁴⁵⁶⁷⁸⁹]*)")
            Dim power As Integer = 1
            If term.Groups(3).Value <> "" Then
                ' Each superscript character is mapped to its position in the digit string, and
                ' the positions are joined and read as a decimal number, so "¹⁸⁵⁶" becomes 1856.
                power = CInt(String.Concat(term.Groups(3).Value.Select(Function(c) "⁰¹²³⁴⁵⁶⁷⁸⁹".IndexOf(c))))
            End If
            ' For "2³ - 1" the sum is 8 - 1 = 7.
            value += If(term.Groups(1).Value = "-", -1, 1) * BigInteger.Pow(BigInteger.Parse(term.Groups(2).Value), power)
        Next
        Dim count As Integer = 0
        ' The lowest digit in the base is read off first and then dropped by integer division; 7
        ' in base 2 is 111, so counting digit 1 returns 3.
        While value > 0
            If value Mod base = digit Then count += 1
            value /= base
        End While
        Return count
    End Function

    Private Shared Function AnswerOf(ByVal answerLine As String) As Integer
        ' Reads the number after the last "= " in a solution line, so "… = 12" gives 12.
        Return CInt(answerLine.Substring(answerLine.LastIndexOf("= ") + 2))
    End Function

    ' Goes from the start form through the three tasks, answering each with its true count plus
    ' the given offset.
    Private Sub Walk(ByVal offset1 As Integer, ByVal offset2 As Integer, ByVal offset3 As Integer)
        Forms.ege.Show()
        Forms.ege.SurnameBox.Text = "Иванов"
        Forms.ege.Button1.PerformClick()
        ' An offset of 0 answers with the true count of ones; any other offset makes the answer
        ' wrong by exactly that much.
        Forms.f1.AnswerBox.Text = CStr(CountDigits(Forms.f1.ResultLabel.Text, 2, 1) + offset1)
        Forms.f1.Button1.PerformClick()
        With Forms.BinaryZerosForm
            ' Clicking Button1 on f1 shows BinaryZerosForm, whose task is the count of zeros in
            ' base 2.
            .AnswerBox.Text = CStr(CountDigits(.ResultLabel.Text, 2, 0) + offset2)
            .Button1.PerformClick()
        End With
        With Forms.NumberBaseForm
            ' Task 3 counts the highest digit, one less than the form's own base, in that base.
            .AnswerBox.Text = CStr(CountDigits(.ResultLabel.Text, ._baseNumber, ._baseNumber - 1) + offset3)
            .Button1.PerformClick()
        End With
    End Sub

    <Fact>
    Public Sub StartForm_WithSurname_StartsTask1()
        Forms.ege.Show()
        Forms.ege.SurnameBox.Text = "Петрова"
        Forms.ege.Button1.PerformClick()
        ' f1 receives the surname through its public fam field before it is shown.
        Assert.Equal("Петрова", Forms.f1.fam)
        Assert.True(Forms.f1.Visible)
        Assert.False(Forms.ege.Visible)
    End Sub

    <Fact>
    Public Sub StartForm_EmptySurname_StaysOpen()
        Forms.ege.Show()
        Forms.ege.Button1.PerformClick()
        Assert.True(Forms.ege.Visible)
        ' Reading Forms.f1 here creates a new hidden form whose fam was never assigned.
        Assert.Null(Forms.f1.fam)
        Assert.False(Forms.f1.Visible)
    End Sub

    <Fact>
    Public Sub Task1_EmptyAnswer_StaysOpen()
        ' Showing f1 runs its Load handler, which draws the numbers and fills ResultLabel before
        ' the click.
        Forms.f1.Show()
        Forms.f1.Button1.PerformClick()
        Assert.True(Forms.f1.Visible)
        Assert.False(Forms.BinaryZerosForm.Visible)
    End Sub

    <Fact>
    Public Sub Results_RightTasks1And2_WrongTask3_ShowOnlyTask3Solution()
        ' Tasks 1 and 2 get their true counts and task 3 is one too high.
        Walk(0, 0, 1)
        Dim answer3 As Integer = CountDigits(Forms.NumberBaseForm.ResultLabel.Text, Forms.NumberBaseForm._baseNumber, Forms.NumberBaseForm._baseNumber - 1)
        With Forms.ResultForm
            Assert.True(.Visible)
            Assert.Equal("Иванов", .NameLabel.Text)
            Assert.Equal("Задача №1 - ПРАВИЛЬНО!!!", .ResultLabel1.Text)
            Assert.Equal("Задача №2 - ПРАВИЛЬНО!!!", .ResultLabel2.Text)
            Assert.Equal("Задача №3 - НЕПРАВИЛЬНО!!!", .ResultLabel3.Text)
            Assert.Equal("Ваш ответ: " & Forms.BinaryZerosForm.AnswerBox.Text, .AnswerLabel2.Text)
            ' The shown answer is the typed one, one above the true count recomputed just before.
            Assert.Equal("Ваш ответ: " & (answer3 + 1), .AnswerLabel3.Text)
            Assert.False(.TaskButton1.Visible)
            Assert.False(.TaskButton2.Visible)
            Assert.True(.TaskButton3.Visible)
            .TaskButton3.PerformClick()
        End With
        ' The solution form repeats the task 3 question and must give the true count rather than
        ' the typed answer.
        Assert.Equal(Forms.NumberBaseForm.ResultLabel.Text, Forms.resh3.QuestionLabel.Text)
        Assert.Equal(answer3, AnswerOf(Forms.resh3.AnswerLabel.Text))
    End Sub

    <Fact>
    Public Sub Results_WrongTasks1And2_SolutionsShowTrueCounts()
        ' Task 1 is one too high and task 2 one too low, so both are graded wrong.
        Walk(1, -1, 0)
        Dim ones1 As Integer = CountDigits(Forms.f1.ResultLabel.Text, 2, 1)
        Dim zeros2 As Integer = CountDigits(Forms.BinaryZerosForm.ResultLabel.Text, 2, 0)
        With Forms.ResultForm
            Assert.Equal("Задача №1 - НЕПРАВИЛЬНО!!!", .ResultLabel1.Text)
            Assert.Equal("Ваш ответ: " & (ones1 + 1), .AnswerLabel1.Text)
            Assert.Equal("Задача №2 - НЕПРАВИЛЬНО!!!", .ResultLabel2.Text)
            Assert.Equal("Задача №3 - ПРАВИЛЬНО!!!", .ResultLabel3.Text)
            .TaskButton1.PerformClick()
            .TaskButton2.PerformClick()
        End With
        Assert.Equal(ones1, AnswerOf(Forms.resh1.AnswerLabel.Text))
        Assert.Equal(Forms.BinaryZerosForm.ResultLabel.Text, Forms.resh2.NumberLabel.Text)
        Assert.Equal(zeros2, AnswerOf(Forms.resh2.AnswerLabel.Text))
        ' Button1 on the result form leads back to the start form, and the same form instances are
        ' then used again for a second round.
        Forms.ResultForm.Button1.PerformClick()
        Assert.True(Forms.ege.Visible)
        ' A second round with right answers is graded anew.
        Walk(0, 0, 0)
        Assert.Equal("Задача №1 - ПРАВИЛЬНО!!!", Forms.ResultForm.ResultLabel1.Text)
        Assert.Equal("Задача №2 - ПРАВИЛЬНО!!!", Forms.ResultForm.ResultLabel2.Text)
        ' As in the first round, a task's solution button stays hidden when its answer is right.
        Assert.False(Forms.ResultForm.TaskButton1.Visible)
    End Sub

    <Fact>
    Public Sub Results_NonNumericAnswers_CountAsWrong()
        Forms.ege.Show()
        Forms.ege.SurnameBox.Text = "Иванов"
        Forms.ege.Button1.PerformClick()
        Forms.f1.AnswerBox.Text = "abc"
        Forms.f1.Button1.PerformClick()
        ' Each text is non-empty, so no form stays open, yet none of them reads as a number.
        Forms.BinaryZerosForm.AnswerBox.Text = " "
        Forms.BinaryZerosForm.Button1.PerformClick()
        Forms.NumberBaseForm.AnswerBox.Text = "7 a"
        Forms.NumberBaseForm.Button1.PerformClick()
        With Forms.ResultForm
            Assert.True(.Visible)
            Assert.Equal("Задача №1 - НЕПРАВИЛЬНО!!!", .ResultLabel1.Text)
            Assert.Equal("Задача №2 - НЕПРАВИЛЬНО!!!", .ResultLabel2.Text)
            Assert.Equal("Задача №3 - НЕПРАВИЛЬНО!!!", .ResultLabel3.Text)
        End With
    End Sub

    <Fact>
    Public Sub FontForms_AfterGarbageCollection_StillPaint()
        ' Mono hands an exception thrown in painting to Application.ThreadException and goes on.
        Dim paintError As Exception = Nothing
        ' The handler only records the exception so that the assertion at the end can report it.
        Dim onPaintError As Threading.ThreadExceptionEventHandler = Sub(sender, e) paintError = e.Exception
        AddHandler System.Windows.Forms.Application.ThreadException, onPaintError
        Walk(1, 1, 1)
        Forms.ResultForm.TaskButton1.PerformClick()
        Forms.ResultForm.TaskButton2.PerformClick()
        Forms.ResultForm.TaskButton3.PerformClick()
        Dim fontForms As Form() = {Forms.f1, Forms.BinaryZerosForm, Forms.NumberBaseForm, Forms.resh1, Forms.resh2, Forms.resh3}
        For Each shown As Form In fontForms
            shown.Show()
        Next
        ' Lets the newly shown forms paint once before the collections.
        Application.DoEvents()
        ' Collecting, waiting for finalizers and collecting again also reclaims objects freed by
        ' finalizers, so memory font bytes that stayed unpinned could be moved or freed before the
        ' repaint.
        GC.Collect()
        GC.WaitForPendingFinalizers()
        GC.Collect()
        For Each shown As Form In fontForms
            ' Refresh paints at once, so each form draws with its memory font after the
            ' collections.
            shown.Refresh()
        Next
        Application.DoEvents()
        ' The handler is removed before the assertion so it cannot catch errors from later tests.
        RemoveHandler System.Windows.Forms.Application.ThreadException, onPaintError
        Assert.Null(paintError)
    End Sub
End Class
