''' <summary>
''' Computes the MD5 of a file picked in OpenFileDialog1 and writes it to TextBox1 as lowercase hex
''' without dashes; cancelling leaves TextBox1 as it was. Button2 runs ScanSignatures, and Button3
''' opens the about window modally. The tests expect the about window to show website1 and vsig.
''' </summary>
Public Class Form1

    Public website1 As String = "www.example.com"
    Public vsig As String = "Virus Signatures: 7"

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            Using stream As FileStream = File.OpenRead(OpenFileDialog1.FileName), hasher As MD5 = MD5.Create()
                TextBox1.Text = BitConverter.ToString(hasher.ComputeHash(stream)).Replace("-", "").ToLower()
            End Using
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ScanSignatures()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        about.ShowDialog()
    End Sub
End Class
