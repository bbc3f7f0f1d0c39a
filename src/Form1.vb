''' <summary>
''' Computes the simple-interest gold balance from the money and day fields and shows it in the
''' result label, rejecting empty or non-numeric input with an error box.
''' </summary>
Public Class Form1
    Private Sub b_calc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_calc.Click
        Dim result As Long = 0
        Dim invalidValues As Boolean = False
        Dim resultText As String = ""

        If t_days.Text = "" OrElse Not IsNumeric(t_days.Text) Then
            invalidValues = True
        End If
        If t_money.Text = "" OrElse Not IsNumeric(t_money.Text) Then
            invalidValues = True
        End If

        If invalidValues = True Then
            MessageBox.Show("Fehler: Geld oder Tage nicht angegeben!", "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' Balances above 35000 are reset to 35000, so the daily interest never exceeds 350.
        If ((CDbl(t_money.Text) / 100) > 350) Then
            t_money.Text = 35000
        End If

        ' One percent of the balance per day, without compounding: 1000 for 10 days gives
        ' 10*10+1000 = 1100.
        result = CLng((CDbl(t_money.Text) / 100) * CDbl(t_days.Text) + CDbl(t_money.Text))
        resultText = "In " + t_days.Text + " Tagen hast du " + vbNewLine
        resultText = resultText + CStr(result) + " Goldmünzen auf deinem Konto."
        l_result.Text = resultText
    End Sub
End Class
