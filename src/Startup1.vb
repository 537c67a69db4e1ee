Public Class Startup1

    Private Sub Startup1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "About " & Form1.AppTitle
        LabelTitle.Text = Form1.AppTitle
        LabelVersion.Text = "Version " & Form1.AppVersion
        LabelCopyright.Text = "Copyright " & Form1.AppCopyright
        DescriptionBox1.Text = Form1.AppDescription
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.Close()
    End Sub

End Class
