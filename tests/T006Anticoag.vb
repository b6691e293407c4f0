Imports cyreza
Imports hi_anticoag

''' <summary>
''' Each test drives FrmAnticoag on a fresh record. Flag values are read back from the record with
''' Reread, so the assertions see what the form stored.
''' </summary>
<TestFixture>
Public Class T006Anticoag

    <Test>
    Public Sub OpensWithTreeAndTheFlagsButton()
        Dim r = NewRecord()
        ' With the flag already at "1", only the disable button is expected to show.
        r.SetFlag("AnticoagFlag", "1")
        Using f = Open(New FrmAnticoag)
            Assert.That(f.Text, Does.StartWith("(Anticoagulation) Alex Sample"))
            ' The root node is expected to have exactly three children.
            Assert.That(f.TreeView1.Nodes(0).Nodes.Count, [Is].EqualTo(3))
            Assert.That(f.BtnDisable.Visible And Not f.BtnEnable.Visible)
        End Using
    End Sub

    <Test>
    Public Sub ShowsHistoryAndEachSummaryRowUnderItsLabel()
        Dim r = NewRecord()
        AddHistory(r, "66Q5.", "Warfarin therapy stopped", "", #2/1/2026#)
        AddHistory(r, "9k20.", "Anticoag - enhanced service complete", "", #2/2/2026#)
        ' 9N0.. is not an anticoagulation code, so the history grid lists two rows, not three.
        AddHistory(r, "9N0..", "Not an anticoagulation code", "", #2/3/2026#)
        Using f = Open(New FrmAnticoag)
            Assert.That(f.Histgrid.Rows.Count, [Is].EqualTo(2))
            ' The summary grid has eleven rows. Row 8 is the "Locus of care" heading, and rows 9
            ' and 10 take the stopped-therapy entry and the completed-service entry.
            Assert.That(f.HistGridX.Rows.Count, [Is].EqualTo(11))
            Assert.That(f.HistGridX.Rows(8).Cells(1).Value, [Is].EqualTo("Locus of care"))
            Assert.That(f.HistGridX.Rows(9).Cells(1).Value, [Is].EqualTo("Warfarin therapy stopped"))
            Assert.That(f.HistGridX.Rows(10).Cells(1).Value, [Is].EqualTo("Anticoag - enhanced service complete"))
            ' #2/2/2026# is 2 February 2026, shown as "02/02/2026".
            Assert.That(f.HistGridX.Rows(10).Cells(2).Value, [Is].EqualTo("02/02/2026"))
        End Using
    End Sub

    <Test>
    Public Sub NavigatesByTreeAndBySummaryRow()
        NewRecord()
        Using f = Open(New FrmAnticoag)
            ClickNode(f.TreeView1, "Treatment")
            ' Comparing the whole TabPages collection with a single page checks that only the
            ' chosen page is shown.
            Assert.That(f.TabControl1.TabPages.Cast(Of TabPage), [Is].EqualTo({f.TabPage4}))
            ' Summary row 1 opens TabPage2, and row 10 goes back to TabPage4.
            ClickCell(f.HistGridX, 1)
            Assert.That(f.TabControl1.TabPages.Cast(Of TabPage), [Is].EqualTo({f.TabPage2}))
            ClickCell(f.HistGridX, 10)
            Assert.That(f.TabControl1.TabPages.Cast(Of TabPage), [Is].EqualTo({f.TabPage4}))
        End Using
    End Sub

    <Test>
    Public Sub EnhancedServiceRatesItsItemsAndKeepsTheFlag()
        Dim r = NewRecord()
        AddHistory(r, "66Q6.", "Warfarin therapy started", "", #1/10/2026#)
        Using f = Open(New FrmAnticoag)
            ClickNode(f.TreeView1, "ES")
            ' 66Q6. is already in the history, so after the service tick RCStarted passes while
            ' the diagnosis group and the duration fail.
            f.RCES.Value = 1
            Assert.That(Seen(f.RCDiagnosis), [Is].EqualTo("Fail"))
            Assert.That(Mark(f.RCStarted), [Is].EqualTo("Pass"), "recorded before")
            Assert.That(Mark(f.RCDuration), [Is].EqualTo("Fail"))
            ' The record starts without the flag, yet ticking the service stores it as "1".
            ' Ticking RCESOff then stores "0" and swaps the two buttons.
            Assert.That(Reread(r).GetFlag("AnticoagFlag"), [Is].EqualTo("1"))
            Assert.That(f.BtnDisable.Visible And Not f.BtnEnable.Visible)
            f.RCDuration.Value = 1
            Assert.That(Mark(f.RCDuration), [Is].EqualTo("Pass"))
            f.RCESOff.Value = 1
            Assert.That(Reread(r).GetFlag("AnticoagFlag"), [Is].EqualTo("0"))
            Assert.That(f.BtnEnable.Visible And Not f.BtnDisable.Visible)
        End Using
    End Sub

    <Test>
    Public Sub UntickingTheServiceKeepsTheFlagWhileHistoryShowsItCurrent()
        Dim r = NewRecord()
        AddHistory(r, "9k2..", "Anticoag - enhanced service", "", #1/10/2026#)
        r.SetFlag("AnticoagFlag", "1")
        Using f = Open(New FrmAnticoag)
            ' With 9k2.. in the history the service is still current, so ticking and then
            ' unticking leaves the stored flag at "1".
            f.RCES.Value = 1
            f.RCES.Value = 0
            Assert.That(Reread(r).GetFlag("AnticoagFlag"), [Is].EqualTo("1"))
        End Using
    End Sub

    <Test>
    Public Sub SavesTargetInrAndDurationAsExtensions()
        Dim r = NewRecord()
        Using f = Open(New FrmAnticoag)
            ' The INR bounds are filed on 66Q7. as "from to to" text, and the duration is filed on
            ' 66QZ. as "Planned duration - number unit". Single demands exactly one entry of each.
            f.CmboINRFrom.SelectedItem = "2.0"
            f.CmboINRTo.SelectedItem = "3.0"
            f.RCDuration.Value = 1
            ' The duration number is entered through the item's text box after the item is ticked.
            f.RCDuration.vTextBox.Text = "6"
            f.CmboDuration.SelectedItem = "Months"
            f.ToolStripButton6.PerformClick()
        End Using
        Assert.That(Filed(r, "66Q7.").Single()("ReadCodeMeaningExtension"), [Is].EqualTo("2.0 to 3.0"))
        Assert.That(Filed(r, "66QZ.").Single()("ReadCodeMeaningExtension"), [Is].EqualTo("Planned duration - 6 Months"))
    End Sub

    <Test>
    Public Sub ViewsTheInrResults()
        Dim r = NewRecord()
        AddHistory(r, "42QE.", "INR", "2.5", #1/20/2026#)
        AddHistory(r, "66Q6.", "Warfarin therapy started", "", #1/10/2026#)
        Using f = Open(New FrmAnticoag)
            ClickNode(f.TreeView1, "Treatment")
            ' Shown captures the FrmHistGrid that BtnINR opens. Joining cells 1 and 2 gives
            ' description and value, and only the 42QE. entry is expected there.
            Dim rows = Shown(Sub() f.BtnINR.PerformClick(), Function(g As FrmHistGrid) g.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(x) x.Cells(1).Value & " " & x.Cells(2).Value).ToList())
            Assert.That(rows, [Is].EqualTo({"INR 2.5"}))
            ' The shared HistArray is expected to be empty once the results window has been shown.
            Assert.That(FrmAnticoag.HistArray, [Is].Empty)
        End Using
    End Sub

    <Test>
    Public Sub OpensTheWarfarinLeaflet()
        NewRecord()
        Using f = Open(New FrmAnticoag)
            ' Raise calls the protected OnLinkClicked with the label's first link, as a user's
            ' click on the link would.
            Dim url = Browsed(Sub() Raise(f.LblWarfarinInfo, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(f.LblWarfarinInfo.Links(0))))
            Assert.That(url, Does.Contain("Warfarin%20generic%20patient%20information%20leaflet"))
        End Using
    End Sub

End Class
