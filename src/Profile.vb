Imports System.Data.SQLite
Imports System.IO

Public Class Profile

    Dim entd As String = ""

    ''' <summary>
    ''' Fills the boxes with the agency profile (row 1 of table profile) and the database folder.
    ''' With no database (nodb = "Y") only the folder is shown.
    ''' </summary>
    Public Sub Prload()
        Dim i As Integer
        Dim boxes() As TextBox = {NameBox, AddrBox, CityBox, StateBox, ZipBox, PhoneBox, ContactBox}
        Main.ConfigMenu.Visible = False
        For i = 0 To 6
            boxes(i).Text = ""
        Next
        DirBox.Text = dbdir
        If nodb <> "Y" Then
            Dim MyConnection As New SQLiteConnection(MyConnString)
            MyConnection.Open()
            sqlQRY = "SELECT name,addr,city,state,zip,phone,contact FROM profile WHERE id=1;"
            cmd = New SQLiteCommand(sqlQRY, MyConnection)
            rdr = cmd.ExecuteReader
            If rdr.Read Then
                For i = 0 To 6
                    boxes(i).Text = Convert.ToString(rdr.GetValue(i))
                Next
            End If
            MyConnection.Close()
        End If
        entd = ""
    End Sub

    Private Sub Boxes_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NameBox.TextChanged, AddrBox.TextChanged, CityBox.TextChanged, StateBox.TextChanged, ZipBox.TextChanged, PhoneBox.TextChanged, ContactBox.TextChanged, DirBox.TextChanged
        entd = "Y"
    End Sub

    Private Sub SaveBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveBtn.Click
        If nodb <> "Y" Then
            Dim MyConnection As New SQLiteConnection(MyConnString)
            MyConnection.Open()
            sqlQRY = "INSERT OR REPLACE INTO profile VALUES (1,@name,@addr,@city,@state,@zip,@phone,@contact);"
            cmd = New SQLiteCommand(sqlQRY, MyConnection)
            cmd.Parameters.AddWithValue("@name", NameBox.Text)
            cmd.Parameters.AddWithValue("@addr", AddrBox.Text)
            cmd.Parameters.AddWithValue("@city", CityBox.Text)
            cmd.Parameters.AddWithValue("@state", StateBox.Text)
            cmd.Parameters.AddWithValue("@zip", ZipBox.Text)
            cmd.Parameters.AddWithValue("@phone", PhoneBox.Text)
            cmd.Parameters.AddWithValue("@contact", ContactBox.Text)
            rows = cmd.ExecuteNonQuery()
            MyConnection.Close()
        End If
        ' Main_Load reads the database folder from the first line of dirfi at the next start; with
        ' no folder given the database in DISCo's own folder is used.
        If DirBox.Text <> "" Then
            If Not Directory.Exists(dir) Then Directory.CreateDirectory(dir)
            Dim SW As New StreamWriter(dirfi)
            SW.WriteLine(DirBox.Text)
            SW.Close()
        ElseIf File.Exists(dirfi) Then
            File.Delete(dirfi)
        End If
        If DirBox.Text <> dbdir Then
            MsgBox("Changes Saved.  The new database folder is used the next time DISCo starts.")
        Else
            MsgBox("Changes Saved")
        End If
        entd = ""
        goback()
    End Sub

    Private Sub BackAddr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackAddr.Click
        Dim exitbit As Integer = 0
        If entd <> "" Then exitbit = MsgBox("Are you sure you want to exit without saving your changes?", MsgBoxStyle.YesNo, "Go Back?")
        If exitbit = vbYes Or entd = "" Then goback()
    End Sub

    'Back to Config; the Configure menu stays hidden when there is no database
    Private Sub goback()
        Me.Hide()
        If nodb <> "Y" Then Main.ConfigMenu.Visible = True
        Config.Show()
    End Sub
End Class
