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
        Watching(action, Sub()
                             For Each f As Form In Application.OpenForms
                                 If f.Modal AndAlso f.GetType().Name = "MessageBoxForm" AndAlso f.DialogResult = DialogResult.None Then
                                     shown.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                                     f.DialogResult = If(shown.Count <= answers.Length, answers(shown.Count - 1), DialogResult.Cancel)
                                     Exit For
                                 End If
                             Next
                         End Sub)
        Return shown
    End Function

    ''' <summary>Answers each save dialog the action shows as its user does: types the next of the
    ''' paths as the file name and presses Save (Cancel once the paths run out). Returns the names the
    ''' dialogs offered.</summary>
    Public Function SavingAs(ByVal action As Action, ByVal ParamArray paths() As String) As List(Of String)
        Dim offered As New List(Of String)
        Watching(action, Sub()
                             For Each f As Form In Application.OpenForms
                                 If f.Modal AndAlso f.Visible AndAlso f.GetType().Name = "DialogForm" AndAlso f.DialogResult = DialogResult.None Then
                                     Dim name As ComboBox = f.Controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                                     offered.Add(name.Text)
                                     If offered.Count <= paths.Length Then name.Text = paths(offered.Count - 1)
                                     f.Controls.OfType(Of Button).First(Function(b) b.Text = If(offered.Count <= paths.Length, "Save", "Cancel")).PerformClick()
                                     Exit For
                                 End If
                             Next
                         End Sub)
        Return offered
    End Function

    ''' <summary>Runs the action while the look, every 50 ms, sees to the windows it opens.</summary>
    Public Sub Watching(ByVal action As Action, ByVal look As Action)
        Dim timer As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub() look()
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
    End Sub

    ''' <summary>Raises a control's event as the control itself does on a user's click, through its
    ''' protected On... method (e.g. "OnNodeMouseClick", "OnCellContentClick", "OnLinkClicked").</summary>
    Public Sub Raise(ByVal control As Control, ByVal method As String, ByVal e As EventArgs)
        control.GetType().GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(control, {e})
    End Sub

    ''' <summary>Runs the action; when it shows a form of type T, reads it with read and closes it.
    ''' Returns what was read, or Nothing when no such form showed.</summary>
    Public Function Shown(Of T As Form, R)(ByVal action As Action, ByVal read As Func(Of T, R)) As R
        Dim result As R = Nothing
        WithDialog(Of T)(action, Sub(f) result = read(f))
        Return result
    End Function

    ''' <summary>Runs the action with the stand-in browser as this machine's browser and returns the
    ''' addresses it was asked to open ("" when none within a few seconds).</summary>
    Public Function Browsed(ByVal action As Action) As String
        Dim log As String = IO.Path.GetTempFileName()
        IO.File.Delete(log)
        Environment.SetEnvironmentVariable("BROWSER", IO.Path.Combine(Root, "stubs", "browser", "browser"))
        Environment.SetEnvironmentVariable("BROWSER_LOG", log)
        action()
        Dim until As Date = Now.AddSeconds(5)
        Do Until IO.File.Exists(log) OrElse Now > until
            Thread.Sleep(50)
        Loop
        Thread.Sleep(100)
        Return If(IO.File.Exists(log), IO.File.ReadAllText(log).Trim(), "")
    End Function

    ''' <summary>Runs the action and returns the text of what reached the printer named PDF (the CUPS-PDF
    ''' printer that .ci/run sets up, which writes to ~/PDF; read back with pdftotext), "" for nothing;
    ''' inconclusive where this machine has no such printer.</summary>
    Public Function Printed(ByVal action As Action) As String
        Assume.That(Drawing.Printing.PrinterSettings.InstalledPrinters.Cast(Of String).Contains("PDF"), "no printer named PDF here")
        Dim folder As String = IO.Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
        Dim start As Date = Now.AddSeconds(-1)
        Dim written As Func(Of String()) = Function() If(IO.Directory.Exists(folder), IO.Directory.GetFiles(folder).Where(Function(f) IO.File.GetLastWriteTime(f) > start).ToArray(), {})
        action()
        Dim until As Date = Now.AddSeconds(30)
        Do While written().Length = 0 AndAlso Now < until
            Thread.Sleep(100)
        Loop
        Thread.Sleep(500)
        Printed = ""
        For Each pdf As String In written()
            Using reader As Process = Process.Start(New ProcessStartInfo("pdftotext", """" & pdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                Printed &= reader.StandardOutput.ReadToEnd()
            End Using
        Next
    End Function

    ''' <summary>The record's history rows of one code, as filed.</summary>
    Public Function Filed(ByVal r As NewGpass.Record, ByVal code As String) As DataRow()
        Return Reread(r).History.Select("ReadCode = '" & code & "'")
    End Function

    ''' <summary>The status mark an item shows: "Pass" (green), "Fail" (red), "Unknown" (gold), "" for
    ''' none, "?" for any other image.</summary>
    Public Function Mark(ByVal rc As RCvalue) As String
        Dim img As Drawing.Bitmap = TryCast(rc.LblStatus.Image, Drawing.Bitmap)
        If img Is Nothing Then Return ""
        Select Case img.GetPixel(img.Width \ 2, img.Height \ 2).ToArgb()
            Case Drawing.Color.Green.ToArgb() : Return "Pass"
            Case Drawing.Color.Red.ToArgb() : Return "Fail"
            Case Drawing.Color.Gold.ToArgb() : Return "Unknown"
        End Select
        Return "?"
    End Function

    ''' <summary>The mark as the user sees it on the item's page, shown: as Mark, "" where it is hidden,
    ''' "blank" where an empty mark stands.</summary>
    Public Function Seen(ByVal rc As RCvalue) As String
        If Not rc.LblStatus.Visible Then Return ""
        Return If(Mark(rc) = "", "blank", Mark(rc))
    End Function

    ''' <summary>Runs the action; the form of type T that it opens is handed to use, which acts in it
    ''' as its user does; a form use leaves open is closed after, and a failure inside use is raised here.</summary>
    Public Sub WithDialog(Of T As Form)(ByVal action As Action, ByVal use As Action(Of T))
        Dim failure As Exception = Nothing, done As Boolean
        Watching(action, Sub()
                             Dim d As T = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(x) x.Visible)
                             If done OrElse d Is Nothing Then Return
                             done = True
                             Try
                                 use(d)
                             Catch ex As Exception
                                 failure = ex
                             End Try
                             If Not d.IsDisposed AndAlso d.DialogResult = DialogResult.None Then d.Close()
                         End Sub)
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

End Module

''' <summary>Clicks the templates' trees and grids as a user's click does, and reads the status marks.</summary>
Public Module Clicks

    ''' <summary>Clicks the tree node with the key, raising NodeMouseClick as the tree does.</summary>
    Public Sub ClickNode(ByVal tree As TreeView, ByVal key As String)
        Dim node As TreeNode = tree.Nodes.Find(key, True)(0)
        Raise(tree, "OnNodeMouseClick", New TreeNodeMouseClickEventArgs(node, MouseButtons.Left, 1, 0, 0))
    End Sub

    ''' <summary>Clicks a cell's content, raising CellContentClick as the grid does.</summary>
    Public Sub ClickCell(ByVal grid As DataGridView, ByVal row As Integer, Optional ByVal col As Integer = 1)
        Raise(grid, "OnCellContentClick", New DataGridViewCellEventArgs(col, row))
    End Sub

    ''' <summary>Chooses the combo's entry with the key's index, as the user picks it.</summary>
    Public Sub Choose(ByVal combo As RcCombo, ByVal index As Integer)
        combo.Controls.OfType(Of ComboBox)().First().SelectedIndex = index
    End Sub

End Module
