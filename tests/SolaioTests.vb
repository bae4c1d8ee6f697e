Imports System.IO
Imports Xunit

Public Class SolaioTests

    ''' <summary>
    ''' Showing the form raises Load, which fills the lists that the tests read.
    ''' </summary>
    Private Shared Function Solaio() As Form1
        Dim f As New Form1
        f.Show()
        Return f
    End Function

    ''' <summary>
    ''' These are the seventeen inputs that must match between the form that saved a file and the
    ''' one that opened it.
    ''' </summary>
    Private Shared Function Campi(f As Form1) As String()
        Return {f.CB_TipoSolaio.Text, f.LsolTB.Text, f.HsolTB.Text, f.HsoleTB.Text, f.btravTB.Text, f.htravTB.Text,
                f.iTravTB.Text, f.nTravTB.Text, f.cLatTB.Text, f.aLatTB.Text, f.bLatTB.Text, f.psLatTB.Text,
                f.psIntTB.Text, f.sIntTB.Text, f.ReteCB.Text, f.ConnCB.Text, f.MaltaCB.Text}
    End Function

    <Fact>
    Public Sub IlTipoDiSolaioRicaricaListeEDidascalie()
        Dim f = Solaio()
        Assert.Equal({"Laterocemento", "Acciaio e Laterizio"}, f.CB_TipoSolaio.Items.Cast(Of String))
        Assert.Equal({"OLY CONNECT NYLON n.3/mq"}, f.ConnCB.Items.Cast(Of String))
        ' Before a type is chosen, the span box is hidden. Choosing a type clears typed values,
        ' reloads the mesh list and selects its first item.
        Assert.False(f.LsolTB.Visible)
        f.CB_TipoSolaio.SelectedItem = "Laterocemento"
        f.LsolTB.Text = "450"

        f.CB_TipoSolaio.SelectedItem = "Acciaio e Laterizio"
        Assert.Equal("", f.LsolTB.Text)
        Assert.True(f.LsolTB.Visible)
        Assert.Equal(250, f.GroupBox1.Height)
        Assert.Equal("Base putrelle (b):", f.TxB_BaseTrave.Text)
        Assert.Equal({"RETE VETRO 40x40", "RETE INOX 50x50"}, f.ReteCB.Items.Cast(Of String))
        Assert.Equal("RETE VETRO 40x40", f.ReteCB.SelectedItem)
    End Sub

    <Fact>
    Public Sub LaResistenzaSiLeggeDallaTabellaDelTipo()
        Dim f = Solaio()
        f.CB_TipoSolaio.SelectedItem = "Laterocemento"
        ' FrdTB is looked up by floor type, mesh and mortar, and shown with one decimal and a
        ' comma.
        f.ReteCB.SelectedItem = "RETE BASALTO 25x25"
        f.MaltaCB.SelectedItem = "OLY GROUT WALL M15"
        Assert.Equal("62,5", f.FrdTB.Text)

        f.CB_TipoSolaio.SelectedItem = "Acciaio e Laterizio"
        f.ReteCB.SelectedItem = "RETE INOX 50x50"
        f.MaltaCB.SelectedItem = "OLY GROUT WALL M15"
        Assert.Equal("55,0", f.FrdTB.Text)

        ' An item added by hand is a mortar with no row in the table, so FrdTB shows Errore
        ' instead of a number.
        f.MaltaCB.Items.Add("MALTA SENZA RIGA")
        f.MaltaCB.SelectedItem = "MALTA SENZA RIGA"
        Assert.Equal("Errore", f.FrdTB.Text)
    End Sub

    <Fact>
    Public Sub LInterasseDaIlNumeroDiTravettiAlMetro()
        Dim f = Solaio()
        ' A 40 cm spacing is expected to give 2.5 joists per metre (100 / 40), shown with a comma.
        f.iTravTB.Text = "40"
        Assert.Equal("2,5", f.nTravTB.Text)
    End Sub

    <Fact>
    Public Sub LaVerificaSoddisfattaAbilitaLaRelazioneFinoAllaModificaSuccessiva()
        Dim f = Solaio()
        ' SolaioN1 fills in a sample Laterocemento floor. With the grout mortar, Fsd 26.8 is below
        ' Frd 48.0, so the check passes.
        f.SolaioN1ToolStripMenuItem.PerformClick()
        f.MaltaCB.SelectedItem = "OLY GROUT WALL M15"
        f.CalcolaBT.PerformClick()
        Assert.Equal("26,8", f.FsdTB.Text)
        Assert.Equal("VERIFICA SODDISFATTA", f.VerLabel.Text)
        Assert.Equal(Color.Green, f.VerLabel.ForeColor)
        Assert.True(f.StampaRelBT.Enabled)

        ' Any edit to an input clears the verdict and disables the report button, so a report
        ' never pairs results with changed data.
        f.htravTB.Text = "22"
        Assert.Equal("", f.VerLabel.Text)
        Assert.False(f.StampaRelBT.Enabled)

        ' Inputs typed with a decimal point are accepted too; here they raise Fsd from 26.8 to
        ' 28.8.
        f.cLatTB.Text = "4.5"
        f.psIntTB.Text = "18.5"
        f.CalcolaBT.PerformClick()
        Assert.Equal("28,8", f.FsdTB.Text)
    End Sub

    <Fact>
    Public Sub LaVerificaNonSoddisfattaConUnaMaltaNonChiedeNullaENonDaRelazione()
        Dim f = Solaio()
        f.SolaioN1ToolStripMenuItem.PerformClick()
        f.MaltaCB.SelectedItem = "OLY GROUT WALL M15"
        ' Heavier bricks and thicker plaster raise Fsd to 140.7, above the grout's Frd. With a
        ' mortar other than the dry system no question is asked, and the report menu writes
        ' nothing.
        f.psLatTB.Text = "30"
        f.sIntTB.Text = "10"
        Assert.Null(Rispondi(Sub() f.CalcolaBT.PerformClick()))
        Assert.Equal("140,7", f.FsdTB.Text)
        Assert.Equal("VERIFICA NON SODDISFATTA", f.VerLabel.Text)
        Assert.Equal(Color.Red, f.VerLabel.ForeColor)
        Assert.False(f.StampaRelBT.Enabled)
        Assert.Equal("", Uscita(Sub() f.RelazioneToolStripMenuItem.PerformClick()))
    End Sub

    <Fact>
    Public Sub IlSistemaASeccoNonSoddisfattoAggiungeLaMaltaSeSiRispondeSi()
        Dim f = Solaio()
        f.SolaioN1ToolStripMenuItem.PerformClick()
        ' The dry system gives Frd 20.5, below the sample's Fsd of 26.8. Answering Yes switches to
        ' the grout mortar, whose 48.0 makes the check pass.
        Assert.Equal("20,5", f.FrdTB.Text)
        Dim domanda = Rispondi(Sub() f.CalcolaBT.PerformClick(), DialogResult.Yes)
        Assert.StartsWith("ATTENZIONE|ATTENZIONE la verifica risulta NON SODDISFATTA", domanda)
        Assert.Equal("OLY GROUT WALL M15", f.MaltaCB.SelectedItem)
        Assert.Equal("48,0", f.FrdTB.Text)
        Assert.Equal("VERIFICA SODDISFATTA", f.VerLabel.Text)
        Assert.True(f.StampaRelBT.Enabled)
    End Sub

    <Fact>
    Public Sub UnCampoVuotoChiedeDiCompilarlo()
        Dim f = Solaio()
        f.CB_TipoSolaio.SelectedItem = "Laterocemento"
        ' An empty field stops the check with a message, and no verdict is set.
        Assert.EndsWith("|Compilare i campi vuoti", Rispondi(Sub() f.CalcolaBT.PerformClick()))
        Assert.Equal("", f.VerLabel.Text)
    End Sub

    <Fact>
    Public Sub GeneraRelazioneScriveInWordDatiRisultatiEdEsito()
        Dim f = Solaio()
        f.SolaioN1ToolStripMenuItem.PerformClick()
        f.MaltaCB.SelectedItem = "OLY GROUT WALL M15"
        f.CalcolaBT.PerformClick()
        ' TestoDellaRelazione also checks that the wait bar reached 100. The text is what Word
        ' writes to standard output when made visible, with table cells joined by tabs.
        Dim relazione = TestoDellaRelazione(Sub() f.StampaRelBT.PerformClick())

        ' Each line is matched as a substring, so a row may hold more text or a unit after what is
        ' listed.
        For Each riga In {"Tipologia solaio: Laterocemento", "Luce solaio (L)" & vbTab & "450" & vbTab & "cm",
                          "Altezza solaio (H)" & vbTab & "24", "Altezza soletta (Hsol)" & vbTab & "4",
                          "Base travetti (b)" & vbTab & "10", "Altezza travetti (h)" & vbTab & "20",
                          "Interasse travetti (i)" & vbTab & "50", "(N)" & vbTab & "2",
                          "Laterizio c" & vbTab & "4", "Laterizio a" & vbTab & "25", "Laterizio b" & vbTab & "20",
                          "Laterizio peso specifico" & vbTab & "8" & vbTab & "kN/m³", "Intonaco s" & vbTab & "1,5",
                          "Intonaco peso specifico" & vbTab & "18", "Rete" & vbTab & "RETE VETRO 40x40",
                          "Connettori" & vbTab & "OLY CONNECT NYLON n.3/mq", "Malta" & vbTab & "OLY GROUT WALL M15",
                          "(Fsd)" & vbTab & "26,8" & vbTab & "kg", "(Frd)" & vbTab & "48,0" & vbTab & "kg",
                          "Massa corrispondente" & vbTab & "53,6" & vbTab & "kg",
                          "Peso di sfondellamento" & vbTab & "0,526" & vbTab & "kN", "Esito: VERIFICA SODDISFATTA"}
            Assert.Contains(riga, relazione)
        Next
    End Sub

    <Fact>
    Public Sub NuovoSvuotaGeometriaECarichi()
        Dim f = Solaio()
        f.SolaioN1ToolStripMenuItem.PerformClick()
        ' Nuovo empties every geometry and load box, and sets the four other boxes to a dash.
        f.NuovoToolStripMenuItem.PerformClick()
        Assert.All({f.LsolTB, f.HsolTB, f.HsoleTB, f.btravTB, f.htravTB, f.iTravTB, f.nTravTB, f.cLatTB, f.aLatTB,
                    f.bLatTB, f.psLatTB, f.psIntTB, f.sIntTB}, Sub(box) Assert.Equal("", box.Text))
        Assert.All({f.sLatTB, f.aIntTB, f.bIntTB, f.cIntTB}, Sub(box) Assert.Equal("-", box.Text))
    End Sub

    <Fact>
    Public Sub UnaConfigurazioneSalvataSiRilegge()
        Dim file = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName() & ".oly")
        Dim f = Solaio()
        ' SolaioN2 loads an Acciaio e Laterizio sample, which saves as an 18-line file.
        f.SolaioN2ToolStripMenuItem.PerformClick()
        Assert.Equal("Acciaio e Laterizio", f.CB_TipoSolaio.Text)
        Assert.Equal("1,25", f.nTravTB.Text)
        Assert.Equal("55,0", f.FrdTB.Text)
        ' Rispondi types the temporary path into the save dialog's name box and presses its OK
        ' button.
        Rispondi(Sub() f.SalvaConNomeToolStripMenuItem.PerformClick(), file)
        Assert.Equal(18, IO.File.ReadAllLines(file).Length)

        Dim letto = Solaio()
        ' Loading N1 first makes the form differ from the file, so the match below comes from
        ' reading it.
        letto.SolaioN1ToolStripMenuItem.PerformClick()
        Rispondi(Sub() letto.ApriToolStripMenuItem.PerformClick(), file)
        Assert.Equal(Campi(f), Campi(letto))
        Assert.Equal("55,0", letto.FrdTB.Text)
    End Sub

    <Fact>
    Public Sub UnFileNonValidoSiSegnala()
        ' A two-line file is too short. The warning follows the file dialog's line in Rispondi's
        ' result.
        Dim file = Path.GetTempFileName()
        IO.File.WriteAllLines(file, {"Laterocemento", "450"})
        Dim f = Solaio()
        Assert.EndsWith(vbLf & "ATTENZIONE|Il file selezionato non è valido", Rispondi(Sub() f.ApriToolStripMenuItem.PerformClick(), file))
    End Sub

    <Fact>
    Public Sub EsciEChiudereLaFinestraChiudonoIlProgramma()
        Dim motivi As New List(Of CloseReason)
        ' Both ways must end the program. Another open form is then closed with the reason
        ' ApplicationExitCall, which Application.Exit gives.
        For Each chiudi As Action(Of Form1) In {Sub(f As Form1) f.EsciToolStripMenuItem.PerformClick(), Sub(f As Form1) f.Close()}
            Dim altra As New Form
            altra.Show()
            AddHandler altra.FormClosing, Sub(sender, e) motivi.Add(e.CloseReason)
            chiudi(Solaio())
            ' The quit that Application.Exit posts is taken here, so later dialogs in this thread still run.
            Application.DoEvents()
        Next
        Assert.Equal(2, motivi.Count)
        Assert.All(motivi, Sub(motivo) Assert.Equal(CloseReason.ApplicationExitCall, motivo))
    End Sub

    <Fact>
    Public Sub IlLogoEDUnaFiguraApronoLePagineDelFornitore()
        Dim cartella = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(cartella)
        Dim browser = Path.Combine(cartella, "browser")
        ' A shell script named in BROWSER appends each URL it gets to a file, so the pages the
        ' form opens can be read back.
        IO.File.WriteAllText(browser, "#!/bin/sh" & vbLf & "echo ""$1"" >> """ & cartella & "/aperte""" & vbLf)
        Process.Start("chmod", "+x " & browser).WaitForExit()
        Environment.SetEnvironmentVariable("BROWSER", browser)
        Dim f = Solaio()
        For Each figura In {f.MinozaPB, f.PictureBox2}
            ' OnClick is protected, so reflection raises each picture box's Click.
            GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(figura, {EventArgs.Empty})
        Next
        Dim aperte = Path.Combine(cartella, "aperte")
        Dim attesa = Stopwatch.StartNew()
        ' The pages open in other processes, so the loop polls for up to ten seconds. The lines
        ' are sorted by length because they may arrive in either order.
        Do Until IO.File.Exists(aperte) AndAlso IO.File.ReadAllLines(aperte).Length = 2 OrElse attesa.ElapsedMilliseconds > 10000
            Threading.Thread.Sleep(100)
        Loop
        Assert.Equal({"https://www.reinforcement-vendor.example/",
                      "https://www.reinforcement-vendor.example/soluzioni/antisfondellamento-e-messa-in-sicurezza-solai/"},
                     IO.File.ReadAllLines(aperte).OrderBy(Function(riga) riga.Length))
    End Sub
End Class
