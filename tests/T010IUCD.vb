Imports hi_iucd

<TestFixture>
Public Class T010IUCD

    <SetUp>
    Public Sub Consultation()
        ' Every history date is counted back from Today, so the consultation date is set to Today
        ' before each test.
        Main.DateConsult = Today
    End Sub

    ''' <summary>A record with an indication, counselling and "screening not indicated" some days back.</summary>
    Private Function Prepared(ByVal daysBack As Integer) As NewGpass.Record
        Dim r = NewRecord()
        ' All three prerequisites share one date, so daysBack alone decides how old they are when
        ' save checks them.
        AddHistory(r, "K5920", "Menorrhagia", "", Today.AddDays(-daysBack))
        AddHistory(r, "677B.", "IUCD counselling", "Options discussed", Today.AddDays(-daysBack))
        AddHistory(r, "8I6h.", "Chlamydia screening not indicated", "", Today.AddDays(-daysBack))
        Return r
    End Function

    <Test>
    Public Sub OpensWithHistoryAndPaymentSummary()
        Dim r = Prepared(10)
        ' #6/1/2025# is 1 June 2025, which summary row 2 shows as "01/06/2025".
        AddHistory(r, "6151.", "IUCD fitted", "", #6/1/2025#)
        Using f = Open(New FrmIUCD)
            Assert.That(f.Text, Does.StartWith("(IUCD) Alex Sample"))
            ' The Root node is found by key and must have exactly two children.
            Assert.That(f.TreeView1.Nodes("Root").Nodes.Count, [Is].EqualTo(2))
            ' The history grid has four rows: the three prepared entries plus the fitting.
            Assert.That(f.Histgrid.Rows.Count, [Is].EqualTo(4))
            Assert.That(f.HistGridX.Rows(2).Cells(1).Value, [Is].EqualTo("IUCD fitted/re-fitted"))
            Assert.That(f.HistGridX.Rows(2).Cells(2).Value, [Is].EqualTo("01/06/2025"))
            Assert.That(f.HistGridX.Rows(4).Cells(3).Value, [Is].EqualTo("Options discussed"))
            ' 8I6h. (screening not indicated) is read from the history and counts as screening.
            Assert.That(f.HistGridX.Rows(5).Cells(2).Value, [Is].EqualTo(Today.AddDays(-10).ToShortDateString()))
            Assert.That(Mark(f.RCNotIndicated), [Is].EqualTo("Pass"))
        End Using
    End Sub

    <Test>
    Public Sub TreeAndSummaryRowsOpenTheirPages()
        NewRecord()
        Using f = Open(New FrmIUCD)
            ClickNode(f.TreeView1, "Checks")
            ' Single() checks that exactly one page is shown. The Checks node also loads notes
            ' that mention Check.
            Assert.That(f.TabControl1.TabPages.Cast(Of TabPage).Single(), [Is].SameAs(f.TabPage3))
            Assert.That(f.RTFnotes.Text, Does.Contain("Check"))
            ' Summary row 3 opens TabPage2, and row 6 opens TabPage3.
            ClickCell(f.HistGridX, 3)
            Assert.That(f.TabControl1.TabPages.Cast(Of TabPage).Single(), [Is].SameAs(f.TabPage2))
            ClickCell(f.HistGridX, 6)
            Assert.That(f.TabControl1.TabPages.Cast(Of TabPage).Single(), [Is].SameAs(f.TabPage3))
            ClickNode(f.TreeView1, "Root")
            Assert.That(f.TabControl1.TabPages.Cast(Of TabPage).Single(), [Is].SameAs(f.TabPage1))
        End Using
    End Sub

    <Test>
    Public Sub TicksMarkTheirGroups()
        NewRecord()
        Using f = Open(New FrmIUCD)
            ClickNode(f.TreeView1, "ES")
            f.RCCounselling.Value = 1
            Assert.That(Mark(f.RCCounselling), [Is].EqualTo("Pass"))
            ' A first prerequisite with no fitting today marks the claim and the fitting as missing.
            Assert.That(Mark(f.RCES), [Is].EqualTo("Fail"))
            Assert.That(Seen(f.RCFitting), [Is].EqualTo("Fail"))
            ' The menorrhagia tick passes the indication group, and the not-indicated tick passes
            ' the screening group.
            f.RCMenorrhagia.Value = 1
            f.RCNotIndicated.Value = 1
            Assert.That(Seen(f.RCIndication), [Is].EqualTo("Pass"))
            Assert.That(Seen(f.RCScreening), [Is].EqualTo("Pass"))
            ' With the fitting ticked, ticking the claim passes both.
            f.RCFitted.Value = 1
            f.RCES.Value = 1
            Assert.That(Mark(f.RCFitting), [Is].EqualTo("Pass"))
            Assert.That(Mark(f.RCES), [Is].EqualTo("Pass"))
            ' Unticking clears each of these marks to an empty string.
            f.RCFitted.Value = 0
            f.RCCounselling.Value = 0
            Assert.That(Mark(f.RCFitting), [Is].EqualTo(""))
            Assert.That(Mark(f.RCCounselling), [Is].EqualTo(""))
        End Using
    End Sub

    <Test>
    Public Sub SaveFilesTheTicksAndChoices()
        Dim r = NewRecord()
        Using f = Open(New FrmIUCD)
            ' Seven ticks, two choices, and the type and batch are entered. With all of these
            ' present, save raises no prompt and closes the form.
            For Each rc In {f.RCReFitted, f.RCMenorrhagia, f.RCCounselling, f.RCTestDone, f.RCES, f.RCRemoval, f.RCProb}
                rc.Value = 1
            Next
            Choose(f.RcCRemoval, 1)
            Choose(f.RcCProblems, 4)
            f.TxtType.Text = "T-Safe"
            f.TxtBatch.Text = "B12"
            Assert.That(Answering(Sub() f.ToolStripButton6.PerformClick()), [Is].Empty)
            Assert.That(f.IsDisposed)
        End Using
        ' Type and batch are joined into the extension of 6153..
        Assert.That(Filed(r, "6153.")(0)("ReadCodeMeaningExtension"), [Is].EqualTo("(Type: T-Safe / Batch: B12)"))
        ' Each of these eight codes is filed exactly once, and 9N4Z. is not filed at all.
        For Each code In {"K5920", "677B.", "43U..", "9kA0.", "6152.", "K596.11", "6155.", "615B."}
            Assert.That(Filed(r, code), Has.Length.EqualTo(1), code)
        Next
        Assert.That(Filed(r, "9N4Z."), [Is].Empty)
    End Sub

    <Test>
    Public Sub YesToAmendKeepsTheFormAndTypeIsAddedOnce()
        Dim r = NewRecord()
        Using f = Open(New FrmIUCD)
            f.RCFitted.Value = 1
            f.TxtType.Text = "T"
            ' A fitting with no indication, counselling, screening or claim gives one prompt
            ' covering all of them. Yes keeps the form open with nothing filed.
            Dim shown = Answering(Sub() f.ToolStripButton6.PerformClick(), DialogResult.Yes)
            Assert.That(shown.Single(), Does.Contain("indication for IUCD, counselling and Chlamydia screening").And.Contain("enhanced service claim"))
            Assert.That(f.IsDisposed, [Is].False)
            Assert.That(Filed(r, "6151."), [Is].Empty)
            ' Saving again and answering No files 6151.; its extension holds the type only once
            ' and leaves the batch empty.
            Answering(Sub() f.ToolStripButton6.PerformClick(), DialogResult.No)
        End Using
        Assert.That(Filed(r, "6151.")(0)("ReadCodeMeaningExtension"), [Is].EqualTo("(Type: T / Batch: )"))
    End Sub

    <Test>
    Public Sub ClaimTickedStillAsksForMissingPrerequisites()
        Dim r = NewRecord()
        Using f = Open(New FrmIUCD)
            f.RCFitted.Value = 1
            f.RCES.Value = 1
            ' With the claim ticked, the prompt names the 3-month prerequisites but not the claim.
            ' After No, 9kA0. is still filed.
            Dim shown = Answering(Sub() f.ToolStripButton6.PerformClick(), DialogResult.No)
            Assert.That(shown.Single(), Does.Contain("3 months").And.Not.Contain("claim should"))
        End Using
        Assert.That(Filed(r, "9kA0."), Has.Length.EqualTo(1))
    End Sub

    <Test>
    Public Sub PrerequisitesWithinThreeMonthsLeaveOnlyTheClaimPrompt()
        ' Prerequisites dated 92 days back still pass, so the only prompt is about the claim, and
        ' Yes files 9kA0..
        Dim r = Prepared(92)
        Using f = Open(New FrmIUCD)
            f.RCFitted.Value = 1
            Dim shown = Answering(Sub() f.ToolStripButton6.PerformClick(), DialogResult.Yes)
            Assert.That(shown.Single(), Does.Contain("Do you wish to record and enhanced service claim?"))
        End Using
        Assert.That(Filed(r, "9kA0."), Has.Length.EqualTo(1))
    End Sub

    <Test>
    Public Sub FittedByOtherProviderSkipsTheChecks()
        Dim r = NewRecord()
        Using f = Open(New FrmIUCD)
            f.RCFitted.Value = 1
            ' CmboOther index 3 puts "Other Practice" into the filed text and skips every prompt.
            f.CmboOther.SelectedIndex = 3
            f.TxtType.Text = "T"
            f.TxtBatch.Text = "B"
            Assert.That(Answering(Sub() f.ToolStripButton6.PerformClick()), [Is].Empty)
        End Using
        Assert.That(Filed(r, "6151.")(0)("ReadCodeMeaningExtension"), [Is].EqualTo("IUCD fitted - Other Practice (Type: T / Batch: B)"))
    End Sub

End Class
