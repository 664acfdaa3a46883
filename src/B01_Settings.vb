Imports System.Xml

Module B01_Settings

    ''' <summary>
    ''' Points Form1.settingsxml0 at AppData0.xml in the application folder and, only when that
    ''' file does not exist yet, writes it with its defaults, so saved settings survive a restart.
    ''' Every SetNN starts at "0", which each reader takes as its own default.
    ''' </summary>
    Public Sub CreateSettings()
        Form1.settingsxml0 = System.IO.Path.GetFullPath(System.Environment.GetFolderPath(System.Environment.SpecialFolder.ApplicationData) & "\" & Form1.CompanyFolder & "\" & Form1.AppFolder & "\AppData0.xml")

        If System.IO.File.Exists(Form1.settingsxml0) = True Then
            Return
        End If

        Dim sXmlWrite As New XmlTextWriter(Form1.settingsxml0, System.Text.Encoding.UTF8)
        With sXmlWrite
            .Formatting = Formatting.Indented
            .WriteStartDocument()
            .WriteStartElement("Data")
            .WriteElementString("WinWidth", CStr(Form1.Width))
            .WriteElementString("WinHeight", CStr(Form1.Height))
            .WriteElementString("WinLeft", "360")
            .WriteElementString("WinTop", "240")
            For i As Integer = 1 To 14
                .WriteElementString("Set" & Format(i, "00"), "0")
            Next
            .WriteEndElement()
            .WriteEndDocument()
            .Flush()
            .Close()
        End With
    End Sub

End Module
