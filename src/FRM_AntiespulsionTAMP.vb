' Checks an infill panel against two seismic out-of-plane mechanisms, simple overturning and
' horizontal bending, using eleven numeric boxes and a construction-type list, and can write
' inputs and results to a new Word document. BT_Verifica_Click parses the inputs and derives the
' panel's mass, stiffness and own period. It then picks a spectral acceleration Sa, turns it into
' a horizontal force, and compares driving with resisting moments for both mechanisms. The four
' moments go into GlobalVariables and the outcomes into the result labels, which
' BT_Relazione_Click later reads back. Any edit to an input or to the construction type hides the
' result labels, and CalcoloPeriodo refills T1 from H when the automatic period is on. The same
' twelve values, in one fixed line order, are saved to and loaded from plain text files.
Imports DevComponents.DotNetBar
Imports Word = Microsoft.Office.Interop.Word
Imports System.ComponentModel

Partial Public Class FRM_AntiespulsionTAMP

    ''' <summary>
    ''' BT_Relazione's Click is wired here with AddHandler rather than with Handles, so adding a
    ''' Handles clause to BT_Relazione_Click as well would make each click build two reports.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        AddHandler BT_Relazione.Click, AddressOf BT_Relazione_Click
    End Sub

    'FORM LOAD
    Private Sub FRM_AntiespulsionTAMP_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'Riempie il combobox con gli elementi e seleziona il telaio in calcestruzzo armato
        CB_TipCostr.Items.Add("Telaio in acciaio")
        ' These item strings must match the literals compared in CalcoloPeriodo and the text
        ' stored in saved files, since both select the construction type by its text.
        CB_TipCostr.Items.Add("Telaio in calcestruzzo armato")
        CB_TipCostr.Items.Add("Altra tipologia")
        ' Selecting index 1 fires CB_TipCostr_SelectedIndexChanged, which calls CalcoloPeriodo;
        ' TB_H is still empty at this point, so the conversion there throws and is swallowed, and
        ' T1 is not filled at load.
        CB_TipCostr.SelectedItem = CB_TipCostr.Items(1)

    End Sub

    'FUNZIONE PRIMARIA PER LA VERIFICA DEL MECCANISMO A RIBALTAMENTO E FLESSIONE FUORI PIANO
    Private Sub BT_Verifica_Click(sender As Object, e As EventArgs) Handles BT_Verifica.Click

        'DETERMINAZIONE DI ALCUNI PARAMETRI FONDAMENTALI PER LA VERIFICA DI ENTRAMBI I MECCANISMI
        Dim alltxbx(10) As DevComponents.DotNetBar.Controls.TextBoxX
        ' All eleven boxes must be non-empty before any calculation runs; CB_TipCostr is not part
        ' of this check.
        alltxbx(0) = TB_ag
        alltxbx(1) = TB_Ss
        alltxbx(2) = TB_H
        alltxbx(3) = TB_T1
        alltxbx(4) = TB_hpann
        alltxbx(5) = TB_l
        alltxbx(6) = TB_t
        alltxbx(7) = TB_ps
        alltxbx(8) = TB_z
        alltxbx(9) = TB_fd
        alltxbx(10) = TB_Em

        'Controllo input vuoti
        Dim controllo As Integer
        ' controllo gains 1 for each filled box and loses 1 for each empty one, so it reaches 11
        ' only when every box is filled: one empty box leaves 10 − 1 = 9.
        For i = 0 To UBound(alltxbx)
            alltxbx(i).Focus()
            If String.IsNullOrEmpty(alltxbx(i).Text) = True Then
                controllo = controllo - 1
            Else
                controllo = controllo + 1
            End If
        Next

        If controllo = UBound(alltxbx) + 1 Then
            'Caratteristiche geometriche tamponatura
            Dim l, t, ps, hpann As Double
            l = Convert.ToDouble(TB_l.Text)
            t = Convert.ToDouble(TB_t.Text)
            ps = Convert.ToDouble(TB_ps.Text)
            hpann = Convert.ToDouble(TB_hpann.Text)
            ' Em is typed in MPa (N/mm²). Multiplying by 1000² = 10⁶ gives N/m², which matches the
            ' metre lengths used for J and hpann in K.
            Dim Em As Double = Convert.ToDouble(TB_Em.Text) * 1000 ^ 2

            'Caratteristiche della struttura
            Dim periodo As Double = Convert.ToDouble(TB_T1.Text)
            Dim H As Double
            H = Convert.ToDouble(TB_H.Text)

            'Massa partecipante
            Dim M As Double
            ' l·t·hpann·ps is the panel weight in kN (ps in kN/m³); dividing by 9.81 and
            ' multiplying by 1000 gives mass in kg. Example: l = 4, t = 0.2, hpann = 3 and ps = 18
            ' give 43.2 kN and M ≈ 4403.7 kg.
            M = (l * t * hpann * ps / 9.81) * 1000
            Console.WriteLine("M: " & M)

            'Determinazione dei parametri a, b e a' in funzione del periodo fondamentale
            Dim a, b, ap As Double
            ' Three period bands set a, b and ap, and the ElseIf chain covers every finite period.
            ' Example: T1 = 0.4 falls in the first band, giving a·T1 = 0.32 and b·T1 = 0.56, the
            ' limits Ta is tested against further down.
            If periodo < 0.5 Then
                a = 0.8
                b = 1.4
                ap = 5
            ElseIf periodo >= 0.5 And periodo < 1 Then
                a = 0.3
                b = 1.2
                ap = 4
            ElseIf periodo >= 1 Then
                a = 0.3
                b = 1.0
                ap = 2.5
            End If
            Console.WriteLine("a: " & a)
            Console.WriteLine("b: " & b)
            Console.WriteLine("ap: " & ap)

            Dim ag, S, z As Double
            ag = Convert.ToDouble(TB_ag.Text)
            S = Convert.ToDouble(TB_Ss.Text)
            z = Convert.ToDouble(TB_z.Text)

            Console.WriteLine("z: " & z)
            Console.WriteLine("H: " & H)

            Dim J As Double
            ' Second moment of area of the l-wide, t-thick section: l = 4 and t = 0.2 give
            ' 4·0.008/12 ≈ 0.002667 m⁴.
            J = l * t ^ 3 / 12

            Dim K As Double
            ' K = 8·Em·J/hpann³ in N/m. With Em = 1500 MPa (1.5·10⁹ N/m²), J as above and hpann =
            ' 3, K ≈ 1.185·10⁶ N/m.
            K = 8 * Em * J / hpann ^ 3

            'Calcolo del periodo fondamentale di vibrazione della tamponatura
            Dim Ta As Double
            ' Ta = 2π√(M/K) in seconds, since kg divided by N/m is s². With the numbers above, Ta
            ' ≈ 2π·√(4403.7/1.185·10⁶) ≈ 0.383 s.
            Ta = 2.0 * Math.PI * Math.Sqrt(M / K)
            Console.WriteLine("J: " & J)
            Console.WriteLine("K: " & K)
            Console.WriteLine("Ta: " & Ta)

            'Determinazione del parametro Sa
            Dim Sa As Double
            ' Sa peaks at ap·ag·S·(1+z/H) for a·T1 ≤ Ta < b·T1. Below that range, the factor
            ' ap/(1+(ap−1)(1−Ta/(a·T1))²) rises from 1 at Ta = 0 to ap at Ta = a·T1; above it, the
            ' same form with b·T1 falls from ap as Ta grows. Both outer branches are floored at
            ' ag·S, which carries no height factor. H must be non-zero, or z/H becomes infinite or
            ' NaN.
            If Ta < (a * periodo) Then
                Sa = Math.Max(ap / (1 + (ap - 1) * (1 - (Ta / (a * periodo))) ^ 2) * (1 + z / H) * ag * S, ag * S)
                Console.WriteLine(ap / (1 + (ap - 1) * (1 - (Ta / (a * periodo))) ^ 2))
                Console.WriteLine(1 + z / H)
                Console.WriteLine(ag * S)
            ElseIf Ta >= (a * periodo) And Ta < (b * periodo) Then
                ' Example: Ta = 0.383 lies between 0.32 and 0.56, so with ag = 0.2, S = 1.2, z =
                ' 6, H = 12 and ap = 5, Sa = 0.24·1.5·5 = 1.8.
                Sa = ag * S * (1 + z / H) * ap
            ElseIf Ta >= (b * periodo) Then
                Sa = Math.Max(ag * S * (1 + z / H) * (ap / (1 + (ap - 1) * (1 - (Ta / (b * periodo))) ^ 2)), ag * S)
            End If
            Console.WriteLine("Sa: " & Sa)


            '-------------------------------------------------------------
            'CALCOLO DELLA FORZA SISMICA ORIZZONTALE

            'Determinazione delle forze e momenti risultanti a seguito di un evento sismico
            Dim Peso, den As Double
            Dim Fa, Msd, Mrd As Double

            ' Peso turns the mass back into kN, so it equals l·t·hpann·ps (43.2 in the example).
            ' den = 2 halves the force: Fa = 1.8·43.2/2 = 38.88.
            Peso = M * 9.81 / 1000
            den = 2
            Fa = Sa * Peso / den
            Console.WriteLine("Fa: " & Fa)

            ' Determinazione del momento ribaltante
            Msd = Fa * (hpann / 2)
            Console.WriteLine("Ms: " & Msd)

            ' Determinazione del momento stabilizzante
            Mrd = Peso * (t / 2)
            Console.WriteLine("Mr: " & Mrd)

            ' Fa acts at mid-height, giving Msd = 38.88·1.5 = 58.32 kN·m, while the weight acts at
            ' half the thickness, giving Mrd = 43.2·0.1 = 4.32 kN·m, so the example fails the
            ' overturning check. Both moments are stored for BT_Relazione_Click.
            GlobalVariables.Ms_global = Msd
            GlobalVariables.Mr_global = Mrd

            'VERIFICA DEL MECCANISMO A RIBALTAMENTO SEMPLICE
            If (Mrd >= Msd) Then
                ' The two outcome texts differ in length, and each has its own label position.
                ' LBL_InterventoRib is shown only on failure, and the report adds its text only
                ' while it is visible.
                LBL_EsitoRib.Visible = True
                LBL_EsitoRib.Text = "VERIFICA SODDISFATTA"
                LBL_EsitoRib.Location = New Point(33, 23)
                LBL_EsitoRib.ForeColor = Color.Green

                LBL_InterventoRib.Visible = False
            Else
                LBL_EsitoRib.Visible = True
                LBL_EsitoRib.Text = "VERIFICA NON SODDISFATTA"
                LBL_EsitoRib.Location = New Point(18, 10)
                LBL_EsitoRib.ForeColor = Color.Red

                LBL_InterventoRib.Visible = True
            End If

            'VERIFICA DEL MECCANISMO A FLESSIONE ORIZZONTALE
            Dim fd As Double = Convert.ToDouble(TB_fd.Text)

            'Momento sollecitante per flessione orizzontale
            Dim MsdFless As Double = Fa * hpann / 4
            ' The bending moment is Fa·hpann/4 (38.88·3/4 = 29.16 in the example). The section
            ' formulas below work in millimetres, so t = 0.2 becomes tmm = 200.
            Dim tmm As Double = t * 1000

            'Sforzo normale agente
            Dim Nsd As Double = Peso / 2
            Console.WriteLine("Nsd: " & Nsd)

            ' qd is the typed strength fd, and ec = 0.0035 is the masonry strain limit used in
            ' Region 1 and in choosing between the two regions below.
            Dim qd As Double = fd
            Dim ec As Double = 0.0035
            ' ac and ab serve the unreinforced section and both regions of the reinforced one. The
            ' 3.4 and 1.7 in yn1 are 4·ac and 2·ac written out.
            Dim ac As Double = 0.85
            Dim ab As Double = 0.7
            ' For the unreinforced section, yn0 is the depth at which the block ac·qd·ab·yn0
            ' carries Nsd alone. M0d takes Nsd about mid-thickness with the arm tmm/2 − ab·yn0/2,
            ' and the division by 1000 turns that millimetre arm into metres.
            Dim yn0, M0d As Double

            'RESISTENZA SENZA RINFORZO

            'Calcolo dell'altezza della zona compressa
            yn0 = Nsd / (ac * qd * ab)

            'Calcolo del momento resistente a rottura
            M0d = Nsd * (tmm / 2 - ab * (yn0 / 2)) / 1000

            'RESISTENZA CON RINFORZO
            Dim Af As Double = 0.0597
            Dim Ef As Double = 61680
            Dim ffk As Double = 1102.1
            Dim nf As Double = 1
            Dim Aft As Double = nf * Af
            ' Derived strain limits: ffd = 0.7·1102.1 = 771.47, epsfk = 771.47/61680 ≈ 0.012508,
            ' epsf1 ≈ 0.018761, and epsfd = 0.85·epsf1/1.5 ≈ 0.010631. epsfd is the value the
            ' fibre strain is fixed at in Region 2 and compared with in Region 1.
            Dim ffd As Double = ffk * 0.7
            Dim epsfk As Double = ffd / Ef
            Nsd = Peso / 2
            Dim gammaf As Double = 1.5
            Dim epsf1 As Double = 1.5 * epsfk
            Dim epsfd As Double = 0.85 * epsf1 / gammaf

            'Regione 1
            Dim yn1 As Double = (-(Ef * ec * Aft - Nsd) + Math.Sqrt((Ef * ec * Aft - Nsd) ^ 2 + 3.4 * qd * ab * Ef * ec * Aft * tmm)) / (1.7 * qd * ab)
            ' yn1 is the positive root of ac·qd·ab·yn² + (Ef·ec·Aft − Nsd)·yn − Ef·ec·Aft·tmm = 0.
            ' This is the depth at which Fc1 = Ff1 + Nsd, with the masonry at ec and the strain
            ' linear across tmm.
            Dim Fc1 As Double = ac * qd * ab * yn1
            Dim Ff1 As Double = Ef * (ec / yn1) * (tmm - yn1) * Aft
            ' Mu1 sums both forces about mid-thickness in metres: Fc1 with the arm tmm/2 −
            ' ab·yn1/2, and Ff1 at the face with the arm tmm/2. Mrd1 is then taken halfway between
            ' M0d and Mu1.
            Dim Mu1 As Double = Fc1 * (tmm / 1000 / 2 - ab * (yn1 / 1000) / 2) + Ff1 * (tmm / 1000 / 2)
            Dim Mrd1 As Double = M0d + 0.5 * (Mu1 - M0d)

            'Regione 2
            Dim yn2 As Double = (Aft * Ef * epsfd + Nsd) / (ac * qd * ab)
            ' Here the fibre force is fixed at Aft·Ef·epsfd, and yn2 is the depth whose block
            ' balances that force plus Nsd, so Fc2 = Ff2 + Nsd directly. Mu2 and Mrd2 follow the
            ' Region 1 pattern.
            Dim Fc2 As Double = ac * qd * ab * yn2
            Dim Ff2 As Double = Aft * Ef * epsfd
            Dim Mu2 As Double = Fc2 * (tmm / 1000 / 2 - ab * (yn2 / 1000) / 2) + Ff2 * (tmm / 1000 / 2)
            Dim Mrd2 As Double = M0d + 0.5 * (Mu2 - M0d)

            ' Both values come from a straight strain line across tmm: scaling ec at depth yn1 out
            ' to the far face gives epsR1, and scaling epsfd at the far face back to depth yn2
            ' gives epsR2.
            Dim epsR1 As Double = ec * ((tmm - yn1) / yn1)
            Dim epsR2 As Double = epsfd * (yn2 / (tmm - yn2))

            Dim yn, Fm, MrdFless As Double
            ' epsR2 is the masonry strain when the fibre reaches epsfd, epsR1 the fibre strain when
            ' the masonry reaches ec. Region 2 is tested first and wins whenever epsR2 < ec. Region
            ' 1 applies only otherwise. If neither test holds, MrdFless, Fm and yn stay 0, and the
            ' flexural check fails for any positive MsdFless.
            If epsR2 < ec Then
                MrdFless = Mrd2
                Fm = Fc2
                yn = yn2
                Console.WriteLine("ROTTURA REGIONE 2 - SOMMITA'")
            ElseIf epsR1 < epsfd Then
                MrdFless = Mrd1
                Fm = Fc1
                yn = yn1
                Console.WriteLine("ROTTURA REGIONE 1 - SOMMITA'")
            End If

            'Salvo il valore dei momenti in variabile globale
            GlobalVariables.Msd_global = MsdFless
            ' These two moments are what the report prints for the bending check; the forces and
            ' depths are only logged.
            GlobalVariables.Mrd_global = MrdFless

            Console.WriteLine("VERIFICA SEZIONE NON RINFORZATA")
            Console.WriteLine("----- TOP ----")
            Console.WriteLine("yn0: " & yn0)
            Console.WriteLine("M0d: " & M0d)

            Console.WriteLine("VERIFICA SEZIONE RINFORZATA")
            Console.WriteLine("----- TOP ----")
            Console.WriteLine("yn: " & yn)
            Console.WriteLine("Fm: " & Fm)
            Console.WriteLine("Mrd: " & MrdFless)

            'VERIFICA DEL MECCANISMO A FLESSIONE ORIZZONTALE RINFORZATO
            If MsdFless <= MrdFless Then
                ' The bending outcome is judged against the reinforced resistance MrdFless, while
                ' M0d is only logged. LBL_InterventoFless follows the same show-on-failure rule as
                ' the overturning label.
                LBL_EsitoFless.Visible = True
                LBL_EsitoFless.Text = "VERIFICA SODDISFATTA"
                LBL_EsitoFless.Location = New Point(33, 23)
                LBL_EsitoFless.ForeColor = Color.Green

                LBL_InterventoFless.Visible = False

            Else
                LBL_EsitoFless.Visible = True
                LBL_EsitoFless.Text = "VERIFICA NON SODDISFATTA"
                LBL_EsitoFless.Location = New Point(18, 10)
                LBL_EsitoFless.ForeColor = Color.Red

                LBL_InterventoFless.Visible = True
            End If
            ' The report button is enabled here, after a complete check, because the report reads
            ' the globals and label texts set above. Input edits later hide the labels but leave
            ' this button, the label texts and the globals unchanged.
            BT_Relazione.Enabled = True
        Else
            ' EnableGlass and ButtonsDividerVisible are static settings of the DotNetBar message
            ' box, and this form sets them before each Show.
            MessageBoxEx.EnableGlass = False
            MessageBoxEx.ButtonsDividerVisible = False
            MessageBoxEx.Show("Compilare i campi vuoti.", "ATTENZIONE")

            ' Focus lands on the first empty box in array order: ag, Ss, H, T1, hpann, l, t, ps,
            ' z, fd, Em.
            For i As Integer = 0 To UBound(alltxbx)
                If String.IsNullOrEmpty(alltxbx(i).Text) = True Then
                    alltxbx(i).Focus()
                    Exit For
                End If
            Next

        End If

    End Sub

    'GENERAZIONE DELLA RELAZIONE DI CALCOLO IN WORD
    Private Sub BT_Relazione_Click(sender As Object, e As EventArgs)
        Try
            BarraCaricamentoRelazione.Show()
            AvanzaBarra(10)

            ' CreateObject starts Word through COM, so the report needs Word installed. If this or
            ' any later step throws, the catch closes the progress form and shows a message
            ' instead.
            Dim oWord As Word.Application = CreateObject("Word.Application")
            Dim oDoc As Word.Document = oWord.Documents.Add
            AggiungiParagrafo(oDoc, "RELAZIONE DI CALCOLO - VERIFICA ANTIESPULSIONE TAMPONATURA")
            AvanzaBarra(30)

            AggiungiParagrafo(oDoc, "Dati di input")
            ' Each row holds a label, the box text exactly as typed (with its comma), and a unit.
            ' The construction type row uses CB_TipCostr.Text.
            AggiungiTabella(oDoc, {
                {"Accelerazione massima su suolo rigido (ag)", TB_ag.Text, "g"},
                {"Coeff. amplificazione stratigrafica (S)", TB_Ss.Text, ""},
                {"Tipologia della costruzione", CB_TipCostr.Text, ""},
                {"Altezza della costruzione (H)", TB_H.Text, "m"},
                {"Periodo della costruzione (T1)", TB_T1.Text, "sec"},
                {"Altezza pannello (h)", TB_hpann.Text, "m"},
                {"Larghezza pannello (l)", TB_l.Text, "m"},
                {"Spessore pannello (t)", TB_t.Text, "m"},
                {"Distanza dal piano di fondazione (z)", TB_z.Text, "m"},
                {"Peso specifico", TB_ps.Text, "kN/m³"},
                {"Resistenza a compressione (fd)", TB_fd.Text, "MPa"},
                {"Modulo elastico della muratura (Em)", TB_Em.Text, "MPa"}})
            AvanzaBarra(60)

            AggiungiParagrafo(oDoc, "Verifica a ribaltamento semplice")
            ' The moments come from GlobalVariables, so they are those of the last
            ' BT_Verifica_Click run, formatted with N2 to two decimals in the current culture.
            AggiungiTabella(oDoc, {
                {"Momento ribaltante (Msd)", GlobalVariables.Ms_global.ToString("N2"), "kN·m"},
                {"Momento stabilizzante (Mrd)", GlobalVariables.Mr_global.ToString("N2"), "kN·m"}})
            AggiungiParagrafo(oDoc, "Esito: " & LBL_EsitoRib.Text)
            ' The intervention text is added only while its label is visible, that is, when the
            ' last check failed and no input edit has hidden it since.
            If LBL_InterventoRib.Visible Then AggiungiParagrafo(oDoc, LBL_InterventoRib.Text)
            AvanzaBarra(80)

            AggiungiParagrafo(oDoc, "Verifica a flessione orizzontale")
            AggiungiTabella(oDoc, {
                {"Momento sollecitante (Msd)", GlobalVariables.Msd_global.ToString("N2"), "kN·m"},
                {"Momento resistente (Mrd)", GlobalVariables.Mrd_global.ToString("N2"), "kN·m"}})
            AggiungiParagrafo(oDoc, "Esito: " & LBL_EsitoFless.Text)
            If LBL_InterventoFless.Visible Then AggiungiParagrafo(oDoc, LBL_InterventoFless.Text)
            AvanzaBarra(100)

            BarraCaricamentoRelazione.Close()
            ' Word is made visible only after the whole document is built, and the progress form
            ' is closed first.
            oWord.Visible = True
        Catch ex As Exception
            BarraCaricamentoRelazione.Close()
            MessageBoxEx.EnableGlass = False
            MessageBoxEx.ButtonsDividerVisible = False
            MessageBoxEx.Show("Impossibile generare la relazione.", "ATTENZIONE")
        End Try
    End Sub

    'FUNZIONE PER IL CALCOLO DEL PERIODO
    Private Sub CalcoloPeriodo()
        Dim T1, altezza As Double
        Dim Ct As Double
        Try
            altezza = Convert.ToDouble(TB_H.Text)

            ' SelectedItem is an Object compared with a string literal, so the text must match the
            ' Load items exactly. If nothing matches, Ct stays 0 and an automatic T1 becomes 0.
            If CB_TipCostr.SelectedItem = "Telaio in acciaio" Then
                Ct = 0.085
            ElseIf CB_TipCostr.SelectedItem = "Telaio in calcestruzzo armato" Then
                Ct = 0.075
            ElseIf CB_TipCostr.SelectedItem = "Altra tipologia" Then
                Ct = 0.05
            End If

            ' With Auto off, a hand-typed period is left as it is. An empty H throws earlier, and
            ' the catch leaves TB_T1 as it was.
            If CB_AutoT1.Checked = True Then
                ' T1 = Ct·H^0.75. Example: a concrete frame with H = 12 gives 0.075·6.447 ≈ 0.48.
                ' Writing TB_T1 also fires its TextChanged handler, which hides the results.
                T1 = Ct * (altezza ^ (3 / 4))
                TB_T1.Text = T1.ToString("N2")
            End If

        Catch ex As Exception

        End Try
    End Sub

    'CHECK PER IL CALCOLO DEL PERIODO
    Private Sub CB_AutoT1_CheckedChanged(sender As Object, e As EventArgs) Handles CB_AutoT1.CheckedChanged
        Try
            ' Turning auto on disables TB_T1 and fills it from H. Turning it off re-enables and
            ' empties the box, so a period must be typed before the next check passes the
            ' empty-box test.
            If CB_AutoT1.Checked = True Then

                'Disabilito e calcolo
                TB_T1.Enabled = False
                CalcoloPeriodo()
            Else

                'Riabilito e pulisco
                TB_T1.Enabled = True
                TB_T1.Text = ""

            End If
        Catch ex As Exception

        End Try
    End Sub

    'LISTENER CAMBIAMENTO PER LA CB
    Private Sub CB_TipCostr_SelectedIndexChanged(sender As Object, e As EventArgs) _
         Handles CB_TipCostr.SelectedIndexChanged

        ' A new construction type changes Ct, so T1 is recomputed before the results are hidden.
        CalcoloPeriodo()
        Try
            LBL_EsitoFless.Visible = False
            LBL_EsitoRib.Visible = False
            LBL_InterventoFless.Visible = False
            LBL_InterventoRib.Visible = False

        Catch ex As Exception

        End Try
    End Sub

    '-------------------------------------------------
    'RESET DEI RESULT OBJECT
    Private Sub TB_H_TextChanged(sender As Object, e As EventArgs) Handles TB_H.TextChanged

        ' H feeds both T1 and the z/H factor, so this handler also recomputes T1; the other boxes
        ' only hide the results.
        CalcoloPeriodo()

        Try
            LBL_EsitoFless.Visible = False
            LBL_EsitoRib.Visible = False
            LBL_InterventoFless.Visible = False
            LBL_InterventoRib.Visible = False

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Every input box has a handler like this one, so after any edit the outcome stays hidden
    ''' until the next check.
    ''' </summary>
    Private Sub TB_ag_TextChanged(sender As Object, e As EventArgs) Handles TB_ag.TextChanged
        Try
            LBL_EsitoFless.Visible = False
            LBL_EsitoRib.Visible = False
            LBL_InterventoFless.Visible = False
            LBL_InterventoRib.Visible = False
        Catch ex As Exception

        End Try
    End Sub
    Private Sub TB_Ss_TextChanged(sender As Object, e As EventArgs) Handles TB_Ss.TextChanged
        Try
            LBL_EsitoFless.Visible = False
            LBL_EsitoRib.Visible = False
            LBL_InterventoFless.Visible = False
            LBL_InterventoRib.Visible = False
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' TB_T1 also changes through CalcoloPeriodo, the Auto checkbox and file loads, not just
    ''' typing, and each of these changes hides the results.
    ''' </summary>
    Private Sub TB_T1_TextChanged(sender As Object, e As EventArgs) Handles TB_T1.TextChanged
        Try
            LBL_EsitoFless.Visible = False
            LBL_EsitoRib.Visible = False
            LBL_InterventoFless.Visible = False
            LBL_InterventoRib.Visible = False
        Catch ex As Exception

        End Try


    End Sub
    Private Sub TB_hpann_TextChanged(sender As Object, e As EventArgs) Handles TB_hpann.TextChanged
        Try
            LBL_EsitoFless.Visible = False
            LBL_EsitoRib.Visible = False
            LBL_InterventoFless.Visible = False
            LBL_InterventoRib.Visible = False
        Catch ex As Exception

        End Try
    End Sub
    Private Sub TB_l_TextChanged(sender As Object, e As EventArgs) Handles TB_l.TextChanged
        Try
            LBL_EsitoFless.Visible = False
            LBL_EsitoRib.Visible = False
            LBL_InterventoFless.Visible = False
            LBL_InterventoRib.Visible = False
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' t enters J as t³ and also enters Mrd and tmm, so a thickness edit affects both checks.
    ''' </summary>
    Private Sub TB_t_TextChanged(sender As Object, e As EventArgs) Handles TB_t.TextChanged
        Try
            LBL_EsitoFless.Visible = False
            LBL_EsitoRib.Visible = False
            LBL_InterventoFless.Visible = False
            LBL_InterventoRib.Visible = False
        Catch ex As Exception

        End Try
    End Sub
    Private Sub TB_z_TextChanged(sender As Object, e As EventArgs) Handles TB_z.TextChanged
        Try
            LBL_EsitoFless.Visible = False
            LBL_EsitoRib.Visible = False
            LBL_InterventoFless.Visible = False
            LBL_InterventoRib.Visible = False
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' ps scales both mass and weight, and through them Fa, Mrd and the axial force Nsd.
    ''' </summary>
    Private Sub TB_ps_TextChanged(sender As Object, e As EventArgs) Handles TB_ps.TextChanged
        Try
            LBL_EsitoFless.Visible = False
            LBL_EsitoRib.Visible = False
            LBL_InterventoFless.Visible = False
            LBL_InterventoRib.Visible = False
        Catch ex As Exception

        End Try
    End Sub
    Private Sub TB_fd_TextChanged(sender As Object, e As EventArgs) Handles TB_fd.TextChanged
        Try
            LBL_EsitoFless.Visible = False
            LBL_EsitoRib.Visible = False
            LBL_InterventoFless.Visible = False
            LBL_InterventoRib.Visible = False
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Em is used only in K, so it reaches the results through Ta and Sa alone.
    ''' </summary>
    Private Sub TB_Em_TextChanged(sender As Object, e As EventArgs) Handles TB_Em.TextChanged
        Try
            LBL_EsitoFless.Visible = False
            LBL_EsitoRib.Visible = False
            LBL_InterventoFless.Visible = False
            LBL_InterventoRib.Visible = False
        Catch ex As Exception
        End Try
    End Sub
    '-------------------------------------------------------

    'FUNZIONI PER GESTIONE DEL FORMATO NEI COMPONENTI
    Private Sub TB_ag_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_ag.KeyPress
        ' The allowed keys are the digits 0–9, backspace (8), code 24, '.' and ','. Everything
        ' else, including '-', space and letters, is rewritten to Chr(0). A '.' becomes ',', so
        ' typing 3 . 5 yields "3,5".
        Try
            Dim keyAscii As Short = Asc(e.KeyChar)
            If keyAscii < 48 And keyAscii <> 24 And keyAscii <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then
                keyAscii = 0
            ElseIf keyAscii > 57 Then
                keyAscii = 0
            End If
            If e.KeyChar = "." Then
                keyAscii = 44
            End If
            ' A comma is refused as the first character, and also when the text already holds a
            ' comma beyond index 0, so "3,5" cannot gain a second one.
            If TB_ag.TextLength = 0 And keyAscii = 44 Then keyAscii = 0
            If keyAscii = 44 And TB_ag.Text.IndexOf(",") > 0 Then keyAscii = 0
            e.KeyChar = Chr(keyAscii)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' This is the same filter as TB_ag_KeyPress; each of the eleven copies differs only in the box
    ''' it reads.
    ''' </summary>
    Private Sub TB_Ss_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_Ss.KeyPress
        Try
            Dim keyAscii As Short = Asc(e.KeyChar)
            If keyAscii < 48 And keyAscii <> 24 And keyAscii <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then
                keyAscii = 0
            ElseIf keyAscii > 57 Then
                keyAscii = 0
            End If
            If e.KeyChar = "." Then
                keyAscii = 44
            End If
            If TB_Ss.TextLength = 0 And keyAscii = 44 Then keyAscii = 0
            If keyAscii = 44 And TB_Ss.Text.IndexOf(",") > 0 Then keyAscii = 0
            e.KeyChar = Chr(keyAscii)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TB_H_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_H.KeyPress
        Try
            Dim keyAscii As Short = Asc(e.KeyChar)
            If keyAscii < 48 And keyAscii <> 24 And keyAscii <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then
                keyAscii = 0
            ElseIf keyAscii > 57 Then
                keyAscii = 0
            End If
            If e.KeyChar = "." Then
                keyAscii = 44
            End If
            If TB_H.TextLength = 0 And keyAscii = 44 Then keyAscii = 0
            If keyAscii = 44 And TB_H.Text.IndexOf(",") > 0 Then keyAscii = 0
            e.KeyChar = Chr(keyAscii)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' While the automatic period is on, TB_T1 is disabled, so this filter only matters for a typed
    ''' period.
    ''' </summary>
    Private Sub TB_T1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_T1.KeyPress
        Try
            Dim keyAscii As Short = Asc(e.KeyChar)
            If keyAscii < 48 And keyAscii <> 24 And keyAscii <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then
                keyAscii = 0
            ElseIf keyAscii > 57 Then
                keyAscii = 0
            End If
            If e.KeyChar = "." Then
                keyAscii = 44
            End If
            If TB_T1.TextLength = 0 And keyAscii = 44 Then keyAscii = 0
            If keyAscii = 44 And TB_T1.Text.IndexOf(",") > 0 Then keyAscii = 0
            e.KeyChar = Chr(keyAscii)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TB_hpann_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_hpann.KeyPress
        Try
            Dim keyAscii As Short = Asc(e.KeyChar)
            If keyAscii < 48 And keyAscii <> 24 And keyAscii <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then
                keyAscii = 0
            ElseIf keyAscii > 57 Then
                keyAscii = 0
            End If
            If e.KeyChar = "." Then
                keyAscii = 44
            End If
            If TB_hpann.TextLength = 0 And keyAscii = 44 Then keyAscii = 0
            If keyAscii = 44 And TB_hpann.Text.IndexOf(",") > 0 Then keyAscii = 0
            e.KeyChar = Chr(keyAscii)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TB_l_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_l.KeyPress
        Try
            Dim keyAscii As Short = Asc(e.KeyChar)
            If keyAscii < 48 And keyAscii <> 24 And keyAscii <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then
                keyAscii = 0
            ElseIf keyAscii > 57 Then
                keyAscii = 0
            End If
            If e.KeyChar = "." Then
                keyAscii = 44
            End If
            If TB_l.TextLength = 0 And keyAscii = 44 Then keyAscii = 0
            If keyAscii = 44 And TB_l.Text.IndexOf(",") > 0 Then keyAscii = 0
            e.KeyChar = Chr(keyAscii)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TB_t_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_t.KeyPress
        Try
            Dim keyAscii As Short = Asc(e.KeyChar)
            If keyAscii < 48 And keyAscii <> 24 And keyAscii <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then
                keyAscii = 0
            ElseIf keyAscii > 57 Then
                keyAscii = 0
            End If
            If e.KeyChar = "." Then
                keyAscii = 44
            End If
            If TB_t.TextLength = 0 And keyAscii = 44 Then keyAscii = 0
            If keyAscii = 44 And TB_t.Text.IndexOf(",") > 0 Then keyAscii = 0
            e.KeyChar = Chr(keyAscii)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TB_z_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_z.KeyPress
        Try
            Dim keyAscii As Short = Asc(e.KeyChar)
            If keyAscii < 48 And keyAscii <> 24 And keyAscii <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then
                keyAscii = 0
            ElseIf keyAscii > 57 Then
                keyAscii = 0
            End If
            If e.KeyChar = "." Then
                keyAscii = 44
            End If
            If TB_z.TextLength = 0 And keyAscii = 44 Then keyAscii = 0
            If keyAscii = 44 And TB_z.Text.IndexOf(",") > 0 Then keyAscii = 0
            e.KeyChar = Chr(keyAscii)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TB_ps_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_ps.KeyPress
        Try
            Dim keyAscii As Short = Asc(e.KeyChar)
            If keyAscii < 48 And keyAscii <> 24 And keyAscii <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then
                keyAscii = 0
            ElseIf keyAscii > 57 Then
                keyAscii = 0
            End If
            If e.KeyChar = "." Then
                keyAscii = 44
            End If
            If TB_ps.TextLength = 0 And keyAscii = 44 Then keyAscii = 0
            If keyAscii = 44 And TB_ps.Text.IndexOf(",") > 0 Then keyAscii = 0
            e.KeyChar = Chr(keyAscii)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TB_fd_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_fd.KeyPress
        Try
            Dim keyAscii As Short = Asc(e.KeyChar)
            If keyAscii < 48 And keyAscii <> 24 And keyAscii <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then
                keyAscii = 0
            ElseIf keyAscii > 57 Then
                keyAscii = 0
            End If
            If e.KeyChar = "." Then
                keyAscii = 44
            End If
            If TB_fd.TextLength = 0 And keyAscii = 44 Then keyAscii = 0
            If keyAscii = 44 And TB_fd.Text.IndexOf(",") > 0 Then keyAscii = 0
            e.KeyChar = Chr(keyAscii)
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Em is typed in MPa; BT_Verifica_Click scales it by 1000² before use.
    ''' </summary>
    Private Sub TB_Em_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_Em.KeyPress
        Try
            Dim keyAscii As Short = Asc(e.KeyChar)
            If keyAscii < 48 And keyAscii <> 24 And keyAscii <> 8 And e.KeyChar <> "." And e.KeyChar <> "," Then
                keyAscii = 0
            ElseIf keyAscii > 57 Then
                keyAscii = 0
            End If
            If e.KeyChar = "." Then
                keyAscii = 44
            End If
            If TB_Em.TextLength = 0 And keyAscii = 44 Then keyAscii = 0
            If keyAscii = 44 And TB_Em.Text.IndexOf(",") > 0 Then keyAscii = 0
            e.KeyChar = Chr(keyAscii)
        Catch ex As Exception
        End Try
    End Sub
    '------------------------

    'GESTIONE ELEMENTI DA MENU'
    Private Sub TerminiDiServizioToolStripMenuItem_Click(sender As Object, e As EventArgs) _
        Handles TerminiDiServizioToolStripMenuItem.Click

        ' Show opens the form without blocking, so this form stays usable.
        TermForm.Show()

    End Sub

    Private Sub InfoSuOlySFEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles InfoSuOlySFEToolStripMenuItem.Click
        InfoForm.Show()
    End Sub

    ''' <summary>
    ''' e.Cancel is not set, so the close still goes ahead after this form is hidden and FormAvvio
    ''' is shown.
    ''' </summary>
    Private Sub FRM_AntiespulsionTAMP_Closing(sender As Object, e As CancelEventArgs) Handles MyBase.Closing
        Try
            Me.Hide()
            FormAvvio.Show()

        Catch ex As Exception

        End Try
    End Sub
    '---------------------------

    Private Sub EsciToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EsciToolStripMenuItem.Click
        'Funzione Esci
        Application.Exit()
    End Sub

    Private Sub NuovoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles NuovoToolStripMenuItem.Click
        Dim alltxbx(10) As DevComponents.DotNetBar.Controls.TextBoxX
        alltxbx(0) = TB_ag
        alltxbx(1) = TB_Ss
        alltxbx(2) = TB_H
        alltxbx(3) = TB_T1
        alltxbx(4) = TB_hpann
        alltxbx(5) = TB_l
        alltxbx(6) = TB_t
        alltxbx(7) = TB_ps
        alltxbx(8) = TB_z
        alltxbx(9) = TB_fd
        alltxbx(10) = TB_Em
        ' Only the eleven numeric boxes are cleared; CB_TipCostr and CB_AutoT1 keep their state.
        ' Clearing TB_H runs CalcoloPeriodo, which throws on the empty text, and TB_T1 is then
        ' cleared in turn.
        For i = 0 To UBound(alltxbx)
            alltxbx(i).Text = ""
        Next
    End Sub

    Private Sub ApriToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ApriToolStripMenuItem.Click
        Try
            ' The save folder under My Documents is created first so that the dialog's
            ' InitialDirectory exists.
            If Not System.IO.Directory.Exists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Minoza\Oly Safe\Salvataggi") Then
                System.IO.Directory.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Minoza\Oly Safe\Salvataggi")
            End If
            Dim myFile As System.IO.StreamReader
            Dim fullPath As String
            Dim strLineIn As String = ""
            Dim resultString() As String = Nothing
            Dim counter As Integer
            Dim Ofd As New OpenFileDialog
            Ofd.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Minoza\Oly Safe\Salvataggi"
            If Ofd.ShowDialog = Windows.Forms.DialogResult.OK Then
                If Not Ofd.FileName = "" Then
                    fullPath = System.IO.Path.GetFullPath(Ofd.FileName)
                    myFile = New System.IO.StreamReader(fullPath)
                    ' The array grows by one slot per line with ReDim Preserve. A file with no
                    ' lines leaves resultString as Nothing, and UBound then throws into the catch.
                    Do Until myFile.Peek = -1
                        strLineIn = myFile.ReadLine
                        ReDim Preserve resultString(counter)
                        resultString(counter) = strLineIn
                        counter = counter + 1
                    Loop
                    myFile.Close()

                    For c As Integer = 0 To UBound(resultString)
                        Console.WriteLine(resultString(c))
                    Next
                    ' Twelve lines are expected, in the order SalvaConNomeToolStripMenuItem_Click
                    ' writes them. A shorter file throws an index error that reaches the catch,
                    ' and extra lines are ignored. TB_H is set before TB_T1, so the saved period
                    ' overwrites any value CalcoloPeriodo writes.
                    TB_ag.Text = resultString(0)
                    TB_Ss.Text = resultString(1)
                    CB_TipCostr.SelectedItem = resultString(2)
                    TB_H.Text = resultString(3)
                    TB_T1.Text = resultString(4)
                    TB_hpann.Text = resultString(5)
                    TB_l.Text = resultString(6)
                    TB_t.Text = resultString(7)
                    TB_z.Text = resultString(8)
                    TB_ps.Text = resultString(9)
                    TB_fd.Text = resultString(10)
                    TB_Em.Text = resultString(11)
                End If

            End If
        Catch ex As Exception
            MessageBoxEx.ButtonsDividerVisible = False
            MessageBoxEx.EnableGlass = False
            MessageBoxEx.Show("Il file selezionato non è valido", "ATTENZIONE")
        End Try
    End Sub

    Private Sub SalvaConNomeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SalvaConNomeToolStripMenuItem.Click
        Try

            If Not System.IO.Directory.Exists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Minoza\Oly Safe\Salvataggi") Then

                System.IO.Directory.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Minoza\Oly Safe\Salvataggi")
            End If

            Dim Sfd As New SaveFileDialog
            ' Only this dialog filters to .oly files; the open dialog lists every file.
            Sfd.Filter = "File di configurazione|*.oly"
            Sfd.Title = "Salva configurazione"
            Sfd.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Minoza\Oly Safe\Salvataggi"
            If Sfd.ShowDialog = Windows.Forms.DialogResult.OK Then
                If Not Sfd.FileName = "" Then
                    Dim fullPath As String
                    fullPath = System.IO.Path.GetFullPath(Sfd.FileName)
                    Console.WriteLine(fullPath)
                    ' This line order is the format read by ApriToolStripMenuItem_Click and
                    ' EsempioN1ToolStripMenuItem_Click, so changing it means changing both
                    ' readers. WriteLine(SelectedItem) writes the item's text, and Using closes
                    ' the file even when a write throws.
                    Using myFile As New System.IO.StreamWriter(fullPath)
                    myFile.WriteLine(TB_ag.Text)
                    myFile.WriteLine(TB_Ss.Text)
                    myFile.WriteLine(CB_TipCostr.SelectedItem)
                    myFile.WriteLine(TB_H.Text)
                    myFile.WriteLine(TB_T1.Text)
                    myFile.WriteLine(TB_hpann.Text)
                    myFile.WriteLine(TB_l.Text)
                    myFile.WriteLine(TB_t.Text)
                    myFile.WriteLine(TB_z.Text)
                    myFile.WriteLine(TB_ps.Text)
                    myFile.WriteLine(TB_fd.Text)
                    myFile.WriteLine(TB_Em.Text)
                    End Using
                End If
            End If
        Catch ex As Exception
            MessageBoxEx.ButtonsDividerVisible = False
            MessageBoxEx.EnableGlass = False
            MessageBoxEx.Show("Impossibile salvare la configurazione.", "ATTENZIONE")
        End Try
    End Sub

    Private Sub EsempioN1ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EsempioN1ToolStripMenuItem.Click
        Try
            If Not System.IO.Directory.Exists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Minoza\Oly Safe\Salvataggi") Then
                System.IO.Directory.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Minoza\Oly Safe\Salvataggi")
            End If
            Dim myFile As System.IO.StreamReader
            Dim fullPath As String
            Dim strLineIn As String = ""
            Dim resultString() As String = Nothing
            Dim counter As Integer
            ' The example file comes from a fixed path under the application directory and is
            ' parsed exactly like a saved file, so it must hold the same twelve lines.
            fullPath = My.Application.Info.DirectoryPath & "\bin\examples\Esempio1.oly"
            myFile = New System.IO.StreamReader(fullPath)
            Do Until myFile.Peek = -1
                strLineIn = myFile.ReadLine
                ReDim Preserve resultString(counter)
                resultString(counter) = strLineIn
                counter = counter + 1
            Loop
            myFile.Close()

            For c As Integer = 0 To UBound(resultString)
                Console.WriteLine(resultString(c))
            Next
            TB_ag.Text = resultString(0)
            TB_Ss.Text = resultString(1)
            CB_TipCostr.SelectedItem = resultString(2)
            TB_H.Text = resultString(3)
            TB_T1.Text = resultString(4)
            TB_hpann.Text = resultString(5)
            TB_l.Text = resultString(6)
            TB_t.Text = resultString(7)
            TB_z.Text = resultString(8)
            TB_ps.Text = resultString(9)
            TB_fd.Text = resultString(10)
            TB_Em.Text = resultString(11)
        Catch ex As Exception
            MessageBoxEx.ButtonsDividerVisible = False
            MessageBoxEx.EnableGlass = False
            MessageBoxEx.Show("Il file selezionato non è valido", "ATTENZIONE")
        End Try
    End Sub
End Class
