Imports System.Threading

<Assembly: Apartment(ApartmentState.STA)>

''' <summary>What the tests share: a patient record of their own, a template opened as its program
''' opens it, and answers to the message boxes a template asks.</summary>
Public Module Support

    Public ReadOnly Root As String = IO.Path.GetFullPath(IO.Path.Combine(TestContext.CurrentContext.TestDirectory, "..", "..", ".."))

    ''' <summary>A copy of the sample record with no history, prescriptions or flags, handed to the
    ''' templates as the clinical system hands them the current patient.</summary>
    Public Function NewRecord() As NewGpass.Record
        Dim file As String = IO.Path.GetTempFileName()
        IO.File.Copy(IO.Path.Combine(Root, "stubs", "records", "sample.xml"), file, True)
        Dim r As New NewGpass.Record(file)
        r.History.Clear()
        r.Prescriptions.Clear()
        r.Data.Tables("Flag").Clear()
        r.Data.WriteXml(file)
        NewGpass.Record.RecordFile = file
        Return r
    End Function

    ''' <summary>Adds a coded history row to the record's file.</summary>
    Public Sub AddHistory(ByVal r As NewGpass.Record, ByVal code As String, ByVal description As String, ByVal extension As String, ByVal start As Date, Optional ByVal value As Object = Nothing)
        r.History.Rows.Add(start, start, code, description, extension)
        If value IsNot Nothing Then r.History.Rows(r.History.Rows.Count - 1)("Value") = value
        r.Data.WriteXml(r.File)
    End Sub

    Public Sub AddPrescription(ByVal r As NewGpass.Record, ByVal chapter As String, ByVal drug As String, ByVal issued As Date, Optional ByVal acute As Boolean = False)
        r.Prescriptions.Rows.Add(issued, chapter, drug, acute, False)
        r.Data.WriteXml(r.File)
    End Sub

    ''' <summary>The record as it now stands in its file.</summary>
    Public Function Reread(ByVal r As NewGpass.Record) As NewGpass.Record
        Return New NewGpass.Record(r.File)
    End Function

    ''' <summary>Shows the template and waits until its history has loaded and shown.</summary>
    Public Function Open(Of T As FrmBlank)(ByVal form As T) As T
        form.Show()
        Dim until As Date = Now.AddSeconds(30)
        Do While Not form.FormLoaded AndAlso Not form.IsDisposed AndAlso Now < until
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
        Return form
    End Function

    ''' <summary>Answers each message box the action shows with the next of the answers, in order,
    ''' and returns the texts the boxes showed.</summary>
    Public Function Answering(ByVal action As Action, ByVal ParamArray answers() As DialogResult) As List(Of String)
        Dim shown As New List(Of String)
        Dim timer As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       If f.Modal AndAlso f.GetType().Name = "MessageBoxForm" AndAlso f.DialogResult = DialogResult.None Then
                                           shown.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                                           f.DialogResult = If(shown.Count <= answers.Length, answers(shown.Count - 1), DialogResult.Cancel)
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
        Return shown
    End Function

    ''' <summary>Raises a control's event as the control itself does (its protected On<event>), for
    ''' clicks that have no PerformClick, such as a tree node or a grid cell.</summary>
    Public Sub Raise(ByVal c As Control, ByVal name As String, ByVal e As EventArgs)
        c.GetType().GetMethod("On" & name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(c, {e})
    End Sub

    ''' <summary>The record's history rows of one code, as filed.</summary>
    Public Function Filed(ByVal r As NewGpass.Record, ByVal code As String) As DataRow()
        Return Reread(r).History.Select("ReadCode = '" & code & "'")
    End Function

End Module
