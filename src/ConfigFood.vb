Imports System.Data.SQLite

Partial Public Class ConfigFood
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Text boxes 1 to 180 form the quantity grid, and qbox finds them by name. Boxes 1 to 150 hold
    ''' household sizes 1 to 10 in blocks of ten per item, 151 to 165 hold size 11 for items 1 to
    ''' 15, and 166 to 180 hold size 12.
    ''' </summary>
    Friend WithEvents TextBox129 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox130 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox131 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox132 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox133 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox134 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox135 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox136 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox137 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox138 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox139 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox140 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox141 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox142 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox143 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox144 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox145 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox146 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox147 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox148 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox149 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox150 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox151 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox152 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox153 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox154 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox155 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox156 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox157 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox158 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox159 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox160 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox161 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox162 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox163 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox164 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox165 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBox166 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox167 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox168 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox169 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox170 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox171 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox172 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox173 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox174 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox175 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox176 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox177 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox178 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox179 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox180 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox58 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox59 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox60 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox61 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox62 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox63 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox64 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox65 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox66 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox67 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox68 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox69 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox70 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox71 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox72 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox73 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox74 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox75 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox76 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox77 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox78 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox79 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox80 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox81 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox82 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox83 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox84 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox85 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox86 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox87 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox88 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox89 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox90 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox91 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox92 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox93 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox94 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox95 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox96 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox97 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox98 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox99 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox100 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox101 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox102 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox103 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox104 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox105 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox106 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox107 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox108 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox109 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox110 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox111 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox112 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox113 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox114 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox115 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox116 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox117 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox118 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox119 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox120 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox121 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox122 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox123 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox124 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox125 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox126 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox127 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox128 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Change flag for the back button: "Y" asks before leaving, "N" leaves at once. Any other
    ''' value, including never having been set, leaves BackAddr_Click with nothing to do.
    ''' </summary>
    Dim entrd As String

    ''' <summary>
    ''' Returns to the configuration menu, and asks first only when the name boxes have been edited
    ''' since the last load or save.
    ''' </summary>
    Private Sub BackAddr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackAddr.Click
        ' Zero is not a MsgBoxResult value, so when no prompt is shown only entrd = "N" can pass
        ' the check below.
        Dim result As Integer = 0
        If entrd = "Y" Then
            result = MsgBox("Are you sure you want to exit without saving your changes?", MsgBoxStyle.YesNo, "Go Back?")
        End If
        ' Answering No keeps the form open with the edits and the flag unchanged.
        If result = MsgBoxResult.Yes Or entrd = "N" Then
            ' Hiding keeps this form instance and its current text. Edits abandoned here stay in
            ' the boxes until loadfood clears and refills them.
            Me.Hide()
            Main.ConfigMenu.Visible = True
            Config.Show()
        End If
    End Sub

    ''' <summary>
    ''' The grid box of pantry item r (1..15) for household size s (1..10, 11, 12 = 12 and more).
    ''' </summary>
    Private Function qbox(ByVal r As Integer, ByVal s As Integer) As TextBox
        ' Sizes 1 to 10 are laid out item by item. For example, item 3 at size 4 gives 10*2+4 =
        ' 24, so TextBox24, and item 15 at size 10 gives 150.
        Dim n As Integer = 10 * (r - 1) + s
        ' Sizes 11 and 12 override the block formula. Item 3 at size 11 is TextBox153, and item 15
        ' at size 12 is TextBox180.
        If s = 11 Then n = 150 + r
        If s = 12 Then n = 165 + r
        ' The string indexer searches only the form's direct child controls and returns Nothing
        ' when no control has that name. The caller's .Text access would then throw.
        Return Me.Controls("TextBox" & n)
    End Function

    ''' <summary>
    ''' Prepares the form for display by hiding the configuration menu, filling the boxes from the
    ''' pantry table, and then resetting the change flag.
    ''' </summary>
    Public Sub CFload()
        Main.ConfigMenu.Visible = False
        loadfood()
        ' Filling the item names fires their TextChanged handlers, so the flag is cleared after.
        entrd = "N"
    End Sub

    ''' <summary>
    ''' Reads pantry rows 1 to 16 into the 15 name boxes and the 180-box quantity grid. It is the
    ''' reverse of savefood, which writes the same rows in the same "^"-joined layout.
    ''' </summary>
    Public Sub loadfood()
        Dim MyConnection As New SQLiteConnection(MyConnString)
        Dim r, s As Integer
        Dim sp() As String
        For r = 1 To 15
            ' Every box is blanked before reading. A missing row, or a row with fewer fields than
            ' boxes, then shows empty boxes rather than values left from an earlier load.
            Me.Controls("In" & r).Text = ""
            For s = 1 To 12
                qbox(r, s).Text = ""
            Next
        Next
        'Row 1 holds the 15 item names, rows 2 to 16 the quantities of items 1 to 15 by household size
        MyConnection.Open()
        ' Each row is placed by its own id, so the order the rows come back in does not matter.
        ' Rows with ids outside 1 to 16 are never read.
        sqlQRY = "SELECT id,item FROM pantry WHERE id BETWEEN 1 AND 16;"
        cmd = New SQLiteCommand(sqlQRY, MyConnection)
        rdr = cmd.ExecuteReader()
        While rdr.Read()
            ' A NULL item converts to an empty string, which Split turns into one empty field. So
            ' that row fills only its first box, with "".
            sp = Split(rdr.GetValue(1).ToString, "^")
            ' Id 1 is the names row. Each of its first 15 fields goes to In1 through In15, and any
            ' fields past 15 are ignored.
            If rdr.GetValue(0) = 1 Then
                For r = 1 To 15
                    If r <= sp.Length Then Me.Controls("In" & r).Text = sp(r - 1)
                Next
            Else
                For s = 1 To 12
                    ' Id k fills item k-1, so id 2 is item 1 and id 16 is item 15. For example,
                    ' "2^3^^5" under id 4 sets item 3's sizes 1 to 4 to 2, 3, blank and 5. Sizes 5
                    ' to 12 stay blank, and fields past the twelfth are ignored.
                    If s <= sp.Length Then qbox(rdr.GetValue(0) - 1, s).Text = sp(s - 1)
                Next
            End If
        End While
        MyConnection.Close()
    End Sub

    ''' <summary>
    ''' Writes the form back as 16 pantry rows: id 1 holds the 15 names and ids 2 to 16 hold each
    ''' item's 12 quantities. Every row is rewritten on each save, whether or not it changed.
    ''' </summary>
    Public Sub savefood()
        Dim MyConnection As New SQLiteConnection(MyConnString)
        Dim r, s As Integer
        Dim t() As String
        MyConnection.Open()
        ' Loop index 0 builds the names row, and 1 to 15 build the item rows. The stored id is
        ' always the index plus one.
        For r = 0 To 15
            If r = 0 Then
                ' ReDim t(14) gives 15 slots, indexes 0 to 14, one per name box.
                ReDim t(14)
                For s = 1 To 15
                    t(s - 1) = Me.Controls("In" & s).Text
                Next
            Else
                ' ReDim t(11) gives 12 slots, one per household size. Both ReDims drop the
                ' previous contents, so no value carries over from the row before.
                ReDim t(11)
                For s = 1 To 12
                    t(s - 1) = qbox(r, s).Text
                Next
            End If
            ' The type column keeps its value.
            sqlQRY = "INSERT OR REPLACE INTO pantry (id,item,type) VALUES (@id,@item,(SELECT type FROM pantry WHERE id=@id));"
            ' The subquery is evaluated as part of VALUES, before REPLACE removes any existing row
            ' with that id. For an id not yet in the table, it yields NULL. Columns not listed in
            ' the statement take their defaults on a replaced row.
            cmd = New SQLiteCommand(sqlQRY, MyConnection)
            cmd.Parameters.AddWithValue("@id", r + 1)
            ' Empty boxes still produce their separators. Twelve boxes always give eleven "^"
            ' characters, for example "1^2^^^^^^^^^^" for an item whose first two sizes are
            ' filled. A "^" typed inside a box becomes an extra field on the next load, which
            ' shifts the later values one box to the right.
            cmd.Parameters.AddWithValue("@item", Join(t, "^"))
            cmd.ExecuteNonQuery()
        Next
        MyConnection.Close()
    End Sub

    ''' <summary>
    ''' Shared by all fifteen name boxes, and it also fires when loadfood fills them. The quantity
    ''' grid boxes are not wired to this handler, so edits made only there leave entrd unchanged.
    ''' </summary>
    Private Sub In_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles In1.TextChanged, In2.TextChanged, In3.TextChanged, In4.TextChanged, In5.TextChanged, In6.TextChanged, In7.TextChanged, In8.TextChanged, In9.TextChanged, In10.TextChanged, In11.TextChanged, In12.TextChanged, In13.TextChanged, In14.TextChanged, In15.TextChanged
        entrd = "Y"
    End Sub

    ''' <summary>
    ''' Switches to the advanced food form without saving or touching entrd. Any edits here remain
    ''' in the hidden form.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'Advanced Setup
        Me.Hide()
        ' AdvancedFood is shown as an MDI child of Main, the same parent window whose ConfigMenu
        ' the other exits toggle.
        AdvancedFood.MdiParent = Main
        AdvancedFood.Show()
    End Sub

    ''' <summary>
    ''' Saves every name and quantity, then returns to the configuration menu.
    ''' </summary>
    Private Sub Ent_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ent.Click

        ' The flag is cleared before saving. If savefood throws, the form stays open but a later
        ' back click leaves without asking.
        entrd = "N"
        ' savefood opens its own connection and writes all 16 rows, one statement each, with no
        ' surrounding transaction. An error partway through leaves the earlier rows already
        ' written.
        Call savefood()

        ' This is the same hide-then-show sequence as the back button, so both exits leave the
        ' configuration menu in the same state.
        Me.Hide()
        ' Visible must be set back to True here because CFload turned it off when this form was
        ' opened.
        Main.ConfigMenu.Visible = True
        Config.Show()
    End Sub
End Class
