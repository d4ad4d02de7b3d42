''' <summary>
''' Checks that Form3 shows a chosen file's full text in TextBox1; invoking the dialog's protected
''' OnFileOk runs its FileOk handler without opening a dialog.
''' </summary>
Public Class ReaderTests

    <Fact>
    Public Sub ChosenFileShowsItsWholeText()
        Dim card = Path.GetTempFileName()
        ' Two cards prove the whole file appears, not only the first.
        File.WriteAllText(card, "BEGIN:VCARD" & vbCrLf & "VERSION:3.0" & vbCrLf & "FN:Ann Example" & vbCrLf & "END:VCARD" & vbCrLf &
                                "BEGIN:VCARD" & vbCrLf & "VERSION:3.0" & vbCrLf & "FN:Bob Example" & vbCrLf & "END:VCARD" & vbCrLf)
        Using reader As New vCardGenerator.Form3
            reader.OpenFileDialog1.FileName = card
            GetType(FileDialog).GetMethod("OnFileOk", BindingFlags.Instance Or BindingFlags.NonPublic).
                Invoke(reader.OpenFileDialog1, {New ComponentModel.CancelEventArgs()})
            Assert.Equal(File.ReadAllText(card), reader.TextBox1.Text)
        End Using
    End Sub
End Class
