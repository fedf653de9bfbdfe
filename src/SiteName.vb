Imports System.Data.SQLite

Public Class SiteName

    Dim entd As String = ""
    Dim newsite As Boolean

    Private Sub SiteName_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' SiteNameShow fills the boxes with the chosen site before showing the screen, so the
        ' edit flag starts clear. With no site chosen yet, Save adds one.
        If Visible Then
            entd = ""
            newsite = (Config.Site1.Text = "")
        End If
    End Sub

    Private Sub Boxes_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Site2.TextChanged, Title2.TextChanged, SpTitle2.TextChanged
        entd = "Y"
    End Sub

    'Clears the boxes; Save then adds a new site instead of renaming the chosen one
    Private Sub NewBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewBtn.Click
        newsite = True
        Site2.Text = ""
        Title2.Text = ""
        SpTitle2.Text = ""
    End Sub

    Private Sub SaveBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveBtn.Click
        Dim data() As String
        Dim i As Integer
        If Site2.Text = "" Then
            MsgBox("You must enter a Site Name")
            Exit Sub
        End If
        Dim MyConnection As New SQLiteConnection(MyConnString)
        MyConnection.Open()
        ' Config finds a site by its name, so no two sites may share one.
        sqlQRY = "SELECT COUNT(*) FROM configs WHERE name=@name AND id<>@id;"
        cmd = New SQLiteCommand(sqlQRY, MyConnection)
        cmd.Parameters.AddWithValue("@name", Site2.Text)
        cmd.Parameters.AddWithValue("@id", If(newsite, 0, currsite))
        If cmd.ExecuteScalar > 0 Then
            MyConnection.Close()
            MsgBox("There is already a Data Collection Site named " & Site2.Text)
            Exit Sub
        End If

        If newsite Then
            ' A new site collects no questions and has no pantry type and no distribution sites.
            ' Fields 0 to 50 are all written, as Questions.saveconfig writes them, so Config can
            ' read fields 37 and 40.
            ReDim data(51)
            For i = 4 To 21
                data(i) = "N"
            Next
            data(35) = "N"
            data(37) = "N"
            data(38) = "Y"
            data(40) = "N"
            sqlQRY = "INSERT INTO configs VALUES (NULL,'',@name,'','');"
            cmd = New SQLiteCommand(sqlQRY, MyConnection)
            cmd.Parameters.AddWithValue("@name", Site2.Text)
            rows = cmd.ExecuteNonQuery()
            currsite = New SQLiteCommand("SELECT last_insert_rowid();", MyConnection).ExecuteScalar
        Else
            sqlQRY = "SELECT data FROM configs WHERE id=@id;"
            cmd = New SQLiteCommand(sqlQRY, MyConnection)
            cmd.Parameters.AddWithValue("@id", currsite)
            data = Split(cmd.ExecuteScalar, "|")
        End If
        ' Field 0 is the site name, 1 the id, 2 the title and 3 the Spanish title.
        data(0) = Site2.Text
        data(1) = currsite
        data(2) = Title2.Text
        data(3) = SpTitle2.Text
        sqlQRY = "UPDATE configs SET data=@data,name=@name WHERE id=@id;"
        cmd = New SQLiteCommand(sqlQRY, MyConnection)
        cmd.Parameters.AddWithValue("@data", Join(data, "|"))
        cmd.Parameters.AddWithValue("@name", Site2.Text)
        cmd.Parameters.AddWithValue("@id", currsite)
        rows = cmd.ExecuteNonQuery()

        ' The site becomes this computer's chosen site, which ConfigLoad selects.
        sqlQRY = "UPDATE serials SET currsite=@currsite WHERE serial=@serial;"
        cmd = New SQLiteCommand(sqlQRY, MyConnection)
        cmd.Parameters.AddWithValue("@currsite", currsite)
        cmd.Parameters.AddWithValue("@serial", serial)
        rows = cmd.ExecuteNonQuery()
        MyConnection.Close()

        MsgBox("Changes Saved")
        entd = ""
        Me.Hide()
        Config.ConfigLoad()
        Main.ConfigMenu.Visible = True
        Config.Show()
    End Sub

    Private Sub BackAddr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackAddr.Click
        Dim exitbit As Integer = 0
        If entd <> "" Then exitbit = MsgBox("Are you sure you want to exit without saving your changes?", MsgBoxStyle.YesNo, "Go Back?")
        If exitbit = vbYes Or entd = "" Then
            Me.Hide()
            Main.ConfigMenu.Visible = True
            Config.Show()
        End If
    End Sub
End Class
