Imports System.IO
Public Class ops
    Private Sub SaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        ' One player name a line. This is a relative path, as Generate writes server.properties,
        ' so the file lands in the current working directory and replaces any existing file there.
        File.WriteAllLines("ops.txt", NamesTextBox.Lines)
        Me.Close()
    End Sub
End Class
