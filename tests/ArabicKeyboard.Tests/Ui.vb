Imports System.Runtime.ExceptionServices
Imports System.Threading

''' <summary>
''' Runs the program's forms on one thread of their own, as the program does: My.Forms keeps one
''' default instance of each form per thread, and Form1 and Form2 reach each other through them.
''' </summary>
Public Module Ui
    Private ReadOnly work As New System.Collections.Concurrent.BlockingCollection(Of Action)
    Private ReadOnly uiThread As Thread = StartThread()

    Private Function StartThread() As Thread
        Dim t As New Thread(Sub()
                                For Each item In work.GetConsumingEnumerable()
                                    item()
                                Next
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    ''' <summary>Runs action on the forms' thread and rethrows what it throws.</summary>
    Public Sub Run(action As Action)
        Dim failure As ExceptionDispatchInfo = Nothing
        Using done As New ManualResetEventSlim()
            work.Add(Sub()
                         Try
                             action()
                             Application.DoEvents()
                         Catch ex As Exception
                             failure = ExceptionDispatchInfo.Capture(ex)
                         Finally
                             done.Set()
                         End Try
                     End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>The program's main form, My.Forms.Form1, shown so that Form1_Load has run.</summary>
    Public Function MainForm() As Form1
        Dim f = Global.ArabicKeyboard.My.MyProject.Forms.Form1
        If Not f.Visible Then f.Show()
        Return f
    End Function

    ''' <summary>Form2 as Edit > Settings opens it.</summary>
    Public Function SettingsForm() As Form2
        MainForm().SettingsToolStripMenuItem.PerformClick()
        Return Global.ArabicKeyboard.My.MyProject.Forms.Form2
    End Function

    ''' <summary>
    ''' Clears the text box, presses the keys in turn through Form1's key handlers and returns the
    ''' text. ShiftKey and ControlKey stay held until the last key is released.
    ''' </summary>
    Public Function Typed(ParamArray pressed() As Keys) As String
        Dim f = MainForm()
        f.RichTextBox1.Text = ""
        For Each k In pressed
            f.myKeyDown(New KeyEventArgs(k))
            If k <> Keys.ShiftKey AndAlso k <> Keys.ControlKey Then f.myKeyUp(New KeyEventArgs(k))
        Next
        f.myKeyUp(New KeyEventArgs(Keys.ShiftKey))
        f.myKeyUp(New KeyEventArgs(Keys.ControlKey))
        Return f.RichTextBox1.Text
    End Function

    ''' <summary>
    ''' Runs action while a timer answers the modal dialog (MsgBox, InputBox) that it opens, so that
    ''' no test waits on one: answer goes into the dialog's text box, if it has one, and its default
    ''' button is pressed. Returns the dialog's title, or Nothing when none opened.
    ''' </summary>
    Public Function Answering(answer As String, action As Action) As String
        Dim title As String = Nothing
        Using timer As New System.Windows.Forms.Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       For Each f As Form In New ArrayList(Application.OpenForms)
                                           If f.Modal Then
                                               timer.Stop()
                                               title = f.Text
                                               For Each c As Control In f.Controls
                                                   If TypeOf c Is TextBox Then c.Text = answer
                                               Next
                                               DirectCast(f.AcceptButton, Button).PerformClick()
                                           End If
                                       Next
                                   End Sub
            timer.Start()
            action()
        End Using
        Return title
    End Function

    ''' <summary>The path of a file of the shipped data, beside the runner as beside the exe.</summary>
    Public Function DataFile(name As String) As String
        Return Path.Combine(Application.StartupPath, name)
    End Function
End Module

''' <summary>
''' Disposes the program's forms when the tests end: under Mono, a form left undisposed may be
''' finalized after GDI+ has shut down, and that fails the run.
''' </summary>
Public Class FormsFixture
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Run(Sub()
                Global.ArabicKeyboard.My.MyProject.Forms.Form2 = Nothing
                Global.ArabicKeyboard.My.MyProject.Forms.Form1 = Nothing
            End Sub)
    End Sub
End Class

<CollectionDefinition("Forms")>
Public Class FormsCollection
    Implements ICollectionFixture(Of FormsFixture)
End Class
