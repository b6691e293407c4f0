' Stand-in for Microsoft Word's interop library (Microsoft.Office.Interop.Word), which can't be had
' here. It holds only the members the templates call. A document is plain text in which each
' bookmark is marked as [[Name]]; going to a bookmark and typing puts the text there, saving writes
' the filled text (marks removed) and printing sends it to ActivePrinter. Application carries the
' ProgId "Word.Application", so CreateObject("Word.Application") makes it.
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices

Namespace Microsoft.Office.Interop.Word

    Public Enum WdGoToItem
        wdGoToBookmark = -1
    End Enum

    <ProgId("Word.Application"), ComVisible(True)>
    Public Class Application
        Public ReadOnly Documents As Documents
        Public Visible As Boolean
        Public ActivePrinter As String = New PrinterSettings().PrinterName
        Friend ActiveDocument As Document

        Public Sub New()
            Documents = New Documents(Me)
        End Sub

        Public ReadOnly Property Application As Application
            Get
                Return Me
            End Get
        End Property

        Public ReadOnly Property Selection As Selection
            Get
                Return ActiveDocument.Selection
            End Get
        End Property

        Public Sub Quit(Optional ByRef SaveChanges As Object = Nothing, Optional ByRef OriginalFormat As Object = Nothing, Optional ByRef RouteDocument As Object = Nothing)
            ActiveDocument = Nothing
        End Sub
    End Class

    Public Class Documents
        Private ReadOnly App As Application

        Friend Sub New(ByVal app As Application)
            Me.App = app
        End Sub

        Public Function Open(ByRef FileName As Object, Optional ByRef ConfirmConversions As Object = Nothing, Optional ByRef [ReadOnly] As Object = Nothing, Optional ByRef AddToRecentFiles As Object = Nothing) As Document
            App.ActiveDocument = New Document(App, IO.File.ReadAllText(CStr(FileName)))
            Return App.ActiveDocument
        End Function
    End Class

    Public Class Document
        Private ReadOnly App As Application
        Friend Text As String
        Friend ReadOnly Selection As Selection

        Friend Sub New(ByVal app As Application, ByVal text As String)
            Me.App = app
            Me.Text = text
            Selection = New Selection(Me)
        End Sub

        ''' <summary>The document as it reads: the text without its bookmark marks.</summary>
        Private Function Filled() As String
            Return System.Text.RegularExpressions.Regex.Replace(Text, "\[\[\w+\]\]", "")
        End Function

        Public Sub SaveAs(Optional ByRef FileName As Object = Nothing, Optional ByRef FileFormat As Object = Nothing)
            IO.File.WriteAllText(CStr(FileName), Filled())
        End Sub

        Public Sub PrintOut(Optional ByRef Background As Object = Nothing, Optional ByRef Append As Object = Nothing, Optional ByRef Range As Object = Nothing)
            Dim lines As String() = Filled().Split({vbLf}, StringSplitOptions.None)
            Dim doc As New PrintDocument
            doc.PrinterSettings.PrinterName = App.ActivePrinter
            Dim font As New Font("Arial", 10)
            Dim line As Integer = 0
            AddHandler doc.PrintPage, Sub(s, e)
                                          ' In points, as Mono places text in points whatever the page unit; the margins are in hundredths of an inch.
                                          e.Graphics.PageUnit = GraphicsUnit.Point
                                          Dim area As New RectangleF(e.MarginBounds.Left * 0.72F, e.MarginBounds.Top * 0.72F, e.MarginBounds.Width * 0.72F, e.MarginBounds.Height * 0.72F)
                                          Dim y As Single = area.Top
                                          While line < lines.Length
                                              ' A paragraph wraps within the margins (the space gives an empty one its height); one that does not fit on what is left of the page goes to the next.
                                              Dim text As String = lines(line).TrimEnd(vbCr) & " "
                                              Dim height As Single = e.Graphics.MeasureString(text, font, area.Width).Height
                                              If y + height > area.Bottom AndAlso y > area.Top Then Exit While
                                              e.Graphics.DrawString(text, font, Brushes.Black, New RectangleF(area.Left, y, area.Width, height))
                                              y += height
                                              line += 1
                                          End While
                                          e.HasMorePages = line < lines.Length
                                      End Sub
            doc.Print()
        End Sub

        Public Sub Close(Optional ByRef SaveChanges As Object = Nothing, Optional ByRef OriginalFormat As Object = Nothing, Optional ByRef RouteDocument As Object = Nothing)
        End Sub
    End Class

    Public Class Selection
        Private ReadOnly Doc As Document
        Private Position As Integer

        Friend Sub New(ByVal doc As Document)
            Me.Doc = doc
        End Sub

        ''' <summary>Moves to the start of the named bookmark; a bookmark the document lacks fails as Word does.</summary>
        Public Function [GoTo](Optional ByRef What As Object = Nothing, Optional ByRef Which As Object = Nothing, Optional ByRef Count As Object = Nothing, Optional ByRef Name As Object = Nothing) As Object
            Dim at As Integer = Doc.Text.IndexOf("[[" & CStr(Name) & "]]")
            If at < 0 Then Throw New COMException("The requested member of the collection does not exist.")
            Position = at
            Return Me
        End Function

        Public Sub TypeText(ByVal Text As String)
            Doc.Text = Doc.Text.Insert(Position, Text)
            Position += Text.Length
        End Sub
    End Class

End Namespace
