' Declares the state of a Windows Forms window made of a rich-text box, a tool strip with
' drop-down menus and buttons, dozens of picture boxes and seven labels, plus public flags, lists
' and two images shared across the class. The constructor only calls InitializeComponent. VB runs
' field initializers before that call, so the flags, lists and images already exist when it runs.
' Because every field here is Public or Friend, any code in the project can read or change it.
' Dispose releases the component container before handing off to the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods elsewhere in this partial class attach to these controls through
    ''' Handles clauses, and assigning a new control to a field moves those handlers to it.
    ''' </summary>
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripDropDownButton1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowKeyboardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Picture boxes use two naming schemes, PictureBoxNN and picNN, so code that looks a control
    ''' up by its Name string must use the exact form declared here.
    ''' </summary>
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox24 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox25 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox26 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox27 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox28 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox29 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox30 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox31 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox32 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox33 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox36 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox37 As System.Windows.Forms.PictureBox
    Friend WithEvents pic80 As System.Windows.Forms.PictureBox
    Friend WithEvents pic79 As System.Windows.Forms.PictureBox
    Friend WithEvents pic73 As System.Windows.Forms.PictureBox
    Friend WithEvents pic85 As System.Windows.Forms.PictureBox
    Friend WithEvents pic89 As System.Windows.Forms.PictureBox
    Friend WithEvents pic84 As System.Windows.Forms.PictureBox
    Friend WithEvents pic82 As System.Windows.Forms.PictureBox
    Friend WithEvents pic69 As System.Windows.Forms.PictureBox
    Friend WithEvents pic87 As System.Windows.Forms.PictureBox
    Friend WithEvents pic81 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox49 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox52 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox53 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox54 As System.Windows.Forms.PictureBox
    Friend WithEvents pic76 As System.Windows.Forms.PictureBox
    Friend WithEvents pic75 As System.Windows.Forms.PictureBox
    Friend WithEvents pic74 As System.Windows.Forms.PictureBox
    Friend WithEvents pic72 As System.Windows.Forms.PictureBox
    Friend WithEvents pic71 As System.Windows.Forms.PictureBox
    Friend WithEvents pic70 As System.Windows.Forms.PictureBox
    Friend WithEvents pic68 As System.Windows.Forms.PictureBox
    Friend WithEvents pic83 As System.Windows.Forms.PictureBox
    Friend WithEvents pic65 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox65 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox66 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox67 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox69 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox70 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox71 As System.Windows.Forms.PictureBox
    Friend WithEvents pic77 As System.Windows.Forms.PictureBox
    Friend WithEvents pic78 As System.Windows.Forms.PictureBox
    Friend WithEvents pic66 As System.Windows.Forms.PictureBox
    Friend WithEvents pic86 As System.Windows.Forms.PictureBox
    Friend WithEvents pic67 As System.Windows.Forms.PictureBox
    Friend WithEvents pic88 As System.Windows.Forms.PictureBox
    Friend WithEvents pic90 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox79 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox81 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox88 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox93 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox94 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox95 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox97 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox35 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox48 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Seven labels are declared here, named lbl4 to lbl9 and lbl0.
    ''' </summary>
    Friend WithEvents lbl4 As System.Windows.Forms.Label
    Friend WithEvents lbl5 As System.Windows.Forms.Label
    Friend WithEvents lbl6 As System.Windows.Forms.Label
    Friend WithEvents lbl7 As System.Windows.Forms.Label
    Friend WithEvents lbl8 As System.Windows.Forms.Label
    Friend WithEvents lbl9 As System.Windows.Forms.Label
    Friend WithEvents lbl0 As System.Windows.Forms.Label

    ''' <summary>
    ''' All four flags start False for each new form instance. They are plain Public fields, so a
    ''' change from anywhere raises no event and nothing reacts to it.
    ''' </summary>
    Public isShiftPressed As Boolean = False
    Public isCtrlPressed As Boolean = False
    Public isEnabled As Boolean = False
    Public isKeyboardVisible As Boolean = False
    ''' <summary>
    ''' These untyped ArrayLists start empty and hold items as Object. Readers must cast what they
    ''' take out, and value types such as Char or Integer are boxed when they are added.
    ''' </summary>
    Public validCharacters As New ArrayList()
    Public validCodes As New ArrayList()
    Public englishList As New ArrayList
    Public arabicList As New ArrayList
    ''' <summary>
    ''' Both images are read from My.Resources while the field initializers run, before
    ''' InitializeComponent. Renaming the Keyboard_Button or Keyboard_Button_Pressed resource
    ''' therefore breaks these lines at build time rather than at run time.
    ''' </summary>
    Public imgButton As Image = My.Resources.Keyboard_Button
    Public imgButton_Pressed As Image = My.Resources.Keyboard_Button_Pressed

    ''' <summary>
    ''' Control creation happens only through InitializeComponent. Code that touches the controls
    ''' must run after this call, for example in Load handlers, or the fields are still Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes MyBase.Dispose run even if disposing the container throws.
        ' Without it, the form's own window handle and controls could be left undisposed.
        Try
            ' The container is released only on an explicit Dispose, where disposing is True, and
            ' not on the finalizer path. The IsNot Nothing test covers a form whose container was
            ' never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
