''' <summary>
''' Collects three household answers (health insurance, disability and food stamps) and keeps them
''' in shared variables rather than on the form. The Yes and No buttons store 1 or 2 and show the
''' answer through yn, while the up and down buttons turn the disability and health insurance values
''' into a person count capped by hhldq. Language sets the captions and err1, so it must run before
''' Next can show a useful message. Next checks every question flagged in qlist, then sets curq to 9
''' and calls findnext, while Back sets curq to 7 and calls findprev.
''' </summary>
Public Class YNpg
    ''' <summary>
    ''' Stays empty until Language runs, and the validation message in AddrSub_Click shows this
    ''' text.
    ''' </summary>
    Dim err1 As String

    Private Sub BackAddr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackAddr.Click
        Me.Hide()
        curq = 7
        findprev()
    End Sub


    Private Sub DisYes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DisYes.Click
        ' 1 stands for Yes and 2 for No; the counter buttons below also write this same variable.
        disabled = 1
        DisBox.Text = yn(disabled)
    End Sub

    Private Sub DisNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DisNo.Click
        disabled = 2
        DisBox.Text = yn(disabled)
    End Sub

    Private Sub FSYes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FSYes.Click
        foodstamps = 1
        FSBox.Text = yn(foodstamps)
    End Sub

    Private Sub FSNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FSNo.Click
        foodstamps = 2
        FSBox.Text = yn(foodstamps)
    End Sub

    Private Sub HIYes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HIYes.Click
        healthins = 1
        HIbox.Text = yn(healthins)
    End Sub

    Private Sub HINo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HINo.Click
        healthins = 2
        HIbox.Text = yn(healthins)
    End Sub

    Private Sub AddrSub_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddrSub.Click
        ' And binds tighter than Or, so each pair means that the box is empty and its question is
        ' flagged. Food stamps compares all of qlist(9) with "Y", while the other two questions
        ' test only the first character.
        If HIbox.Text = "" And Mid(qlist(7), 1, 1) = "Y" Or FSBox.Text = "" And qlist(9) = "Y" Or DisBox.Text = "" And Mid(qlist(8), 1, 1) = "Y" Then
            MsgBox(err1)
        Else
            Me.Hide()
            curq = 9
            findnext()
        End If
    End Sub

    Private Sub YNpg_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' cf keeps the first answer for the other forms closing at the same time, so the exit
        ' question is asked only while cf is empty. A No is cleared once this close is over.
        If cf = "" Then
            cf = MsgBox("Are you sure you want to exit?", vbYesNo, "Exit?")
        End If
        If cf = vbNo Then
            e.Cancel = True
            BeginInvoke(New MethodInvoker(Sub() cf = ""))
        Else
            Application.Exit()
        End If
    End Sub

    Public Sub Language()
        If lang = "Eng" Then
            Health1.Text = "Do you have health insurance?"
            Dis1.Text = "Are you disabled?"
            Food1.Text = "Do you receive Food Stamps?"
            BackAddr.Text = "Back"
            AddrSub.Text = "Next"
            err1 = "Please answer all the questions on the page."
            Label1.Text = "Number of persons in your household with disabilities?"
            Label3.Text = "Number of persons in your household with health insurance?"
        Else
            AddrSub.Text = "La Próxima"
            BackAddr.Text = "Vuelva"
            Health1.Text = "¿Tiene usted el seguro medico?"
            Dis1.Text = "¿Esta discapacitado?"
            Food1.Text = "¿Recibe usted estampillas de comida?"
            err1 = "Conteste por favor todas las preguntas en la página."
            Label1.Text = "¿El número de personas descapacitadas en su casa?"
            Label3.Text = "¿El número de personas en su casa con seguro de enfermedad?"
        End If
        ' Only the Yes captions come from yn here, in either language.
        HIYes.Text = yn(1)
        DisYes.Text = yn(1)
        FSYes.Text = yn(1)
    End Sub

    Private Sub ButtonUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonUp.Click
        ' Counts are stored as count plus 2, which keeps 1 and 2 free for Yes and No. With hhldq =
        ' 3, the presses go 0→3→4→5, showing 1, 2 and 3, and further presses stay at 5.
        If disabled = 0 Then
            disabled = 3
        ElseIf disabled < hhldq + 2 Then
            disabled = disabled + 1
        End If
        If disabled > 1 Then
            DisBox.Text = disabled - 2
        Else
            DisBox.Text = disabled
        End If
    End Sub

    Private Sub ButtonDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDown.Click
        If disabled > 0 Then
            ' Stepping down from a count of 1 (stored as 3) jumps straight to 0 and skips the
            ' Yes/No values 2 and 1.
            If disabled = 3 Then
                disabled = 0
            Else
                disabled = disabled - 1
            End If
        End If

        If disabled > 1 Then
            DisBox.Text = disabled - 2
        Else
            DisBox.Text = disabled
        End If
    End Sub

    ''' <summary>
    ''' Uses the same count-plus-2 encoding as ButtonUp, but on healthins.
    ''' </summary>
    Private Sub UpBtnH_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpBtnH.Click
        If healthins = 0 Then
            healthins = 3
        ElseIf healthins < hhldq + 2 Then
            healthins = healthins + 1
        End If
        If healthins > 1 Then
            HIbox.Text = healthins - 2
        Else
            HIbox.Text = healthins
        End If
    End Sub

    Private Sub UpBtnD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpBtnD.Click
        ' Despite its name, this button lowers the health insurance count and mirrors ButtonDown.
        If healthins > 0 Then
            If healthins = 3 Then
                healthins = 0
            Else
                healthins = healthins - 1
            End If
        End If
        If healthins > 1 Then
            HIbox.Text = healthins - 2
        Else
            HIbox.Text = healthins
        End If
    End Sub


End Class
