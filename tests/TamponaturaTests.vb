Imports System.IO
Imports System.Reflection
Imports Xunit

Public Class TamponaturaTests

    ''' <summary>
    ''' Showing the form creates its controls, so the Visible, Enabled and Focused checks in the
    ''' tests read real state; a form that was never shown reports every control as not visible.
    ''' </summary>
    Private Shared Function Tamponatura() As FRM_AntiespulsionTAMP
        Dim f As New FRM_AntiespulsionTAMP
        f.Show()
        Return f
    End Function

    ''' <summary>
    ''' The eleven boxes come in the same order as the example values checked by
    ''' NuovoEsempioApriESalvaConNome, and Valori adds the construction type as the twelfth entry.
    ''' </summary>
    Private Shared Function Caselle(f As FRM_AntiespulsionTAMP) As DevComponents.DotNetBar.Controls.TextBoxX()
        Return {f.TB_ag, f.TB_Ss, f.TB_H, f.TB_T1, f.TB_hpann, f.TB_l, f.TB_t, f.TB_z, f.TB_ps, f.TB_fd, f.TB_Em}
    End Function

    Private Shared Function Valori(f As FRM_AntiespulsionTAMP) As String()
        Return Caselle(f).Select(Function(box) box.Text).Concat({f.CB_TipCostr.Text}).ToArray
    End Function

    <Fact>
    Public Sub IlPeriodoAutomaticoDipendeDaTipologiaEAltezza()
        ' A new form starts in automatic period mode with the reinforced concrete frame selected,
        ' so typing H alone fills T1.
        Dim f = Tamponatura()
        Assert.Equal("Telaio in calcestruzzo armato", f.CB_TipCostr.SelectedItem)
        f.TB_H.Text = "12"
        Assert.Equal("0,48", f.TB_T1.Text)
        Assert.False(f.TB_T1.Enabled)
        f.CB_TipCostr.SelectedItem = "Telaio in acciaio"
        Assert.Equal("0,55", f.TB_T1.Text)
        f.CB_TipCostr.SelectedItem = "Altra tipologia"
        Assert.Equal("0,32", f.TB_T1.Text)

        ' Unchecking automatic mode clears T1 and unlocks it. A value typed afterwards must
        ' survive later changes to H and to the construction type, which the final assertion
        ' checks.
        f.CB_AutoT1.Checked = False
        Assert.True(f.TB_T1.Enabled)
        Assert.Equal("", f.TB_T1.Text)
        f.TB_T1.Text = "0,6"
        f.TB_H.Text = "15"
        f.CB_TipCostr.SelectedItem = "Telaio in acciaio"
        Assert.Equal("0,6", f.TB_T1.Text)
    End Sub

    <Fact>
    Public Sub LEsempioNonSoddisfaNessunaVerificaEAbilitaLaRelazione()
        Dim f = Tamponatura()
        f.EsempioN1ToolStripMenuItem.PerformClick()
        f.BT_Verifica.PerformClick()
        ' The example gives an overturning moment of 64,8 against a stabilising 3,84, so both
        ' checks fail and the remedy labels and the report button become available.
        Assert.Equal(64.8, GlobalVariables.Ms_global, 9)
        Assert.Equal(3.84, GlobalVariables.Mr_global, 9)
        Assert.Equal("VERIFICA NON SODDISFATTA", f.LBL_EsitoRib.Text)
        Assert.Equal("VERIFICA NON SODDISFATTA", f.LBL_EsitoFless.Text)
        Assert.Equal(5.390924, GlobalVariables.Mrd_global, 6)
        Assert.True(f.LBL_InterventoRib.Visible)
        Assert.True(f.LBL_InterventoFless.Visible)
        Assert.True(f.BT_Relazione.Enabled)

        ' With a weaker masonry the masonry reaches its limit strain before the fibre: region 1.
        f.TB_fd.Text = "1"
        f.BT_Verifica.PerformClick()
        ' Lowering fd from 2,5 to 1 drops Mrd from about 5,39 to about 3,61.
        Assert.Equal(3.60621, GlobalVariables.Mrd_global, 5)

        ' Editing any input hides the previous outcome, so a stale result is never shown beside
        ' changed data.
        f.TB_ag.Text = "0,3"
        Assert.False(f.LBL_EsitoRib.Visible)
    End Sub

    <Fact>
    Public Sub UnaCasellaVuotaSiSegnalaESiSeleziona()
        Dim f = Tamponatura()
        f.EsempioN1ToolStripMenuItem.PerformClick()
        f.TB_l.Text = ""
        ' The asserted text pairs the dialog caption and message with a bar. After the warning,
        ' focus must land on the emptied box and no outcome is shown.
        Assert.Equal("ATTENZIONE|Compilare i campi vuoti.", Rispondi(Sub() f.BT_Verifica.PerformClick()))
        Assert.True(f.TB_l.Focused)
        Assert.False(f.LBL_EsitoRib.Visible)
    End Sub

    ''' <summary>
    ''' With these inputs the panel's period (0,44 s) sits between a·T1 and b·T1 in each band, so Sa
    ''' is ag·S·ap and Msd/Mrd is ap·ag·S·hpann/(2·t): ap 5 below 0,5 s, 4 from 0,5 s and 2,5 from
    ''' 1 s. At 0,5 s Msd equals Mrd, and equality is satisfied. At 0,2 s it is above b·T1, where
    ''' the amplification falls off with the square of 1 - Ta/(b·T1).
    ''' </summary>
    <Theory>
    <InlineData("0,2", 0.54393020809, "VERIFICA SODDISFATTA")>
    <InlineData("0,49", 1.25, "VERIFICA NON SODDISFATTA")>
    <InlineData("0,5", 1.0, "VERIFICA SODDISFATTA")>
    <InlineData("1", 0.625, "VERIFICA SODDISFATTA")>
    Public Sub LeFasceDelPeriodoFissanoLAmplificazione(periodo As String, rapporto As Double, esito As String)
        ' H is set while automatic mode is still on, and switching it off clears T1. The zipped
        ' period then goes into TB_T1 as a manual value.
        Dim f = Tamponatura()
        f.TB_H.Text = "12"
        f.CB_AutoT1.Checked = False
        ' Zip pairs the boxes and texts by position, and both lists have ten entries. With ag
        ' 0,25, S 1, hpann 1 and t 0,5, the ratio from the summary is 0,25·ap: ap 5 gives 1,25, ap
        ' 4 gives 1, and ap 2,5 gives 0,625.
        For Each valore In {f.TB_ag, f.TB_Ss, f.TB_T1, f.TB_hpann, f.TB_l, f.TB_t, f.TB_z, f.TB_ps, f.TB_fd, f.TB_Em}.Zip(
            {"0,25", "1", periodo, "1", "1", "0,5", "0", "16", "2,5", "2"}, Function(box, testo) New With {box, testo})
            valore.box.Text = valore.testo
        Next
        f.BT_Verifica.PerformClick()
        ' A ratio of exactly 1 at 0,5 s must still pass, so equality counts as satisfied. The
        ' twelve-digit precision keeps that boundary from hiding behind rounding.
        Assert.Equal(rapporto, GlobalVariables.Ms_global / GlobalVariables.Mr_global, 12)
        Assert.Equal(esito, f.LBL_EsitoRib.Text)
        Assert.Equal(esito = "VERIFICA NON SODDISFATTA", f.LBL_InterventoRib.Visible)
        Assert.Equal("VERIFICA SODDISFATTA", f.LBL_EsitoFless.Text)
        Assert.False(f.LBL_InterventoFless.Visible)
    End Sub

    <Fact>
    Public Sub LeCaselleAccettanoCifreEUnaSolaVirgola()
        Dim f = Tamponatura()
        Dim premi = Function(box As TextBox, tasto As Char) As Char
                        Dim e As New KeyPressEventArgs(tasto)
                        ' OnKeyPress is protected, so reflection invokes it to run the box's
                        ' KeyPress handling as a real keystroke would. The returned KeyChar is
                        ' what the handler left: ChrW(0) means rejected.
                        GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {e})
                        Return e.KeyChar
                    End Function
        For Each box In Caselle(f)
            ' TB_T1 is disabled in automatic mode, so every box is enabled first to test the same
            ' key filtering on all eleven.
            box.Enabled = True
            box.Text = ""
            Assert.Equal("7"c, premi(box, "7"c))
            Assert.Equal(ChrW(0), premi(box, ","c))
            Assert.Equal(ChrW(0), premi(box, "a"c))
            Assert.Equal(ChrW(8), premi(box, ChrW(8)))
            box.Text = "7"
            ' A dot typed after a digit is turned into the decimal comma. A second comma, as in
            ' "7,5", is refused like a leading one.
            Assert.Equal(","c, premi(box, "."c))
            box.Text = "7,5"
            Assert.Equal(ChrW(0), premi(box, ","c))
        Next
    End Sub

    <Fact>
    Public Sub GeneraRelazioneScriveInWordDatiMomentiEdEsiti()
        Dim f = Tamponatura()
        f.EsempioN1ToolStripMenuItem.PerformClick()
        f.BT_Verifica.PerformClick()
        Dim relazione = TestoDellaRelazione(Sub() f.BT_Relazione.PerformClick())

        ' The expected Mrd row uses N2 formatting of the computed value, so 5,390924 appears as
        ' 5,39 under the comma-decimal culture. The flexural Msd row expects 32,40.
        For Each riga In {"(ag)" & vbTab & "0,25" & vbTab & "g", "(S)" & vbTab & "1,2",
                          "Tipologia della costruzione" & vbTab & "Telaio in calcestruzzo armato",
                          "(H)" & vbTab & "12" & vbTab & "m", "(T1)" & vbTab & "0,48" & vbTab & "sec",
                          "(h)" & vbTab & "3" & vbTab & "m", "(l)" & vbTab & "4" & vbTab & "m", "(t)" & vbTab & "0,2",
                          "(z)" & vbTab & "6", "Peso specifico" & vbTab & "16" & vbTab & "kN/m³",
                          "(fd)" & vbTab & "2,5" & vbTab & "MPa", "(Em)" & vbTab & "1000" & vbTab & "MPa",
                          "Momento ribaltante (Msd)" & vbTab & "64,80" & vbTab & "kN·m",
                          "Momento stabilizzante (Mrd)" & vbTab & "3,84", "Momento sollecitante (Msd)" & vbTab & "32,40",
                          "Momento resistente (Mrd)" & vbTab & GlobalVariables.Mrd_global.ToString("N2"),
                          "Esito: VERIFICA NON SODDISFATTA" & vbLf & "Necessaria solidarizzazione",
                          "Esito: VERIFICA NON SODDISFATTA" & vbLf & "Necessario rinforzo fuori piano"}
            ' The report text is normalised from CRLF to LF so that the two-line outcome entries
            ' can be matched with vbLf.
            Assert.Contains(riga, relazione.Replace(vbCrLf, vbLf))
        Next
    End Sub

    <Fact>
    Public Sub NuovoEsempioApriESalvaConNome()
        ' A random temporary name keeps separate runs from overwriting each other's file.
        Dim file = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName() & ".oly")
        Dim f = Tamponatura()
        f.EsempioN1ToolStripMenuItem.PerformClick()
        Assert.Equal({"0,25", "1,2", "12", "0,48", "3", "4", "0,2", "6", "16", "2,5", "1000", "Telaio in calcestruzzo armato"}, Valori(f))
        Rispondi(Sub() f.SalvaConNomeToolStripMenuItem.PerformClick(), file)
        ' One line per value: eleven boxes plus the construction type.
        Assert.Equal(12, IO.File.ReadAllLines(file).Length)
        ' Saving under a path that uses the existing file as a folder must fail. The error follows
        ' a line feed, so it is not the first text returned.
        Assert.EndsWith(vbLf & "ATTENZIONE|Impossibile salvare la configurazione.",
                        Rispondi(Sub() f.SalvaConNomeToolStripMenuItem.PerformClick(), Path.Combine(file, "x.oly")))

        Dim letto = Tamponatura()
        ' Choosing a different type before opening proves the file restores the combo box too.
        letto.CB_TipCostr.SelectedItem = "Altra tipologia"
        Rispondi(Sub() letto.ApriToolStripMenuItem.PerformClick(), file)
        Assert.Equal(Valori(f), Valori(letto))

        letto.NuovoToolStripMenuItem.PerformClick()
        Assert.All(Caselle(letto), Sub(box) Assert.Equal("", box.Text))

        ' A file with only two lines must be rejected instead of partly loaded.
        IO.File.WriteAllLines(file, {"0,25", "1,2"})
        Assert.EndsWith(vbLf & "ATTENZIONE|Il file selezionato non è valido", Rispondi(Sub() letto.ApriToolStripMenuItem.PerformClick(), file))
    End Sub

    <Fact>
    Public Sub ChiudereLaFinestraRiportaAFormAvvio()
        Dim f = Tamponatura()
        ' Hiding the start form first means its visibility after Close can only come from the
        ' closing logic.
        PeltaTro.My.MyProject.Forms.FormAvvio.Hide()
        f.Close()
        Assert.False(f.Visible)
        Assert.True(PeltaTro.My.MyProject.Forms.FormAvvio.Visible)
    End Sub

    <Fact>
    Public Sub EsciChiudeIlProgramma()
        Dim f = Tamponatura()
        Dim motivo As CloseReason
        ' The close reason is captured to tell a quit of the whole application from an ordinary
        ' window close.
        AddHandler f.FormClosing, Sub(sender, e) motivo = e.CloseReason
        f.EsciToolStripMenuItem.PerformClick()
        ' The quit that Application.Exit posts is taken here, so later dialogs in this thread still run.
        Application.DoEvents()
        Assert.Equal(CloseReason.ApplicationExitCall, motivo)
    End Sub
End Class
