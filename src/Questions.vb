' Edits one site's question settings. The settings live in a pipe-delimited "data" string in the
' configs table. qload finds the row by site name, splits the string, and sets the two checked
' lists, the three pick checkboxes, the radio buttons and the shared qlist, pantry and siteson
' values. saveconfig rebuilds the string from the same controls and values, then inserts or
' updates it. It also writes the client number and records currsite for the serial. entd records
' unsaved list edits so that leaving by the back button can ask first.
Imports System.Data.SQLite

Public Class Questions

    ''' <summary>
    ''' Set to "Y" by clicks on either list. SaveBtn resets it to Nothing, which VB compares as
    ''' equal to "".
    ''' </summary>
    Dim entd As String = ""
    Dim MyConnection As SQLiteConnection = New SQLiteConnection(MyConnString)

    Private Sub List1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles List1.Click
        entd = "Y"
    End Sub

    Private Sub List2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles List2.Click
        entd = "Y"
    End Sub

    'save config
    Private Sub saveconfig()

        ' Only slots 4 to 50 are written to the string. Slots left unset are Nothing and add an
        ' empty field.
        Dim array(50) As String
        Dim cfline As String
        Dim x, y, z As Integer

        'LIST1
        For x = 0 To List1.Items.Count - 1

            ' List1 item x goes to slot x+4 and List2 item x goes to slot x+13. For example, item
            ' 0 fills slots 4 and 13.
            array(x + 4) = "N"
            array(x + 13) = "N"
            If List1.GetItemChecked(x) Then array(x + 4) = "Y"
            If List2.GetItemChecked(x) Then array(x + 13) = "Y"

        Next

        'PICK 10,11,13
        If CB10.Checked And array(10) = "Y" Then
            ' "YY" marks the pick option, and qload reads it back from the second character. The
            ' mark is set only when that slot's list item is checked.
            array(10) = "YY"
        End If

        If CB11.Checked And array(11) = "Y" Then
            array(11) = "YY"
        End If

        If CB13.Checked And array(13) = "Y" Then
            array(13) = "YY"
        End If

        'Pantry
        If pantry = "" Or pantry = "N" Then
            ' Slot 35 is "Y" when pantry holds any letter codes.
            array(35) = "N"
        Else
            array(35) = "Y"
        End If

        array(37) = pantry 'fields desired from above
        array(38) = numson
        array(40) = siteson 'Are there sites

        '====================SAVE CHANGED QUESTIONS==================
        cfline = Config.Site1.Text & "|" & currsite & "|" & currtitle & "|" & sptitle & "|"
        For z = 4 To 50
            cfline = cfline & array(z) & "|"
        Next z

        ' qlist(1..30) takes slots 4 to 33.
        For y = 1 To 30
            qlist(y) = array(y + 3)
        Next

        'to db
        MyConnection.Open()
        ' rows holds the number of rows with this id. Zero chooses INSERT below; otherwise UPDATE.
        sqlQRY = "SELECT COUNT(*) FROM configs WHERE id=@id;"
        cmd = New SQLiteCommand(sqlQRY, MyConnection)
        cmd.Parameters.AddWithValue("@id", currsite)
        rows = cmd.ExecuteScalar

        ' Only a positive numeric value is written. This UPDATE has no WHERE, so it sets every row
        ' of clientnum.
        If Val(Cnum.Text) > 0 Then
            sqlQRY = "UPDATE clientnum SET clientnum=@clientnum;"
            cmd = New SQLiteCommand(sqlQRY, MyConnection)
            cmd.Parameters.AddWithValue("@clientnum", CStr(Val(Cnum.Text)))
            cmd.ExecuteNonQuery()
        End If

        If rows = 0 Then
            ' Stores the site name and string; the last two columns are left empty.
            sqlQRY = "INSERT INTO configs VALUES (NULL,@data,@name,'','');"
            cmd = New SQLiteCommand(sqlQRY, MyConnection)
            cmd.Parameters.AddWithValue("@data", cfline)
            cmd.Parameters.AddWithValue("@name", Config.Site1.Text)
            rows = cmd.ExecuteNonQuery()
        Else
            sqlQRY = "UPDATE configs SET data=@data WHERE id=@id;"
            cmd = New SQLiteCommand(sqlQRY, MyConnection)
            cmd.Parameters.AddWithValue("@data", cfline)
            cmd.Parameters.AddWithValue("@id", currsite)
            rows = cmd.ExecuteNonQuery()
        End If

        'update DB
        sqlQRY = "UPDATE serials SET currsite=@currsite WHERE serial=@serial;"
        cmd = New SQLiteCommand(sqlQRY, MyConnection)
        cmd.Parameters.AddWithValue("@currsite", currsite)
        cmd.Parameters.AddWithValue("@serial", CStr(serial))
        rows = cmd.ExecuteNonQuery()
        MyConnection.Close()

        MsgBox("Changes Saved")

    End Sub

    'save config and exit
    Private Sub SaveBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveBtn.Click
        ' Saves, clears the unsaved flag, then reloads and shows the Config form.
        saveconfig()
        entd = Nothing
        Me.Hide()
        Config.ConfigLoad()
        Main.ConfigMenu.Visible = True
        Config.Show()
    End Sub
    Public Sub qload()
        Dim myitems() As String
        Dim found As Integer
        Dim x, y As Integer
        Main.ConfigMenu.Visible = False
        MyConnection.Open()
        sqlQRY = "SELECT id,data FROM configs WHERE name=@name;"
        cmd = New SQLiteCommand(sqlQRY, MyConnection)
        cmd.Parameters.AddWithValue("@name", Config.Site1.Text)
        ' ExecuteScalar returns the id from the first matching row. No row gives 0 and skips
        ' loading. The same command then runs as a reader to fetch the data column.
        found = cmd.ExecuteScalar

        If found > 0 Then 'record found...
            rdr = cmd.ExecuteReader()
            rdr.Read()

            myitems = Split(rdr.GetString(1), "|")
            rdr.Close()

            ' The lists and pick boxes are restored only when the string has more than 40 fields.
            If myitems.Count > 40 Then
                ' Only qlist(1..19) is restored here, from fields 4 to 22.
                For x = 1 To 19
                    qlist(x) = myitems(x + 3)
                Next

                For y = 0 To List1.Items.Count - 1
                    ' Only the first character is checked, so "YY" also counts as checked.
                    If Mid(myitems(y + 4), 1, 1) = "Y" Then
                        List1.SetItemChecked(y, True)
                    Else
                        List1.SetItemChecked(y, False)
                    End If

                    If Mid(myitems(y + 13), 1, 1) = "Y" Then
                        List2.SetItemChecked(y, True)
                    Else
                        List2.SetItemChecked(y, False)
                    End If

                Next

                ' The second character is "Y" only for a "YY" slot.
                CB10.Checked = (Mid(myitems(10), 2, 1) = "Y")
                CB11.Checked = (Mid(myitems(11), 2, 1) = "Y")
                CB13.Checked = (Mid(myitems(13), 2, 1) = "Y")
            End If

            RB1.Checked = False
            RB2.Checked = False
            RB3.Checked = False
            RB4.Checked = False

            ' A code such as "FS" checks RB2 and RB4, and "N" checks RB1. Setting these buttons
            ' fires their handlers, which recompute pantry from the buttons.
            pantry = myitems(37)

            If myitems(37) = "N" Then RB1.Checked = True
            If InStr(myitems(37), "F") > 0 Then RB2.Checked = True
            If InStr(myitems(37), "C") > 0 Then RB3.Checked = True
            If InStr(myitems(37), "S") > 0 Then RB4.Checked = True

            If myitems(40) = "Y" Then
                RB7.Checked = True
                RB8.Checked = False
                siteson = "Y"
            Else
                siteson = "N"
                RB7.Checked = False
                RB8.Checked = True
            End If

            ' qlist(35) is "Y" when any pantry letters are stored, and qlist(36) follows the sites
            ' flag.
            If myitems(37) <> "N" And myitems(37) <> vbNullString Then
                qlist(35) = "Y"
            Else
                qlist(35) = "N"
            End If

            If myitems(40) = "Y" Then
                qlist(36) = "Y"
            Else
                qlist(36) = "N"
            End If
        End If
        MyConnection.Close()

        'NOW LOAD THE CLIENTNUM TOO...
        MyConnection.Open()
        ' Reads row id '1'. Any failure, including no row for Read to return, is caught and its
        ' message shown.
        sqlQRY = "SELECT clientnum FROM clientnum WHERE id='1';"
        cmd = New SQLiteCommand(sqlQRY, MyConnection)
        Try
            rdr = cmd.ExecuteReader()
            rdr.Read()
            Cnum.Text = rdr.GetValue(0)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        MyConnection.Close()

    End Sub

    Private Sub BackAddr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackAddr.Click
        ' The MsgBox result is compared with vbYes. With no list edits, the form closes without
        ' asking.
        Dim exitbit As Integer = 0
        If entd <> "" Then exitbit = MsgBox("Are you sure you want to exit without saving your changes?", MsgBoxStyle.YesNo, "Go Back?")

        If exitbit = vbYes Or entd = "" Then
            Me.Hide()
            Main.ConfigMenu.Visible = True
            Config.Show()
        End If
    End Sub

    ''' <summary>
    ''' RB1 means no pantry, so it clears the letter buttons and sets the "N" code.
    ''' </summary>
    Private Sub RB1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB1.CheckedChanged

        If RB1.Checked Then 'if it was clicked then continue..
            RB2.Checked = False
            RB3.Checked = False
            RB4.Checked = False
            pantry = "N"
            qlist(35) = "N"
        End If

    End Sub

    ''' <summary>
    ''' Selecting a letter button drops the "N" choice. Any change rebuilds the code.
    ''' </summary>
    Private Sub RB2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB2.CheckedChanged

        If RB2.Checked Then
            RB1.Checked = False
        End If
        pantrycalc()

    End Sub

    Private Sub RB3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB3.CheckedChanged
        If RB3.Checked Then
            RB1.Checked = False
        End If
        pantrycalc()
    End Sub

    Private Sub RB4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB4.CheckedChanged
        If RB4.Checked Then
            RB1.Checked = False
        End If
        pantrycalc()
    End Sub

    ''' <summary>
    ''' RB7 and RB8 form a yes/no pair. Unchecking RB7 checks RB8 and sets siteson to "N".
    ''' </summary>
    Private Sub RB7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB7.CheckedChanged
        If RB7.Checked Then
            RB8.Checked = False
            siteson = "Y"
        Else
            siteson = "N"
            RB8.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Builds letters in F, C, S order, so RB2 and RB4 give "FS". With no letter checked, pantry
    ''' stays Nothing and qlist(35) is left unchanged.
    ''' </summary>
    Private Sub pantrycalc()
        pantry = Nothing

        If RB2.Checked Then
            pantry = pantry & "F"
            qlist(35) = "Y"
        End If
        If RB3.Checked Then
            pantry = pantry & "C"
            qlist(35) = "Y"
        End If
        If RB4.Checked Then
            pantry = pantry & "S"
            qlist(35) = "Y"
        End If

    End Sub

End Class
