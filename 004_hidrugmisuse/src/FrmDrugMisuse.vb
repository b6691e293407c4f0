' Declares the per-instance state of this partial form class: two flags, three batch and
' manufacturer string pairs, a date range and a data table.
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic
Imports System.windows.Forms


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmDrugMisuse
    Inherits TalrivikDC.FrmBlank

    Dim Exclude As Boolean
    Dim CurrentlyOn As Boolean
    Dim ABatch As String
    Dim AManufacturer As String
    Dim BBatch As String
    Dim BManufacturer As String
    Dim ABBatch As String
    Dim ABManufacturer As String
    ''' <summary>
    ''' Until assigned, both bounds of this date range hold DateTime.MinValue.
    ''' </summary>
    Dim startyeard As DateTime
    Dim endyeard As DateTime
    Dim BBVAdvice As DataTable

    Private components As System.ComponentModel.IContainer

End Class
