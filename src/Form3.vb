' Reads the file the user picks in the dialog and shows all its text in a text box.
Imports System.IO

Public Class Form3

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        OpenFileDialog1.ShowDialog()
    End Sub

    Private Sub OpenFileDialog1_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        ' Using closes the file even if reading throws.
        Using reader As New StreamReader(OpenFileDialog1.FileName)
            TextBox1.Text = reader.ReadToEnd
        End Using
    End Sub
End Class
