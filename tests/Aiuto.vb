Imports System.IO
Imports System.Reflection

''' <summary>
''' What the tests need beside the forms: answering the program's modal dialogs, reading what it
''' writes to standard output and its reports, and working on the data files with a way back.
''' </summary>
Module Aiuto

    ''' <summary>
    ''' Runs the action and answers the modal dialogs it opens, in order: a path goes into a file
    ''' dialog's name box and its OK button, a DialogResult closes a message box; a dialog past the
    ''' answers gets OK. Returns each dialog's caption (and message text) a line, or Nothing.
    ''' </summary>
    Function Rispondi(azione As Action, ParamArray risposte() As Object) As String
        Dim visti As New List(Of String)
        Dim risposti As New HashSet(Of Form)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                Dim dialogo = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Modal AndAlso Not risposti.Contains(f))
                If dialogo Is Nothing Then Return
                risposti.Add(dialogo)
                Dim testo = dialogo.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                visti.Add(dialogo.Text & If(testo Is Nothing, "", "|" & CStr(testo.GetValue(dialogo))))
                Dim risposta = If(visti.Count <= risposte.Length, risposte(visti.Count - 1), DialogResult.OK)
                If TypeOf risposta Is String Then
                    Tutti(dialogo).OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = CStr(risposta)
                    DirectCast(dialogo.AcceptButton, Button).PerformClick()
                Else
                    dialogo.DialogResult = DirectCast(risposta, DialogResult)
                End If
            End Sub
        timer.Start()
        Try
            azione()
        Finally
            timer.Dispose()
        End Try
        Return If(visti.Count = 0, Nothing, String.Join(vbLf, visti))
    End Function

    Private Iterator Function Tutti(padre As Control) As IEnumerable(Of Control)
        For Each figlio As Control In padre.Controls
            Yield figlio
            For Each nipote In Tutti(figlio)
                Yield nipote
            Next
        Next
    End Function

    ''' <summary>
    ''' What the action writes to standard output.
    ''' </summary>
    Function Uscita(azione As Action) As String
        Dim prima = Console.Out
        Dim scritto As New StringWriter
        Console.SetOut(scritto)
        Try
            azione()
        Finally
            Console.SetOut(prima)
        End Try
        Return scritto.ToString
    End Function

    ''' <summary>
    ''' What a report writes to standard output, once the wait window's bar has reached 100 before
    ''' it closes.
    ''' </summary>
    Function TestoDellaRelazione(azione As Action) As String
        Dim barra = PeltaTro.My.MyProject.Forms.BarraCaricamentoRelazione
        Dim avanzamento = 0
        AddHandler barra.FormClosed, Sub() avanzamento = barra.PBRelazione.Value
        Dim relazione = Uscita(azione)
        Xunit.Assert.Equal(100, avanzamento)
        Return relazione
    End Function

    ''' <summary>
    ''' The program's bin\system folder: the build's copy beside the tests, not the shipped files.
    ''' The action may change it; its files are put back afterwards.
    ''' </summary>
    Sub SuiDatiDiSistema(azione As Action(Of String))
        Dim cartella = Path.Combine(Path.GetDirectoryName(GetType(FormAvvio).Assembly.Location), "bin", "system")
        Dim copia = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(copia)
        For Each file In Directory.GetFiles(cartella)
            IO.File.Copy(file, Path.Combine(copia, Path.GetFileName(file)))
        Next
        Try
            azione(cartella)
        Finally
            For Each file In Directory.GetFiles(copia)
                Dim originale = Path.Combine(cartella, Path.GetFileName(file))
                If Directory.Exists(originale) Then Directory.Delete(originale)
                IO.File.Copy(file, originale, True)
            Next
            Directory.Delete(copia, True)
        End Try
    End Sub
End Module
