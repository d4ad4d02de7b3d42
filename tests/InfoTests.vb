''' <summary>
''' Checks Form2, the info window: its version label must read "Version " plus the assembly's
''' informational version, and its picture must match the vcard resource in size. HandsOver puts an
''' executable script at the path a URL resolves to under a fresh temp directory, clicks the button
''' there, then waits for the marker file the script creates.
''' </summary>
Public Class InfoTests

    <Fact>
    Public Sub InfoShowsVersionAndVCardPicture()
        Using info As New vCardGenerator.Form2
            info.Show()
            Dim program = GetType(vCardGenerator.Form2).Assembly.GetCustomAttribute(Of AssemblyInformationalVersionAttribute)
            Assert.Equal("Version " & program.InformationalVersion, info.LblVersion.Text)
            ' Only digits and dots may follow, so a version with any suffix fails here.
            Assert.Matches("^Version [0-9.]+$", info.LblVersion.Text)
            Assert.Equal(vCardGenerator.My.Resources.vcard.Size, info.PictureBox2.Image.Size)
        End Using
    End Sub

    ''' <summary>
    ''' Mono 6.8 runs a shell-executed URL as a program path under the working directory and never asks
    ''' a browser, so a tiny executable stand-in for the browser at that path sees each hand-over.
    ''' </summary>
    <Fact>
    Public Sub LinksHandTheirUrlsToTheSystem()
        Using info As New vCardGenerator.Form2
            info.Show()
            Assert.True(HandsOver(info.Button2, "http://tortavo.example/Software/vCardGenerator.html"))
            Assert.True(HandsOver(info.Button1, "http://tortavo.example"))
        End Using
    End Sub

    Private Function HandsOver(link As Button, url As String) As Boolean
        Dim dir = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Dim browser = Path.Combine(dir, url.Replace("//", "/"))
        Directory.CreateDirectory(Path.GetDirectoryName(browser))
        File.WriteAllText(browser, "#!/bin/sh" & vbLf & "touch opened" & vbLf)
        ' Waiting for chmod ensures the script is executable before the click.
        Diagnostics.Process.Start("chmod", "+x """ & browser & """").WaitForExit()
        Dim before = Environment.CurrentDirectory
        Environment.CurrentDirectory = dir
        Try
            link.PerformClick()
        Finally
            ' The click's relative path resolves against the working directory, so it is restored
            ' even if the click throws.
            Environment.CurrentDirectory = before
        End Try
        ' Polls up to 50 times at 100 ms, about five seconds.
        For i = 1 To 50
            If File.Exists(Path.Combine(dir, "opened")) Then Return True
            Threading.Thread.Sleep(100)
        Next
        Return False
    End Function
End Class
