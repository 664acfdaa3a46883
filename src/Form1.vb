' Declares one part of the main window class: its control fields, some public
' application-description strings, private counters and a flag, the constructor, and disposal. The
' control fields are declared WithEvents, so whatever assigns them also connects or disconnects
' any Handles-clause handlers in the other parts of the class. The constructor calls
' InitializeComponent before running anything else. Field initializers run earlier still, in
' declaration order. Dispose releases the components container and then always passes control to
' the base Form.
Imports System.Drawing.Drawing2D

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a new control to one moves every
    ''' Handles-clause handler for it from the old instance to the new one; setting it to Nothing
    ''' disconnects them. Every control field starts as Nothing until code assigns it.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MyAppsWebsiteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UsersGuideToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VersionHistoryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SupportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PreferencesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutMyAppToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Timer1, TimerO, MenuItems1, LVT1, ValidTime1, TickT1, ScrollT1 and SwitchT1 are all Windows
    ''' Forms timers declared in this part. Their Tick events arrive on the UI thread, so handlers
    ''' can touch these controls directly without marshalling.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents UndoToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CutToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectAllToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' From Form2 through Form6, plus the FormP prefix, each prefix groups five text boxes whose
    ''' names differ only by an H, W, T, L or empty letter before "Box1". Renaming one breaks every
    ''' Handles clause or reference that uses the old name.
    ''' </summary>
    Friend WithEvents Form4HBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Form4Box1 As System.Windows.Forms.TextBox
    Friend WithEvents Form4WBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Form4TBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Form4LBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Form3HBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Form3Box1 As System.Windows.Forms.TextBox
    Friend WithEvents Form3WBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Form3TBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Form3LBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Form2HBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Form2Box1 As System.Windows.Forms.TextBox
    Friend WithEvents Form2WBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Form2TBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Form2LBox1 As System.Windows.Forms.TextBox
    Friend WithEvents FormPHBox1 As System.Windows.Forms.TextBox
    Friend WithEvents FormPLBox1 As System.Windows.Forms.TextBox
    Friend WithEvents FormPBox1 As System.Windows.Forms.TextBox
    Friend WithEvents FormPWBox1 As System.Windows.Forms.TextBox
    Friend WithEvents FormPTBox1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' HeightBox0/WidthBox0 and HeightBox1/WidthBox1 are two pairs of plain text boxes that differ
    ''' only by their trailing digit.
    ''' </summary>
    Friend WithEvents HeightBox0 As System.Windows.Forms.TextBox
    Friend WithEvents WidthBox0 As System.Windows.Forms.TextBox
    Friend WithEvents HeightBox1 As System.Windows.Forms.TextBox
    Friend WithEvents WidthBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TimerO As System.Windows.Forms.Timer
    Friend WithEvents FileToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UndoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RedoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PasteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SelectAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItems1 As System.Windows.Forms.Timer
    Friend WithEvents Form6HBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Form6Box1 As System.Windows.Forms.TextBox
    Friend WithEvents Form6WBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Form6TBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Form6LBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Form5HBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Form5Box1 As System.Windows.Forms.TextBox
    Friend WithEvents Form5WBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Form5TBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Form5LBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBoxT As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents RedoToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents AddButton1 As System.Windows.Forms.Button
    Friend WithEvents PictureBoxB As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxC As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' TextBox1, TextBox2 and TimeBox3 through TimeBox5 use the project type
    ''' FocusedTBox.FocusedTexBox instead of the standard TextBox. Code that creates these controls
    ''' must therefore use that type, or the assignment will not compile.
    ''' </summary>
    Friend WithEvents TextBox1 As FocusedTBox.FocusedTexBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As FocusedTBox.FocusedTexBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents RadioButton1b As System.Windows.Forms.RadioButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents RadioButton1a As System.Windows.Forms.RadioButton
    Friend WithEvents TimeBox5 As FocusedTBox.FocusedTexBox
    Friend WithEvents TimeBox4 As FocusedTBox.FocusedTexBox
    Friend WithEvents TimeBox3 As FocusedTBox.FocusedTexBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents EditButton1 As System.Windows.Forms.Button
    Friend WithEvents SaveButton1 As System.Windows.Forms.Button
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents TSecBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
    ''' <summary>
    ''' LVT1, ValidTime1, TickT1, ScrollT1 and SwitchT1 are timers placed next to the list view and
    ''' the date and time controls.
    ''' </summary>
    Friend WithEvents LVT1 As System.Windows.Forms.Timer
    Friend WithEvents PictureBoxV1 As System.Windows.Forms.PictureBox
    Friend WithEvents ValidTime1 As System.Windows.Forms.Timer
    ''' <summary>
    ''' DateTimePicker1 is the only date control declared here.
    ''' </summary>
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents MedBox1 As System.Windows.Forms.TextBox
    Friend WithEvents CancelButton1 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxH1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxM2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxM1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxS1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxS2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxH2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxC1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxC2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxD1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxD2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxD3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxD4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label10a As System.Windows.Forms.Label
    Friend WithEvents Label10b As System.Windows.Forms.Label
    Friend WithEvents Label10c As System.Windows.Forms.Label
    Friend WithEvents Label10d As System.Windows.Forms.Label
    Friend WithEvents TickT1 As System.Windows.Forms.Timer
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' TimeToolStripMenuItem, AddTimeToolStripMenuItem and DeleteTimeToolStripMenuItem are menu
    ''' item fields. Like the other controls, they handle clicks only if a Handles clause or
    ''' AddHandler connects them.
    ''' </summary>
    Friend WithEvents TimeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddTimeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteTimeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ScrollT1 As System.Windows.Forms.Timer
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents PictureBoxK As System.Windows.Forms.PictureBox
    Friend WithEvents SwitchT1 As System.Windows.Forms.Timer
    Friend WithEvents IndexBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' AutoSwitcherOnToolStripMenuItem and AutoSwitcherOffToolStripMenuItem are separate items
    ''' rather than one checkable item, so any on/off state must be kept consistent by code
    ''' elsewhere in the class.
    ''' </summary>
    Friend WithEvents AutoSwitcherOnToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AutoSwitcherOffToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    'vars related to Assembly Info
    Public CompanyFolder As String = "BelteZo"
    ''' <summary>
    ''' These are ordinary Public fields, not constants. Any code can overwrite them at run time,
    ''' and they are set before the constructor body runs.
    ''' </summary>
    Public AppFolder As String = "7eventimes"
    Public AppTitle As String = "7evenTimes"
    Public AppVersion As String = "1.0.1b"
    Public AppCopyright As String = "2012 © BelteZo"
    ''' <summary>
    ''' AppDescription is built from AppFolder when the field initializes. This works only because
    ''' AppFolder is declared above it and initializers run top to bottom. If AppDescription were
    ''' moved above AppFolder, the string would begin with " is a" because VB treats a Nothing
    ''' operand of &amp; as an empty string. A later change to AppFolder does not update
    ''' AppDescription.
    ''' </summary>
    Public AppDescription As String = AppFolder & " is a Windows application that allows the user to remind themselves of time-sensitive events.  When they set a date and a time, its display window will count down the remaining time."
    ''' <summary>
    ''' Neither settings string has an initializer, so both stay Nothing until assigned.
    ''' Concatenating them is harmless, but calling a String method on them before assignment throws
    ''' NullReferenceException.
    ''' </summary>
    Public settingsxml0 As String
    Public settingsxml1 As String
    ''' <summary>
    ''' hr01, mn01 and se01 start at 0, and eSwitcher starts at False, until code assigns them.
    ''' </summary>
    Private hr01 As Integer
    ''' <summary>
    ''' These Private fields are shared by every part of the partial Form1 class but are invisible
    ''' outside it.
    ''' </summary>
    Private mn01 As Integer
    Private se01 As Integer
    ''' <summary>
    ''' eSwitcher is a single Boolean with no initializer. Every reader sees False until some code
    ''' in the class sets it.
    ''' </summary>
    Private eSwitcher As Boolean

    ''' <summary>
    ''' Because this explicit constructor exists, it must keep calling InitializeComponent itself.
    ''' Any setup that reads the control fields should go after that call, since the fields are
    ''' Nothing beforehand.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally ensures MyBase.Dispose still runs, and the form's handle and base resources
        ' are still released, even if disposing the components container throws.
        Try
            ' The check runs only when disposing is True, meaning Dispose was called from code and
            ' not from the finalizer. In that case managed objects can still be touched. AndAlso
            ' short-circuits, so a components field that is Nothing is never dereferenced.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The same disposing flag is passed on so the base Form makes the same
            ' managed-or-finalizer choice when it releases its own resources.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
