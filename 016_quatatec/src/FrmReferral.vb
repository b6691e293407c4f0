'This form presents a notepad retrieved diagnosis, treatment, prescription, and clinic details.
'this can be edited. When the print button is pressed, this info is transferred to a word template
'and then printed.

Imports System.IO
Imports Microsoft.Win32
Imports System.Drawing.Printing
Imports NewGpass
Imports Microsoft.Office.Interop
Imports TalrivikDC

''' <summary>
''' Collects referral details for the current patient into editable boxes, then fills bookmarks in
''' one or two Word templates and saves and/or prints them. The constructor stores the clinical
''' texts and fills the printer list, picking the printer saved in the registry, then the system
''' default, then "None". Load copies patient details from FrmBlank.p and practice values from Main
''' into the boxes. On the button click the edited box values are copied into the r-fields, and each
''' ticked template is written to the temp folder by extractresource, filled through Word
''' automation, optionally saved, printed, closed and deleted; a chosen printer is then stored back
''' in the registry.
''' </summary>
Public Class FrmReferral

    ''' <summary>
    ''' Clinical texts passed to the constructor, held until Load copies them into their text boxes.
    ''' </summary>
    Private t_diagnosis As String = ""
    Private t_treatment As String = ""
    Private t_prescriptions As String = ""
    Private t_clinic As String = ""

    ''' <summary>
    ''' Snapshot of the edited boxes, taken at the start of each click; the template filling reads
    ''' these fields rather than the controls.
    ''' </summary>
    Private rName As String = ""
    Private rAddress As String = ""
    Private rCHI As String = ""
    Private rDOB As String = ""
    Private rHomeTel As String = ""
    Private rMob As String = ""
    Private rGPName As String = ""
    Private rGPTel As String = ""
    Private rRefer As String = ""
    Private rDiagnosis As String = ""
    Private rInvest As String = ""
    Private rClinic As String = ""
    Private rMedications As String = ""
    Private rTreatments As String = ""
    Private rPsychosocial As String = ""
    Private rPsychiatric As String = ""
    ''' <summary>
    ''' Practice, Sex and FormDate are set in Load and typed only into the questionnaire; Sex stays
    ''' empty unless the patient is Male or Female.
    ''' </summary>
    Private Practice As String = ""
    Private rEmail As String = ""
    Private Sex As String = ""
    Private FormDate As Date

    ''' <summary>
    ''' System default printer name, set back as Word's active printer after each printout.
    ''' </summary>
    Private defaultname As String = ""
    ''' <summary>
    ''' Printer name remembered in the registry between runs; it takes precedence over the system
    ''' default when the form opens.
    ''' </summary>
    Private RegPrinter As String = ""
    ''' <summary>
    ''' True only while a real printer (not empty and not "None") is selected, so ChkSave can
    ''' disable the button again when unticked.
    ''' </summary>
    Private BtnEnabled As Boolean = False

    ''' <summary>
    ''' The argument order is Diagnosis, Prescriptions, Treatment, Clinic, so Prescriptions comes
    ''' before Treatment; callers must pass them in this order.
    ''' </summary>
    Public Sub New(ByVal Diagnosis As String, ByVal Prescriptions As String, ByVal Treatment As String, ByVal Clinic As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        '//retrieve diagnosis, treatment, prescription, clinic info from Frmblank
        t_diagnosis = Diagnosis
        t_treatment = Treatment
        t_prescriptions = Prescriptions
        t_clinic = Clinic

        '//get printers
        Dim i As Integer = 0
        Dim prn As String = ""
        ' InstalledPrinters is indexed from 0 to Count-1; with no printers installed the loop does
        ' not run and only "None" is listed.
        For i = 0 To (PrinterSettings.InstalledPrinters.Count - 1)
            prn = ""
            prn = PrinterSettings.InstalledPrinters.Item(i)
            Me.CmboPrinters.Items.Add(prn)
        Next i
        ' "None" is added after the real printers so it is always available as a choice when no
        ' printer is wanted.
        Me.CmboPrinters.Items.Add("None")

        '//retrieve appropriate printer
        Me.defaultname = defaultprinter()

        Dim printReg As Microsoft.Win32.RegistryKey
        ' CreateSubKey opens the key or creates it, so on a first run GetValue returns the ""
        ' default; any registry error is swallowed and RegPrinter stays "".
        Try
            printReg = Registry.CurrentUser.CreateSubKey("Software\Talrivik")
            Me.RegPrinter = printReg.GetValue("RegPrinter", "")

        Catch ex As Exception

        End Try

        ' Precedence: saved printer first, then "None" when there is no system default, otherwise
        ' the system default.
        If Me.RegPrinter <> "" Then
            Me.CmboPrinters.SelectedItem = Me.RegPrinter
        ElseIf Me.defaultname = "" Then
            Me.CmboPrinters.SelectedItem = "None"
        Else
            Me.CmboPrinters.SelectedItem = Me.defaultname
        End If

        '//if no printer, can only save
        If Me.CmboPrinters.Text = "" Or Me.CmboPrinters.Text = "None" Then
            Me.BtnSaveForm.Enabled = False
        Else
            Me.BtnSaveForm.Enabled = True
            Me.BtnEnabled = True

        End If

    End Sub


    ''' <summary>
    ''' Reads the patient from FrmBlank.p, so that must be set before this form is shown.
    ''' </summary>
    Private Sub FrmReferral_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim p As Patient = FrmBlank.p

        '//get the patient details and populate the appropriate text boxes to allow referral form to be completed.
        Me.TxtName.Text = p.FullName()
        ' A CHI number of 0 or less leaves the box blank.
        If p.CHINumber > 0 Then Me.TxtCHI.Text = p.CHINumber
        ' DateTime.MinValue means no date of birth: the picker is shown unticked, and an unticked
        ' date of birth is left out of the letters.
        If p.DateOfBirth <> System.DateTime.MinValue Then Me.DTPickerDOB.Value = p.DateOfBirth Else Me.DTPickerDOB.ShowCheckBox = True : Me.DTPickerDOB.Checked = False
        ' Each part after Address1 is appended with its separator, and blank parts are skipped. For
        ' example, "1 High St", "Flat 2", "Town" gives "1 High St, Flat 2, Town".
        If p.Address1 <> "" Then Me.TxtAddress.Text = p.Address1
        If p.Address2 <> "" Then Me.TxtAddress.Text = (Me.TxtAddress.Text & ", " & p.Address2)
        If p.Address3 <> "" Then Me.TxtAddress.Text = (Me.TxtAddress.Text & ", " & p.Address3)
        If p.Address4 <> "" Then Me.TxtAddress.Text = (Me.TxtAddress.Text & ", " & p.Address4)
        If p.Address5 <> "" Then Me.TxtAddress.Text = (Me.TxtAddress.Text & ", " & p.Address5)
        If p.Postcode <> "" Then Me.TxtAddress.Text = (Me.TxtAddress.Text & ", " & p.Postcode)
        Me.TxtTel.Text = p.Phone
        ' The GP name is filled only when a clinician is recorded for the patient.
        If Not p.SeenByClinician Is Nothing Then Me.TxtGPName.Text = (p.SeenByClinician.Name)
        If p.EmailAddress <> "" Then Me.TxtEmail.Text = (p.EmailAddress)
        ' The GP phone is the practice number from Main, not a value held on the patient.
        Me.TxtGPTel.Text = Main.PracticeTel
        Me.TxtDiagnosis.Text = Me.t_diagnosis
        Me.TxtMedications.Text = Me.t_prescriptions
        Me.TxtTreatments.Text = Me.t_treatment
        ' Places the caret at the start of the diagnosis text with nothing selected.
        Me.TxtDiagnosis.Select(0, 0)
        Me.TxtAttendance.Text = Me.t_clinic
        Me.Practice = Main.PracticeName
        ' Only the date part of the consultation date is kept, dropping any time of day.
        Me.FormDate = Main.DateConsult.Date

        If p.Sex = EnumSex.Male Then
            Me.Sex = "Male"
        End If

        If p.Sex = EnumSex.Female Then
            Me.Sex = "Female"
        End If

    End Sub

    ''' <summary>
    ''' The button is disabled for the whole run; because the outer Catch takes every exception, the
    ''' final line always enables it again.
    ''' </summary>
    Private Sub BtnSaveForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSaveForm.Click

        Me.BtnSaveForm.Enabled = False
        '//store edited text values for transferring to word doc
        Me.rName = Me.TxtName.Text
        Me.rAddress = Me.TxtAddress.Text
        Me.rCHI = Me.TxtCHI.Text
        ' An unticked picker gives an empty date of birth; otherwise CStr formats the date with
        ' the current culture.
        Me.rDOB = If(Me.DTPickerDOB.Checked, CStr(Me.DTPickerDOB.Value), "")
        Me.rHomeTel = Me.TxtTel.Text
        Me.rMob = Me.TxtMob.Text
        Me.rGPName = Me.TxtGPName.Text
        Me.rGPTel = Me.TxtGPTel.Text
        Me.rRefer = Me.TxtReferred.Text
        Me.rDiagnosis = Me.TxtDiagnosis.Text
        Me.rInvest = Me.TxtInvestigations.Text
        Me.rClinic = Me.TxtAttendance.Text
        Me.rMedications = Me.TxtMedications.Text
        Me.rTreatments = Me.TxtTreatments.Text
        Me.rPsychosocial = Me.TxtPsychsocial.Text
        Me.rPsychiatric = Me.Txtpsychiatric.Text
        Me.rEmail = Me.TxtEmail.Text
        ' Read once so both documents go to the same printer.
        Dim printerPath As String = Me.CmboPrinters.Text

        '//transfer info to word template fields and 'print'.
        Try

            ' When neither form is ticked nothing is opened and only the prompt below is shown.
            If Me.ChkReferral.Checked Or Me.ChkQuestionnaire.Checked Then

                '////print referral////////////////////////////////////////////

                If Me.ChkReferral.Checked Then

                    ' Each document gets its own Word instance, which is quit once that document
                    ' is done.
                    Dim oWord As Word.Application
                    Dim oDoc As Word.Document
                    oWord = CreateObject("Word.Application") '//Call Word Application
                    ' extractresource returns "" when the template cannot be written, so Open then
                    ' throws and the outer Catch shows its message.
                    Dim filename As String = extractresource("pain_man_referral.doc", My.Resources.obvetix_referral_template)
                    oDoc = oWord.Documents.Open(filename)
                    oWord.Visible = False 'If you assign the value true, fields in the document open the dialog boxes.
                    ' For each bookmark the selection is moved to it and TypeText inserts the
                    ' value there, leaving the template's own text in place.
                    oWord.Selection.GoTo(Word.WdGoToItem.wdGoToBookmark, , , "Name") 'Here your are saying go to the bookmark "Mybook"
                    oWord.Selection.TypeText(Me.rName) 'Here you are entering the text without replacing the text.
                    oWord.Visible = False
                    oWord.Selection.GoTo(Word.WdGoToItem.wdGoToBookmark, , , "Address")
                    oWord.Selection.TypeText(Me.rAddress)
                    oWord.Visible = False
                    oWord.Selection.GoTo(Word.WdGoToItem.wdGoToBookmark, , , "DOB")
                    oWord.Selection.TypeText(Me.rDOB)
                    oWord.Visible = False
                    oWord.Selection.GoTo(Word.WdGoToItem.wdGoToBookmark, , , "CHI")
                    oWord.Selection.TypeText(Me.rCHI)
                    oWord.Visible = False
                    oWord.Selection.GoTo(Word.WdGoToItem.wdGoToBookmark, , , "HomeTel")
                    oWord.Selection.TypeText(Me.rHomeTel)
                    oWord.Visible = False
                    oWord.Selection.GoTo(Word.WdGoToItem.wdGoToBookmark, , , "Mobile")
                    oWord.Selection.TypeText(Me.rMob)
                    oWord.Visible = False
                    oWord.Selection.GoTo(Word.WdGoToItem.wdGoToBookmark, , , "GP")
                    oWord.Selection.TypeText(Me.rGPName)
                    oWord.Visible = False
                    oWord.Selection.GoTo(Word.WdGoToItem.wdGoToBookmark, , , "GPTel")
                    oWord.Selection.TypeText(Me.rGPTel)
                    oWord.Visible = False
                    oWord.Selection.GoTo(Word.WdGoToItem.wdGoToBookmark, , , "Referred")
                    oWord.Selection.TypeText(Me.rRefer)
                    oWord.Visible = False
                    oWord.Selection.GoTo(Word.WdGoToItem.wdGoToBookmark, , , "Diagnosis")
                    oWord.Selection.TypeText(Me.rDiagnosis)
                    oWord.Visible = False
                    oWord.Selection.GoTo(Word.WdGoToItem.wdGoToBookmark, , , "Investigations")
                    oWord.Selection.TypeText(Me.rInvest)
                    oWord.Visible = False
                    oWord.Selection.GoTo(Word.WdGoToItem.wdGoToBookmark, , , "Treatments")
                    oWord.Selection.TypeText(Me.rTreatments)
                    oWord.Visible = False
                    oWord.Selection.GoTo(Word.WdGoToItem.wdGoToBookmark, , , "Clinic")
                    oWord.Selection.TypeText(Me.rClinic)
                    oWord.Visible = False
                    oWord.Selection.GoTo(Word.WdGoToItem.wdGoToBookmark, , , "Prescriptions")
                    oWord.Selection.TypeText(Me.rMedications)
                    oWord.Visible = False
                    oWord.Selection.GoTo(Word.WdGoToItem.wdGoToBookmark, , , "SocialHist")
                    oWord.Selection.TypeText(Me.rPsychosocial)
                    oWord.Visible = False
                    oWord.Selection.GoTo(Word.WdGoToItem.wdGoToBookmark, , , "PsychHist")
                    oWord.Selection.TypeText(Me.rPsychiatric)
                    oWord.Visible = False

                    ' Cancelling the dialog skips saving but still allows printing below.
                    If Me.ChkSave.Checked Then

                        Dim sFile As New SaveFileDialog
                        sFile.Filter = ("Word Doc|*.doc")
                        sFile.FileName = "Pain Referral.doc"
                        If sFile.ShowDialog() = DialogResult.OK Then
                            oDoc.SaveAs(sFile.FileName, True)
                        End If

                    End If

                    ' Printing happens only for a real printer name; Word's active printer is
                    ' switched to it and then set back to the system default.
                    If Not (printerPath = "" Or printerPath = "None") Then
                        oWord.ActivePrinter = printerPath
                        oDoc.PrintOut()
                        oWord.ActivePrinter = Me.defaultname
                    End If


                    '//need to find a way to set a flag when close is pressed.. problem is that if two 
                    '//forms print, first one to close sets flag, causes all to be deleted.
                    oDoc.Close(False)
                    oWord.Application.Quit()
                    Try
                        If System.IO.File.Exists(filename) = True Then
                            System.IO.File.Delete(filename)
                        End If
                    Catch
                    End Try

                End If

                '////print questionnaire////////////////////////////////////////////

                If Me.ChkQuestionnaire.Checked Then

                    ' Same pattern as the referral, with the questionnaire's bookmarks, which also
                    ' take practice name, consultation date, sex and email.
                    Dim oWord As Word.Application
                    Dim oDoc As Word.Document
                    oWord = CreateObject("Word.Application") '//Call Word Application
                    Dim filename As String = extractresource("pain_questionnaire.doc", My.Resources.obvetix_questionnaire_template)
                    oDoc = oWord.Documents.Open(filename)
                    oWord.Visible = False 'If you assign the value true, fields in the document open the dialog boxes.
                    oWord.Selection.GoTo(Word.WdGoToItem.wdGoToBookmark, , , "Name") 'Here your are saying go to the bookmark "Mybook"
                    oWord.Selection.TypeText(Me.rName) 'Here you are entering the text without replacing the text.
                    oWord.Visible = False
                    oWord.Selection.GoTo(Word.WdGoToItem.wdGoToBookmark, , , "DOB")
                    oWord.Selection.TypeText(Me.rDOB)
                    oWord.Visible = False
                    oWord.Selection.GoTo(Word.WdGoToItem.wdGoToBookmark, , , "Tel")
                    oWord.Selection.TypeText(Me.rHomeTel)
                    oWord.Visible = False
                    oWord.Selection.GoTo(Word.WdGoToItem.wdGoToBookmark, , , "Mobile")
                    oWord.Selection.TypeText(Me.rMob)
                    oWord.Visible = False
                    oWord.Selection.GoTo(Word.WdGoToItem.wdGoToBookmark, , , "GP")
                    oWord.Selection.TypeText(Me.rGPName)
                    oWord.Visible = False
                    oWord.Selection.GoTo(Word.WdGoToItem.wdGoToBookmark, , , "HealthCentre")
                    oWord.Selection.TypeText(Me.Practice)
                    oWord.Visible = False
                    oWord.Selection.GoTo(Word.WdGoToItem.wdGoToBookmark, , , "Date")
                    ' FormDate is a Date, turned into text by the implicit conversion before
                    ' typing.
                    oWord.Selection.TypeText(Me.FormDate)
                    oWord.Visible = False
                    oWord.Selection.GoTo(Word.WdGoToItem.wdGoToBookmark, , , "Sex")
                    oWord.Selection.TypeText(Me.Sex)
                    oWord.Selection.GoTo(Word.WdGoToItem.wdGoToBookmark, , , "Email")
                    oWord.Selection.TypeText(Me.rEmail)
                    oWord.Visible = False

                    If Me.ChkSave.Checked Then

                        Dim sFile As New SaveFileDialog
                        sFile.Filter = ("Word Doc|*.doc")
                        sFile.FileName = "Pain Questionnaire.doc"
                        If sFile.ShowDialog() = DialogResult.OK Then
                            oDoc.SaveAs(sFile.FileName, True)
                        End If

                    End If

                    If Not (printerPath = "" Or printerPath = "None") Then
                        oWord.ActivePrinter = printerPath
                        oDoc.PrintOut()
                        oWord.ActivePrinter = Me.defaultname
                    End If

                    '//need to find a way to set a flag when close is pressed.. problem is that if two 
                    '//forms print, first one to close sets flag, causes all to be deleted.
                    Try
                        If System.IO.File.Exists(filename) = True Then
                            System.IO.File.Delete(filename)
                        End If
                    Catch
                    End Try


                    oDoc.Close(False)
                    oWord.Application.Quit()


                End If

                '//if printer has been chosen, save to regitry
                If Not (printerPath = "" Or printerPath = "None") Then
                    Me.RegPrinter = printerPath

                    Try
                        Dim printReg As Microsoft.Win32.RegistryKey
                        printReg = Registry.CurrentUser
                        ' CreateSubKey makes sure the key exists and is closed at once; the key is
                        ' then reopened writable, as OpenSubKey with True requires, to set the
                        ' value.
                        printReg.CreateSubKey("Software\Talrivik").Close()
                        Dim subreg As Microsoft.Win32.RegistryKey = Registry.CurrentUser.OpenSubKey("Software\Talrivik", True)
                        subreg.SetValue("RegPrinter", Me.RegPrinter)
                        subreg.Close()
                        printReg.Close()
                    Catch ex As Exception

                    End Try

                End If

            Else '//prompt to check either save or print

                MsgBox("Please select which forms you wish to print and/or save.")

            End If

        Catch
            ' Every failure in the block, whatever its cause, ends here with the same message.
            MsgBox("This feature requires Microsoft Word 2003 or later to be installed.")

        End Try

        Me.BtnSaveForm.Enabled = True

    End Sub


    Private Sub TxtDiagnosis_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtDiagnosis.TextChanged
        ' Shows the text length as a percentage of 570 characters, rounded to a whole number; for
        ' example 285 characters gives 285/570*100 = 50, shown as "50%", and 600 characters shows
        ' "105%".
        Me.Diag_pc.Text = Math.Round(((Me.TxtDiagnosis.Text.Length / 570) * 100), 0).ToString & "%"
    End Sub

    Private Sub TxtInvestigations_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtInvestigations.TextChanged
        ' Same counter against 470 characters; for example 47 characters gives "10%".
        Me.Invest_pc.Text = Math.Round(((Me.TxtInvestigations.Text.Length / 470) * 100), 0).ToString & "%"
    End Sub

    Private Sub TxtAttendance_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtAttendance.TextChanged
        ' Same counter against 280 characters; for example 140 characters gives "50%".
        Me.Clinic_pc.Text = Math.Round(((Me.TxtAttendance.Text.Length / 280) * 100), 0).ToString & "%"
    End Sub

    Private Sub TxtMedications_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtMedications.TextChanged
        ' Same counter against 530 characters; for example 53 characters gives "10%".
        Me.Meds_pc.Text = Math.Round(((Me.TxtMedications.Text.Length / 530) * 100), 0).ToString & "%"
    End Sub

    Private Sub TxtTreatments_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtTreatments.TextChanged
        ' Same counter against 280 characters as the clinic box.
        Me.Treat_pc.Text = Math.Round(((Me.TxtTreatments.Text.Length / 280) * 100), 0).ToString & "%"
    End Sub

    Private Sub TxtPsychsocial_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtPsychsocial.TextChanged
        ' Same counter against 280 characters.
        Me.Psycho_pc.Text = Math.Round(((Me.TxtPsychsocial.Text.Length / 280) * 100), 0).ToString & "%"
    End Sub

    Private Sub Txtpsychiatric_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Txtpsychiatric.TextChanged
        ' Same counter against 280 characters.
        Me.Psychi_pc.Text = Math.Round(((Me.Txtpsychiatric.Text.Length / 280) * 100), 0).ToString & "%"
    End Sub

    ''' <summary>
    ''' A new PrinterSettings starts out pointing at the system default printer, so its PrinterName
    ''' is that default; an exception gives "", which the constructor treats as no default.
    ''' </summary>
    Private Function defaultprinter() As String

        Dim pd As New System.Drawing.Printing.PrinterSettings

        Try
            Return pd.PrinterName
        Catch ex As Exception
            Return ""

        End Try

    End Function

    ''' <summary>
    ''' Writes the embedded template bytes to the temp folder under the given name and returns the
    ''' full path, or "" when any step fails.
    ''' </summary>
    Private Function extractresource(ByVal filename As String, ByVal resource() As Byte) As String

        Dim outputfile As String
        outputfile = IO.Path.GetTempPath & filename
        Try
            ' Any earlier copy is deleted first, because FileMode.CreateNew throws when the file
            ' already exists.
            If System.IO.File.Exists(outputfile) = True Then
                System.IO.File.Delete(outputfile)
            End If

            Using s As New System.IO.FileStream(outputfile, IO.FileMode.CreateNew)
                For Each b As Byte In resource
                    s.WriteByte(b)
                Next
            End Using
        Catch
            Return ""
        End Try

        Return outputfile

    End Function

    ''' <summary>
    ''' Empty and "None" are handled alike: the button stays enabled only when ChkSave is ticked,
    ''' and BtnEnabled is cleared; any real printer enables the button.
    ''' </summary>
    Private Sub CmboPrinters_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmboPrinters.SelectedIndexChanged

        Select Case Me.CmboPrinters.Text
            Case ""
                If Me.ChkSave.Checked = False Then Me.BtnSaveForm.Enabled = False
                Me.BtnEnabled = False
            Case "None"
                If Me.ChkSave.Checked = False Then Me.BtnSaveForm.Enabled = False
                Me.BtnEnabled = False
            Case Else
                Me.BtnSaveForm.Enabled = True
                Me.BtnEnabled = True
        End Select

    End Sub

    ''' <summary>
    ''' The button ends up enabled when ChkSave is ticked or a real printer is selected; for example
    ''' with "None" chosen, ticking save enables it and unticking disables it again.
    ''' </summary>
    Private Sub ChkSave_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkSave.CheckedChanged

        If Me.ChkSave.Checked = False And Me.BtnEnabled = False Then Me.BtnSaveForm.Enabled = False
        If Me.ChkSave.Checked = True Then Me.BtnSaveForm.Enabled = True

    End Sub

End Class
