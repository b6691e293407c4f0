Imports cyreza

''' <summary>
''' Runs FrmNPT against a fresh record per test. A flag set with SetFlag before Open decides which
''' popup button the form shows.
''' </summary>
<TestFixture>
Public Class T002NPT

    <Test>
    Public Sub OpensWithListsTreeAndPopupFlag()
        Dim r = NewRecord()
        r.SetFlag("NPTFlag", "1")
        Using f = Open(New FrmNPT)
            Assert.That(f.Text, Does.StartWith("(NPT) Alex Sample"))
            Assert.That(f.RcCProtein.rclist, Has.Count.EqualTo(6))
            Assert.That(f.RcCLeft.rclist, Has.Count.EqualTo(14))
            Assert.That(f.TreeView1.Nodes(0).Nodes, Has.Count.EqualTo(3))
            Assert.That(f.BtnDisable.Visible And Not f.BtnEnable.Visible)
        End Using
    End Sub

    <Test>
    Public Sub ShowsHistorySummaryAndPrescription()
        Dim r = NewRecord()
        AddHistory(r, "9kD..", "NPT - enhanced service", "", #6/1/2025#)
        AddHistory(r, "66P5.", "High risk drug treatment started", "[Methotrexate]", #6/2/2025#)
        AddHistory(r, "N040.", "Rheumatoid arthritis", "", #5/1/2025#)
        AddHistory(r, "H33..", "Asthma", "", #7/1/2025#)
        AddPrescription(r, "10010300", "Methotrexate 2.5mg tablets", #6/3/2025#)
        ' Main.Prescriptions is shared and nothing here restores it, so tests that run later also
        ' see False.
        Main.Prescriptions = False
        Using f = Open(New FrmNPT)
            ' Four history rows and one prescription go in. Histgrid expects three, topped by the
            ' treatment-start row, while the summary grid places the extension, diagnosis and drug
            ' name on rows 2 to 4.
            Assert.That(f.Histgrid.Rows.Count, [Is].EqualTo(3))
            Assert.That(f.Histgrid.Rows(0).Cells(1).Value, [Is].EqualTo("High risk drug treatment started"))
            Assert.That(f.HistGridX.Rows(2).Cells(3).Value, [Is].EqualTo("[Methotrexate]"))
            Assert.That(f.HistGridX.Rows(3).Cells(3).Value, [Is].EqualTo("Rheumatoid arthritis"))
            Assert.That(f.HistGridX.Rows(4).Cells(3).Value, [Is].EqualTo("Methotrexate 2.5mg tablets"))
            ' Clicking the diagnosis's summary row is expected to bring up TabPage2.
            ClickCell(f.HistGridX, 3)
            Assert.That(f.TabControl1.TabPages(0), [Is].SameAs(f.TabPage2))
        End Using
    End Sub

    <Test>
    Public Sub ShowsEachListedDiagnosisPastAnUndatedStopAndAShortChapter()
        Dim r = NewRecord()
        AddHistory(r, "M1541", "Psoriatic arthropathy", "", #5/1/2025#)
        ' Rows.Add alone leaves the row in memory only. The AddPrescription call below writes
        ' r.Data, so this row with no first date reaches the file too.
        r.History.Rows.Add(DBNull.Value, #6/1/2025#, "9kD0.", "NPT - enhanced service complete", "")
        AddPrescription(r, "0105", "Prednisolone 5mg tablets", #6/3/2025#)
        Using f = Open(New FrmNPT)
            ' The four-digit chapter must not stop the prescription from reaching row 4, and the
            ' undated row must not stop the diagnosis from reaching row 3.
            Assert.That(f.HistGridX.Rows(3).Cells(3).Value, [Is].EqualTo("Psoriatic arthropathy"))
            Assert.That(f.HistGridX.Rows(4).Cells(3).Value, [Is].EqualTo("Prednisolone 5mg tablets"))
        End Using
    End Sub

    <Test>
    Public Sub NavigatesByTheTree()
        NewRecord()
        Using f = Open(New FrmNPT)
            ' ClickNode finds nodes by key at any depth. The third node opens a browser, which
            ' Browsed swaps for the stub; Browsed then returns the address the stub was asked to
            ' open.
            ClickNode(f.TreeView1, "ES")
            Assert.That(f.TabControl1.TabPages(0), [Is].SameAs(f.TabPage2))
            ClickNode(f.TreeView1, "Monitoring")
            Assert.That(f.TabControl1.TabPages(0), [Is].SameAs(f.TabPage3))
            Assert.That(Browsed(Sub() ClickNode(f.TreeView1, "CKS")), Does.Contain("http://www.cks.nhs.uk/dmards"))
        End Using
    End Sub

    <Test>
    Public Sub RefusesATreatmentStartWithoutADrug()
        Dim r = NewRecord()
        Using f = Open(New FrmNPT)
            ClickNode(f.TreeView1, "ES")
            ' Setting ActiveControl puts focus on the item, as the user's tick would. The expected
            ' refusal shows one box, answered OK, and leaves the form open on the item's page.
            f.ActiveControl = f.RCStarted
            f.RCStarted.Value = 1
            Dim shown = Answering(Sub() f.ToolStripButton6.PerformClick(), DialogResult.OK)
            Assert.That(shown(0), Does.Contain("without indicating a drug name"))
            Assert.That(f.IsDisposed, [Is].False)
            Assert.That(f.TabControl1.TabPages(0), [Is].SameAs(f.TabPage2))
        End Using
        ' Read after disposal: the refused save filed no treatment-start row.
        Assert.That(Filed(r, "66P5."), [Is].Empty)
    End Sub

    <Test>
    Public Sub FilesTheDrugBloodsAndAppointments()
        Dim r = NewRecord()
        Using f = Open(New FrmNPT)
            f.RCStarted.Value = 1
            f.CmboDrug.SelectedItem = "Methotrexate"
            f.TxtDuration.Text = "6 months"
            f.RCBloods.Value = 1
            f.ListBloods.SetItemChecked(0, True)
            f.ListBloods.SetItemChecked(2, True)
            f.RCApp.Value = 1
            f.DTPickerApp.Value = #3/4/2026#
            f.RCNextBloods.Value = 1
            f.DTPickerNextBloods.Value = #5/6/2026#
            f.ToolStripButton6.PerformClick()
        End Using
        ' Extensions are built from the form's inputs. The drug goes in brackets before the
        ' duration, and checked blood tests are joined with a comma; item 1 is unchecked, so it is
        ' skipped. Picker dates are written day-first, as dd/MM/yyyy.
        Assert.That(Filed(r, "66P5.")(0)("ReadCodeMeaningExtension"), [Is].EqualTo("[Methotrexate] Duration - 6 months"))
        Assert.That(Filed(r, "414..")(0)("ReadCodeMeaningExtension"), [Is].EqualTo("FBC, LFT's"))
        Assert.That(Filed(r, "6612.")(0)("ReadCodeMeaningExtension"), [Is].EqualTo("04/03/2026"))
        Assert.That(Filed(r, "41B1.")(0)("ReadCodeMeaningExtension"), [Is].EqualTo("Next blood tests due - 06/05/2026"))
    End Sub

    <Test>
    Public Sub ShowsTheMonitoringHistory()
        Dim r = NewRecord()
        AddHistory(r, "4692.", "Urine blood test negative", "", #9/1/2025#)
        AddHistory(r, "414..", "Blood sent to lab", "FBC", #9/2/2025#)
        AddHistory(r, "2B72.", "O/E - Visual acuity L-eye =6/6", "", #9/3/2025#)
        AddHistory(r, "N040.", "Rheumatoid arthritis", "", #5/1/2025#)
        Dim listed As List(Of String)
        Using f = Open(New FrmNPT)
            ClickNode(f.TreeView1, "Monitoring")
            ' Shown catches the FrmHistGrid the button opens, reads column 1 of each row and
            ' closes it. The list runs newest first and leaves out the diagnosis row.
            listed = Shown(Of FrmHistGrid, List(Of String))(AddressOf f.BtnMonitoring.PerformClick, Function(g) g.DataGridView1.Rows.Cast(Of DataGridViewRow).Select(Function(row) CStr(row.Cells(1).Value)).ToList())
        End Using
        Assert.That(listed, [Is].EqualTo({"O/E - Visual acuity L-eye =6/6", "Blood sent to lab", "Urine blood test negative"}))
        ' HistArray is read through the type, so it is shared. It is expected to be empty once the
        ' grid has closed.
        Assert.That(FrmNPT.HistArray, [Is].Empty)
    End Sub

    <Test>
    Public Sub SetsAndClearsThePopupFlag()
        Dim r = NewRecord()
        Using f = Open(New FrmNPT)
            Assert.That(f.BtnEnable.Visible And Not f.BtnDisable.Visible)
            f.BtnEnable.PerformClick()
            ' Reread loads the file anew, showing that each button writes the flag at once rather
            ' than at save.
            Assert.That(Reread(r).GetFlag("NPTFlag"), [Is].EqualTo("1"))
            Assert.That(f.BtnDisable.Visible And Not f.BtnEnable.Visible)
            f.BtnDisable.PerformClick()
            Assert.That(Reread(r).GetFlag("NPTFlag"), [Is].EqualTo("0"))
            Assert.That(f.BtnEnable.Visible And Not f.BtnDisable.Visible)
        End Using
    End Sub

End Class
