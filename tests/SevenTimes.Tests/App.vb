Imports System.IO
Imports System.Reflection
Imports System.Xml
Imports SevenTimes
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Brings the program's own main window to the point Form1_Load reaches after the expiry check,
''' without Load: a temporary application data folder, the handles, the settings file and an empty
''' time list.
''' </summary>
Module App

    Public ReadOnly Home As String = Path.Combine(Path.GetTempPath(), "seventimes-tests-" & Process.GetCurrentProcess().Id)
    Public ReadOnly AppDir As String = Path.Combine(Home, ".config", "BelteZo", "7eventimes")

    Public Function Fresh() As Form1
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", Path.Combine(Home, ".config"))
        Dim form As Form1 = Global.SevenTimes.My.MyProject.Forms.Form1
        Dim handle As IntPtr = form.Handle
        handle = form.ListView1.Handle
        ' The expiry check lets the program run only in early 2012, when Now lies inside the date
        ' picker's 2012-2019 range that xDeselect relies on; today's clock does not.
        form.DateTimePicker1.MaxDate = DateTimePicker.MaximumDateTime
        If Directory.Exists(AppDir) Then Directory.Delete(AppDir, True)
        Directory.CreateDirectory(AppDir)
        B01_Settings.CreateSettings()
        form.settingsxml1 = Path.Combine(AppDir, "AppData1.xml")
        form.ListView1.Items.Clear()
        B02_Read.ReadSettings()
        Return form
    End Function

    ''' <summary>Calls a protected or private method, as the control or the form raises it.</summary>
    Public Function Raise(target As Object, method As String, ParamArray args() As Object) As Object
        Dim flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public
        Return target.GetType().GetMethod(method, flags).Invoke(target, args)
    End Function

    Public Sub Click(target As Object)
        Raise(target, "OnClick", EventArgs.Empty)
    End Sub

    Public Sub Tick(timer As Timer)
        Raise(timer, "OnTick", EventArgs.Empty)
    End Sub

    Public Function Node(file As String, xpath As String) As String
        Dim xdoc As New XmlDocument
        xdoc.Load(file)
        Return xdoc.SelectSingleNode(xpath).InnerText
    End Function

    Public Function Count(file As String, xpath As String) As Integer
        Dim xdoc As New XmlDocument
        xdoc.Load(file)
        Return xdoc.SelectNodes(xpath).Count
    End Function

End Module
