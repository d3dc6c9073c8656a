' Lets the user map each key to a letter through a grid of ComboBoxes and keep those mappings as
' named configuration files. On load, every ComboBox on the form is filled with a fixed letter
' list plus the lines of Non-Letters.txt, and comboConfigurations lists the Configuration folder.
' Opening, saving and applying all walk the same 88 boxes in one order: A–Z with suffix U, A–Z
' with L, A–Z with C, then c0–c9. A file therefore holds one line per box in that order. Applying
' copies each box's text onto Form1's key labels and into Form1.englishList and arabicList.
Imports System.IO

Public Class Form2
    ''' <summary>
    ''' Ends with a backslash, so names are appended directly; loadConfigs lists this folder without
    ''' checking that it exists.
    ''' </summary>
    Public basePath As String = Application.StartupPath + "\Configuration\"
    ''' <summary>
    ''' Filled by loadNonLetters; addAlphabets appends it to each box after the fixed letters.
    ''' </summary>
    Public nonLetters As New ArrayList

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FormLoad()
    End Sub
    Public Sub FormLoad()
        loadAlphabets()
        loadConfigs()
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        openConfig(comboConfigurations.Text)
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        save(comboConfigurations.Text)
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        saveAs()
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        deleteConfig()
        loadConfigs()
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripButton5.Click
        ' Overwrites default.dat in the startup folder with just the current name; this class
        ' never reads it back.
        Dim sw As New StreamWriter(Application.StartupPath + "\default.dat")
        sw.WriteLine(comboConfigurations.Text)
        sw.Close()
    End Sub

    Public Sub loadNonLetters()
        nonLetters = New ArrayList
        ' A relative path, so it resolves against the process's current directory rather than
        ' basePath.
        Dim sr As New StreamReader("Non-Letters.txt")
        Dim val As String
        Do While (Not sr.Peek() = -1)
            ' Each line is trimmed and kept even when empty, so a blank line becomes an empty item
            ' in every box.
            val = sr.ReadLine.Trim
            nonLetters.Add(val)
        Loop
        sr.Close()

    End Sub

    Public Sub loadAlphabets()
        ' Must run before addAlphabets, which appends nonLetters to every box.
        loadNonLetters()
        ' Only the form's top-level controls are scanned, and the exact-type test skips classes
        ' derived from ComboBox.
        For Each c As Control In Me.Controls
            If c.GetType() = GetType(ComboBox) Then
                addAlphabets(c)
            End If
        Next

    End Sub

    Public Sub loadConfigs()
        ' Items end up as bare file names with their extension, e.g. "urdu.dat", which openConfig
        ' and deleteConfig then join to basePath.
        comboConfigurations.Items.Clear()
        For Each current As String In Directory.GetFiles(basePath)
            Dim name As String = getFileName(current)
            ' getFileName returns Nothing for a path with no backslash or slash, and such entries
            ' are skipped.
            If Not String.IsNullOrEmpty(name) Then
                If Not comboConfigurations.Items.Contains(name) Then
                    comboConfigurations.Items.Add(name)
                End If
            End If
        Next

    End Sub

    Public Sub addAlphabets(ByRef c As ComboBox)
        ' Clearing first keeps repeated loads from duplicating items; the fixed letters come
        ' first, then nonLetters in file order.
        c.Items.Clear()
        c.Items.Add("آ")
        c.Items.Add("ا")
        c.Items.Add("ب")
        c.Items.Add("پ")
        c.Items.Add("ت")
        c.Items.Add("ٹ")
        c.Items.Add("ث")
        c.Items.Add("ج")
        c.Items.Add("چ")
        c.Items.Add("ح")
        c.Items.Add("خ")
        c.Items.Add("د")
        c.Items.Add("ڈ")
        c.Items.Add("ذ")
        c.Items.Add("ر")
        c.Items.Add("ڑ")
        c.Items.Add("ز")
        c.Items.Add("ژ")
        c.Items.Add("س")
        c.Items.Add("ش")
        c.Items.Add("ص")
        c.Items.Add("ض")
        c.Items.Add("ط")
        c.Items.Add("ظ")
        c.Items.Add("ع")
        c.Items.Add("غ")
        c.Items.Add("ف")
        c.Items.Add("ق")
        c.Items.Add("ك")
        c.Items.Add("گ")
        c.Items.Add("ل")
        c.Items.Add("م")
        c.Items.Add("ن")
        c.Items.Add("و")
        c.Items.Add("ه")
        c.Items.Add("ء")
        c.Items.Add("ي")
        c.Items.Add("ے")
        c.Items.Add("ں")
        c.Items.Add("ة")
        For Each i As String In nonLetters
            c.Items.Add(i)
        Next

    End Sub

    Public Function getCombo(ByVal name As String) As ComboBox
        For Each c As Control In Me.Controls
            If c.GetType() = GetType(ComboBox) Then
                If c.Name = name Then
                    ' Returns the first match or Nothing; callers use the result unchecked, so
                    ' every one of the 88 key names must exist as a ComboBox on the form.
                    Return c
                End If
            End If
        Next
        Return Nothing
    End Function

    Public Function getFileName(ByVal fullPath As String) As String
        Dim index As Integer = fullPath.LastIndexOfAny({"\"c, "/"c})
        If index >= 0 Then
            Return fullPath.Substring(index + 1)
        End If
        Return Nothing

    End Function

    Public Sub saveAs()
        ' InputBox returns an empty string on Cancel, which save rejects with a message.
        Dim new_config_name = InputBox("Save this conifguration as..", "Save New Configuration")
        save(new_config_name)
    End Sub

    Public Sub openConfig(ByVal configName As String)
        Dim fileName As String = Me.basePath + "\" + configName
        ' Lines are read in the order save writes them; once the file runs out, ReadLine returns
        ' Nothing, which IndexOf does not find.
        Dim sr As New StreamReader(fileName)


        'Add for u
        For i As Integer = Asc("A") To Asc("Z")
            Dim key_for_u As String = Convert.ToChar(i).ToString() + "U"
            Dim c As ComboBox = getCombo(key_for_u)
            Dim val As String = sr.ReadLine()
            ' IndexOf gives -1 for a value not in the list, and SelectedIndex = -1 clears the box
            ' instead of failing.
            Dim id As Integer = c.Items.IndexOf(val)
            c.SelectedIndex = id
        Next

        'Add for l
        For i As Integer = Asc("A") To Asc("Z")
            Dim key_for_l As String = Convert.ToChar(i).ToString() + "L"

            Dim c As ComboBox = getCombo(key_for_l)
            Dim val As String = sr.ReadLine()
            Dim id As Integer = c.Items.IndexOf(val)
            c.SelectedIndex = id
        Next

        'Add for c
        For i As Integer = Asc("A") To Asc("Z")
            Dim key_for_c As String = Convert.ToChar(i).ToString() + "C"

            Dim c As ComboBox = getCombo(key_for_c)
            Dim val As String = sr.ReadLine()
            Dim id As Integer = c.Items.IndexOf(val)
            c.SelectedIndex = id
        Next

        'Add for numbers
        For i As Integer = 0 To 9
            Dim key_num As String = "c" + i.ToString()
            Dim c As ComboBox = getCombo(key_num)
            Dim val As String = sr.ReadLine()
            Dim id As Integer = c.Items.IndexOf(val)
            c.SelectedIndex = id
        Next
        sr.Close()

        activateTranslation()
    End Sub

    Public Sub save(ByVal configName As String)
        Dim filePath As String = Me.basePath

        If Not String.IsNullOrEmpty(configName) Then
            ' Example: "urdu" becomes "urdu.dat", while any name already containing ".dat" is used
            ' as typed.
            If configName.Contains(".dat") Then
                filePath += configName
            Else
                filePath += configName + ".dat"
            End If


            ' The file is rebuilt from scratch, so afterward it holds exactly 88 lines.
            If File.Exists(filePath) Then
                File.Delete(filePath)

            End If
            Dim sw As New StreamWriter(filePath)
            For i As Integer = Asc("A") To Asc("Z")
                Dim key_u As String = Convert.ToChar(i).ToString() + "U"
                Dim c As ComboBox = getCombo(key_u)

                ' Writes Text, not the selected item, so typed text that is not in the list is
                ' saved too; openConfig later clears such a box.
                sw.WriteLine(c.Text)
            Next
            For i As Integer = Asc("A") To Asc("Z")
                Dim key_l As String = Convert.ToChar(i).ToString() + "L"
                Dim c As ComboBox = getCombo(key_l)


                sw.WriteLine(c.Text)
            Next

            'Add for c
            For i As Integer = Asc("A") To Asc("Z")
                Dim key_for_c As String = Convert.ToChar(i).ToString() + "C"

                Dim c As ComboBox = getCombo(key_for_c)
                sw.WriteLine(c.Text)
            Next


            For i As Integer = 0 To 9
                Dim key_num As String = "c" + i.ToString()
                Dim c As ComboBox = getCombo(key_num)

                sw.WriteLine(c.Text)
            Next

            sw.Close()
            activateTranslation()

            ' loadConfigs clears the list right after this, so the entry that remains is the file
            ' name read from disk.
            If Not comboConfigurations.Items.Contains(configName) Then
                comboConfigurations.Items.Add(configName)
            End If
            loadConfigs()
        Else
            MsgBox("Please enter a name for this configuration.")
        End If
    End Sub

    Public Sub activateTranslation()


        'activating mapping here
        Dim alphabets As New ArrayList
        ' Parallel to alphabets: index k of mappings holds the text chosen for the key name at
        ' index k, e.g. "AU" at 0 paired with box AU's text.
        Dim mappings As New ArrayList

        For i As Integer = Asc("A") To Asc("Z")
            Dim key_u As String = Convert.ToChar(i).ToString() + "U"
            Dim cu As ComboBox = getCombo(key_u)
            alphabets.Add(key_u)
            mappings.Add(cu.Text)
            ' Letter keys pass the character code, 65 for A through 90 for Z, together with a
            ' label prefix.
            Dim lbU As Label = Form1.getKeyLabel("lblU", i)
            lbU.Text = cu.Text
        Next

        For i As Integer = Asc("A") To Asc("Z")
            Dim key_l As String = Convert.ToChar(i).ToString() + "L"
            Dim cl As ComboBox = getCombo(key_l)
            alphabets.Add(key_l)
            mappings.Add(cl.Text)

            Dim lb As Label = Form1.getKeyLabel("lbl", i)
            lb.Text = cl.Text

        Next

        For i As Integer = Asc("A") To Asc("Z")
            Dim key_for_c As String = Convert.ToChar(i).ToString() + "C"

            Dim c As ComboBox = getCombo(key_for_c)
            alphabets.Add(key_for_c)
            mappings.Add(c.Text)
            Dim lbC As Label = Form1.getKeyLabel("lblC", i)
            lbC.Text = c.Text
        Next

        For i As Integer = 0 To 9
            Dim key_num As String = "c" + i.ToString()
            Dim c As ComboBox = getCombo(key_num)
            alphabets.Add(key_num)
            mappings.Add(c.Text)
            ' Digit keys pass 0–9 with the same "lbl" prefix as the L row, not a character code.
            Dim lb As Label = Form1.getKeyLabel("lbl", i)
            lb.Text = c.Text
        Next
        ' Both lists are replaced with the new 88-entry instances built above.
        Form1.englishList = alphabets
        Form1.arabicList = mappings
        ' Mono puts labels with an empty text behind the key pictures, so every label comes to the front.
        For Each ctrl As Control In New ArrayList(Form1.Controls)
            If TypeOf ctrl Is Label Then ctrl.BringToFront()
        Next
    End Sub

    Public Sub deleteConfig()
        Dim configName As String = Me.comboConfigurations.Text
        ' Uses the combo text as is, which for entries from loadConfigs already includes the
        ' extension; a missing file is skipped without a message.
        If File.Exists(basePath + configName) Then
            File.Delete(basePath + configName)
        End If
    End Sub


End Class
