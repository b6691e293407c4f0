Imports hi_implanon

<TestFixture>
Public Class T008Implanon

    <SetUp>
    Public Sub ConsultToday()
        ' Every history date in these tests is counted back from Today, so the consultation date
        ' is set to Today before each test.
        Main.DateConsult = Today
    End Sub

    <Test>
    Public Sub OpensWithItsHistoryAndAllSixSummaryRows()
        Dim r = NewRecord()
        ' The extension "left arm" is expected in column 3 of summary row 3.
        AddHistory(r, "61KA.", "Insertion of subcutaneous contraceptive", "left arm", Today.AddDays(-100))
        AddHistory(r, "61KB.", "Check of subcutaneous contraceptive", "site fine", Today.AddDays(-10))
        Using f = Open(New FrmImplanon)
            Assert.That(f.Text, [Is].EqualTo("(Subcutaneous Contraception) Alex Sample - 0101701234"))
            Assert.That(f.TreeView1.Nodes.Find("Consent", True), Has.Length.EqualTo(1))
            Assert.That(f.Histgrid.Rows.Count, [Is].EqualTo(2))
            ' All six summary rows are present. Row 3 shows the insertion label, date and
            ' extension, and row 5 shows the check label and date.
            Assert.That(f.HistGridX.Rows.Count, [Is].EqualTo(6))
            Assert.That({f.HistGridX(1, 3).Value, f.HistGridX(2, 3).Value, f.HistGridX(3, 3).Value}, [Is].EqualTo({"Subcut Contraceptive insertion", Today.AddDays(-100).ToShortDateString(), "left arm"}))
            Assert.That({f.HistGridX(1, 5).Value, f.HistGridX(2, 5).Value}, [Is].EqualTo({"Subcut Contraceptive check", Today.AddDays(-10).ToShortDateString()}))
        End Using
    End Sub

    <Test>
    Public Sub TreeAndSummaryRowsOpenThePagesAndTheConsentForm()
        NewRecord()
        Using f = Open(New FrmImplanon)
            ' ES opens TabPage2 and Root opens TabPage1. Summary row 5 also leads to TabPage2.
            ClickNode(f.TreeView1, "ES")
            Assert.That(f.TabControl1.TabPages(0), [Is].SameAs(f.TabPage2))
            ClickNode(f.TreeView1, "Root")
            Assert.That(f.TabControl1.TabPages(0), [Is].SameAs(f.TabPage1))
            f.HistGridX.Focus()
            ClickCell(f.HistGridX, 5, 1)
            Assert.That(f.TabControl1.TabPages(0), [Is].SameAs(f.TabPage2))
            ' The Consent node opens the consent PDF instead of a page.
            Assert.That(Browsed(Sub() ClickNode(f.TreeView1, "Consent")), Does.Contain("/documentation/hi_consent.pdf"))
        End Using
    End Sub

    <Test>
    Public Sub ConsentMarksTheProceduresNotYetDoneAsFailedUntilUnticked()
        NewRecord()
        Using f = Open(New FrmImplanon)
            ' The consent tick alone marks insertion, removal and the claim as Fail.
            f.RCConsent.Value = 1
            Assert.That({Mark(f.RCConsent), Mark(f.RCInsertion), Mark(f.RCRemoval), Mark(f.RCES)}, [Is].EqualTo({"Pass", "Fail", "Fail", "Fail"}))
            f.RCInsertion.Value = 1
            Assert.That(Mark(f.RCInsertion), [Is].EqualTo("Pass"))
            ' Unticking consent clears the marks on unticked items, while RCInsertion, which is
            ' ticked itself, stays Pass.
            f.RCConsent.Value = 0
            Assert.That({Mark(f.RCConsent), Mark(f.RCInsertion), Mark(f.RCRemoval), Mark(f.RCES)}, [Is].EqualTo({"", "Pass", "", ""}))
        End Using
    End Sub

    <Test>
    Public Sub SaveFilesTheCheckNotPregnantAndTheChosenReasons()
        Dim r = NewRecord()
        Using f = Open(New FrmImplanon)
            f.RCCheck.Value = 1
            f.RCNotPreg.Value = 1
            ' The first control in each reason container is its combo box. With the check and
            ' not-pregnant ticks, these two choices are expected to file the four codes once each.
            CType(f.RcCProbs.Controls(0), ComboBox).SelectedIndex = 2
            CType(f.RcCRemoval.Controls(0), ComboBox).SelectedIndex = 9
            f.ToolStripButton6.PerformClick()
        End Using
        Assert.That({"61KB.", "27C..", "1BT..", "6125."}.Select(Function(c) Filed(r, c).Length), [Is].EqualTo({1, 1, 1, 1}))
    End Sub

    <Test>
    Public Sub SaveOffersConsentAndTheClaimThenFilesWhatWasAccepted()
        Dim r = NewRecord()
        Using f = Open(New FrmImplanon)
            f.RCInsertion.Value = 1
            ' With no consent or claim in the history, an insertion makes save ask twice, consent
            ' first. Yes files 892.., and No leaves 9kC.. unfiled.
            Dim asked = Answering(Sub() f.ToolStripButton6.PerformClick(), DialogResult.Yes, DialogResult.No)
            Assert.That(asked, Has.Count.EqualTo(2))
            Assert.That(asked(0), Does.StartWith("Consent should be recorded"))
            Assert.That(asked(1), Does.StartWith("A minor surgery enhanced service claim"))
        End Using
        Assert.That({"61KA.", "892..", "9kC.."}.Select(Function(c) Filed(r, c).Length), [Is].EqualTo({1, 1, 0}))
    End Sub

    <Test>
    Public Sub ConsentOf28DaysAgoAndAClaimTodayNeedNoReminder()
        Dim r = NewRecord()
        ' A consent 28 days back and a claim dated today make save ask nothing.
        AddHistory(r, "892..", "Informed consent for procedure", "", Today.AddDays(-28))
        AddHistory(r, "9kC..", "Minor surgery - enhanced service admin", "", Today)
        Using f = Open(New FrmImplanon)
            f.RCRemoval.Value = 1
            Assert.That(Answering(Sub() f.ToolStripButton6.PerformClick()), [Is].Empty)
        End Using
        ' Afterwards one entry each of 7G2H7, 892.. and 9kC.. is expected.
        Assert.That({"7G2H7", "892..", "9kC.."}.Select(Function(c) Filed(r, c).Length), [Is].EqualTo({1, 1, 1}))
    End Sub

End Class
