''' <summary>
''' Tests drive a real form1 the way a user would: Analyze shows the form, types into txtIn and
''' clicks Button1, then each test reads label texts back by control name. The tests cover the
''' count, first, last, middle, upper-case and sentence outputs, plus the empty-input case. Using
''' disposes each returned form.
''' </summary>
Public Class Form1Tests

    ' Types into txtIn and presses "Analyze it!" on a shown form1, as a user does.
    Private Shared Function Analyze(ByVal text As String) As form1
        Dim form As New form1()
        form.Show()
        ' The string indexer searches only the form's direct children, so a renamed or nested
        ' control comes back as Nothing.
        form.Controls("txtIn").Text = text
        CType(form.Controls("Button1"), Button).PerformClick()
        Return form
    End Function

    <Fact>
    Public Sub StartRunsForm1()
        Assert.Equal(GetType(form1), GetType(form1).Assembly.EntryPoint.DeclaringType)
    End Sub

    <Fact>
    Public Sub AnalyzeShowsEveryResult()
        Using form As form1 = Analyze("hello world")
            Assert.Equal("11", form.Controls("lblNumber").Text)
            Assert.Equal("h", form.Controls("lblFirst").Text)
            Assert.Equal("d", form.Controls("lblLast").Text)
            ' Eleven characters put the sixth, a space, in the middle, which also explains the
            ' doubled space before "is" in the sentence.
            Assert.Equal(" ", form.Controls("lblMiddle").Text)
            Assert.Equal("HELLO WORLD", form.Controls("lblUC").Text)
            Assert.Equal("The string you typed has 11 characters.  The first character is h, " &
                         "the last is d, and   is in the middle.", form.Controls("lblSentence").Text)
        End Using
    End Sub

    <Fact>
    Public Sub AnalyzeEmptyStringGivesZeroAndNoLetters()
        ' An empty input must still yield "0" and blank labels instead of failing.
        Using form As form1 = Analyze("")
            Assert.Equal("0", form.Controls("lblNumber").Text)
            Assert.Equal("", form.Controls("lblFirst").Text)
            Assert.Equal("", form.Controls("lblLast").Text)
            Assert.Equal("", form.Controls("lblMiddle").Text)
        End Using
    End Sub

End Class
