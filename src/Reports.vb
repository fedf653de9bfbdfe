Imports System.Data.SQLite

''' <summary>
''' Full Report: for the visits whose date lies in the chosen range, the number of visits,
''' clients and persons, and how often each answer of every question was given.
''' </summary>
Public Class Reports
    Dim MyConnection As New SQLiteConnection(MyConnString)
    Dim d1, d2 As Integer
    Dim yesno() As String = {"", "Yes", "No"}

    Public Sub reportsld()
        Main.ConfigMenu.Visible = False
        FromDate.Value = DateSerial(Year(Now), Month(Now), 1)
        ToDate.Value = Today
        RepBox.Clear()
    End Sub

    Private Sub RunBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RunBtn.Click
        Dim lines As New List(Of String)
        ' Visit dates are stored as yyyymmdd numbers; both ends of the range count.
        d1 = CInt(Format(FromDate.Value, "yyyyMMdd"))
        d2 = CInt(Format(ToDate.Value, "yyyyMMdd"))
        lines.Add("Report for " & Format(FromDate.Value, "MM/dd/yyyy") & " to " & Format(ToDate.Value, "MM/dd/yyyy"))
        MyConnection.Open()
        sqlQRY = "SELECT COUNT(*),COUNT(DISTINCT client),IFNULL(SUM(CAST(hhsize AS INTEGER)),0) FROM db WHERE date>=@d1 AND date<=@d2;"
        cmd = New SQLiteCommand(sqlQRY, MyConnection)
        cmd.Parameters.AddWithValue("@d1", d1)
        cmd.Parameters.AddWithValue("@d2", d2)
        rdr = cmd.ExecuteReader
        rdr.Read()
        lines.Add("Visits: " & rdr.GetValue(0))
        lines.Add("Clients: " & rdr.GetValue(1))
        lines.Add("Persons: " & rdr.GetValue(2))
        MyConnection.Close()
        part(lines, "Homeless", "homeless", yesno)
        part(lines, "Health Insurance", "healthins", yesno)
        part(lines, "Disabled", "disabled", yesno)
        part(lines, "Food Stamps", "foodstamps", yesno)
        part(lines, "WIC", "wic", yesno)
        part(lines, "Female Headed Household", "fhh", yesno)
        ' hisp and ethnicity hold one code per member joined by "^"; the first member's counts.
        part(lines, "Hispanic", "substr(hisp,1,instr(hisp||'^','^')-1)", yesno)
        part(lines, "Race", "substr(ethnicity,1,instr(ethnicity||'^','^')-1)", eths)
        part(lines, "Education", "education", educe)
        part(lines, "Family Type", "famty", famtye)
        part(lines, "Income Type", "incsrc", incsrce)
        part(lines, "Housing", "housing", hsge)
        part(lines, "Income Level", "income", {""})
        part(lines, "ESG Subpopulation", "esgsubpop", {""})
        RepBox.Lines = lines.ToArray()
    End Sub

    ''' <summary>
    ''' Adds one question: every label with the count of its code (1, 2, ...), then the other
    ''' answers given as they are (text answers; a count of members is stored plus two).
    ''' Unanswered (empty or 0) is left out.
    ''' </summary>
    Private Sub part(ByVal lines As List(Of String), ByVal title As String, ByVal col As String, ByVal labels() As String)
        Dim n As New Dictionary(Of String, Integer)
        Dim i As Integer
        MyConnection.Open()
        sqlQRY = "SELECT " & col & ",COUNT(*) FROM db WHERE date>=@d1 AND date<=@d2 GROUP BY 1 ORDER BY 1;"
        cmd = New SQLiteCommand(sqlQRY, MyConnection)
        cmd.Parameters.AddWithValue("@d1", d1)
        cmd.Parameters.AddWithValue("@d2", d2)
        rdr = cmd.ExecuteReader
        While rdr.Read
            n(rdr.GetValue(0).ToString) = rdr.GetValue(1)
        End While
        MyConnection.Close()
        lines.Add("")
        lines.Add(title & ":")
        For i = 1 To UBound(labels)
            lines.Add("   " & labels(i) & ": " & If(n.ContainsKey(CStr(i)), n(CStr(i)), 0))
            n.Remove(CStr(i))
        Next
        For Each k As String In n.Keys
            If k = "" Or k = "0" Then Continue For
            If labels Is yesno And Val(k) > 2 Then
                lines.Add("   " & (Val(k) - 2) & " members: " & n(k))
            Else
                lines.Add("   " & k & ": " & n(k))
            End If
        Next
    End Sub

    Private Sub BackAddr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackAddr.Click
        Me.Hide()
        Main.ConfigMenu.Visible = True
        Config.Show()
    End Sub
End Class
