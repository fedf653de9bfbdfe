Imports System.Data.SQLite

Public Class DistSites

    ''' <summary>
    ''' Lists the distribution sites of table distsites2 as "id) name-hnum-street", as Done's
    ''' ChooseBox shows them.
    ''' </summary>
    Public Sub loaddistsites()
        Dim line As String
        ' The config menu is hidden while this screen is open; Back shows it again.
        Main.ConfigMenu.Visible = False
        ' Cleared before reading so each reload after Add or Remove shows the table as it now
        ' stands, without duplicates.
        SiteList.Items.Clear()
        Dim MyConnection As New SQLiteConnection(MyConnString)
        MyConnection.Open()
        sqlQRY = "SELECT id,name,hnum,street FROM distsites2 ORDER BY id;"
        cmd = New SQLiteCommand(sqlQRY, MyConnection)
        rdr = cmd.ExecuteReader
        While rdr.Read
            ' Convert.ToString turns a NULL name, hnum or street into "", so site 3 "Pantry" with
            ' no hnum on "Main St" reads "3) Pantry--Main St".
            line = rdr.GetValue(0) & ") " & Convert.ToString(rdr.GetValue(1)) & "-" & Convert.ToString(rdr.GetValue(2)) & "-" & Convert.ToString(rdr.GetValue(3))
            SiteList.Items.Add(line)
        End While
        MyConnection.Close()
    End Sub

    Private Sub AddBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddBtn.Click
        ' Only the name is required; house number and street may be empty and are stored as typed.
        If NameBox.Text = "" Then
            MsgBox("You must enter a Site Name")
            Exit Sub
        End If
        Dim MyConnection As New SQLiteConnection(MyConnString)
        MyConnection.Open()
        sqlQRY = "INSERT INTO distsites2 VALUES (NULL,@name,@hnum,@street);"
        cmd = New SQLiteCommand(sqlQRY, MyConnection)
        cmd.Parameters.AddWithValue("@name", NameBox.Text)
        cmd.Parameters.AddWithValue("@hnum", Hnum.Text)
        cmd.Parameters.AddWithValue("@street", StreetBox.Text)
        rows = cmd.ExecuteNonQuery()
        MyConnection.Close()
        ' The boxes are emptied and the list is reloaded, so the new site appears with its id from
        ' the table.
        NameBox.Text = ""
        Hnum.Text = ""
        StreetBox.Text = ""
        loaddistsites()
    End Sub

    Private Sub RemoveBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveBtn.Click
        If SiteList.SelectedIndex < 0 Then
            MsgBox("Choose a Site from the list first")
            Exit Sub
        End If
        Dim MyConnection As New SQLiteConnection(MyConnString)
        MyConnection.Open()
        ' Each line starts with the site's id.
        sqlQRY = "DELETE FROM distsites2 WHERE id=@id;"
        cmd = New SQLiteCommand(sqlQRY, MyConnection)
        ' SiteList.Text is the selected line; Val reads its leading digits and stops at ")", so
        ' "12) Pantry-5-Main" deletes id 12.
        cmd.Parameters.AddWithValue("@id", CInt(Val(SiteList.Text)))
        rows = cmd.ExecuteNonQuery()
        MyConnection.Close()
        loaddistsites()
    End Sub

    Private Sub BackAddr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackAddr.Click
        Me.Hide()
        Main.ConfigMenu.Visible = True
        Config.Show()
    End Sub
End Class
