''' <summary>
''' Fills the labels from the text box when the button is clicked, showing the text's length, its
''' first, last and middle characters, and its upper-case form, then a sentence built from those
''' labels.
''' </summary>
Public Class form1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim strIn As String = txtIn.Text
        Dim length As Integer = Len(strIn)

        Me.lblNumber.Text = length
        Me.lblFirst.Text = Mid(strIn, 1, 1)
        ' Math.Max keeps the start at 1 for empty input, since Mid rejects a start of 0.
        Me.lblLast.Text = Mid(strIn, Math.Max(length, 1), 1)
        ' Length 5 gives 5\2+1 = 3, the exact middle; length 4 also gives 3, the later of the two
        ' middle characters.
        Me.lblMiddle.Text = Mid(strIn, length \ 2 + 1, 1)
        Me.lblUC.Text = UCase(strIn)
        Me.lblSentence.Text = "The string you typed has " & _
                               Me.lblNumber.Text & " characters.  The first character is " _
                            & Me.lblFirst.Text & ", " & _
                            "the last is " & Me.lblLast.Text & ", and " & Me.lblMiddle.Text & " " _
                            & "is in the middle."

    End Sub

End Class
