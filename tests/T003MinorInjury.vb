Imports hi_minorinjury

''' <summary>
''' Tests FrmMinorInjury on a fresh record each time. ToolStripButton6 saves, and Answering catches
''' the reminder that a save without a claim raises.
''' </summary>
<TestFixture>
Public Class T003MinorInjury

    <Test>
    Public Sub OpensWithTheTopicsAndTheSummaryRows()
        Dim r = NewRecord()
        AddHistory(r, "9kB0.", "Minor injury enhanced service", "Claimed", #1/12/2026#)
        AddHistory(r, "S8z..", "Laceration of finger", "", #1/10/2026#)
        Using f = Open(New FrmMinorInjury)
            Assert.That(f.Text, Does.StartWith("(Minor Injury) Alex Sample"))
            Assert.That(f.TreeView1.Nodes(0).Nodes.Count, [Is].EqualTo(14))
            ' The service's summary row shows the date day-first along with the extension. The
            ' next row groups the laceration under Injury.
            Assert.That({f.HistGridX.Rows(1).Cells(1).Value, f.HistGridX.Rows(1).Cells(2).Value, f.HistGridX.Rows(1).Cells(3).Value}, [Is].EqualTo({"Minor injury - enhanced service", "12/01/2026", "Claimed"}))
            Assert.That({f.HistGridX.Rows(2).Cells(1).Value, f.HistGridX.Rows(2).Cells(3).Value}, [Is].EqualTo({"Injury", "Laceration of finger"}))
        End Using
    End Sub

    <Test>
    Public Sub EachTopicAndSummaryRowShowsItsPage()
        NewRecord()
        Using f = Open(New FrmMinorInjury)
            ' Each of the fourteen topic nodes should leave only its own page in TabPages, titled
            ' as the node is.
            For Each node As TreeNode In f.TreeView1.Nodes(0).Nodes
                ClickNode(f.TreeView1, node.Name)
                Assert.That(f.TabControl1.TabPages.Count = 1 AndAlso f.TabControl1.TabPages(0).Text = node.Text, node.Text)
            Next
            ClickCell(f.HistGridX, 1)
            Assert.That(f.TabControl1.TabPages(0), [Is].SameAs(f.TabPage1))
        End Using
    End Sub

    <Test>
    Public Sub TickingTheClaimMarksItPass()
        NewRecord()
        Using f = Open(New FrmMinorInjury)
            f.RCES.Value = 1
            Assert.That(Mark(f.RCES), [Is].EqualTo("Pass"))
            f.RCES.Value = 0
            ' Null is expected, not merely an empty Mark: unticking removes the image.
            Assert.That(f.RCES.LblStatus.Image, [Is].Null)
        End Using
    End Sub

    <Test>
    Public Sub SavingInjuriesWithoutAClaimRemindsOnceAndFilesThem()
        Dim r = NewRecord()
        Using f = Open(New FrmMinorInjury)
            f.RCSutureSkin.Value = 1
            f.RCBurn.Value = 1
            ' One box is expected. Answering No lets the save go on, and both ticks are filed, one
            ' row each.
            Dim shown = Answering(Sub() f.ToolStripButton6.PerformClick(), DialogResult.No)
            Assert.That(shown.Count, [Is].EqualTo(1))
            Assert.That(Filed(r, "7G21z").Length + Filed(r, "SH9..").Length, [Is].EqualTo(2))
        End Using
    End Sub

    <Test>
    Public Sub YesToTheReminderKeepsTheFormOpenOnTheSummary()
        Dim r = NewRecord()
        Using f = Open(New FrmMinorInjury)
            ClickNode(f.TreeView1, "Burns")
            f.ActiveControl = f.RCBurn
            f.RCBurn.Value = 1
            ' Answering Yes stops the save: the form stays up on the summary page and nothing is
            ' filed.
            Answering(Sub() f.ToolStripButton6.PerformClick(), DialogResult.Yes)
            Assert.That(f.Visible AndAlso f.TabControl1.TabPages(0) Is f.TabPage1)
            Assert.That(Filed(r, "SH9.."), [Is].Empty)
        End Using
    End Sub

    <Test>
    Public Sub ViewAllHistoryListsEachMinorInjuryRowOnce()
        Dim r = NewRecord()
        AddHistory(r, "9kB0.", "Minor injury enhanced service", "", #1/12/2026#)
        AddHistory(r, "7G2D5", "Suture of skin", "", #1/12/2026#)
        AddHistory(r, "E24..", "Drug dependence", "", #1/12/2026#)
        Dim listed As List(Of Object)
        Using f = Open(New FrmMinorInjury)
            ' EquivalentTo ignores order. The drug dependence row must not be listed, and neither
            ' of the other rows may appear twice.
            listed = Shown(Of cyreza.FrmHistGrid, List(Of Object))(AddressOf f.BtnHistory.PerformClick, Function(g) g.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(row) row.Cells(1).Value).ToList())
        End Using
        Assert.That(listed, [Is].EquivalentTo({"Minor injury enhanced service", "Suture of skin"}))
    End Sub

    <Test>
    Public Sub ChangingTheConsultationDateRedatesTheEntries()
        Dim r = NewRecord()
        Using f = Open(New FrmMinorInjury)
            ' The date is set before the ticks. With the claim ticked, no box is expected, and
            ' Answering with no answers would cancel and report any box that did show.
            f.DateTimePicker1.Value = #2/1/2026#
            f.RCES.Value = 1
            f.RCSutureSkin.Value = 1
            Assert.That(Answering(Sub() f.ToolStripButton6.PerformClick()), [Is].Empty)
            ' The filed start date follows the picker, not the day the test runs.
            Assert.That(Filed(r, "7G21z")(0)("StartDate"), [Is].EqualTo(#2/1/2026#))
        End Using
    End Sub

End Class
