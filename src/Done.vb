Imports System.Data.SQLite

''' <summary>
''' Step 36: the distribution site the client is sent to. ChooseBox lists distsites2 as
''' "id) name-hnum-street"; the chosen id is stored in the visit's refer.
''' </summary>
Public Class Done
    Dim MyConnection As New SQLiteConnection(MyConnString)
    Dim err1 As String

    Private Sub AddrSub_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddrSub.Click
        If ChooseBox.Text = "" Then
            MsgBox(err1)
            Exit Sub
        End If
        ' id is the row of the visit Summary.Submit has just written.
        MyConnection.Open()
        sqlQRY = "UPDATE db SET refer=@refer WHERE id=@id;"
        cmd = New SQLiteCommand(sqlQRY, MyConnection)
        cmd.Parameters.AddWithValue("@refer", Val(Split(ChooseBox.Text, ")")(0)))
        cmd.Parameters.AddWithValue("@id", id)
        rows = cmd.ExecuteNonQuery()
        MyConnection.Close()
        Me.Hide()
        findnext()
    End Sub

    ' The list is read again each time, so sites added or removed in DistSites show.
    Private Sub Done_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible Then Exit Sub
        Language()
        ChooseBox.Items.Clear()
        MyConnection.Open()
        sqlQRY = "SELECT id,name,hnum,street FROM distsites2 ORDER BY id;"
        cmd = New SQLiteCommand(sqlQRY, MyConnection)
        rdr = cmd.ExecuteReader
        While rdr.Read
            ChooseBox.Items.Add(rdr.GetValue(0) & ") " & rdr.GetValue(1) & "-" & rdr.GetValue(2) & "-" & rdr.GetValue(3))
        End While
        MyConnection.Close()
    End Sub

    Public Sub Language()
        If lang = "Eng" Then
            Q1.Text = "Choose the distribution site for this client:"
            AddrSub.Text = "Next"
            err1 = "Please choose a distribution site."
        Else
            Q1.Text = "Escoja el sitio de distribución para este cliente:"
            AddrSub.Text = "La Próxima"
            err1 = "Por favor escoja un sitio de distribución."
        End If
    End Sub
End Class
