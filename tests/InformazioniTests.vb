Imports System.IO
Imports Xunit

Public Class InformazioniTests

    <Fact>
    Public Sub ITerminiDiServizioSiApronoDaEntrambeLeFinestre()
        Dim solaio As New Form1
        solaio.Show()
        ' TermForm is one shared instance. It is closed here, so that being visible after the
        ' second window's menu click shows that menu opened it again.
        solaio.TerminiDiUtilizzoToolStripMenuItem.PerformClick()
        Dim termini = PeltaTro.My.MyProject.Forms.TermForm
        Assert.True(termini.Visible)
        Assert.StartsWith("Termini di servizio", termini.RichTextBox1.Text)
        termini.Close()

        Dim tamponatura As New FRM_AntiespulsionTAMP
        tamponatura.Show()
        tamponatura.TerminiDiServizioToolStripMenuItem.PerformClick()
        Assert.True(PeltaTro.My.MyProject.Forms.TermForm.Visible)
    End Sub

    <Fact>
    Public Sub InformazioniMostraLaVersioneDelFile()
        Dim tamponatura As New FRM_AntiespulsionTAMP
        tamponatura.Show()
        tamponatura.InfoSuOlySFEToolStripMenuItem.PerformClick()
        Dim info = PeltaTro.My.MyProject.Forms.InfoForm
        Assert.True(info.Visible)
        ' This is the same version string that the administration panel shows in VersTBAMM before
        ' any save.
        Assert.Equal("2.0.1", info.VersLabel.Text)
    End Sub

    <Fact>
    Public Sub IlPannelloAmministratoreChiedeLaPassword()
        Dim solaio As New Form1
        solaio.Show()
        solaio.AmministrazioneToolStripMenuItem.PerformClick()
        Dim accesso = PeltaTro.My.MyProject.Forms.VerAcc
        Assert.True(accesso.Visible)
        ' A wrong password raises one message box. Rispondi reports it as caption, a bar, then the
        ' text. The box is emptied and the panel stays closed.
        accesso.PWDTB.Text = "123456"
        Assert.Equal("Errore|Password errata", Rispondi(Sub() accesso.AccBTN.PerformClick()))
        Assert.Equal("", accesso.PWDTB.Text)
        Assert.False(PeltaTro.My.MyProject.Forms.Amministr.Visible)

        ' The right password opens the panel and hides the access window.
        accesso.PWDTB.Text = "668171"
        accesso.AccBTN.PerformClick()
        Assert.True(PeltaTro.My.MyProject.Forms.Amministr.Visible)
        Assert.False(accesso.Visible)
        PeltaTro.My.MyProject.Forms.Amministr.Close()
    End Sub

    <Fact>
    Public Sub IlPannelloModificaESalvaLeTabelle()
        ' SuiDatiDiSistema hands over the build's bin\system folder and copies its files back
        ' afterwards, so the tables rewritten here do not carry over into other tests.
        SuiDatiDiSistema(
            Sub(cartella)
                Dim pannello As New Amministr
                pannello.Show()
                Assert.Equal({"SISTEMA A SECCO", "OLY GROUT WALL M15"}, pannello.MalteAMMCB.Items.Cast(Of String))
                Assert.Equal({"RETE VETRO 40x40", "RETE BASALTO 25x25"}, pannello.RetiAMMCB.Items.Cast(Of String))
                Assert.Equal(4, pannello.CMBattCB.Items.Count)
                Assert.Equal("2.0.1", pannello.VersTBAMM.Text)

                ' Each add button confirms with an info box, which Rispondi closes with OK so the
                ' click returns.
                pannello.AggMaltaTB.Text = "MALTA PROVA"
                Assert.Equal("Info|Malta aggiunta correttamente!", Rispondi(Sub() pannello.AggMaltaBT.PerformClick()))
                pannello.AggRetiTB.Text = "RETE PROVA"
                Rispondi(Sub() pannello.AggRetiBT.PerformClick())
                pannello.RetiAMMCB.SelectedItem = "RETE PROVA"
                pannello.MalteAMMCB.SelectedItem = "MALTA PROVA"
                ' The strength is typed with a point, but the last row of resistenza.oly is
                ' checked as 12,5, so it is written with a decimal comma.
                pannello.ResComboTB.Text = "12.5"
                Rispondi(Sub() pannello.CMBAddBT.PerformClick())
                ' One combination is added and the one at index 0 is cleared, so resistenza.oly
                ' still holds four rows after saving.
                pannello.RetiAMMCB.SelectedItem = "RETE BASALTO 25x25"
                pannello.ClrReteBT.PerformClick()
                pannello.MalteAMMCB.SelectedItem = "SISTEMA A SECCO"
                pannello.ClrMaltaBT.PerformClick()
                pannello.CMBattCB.SelectedIndex = 0
                pannello.CMBclrBT.PerformClick()
                pannello.VersTBAMM.Text = "2.0.2"

                ' Saving asks a question captioned Salvataggio. Answering No still writes every
                ' table and the version, then hides the panel.
                Assert.StartsWith("Salvataggio|", Rispondi(Sub() pannello.SaveBT.PerformClick(), DialogResult.No))
                Assert.False(pannello.Visible)
                Assert.Equal({"RETE VETRO 40x40", "RETE PROVA"}, IO.File.ReadAllLines(Path.Combine(cartella, "reti.oly")))
                Assert.Equal({"OLY GROUT WALL M15", "MALTA PROVA"}, IO.File.ReadAllLines(Path.Combine(cartella, "malte.oly")))
                Dim combo = IO.File.ReadAllLines(Path.Combine(cartella, "resistenza.oly"))
                Assert.Equal(4, combo.Length)
                Assert.Equal("RETE PROVA|MALTA PROVA|12,5", combo.Last)
                Assert.Equal("2.0.2", IO.File.ReadAllText(Path.Combine(cartella, "version.oly")).Trim())

                ' A folder named reti.oly makes writing that table fail. The panel reports an
                ' access-denied message rather than throwing.
                IO.File.Delete(Path.Combine(cartella, "reti.oly"))
                Directory.CreateDirectory(Path.Combine(cartella, "reti.oly"))
                pannello.Show()
                Assert.Equal("Errore di sistema|Accesso negato. Eseguire l'applicazione come amministratore.",
                             Rispondi(Sub() pannello.SaveBT.PerformClick()))

                ' With a table that cannot be read, saving would empty the tables read after it.
                Directory.Delete(Path.Combine(cartella, "reti.oly"))
                ' Without malte.oly, the new panel's load shows a warning. A save from that panel
                ' then shows no dialog and leaves resistenza.oly as it was.
                IO.File.Delete(Path.Combine(cartella, "malte.oly"))
                Dim illeggibile As New Amministr
                Assert.Equal("ATTENZIONE|Impossibile leggere i file del sistema. Contattare lo sviluppatore.", Rispondi(Sub() illeggibile.Show()))
                Assert.Null(Rispondi(Sub() illeggibile.SaveBT.PerformClick()))
                Assert.Equal(combo, IO.File.ReadAllLines(Path.Combine(cartella, "resistenza.oly")))
            End Sub)
    End Sub

    <Fact>
    Public Sub IlPannelloSalvaDopoUnaCoppiaSenzaRigaNelSolaio()
        SuiDatiDiSistema(
            Sub(cartella)
                ' With a Form1 open on Laterocemento beside the panel, an unchanged save must
                ' write resistenza.oly back line for line.
                Dim righe = IO.File.ReadAllLines(Path.Combine(cartella, "resistenza.oly"))
                Dim solaio As New Form1
                solaio.Show()
                solaio.CB_TipoSolaio.SelectedItem = "Laterocemento"
                Dim pannello As New Amministr
                pannello.Show()

                Assert.StartsWith("Salvataggio|", Rispondi(Sub() pannello.SaveBT.PerformClick(), DialogResult.No))
                Assert.Equal(righe, IO.File.ReadAllLines(Path.Combine(cartella, "resistenza.oly")))
            End Sub)
    End Sub
End Class
