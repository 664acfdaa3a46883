Imports System.IO
Imports SevenTimes
Imports Xunit

Public Class WindowTests

    ''' <summary>
    ''' xUnit constructs a new instance of this class for every Fact, so this initializer runs once
    ''' per test and each test starts from the state App.Fresh returns.
    ''' </summary>
    Private ReadOnly form As Form1 = App.Fresh()

    <Fact>
    Public Sub FirstRunWritesDefaultsAndKeepsAnExistingFile()
        ' Replacing backslashes with slashes lets the form's stored path match the Path.Combine
        ' result, whichever separator the form used.
        Assert.Equal(Path.Combine(AppDir, "AppData0.xml"), form.settingsxml0.Replace("\", "/"))
        Assert.Equal("360", Node(form.settingsxml0, "Data/WinLeft"))
        Assert.Equal("240", Node(form.settingsxml0, "Data/WinTop"))
        Assert.Equal(CStr(form.Width), Node(form.settingsxml0, "Data/WinWidth"))
        Assert.Equal("0", Node(form.settingsxml0, "Data/Set14"))

        ' Set05 is changed from 0 to 1 on disk before CreateSettings runs, so reading back "1"
        ' shows that an existing file is kept rather than rewritten with defaults.
        File.WriteAllText(form.settingsxml0, File.ReadAllText(form.settingsxml0).Replace("<Set05>0<", "<Set05>1<"))
        B01_Settings.CreateSettings()
        B02_Read.ReadSettings()
        Assert.Equal("1", B02_Read.set005)
    End Sub

    <Fact>
    Public Sub MovingAndResizingTheWindowIsRemembered()
        ' Positions (3000, 50) and (-5, 50) must leave the stored 360/240 untouched, while (100,
        ' 50) must be written to both WinLeft and WinTop.
        form.Location = New Point(3000, 50)
        Assert.Equal("360", Node(form.settingsxml0, "Data/WinLeft"))
        Assert.Equal("240", Node(form.settingsxml0, "Data/WinTop"))
        form.Location = New Point(-5, 50)
        Assert.Equal("360", Node(form.settingsxml0, "Data/WinLeft"))
        form.Location = New Point(100, 50)
        Assert.Equal("100", Node(form.settingsxml0, "Data/WinLeft"))
        Assert.Equal("50", Node(form.settingsxml0, "Data/WinTop"))

        ' The new width of 700 is expected in the file only after the resize-end handler runs, so
        ' the test raises it explicitly.
        form.Width = 700
        Raise(form, "OnResizeEnd", EventArgs.Empty)
        Assert.Equal("700", Node(form.settingsxml0, "Data/WinWidth"))
        ' Re-reading the file must put the remembered left position of 100 into set0a.
        B02_Read.ReadSettings()
        Assert.Equal("100", B02_Read.set0a)
    End Sub

    <Fact>
    Public Sub PreferencesSaveEveryControlAndReopenWithThem()
        form.FormPLBox1.Text = ""
        form.PreferencesToolStripMenuItem.PerformClick()
        Dim prefs As Preferences1 = Global.SevenTimes.My.MyProject.Forms.Preferences1
        Assert.True(prefs.Visible)
        Assert.False(form.Enabled)
        ' Horizontal centring over the main form: with Left 100, main width 700 and prefs width
        ' 300, prefs.Left is expected to be 100 + 400 \ 2 = 300.
        Assert.Equal(form.Left + (form.Width - prefs.Width) \ 2, prefs.Left, 1)

        prefs.CheckBox01.Checked = True
        prefs.CheckBox02.Checked = True
        prefs.PathBox1.Text = Home
        prefs.RadioButtonB3.Checked = True
        prefs.CheckBoxC1.Checked = True
        prefs.TrackBarC1.Value = 12
        prefs.RGBBoxC1.Text = "255,128,0"
        prefs.OKButton1.PerformClick()

        Assert.True(form.Enabled)
        ' The radio button in group B maps to the value "3" in set004. The track bar value lands
        ' in Set12 on disk.
        Assert.Equal("1", B02_Read.set001)
        Assert.Equal(Home, B02_Read.set002)
        Assert.Equal("3", B02_Read.set004)
        Assert.Equal("1", B02_Read.set005)
        Assert.Equal("0", B02_Read.set006)
        Assert.Equal("1", B02_Read.set011)
        Assert.Equal("12", Node(form.settingsxml0, "Data/Set12"))
        ' set014 stays "255, 255, 192" although RGBBoxC1 was given "255,128,0". That entered
        ' colour is instead checked on ColorButton1a after reopening.
        Assert.Equal("255, 255, 192", B02_Read.set014)

        ' The reopened window must reappear exactly where it was closed and show the saved control
        ' values.
        Dim closedAt As Point = prefs.Location
        form.PreferencesToolStripMenuItem.PerformClick()
        prefs = Global.SevenTimes.My.MyProject.Forms.Preferences1
        Assert.Equal(closedAt, prefs.Location)
        Assert.True(prefs.CheckBox01.Checked)
        Assert.Equal(12, prefs.TrackBarC1.Value)
        Assert.Equal(Color.FromArgb(255, 128, 0).ToArgb(), prefs.ColorButton1a.BackColor.ToArgb())
        prefs.OKButton1.PerformClick()
    End Sub

    <Fact>
    Public Sub EditMenuInPreferencesActsOnTheFocusedBox()
        Dim prefs As Preferences1 = Global.SevenTimes.My.MyProject.Forms.Preferences1
        prefs.Show()
        prefs.TabControl1.SelectedTab = prefs.TabPage2
        prefs.ActiveControl = prefs.SystemPath1
        ' The Edit menu items' enabled state is checked only after a Timer0 tick, so each focus
        ' change is followed by a manual tick.
        Tick(prefs.Timer0)
        Assert.True(prefs.SelectAllToolStripMenuItem.Enabled)
        Assert.True(prefs.CopyToolStripMenuItem.Enabled)

        prefs.SelectAllToolStripMenuItem.PerformClick()
        Assert.Equal(prefs.SystemPath1.Text, prefs.SystemPath1.SelectedText)
        prefs.CopyToolStripMenuItem.PerformClick()
        Assert.Equal(prefs.SystemPath1.Text, Clipboard.GetText())

        ' With the OK button focused there is no text to copy, so Copy must turn disabled on the
        ' next tick.
        prefs.ActiveControl = prefs.OKButton1
        Tick(prefs.Timer0)
        Assert.False(prefs.CopyToolStripMenuItem.Enabled)
        prefs.Close()
    End Sub

    <Fact>
    Public Sub HelpLinkHandsItsAddressToTheBrowser()
        B02_Read.set001 = "1"
        Dim dir As String = Path.Combine(Home, "web")
        ' The script's path mirrors the help address split at its slashes, relative to dir. If the
        ' address is opened as a relative path from the current directory, the script runs and
        ' creates the marker file.
        Dim page As String = Path.Combine(dir, "http:", "www.developer.example", "eng", "7eventimes.php#history")
        Dim marker As String = Path.Combine(Home, "opened")
        Directory.CreateDirectory(Path.GetDirectoryName(page))
        File.WriteAllText(page, "#!/bin/sh" & vbLf & "touch '" & marker & "'" & vbLf)
        Process.Start("chmod", "+x """ & page & """").WaitForExit()
        Dim before As String = Environment.CurrentDirectory
        Environment.CurrentDirectory = dir
        Try
            form.VersionHistoryToolStripMenuItem.PerformClick()
        Finally
            ' The working directory is restored even if the click throws, so later tests are not
            ' affected.
            Environment.CurrentDirectory = before
        End Try
        ' The launch happens asynchronously, so the marker is polled every 100 ms for roughly ten
        ' seconds.
        Dim waited As Integer = 0
        Do Until File.Exists(marker) Or waited > 10000
            Threading.Thread.Sleep(100)
            waited += 100
        Loop
        Assert.True(File.Exists(marker))
    End Sub

    <Fact>
    Public Sub AboutShowsTheProgramsInfoAndClosesOnItsButton()
        Dim about As Startup1 = Global.SevenTimes.My.MyProject.Forms.Startup1
        about.Show()
        Assert.Equal("About 7evenTimes", about.Text)
        Assert.Contains(form.AppVersion, about.VersionLabel1.Text)
        Assert.Contains(form.AppCopyright, about.CopyrightLabel1.Text)
        Assert.Equal(form.AppDescription, about.DescriptionLabel1.Text)
        ' Clicking OK on the About window must hide it.
        about.OKButton1.PerformClick()
        Assert.False(about.Visible)
    End Sub

End Class
