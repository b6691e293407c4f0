Imports Microsoft.Office.Interop

''' <summary>The Word stand-in's rules that the letters rest on. A bookmark filled is tested through
''' the parts' own letter code (T013, T016); a template that lacks a bookmark can't be given to that
''' code, so this one goes to the stand-in as the parts do, through CreateObject.</summary>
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

End Class
