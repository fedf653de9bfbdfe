''' <summary>
''' Merges records both ways between the local SQLite database and a DISCodb.s3db file in a folder
''' the user types in. It first counts rows in each database to size the progress bar and asks for
''' confirmation. Then it copies every row of the other database that has no local row with the same
''' date, time, client and stn, and does the same from local to other. It reuses variables declared
''' outside the method (sqlQRY, cmd, cmd2, rdr, rows), so their values do not survive between steps.
''' </summary>
Public Class Sync
    ''' <summary>
    ''' Each phase opens and closes this connection itself, so it must be closed whenever the
    ''' handler starts.
    ''' </summary>
    Dim MyConnection As New SQLite.SQLiteConnection(MyConnString)
    Private Sub Sync1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sync1.Click
        Dim i As Integer
        Dim syncConn As SQLite.SQLiteConnection
        If SyncDb1.Text = "" Then 'no database declared
            MsgBox("You must enter a path to the database you want to synchronize with.")
        Else
            ' SyncDb1 holds a folder, and the fixed file name is appended after a backslash.
            If My.Computer.FileSystem.FileExists(SyncDb1.Text & "\DISCodb.s3db") = True Then
                MyConnString2 = "Data Source=" + SyncDb1.Text + "\DISCodb.s3db"
                syncConn = New SQLite.SQLiteConnection(MyConnString2)
                syncConn.Open()
                sqlQRY = "SELECT COUNT(*) FROM db WHERE 1;"
                cmd = New SQLite.SQLiteCommand(sqlQRY, syncConn)
                ' rows holds the other database's count only until the first insert overwrites it
                ' with an affected-row count.
                rows = cmd.ExecuteScalar
                syncConn.Close()
                MyConnection.Open()
                sqlQRY = "SELECT COUNT(*) FROM db WHERE 1;"
                cmd = New SQLite.SQLiteCommand(sqlQRY, MyConnection)
                Dim rows2 As Integer = cmd.ExecuteScalar
                MyConnection.Close()
                ' The bar's maximum is the larger count. With 120 local rows and 80 other rows it
                ' is 120.
                Dim PBmax As Integer = rows
                If rows2 > rows Then
                    PBmax = rows2
                End If
                PB1.Maximum = PBmax
                Dim response As Integer = MsgBox("Your local database has " & rows2 & " records" & vbCrLf & "The Sync database has " & rows & " records" & vbCrLf & "Do you want to proceed to merge?", MsgBoxStyle.YesNo)
                If response = vbYes Then 'copy any records currently present in database to a newly created synchronized database
                    syncConn.Open()
                    sqlQRY = "SELECT * FROM db WHERE 1;"
                    cmd = New SQLite.SQLiteCommand(sqlQRY, syncConn)
                    rdr = cmd.ExecuteReader
                    MyConnection.Open()

                    While rdr.Read()
                        ' Duplicates are found by columns 1, 2, 3 and 5 (date, time, client, stn),
                        ' compared as text.
                        sqlQRY = "SELECT id FROM db WHERE date=@date AND time=@time AND client=@client AND stn=@stn;"
                        cmd2 = New SQLite.SQLiteCommand(sqlQRY, MyConnection)
                        cmd2.Parameters.AddWithValue("@date", "" & rdr.GetValue(1))
                        cmd2.Parameters.AddWithValue("@time", "" & rdr.GetValue(2))
                        cmd2.Parameters.AddWithValue("@client", "" & rdr.GetValue(3))
                        cmd2.Parameters.AddWithValue("@stn", "" & rdr.GetValue(5))
                        ' When no row matches, ExecuteScalar returns Nothing, which converts to 0.
                        ' A zero id therefore means the record is absent.
                        Dim id As Integer = cmd2.ExecuteScalar
                        If id = 0 Then 'record does not exist in local database
                            ' Apostrophes are stripped from column 7 before it is stored.
                            Dim cName As String = rdr.GetValue(7)
                            cName = cName.Replace("'", "")
                            ' Passing NULL for the id column lets SQLite assign a new id. Columns
                            ' 1 to 41 are copied as text, so both tables must have this same
                            ' 42-column layout.
                            cmd2 = New SQLite.SQLiteCommand("INSERT INTO db VALUES (NULL,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,@p11,@p12,@p13,@p14,@p15,@p16,@p17,@p18,@p19,@p20,@p21,@p22,@p23,@p24,@p25,@p26,@p27,@p28,@p29,@p30,@p31,@p32,@p33,@p34,@p35,@p36,@p37,@p38,@p39,@p40,@p41);", MyConnection)
                            For j As Integer = 1 To 41
                                cmd2.Parameters.AddWithValue("@p" & j, If(j = 7, cName, "" & rdr.GetValue(j)))
                            Next
                            rows = cmd2.ExecuteNonQuery
                            i += 1
                        End If
                        ' The bar advances once per row read, whether or not that row was
                        ' inserted.
                        PB1.Increment(1)
                        PB1.Refresh()
                        Me.Refresh()
                    End While
                    rdr.Close()
                    MyConnection.Close()
                    syncConn.Close()
                    MsgBox("Part 1 complete.  A total of " & i & " records were added to your database")
                    ' The counter and the bar are reset so the second pass reports only its own
                    ' inserts.
                    i = 0
                    PB1.Value = 0
                    MyConnection.Open()
                    sqlQRY = "SELECT * FROM db WHERE 1;"
                    cmd = New SQLite.SQLiteCommand(sqlQRY, MyConnection)
                    ' This pass also reads the rows just copied in. Those already match rows in
                    ' the other database, so none of them is inserted back.
                    rdr = cmd.ExecuteReader
                    syncConn.Open()

                    While rdr.Read()
                        sqlQRY = "SELECT id FROM db WHERE date=@date AND time=@time AND client=@client AND stn=@stn;"
                        ' The lookup here runs against the other database, the reverse of the
                        ' first pass.
                        cmd2 = New SQLite.SQLiteCommand(sqlQRY, syncConn)
                        cmd2.Parameters.AddWithValue("@date", "" & rdr.GetValue(1))
                        cmd2.Parameters.AddWithValue("@time", "" & rdr.GetValue(2))
                        cmd2.Parameters.AddWithValue("@client", "" & rdr.GetValue(3))
                        cmd2.Parameters.AddWithValue("@stn", "" & rdr.GetValue(5))
                        Dim id As Integer = cmd2.ExecuteScalar
                        If id = 0 Then 'record does not exist in other database
                            Dim cName As String = rdr.GetValue(7)
                            cName = cName.Replace("'", "")
                            cmd2 = New SQLite.SQLiteCommand("INSERT INTO db VALUES (NULL,@p1,@p2,@p3,@p4,@p5,@p6,@p7,@p8,@p9,@p10,@p11,@p12,@p13,@p14,@p15,@p16,@p17,@p18,@p19,@p20,@p21,@p22,@p23,@p24,@p25,@p26,@p27,@p28,@p29,@p30,@p31,@p32,@p33,@p34,@p35,@p36,@p37,@p38,@p39,@p40,@p41);", syncConn)
                            For j As Integer = 1 To 41
                                cmd2.Parameters.AddWithValue("@p" & j, If(j = 7, cName, "" & rdr.GetValue(j)))
                            Next
                            rows = cmd2.ExecuteNonQuery
                            i += 1
                        End If
                        ' Local rows can outnumber the maximum set from the counts taken earlier,
                        ' in which case the bar stops at its maximum.
                        PB1.Increment(1)
                        PB1.Refresh()
                        Me.Refresh()
                    End While
                    rdr.Close()
                    syncConn.Close()
                    MyConnection.Close()
                    MsgBox("Merge complete.  A total of " & i & " records were added to the other database")
                End If
            Else
                MsgBox("Sorry, there is no DISCo Database at that location")
            End If

        End If
    End Sub
End Class
