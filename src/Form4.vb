Public Class Form4

    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' "1" flags the canvas as open for Form3. It is reset to "0" in FormClosed.
        Form1.Form4Box1.Text = "1"
    End Sub

    ''' <summary>
    ''' Position and size are kept in Form1 text boxes, so Form3.xChange can show the canvas there
    ''' again.
    ''' </summary>
    Private Sub Form4_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Form1.Form4Box1.Text = "0"
        Form1.Form4LBox1.Text = Me.Left
        Form1.Form4TBox1.Text = Me.Top
        Form1.Form4WBox1.Text = Me.Width
        Form1.Form4HBox1.Text = Me.Height
    End Sub

End Class
