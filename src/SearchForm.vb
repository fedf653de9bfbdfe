Imports System.Data.SQLite

''' <summary>
''' Finds clients by name (StartM > Search). Each client number found is one line; picking a
''' line loads that client's newest visit and opens Summary.
''' </summary>
Public Class SearchForm
    Dim MyConnection As New SQLiteConnection(MyConnString)
    ' The client number of each line of ResultList.
    Dim clients As New List(Of String)

    Private Sub Find_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Find.Click
        ResultList.Items.Clear()
        clients.Clear()
        MyConnection.Open()
        ' MAX(id) makes the other columns come from the client's newest row.
        sqlQRY = "SELECT client,name,housenum,addr,apt,city,MAX(id) FROM db WHERE name LIKE @name GROUP BY client ORDER BY name;"
        cmd = New SQLiteCommand(sqlQRY, MyConnection)
        cmd.Parameters.AddWithValue("@name", "%" & Trim(Name1.Text) & "%")
        rdr = cmd.ExecuteReader
        While rdr.Read
            clients.Add(rdr.GetValue(0).ToString)
            ResultList.Items.Add(rdr.GetValue(0) & ")  " & rdr.GetValue(1) & "  -  " & Trim(rdr.GetValue(2) & " " & rdr.GetValue(3) & " " & rdr.GetValue(4)) & ", " & rdr.GetValue(5))
        End While
        MyConnection.Close()
        Label3.Visible = clients.Count = 0
    End Sub

    Private Sub ResultList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResultList.SelectedIndexChanged
        If ResultList.SelectedIndex < 0 Then Exit Sub
        ifmtofind = clients(ResultList.SelectedIndex)
        ifmsearch()
        If ifmerr = "Y" Then
            MsgBox("That Client # is not in the database")
            ifmerr = Nothing
            Exit Sub
        End If
        Me.Hide()
        curq = 33
        findnext()
    End Sub

    Private Sub BackAddr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackAddr.Click
        Me.Hide()
        StartM.Show()
    End Sub

    ' Each search starts empty.
    Private Sub SearchForm_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Me.Visible Then Exit Sub
        Name1.Text = ""
        ResultList.Items.Clear()
        clients.Clear()
    End Sub
End Class
