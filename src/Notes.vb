Imports System.Data.SQLite

''' <summary>
''' The note kept for client ifmnum in table notes, opened from Summary.
''' </summary>
Public Class Notes
    ''' <summary>
    ''' Built from MyConnString as it stands when the form is created, then opened and closed again
    ''' by each load and save.
    ''' </summary>
    Dim MyConnection As New SQLiteConnection(MyConnString)

    Public Sub notesload()
        Label1.Text = "Notes for Client # " & ifmnum
        MyConnection.Open()
        sqlQRY = "SELECT notes FROM notes WHERE ifmnum=@ifmnum;"
        cmd = New SQLiteCommand(sqlQRY, MyConnection)
        cmd.Parameters.AddWithValue("@ifmnum", ifmnum)
        ' With no note row, ExecuteScalar returns nothing, and "" & turns that into an empty box.
        NoteBox.Text = "" & cmd.ExecuteScalar()
        MyConnection.Close()
    End Sub

    ' One note per client: the row is updated when it exists, else added.
    Private Sub Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save.Click
        MyConnection.Open()
        sqlQRY = "UPDATE notes SET notes=@notes WHERE ifmnum=@ifmnum;"
        cmd = New SQLiteCommand(sqlQRY, MyConnection)
        cmd.Parameters.AddWithValue("@notes", NoteBox.Text)
        cmd.Parameters.AddWithValue("@ifmnum", ifmnum)
        ' A count of 0 means this client has no note row yet.
        rows = cmd.ExecuteNonQuery()
        If rows = 0 Then
            ' Values are given by position: NULL first, then the client number and the text.
            sqlQRY = "INSERT INTO notes VALUES (NULL,@ifmnum,@notes);"
            cmd = New SQLiteCommand(sqlQRY, MyConnection)
            cmd.Parameters.AddWithValue("@ifmnum", ifmnum)
            cmd.Parameters.AddWithValue("@notes", NoteBox.Text)
            rows = cmd.ExecuteNonQuery()
        End If
        MyConnection.Close()
        Me.Hide()
    End Sub

    Private Sub Close1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Close1.Click
        ' Hides the form without saving; the box keeps its text until notesload runs again.
        Me.Hide()
    End Sub
End Class
