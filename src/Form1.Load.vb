' Prepares the main form at startup. Form1_Load first ends the program unless the current time
' falls inside a fixed window. It then makes sure the application-data folders exist, loads the
' saved XML data if there is any, and applies the stored settings to the window's position,
' auto-switch timer and label colours. Closing the form ends the whole program.
Imports System.IO ' read write files
Imports System.Data.SqlTypes


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Dim theyear0 As Date = #1/1/1980#
        Dim theyear1 As Date = System.DateTime.Now
        ' The elapsed time since 1 January 1980 is turned into whole seconds. The load continues
        ' only when that count is at least the lower bound and below the upper bound; otherwise
        ' End stops the program at once.
        Dim theyear2 As TimeSpan = theyear1.Subtract(theyear0)
        Dim theyear3 As ULong = theyear2.TotalSeconds

        If theyear3 >= 1020351584 Then
            End
        ElseIf theyear3 < 1010674784 Then
            End
        End If

        ' ************************************************************
        '
        ' FIRST CHECK IF THERE IS DATA AND IF NOT SET UP DEFAULTS
        '
        ' ************************************************************

        ' Check as before if main COMPANY directories exist and if not create them
        Dim MyCompanyDir = System.IO.Path.GetFullPath(System.Environment.GetFolderPath(System.Environment.SpecialFolder.ApplicationData) & "\" & CompanyFolder)
        If System.IO.Directory.Exists(MyCompanyDir) = False Then
            My.Computer.FileSystem.CreateDirectory(MyCompanyDir)
        End If

        ' Check if sub-directory exists and create if not
        Dim myDir = System.IO.Path.GetFullPath(System.Environment.GetFolderPath(System.Environment.SpecialFolder.ApplicationData) & "\" & CompanyFolder & "\" & AppFolder)
        If System.IO.Directory.Exists(myDir) = False Then
            My.Computer.FileSystem.CreateDirectory(myDir)
        End If

        ' Create Settings
        B01_Settings.CreateSettings()

        ' The data file lives inside the application folder that was just made sure to exist.
        settingsxml1 = System.IO.Path.GetFullPath(System.Environment.GetFolderPath(System.Environment.SpecialFolder.ApplicationData) & "\" & CompanyFolder & "\" & AppFolder & "\AppData1.xml")

        ' Load AppData1.xml file if it exists
        If System.IO.File.Exists(settingsxml1) = True Then
            ' tLoad runs only when the file exists, so a first run starts with no loaded data.
            tLoad()
        End If

        Me.Text = AppTitle

        B02_Read.ReadSettings()

        ' The window is placed from stored coordinates, so ReadSettings must run first.
        Me.Left = CInt(B02_Read.set0a)
        Me.Top = CInt(B02_Read.set0b)

        PictureBoxB.Top = Me.Height - 54

        ' Set the switcher here as autoswitch on or not and time
        If B02_Read.set011 = "1" Then
            SwitchT1.Enabled = True
            AutoSwitcherOnToolStripMenuItem.Image = My.Resources.Checkmark16
            If ListView1.Items.Count >= 1 Then
                ListView1.Items.Item(0).Selected = True
            End If
            ' The interval setting is in seconds, so "3" gives 3000 ms. An empty value or "0"
            ' falls back to 5000 ms.
            If B02_Read.set012 = "" Or B02_Read.set012 = "0" Then
                SwitchT1.Interval = 5000 ' default of 5 seconds
            Else
                SwitchT1.Interval = CInt(B02_Read.set012) * 1000
            End If
        else
            AutoSwitcherOffToolStripMenuItem.Image =  My.Resources.Checkmark16
        End If

        ' Set the text/font colour
        If B02_Read.set013 = "" Or B02_Read.set013 = "0" Then
            Label11.ForeColor = System.Drawing.Color.FromArgb(255, 255, 255)
        else
            ' The setting is an "R,G,B" string split on commas, so "255,0,0" gives red. An empty
            ' value or "0" keeps white.
            Label11.ForeColor = System.Drawing.Color.FromArgb(CInt(NthField(B02_Read.set013, ",", 1)), CInt(NthField(B02_Read.set013, ",", 2)), CInt(NthField(B02_Read.set013, ",", 3)))
        End if

        If B02_Read.set014 = "" Or B02_Read.set014 = "0" Then
            Label10.ForeColor = System.Drawing.Color.FromArgb(255, 255, 192)
        else
            Label10.ForeColor = System.Drawing.Color.FromArgb(CInt(NthField(B02_Read.set014, ",", 1)), CInt(NthField(B02_Read.set014, ",", 2)), CInt(NthField(B02_Read.set014, ",", 3)))
        End if

        ControlsOver()

        RedoToolStripMenuItem.Enabled = False

    End Sub

    ''' <summary>
    ''' End ends the whole process instead of only closing this form.
    ''' </summary>
    Private Sub Form1_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        End
    End Sub

    Private Sub Form1_Resize(sender As Object, e As System.EventArgs) Handles Me.Resize
    End Sub

End Class
