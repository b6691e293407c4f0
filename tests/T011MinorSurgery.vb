Imports sellarel

<TestFixture>
Public Class T011MinorSurgery

    ''' <summary>
    ''' Runs before every test here, pinning the consultation date to today so that history dated
    ''' with Today.AddDays offsets is measured against the same day the form treats as the
    ''' consultation.
    ''' </summary>
    <SetUp>
    Public Sub Consultation()
        Main.DateConsult = Today
    End Sub

    <Test>
    Public Sub OpensWithHistoryAndPaymentSummary()
        Dim r = NewRecord()
        ' The consent carries "Signed" as its third argument, and the summary grid shows that text
        ' in place of the description.
        AddHistory(r, "8923.", "Consent given for minor surgery procedure", "Signed", Today.AddDays(-5))
        AddHistory(r, "9879.", "Minor surgery done - incision", "", #10/1/2026#)
        AddHistory(r, "4K12.", "Specimen sent for histology", "", #10/1/2026#)
        AddHistory(r, "85B3.11", "Trigger finger injection", "", #9/1/2026#)
        Using f = Open(New FrmMinorSurgery)
            Assert.That(f.Text, Does.StartWith("(Minor Surgery) Alex Sample"))
            Assert.That(f.LblVersion.Text, [Is].EqualTo("Version " & FrmBlank.HiGVersion))
            ' Four history entries give four history rows, while the tree's root holds five child
            ' nodes for this record.
            Assert.That(f.TreeView1.Nodes("Root").Nodes.Count, [Is].EqualTo(5))
            Assert.That(f.Histgrid.Rows.Count, [Is].EqualTo(4))
            Assert.That(f.HistGridX.Rows(2).Cells(3).Value, [Is].EqualTo("Signed"))
            Assert.That(f.HistGridX.Rows(3).Cells(3).Value, [Is].EqualTo("Minor surgery done - incision"))
            ' The summary shows dates day-first, so the month-first literal above reads with day
            ' and month swapped.
            Assert.That(f.HistGridX.Rows(4).Cells(2).Value, [Is].EqualTo("01/10/2026"))
        End Using
    End Sub

    <Test>
    Public Sub TreeAndSummaryRowsOpenTheirPagesAndTheConsentDocument()
        NewRecord()
        Using f = Open(New FrmMinorSurgery)
            ClickNode(f.TreeView1, "Injections")
            ' Single() fails unless exactly one page is left, so each of these checks also proves
            ' that the click removed every other tab page.
            Assert.That(f.TabControl1.TabPages.Cast(Of TabPage).Single(), [Is].SameAs(f.TabPage4))
            ' Summary row 2 is the consent row; clicking it opens its page and loads the consent
            ' text into the notes box.
            ClickCell(f.HistGridX, 2)
            Assert.That(f.TabControl1.TabPages.Cast(Of TabPage).Single(), [Is].SameAs(f.TabPage2))
            Assert.That(f.RTFnotes.Text, Does.Contain("Consent"))
            ClickCell(f.HistGridX, 4)
            Assert.That(f.TabControl1.TabPages.Cast(Of TabPage).Single(), [Is].SameAs(f.TabPage5))
            ' The consent node opens a PDF through the browser rather than switching to a tab
            ' page.
            Assert.That(Browsed(Sub() ClickNode(f.TreeView1, "Consent")), Does.Contain("consent.pdf"))
        End Using
    End Sub

    <Test>
    Public Sub TicksMarkTheProcedureAndClaim()
        NewRecord()
        Using f = Open(New FrmMinorSurgery)
            ClickNode(f.TreeView1, "ES")
            ' With nothing ticked, the procedure group carries no mark.
            Assert.That(Seen(f.RCProcedure), [Is].Empty)
            f.RCConsent.Value = 1
            Assert.That(Mark(f.RCConsent), [Is].EqualTo("Pass"))
            ' Consent with no procedure ticked marks the procedure and the claim as missing.
            Assert.That(Seen(f.RCProcedure), [Is].EqualTo("Fail"))
            Assert.That(Mark(f.RCES), [Is].EqualTo("Fail"))
            ' One procedure tick is enough to clear the group's failure, while the claim passes
            ' only once it is ticked itself.
            f.RCInjection.Value = 1
            f.RCES.Value = 1
            Assert.That(Seen(f.RCProcedure), [Is].EqualTo("Pass"))
            Assert.That(Mark(f.RCES), [Is].EqualTo("Pass"))
            f.RCInjection.Value = 0
            f.RCES.Value = 0
            f.RCConsent.Value = 0
            ' Unticking all three brings every mark back to empty, so the marks follow the current
            ' ticks and do not stay set.
            Assert.That({Seen(f.RCProcedure), Mark(f.RCES), Mark(f.RCConsent)}, [Is].All.EqualTo(""))
        End Using
    End Sub

    <Test>
    Public Sub SaveRemindsOfConsentAndClaimThenFiles()
        Dim r = NewRecord()
        Using f = Open(New FrmMinorSurgery)
            ' Neither consent nor the claim is ticked or on record, so the save asks about both,
            ' in that order.
            For Each rc In {f.RCExcision, f.RCInjection, f.RCKnee, f.RCHistology}
                rc.Value = 1
            Next
            Dim shown = Answering(Sub() f.ToolStripButton6.PerformClick(), DialogResult.Yes, DialogResult.Yes)
            Assert.That(shown, Has.Count.EqualTo(2))
            Assert.That(shown(0), Does.Contain("Do you wish to record consent?"))
            Assert.That(shown(1), Does.Contain("Do you wish to record an enhanced service claim?"))
            Assert.That(f.IsDisposed)
        End Using
        ' Six codes come from four ticks: the consent and claim codes, never ticked here, are
        ' filed because of the two Yes answers; the second argument names the code in a failure
        ' message.
        For Each code In {"987A.", "9877.", "7K6Z7", "4K12.", "8923.", "9kC.."}
            Assert.That(Filed(r, code), Has.Length.EqualTo(1), code)
        Next
        Assert.That(Filed(r, "9N4Z."), [Is].Empty)
    End Sub

    <Test>
    Public Sub ConsentWithin28DaysAndClaimTodayNeedNoReminder()
        Dim r = NewRecord()
        ' Twenty-eight days back still counts as recent consent, so the window includes its last
        ' day.
        AddHistory(r, "8923.", "Consent given for minor surgery procedure", "", Today.AddDays(-28))
        AddHistory(r, "9kC..", "Minor surgery - enhanced service claim", "", Today)
        Using f = Open(New FrmMinorSurgery)
            f.RCIncision.Value = 1
            ' Answering with no answers supplied returns an empty list, which shows that the save
            ' raised no question at all.
            Assert.That(Answering(Sub() f.ToolStripButton6.PerformClick()), [Is].Empty)
        End Using
        Assert.That(Filed(r, "9879."), Has.Length.EqualTo(1))
    End Sub

End Class
