' Builds the minor-injury history view of the form: clicking a tree node or a grid row picks which
' single tab page is shown and what goes in the notes box. Show_History reads every row of the
' shared ClinicalHistory table and copies each one into a reused ReadCodeEvent, with defaults for
' null columns. It then sends rows whose first five code characters are in its lists to PopHist
' with FullHist, and passes each row to PopArray3 to fill rows 1 and 2 of GridArray3. Once every
' row is handled it calls RCChecks and copies rows 0 to 2 of GridArray3 into HistGridX, so
' GridArray3 must be filled before the grid loop runs.
Imports System
Imports EscroDC.Main
Imports System.Data
Imports System.data.SqlClient
Imports System.Runtime.InteropServices
Imports System.Diagnostics
Imports EscroDC
Imports System.String
Imports System.Char
Imports System.Drawing
Imports System.Security.Cryptography
Imports System.CodeDom
Imports System.ComponentModel

Partial Public Class FrmMinorInjury
    Inherits EscroDC.FrmBlank
    ''' <summary>
    ''' The case is chosen from the node's FullPath, which joins the texts of the node and its
    ''' ancestors with the tree's path separator. A path such as "Summary\Burns" only matches while
    ''' the node text and its nesting stay exactly the same. A path that matches no case leaves the
    ''' tabs and the notes unchanged.
    ''' </summary>
    Private Sub TreeView1_NodeMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles TreeView1.NodeMouseClick
        'Load form to display selected node
        Dim myproc As New Process()
        Dim strDefaultbrowser As String
        strDefaultbrowser = GetDefaultBrowser()
        Dim starter As New ProcessStartInfo(strDefaultbrowser)
        starter.WindowStyle = ProcessWindowStyle.Normal
        Dim sNodeSelected As String
        sNodeSelected = e.Node.FullPath()
        Select Case sNodeSelected
            Case "Summary"
                'Summary
                TabControl1.TabPages.Clear()
                ' Every case clears all tab pages before adding one, so only one page is ever
                ' shown and a page is never added twice.
                TabControl1.Controls.Add(TabPage1)
                ' Only the root node loads the summary RTF from resources; every child case sets
                ' an empty string so the previous notes do not stay on screen.
                RTFnotes.Rtf = My.Resources.StrRtfSummary
            Case "Summary\Lacerations"
                'Lacerations
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage2)
                RTFnotes.Rtf = ""
            Case "Summary\Bruises"
                'Bruises
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage3)
                RTFnotes.Rtf = ""
            Case "Summary\Dislocations"
                'Dislocations
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage4)
                RTFnotes.Rtf = ""
            Case "Summary\Fractures"
                'Fractures
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage5)
                RTFnotes.Rtf = ""
            Case "Summary\Head Injury"
                'Head
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage6)
                RTFnotes.Rtf = ""
            Case "Summary\Trauma Head, Limbs, Feet"
                'Trauma
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage7)
                RTFnotes.Rtf = ""
            Case "Summary\Non Simple Domestic First Aid"
                'First Aid
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage8)
                RTFnotes.Rtf = ""
            Case "Summary\Non-penetrating Ocular F/B"
                'Non-penetrating ocular F/B
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage9)
                RTFnotes.Rtf = ""
            Case "Summary\Eye Injury"
                'Eye injury
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage10)
                RTFnotes.Rtf = ""
            Case "Summary\Foreign Bodies"
                'Foreign Bodies
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage11)
                RTFnotes.Rtf = ""
            Case "Summary\Burns"
                'Burns
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage12)
                RTFnotes.Rtf = ""
            Case "Summary\Dressings"
                'Dressings
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage13)
                RTFnotes.Rtf = ""
            Case "Summary\Suturing"
                'Suturing
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage14)
                RTFnotes.Rtf = ""
            Case "Summary\Onward Referral"
                'Onward Referral
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage15)
                RTFnotes.Rtf = ""

        End Select
    End Sub
    ''' <summary>
    ''' Picks the action from the clicked row index. Row 0 shows TabPage1 with the summary notes.
    ''' Row 1 shows the same page but empties the notes. Any other index, including -1 for the
    ''' header row, does nothing.
    ''' </summary>
    Private Sub HistGridx_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles HistGridX.CellContentClick
        Select Case e.RowIndex
            Case 0
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage1)
                RTFnotes.Rtf = My.Resources.StrRtfSummary
            Case 1
                TabControl1.TabPages.Clear()
                TabControl1.Controls.Add(TabPage1)
                RTFnotes.Rtf = ""
        End Select
    End Sub
    ''' <summary>
    ''' Processes the clinical history rows in order and fills the shared GridArray3 as it goes,
    ''' then writes the result into HistGridX. The grid part runs after the loop even when there are
    ''' no rows.
    ''' </summary>
    Private Sub Show_History()
        '--------------------------------------------------------------------------------------------
        'Description:   Testing history
        'Parameters: DateRecorded
        '           ReadCode
        '           ReadCodeDescription
        '           UserName
        '           UserJobCategoryDescription
        '           SiteOrganisationName

        Dim lngX As Int16
        ' Select with no filter returns all rows of the table as an array. For an empty table the
        ' upper bound is -1, so the loop body never runs.
        Dim drowsArray() As DataRow = EscroDC.Main.ClinicalHistory.Select
        ' A single ReadCodeEvent is reused for every row, so its fields are reset at the top of
        ' each pass; otherwise a null column would keep the previous row's value.
        Dim trecPopHist As New ReadCodeEvent

        '-------------------
        For lngX = 0 To drowsArray.GetUpperBound(0)
            Console.WriteLine(drowsArray(lngX).Item("DateRecorded"))
            Console.WriteLine(drowsArray(lngX).Item("ReadCode"))
            ' These are the fallbacks for DBNull columns: the 1800 date acts as "no date", and the
            ' empty strings stand for missing text.
            trecPopHist.StartDate = #1/1/1800#
            trecPopHist.DateRecorded = #1/1/1800#
            trecPopHist.ReadCode = ""
            trecPopHist.ReadCodeDescription = ""
            trecPopHist.ReadCodeMeaningExtension = ""

            ' Each column is copied only when it is not DBNull. The assignment relies on implicit
            ' conversion from the Object returned by Item.
            If Not IsDBNull(drowsArray(lngX).Item("StartDate")) Then trecPopHist.StartDate = drowsArray(lngX).Item("StartDate")
            If Not IsDBNull(drowsArray(lngX).Item("DateRecorded")) Then trecPopHist.DateRecorded = drowsArray(lngX).Item("DateRecorded")
            If Not IsDBNull(drowsArray(lngX).Item("ReadCode")) Then trecPopHist.ReadCode = drowsArray(lngX).Item("ReadCode")
            If Not IsDBNull(drowsArray(lngX).Item("ReadCodeDescription")) Then trecPopHist.ReadCodeDescription = drowsArray(lngX).Item("ReadCodeDescription")
            If Not IsDBNull(drowsArray(lngX).Item("ReadCodeMeaningExtension")) Then trecPopHist.ReadCodeMeaningExtension = drowsArray(lngX).Item("ReadCodeMeaningExtension")

            ' A start date before 1900 takes the recorded date instead. For example, a null
            ' StartDate keeps the 1800 default, fails the 1900 test and becomes DateRecorded; if
            ' DateRecorded was null too, both stay at 1800.
            If Not trecPopHist.StartDate >= #1/1/1900# Then trecPopHist.StartDate = trecPopHist.DateRecorded
            ' A code shorter than five characters, including an empty one, becomes "ZZZZZ". This
            ' keeps every Substring(0, 5) below from throwing, and "ZZZZZ" is not in any list
            ' tested here. Longer codes are compared on their first five characters only.
            If trecPopHist.ReadCode.Length < 5 Then trecPopHist.ReadCode = "ZZZZZ"

            'Reason for attendance
            If trecPopHist.ReadCode.Substring(0, 5) = "9kB0." Then PopHist(FullHist, trecPopHist.StartDate, trecPopHist.ReadCodeDescription, trecPopHist.ReadCodeMeaningExtension)
            'Display History
            'For arrays(i,j)   use function PopHist(FullHist, local date, text to display, extended lkp meaning)
            'For arrays(i) use function PopArray2(i, local date, text to display, extended lkp meaning)
            If trecPopHist.ReadCode.Substring(0, 5) = "S8z.." Or trecPopHist.ReadCode.Substring(0, 5) = "SAz.." Or trecPopHist.ReadCode.Substring(0, 5) = "SA..." Or trecPopHist.ReadCode.Substring(0, 5) = "S8z.." Or
                   trecPopHist.ReadCode.Substring(0, 5) = "7G2D5" Or trecPopHist.ReadCode.Substring(0, 5) = "S8..." Or trecPopHist.ReadCode.Substring(0, 5) = "81Hy." Or trecPopHist.ReadCode.Substring(0, 5) = "S9..." Then PopHist(FullHist, trecPopHist.StartDate, trecPopHist.ReadCodeDescription, trecPopHist.ReadCodeMeaningExtension)
            ' These tests are separate If statements, not ElseIf, so each history row is checked
            ' against every list; no code is in two lists, so a row is passed to PopHist once.
            If trecPopHist.ReadCode.Substring(0, 5) = "SE01." Or trecPopHist.ReadCode.Substring(0, 5) = "SE05." Or trecPopHist.ReadCode.Substring(0, 5) = "SE231" Or trecPopHist.ReadCode.Substring(0, 5) = "SE23z" Or
                   trecPopHist.ReadCode.Substring(0, 5) = "SE4z." Or trecPopHist.ReadCode.Substring(0, 5) = "SE..." Or trecPopHist.ReadCode.Substring(0, 5) = "SE3.." Or trecPopHist.ReadCode.Substring(0, 5) = "SE20." Or
                   trecPopHist.ReadCode.Substring(0, 5) = "SE4.." Or trecPopHist.ReadCode.Substring(0, 5) = "SE21." Then PopHist(FullHist, trecPopHist.StartDate, trecPopHist.ReadCodeDescription, trecPopHist.ReadCodeMeaningExtension)
            ' Each test compares the first five characters exactly, trailing dots included. A code
            ' added here is only shown in the history grid if it is also added to one of the
            ' PopArray3 calls below.
            If trecPopHist.ReadCode.Substring(0, 5) = "S4420" Or trecPopHist.ReadCode.Substring(0, 5) = "7K6G6" Or trecPopHist.ReadCode.Substring(0, 5) = "7K6G7" Or trecPopHist.ReadCode.Substring(0, 5) = "S441z" Then PopHist(FullHist, trecPopHist.StartDate, trecPopHist.ReadCodeDescription, trecPopHist.ReadCodeMeaningExtension)
            If trecPopHist.ReadCode.Substring(0, 5) = "7247z" Or trecPopHist.ReadCode.Substring(0, 5) = "72432" Or trecPopHist.ReadCode.Substring(0, 5) = "SG0z." Then PopHist(FullHist, trecPopHist.StartDate, trecPopHist.ReadCodeDescription, trecPopHist.ReadCodeMeaningExtension)
            If trecPopHist.ReadCode.Substring(0, 5) = "SK1z." Then PopHist(FullHist, trecPopHist.StartDate, trecPopHist.ReadCodeDescription, trecPopHist.ReadCodeMeaningExtension)
            If trecPopHist.ReadCode.Substring(0, 5) = "7G21z" Or trecPopHist.ReadCode.Substring(0, 5) = "7G20z" Or trecPopHist.ReadCode.Substring(0, 5) = "7G223" Then PopHist(FullHist, trecPopHist.StartDate, trecPopHist.ReadCodeDescription, trecPopHist.ReadCodeMeaningExtension)
            If trecPopHist.ReadCode.Substring(0, 5) = "8CAP." Or trecPopHist.ReadCode.Substring(0, 5) = "S646." Or trecPopHist.ReadCode.Substring(0, 5) = "S6401" Or trecPopHist.ReadCode.Substring(0, 5) = "S60.." Then PopHist(FullHist, trecPopHist.StartDate, trecPopHist.ReadCodeDescription, trecPopHist.ReadCodeMeaningExtension)
            If trecPopHist.ReadCode.Substring(0, 5) = "SD8.." Then PopHist(FullHist, trecPopHist.StartDate, trecPopHist.ReadCodeDescription, trecPopHist.ReadCodeMeaningExtension)
            If trecPopHist.ReadCode.Substring(0, 5) = "SH9.." Or trecPopHist.ReadCode.Substring(0, 5) = "SH92." Or trecPopHist.ReadCode.Substring(0, 5) = "81H2." Then PopHist(FullHist, trecPopHist.StartDate, trecPopHist.ReadCodeDescription, trecPopHist.ReadCodeMeaningExtension)
            If trecPopHist.ReadCode.Substring(0, 5) = "SG1z." Or trecPopHist.ReadCode.Substring(0, 5) = "SG3z." Or trecPopHist.ReadCode.Substring(0, 5) = "SG2z." Or trecPopHist.ReadCode.Substring(0, 5) = "7G24." Or
                trecPopHist.ReadCode.Substring(0, 5) = "SGz.." Or trecPopHist.ReadCode.Substring(0, 5) = "2D32." Or trecPopHist.ReadCode.Substring(0, 5) = "2D83." Or trecPopHist.ReadCode.Substring(0, 5) = "75221" Or trecPopHist.ReadCode.Substring(0, 5) = "74064" Or trecPopHist.ReadCode.Substring(0, 5) = "7M0Lz" Or trecPopHist.ReadCode.Substring(0, 5) = "73065" Then PopHist(FullHist, trecPopHist.StartDate, trecPopHist.ReadCodeDescription, trecPopHist.ReadCodeMeaningExtension)
            'Page 1         'Burns/Scalds
            If trecPopHist.ReadCode.Substring(0, 5) = "SF..." Or trecPopHist.ReadCode.Substring(0, 5) = "S5z.." Or trecPopHist.ReadCode.Substring(0, 5) = "S550." Or trecPopHist.ReadCode.Substring(0, 5) = "S51y." Or
            trecPopHist.ReadCode.Substring(0, 5) = "S523." Or trecPopHist.ReadCode.Substring(0, 5) = "S54.." Or trecPopHist.ReadCode.Substring(0, 5) = "S570." Or trecPopHist.ReadCode.Substring(0, 5) = "S522." Or
            trecPopHist.ReadCode.Substring(0, 5) = "S520." Or trecPopHist.ReadCode.Substring(0, 5) = "S521." Or trecPopHist.ReadCode.Substring(0, 5) = "SD..." Or trecPopHist.ReadCode.Substring(0, 5) = "S020." Or
            trecPopHist.ReadCode.Substring(0, 5) = "S551." Or trecPopHist.ReadCode.Substring(0, 5) = "R047." Then PopHist(FullHist, trecPopHist.StartDate, trecPopHist.ReadCodeDescription, trecPopHist.ReadCodeMeaningExtension)

            ' Like the blocks above, this is a separate If, so a row is tested against it whether
            ' or not an earlier list matched.
            If trecPopHist.ReadCode.Substring(0, 5) = "8311." Or trecPopHist.ReadCode.Substring(0, 5) = "7G2E." Or trecPopHist.ReadCode.Substring(0, 5) = "7G2E1" Or trecPopHist.ReadCode.Substring(0, 5) = "81H5." Then PopHist(FullHist, trecPopHist.StartDate, trecPopHist.ReadCodeDescription, trecPopHist.ReadCodeMeaningExtension)
            If trecPopHist.ReadCode.Substring(0, 5) = "S2..." Or trecPopHist.ReadCode.Substring(0, 5) = "S3..." Or trecPopHist.ReadCode.Substring(0, 5) = "S3z.." Then PopHist(FullHist, trecPopHist.StartDate, trecPopHist.ReadCodeDescription, trecPopHist.ReadCodeMeaningExtension)


            ' Row 0 of GridArray3 holds the column titles. They are written on every pass with the
            ' same values, and are not written at all when ClinicalHistory has no rows.
            GridArray3(0, 0) = "Data"                    'Observation name
            GridArray3(0, 1) = "Date"
            GridArray3(0, 2) = "Comments"

            ' The first argument is the GridArray3 row to fill. Row 1 is given the meaning
            ' extension as its text, while row 2 is given the code description. Each call takes
            ' eight candidate codes, so empty strings fill the unused slots here.
            Call PopArray3(1, (trecPopHist.ReadCode), "Minor injury - enhanced service", (trecPopHist.StartDate), (trecPopHist.ReadCodeMeaningExtension), "9kB0.", "", "", "", "", "", "", "")
            ' The row-2 codes are spread over several calls, all labelled "Injury", because each
            ' call holds only eight codes. Some codes appear in more than one slot or call, for
            ' example "S8z.." and "7G2D5".
            Call PopArray3(2, (trecPopHist.ReadCode), "Injury", (trecPopHist.StartDate), (trecPopHist.ReadCodeDescription), "S8z..", "SAz..", "SA...", "S8z..", "7G2D5", "S8...", "81Hy.", "S9...")
            Call PopArray3(2, (trecPopHist.ReadCode), "Injury", (trecPopHist.StartDate), (trecPopHist.ReadCodeDescription), "SE01.", "SE05.", "SE231", "SE23z", "SE4z.", "SE...", "SE3..", "SE20.")
            Call PopArray3(2, (trecPopHist.ReadCode), "Injury", (trecPopHist.StartDate), (trecPopHist.ReadCodeDescription), "SE4..", "SE21.", "S4420", "7K6G6", "7K6G7", "S441z", "7247z", "72432")
            Call PopArray3(2, (trecPopHist.ReadCode), "Injury", (trecPopHist.StartDate), (trecPopHist.ReadCodeDescription), "SG0z.", "SK1z.", "7G21z", "7G20z", "7G223", "7G2D5", "8CAP.", "S646.")
            Call PopArray3(2, (trecPopHist.ReadCode), "Injury", (trecPopHist.StartDate), (trecPopHist.ReadCodeDescription), "S6401", "S60..", "SD8..", "SH9..", "SH92.", "81H2.", "SG1z.", "SG3z.")
            Call PopArray3(2, (trecPopHist.ReadCode), "Injury", (trecPopHist.StartDate), (trecPopHist.ReadCodeDescription), "SG2z.", "SGz..", "2D32.", "2D83.", "75221", "74064", "7M0Lz", "73065")
            Call PopArray3(2, (trecPopHist.ReadCode), "Injury", (trecPopHist.StartDate), (trecPopHist.ReadCodeDescription), "7G24.", "SF...", "S5z..", "S550.", "S51y.", "S523.", "S54..", "S570.")
            Call PopArray3(2, (trecPopHist.ReadCode), "Injury", (trecPopHist.StartDate), (trecPopHist.ReadCodeDescription), "S522.", "S520.", "S521.", "SD...", "S020.", "S551.", "R047.", "8311.")
            Call PopArray3(2, (trecPopHist.ReadCode), "Injury", (trecPopHist.StartDate), (trecPopHist.ReadCodeDescription), "7G2E.", "7G2E1", "81H5.", "S2...", "S3...", "S3z..", "8HC1.", "8HQ1.")
            ' The last group holds three codes, and the remaining five slots are padded with empty
            ' strings.
            Call PopArray3(2, (trecPopHist.ReadCode), "Injury", (trecPopHist.StartDate), (trecPopHist.ReadCodeDescription), "8H54.", "8H52.", "8H5..", _
                        "", "", "", "", "")


        Next
        ' Runs once, after every history row has been processed and before the grid is filled.
        Call RCChecks()

        ' Appends three rows, one for each GridArray3 row 0 to 2 that the next loop copies. The
        ' rows are added to whatever HistGridX already holds.
        For lngX = 0 To 2
            HistGridX.Rows.Add()
        Next

        'Add extra colour here
        For lngX = 0 To 2
            ' Each pass colours cells 0 to 3 of grid row 0, giving the title row the same look
            ' every time. It then copies GridArray3 row lngX into cells 1 to 3, leaving cell 0
            ' empty. Because each value is set through CurrentCell, the selection ends on row 2,
            ' cell 3.
            With HistGridX
                .CurrentCell = .Rows(0).Cells(0)
                .CurrentCell.Style.BackColor = Color.LightSteelBlue
                .CurrentCell = .Rows(0).Cells(1)
                .CurrentCell.Style.BackColor = Color.LightSteelBlue
                .CurrentCell = .Rows(0).Cells(2)
                .CurrentCell.Style.BackColor = Color.LightSteelBlue
                .CurrentCell = .Rows(0).Cells(3)
                .CurrentCell.Style.BackColor = Color.LightSteelBlue
                ' Grid columns are one to the right of array columns: array column j goes to cell
                ' j + 1, so array column 0 ends up in cell 1.
                .CurrentCell = .Rows(lngX).Cells(1)
                .CurrentCell.Value = GridArray3(lngX, 0)
                .CurrentCell = .Rows(lngX).Cells(2)
                .CurrentCell.Value = GridArray3(lngX, 1)
                .CurrentCell = .Rows(lngX).Cells(3)
                .CurrentCell.Value = GridArray3(lngX, 2)
            End With
        Next
    End Sub
#Region " Windows Form Designer generated code "

#End Region

End Class
