Imports System.Data.SQLite

''' <summary>
''' Second Harvest Report: for the chosen month, the households served (clients with a visit),
''' the individuals (household size of each household's latest visit of the month) by age group,
''' and the homeless households, under the agency profile.
''' </summary>
Public Class ReportsSH
    Dim MyConnection As New SQLiteConnection(MyConnString)

    Public Sub reportsld()
        Main.ConfigMenu.Visible = False
        MonthPick.Value = Today
        RepBox.Clear()
    End Sub

    Private Sub RunBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RunBtn.Click
        Dim lines As New List(Of String)
        Dim child, adult, senior As Integer
        ' Visit dates are yyyymmdd numbers, so the month runs from yyyymm01 to yyyymm31.
        Dim mo As Integer = CInt(Format(MonthPick.Value, "yyyyMM"))
        MyConnection.Open()
        sqlQRY = "SELECT name,addr,city,state,zip FROM profile WHERE id=1;"
        cmd = New SQLiteCommand(sqlQRY, MyConnection)
        rdr = cmd.ExecuteReader
        If rdr.Read() Then
            lines.Add(rdr.GetValue(0).ToString)
            lines.Add(rdr.GetValue(1).ToString)
            lines.Add(rdr.GetValue(2).ToString & ", " & rdr.GetValue(3).ToString & " " & rdr.GetValue(4).ToString)
            lines.Add("")
        End If
        lines.Add("Second Harvest Report for " & Format(MonthPick.Value, "MMMM yyyy"))
        ' Each household's latest visit of the month: SQLite takes the bare id from the row of MAX(date).
        Dim latest As String = "id IN (SELECT id FROM (SELECT id,MAX(date) FROM db WHERE date>=@d1 AND date<=@d2 GROUP BY client))"
        sqlQRY = "SELECT COUNT(DISTINCT client),IFNULL(SUM(CASE WHEN " & latest & " THEN CAST(hhsize AS INTEGER) END),0),COUNT(DISTINCT CASE WHEN homeless='1' THEN client END) FROM db WHERE date>=@d1 AND date<=@d2;"
        cmd = New SQLiteCommand(sqlQRY, MyConnection)
        cmd.Parameters.AddWithValue("@d1", mo * 100 + 1)
        cmd.Parameters.AddWithValue("@d2", mo * 100 + 31)
        rdr = cmd.ExecuteReader
        rdr.Read()
        lines.Add("Households: " & rdr.GetValue(0))
        lines.Add("Individuals: " & rdr.GetValue(1))
        Dim homel As String = "Homeless Households: " & rdr.GetValue(2)
        ' The age column holds each member's age button text joined by "^"; its first number
        ' is the lowest age of the group.
        sqlQRY = "SELECT age FROM db WHERE " & latest & ";"
        cmd = New SQLiteCommand(sqlQRY, MyConnection)
        cmd.Parameters.AddWithValue("@d1", mo * 100 + 1)
        cmd.Parameters.AddWithValue("@d2", mo * 100 + 31)
        rdr = cmd.ExecuteReader
        While rdr.Read
            For Each a As String In Split(rdr.GetValue(0).ToString, "^")
                If Trim(a) = "" Then Continue For
                If Val(a) < 18 Then
                    child += 1
                ElseIf Val(a) < 60 Then
                    adult += 1
                Else
                    senior += 1
                End If
            Next
        End While
        MyConnection.Close()
        lines.Add("   Children (under 18): " & child)
        lines.Add("   Adults (18-59): " & adult)
        lines.Add("   Seniors (60 and over): " & senior)
        lines.Add(homel)
        RepBox.Lines = lines.ToArray()
    End Sub

    Private Sub BackAddr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackAddr.Click
        Me.Hide()
        Main.ConfigMenu.Visible = True
        Config.Show()
    End Sub
End Class
