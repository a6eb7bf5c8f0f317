''' <summary>
''' Calculates the total resistance of four resistor arrangements, each from its own group of text
''' boxes and shown in its own label: a parallel group (R1–R5), a series group (R6–R10) and two
''' fixed networks (R11–R15 and R16–R21). Every box limits typed keys to digits, comma and
''' backspace, and each change of its text reruns the calculation for its group, so the label is
''' recomputed on every edit. The parallel and network calculations treat an empty box as an open
''' branch by putting 1.0E+250 in its place. The series calculation shows a sum only once all five
''' boxes are filled. Each group has a clear button, and a runtime error inside a calculation puts
''' "ERROR" in that group's label.
''' </summary>
Public Class frmMain

    ''' <summary>
    ''' Clearing each box fires its TextChanged handler and so reruns BerechnenParallel; the last of
    ''' those runs sees every box empty and already blanks lblRgP before the final line blanks it
    ''' again.
    ''' </summary>
    Private Sub BtCp_Click(sender As Object, e As EventArgs) Handles btCp.Click
        txtR1.Text = ""
        txtR2.Text = ""
        txtR3.Text = ""
        txtR4.Text = ""
        txtR5.Text = ""
        lblRgP.Text = ""
    End Sub

    ''' <summary>
    ''' Setting KeyChar to ChrW(0) swallows the key, so typing can only add digits or a comma, or
    ''' delete with backspace; the same filter is repeated unchanged for every resistor box on the
    ''' form.
    ''' </summary>
    Private Sub TxtR1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtR1.KeyPress
        Select Case e.KeyChar
            Case ",", "0" To "9", ControlChars.Back
            Case Else : e.KeyChar = ChrW(0)
        End Select
    End Sub

    ''' <summary>
    ''' Any edit in one box recalculates the whole parallel group from all five boxes, not just the
    ''' changed value.
    ''' </summary>
    Private Sub TxtR1_TextChanged(sender As Object, e As EventArgs) Handles txtR1.TextChanged
        BerechnenParallel()
    End Sub

    Private Sub TxtR2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtR2.KeyPress
        Select Case e.KeyChar
            Case ",", "0" To "9", ControlChars.Back
            Case Else : e.KeyChar = ChrW(0)
        End Select
    End Sub

    Private Sub TxtR2_TextChanged(sender As Object, e As EventArgs) Handles txtR2.TextChanged
        BerechnenParallel()
    End Sub

    Private Sub TxtR3_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtR3.KeyPress
        Select Case e.KeyChar
            Case ",", "0" To "9", ControlChars.Back
            Case Else : e.KeyChar = ChrW(0)
        End Select
    End Sub

    Private Sub TxtR3_TextChanged(sender As Object, e As EventArgs) Handles txtR3.TextChanged
        BerechnenParallel()
    End Sub

    Private Sub TxtR4_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtR4.KeyPress
        Select Case e.KeyChar
            Case ",", "0" To "9", ControlChars.Back
            Case Else : e.KeyChar = ChrW(0)
        End Select
    End Sub

    Private Sub TxtR4_TextChanged(sender As Object, e As EventArgs) Handles txtR4.TextChanged
        BerechnenParallel()
    End Sub

    Private Sub TxtR5_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtR5.KeyPress
        Select Case e.KeyChar
            Case ",", "0" To "9", ControlChars.Back
            Case Else : e.KeyChar = ChrW(0)
        End Select
    End Sub

    Private Sub TxtR5_TextChanged(sender As Object, e As EventArgs) Handles txtR5.TextChanged
        BerechnenParallel()
    End Sub

    ''' <summary>
    ''' Computes 1 / (1/R1 + … + 1/R5). An empty box becomes 1.0E+250, whose reciprocal of 1.0E-250
    ''' barely changes the sum, so it behaves like a resistor that is not there. Example: R1 = 100,
    ''' R2 = 100 and the rest empty gives 1 / (0.01 + 0.01 + 3E-250) = 50, shown with three
    ''' decimals.
    ''' </summary>
    Private Sub BerechnenParallel()

        On Error GoTo ErrorHandler

        Dim dbR1 As Double
        If Not (txtR1.Text = "") Then
            dbR1 = CDbl(txtR1.Text)
        Else
            dbR1 = 1.0E+250
        End If

        Dim dbR2 As Double
        If Not (txtR2.Text = "") Then
            dbR2 = CDbl(txtR2.Text)
        Else
            dbR2 = 1.0E+250
        End If

        Dim dbR3 As Double
        If Not (txtR3.Text = "") Then
            dbR3 = CDbl(txtR3.Text)
        Else
            dbR3 = 1.0E+250
        End If

        Dim dbR4 As Double
        If Not (txtR4.Text = "") Then
            dbR4 = CDbl(txtR4.Text)
        Else
            dbR4 = 1.0E+250
        End If

        Dim dbR5 As Double
        If Not (txtR5.Text = "") Then
            dbR5 = CDbl(txtR5.Text)
        Else
            dbR5 = 1.0E+250
        End If

        'Div0
        If dbR1 = 0.0# Or dbR2 = 0.0# Or dbR3 = 0.0# Or dbR4 = 0.0# Or dbR5 = 0.0# Then
            ' A zero resistance in parallel makes the total zero; the formula below is skipped
            ' whenever any value is zero, so this "0" stays in the label.
            lblRgP.Text = "0"
        End If

        'Keine Eingabe
        If dbR1 = 1.0E+250 And dbR2 = 1.0E+250 And dbR3 = 1.0E+250 And dbR4 = 1.0E+250 And dbR5 = 1.0E+250 Then
            ' Blanks the result only when all five boxes are empty; this cannot clash with the
            ' zero case above, because an empty box never holds zero.
            lblRgP.Text = ""
            Exit Sub
        End If

        'Berechnen
        If Not (dbR1 = 0.0#) And Not (dbR2 = 0.0#) And Not (dbR3 = 0.0#) And Not (dbR4 = 0.0#) And Not (dbR5 = 0.0#) Then
            Dim dbRgP As Double = 1 / (1 / dbR1 + 1 / dbR2 + 1 / dbR3 + 1 / dbR4 + 1 / dbR5)
            ' The "0.000" pattern always prints three decimals, using the current culture's
            ' decimal separator.
            lblRgP.Text = Format(dbRgP, "0.000")
        End If
        Exit Sub

        'Fehlerbehandlung
ErrorHandler:
        ' Reached when CDbl throws on text it cannot convert; only this group's label changes, the
        ' other groups keep their results.
        lblRgP.Text = "ERROR"
    End Sub

    ''' <summary>
    ''' Clearing each box reruns BerechnenReihe, and every one of those runs finds an empty box and
    ''' blanks lblRgR.
    ''' </summary>
    Private Sub BtCr_Click(sender As Object, e As EventArgs) Handles btCr.Click
        txtR6.Text = ""
        txtR7.Text = ""
        txtR8.Text = ""
        txtR9.Text = ""
        txtR10.Text = ""
        lblRgR.Text = ""
    End Sub

    Private Sub TxtR6_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtR6.KeyPress
        Select Case e.KeyChar
            Case ",", "0" To "9", ControlChars.Back
            Case Else : e.KeyChar = ChrW(0)
        End Select
    End Sub

    Private Sub TxtR6_TextChanged(sender As Object, e As EventArgs) Handles txtR6.TextChanged
        BerechnenReihe()
    End Sub

    Private Sub TxtR7_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtR7.KeyPress
        Select Case e.KeyChar
            Case ",", "0" To "9", ControlChars.Back
            Case Else : e.KeyChar = ChrW(0)
        End Select
    End Sub

    Private Sub TxtR7_TextChanged(sender As Object, e As EventArgs) Handles txtR7.TextChanged
        BerechnenReihe()
    End Sub

    Private Sub TxtR8_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtR8.KeyPress
        Select Case e.KeyChar
            Case ",", "0" To "9", ControlChars.Back
            Case Else : e.KeyChar = ChrW(0)
        End Select
    End Sub

    Private Sub TxtR8_TextChanged(sender As Object, e As EventArgs) Handles txtR8.TextChanged
        BerechnenReihe()
    End Sub

    Private Sub TxtR9_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtR9.KeyPress
        Select Case e.KeyChar
            Case ",", "0" To "9", ControlChars.Back
            Case Else : e.KeyChar = ChrW(0)
        End Select
    End Sub

    Private Sub TxtR9_TextChanged(sender As Object, e As EventArgs) Handles txtR9.TextChanged
        BerechnenReihe()
    End Sub
    Private Sub TxtR10_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtR10.KeyPress
        Select Case e.KeyChar
            Case ",", "0" To "9", ControlChars.Back
            Case Else : e.KeyChar = ChrW(0)
        End Select
    End Sub

    Private Sub TxtR10_TextChanged(sender As Object, e As EventArgs) Handles txtR10.TextChanged
        BerechnenReihe()
    End Sub

    ''' <summary>
    ''' Series total is the plain sum of the five values. There is no placeholder for empty boxes
    ''' here, so all five must be filled. Example: 10, 20, 30, 40 and 50 give 150,000 shown as 150
    ''' with three decimals.
    ''' </summary>
    Private Sub BerechnenReihe()
        Dim dbR6 As Double
        Dim dbR7 As Double
        Dim dbR8 As Double
        Dim dbR9 As Double
        Dim dbR10 As Double

        On Error GoTo ErrorHandler

        If Not (txtR6.Text = "") Then
            dbR6 = CDbl(txtR6.Text)
        End If

        If Not (txtR7.Text = "") Then
            dbR7 = CDbl(txtR7.Text)
        End If

        If Not (txtR8.Text = "") Then
            dbR8 = CDbl(txtR8.Text)
        End If

        If Not (txtR9.Text = "") Then
            dbR9 = CDbl(txtR9.Text)
        End If

        If Not (txtR10.Text = "") Then
            dbR10 = CDbl(txtR10.Text)
        End If

        ' Any empty box blanks the result, so a partial series total is never shown and the values
        ' converted above go unused.
        If txtR6.Text = "" Or txtR7.Text = "" Or txtR8.Text = "" Or txtR9.Text = "" Or txtR10.Text = "" Then
            lblRgR.Text = ""
            Exit Sub
        End If

        Dim dbRgR As Double = dbR6 + dbR7 + dbR8 + dbR9 + dbR10
        lblRgR.Text = Format(dbRgR, "0.000")
        Exit Sub

        'Fehlerbehandlung
ErrorHandler:
        lblRgR.Text = "ERROR"
    End Sub

    ''' <summary>
    ''' Clearing each box fires BerechnenNW1; once all five are empty its result exceeds 1.0E+200
    ''' and the label is blanked anyway.
    ''' </summary>
    Private Sub BtCNW1_Click(sender As Object, e As EventArgs) Handles btCNW1.Click
        txtR11.Text = ""
        txtR12.Text = ""
        txtR13.Text = ""
        txtR14.Text = ""
        txtR15.Text = ""
        lblRgNW1.Text = ""
    End Sub

    Private Sub TxtR11_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtR11.KeyPress
        Select Case e.KeyChar
            Case ",", "0" To "9", ControlChars.Back
            Case Else : e.KeyChar = ChrW(0)
        End Select
    End Sub

    Private Sub TxtR11_TextChanged(sender As Object, e As EventArgs) Handles txtR11.TextChanged
        BerechnenNW1()
    End Sub

    Private Sub TxtR12_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtR12.KeyPress
        Select Case e.KeyChar
            Case ",", "0" To "9", ControlChars.Back
            Case Else : e.KeyChar = ChrW(0)
        End Select
    End Sub

    Private Sub TxtR12_TextChanged(sender As Object, e As EventArgs) Handles txtR12.TextChanged
        BerechnenNW1()
    End Sub

    Private Sub TxtR13_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtR13.KeyPress
        Select Case e.KeyChar
            Case ",", "0" To "9", ControlChars.Back
            Case Else : e.KeyChar = ChrW(0)
        End Select
    End Sub

    Private Sub TxtR13_TextChanged(sender As Object, e As EventArgs) Handles txtR13.TextChanged
        BerechnenNW1()
    End Sub

    Private Sub TxtR14_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtR14.KeyPress
        Select Case e.KeyChar
            Case ",", "0" To "9", ControlChars.Back
            Case Else : e.KeyChar = ChrW(0)
        End Select
    End Sub

    Private Sub TxtR14_TextChanged(sender As Object, e As EventArgs) Handles txtR14.TextChanged
        BerechnenNW1()
    End Sub

    Private Sub TxtR15_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtR15.KeyPress
        Select Case e.KeyChar
            Case ",", "0" To "9", ControlChars.Back
            Case Else : e.KeyChar = ChrW(0)
        End Select
    End Sub

    Private Sub TxtR15_TextChanged(sender As Object, e As EventArgs) Handles txtR15.TextChanged
        BerechnenNW1()
    End Sub

    ''' <summary>
    ''' Network: R11 parallel R12, in series with R13 parallel R14, and that whole chain in parallel
    ''' with R15. An empty box becomes 1.0E+250, an open branch. Example: all five at 100 gives
    ''' pairs of 50 each, a chain of 100, and 100 parallel with 100 gives 50. With only R15 = 100
    ''' filled, the open chain contributes about 1E-250 to the reciprocal sum, so the result is
    ''' about 100.
    ''' </summary>
    Private Sub BerechnenNW1()

        On Error GoTo ErrorHandler

        Dim dbR11 As Double
        If Not (txtR11.Text = "") Then
            dbR11 = CDbl(txtR11.Text)
        Else
            dbR11 = 1.0E+250
        End If

        Dim dbR12 As Double
        If Not (txtR12.Text = "") Then
            dbR12 = CDbl(txtR12.Text)
        Else
            dbR12 = 1.0E+250
        End If

        Dim dbR13 As Double
        If Not (txtR13.Text = "") Then
            dbR13 = CDbl(txtR13.Text)
        Else
            dbR13 = 1.0E+250
        End If

        Dim dbR14 As Double
        If Not (txtR14.Text = "") Then
            dbR14 = CDbl(txtR14.Text)
        Else
            dbR14 = 1.0E+250
        End If

        Dim dbR15 As Double
        If Not (txtR15.Text = "") Then
            dbR15 = CDbl(txtR15.Text)
        Else
            dbR15 = 1.0E+250
        End If

        'Div0 in Parallelschaltung mit R11 und R12
        If txtR11.Text = "0" Then
            ' A box reading exactly "0" becomes 1.0E-250, so its reciprocal of 1.0E+250 stays
            ' finite and makes its parallel pair nearly zero instead of dividing by zero.
            dbR11 = 1.0E-250
        End If
        If txtR12.Text = "0" Then
            dbR12 = 1.0E-250
        End If

        'Div0 in Parallelschaltung mit R13 und R14
        If txtR13.Text = "0" Then
            dbR13 = 1.0E-250
        End If
        If txtR14.Text = "0" Then
            dbR14 = 1.0E-250
        End If

        'Div0 bei R15
        If txtR15.Text = "0" Then
            ' With R15 at 1.0E-250 its reciprocal outweighs everything else, so the total drops to
            ' about 1E-250 and is then displayed as 0.
            dbR15 = 1.0E-250
        End If

        'Berechnen
        Dim dbRgNW1 As Double = 1 / (1 / (1 / (1 / dbR11 + 1 / dbR12) + 1 / (1 / dbR13 + 1 / dbR14)) + 1 / dbR15)

        ' Above 1.0E+200 an open placeholder dominates the result (all fields empty gives about
        ' 5E+249), so it is shown blank rather than as a huge number.
        If dbRgNW1 > 1.0E+200 Then
            lblRgNW1.Text = ""
        Else
            ' Values this small arise from the 1.0E-250 zero substitutes, for example R15 = "0"
            ' giving about 1E-250, and are displayed as 0 rather than as a tiny number.
            If dbRgNW1 < 1.0E-200 Then
                lblRgNW1.Text = "0"
            Else
                lblRgNW1.Text = Format(dbRgNW1, "0.000")
            End If
        End If
        Exit Sub

        'Fehlerbehandlung
ErrorHandler:
        ' Reached when CDbl throws on text it cannot convert; only lblRgNW1 shows ERROR.
        lblRgNW1.Text = "ERROR"
    End Sub

    ''' <summary>
    ''' Clearing each of the six boxes fires BerechnenNW2; with R21 empty its 1.0E+250 placeholder
    ''' pushes the result over 1.0E+200, so the label is already blank.
    ''' </summary>
    Private Sub BtCNW2_Click(sender As Object, e As EventArgs) Handles btCNW2.Click
        txtR16.Text = ""
        txtR17.Text = ""
        txtR18.Text = ""
        txtR19.Text = ""
        txtR20.Text = ""
        txtR21.Text = ""
        lblRgNW2.Text = ""
    End Sub

    Private Sub TxtR16_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtR16.KeyPress
        Select Case e.KeyChar
            Case ",", "0" To "9", ControlChars.Back
            Case Else : e.KeyChar = ChrW(0)
        End Select
    End Sub

    Private Sub TxtR16_TextChanged(sender As Object, e As EventArgs) Handles txtR16.TextChanged
        BerechnenNW2()
    End Sub

    Private Sub TxtR17_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtR17.KeyPress
        Select Case e.KeyChar
            Case ",", "0" To "9", ControlChars.Back
            Case Else : e.KeyChar = ChrW(0)
        End Select
    End Sub

    Private Sub TxtR17_TextChanged(sender As Object, e As EventArgs) Handles txtR17.TextChanged
        BerechnenNW2()
    End Sub

    Private Sub TxtR18_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtR18.KeyPress
        Select Case e.KeyChar
            Case ",", "0" To "9", ControlChars.Back
            Case Else : e.KeyChar = ChrW(0)
        End Select
    End Sub

    Private Sub TxtR18_TextChanged(sender As Object, e As EventArgs) Handles txtR18.TextChanged
        BerechnenNW2()
    End Sub

    Private Sub TxtR19_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtR19.KeyPress
        Select Case e.KeyChar
            Case ",", "0" To "9", ControlChars.Back
            Case Else : e.KeyChar = ChrW(0)
        End Select
    End Sub

    Private Sub TxtR19_TextChanged(sender As Object, e As EventArgs) Handles txtR19.TextChanged
        BerechnenNW2()
    End Sub
    Private Sub TxtR20_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtR20.KeyPress
        Select Case e.KeyChar
            Case ",", "0" To "9", ControlChars.Back
            Case Else : e.KeyChar = ChrW(0)
        End Select
    End Sub

    Private Sub TxtR20_TextChanged(sender As Object, e As EventArgs) Handles txtR20.TextChanged
        BerechnenNW2()
    End Sub

    Private Sub TxtR21_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtR21.KeyPress
        Select Case e.KeyChar
            Case ",", "0" To "9", ControlChars.Back
            Case Else : e.KeyChar = ChrW(0)
        End Select
    End Sub

    Private Sub TxtR21_TextChanged(sender As Object, e As EventArgs) Handles txtR21.TextChanged
        BerechnenNW2()
    End Sub

    ''' <summary>
    ''' Network: R17 parallel R18, in series with R16 and R19; that chain parallel with R20; then
    ''' R21 in series. Example: R16 = 10, R17 = R18 = 20, R19 = 10, R20 = 30, R21 = 5 gives a 10-ohm
    ''' pair, a 30-ohm chain, 15 in parallel with R20, and 20 in total. Zeros are not substituted
    ''' here: a 0 in R20 makes 1/dbR20 an infinite Double, so the parallel part becomes 0 and the
    ''' result equals R21.
    ''' </summary>
    Private Sub BerechnenNW2()

        On Error GoTo ErrorHandler

        Dim dbR16 As Double
        If Not (txtR16.Text = "") Then
            dbR16 = CDbl(txtR16.Text)
        Else
            dbR16 = 1.0E+250
        End If

        Dim dbR17 As Double
        If Not (txtR17.Text = "") Then
            dbR17 = CDbl(txtR17.Text)
        Else
            dbR17 = 1.0E+250
        End If

        Dim dbR18 As Double
        If Not (txtR18.Text = "") Then
            dbR18 = CDbl(txtR18.Text)
        Else
            dbR18 = 1.0E+250
        End If

        Dim dbR19 As Double
        If Not (txtR19.Text = "") Then
            dbR19 = CDbl(txtR19.Text)
        Else
            dbR19 = 1.0E+250
        End If

        Dim dbR20 As Double
        If Not (txtR20.Text = "") Then
            dbR20 = CDbl(txtR20.Text)
        Else
            dbR20 = 1.0E+250
        End If

        Dim dbR21 As Double
        If Not (txtR21.Text = "") Then
            dbR21 = CDbl(txtR21.Text)
        Else
            dbR21 = 1.0E+250
        End If

        'Berechnen
        Dim dbRgNW2 As Double = 1 / (1 / dbR20 + 1 / (dbR16 + 1 / (1 / dbR17 + 1 / dbR18) + dbR19)) + dbR21

        ' An empty R21 adds its 1.0E+250 placeholder straight to the result, so nothing is shown
        ' until R21 is filled.
        If dbRgNW2 > 1.0E+200 Then
            lblRgNW2.Text = ""
        Else
            lblRgNW2.Text = Format(dbRgNW2, "0.000")
        End If
        Exit Sub

        'Fehlerbehandlung
ErrorHandler:
        ' Reached when CDbl throws on text it cannot convert; only lblRgNW2 shows ERROR.
        lblRgNW2.Text = "ERROR"

    End Sub

    Private Sub BtEReihen_Click(sender As Object, e As EventArgs) Handles btEReihen.Click
        ' Shows the default instance of frmEReihen through My.Forms; Show is modeless, so this
        ' form stays usable while the other is open.
        My.Forms.frmEReihen.Show()
    End Sub

End Class
