Public Class FrmHistGrid
    'This module is called from the history button in the NPT data screen.

    Private Sub FrmHistGrid_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim WeWrote As Integer

        For Each Array2D As String(,) In FrmNPT.HistArray

            ' Each array needs rows 0 to 40; fewer rows throw.
            For WeWrote = 0 To 40

                ' Nothing equals "" in VB, so null dates are skipped too.
                If Not Array2D(WeWrote, 0) = "" Then

                    'I only need one to convert
                    Dim TempDate As Date = Nothing
                    ' Parse throws on non-date text; adding a Date lets the column's "d" format
                    ' apply.
                    TempDate = Date.Parse(Array2D(WeWrote, 0))

                    'Grid version - grid is in a strange date format
                    DataGridView1.Rows.Add(TempDate, Array2D(WeWrote, 1), Array2D(WeWrote, 2))

                End If

            Next

        Next


    End Sub
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click

        Close()

    End Sub

End Class
