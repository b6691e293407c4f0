Imports hi_learning_dis

''' <summary>
''' Each test builds its own record with NewRecord and seeds rows before Open, so the form reads
''' them while loading. It then checks either the grids or, after the form is disposed, the rows
''' filed back to the record's file.
''' </summary>
<TestFixture>
Public Class T001LearningDis

    <Test>
    Public Sub ReviewsTheHistory()
        Dim r = NewRecord()
        ' Nine rows go in but only eight are expected in Histgrid. VB date literals are month/day,
        ' so the asthma row is the newest. Since the register row is expected at the top of a
        ' newest-first list, the asthma row is the one left out.
        AddHistory(r, "918e.", "On learning disabilities register", "", #1/6/2025#)
        AddHistory(r, "Eu71.", "Moderate mental retardation", "", #1/5/2024#)
        AddHistory(r, "13F9.", "Living in hostel", "", #1/1/2025#)
        AddHistory(r, "9182.", "Patient's next of kin", "Old Kin", #1/2/2023#)
        AddHistory(r, "9182.", "Patient's next of kin", "Jane Doe", #1/2/2025#)
        AddHistory(r, "9180.", "Carer's details", "Bob Carer", #1/2/2025#)
        AddHistory(r, "ZV680", "Issue of incapacity certif.", "", #1/3/2025#)
        AddHistory(r, "6856.", "Ca cervix screen up to date", "", #1/4/2025#)
        AddHistory(r, "H33..", "Asthma", "", #1/7/2025#)
        Using f = Open(New FrmLearningDis)
            Assert.That(f.Histgrid.Rows.Count, [Is].EqualTo(8))
            Assert.That(f.Histgrid.Rows(0).Cells(1).Value, [Is].EqualTo("On learning disabilities register"))
            Assert.That(f.Histgrid.Rows(7).Cells(2).Value, [Is].EqualTo("Old Kin"))
            ' There are two next-of-kin rows. The label is expected to take the newer one's
            ' extension, while the older one still shows as Histgrid's last row.
            Assert.That(f.LblNOK.Text, [Is].EqualTo("Jane Doe"))
            Assert.That(f.LblCarer.Text, [Is].EqualTo("Bob Carer"))
            Assert.That(f.HistGridX.Rows(2).Cells(3).Value, [Is].EqualTo("Moderate mental retardation"))
            Assert.That(f.HistGridX.Rows(10).Cells(3).Value, [Is].EqualTo("Ca cervix screen up to date"))
        End Using
    End Sub

    <Test>
    Public Sub ShowsTurnersSyndromeAsTheCause()
        Dim r = NewRecord()
        AddHistory(r, "PJ63z", "Turner's syndrome NOS", "", #1/5/2024#)
        Using f = Open(New FrmLearningDis)
            Assert.That(f.Histgrid.Rows.Count, [Is].EqualTo(1))
            Assert.That(f.HistGridX.Rows(3).Cells(1).Value, [Is].EqualTo("Cause of disability"))
            Assert.That(f.HistGridX.Rows(3).Cells(3).Value, [Is].EqualTo("Turner's syndrome NOS"))
        End Using
    End Sub

    <Test>
    Public Sub FilesTheTicksOfEveryPage()
        Dim r = NewRecord()
        Using f = Open(New FrmLearningDis)
            ' The form shows one page at a time by keeping only that page in TabPages, so
            ' TabPages(0) is the page on screen. The Diagnosis and Back buttons move between
            ' TabPage3 and TabPage9.
            f.RCRegister.Value = 1
            f.RCSevere.Value = 1
            f.RCTurners.Value = 1
            f.TabControl1.SelectedTab = f.TabPage3
            f.BtnDiagnosis.Focus()
            f.BtnDiagnosis.PerformClick()
            Assert.That(f.TabControl1.TabPages(0), [Is].SameAs(f.TabPage9))
            f.RCAsphyxia.Value = 1
            f.BtnBack.Focus()
            f.BtnBack.PerformClick()
            Assert.That(f.TabControl1.TabPages(0), [Is].SameAs(f.TabPage3))
            f.RCHostel.Value = 1
            f.RCCarer.Value = 1
            f.RCIncapacity.Value = 1
            f.RCImmdone.Value = 1
            f.RCCervDone.Value = 1
            f.ToolStripButton6.PerformClick()
        End Using
        ' Has.Length 1 requires exactly one row per code, so a tick filed twice also fails. The
        ' code is passed as the failure message.
        For Each code In {"918e.", "Eu72.", "PJ63z", "Q21z.", "13F9.", "918F.", "ZV680", "68N1.", "6856."}
            Assert.That(Filed(r, code), Has.Length.EqualTo(1), code)
        Next
    End Sub

    <Test>
    Public Sub FilesTheNextOfKinAndCarerTyped()
        Dim r = NewRecord()
        Using f = Open(New FrmLearningDis)
            f.TxtNOK.Text = "Jane Doe"
            f.ListNOK.SelectedItem = "Parent"
            f.TxtCarer.Text = "Bob Carer"
            ' Typing a name is expected to tick its item, and clearing the text to untick it. The
            ' carer that gets filed is the last text typed.
            Assert.That(f.RCNOK.Value, [Is].EqualTo(1))
            f.TxtCarer.Text = ""
            Assert.That(f.RCCarerDetails.Value, [Is].EqualTo(0))
            f.TxtCarer.Text = "Ann Carer"
            f.ToolStripButton6.PerformClick()
        End Using
        ' The next-of-kin extension carries the typed name first and the chosen relationship last.
        Assert.That(Filed(r, "9182.")(0)("ReadCodeMeaningExtension"), Does.StartWith("Jane Doe").And.EndWith("Relationship: Parent"))
        Assert.That(Filed(r, "9180.")(0)("ReadCodeMeaningExtension"), [Is].EqualTo("Ann Carer"))
    End Sub

End Class
