Imports System.Data.SQLite

Public Class ConfigAges

    ''' <summary>
    ''' "Y" once a box has changed since the last load or save, "" otherwise; Back asks before
    ''' leaving only while it is "Y".
    ''' </summary>
    Dim entd As String = ""

    'Loads the chosen site's age buttons for this screen
    Public Sub CAload()
        Main.ConfigMenu.Visible = False
        loadages()
        ' Cleared after loadages, because filling the boxes raises In_TextChanged, which would
        ' otherwise mark the freshly loaded texts as edited.
        entd = ""
    End Sub

    ''' <summary>
    ''' Fills In1..In9 with the current site's age button texts, stored "^"-joined in configs.ages.
    ''' </summary>
    Public Sub loadages()
        Dim ages() As String
        Dim i As Integer
        Dim MyConnection As New SQLiteConnection(MyConnString)
        MyConnection.Open()
        sqlQRY = "SELECT ages FROM configs WHERE id=@id;"
        cmd = New SQLiteCommand(sqlQRY, MyConnection)
        cmd.Parameters.AddWithValue("@id", currsite)
        ' A missing row or a NULL ages gives "", whose Split is a one-element array {""}, so every
        ' box ends up empty.
        ages = Split(Convert.ToString(cmd.ExecuteScalar), "^")
        MyConnection.Close()
        For i = 1 To 9
            ' Parts past the ninth are ignored and missing ones blank their box; e.g. "0-5^6-17"
            ' fills In1 and In2 and clears In3 to In9.
            If i <= ages.Length Then Controls("In" & i).Text = ages(i - 1) Else Controls("In" & i).Text = ""
        Next
    End Sub

    Public Sub saveages()
        Dim ages As String = In1.Text
        Dim i As Integer
        ' Nine parts are always written, empty boxes as empty parts, so In1 "0-5", In2 "6-17" and
        ' the rest empty give "0-5^6-17^^^^^^^".
        For i = 2 To 9
            ages = ages & "^" & Controls("In" & i).Text
        Next
        Dim MyConnection As New SQLiteConnection(MyConnString)
        MyConnection.Open()
        sqlQRY = "UPDATE configs SET ages=@ages WHERE id=@id;"
        cmd = New SQLiteCommand(sqlQRY, MyConnection)
        cmd.Parameters.AddWithValue("@ages", ages)
        cmd.Parameters.AddWithValue("@id", currsite)
        rows = cmd.ExecuteNonQuery()
        MyConnection.Close()
    End Sub

    Private Sub In_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles In1.TextChanged, In2.TextChanged, In3.TextChanged, In4.TextChanged, In5.TextChanged, In6.TextChanged, In7.TextChanged, In8.TextChanged, In9.TextChanged
        entd = "Y"
    End Sub

    Private Sub SaveBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveBtn.Click
        If Config.Site1.Text = "" Then
            MsgBox("You must create or select a Data Collection Site before configuring ages!")
            Exit Sub
        End If
        saveages()
        MsgBox("Changes Saved")
        entd = ""
        Me.Hide()
        Main.ConfigMenu.Visible = True
        Config.Show()
    End Sub

    Private Sub BackAddr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackAddr.Click
        Dim exitbit As Integer = 0
        ' exitbit stays 0 when nothing changed, so the entd = "" test lets Back through unasked;
        ' answering No keeps the screen and its edits.
        If entd <> "" Then exitbit = MsgBox("Are you sure you want to exit without saving your changes?", MsgBoxStyle.YesNo, "Go Back?")
        If exitbit = vbYes Or entd = "" Then
            ' The boxes go back to the saved texts, which Config checks before starting.
            loadages()
            entd = ""
            Me.Hide()
            Main.ConfigMenu.Visible = True
            Config.Show()
        End If
    End Sub
End Class
