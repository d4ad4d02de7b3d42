''' <summary>
''' About dialog: its two buttons open web pages through the system's default URL handler, and
''' loading shows the application's product version in a label.
''' </summary>
Public Class Form2

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        System.Diagnostics.Process.Start("http://tortavo.example/Software/vCardGenerator.html")
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        System.Diagnostics.Process.Start("http://tortavo.example")
    End Sub

    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim appVersion As String = Application.ProductVersion
        ' Any error while setting the label is ignored, so the form still opens.
        Try
            Me.LblVersion.Text = "Version " & appVersion
        Catch ex As Exception
        End Try

    End Sub
End Class
