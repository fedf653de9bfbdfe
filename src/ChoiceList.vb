Imports System.Data.SQLite

Public Class ChoiceList
    'Initialize Database and Entries
    Private MyConnection As New SQLiteConnection(MyConnString)

    Dim x As String
    Dim entrd As String 'Needed for convenience exit

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'New Item Button - Checks Entries, add to Choice List
        If AddBox1.Text = Nothing Then
            MsgBox("You must enter a type of item in the Add Item Box")

        ElseIf AddCatBox.Text = Nothing Then
            MsgBox("You must enter a category of food for your Item")
        Else
            CLBox.Items.Add(AddBox1.Text)
            DeleteBox.Items.Add(AddBox1.Text)
            ' Single quotes are doubled so the text stays one SQL literal. The id is NULL so
            ' SQLite assigns it, and new items start unmarked as 'N'.
            rows = sqry("INSERT INTO choice VALUES (NULL,'" & Replace(AddBox1.Text, "'", "''") & "','N','" & Replace(AddCatBox.Text, "'", "''") & "');")
        End If
    End Sub
    Private Sub DeleteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteButton.Click
        'Delete item from choicelist array and database record 
        ' Both lists are emptied and CLload lists every row again.
        CLBox.Items.Clear()

        entrd = "Y"
        ' Removes every row whose item matches the chosen name.
        rows = sqry("DELETE FROM choice WHERE item='" & Replace(DeleteBox.Text, "'", "''") & "';")
        DeleteBox.Items.Clear()

        ' Marks are reloaded from the database, so unsaved marks are dropped.
        CLload() 'reload control
    End Sub

    Private Sub SaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        'Save All Record field Selections (Y/N)
        Dim i As Integer = 0
        Dim t As String
        For i = 0 To CLBox.Items.Count - 1
            t = "N"
            If CLBox.GetItemChecked(i) = True Then t = "Y"
            ' Rows are matched by item name, so items sharing a name all take the mark of the last
            ' one in the list.
            rows = sqry("UPDATE choice SET sel='" & t & "' WHERE item='" & Replace(CLBox.Items(i).ToString(), "'", "''") & "';")
        Next
        MsgBox("Choice Pantry Items Saved")

        entrd = "" 'Nullify Entries Flag
    End Sub
    Private Sub BackAddr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackAddr.Click
        'Button - Go back to Config Screen
        Dim del As Integer = 0
        If entrd = "Y" Then del = MsgBox("Are you sure you want to exit without saving your changes?", vbYesNo, "Go Back?")

        ' After a save entrd is "", which equals Nothing here, so the screen closes without
        ' asking.
        If del = vbYes Or entrd = Nothing Then
            Me.Hide()
            DISCo.Main.ConfigMenu.Visible = True
            DISCo.Config.Show()
        End If
    End Sub

    Private Sub CLBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CLBox.SelectedIndexChanged
        ' Any selection change counts as an edit, not only a checkbox toggle.
        entrd = "Y" 'Set Entries Flag
    End Sub

    Private Sub ChoiceList_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'Handle User attempt to Close Control (supress windows quit)
        If cf = "" Then cf = MsgBox("Are you sure you want to exit?", vbYesNo, "Exit?")
        ' cf keeps the answer for the other forms closing at the same time. A No is
        ' cleared once this close is over, so the next close asks again.
        If cf = vbNo Then
            e.Cancel = True
            BeginInvoke(New MethodInvoker(Sub() cf = ""))
        Else
            Application.Exit()
        End If
    End Sub
    Sub CLload()
        'Load Choice_list record selection fields (Y/N)
        Dim i As Integer = 0

        DISCo.Main.ConfigMenu.Visible = False
        CLBox.Items.Clear()
        DeleteBox.Items.Clear()
        MyConnection.Open()

        sqlQRY = "SELECT id,item,sel FROM choice WHERE 1;"
        cmd = New SQLiteCommand(sqlQRY, MyConnection)
        ' ExecuteScalar gives the first row's id, and the list loads only when that id is above
        ' zero.
        x = cmd.ExecuteScalar
        If x > 0 Then
            rdr = cmd.ExecuteReader()

            Do While rdr.Read()
                CLBox.Items.Add(rdr.GetValue(1))
                DeleteBox.Items.Add(rdr.GetValue(1))

                'Check Option Selection Fields
                If rdr.GetValue(2) = "Y" Then CLBox.SetItemChecked(i, True)

                ' i must equal the index of the item just added, which holds only while CLBox
                ' starts empty.
                i = i + 1
            Loop
            rdr.Close()

        End If
        MyConnection.Close()

        MyConnection.Open()
        'Load Hardcoded choice pantry into Box category selection control on this screen
        sqlQRY = "SELECT id,item FROM pantry WHERE id=1;"
        cmd = New SQLiteCommand(sqlQRY, MyConnection)
        x = cmd.ExecuteScalar
        If x > 0 Then
            rdr = cmd.ExecuteReader()
            rdr.Read()
            AddCatBox.Items.Clear()
            Dim sp() As String = Split(rdr.GetValue(1), "^")
            rdr.Close()
            ' The pantry item must split into at least 15 parts on "^". Empty parts are skipped.
            For i = 0 To 14
                If sp(i) <> Nothing Then AddCatBox.Items.Add(sp(i))
            Next
        End If
        MyConnection.Close()
    End Sub
End Class
