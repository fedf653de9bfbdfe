Imports System.Data.SQLite

''' <summary>
''' Food pantry slip (step 35 when pantrycfg is "F"): the client's household and the configured
''' pantry items with the quantity for the household size. Print or Skip Printing keeps the items
''' for the visit and goes on.
''' </summary>
Public Class FoodScrn
    Dim a As String
    Dim skip As String
    Dim fd As String
    Dim itm(14), qty(14) As String
    Dim n As Integer

    Private Sub printtext(ByVal sender As System.Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)
        ev.Graphics.DrawString(a, New Font("Arial", 16, FontStyle.Regular), Brushes.Black, 10, 10)
        ev.HasMorePages = False
    End Sub

    Public Sub fsload()
        Dim MyConnection As New SQLiteConnection(MyConnString)
        Dim names() As String = {}
        Dim q(15) As String
        Dim i, col As Integer
        Namebox.Text = persname
        IFMbox.Text = ifmnum
        adults.Text = hhlda
        children.Text = hhldch
        infants.Text = hhldin
        ' Quantity column of the household size: 1 to 11, then 12 for 12 and more. A household
        ' size not asked counts as 1.
        col = hhldq
        If col < 1 Then col = 1
        If col > 12 Then col = 12
        MyConnection.Open()
        sqlQRY = "SELECT id,item FROM pantry WHERE id BETWEEN 1 AND 16;"
        cmd = New SQLiteCommand(sqlQRY, MyConnection)
        rdr = cmd.ExecuteReader()
        While rdr.Read()
            Dim sp() As String = Split(rdr.GetValue(1).ToString, "^")
            If rdr.GetValue(0) = 1 Then
                names = sp
            ElseIf col <= sp.Length Then
                q(rdr.GetValue(0) - 1) = sp(col - 1)
            End If
        End While
        MyConnection.Close()
        'Only items with a name are listed
        n = 0
        ItemsLB.Items.Clear()
        For i = 1 To 15
            If i <= names.Length AndAlso Trim(names(i - 1)) <> "" Then
                itm(n) = names(i - 1)
                qty(n) = "" & q(i)
                ItemsLB.Items.Add(qty(n) & " " & itm(n))
                n = n + 1
            End If
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        skip = Nothing
        chk()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        skip = "Yes"
        chk()
    End Sub

    Public Sub chk()
        Dim PrintDocument1 As System.Drawing.Printing.PrintDocument = New System.Drawing.Printing.PrintDocument
        Dim i As Integer
        AddHandler PrintDocument1.PrintPage, AddressOf printtext
        fd = Nothing
        a = vbCrLf & vbCrLf & "Name: " & Namebox.Text & vbCrLf & "Adults: " & adults.Text & "    Children: " & children.Text & "    Inf: " & infants.Text & vbCrLf & "# " & IFMbox.Text & vbCrLf & vbCrLf
        ' An item with no quantity (or 0) for this household size is left off the slip and the record.
        For i = 0 To n - 1
            If Val(qty(i)) > 0 Then
                a = a & qty(i) & " " & itm(i) & vbCrLf
                fd = fd & qty(i) & " " & itm(i) & "|"
            End If
        Next
        a = a & vbCrLf & vbCrLf & vbCrLf & "-------------------------"
        If skip <> "Yes" Then
            PrintDocument1.Print()
        End If
        ' A dup of "Yes" suppresses one save and is then cleared, as on Clothing.
        If dup <> "Yes" Then
            saveentry()
        Else : dup = Nothing
        End If
        Me.Hide()
        findnext()
    End Sub

    Private Sub saveentry()
        ' "qty item|" per item; Module1 stores outlist in the visit's items at the end of the client.
        outlist = outlist & fd
    End Sub
End Class
