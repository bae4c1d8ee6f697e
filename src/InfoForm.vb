' When the form loads, its version label shows text read from a file under the application's
' directory.
Imports System.IO
Public Class InfoForm

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub InfoForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim Percorso As String = My.Application.Info.DirectoryPath & "\bin\system\version.oly"
        Dim FileVers As New StreamReader(Percorso)
        ' Only the first line of the file is used.
        Dim Riga As String = FileVers.ReadLine
        FileVers.Close()
        VersLabel.Text = Riga
    End Sub
End Class
