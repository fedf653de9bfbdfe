Imports System.IO
Imports System.Data.SQLite

''' <summary>
''' New County DB: replaces the street list (table addr) with a county's address file, a file
''' of SQL lines each ending in ";" such as INSERT INTO addr (street,city,zip,census) VALUES
''' (...); and then takes the new zip range.
''' </summary>
Public Class CountyDB
    Dim MyConnection As New SQLiteConnection(MyConnString)

    Public Sub cdbld()
        Main.ConfigMenu.Visible = False
        FileBox.Text = ""
        Info.Text = ""
    End Sub

    Private Sub Browse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Browse.Click
        Dim dlg As New OpenFileDialog
        dlg.Filter = "SQL files (*.sql)|*.sql|All files (*.*)|*.*"
        If dlg.ShowDialog() = DialogResult.OK Then FileBox.Text = dlg.FileName
    End Sub

    Private Sub LoadBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadBtn.Click
        If FileBox.Text = "" Or Not My.Computer.FileSystem.FileExists(FileBox.Text) Then
            MsgBox("Please choose the county address file")
            Exit Sub
        End If
        ' Config's import reads dbtable.sql from the current directory, so the file is copied
        ' under that name into a folder of its own which is the current directory meanwhile.
        Dim cwd As String = CurDir()
        Dim tmp As String = Path.Combine(Path.GetTempPath(), "DISCo-county")
        Directory.CreateDirectory(tmp)
        File.Copy(FileBox.Text, Path.Combine(tmp, "dbtable.sql"), True)
        Try
            rows = sqry("DELETE FROM addr;")
            ChDir(tmp)
            Config.ImpAddr_Click(Nothing, Nothing)
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ChDir(cwd)
            File.Delete(Path.Combine(tmp, "dbtable.sql"))
        End Try
        ' The new lowest and highest zip, as Config takes them at start.
        MyConnection.Open()
        sqlQRY = "SELECT IFNULL(MIN(zip),''),IFNULL(MAX(zip),''),COUNT(*) FROM addr;"
        cmd = New SQLiteCommand(sqlQRY, MyConnection)
        rdr = cmd.ExecuteReader
        rdr.Read()
        zipmin = rdr.GetValue(0).ToString
        zipmax = rdr.GetValue(1).ToString
        Info.Text = rdr.GetValue(2) & " streets, zip codes " & zipmin & " to " & zipmax
        MyConnection.Close()
    End Sub

    Private Sub BackAddr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackAddr.Click
        Me.Hide()
        Main.ConfigMenu.Visible = True
        Config.Show()
    End Sub
End Class
