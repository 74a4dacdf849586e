''' <summary>
''' Computes an employee's gross and net pay from hours worked and hourly pay, taxed at one of two
''' flat rates picked by radio buttons. Load and Clear put the form in the same starting state:
''' result labels empty and the single rate selected. Calculate checks that both inputs are numeric
''' and in range before computing. On bad input it shows a message box, empties all three text boxes
''' and returns focus to the name box.
''' </summary>
Public Class Form1

    Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub

    Private Sub BtnClear_Click(sender As Object, e As EventArgs) Handles BtnClear.Click
        ' Same reset as Form1_Load, but it also empties the three input boxes so the next employee
        ' starts from a blank form.
        LblNPay.Text = ""
        LblPay.Text = ""
        LblRate.Text = ""
        TxtPPHrs.Clear()
        TxtHrsWorked.Clear()
        TxtEmName.Clear()
        TxtEmName.Focus()
        RdbSingRate.Checked = True
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LblNPay.Text = ""
        LblPay.Text = ""
        LblRate.Text = ""
        RdbSingRate.Checked = True
        TxtEmName.Focus()
    End Sub

    Private Sub BtnCalculate_Click(sender As Object, e As EventArgs) Handles BtnCalculate.Click
        ' Rates are fractions, so 0.18 shows as 18% with the "p" format, and net pay keeps the
        ' other 82% of gross.
        Dim singRate As Decimal = 0.18
        Dim famRate As Decimal = 0.15

        Dim net, gross, overTime As Decimal
        Dim rateTax, pay As Decimal
        Dim hoursWorked As Integer

        Dim payPerHrS As String = TxtPPHrs.Text
        If IsNumeric(TxtHrsWorked.Text) And IsNumeric(payPerHrS) Then
            ' Hours are stored as an Integer, so a fractional entry is rounded to a whole number
            ' before the range check.
            hoursWorked = CDec(TxtHrsWorked.Text)
            pay = CDec(payPerHrS)
            ' All four bounds are inclusive, so exactly 5 or 60 hours and exactly 8 or 40 dollars
            ' are accepted.
            If hoursWorked >= 5 And hoursWorked <= 60 And pay >= 8 And pay <= 40 Then
                If RdbSingRate.Checked = True Then
                    rateTax = singRate
                    LblRate.Text = rateTax.ToString("p")
                End If
                If RbFamRate.Checked = True Then
                    rateTax = famRate
                    LblRate.Text = rateTax.ToString("p")
                End If

                ' Within the allowed 41 to 60 hours, Mod 40 equals the hours over 40. For example,
                ' 45 hours at 10 gives overtime of 5 × 15 = 75 and gross of 400 + 75 = 475, which
                ' is net 389.50 at 18%.
                If hoursWorked > 40 Then
                    overTime = (hoursWorked Mod 40) * (pay * 1.5)
                    gross = (40 * pay) + overTime
                Else
                    gross = hoursWorked * pay
                End If
                LblPay.Text = gross.ToString("c")
                net = gross - (rateTax * gross)
                LblNPay.Text = net.ToString("c")
            Else

                ' Hours are tested before pay, so when both are out of range only the hours
                ' message appears.
                If hoursWorked < 5 Or hoursWorked > 60 Then
                    MsgBox("you entered" & hoursWorked.ToString() & ", Hours must be between 5 to 60", , "input error")
                    TxtPPHrs.Text = ""
                    TxtHrsWorked.Text = ""
                    TxtEmName.Text = ""
                    TxtEmName.Focus()
                ElseIf pay < 8 Or pay > 40 Then
                    MsgBox("you entered" & pay.ToString() & ", Pay must be between 8 and 40 dollars an hr", , "input error")
                    TxtPPHrs.Text = ""
                    TxtHrsWorked.Text = ""
                    TxtEmName.Text = ""
                    TxtEmName.Focus()
                ElseIf TxtPPHrs.Text = "" Or TxtHrsWorked.Text = "" Or pay = "" Then
                    MsgBox("Please make a valid entry", , "input error")
                    TxtPPHrs.Text = ""
                    TxtHrsWorked.Text = ""
                    TxtEmName.Text = ""
                    TxtEmName.Focus()
                End If

            End If
        Else
            MsgBox("Please make a valid entry", , "input error")
            TxtPPHrs.Text = ""
            TxtHrsWorked.Text = ""
            TxtEmName.Text = ""
            TxtEmName.Focus()

        End If

    End Sub
End Class
