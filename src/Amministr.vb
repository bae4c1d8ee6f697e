' Loads three line-per-entry lists (malte, reti, resistenza) and a version string from files under
' bin\system into this form's controls when it opens. The add and remove buttons change only the
' combo boxes' item collections, which hold the lists in memory until SaveBT writes all four files
' back. Each combo entry is built from the current texts of the rete and malta boxes plus a
' strength value.
Imports System.IO

Public Class Amministr
    Private Sub Amministr_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' If any file fails to open, the lists read before it stay filled and the later ones stay
        ' empty, so saving is disabled: it would overwrite those files with the partial lists.
        Try
            Dim readmalte As New StreamReader(My.Application.Info.DirectoryPath & "\bin\system\malte.oly")
            Do Until readmalte.EndOfStream
                MalteAMMCB.Items.Add(readmalte.ReadLine)
            Loop
            readmalte.Close()
            Dim readreti As New StreamReader(My.Application.Info.DirectoryPath & "\bin\system\reti.oly")
            Do Until readreti.EndOfStream
                RetiAMMCB.Items.Add(readreti.ReadLine)
            Loop
            readreti.Close()
            Dim readcmb As New StreamReader(My.Application.Info.DirectoryPath & "\bin\system\resistenza.oly")
            Do Until readcmb.EndOfStream
                CMBattCB.Items.Add(readcmb.ReadLine)
            Loop
            readcmb.Close()
            Dim readver As New StreamReader(My.Application.Info.DirectoryPath & "\bin\system\version.oly")
            VersTBAMM.Text = readver.ReadLine
            readver.Close()
        Catch ex As Exception
            MessageBox.Show("Impossibile leggere i file del sistema. Contattare lo sviluppatore.", "ATTENZIONE", MessageBoxButtons.OK)
            SaveBT.Enabled = False
        End Try
        ' Items(0) throws on an empty list, and the empty Catch then skips the rest. For example,
        ' an empty malte list leaves all three boxes without a selection.
        Try
            MalteAMMCB.SelectedItem = MalteAMMCB.Items.Item(0)
            RetiAMMCB.SelectedItem = RetiAMMCB.Items.Item(0)
            CMBattCB.SelectedItem = CMBattCB.Items.Item(0)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub AggMaltaBT_Click(sender As Object, e As EventArgs) Handles AggMaltaBT.Click
        ' The text is added as typed, so empty text and duplicates are accepted. Nothing reaches
        ' disk until SaveBT is clicked.
        MalteAMMCB.Items.Add(AggMaltaTB.Text)
        MessageBox.Show("Malta aggiunta correttamente!", "Info", MessageBoxButtons.OK)
    End Sub

    Private Sub AggRetiBT_Click(sender As Object, e As EventArgs) Handles AggRetiBT.Click
        RetiAMMCB.Items.Add(AggRetiTB.Text)
        MessageBox.Show("Rete aggiunta correttamente!", "Info", MessageBoxButtons.OK)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Each StreamWriter overwrites its file, in the order reti, malte, resistenza, version. If one
    ''' fails, the files before it are already rewritten and the later ones keep their old content.
    ''' Any exception, whatever its cause, shows the same access-denied message.
    ''' </summary>
    Private Sub SaveBT_Click(sender As Object, e As EventArgs) Handles SaveBT.Click
        Try
            Dim reply As DialogResult
            Dim swreti As New StreamWriter(My.Application.Info.DirectoryPath & "\bin\system\reti.oly")
            ' One line per item via ToString, the same line-per-entry layout the Load handler
            ' reads back.
            For Each elementR In RetiAMMCB.Items
                swreti.WriteLine(elementR.ToString)
            Next
            swreti.Close()
            Dim swmalt As New StreamWriter(My.Application.Info.DirectoryPath & "\bin\system\malte.oly")
            For Each elementM In MalteAMMCB.Items
                swmalt.WriteLine(elementM.ToString)
            Next
            swmalt.Close()
            Dim swres As New StreamWriter(My.Application.Info.DirectoryPath & "\bin\system\resistenza.oly")
            For Each elementRE In CMBattCB.Items
                swres.WriteLine(elementRE.ToString)
            Next
            swres.Close()
            Dim swVER As New StreamWriter(My.Application.Info.DirectoryPath & "\bin\system\version.oly")
            swVER.WriteLine(VersTBAMM.Text)
            swVER.Close()
            reply = MessageBox.Show("Per rendere effettive le modifiche è necessario riavviare l'applicazione. Riavviare adesso?", "Salvataggio", MessageBoxButtons.YesNo)
            ' Yes restarts the whole application. No only hides this form and keeps its edited
            ' lists in memory. Any other reply does nothing.
            If reply = DialogResult.Yes Then
                Application.Restart()
            ElseIf reply = DialogResult.No Then
                Me.Hide()
            End If

        Catch ex As Exception
            MessageBox.Show("Accesso negato. Eseguire l'applicazione come amministratore.", "Errore di sistema", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ClrMaltaBT_Click(sender As Object, e As EventArgs) Handles ClrMaltaBT.Click
        Try
            ' Any exception from Remove is swallowed, leaving the list unchanged.
            MalteAMMCB.Items.Remove(MalteAMMCB.SelectedItem)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ClrReteBT_Click(sender As Object, e As EventArgs) Handles ClrReteBT.Click
        Try
            RetiAMMCB.Items.Remove(RetiAMMCB.SelectedItem)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CMBAddBT_Click(sender As Object, e As EventArgs) Handles CMBAddBT.Click
        ' Dots become commas, so a typed "12.5" is stored as "12,5".
        Dim resistenzaCombo As String = Replace(ResComboTB.Text, ".", ",")
        ' The entry has the form rete|malta|resistenza and uses the boxes' current Text. With rete
        ' "A", malta "B" and strength "12,5" it becomes "A|B|12,5".
        CMBattCB.Items.Add(RetiAMMCB.Text & "|" & MalteAMMCB.Text & "|" & resistenzaCombo)
        MessageBox.Show("Combo aggiunta correttamente!", "Info", MessageBoxButtons.OK)
    End Sub

    Private Sub CMBclrBT_Click(sender As Object, e As EventArgs) Handles CMBclrBT.Click
        Try
            ' Removes only the selected combo. Any failure is ignored.
            CMBattCB.Items.Remove(CMBattCB.SelectedItem)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub VersTBAMM_TextChanged(sender As Object, e As EventArgs) Handles VersTBAMM.TextChanged

    End Sub
End Class
