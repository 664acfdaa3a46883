''' <summary>
''' About box. It shows the program's image and the values Form1 keeps for its assembly info.
''' </summary>
Public Class Startup1
    Private Sub Startup1_Load(sender As System.Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "About " & Form1.AppTitle
        TitleLabel1.Text = Form1.AppTitle
        VersionLabel1.Text = "Version " & Form1.AppVersion
        CopyrightLabel1.Text = "Copyright " & Form1.AppCopyright
        DescriptionLabel1.Text = Form1.AppDescription
    End Sub

    Private Sub OKButton1_Click(sender As System.Object, e As EventArgs) Handles OKButton1.Click
        Me.Close()
    End Sub
End Class
