Imports dormerix

<TestFixture>
Public Class T012Depression

    <Test>
    Public Sub OpensWithTreeCombosPrintersAndPopupButtons()
        Dim r = NewRecord()
        ' The flag is written to the record file before the form opens, because the form reads the
        ' record from there; with the flag at "1", Disable shows and Enable is hidden.
        r.Data.Tables("Flag").Rows.Add("DepressionFlag", "1")
        r.Data.WriteXml(r.File)
        Using f = Open(New FrmDepression)
            Assert.That(f.Text, Does.StartWith("(Depression) Alex Sample"))
            Assert.That(f.TreeView1.Nodes.Find("Edinburgh", True), Has.Length.EqualTo(1))
            ' The single-episode list starts with an empty entry, which Choose(..., 0) later uses
            ' to withdraw the diagnosis.
            Assert.That(f.RcCSingle.rclist.Select(Function(i) i.ReadCode), [Is].EqualTo({"", "E1121", "E1122", "E1123", "E1124"}))
            Assert.That(f.RcCRecurring.rclist.Last.ReadCode, [Is].EqualTo("E1160"))
            Assert.That(f.CmboPrinters.Items(f.CmboPrinters.Items.Count - 1), [Is].EqualTo("None"))
            Assert.That(f.BtnDisable.Visible And Not f.BtnEnable.Visible)
        End Using
    End Sub

    <Test>
    Public Sub ShowsHistoryPrescriptionsSummaryAndPathway()
        Dim r = NewRecord()
        ' Two commencements 100 days apart make one episode: the summary dates it by the first and
        ' reports the second as an extension.
        AddHistory(r, "9k4..", "Depression - enhanced service commenced", "", Today.AddDays(-500))
        AddHistory(r, "9k4..", "Depression - enhanced service commenced", "", Today.AddDays(-400))
        AddHistory(r, "E1132", "Recurr.major depress.-moderate", "", Today.AddDays(-400))
        AddHistory(r, "9H91.", "Depression medication review", "Dose up", Today.AddDays(-20))
        AddPrescription(r, "04030300", "Sertraline 50mg tablets", Today.AddDays(-20))
        ' Only the sertraline prescription reaches HistGrid2, so the form filters prescriptions
        ' before showing them.
        AddPrescription(r, "04070100", "Paracetamol 500mg tablets", Today.AddDays(-20))
        Using f = Open(New FrmDepression)
            Assert.That(f.Histgrid.Rows.Count, [Is].EqualTo(4))
            Assert.That(f.HistGrid2.Rows.Cast(Of DataGridViewRow).Select(Function(x) x.Cells(1).Value), [Is].EqualTo({"Sertraline 50mg tablets"}))
            Assert.That(f.HistGridX.Rows(1).Cells(2).Value, [Is].EqualTo(Today.AddDays(-500).ToShortDateString()))
            Assert.That(f.HistGridX.Rows(1).Cells(3).Value, [Is].EqualTo("Episode of care was extended " & Today.AddDays(-400).ToShortDateString()))
            Assert.That(f.HistGridX.Rows(4).Cells(3).Value, [Is].EqualTo("Recurr.major depress.-moderate"))
            ' The latest commencement is 400 days old, more than a year, so the label calls the
            ' episode old and the service tick offers to re-enter.
            Assert.That(f.LblEpisodes.Text, Does.Contain("more than 12 months old"))
            Assert.That(f.RCOnES.Caption, Does.StartWith("Re-enter"))
            ' The first review of the episode is the plan grid's first row, under the header.
            Assert.That(f.DataGridView1.Rows(1).Cells(2).Value, [Is].EqualTo("Dose up"))
            Assert.That(f.PBoxPathways.Image, [Is].Not.Null)
            ' The check uses equality rather than Contains, so the address must reach the browser
            ' with nothing added.
            Assert.That(Browsed(Sub() Raise(f.PBoxPathways, "OnClick", EventArgs.Empty)), [Is].EqualTo("http://www.pathways.example/gen_docs/region/n_moderate.htm"))
        End Using
    End Sub

    <Test>
    Public Sub ShowsElevenReviewsInThePlanGrid()
        Dim r = NewRecord()
        ' The episode starts 100 days back, so all eleven reviews, dated one to eleven days ago,
        ' fall inside it.
        AddHistory(r, "9k4..", "Depression - enhanced service commenced", "", Today.AddDays(-100))
        For i As Integer = 1 To 11
            AddHistory(r, "8BK0.", "Depression management programme", "Review " & i, Today.AddDays(-i))
        Next
        Using f = Open(New FrmDepression)
            ' Review i is dated i days ago, so Review 1 is the newest: the plan grid lists reviews
            ' newest first and holds all eleven below its header row.
            Assert.That(f.DataGridView1.Rows(1).Cells(2).Value, [Is].EqualTo("Review 1"))
            Assert.That(f.DataGridView1.Rows(11).Cells(2).Value, [Is].EqualTo("Review 11"))
        End Using
    End Sub

    <Test>
    Public Sub TickingTheServiceMarksItsRequirementsAndSetsThePopup()
        Dim r = NewRecord()
        ' A diagnosis made today counts for the episode ticked today; the BPA is not on record.
        AddHistory(r, "E1121", "Single major depression-mild", "", Today)
        Using f = Open(New FrmDepression)
            ClickNode(f.TreeView1, "ES")
            ' Ticking the service checks its requirements at once: today's diagnosis passes, while
            ' the PHQ-9, the BPA and the management plan, which are absent from the record, fail.
            f.RCOnES.Value = 1
            Assert.That(Seen(f.RCDiagnosis), [Is].EqualTo("Pass"))
            Assert.That(Mark(f.RCPHQ), [Is].EqualTo("Fail"))
            Assert.That(Mark(f.RCBPA), [Is].EqualTo("Fail"))
            Assert.That(Mark(f.RCManPlan), [Is].EqualTo("Fail"))
            ' Reread loads the record file again, so this proves the tick wrote the flag
            ' immediately rather than at form save.
            Assert.That(Reread(r).GetFlag("DepressionFlag"), [Is].EqualTo("1"))
            Assert.That(f.BtnDisable.Visible And Not f.BtnEnable.Visible)
            f.RCBPA.Value = 1
            Assert.That(Mark(f.RCBPA), [Is].EqualTo("Pass"))
            ' Index 0 is the empty entry, so choosing it withdraws the diagnosis and its mark
            ' clears.
            Choose(f.RcCSingle, 0)
            Assert.That(Mark(f.RCDiagnosis), [Is].EqualTo(""))
            f.RCOnES.Value = 0
            ' Unticking the service clears the requirement marks and writes the flag back as "0";
            ' the two buttons then set the flag directly.
            Assert.That(Mark(f.RCManPlan), [Is].EqualTo(""))
            Assert.That(Reread(r).GetFlag("DepressionFlag"), [Is].EqualTo("0"))
            f.BtnEnable.PerformClick()
            Assert.That(Reread(r).GetFlag("DepressionFlag"), [Is].EqualTo("1"))
            f.BtnDisable.PerformClick()
            Assert.That(Reread(r).GetFlag("DepressionFlag"), [Is].EqualTo("0"))
        End Using
    End Sub

    <Test>
    Public Sub ScoresRecordsAndResetsThePHQ9()
        NewRecord()
        Using f = Open(New FrmDepression)
            ClickNode(f.TreeView1, "ES")
            ' The PHQ-9 button brings the questionnaire page to the front of the tab control.
            f.BtnPHQ9.PerformClick()
            Assert.That(f.TabControl1.TabPages(0), [Is].SameAs(f.TabPage4))
            f.RadioButton4.Checked = True  ' question 1: nearly every day
            f.RadioButton6.Checked = True  ' question 2: more than half the days
            f.RadioButton36.Checked = True ' question 9: not at all
            ' The three answers score 3, 2 and 0, a total of 5, which falls in the 5-9 band.
            Assert.That(f.LblResult.Text, [Is].EqualTo("5 (5-9 Mild)"))
            f.BtnResult.PerformClick()
            ' Recording the result ticks the PHQ entry and stores the score as its value text.
            Assert.That(f.RCPHQ.Value, [Is].EqualTo(1))
            Assert.That(f.RCPHQ.vText, [Is].EqualTo("5"))
            f.BtnPHQ9.PerformClick()
            f.BtnReset.PerformClick()
            ' Clearing the answers scores them again.
            Assert.That(f.LblResult.Text, [Is].EqualTo("0 (1-4 Normal)"))
            Assert.That(f.RadioButton4.Checked Or f.RadioButton6.Checked Or f.RadioButton36.Checked, [Is].False)
        End Using
    End Sub

    <Test>
    Public Sub PrintsThePHQ9ThroughWord()
        Dim r = NewRecord()
        r.Data.Tables("Patient").Rows(0)("Forename") = "Morag"
        r.Data.Tables("Patient").Rows(0)("Surname") = "Kerr-Dunlop"
        r.Data.WriteXml(r.File)
        Using f = Open(New FrmDepression)
            ' Both answers are set before the questionnaire is opened, and the printout still
            ' marks them with "( X )".
            f.RadioButton3.Checked = True
            f.RadioButton33.Checked = True
            ClickNode(f.TreeView1, "ES")
            f.BtnPHQ9.PerformClick()
            f.CmboPrinters.SelectedItem = "PDF"
            Dim shown As List(Of String) = Nothing
            ' The name on the printout comes from the record edited above, so the document is
            ' built from the record and not from fixed text.
            Assert.That(Printed(Sub() shown = Answering(Sub() f.BtnPrint.PerformClick(), DialogResult.OK)), Does.Contain("Name: Morag Kerr-Dunlop").And.Contain("( X )"))
            ' No message box appeared while printing, and no PHQ9.doc is left in the temp folder
            ' afterwards.
            Assert.That(shown, [Is].Empty)
            Assert.That(IO.File.Exists(IO.Path.Combine(IO.Path.GetTempPath(), "PHQ9.doc")), [Is].False)
        End Using
        ' The chosen printer is remembered under this registry key, so the value is deleted to
        ' keep later tests from inheriting it; False stops DeleteValue from throwing when the
        ' value is absent.
        Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Talrivik").DeleteValue("RegPrinter", False)
    End Sub

    <Test>
    Public Sub OpensDocumentsAndTellsWhatTheCodesDo()
        NewRecord()
        Using f = Open(New FrmDepression)
            Assert.That(Browsed(Sub() ClickNode(f.TreeView1, "PHQ9")), [Is].EqualTo("http://docs.example/gen_docs/region/PHQ.pdf"))
            Assert.That(Browsed(Sub() ClickNode(f.TreeView1, "PHQ9Guidelines")), [Is].EqualTo("http://docs.example/gen_docs/region/PHQ9%20interpretation.pdf"))
            Assert.That(Browsed(Sub() ClickNode(f.TreeView1, "SelfHelp")), [Is].EqualTo("http://docs.example/Trusts/Region/documentation/hi_self_help.pdf"))
            ' The link click raises an InformationBox, and the lambda reads its title.
            Dim heading = Shown(Of InformationBox, String)(Sub() Raise(f.LblTrigger, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(f.LblTrigger.Links(0))), Function(d) d.Text)
            Assert.That(heading, [Is].EqualTo("Enhanced Service Claims?"))
        End Using
    End Sub

    <Test>
    Public Sub FilesTickedCodesAndChosenDiagnosisOnSave()
        Dim r = NewRecord()
        Using f = Open(New FrmDepression)
            f.RCCBT.Value = 1
            ' Index 5 of the recurrent list files E1160, the entry the opening test found last in
            ' that list, together with its term ID.
            Choose(f.RcCRecurring, 5)
            f.ToolStripButton6.PerformClick()
        End Using
        Assert.That(Filed(r, "8G13."), Has.Length.EqualTo(1))
        Assert.That(Filed(r, "E1160")(0)("RCtermID"), [Is].EqualTo("00kRx"))
        ' This code must not be filed by the save.
        Assert.That(Filed(r, "9N4Z."), [Is].Empty)
    End Sub

End Class
