Imports System.Data.SQLite

''' <summary>
''' Edits the services table, where each row is a service name with its default units. loadserv
''' reads the rows in id order into SvcList, the units list, the shared sdef array and
''' ServicesPrint's nine DD lists, all at matching indexes. Add, Change and Remove change SvcList
''' and units together at one index and set entd. Nothing reaches the table until Save, which runs
''' saveserv and then loadserv so that sdef and the DD lists match what was stored. Back leaves at
''' once when nothing was edited, and otherwise only after Yes to its question.
''' </summary>
Public Class Services

    ''' <summary>
    ''' Empty when the screen matches the table; Add, Change and Remove set it to "Y" and Save
    ''' clears it, so Back asks only after an edit.
    ''' </summary>
    Dim entd As String = ""
    Dim units As New List(Of String) 'default units of the services in SvcList, same order

    Private Sub Services_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' Opened from the Configure menu: the list shows what is saved.
        If Visible Then
            Main.ConfigMenu.Visible = False
            ' Reloading on every show drops edits that Back left unsaved, since they lived only in
            ' SvcList and units.
            loadserv()
            entd = ""
        End If
    End Sub

    ''' <summary>
    ''' Reads the services table into this screen's list, the default units into sdef and the
    ''' service names into ServicesPrint's DD1..DD9, all in the same order, so that the index
    ''' chosen in a DD list picks its units in sdef.
    ''' </summary>
    Public Sub loadserv()
        Dim i, k As Integer
        Dim dd As ComboBox
        SvcList.Items.Clear()
        units.Clear()
        ' The DD lists are emptied first so that each load lists every service once.
        For k = 1 To 9
            dd = ServicesPrint.Controls("DD" & k)
            dd.Items.Clear()
        Next
        Dim MyConnection As New SQLiteConnection(MyConnString)
        MyConnection.Open()
        sqlQRY = "SELECT service,units FROM services ORDER BY id;"
        cmd = New SQLiteCommand(sqlQRY, MyConnection)
        rdr = cmd.ExecuteReader
        i = 0
        While rdr.Read
            ' Row i goes to index i of sdef, SvcList, units and every DD list, so a service picked
            ' at index 1 in DD1 finds its units in sdef(1).
            sdef(i) = Convert.ToString(rdr.GetValue(1))
            SvcList.Items.Add(Convert.ToString(rdr.GetValue(0)))
            units.Add(sdef(i))
            For k = 1 To 9
                dd = ServicesPrint.Controls("DD" & k)
                dd.Items.Add(Convert.ToString(rdr.GetValue(0)))
            Next
            i = i + 1
        End While
        MyConnection.Close()
    End Sub

    'Writes this screen's list back to the services table
    Public Sub saveserv()
        Dim i As Integer
        Dim MyConnection As New SQLiteConnection(MyConnString)
        MyConnection.Open()
        Dim trans As SQLiteTransaction = MyConnection.BeginTransaction()
        ' The table is replaced whole inside one transaction: all rows are deleted, then the list
        ' is inserted again in its current order.
        cmd = New SQLiteCommand("DELETE FROM services;", MyConnection)
        rows = cmd.ExecuteNonQuery()
        For i = 0 To SvcList.Items.Count - 1
            sqlQRY = "INSERT INTO services VALUES (NULL,@service,@units);"
            cmd = New SQLiteCommand(sqlQRY, MyConnection)
            cmd.Parameters.AddWithValue("@service", SvcList.Items(i).ToString)
            cmd.Parameters.AddWithValue("@units", units(i))
            rows = cmd.ExecuteNonQuery()
        Next
        trans.Commit()
        MyConnection.Close()
    End Sub

    Private Sub SvcList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SvcList.SelectedIndexChanged
        If SvcList.SelectedIndex < 0 Then Exit Sub
        SvcBox.Text = SvcList.Text
        UnitsBox.Text = units(SvcList.SelectedIndex)
    End Sub

    Private Sub AddBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddBtn.Click
        If SvcBox.Text = "" Then
            MsgBox("You must enter a Service")
            Exit Sub
        End If
        ' Only the name is required; the units may be empty, and a name already in the list is
        ' added again.
        SvcList.Items.Add(SvcBox.Text)
        units.Add(UnitsBox.Text)
        SvcBox.Text = ""
        UnitsBox.Text = ""
        entd = "Y"
    End Sub

    'Replaces the service chosen in the list with the boxes' name and units
    Private Sub ChangeBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeBtn.Click
        Dim i As Integer = SvcList.SelectedIndex
        If i < 0 Then
            MsgBox("Choose a Service from the list first")
            Exit Sub
        End If
        If SvcBox.Text = "" Then
            MsgBox("You must enter a Service")
            Exit Sub
        End If
        units(i) = UnitsBox.Text
        SvcList.Items(i) = SvcBox.Text
        entd = "Y"
    End Sub

    Private Sub RemoveBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveBtn.Click
        Dim i As Integer = SvcList.SelectedIndex
        If i < 0 Then
            MsgBox("Choose a Service from the list first")
            Exit Sub
        End If
        ' Both lists lose the same index, so each remaining name keeps its own units.
        units.RemoveAt(i)
        SvcList.Items.RemoveAt(i)
        SvcBox.Text = ""
        UnitsBox.Text = ""
        entd = "Y"
    End Sub

    Private Sub SaveBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveBtn.Click
        ' The reload makes ServicesPrint follow the new table: after Bread is changed from 2 to 4
        ' units, picking Bread in DD1 shows 4.
        saveserv()
        loadserv()
        MsgBox("Changes Saved")
        entd = ""
        Me.Hide()
        Main.ConfigMenu.Visible = True
        Config.Show()
    End Sub

    Private Sub BackAddr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackAddr.Click
        Dim exitbit As Integer = 0
        ' exitbit stays 0 when nothing was edited, so the entd test lets Back through without
        ' asking.
        If entd <> "" Then exitbit = MsgBox("Are you sure you want to exit without saving your changes?", MsgBoxStyle.YesNo, "Go Back?")
        If exitbit = vbYes Or entd = "" Then
            Me.Hide()
            Main.ConfigMenu.Visible = True
            Config.Show()
        End If
    End Sub
End Class
