''' <summary>
''' Calculates damage. One button runs a raw attack through a diminishing curve, and another chains
''' that curve with an attack bonus, break, crit and type multipliers, summed damage and resistance
''' percentages, and a skill modifier. Both append each step to the output list. Reset restores
''' neutral defaults, and apart from the controls themselves, no state carries between clicks.
''' </summary>
Public Class frmGScalc

    Private Sub btnAttk_Click(sender As Object, e As EventArgs) Handles btnAttk.Click
        Dim atk As Integer
        Dim inttoDecimal As Decimal
        Dim Calc As Decimal

        Try
            ' If the text does not parse, the message is shown and nothing is listed.
            atk = CInt(txtAtk.Text)
        Catch ex As Exception
            ' CInt rounds entries like 12.7 to 13, so only text it cannot convert, including
            ' values beyond the Integer range, reaches this message.
            MessageBox.Show("please enter a valid number")
            Exit Sub
        End Try

        'games formula is to take the attack, divide by 10 then mult by this other bit.
        inttoDecimal = New Decimal(atk)
        ' This works out to 700a/(a+3500), so output grows ever more slowly and never reaches 700.
        ' For 1000 it gives 100 * 1.5556 = 155.56, listed as 156, and for 3500 the factor is
        ' exactly 1, giving 350. Convert.ToInt32 rounds halves to even.
        Calc = Convert.ToInt32(inttoDecimal / 10 * (2 - ((2 * inttoDecimal) / (inttoDecimal + 3500))))
        lstOutput.Items.Add(Calc)
    End Sub

    Private Sub btnTotal_Click(sender As Object, e As EventArgs) Handles btnTotal.Click
        Dim Atk As Integer
        Dim Calc As Decimal

        Dim Atk_Up As Decimal
        Dim Atk_Up_msg As Decimal

        Dim Type_Advantage As Double = 1
        Dim Break As Double = 1
        Dim Crit As Double = 1
        Dim Break_Crit_Mult As Double
        '
        If chkBreak.Checked = True Then
            ' Each checked box contributes 1.25, so break and crit together multiply by 1.5625.
            Break = 1.25
        ElseIf chkBreak.Checked = False Then
            Break = 1.0
        End If

        If chkCrit.Checked = True Then
            Crit = 1.25
        ElseIf chkCrit.Checked = False Then
            Crit = 1.0
        End If
        '
        Dim Dmg_Up, Elem_Up, Art_Up, Crit_Up, Res_Dmg, Res_Elem, Res_Phys, Res_Magic As Double
        Dim Total_Dmg_Up As Double
        Dim Total_Res_Up As Double
        Dim Resistance_Calc As Double
        Dim Total_Damage As Double
        Dim Tasmon_Number As Decimal
        Dim Skill_Mod As Double
        'updates variables
        Try
            ' Parsing stops at the first bad field: the message is shown and nothing is listed.
            Atk = CInt(txtAtk.Text)
            ' Tasmons are added to the base attack before the bonus, and Atk_Up is applied as 1 +
            ' Atk_Up, so 0.2 scales by 1.2.
            Tasmon_Number = CDec(txtTasmons.Text)
            Atk_Up = CDec(txtAttkUp.Text)
            Type_Advantage = CDbl(txtType.Text)
            Dmg_Up = CDbl(txtDmgUp.Text)
            Elem_Up = CDbl(txtEleUp.Text)
            Art_Up = CDbl(txtArtUp.Text)
            Crit_Up = CDbl(txtCritDmg.Text)
            Res_Dmg = CDbl(txtResDmg.Text)
            Res_Elem = CDbl(txtResEle.Text)
            Res_Phys = CDbl(txtResPhys.Text)
            Res_Magic = CDbl(txtResMagic.Text)
            Skill_Mod = CDbl(txtSkillMod.Text)

        Catch ex As Exception
            MessageBox.Show("please enter a valid number")
            Exit Sub
        End Try
        '
        'Calculates attack Up
        Atk_Up_msg = ((1D + Atk_Up) * (Atk + Tasmon_Number))

        lstOutput.Items.Add(Atk & "  - Base Attack & tasmons-" & Tasmon_Number)
        lstOutput.Items.Add(Atk_Up_msg & "  - After Atk Bonus")

        ' This is the same curve as the single-attack button, applied to the boosted attack. For
        ' example, 1000 plus a 0.2 bonus gives 1200, then 120 * (2 - 2400/4700) = 178.72, listed
        ' as 179.
        Calc = Convert.ToInt32(Atk_Up_msg / 10 * (2 - ((2 * Atk_Up_msg) / (Atk_Up_msg + 3500))))
        lstOutput.Items.Add(Calc & "  - Total Attack w/ Bonus")


        ' weakness clarification
        lstOutput.Items.Add("Break:" & Break & " | Crit:" & Crit & " | Type Bonus:" & Type_Advantage)
        'break, crit, elemental advantage calc
        Break_Crit_Mult = ((Calc) * (Break * Crit * Type_Advantage))
        ' From here on, values are Doubles and are no longer rounded to whole numbers.
        lstOutput.Items.Add(Break_Crit_Mult & "- after Crit, Break, Elemental adversity")

        lstOutput.Items.Add("-                                 -")
        lstOutput.Items.Add("DmgUp:    " & Dmg_Up & " | ElemUp:    " & Elem_Up)
        lstOutput.Items.Add("ArtDmgUp:" & Art_Up & " | CritDmgUp:" & Crit_Up)
        'Calculates total percent increases + 1 which is the base value.
        Total_Dmg_Up = 1 + Dmg_Up + Elem_Up + Art_Up + Crit_Up

        lstOutput.Items.Add("ResDmg:  " & Res_Dmg & " | ResElem:   " & Res_Elem)
        lstOutput.Items.Add("ResPhys:  " & Res_Phys & " | ResMagic: " & Res_Magic)

        ' Resistances are added to 1 just like the damage-up values, so positive entries raise the
        ' result. For example, 0.3 damage up with 0.1 resistance gives 1.3 * 1.1 = 1.43.
        Total_Res_Up = 1 + Res_Dmg + Res_Elem + Res_Phys + Res_Magic
        lstOutput.Items.Add("-                                 -")

        'calculation going down to percent
        Resistance_Calc = Total_Dmg_Up * Total_Res_Up
        ' Adding 1 and subtracting it on the next line leaves Break_Crit_Mult * Resistance_Calc,
        ' apart from floating-point rounding.
        Total_Damage = 1 + (Break_Crit_Mult * Resistance_Calc)
        Total_Damage -= 1
        ' The "N" format shows two decimals with group separators from the current culture.
        lstOutput.Items.Add(Total_Damage.ToString("N") & "- Damage After Modifiers")

        Total_Damage *= Skill_Mod
        lstOutput.Items.Add(Total_Damage.ToString("N") & " - Total skill/art/ta damage")


        lstOutput.Items.Add("------------------------------------")

    End Sub

    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click
        'resets all the boxes to their defaults
        txtAtk.Text = 1
        txtTasmons.Text = 0
        txtAttkUp.Text = 0
        chkBreak.Checked = False
        chkCrit.Checked = False
        txtType.Text = 1
        txtDmgUp.Text = 0
        txtEleUp.Text = 0
        txtArtUp.Text = 0
        txtCritDmg.Text = 0

        txtResDmg.Text = 0
        txtResEle.Text = 0
        txtResPhys.Text = 0
        txtResMagic.Text = 0
        txtSkillMod.Text = 1
        lstOutput.Items.Clear()
    End Sub

    Private Sub btnClearlst_Click(sender As Object, e As EventArgs) Handles btnClearlst.Click
        lstOutput.Items.Clear()
    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Application.Exit()
    End Sub
    'shows or hides the help labels.
    Private Sub chkInfo_CheckedChanged(sender As Object, e As EventArgs) Handles chkInfo.CheckedChanged
        ' Both branches toggle the same six labels, so they follow the checkbox.
        If chkInfo.Checked = True Then
            lblNote.Show()
            lblBreakCrit.Show()
            lblCritBonus.Show()
            lblArtSkillMod.Show()
            lblTypeAdv.Show()

            lblVersion.Show()
        ElseIf chkInfo.Checked = False Then
            lblVersion.Hide()
            lblNote.Hide()
            lblBreakCrit.Hide()
            lblCritBonus.Hide()
            lblArtSkillMod.Hide()
            lblTypeAdv.Hide()
        End If
    End Sub


End Class
