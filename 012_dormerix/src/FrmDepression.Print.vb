' Fills a Word template with one patient's questionnaire answers and prints it by automating Word
' from the form's print button. The click handler writes the embedded template to a temporary file
' and opens it in a hidden Word instance. It then jumps Word's Selection to named bookmarks and
' types in the name, the birth date, today's date, a cross and a score for each answered item, and
' the total. The handler relies on form state set elsewhere (PName, PDOB, q1 to q9, PHQScore,
' defaultname, RegPrinter) being filled before the button is clicked. After printing to the chosen
' printer and saving that choice in the current user's registry, it closes the document unsaved,
' quits Word and deletes the temporary file, which is also deleted on the error path.
Imports Microsoft.Office.Interop
Imports S = TalrivikDC.Strings
Imports F = TalrivikDC.Fields
Imports DC = TalrivikDC
Imports System.IO
Imports System.IO.Directory
Imports System.IO.File
Imports System.Security.AccessControl
Imports C = dormerix.My.Resources
Imports Microsoft.Win32

Partial Public Class FrmDepression
    Inherits DC.FrmBlank

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Runs the whole fill, print and clean-up sequence inside one outer Try. Any exception from
    ''' creating Word, extracting or opening the template, a bookmark jump or printing skips every
    ''' remaining step and ends in the Catch at the bottom, which shows a message and removes the
    ''' temporary file.
    ''' </summary>
    Private Sub BtnPrint_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnPrint.Click
        ' Read once up front. The combo text is handed to Word as a printer name exactly as shown,
        ' and the values empty and None both mean fill the form without printing.
        Dim printername As String = CmboPrinters.Text
        ' Declared outside the Try so that the Catch block can still reach the temporary path for
        ' deletion.
        Dim tmpPHQ9 As String = ""
        Try
            ' Late-bound COM creation. If Word is not registered on the machine this throws, and
            ' control goes straight to the Catch message.
            Dim wordapp As Word.Application = CreateObject("Word.Application")
            ' extractresource receives a file name and the embedded template. The string it
            ' returns is used below both as the path to open and as the file to delete afterwards.
            tmpPHQ9 = extractresource("PHQ9.doc", My.Resources.hi_phq9_template)
            Dim wordappdocs As Word.Documents = wordapp.Documents
            ' The path is held in an Object variable because that is the type of the FileName
            ' parameter that Documents.Open takes.
            Dim docFile As Object = tmpPHQ9
            Dim wordappdoc As Word.Document = wordappdocs.Open(docFile)
            ' The path is read back from docFile so the clean-up below deletes exactly the file
            ' that Open was given.
            tmpPHQ9 = CStr(docFile)
            ' A second reference to the same Document object. The print and close steps at the end
            ' go through this name.
            Dim wordappdoc2 As Word.Document = wordappdoc

            ' Keeps the Word window hidden while the Selection is moved around the template. The
            ' same assignment follows each TypeText below.
            wordapp.Visible = False
            ' Each field is written by jumping the Selection to a template bookmark and typing at
            ' that point, so the template must contain every bookmark named in this method. A
            ' failed jump lands in the outer Catch.
            wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Name")
            ' Only the first element of PName is typed.
            wordapp.Selection.TypeText(PName(0))
            wordapp.Visible = False
            wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="DOB")
            wordapp.Selection.TypeText(CStr(PDOB))
            wordapp.Visible = False

            wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Date")
            ' TypeText takes a string, so today's date is converted implicitly and appears in the
            ' current culture's short date format.
            wordapp.Selection.TypeText(Today.Date)
            wordapp.Visible = False

            ' Each of the nine items follows the same pattern. An empty answer leaves its
            ' bookmarks untouched. A value from 0 to 3 puts an X at bookmark Q followed by the
            ' item number and the value, and copies the value into that item's Score bookmark. For
            ' example, q1 = "2" puts X at Q12 and 2 at Q1Score. Any other string, such as "4" or "
            ' 1", matches no branch and leaves the item blank.
            If Not (q1 = "") Then
                ' The four tests are separate Ifs rather than ElseIf, but because the values are
                ' distinct, at most one branch runs for an answer.
                If q1 = "0" Then
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q10")
                    wordapp.Selection.TypeText("X")
                    wordapp.Visible = False
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q1Score")
                    wordapp.Selection.TypeText(q1)
                    wordapp.Visible = False
                End If
                If q1 = "1" Then
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q11")
                    wordapp.Selection.TypeText("X")
                    wordapp.Visible = False
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q1Score")
                    wordapp.Selection.TypeText(q1)
                    wordapp.Visible = False
                End If
                If q1 = "2" Then
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q12")
                    wordapp.Selection.TypeText("X")
                    wordapp.Visible = False
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q1Score")
                    wordapp.Selection.TypeText(q1)
                    wordapp.Visible = False
                End If
                If q1 = "3" Then
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q13")
                    wordapp.Selection.TypeText("X")
                    wordapp.Visible = False
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q1Score")
                    wordapp.Selection.TypeText(q1)
                    wordapp.Visible = False
                End If
            End If
            ' Same layout for item 2. For example, q2 = "3" marks Q23 and writes 3 at Q2Score.
            If Not (q2 = "") Then
                If q2 = "0" Then
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q20")
                    wordapp.Selection.TypeText("X")
                    wordapp.Visible = False
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q2Score")
                    wordapp.Selection.TypeText(q2)
                    wordapp.Visible = False
                End If
                If q2 = "1" Then
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q21")
                    wordapp.Selection.TypeText("X")
                    wordapp.Visible = False
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q2Score")
                    wordapp.Selection.TypeText(q2)
                    wordapp.Visible = False
                End If
                If q2 = "2" Then
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q22")
                    wordapp.Selection.TypeText("X")
                    wordapp.Visible = False
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q2Score")
                    wordapp.Selection.TypeText(q2)
                    wordapp.Visible = False
                End If
                If q2 = "3" Then
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q23")
                    wordapp.Selection.TypeText("X")
                    wordapp.Visible = False
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q2Score")
                    wordapp.Selection.TypeText(q2)
                    wordapp.Visible = False
                End If
            End If

            ' Item 3. For example, q3 = "0" marks Q30 and writes 0 at Q3Score, so a zero answer is
            ' still printed, unlike an empty one.
            If Not (q3 = "") Then
                If q3 = "0" Then
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q30")
                    wordapp.Selection.TypeText("X")
                    wordapp.Visible = False
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q3Score")
                    wordapp.Selection.TypeText(q3)
                    wordapp.Visible = False
                End If
                If q3 = "1" Then
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q31")
                    wordapp.Selection.TypeText("X")
                    wordapp.Visible = False
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q3Score")
                    wordapp.Selection.TypeText(q3)
                    wordapp.Visible = False
                End If
                If q3 = "2" Then
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q32")
                    wordapp.Selection.TypeText("X")
                    wordapp.Visible = False
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q3Score")
                    wordapp.Selection.TypeText(q3)
                    wordapp.Visible = False
                End If
                If q3 = "3" Then
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q33")
                    wordapp.Selection.TypeText("X")
                    wordapp.Visible = False
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q3Score")
                    wordapp.Selection.TypeText(q3)
                    wordapp.Visible = False
                End If
            End If

            ' Item 4. For example, q4 = "1" marks Q41 and writes 1 at Q4Score.
            If Not (q4 = "") Then
                If q4 = "0" Then
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q40")
                    wordapp.Selection.TypeText("X")
                    wordapp.Visible = False
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q4Score")
                    wordapp.Selection.TypeText(q4)
                    wordapp.Visible = False
                End If
                If q4 = "1" Then
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q41")
                    wordapp.Selection.TypeText("X")
                    wordapp.Visible = False
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q4Score")
                    wordapp.Selection.TypeText(q4)
                    wordapp.Visible = False
                End If
                If q4 = "2" Then
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q42")
                    wordapp.Selection.TypeText("X")
                    wordapp.Visible = False
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q4Score")
                    wordapp.Selection.TypeText(q4)
                    wordapp.Visible = False
                End If
                If q4 = "3" Then
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q43")
                    wordapp.Selection.TypeText("X")
                    wordapp.Visible = False
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q4Score")
                    wordapp.Selection.TypeText(q4)
                    wordapp.Visible = False
                End If
            End If
            ' Item 5 follows the same bookmark naming, Q50 to Q53 plus Q5Score.
            If Not (q5 = "") Then
                If q5 = "0" Then
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q50")
                    wordapp.Selection.TypeText("X")
                    wordapp.Visible = False
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q5Score")
                    wordapp.Selection.TypeText(q5)
                    wordapp.Visible = False
                End If
                If q5 = "1" Then
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q51")
                    wordapp.Selection.TypeText("X")
                    wordapp.Visible = False
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q5Score")
                    wordapp.Selection.TypeText(q5)
                    wordapp.Visible = False
                End If
                If q5 = "2" Then
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q52")
                    wordapp.Selection.TypeText("X")
                    wordapp.Visible = False
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q5Score")
                    wordapp.Selection.TypeText(q5)
                    wordapp.Visible = False
                End If
                If q5 = "3" Then
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q53")
                    wordapp.Selection.TypeText("X")
                    wordapp.Visible = False
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q5Score")
                    wordapp.Selection.TypeText(q5)
                    wordapp.Visible = False
                End If
            End If

            ' Item 6 uses Q60 to Q63 plus Q6Score.
            If Not (q6 = "") Then
                If q6 = "0" Then
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q60")
                    wordapp.Selection.TypeText("X")
                    wordapp.Visible = False
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q6Score")
                    wordapp.Selection.TypeText(q6)
                    wordapp.Visible = False
                End If
                If q6 = "1" Then
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q61")
                    wordapp.Selection.TypeText("X")
                    wordapp.Visible = False
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q6Score")
                    wordapp.Selection.TypeText(q6)
                    wordapp.Visible = False
                End If
                If q6 = "2" Then
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q62")
                    wordapp.Selection.TypeText("X")
                    wordapp.Visible = False
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q6Score")
                    wordapp.Selection.TypeText(q6)
                    wordapp.Visible = False
                End If
                If q6 = "3" Then
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q63")
                    wordapp.Selection.TypeText("X")
                    wordapp.Visible = False
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q6Score")
                    wordapp.Selection.TypeText(q6)
                    wordapp.Visible = False
                End If
            End If
            ' Item 7 uses Q70 to Q73 plus Q7Score.
            If Not (q7 = "") Then
                If q7 = "0" Then
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q70")
                    wordapp.Selection.TypeText("X")
                    wordapp.Visible = False
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q7Score")
                    wordapp.Selection.TypeText(q7)
                    wordapp.Visible = False
                End If
                If q7 = "1" Then
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q71")
                    wordapp.Selection.TypeText("X")
                    wordapp.Visible = False
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q7Score")
                    wordapp.Selection.TypeText(q7)
                    wordapp.Visible = False
                End If
                If q7 = "2" Then
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q72")
                    wordapp.Selection.TypeText("X")
                    wordapp.Visible = False
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q7Score")
                    wordapp.Selection.TypeText(q7)
                    wordapp.Visible = False
                End If
                If q7 = "3" Then
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q73")
                    wordapp.Selection.TypeText("X")
                    wordapp.Visible = False
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q7Score")
                    wordapp.Selection.TypeText(q7)
                    wordapp.Visible = False
                End If
            End If
            ' Item 8 uses Q80 to Q83 plus Q8Score.
            If Not (q8 = "") Then
                If q8 = "0" Then
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q80")
                    wordapp.Selection.TypeText("X")
                    wordapp.Visible = False
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q8Score")
                    wordapp.Selection.TypeText(q8)
                    wordapp.Visible = False
                End If
                If q8 = "1" Then
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q81")
                    wordapp.Selection.TypeText("X")
                    wordapp.Visible = False
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q8Score")
                    wordapp.Selection.TypeText(q8)
                    wordapp.Visible = False
                End If
                If q8 = "2" Then
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q82")
                    wordapp.Selection.TypeText("X")
                    wordapp.Visible = False
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q8Score")
                    wordapp.Selection.TypeText(q8)
                    wordapp.Visible = False
                End If
                If q8 = "3" Then
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q83")
                    wordapp.Selection.TypeText("X")
                    wordapp.Visible = False
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q8Score")
                    wordapp.Selection.TypeText(q8)
                    wordapp.Visible = False
                End If
            End If
            ' Item 9 uses Q90 to Q93 plus Q9Score. For example, q9 = "2" marks Q92 and writes 2 at
            ' Q9Score.
            If Not (q9 = "") Then
                If q9 = "0" Then
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q90")
                    wordapp.Selection.TypeText("X")
                    wordapp.Visible = False
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q9Score")
                    wordapp.Selection.TypeText(q9)
                    wordapp.Visible = False
                End If
                If q9 = "1" Then
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q91")
                    wordapp.Selection.TypeText("X")
                    wordapp.Visible = False
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q9Score")
                    wordapp.Selection.TypeText(q9)
                    wordapp.Visible = False
                End If
                If q9 = "2" Then
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q92")
                    wordapp.Selection.TypeText("X")
                    wordapp.Visible = False
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q9Score")
                    wordapp.Selection.TypeText(q9)
                    wordapp.Visible = False
                End If
                If q9 = "3" Then
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q93")
                    wordapp.Selection.TypeText("X")
                    wordapp.Visible = False
                    wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Q9Score")
                    wordapp.Selection.TypeText(q9)
                    wordapp.Visible = False
                End If
            End If
            ' The total is typed as PHQScore's string form. It is not recomputed from q1 to q9
            ' here, so it shows whatever value the form holds, even when some items were left
            ' blank.
            If Not (PHQScore.ToString = "") Then
                wordapp.Selection.GoTo(What:=Word.WdGoToItem.wdGoToBookmark, Name:="Total")
                wordapp.Selection.TypeText(PHQScore.ToString)
                wordapp.Visible = False
            End If

            ' Printing happens only when a printer was chosen. With an empty selection or None,
            ' the filled document is simply closed below without printing or saving.
            If Not (printername = "" Or printername = "None") Then
                ' ActivePrinter is a Word application setting, so the chosen printer is set just
                ' around this PrintOut call and then replaced.
                wordapp.ActivePrinter = printername
                wordappdoc2.PrintOut()
                ' Puts Word's printer back to the form's defaultname so the Word application is
                ' not left pointed at the chosen printer.
                wordapp.ActivePrinter = defaultname
                ' The chosen printer is kept in the form field and also written to the registry as
                ' the value RegPrinter under HKEY_CURRENT_USER.
                RegPrinter = printername
                ' Registry errors are swallowed by the empty Catch. A failure to save the printer
                ' choice therefore never reaches the outer Catch and never stops the close and
                ' clean-up steps.
                Try
                    Dim regKey As Microsoft.Win32.RegistryKey
                    regKey = Registry.CurrentUser
                    ' Creates the key first because OpenSubKey returns Nothing for a missing key.
                    ' Without this, the SetValue call below would fail on first use.
                    regKey.CreateSubKey("Software\Talrivik").Close()
                    ' Opened writable (second argument True) so that SetValue is allowed. Using
                    ' closes the subkey even if SetValue throws.
                    Using subKey As RegistryKey = Registry.CurrentUser.OpenSubKey("Software\Talrivik", True)
                        subKey.SetValue("RegPrinter", RegPrinter)
                    End Using
                    ' Closes the HKEY_CURRENT_USER handle taken above.
                    regKey.Close()
                Catch
                End Try
            End If
            ' False discards the typed values, so Word does not prompt to save the temporary copy.
            wordappdoc2.Close(False)
            ' Ends the Word instance created at the start. This line runs only when every earlier
            ' step in the outer Try has succeeded.
            wordapp.Application.Quit()
            ' Deletion has its own Try so that a locked or already removed temporary file does not
            ' fall into the outer Catch and show the Word message after a successful print.
            Try
                If File.Exists(tmpPHQ9) Then
                    File.Delete(tmpPHQ9)
                End If
            Catch
            End Try
        Catch
            ' The same message is shown for every failure inside the outer Try, not only a missing
            ' Word, because all exceptions from the steps above land here.
            MsgBox("This feature requires Microsoft Word 2003 or later to be installed.")
            ' Removes the temporary template if it was written before the failure. Errors during
            ' this deletion are ignored.
            Try
                If File.Exists(tmpPHQ9) Then
                    File.Delete(tmpPHQ9)
                End If
            Catch
            End Try
        End Try

    End Sub


#End Region

End Class
