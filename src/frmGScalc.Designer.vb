<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGScalc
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtAtk = New System.Windows.Forms.TextBox()
        Me.lstOutput = New System.Windows.Forms.ListBox()
        Me.btnAttk = New System.Windows.Forms.Button()
        Me.btnTotal = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtTasmons = New System.Windows.Forms.TextBox()
        Me.chkCrit = New System.Windows.Forms.CheckBox()
        Me.chkBreak = New System.Windows.Forms.CheckBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtSkillMod = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtAttkUp = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtResMagic = New System.Windows.Forms.TextBox()
        Me.txtResPhys = New System.Windows.Forms.TextBox()
        Me.txtResEle = New System.Windows.Forms.TextBox()
        Me.txtResDmg = New System.Windows.Forms.TextBox()
        Me.txtCritDmg = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtArtUp = New System.Windows.Forms.TextBox()
        Me.txtEleUp = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtDmgUp = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtType = New System.Windows.Forms.TextBox()
        Me.lbl2 = New System.Windows.Forms.Label()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.btnClearlst = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.lblTypeAdv = New System.Windows.Forms.Label()
        Me.lblBreakCrit = New System.Windows.Forms.Label()
        Me.lblArtSkillMod = New System.Windows.Forms.Label()
        Me.lblNote = New System.Windows.Forms.Label()
        Me.lblCritBonus = New System.Windows.Forms.Label()
        Me.chkInfo = New System.Windows.Forms.CheckBox()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtAtk
        '
        Me.txtAtk.Location = New System.Drawing.Point(119, 19)
        Me.txtAtk.Name = "txtAtk"
        Me.txtAtk.Size = New System.Drawing.Size(100, 20)
        Me.txtAtk.TabIndex = 0
        Me.txtAtk.Text = "1"
        '
        'lstOutput
        '
        Me.lstOutput.FormattingEnabled = True
        Me.lstOutput.Location = New System.Drawing.Point(12, 29)
        Me.lstOutput.Name = "lstOutput"
        Me.lstOutput.Size = New System.Drawing.Size(219, 368)
        Me.lstOutput.TabIndex = 3
        '
        'btnAttk
        '
        Me.btnAttk.Location = New System.Drawing.Point(496, 29)
        Me.btnAttk.Name = "btnAttk"
        Me.btnAttk.Size = New System.Drawing.Size(75, 23)
        Me.btnAttk.TabIndex = 14
        Me.btnAttk.Text = "Attack Calc"
        Me.btnAttk.UseVisualStyleBackColor = True
        '
        'btnTotal
        '
        Me.btnTotal.Location = New System.Drawing.Point(414, 421)
        Me.btnTotal.Name = "btnTotal"
        Me.btnTotal.Size = New System.Drawing.Size(75, 23)
        Me.btnTotal.TabIndex = 13
        Me.btnTotal.Text = "Total All"
        Me.btnTotal.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(45, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Attack Value"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.txtTasmons)
        Me.GroupBox1.Controls.Add(Me.chkCrit)
        Me.GroupBox1.Controls.Add(Me.chkBreak)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.txtSkillMod)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.txtAttkUp)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.txtResMagic)
        Me.GroupBox1.Controls.Add(Me.txtResPhys)
        Me.GroupBox1.Controls.Add(Me.txtResEle)
        Me.GroupBox1.Controls.Add(Me.txtResDmg)
        Me.GroupBox1.Controls.Add(Me.txtCritDmg)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txtArtUp)
        Me.GroupBox1.Controls.Add(Me.txtEleUp)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtDmgUp)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtType)
        Me.GroupBox1.Controls.Add(Me.lbl2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txtAtk)
        Me.GroupBox1.Location = New System.Drawing.Point(241, 25)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(250, 390)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Attack Calculator"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(63, 48)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(50, 13)
        Me.Label12.TabIndex = 32
        Me.Label12.Text = "Tasmons"
        '
        'txtTasmons
        '
        Me.txtTasmons.Location = New System.Drawing.Point(119, 45)
        Me.txtTasmons.Name = "txtTasmons"
        Me.txtTasmons.Size = New System.Drawing.Size(100, 20)
        Me.txtTasmons.TabIndex = 1
        Me.txtTasmons.Text = "0"
        '
        'chkCrit
        '
        Me.chkCrit.AutoSize = True
        Me.chkCrit.Location = New System.Drawing.Point(174, 100)
        Me.chkCrit.Name = "chkCrit"
        Me.chkCrit.Size = New System.Drawing.Size(41, 17)
        Me.chkCrit.TabIndex = 19
        Me.chkCrit.Text = "Crit"
        Me.chkCrit.UseVisualStyleBackColor = True
        '
        'chkBreak
        '
        Me.chkBreak.AutoSize = True
        Me.chkBreak.Location = New System.Drawing.Point(119, 100)
        Me.chkBreak.Name = "chkBreak"
        Me.chkBreak.Size = New System.Drawing.Size(54, 17)
        Me.chkBreak.TabIndex = 18
        Me.chkBreak.Text = "Break"
        Me.chkBreak.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(15, 366)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(84, 13)
        Me.Label13.TabIndex = 30
        Me.Label13.Text = "Art/Skill Modifier"
        '
        'txtSkillMod
        '
        Me.txtSkillMod.Location = New System.Drawing.Point(119, 363)
        Me.txtSkillMod.Name = "txtSkillMod"
        Me.txtSkillMod.Size = New System.Drawing.Size(100, 20)
        Me.txtSkillMod.TabIndex = 12
        Me.txtSkillMod.Text = "1"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(18, 77)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(67, 13)
        Me.Label11.TabIndex = 28
        Me.Label11.Text = "1. Attack Up"
        '
        'txtAttkUp
        '
        Me.txtAttkUp.Location = New System.Drawing.Point(119, 74)
        Me.txtAttkUp.Name = "txtAttkUp"
        Me.txtAttkUp.Size = New System.Drawing.Size(100, 20)
        Me.txtAttkUp.TabIndex = 2
        Me.txtAttkUp.Text = "0"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(15, 339)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(76, 13)
        Me.Label10.TabIndex = 26
        Me.Label10.Text = "11. Res Magic"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(15, 312)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(70, 13)
        Me.Label9.TabIndex = 25
        Me.Label9.Text = "10. Res Phys"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(15, 285)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(79, 13)
        Me.Label8.TabIndex = 24
        Me.Label8.Text = "9. Res Element"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(15, 259)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(63, 13)
        Me.Label7.TabIndex = 23
        Me.Label7.Text = "8. Res Dmg"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(15, 233)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(75, 13)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "7. Critical Dmg"
        '
        'txtResMagic
        '
        Me.txtResMagic.Location = New System.Drawing.Point(119, 336)
        Me.txtResMagic.Name = "txtResMagic"
        Me.txtResMagic.Size = New System.Drawing.Size(100, 20)
        Me.txtResMagic.TabIndex = 11
        Me.txtResMagic.Text = "0"
        '
        'txtResPhys
        '
        Me.txtResPhys.Location = New System.Drawing.Point(119, 309)
        Me.txtResPhys.Name = "txtResPhys"
        Me.txtResPhys.Size = New System.Drawing.Size(100, 20)
        Me.txtResPhys.TabIndex = 10
        Me.txtResPhys.Text = "0"
        '
        'txtResEle
        '
        Me.txtResEle.Location = New System.Drawing.Point(119, 282)
        Me.txtResEle.Name = "txtResEle"
        Me.txtResEle.Size = New System.Drawing.Size(100, 20)
        Me.txtResEle.TabIndex = 9
        Me.txtResEle.Text = "0"
        '
        'txtResDmg
        '
        Me.txtResDmg.Location = New System.Drawing.Point(119, 256)
        Me.txtResDmg.Name = "txtResDmg"
        Me.txtResDmg.Size = New System.Drawing.Size(100, 20)
        Me.txtResDmg.TabIndex = 8
        Me.txtResDmg.Text = "0"
        '
        'txtCritDmg
        '
        Me.txtCritDmg.Location = New System.Drawing.Point(119, 230)
        Me.txtCritDmg.Name = "txtCritDmg"
        Me.txtCritDmg.Size = New System.Drawing.Size(100, 20)
        Me.txtCritDmg.TabIndex = 7
        Me.txtCritDmg.Text = "0"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(15, 207)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(54, 13)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "6. Arts Up"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(15, 181)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(74, 13)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "5. Element Up"
        '
        'txtArtUp
        '
        Me.txtArtUp.Location = New System.Drawing.Point(119, 204)
        Me.txtArtUp.Name = "txtArtUp"
        Me.txtArtUp.Size = New System.Drawing.Size(100, 20)
        Me.txtArtUp.TabIndex = 6
        Me.txtArtUp.Text = "0"
        '
        'txtEleUp
        '
        Me.txtEleUp.Location = New System.Drawing.Point(119, 178)
        Me.txtEleUp.Name = "txtEleUp"
        Me.txtEleUp.Size = New System.Drawing.Size(100, 20)
        Me.txtEleUp.TabIndex = 5
        Me.txtEleUp.Text = "0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(15, 155)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(59, 13)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "4. Dmg UP"
        '
        'txtDmgUp
        '
        Me.txtDmgUp.Location = New System.Drawing.Point(119, 152)
        Me.txtDmgUp.Name = "txtDmgUp"
        Me.txtDmgUp.Size = New System.Drawing.Size(100, 20)
        Me.txtDmgUp.TabIndex = 4
        Me.txtDmgUp.Text = "0"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(15, 129)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(98, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "3. Type Advantage"
        '
        'txtType
        '
        Me.txtType.Location = New System.Drawing.Point(119, 126)
        Me.txtType.Name = "txtType"
        Me.txtType.Size = New System.Drawing.Size(100, 20)
        Me.txtType.TabIndex = 3
        Me.txtType.Text = "1"
        '
        'lbl2
        '
        Me.lbl2.AutoSize = True
        Me.lbl2.Location = New System.Drawing.Point(15, 104)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(67, 13)
        Me.lbl2.TabIndex = 8
        Me.lbl2.Text = "2. Break/Crit"
        '
        'btnReset
        '
        Me.btnReset.Location = New System.Drawing.Point(239, 421)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(75, 23)
        Me.btnReset.TabIndex = 16
        Me.btnReset.Text = "Reset All"
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'btnClearlst
        '
        Me.btnClearlst.Location = New System.Drawing.Point(156, 407)
        Me.btnClearlst.Name = "btnClearlst"
        Me.btnClearlst.Size = New System.Drawing.Size(75, 23)
        Me.btnClearlst.TabIndex = 15
        Me.btnClearlst.Text = "Clear List"
        Me.btnClearlst.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(496, 421)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 23)
        Me.btnExit.TabIndex = 17
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'lblVersion
        '
        Me.lblVersion.AutoSize = True
        Me.lblVersion.Location = New System.Drawing.Point(12, 9)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(435, 13)
        Me.lblVersion.TabIndex = 11
        Me.lblVersion.Text = "This is version 0.21 | values must be entered as numbers not %. ie: 50% dmg is wr" &
    "itten as .5"
        Me.lblVersion.Visible = False
        '
        'lblTypeAdv
        '
        Me.lblTypeAdv.AutoSize = True
        Me.lblTypeAdv.Location = New System.Drawing.Point(497, 154)
        Me.lblTypeAdv.Name = "lblTypeAdv"
        Me.lblTypeAdv.Size = New System.Drawing.Size(65, 13)
        Me.lblTypeAdv.TabIndex = 12
        Me.lblTypeAdv.Text = "1 / 1.2 / 0.8"
        Me.lblTypeAdv.Visible = False
        '
        'lblBreakCrit
        '
        Me.lblBreakCrit.AutoSize = True
        Me.lblBreakCrit.Location = New System.Drawing.Point(496, 126)
        Me.lblBreakCrit.Name = "lblBreakCrit"
        Me.lblBreakCrit.Size = New System.Drawing.Size(45, 13)
        Me.lblBreakCrit.TabIndex = 13
        Me.lblBreakCrit.Text = "1 / 1.25"
        Me.lblBreakCrit.Visible = False
        '
        'lblArtSkillMod
        '
        Me.lblArtSkillMod.AutoSize = True
        Me.lblArtSkillMod.Location = New System.Drawing.Point(493, 391)
        Me.lblArtSkillMod.Name = "lblArtSkillMod"
        Me.lblArtSkillMod.Size = New System.Drawing.Size(66, 13)
        Me.lblArtSkillMod.TabIndex = 15
        Me.lblArtSkillMod.Text = "1,000% = 10"
        Me.lblArtSkillMod.Visible = False
        '
        'lblNote
        '
        Me.lblNote.AutoSize = True
        Me.lblNote.Location = New System.Drawing.Point(-1, 441)
        Me.lblNote.Name = "lblNote"
        Me.lblNote.Size = New System.Drawing.Size(222, 13)
        Me.lblNote.TabIndex = 16
        Me.lblNote.Text = "note: Cannot Calculate Attack lower then 100"
        Me.lblNote.Visible = False
        '
        'lblCritBonus
        '
        Me.lblCritBonus.AutoSize = True
        Me.lblCritBonus.Location = New System.Drawing.Point(497, 258)
        Me.lblCritBonus.Name = "lblCritBonus"
        Me.lblCritBonus.Size = New System.Drawing.Size(79, 13)
        Me.lblCritBonus.TabIndex = 14
        Me.lblCritBonus.Text = "Bonus Crit Only"
        Me.lblCritBonus.Visible = False
        '
        'chkInfo
        '
        Me.chkInfo.AutoSize = True
        Me.chkInfo.Location = New System.Drawing.Point(2, 421)
        Me.chkInfo.Name = "chkInfo"
        Me.chkInfo.Size = New System.Drawing.Size(71, 17)
        Me.chkInfo.TabIndex = 20
        Me.chkInfo.Text = "Info/Help"
        Me.chkInfo.UseVisualStyleBackColor = True
        '
        'frmGScalc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(584, 463)
        Me.Controls.Add(Me.chkInfo)
        Me.Controls.Add(Me.lblNote)
        Me.Controls.Add(Me.lblArtSkillMod)
        Me.Controls.Add(Me.lblCritBonus)
        Me.Controls.Add(Me.lblBreakCrit)
        Me.Controls.Add(Me.lblTypeAdv)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnClearlst)
        Me.Controls.Add(Me.btnReset)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnTotal)
        Me.Controls.Add(Me.btnAttk)
        Me.Controls.Add(Me.lstOutput)
        Me.Name = "frmGScalc"
        Me.Text = "Grand Summoners Calculator"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtAtk As TextBox
    Friend WithEvents lstOutput As ListBox
    Friend WithEvents btnAttk As Button
    Friend WithEvents btnTotal As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label10 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents txtResMagic As TextBox
    Friend WithEvents txtResPhys As TextBox
    Friend WithEvents txtResEle As TextBox
    Friend WithEvents txtResDmg As TextBox
    Friend WithEvents txtCritDmg As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents txtArtUp As TextBox
    Friend WithEvents txtEleUp As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents txtDmgUp As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents txtType As TextBox
    Friend WithEvents lbl2 As Label
    Friend WithEvents btnReset As Button
    Friend WithEvents btnClearlst As Button
    Friend WithEvents Label11 As Label
    Friend WithEvents txtAttkUp As TextBox
    Friend WithEvents btnExit As Button
    Friend WithEvents lblVersion As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents txtSkillMod As TextBox
    Friend WithEvents lblTypeAdv As Label
    Friend WithEvents lblBreakCrit As Label
    Friend WithEvents lblArtSkillMod As Label
    Friend WithEvents chkBreak As CheckBox
    Friend WithEvents chkCrit As CheckBox
    Friend WithEvents lblNote As Label
    Friend WithEvents lblCritBonus As Label
    Friend WithEvents chkInfo As CheckBox
    Friend WithEvents Label12 As Label
    Friend WithEvents txtTasmons As TextBox
End Class
