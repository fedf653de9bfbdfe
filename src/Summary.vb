' Shows a client's answers for review, lets the user jump back to edit any one of them, and saves
' the visit as one row of the SQLite table db. The answers come from shared variables filled by
' earlier pages. showload fills the history panel: the client's earlier pantry, clothing and
' service visits, visits to the same address, and the day's and month's totals. It also opens
' Notes when a notes row exists. Submit inserts the row, reads back its id and hands control to
' findnext, while curq with findnext or findprev drives moves to other pages.
Imports System.Data
Imports System.Data.SQLite

Public Class Summary
    ''' <summary>
    ''' One connection per form, opened and closed around each group of queries rather than held
    ''' open.
    ''' </summary>
    Dim MyConnection As New SQLiteConnection(MyConnString)
    ''' <summary>
    ''' Date of the newest row at the client's address, set only when that address check runs.
    ''' </summary>
    Dim last As String
    ''' <summary>
    ''' Set to "Y" when ifm1 is edited and cleared at the end of showload, so Submit only checks the
    ''' client number after a manual change.
    ''' </summary>
    Dim txch As String

    Public Sub Language()
        ' Any lang value other than "Eng" gives the Spanish captions, and CreateNotes reads the
        ' same in both.
        If lang = "Eng" Then
            Home1.Text = "Homeless"
            Hhn1.Text = "# in Household"
            HI1.Text = "Health Insurance"
            WIC1.Text = "WIC"
            FS1.Text = "Food Stamps"
            Hisp1.Text = "Hispanic"
            Dis1.Text = "Disabled"
            Race1.Text = "Race:"
            Submit1.Text = "Submit"
            BackAddr.Text = "Back"
            Educ1.Text = "Education:"
            Fam1.Text = "Family:"
            IncT1.Text = "Inc. Type:"
            IncL1.Text = "Inc. Level:"
            Hsg1.Text = "Housing:"
            ST1.Text = "Please verify your information, then click ""Submit""."
            ST2.Text = "I certify the information herein is true and correct. I understand that this information determines my eligibility for this program’s benefits and a fraudulent misstatement may result in denial of my participation in this program."
            Label3.Text = "To correct any answers, double click the question, it will take you directly to the page you want to edit."
            NS1.Text = "Clients"
            Label2.Text = "Today"
            Label7.Text = "Month"
            CreateNotes.Text = "Create Notes"
        Else
            BackAddr.Text = "Vuelva"
            Home1.Text = "Hogar"
            Hhn1.Text = "# en la Casa:"
            HI1.Text = "Seguro Medico"
            WIC1.Text = "WIC"
            FS1.Text = "Est. de Comida"
            Dis1.Text = "Discapacitado"
            Hisp1.Text = "Hispano"
            Race1.Text = "Raza:"
            Submit1.Text = "Somete"
            Educ1.Text = "Educación:"
            Fam1.Text = "Familia:"
            IncT1.Text = "Tipo de Ing:"
            IncL1.Text = "Nivel de Ing:"
            Hsg1.Text = "Tipo En Casa:"
            ST1.Text = "Verifique por favor su información entonces clic se ""Somete""."
            ST2.Text = "Certifico que esta información es verdad y correcto."
            Label3.Text = "Para corregir cualquier respuesta, el doble clic la pregunta, le tomará directamente a la página que quiere redactar."
            NS1.Text = "Clientes"
            Label2.Text = "Hoy"
            Label7.Text = "Mes"
            CreateNotes.Text = "Create Notes"
        End If
    End Sub
    Private Sub Summary_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' cf is asked only when empty. A No cancels the close; it is
        ' cleared once this close is over, so the next close asks again.
        If cf = "" Then cf = MsgBox("Are you sure you want to exit?", MsgBoxStyle.YesNo, "Exit?")
        If cf = vbNo Then
            e.Cancel = True
            BeginInvoke(New MethodInvoker(Sub() cf = ""))
        Else
            ' On Yes, cf keeps its answer, so any later run of this handler during shutdown skips
            ' the prompt.
            Application.Exit()
        End If
    End Sub
    Private Sub BackAddr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackAddr.Click
        Me.Hide()
        findprev()

    End Sub
    Private Sub Submit1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Submit1.Click
        Dim agel As String = ""
        Dim sexl As String = ""
        Dim hispl As String
        Dim ethnl As String
        Dim incl As String

        hispl = ""
        ethnl = ""
        Dim user As String = Nothing
        Dim i As Integer
        Dim tmp() As String
        Dim answer As Integer
        Dim hrs() As String

        If txch = "Y" Then
            MyConnection.Open()
            sqlQRY = "SELECT id FROM db WHERE client=@client;"
            cmd = New SQLiteCommand(sqlQRY, MyConnection)
            cmd.Parameters.AddWithValue("@client", ifm1.Text)
            id = cmd.ExecuteScalar()
            MyConnection.Close()
            ' A found id means the typed number already has a row; answering No sets user, which
            ' skips the save and leaves this form showing.
            If id > 0 Then
                answer = MsgBox("Warning, this Client # already exists within the database. Change anyway?" & vbCrLf & "Click Yes to accept, or No to go back and change the Client #", MsgBoxStyle.YesNo)
                If answer = vbNo Then user = "Y"
            End If
            ' ifmnum takes the typed number whether or not the save then goes ahead.
            ifmnum = ifm1.Text
        End If
        If user = Nothing Then
            lastifm = ifmnum
            ' The time string may have an AM/PM part after a space, as in "1:05:09 PM". A 24-hour
            ' time such as "13:05:09" has none, so the added space gives an empty one.
            tmp = Split(TimeValue(Now) & " ", " ")
            hrs = Split(tmp(0), ":")
            ' Converts to a 24-hour clock. For example, "1:05:09 PM" gives 1 + 12 = 13 and
            ' "13:05:09", and "12:30:00 AM" gives "00:30:00".
            If tmp(1) = "PM" And Val(hrs(0)) < 12 Then hrs(0) = Val(hrs(0)) + 12
            If tmp(1) = "AM" And Val(hrs(0)) = 12 Then hrs(0) = "00"
            ' Pads one-digit hours, so "9:05:09 AM" becomes "09:05:09" and stored times compare as
            ' text.
            If Len(hrs(0)) = 1 Then hrs(0) = "0" & hrs(0)
            tm = hrs(0) & ":" & hrs(1) & ":" & hrs(2)
            ' Builds per-person lists with a trailing "^". For example, ages 34 and 8 give
            ' "34^8^". When hhldq is 0, the client's own answers still make one entry.
            For i = 0 To Math.Max(hhldq, 1) - 1
                agel = agel & age(i) & "^"
                sexl = sexl & sex(i) & "^"
                hispl = hispl & hispsp(i) & "^"
                ethnl = ethnl & ethnsp(i) & "^"
            Next

            incl = Inclvl.IncLvBox.Text
            ' The order here fixes the column each value lands in, since the INSERT lists values
            ' by position: index i binds to @pi.
            Dim vals() As Object = {dt, tm, ifmnum, currsite, serial, homeless, persname, housenum, streetname, aptnm, cityname, zipc, census, hhldq, agel, sexl, healthins, disabled, foodstamps, hispl, ethnl, educvar, famtypevar, inctypevar, incl, housingtype, wic, esg1ans, fhh, vq1, vq2, pantrycfg}
            MyConnection.Open()
            ' NULL fills the first column, and the quoted blanks fill columns between @p30 and
            ' @p31 and after @p31; adding or moving a column in db means changing both this list
            ' and vals.
            sqlQRY = "INSERT INTO db VALUES (NULL,@p0,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,@p11,@p12,@p13,@p14,@p15,@p16,@p17,@p18,@p19,@p20,@p21,@p22,@p23,@p24,@p25,@p26,@p27,@p28,@p29,@p30,'','','','','','','',@p31,'','');"
            cmd = New SQLiteCommand(sqlQRY, MyConnection)
            For i = 0 To vals.Length - 1
                ' Unset values are stored as empty strings, and every other value is stored as its
                ' text form.
                cmd.Parameters.AddWithValue("@p" & i, If(vals(i) Is Nothing, "", CStr(vals(i))))
            Next
            rows = cmd.ExecuteNonQuery()
            ' The new row is found again by date, time and client; time has whole-second
            ' resolution.
            sqlQRY = "SELECT id FROM db WHERE date=@date AND  time=@time AND  client=@client;"
            cmd = New SQLiteCommand(sqlQRY, MyConnection)
            cmd.Parameters.AddWithValue("@date", dt)
            cmd.Parameters.AddWithValue("@time", tm)
            cmd.Parameters.AddWithValue("@client", ifmnum)
            id = cmd.ExecuteScalar()
            MyConnection.Close()
            Me.Hide()
            findnext()
        End If
    End Sub
    Sub showload()
        Dim dy, mo, cl, sv As Integer
        Dim p, n, m As Integer
        Prev1.Text = ""

        MyConnection.Open()
        ' Type letters match the labels shown later: F is pantry, C clothing and S services.
        sqlQRY = "SELECT count(*) FROM db WHERE client=@client AND type='F';"
        cmd = New SQLiteCommand(sqlQRY, MyConnection)
        cmd.Parameters.AddWithValue("@client", ifmnum)
        p = cmd.ExecuteScalar()

        sqlQRY = "SELECT count(*) FROM db WHERE client=@client AND type='C';"
        cmd = New SQLiteCommand(sqlQRY, MyConnection)
        cmd.Parameters.AddWithValue("@client", ifmnum)
        cl = cmd.ExecuteScalar()

        sqlQRY = "SELECT count(*) FROM db WHERE client=@client AND type='S';"
        cmd = New SQLiteCommand(sqlQRY, MyConnection)
        cmd.Parameters.AddWithValue("@client", ifmnum)
        sv = cmd.ExecuteScalar()

        ' Only las is cleared here; lasc, lass and last may keep older values, but each is printed
        ' only when its count is above zero, which means it was just read.
        las = Nothing
        If p > 0 Then
            ' Sorting newest first means the single Read takes the latest visit; items is
            ' overwritten by each of these reads, so it ends with the last type that had rows.
            sqlQRY = "SELECT date,items FROM db WHERE client=@client  AND type='F' ORDER BY date DESC,time DESC;"
            cmd = New SQLiteCommand(sqlQRY, MyConnection)
            cmd.Parameters.AddWithValue("@client", ifmnum)
            rdr = cmd.ExecuteReader
            rdr.Read()
            las = rdr.GetValue(0)
            items = rdr.GetValue(1)
            rdr.Close()
        End If
        MyConnection.Close()
        MyConnection.Open()
        If cl > 0 Then
            sqlQRY = "SELECT date,items FROM db WHERE client=@client  AND type='C' ORDER BY date DESC,time DESC;"
            cmd = New SQLiteCommand(sqlQRY, MyConnection)
            cmd.Parameters.AddWithValue("@client", ifmnum)
            rdr = cmd.ExecuteReader
            rdr.Read()
            lasc = rdr.GetValue(0)
            items = rdr.GetValue(1)
            rdr.Close()
        End If
        MyConnection.Close()

        MyConnection.Open()
        If sv > 0 Then
            sqlQRY = "SELECT date,items,id FROM db WHERE client=@client  AND type='S' ORDER BY date DESC,time DESC;"
            cmd = New SQLiteCommand(sqlQRY, MyConnection)
            cmd.Parameters.AddWithValue("@client", ifmnum)
            rdr = cmd.ExecuteReader
            rdr.Read()
            lass = rdr.GetValue(0)
            items = rdr.GetValue(1)
            ' n gets the latest service row's id here but is replaced by the notes lookup below.
            n = rdr.GetValue(2)
            rdr.Close()
        End If
        MyConnection.Close()

        ' The address check runs only when homeless is 2; otherwise m stays 0 and no address line
        ' is shown.
        If homeless = 2 Then
            MyConnection.Open()
            ' Counts rows of any type and any client that have the same house number, street,
            ' apartment and city.
            sqlQRY = "SELECT count(*) FROM db WHERE housenum=@housenum AND addr=@addr AND apt=@apt AND city=@city;"
            cmd = New SQLiteCommand(sqlQRY, MyConnection)
            cmd.Parameters.AddWithValue("@housenum", housenum)
            cmd.Parameters.AddWithValue("@addr", streetname)
            cmd.Parameters.AddWithValue("@apt", aptnm)
            cmd.Parameters.AddWithValue("@city", cityname)
            m = cmd.ExecuteScalar()
            If m > 0 Then
                sqlQRY = "SELECT date FROM db WHERE housenum=@housenum AND addr=@addr AND apt=@apt AND city=@city ORDER BY date DESC;"
                cmd = New SQLiteCommand(sqlQRY, MyConnection)
                cmd.Parameters.AddWithValue("@housenum", housenum)
                cmd.Parameters.AddWithValue("@addr", streetname)
                cmd.Parameters.AddWithValue("@apt", aptnm)
                cmd.Parameters.AddWithValue("@city", cityname)
                rdr = cmd.ExecuteReader
                rdr.Read()
                last = rdr.GetValue(0)
                rdr.Close()
            End If
            MyConnection.Close()
        End If

        MyConnection.Open()
        ' The "__" wildcards match curmo followed by exactly two more characters, so this counts
        ' every client's rows in the month, while the day query uses curdy as the whole pattern.
        sqlQRY = "SELECT count(*) FROM db WHERE date LIKE '" & curmo & "__';"
        cmd = New SQLiteCommand(sqlQRY, MyConnection)
        mo = cmd.ExecuteScalar()
        sqlQRY = "SELECT count(*) FROM db WHERE date LIKE '" & curdy & "';"
        cmd = New SQLiteCommand(sqlQRY, MyConnection)
        dy = cmd.ExecuteScalar()
        MyConnection.Close()
        If p > 0 Or cl > 0 Or m > 0 Or sv > 0 Then
            ' Dates are kept as yyyymmdd and shown as mm/dd/yyyy: characters 5–6, 7–8, then 1–4.
            ' The shared variables hold the display form afterwards.
            las = Mid(las, 5, 2) & "/" & Mid(las, 7, 2) & "/" & Mid(las, 1, 4)
            lasc = Mid(lasc, 5, 2) & "/" & Mid(lasc, 7, 2) & "/" & Mid(lasc, 1, 4)
            lass = Mid(lass, 5, 2) & "/" & Mid(lass, 7, 2) & "/" & Mid(lass, 1, 4)
            last = Mid(last, 5, 2) & "/" & Mid(last, 7, 2) & "/" & Mid(last, 1, 4)
            Me.Prev1.Text = "NOTE: Previous Visits:" & vbCrLf
            If p > 0 Then Prev1.Text = Prev1.Text & " Pantry: " & las & "  (" & p & " Total)" & vbCrLf
            If cl > 0 Then Prev1.Text = Prev1.Text & " Clothing: " & lasc & "  (" & cl & " Total)" & vbCrLf
            If sv > 0 Then Prev1.Text = Prev1.Text & " Services: " & lass & "  (" & sv & " Total)" & vbCrLf
            If m > 0 Then Prev1.Text = Prev1.Text & " Total Visits by Address: " & last & "  (" & m & " Total)"
        End If
        Today1.Text = CStr(dy)
        Month1.Text = CStr(mo)

        MyConnection.Open()
        sqlQRY = "SELECT id,notes FROM notes WHERE ifmnum=@ifmnum;"
        cmd = New SQLiteCommand(sqlQRY, MyConnection)
        cmd.Parameters.AddWithValue("@ifmnum", ifmnum)
        ' ExecuteScalar returns the first column, the id of the first matching notes row, so any
        ' row gives a value above zero.
        n = cmd.ExecuteScalar()
        ' An existing note opens Notes at once and renames the button to read "Notes".
        If n > 0 Then
            CreateNotes.Text = "Notes"
            Notes.Show()
            Notes.notesload()
        End If
        MyConnection.Close()
        txch = Nothing
    End Sub
    ''' <summary>
    ''' Each edit handler hides the summary and sets curq before findnext, so the page reached
    ''' depends on curq; several share a value, such as HI2, FS2 and Dis2 with 6.
    ''' </summary>
    Private Sub Hhn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Hhn2.Click
        Me.Hide()
        curq = 3
        findnext()
    End Sub
    Private Sub HI2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HI2.Click
        Me.Hide()
        curq = 6
        findnext()
    End Sub
    Private Sub WIC2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WIC2.Click
        Me.Hide()
        curq = 15
        findnext()
    End Sub
    Private Sub FS2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FS2.Click
        Me.Hide()
        curq = 6
        findnext()
    End Sub
    Private Sub Hisp2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Hisp2.Click
        Me.Hide()
        curq = 9
        findnext()
    End Sub
    Private Sub Race2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Race2.Click
        Me.Hide()
        curq = 9
        findnext()
    End Sub
    Private Sub Name2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Name2.Click
        Me.Hide()
        curq = 1
        findnext()
    End Sub
    Private Sub House1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles House1.Click
        Me.Hide()
        curq = 2
        findnext()
    End Sub
    ''' <summary>
    ''' Fires on any change of selection, including one made in code, not only on a user click.
    ''' </summary>
    Private Sub LB1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LB1.SelectedIndexChanged
        Me.Hide()
        curq = 3
        findnext()
    End Sub
    Private Sub Dis2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Dis2.Click
        Me.Hide()
        curq = 6
        findnext()
    End Sub
    Private Sub Educ2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Educ2.Click
        Me.Hide()
        curq = 10
        findnext()
    End Sub
    Private Sub Fam2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Fam2.Click
        Me.Hide()
        curq = 11
        findnext()
    End Sub
    Private Sub IncT2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IncT2.Click
        Me.Hide()
        curq = 12
        findnext()
    End Sub
    Private Sub IncL2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IncL2.Click
        Me.Hide()
        curq = 13
        findnext()
    End Sub
    Private Sub Hsg2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Hsg2.Click
        Me.Hide()
        curq = 14
        findnext()
    End Sub
    ''' <summary>
    ''' Opens Notes on demand; showload opens it automatically only when a note already exists.
    ''' </summary>
    Private Sub CreateNotes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateNotes.Click
        Notes.Show()
        Notes.notesload()
    End Sub
    Private Sub ifm1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ifm1.TextChanged
        ' Any change to the client number marks it for the duplicate check in Submit.
        txch = "Y"
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim answer As Integer
        answer = MsgBox("Are you sure you want to cancel this client?", MsgBoxStyle.YesNo)
        ' On Yes, curq 0 sends findnext back to the first question, and nothing
        ' is saved.
        If answer = vbYes Then
            curq = 0
            findnext()
        End If
    End Sub
End Class
