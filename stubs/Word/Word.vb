' Stand-in for Microsoft Word, a host program that these machines lack. It keeps each document's
' text in memory, in order, and writes it to standard output when the application is made visible,
' as Word would show it. Only the members that PeltaTro's reports call are here.
Imports System.Collections.Generic

<System.Runtime.InteropServices.ProgId("Word.Application")>
Public Class Application
    Public ReadOnly Property Documents As New Documents

    ''' <summary>
    ''' Showing Word shows its documents: their text goes to standard output.
    ''' </summary>
    Public WriteOnly Property Visible As Boolean
        Set(value As Boolean)
            If Not value Then Return
            For Each doc In Documents.Items
                Console.Out.Write(doc.Text)
            Next
            Console.Out.Flush()
        End Set
    End Property

    Public Sub Quit()
        Documents.Items.Clear()
    End Sub
End Class

Public Class Documents
    Friend ReadOnly Items As New List(Of Document)

    Public Function Add() As Document
        Dim doc As New Document
        Items.Add(doc)
        Return doc
    End Function
End Class

''' <summary>
''' A document is a list of paragraphs and tables; like Word's, it always ends with a paragraph.
''' </summary>
Public Class Document
    Friend ReadOnly Blocks As New List(Of Object)
    Public ReadOnly Property Paragraphs As Paragraphs
    Public ReadOnly Property Tables As Tables

    Public Sub New()
        Paragraphs = New Paragraphs(Me)
        Tables = New Tables(Me)
        Blocks.Add(New Paragraph(Me))
    End Sub

    Friend Function Text() As String
        Dim testo As New System.Text.StringBuilder
        For Each block In Blocks
            If TypeOf block Is Paragraph Then
                testo.AppendLine(DirectCast(block, Paragraph).Range.Text)
            Else
                For Each row In DirectCast(block, Table).Cells
                    testo.AppendLine(String.Join(vbTab, Array.ConvertAll(row, Function(c) c.Range.Text)))
                Next
            End If
        Next
        Return testo.ToString
    End Function
End Class

Public Class Paragraphs
    Private ReadOnly Doc As Document

    Friend Sub New(doc As Document)
        Me.Doc = doc
    End Sub

    ''' <summary>
    ''' The new paragraph goes at the end; an empty last paragraph is taken as it is.
    ''' </summary>
    Public Function Add() As Paragraph
        Dim last = TryCast(Doc.Blocks(Doc.Blocks.Count - 1), Paragraph)
        If last IsNot Nothing AndAlso last.Range.Text = "" Then Return last
        Dim para As New Paragraph(Doc)
        Doc.Blocks.Add(para)
        Return para
    End Function
End Class

Public Class Paragraph
    Public ReadOnly Property Range As Range

    Friend Sub New(doc As Document)
        Range = New Range(doc, Me)
    End Sub
End Class

Public Class Range
    Private ReadOnly Doc As Document
    Friend ReadOnly Paragraph As Paragraph
    Public Property Text As String = ""

    Friend Sub New(doc As Document, paragraph As Paragraph)
        Me.Doc = doc
        Me.Paragraph = paragraph
    End Sub

    Public Sub InsertParagraphAfter()
        Doc.Blocks.Insert(Doc.Blocks.IndexOf(Paragraph) + 1, New Paragraph(Doc))
    End Sub
End Class

Public Class Tables
    Private ReadOnly Doc As Document

    Friend Sub New(doc As Document)
        Me.Doc = doc
    End Sub

    ''' <summary>
    ''' The table takes the place of the range's paragraph.
    ''' </summary>
    Public Function Add(range As Range, numRows As Integer, numColumns As Integer) As Table
        Dim table As New Table(Doc, numRows, numColumns)
        Dim index = Doc.Blocks.IndexOf(range.Paragraph)
        Doc.Blocks(index) = table
        If index = Doc.Blocks.Count - 1 Then Doc.Blocks.Add(New Paragraph(Doc))
        Return table
    End Function
End Class

Public Class Table
    Friend ReadOnly Cells As New List(Of Cell())

    Friend Sub New(doc As Document, numRows As Integer, numColumns As Integer)
        For r = 1 To numRows
            Dim row(numColumns - 1) As Cell
            For c = 0 To numColumns - 1
                row(c) = New Cell(doc)
            Next
            Cells.Add(row)
        Next
    End Sub

    Public Function Cell(row As Integer, column As Integer) As Cell
        Return Cells(row - 1)(column - 1)
    End Function
End Class

Public Class Cell
    Public ReadOnly Property Range As Range

    Friend Sub New(doc As Document)
        Range = New Range(doc, Nothing)
    End Sub
End Class

' Form1 declares fields of these types; no report calls a member of them.
Public Class InlineShape
End Class

Public Class Shape
End Class
