''' <summary>
''' Start screen with two buttons, each of which shows another form and then hides this one rather
''' than closing it.
''' </summary>
Public Class FormAvvio

    Private Sub BT_AntiSfond_Click(sender As Object, e As EventArgs) Handles BT_AntiSfond.Click
        Form1.Show()
        Me.Hide()
    End Sub

    Private Sub BT_AntiRib_Click(sender As Object, e As EventArgs) Handles BT_AntiRib.Click
        FRM_AntiespulsionTAMP.Show()
        Me.Hide()
    End Sub
End Class
