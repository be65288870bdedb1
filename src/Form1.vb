''' <summary>
''' Main window that builds a keyword cipher alphabet and applies it to the input text in either
''' direction.
''' </summary>
Public Class Form1

    Public Alphabet() As String = {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z"}
    Public EncryptInput As String
    Public KeywordInput As String
    ''' <summary>
    ''' Holds 26 slots, 0 to 25. Slot l is the cipher letter for Alphabet(l).
    ''' </summary>
    Public KeywordOutput(25) As String
    Public exists As Boolean = False



    ''' <summary>
    ''' EncodeAlphabet must run before the loop because it reloads EncryptInput from InputTextBox.
    ''' Example with keyword "KEY": input "bay" becomes "EKX". Output is uppercase and non-letters
    ''' pass through unchanged.
    ''' </summary>
    Private Sub Encrypt_Click(sender As Object, e As EventArgs) Handles EncryptButton.Click


        If InputTextBox.Text = "" Or Not KeyWordBox.Text Like "*[a-zA-Z]*" Then
            MsgBox("Please Input Text into both Keyword and Input Boxes.", MsgBoxStyle.Exclamation, MessageBoxButtons.OK)
            Exit Sub
        End If

        'Call Alphabet Encoding Sub
        EncodeAlphabet()

        'For Every Letter of the Alphabet
        For l = 0 To 25

            'Replace Alphabet at Letter with Corresponding Cipher Letter
            EncryptInput = EncryptInput.Replace(Alphabet(l).ToLower, KeywordOutput(l))
        Next

        'Set the Output String as the Active Out String
        OutputTextBox.Text = EncryptInput
    End Sub

    ''' <summary>
    ''' Decrypting "EKX" with keyword "KEY" gives "BAY". Any uppercase input is lowercased first, so
    ''' case is not kept.
    ''' </summary>
    Private Sub Decrypt_Click(sender As Object, e As EventArgs) Handles DecryptButton.Click

        If InputTextBox.Text = "" Or Not KeyWordBox.Text Like "*[a-zA-Z]*" Then
            MsgBox("Please Input Text into both Keyword and Input Boxes.", MsgBoxStyle.Exclamation, MessageBoxButtons.OK)
            Exit Sub
        End If

        EncodeAlphabet()

        'For Every Letter of the Alphabet
        For l = 0 To 25

            'Replace KeywordInput at Letter with Corresponding Cipher Letter
            EncryptInput = EncryptInput.Replace(KeywordOutput(l).ToLower, Alphabet(l))
        Next

        'Set the Output String as the Active Out String
        OutputTextBox.Text = EncryptInput
    End Sub

    ' Alphabet Encoding Sub -- Builds the Cipher Code
    Public Sub EncodeAlphabet()

        'Clear Old Output
        Array.Clear(KeywordOutput, 0, 26)

        'Get Input String for Decrypting
        EncryptInput = InputTextBox.Text

        ' Encrypt searches for lowercase letters and writes uppercase cipher letters, and decrypt
        ' does the reverse, so a letter already replaced is never matched again later in the loop.
        EncryptInput = EncryptInput.ToLower

        'Clear Non-Alphabetic Characters from Keyword
        KeywordInput = KeyWordBox.Text

        ' Uppercase so that keyword letters compare equal to the Alphabet entries in the duplicate
        ' checks.
        KeywordInput = KeywordInput.ToUpper

        ' The keyword keeps at least one letter after this strip, because KeywordInput(0) is read
        ' without a length check: the empty-box test in the click handlers also refuses a keyword
        ' with no letters, like "123".
        KeywordInput = System.Text.RegularExpressions.Regex.Replace(KeywordInput, "[^a-zA-Z]+?", "")

        'Grab First Letter of Keyword
        Dim n As Integer = 1
        ' The first keyword letter is always placed, so the loop below starts comparing from i =
        ' 1.
        KeywordOutput(0) = KeywordInput(0)

        'Grab Other Letters of Keyword 
        For i = 0 To KeywordInput.Length - 1

            'Skip if i == 0
            If (i > 0) Then

                'Check for Double Letters in Keyword (including word)
                For j = n - 1 To 0 Step -1
                    'Check for Doubles if Not i == 0
                    If KeywordOutput(j) = KeywordInput(i) And i > 0 Then

                        'Double Letter Found in Original Word
                        exists = True
                    End If
                Next

                'Add Letter if not a double
                If exists = False Then

                    'Converts Keyword to Output String
                    KeywordOutput(n) = KeywordInput(i)

                    'Increment the Output Position (n)
                    n = n + 1
                End If

            End If

            ' Reset for each keyword letter, or one duplicate would block every later letter. For
            ' example, "BALLOON" gives "BALON".
            exists = False

        Next

        'If Keyword has Less than 26 Characters
        If n < 26 Then

            'Create Code String with Conjugating Alphabet
            For i = 0 To 25
                ' Once all 26 slots are filled, n becomes 26. This guard stops KeywordOutput(n)
                ' from being indexed past 25 for the rest of the alphabet.
                If n < 26 Then


                    'Check for Doubles in Keyword and Alphabet
                    If Alphabet(i) = KeywordOutput(n) Then
                        'Double Letter Found in Original Word
                        exists = True

                        'Check for Doubles in Alphabet with Keyword String from position 0 to n
                    ElseIf n < 26 And exists = False Then

                        'Compare Last Value with Original Word
                        For j = n To 0 Step -1

                            'Check for Doubles
                            If exists = False Then

                                ' An alphabet letter is skipped if it already appears anywhere in
                                ' slots 0 to n.
                                If Alphabet(i) = KeywordOutput(j) Then
                                    'Double Letter Found in Original Word
                                    exists = True
                                End If
                            End If
                        Next

                    End If

                    'If Letter is not a double
                    If exists = False Then
                        'Add Letter to Output String for Cipher
                        KeywordOutput(n) = Alphabet(i)

                        'Increment the Output Position (n)
                        n = n + 1
                    End If

                End If

                ' Cleared for each alphabet letter so that a skipped letter does not block the
                ' next one.
                exists = False

            Next

        End If

    End Sub

    ''' <summary>
    ''' End stops the application at once without raising the form's closing events.
    ''' </summary>
    Private Sub ExitButton_Click(sender As Object, e As EventArgs) Handles ExitButton.Click
        End
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        End
    End Sub

    Private Sub InputToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InputToolStripMenuItem.Click
        InputTextBox.Text = ""
    End Sub

    Private Sub OutputToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles OutputToolStripMenuItem.Click
        OutputTextBox.Text = ""
    End Sub

    Private Sub KeywordToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KeywordToolStripMenuItem.Click
        KeyWordBox.Text = ""
    End Sub

    Private Sub AllToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AllToolStripMenuItem.Click
        OutputTextBox.Text = ""
        InputTextBox.Text = ""
        KeyWordBox.Text = ""
    End Sub

    ''' <summary>
    ''' Clears the same fields as All, then confirms with a message.
    ''' </summary>
    Private Sub HistoryToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles HistoryToolStripMenuItem.Click
        OutputTextBox.Text = ""
        InputTextBox.Text = ""
        KeyWordBox.Text = ""
        MsgBox("History Erased")
    End Sub

    Private Sub GreenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GreenToolStripMenuItem.Click
        OutputTextBox.ForeColor = Color.Green
        InputTextBox.ForeColor = Color.Green
        KeyWordBox.ForeColor = Color.Green
    End Sub

    Private Sub BlueToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BlueToolStripMenuItem.Click
        OutputTextBox.ForeColor = Color.Blue
        InputTextBox.ForeColor = Color.Blue
        KeyWordBox.ForeColor = Color.Blue
    End Sub

    Private Sub YellowToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles YellowToolStripMenuItem.Click
        OutputTextBox.ForeColor = Color.Yellow
        InputTextBox.ForeColor = Color.Yellow
        KeyWordBox.ForeColor = Color.Yellow
    End Sub

    Private Sub RedToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RedToolStripMenuItem.Click
        OutputTextBox.ForeColor = Color.Red
        InputTextBox.ForeColor = Color.Red
        KeyWordBox.ForeColor = Color.Red
    End Sub

    Private Sub BlackToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles BlackToolStripMenuItem1.Click
        ' Black text is allowed only when all three boxes have a white background.
        ' ToArgb lets the default system colour Window count as white; it never equals Color.White.
        If InputTextBox.BackColor.ToArgb = Color.White.ToArgb And OutputTextBox.BackColor.ToArgb = Color.White.ToArgb And KeyWordBox.BackColor.ToArgb = Color.White.ToArgb Then
            OutputTextBox.ForeColor = Color.Black
            InputTextBox.ForeColor = Color.Black
            KeyWordBox.ForeColor = Color.Black
        Else
            MsgBox("Cannot Convert text color to black. Your Current Text Background is black. Text Can only be black if background is white.", MsgBoxStyle.Exclamation, "Cannot Convert Colors")
        End If
    End Sub

    Private Sub WhiteToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles WhiteToolStripMenuItem1.Click
        ' White text is allowed only when all three boxes have a black background.
        If InputTextBox.BackColor = Color.Black And OutputTextBox.BackColor = Color.Black And KeyWordBox.BackColor = Color.Black Then
            OutputTextBox.ForeColor = Color.White
            InputTextBox.ForeColor = Color.White
            KeyWordBox.ForeColor = Color.White
        Else
            MsgBox("Cannot Convert text color to white. Your Current Text Background is white. Text Can only be white if background is black.", MsgBoxStyle.Exclamation, "Cannot Convert Colors")
        End If
    End Sub

    ''' <summary>
    ''' The text colour is set along with the background so the pair stays readable, which keeps the
    ''' black/white checks above consistent.
    ''' </summary>
    Private Sub BlackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BlackToolStripMenuItem.Click
        InputTextBox.BackColor = Color.Black
        KeyWordBox.BackColor = Color.Black
        OutputTextBox.BackColor = Color.Black
        InputTextBox.ForeColor = Color.White
        KeyWordBox.ForeColor = Color.White
        OutputTextBox.ForeColor = Color.White
    End Sub

    Private Sub WhiteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WhiteToolStripMenuItem.Click
        InputTextBox.BackColor = Color.White
        KeyWordBox.BackColor = Color.White
        OutputTextBox.BackColor = Color.White
        InputTextBox.ForeColor = Color.Black
        KeyWordBox.ForeColor = Color.Black
        OutputTextBox.ForeColor = Color.Black
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        AboutBox1.Show()
    End Sub

    Private Sub UseCipherBot2010ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UseCipherBot2010ToolStripMenuItem.Click
        Dialog1.Show()
    End Sub


End Class
