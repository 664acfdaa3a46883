Imports System.IO
Imports SevenTimes
Imports Xunit

Public Class TimeEventTests

    ''' <summary>
    ''' xUnit builds a new class instance for each test, but Fresh returns the same default Form1
    ''' every time. Only the data folder, settings and list are reset, so a test that enters edit
    ''' mode must leave it.
    ''' </summary>
    Private ReadOnly form As Form1 = App.Fresh()

    ''' <summary>Edit, the typed values, a ValidTime1 tick and Save, as a user does them.</summary>
    Private Sub SaveTime(row As Integer, name As String, day As Date, h As String, m As String, s As String, pm As Boolean)
        form.ListView1.Items(row).Selected = True
        Click(form.EditButton1)
        form.TextBox1.Text = name
        form.TextBox2.Text = "msg " & name
        form.DateTimePicker1.Value = day
        form.TimeBox3.Text = h
        form.TimeBox4.Text = m
        form.TimeBox5.Text = s
        If pm Then form.RadioButton1b.Checked = True Else form.RadioButton1a.Checked = True
        ' ValidTime1 is a timer, and no message loop runs it here. Ticking it by hand runs the
        ' check that decides whether Save is enabled.
        Tick(form.ValidTime1)
        ' A rejected input fails here, rather than later at the checks on the file.
        Assert.True(form.SaveButton1.Enabled)
        Click(form.SaveButton1)
    End Sub

    <Fact>
    Public Sub AddWritesAnUntitledRowAndReloadsIt()
        ' Fresh leaves the list empty, and both the button and the menu item add a row, so two
        ' rows are expected.
        Click(form.AddButton1)
        form.AddTimeToolStripMenuItem.PerformClick()

        Assert.Equal(2, form.ListView1.Items.Count)
        Assert.Equal("Untitled", form.ListView1.Items(1).SubItems(1).Text)
        Assert.NotEqual("", form.ListView1.Items(1).SubItems(4).Text)
        Assert.Equal(2, Count(form.settingsxml1, "TimeList/TList"))
        Assert.Equal("Untitled", Node(form.settingsxml1, "TimeList/TList/tName"))
    End Sub

    <Fact>
    Public Sub SelectingARowShowsItAndDeselectingClearsIt()
        Dim target As Date = Date.Today.AddDays(3)
        ' TimeSecs counts seconds from midnight on 1 Jan 1980. For 2 Jan 1980 at 14:00 it would be
        ' 86400 + 50400 = 136800.
        Dim secs As Long = CLng(target.AddHours(14).Subtract(New Date(1980, 1, 1)).TotalSeconds)
        ' X1 holds year, month, day, hour, minute and second in 24-hour form. Its 14:05:30 differs
        ' from TimeSecs' 14:00:00, and the expected box values follow X1.
        File.WriteAllText(form.settingsxml1, "<TimeList><TList><tName>Launch</tName><tMsg>Go now</tMsg><TimeSecs>" & secs &
            "</TimeSecs><tSecID>1</tSecID><X1>" & target.Year & "," & target.Month & "," & target.Day & ",14,5,30</X1><X2>0</X2><X3>0</X3><X4>0</X4><X5>0</X5></TList></TimeList>")
        form.tLoad()

        form.ListView1.Items(0).Selected = True
        Assert.Equal("Launch", form.TextBox1.Text)
        Assert.Equal("Go now", form.TextBox2.Text)
        Assert.Equal(target, form.DateTimePicker1.Value.Date)
        ' The stored hour 14 shows as 2 with the PM button (RadioButton1b) checked.
        Assert.Equal({"2", "5", "30"}, {form.TimeBox3.Text, form.TimeBox4.Text, form.TimeBox5.Text})
        Assert.True(form.RadioButton1b.Checked)
        Assert.Equal("Launch", form.Label11.Text)
        Assert.Equal("Go now", form.Label10.Text)
        ' With a target three days ahead, one tick leaves both the countdown timer and the scroll
        ' timer running.
        Tick(form.TickT1)
        Assert.True(form.TickT1.Enabled)
        Assert.True(form.ScrollT1.Enabled)

        form.ListView1.SelectedItems.Clear()
        Assert.Equal("", form.TextBox1.Text)
        Assert.Equal("", form.TimeBox3.Text)
        Assert.Equal("", form.Label11.Text)
        Assert.False(form.TickT1.Enabled)
    End Sub

    <Fact>
    Public Sub EditAndSaveStoresTheTimeAndUnlocksTheWindow()
        form.xAdd()
        Dim day As Date = Date.Today.AddDays(2)
        form.ListView1.Items(0).Selected = True
        Click(form.EditButton1)
        Assert.False(form.ListView1.Enabled)
        Assert.False(form.MenuStrip1.Enabled)
        form.TimeBox3.Text = "2" : form.TimeBox4.Text = "7" : form.TimeBox5.Text = "9"
        ' hr01 is private and is read by reflection. It already holds 2 as soon as the box is
        ' typed into, before any ValidTime1 tick.
        Assert.Equal(2, form.GetType().GetField("hr01", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(form))
        ' Cancelling first shows that an abandoned edit does not block the full edit that follows.
        Click(form.CancelButton1)

        SaveTime(0, "Launch", day, "2", "7", "9", True)
        ' PM with hour "2" is stored as 14. For 3 Jan 1980 this gives 2*86400 + 14*3600 + 7*60 + 9
        ' = 223629.
        Dim expected As Long = CLng(New DateTime(day.Year, day.Month, day.Day, 14, 7, 9).Subtract(New Date(1980, 1, 1)).TotalSeconds)
        Assert.Equal("Launch", Node(form.settingsxml1, "TimeList/TList/tName"))
        Assert.Equal("msg Launch", Node(form.settingsxml1, "TimeList/TList/tMsg"))
        Assert.Equal(CStr(expected), Node(form.settingsxml1, "TimeList/TList/TimeSecs"))
        ' X1 parts are written without zero padding, for example 7 rather than 07.
        Assert.Equal(day.Year & "," & day.Month & "," & day.Day & ",14,7,9", Node(form.settingsxml1, "TimeList/TList/X1"))
        Assert.True(form.ListView1.Enabled)
        Assert.True(form.MenuStrip1.Enabled)
        Assert.True(form.AddButton1.Enabled)

        ' xTime and tRead agree: the stored 24-hour time reads back as 2 PM.
        form.ListView1.Items(0).Selected = True
        Assert.Equal("2", form.TimeBox3.Text)
        Assert.True(form.RadioButton1b.Checked)
        form.ListView1.SelectedItems.Clear()
    End Sub

    <Fact>
    Public Sub AnAmTimeReadsBackAsAm()
        form.xAdd()
        ' Hour "0" with AM is 00:30:00. The hour box takes 0 to 11, and ValidTime rejects 12.
        SaveTime(0, "Morning", Date.Today.AddDays(1), "0", "30", "0", False)
        Assert.EndsWith(",0,30,0", Node(form.settingsxml1, "TimeList/TList/X1"))
        form.ListView1.Items(0).Selected = True
        Assert.Equal("0", form.TimeBox3.Text)
        Assert.True(form.RadioButton1a.Checked)
        form.ListView1.SelectedItems.Clear()
    End Sub

    <Fact>
    Public Sub CancelDropsTheTypedValuesAndLeavesTheFile()
        form.xAdd()
        ' The file text is taken before the edit so the check after Cancel can compare it exactly.
        Dim before As String = File.ReadAllText(form.settingsxml1)
        form.ListView1.Items(0).Selected = True
        Click(form.EditButton1)
        form.TextBox1.Text = "Changed"
        Click(form.CancelButton1)

        Assert.Equal("", form.TextBox1.Text)
        Assert.Equal("Untitled", form.ListView1.Items(0).SubItems(1).Text)
        Assert.Equal(before, File.ReadAllText(form.settingsxml1))
        Assert.True(form.ListView1.Enabled)
        Assert.True(form.MenuStrip1.Enabled)
        Assert.False(form.CancelButton1.Enabled)
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheSelectedRowFromListAndFile()
        ' Answering No keeps the row and resumes the auto-switcher paused for the question.
        form.xAdd()
        form.AutoSwitcherOnToolStripMenuItem.PerformClick()
        form.ListView1.Items(0).Selected = True
        ' A Windows Forms timer fires on the UI thread while the modal question runs its own loop.
        ' It finds that modal form and answers No.
        Dim answer As New Timer With {.Interval = 200, .Enabled = True}
        AddHandler answer.Tick, Sub()
                                    For Each box As Form In Application.OpenForms
                                        If box.Modal Then
                                            ' The timer is stopped before the answer is given, so
                                            ' it answers only once.
                                            answer.Stop()
                                            box.DialogResult = DialogResult.No
                                            Exit For
                                        End If
                                    Next
                                End Sub
        ' PerformClick returns only after the question closes, so the row count and the timer are
        ' checked after the No answer.
        form.DeleteTimeToolStripMenuItem.PerformClick()
        Assert.Equal(1, form.ListView1.Items.Count)
        Assert.True(form.SwitchT1.Enabled)
        form.AutoSwitcherOffToolStripMenuItem.PerformClick()

        ' With set005 at "1", the second delete runs with no answering timer, so no question may
        ' block it.
        B02_Read.set005 = "1"
        form.xAdd()
        form.ListView1.Items(0).SubItems(1).Text = "First"
        ' After the save and reload, the file holds "First" and "Untitled" rows. Deleting the
        ' selected first row must leave only "Untitled".
        form.tSave()
        form.tLoad()
        form.ListView1.Items(0).Selected = True
        form.DeleteTimeToolStripMenuItem.PerformClick()

        Assert.Equal(1, form.ListView1.Items.Count)
        Assert.Equal(1, Count(form.settingsxml1, "TimeList/TList"))
        Assert.Equal("Untitled", Node(form.settingsxml1, "TimeList/TList/tName"))
    End Sub

    <Fact>
    Public Sub AutoSwitcherSelectsTheNextRowAndWraps()
        form.xAdd() : form.xAdd() : form.xAdd()
        ' Switching starts from index 0, so three ticks should select rows 1, 2 and then wrap to
        ' 0.
        form.IndexBox1.Text = "0"
        form.AutoSwitcherOnToolStripMenuItem.PerformClick()
        Assert.True(form.SwitchT1.Enabled)
        ' The menu images show which of On and Off is active; only one item carries an image.
        Assert.NotNull(form.AutoSwitcherOnToolStripMenuItem.Image)
        Assert.Null(form.AutoSwitcherOffToolStripMenuItem.Image)

        Tick(form.SwitchT1)
        Assert.Equal(1, form.ListView1.SelectedItems(0).Index)
        Tick(form.SwitchT1)
        Assert.Equal(2, form.ListView1.SelectedItems(0).Index)
        Tick(form.SwitchT1)
        Assert.Equal(0, form.ListView1.SelectedItems(0).Index)

        form.AutoSwitcherOffToolStripMenuItem.PerformClick()
        Assert.False(form.SwitchT1.Enabled)
        Assert.Equal("0", B02_Read.set011)
        Assert.NotNull(form.AutoSwitcherOffToolStripMenuItem.Image)
        Assert.Null(form.AutoSwitcherOnToolStripMenuItem.Image)
        form.ListView1.SelectedItems.Clear()
    End Sub

    <Fact>
    Public Sub AutoSwitcherPausesDuringAnEditAndResumesAfter()
        form.xAdd()
        form.AutoSwitcherOnToolStripMenuItem.PerformClick()
        form.ListView1.Items(0).Selected = True
        Click(form.EditButton1)
        ' Edit pauses the switcher, and Cancel restarts it.
        Assert.False(form.SwitchT1.Enabled)
        Click(form.CancelButton1)
        Assert.True(form.SwitchT1.Enabled)
        form.AutoSwitcherOffToolStripMenuItem.PerformClick()
    End Sub

    <Fact>
    Public Sub MarkupCharactersSurviveSaveAndLoad()
        form.xAdd()
        ' Ampersands, angle brackets and both quote marks must pass through tSave and tLoad
        ' unchanged.
        form.ListView1.Items(0).SubItems(1).Text = "Tom & Jerry <b>"
        form.ListView1.Items(0).SubItems(2).Text = "say ""hi"" & 'bye' >"
        form.tSave()
        form.tLoad()
        Assert.Equal("Tom & Jerry <b>", form.ListView1.Items(0).SubItems(1).Text)
        Assert.Equal("say ""hi"" & 'bye' >", form.ListView1.Items(0).SubItems(2).Text)
    End Sub

    <Fact>
    Public Sub ValidTimeChecksEachPart()
        Assert.True(form.ValidTime("5", "0", "9"))
        Assert.True(form.ValidTime("11", "59", "59"))
        ' A leading zero fails even when the value is within range, and so does an hour of 12.
        ' Minutes and seconds must be 0 to 59, and empty, letter and negative parts fail.
        Assert.False(form.ValidTime("05", "1", "1"))
        Assert.False(form.ValidTime("12", "1", "1"))
        Assert.False(form.ValidTime("1", "60", "1"))
        Assert.False(form.ValidTime("1", "1", "60"))
        Assert.False(form.ValidTime("", "1", "1"))
        Assert.False(form.ValidTime("a", "1", "1"))
        Assert.False(form.ValidTime("-5", "1", "1"))
    End Sub

    <Fact>
    Public Sub SaveNeedsAValidTimeAPeriodAndAName()
        form.xAdd()
        form.ListView1.Items(0).Selected = True
        Click(form.EditButton1)
        form.TextBox1.Text = "Name"
        form.TimeBox3.Text = "1" : form.TimeBox4.Text = "2" : form.TimeBox5.Text = "3"
        Tick(form.ValidTime1)
        ' Valid digits and a name are not enough until a period is chosen.
        Assert.False(form.SaveButton1.Enabled) ' no AM or PM yet

        form.RadioButton1a.Checked = True
        Tick(form.ValidTime1)
        Assert.True(form.SaveButton1.Enabled)

        form.TextBox1.Text = ""
        Tick(form.ValidTime1)
        Assert.False(form.SaveButton1.Enabled)

        form.TextBox1.Text = "Name"
        ' The leading-zero rule applies to minutes as well as hours.
        form.TimeBox4.Text = "07"
        Tick(form.ValidTime1)
        Assert.False(form.SaveButton1.Enabled)

        form.TimeBox4.Text = "x"
        Tick(form.ValidTime1)
        Assert.False(form.SaveButton1.Enabled)

        ' A negative part, pasted past NumbersOnly, would make Save build an invalid DateTime.
        form.TimeBox4.Text = "2" : form.TimeBox3.Text = "-5"
        Tick(form.ValidTime1)
        Assert.False(form.SaveButton1.Enabled)
        ' Cancel leaves edit mode, because the next test gets this same form from Fresh.
        Click(form.CancelButton1)
    End Sub

    <Fact>
    Public Sub TimeTickSplitsSecondsIntoDaysHoursMinutesSeconds()
        ' TimeTick returns days, hours, minutes and seconds. 125 = 2*60 + 5, 10801 = 3*3600 + 1
        ' and 90061 = 86400 + 3600 + 60 + 1.
        Assert.Equal({0, 0, 0, 59}, DirectCast(Raise(form, "TimeTick", CULng(59)), Integer()))
        Assert.Equal({0, 0, 2, 5}, DirectCast(Raise(form, "TimeTick", CULng(125)), Integer()))
        Assert.Equal({0, 3, 0, 1}, DirectCast(Raise(form, "TimeTick", CULng(10801)), Integer()))
        Assert.Equal({1, 1, 1, 1}, DirectCast(Raise(form, "TimeTick", CULng(90061)), Integer()))
    End Sub

End Class
