' Keeps a list of timed events in ListView1 and stores it in the XML file named by settingsxml1.
' Each row has columns 1 to 9: name, message, seconds since 1980, an id, a comma-separated date
' and time in column 5, and four more fields. Adding, deleting and saving each change the list,
' then call tSave to write every row and tLoad to rebuild the list from the file. Selecting a row
' fills the editor through tRead, Edit unlocks it, ValidTime1 decides when Save is allowed, and
' Save or Cancel returns the form to browsing. While a change is in progress TickT1 and ScrollT1
' are stopped, and SwitchT1 is also stopped when set011 is "1", with eSwitcher recording that it
' must be restarted.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clears the list and rebuilds it from the file, one row per TList element. Column 0 is a
    ''' fixed marker with image 0, and sub-items 1 to 9 follow the child element order, which must
    ''' match the indexes tSave writes. A TList missing any of the nine children makes
    ''' SelectSingleNode return Nothing, so reading InnerText throws.
    ''' </summary>
    Public Sub tLoad()
        ListView1.Items.Clear()
        Dim tXDoc As New Xml.XmlDocument
        ' With no resolver, external resources such as DTDs are not fetched while the file loads.
        tXDoc.XmlResolver = Nothing
        tXDoc.Load(settingsxml1)

        Dim tNodes As Xml.XmlNodeList = tXDoc.SelectNodes("TimeList/TList")
        
        For Each tNode As Xml.XmlNode In tNodes
            'TimeList/tNode/tName
            Dim d1 As String = tNode.SelectSingleNode("tName").InnerText
            Dim d2 As String = tNode.SelectSingleNode("tMsg").InnerText
            Dim d3 As String = tNode.SelectSingleNode("TimeSecs").InnerText
            Dim d4 As String = tNode.SelectSingleNode("tSecID").InnerText
            Dim d5 As String = tNode.SelectSingleNode("X1").InnerText
            Dim d6 As String = tNode.SelectSingleNode("X2").InnerText
            Dim d7 As String = tNode.SelectSingleNode("X3").InnerText
            Dim d8 As String = tNode.SelectSingleNode("X4").InnerText
            Dim d9 As String = tNode.SelectSingleNode("X5").InnerText

            Dim vItem As ListViewItem = ListView1.Items.Add("✠")
            vItem.ImageIndex = 0
            vItem.SubItems.Add(d1)
            vItem.SubItems.Add(d2)
            vItem.SubItems.Add(d3)
            vItem.SubItems.Add(d4)
            vItem.SubItems.Add(d5)
            vItem.SubItems.Add(d6)
            vItem.SubItems.Add(d7)
            vItem.SubItems.Add(d8)
            vItem.SubItems.Add(d9)
        Next
    End Sub

    Public Sub tSave()

        ' Overwrites the whole file with the current rows. Sub-items 1 to 9 map to the nine
        ' element names in the order tLoad reads them, so any row with fewer than ten columns
        ' throws here.
        Dim tXmlWrite As New Xml.XmlTextWriter(settingsxml1, System.Text.Encoding.UTF8)
        With tXmlWrite

            .Formatting = Xml.Formatting.Indented
            .WriteStartDocument()
                .WriteStartElement("TimeList")
                    For Each tItem As ListViewItem In ListView1.Items
                        .WriteStartElement("TList")
                            .WriteElementString("tName", tItem.SubItems.Item(1).Text)
                            .WriteElementString("tMsg", tItem.SubItems.Item(2).Text)
                            .WriteElementString("TimeSecs", tItem.SubItems.Item(3).Text)
                            .WriteElementString("tSecID", tItem.SubItems.Item(4).Text)
                            .WriteElementString("X1", tItem.SubItems.Item(5).Text)
                            .WriteElementString("X2", tItem.SubItems.Item(6).Text)
                            .WriteElementString("X3", tItem.SubItems.Item(7).Text)
                            .WriteElementString("X4", tItem.SubItems.Item(8).Text)
                            .WriteElementString("X5", tItem.SubItems.Item(9).Text)
                        .WriteEndElement()
                    Next
                .WriteEndElement()
            .WriteEndDocument()
            ' The file is flushed and closed before returning, so the tLoad call that follows
            ' every tSave can read it.
            .Flush()
            .Close()
        End With
    End Sub

    Public Sub xAdd()

        Dim xUnique2 As String
        ' Builds the new row's id from unpadded date and time parts plus a tick suffix. At
        ' 2012-3-4 5:06:07 with TickCount 123456 the id is "201234567" & "456" = "201234567456".
        ' With TickCount 42 it becomes "201234567" & "0" & "42".
        Dim vTick As Long = Environment.TickCount
        Dim vTimeNow2 As DateTime = Date.Now

        If vTick < 100 Then
            xUnique2 = vTimeNow2.Year & vTimeNow2.Month & vTimeNow2.Day & vTimeNow2.Hour & vTimeNow2.Minute & vTimeNow2.Second & "0" & vTick
        Else
            xUnique2 = vTimeNow2.Year & vTimeNow2.Month & vTimeNow2.Day & vTimeNow2.Hour & vTimeNow2.Minute & vTimeNow2.Second & Strings.Right(CStr(vTick), 3)
        End If

        ' The "0" placeholders matter: tRead treats "0" in the name, message and date columns as
        ' empty, so a new row opens with blank text boxes and a default date.
        ListView1.Items.Add(New ListViewItem(New String() {"", "Untitled", "0", "0", xUnique2, "0", "0", "0", "0", "0"}))

        ' The row is saved and then reloaded so that it gets the marker text and image that tLoad
        ' gives to every row.
        tSave()

        tLoad()

    End Sub
    Private Sub AddButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddButton1.Click
        xAdd()

    End Sub
    Private Sub AddTimeToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AddTimeToolStripMenuItem.Click
        xAdd()
    End Sub


    Private Sub DeleteTimeToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DeleteTimeToolStripMenuItem.Click
        ' Display timers are stopped while the confirmation is open and are restarted on every
        ' path out of this handler.
        TickT1.Enabled = False
        ScrollT1.Enabled = False

        TextBox1.Focus()

        ' When set011 is "1", SwitchT1 is paused during the operation, and eSwitcher marks that it
        ' must be restarted afterwards.
        If B02_Read.set011 = "1" Then
            eSwitcher = True
            SwitchT1.Enabled = False
        End If

        Dim x1 As Integer
        Dim xReturn As Boolean = False

        ' Expects a selected row. The selection handler enables this menu item only when a row is
        ' selected.
        x1 = ListView1.SelectedItems(0).Index
        ' When set005 is "1", the row is deleted without asking.
        If B02_Read.set005 <> "1" Then

            Dim td As String = ListView1.Items(x1).SubItems.Item(1).Text
            If MessageBox.Show("Are you sure you want to delete this time event (" & td & ")?", "Confirm Closing", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
                TickT1.Enabled = True
                ScrollT1.Enabled = True
                If eSwitcher = True Then
                    SwitchT1.Enabled = True
                    eSwitcher = False
                End If
                Return
            Else
                xReturn = True
            End If
        Else
            xReturn = True
        End If

        If xReturn = True Then
            ' The index was read before removal. tLoad then rebuilds the list from the saved file,
            ' so the list and the file stay in step.
            ListView1.Items.RemoveAt(x1)
            tSave()
            tLoad()
            ListView1.SelectedItems.Clear()
            Label10.Visible = False
        End If


        ' The integer 0 is converted to the text "0".
        IndexBox1.Text = 0

        If eSwitcher = True Then
            SwitchT1.Enabled = True
            eSwitcher = False
        End If


    End Sub

    Private Sub LVT1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LVT1.Tick
        ' Runs on every tick so that column 1 follows the list's current width, for example 300 px
        ' gives 300 - 20 - 4 = 276. Columns 2 to 9 are kept at zero width, so only the marker and
        ' the name show.
        ListView1.Columns.Item(0).Width = 20
        ListView1.Columns.Item(1).Width = ListView1.Width - ListView1.Columns.Item(0).Width - 4
        ListView1.Columns.Item(2).Width = 0
        ListView1.Columns.Item(3).Width = 0
        ListView1.Columns.Item(4).Width = 0
        ListView1.Columns.Item(5).Width = 0
        ListView1.Columns.Item(6).Width = 0
        ListView1.Columns.Item(7).Width = 0
        ListView1.Columns.Item(8).Width = 0
        ListView1.Columns.Item(9).Width = 0

    End Sub


    ''' <summary>
    ''' Copies sub-items 1 to 9 of the selected row into xArray(0) to xArray(8). xArray(4) is the
    ''' date column, "year,month,day,hour24,minute,second".
    ''' </summary>
    Public Sub tRead()
        Dim drow As Integer = ListView1.SelectedItems(0).Index

        Dim xArray() As String = {ListView1.Items(drow).SubItems.Item(1).Text, ListView1.Items(drow).SubItems.Item(2).Text, ListView1.Items(drow).SubItems.Item(3).Text, ListView1.Items(drow).SubItems.Item(4).Text, ListView1.Items(drow).SubItems.Item(5).Text, ListView1.Items(drow).SubItems.Item(6).Text, ListView1.Items(drow).SubItems.Item(7).Text, ListView1.Items(drow).SubItems.Item(8).Text, ListView1.Items(drow).SubItems.Item(9).Text}


        ' "0" counts as empty because xAdd fills new rows with "0".
        If xArray(0) = "" Or xArray(0) = "0" Then
            TextBox1.Text = ""
        Else
            TextBox1.Text = xArray(0)
        End If

        If xArray(1) = "" Or xArray(1) = "0" Then
            TextBox2.Text = ""
        Else
            TextBox2.Text = xArray(1)
        End If

        ' TSecBox1 shows the id column.
        TSecBox1.Text = xArray(3)

        Dim str5 As String
        Dim b1, b2, b3, b4, b5 As String

        ' For "2012,3,4,17,5,9" the picker gets the date from CDate("2012 3 4"). Hour 17 becomes 5
        ' with RadioButton1b checked, and TimeBox4 and TimeBox5 show 5 and 9. Hour 12 shows as 0
        ' with RadioButton1b, and hour 0 shows as 0 with RadioButton1a.
        If xArray(4) <> "" And xArray(4) <> "0" Then

            str5 = NthField(xArray(4), ",", 1)
            b2 = NthField(xArray(4), ",", 2)
            b1 = NthField(xArray(4), ",", 3)

            DateTimePicker1.Value = CDate(str5 & " " & b2 & " " & b1)

            b3 = NthField(xArray(4), ",", 4)
            If CInt(b3) >= 12 Then
                TimeBox3.Text = CInt(b3) - 12
                RadioButton1b.Checked = True
            Else
                TimeBox3.Text = b3
                RadioButton1a.Checked = True
            End If

            b4 = NthField(xArray(4), ",", 5)
            TimeBox4.Text = b4

            b5 = NthField(xArray(4), ",", 6)
            TimeBox5.Text = b5
        Else
            ' Rows without a stored date get a fixed default date. The time boxes and radio
            ' buttons are left as they were.
            DateTimePicker1.Value = CDate("2012 1 1")
        End If


    End Sub
    Private Sub ListView1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged
        ' Label10 shows the message column and Label11 shows the name. Losing the selection,
        ' including while tLoad clears the list, resets the editor through xDeselect.
        If ListView1.SelectedItems.Count >= 1 Then
            EditButton1.Enabled = True
            DeleteTimeToolStripMenuItem.Enabled = True
            tRead()
            Label10.Left = 700

            TickT1.Enabled = True
            ScrollT1.Enabled = True

            Dim drow As Integer = ListView1.SelectedItems(0).Index
            Label10.Text = ListView1.Items(drow).SubItems.Item(2).Text
            Label11.Text = ListView1.Items(drow).SubItems.Item(1).Text
        Else
            EditButton1.Enabled = False
            DeleteTimeToolStripMenuItem.Enabled = False
            Label10.Text = ""
            Label11.Text = ""
            xDeselect()

        End If
    End Sub

    ''' <summary>
    ''' Returns the editor to its idle state: fields disabled and blank, picker set to now, both
    ''' display timers stopped and all ten digit pictures showing the Num0 resource.
    ''' </summary>
    Public Sub xDeselect()

        TextBox1.Enabled = False
        TextBox2.Enabled = False
        TSecBox1.Text = ""
        MedBox1.Text = ""
        TimeBox3.Enabled = False
        TimeBox4.Enabled = False
        TimeBox5.Enabled = False
        DateTimePicker1.Enabled = False
        RadioButton1a.Enabled = False
        RadioButton1b.Enabled = False

        RadioButton1a.Checked = False
        RadioButton1b.Checked = False

        TextBox1.Text = ""
        TextBox2.Text = ""
        TSecBox1.Text = ""
        ' MedBox1 is cleared again because unchecking the radio buttons above raises their
        ' CheckedChanged handlers, which write "0" or "1" into it.
        MedBox1.Text = ""
        TimeBox3.Text = ""
        TimeBox4.Text = ""
        TimeBox5.Text = ""
        DateTimePicker1.Value = Now

        TickT1.Enabled = False
        ScrollT1.Enabled = False

        PictureBoxD1.Image = My.Resources.Num0
        PictureBoxD2.Image = My.Resources.Num0
        PictureBoxD3.Image = My.Resources.Num0
        PictureBoxD4.Image = My.Resources.Num0
        PictureBoxH1.Image = My.Resources.Num0
        PictureBoxH2.Image = My.Resources.Num0
        PictureBoxM1.Image = My.Resources.Num0
        PictureBoxM2.Image = My.Resources.Num0
        PictureBoxS1.Image = My.Resources.Num0
        PictureBoxS2.Image = My.Resources.Num0

    End Sub

    Private Sub RadioButton1a_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1a.CheckedChanged
        ' Runs on any change of Checked, including being unchecked, so MedBox1 holds the value
        ' written by the last handler that ran.
        MedBox1.Text = "0"
    End Sub

    Private Sub RadioButton1b_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1b.CheckedChanged
        MedBox1.Text = "1"
    End Sub

    Private Sub EditButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditButton1.Click
        ' Enters edit mode by locking the list, menu, Add and Delete and unlocking the editor
        ' fields. SaveButton1 stays under ValidTime1's control and is not enabled here.
        MenuStrip1.Enabled = False
        ListView1.Enabled = False
        AddButton1.Enabled = False
        AddTimeToolStripMenuItem.Enabled = False
        DeleteTimeToolStripMenuItem.Enabled = False

        EditButton1.Enabled = False

        CancelButton1.Enabled = True
        TextBox1.Enabled = True
        TextBox2.Enabled = True

        DateTimePicker1.Enabled = True
        TimeBox3.Enabled = True
        TimeBox4.Enabled = True
        TimeBox5.Enabled = True
        RadioButton1a.Enabled = True
        RadioButton1b.Enabled = True

        TickT1.Enabled = False

        Label10.Visible = False


        ScrollT1.Enabled = False

        If B02_Read.set011 = "1" Then
            eSwitcher = True
            SwitchT1.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Polled check. SaveButton1 is enabled only while editing (TextBox1 enabled) with a valid
    ''' hour, minute and second, AM or PM chosen and a non-empty name. PictureBoxV1 flags an invalid
    ''' time only during editing.
    ''' </summary>
    Private Sub ValidTime1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ValidTime1.Tick

        Dim val311 As String = TimeBox3.Text
        Dim val411 As String = TimeBox4.Text
        Dim val511 As String = TimeBox5.Text

        Dim xv3 As Integer
        If val311 <> "" Then
            If IsNumeric(val311) = True Then
                ' One digit is always accepted. Longer entries must not start with 0 and must be
                ' 0 to 11, so "5" passes while "05", "12" and "-5" fail. A non-numeric entry leaves
                ' xv3 at 0.
                If Len(val311) = 1 Then
                    xv3 = 1
                ElseIf Strings.Left(val311, 1) <> "0" Then
                    If CInt(val311) >= 0 And CInt(val311) <= 11 Then
                        xv3 = 1
                    Else
                        xv3 = 0
                    End If
                Else
                    xv3 = 0
                End If
            Else
                ' Replacing the text has no effect on the result, because xv3 stays at its default
                ' of 0.
                val311 = "0"
            End If
        Else
            xv3 = 0
        End If

        Dim xv4 As Integer
        If val411 <> "" Then
            If IsNumeric(val411) = True Then
                If Len(val411) = 1 Then
                    xv4 = 1
                ElseIf Strings.Left(val411, 1) <> "0" Then
                    ' Minutes and seconds follow the same rule as the hour, with an upper limit of
                    ' 59.
                    If CInt(val411) >= 0 And CInt(val411) <= 59 Then
                        xv4 = 1
                    Else
                        xv4 = 0
                    End If
                Else
                    xv4 = 0
                End If
            Else
                val411 = "0"
            End If
        Else
            xv4 = 0
        End If

        Dim xv5 As Integer
        If val511 <> "" Then
            If IsNumeric(val511) = True Then
                If Len(val511) = 1 Then
                    xv5 = 1
                ElseIf Strings.Left(val511, 1) <> "0" Then
                    If CInt(val511) >= 0 And CInt(val511) <= 59 Then
                        xv5 = 1
                    Else
                        xv5 = 0
                    End If
                Else
                    xv5 = 0
                End If
            Else
                val511 = "0"
            End If
        Else
            xv5 = 0
        End If

        Dim xmg1 As Integer
        If xv3 = 1 And xv4 = 1 And xv5 = 1 Then
            PictureBoxV1.Visible = False
            xmg1 = 1
        Else

            If TextBox1.Enabled = True Then
                PictureBoxV1.Visible = True
            Else
                PictureBoxV1.Visible = False
            End If
            xmg1 = 0
        End If

        Dim xra As Integer
        If RadioButton1a.Checked = True Or RadioButton1b.Checked = True Then
            xra = 1
        Else
            xra = 0
        End If

        Dim xn1 As Integer
        If TextBox1.Text <> "" Then
            xn1 = 1
        Else
            xn1 = 0
        End If

        If TextBox1.Enabled = True And xmg1 = 1 And xra = 1 And xn1 = 1 Then
            SaveButton1.Enabled = True
        Else
            SaveButton1.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Joins the date parts and the time into the format tRead splits. The hour is made 24-hour by
    ''' adding 12 when PM is checked, so ("2012","3","4","5","07","9") with PM gives
    ''' "2012,3,4,17,07,9". Minutes and seconds are kept as typed.
    ''' </summary>
    Private Function xTime(ByVal y0 As String, ByVal m0 As String, ByVal d0 As String, ByVal h0 As String, ByVal n0 As String, ByVal s0 As String) As String

        Dim H2 As Integer = CType(h0, Integer)
        If RadioButton1b.Checked = True Then
            H2 = H2 + 12
        End If

        Return y0 & "," & m0 & "," & d0 & "," & CStr(H2) & "," & n0 & "," & s0
    End Function

    Private Sub SaveButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton1.Click
        Dim xReturn As Boolean = False

        Dim ts1 As TimeSpan

        Dim timeh As Integer
        If RadioButton1b.Checked Then
            ' Uses the same 12-hour to 24-hour rule as xTime, so TimeSecs and the date column
            ' agree.
            timeh = CType(TimeBox3.Text, Integer) + 12
        Else
            timeh = CType(TimeBox3.Text, Integer)
        End If
        Dim timem As Integer = CType(TimeBox4.Text, Integer)
        Dim times As Integer = CType(TimeBox5.Text, Integer)

        Dim date2 As DateTime = New DateTime(DateTimePicker1.Value.Year, DateTimePicker1.Value.Month, DateTimePicker1.Value.Day, timeh, timem, times)
        ' A zero or negative span means the chosen moment is now or in the past.
        ts1 = date2.Subtract(Now)
        ' When set006 is "1", past times are accepted without asking.
        If B02_Read.set006 <> "1" Then

            If ts1.TotalSeconds > 0 Then
                xReturn = True
            Else

                If MessageBox.Show("Are you sure you want to set a past time?", "Confirm Closing", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
                    Return
                Else
                    xReturn = True
                End If
            End If
        Else
            xReturn = True
        End If

        If xReturn = True Then

            ' TimeSecs is stored as seconds from 1980-01-01 00:00:00, so 1980-01-02 00:00:10 gives
            ' 86410. TotalSeconds is a Double and is written as text.
            Dim date3 As DateTime = New DateTime(1980, 1, 1, 0, 0, 0)
            With date2.Subtract(date3)

                ' The list was disabled during editing, so the selection is still the row being
                ' edited. The id column is not changed.
                Dim drow As Integer = ListView1.SelectedItems(0).Index

                ListView1.Items(drow).SubItems.Item(1).Text = TextBox1.Text
                ListView1.Items(drow).SubItems.Item(2).Text = TextBox2.Text
                ListView1.Items(drow).SubItems.Item(3).Text = .TotalSeconds

                ListView1.Items(drow).SubItems.Item(5).Text = xTime(CStr(DateTimePicker1.Value.Year), CStr(DateTimePicker1.Value.Month), CStr(DateTimePicker1.Value.Day), TimeBox3.Text, TimeBox4.Text, TimeBox5.Text)

                ' Saving and reloading clears the selection, and xDeselect then resets the editor
                ' before browsing controls are turned back on.
                tSave()
                tLoad()


                xDeselect()

                ListView1.Enabled = True
                ListView1.SelectedItems.Clear()

                MenuStrip1.Enabled = True

                EditButton1.Enabled = False
                CancelButton1.Enabled = False
                AddButton1.Enabled = True
                AddTimeToolStripMenuItem.Enabled = True

                TickT1.Enabled = True
                Label10.Visible = True


                ScrollT1.Enabled = True

            End With

            If eSwitcher = True Then
                SwitchT1.Enabled = True
                eSwitcher = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' Discards the edit. Row values change only in Save, so only the controls and timers need
    ''' resetting, in the same order as the end of Save.
    ''' </summary>
    Private Sub CancelButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelButton1.Click

        xDeselect()

        ListView1.Enabled = True
        ListView1.SelectedItems.Clear()

        MenuStrip1.Enabled = True


        EditButton1.Enabled = False
        CancelButton1.Enabled = False
        AddButton1.Enabled = True
        AddTimeToolStripMenuItem.Enabled = True

        TickT1.Enabled = True
        Label10.Visible = True

        ScrollT1.Enabled = True

        If eSwitcher = True Then
            SwitchT1.Enabled = True
            eSwitcher = False
        End If

    End Sub

End Class
