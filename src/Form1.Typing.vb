' Turns physical key presses into typed text in a RichTextBox, mapping letter and digit keys
' through parallel English and Arabic lookup lists, and a few shifted keys to punctuation. Key
' events from both the box and the form go to myKeyDown and myKeyUp, which act only while the box
' is disabled; an enabled box takes typing directly. Key-down turns the Keys value into its enum
' name and tracks Shift and Ctrl in shared flags that key-up clears, then appends the mapped
' character, and Backspace trims the last one. Load first has Form2 open the configuration file
' named in default.dat, then fills the punctuation table. An optional on-screen keyboard, shown by
' making the form taller, highlights the pressed key's picture and labels, which are found by
' name.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


#Region "SETTINGS CODE"


#End Region

#Region "FORM INIT"

    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        loadDefault()

        loadValidCharacters()
        ' The starting zoom is 3, the same value removeLastTypedCharacter resets to.
        RichTextBox1.ZoomFactor = 3.0F


    End Sub

#End Region

#Region "TEXTBOX CODE"

    Private Sub RichTextBox1_Click(sender As System.Object, e As EventArgs) Handles RichTextBox1.Click
    End Sub

    ''' <summary>
    ''' Keys reach myKeyDown from both the box and the form, since the form takes key events while
    ''' the box is disabled.
    ''' </summary>
    Private Sub RichTextBox1_KeyDown(sender As System.Object, e As KeyEventArgs) Handles RichTextBox1.KeyDown
        myKeyDown(e)
    End Sub

    Private Sub RichTextBox1_KeyUp(sender As System.Object, e As KeyEventArgs) Handles RichTextBox1.KeyUp
        myKeyUp(e)
    End Sub
    Private Sub Form1_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        myKeyDown(e)
    End Sub

    Private Sub Form1_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        myKeyUp(e)
    End Sub
#End Region

#Region "MENUS CODE"

    Private Sub SettingsToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SettingsToolStripMenuItem.Click
        ' Shows the default Form2 instance, the same one loadDefault configures.
        Form2.Visible = True
    End Sub

#End Region

#Region "TOOLBAR CODE"

    Private Sub ToolStripButton2_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton2.Click
        If RichTextBox1.Enabled = False Then
            RichTextBox1.Enabled = True
            ToolStripButton2.Text = "Disable"
        Else
            RichTextBox1.Enabled = False
            ' Mono leaves the focus on the disabled box, which would still take typed keys raw.
            Focus()
            ToolStripButton2.Text = "Enable"
        End If
        ' isEnabled copies the box state; myKeyDown and myKeyUp translate only while it is False.
        isEnabled = RichTextBox1.Enabled
    End Sub

    Private Sub ToolStripButton3_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton3.Click
        zoom()
    End Sub

    Private Sub ToolStripButton4_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton4.Click
        zoomOut()
    End Sub

#End Region

    Private Sub ExitToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Application.Exit()
    End Sub

    Private Sub NewToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NewToolStripMenuItem.Click
        RichTextBox1.Text = ""
    End Sub

    Private Sub CopyToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        ' Unicode format keeps the Arabic characters intact on the clipboard.
        ' SetText rejects empty text, so an empty box leaves the clipboard as it is.
        If RichTextBox1.Text <> "" Then Clipboard.SetText(RichTextBox1.Text, TextDataFormat.UnicodeText)
    End Sub

    Private Sub ShowKeyboardToolStripMenuItem_Click(sender As System.Object, e As EventArgs) Handles ShowKeyboardToolStripMenuItem.Click
        ' Checked is toggled here by hand, and showKeyboard receives the new state.
        If ShowKeyboardToolStripMenuItem.Checked = True Then
            ShowKeyboardToolStripMenuItem.Checked = False
            showKeyboard(False)
        Else
            ShowKeyboardToolStripMenuItem.Checked = True
            showKeyboard(True)
        End If
    End Sub

#Region "INPUT CODE"

    Public Sub myKeyDown(e As System.Windows.Forms.KeyEventArgs)
        ' An enabled box types keys itself, so translation runs only in the disabled state.
        If isEnabled = True Then
            Exit Sub
        End If

        If isKeyboardVisible = True Then
            ' KeyValue is the numeric key code, for example 65 for A, which selects controls named
            ' pic65 and lbl65.
            showKey(e.KeyValue)
        End If


        Dim lastkey, lastKeyCode, translation, numTrans As String
        ' Keys.ToString gives the enum name, so A gives "A", the top-row 1 gives "D1" and
        ' Backspace gives "Back". Keys matched by no branch below, such as arrows or function
        ' keys, append nothing.
        lastKeyCode = getCharacter(e.KeyCode)
        lastkey = lastKeyCode

        If lastKeyCode.Equals("Back") Then
            removeLastTypedCharacter()
        ElseIf lastKeyCode.Equals("ShiftKey") Then
            isShiftPressed = True
        ElseIf lastKeyCode.Equals("ControlKey") Then
            isCtrlPressed = True
        ElseIf lastKeyCode.Equals("Return") Or lastKeyCode.Equals("Enter") Then
            ' Each key rebuilds Text by concatenation, so input always lands at the end, not at
            ' the caret.
            RichTextBox1.Text = RichTextBox1.Text & vbNewLine
        ElseIf lastKeyCode.Equals("Space") Then
            RichTextBox1.Text = RichTextBox1.Text & " "
        ElseIf lastKeyCode.Equals("Tab") Then
            RichTextBox1.Text = RichTextBox1.Text & vbTab
        Else
            ' isValid can rewrite lastkey: with Shift held, D1 becomes "D1S" and then "!". When it
            ' fails, lastkey keeps the added "S", and the later branches test lastKeyCode instead.
            If isValid(lastkey) Then
                RichTextBox1.Text = RichTextBox1.Text & lastkey

            ElseIf isAlphabet(lastKeyCode) Then

                ' Letter keys look up the key name plus a suffix: U with Shift, C with Ctrl, L
                ' otherwise. Shift+B tries "BU" and falls back to "BL" when "BU" is absent; Shift
                ' wins when both modifiers are held.
                translation = ""
                If isShiftPressed Then
                    lastkey = lastKeyCode & "U"
                    translation = getTranslation(lastkey)
                    ' getTranslation returns "?" rather than an empty string for a missing name,
                    ' so the Contains test is what triggers the fallback.
                    If String.IsNullOrEmpty(translation) Or Not englishList.Contains(lastkey) Then
                        lastkey = lastKeyCode & "L"
                        translation = getTranslation(lastkey)
                    End If
                Else
                    If isCtrlPressed Then
                        lastkey = lastKeyCode & "C"
                        ' Ctrl has no fallback, so a missing "BC" entry appends "?".
                        translation = getTranslation(lastkey)
                    Else
                        lastkey = lastKeyCode & "L"
                        translation = getTranslation(lastkey)
                    End If
                End If
                RichTextBox1.Text = RichTextBox1.Text & translation
            ElseIf isNumber(lastKeyCode) Then
                numTrans = ""
                ' D5 becomes "c5" for the lookup. Shifted digits not in the punctuation table also
                ' reach here, because isNumber tests the unsuffixed name.
                lastkey = lastKeyCode.Replace("D", "c")
                numTrans = getTranslation(lastkey)
                RichTextBox1.Text = RichTextBox1.Text & numTrans
            End If
        End If

    End Sub

    Public Sub myKeyUp(e As System.Windows.Forms.KeyEventArgs)
        If isEnabled = False Then
            Dim lastKeyCode As String

            lastKeyCode = getCharacter(e.KeyCode)
            If isKeyboardVisible = True Then
                hideKey(e.KeyValue)
            End If


            ' Shift and Ctrl stay in effect from their key-down until this key-up, so a letter
            ' pressed in between gets the U or C suffix.
            If lastKeyCode.Equals("ShiftKey") Then
                isShiftPressed = False
            ElseIf lastKeyCode.Equals("ControlKey") Then
                isCtrlPressed = False
            End If
        End If

    End Sub

    Public Sub removeLastTypedCharacter()
        Dim current As String = RichTextBox1.Text

        ' A length of 0 or 1 both leave an empty box, so Backspace on empty text changes nothing.
        If current.Length < 2 Then
            current = ""
        Else : current = current.Substring(0, current.Length - 1)
        End If
        RichTextBox1.Text = current
        ' The zoom is set back to 3 after Text is replaced, discarding any toolbar zoom. The
        ' recursion below runs only if the zoom then reads 1, and it removes one more character.
        RichTextBox1.ZoomFactor = 3
        If RichTextBox1.ZoomFactor = 1 Then

            removeLastTypedCharacter()

        End If
    End Sub

    Public Function getTranslation(engAlpha As String) As String
        ' englishList and arabicList are matched by index: the position of the name in the first
        ' picks the character from the second.
        Dim id As Integer = englishList.IndexOf(engAlpha)
        If id >= 0 Then
            Return CStr(arabicList(id))
        End If


        ' An unknown name yields "?", which myKeyDown appends as typed text.
        Return "?"
    End Function

    Public Function getCharacter(c As Keys) As String
        Return c.ToString

    End Function

    Public Function isAlphabet(c As String) As Boolean
        Dim val As Integer

        ' Only single-character names qualify, so "Back" or "D1" fail here.
        If c.Length > 1 Then
            Return False
        End If

        val = Convert.ToInt32(c.ToCharArray()(0))

        ' The codes 65 to 90 are A to Z, the names Keys gives the letter keys.
        If val < 91 And val > 64 Then
            Return True
        Else
            Return False
        End If

    End Function

    Public Function isNumber(c As String) As Boolean
        ' Accepts exactly "D0" to "D9"; "NumPad5" fails on length.
        If Not c.Length = 2 Then
            Return False
        End If

        If Not c.Substring(0, 1).Equals("D") Then
            Return False
        End If
        Try
            Integer.Parse(c.Substring(1, 1))

            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function

    ''' <summary>
    ''' c is ByRef: on success it is replaced by the punctuation character, and on failure with
    ''' Shift held it keeps the appended "S".
    ''' </summary>
    Public Function isValid(ByRef c As String) As Boolean
        If isShiftPressed Then
            c = c + "S"
        End If

        ' With Shift held, "OemPeriod" becomes "OemPeriodS", which is not listed, so a shifted
        ' period is not matched here.
        Dim id As Integer = validCodes.IndexOf(c)
        If id < 0 Then
            Return False
        Else
            c = CStr(validCharacters(id))
            Return True
        End If


    End Function
    Public Sub loadValidCharacters()
        ' validCodes and validCharacters are matched by position, so entries must be added in the
        ' same order to both. An "S" suffix marks a code that needs Shift.
        validCodes.Add("OemPeriod")
        validCodes.Add("D1S")
        validCodes.Add("OemQuestionS")
        validCodes.Add("Oemcomma")
        validCodes.Add("Oem7")
        validCodes.Add("Oem1S")
        validCodes.Add("D9S")
        validCodes.Add("D0S")


        validCharacters.Add(".")
        validCharacters.Add("!")
        validCharacters.Add("?")
        validCharacters.Add(",")
        validCharacters.Add("'")
        validCharacters.Add(":")
        validCharacters.Add("(")
        validCharacters.Add(")")
    End Sub

    Public Sub loadDefault()
        'ReadLine of default.dat starts in startup directory
        Form2.FormLoad()
        Dim filename As String
        ' A missing file throws from the StreamReader constructor. An empty file makes ReadLine
        ' return Nothing, which is passed on as the filename.
        Dim reader As New IO.StreamReader(Application.StartupPath & "\default.dat")
        filename = reader.ReadLine()
        reader.Close()
        Form2.openConfig(filename)

    End Sub
#End Region

#Region "TOOLBAR MENU CODE"

    Sub zoom()
        ' ZoomFactor must stay below 64, so zooming in stops at 63.
        If RichTextBox1.ZoomFactor < 63 Then RichTextBox1.ZoomFactor = RichTextBox1.ZoomFactor + 1
    End Sub

    Sub zoomOut()
        ' ZoomFactor must stay above 1/64, so zooming out stops at 1.
        If RichTextBox1.ZoomFactor > 1 Then RichTextBox1.ZoomFactor = RichTextBox1.ZoomFactor - 1
    End Sub

#End Region

    Sub showKeyboard(ByVal b As Boolean)
        ' The flag gates showKey and hideKey. Only the height changes, to 675 or 457, while
        ' position and width are kept.
        isKeyboardVisible = b
        If b Then
            SetBounds(Me.Location.X, Me.Location.Y, Me.Size.Width, 675)
        Else
            SetBounds(Me.Location.X, Me.Location.Y, Me.Size.Width, 457)
        End If
    End Sub

    Function getKeyPicture(prefix As String, c As Integer) As PictureBox
        Dim key As String = prefix & c.ToString
        ' Only the form's direct children are searched, and only the exact PictureBox type
        ' matches, so a picture nested in a panel is not found.
        For Each ctrl As Control In Me.Controls

            If ctrl.GetType Is GetType(PictureBox) AndAlso ctrl.Name = key Then
                Return DirectCast(ctrl, PictureBox)
            End If

        Next
        Return Nothing
    End Function

    Function getKeyLabel(prefix As String, c As Integer) As Label
        Dim key As String = prefix & c.ToString
        ' Uses the same direct-children, exact-type search as getKeyPicture, but for Label.
        For Each ctrl As Control In Me.Controls

            If ctrl.GetType Is GetType(Label) AndAlso ctrl.Name = key Then
                Return DirectCast(ctrl, Label)
            End If

        Next
        Return Nothing
    End Function
    Sub showKey(c As Integer)
        Dim pic As PictureBox
        pic = getKeyPicture("pic", c)
        Dim lbl, lblU, lblC As Label
        lbl = getKeyLabel("lbl", c)
        lblU = getKeyLabel("lblU", c)
        lblC = getKeyLabel("lblC", c)

        ' Only the picture is checked and the three labels are used unchecked, so any key with a
        ' pic control needs lbl, lblU and lblC controls with the same number.
        If Not IsNothing(pic) Then
            pic.BackgroundImage = My.Resources.Keyboard_Button_Pressed
            lbl.BackColor = Color.White
            lbl.ForeColor = Color.Black

            lblU.BackColor = Color.White
            lblU.ForeColor = Color.Black

            lblC.BackColor = Color.White
            lblC.ForeColor = Color.Black
        End If


    End Sub

    Sub hideKey(c As Integer)
        Dim pic As PictureBox
        pic = getKeyPicture("pic", c)
        Dim lbl, lblU, lblC As Label
        lbl = getKeyLabel("lbl", c)
        lblU = getKeyLabel("lblU", c)
        lblC = getKeyLabel("lblC", c)
        If Not IsNothing(pic) Then
            ' Restores the look showKey changed: the released image, a dark background and white
            ' text.
            pic.BackgroundImage = My.Resources.Keyboard_Button
            lbl.BackColor = SystemColors.ControlDarkDark
            lbl.ForeColor = Color.White

            lblU.BackColor = SystemColors.ControlDarkDark
            lblU.ForeColor = Color.White

            lblC.BackColor = SystemColors.ControlDarkDark
            lblC.ForeColor = Color.White
        End If


    End Sub

End Class
