''' <summary>
''' The jobs of the layout editor, Form2 "Configure Keyboard". Each test removes the layout files it
''' writes and opens the shipped layout again.
''' </summary>
<Collection("Forms")>
Public Class Form2Tests

    Private Shared Function LayoutFile(name As String) As String
        ' Layouts live in the Configuration folder beside the startup path. An empty name gives
        ' the folder itself, whose files the empty-name test counts.
        Return DataFile(Path.Combine("Configuration", name))
    End Function

    Private Shared Function Listed(settings As Form2) As String()
        Return settings.comboConfigurations.Items.Cast(Of String)().ToArray()
    End Function

    ''' <summary>Removes the test's layout files and opens the shipped layout again.</summary>
    Private Shared Sub Restore(settings As Form2, ParamArray names() As String)
        ' File.Delete does nothing for a missing file, so names a test may not have written can be
        ' passed. Reopening Phonetic.dat with the Open button then undoes edits to the boxes and
        ' to Form1's active lists.
        For Each name In names
            File.Delete(LayoutFile(name))
        Next
        settings.loadConfigs()
        settings.comboConfigurations.Text = "Phonetic.dat"
        settings.ToolStripButton1.PerformClick()
    End Sub

    <Fact>
    Public Sub OpenLoadsTheChosenLayoutAndMakesItActive()
        Run(Sub()
                Dim settings = SettingsForm()
                settings.getCombo("AL").Text = "ب"
                MainForm().englishList = New ArrayList
                MainForm().arabicList = New ArrayList
                ' With Form1's lists emptied, A yields "?". Open must refill both the editor boxes
                ' and Form1's lists and labels.
                Assert.Equal("?", Typed(Keys.A))
                settings.comboConfigurations.Text = "Phonetic.dat"
                settings.ToolStripButton1.PerformClick()
                Assert.Equal("ا", settings.getCombo("AL").Text)
                Assert.Equal("ا", Typed(Keys.A))
                Assert.Equal("ا", MainForm().lbl65.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveWritesTheBoxesAndMakesThemActive()
        Run(Sub()
                Dim settings = SettingsForm()
                Try
                    settings.getCombo("AL").Text = "ب"
                    settings.comboConfigurations.Text = "savetest"
                    ' Save writes "savetest.dat", adding the extension. The changed "AL" box shows
                    ' at index 26, and every line after it matches the shipped layout. When A
                    ' types the new letter, it shows that saving also makes the layout active.
                    settings.ToolStripButton2.PerformClick()
                    Dim lines = File.ReadAllLines(LayoutFile("savetest.dat"))
                    Assert.Equal(88, lines.Length)
                    Assert.Equal("ب", lines(26))
                    Assert.Equal(File.ReadAllLines(LayoutFile("Phonetic.dat")).Skip(27), lines.Skip(27))
                    Assert.Equal("ب", Typed(Keys.A))
                    Assert.Contains("savetest.dat", Listed(settings))
                Finally
                    Restore(settings, "savetest.dat")
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveAddsDatOnlyWhereTheNameHasNone()
        Run(Sub()
                Dim settings = SettingsForm()
                Try
                    ' A name that already ends in ".dat" is used as given. Restore deletes both
                    ' names, so neither file outlives the test.
                    settings.save("dattest.dat")
                    Assert.True(File.Exists(LayoutFile("dattest.dat")))
                    Assert.False(File.Exists(LayoutFile("dattest.dat.dat")))
                Finally
                    Restore(settings, "dattest.dat", "dattest.dat.dat")
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveRefusesAnEmptyNameWithAMessage()
        Run(Sub()
                Dim settings = SettingsForm()
                Dim before = Directory.GetFiles(LayoutFile("")).Length
                settings.comboConfigurations.Text = ""
                ' Answering returns the dialog's title, so a result that is not Nothing means a
                ' message box opened. The unchanged file count shows that nothing was written.
                Assert.NotNull(Answering("", Sub() settings.ToolStripButton2.PerformClick()))
                Assert.Equal(before, Directory.GetFiles(LayoutFile("")).Length)
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveAsAsksForANameAndSavesUnderIt()
        Run(Sub()
                Dim settings = SettingsForm()
                Try
                    ' The timer types the name into the input box and presses its default button.
                    ' The saved file gets ".dat" added.
                    Dim title = Answering("saveastest", Sub() settings.ToolStripButton3.PerformClick())
                    Assert.Equal("Save New Configuration", title)
                    Assert.True(File.Exists(LayoutFile("saveastest.dat")))
                    Assert.Contains("saveastest.dat", Listed(settings))
                Finally
                    Restore(settings, "saveastest.dat")
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheChosenLayoutFromDiskAndList()
        Run(Sub()
                Dim settings = SettingsForm()
                Try
                    ' A copy of the shipped layout is the one deleted, so Phonetic.dat itself
                    ' stays. loadConfigs runs so that the copy is listed before the delete.
                    File.Copy(LayoutFile("Phonetic.dat"), LayoutFile("deletetest.dat"))
                    settings.loadConfigs()
                    Assert.Contains("deletetest.dat", Listed(settings))
                    settings.comboConfigurations.Text = "deletetest.dat"
                    settings.ToolStripButton4.PerformClick()
                    Assert.False(File.Exists(LayoutFile("deletetest.dat")))
                    Assert.DoesNotContain("deletetest.dat", Listed(settings))
                    Assert.Contains("Phonetic.dat", Listed(settings))
                Finally
                    Restore(settings, "deletetest.dat")
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub SetAsDefaultMakesTheNextStartLoadTheChosenLayout()
        Run(Sub()
                Dim settings = SettingsForm()
                Dim defaultFile = DataFile("default.dat")
                Dim original = File.ReadAllText(defaultFile)
                Try
                    settings.getCombo("AL").Text = "ب"
                    settings.save("defaulttest")
                    ' Restore with no names reopens the shipped layout. After loadDefault, the new
                    ' letter can then come only from default.dat naming defaulttest.dat.
                    Restore(settings)
                    settings.comboConfigurations.Text = "defaulttest.dat"
                    settings.ToolStripButton5.PerformClick()
                    Assert.Equal("defaulttest.dat", File.ReadAllLines(defaultFile)(0))
                    MainForm().loadDefault()
                    Assert.Equal("ب", Typed(Keys.A))
                Finally
                    ' default.dat gets its original text back before Restore runs, so later
                    ' loadDefault calls read the original name.
                    File.WriteAllText(defaultFile, original)
                    Restore(settings, "defaulttest.dat")
                End Try
            End Sub)
    End Sub
End Class
