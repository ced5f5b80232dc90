Imports grand_summoners_calculator
Imports System.Windows.Forms
Imports Xunit

' Each test drives the real window: the form is shown, its boxes are filled and its buttons
' clicked, and the list is read back.
Public Class FormJobsTests

    ''' <summary>
    ''' Shows the form before returning it, because Button.PerformClick raises Click only when the
    ''' button can be selected, and a control's Visible reads true only once its parent window is
    ''' shown.
    ''' </summary>
    Private Shared Function ShownForm() As frmGScalc
        Dim form As New frmGScalc()
        form.Show()
        Return form
    End Function

    Private Shared Function Lines(form As frmGScalc) As String()
        ' The list's item collection is not generic, so it is cast to Object first, and each item
        ' is turned into its text so whole outputs compare as string arrays.
        Return form.lstOutput.Items.Cast(Of Object)().Select(Function(item) item.ToString()).ToArray()
    End Function

    <Fact>
    Public Sub AttackCalcListsTheAttackCurve()
        Using form = ShownForm()
            form.txtAtk.Text = "3500"
            form.btnAttk.PerformClick()
            Assert.Equal({"350"}, Lines(form))
        End Using
    End Sub

    <Fact>
    Public Sub TotalAllListsTheWholeBreakdown()
        Using form = ShownForm()
            form.txtAtk.Text = "3000"
            form.txtTasmons.Text = "500"
            form.txtAttkUp.Text = "0.5"
            form.chkBreak.Checked = True
            form.chkCrit.Checked = True
            form.txtType.Text = "1.2"
            form.txtDmgUp.Text = "0.1"
            form.txtEleUp.Text = "0.2"
            form.txtArtUp.Text = "0.3"
            form.txtCritDmg.Text = "0.4"
            form.txtResDmg.Text = "0.1"
            form.txtResEle.Text = "0.1"
            form.txtResPhys.Text = "0.1"
            form.txtResMagic.Text = "0.1"
            form.txtSkillMod.Text = "10"
            ' Expected values trace as 3000 + 500 tasmons = 3500, times 1.5 from the 0.5 attack
            ' bonus = 5250.0; 420 × 1.25 break × 1.25 crit × 1.2 type = 787.5; and 2,205.00 ×
            ' skill mod 10 = 22,050.00.
            form.btnTotal.PerformClick()
            Assert.Equal({
                "3000  - Base Attack & tasmons-500",
                "5250.0  - After Atk Bonus",
                "420  - Total Attack w/ Bonus",
                "Break:1.25 | Crit:1.25 | Type Bonus:1.2",
                "787.5- after Crit, Break, Elemental adversity",
                "-                                 -",
                "DmgUp:    0.1 | ElemUp:    0.2",
                "ArtDmgUp:0.3 | CritDmgUp:0.4",
                "ResDmg:  0.1 | ResElem:   0.1",
                "ResPhys:  0.1 | ResMagic: 0.1",
                "-                                 -",
                "2,205.00- Damage After Modifiers",
                "22,050.00 - Total skill/art/ta damage",
                "------------------------------------"}, Lines(form))
        End Using
    End Sub

    <Fact>
    Public Sub TotalAllWarnsAndListsNothingWhenABoxIsNotANumber()
        ' The timer can tick only while something pumps messages, so the count reaches one only if
        ' the warning is shown modally during PerformClick; closing it lets PerformClick return
        ' instead of blocking the test.
        Using form = ShownForm(), closer As New Timer With {.Interval = 200}
            Dim warnings = 0
            AddHandler closer.Tick, Sub()
                                        ' The open forms are copied with ToArray before any is
                                        ' closed, since closing removes a form from
                                        ' Application.OpenForms while it is being enumerated;
                                        ' every open form except the main window counts as one
                                        ' warning.
                                        For Each dialog In Application.OpenForms.Cast(Of Form)().Where(Function(open) open IsNot form).ToArray()
                                            warnings += 1
                                            dialog.Close()
                                        Next
                                    End Sub
            form.txtAtk.Text = "3500"
            form.txtType.Text = "strong"
            closer.Start()
            form.btnTotal.PerformClick()
            Assert.Equal(1, warnings)
            ' The list stays empty, so the bad type box stops the calculation before any line is
            ' added.
            Assert.Empty(form.lstOutput.Items)
        End Using
    End Sub

    <Fact>
    Public Sub ResetAllPutsEveryBoxAndCheckBackToItsDefault()
        Using form = ShownForm()
            Dim boxes = {form.txtAtk, form.txtTasmons, form.txtAttkUp, form.txtType, form.txtDmgUp,
                form.txtEleUp, form.txtArtUp, form.txtCritDmg, form.txtResDmg, form.txtResEle,
                form.txtResPhys, form.txtResMagic, form.txtSkillMod}
            ' The designer defaults are captured before the boxes are overwritten, and the next
            ' assertion checks them against the expected values.
            Dim defaults = boxes.Select(Function(box) box.Text).ToArray()
            For Each box In boxes
                box.Text = "7"
            Next
            form.chkBreak.Checked = True
            form.chkCrit.Checked = True
            ' Clicking Total first fills the list, so the reset is also shown to clear output and
            ' not just the inputs.
            form.btnTotal.PerformClick()
            form.btnReset.PerformClick()
            Assert.Equal({"1", "0", "0", "1", "0", "0", "0", "0", "0", "0", "0", "0", "1"}, defaults)
            Assert.Equal(defaults, boxes.Select(Function(box) box.Text).ToArray())
            Assert.False(form.chkBreak.Checked)
            Assert.False(form.chkCrit.Checked)
            Assert.Empty(form.lstOutput.Items)
        End Using
    End Sub

    <Fact>
    Public Sub ClearListEmptiesTheListAndKeepsTheBoxes()
        Using form = ShownForm()
            form.txtAtk.Text = "3500"
            form.btnAttk.PerformClick()
            ' The attack box keeps its text, so clearing the list leaves the inputs alone.
            form.btnClearlst.PerformClick()
            Assert.Empty(form.lstOutput.Items)
            Assert.Equal("3500", form.txtAtk.Text)
        End Using
    End Sub

    <Fact>
    Public Sub InfoHelpShowsAndHidesEveryHelpLabel()
        Using form = ShownForm()
            Dim labels = {form.lblVersion, form.lblNote, form.lblBreakCrit, form.lblTypeAdv,
                form.lblCritBonus, form.lblArtSkillMod}
            form.chkInfo.Checked = True
            ' The label name is passed as the message so a failure names the label that stayed
            ' hidden.
            Assert.All(labels, Sub(label) Assert.True(label.Visible, label.Name))
            form.chkInfo.Checked = False
            Assert.All(labels, Sub(label) Assert.False(label.Visible, label.Name))
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindow()
        Using form = ShownForm()
            form.btnExit.PerformClick()
            ' Visible is read after the click and before Using disposes the form, so it reflects
            ' what Exit itself did.
            Assert.False(form.Visible)
        End Using
    End Sub

End Class
