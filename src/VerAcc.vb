''' <summary>
''' Compares the typed password with the "PasswordAmministratore" app setting: a match shows
''' Amministr and hides this form, otherwise an error box appears; the password box is cleared on
''' load and after each attempt.
''' </summary>
Public Class VerAcc

    Private Sub AccBTN_Click(sender As Object, e As EventArgs) Handles AccBTN.Click
        If String.Equals(PWDTB.Text, Configuration.ConfigurationManager.AppSettings("PasswordAmministratore")) Then
            Amministr.Show()
            Me.Hide()
        Else
            MessageBox.Show("Password errata", "Errore", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
        PWDTB.Text = ""
    End Sub

    Private Sub VerAcc_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        PWDTB.Text = ""
    End Sub
End Class
