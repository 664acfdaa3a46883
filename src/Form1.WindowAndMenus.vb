' Saves the window's size and position into the XML settings file at settingsxml0 whenever the
' form is moved or finishes resizing, and shows the About and Preferences windows placed relative
' to the main form. It also runs the Help menu links and routes the two sets of edit menu items to
' whichever text control has focus. Timer1 keeps those items enabled or disabled as focus changes,
' and TimerO fades the form in. ControlsOver nests buttons, digit images and labels inside picture
' boxes so their transparent backgrounds show the images behind them. Two image helpers build a
' faded mirror reflection and a resized copy of an image.
Imports System.IO
Imports System.Xml
Imports System.Drawing.Drawing2D
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Form1_ResizeEnd(ByVal sender As Object, ByVal e As EventArgs) Handles Me.ResizeEnd
        ' Each resize end reloads the whole file, edits two nodes and saves it again, so other
        ' settings in it are kept. If Data/WinWidth or Data/WinHeight is absent, SelectSingleNode
        ' returns Nothing and the assignment throws; the general Catch takes that silently and
        ' nothing is saved.
        Dim xdoc2 As New XmlDocument
        Try
            'Saving Window's Width and Height
            xdoc2.Load(settingsxml0)
            Dim wwidth As XmlNode = xdoc2.SelectSingleNode("Data/WinWidth")
            Dim wheight As XmlNode = xdoc2.SelectSingleNode("Data/WinHeight")
            ' Width and Height are Integers that are converted to text when stored, for example
            ' 1024 becomes "1024".
            wwidth.InnerText = Me.Width
            wheight.InnerText = Me.Height
            xdoc2.Save(settingsxml0)
        Catch ex As FileNotFoundException
            MsgBox("Application has encountered an error in reading its file")
        Catch ex As Exception
        Finally
        End Try
    End Sub

    Private Sub Form1_Move(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Move
        ' Runs on every Move event, so a drag reloads and rewrites the settings file many times.
        Dim xdoc2 As New XmlDocument
        Try
            'Saving Window's upper left corner coordinates
            xdoc2.Load(settingsxml0)
            Dim wleft As XmlNode = xdoc2.SelectSingleNode("Data/WinLeft")
            Dim wtop As XmlNode = xdoc2.SelectSingleNode("Data/WinTop")
            ' An off-screen position is never stored; the default 360, 240 is written instead. For
            ' example, a maximized window often reports Left = -8, which takes this branch.
            If Me.Left < 0 Or Me.Top < 0 Then
                wleft.InnerText = "360"
                wtop.InnerText = "240"

            ElseIf Me.Left > 2560 Or Me.Top > 1920 Then
                wleft.InnerText = "360"
                wtop.InnerText = "240"

            Else
                wleft.InnerText = Me.Left
                wtop.InnerText = Me.Top
            End If

            xdoc2.Save(settingsxml0)
        Catch ex As FileNotFoundException
            MsgBox("Application has encountered an error in reading its file")
        Catch ex As Exception
        Finally
        End Try
    End Sub

    Private Sub TimerO_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles TimerO.Tick
        ' Opacity goes up by 0.25 per tick: 0.25, 0.5, 0.75, 1. When it starts at 0, the fade
        ' takes four ticks and the timer then turns itself off.
        Opacity = Opacity + 0.25
        If Opacity >= 1 Then
            TimerO.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' End stops the process at once, so FormClosing handlers do not run and nothing is saved on
    ''' this path.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ExitToolStripMenuItem.Click
        End
    End Sub

    Private Sub MyAppsWebsiteToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MyAppsWebsiteToolStripMenuItem.Click
        ' When set001 is "1", the page opens with no prompt. Any other value asks first.
        ' Process.Start with a web address opens it in the default browser. The other three link
        ' handlers below follow the same pattern with different pages.
        If set001 = "1" Then
            System.Diagnostics.Process.Start("http://www.developer.example/eng/7eventimes.php")
        Else
            If MessageBox.Show("Access developer's web site?", "Accessing the web", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                System.Diagnostics.Process.Start("http://www.developer.example/eng/7eventimes.php")
            End If
        End If
    End Sub

    Private Sub UsersGuideToolStripMenuItem_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles UsersGuideToolStripMenuItem.Click
        If set001 = "1" Then
            System.Diagnostics.Process.Start("http://www.developer.example/eng/7eventimes/usersguide.php")
        Else
            If MessageBox.Show("Access developer's web site?", "Accessing the web", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                System.Diagnostics.Process.Start("http://www.developer.example/eng/7eventimes/usersguide.php")
            End If
        End If
    End Sub

    Private Sub VersionHistoryToolStripMenuItem_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles VersionHistoryToolStripMenuItem.Click
        If set001 = "1" Then
            System.Diagnostics.Process.Start("http://www.developer.example/eng/7eventimes.php#history")
        Else
            If MessageBox.Show("Access developer's web site?", "Accessing the web", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                System.Diagnostics.Process.Start("http://www.developer.example/eng/7eventimes.php#history")
            End If
        End If
    End Sub

    Private Sub SupportToolStripMenuItem_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles SupportToolStripMenuItem.Click
        If set001 = "1" Then
            System.Diagnostics.Process.Start("http://support.developer.example/?p=2478")
        Else
            If MessageBox.Show("Access developer's web site?", "Accessing the web", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                System.Diagnostics.Process.Start("http://support.developer.example/?p=2478")
            End If
        End If
    End Sub

    Private Sub PreferencesToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PreferencesToolStripMenuItem.Click
        'Show Preferences menu in the center of the main window
        Try
            ' The loaded document is not read. Load serves only as a check that the settings file
            ' exists, and it runs before Show, so a missing file stops Preferences from opening.
            Dim xdoc2 As New XmlDocument
            xdoc2.Load(settingsxml0)
            Preferences1.Show()
            ' If either saved-position box is empty, Preferences is top-aligned with the main form
            ' and centered across it. With Me.Left 100, Me.Width 800 and Preferences 400 wide,
            ' Left = 100 + 400/2 = 300.
            If FormPLBox1.Text = "" Or FormPTBox1.Text = "" Then
                Preferences1.Top = Me.Top
                If Me.Width >= Preferences1.Width Then
                    Preferences1.Left = Me.Left + (Me.Width - Preferences1.Width) / 2
                Else
                    ' This handles a Preferences window wider than the main form. With Me.Left
                    ' 100, Me.Width 300 and Preferences 500 wide, Left = 100 - 200/2 = 0, so it
                    ' overhangs both sides equally.
                    Preferences1.Left = Me.Left - (Preferences1.Width - Me.Width) / 2
                End If
            Else
                ' The box text is converted to Integer. Non-numeric text throws here after
                ' Preferences is already visible, and the general Catch shows the message while
                ' the main form stays enabled.
                Preferences1.Left = FormPLBox1.Text
                Preferences1.Top = FormPTBox1.Text
            End If
            ' The main form is disabled only after positioning succeeds, so the user cannot use it
            ' while Preferences is open.
            Me.Enabled = False
        Catch ex As FileNotFoundException
            MsgBox("An error has occurred reading application's file")
        Catch ex As Exception
            MsgBox("An error has occurred reading application's file")
        Finally
        End Try
    End Sub

    Private Sub AboutMyAppToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AboutMyAppToolStripMenuItem.Click
        ' ShowDialog returns only after the box closes, so the position is set before it.
        Startup1.Top = Me.Top + 100
        ' The / operator gives a Double, and it is rounded when assigned to Left. With Me.Width
        ' 800 and Startup1 301 wide, (800 - 301) / 2 = 249.5, which rounds to even: 250.
        Startup1.Left = Me.Left + (Me.Width - Startup1.Width) / 2
        Startup1.ShowDialog()
    End Sub

    Private Sub CutToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CutToolStripMenuItem.Click
        ' RichTextBox and TextBox are separate classes, with neither deriving from the other, so
        ' at most one of the two checks matches. When focus is on any other control, the command
        ' does nothing. The handlers through Undo follow the same shape.
        If TypeOf Me.ActiveControl Is RichTextBox Then
            DirectCast(Me.ActiveControl, RichTextBox).Cut()
        End If
        If TypeOf Me.ActiveControl Is TextBox Then
            DirectCast(Me.ActiveControl, TextBox).Cut()
        End If
    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CopyToolStripMenuItem.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then
            DirectCast(Me.ActiveControl, RichTextBox).Copy()
        End If
        If TypeOf Me.ActiveControl Is TextBox Then
            DirectCast(Me.ActiveControl, TextBox).Copy()
        End If
    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PasteToolStripMenuItem.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then
            DirectCast(Me.ActiveControl, RichTextBox).Paste()
        End If
        If TypeOf Me.ActiveControl Is TextBox Then
            DirectCast(Me.ActiveControl, TextBox).Paste()
        End If
    End Sub

    Private Sub SelectAllToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SelectAllToolStripMenuItem.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then
            DirectCast(Me.ActiveControl, RichTextBox).SelectAll()
        End If
        If TypeOf Me.ActiveControl Is TextBox Then
            DirectCast(Me.ActiveControl, TextBox).SelectAll()
        End If
    End Sub

    Private Sub UndoToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles UndoToolStripMenuItem.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then
            DirectCast(Me.ActiveControl, RichTextBox).Undo()
        End If
        If TypeOf Me.ActiveControl Is TextBox Then
            DirectCast(Me.ActiveControl, TextBox).Undo()
        End If
    End Sub

    ''' <summary>
    ''' Only RichTextBox is handled here because TextBox has no Redo method.
    ''' </summary>
    Private Sub RedoToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles RedoToolStripMenuItem.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then
            DirectCast(Me.ActiveControl, RichTextBox).Redo()
        End If
    End Sub

    ''' <summary>
    ''' The items whose names end in 1 act only on a RichTextBox and ignore a focused TextBox.
    ''' </summary>
    Private Sub CutToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CutToolStripMenuItem1.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then
            DirectCast(Me.ActiveControl, RichTextBox).Cut()
        End If
    End Sub
    Private Sub CopyToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CopyToolStripMenuItem1.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then
            DirectCast(Me.ActiveControl, RichTextBox).Copy()
        End If
    End Sub

    Private Sub PasteToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PasteToolStripMenuItem1.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then
            DirectCast(Me.ActiveControl, RichTextBox).Paste()
        End If
    End Sub

    Private Sub SelectAllToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SelectAllToolStripMenuItem1.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then
            DirectCast(Me.ActiveControl, RichTextBox).SelectAll()
        End If
    End Sub

    Private Sub UndoToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles UndoToolStripMenuItem1.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then
            DirectCast(Me.ActiveControl, RichTextBox).Undo()
        End If
    End Sub

    Private Sub RedoToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles RedoToolStripMenuItem1.Click
        If TypeOf Me.ActiveControl Is RichTextBox Then
            DirectCast(Me.ActiveControl, RichTextBox).Redo()
        End If
    End Sub

    ''' <summary>
    ''' The timer polls the focused control and updates menu state to match, since no focus event is
    ''' used. Each tick fully resets the items its branch covers.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        If TypeOf Me.ActiveControl Is TextBox Then

            ' For a TextBox, only Undo and Select All depend on the control's state. Cut, Copy and
            ' Paste are enabled even with no selection or an empty clipboard.
            If DirectCast(Me.ActiveControl, TextBox).CanUndo = True Then
                UndoToolStripMenuItem.Enabled = True
            Else
                UndoToolStripMenuItem.Enabled = False
            End If

            If DirectCast(Me.ActiveControl, TextBox).CanSelect = True Then
                SelectAllToolStripMenuItem.Enabled = True
            Else
                SelectAllToolStripMenuItem.Enabled = False
            End If

            ' The items ending in 1 are not changed in this branch, so they keep whatever state
            ' the last tick gave them.
            CopyToolStripMenuItem.Enabled = True
            CutToolStripMenuItem.Enabled = True
            PasteToolStripMenuItem.Enabled = True

        ElseIf TypeOf Me.ActiveControl Is RichTextBox Then
            If DirectCast(Me.ActiveControl, RichTextBox).CanUndo = True Then
                UndoToolStripMenuItem.Enabled = True
                UndoToolStripMenuItem1.Enabled = True
            Else
                UndoToolStripMenuItem.Enabled = False
                UndoToolStripMenuItem1.Enabled = False
            End If

            If DirectCast(Me.ActiveControl, RichTextBox).CanRedo = True Then
                RedoToolStripMenuItem.Enabled = True
            Else
                RedoToolStripMenuItem.Enabled = False
            End If

            If DirectCast(Me.ActiveControl, RichTextBox).CanRedo = True Then
                RedoToolStripMenuItem1.Enabled = True
            Else
                RedoToolStripMenuItem1.Enabled = False
            End If

            If DirectCast(Me.ActiveControl, RichTextBox).CanSelect = True Then
                SelectAllToolStripMenuItem1.Enabled = True
            Else
                SelectAllToolStripMenuItem1.Enabled = False
            End If

            CopyToolStripMenuItem.Enabled = True
            CutToolStripMenuItem.Enabled = True
            PasteToolStripMenuItem.Enabled = True
            ' This overrides the CanSelect check above for the first Select All item only. The
            ' second item still follows CanSelect.
            SelectAllToolStripMenuItem.Enabled = True
            CutToolStripMenuItem1.Enabled = True
            CopyToolStripMenuItem1.Enabled = True
            PasteToolStripMenuItem1.Enabled = True

        Else


            ' When focus is not on any text control, every edit item in both sets is disabled.
            UndoToolStripMenuItem.Enabled = False
            RedoToolStripMenuItem.Enabled = False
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
    ''' Coordinates are form-relative values converted into each new parent's client space. The
    ''' order matters: the digit boxes read PictureBox1.Left and Top while PictureBox1 is still in
    ''' its old parent, and PictureBox1 is moved into PictureBoxT only after that.
    ''' </summary>
    Public Sub ControlsOver()
        'Parent some of the controls in the form to PictureBoxC
        EditButton1.Parent = PictureBoxC
        EditButton1.BackColor = Color.Transparent
        EditButton1.Location = New Point(40, 315)

        SaveButton1.Parent = PictureBoxC
        SaveButton1.BackColor = Color.Transparent
        SaveButton1.Location = New Point(430, 315)

        CancelButton1.Parent = PictureBoxC
        CancelButton1.BackColor = Color.Transparent
        CancelButton1.Location = New Point(40, 345)

        'Parent the digit PictureBoxes to PictureBox1
        PictureBoxD1.Parent = PictureBox1
        PictureBoxD1.BackColor = Color.Transparent
        ' If PictureBox1 sits at (92, 36) at this point, PictureBoxD1 lands at (120 - 92, 90 - 36)
        ' = (28, 54) inside it. The other digit and separator boxes step across in the same way.
        PictureBoxD1.Location = New Point(120 - PictureBox1.Left, 90 - PictureBox1.Top)
        PictureBoxD2.Parent = PictureBox1
        PictureBoxD2.BackColor = Color.Transparent
        PictureBoxD2.Location = New Point(160 - PictureBox1.Left, 90 - PictureBox1.Top)
        PictureBoxD3.Parent = PictureBox1
        PictureBoxD3.BackColor = Color.Transparent
        PictureBoxD3.Location = New Point(200 - PictureBox1.Left, 90 - PictureBox1.Top)
        PictureBoxD4.Parent = PictureBox1
        PictureBoxD4.BackColor = Color.Transparent
        PictureBoxD4.Location = New Point(240 - PictureBox1.Left, 90 - PictureBox1.Top)

        PictureBoxH1.Parent = PictureBox1
        PictureBoxH1.BackColor = Color.Transparent
        PictureBoxH1.Location = New Point(325 - PictureBox1.Left, 90 - PictureBox1.Top)
        PictureBoxH2.Parent = PictureBox1
        PictureBoxH2.BackColor = Color.Transparent
        PictureBoxH2.Location = New Point(365 - PictureBox1.Left, 90 - PictureBox1.Top)
        PictureBoxC1.Parent = PictureBox1
        PictureBoxC1.BackColor = Color.Transparent
        PictureBoxC1.Location = New Point(405 - PictureBox1.Left, 90 - PictureBox1.Top)
        PictureBoxM1.Parent = PictureBox1
        PictureBoxM1.BackColor = Color.Transparent
        PictureBoxM1.Location = New Point(435 - PictureBox1.Left, 90 - PictureBox1.Top)
        PictureBoxM2.Parent = PictureBox1
        PictureBoxM2.BackColor = Color.Transparent
        PictureBoxM2.Location = New Point(475 - PictureBox1.Left, 90 - PictureBox1.Top)
        PictureBoxC2.Parent = PictureBox1
        PictureBoxC2.BackColor = Color.Transparent
        PictureBoxC2.Location = New Point(515 - PictureBox1.Left, 90 - PictureBox1.Top)
        PictureBoxS1.Parent = PictureBox1
        PictureBoxS1.BackColor = Color.Transparent
        PictureBoxS1.Location = New Point(545 - PictureBox1.Left, 90 - PictureBox1.Top)
        PictureBoxS2.Parent = PictureBox1
        PictureBoxS2.BackColor = Color.Transparent
        PictureBoxS2.Location = New Point(585 - PictureBox1.Left, 90 - PictureBox1.Top)

        'Parent the background logo PictureBox to PictureBoxT 
        PictureBox1.Parent = PictureBoxT
        PictureBox1.BackColor = Color.Transparent
        ' This places PictureBox1 at form point (92, 36) after it moves into PictureBoxT. If
        ' PictureBoxT is at (0, 0), the Location is (92, 36).
        PictureBox1.Location = New Point(92 - PictureBoxT.Left, 36 - PictureBoxT.Top)

        'Parent the PictureBox1 Labels to PictureBox1
        Label10.Parent = PictureBox1
        Label10.BackColor = Color.Transparent
        ' PictureBox1.Top now equals 36 - PictureBoxT.Top, so subtracting PictureBoxT.Top as well
        ' leaves y = 180 - 36 = 144 whatever PictureBoxT.Top is. The x value, 120 -
        ' PictureBox1.Left, works out to 28 + PictureBoxT.Left.
        Label10.Location = New Point(120 - PictureBox1.Left, 180 - PictureBox1.Top - PictureBoxT.Top)
        Label11.Parent = PictureBox1
        Label11.BackColor = Color.Transparent
        Label11.Location = New Point(92 - PictureBox1.Left, 40 - PictureBox1.Top - PictureBoxT.Top)
        Label10a.Parent = PictureBox1
        Label10a.BackColor = Color.Transparent
        Label10a.Location = New Point(120 - PictureBox1.Left, 155 - PictureBox1.Top - PictureBoxT.Top)
        Label10b.Parent = PictureBox1
        Label10b.BackColor = Color.Transparent
        Label10b.Location = New Point(325 - PictureBox1.Left, 155 - PictureBox1.Top - PictureBoxT.Top)
        Label10c.Parent = PictureBox1
        Label10c.BackColor = Color.Transparent
        Label10c.Location = New Point(435 - PictureBox1.Left, 155 - PictureBox1.Top - PictureBoxT.Top)
        Label10d.Parent = PictureBox1
        Label10d.BackColor = Color.Transparent
        Label10d.Location = New Point(545 - PictureBox1.Left, 155 - PictureBox1.Top - PictureBoxT.Top)

        'Parent the Add button to PictureBoxB
        AddButton1.Parent = PictureBoxB
        AddButton1.BackColor = Color.Transparent
        ' AddButton1 is given its location relative to PictureBoxB, so its form position is (12,
        ' 640).
        AddButton1.Location = New Point(12 - PictureBoxB.Left, 640 - PictureBoxB.Top)

    End Sub

    Private Sub AddButton1_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles AddButton1.MouseDown
        ' Swapping the background image on press and release makes the button look pressed down.
        AddButton1.BackgroundImage = My.Resources.AddButton2
    End Sub

    Private Sub AddButton1_MouseUp(ByVal sender As Object, ByVal e As MouseEventArgs) Handles AddButton1.MouseUp
        AddButton1.BackgroundImage = My.Resources.AddButton1
    End Sub

    Private Sub MenuItems1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItems1.Tick

    End Sub

    Private Sub ToolButton1_Click(ByVal sender As Object, ByVal e As EventArgs)
        'Show Preferences menu in the center of the main window
        Try
            Dim xdoc2 As New XmlDocument
            xdoc2.Load(settingsxml0)
            ' Unlike the menu handler, this disables the main form before Show, so an invalid
            ' saved position leaves the main form disabled.
            Me.Enabled = False
            Preferences1.Show()
            If FormPLBox1.Text = "" Or FormPTBox1.Text = "" Then
                Preferences1.Top = Me.Top
                If Me.Width >= Preferences1.Width Then
                    Preferences1.Left = Me.Left + (Me.Width - Preferences1.Width) / 2
                Else
                    Preferences1.Left = Me.Left - (Preferences1.Width - Me.Width) / 2
                End If
            Else
                Preferences1.Left = FormPLBox1.Text
                Preferences1.Top = FormPTBox1.Text
            End If
        Catch ex As FileNotFoundException
            MsgBox("An error has occurred reading application's file")
        Catch ex As Exception
            MsgBox("An error has occurred reading application's file")
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Returns a new bitmap that is xHeight pixels taller than Source. Source is drawn unchanged at
    ''' the top, with a vertically flipped copy below it at reduced alpha. The caller owns and must
    ''' dispose the result. A missing Source raises NullReferenceException.
    ''' </summary>
    Private Function Reflection(ByVal Source As Image, _
  ByVal xHeight As Integer, _
  ByVal xOpacity As Integer, _
  Optional Quality As InterpolationMode = InterpolationMode.HighQualityBicubic) As Image
        If IsNothing(Source) Then
            Throw New NullReferenceException("Error: Source not defined...")
        Else
            Dim imgRect As New Rectangle()
            With imgRect
                .Width = Source.Width
                .Height = Source.Height + xHeight
            End With

            Dim bmpDest As Bitmap
            Dim graph As Graphics
            Dim imgAttr As System.Drawing.Imaging.ImageAttributes
            Dim colMat As System.Drawing.Imaging.ColorMatrix
            ' For example, with a 200x100 source, xHeight 40 and xOpacity 30, the result is
            ' 200x140. All 100 flipped rows are squeezed into the bottom 40, and their alpha is
            ' scaled by 0.3.
            bmpDest = New Bitmap(imgRect.Width, _
            Source.Height + xHeight)
            Dim bmpSrc As New Bitmap(Source)
            ' The flip is applied to a copy, so Source is not changed.
            bmpSrc.RotateFlip(RotateFlipType.RotateNoneFlipY)
            Dim r As New Rectangle(0, 0, Source.Width, Source.Height)
            graph = Graphics.FromImage(bmpDest)
            Dim graphRecAttr As New Rectangle(0, _
                Source.Height, _
                Source.Width, xHeight)
            With graph
                ' Quality matters only for the second draw, which scales the flipped copy into the
                ' xHeight strip. The first draw is at its natural size.
                .InterpolationMode = Quality
                .DrawImage(Source, r)
                colMat = New System.Drawing.Imaging.ColorMatrix()
                colMat.Matrix00 = 1
                colMat.Matrix11 = 1
                colMat.Matrix22 = 1
                ' RGB pass through unchanged while alpha is multiplied by xOpacity / 100, so 100
                ' keeps full opacity and 0 makes the reflection invisible.
                colMat.Matrix33 = CSng(xOpacity * 0.01)
                colMat.Matrix44 = 1

                imgAttr = New System.Drawing.Imaging.ImageAttributes()
                imgAttr.SetColorMatrix(colMat)

                graph.DrawImage(bmpSrc, graphRecAttr, _
                0, 0, Source.Width, _
                Source.Height, _
                GraphicsUnit.Pixel, _
                imgAttr)
            End With
            ' The attributes, the graphics object and the flipped copy are temporary and are
            ' disposed here. bmpDest is returned, so it is not disposed.
            imgAttr.Dispose()
            graph.Dispose()
            bmpSrc.Dispose()

            Return bmpDest
        End If
    End Function

    ''' <summary>
    ''' Returns a new bitmap that fits inside SizeW x SizeH while keeping Source's aspect ratio.
    ''' Small images are enlarged as well as large ones shrunk.
    ''' </summary>
    Private Function Rescale(ByVal Source As Image, _
                   ByVal SizeW As Integer, _
                   ByVal SizeH As Integer) As Image
        If IsNothing(Source) Then
            Throw New NullReferenceException("Error: Source not defined...")
        Else
            'RESCALES IMAGE TO FIT WIDTH (Preferred) OR HEIGHT
            Dim ratioW As Double = Source.Size.Width / SizeW
            Dim ratioH As Double = Source.Size.Height / SizeH

            Dim ratioMW As Double
            Dim ratioMH As Double
            Dim imgSize As New Rectangle()

            ' The larger ratio decides which side limits the scale. For 800x400 into 200x200,
            ' ratioW 4 > ratioH 2, the scale is 0.25 and the result is 200x100.
            If ratioW > ratioH Then
                'Too wide, resize the width!
                ratioMW = SizeW / Source.Size.Width
                ratioMH = Source.Size.Height * ratioMW

                imgSize.Width = SizeW
                imgSize.Height = CInt(ratioMH)

            ElseIf ratioW < ratioH Then
                'Too tall, resize the height
                ratioMH = SizeH / Source.Size.Height
                ' For 300x600 into 200x200, ratioH 3 wins, the scale is 1/3 and the result is
                ' 100x200. CInt rounds to even, so 100.5 gives 100.
                ratioMW = Source.Size.Width * ratioMH

                imgSize.Width = CInt(ratioMW)
                imgSize.Height = SizeH
            Else

                ' Equal ratios mean the aspect already matches, so the box size is used exactly.
                imgSize.Width = SizeW
                imgSize.Height = SizeH

            End If

            ' With SizeW or SizeH at 0, the division gives Infinity, so a side of 0 reaches this
            ' line and the Bitmap constructor throws ArgumentException.
            Dim bmpTarget As New Bitmap(imgSize.Width, _
               imgSize.Height)
            Dim g As Graphics = Graphics.FromImage(bmpTarget)
            ' Nearest-neighbor copies whole pixels without blending, so scaled edges look blocky
            ' instead of smoothed.
            g.InterpolationMode = InterpolationMode.NearestNeighbor
            g.DrawImage(Source, imgSize)
            g.Dispose()

            Return bmpTarget

        End If
    End Function
End Class
