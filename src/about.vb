''' <summary>
''' Shows the website and vsig values held on Form1 when it loads, and closes when Button1 is
''' clicked.
''' </summary>
Public Class about

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub about_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LinkLabel1.Text = Form1.website1
        Label5.Text = Form1.vsig
    End Sub
End Class
