Imports Microsoft.Win32
Imports quatatec

<TestFixture>
Public Class T016Quatatec

    ''' <summary>Loads the patient as the templates do and opens the dialog with the four strings a
    ''' template hands it, as 016's example program does.</summary>
    Private Shared Function OpenReferral(Optional ByVal birthDate As Boolean = True) As FrmReferral
        Dim r = NewRecord()
        ' Clearing DateOfBirth to DBNull and rewriting the data set before OpenRecord means the
        ' dialog reads a patient with no birth date.
        If Not birthDate Then
            r.Data.Tables("Patient").Rows(0)("DateOfBirth") = DBNull.Value
            r.Data.WriteXml(r.File)
        End If
        ' Both load flags must be set before OpenRecord, so that the name, address and GP details
        ' are there when the dialog prefills its boxes.
        Main.LoadDemographics = True
        Main.LoadPracticeInfo = True
        Main.OpenRecord()
        ' The four strings land in the diagnosis, medications, treatments and attendance boxes, in
        ' that order.
        Dim f As New FrmReferral("Chronic low back pain", "Co-codamol 30/500", "Physiotherapy", "Pain clinic 2024")
        f.Show()
        Return f
    End Function

    Private Shared Function TempDoc() As String
        ' A fresh GUID in each name keeps one test's output file from overwriting another's.
        Return IO.Path.Combine(IO.Path.GetTempPath(), "T016-" & Guid.NewGuid().ToString("N") & ".doc")
    End Function

    Private Shared Function Letter(ByVal path As String) As String
        Letter = IO.File.ReadAllText(path)
        ' The file is deleted once it has been read, so each path is used once. Any [[ left in the
        ' text is a template placeholder that was never replaced.
        IO.File.Delete(path)
        Assert.That(Letter, Does.Not.Contain("[["))
    End Function

    Private Shared Sub RememberPrinter(ByVal name As String)
        Dim key As RegistryKey = Registry.CurrentUser.CreateSubKey("Software\Talrivik")
        ' An empty name removes the stored value. Passing False means a value that is already
        ' absent raises no error.
        If name = "" Then key.DeleteValue("RegPrinter", False) Else key.SetValue("RegPrinter", name)
    End Sub

    <Test>
    Public Sub PrefillsThePatientPracticeAndTheFourStrings()
        Using f = OpenReferral()
            Assert.That({f.TxtName.Text, f.TxtCHI.Text, f.TxtAddress.Text, f.TxtTel.Text, f.TxtGPName.Text, f.TxtEmail.Text, f.TxtGPTel.Text},
                        [Is].EqualTo({"Alex Sample", "0101701234", "1 High Street, Kirkton, KT1 1AA", "01234 567890", "Dr A Jones", "alex.sample@example.org", "01234 500000"}))
            ' The birth date is compared by date part only. #1/1/1970# is 1 January 1970.
            Assert.That(f.DTPickerDOB.Value.Date, [Is].EqualTo(#1/1/1970#))
            Assert.That({f.TxtDiagnosis.Text, f.TxtMedications.Text, f.TxtTreatments.Text, f.TxtAttendance.Text},
                        [Is].EqualTo({"Chronic low back pain", "Co-codamol 30/500", "Physiotherapy", "Pain clinic 2024"}))
        End Using
    End Sub

    <Test>
    Public Sub CountersShowThePercentOfEachBoxUsed()
        Using f = OpenReferral()
            ' Each tuple holds a text box, its percent label and the box's capacity in characters.
            For Each box In {(f.TxtDiagnosis, f.Diag_pc, 570), (f.TxtInvestigations, f.Invest_pc, 470), (f.TxtAttendance, f.Clinic_pc, 280), (f.TxtMedications, f.Meds_pc, 530),
                             (f.TxtTreatments, f.Treat_pc, 280), (f.TxtPsychsocial, f.Psycho_pc, 280), (f.Txtpsychiatric, f.Psychi_pc, 280)}
                ' A quarter of each capacity uses integer division; for example 570 \ 4 is 142.
                ' Since 142/570 is about 24.9% yet must read 25%, the counter cannot simply
                ' truncate.
                box.Item1.Text = New String("x"c, box.Item3 \ 4)
                ' The box's name is passed as the message, so a failure names the box that went
                ' wrong.
                Assert.That(box.Item2.Text, [Is].EqualTo("25%"), box.Item1.Name)
            Next
        End Using
    End Sub

    <Test>
    Public Sub PrinterListEndsWithNoneAndPrintSaveNeedsAPrinterOrSave()
        ' Clearing the remembered printer first means the combo starts with nothing preselected.
        RememberPrinter("")
        Using f = OpenReferral()
            ' Every installed printer is listed, followed by one extra item, None.
            Assert.That(f.CmboPrinters.Items.Count, [Is].EqualTo(Drawing.Printing.PrinterSettings.InstalledPrinters.Count + 1))
            Assert.That(f.CmboPrinters.Items(f.CmboPrinters.Items.Count - 1), [Is].EqualTo("None"))
            f.CmboPrinters.SelectedItem = "None"
            ' With None chosen, the save button follows the Save box. It reads off, then on, then
            ' off as the box is ticked and unticked.
            Dim enabled As New List(Of Boolean) From {f.BtnSaveForm.Enabled}
            f.ChkSave.Checked = True
            enabled.Add(f.BtnSaveForm.Enabled)
            f.ChkSave.Checked = False
            enabled.Add(f.BtnSaveForm.Enabled)
            Assert.That(enabled, [Is].EqualTo({False, True, False}))
        End Using
    End Sub

    <Test>
    Public Sub ARememberedPrinterNoLongerInstalledSelectsNothing()
        RememberPrinter("Ward 3 printer")
        Try
            Using f = OpenReferral()
                ' A remembered name that is not among the installed printers selects nothing, so
                ' the button stays disabled. The Finally block clears the value so later tests
                ' start without it.
                Assert.That(f.CmboPrinters.Text, [Is].EqualTo(""))
                Assert.That(f.BtnSaveForm.Enabled, [Is].False)
            End Using
        Finally
            RememberPrinter("")
        End Try
    End Sub

    <Test>
    Public Sub TheLetterAndQuestionnaireAreTypedFromThePatientAndSavedWhereTheUserChooses()
        Dim referral As String = TempDoc(), questionnaire As String = TempDoc()
        Dim offered As List(Of String) = Nothing, shown As List(Of String)
        Using f = OpenReferral()
            f.CmboPrinters.SelectedItem = "None"
            f.ChkReferral.Checked = True
            f.ChkQuestionnaire.Checked = True
            f.ChkSave.Checked = True
            ' SavingAs feeds the two temp paths to the save prompts in turn. Answering collects
            ' any message texts shown during the click.
            shown = Answering(Sub() offered = SavingAs(Sub() f.BtnSaveForm.PerformClick(), referral, questionnaire))
        End Using
        ' A save with both forms ticked raises no message. The suggested file names come in
        ' referral-then-questionnaire order.
        Assert.That(shown, [Is].Empty)
        Assert.That(offered, [Is].EqualTo({"Pain Referral.doc", "Pain Questionnaire.doc"}))
        Dim text As String = Letter(referral)
        ' The letter writes the birth date as day/month/year. It puts the GP name and telephone on
        ' one line, separated by four spaces.
        For Each line As String In {"Name: Alex Sample", "Address: 1 High Street, Kirkton, KT1 1AA", "Date of birth: 01/01/1970", "CHI number: 0101701234",
                                    "GP: Dr A Jones    Telephone: 01234 500000", "Diagnosis: Chronic low back pain", "Current prescriptions: Co-codamol 30/500"}
            Assert.That(text, Does.Contain(line))
        Next
        text = Letter(questionnaire)
        ' The questionnaire's date is the consultation date in short form. The sex and
        ' health-centre lines come from the loaded demographics and practice details.
        For Each line As String In {"Name: Alex Sample", "Sex: Female", "Email: alex.sample@example.org", "Health centre: Kirkton Medical Practice",
                                    "Date: " & Main.DateConsult.ToShortDateString()}
            Assert.That(text, Does.Contain(line))
        Next
    End Sub

    <Test>
    Public Sub TheLetterPrintsOnTheChosenPrinterWhichIsRemembered()
        RememberPrinter("")
        Try
            Using f = OpenReferral()
                f.CmboPrinters.SelectedItem = "PDF"
                f.ChkReferral.Checked = True
                ' With a real printer chosen, the click prints instead of asking for a save path.
                Assert.That(Printed(Sub() f.BtnSaveForm.PerformClick()), Does.Contain("Name: Alex Sample").And.Contain("Diagnosis: Chronic low back pain"))
            End Using
            Using f = OpenReferral()
                ' Opening the dialog again preselects PDF, which shows the choice was stored.
                Assert.That(f.CmboPrinters.Text, [Is].EqualTo("PDF"))
            End Using
        Finally
            RememberPrinter("")
        End Try
    End Sub

    <Test>
    Public Sub NoDateOfBirthIsLeftOutOfTheLetter()
        Dim referral As String = TempDoc()
        Using f = OpenReferral(birthDate:=False)
            f.CmboPrinters.SelectedItem = "None"
            f.ChkReferral.Checked = True
            f.ChkSave.Checked = True
            SavingAs(Sub() f.BtnSaveForm.PerformClick(), referral)
        End Using
        ' A missing birth date leaves the label followed straight by a line feed. Letter's own
        ' check also shows no placeholder is left behind.
        Assert.That(Letter(referral), Does.Contain("Date of birth: " & vbLf))
    End Sub

    <Test>
    Public Sub AsksWhichFormsWhenNeitherIsTicked()
        Using f = OpenReferral()
            f.ChkSave.Checked = True
            ' With Save ticked but neither form chosen, exactly one prompt is shown, and it is
            ' answered with OK.
            Assert.That(Answering(Sub() f.BtnSaveForm.PerformClick(), DialogResult.OK), [Is].EqualTo({"Please select which forms you wish to print and/or save."}))
        End Using
    End Sub

End Class
