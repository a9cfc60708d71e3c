' Stand-in for the word processor that GlobalModule.dok drives through
' CreateObject("Word.Application"); the host program isn't here and isn't rebuilt. It opens the
' document as text, takes each "[name]" in it as the bookmark "name", and, while visible, shows
' the document by writing its text to standard output.
Imports System
Imports System.Collections.Generic
Imports System.IO
Imports System.Runtime.InteropServices

Namespace Word

    <ComVisible(True), ProgId("Word.Application")>
    Public Class Application
        Private ReadOnly _documents As New Documents(Me)
        Private _visible As Boolean

        Public Property WindowState As Integer

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                If _visible AndAlso ActiveDocument IsNot Nothing Then ActiveDocument.Show()
            End Set
        End Property

        Public ReadOnly Property Documents As Documents
            Get
                Return _documents
            End Get
        End Property

        Public ReadOnly Property ActiveDocument As Document
            Get
                Return _documents.Active
            End Get
        End Property
    End Class

    Public Class Documents
        Private ReadOnly _app As Application
        Friend Active As Document

        Friend Sub New(app As Application)
            _app = app
        End Sub

        ' The file is only read: the document lives in memory, as with a read-only document.
        Public Function Open(FileName As Object, Optional ConfirmConversions As Object = Nothing, Optional [ReadOnly] As Object = Nothing) As Document
            Active = New Document(_app, File.ReadAllText(CStr(FileName)))
            If _app.Visible Then Active.Show()
            Return Active
        End Function
    End Class

    Public Class Document
        Private ReadOnly _app As Application
        Private ReadOnly _bookmarks As Bookmarks
        Friend Text As String

        Friend Sub New(app As Application, text As String)
            _app = app
            Me.Text = text
            _bookmarks = New Bookmarks(Me)
        End Sub

        Public ReadOnly Property Bookmarks As Bookmarks
            Get
                Return _bookmarks
            End Get
        End Property

        ' A visible document changed: show it again.
        Friend Sub Changed()
            If _app.Visible Then Show()
        End Sub

        Friend Sub Show()
            Console.Out.Write(Text)
            If Not Text.EndsWith(vbLf) Then Console.Out.WriteLine()
            Console.Out.Flush()
        End Sub
    End Class

    Public Class Bookmarks
        Private ReadOnly _doc As Document

        Friend Sub New(doc As Document)
            _doc = doc
        End Sub

        Public Function Exists(Name As String) As Boolean
            Return _doc.Text.Contains("[" & Name & "]")
        End Function

        Public Function Item(Index As Object) As Bookmark
            If Not Exists(CStr(Index)) Then Throw New ArgumentException("The bookmark " & CStr(Index) & " does not exist.")
            Return New Bookmark(_doc, CStr(Index))
        End Function
    End Class

    Public Class Bookmark
        Private ReadOnly _range As Range

        Friend Sub New(doc As Document, name As String)
            _range = New Range(doc, "[" & name & "]")
        End Sub

        Public ReadOnly Property Range As Range
            Get
                Return _range
            End Get
        End Property
    End Class

    ''' <summary>The text of a bookmark: its "[name]" marker and what was inserted after it.</summary>
    Public Class Range
        Private ReadOnly _doc As Document
        Private _text As String

        Friend Sub New(doc As Document, text As String)
            _doc = doc
            _text = text
        End Sub

        Public Sub InsertAfter(Text As String)
            Dim start As Integer = _doc.Text.IndexOf(_text)
            _doc.Text = _doc.Text.Insert(start + _text.Length, Text)
            _text &= Text
            _doc.Changed()
        End Sub
    End Class

End Namespace
