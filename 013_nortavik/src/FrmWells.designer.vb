<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmWells
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.ChkQ1 = New System.Windows.Forms.CheckBox
        Me.ChkQ2 = New System.Windows.Forms.CheckBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.ChkQ3 = New System.Windows.Forms.CheckBox
        Me.ChkQ4 = New System.Windows.Forms.CheckBox
        Me.ChkQ5 = New System.Windows.Forms.CheckBox
        Me.ChkQ6 = New System.Windows.Forms.CheckBox
        Me.ChkQ7 = New System.Windows.Forms.CheckBox
        Me.ChkQ8 = New System.Windows.Forms.CheckBox
        Me.ChkQ9 = New System.Windows.Forms.CheckBox
        Me.ChkQ10 = New System.Windows.Forms.CheckBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.TxtScore = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.BtnRecord = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(218, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(183, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Pretest Clinical Scoring System"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(160, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(299, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "(Modified Well's Criteria, Wells et al. NEJM 2003;349:1227-35)"
        '
        'ChkQ1
        '
        Me.ChkQ1.AutoSize = True
        Me.ChkQ1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ChkQ1.Location = New System.Drawing.Point(12, 56)
        Me.ChkQ1.MinimumSize = New System.Drawing.Size(612, 0)
        Me.ChkQ1.Name = "ChkQ1"
        Me.ChkQ1.Size = New System.Drawing.Size(612, 17)
        Me.ChkQ1.TabIndex = 2
        Me.ChkQ1.Tag = "1"
        Me.ChkQ1.Text = "Active cancer (receiving treatment for cancer within the previous 6 months or cur" & _
            "rently receiving palliative treatment)"
        Me.ChkQ1.UseVisualStyleBackColor = True
        '
        'ChkQ2
        '
        Me.ChkQ2.AutoSize = True
        Me.ChkQ2.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ChkQ2.Location = New System.Drawing.Point(12, 79)
        Me.ChkQ2.MinimumSize = New System.Drawing.Size(612, 0)
        Me.ChkQ2.Name = "ChkQ2"
        Me.ChkQ2.Size = New System.Drawing.Size(612, 17)
        Me.ChkQ2.TabIndex = 3
        Me.ChkQ2.Tag = "1"
        Me.ChkQ2.Text = "Paralysis, paresis, or recent plaster immobilisation of the lower extremities"
        Me.ChkQ2.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(625, 57)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(19, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "(1)"
        '
        'ChkQ3
        '
        Me.ChkQ3.AutoSize = True
        Me.ChkQ3.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ChkQ3.Location = New System.Drawing.Point(12, 102)
        Me.ChkQ3.MinimumSize = New System.Drawing.Size(571, 0)
        Me.ChkQ3.Name = "ChkQ3"
        Me.ChkQ3.Size = New System.Drawing.Size(612, 17)
        Me.ChkQ3.TabIndex = 5
        Me.ChkQ3.Tag = "1"
        Me.ChkQ3.Text = "Recently bedridden for 3 days or more, or major surgery within the previous 12 w" & _
            "eeks requiring general or regional anesthesia"
        Me.ChkQ3.UseVisualStyleBackColor = True
        '
        'ChkQ4
        '
        Me.ChkQ4.AutoSize = True
        Me.ChkQ4.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ChkQ4.Location = New System.Drawing.Point(12, 125)
        Me.ChkQ4.MinimumSize = New System.Drawing.Size(612, 0)
        Me.ChkQ4.Name = "ChkQ4"
        Me.ChkQ4.Size = New System.Drawing.Size(612, 17)
        Me.ChkQ4.TabIndex = 6
        Me.ChkQ4.Tag = "1"
        Me.ChkQ4.Text = "Localised tenderness along the distribution of the deep venous system"
        Me.ChkQ4.UseVisualStyleBackColor = True
        '
        'ChkQ5
        '
        Me.ChkQ5.AutoSize = True
        Me.ChkQ5.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ChkQ5.Location = New System.Drawing.Point(12, 148)
        Me.ChkQ5.MinimumSize = New System.Drawing.Size(612, 0)
        Me.ChkQ5.Name = "ChkQ5"
        Me.ChkQ5.Size = New System.Drawing.Size(612, 17)
        Me.ChkQ5.TabIndex = 7
        Me.ChkQ5.Tag = "1"
        Me.ChkQ5.Text = "Entire leg swollen"
        Me.ChkQ5.UseVisualStyleBackColor = True
        '
        'ChkQ6
        '
        Me.ChkQ6.AutoSize = True
        Me.ChkQ6.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ChkQ6.Location = New System.Drawing.Point(12, 171)
        Me.ChkQ6.MinimumSize = New System.Drawing.Size(612, 0)
        Me.ChkQ6.Name = "ChkQ6"
        Me.ChkQ6.Size = New System.Drawing.Size(612, 17)
        Me.ChkQ6.TabIndex = 8
        Me.ChkQ6.Tag = "1"
        Me.ChkQ6.Text = "Calf swelling at least 3 cm larger than that on the asymptomatic side (measured 1" & _
            "0 cm below tibial tuberosity)"
        Me.ChkQ6.UseVisualStyleBackColor = True
        '
        'ChkQ7
        '
        Me.ChkQ7.AutoSize = True
        Me.ChkQ7.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ChkQ7.Location = New System.Drawing.Point(12, 194)
        Me.ChkQ7.MinimumSize = New System.Drawing.Size(612, 0)
        Me.ChkQ7.Name = "ChkQ7"
        Me.ChkQ7.Size = New System.Drawing.Size(612, 17)
        Me.ChkQ7.TabIndex = 9
        Me.ChkQ7.Tag = "1"
        Me.ChkQ7.Text = "Pitting oedema confined to the symptomatic leg"
        Me.ChkQ7.UseVisualStyleBackColor = True
        '
        'ChkQ8
        '
        Me.ChkQ8.AutoSize = True
        Me.ChkQ8.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ChkQ8.Location = New System.Drawing.Point(12, 217)
        Me.ChkQ8.MinimumSize = New System.Drawing.Size(612, 0)
        Me.ChkQ8.Name = "ChkQ8"
        Me.ChkQ8.Size = New System.Drawing.Size(612, 17)
        Me.ChkQ8.TabIndex = 10
        Me.ChkQ8.Tag = "1"
        Me.ChkQ8.Text = "Collateral superficial veins (nonvaricose)"
        Me.ChkQ8.UseVisualStyleBackColor = True
        '
        'ChkQ9
        '
        Me.ChkQ9.AutoSize = True
        Me.ChkQ9.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ChkQ9.Location = New System.Drawing.Point(12, 240)
        Me.ChkQ9.MinimumSize = New System.Drawing.Size(612, 0)
        Me.ChkQ9.Name = "ChkQ9"
        Me.ChkQ9.Size = New System.Drawing.Size(612, 17)
        Me.ChkQ9.TabIndex = 11
        Me.ChkQ9.Tag = "1"
        Me.ChkQ9.Text = "Previously documented deep-vein thrombosis"
        Me.ChkQ9.UseVisualStyleBackColor = True
        '
        'ChkQ10
        '
        Me.ChkQ10.AutoSize = True
        Me.ChkQ10.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ChkQ10.Location = New System.Drawing.Point(12, 263)
        Me.ChkQ10.MinimumSize = New System.Drawing.Size(612, 0)
        Me.ChkQ10.Name = "ChkQ10"
        Me.ChkQ10.Size = New System.Drawing.Size(612, 17)
        Me.ChkQ10.TabIndex = 12
        Me.ChkQ10.Tag = "-2"
        Me.ChkQ10.Text = "Alternative diagnosis at least as likely as deep-vein thrombosis"
        Me.ChkQ10.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(625, 79)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(19, 13)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "(1)"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(625, 103)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(19, 13)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "(1)"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(625, 125)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(19, 13)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "(1)"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(625, 150)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(19, 13)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "(1)"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(625, 172)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(19, 13)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "(1)"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(625, 195)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(19, 13)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "(1)"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(625, 217)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(19, 13)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "(1)"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(625, 240)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(19, 13)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "(1)"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(625, 264)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(22, 13)
        Me.Label12.TabIndex = 21
        Me.Label12.Tag = ""
        Me.Label12.Text = "(-2)"
        '
        'TxtScore
        '
        Me.TxtScore.Location = New System.Drawing.Point(609, 291)
        Me.TxtScore.Name = "TxtScore"
        Me.TxtScore.Size = New System.Drawing.Size(38, 20)
        Me.TxtScore.TabIndex = 22
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(563, 295)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(38, 13)
        Me.Label13.TabIndex = 23
        Me.Label13.Text = "Score:"
        '
        'BtnRecord
        '
        Me.BtnRecord.Location = New System.Drawing.Point(529, 321)
        Me.BtnRecord.Name = "BtnRecord"
        Me.BtnRecord.Size = New System.Drawing.Size(119, 28)
        Me.BtnRecord.TabIndex = 24
        Me.BtnRecord.Text = "Record Result"
        Me.BtnRecord.UseVisualStyleBackColor = True
        '
        'FrmWells
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(660, 361)
        Me.Controls.Add(Me.BtnRecord)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.TxtScore)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ChkQ10)
        Me.Controls.Add(Me.ChkQ9)
        Me.Controls.Add(Me.ChkQ8)
        Me.Controls.Add(Me.ChkQ7)
        Me.Controls.Add(Me.ChkQ6)
        Me.Controls.Add(Me.ChkQ5)
        Me.Controls.Add(Me.ChkQ4)
        Me.Controls.Add(Me.ChkQ3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ChkQ2)
        Me.Controls.Add(Me.ChkQ1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmWells"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "Well's Criteria"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ChkQ1 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkQ2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ChkQ3 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkQ4 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkQ5 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkQ6 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkQ7 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkQ8 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkQ9 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkQ10 As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TxtScore As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents BtnRecord As System.Windows.Forms.Button
End Class
