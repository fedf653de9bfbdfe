Imports System.Data.SQLite
Public Class ClothingChoice

    Dim MyConnection As SQLiteConnection = New SQLiteConnection(MyConnString)
    Dim x As String
    Dim entrd As String

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click


        ' An empty text box compares equal to Nothing in VB, so either empty field stops the add
        ' before anything is listed or stored.
        If AddBox1.Text = Nothing Then
            MsgBox("You must enter a type of item in the Add Item Box")
            Exit Sub
        End If

        If AddCatBox.Text = Nothing Then
            MsgBox("You must enter a category of food for your Item")
            Exit Sub
        End If

        ' The item is added to both lists without a reload, unchecked, which matches the 'N'
        ' written for it in the insert below.
        CLBox.Items.Add(AddBox1.Text)
        DeleteBox.Items.Add(AddBox1.Text)

        ' Single quotes are doubled so the text stays inside its SQL literal; values go in column
        ' order: NULL, item, 'N', category.
        rows = sqry("INSERT INTO clothingchoice VALUES (NULL,'" & Replace(AddBox1.Text, "'", "''") & "','N','" & Replace(AddCatBox.Text, "'", "''") & "');")


    End Sub

    Private Sub DeleteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteButton.Click
        ' Both lists are emptied and CLload lists every row again; the delete list only after its
        ' text is read.
        CLBox.Items.Clear()
        entrd = "Y"

        ' Every row whose item equals the delete box text is removed, so duplicate names all go at
        ' once.
        rows = sqry("DELETE FROM clothingchoice WHERE item='" & Replace(DeleteBox.Text, "'", "''") & "';")
        DeleteBox.Items.Clear()

        CLload()


    End Sub

    Private Sub SaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        Dim i As Integer = 0 'counter variable
        ' Each list entry updates the rows with the same item text, writing Y when checked and N
        ' otherwise.
        For i = 0 To CLBox.Items.Count - 1

            Dim sel As String = "N"
            If CLBox.GetItemChecked(i) = True Then sel = "Y"
            rows = sqry("UPDATE clothingchoice SET sel='" & sel & "' WHERE item='" & Replace(CStr(CLBox.Items(i)), "'", "''") & "';")

        Next
        MsgBox("Choice Pantry Items Saved")
        ' Clearing the flag lets Back leave without the unsaved-changes prompt.
        entrd = ""
    End Sub

    Private Sub BackAddr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackAddr.Click
        Dim result As Integer = 0
        ' result stays 0 unless the prompt is shown, so with no pending change the next test
        ' passes on the empty flag alone.
        If entrd = "Y" Then result = MsgBox("Are you sure you want to exit without saving your changes?", MsgBoxStyle.YesNo, "Go Back?")
        If result = vbYes Or entrd = Nothing Then
            Me.Hide()
            Main.ConfigMenu.Visible = True
            Config.Show()
        End If
    End Sub

    Private Sub CLBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CLBox.SelectedIndexChanged
        entrd = "Y"
    End Sub

    Private Sub ClothingChoice_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' The prompt is shown only while cf is empty; an answer already stored is reused instead
        ' of asking again.
        If cf = "" Then cf = MsgBox("Are you sure you want to exit?", MsgBoxStyle.YesNo, "Exit?")
        ' A No is cleared once this close is over, so the next close asks again.
        If cf = vbNo Then
            e.Cancel = True
            BeginInvoke(New MethodInvoker(Sub() cf = ""))
        Else
            Application.Exit()
        End If
    End Sub

    Public Sub CLload()
        Dim i As Integer = 0
        Main.ConfigMenu.Visible = False
        CLBox.Items.Clear()
        DeleteBox.Items.Clear()
        MyConnection.Open()
        sqlQRY = "SELECT id,item,sel FROM clothingchoice WHERE 1;"
        cmd = New SQLiteCommand(sqlQRY, MyConnection)
        ' ExecuteScalar gives only the first row's id, so the same query runs again as a reader
        ' when that id is above zero.
        x = cmd.ExecuteScalar

        If x > 0 Then
            rdr = cmd.ExecuteReader
            While rdr.Read
                CLBox.Items.Add(rdr.GetValue(1))
                DeleteBox.Items.Add(rdr.GetValue(1))
                ' i equals the index of the entry just added, so the check lands on this row's
                ' item.
                If rdr.GetValue(2) = "Y" Then CLBox.SetItemChecked(i, True)
                i = i + 1 'increment the counter by one
            End While
        End If

        'close the connection
        MyConnection.Close()

    End Sub

End Class
