' Loads stored preferences into the dialog's controls, lets the user edit them, and writes them
' back to the XML settings file named by Form1.settingsxml0. On Load, ReadSettings runs first and
' the fields set001 to set014 are mapped onto checkboxes, folder boxes, radio buttons, a track bar
' and two colour pickers, with defaults for empty or "0" values. xSave walks the nodes Data/Set01
' to Data/Set14 in the same order and calls ReadSettings again afterwards. The dialog shares state
' with Form1: it sets FormPBox1 to "1" while open and "0" on close, re-enables Form1 and records
' its own position there. A polling timer keeps two edit menus in step with the focused text
' control, and the restart button saves, launches a new copy of the program and ends this one.
Imports System.IO
Imports System.Xml

Public Class Preferences1
    Private Sub Preferences1_Load(sender As System.Object, e As EventArgs) Handles MyBase.Load
        ' Keeps the dialog above other windows, including Form1.
        Me.TopMost = True
        ToolTip1.SetToolTip(CheckBox01, "If this checkbox is enabled, " & (Form1.AppTitle) & " will not prompt you with confirmation when accessing developer's web site")

        ' ReadSettings runs before any set value is examined below, so the controls reflect what
        ' it last loaded.
        ReadSettings()

        ' Checkboxes treat only "1" as checked; any other stored text, including empty, leaves
        ' them unchecked.
        If set001 = "1" Then
            CheckBox01.Checked = True
        Else
            CheckBox01.Checked = False
        End If

        ' An empty or "0" folder setting falls back to the current user's desktop path.
        If set002 = "" Or set002 = "0" Then
            PathBox1.Text = System.Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
        Else
            PathBox1.Text = set002
        End If

        If set003 = "" Or set003 = "0" Then
            PathBoxB1.Text = System.Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
        Else
            PathBoxB1.Text = set003
        End If

        ' Values 1 to 4 pick one of the four radio buttons; anything else clears all four, and
        ' xSave then stores "0" for that case.
        If set004 = "1" Then
            RadioButtonB1.Checked = True
        ElseIf set004 = "2" Then
            RadioButtonB2.Checked = True
        ElseIf set004 = "3" Then
            RadioButtonB3.Checked = True
        ElseIf set004 = "4" Then
            RadioButtonB4.Checked = True
        Else
            RadioButtonB1.Checked = False
            RadioButtonB2.Checked = False
            RadioButtonB3.Checked = False
            RadioButtonB4.Checked = False
        End If

        ' The remaining checkboxes follow the same "1" rule, each read from its own set field.
        If set005 = "1" Then
            CheckBox02.Checked = True
        Else
            CheckBox02.Checked = False
        End If

        If set006 = "1" Then
            CheckBox03.Checked = True
        Else
            CheckBox03.Checked = False
        End If

        If set007 = "1" Then
            CheckBox04.Checked = True
        Else
            CheckBox04.Checked = False
        End If

        If set008 = "1" Then
            CheckBox05.Checked = True
        Else
            CheckBox05.Checked = False
        End If

        If set009 = "1" Then
            CheckBox06.Checked = True
        Else
            CheckBox06.Checked = False
        End If

        If set010 = "1" Then
            CheckBox07.Checked = True
        Else
            CheckBox07.Checked = False
        End If

        If set011 = "1" Then
            CheckBoxC1.Checked = True
        Else
            CheckBoxC1.Checked = False
        End If


        ' An empty or "0" interval defaults the bar to 5; other text goes through CInt, so
        ' non-numeric text or a number outside the bar's Minimum to Maximum range throws here.
        If set012 = "" Or set012 = "0" Then
            TrackBarC1.Value = 5
        Else
            TrackBarC1.Value = CInt(set012)
        End If

        Dim NewColor As Color

        ' Colour settings are text with three comma-separated parts; both swatch buttons and the
        ' text box get the same colour so they stay in step with the pickers below.
        If set013 = "" Or set013 = "0" Then
            ColorButton1a.BackColor = Color.White
            ColorButton1b.BackColor = Color.White
            RGBBoxC1.Text = "255, 255, 255"
        Else
            ' NthField is asked for positions 1, 2 and 3 with a comma separator, and the results
            ' become red, green and blue; "255, 255, 192" gives FromArgb(255, 255, 192).
            NewColor = System.Drawing.Color.FromArgb(NthField(set013, ",", 1), NthField(set013, ",", 2), NthField(set013, ",", 3))
            ColorButton1a.BackColor = NewColor
            ColorButton1b.BackColor = NewColor
            RGBBoxC1.Text = set013
        End If

        ' The second colour defaults to 255, 255, 192 rather than white.
        If set014 = "" Or set014 = "0" Then
            ColorButton2a.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
            ColorButton2b.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
            RGBBoxC2.Text = "255, 255, 192"
        Else
            Dim NewColor1 As Color
            '
            NewColor1 = System.Drawing.Color.FromArgb(NthField(set014, ",", 1), NthField(set014, ",", 2), NthField(set014, ",", 3))
            ColorButton2a.BackColor = NewColor1
            ColorButton2b.BackColor = NewColor1
            RGBBoxC2.Text = set014
        End If
        '
        QuitToolStripMenuItem.Enabled = False

        ' Builds the settings folder under the roaming application data folder, ending with a
        ' backslash; ShowButton1 relies on that trailing separator.
        SystemPath1.Text = (System.Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\" & Form1.CompanyFolder & "\" & Form1.AppFolder & "\")
        '
        Form1.FormPBox1.Text = "1"

    End Sub


    ''' <summary>
    ''' Writes every control back into the loaded XML and saves it over the same file; OK and
    ''' restart both persist changes through here. Any exception shows a message, re-enables Form1
    ''' and closes the dialog, and in every case the Finally block calls ReadSettings after the
    ''' attempt.
    ''' </summary>
    Sub xSave()

        '
        'Save the preferences in the xml settings file
        '
        Dim xmlfile As XmlDocument
        xmlfile = New XmlDocument()
        ' With no resolver, Load does not fetch external DTDs or entities referenced by the file.
        xmlfile.XmlResolver = Nothing

        Try
            xmlfile.Load(Form1.settingsxml0)
            Dim root As XmlNode

            ' Each node is found by path under the root element Data; if one is missing,
            ' SelectSingleNode returns Nothing, the InnerText assignment throws, the general
            ' handler runs and Save is never reached, so nothing is written.
            root = xmlfile.SelectSingleNode("Data/Set01")
            If CheckBox01.Checked Then
                root.InnerText = "1"
            Else
                root.InnerText = "0"
            End If
            root = xmlfile.SelectSingleNode("Data/Set02")
            root.InnerText = PathBox1.Text
            root = xmlfile.SelectSingleNode("Data/Set03")
            root.InnerText = PathBoxB1.Text
            ' Writes the number of the checked radio button, or "0" when none is checked, matching
            ' the values Load understands.
            root = xmlfile.SelectSingleNode("Data/Set04")
            If RadioButtonB1.Checked Then
                root.InnerText = "1"
            ElseIf RadioButtonB2.Checked Then
                root.InnerText = "2"
            ElseIf RadioButtonB3.Checked Then
                root.InnerText = "3"
            ElseIf RadioButtonB4.Checked Then
                root.InnerText = "4"
            Else
                root.InnerText = "0"
            End If
            root = xmlfile.SelectSingleNode("Data/Set05")
            If CheckBox02.Checked Then
                root.InnerText = "1"
            Else
                root.InnerText = "0"
            End If
            root = xmlfile.SelectSingleNode("Data/Set06")
            If CheckBox03.Checked Then
                root.InnerText = "1"
            Else
                root.InnerText = "0"
            End If
            root = xmlfile.SelectSingleNode("Data/Set07")
            If CheckBox04.Checked Then
                root.InnerText = "1"
            Else
                root.InnerText = "0"
            End If
            root = xmlfile.SelectSingleNode("Data/Set08")
            If CheckBox05.Checked Then
                root.InnerText = "1"
            Else
                root.InnerText = "0"
            End If
            root = xmlfile.SelectSingleNode("Data/Set09")
            If CheckBox06.Checked Then
                root.InnerText = "1"
            Else
                root.InnerText = "0"
            End If
            root = xmlfile.SelectSingleNode("Data/Set10")
            If CheckBox07.Checked Then
                root.InnerText = "1"
            Else
                root.InnerText = "0"
            End If
            root = xmlfile.SelectSingleNode("Data/Set11")
            If CheckBoxC1.Checked Then
                root.InnerText = "1"
            Else
                root.InnerText = "0"
            End If
            root = xmlfile.SelectSingleNode("Data/Set12")
            ' Stored as decimal text, so a bar at 5 becomes "5".
            root.InnerText = CStr(TrackBarC1.Value)
            root = xmlfile.SelectSingleNode("Data/Set13")
            ' An empty or "0" text box saves white; other text is saved unchanged, so Load later
            ' parses whatever the box held.
            If RGBBoxC1.Text = "" Or RGBBoxC1.Text = "0" Then
                root.InnerText = "255,255,255"
            Else
                root.InnerText = RGBBoxC1.Text
            End If
            root = xmlfile.SelectSingleNode("Data/Set14")
            If RGBBoxC2.Text = "" Or RGBBoxC2.Text = "0" Then
                root.InnerText = "255, 255, 192"
            Else
                root.InnerText = RGBBoxC2.Text
            End If

            ' Overwrites the file it was loaded from.
            xmlfile.Save(Form1.settingsxml0)


        Catch f As FileNotFoundException
            MsgBox("Application has encountered an error in reading its file")
            '
            Form1.Enabled = True
            Me.Close()
        Catch ex As Exception
            MsgBox("Application has encountered an error in reading its file")
            '
            Form1.Enabled = True
            Me.Close()
        Finally
            ' Runs after success and after either handler, so ReadSettings sees either the saved
            ' values or the unchanged file.
            ReadSettings()
        End Try

    End Sub


    ''' <summary>
    ''' Saves before re-enabling Form1 and closing; closing also raises FormClosed.
    ''' </summary>
    Private Sub OKButton1_Click(sender As System.Object, e As EventArgs) Handles OKButton1.Click

        xSave()
        '
        Form1.Enabled = True
        Me.Close()

    End Sub


    Private Sub RestartButton1_Click(sender As System.Object, e As EventArgs) Handles RestartButton1.Click
        '
        'Restart the time console
        '
        Try
            '
            Form1.TickT1.Enabled = False
            ' Form1's three timers are stopped before saving so they do not tick while this
            ' instance is shutting down.
            Form1.ScrollT1.Enabled = False
            Form1.SwitchT1.Enabled = False

            xSave()
            '
            Form1.Enabled = True
            Me.Hide()
            ' Starts a fresh process of the same executable, and End then stops this one at once;
            ' the handler below also ends the program if anything above throws, so this method
            ' never returns to the dialog.
            Process.Start(Application.ExecutablePath)
            End
        Catch ex As System.Exception
            End
        End Try

    End Sub

    Private Sub ShowButton1_Click(sender As System.Object, e As EventArgs) Handles ShowButton1.Click

        Try
            ' GetDirectoryName on the stored path with its trailing backslash returns the folder
            ' itself, e.g. "...\A\B\" gives "...\A\B", which Explorer then opens.
            System.Diagnostics.Process.Start("explorer.exe", System.IO.Path.GetDirectoryName(SystemPath1.Text))
        Catch g As FileNotFoundException
            MsgBox("The system file cannot be found.")
        Catch ex As Exception
            MsgBox("An unknown error has occurred.")
        Finally
        End Try

    End Sub

    ''' <summary>
    ''' Runs however the dialog closes: restores Form1, clears the open marker, records the
    ''' position, then fades out.
    ''' </summary>
    Private Sub Preferences1_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

        Form1.Enabled = True

        ' Pairs with the "1" set in Load.
        Form1.FormPBox1.Text = "0"

        ' Stores this dialog's left and top coordinates as text on Form1.
        Form1.FormPLBox1.Text = CType(Left, String)
        Form1.FormPTBox1.Text = CType(Top, String)

        ' Stops the fade-in timer so it cannot raise opacity during the fade-out.
        TimerO.Enabled = False
        Dim counter0 As Integer = 100
        Dim secondtimer As Integer = 5

        ' Fades out in ten steps, from opacity 1.0 down to 0.1, sleeping 5 ms each for about 50 ms
        ' in total; the loop blocks the UI thread, so Refresh is needed to repaint each step.
        Do

            Me.Opacity = counter0 / 100
            Me.Refresh()
            Threading.Thread.Sleep(secondtimer)
            '
            counter0 = counter0 - 10
        Loop Until counter0 < 10
    End Sub
    ''' <summary>
    ''' Raises opacity by 0.25 per tick, so from 0 it reaches 1.0 after four ticks and the timer
    ''' stops itself.
    ''' </summary>
    Private Sub TimerO_Tick(sender As System.Object, e As System.EventArgs) Handles TimerO.Tick
        '
        'The timer for fading in
        '
        Opacity = Opacity + 0.25
        '
        If Me.Opacity >= 1.0 Then
            TimerO.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' The first edit menu acts on a focused RichTextBox or TextBox; other focused controls are
    ''' ignored.
    ''' </summary>
    Private Sub CutToolStripMenuItem_Click(sender As System.Object, e As EventArgs) Handles CutToolStripMenuItem.Click

        '
        ' CUT
        '
        If TypeOf Me.ActiveControl Is RichTextBox Then
            CType(Me.ActiveControl, RichTextBox).Cut()
        End If
        If TypeOf Me.ActiveControl Is TextBox Then
            CType(Me.ActiveControl, TextBox).Cut()
        End If
    End Sub
    Private Sub CopyToolStripMenuItem_Click(sender As System.Object, e As EventArgs) Handles CopyToolStripMenuItem.Click

        ' 
        ' COPY
        '
        If TypeOf Me.ActiveControl Is RichTextBox Then
            CType(Me.ActiveControl, RichTextBox).Copy()
        End If
        If TypeOf Me.ActiveControl Is TextBox Then
            CType(Me.ActiveControl, TextBox).Copy()
        End If
    End Sub
    Private Sub PasteToolStripMenuItem_Click(sender As System.Object, e As EventArgs) Handles PasteToolStripMenuItem.Click
        '
        ' PASTE
        '
        If TypeOf Me.ActiveControl Is RichTextBox Then
            CType(Me.ActiveControl, RichTextBox).Paste()
        End If
        If TypeOf Me.ActiveControl Is TextBox Then
            CType(Me.ActiveControl, TextBox).Paste()
        End If
    End Sub
    Private Sub SelectAllToolStripMenuItem_Click(sender As System.Object, e As EventArgs) Handles SelectAllToolStripMenuItem.Click
        '
        ' SELECT ALL
        '
        If TypeOf Me.ActiveControl Is RichTextBox Then
            CType(Me.ActiveControl, RichTextBox).SelectAll()
        End If
        If TypeOf Me.ActiveControl Is TextBox Then
            CType(Me.ActiveControl, TextBox).SelectAll()
        End If
    End Sub
    Private Sub UndoToolStripMenuItem_Click(sender As System.Object, e As EventArgs) Handles UndoToolStripMenuItem.Click
        '
        'Undo
        '
        If TypeOf Me.ActiveControl Is RichTextBox Then
            CType(Me.ActiveControl, RichTextBox).Undo()
        End If
        If TypeOf Me.ActiveControl Is TextBox Then
            CType(Me.ActiveControl, TextBox).Undo()
        End If

    End Sub
    ''' <summary>
    ''' The second edit menu acts only on a focused RichTextBox and adds Redo, which TextBox does
    ''' not offer.
    ''' </summary>
    Private Sub CutToolStripMenuItem1_Click(sender As System.Object, e As EventArgs) Handles CutToolStripMenuItem1.Click

        '
        ' CUT
        '
        If TypeOf Me.ActiveControl Is RichTextBox Then
            CType(Me.ActiveControl, RichTextBox).Cut()
        End If

    End Sub
    Private Sub CopyToolStripMenuItem1_Click(sender As System.Object, e As EventArgs) Handles CopyToolStripMenuItem1.Click
        ' 
        ' COPY
        '
        If TypeOf Me.ActiveControl Is RichTextBox Then
            CType(Me.ActiveControl, RichTextBox).Copy()
        End If


    End Sub
    Private Sub PasteToolStripMenuItem1_Click(sender As System.Object, e As EventArgs) Handles PasteToolStripMenuItem1.Click
        '
        ' PASTE
        '
        If TypeOf Me.ActiveControl Is RichTextBox Then
            CType(Me.ActiveControl, RichTextBox).Paste()
        End If


    End Sub
    Private Sub SelectAllToolStripMenuItem1_Click(sender As System.Object, e As EventArgs) Handles SelectAllToolStripMenuItem1.Click
        '
        ' SELECT ALL
        '
        If TypeOf Me.ActiveControl Is RichTextBox Then
            CType(Me.ActiveControl, RichTextBox).SelectAll()
        End If

    End Sub

    Private Sub UndoToolStripMenuItem1_Click(sender As System.Object, e As EventArgs) Handles UndoToolStripMenuItem1.Click
        '
        'Undo
        '
        If TypeOf Me.ActiveControl Is RichTextBox Then
            CType(Me.ActiveControl, RichTextBox).Undo()
        End If


    End Sub
    Private Sub RedoToolStripMenuItem1_Click(sender As System.Object, e As EventArgs) Handles RedoToolStripMenuItem1.Click
        '
        'Redo
        '
        If TypeOf Me.ActiveControl Is RichTextBox Then
            CType(Me.ActiveControl, RichTextBox).Redo()
        End If

    End Sub
    ''' <summary>
    ''' Polls the focused control and enables the edit items that apply to it, so both menus follow
    ''' focus changes without per-control events.
    ''' </summary>
    Private Sub Timer0_Tick(sender As System.Object, e As EventArgs) Handles Timer0.Tick

        ' For a TextBox only the first menu is updated; the second menu keeps whatever state the
        ' previous tick left.
        If TypeOf Me.ActiveControl Is TextBox Then
            If CType(Me.ActiveControl, TextBox).CanUndo Then
                UndoToolStripMenuItem.Enabled = True
            Else
                UndoToolStripMenuItem.Enabled = False
            End If
            If CType(Me.ActiveControl, TextBox).CanSelect Then
                SelectAllToolStripMenuItem.Enabled = True
            Else
                SelectAllToolStripMenuItem.Enabled = False
            End If
            CopyToolStripMenuItem.Enabled = True
            CutToolStripMenuItem.Enabled = True
            PasteToolStripMenuItem.Enabled = True
        ElseIf TypeOf Me.ActiveControl Is RichTextBox Then
            If CType(Me.ActiveControl, RichTextBox).CanUndo Then
                UndoToolStripMenuItem.Enabled = True
                UndoToolStripMenuItem1.Enabled = True
            Else
                UndoToolStripMenuItem.Enabled = False
                UndoToolStripMenuItem1.Enabled = False
            End If
            If CType(Me.ActiveControl, RichTextBox).CanRedo Then
                RedoToolStripMenuItem1.Enabled = True
            Else
                RedoToolStripMenuItem1.Enabled = False
            End If
            If CType(Me.ActiveControl, RichTextBox).CanSelect Then
                SelectAllToolStripMenuItem1.Enabled = True
            Else
                SelectAllToolStripMenuItem1.Enabled = False
            End If
            CopyToolStripMenuItem.Enabled = True
            CutToolStripMenuItem.Enabled = True
            PasteToolStripMenuItem.Enabled = True
            SelectAllToolStripMenuItem.Enabled = True
            CutToolStripMenuItem1.Enabled = True
            CopyToolStripMenuItem1.Enabled = True
            PasteToolStripMenuItem1.Enabled = True

        Else
            ' Any other focused control, such as a checkbox or button, disables every edit item.
            UndoToolStripMenuItem.Enabled = False
            CopyToolStripMenuItem.Enabled = False
            CutToolStripMenuItem.Enabled = False
            PasteToolStripMenuItem.Enabled = False
            SelectAllToolStripMenuItem.Enabled = False
            UndoToolStripMenuItem1.Enabled = False
            RedoToolStripMenuItem1.Enabled = False
            CutToolStripMenuItem1.Enabled = False
            CopyToolStripMenuItem1.Enabled = False
            PasteToolStripMenuItem1.Enabled = False
            SelectAllToolStripMenuItem1.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Opens a folder picker seeded with the current open folder; if assigning that path throws,
    ''' the dialog starts from the desktop instead. The box changes only when the user presses OK.
    ''' </summary>
    Private Sub OpenButton1_Click(sender As System.Object, e As EventArgs) Handles OpenButton1.Click

        Dim folderDlg As New FolderBrowserDialog
        '
        With folderDlg
            '
            If PathBox1.Text = "" Then
                .RootFolder = Environment.SpecialFolder.Desktop
                .SelectedPath = 0
            Else
                Try
                    .SelectedPath = PathBox1.Text
                Catch ex As Exception
                    .RootFolder = Environment.SpecialFolder.Desktop
                    .SelectedPath = 0
                End Try

            End If
            '
            .Description = "Please choose a default open folder"
            '
            If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                PathBox1.Text = .SelectedPath
            End If
        End With
        '

    End Sub

    ''' <summary>
    ''' Resets the open folder to the user's desktop path.
    ''' </summary>
    Private Sub DesktopButton1_Click(sender As System.Object, e As EventArgs) Handles DesktopButton1.Click
        '
        PathBox1.Text = System.Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
        '
    End Sub

    ''' <summary>
    ''' Same picker as OpenButton1, but for the export folder in PathBoxB1.
    ''' </summary>
    Private Sub SelectButtonB1_Click(sender As System.Object, e As EventArgs) Handles SelectButtonB1.Click
        '
        Dim folderDlg As New FolderBrowserDialog
        '
        With folderDlg
            '
            If PathBoxB1.Text = "" Then
                .RootFolder = Environment.SpecialFolder.Desktop
                .SelectedPath = 0
            Else
                Try
                    .SelectedPath = PathBoxB1.Text
                Catch ex As Exception
                    .RootFolder = Environment.SpecialFolder.Desktop
                    .SelectedPath = 0
                End Try

            End If
            '
            .Description = "Please choose a default export folder"
            '
            If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                PathBoxB1.Text = .SelectedPath
            End If
        End With

    End Sub

    Private Sub DesktopButton2_Click(sender As System.Object, e As EventArgs) Handles DesktopButton2.Click
        '
        PathBoxB1.Text = System.Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
        '
    End Sub


    ''' <summary>
    ''' The interval bar is usable only while auto-switching is checked, and the label shows either
    ''' the interval or that switching is off.
    ''' </summary>
    Private Sub CheckBoxC1_CheckedChanged(sender As System.Object, e As EventArgs) Handles CheckBoxC1.CheckedChanged
        If CheckBoxC1.Checked Then
            TrackBarC1.Enabled = True
            LabelC1.Text = "Switching time events every " & TrackBarC1.Value & " seconds"
        Else
            TrackBarC1.Enabled = False
            LabelC1.Text = "Auto-switcher is currently disabled"
        End If
    End Sub

    ''' <summary>
    ''' ValueChanged is raised by user movement and by setting Value in Load, so the label shows the
    ''' stored interval too.
    ''' </summary>
    Private Sub TrackBarC1_ValueChanged(sender As System.Object, e As EventArgs) Handles TrackBarC1.ValueChanged
        ' Skipped while auto-switching is off so the disabled message is not overwritten.
        If CheckBoxC1.Checked Then
            LabelC1.Text = "Switching time events every " & TrackBarC1.Value & " seconds"
        End If
    End Sub
    ''' <summary>
    ''' The dialog opens on the second swatch's colour; on OK both swatches take the choice and the
    ''' text box gets "R,G,B" without spaces, e.g. "255,255,192", which xSave stores as is.
    ''' </summary>
    Private Sub ColorButton1a_Click(sender As System.Object, e As EventArgs) Handles ColorButton1a.Click


        Dim ColorDialogBox1 As New ColorDialog
        '
        ColorDialogBox1.Color = ColorButton1b.BackColor
        '
        ' See if user clicked "OK",...
        '
        If ColorDialogBox1.ShowDialog = DialogResult.OK Then
            '...and do something with the selected color:
            ColorButton1a.BackColor = ColorDialogBox1.Color
            ColorButton1b.BackColor = ColorDialogBox1.Color
            RGBBoxC1.Text = ColorDialogBox1.Color.R.ToString & "," & ColorDialogBox1.Color.G.ToString & "," & ColorDialogBox1.Color.B.ToString
        End If

    End Sub

    ''' <summary>
    ''' Same as the first picker, for the second colour setting that xSave stores in Set14.
    ''' </summary>
    Private Sub ColorButton2a_Click(sender As System.Object, e As EventArgs) Handles ColorButton2a.Click


        Dim ColorDialogBox1 As New ColorDialog
        '
        ColorDialogBox1.Color = ColorButton2b.BackColor
        '
        ' See if user clicked "OK",...
        '
        If ColorDialogBox1.ShowDialog = DialogResult.OK Then
            '...and do something with the selected color:
            ColorButton2a.BackColor = ColorDialogBox1.Color
            ColorButton2b.BackColor = ColorDialogBox1.Color
            RGBBoxC2.Text = ColorDialogBox1.Color.R.ToString & "," & ColorDialogBox1.Color.G.ToString & "," & ColorDialogBox1.Color.B.ToString
        End If


    End Sub
End Class
