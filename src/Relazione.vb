Imports Word = Microsoft.Office.Interop.Word

''' <summary>
''' Steps shared by the two reports: the wait window's progress, a paragraph, and a table of rows
''' (description, value, unit).
''' </summary>
Module Relazione

    Sub AvanzaBarra(valore As Integer)
        BarraCaricamentoRelazione.PBRelazione.Value = valore
        BarraCaricamentoRelazione.Refresh()
    End Sub

    Function AggiungiParagrafo(oDoc As Word.Document, testo As String) As Word.Paragraph
        Dim oPara As Word.Paragraph = oDoc.Paragraphs.Add
        oPara.Range.Text = testo
        oPara.Range.InsertParagraphAfter()
        Return oPara
    End Function

    Function AggiungiTabella(oDoc As Word.Document, righe(,) As String) As Word.Table
        Dim oRng As Word.Range = oDoc.Paragraphs.Add.Range
        Dim oTable As Word.Table = oDoc.Tables.Add(oRng, righe.GetLength(0), righe.GetLength(1))
        For r = 0 To righe.GetLength(0) - 1
            For c = 0 To righe.GetLength(1) - 1
                oTable.Cell(r + 1, c + 1).Range.Text = righe(r, c)
            Next
        Next
        Return oTable
    End Function
End Module
