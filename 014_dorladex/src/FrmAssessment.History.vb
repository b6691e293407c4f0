' Fills the Histgrid grid on FrmAssessment with selected rows from Main.ClinicalHistory.
' Show_History first narrows the table with a DataTable filter on the readcode column. It then
' copies each matching row into one reused ReadCodeEvent, fills in missing values and dates, and
' adds a grid row of start date, description and meaning extension when the first five characters
' of the code appear in one of its hard-coded lists. After the loop it calls the base form's
' RCChecks and sorts the grid with a NewestFirst comparer, so Histgrid must already have its three
' columns when this runs.
Imports TalrivikDC

Partial Public Class FrmAssessment
    Inherits TalrivikDC.FrmBlank

    ''' <summary>
    ''' Adds rows to Histgrid without clearing it first, so any rows already in the grid stay and
    ''' the caller decides whether to empty it.
    ''' </summary>
    Private Sub Show_History()
        Dim ro As DataRow()
        Dim rocount As Int16
        ' Exact codes in the in-list match, as do codes starting with 9S, 9i, 13, 9N, 22 or 8H, so
        ' the If lists below can only ever see codes covered here; a code added to a list below
        ' but not to this filter never reaches the loop. Rows come back ordered by the raw
        ' startdate column descending, which ignores the DateRecorded fallback applied later.
        ro = Main.ClinicalHistory.Select("readcode in('8BAn.','E2F02','918F.','918G.','F59z.','8D94.','8D92.','6689.','6688.','398A.','3981.','1PA..','2469.','246A.','2464.','2466.','2431.','2433.','12CM.','12CL.','12C5.','12C4.','1252.','1FZ..','912M.','3165.','912J.','2543.','68B5.','8CAy.','9O8Z.','8CAz.','8IA7.','9k16.','9k1A.','8IAF.','6896.','388f.','Z4A7.','38D6.','8CE..','8CA47','8CE4.','8GC..','6743.','6744.','8IAj.','138S.','Z7A3.','67N0.','6743.','ZL633','9T2..','1T...') or readcode like '9S%' or readcode like '9i%' or readcode like '13%' or readcode like '9N%' or readcode like '22%' or readcode like '8H%'", "startdate desc")
        ' One instance is reused for every row, which is why each field is reset at the top of the
        ' loop; without the reset a null column would keep the previous row's value.
        Dim rce As New ReadCodeEvent

        ' When the filter matches nothing, GetUpperBound(0) is -1 and the loop body never runs, so
        ' only RCChecks and the sort act on the grid.
        For rocount = 0 To ro.GetUpperBound(0)
            ' Raw column values are written before any null handling; a DBNull prints as an empty
            ' line.
            Console.WriteLine(ro(rocount).Item("DateRecorded"))
            Console.WriteLine(ro(rocount).Item("ReadCode"))

            ' 1/1/1800 marks a missing date and sits below the 1900 threshold tested further down.
            rce.StartDate = #1/1/1800#
            rce.DateRecorded = #1/1/1800#
            rce.ReadCode = ""
            rce.ReadCodeDescription = ""
            rce.ReadCodeMeaningExtension = ""
            ' Each column is copied only when it is not DBNull, so a null keeps the default set
            ' just above.
            If Not IsDBNull(ro(rocount).Item("StartDate")) Then rce.StartDate = ro(rocount).Item("StartDate")
            If Not IsDBNull(ro(rocount).Item("DateRecorded")) Then rce.DateRecorded = ro(rocount).Item("DateRecorded")
            If Not IsDBNull(ro(rocount).Item("ReadCode")) Then rce.ReadCode = ro(rocount).Item("ReadCode")
            If Not IsDBNull(ro(rocount).Item("ReadCodeDescription")) Then rce.ReadCodeDescription = ro(rocount).Item("ReadCodeDescription")
            If Not IsDBNull(ro(rocount).Item("ReadCodeMeaningExtension")) Then rce.ReadCodeMeaningExtension = ro(rocount).Item("ReadCodeMeaningExtension")
            ' A null or pre-1900 start date falls back to the recorded date: a null StartDate
            ' stays at 1/1/1800 and is replaced by DateRecorded, and if both are null StartDate
            ' remains 1/1/1800.
            If rce.StartDate < #1/1/1900# Then rce.StartDate = rce.DateRecorded
            ' Ensures Substring(0, 5) below cannot throw: an empty or short code such as "13",
            ' which the like '13%' filter lets through, becomes "ZZZZZ", matches no list and adds
            ' no row.
            If rce.ReadCode.Length < 5 Then rce.ReadCode = "ZZZZZ"
            ' Each If block is tested on its own rather than as an ElseIf, so a code placed in two
            ' lists would add two grid rows; every block adds the same three values in the grid's
            ' column order.
            If rce.ReadCode.Substring(0, 5) = "8BAn." Then
                Histgrid.Rows.Add(rce.StartDate, rce.ReadCodeDescription, rce.ReadCodeMeaningExtension)
            End If
            ' Only the first five characters are compared, so a longer code let through by a like
            ' pattern, such as 9S13. followed by more characters, is shown as well.
            If rce.ReadCode.Substring(0, 5) = "9S13." Or _
            rce.ReadCode.Substring(0, 5) = "9S11." Or _
            rce.ReadCode.Substring(0, 5) = "9S10." Or _
            rce.ReadCode.Substring(0, 5) = "9iC.." Or _
            rce.ReadCode.Substring(0, 5) = "9iF9." Or _
            rce.ReadCode.Substring(0, 5) = "9i9.." Or _
            rce.ReadCode.Substring(0, 5) = "9S5.." Or _
            rce.ReadCode.Substring(0, 5) = "9iD2." Or _
            rce.ReadCode.Substring(0, 5) = "9i0.." Or _
            rce.ReadCode.Substring(0, 5) = "9iB.." Or _
            rce.ReadCode.Substring(0, 5) = "9iE.." Or _
            rce.ReadCode.Substring(0, 5) = "9i7.." Or _
            rce.ReadCode.Substring(0, 5) = "9iA.." Or _
            rce.ReadCode.Substring(0, 5) = "9iD4." Or _
            rce.ReadCode.Substring(0, 5) = "9SB.." Or _
            rce.ReadCode.Substring(0, 5) = "9i6.." Or _
            rce.ReadCode.Substring(0, 5) = "9S12." Or _
            rce.ReadCode.Substring(0, 5) = "9i8.." Or _
            rce.ReadCode.Substring(0, 5) = "9i2F." Or _
            rce.ReadCode.Substring(0, 5) = "9T2.." Or _
            rce.ReadCode.Substring(0, 5) = "9iFK." Or _
            rce.ReadCode.Substring(0, 5) = "9SD.." Then
                Histgrid.Rows.Add(rce.StartDate, rce.ReadCodeDescription, rce.ReadCodeMeaningExtension)
            End If
            If rce.ReadCode.Substring(0, 5) = "13HN." Or _
            rce.ReadCode.Substring(0, 5) = "13D.." Or _
            rce.ReadCode.Substring(0, 5) = "1T..." Then
                Histgrid.Rows.Add(rce.StartDate, rce.ReadCodeDescription, rce.ReadCodeMeaningExtension)
            End If
            If rce.ReadCode.Substring(0, 5) = "1362." Or _
            rce.ReadCode.Substring(0, 5) = "1363." Or _
            rce.ReadCode.Substring(0, 5) = "1364." Or _
            rce.ReadCode.Substring(0, 5) = "1365." Or _
            rce.ReadCode.Substring(0, 5) = "1366." Then
                Histgrid.Rows.Add(rce.StartDate, rce.ReadCodeDescription, rce.ReadCodeMeaningExtension)
            End If
            If rce.ReadCode.Substring(0, 5) = "1382." Or _
            rce.ReadCode.Substring(0, 5) = "1383." Or _
            rce.ReadCode.Substring(0, 5) = "1384." Or _
            rce.ReadCode.Substring(0, 5) = "1385." Then
                Histgrid.Rows.Add(rce.StartDate, rce.ReadCodeDescription, rce.ReadCodeMeaningExtension)
            End If
            ' Some codes here, such as 3981. and F59z., match no like pattern and reach this point
            ' only through the filter's in-list, so removing them there hides them even though
            ' this block still names them.
            If rce.ReadCode.Substring(0, 5) = "13VC." Or _
            rce.ReadCode.Substring(0, 5) = "1PA.." Or _
            rce.ReadCode.Substring(0, 5) = "3981." Or _
            rce.ReadCode.Substring(0, 5) = "398A." Or _
            rce.ReadCode.Substring(0, 5) = "8D94." Or _
            rce.ReadCode.Substring(0, 5) = "8D92." Or _
            rce.ReadCode.Substring(0, 5) = "6689." Or _
            rce.ReadCode.Substring(0, 5) = "6688." Or _
            rce.ReadCode.Substring(0, 5) = "F59z." Or _
            rce.ReadCode.Substring(0, 5) = "13ZM." Or _
            rce.ReadCode.Substring(0, 5) = "13ZL." Or _
            rce.ReadCode.Substring(0, 5) = "9NU1." Or _
            rce.ReadCode.Substring(0, 5) = "9NU.." Or _
            rce.ReadCode.Substring(0, 5) = "9NU0." Or _
            rce.ReadCode.Substring(0, 5) = "9NUw." Or _
            rce.ReadCode.Substring(0, 5) = "9NUx." Or _
            rce.ReadCode.Substring(0, 5) = "E2F02" Or _
            rce.ReadCode.Substring(0, 5) = "13Z5." Or _
            rce.ReadCode.Substring(0, 5) = "13Z60" Or _
            rce.ReadCode.Substring(0, 5) = "918F." Or _
            rce.ReadCode.Substring(0, 5) = "918G." Or _
            rce.ReadCode.Substring(0, 5) = "13JV." Or _
            rce.ReadCode.Substring(0, 5) = "13J7." Or _
            rce.ReadCode.Substring(0, 5) = "13J5." Or _
            rce.ReadCode.Substring(0, 5) = "133A." Or _
            rce.ReadCode.Substring(0, 5) = "13JJ." Or _
            rce.ReadCode.Substring(0, 5) = "1311." Or _
            rce.ReadCode.Substring(0, 5) = "1312." Or _
            rce.ReadCode.Substring(0, 5) = "13V6." Or _
            rce.ReadCode.Substring(0, 5) = "130.." Or _
            rce.ReadCode.Substring(0, 5) = "13U.." Or _
            rce.ReadCode.Substring(0, 5) = "13R.." Or _
            rce.ReadCode.Substring(0, 5) = "13Q.." Then
                Histgrid.Rows.Add(rce.StartDate, rce.ReadCodeDescription, rce.ReadCodeMeaningExtension)
            End If
            ' And binds tighter than Or, so the three-month limit applies only to the bracketed
            ' group, while 229.. rows are added whatever their date. The test is strict against
            ' midnight three months back: with today the 15th, a 2469. row starting at midnight on
            ' the 15th three months earlier is skipped and one on the 16th is added. A row still
            ' holding the 1800 placeholder always fails. AddMonths clamps to the month's end, so
            ' on the 31st the cutoff can fall on an earlier day.
            If (rce.ReadCode.Substring(0, 5) = "22A.." Or _
            rce.ReadCode.Substring(0, 5) = "22N0." Or _
            rce.ReadCode.Substring(0, 5) = "22K6." Or _
            rce.ReadCode.Substring(0, 5) = "22K8." Or _
            rce.ReadCode.Substring(0, 5) = "22K4." Or _
            rce.ReadCode.Substring(0, 5) = "22K5." Or _
            rce.ReadCode.Substring(0, 5) = "22K7." Or _
            rce.ReadCode.Substring(0, 5) = "2469." Or _
            rce.ReadCode.Substring(0, 5) = "2464." Or _
            rce.ReadCode.Substring(0, 5) = "2466." Or _
            rce.ReadCode.Substring(0, 5) = "2431." Or _
            rce.ReadCode.Substring(0, 5) = "2433." Or _
            rce.ReadCode.Substring(0, 5) = "246A.") And rce.StartDate > Today.Date.AddMonths(-3) Or _
            rce.ReadCode.Substring(0, 5) = "229.." Then
                Histgrid.Rows.Add(rce.StartDate, rce.ReadCodeDescription, rce.ReadCodeMeaningExtension)
            End If
            If rce.ReadCode.Substring(0, 5) = "12CM." Or _
            rce.ReadCode.Substring(0, 5) = "12CL." Or _
            rce.ReadCode.Substring(0, 5) = "12C5." Or _
            rce.ReadCode.Substring(0, 5) = "12C4." Or _
            rce.ReadCode.Substring(0, 5) = "1252." Then
                Histgrid.Rows.Add(rce.StartDate, rce.ReadCodeDescription, rce.ReadCodeMeaningExtension)
            End If
            If rce.ReadCode.Substring(0, 5) = "1371." Or _
            rce.ReadCode.Substring(0, 5) = "137S." Or _
            rce.ReadCode.Substring(0, 5) = "137R." Or _
            rce.ReadCode.Substring(0, 5) = "1FZ.." Or _
            rce.ReadCode.Substring(0, 5) = "912M." Or _
            rce.ReadCode.Substring(0, 5) = "3165." Or _
            rce.ReadCode.Substring(0, 5) = "912J." Or _
            rce.ReadCode.Substring(0, 5) = "2543." Then
                Histgrid.Rows.Add(rce.StartDate, rce.ReadCodeDescription, rce.ReadCodeMeaningExtension)
            End If
            If rce.ReadCode.Substring(0, 5) = "68B5." Or _
            rce.ReadCode.Substring(0, 5) = "8CAy." Or _
            rce.ReadCode.Substring(0, 5) = "9O8Z." Or _
            rce.ReadCode.Substring(0, 5) = "8CAz." Or _
            rce.ReadCode.Substring(0, 5) = "8IA7." Or _
            rce.ReadCode.Substring(0, 5) = "9k16." Or _
            rce.ReadCode.Substring(0, 5) = "9k1A." Or _
            rce.ReadCode.Substring(0, 5) = "8IAF." Then
                Histgrid.Rows.Add(rce.StartDate, rce.ReadCodeDescription, rce.ReadCodeMeaningExtension)
            End If
            If rce.ReadCode.Substring(0, 5) = "6896." Or _
            rce.ReadCode.Substring(0, 5) = "388f." Or _
            rce.ReadCode.Substring(0, 5) = "Z4A7." Or _
            rce.ReadCode.Substring(0, 5) = "38D6." Then
                Histgrid.Rows.Add(rce.StartDate, rce.ReadCodeDescription, rce.ReadCodeMeaningExtension)
            End If
            If rce.ReadCode.Substring(0, 5) = "8CE.." Or _
            rce.ReadCode.Substring(0, 5) = "8CA47" Or _
            rce.ReadCode.Substring(0, 5) = "8CE4." Or _
            rce.ReadCode.Substring(0, 5) = "8GC.." Or _
            rce.ReadCode.Substring(0, 5) = "8HHN." Or _
            rce.ReadCode.Substring(0, 5) = "6743." Or _
            rce.ReadCode.Substring(0, 5) = "6744." Then
                Histgrid.Rows.Add(rce.StartDate, rce.ReadCodeDescription, rce.ReadCodeMeaningExtension)
            End If
            If rce.ReadCode.Substring(0, 5) = "8HTK." Or _
            rce.ReadCode.Substring(0, 5) = "8H7i." Or _
            rce.ReadCode.Substring(0, 5) = "8IAj." Or _
            rce.ReadCode.Substring(0, 5) = "8HHH." Or _
            rce.ReadCode.Substring(0, 5) = "8HHc." Or _
            rce.ReadCode.Substring(0, 5) = "138S." Or _
            rce.ReadCode.Substring(0, 5) = "8H7p." Or _
            rce.ReadCode.Substring(0, 5) = "8HA5." Or _
            rce.ReadCode.Substring(0, 5) = "8HkJ." Or _
            rce.ReadCode.Substring(0, 5) = "8HkG." Or _
            rce.ReadCode.Substring(0, 5) = "8Hc.." Or _
            rce.ReadCode.Substring(0, 5) = "8Hc0." Or _
            rce.ReadCode.Substring(0, 5) = "8Hc1." Or _
            rce.ReadCode.Substring(0, 5) = "8Hc2." Or _
            rce.ReadCode.Substring(0, 5) = "8Ho.." Or _
            rce.ReadCode.Substring(0, 5) = "Z7A3." Or _
            rce.ReadCode.Substring(0, 5) = "8HA5." Or _
            rce.ReadCode.Substring(0, 5) = "67N0." Or _
            rce.ReadCode.Substring(0, 5) = "8HAZ." Or _
            rce.ReadCode.Substring(0, 5) = "8Hk7." Or _
            rce.ReadCode.Substring(0, 5) = "8Hk.." Or _
            rce.ReadCode.Substring(0, 5) = "ZL633" Then
                Histgrid.Rows.Add(rce.StartDate, rce.ReadCodeDescription, rce.ReadCodeMeaningExtension)
            End If
            ' Both the 9N and 13 prefixes in this block are covered by like patterns in the
            ' filter, so none of these codes needs an in-list entry.
            If rce.ReadCode.Substring(0, 5) = "9NdG." Or _
            rce.ReadCode.Substring(0, 5) = "9NdH." Or _
           rce.ReadCode.Substring(0, 5) = "13o7." Or _
           rce.ReadCode.Substring(0, 5) = "9Nd.." Or _
           rce.ReadCode.Substring(0, 5) = "9N32." Then
                Histgrid.Rows.Add(rce.StartDate, rce.ReadCodeDescription, rce.ReadCodeMeaningExtension)
            End If

        Next
        ' RCChecks on the base FrmBlank runs only after every matching row has been added, and
        ' before the grid is sorted.
        MyBase.RCChecks()
        ' The final Sort applies the NewestFirst comparer to the grid rows, so the startdate order
        ' returned by Select does not decide the displayed order.
        Histgrid.Sort(New NewestFirst)
    End Sub

End Class
