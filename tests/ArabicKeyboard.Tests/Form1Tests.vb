Imports System.Drawing

''' <summary>The jobs of the main window, Form1 "Arabic Typing", with the shipped Phonetic layout.</summary>
<Collection("Forms")>
Public Class Form1Tests

    ''' <summary>
    ''' Label names end in the key code, so lbl65 is the A key, and the lblU and lblC labels hold
    ''' the Shift and Control letters. The count 8 is what loadValidCharacters adds; it only
    ''' appends, so a second run on one form would double it.
    ''' </summary>
    <Fact>
    Public Sub StartLoadsTheDefaultLayoutIntoTheKeyLabelsAndThePunctuationTable()
        Run(Sub()
                Dim f = MainForm()
                Assert.Equal("Arabic Typing", f.Text)
                Assert.Equal("ا", f.lbl65.Text)
                Assert.Equal("آ", f.lblU65.Text)
                Assert.Equal("ض", f.lblC68.Text)
                Assert.Equal("١", f.lbl1.Text)
                Assert.Equal(8, f.validCodes.Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub LetterKeysAppendTheLowerShiftAndCtrlLetters()
        Run(Sub()
                ' Plain A looks up "AL". With Shift held, isValid turns the name into "AS", which
                ' is no punctuation code, so the letter branch looks up "AU". Control+S looks up
                ' "SC".
                Assert.Equal("ا", Typed(Keys.A))
                Assert.Equal("آ", Typed(Keys.ShiftKey, Keys.A))
                Assert.Equal("ش", Typed(Keys.ControlKey, Keys.S))
            End Sub)
    End Sub

    <Fact>
    Public Sub ShiftFallsBackToTheLowerLetterAndWinsOverCtrl()
        Run(Sub()
                ' Shift+B falls back to "BL" when the "BU" entry is empty or absent. With Shift
                ' and Control both held, the Shift branch wins, so the lookup is "SU", not "SC".
                Assert.Equal("ب", Typed(Keys.ShiftKey, Keys.B))
                Assert.Equal("ص", Typed(Keys.ShiftKey, Keys.ControlKey, Keys.S))
            End Sub)
    End Sub

    <Fact>
    Public Sub ALetterTheLayoutLacksGivesAQuestionMark()
        Run(Sub()
                Dim f = MainForm()
                Dim english = f.englishList, arabic = f.arabicList
                Try
                    ' The copies let entries be removed without touching the loaded layout, and
                    ' Finally restores the originals even when an assertion fails. Each removal
                    ' takes the same index from both lists, so they stay parallel.
                    f.englishList = New ArrayList(english)
                    f.arabicList = New ArrayList(arabic)
                    Dim id = f.englishList.IndexOf("AL")
                    f.englishList.RemoveAt(id)
                    f.arabicList.RemoveAt(id)
                    Assert.Equal("?", Typed(Keys.A))
                    Assert.Equal("ب", Typed(Keys.B))
                    id = f.englishList.IndexOf("BU")
                    f.englishList.RemoveAt(id)
                    f.arabicList.RemoveAt(id)
                    ' With "BU" gone, englishList.Contains fails, and Shift+B falls back to "BL".
                    Assert.Equal("ب", Typed(Keys.ShiftKey, Keys.B))
                Finally
                    f.englishList = english
                    f.arabicList = arabic
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub DigitKeysAppendTheLayoutsDigits()
        ' "D1" fails isValid and isAlphabet, passes isNumber, and is looked up as "c1". "c7" and
        ' "c0" follow the same way.
        Run(Sub() Assert.Equal("١٧٠", Typed(Keys.D1, Keys.D7, Keys.D0)))
    End Sub

    <Fact>
    Public Sub PunctuationKeysAppendTheirCharacters()
        Run(Sub()
                ' Shift stays held from the first key, so each later name gets an "S" before the
                ' punctuation lookup, as "D1" becomes "D1S".
                Assert.Equal(".,'", Typed(Keys.OemPeriod, Keys.Oemcomma, Keys.Oem7))
                Assert.Equal("!?:()", Typed(Keys.ShiftKey, Keys.D1, Keys.OemQuestion, Keys.Oem1, Keys.D9, Keys.D0))
            End Sub)
    End Sub

    <Fact>
    Public Sub KeysThatAreNoLetterDigitOrPunctuationAddNothing()
        ' F5 fails isNumber on its first letter, NumPad1 and Home fail on length, and Oemplus is
        ' not in validCodes, so nothing is appended.
        Run(Sub() Assert.Equal("", Typed(Keys.F5, Keys.NumPad1, Keys.Oemplus, Keys.Home)))
    End Sub

    <Fact>
    Public Sub EditingKeysRemoveBreakAndSpace()
        Run(Sub()
                Typed(Keys.A, Keys.Return, Keys.B)
                Assert.Equal({"ا", "ب"}, MainForm().RichTextBox1.Lines)
                Assert.Equal("ا ب" & vbTab, Typed(Keys.A, Keys.Space, Keys.B, Keys.Tab))
                Assert.Equal("ا", Typed(Keys.A, Keys.B, Keys.Back))
                ' With one character left, the length test in removeLastTypedCharacter empties the
                ' box.
                Assert.Equal("", Typed(Keys.A, Keys.Back))
            End Sub)
    End Sub

    <Fact>
    Public Sub EnableSwitchesToDirectEditingWithoutTranslation()
        Run(Sub()
                Dim f = MainForm()
                ' This click enables the box, and isEnabled then makes myKeyDown return at once,
                ' so A adds nothing. The Finally click restores the disabled, translating state
                ' that later tests need.
                f.ToolStripButton2.PerformClick()
                Try
                    Assert.True(f.RichTextBox1.Enabled)
                    Assert.Equal("Disable", f.ToolStripButton2.Text)
                    Assert.Equal("", Typed(Keys.A))
                    f.RichTextBox1.Focus()
                    Assert.True(f.RichTextBox1.Focused)
                Finally
                    f.ToolStripButton2.PerformClick()
                End Try
                Assert.False(f.RichTextBox1.Enabled)
                ' Disabling calls Focus on the form, which takes the focus from the box.
                Assert.False(f.RichTextBox1.Focused)
                Assert.Equal("Enable", f.ToolStripButton2.Text)
                Assert.Equal("ا", Typed(Keys.A))
            End Sub)
    End Sub

    <Fact>
    Public Sub ZoomButtonsChangeTheZoomFactorByOne()
        Run(Sub()
                Dim f = MainForm()
                Dim zoom = f.RichTextBox1.ZoomFactor
                f.ToolStripButton3.PerformClick()
                Assert.Equal(zoom + 1, f.RichTextBox1.ZoomFactor)
                f.ToolStripButton4.PerformClick()
                Assert.Equal(zoom, f.RichTextBox1.ZoomFactor)
                ' Starting from 3, as Form1_Load sets it, the clicks go to 2, then 1. The lower
                ' bound in zoomOut refuses the third.
                For i = 1 To 3
                    f.ToolStripButton4.PerformClick()
                Next
                Assert.Equal(1.0F, f.RichTextBox1.ZoomFactor)
                f.RichTextBox1.ZoomFactor = zoom
            End Sub)
    End Sub

    <Fact>
    Public Sub NewClearsTheText()
        Run(Sub()
                Typed(Keys.A, Keys.B)
                MainForm().NewToolStripMenuItem.PerformClick()
                Assert.Equal("", MainForm().RichTextBox1.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub ExitClosesTheProgramsForms()
        Run(Sub()
                Dim f = MainForm()
                SettingsForm()
                ' The settings form is open too, and Application.Exit closes both. My.Forms
                ' creates a new default instance once the old one is disposed, so later tests
                ' still get a Form1.
                f.ExitToolStripMenuItem.PerformClick()
                Assert.True(f.IsDisposed)
                Assert.Empty(Application.OpenForms)
            End Sub)
    End Sub

    <Fact>
    Public Sub CopyPutsTheTextOnTheClipboardAsUnicode()
        Run(Sub()
                Typed(Keys.S, Keys.A, Keys.L, Keys.A, Keys.M)
                MainForm().CopyToolStripMenuItem.PerformClick()
                Assert.Equal("سالام", Clipboard.GetText(TextDataFormat.UnicodeText))
                MainForm().NewToolStripMenuItem.PerformClick()
                ' The box is empty now, so Copy skips SetText, and the clipboard keeps the earlier
                ' text.
                MainForm().CopyToolStripMenuItem.PerformClick()
                Assert.Equal("سالام", Clipboard.GetText(TextDataFormat.UnicodeText))
            End Sub)
    End Sub

    <Fact>
    Public Sub ShowKeyboardGrowsTheWindowAndDrawsPressedKeys()
        Run(Sub()
                Dim f = MainForm()
                f.ShowKeyboardToolStripMenuItem.PerformClick()
                Try
                    Assert.True(f.ShowKeyboardToolStripMenuItem.Checked)
                    Assert.Equal(675, f.Height)
                    Dim released = KeyShade(f)
                    ' Keys.A has KeyValue 65. While the keyboard is shown, myKeyDown calls
                    ' showKey(65), which swaps pic65 to the pressed image and whitens lbl65, and
                    ' myKeyUp calls hideKey(65) to undo it.
                    f.myKeyDown(New KeyEventArgs(Keys.A))
                    Assert.True(KeyShade(f) > released)
                    Assert.Equal(Color.White, f.lbl65.BackColor)
                    f.myKeyUp(New KeyEventArgs(Keys.A))
                    Assert.Equal(released, KeyShade(f))
                    Assert.Equal(SystemColors.ControlDarkDark, f.lbl65.BackColor)
                Finally
                    f.ShowKeyboardToolStripMenuItem.PerformClick()
                End Try
                Assert.False(f.ShowKeyboardToolStripMenuItem.Checked)
                Assert.Equal(457, f.Height)
            End Sub)
    End Sub

    <Fact>
    Public Sub KeysAreDrawnPressedOnlyWhileTheKeyboardIsShown()
        Run(Sub()
                Dim f = MainForm()
                Dim released = KeyShade(f)
                ' isKeyboardVisible is False here, so showKey is not called, and the key keeps its
                ' released look.
                f.myKeyDown(New KeyEventArgs(Keys.A))
                Assert.Equal(released, KeyShade(f))
                Assert.Equal(SystemColors.ControlDarkDark, f.lbl65.BackColor)
                f.myKeyUp(New KeyEventArgs(Keys.A))
            End Sub)
    End Sub

    <Fact>
    Public Sub SettingsOpensTheLayoutEditorWithTheActiveLayout()
        Run(Sub()
                Dim settings = SettingsForm()
                Assert.True(settings.Visible)
                Assert.Equal("Configure Keyboard", settings.Text)
                Assert.Equal("ا", settings.getCombo("AL").Text)
                Assert.Equal("آ", settings.getCombo("AU").Text)
                Assert.Contains("Phonetic.dat", settings.comboConfigurations.Items.Cast(Of String)())
            End Sub)
    End Sub

    ''' <summary>How light the A key of the on-screen keyboard is drawn.</summary>
    Private Shared Function KeyShade(f As Form1) As Single
        ' GetPixel reads the image object itself, not the screen, so the shade follows
        ' BackgroundImage at once. GetBrightness gives a value from 0 to 1.
        Return DirectCast(f.pic65.BackgroundImage, Bitmap).GetPixel(20, 20).GetBrightness()
    End Function
End Class
