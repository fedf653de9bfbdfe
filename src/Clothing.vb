''' <summary>
''' Builds a short intake slip from the name, household counts and five quantity/label pairs, and
''' prints it unless the second button was used. chk drives the whole flow and reads the skip flag
''' set by the buttons. It fills the printed text a (read later by printtext) and a pipe-delimited
''' record fd, then appends fd to outlist unless dup is "Yes". It then zeroes the quantities, hides
''' the form and calls findnext.
''' </summary>
Public Class Clothing
    Dim a As String
    Dim skip As String
    Dim fd As String
    Private Sub printtext(ByVal sender As System.Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)
        Using f As New Font("Arial", 16, FontStyle.Regular)
            ev.Graphics.DrawString(a, f, Brushes.Black, 10, 10)
        End Using
        ' The slip is always a single page.
        ev.HasMorePages = False
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        skip = Nothing
        chk()
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' "Yes" skips printing only; the entry is still saved.
        skip = "Yes"
        chk()
    End Sub
    Public Sub chk()
        Dim PrintDocument1 As System.Drawing.Printing.PrintDocument = New System.Drawing.Printing.PrintDocument
        AddHandler PrintDocument1.PrintPage, AddressOf printtext
        ' Clearing fd keeps each saved entry to this call's items only.
        fd = Nothing
        a = vbCrLf & vbCrLf & "Name: " & Namebox.Text & vbCrLf & "Adults: " & Hhlda1.Text & "    Inf: " & Hhldin1.Text & vbCrLf & "# " & IFMbox.Text & vbCrLf & vbCrLf
        'print and save choices
        If AMQ.Text > 0 Then : a = a & AMQ1.Text & " " & AMQ.Text & vbCrLf : fd = fd & AMQ1.Text & " " & AMQ.Text & "|" : End If
        ' Only positive quantities are listed. For example, BQ of 2 with BQ1 reading "Boys" adds
        ' the line "Boys 2" to a and "Boys 2|" to fd.
        If AFQ.Text > 0 Then : a = a & AFQ1.Text & " " & AFQ.Text & vbCrLf : fd = fd & AFQ1.Text & " " & AFQ.Text & "|" : End If
        If BQ.Text > 0 Then : a = a & BQ1.Text & " " & BQ.Text & vbCrLf : fd = fd & BQ1.Text & " " & BQ.Text & "|" : End If
        If GQ.Text > 0 Then : a = a & GQ1.Text & " " & GQ.Text & vbCrLf : fd = fd & GQ1.Text & " " & GQ.Text & "|" : End If
        If INFQ.Text > 0 Then : a = a & InfQ1.Text & " " & INFQ.Text & vbCrLf : fd = fd & InfQ1.Text & " " & INFQ.Text & "|" : End If
        a = a & vbCrLf & vbCrLf & vbCrLf & "-------------------------"
        If skip <> "Yes" Then
            PrintDocument1.Print()
        End If
        PrintDocument1.Dispose()
        ' A dup of "Yes" skips saving once, then is cleared.
        If dup <> "Yes" Then
            saveentry()
        Else : dup = Nothing
        End If
        AMQ.Text = 0 : AFQ.Text = 0 : BQ.Text = 0 : GQ.Text = 0 : INFQ.Text = 0
        Me.Hide()
        findnext()
    End Sub
    Private Sub saveentry()
        ' fd already ends in "|", so outlist grows like "|X 1|Y 2|".
        outlist = outlist & "|" & fd
    End Sub

    Private Sub Clothing_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        'a message appears when user click on close button
        If cf = "" Then
            ' Keeping the answer in cf stops a second prompt when Application.Exit closes forms
            ' again.
            cf = MsgBox("Are you sure you want to exit?", MsgBoxStyle.YesNo, "Exit?")
        End If
        If cf = vbNo Then
            e.Cancel = True
            ' BeginInvoke clears cf after this event returns, so the next close asks again.
            BeginInvoke(New MethodInvoker(Sub() cf = ""))
        Else
            Application.Exit()
        End If
    End Sub
End Class
