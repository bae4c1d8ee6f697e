' Runs a floor slab check: it computes an acting value from the brick and plaster layers, compares
' it with a resisting value Frd looked up by net and mortar, and can write a report to Word. The
' floor types, net and mortar lists, and resistance tables come from text files under bin\system
' beside the executable. Choosing a floor type reloads the lists, and choosing a net or mortar
' re-reads Frd. Frd passes from the lookup handlers to CalcolaBT_Click, and MassaCorr and
' PesoSfond pass from CalcolaBT_Click to the report. Edits to the inputs disable StampaRelBT,
' which only a passing check re-enables, and configurations are saved and loaded as 18-line files
' in a fixed field order.
Imports System.IO
Imports System.CodeDom
Imports Word = Microsoft.Office.Interop.Word

Public Class Form1
    ''' <summary>
    ''' Word instance started by the most recent report; Form1_Closed quits it.
    ''' </summary>
    Private oWord As Word.Application
    ''' <summary>
    ''' Document of the most recent report; each report replaces it with a new one.
    ''' </summary>
    Private oDoc As Word.Document
    Private oTable As Word.Table
    Private oPara As Word.Paragraph
    Private oRng As Word.Range
    Private oShape As Word.InlineShape
    Private oChart As Object
    Dim Pos As Double
    Dim img As Word.Shape
    Dim LogoOLY As String
    Dim MQDist As Double 'Dichiarazione della variabile di appoggio che permette la memorizzazione della distanza di mezzo quantità al termine della maglia

    Public Sub New()
        InitializeComponent()
        ' The report button is wired here rather than with Handles;
        ' RelazioneToolStripMenuItem_Click reaches the same handler through PerformClick.
        AddHandler StampaRelBT.Click, AddressOf StampaRelBT_Click
    End Sub


    ''' <summary>
    ''' Fills the net and mortar lists from reti.oly and malte.oly, one item per line, and offers
    ''' the two floor types. The geometry group stays collapsed until a floor type is picked.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles Me.Load

        Dim readerR As New StreamReader(My.Application.Info.DirectoryPath & "\bin\system\reti.oly")

        Dim readerM As New StreamReader(My.Application.Info.DirectoryPath & "\bin\system\malte.oly")


        Try
            ReteCB.Items.Clear()
            MaltaCB.Items.Clear()
            CB_TipoSolaio.Items.Clear()

            While (Not readerR.EndOfStream)
                ReteCB.Items.Add(readerR.ReadLine())
            End While

            readerR.Close()

            While (Not readerM.EndOfStream)
                MaltaCB.Items.Add(readerM.ReadLine())
            End While

            readerM.Close()

            CB_TipoSolaio.Items.Add("Laterocemento")
            CB_TipoSolaio.Items.Add("Acciaio e Laterizio")

        Catch ex As Exception

        End Try
        ' Selecting the first entries raises the SelectedIndexChanged handlers, which disable the
        ' report button. With CB_TipoSolaio still unselected, their Frd lookup branches match
        ' neither floor type and read nothing.
        ReteCB.SelectedItem = ReteCB.Items(0)
        ConnCB.SelectedItem = ConnCB.Items(0)
        MaltaCB.SelectedItem = MaltaCB.Items(0)
        ' Height 70 shows only the floor type row; CB_TipoSolaio_SelectedIndexChanged enlarges the
        ' group to 250 once a type is chosen.
        GroupBox1.Size = New Size(275, 70)
        LSol.Visible = False
        LsolTB.Visible = False
        Label7.Visible = False
        VerLabel.Text = ""

    End Sub

    Private Sub MaltaCB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles MaltaCB.SelectedIndexChanged
        'GENERA FORZA RD SOLO SE SONO SELEZIONATI I VALORI DI RINFORZO
        'Legge Forza resistente da formfile, funzione messa in forse
        StampaRelBT.Enabled = False
        VerLabel.Text = ""
        ' The table depends on the floor type: resistenza.oly for Laterocemento, resistenzaacc.oly
        ' for Acciaio e Laterizio. With no floor type selected, nothing is read and Frd keeps its
        ' previous value.
        If CB_TipoSolaio.SelectedItem = "Laterocemento" Then
            Try
                Using readerR As New StreamReader(My.Application.Info.DirectoryPath & "\bin\system\resistenza.oly")
                Dim rowr As String = ""

                ' Each table line is net|mortar|value. Lines are scanned in order, and the first
                ' whose first two fields equal the selected net and mortar sets Frd and shows it
                ' with one decimal place.
                Do
                    rowr = readerR.ReadLine
                    Dim campir() As String = rowr.Split("|")
                    If ReteCB.SelectedItem = campir(0) And MaltaCB.SelectedItem = campir(1) Then
                        Frd = Convert.ToDouble(campir(2))
                        FrdTB.Text = Frd.ToString("N1")
                        Exit Do
                    Else
                        ' Each non-matching line resets Frd to 0 and shows Errore, so when no line
                        ' matches the pair, these are the values left behind.
                        Frd = 0
                        FrdTB.Text = "Errore"
                    End If
                    campir = Nothing
                Loop Until rowr Is Nothing

                End Using
            Catch ex As Exception

            End Try
        ElseIf CB_TipoSolaio.SelectedItem = "Acciaio e Laterizio" Then

            Try
                ' Same scan as the Laterocemento branch, run against the steel-and-brick table.
                Using readerR As New StreamReader(My.Application.Info.DirectoryPath & "\bin\system\resistenzaacc.oly")
                Dim rowr As String = ""

                Do
                    rowr = readerR.ReadLine
                    Dim campir() As String = rowr.Split("|")
                    If ReteCB.SelectedItem = campir(0) And MaltaCB.SelectedItem = campir(1) Then
                        Frd = Convert.ToDouble(campir(2))
                        FrdTB.Text = Frd.ToString("N1")
                        Exit Do
                    Else
                        Frd = 0
                        FrdTB.Text = "Errore"
                    End If
                    campir = Nothing
                Loop Until rowr Is Nothing

                End Using
            Catch ex As Exception

            End Try
        End If

    End Sub

    Private Sub MinozaPB_Click(sender As Object, e As EventArgs) Handles MinozaPB.Click
        ApriPagina("https://www.reinforcement-vendor.example/")

    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        ApriPagina("https://www.reinforcement-vendor.example/soluzioni/antisfondellamento-e-messa-in-sicurezza-solai/")
    End Sub

    'Apre la pagina nel browser del sistema; Mono non apre un indirizzo tramite la shell, quindi su
    'Linux lo passa a xdg-open
    Private Sub ApriPagina(indirizzo As String)
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            Process.Start("xdg-open", indirizzo)
        Else
            Process.Start(indirizzo)
        End If
    End Sub

    Private Sub Label7_Click(sender As Object, e As EventArgs) Handles Label7.Click

    End Sub

    Private Sub iTravTB_TextChanged(sender As Object, e As EventArgs) Handles iTravTB.TextChanged
        'Calcola automaticamente numero travetti per unità di misura funzione messa in forse

        Try
            ' The count per metre is 100 divided by the spacing in cm; for example, a spacing of
            ' 50 gives 2. Text that does not parse leaves nTravTB as it was. Writing nTravTB
            ' raises its TextChanged handler, which disables the report.
            nTravTB.Text = 100 / Convert.ToDouble(iTravTB.Text)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub NuovoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NuovoToolStripMenuItem.Click
        'Cancella i campi del form, funzione messa in forse 
        LsolTB.Text = ""
        HsolTB.Text = ""
        HsoleTB.Text = ""
        btravTB.Text = ""
        htravTB.Text = ""
        iTravTB.Text = ""
        nTravTB.Text = ""
        cLatTB.Text = ""
        aLatTB.Text = ""
        bLatTB.Text = ""
        psLatTB.Text = ""
        sLatTB.Text = "-"
        aIntTB.Text = "-"
        bIntTB.Text = "-"
        cIntTB.Text = "-"
        psIntTB.Text = ""
        sIntTB.Text = ""

    End Sub

    Private Sub InformazioniSuOLYSAFEAPPToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InformazioniSuOLYSAFEAPPToolStripMenuItem.Click
        InfoForm.Show()
    End Sub

    Private Sub TerminiDiUtilizzoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TerminiDiUtilizzoToolStripMenuItem.Click
        TermForm.Show()
    End Sub


    Private Sub LsolTB_TextChanged(sender As Object, e As EventArgs) Handles LsolTB.TextChanged
        ' This handler and the others like it invalidate the last check: the report button stays
        ' off and the verdict is cleared until CalcolaBT_Click passes again.
        StampaRelBT.Enabled = False
        VerLabel.Text = ""
    End Sub

    Private Sub BsolTB_TextChanged(sender As Object, e As EventArgs)
        StampaRelBT.Enabled = False
        VerLabel.Text = ""
    End Sub

    Private Sub HsolTB_TextChanged(sender As Object, e As EventArgs) Handles HsolTB.TextChanged
        StampaRelBT.Enabled = False
        VerLabel.Text = ""
    End Sub

    Private Sub HsoleTB_TextChanged(sender As Object, e As EventArgs) Handles HsoleTB.TextChanged
        StampaRelBT.Enabled = False
        VerLabel.Text = ""
    End Sub

    Private Sub btravTB_TextChanged(sender As Object, e As EventArgs) Handles btravTB.TextChanged
        StampaRelBT.Enabled = False
        VerLabel.Text = ""
    End Sub

    Private Sub htravTB_TextChanged(sender As Object, e As EventArgs) Handles htravTB.TextChanged
        StampaRelBT.Enabled = False
        VerLabel.Text = ""
    End Sub

    Private Sub nTravTB_TextChanged(sender As Object, e As EventArgs) Handles nTravTB.TextChanged
        StampaRelBT.Enabled = False
        VerLabel.Text = ""
    End Sub

    Private Sub cLatTB_TextChanged(sender As Object, e As EventArgs) Handles cLatTB.TextChanged
        StampaRelBT.Enabled = False
        VerLabel.Text = ""
    End Sub

    Private Sub aLatTB_TextChanged(sender As Object, e As EventArgs) Handles aLatTB.TextChanged
        StampaRelBT.Enabled = False
        VerLabel.Text = ""
    End Sub

    Private Sub bLatTB_TextChanged(sender As Object, e As EventArgs) Handles bLatTB.TextChanged
        StampaRelBT.Enabled = False
        VerLabel.Text = ""
    End Sub

    Private Sub psLatTB_TextChanged(sender As Object, e As EventArgs) Handles psLatTB.TextChanged
        StampaRelBT.Enabled = False
        VerLabel.Text = ""
    End Sub

    Private Sub psIntTB_TextChanged(sender As Object, e As EventArgs) Handles psIntTB.TextChanged
        StampaRelBT.Enabled = False
        VerLabel.Text = ""
    End Sub

    Private Sub sIntTB_TextChanged(sender As Object, e As EventArgs) Handles sIntTB.TextChanged
        StampaRelBT.Enabled = False
        VerLabel.Text = ""
    End Sub


    ''' <summary>
    ''' Same as MaltaCB_SelectedIndexChanged: it invalidates the check and re-reads Frd for the new
    ''' net paired with the current mortar, using the table of the selected floor type.
    ''' </summary>
    Private Sub ReteCB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ReteCB.SelectedIndexChanged
        StampaRelBT.Enabled = False
        VerLabel.Text = ""
        'Legge Forza resistente da formfile
        If CB_TipoSolaio.SelectedItem = "Laterocemento" Then
            Try
                Using readerR As New StreamReader(My.Application.Info.DirectoryPath & "\bin\system\resistenza.oly")
                Dim rowr As String = ""

                Do
                    rowr = readerR.ReadLine
                    Dim campir() As String = rowr.Split("|")
                    If ReteCB.SelectedItem = campir(0) And MaltaCB.SelectedItem = campir(1) Then
                        Frd = Convert.ToDouble(campir(2))
                        FrdTB.Text = Frd.ToString("N1")
                        Exit Do
                    Else
                        Frd = 0
                        FrdTB.Text = "Errore"
                    End If
                    campir = Nothing
                Loop Until rowr Is Nothing

                End Using
            Catch ex As Exception

            End Try
        ElseIf CB_TipoSolaio.SelectedItem = "Acciaio e Laterizio" Then

            Try
                Using readerR As New StreamReader(My.Application.Info.DirectoryPath & "\bin\system\resistenzaacc.oly")
                Dim rowr As String = ""

                Do
                    rowr = readerR.ReadLine
                    Dim campir() As String = rowr.Split("|")
                    If ReteCB.SelectedItem = campir(0) And MaltaCB.SelectedItem = campir(1) Then
                        Frd = Convert.ToDouble(campir(2))
                        FrdTB.Text = Frd.ToString("N1")
                        Exit Do
                    Else
                        Frd = 0
                        FrdTB.Text = "Errore"
                    End If
                    campir = Nothing
                Loop Until rowr Is Nothing

                End Using
            Catch ex As Exception

            End Try
        End If

    End Sub

    ''' <summary>
    ''' The connector choice enters neither the Frd lookup nor the calculation; it only invalidates
    ''' the check and appears in the saved file and the report.
    ''' </summary>
    Private Sub ConnCB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ConnCB.SelectedIndexChanged
        StampaRelBT.Enabled = False
        VerLabel.Text = ""
    End Sub

    Private Sub EsciToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EsciToolStripMenuItem.Click
        'Funzione Esci
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Quits the report's Word instance, then asks every running process named WORD to close its
    ''' main window, which includes Word windows this form did not open. With no report created,
    ''' oWord is Nothing, the Quit call throws, and the catch goes straight to Application.Exit.
    ''' </summary>
    Private Sub Form1_Closed(sender As Object, e As EventArgs) Handles Me.Closed

        Try
            oWord.Quit()

            oWord = Nothing

            Dim proces() As Process = Process.GetProcessesByName("WORD")

            Dim p As Process

            For Each p In proces

                p.CloseMainWindow()

            Next
        Catch ex As Exception

        End Try

        Application.Exit()
    End Sub

    Private Sub AmministrazioneToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AmministrazioneToolStripMenuItem.Click

        VerAcc.Show()


    End Sub
    ''' <summary>
    ''' Frd is set by the net and mortar handlers and read by CalcolaBT_Click. MassaCorr and
    ''' PesoSfond are set by CalcolaBT_Click and read by StampaRelBT_Click, so a report shows the
    ''' figures of the last calculation.
    ''' </summary>
    Dim Frd, MassaCorr, PesoSfond As Double

    ''' <summary>
    ''' Computes the acting value mq from the brick and plaster layers and compares it with Frd: mq
    ''' &lt;= Frd passes and enables the report, while mq &gt; Frd fails. An empty or non-numeric
    ''' input makes a conversion throw, and the catch asks for the empty fields to be filled.
    ''' </summary>
    Private Sub CalcolaBT_Click(sender As Object, e As EventArgs) Handles CalcolaBT.Click

        Try

            sIntTB.Text = Replace(sIntTB.Text, ".", ",")
            cLatTB.Text = Replace(cLatTB.Text, ".", ",")
            bLatTB.Text = Replace(bLatTB.Text, ".", ",")
            psLatTB.Text = Replace(psLatTB.Text, ".", ",")
            psIntTB.Text = Replace(psIntTB.Text, ".", ",")
            btravTB.Text = Replace(btravTB.Text, ".", ",")
            nTravTB.Text = Replace(nTravTB.Text, ".", ",")
            'Effettua la verifica
            Dim Ts As Double = Convert.ToDouble(cLatTB.Text)
            Dim psLat As Double = Convert.ToDouble(psLatTB.Text)
            Dim psInt As Double = Convert.ToDouble(psIntTB.Text)
            Dim sInt As Double = Convert.ToDouble(sIntTB.Text)
            Dim bt As Double = Convert.ToDouble(btravTB.Text)
            Dim Nt As Double = Convert.ToDouble(nTravTB.Text)
            Dim mq As Double

            ' Brick weight psLat times thickness Ts (cm to m), reduced by the joist share
            ' Nt·bt/100, plus plaster thickness sInt (cm to m) times psInt gives the layer load in
            ' kN. Multiplying by 1000/9.81 gives kg, and dividing by 2 halves it. Example: Ts 4,
            ' psLat 8, Nt 2, bt 10, sInt 1.5 and psInt 18 give 8·0.04·0.8 = 0.256 plus 0.27 =
            ' 0.526; then 526/9.81 = 53.62, halved to 26.81.
            mq = ((psLat * (Ts / 100) * (1 - Nt * (bt / 100))) + (sInt / 100 * psInt)) * 1000 / 9.81 / 2

            ' The check uses Frd as the lookup read it from the table, not the displayed text rounded
            ' to one decimal. If the lookup left "Errore" or the box is empty, this conversion throws
            ' and the catch shows the empty-fields message.
            Convert.ToDouble(FrdTB.Text)
            ' MassaCorr undoes the halving and PesoSfond converts back to kN, so in the example
            ' above MassaCorr is 53.62 and PesoSfond is 0.526, the layer load itself.
            MassaCorr = mq * 2
            PesoSfond = MassaCorr * (9.81 / 1000)

            FsdTB.Text = mq.ToString("N1")
            ' The report button is enabled only here and in the retry below.
            If mq <= Frd Then
                VerLabel.Text = "VERIFICA SODDISFATTA"
                VerLabel.ForeColor = Color.Green
                StampaRelBT.Enabled = True
            End If

            If mq > Frd Then
                VerLabel.Text = "VERIFICA NON SODDISFATTA"
                VerLabel.ForeColor = Color.Red

                ' Only a failing check with the dry system selected offers to add mortar.
                If MaltaCB.Text = "SISTEMA A SECCO" Then

                    Dim Responsemq As DialogResult = MessageBox.Show("ATTENZIONE la verifica risulta NON SODDISFATTA, è possibile aggiungere la malta per aumentare la forza resistente. Aggiungerla adesso?", "ATTENZIONE", MessageBoxButtons.YesNo, MessageBoxIcon.Information)
                    If Responsemq = DialogResult.Yes Then
                        ' Selecting the mortar raises MaltaCB_SelectedIndexChanged, which re-reads
                        ' Frd for the current net with this mortar, disables the report and clears
                        ' VerLabel. The recomputation below uses the same inputs, so mq is
                        ' unchanged and only Frd can differ.
                        MaltaCB.SelectedItem = "OLY GROUT WALL M15"
                        mq = ((psLat * (Ts / 100) * (1 - Nt * (bt / 100))) + (sInt / 100 * psInt)) * 1000 / 9.81 / 2
                        MassaCorr = mq * 2
                        PesoSfond = MassaCorr * (9.81 / 1000)
                        FsdTB.Text = mq.ToString("N1")

                        If mq <= Frd Then
                            VerLabel.Text = "VERIFICA SODDISFATTA"
                            VerLabel.ForeColor = Color.Green
                            StampaRelBT.Enabled = True
                        End If

                        If mq > Frd Then
                            VerLabel.Text = "VERIFICA NON SODDISFATTA"
                            VerLabel.ForeColor = Color.Red
                            StampaRelBT.Enabled = False
                        End If


                        If Responsemq = DialogResult.No Then
                            MaltaCB.SelectedItem = "SISTEMA A SECCO"
                            VerLabel.Text = "VERIFICA NON SODDISFATTA"
                        End If

                    End If

                End If
            End If
        Catch ex As Exception
            MsgBox("Compilare i campi vuoti")
        End Try


    End Sub

    'Genera la relazione di calcolo in Word con i dati, i risultati e l'esito della verifica
    Private Sub StampaRelBT_Click(sender As Object, e As EventArgs)
        ' Sections are written in this order: title and floor type, geometry, non-structural
        ' loads, reinforcement, then results and verdict. Each table row is label, value and unit,
        ' and AvanzaBarra is given rising values from 10 to 100 between sections.
        Try
            BarraCaricamentoRelazione.Show()
            AvanzaBarra(10)

            ' Each report starts a new Word instance through late-bound COM and replaces oWord and
            ' oDoc. Word is made visible only after every section has been written.
            oWord = CreateObject("Word.Application")
            oDoc = oWord.Documents.Add
            AggiungiParagrafo(oDoc, "RELAZIONE DI CALCOLO - VERIFICA ANTISFONDELLAMENTO SOLAIO")
            AggiungiParagrafo(oDoc, "Tipologia solaio: " & CB_TipoSolaio.Text)
            AvanzaBarra(30)

            AggiungiParagrafo(oDoc, "Geometria solaio")
            ' Geometry labels come from the TxB_ label texts set by
            ' CB_TipoSolaio_SelectedIndexChanged, minus a trailing colon, so they name travetti or
            ' putrelle according to the floor type. For example, "Numero travetti/m: (N):" becomes
            ' "Numero travetti/m: (N)".
            AggiungiTabella(oDoc, {
                {"Luce solaio (L)", LsolTB.Text, "cm"},
                {"Altezza solaio (H)", HsolTB.Text, "cm"},
                {"Altezza soletta (Hsol)", HsoleTB.Text, "cm"},
                {TxB_BaseTrave.Text.TrimEnd(":"c), btravTB.Text, "cm"},
                {TxB_AltTrave.Text.TrimEnd(":"c), htravTB.Text, "cm"},
                {TxB_IntTrave.Text.TrimEnd(":"c), iTravTB.Text, "cm"},
                {TxB_NTrave.Text.TrimEnd(":"c), nTravTB.Text, "1/m"}})
            AvanzaBarra(50)

            AggiungiParagrafo(oDoc, "Analisi dei carichi non strutturali")
            AggiungiTabella(oDoc, {
                {"Laterizio c", cLatTB.Text, "cm"},
                {"Laterizio a", aLatTB.Text, "cm"},
                {"Laterizio b", bLatTB.Text, "cm"},
                {"Laterizio peso specifico", psLatTB.Text, "kN/m³"},
                {"Intonaco s", sIntTB.Text, "cm"},
                {"Intonaco peso specifico", psIntTB.Text, "kN/m³"}})
            AvanzaBarra(70)

            AggiungiParagrafo(oDoc, "Tipologia di rinforzo")
            AggiungiTabella(oDoc, {
                {"Rete", ReteCB.Text, ""},
                {"Connettori", ConnCB.Text, ""},
                {"Malta", MaltaCB.Text, ""}})

            AggiungiParagrafo(oDoc, "Risultati")
            ' Fsd and Frd are taken from the boxes as displayed, while MassaCorr and PesoSfond
            ' come from the fields set by the last CalcolaBT_Click.
            AggiungiTabella(oDoc, {
                {"Massa sollecitante (Fsd)", FsdTB.Text, "kg"},
                {"Forza resistente (Frd)", FrdTB.Text, "kg"},
                {"Massa corrispondente", MassaCorr.ToString("N1"), "kg"},
                {"Peso di sfondellamento", PesoSfond.ToString("N3"), "kN"}})
            AggiungiParagrafo(oDoc, "Esito: " & VerLabel.Text)
            AvanzaBarra(100)

            BarraCaricamentoRelazione.Close()
            oWord.Visible = True
        Catch ex As Exception
            BarraCaricamentoRelazione.Close()
            MessageBox.Show("Impossibile generare la relazione.", "ATTENZIONE", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Writes one value per line in the fixed order that ApriToolStripMenuItem_Click and the
    ''' example loaders read back by index. The order is: floor type, L, H, Hsol, b, h, i, L again,
    ''' N, brick c, a, b, brick weight, plaster weight, plaster s, net, connectors, mortar, giving
    ''' 18 lines.
    ''' </summary>
    Private Sub SalvaConNomeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SalvaConNomeToolStripMenuItem.Click

        Try

            ' The save folder under the user's Documents is created if missing, so the dialog can
            ' open in it.
            If IO.Directory.Exists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Minoza\Oly Safe\Salvataggi") = False Then
                IO.Directory.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Minoza\Oly Safe\Salvataggi")
            End If

            Dim saveto As New SaveFileDialog()
            saveto.Filter = "File di configurazione|*.oly"
            saveto.Title = "Salva configurazione"
            saveto.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Minoza\Oly Safe\Salvataggi"
            If saveto.ShowDialog() = DialogResult.OK Then
                If saveto.FileName <> "" Then


                    Dim rutaarchivo As String = System.IO.Path.GetFullPath(saveto.FileName)
                    ' Muestra la ruta en la consola
                    System.Console.WriteLine(rutaarchivo)

                    ' StreamWriter creates or overwrites the chosen file; an unselected combo box
                    ' writes an empty line, which keeps every later position in place.
                    Using writer As New StreamWriter(rutaarchivo)

                    writer.WriteLine(CB_TipoSolaio.SelectedItem)
                    writer.WriteLine(LsolTB.Text)
                    writer.WriteLine(HsolTB.Text)
                    writer.WriteLine(HsoleTB.Text)
                    writer.WriteLine(btravTB.Text)
                    writer.WriteLine(htravTB.Text)
                    writer.WriteLine(iTravTB.Text)
                    ' L is written a second time at position 7, and the loaders read position 7
                    ' into LsolTB as well, so removing either line would shift every index after
                    ' it.
                    writer.WriteLine(LsolTB.Text)
                    writer.WriteLine(nTravTB.Text)
                    writer.WriteLine(cLatTB.Text)
                    writer.WriteLine(aLatTB.Text)
                    writer.WriteLine(bLatTB.Text)
                    writer.WriteLine(psLatTB.Text)
                    writer.WriteLine(psIntTB.Text)
                    writer.WriteLine(sIntTB.Text)
                    writer.WriteLine(ReteCB.SelectedItem)
                    writer.WriteLine(ConnCB.SelectedItem)
                    writer.WriteLine(MaltaCB.SelectedItem)

                    End Using

                End If
            End If

        Catch ex As Exception
            DevComponents.DotNetBar.MessageBoxEx.ButtonsDividerVisible = False
            DevComponents.DotNetBar.MessageBoxEx.EnableGlass = False
            DevComponents.DotNetBar.MessageBoxEx.Show("Impossibile salvare la configurazione.", "ATTENZIONE")
        End Try
    End Sub

    ''' <summary>
    ''' Reads a saved file line by line into Z and spreads positions 0 to 17 over the form in the
    ''' order written by SalvaConNomeToolStripMenuItem_Click. A file with fewer than 18 lines, or an
    ''' empty one, makes an index or UBound call fail, and the catch reports the file as not valid.
    ''' </summary>
    Private Sub ApriToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ApriToolStripMenuItem.Click
        Try

            If IO.Directory.Exists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Minoza\Oly Safe\Salvataggi") = False Then
                IO.Directory.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Minoza\Oly Safe\Salvataggi")
            End If

            Dim Z() As String = Nothing 'array per leggere i dati del file


            Dim linea As String = "" 'variabile appoggio per leggere da TXT

            Dim openfrom As New OpenFileDialog()
            openfrom.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Minoza\Oly Safe\Salvataggi"

            If openfrom.ShowDialog() = DialogResult.OK Then
                If openfrom.FileName <> "" Then


                    Dim nomeArchivo As String = System.IO.Path.GetFullPath(openfrom.FileName)

                    Dim reader As New System.IO.StreamReader(nomeArchivo)
                    Dim numeroRighe As Integer
                    '(1) Loop infinito hasta fin de archivo
                    Do While reader.Peek <> -1
                        linea = reader.ReadLine()
                        ' Z grows by one element per line; ReDim Preserve keeps the lines already
                        ' stored.
                        ReDim Preserve Z(numeroRighe)
                        Z(numeroRighe) = linea
                        numeroRighe = numeroRighe + 1
                    Loop

                    reader.Close()
                    Dim conta As Integer

                    For conta = 0 To UBound(Z)
                        System.Console.WriteLine(Z(conta))
                    Next

                    ' The floor type is set first because its change handler clears the geometry
                    ' and result boxes and reloads the net and mortar lists. Values set before it
                    ' would be erased, and the net and mortar must be chosen from the list of the
                    ' loaded type. If the type is already selected, no change event fires and
                    ' nothing is cleared.
                    CB_TipoSolaio.SelectedItem = Z(0)
                    LsolTB.Text = Z(1)
                    HsolTB.Text = Z(2)
                    HsoleTB.Text = Z(3)
                    btravTB.Text = Z(4)
                    htravTB.Text = Z(5)
                    iTravTB.Text = Z(6)
                    LsolTB.Text = Z(7)
                    nTravTB.Text = Z(8)
                    cLatTB.Text = Z(9)
                    aLatTB.Text = Z(10)
                    bLatTB.Text = Z(11)
                    psLatTB.Text = Z(12)
                    psIntTB.Text = Z(13)
                    sIntTB.Text = Z(14)
                    ' Setting the net and mortar last re-reads Frd for the loaded pair; the field
                    ' writes above have already disabled the report until the check is run again.
                    ReteCB.SelectedItem = Z(15)
                    ConnCB.SelectedItem = Z(16)
                    MaltaCB.SelectedItem = Z(17)

                End If
            End If

        Catch ex As Exception
            DevComponents.DotNetBar.MessageBoxEx.ButtonsDividerVisible = False
            DevComponents.DotNetBar.MessageBoxEx.EnableGlass = False
            DevComponents.DotNetBar.MessageBoxEx.Show("Il file selezionato non è valido", "ATTENZIONE")
        End Try
    End Sub

    ''' <summary>
    ''' Loads the first example, bin\examples\Solaio1.oly, with the same 18-line layout and the same
    ''' order of assignments as ApriToolStripMenuItem_Click. The folder created above is not used by
    ''' this path.
    ''' </summary>
    Private Sub SolaioN1ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SolaioN1ToolStripMenuItem.Click
        Try

            If IO.Directory.Exists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Minoza\Oly Safe\Salvataggi") = False Then
                IO.Directory.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Minoza\Oly Safe\Salvataggi")
            End If

            Dim Z() As String = Nothing 'array per leggere i dati del file


            Dim linea As String = "" 'variabile appoggio per leggere da TXT

            Dim nomeArchivo As String = My.Application.Info.DirectoryPath & "\bin\examples\Solaio1.oly"

            Dim reader As New System.IO.StreamReader(nomeArchivo)
            Dim numeroRighe As Integer
            '(1) Loop infinito hasta fin de archivo
            Do While reader.Peek <> -1
                linea = reader.ReadLine()
                ReDim Preserve Z(numeroRighe)
                Z(numeroRighe) = linea
                numeroRighe = numeroRighe + 1
            Loop

            reader.Close()
            Dim conta As Integer

            For conta = 0 To UBound(Z)
                System.Console.WriteLine(Z(conta))
            Next

            CB_TipoSolaio.SelectedItem = Z(0)
            LsolTB.Text = Z(1)
            HsolTB.Text = Z(2)
            HsoleTB.Text = Z(3)
            btravTB.Text = Z(4)
            htravTB.Text = Z(5)
            iTravTB.Text = Z(6)
            LsolTB.Text = Z(7)
            nTravTB.Text = Z(8)
            cLatTB.Text = Z(9)
            aLatTB.Text = Z(10)
            bLatTB.Text = Z(11)
            psLatTB.Text = Z(12)
            psIntTB.Text = Z(13)
            sIntTB.Text = Z(14)
            ReteCB.SelectedItem = Z(15)
            ConnCB.SelectedItem = Z(16)
            MaltaCB.SelectedItem = Z(17)

        Catch ex As Exception
            DevComponents.DotNetBar.MessageBoxEx.ButtonsDividerVisible = False
            DevComponents.DotNetBar.MessageBoxEx.EnableGlass = False
            DevComponents.DotNetBar.MessageBoxEx.Show("Il file selezionato non è valido", "ATTENZIONE")
        End Try
    End Sub

    Private Sub RelazioneToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RelazioneToolStripMenuItem.Click
        ' Acts only while the report button is enabled, that is, after a passing check with no
        ' invalidating edit since.
        If StampaRelBT.Enabled Then
            StampaRelBT.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Clears geometry and results, relabels the beam fields, and reloads the net and mortar lists
    ''' from files specific to the floor type. Brick and plaster boxes keep their values.
    ''' </summary>
    Private Sub CB_TipoSolaio_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_TipoSolaio.SelectedIndexChanged
        'Cancella campi modificati nella geometria solaio

        LsolTB.Text = ""
        HsoleTB.Text = ""
        HsolTB.Text = ""
        btravTB.Text = ""
        htravTB.Text = ""
        iTravTB.Text = ""

        nTravTB.Text = ""
        FrdTB.Text = ""
        FsdTB.Text = ""

        If CB_TipoSolaio.SelectedItem = "Laterocemento" Then
            LsolTB.Visible = True
            LSol.Visible = True
            Label7.Visible = True
            GroupBox1.Size = New Size(275, 250)
            TxB_AltTrave.Text = "Altezza travetti (h):"
            TxB_BaseTrave.Text = "Base travetti (b):"
            TxB_IntTrave.Text = "Interasse travetti (i):"
            TxB_NTrave.Text = "Numero travetti/m: (N):"


            ' Laterocemento uses reti.oly and malte.oly, the same lists loaded at startup; Acciaio
            ' e Laterizio uses retiacc.oly and malteacc.oly.
            Dim readerR As New StreamReader(My.Application.Info.DirectoryPath & "\bin\system\reti.oly")
            Dim readerM As New StreamReader(My.Application.Info.DirectoryPath & "\bin\system\malte.oly")

            ReteCB.Items.Clear()
            MaltaCB.Items.Clear()


            While (Not readerR.EndOfStream)
                ReteCB.Items.Add(readerR.ReadLine())
            End While

            readerR.Close()

            While (Not readerM.EndOfStream)
                MaltaCB.Items.Add(readerM.ReadLine())
            End While

            readerM.Close()

            ' Selecting the first entries raises the ReteCB and MaltaCB handlers, which now find a
            ' floor type and look up Frd for this pair in the matching table.
            ReteCB.SelectedItem = ReteCB.Items(0)
            MaltaCB.SelectedItem = MaltaCB.Items(0)

        ElseIf CB_TipoSolaio.SelectedItem = "Acciaio e Laterizio" Then
            LsolTB.Visible = True
            LSol.Visible = True
            Label7.Visible = True
            GroupBox1.Size = New Size(275, 250)
            TxB_AltTrave.Text = "Altezza putrelle (h):"
            TxB_BaseTrave.Text = "Base putrelle (b):"
            TxB_IntTrave.Text = "Interasse putrelle (i):"
            TxB_NTrave.Text = "Numero putrelle/m: (N):"

            Dim readerR As New StreamReader(My.Application.Info.DirectoryPath & "\bin\system\retiacc.oly")
            Dim readerM As New StreamReader(My.Application.Info.DirectoryPath & "\bin\system\malteacc.oly")

            ReteCB.Items.Clear()
            MaltaCB.Items.Clear()


            While (Not readerR.EndOfStream)
                ReteCB.Items.Add(readerR.ReadLine())
            End While

            readerR.Close()

            While (Not readerM.EndOfStream)
                MaltaCB.Items.Add(readerM.ReadLine())
            End While

            readerM.Close()

            ReteCB.SelectedItem = ReteCB.Items(0)
            MaltaCB.SelectedItem = MaltaCB.Items(0)

        Else
            ' Without a floor type, the group shrinks back to the single row shown at load.
            LSol.Visible = False
            LsolTB.Visible = False
            Label7.Visible = False
            GroupBox1.Size = New Size(275, 70)
        End If

    End Sub

    ''' <summary>
    ''' Same as SolaioN1ToolStripMenuItem_Click, but with the second example file, Solaio2.oly.
    ''' </summary>
    Private Sub SolaioN2ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SolaioN2ToolStripMenuItem.Click
        Try

            If IO.Directory.Exists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Minoza\Oly Safe\Salvataggi") = False Then
                IO.Directory.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Minoza\Oly Safe\Salvataggi")
            End If

            Dim Z() As String = Nothing 'array per leggere i dati del file


            Dim linea As String = "" 'variabile appoggio per leggere da TXT

            Dim nomeArchivo As String = My.Application.Info.DirectoryPath & "\bin\examples\Solaio2.oly"

            Dim reader As New System.IO.StreamReader(nomeArchivo)
            Dim numeroRighe As Integer
            '(1) Loop infinito hasta fin de archivo
            Do While reader.Peek <> -1
                linea = reader.ReadLine()
                ReDim Preserve Z(numeroRighe)
                Z(numeroRighe) = linea
                numeroRighe = numeroRighe + 1
            Loop

            reader.Close()
            Dim conta As Integer

            For conta = 0 To UBound(Z)
                System.Console.WriteLine(Z(conta))
            Next

            CB_TipoSolaio.SelectedItem = Z(0)
            LsolTB.Text = Z(1)
            HsolTB.Text = Z(2)
            HsoleTB.Text = Z(3)
            btravTB.Text = Z(4)
            htravTB.Text = Z(5)
            iTravTB.Text = Z(6)
            LsolTB.Text = Z(7)
            nTravTB.Text = Z(8)
            cLatTB.Text = Z(9)
            aLatTB.Text = Z(10)
            bLatTB.Text = Z(11)
            psLatTB.Text = Z(12)
            psIntTB.Text = Z(13)
            sIntTB.Text = Z(14)
            ReteCB.SelectedItem = Z(15)
            ConnCB.SelectedItem = Z(16)
            MaltaCB.SelectedItem = Z(17)

        Catch ex As Exception
            DevComponents.DotNetBar.MessageBoxEx.ButtonsDividerVisible = False
            DevComponents.DotNetBar.MessageBoxEx.EnableGlass = False
            DevComponents.DotNetBar.MessageBoxEx.Show("Il file selezionato non è valido", "ATTENZIONE")
        End Try
    End Sub
End Class
