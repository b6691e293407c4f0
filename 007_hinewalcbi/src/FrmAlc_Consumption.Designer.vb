<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAlc_Consumption
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.RCWeekly = New TalrivikDC.RCvalue
        Me.RCDaily = New TalrivikDC.RCvalue
        Me.BtnOK = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'RCWeekly
        '
        Me.RCWeekly.BackColor = System.Drawing.Color.Transparent
        Me.RCWeekly.Caption = "Alcohol units per week"
        Me.RCWeekly.Description = "Alcohol consumption"
        Me.RCWeekly.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCWeekly.HiddenExt = ""
        Me.RCWeekly.Location = New System.Drawing.Point(12, 12)
        Me.RCWeekly.Name = "RCWeekly"
        Me.RCWeekly.Priority = CType(2, Short)
        Me.RCWeekly.RCtermID = "00cF9"
        Me.RCWeekly.RCtermIDE = "000000"
        Me.RCWeekly.ReadCode = "136.."
        Me.RCWeekly.Size = New System.Drawing.Size(269, 20)
        Me.RCWeekly.StartDate = New Date(CType(0, Long))
        Me.RCWeekly.TabIndex = 0
        Me.RCWeekly.Units = "U/week"
        Me.RCWeekly.vTextStatus = False
        '
        'RCDaily
        '
        Me.RCDaily.BackColor = System.Drawing.Color.Transparent
        Me.RCDaily.Caption = "Alcohol units per day"
        Me.RCDaily.Description = "Alcohol units per day"
        Me.RCDaily.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RCDaily.HiddenExt = ""
        Me.RCDaily.Location = New System.Drawing.Point(12, 38)
        Me.RCDaily.Name = "RCDaily"
        Me.RCDaily.Priority = CType(2, Short)
        Me.RCDaily.RCtermID = ""
        Me.RCDaily.RCtermIDE = "000000"
        Me.RCDaily.ReadCode = "136X."
        Me.RCDaily.Size = New System.Drawing.Size(269, 20)
        Me.RCDaily.StartDate = New Date(CType(0, Long))
        Me.RCDaily.TabIndex = 1
        Me.RCDaily.Units = "U/day"
        Me.RCDaily.vTextStatus = False
        '
        'BtnOK
        '
        Me.BtnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.BtnOK.Location = New System.Drawing.Point(206, 68)
        Me.BtnOK.Name = "BtnOK"
        Me.BtnOK.Size = New System.Drawing.Size(75, 23)
        Me.BtnOK.TabIndex = 2
        Me.BtnOK.Text = "OK"
        Me.BtnOK.UseVisualStyleBackColor = True
        '
        'FrmAlc_Consumption
        '
        Me.AcceptButton = Me.BtnOK
        Me.ClientSize = New System.Drawing.Size(293, 103)
        Me.Controls.Add(Me.BtnOK)
        Me.Controls.Add(Me.RCDaily)
        Me.Controls.Add(Me.RCWeekly)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmAlc_Consumption"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Alcohol consumption"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RCWeekly As TalrivikDC.RCvalue
    Friend WithEvents RCDaily As TalrivikDC.RCvalue
    Friend WithEvents BtnOK As System.Windows.Forms.Button
End Class
