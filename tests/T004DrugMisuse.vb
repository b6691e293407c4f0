Imports hi_drugmisuse

''' <summary>
''' Drives FrmDrugMisuse on a fresh record per test. Item marks are read from their status images
''' through Mark and Seen.
''' </summary>
<TestFixture>
Public Class T004DrugMisuse

    <Test>
    Public Sub OpensWithTheTreeTheCombosAndThePopupFromTheFlag()
        Dim r = NewRecord()
        r.SetFlag("DrugMisuseFlag", "1")
        Using f = Open(New FrmDrugMisuse)
            Assert.That(f.Text, [Is].EqualTo("(Drug Misuse) Alex Sample - 0101701234"))
            Assert.That(f.TreeView1.Nodes(0).Nodes.Count, [Is].EqualTo(8))
            ' These are the list sizes of the three hepatitis combos, as filled at load.
            Assert.That({f.RcCHepA.rclist.Count, f.RcCHepB.rclist.Count, f.RcCHepAB.rclist.Count}, [Is].EqualTo({3, 6, 5}))
            Assert.That(f.BtnDisable.Visible AndAlso Not f.BtnEnable.Visible)
        End Using
    End Sub

    <Test>
    Public Sub ShowsTheChecklistAndTheHistoryWithAdviceAndDrugMisusePrescriptions()
        Dim r = NewRecord()
        AddHistory(r, "9k5..", "Drug misuse enhanced service commenced", "", #3/2/2026#)
        AddHistory(r, "8CA..", "Patient given advice", "Safe sex", #3/4/2026#)
        ' LocalAddHistoryRow copies an 8CA.. row's priority into an Integer column, so give it one.
        r.History.Rows(1)("Priority") = 2
        ' AddHistory had already written the file before the priority was set, so the file is
        ' written again. Rows(1) is the advice row because NewRecord left the history empty.
        r.Data.WriteXml(r.File)
        AddPrescription(r, "04100300", "Methadone 1mg/ml oral solution", #9/15/2025#)
        ' The two prescriptions differ in chapter, and Histgrid is expected to list the first but
        ' not the second.
        AddPrescription(r, "02050000", "Ramipril 5mg capsules", #2/20/2026#)
        AddHistory(r, "65F6.", "Hepatitis B vaccination", "", #3/3/2026#)
        Using f = Open(New FrmDrugMisuse)
            ' The checklist has 23 rows in this test and the next. Rows 2, 16 and 21 take their
            ' dates, day-first, from the service, advice and vaccination rows.
            Assert.That(f.HistGridX.Rows.Count, [Is].EqualTo(23))
            Assert.That({f.HistGridX.Rows(2).Cells(2).Value, f.HistGridX.Rows(16).Cells(2).Value, f.HistGridX.Rows(21).Cells(2).Value}, [Is].EqualTo({"02/03/2026", "04/03/2026", "03/03/2026"}))
            Dim listed = f.Histgrid.Rows.Cast(Of DataGridViewRow).Select(Function(row) row.Cells(1).Value)
            ' Histgrid runs newest first and leaves out the vaccination row, though it is newer
            ' than the prescription.
            Assert.That(listed, [Is].EqualTo({"Patient given advice", "Drug misuse enhanced service commenced", "Methadone 1mg/ml oral solution"}))
        End Using
    End Sub

    <Test>
    Public Sub PassesOverAShortChapterAndAnUndatedCompletion()
        Dim r = NewRecord()
        AddPrescription(r, "0407", "Codeine 30mg tablets", #2/21/2026#)
        ' A row with no first date and a prescription whose chapter has only four digits must not
        ' break loading. The AddHistory that follows writes this in-memory row to the file.
        r.History.Rows.Add(DBNull.Value, #3/1/2026#, "9k50.", "Drug misuse enhanced service completed", "")
        AddHistory(r, "9k5..", "Drug misuse enhanced service commenced", "", #3/2/2026#)
        Using f = Open(New FrmDrugMisuse)
            Dim listed = f.Histgrid.Rows.Cast(Of DataGridViewRow).Select(Function(row) row.Cells(1).Value)
            ' The completion row is listed and the codeine prescription is not.
            Assert.That(listed, [Is].EqualTo({"Drug misuse enhanced service commenced", "Drug misuse enhanced service completed"}))
            Assert.That(f.HistGridX.Rows.Count, [Is].EqualTo(23))
        End Using
    End Sub

    <Test>
    Public Sub EachTreeNodeShowsItsPage()
        NewRecord()
        Using f = Open(New FrmDrugMisuse)
            ' Several keys share a page: TabPage5 serves four nodes and TabPage2 serves two. So
            ' the check is which page shows, compared by reference, not which node was clicked.
            Dim pages As New Dictionary(Of String, TabPage) From {{"ES", f.TabPage2}, {"Lifestyle", f.TabPage4}, {"Appointments", f.TabPage5}, {"Child", f.TabPage6},
                {"BBV", f.TabPage7}, {"Immunisations", f.TabPage8}, {"History", f.TabPage3}, {"PTA", f.TabPage5}, {"Plan", f.TabPage5}, {"Storage", f.TabPage5}, {"SMR", f.TabPage2}, {"Root", f.TabPage1}}
            For Each page In pages
                ClickNode(f.TreeView1, page.Key)
                Assert.That(f.TabControl1.TabPages.Count = 1 AndAlso f.TabControl1.TabPages(0) Is page.Value, page.Key)
            Next
            ' The notes panel follows the chosen node.
            ClickNode(f.TreeView1, "Immunisations")
            Assert.That(f.RTFnotes.Text, Does.Contain("Imm"))
        End Using
    End Sub

    <Test>
    Public Sub CommencingAndCompletingTheServiceMarkItsItemsAndSetTheFlag()
        Dim r = NewRecord()
        Using f = Open(New FrmDrugMisuse)
            ClickNode(f.TreeView1, "BBV")
            f.RCOnES.Value = 1
            ' Commencing passes its own item and marks the plan items as failing. Seen shows that
            ' the hepatitis B mark is visible and failing too.
            Assert.That({Mark(f.RCOnES), Mark(f.RCManPlan), Mark(f.RCManPlanReview), Seen(f.RCHepB)}, [Is].EqualTo({"Pass", "Fail", "Fail", "Fail"}))
            Assert.That(Reread(r).GetFlag("DrugMisuseFlag") = "1" AndAlso f.BtnDisable.Visible)
            ' Completing clears the flag and swaps the buttons. Unticking commencement then
            ' removes both marks.
            f.RCOffES.Value = 1
            Assert.That(Mark(f.RCOffES), [Is].EqualTo("Pass"))
            Assert.That(Reread(r).GetFlag("DrugMisuseFlag") = "0" AndAlso f.BtnEnable.Visible)
            f.RCOnES.Value = 0
            Assert.That({Mark(f.RCOnES), Mark(f.RCManPlan)}, [Is].EqualTo({"", ""}))
        End Using
    End Sub

    <Test>
    Public Sub PopupButtonsSetAndClearTheFlag()
        Dim r = NewRecord()
        Using f = Open(New FrmDrugMisuse)
            f.BtnEnable.PerformClick()
            Assert.That(Reread(r).GetFlag("DrugMisuseFlag") = "1" AndAlso f.BtnDisable.Visible AndAlso Not f.BtnEnable.Visible)
            f.BtnDisable.PerformClick()
            Assert.That(Reread(r).GetFlag("DrugMisuseFlag") = "0" AndAlso f.BtnEnable.Visible AndAlso Not f.BtnDisable.Visible)
        End Using
    End Sub

    <Test>
    Public Sub PickingTheSMRDateTicksItWithThatDate()
        Dim r = NewRecord()
        Using f = Open(New FrmDrugMisuse)
            f.DateTimePicker2.Value = #1/15/2026#
            ' Picking a date ticks the item with that start date. Unticking puts the picker back
            ' to Main.DateConsult.
            Assert.That(f.RCSMR.Value = 1 AndAlso f.RCSMR.StartDate = #1/15/2026#)
            f.RCSMR.Value = 0
            Assert.That(f.RCSMR.Value = 0 AndAlso f.DateTimePicker2.Value = Main.DateConsult)
            f.DateTimePicker2.Value = #1/20/2026#
            ' After two picks in a row, the filed start date is the second one.
            f.DateTimePicker2.Value = #1/22/2026#
            f.ToolStripButton6.PerformClick()
            Assert.That(Filed(r, "9G2..")(0)("StartDate"), [Is].EqualTo(#1/22/2026#))
        End Using
    End Sub

    <Test>
    Public Sub HepBStatusAndImmunisationsAreFiledWithTheTickedCodes()
        Dim r = NewRecord()
        Using f = Open(New FrmDrugMisuse)
            ClickNode(f.TreeView1, "BBV")
            f.RCFullyImm.Value = 1
            f.RCImmOffered.Value = 1
            ' Offered stays ticked after fully immunised is unticked, and hepatitis B is then
            ' expected to show Pass.
            f.RCFullyImm.Value = 0
            Assert.That(Seen(f.RCHepB), [Is].EqualTo("Pass"))
            ' The combos are set through their inner ComboBox, just as Choose does.
            f.RcCHepB.Controls.OfType(Of ComboBox)().First().SelectedIndex = 2
            f.RcCHepA.Controls.OfType(Of ComboBox)().First().SelectedIndex = 1
            f.RCOpiate.Value = 1
            f.ToolStripButton6.PerformClick()
        End Using
        ' Each code must be filed exactly once from the combo choices and ticks above; the code is
        ' passed as the failure message.
        For Each code In {"68N3.", "65F2.", "65FA.", "E24.."}
            Assert.That(Filed(r, code).Length, [Is].EqualTo(1), code)
        Next
        Assert.That(Filed(r, "9N4Z.").Concat(Filed(r, "68N1.")), [Is].Empty)
    End Sub

End Class
