Imports Microsoft.Office.Interop

''' <summary>The Word stand-in's rules that the letters rest on. A bookmark filled is tested through
''' the parts' own letter code (T013, T016); a template that lacks a bookmark can't be given to that
''' code, so this one goes to the stand-in as the parts do, through CreateObject; so does printing's
''' wrapping and paging, which every letter shares.</summary>
<TestFixture>
Public Class TWordStandIn

    <Test>
    Public Sub GoingToABookmarkTheTemplateLacksFailsAsWordDoes()
        Dim template As String = IO.Path.GetTempFileName()
        IO.File.WriteAllText(template, "Name: [[Name]]")
        Dim w As Word.Application = CreateObject("Word.Application")
        Dim d As Word.Document = w.Documents.Open(template)
        Assert.Throws(Of Runtime.InteropServices.COMException)(Sub() w.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Surname"))
        d.Close(False)
        w.Application.Quit()
        IO.File.Delete(template)
    End Sub

    <Test>
    Public Sub LongLinesWrapWithinTheMarginsAndALongLetterRunsOnToASecondPage()
        Dim template As String = IO.Path.GetTempFileName()
        IO.File.WriteAllText(template, "History: [[History]]")
        Dim words As String() = Enumerable.Range(1, 500).Select(Function(i) "word" & i).ToArray()
        Dim w As Word.Application = CreateObject("Word.Application")
        w.ActivePrinter = "PDF"
        Dim d As Word.Document = w.Documents.Open(template)
        w.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="History")
        w.Selection.TypeText(String.Join(vbLf, Enumerable.Range(0, 20).Select(Function(p) String.Join(" ", words, p * 25, 25))))
        Dim text As String = Printed(Sub() d.PrintOut())
        w.Application.Quit()
        IO.File.Delete(template)
        Assert.That(words.Except(text.Split()), [Is].Empty)
        Assert.That(text.Split(vbFormFeed).Length, [Is].EqualTo(3))
    End Sub

End Class
