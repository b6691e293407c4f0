Imports System.IO
Imports TalrivikDC

Partial Public Class FrmDepression
    Inherits FrmBlank

    Private Function defaultprinter() As String

        'Returns the name of the default printer
        Dim PrnSet As New Printing.PrinterSettings

        Try
            defaultprinter = PrnSet.PrinterName
        Catch ex As Exception
            ' An empty string means no printer name could be read.
            defaultprinter = ""
        End Try

    End Function
    ''' <summary>
    ''' GetTempPath ends with a separator, so filename is appended directly; an existing file of
    ''' that name is replaced.
    ''' </summary>
    Private Function extractresource(ByVal filename As String, ByVal resource As Byte()) As String

        'Setup return string
        extractresource = ""

        'THIS SUBROUTINE SAVES AN EMBEDDED RESOURCE TO THE FILE NAMED
        Dim savelocation As String

        'Temp directory for current user -Begin-------------
        savelocation = System.IO.Path.GetTempPath() & filename
        'Temp directory for current user -End---------------

        Try
            If File.Exists(savelocation) Then File.Delete(savelocation)

            ' CreateNew throws if the file already exists, so any existing copy is deleted first.
            Using w As FileStream = New FileStream(savelocation, IO.FileMode.CreateNew)
                For Each b As Byte In resource
                    w.WriteByte(b)
                Next
            End Using

        Catch
            ' Any failure, including a file that cannot be deleted, returns an empty string, so
            ' callers must check for it.
            Return ""
        End Try

        Return savelocation
        'Return location of EXTRACTED file

    End Function

    Public Overrides Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)

        'This OVERRIDE adds tooltips for the fields

        'Show History
        Show_History()
        'End of History 

        'Yellow background for Highlight fields
        SetHighlight()

        ''Dispose of embedded history object
        History.Dispose()

        ' History is disposed above, so nothing after this point may use it; Show_History must run
        ' before that disposal.
        Dim rcv As RCvalue
        For Each rcv In RcCollection

            If rcv.ReadCode = "9N4Z." Then

            Else
                ToolTipText(rcv)
            End If
        Next
        Dim rcc As RcCombo
        For Each rcc In ComboCollection
            ToolTipText(rcc)
        Next
    End Sub
#Region " Windows Form Designer generated code "

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer

    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' When disposing is False, managed components are left alone; the base class is
            ' disposed either way.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

#End Region

End Class
