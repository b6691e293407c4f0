' Gathers the details of a referral on one form and writes them into a Word letter. The form
' starts with the ten scored answers and the total taken from FrmDVT, plus the current patient and
' practice details. The user can tick or untick each answer, which recomputes the total. When the
' user clicks BtnSave, every field is copied into the Shared r_ fields, and those values are typed
' into bookmarks of a template document. The letter can then be saved, printed, or both. The
' constructor fills the printer list and preselects a printer; the chosen printer and ChkSave
' together decide whether BtnSave is enabled.
Imports Microsoft.Office.Interop
Imports Microsoft.Win32.Registry
Public Class FrmReferral
    'variables to be written to letter
    Public Shared r_hospital, r_refertime As String
    Public Shared r_referdate, r_gpdate As Date
    Public Shared r_gptime As String
    Public Shared r_history, r_pasthist, r_drughist, r_exam As String
    Public Shared r_cvs, r_rs, r_abdo As String
    Public Shared r_lcalf, r_rcalf, r_o2, r_reps As String
    Public Shared r_bp, r_temp, r_pulse As String
    Public Shared r_a1, r_a2, r_a3, r_a4, r_a5, r_a6, r_a7, r_a8, r_a9, r_a10, r_score, r_ddimer, r_luss, r_russ As String
    Public Shared r_resdoc, r_assdoc, r_practice, r_practel As String
    Public Shared r_assessdate As Date
    Public Shared r_surname, r_forename, r_address, r_tel1, r_tel2, r_chi As String
    ''' <summary>
    ''' Each A flag records whether its answer label is currently ticked. Load sets it from the
    ''' incoming text and each click flips it. It must stay in step with the label's Text and Tag,
    ''' or the next click toggles the wrong way.
    ''' </summary>
    Private A1 As Boolean = False
    Private A2 As Boolean = False
    Private A3 As Boolean = False
    Private A4 As Boolean = False
    Private A5 As Boolean = False
    Private A6 As Boolean = False
    Private A7 As Boolean = False
    Private A8 As Boolean = False
    Private A9 As Boolean = False
    Private A10 As Boolean = False
    ''' <summary>
    ''' Holds the total that Calc_Wells last computed and wrote to TxtScore.
    ''' </summary>
    Private score As Integer
    'variables to store defualtprinter
    Private defaultname As String = ""
    ''' <summary>
    ''' The printer last used for a successful print, read from and written to the current user's
    ''' registry value "RegPrinter". It stays "" if the read fails.
    ''' </summary>
    Private RegPrinter As String = ""
    ''' <summary>
    ''' True only while a real printer is selected, meaning neither empty nor "None".
    ''' ChkSave_CheckedChanged uses it to decide whether unticking ChkSave should disable BtnSave.
    ''' </summary>
    Private BtnEnabled As Boolean = False

    ''' <summary>
    ''' constructor to deal with printers
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        'required call
        InitializeComponent()
        ' Lists every installed printer by index so the user can pick where the letter is printed.
        Dim PrinterCount As Integer = 0
        Dim Printersfound As String
        For PrinterCount = 0 To Printing.PrinterSettings.InstalledPrinters.Count - 1
            Printersfound = ""
            Printersfound = Drawing.Printing.PrinterSettings.InstalledPrinters.Item(PrinterCount)
            Me.CmboPrinters.Items.Add(Printersfound)
        Next PrinterCount
        ' "None" is added after the real printers so the user can choose not to print. This form
        ' treats "None" and an empty selection in the same way.
        Me.CmboPrinters.Items.Add("None")

        'get the default printer
        defaultname = defaultprinter()
        'get last used printer in the registry
        Try
            ' CreateSubKey opens the key, creating it if it is absent. Any failure in this block
            ' is swallowed and leaves RegPrinter as "", so the default printer is used instead.
            Dim regPath As Microsoft.Win32.RegistryKey = CurrentUser.CreateSubKey("Software\Talrivik")
            RegPrinter = regPath.GetValue("RegPrinter", "")
        Catch ex As Exception
        End Try
        If RegPrinter <> "" Then
            ' If the stored printer is no longer in the list, assigning SelectedItem selects
            ' nothing and Text stays empty. The check below then disables BtnSave.
            Me.CmboPrinters.SelectedItem = RegPrinter
        Else
            If defaultname = "" Then
                Me.CmboPrinters.SelectedItem = "None"
            Else
                Me.CmboPrinters.SelectedItem = defaultname
            End If
        End If
        ' BtnSave starts enabled only when a real printer ended up selected. Ticking ChkSave later
        ' can enable it without one.
        If (CmboPrinters.Text = "") Or (CmboPrinters.Text = "None") Then
            BtnSave.Enabled = False
        Else
            BtnSave.Enabled = True
            BtnEnabled = True
        End If
    End Sub

    Private Sub FrmReferral_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The incoming total is shown unchanged. Calc_Wells runs only after the first click, so
        ' until then TxtScore shows FrmDVT's value rather than a sum of the labels.
        TxtScore.Text = FrmDVT.Score
        'Wells questions
        LblA1.Text = FrmDVT.A1
        ' Tag is given the same value as Text, so Calc_Wells can total the Tags while the Text
        ' stays on display.
        LblA1.Tag = FrmDVT.A1
        ' The highlight and the A flag are set only when the text is the ticked value ("1", or "-2"
        ' for A10). The flag decides which way the next click toggles.
        If LblA1.Text = "1" Then
            LblA1.BackColor = Color.LightSteelBlue
            A1 = True
        End If
        LblA2.Text = FrmDVT.A2
        LblA2.Tag = FrmDVT.A2
        If LblA2.Text = "1" Then
            LblA2.BackColor = Color.LightSteelBlue
            A2 = True
        End If
        LblA3.Text = FrmDVT.A3
        LblA3.Tag = FrmDVT.A3
        If LblA3.Text = "1" Then
            LblA3.BackColor = Color.LightSteelBlue
            A3 = True
        End If
        LblA4.Text = FrmDVT.A4
        LblA4.Tag = FrmDVT.A4
        If LblA4.Text = "1" Then
            LblA4.BackColor = Color.LightSteelBlue
            A4 = True
        End If
        LblA5.Text = FrmDVT.A5
        LblA5.Tag = FrmDVT.A5
        If LblA5.Text = "1" Then
            LblA5.BackColor = Color.LightSteelBlue
            A5 = True
        End If
        LblA6.Text = FrmDVT.A6
        LblA6.Tag = FrmDVT.A6
        If LblA6.Text = "1" Then
            LblA6.BackColor = Color.LightSteelBlue
            A6 = True
        End If
        LblA7.Text = FrmDVT.A7
        LblA7.Tag = FrmDVT.A7
        If LblA7.Text = "1" Then
            LblA7.BackColor = Color.LightSteelBlue
            A7 = True
        End If
        LblA8.Text = FrmDVT.A8
        LblA8.Tag = FrmDVT.A8
        If LblA8.Text = "1" Then
            LblA8.BackColor = Color.LightSteelBlue
            A8 = True
        End If
        LblA9.Text = FrmDVT.A9
        LblA9.Tag = FrmDVT.A9
        If LblA9.Text = "1" Then
            LblA9.BackColor = Color.LightSteelBlue
            A9 = True
        End If
        LblA10.Text = FrmDVT.A10
        LblA10.Tag = FrmDVT.A10
        ' A10 is the one answer whose ticked value is "-2" rather than "1", so it is recognised as
        ' ticked by that text.
        If LblA10.Text = "-2" Then
            LblA10.BackColor = Color.LightSteelBlue
            A10 = True
        End If
        'patient and clinician info
        Dim p As NewGpass.Patient = TalrivikDC.FrmBlank.p
        TxtSurname.Text = CStr(p.Surname)
        TxtForename.Text = p.Forename
        If p.Address1 <> "" Then
            TxtAddress.Text = p.Address1
        End If
        If p.Address2 <> "" Then
            TxtAddress.Text = TxtAddress.Text & ", " & p.Address2
        End If
        If p.Address3 <> "" Then
            TxtAddress.Text = TxtAddress.Text & ", " & p.Address3
        End If
        If p.Address4 <> "" Then
            TxtAddress.Text = TxtAddress.Text & ", " & p.Address4
        End If
        If p.Address5 <> "" Then
            TxtAddress.Text = TxtAddress.Text & ", " & p.Address5
        End If
        If p.Postcode <> "" Then
            TxtAddress.Text = TxtAddress.Text & ", " & p.Postcode
        End If
        ' The CHI box is filled only for a positive number; otherwise it keeps whatever the
        ' designer gave it.
        If p.CHINumber > 0 Then
            TxtCHI.Text = p.CHINumber
        End If
        TxtTel1.Text = p.Phone
        TxtTel2.Text = ""
        ' The responsible doctor is filled in only when the patient has a clinician attached. The
        ' cast assumes the object is a Clinician.
        If Not (p.SeenByClinician Is Nothing) Then
            TxtResDoc.Text = DirectCast(p.SeenByClinician, NewGpass.Clinician).Name
        End If
        TxtPractice.Text = TalrivikDC.Main.PracticeName
        TxtPracTel.Text = TalrivikDC.Main.PracticeTel
        DTPickerAssess.Value = TalrivikDC.Main.DateConsult
        LblHolder.Text = ""

    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        ' BtnSave is disabled while Word runs, so a second click cannot start another letter. It
        ' is re-enabled at the end whether the letter succeeded or failed.
        BtnSave.Enabled = False

        'set form variables (used for printing) to values in form fields
        'referral info
        r_hospital = TxtHosp.Text
        r_refertime = TxtRefTime.Text
        r_referdate = DTPickerRef.Value.Date
        r_gpdate = DTPickerGP.Value.Date
        r_gptime = TxtGPTime.Text
        r_history = TxtHistory.Text
        r_pasthist = TxtPastHist.Text
        r_drughist = TxtDrugHist.Text
        r_exam = TxtExam.Text
        ' The three examination checkboxes map to "Yes" or an empty string, which leaves a blank
        ' in the letter. The ultrasound checkboxes below map to "Yes" or "No" instead.
        If ChkCVS.Checked Then
            r_cvs = "Yes"
        Else
            r_cvs = ""
        End If
        If ChkRS.Checked Then
            r_rs = "Yes"
        Else
            r_rs = ""
        End If
        If ChkAbdo.Checked Then
            r_abdo = "Yes"
        Else
            r_abdo = ""
        End If
        r_lcalf = TxtLCalf.Text
        r_rcalf = TxtRCalf.Text
        r_o2 = TxtO2.Text
        r_reps = TxtResp.Text
        r_bp = TxtBP.Text
        r_temp = TxtTemp.Text
        r_pulse = TxtPulse.Text
        'referral percentage/scores
        r_a1 = LblA1.Text
        r_a2 = LblA2.Text
        r_a3 = LblA3.Text
        r_a4 = LblA4.Text
        r_a5 = LblA5.Text
        r_a6 = LblA6.Text
        r_a7 = LblA7.Text
        r_a8 = LblA8.Text
        r_a9 = LblA9.Text
        r_a10 = LblA10.Text
        ' The total is copied from TxtScore as it stands. This is either the value passed in from
        ' FrmDVT or the last result of Calc_Wells.
        r_score = TxtScore.Text
        r_ddimer = TxtDdimer.Text
        If ChkLUSS.Checked Then
            r_luss = "Yes"
        Else
            r_luss = "No"
        End If
        If ChkRUSS.Checked Then
            r_russ = "Yes"
        Else
            r_russ = "No"
        End If
        'patient/clinician
        r_resdoc = TxtResDoc.Text
        r_assdoc = TxtAssDoc.Text
        r_practice = TxtPractice.Text
        r_practel = TxtPracTel.Text
        ' Taking .Date drops the time part, so CStr later prints only the date.
        r_assessdate = DTPickerAssess.Value.Date
        r_surname = TxtSurname.Text
        r_forename = TxtForename.Text
        r_address = TxtAddress.Text
        r_tel1 = TxtTel1.Text
        r_tel2 = TxtTel2.Text
        r_chi = TxtCHI.Text

        'create correspondence
        Dim w_printer As String = CmboPrinters.Text
        Try
            Dim w_winword As Word.Application
            ' CreateObject starts a new Word instance by late binding. If Word cannot be created,
            ' the exception goes to the outer Catch and its message.
            w_winword = CreateObject("Word.Application")
            ' The template bytes are written to a temporary file so that Word can open them from
            ' disk. That copy is deleted after Word closes it.
            Dim ref_doc As String = extractresource("dvt_referral.doc", My.Resources.dvt_referral_template)
            'open ref_doc
            Dim w_doc As Word.Document
            w_doc = w_winword.Documents.Open(ref_doc)
            w_winword.Visible = False
            ' Each GoTo-then-TypeText pair moves the selection to a named bookmark and inserts the
            ' value there. Every bookmark name used must exist in the template, so renaming a
            ' bookmark means changing both the template and this code. Any error here stops the
            ' remaining inserts and jumps to the outer Catch.
            With w_winword.Selection
                .GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Surname")
            End With
            w_winword.Selection.TypeText(r_surname)
            w_winword.Visible = False
            With w_winword.Selection
                .GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Forename")
            End With
            w_winword.Selection.TypeText(r_forename)
            w_winword.Visible = False
            With w_winword.Selection
                .GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="CHI")
            End With
            w_winword.Selection.TypeText(r_chi)
            w_winword.Visible = False
            With w_winword.Selection
                .GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Address")
            End With
            w_winword.Selection.TypeText(r_address)
            w_winword.Visible = False
            With w_winword.Selection
                .GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="PatTel1")
            End With
            w_winword.Selection.TypeText(r_tel1)
            w_winword.Visible = False
            With w_winword.Selection
                .GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="PatTel2")
            End With
            w_winword.Selection.TypeText(r_tel2)
            w_winword.Visible = False
            With w_winword.Selection
                .GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="RespDoc")
            End With
            w_winword.Selection.TypeText(r_resdoc)
            w_winword.Visible = False
            With w_winword.Selection
                .GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="AssessDoc")
            End With
            w_winword.Selection.TypeText(r_assdoc)
            w_winword.Visible = False
            With w_winword.Selection
                .GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Practice")
            End With
            w_winword.Selection.TypeText(r_practice)
            w_winword.Visible = False
            With w_winword.Selection
                .GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="PracticeTel")
            End With
            w_winword.Selection.TypeText(r_practel)
            w_winword.Visible = False
            With w_winword.Selection
                .GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="AssessDate")
            End With
            ' CStr of a Date whose time is midnight gives only the short date in the current
            ' culture's format.
            w_winword.Selection.TypeText(CStr(r_assessdate))

            w_winword.Visible = False
            With w_winword.Selection
                .GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Hospital")
            End With
            w_winword.Selection.TypeText(r_hospital)
            w_winword.Visible = False
            With w_winword.Selection
                .GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="HospTime")
            End With
            w_winword.Selection.TypeText(r_refertime)
            w_winword.Visible = False
            With w_winword.Selection
                .GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="HospDate")
            End With
            ' The referral and GP dates are converted in the same way, so all three dates in the
            ' letter share one format.
            w_winword.Selection.TypeText(CStr(r_referdate))
            w_winword.Visible = False
            With w_winword.Selection
                .GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="GPDate")
            End With
            w_winword.Selection.TypeText(CStr(r_gpdate))
            w_winword.Visible = False
            With w_winword.Selection
                .GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="GPTime")
            End With
            w_winword.Selection.TypeText(r_gptime)
            w_winword.Visible = False
            With w_winword.Selection
                .GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="ClinicalHist")
            End With
            w_winword.Selection.TypeText(r_history)
            w_winword.Visible = False
            With w_winword.Selection
                .GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="PastHist")
            End With
            w_winword.Selection.TypeText(r_pasthist)
            w_winword.Visible = False
            With w_winword.Selection
                .GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="DrugHist")
            End With
            w_winword.Selection.TypeText(r_drughist)
            w_winword.Visible = False
            With w_winword.Selection
                .GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Examination")
            End With
            w_winword.Selection.TypeText(r_exam)
            w_winword.Visible = False
            With w_winword.Selection
                .GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="LeftCalf")
            End With
            w_winword.Selection.TypeText(r_lcalf)
            w_winword.Visible = False
            With w_winword.Selection
                .GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="RightCalf")
            End With
            w_winword.Selection.TypeText(r_rcalf)
            w_winword.Visible = False
            With w_winword.Selection
                .GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="CVSNorm")
            End With
            w_winword.Selection.TypeText(r_cvs)
            w_winword.Visible = False
            With w_winword.Selection
                .GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="RSNorm")
            End With
            w_winword.Selection.TypeText(r_rs)
            w_winword.Visible = False
            With w_winword.Selection
                .GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="AbdoNorm")
            End With
            w_winword.Selection.TypeText(r_abdo)
            w_winword.Visible = False
            With w_winword.Selection
                .GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Resps")
            End With
            w_winword.Selection.TypeText(r_reps)
            w_winword.Visible = False
            With w_winword.Selection
                .GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="O2")
            End With
            w_winword.Selection.TypeText(r_o2)
            w_winword.Visible = False
            With w_winword.Selection
                .GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Temp")
            End With
            w_winword.Selection.TypeText(r_temp)
            w_winword.Visible = False
            With w_winword.Selection
                .GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="BP")
            End With
            w_winword.Selection.TypeText(r_bp)
            w_winword.Visible = False
            With w_winword.Selection
                .GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Pulse")
            End With
            w_winword.Selection.TypeText(r_pulse)
            w_winword.Visible = False
            With w_winword.Selection
                .GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="A1")
            End With
            ' The A bookmarks receive the label text in order, so A1 in the template gets the
            ' first answer and A10 the tenth.
            w_winword.Selection.TypeText(r_a1)
            w_winword.Visible = False
            With w_winword.Selection
                .GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="A2")
            End With
            w_winword.Selection.TypeText(r_a2)
            w_winword.Visible = False
            With w_winword.Selection
                .GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="A3")
            End With
            w_winword.Selection.TypeText(r_a3)
            w_winword.Visible = False
            With w_winword.Selection
                .GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="A4")
            End With
            w_winword.Selection.TypeText(r_a4)
            w_winword.Visible = False
            With w_winword.Selection
                .GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="A5")
            End With
            w_winword.Selection.TypeText(r_a5)
            w_winword.Visible = False
            With w_winword.Selection
                .GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="A6")
            End With
            w_winword.Selection.TypeText(r_a6)
            w_winword.Visible = False
            With w_winword.Selection
                .GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="A7")
            End With
            w_winword.Selection.TypeText(r_a7)
            w_winword.Visible = False
            With w_winword.Selection
                .GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="A8")
            End With
            w_winword.Selection.TypeText(r_a8)
            w_winword.Visible = False
            With w_winword.Selection
                .GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="A9")
            End With
            w_winword.Selection.TypeText(r_a9)
            w_winword.Visible = False
            With w_winword.Selection
                .GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="A10")
            End With
            w_winword.Selection.TypeText(r_a10)
            w_winword.Visible = False
            With w_winword.Selection
                .GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Score")
            End With
            w_winword.Selection.TypeText(r_score)
            w_winword.Visible = False
            With w_winword.Selection
                .GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Ddimer")
            End With
            w_winword.Selection.TypeText(r_ddimer)
            w_winword.Visible = False
            With w_winword.Selection
                .GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="LeftUSS")
            End With
            w_winword.Selection.TypeText(r_luss)
            w_winword.Visible = False
            With w_winword.Selection
                .GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="RightUSS")
            End With
            w_winword.Selection.TypeText(r_russ)
            w_winword.Visible = False

            'save correspondence
            If ChkSave.Checked Then
                Dim SaveFile As SaveFileDialog = New SaveFileDialog()
                SaveFile.Filter = "Word Doc|*.doc"
                SaveFile.FileName = "DVT referral.doc"
                Dim shouldSave As DialogResult = SaveFile.ShowDialog()
                If shouldSave = Windows.Forms.DialogResult.OK Then
                    w_doc.SaveAs(SaveFile.FileName, True)
                End If
            End If
            'print correspondence
            If Not (w_printer = "" Or w_printer = "None") Then
                'printed with selected printer
                w_winword.ActivePrinter = w_printer
                w_doc.PrintOut()
                w_winword.ActivePrinter = defaultname
                'record the selected printer
                RegPrinter = w_printer
                Try
                    Dim regPath As Microsoft.Win32.RegistryKey = CurrentUser
                    ' CreateSubKey makes sure the key exists and is closed at once. The key is
                    ' then reopened writable with OpenSubKey(..., True) so SetValue can store the
                    ' name. Errors are swallowed, so a failed write only means the choice is not
                    ' remembered.
                    regPath.CreateSubKey("Software\Talrivik").Close()
                    Dim regkey As Microsoft.Win32.RegistryKey = CurrentUser.OpenSubKey("Software\Talrivik", True)
                    regkey.SetValue("RegPrinter", RegPrinter)
                    regkey.Close()
                    regPath.Close()
                Catch ex As Exception
                End Try
            End If
            ' Close(False) discards the edits to the temporary copy, since any saved copy has
            ' already been written. Quit then ends this Word instance.
            w_doc.Close(False)
            w_winword.Application.Quit()
            Try
                ' Failing to delete the temporary template is ignored. The next extraction deletes
                ' or overwrites the same path anyway.
                If System.IO.File.Exists(ref_doc) Then
                    System.IO.File.Delete(ref_doc)
                End If
            Catch
            End Try

        Catch
            ' This message is shown for any failure in the block above, not only when Word is
            ' missing.
            MsgBox("This feature requires Microsoft Word 2003 or later to be installed.")
        End Try
        BtnSave.Enabled = True
    End Sub

    Private Sub LblA1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblQ1.Click, LblA1.Click
        ' Clicking the answer or its question label toggles it. An unticked answer becomes "1",
        ' with Tag 1 and a highlight; a ticked one returns to "0", with Tag 0 and a plain
        ' background. Text, Tag and flag are changed together, then the total is recomputed.
        If A1 = False Then
            LblA1.BackColor = Color.LightSteelBlue
            LblA1.Text = "1"
            LblA1.Tag = 1
            A1 = True
        Else
            LblA1.BackColor = Color.WhiteSmoke
            LblA1.Text = "0"
            LblA1.Tag = 0
            A1 = False
        End If
        'calculate score
        Calc_Wells()
    End Sub

    ''' <summary>
    ''' Same toggle as the first answer. The question and answer labels share one handler, so
    ''' clicking either one flips the state.
    ''' </summary>
    Private Sub LblA2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblQ2.Click, LblA2.Click
        If A2 = False Then
            LblA2.BackColor = Color.LightSteelBlue
            LblA2.Text = "1"
            LblA2.Tag = 1
            A2 = True
        Else
            LblA2.BackColor = Color.WhiteSmoke
            LblA2.Text = "0"
            LblA2.Tag = 0
            A2 = False
        End If
        'calculate score
        Calc_Wells()
    End Sub

    Private Sub LblA3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblQ3.Click, LblA3.Click
        If A3 = False Then
            LblA3.BackColor = Color.LightSteelBlue
            LblA3.Text = "1"
            LblA3.Tag = 1
            A3 = True
        Else
            LblA3.BackColor = Color.WhiteSmoke
            LblA3.Text = "0"
            LblA3.Tag = 0
            A3 = False
        End If
        'calculate score
        Calc_Wells()
    End Sub

    Private Sub LblA4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblQ4.Click, LblA4.Click
        If A4 = False Then
            LblA4.BackColor = Color.LightSteelBlue
            LblA4.Text = "1"
            LblA4.Tag = 1
            A4 = True
        Else
            LblA4.BackColor = Color.WhiteSmoke
            LblA4.Text = "0"
            LblA4.Tag = 0
            A4 = False
        End If
        'calculate score
        Calc_Wells()
    End Sub

    Private Sub LblA5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblQ5.Click, LblA5.Click
        If A5 = False Then
            LblA5.BackColor = Color.LightSteelBlue
            LblA5.Text = "1"
            LblA5.Tag = 1
            A5 = True
        Else
            LblA5.BackColor = Color.WhiteSmoke
            LblA5.Text = "0"
            LblA5.Tag = 0
            A5 = False
        End If
        'calculate score
        Calc_Wells()
    End Sub

    Private Sub LblA6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblQ6.Click, LblA6.Click
        If A6 = False Then
            LblA6.BackColor = Color.LightSteelBlue
            LblA6.Text = "1"
            LblA6.Tag = 1
            A6 = True
        Else
            LblA6.BackColor = Color.WhiteSmoke
            LblA6.Text = "0"
            LblA6.Tag = 0
            A6 = False
        End If
        'calculate score
        Calc_Wells()
    End Sub

    Private Sub LblA7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblQ7.Click, LblA7.Click
        If A7 = False Then
            LblA7.BackColor = Color.LightSteelBlue
            LblA7.Text = "1"
            LblA7.Tag = 1
            A7 = True
        Else
            LblA7.BackColor = Color.WhiteSmoke
            LblA7.Text = "0"
            LblA7.Tag = 0
            A7 = False
        End If
        'calculate score
        Calc_Wells()
    End Sub

    Private Sub LblA8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblQ8.Click, LblA8.Click
        If A8 = False Then
            LblA8.BackColor = Color.LightSteelBlue
            LblA8.Text = "1"
            LblA8.Tag = 1
            A8 = True
        Else
            LblA8.BackColor = Color.WhiteSmoke
            LblA8.Text = "0"
            LblA8.Tag = 0
            A8 = False
        End If
        'calculate score
        Calc_Wells()
    End Sub

    Private Sub LblA9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblQ9.Click, LblA9.Click
        If A9 = False Then
            LblA9.BackColor = Color.LightSteelBlue
            LblA9.Text = "1"
            LblA9.Tag = 1
            A9 = True
        Else
            LblA9.BackColor = Color.WhiteSmoke
            LblA9.Text = "0"
            LblA9.Tag = 0
            A9 = False
        End If
        'calculate score
        Calc_Wells()
    End Sub

    ''' <summary>
    ''' Ticking A10 sets "-2" and Tag -2 rather than 1, so a ticked A10 lowers the total by two.
    ''' </summary>
    Private Sub LblA10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblQ10.Click, LblA10.Click
        If A10 = False Then
            LblA10.BackColor = Color.LightSteelBlue
            LblA10.Text = "-2"
            LblA10.Tag = -2
            A10 = True
        Else
            LblA10.BackColor = Color.WhiteSmoke
            LblA10.Text = "0"
            LblA10.Tag = 0
            A10 = False
        End If
        'calculate score
        Calc_Wells()
    End Sub

    ''' <summary>
    ''' function to calculate score from wells questions
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Calc_Wells()
        'loop through the labels collecting the information stored in their Tag
        score = 0
        ' Visits only the controls held directly in the form's Controls collection and adds each
        ' Label's Tag to the score by late-bound addition. For example, with A1, A4 and A7 ticked
        ' (Tag 1 each) and A10 ticked (Tag -2), the total is 1 + 1 + 1 - 2 = 1.
        For Each ctrl As Control In Me.Controls
            If TypeOf ctrl Is Label Then
                Dim lbl As Label
                lbl = CType(ctrl, Label)
                score += lbl.Tag
            End If
        Next
        ' The Integer total is converted to text implicitly when it is assigned.
        TxtScore.Text = score
    End Sub

    Private Function defaultprinter() As String
        ' A new PrinterSettings starts on the system default printer, so PrinterName returns that
        ' printer's name. Any exception gives "" instead, which the constructor treats as no
        ' default.
        Dim mydefaultprinter As New Drawing.Printing.PrinterSettings
        Try
            defaultprinter = mydefaultprinter.PrinterName
        Catch ex As Exception
            defaultprinter = ""
        End Try
    End Function

    Private Function extractresource(ByVal filename As String, ByVal resource As Byte()) As String
        ' Uses a fixed file name in the user's temp folder. An existing file is deleted first,
        ' because FileMode.CreateNew fails when the file already exists. Any failure returns ""
        ' instead of the path.
        Dim path As String = System.IO.Path.GetTempPath() & filename
        'delete existing file (just in case)
        Try
            If System.IO.File.Exists(path) Then
                System.IO.File.Delete(path)
            End If
            'filestream to write it back to a file on disk
            Using oOutput As New System.IO.FileStream(path, System.IO.FileMode.CreateNew)
                'write the bytes to the file
                For Each b As Byte In resource
                    oOutput.WriteByte(b)
                Next
            End Using
        Catch
            Return ""
        End Try
        Return path
    End Function

    Private Sub CmboPrinters_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmboPrinters.SelectedIndexChanged
        ' An empty choice or "None" counts as no printer. BtnEnabled is cleared, and BtnSave is
        ' disabled unless ChkSave is ticked, because saving alone still produces a letter. Any
        ' real printer always enables BtnSave.
        Select Case CmboPrinters.Text
            Case ""
                If ChkSave.Checked = False Then
                    BtnSave.Enabled = False
                End If
                BtnEnabled = False
            Case "None"
                If ChkSave.Checked = False Then
                    BtnSave.Enabled = False
                End If
                BtnEnabled = False
            Case Else
                BtnSave.Enabled = True
                BtnEnabled = True
        End Select
    End Sub

    Private Sub ChkSave_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkSave.CheckedChanged
        'If no printer is selected and original sub had disabled the save button
        'we must re-enable the save button as there is no need to print
        'So save button must be enabled if we do not want to print
        'If we do want to print we will need a printer selected
        If ChkSave.Checked = False And BtnEnabled = False Then
            BtnSave.Enabled = False
        End If
        If ChkSave.Checked = True Then
            BtnSave.Enabled = True
        End If
    End Sub
End Class
