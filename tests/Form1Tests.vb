<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives Form1 through its own buttons and menu items, as a user would.
''' </summary>
Public Class Form1Tests

    ' Mono's Items.Find does not search the drop-downs.
    Private Function Find(items As ToolStripItemCollection, name As String) As ToolStripMenuItem
        ' Searches depth-first, checking each item's own Name before its drop-down, and returns
        ' the first match or Nothing.
        For Each item As ToolStripMenuItem In items
            If item.Name = name Then Return item
            Dim inner = Find(item.DropDownItems, name)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function

    ' Clicks the named button or menu item; closes and reports any MsgBox it shows.
    Private Function Click(f As CipherBot2010.Form1, name As String) As Boolean
        ' Set from the timer when a modal window, such as a MsgBox, was open during the click.
        Dim shown As Boolean = False
        ' PerformClick blocks while a modal window runs its own message loop. That loop still
        ' handles this UI-thread timer, so a tick every 100 ms can find the window and close it.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each open As Form In Application.OpenForms
                                   ' Setting DialogResult on a modal form closes it, which lets
                                   ' PerformClick return.
                                   If open.Modal Then shown = True : open.DialogResult = DialogResult.OK : Exit For
                               Next
                           End Sub
        t.Start()
        Try
            Dim item = Find(f.MainMenuStrip.Items, name)
            ' Menu items are searched first, then the form's top-level controls. A name that
            ' matches neither gives a Nothing button and the click throws.
            If item IsNot Nothing Then item.PerformClick() Else CType(f.Controls(name), Button).PerformClick()
        Finally
            ' Disposing stops the timer so it cannot close a window shown by a later click.
            t.Dispose()
        End Try
        Return shown
    End Function

    Private Function Run(keyword As String, input As String, button As String) As String
        ' A new form per call keeps keyword, colour and box state from leaking between cases.
        Using f As New CipherBot2010.Form1
            f.Show()
            f.Controls("KeyWordBox").Text = keyword
            f.Controls("InputTextBox").Text = input
            ' Fails the case if the button showed a warning instead of writing output.
            Assert.False(Click(f, button))
            Return f.Controls("OutputTextBox").Text
        End Using
    End Function

    <Fact>
    Public Sub EncryptUsesKeywordAlphabet()
        ' The keyword KEY gives the cipher alphabet KEYABCDFGHIJLMNOPQRSTUVWXZ. Plain a maps to K,
        ' b (index 1) to E and y (index 24) to X. Digits and punctuation pass through unchanged.
        Assert.Equal("EKX, 2!", Run("KEY", "bay, 2!", "EncryptButton"))
        ' Repeated letters and non-letters in the keyword are dropped.
        Assert.Equal("BALONCDEFGHIJKMPQRSTUVWXYZ", Run("Balloon 2", "abcdefghijklmnopqrstuvwxyz", "EncryptButton"))
    End Sub

    <Fact>
    Public Sub DecryptReversesEncrypt()
        ' Decryption looks each letter up in the same keyword alphabet and maps it back. Output is
        ' upper case whatever the input's case.
        Assert.Equal("BAY", Run("KEY", "EKX", "DecryptButton"))
        Dim secret = Run("Zebra", "Hello, World!", "EncryptButton")
        ' The round trip gives the original text only in upper case.
        Assert.Equal("HELLO, WORLD!", Run("Zebra", secret, "DecryptButton"))
    End Sub

    <Fact>
    Public Sub EmptyBoxWarnsAndLeavesOutput()
        Using f As New CipherBot2010.Form1
            f.Show()
            f.Controls("OutputTextBox").Text = "kept"
            f.Controls("InputTextBox").Text = "bay"
            ' On a new form the keyword box is empty, so Encrypt shows a warning.
            Assert.True(Click(f, "EncryptButton"))
            ' A keyword with no letters counts as empty.
            f.Controls("KeyWordBox").Text = "1 2!"
            Assert.True(Click(f, "EncryptButton"))
            Assert.True(Click(f, "DecryptButton"))
            f.Controls("KeyWordBox").Text = "KEY"
            f.Controls("InputTextBox").Text = ""
            Assert.True(Click(f, "DecryptButton"))
            ' None of the four warned clicks changed the output box.
            Assert.Equal("kept", f.Controls("OutputTextBox").Text)
        End Using
    End Sub

    <Fact>
    Public Sub EraseClearsWhatItNames()
        Using f As New CipherBot2010.Form1
            f.Show()
            Dim boxes = {"InputTextBox", "OutputTextBox", "KeyWordBox"}
            Dim items = {"InputToolStripMenuItem", "OutputToolStripMenuItem", "KeywordToolStripMenuItem"}
            ' Each erase item, checked in turn, clears only its own box and leaves the other two
            ' filled.
            For i = 0 To 2
                For Each box In boxes
                    f.Controls(box).Text = "text"
                Next
                Assert.False(Click(f, items(i)))
                For Each box In boxes
                    Assert.Equal(If(box = boxes(i), "", "text"), f.Controls(box).Text)
                Next
            Next
            For Each item In {"AllToolStripMenuItem", "HistoryToolStripMenuItem"}
                For Each box In boxes
                    f.Controls(box).Text = "text"
                Next
                ' Only History confirms with a message.
                Assert.Equal(item = "HistoryToolStripMenuItem", Click(f, item))
                For Each box In boxes
                    Assert.Equal("", f.Controls(box).Text)
                Next
            Next
        End Using
    End Sub

    Private Sub AssertColors(f As CipherBot2010.Form1, fore As Color, back As Color)
        For Each box In {"InputTextBox", "OutputTextBox", "KeyWordBox"}
            Assert.Equal(fore, f.Controls(box).ForeColor)
            ' BackColor is compared by ARGB value because a Color built from the same channels is
            ' not Equal to the named colour. ForeColor must be the named colour itself.
            Assert.Equal(back.ToArgb, f.Controls(box).BackColor.ToArgb)
        Next
    End Sub

    <Fact>
    Public Sub ColorsFollowTheBlackWhiteRule()
        Using f As New CipherBot2010.Form1
            f.Show()
            ' The default white background allows black text at start.
            Assert.False(Click(f, "BlackToolStripMenuItem1"))
            AssertColors(f, Color.Black, Color.White)
            For Each c In {Color.Green, Color.Blue, Color.Yellow, Color.Red}
                ' Item names come from the colour name, for example GreenToolStripMenuItem.
                Assert.False(Click(f, c.Name & "ToolStripMenuItem"))
                AssertColors(f, c, Color.White)
            Next

            ' A black background switches the text to white.
            Assert.False(Click(f, "BlackToolStripMenuItem"))
            AssertColors(f, Color.White, Color.Black)
            ' Red text is clicked here, but its outcome is not checked.
            Click(f, "RedToolStripMenuItem")
            Assert.False(Click(f, "WhiteToolStripMenuItem1"))
            AssertColors(f, Color.White, Color.Black)
            ' Black text on a black background shows a warning and leaves the colours unchanged.
            Assert.True(Click(f, "BlackToolStripMenuItem1"))
            AssertColors(f, Color.White, Color.Black)

            Assert.False(Click(f, "WhiteToolStripMenuItem"))
            AssertColors(f, Color.Black, Color.White)
            Click(f, "RedToolStripMenuItem")
            ' White text on white is refused the same way, and the red text stays.
            Assert.True(Click(f, "WhiteToolStripMenuItem1"))
            AssertColors(f, Color.Red, Color.White)
            Assert.False(Click(f, "BlackToolStripMenuItem1"))
            AssertColors(f, Color.Black, Color.White)
        End Using
    End Sub

    <Theory>
    <InlineData("AboutToolStripMenuItem", "AboutBox1", "OKButton")>
    <InlineData("UseCipherBot2010ToolStripMenuItem", "Dialog1", "OK_Button")>
    Public Sub HelpWindowOpensAndClosesWithOK(item As String, window As String, ok As String)
        Using f As New CipherBot2010.Form1
            f.Show()
            ' Two rounds check that a help window can be opened again after OK has closed it and
            ' removed it from OpenForms.
            For i = 1 To 2
                Click(f, item)
                Dim opened = Application.OpenForms(window)
                Assert.True(opened IsNot Nothing AndAlso opened.Visible)
                CType(opened.Controls(ok), Button).PerformClick()
                Assert.Null(Application.OpenForms(window))
            Next
        End Using
    End Sub

End Class
