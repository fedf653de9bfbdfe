Imports System.Drawing.Printing

Public Class ServicesPrint
    'global variables
    Dim cb As String
    Dim lb As String
    Dim a As String
    Dim skip As String
    Dim fd As String

    Private Sub printtext(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)
        'this will notfy printdocument to print the text
        Using f As New Font("Arial", 16, FontStyle.Regular)
            ev.Graphics.DrawString(a, f, Brushes.Black, 10, 10)
        End Using
        ' Everything prints on one page without wrapping, so nine services plus the header must
        ' fit.
        ev.HasMorePages = False
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        skip = Nothing
        chk()
    End Sub
    Sub chk()
        Dim printDocument1 As New System.Drawing.Printing.PrintDocument
        AddHandler printDocument1.PrintPage, AddressOf printtext
        'formatting for hhld, includes boxes spacing etc
        Dim i As Integer
        'create list of items in fd
        fd = Nothing
        a = vbCrLf & vbCrLf & "Name: " & Namebox.Text & vbCrLf & "Adults: " & Hhlda1.Text & "    Children: " & Hhldin1.Text & vbCrLf & "Client # " & IFMbox.Text & vbCrLf
        ' A homeless client's slip replaces the whole header, so name, adult and child counts and
        ' client number are left off.
        If homeless = 1 Then a = "Homeless" & vbCrLf
        a = a & vbCrLf
        'create and add items that have been selected to a
        For i = 1 To numsvcs
            ' Controls looks up by name without regard to case, so "cb" finds CB1 to CB9; only
            ' rows 1 to numsvcs are read, and those controls must exist.
            cb = "cb" & i
            lb = "DD" & i
            a = a & Me.Controls(cb).Text & " " & Me.Controls(lb).Text & vbCrLf
            ' Saved as "units service|" per row with a trailing bar, for example "2 Bread|1
            ' Milk|".
            fd = fd & Me.Controls(cb).Text & " " & Me.Controls(lb).Text & "|"
        Next i
        'inserts line
        a = a & vbCrLf & vbCrLf & vbCrLf & "-------------------------"
        'start print
        If skip <> "Yes" Then
            printDocument1.Print()
        End If
        printDocument1.Dispose()
        ' When dup is "Yes" the save is skipped for this client only, and dup is cleared for the
        ' next one.
        If dup <> "Yes" Then
            ' Quotes are doubled so a service holding an apostrophe stays inside the SQL string
            ' literal.
            rows = sqry("UPDATE db SET items='" & Replace(fd, "'", "''") & "' WHERE id='" & id & "';")
        Else
            dup = Nothing
        End If
        curq = 0
        findnext()
        Hide()
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        skip = "Yes"
        chk()
    End Sub
    Private Sub ServicesPrint_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        'close msgbox and kill program
        If cf = "" Then cf = MsgBox("Are you sure you want to exit?", MsgBoxStyle.YesNo, "Exit?")
        'if msgbox id no, closing canceled; cf is cleared once this close is over, so the next asks
        If cf = vbNo Then
            e.Cancel = True
            BeginInvoke(New MethodInvoker(Sub() cf = ""))
        Else
            'closes program if confirmed yes
            Application.Exit()
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        'this will show the next control in the queue
        'adds services until 9 is reached
        If numsvcs < 9 Then numsvcs += 1
        cb = "cb" & numsvcs
        lb = "DD" & numsvcs
        Me.Controls(cb).Visible = True
        Me.Controls(lb).Visible = True
    End Sub
    Private Sub DD1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DD1.SelectedIndexChanged
        'makes value entered in ddmenu change matching text box value
        Dim i As Integer
        ' sdef must list default units in the same order as the dropdown items, since the selected
        ' index picks the entry.
        i = DD1.SelectedIndex
        CB1.Text = sdef(i)
    End Sub
    Private Sub DD2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DD2.SelectedIndexChanged
        Dim i As Integer
        i = DD2.SelectedIndex
        CB2.Text = sdef(i)
    End Sub
    Private Sub DD3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DD3.SelectedIndexChanged
        Dim i As Integer
        i = DD3.SelectedIndex
        CB3.Text = sdef(i)
    End Sub
    Private Sub DD4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DD4.SelectedIndexChanged
        Dim i As Integer
        i = DD4.SelectedIndex
        CB4.Text = sdef(i)
    End Sub
    Private Sub DD5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DD5.SelectedIndexChanged
        Dim i As Integer
        i = DD5.SelectedIndex
        CB5.Text = sdef(i)
    End Sub
    Private Sub DD6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DD6.SelectedIndexChanged
        Dim i As Integer
        i = DD6.SelectedIndex
        CB6.Text = sdef(i)
    End Sub
    Private Sub DD7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DD7.SelectedIndexChanged
        Dim i As Integer
        i = DD7.SelectedIndex
        CB7.Text = sdef(i)
    End Sub
    Private Sub DD8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DD8.SelectedIndexChanged
        Dim i As Integer
        i = DD8.SelectedIndex
        CB8.Text = sdef(i)
    End Sub
    Private Sub DD9_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DD9.SelectedIndexChanged
        Dim i As Integer
        i = DD9.SelectedIndex
        CB9.Text = sdef(i)
    End Sub
End Class
