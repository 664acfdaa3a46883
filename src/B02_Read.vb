Imports System.Xml

Module B02_Read

    ' WinLeft and WinTop
    Public set0a, set0b As String
    ' Data/Set01 to Data/Set14
    Public set001, set002, set003, set004, set005, set006, set007 As String
    Public set008, set009, set010, set011, set012, set013, set014 As String

    ''' <summary>
    ''' Loads the settings file that B01_Settings.CreateSettings names into the setNNN values.
    ''' </summary>
    Public Sub ReadSettings()
        Dim xdoc As New XmlDocument
        xdoc.XmlResolver = Nothing
        xdoc.Load(Form1.settingsxml0)

        set0a = xdoc.SelectSingleNode("Data/WinLeft").InnerText
        set0b = xdoc.SelectSingleNode("Data/WinTop").InnerText
        set001 = xdoc.SelectSingleNode("Data/Set01").InnerText
        set002 = xdoc.SelectSingleNode("Data/Set02").InnerText
        set003 = xdoc.SelectSingleNode("Data/Set03").InnerText
        set004 = xdoc.SelectSingleNode("Data/Set04").InnerText
        set005 = xdoc.SelectSingleNode("Data/Set05").InnerText
        set006 = xdoc.SelectSingleNode("Data/Set06").InnerText
        set007 = xdoc.SelectSingleNode("Data/Set07").InnerText
        set008 = xdoc.SelectSingleNode("Data/Set08").InnerText
        set009 = xdoc.SelectSingleNode("Data/Set09").InnerText
        set010 = xdoc.SelectSingleNode("Data/Set10").InnerText
        set011 = xdoc.SelectSingleNode("Data/Set11").InnerText
        set012 = xdoc.SelectSingleNode("Data/Set12").InnerText
        set013 = xdoc.SelectSingleNode("Data/Set13").InnerText
        set014 = xdoc.SelectSingleNode("Data/Set14").InnerText
    End Sub

    ''' <summary>
    ''' The n-th field, counted from 1, of text split at delimiter; "" past the last field. For
    ''' example NthField("2012,3,5", ",", 2) gives "3".
    ''' </summary>
    Public Function NthField(ByVal text As String, ByVal delimiter As String, ByVal n As Integer) As String
        Dim fields() As String = Split(text, delimiter)
        If n < 1 Or n > fields.Length Then
            Return ""
        End If
        Return fields(n - 1)
    End Function

End Module
