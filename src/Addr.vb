Imports System.Data.SQLite

Public Class Addr
    Dim err1, err2 As String
    ' The street found in addr: fnd says whether it is listed, fzip and fcensus are its zip and
    ' census tract.
    Dim fnd As Boolean
    Dim fzip, fcensus As String

    Private Sub BackAddr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackAddr.Click
        Me.Hide()
        curq = 3
        findprev()
    End Sub

    ''' <summary>
    ''' A listed street fills the city, zip and census tract. An unlisted street needs the zip in
    ''' OverrideBox, which must lie within the county's zips zipmin..zipmax. The address may be
    ''' left empty only by a homeless client (homeless = 1).
    ''' </summary>
    Private Sub AddrSub_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddrSub.Click
        Dim zp As String = Trim(OverrideBox.Text)
        If fnd Then zp = fzip
        If homeless <> 1 And (Trim(HouseBox.Text) = "" Or Trim(street.Text) = "" Or Trim(CityBox.Text) = "" Or zp = "") Then
            MsgBox(err1)
        ElseIf Not fnd And zp <> "" And (Val(zp) < Val(zipmin) Or Val(zp) > Val(zipmax)) Then
            MsgBox(err2 & " (" & zipmin & " - " & zipmax & ")")
        Else
            housenum = Trim(HouseBox.Text)
            streetname = Trim(street.Text)
            aptnm = Trim(AptNum.Text)
            cityname = Trim(CityBox.Text)
            zipc = zp
            census = If(fnd, fcensus, "")
            Me.Hide()
            curq = 3
            findnext()
        End If
    End Sub

    ' Looks the street up in addr as it is typed or picked.
    Private Sub street_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles street.TextChanged
        Dim MyConnection As New SQLiteConnection(MyConnString)
        fnd = False
        fzip = ""
        fcensus = ""
        If Trim(street.Text) <> "" Then
            MyConnection.Open()
            sqlQRY = "SELECT city,zip,census FROM addr WHERE street=@street COLLATE NOCASE ORDER BY id;"
            cmd = New SQLiteCommand(sqlQRY, MyConnection)
            cmd.Parameters.AddWithValue("@street", Trim(street.Text))
            rdr = cmd.ExecuteReader
            If rdr.Read() Then
                fnd = True
                CityBox.Text = rdr.GetValue(0).ToString
                fzip = rdr.GetValue(1).ToString
                fcensus = rdr.GetValue(2).ToString
            End If
            MyConnection.Close()
        End If
        ZipLbl.Text = fzip
    End Sub

    ' The street list is read from addr, then the boxes show the address already given (a
    ' returning client, or the page opened again from Summary).
    Private Sub Addr_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Exit Sub
        Dim MyConnection As New SQLiteConnection(MyConnString)
        street.Items.Clear()
        MyConnection.Open()
        sqlQRY = "SELECT DISTINCT street FROM addr ORDER BY street;"
        cmd = New SQLiteCommand(sqlQRY, MyConnection)
        rdr = cmd.ExecuteReader
        While rdr.Read
            street.Items.Add(rdr.GetValue(0).ToString)
        End While
        MyConnection.Close()
        HouseBox.Text = housenum
        street.Text = streetname
        CityBox.Text = cityname
        AptNum.Text = aptnm
        OverrideBox.Text = If(fnd Or streetname = "", "", zipc)
    End Sub

    Public Sub Language()
        If lang = "Eng" Then
            Addr1.Text = "What is your address?"
            House1.Text = "House Number"
            Street1.Text = "Street"
            Apt1.Text = "Apt"
            City1.Text = "City"
            Zip1.Text = "Zip"
            Over1.Text = "Zip code (only if your street is not in the list)"
            BackAddr.Text = "Back"
            AddrSub.Text = "Next"
            err1 = "Please enter your address."
            err2 = "That zip code is not one of this county's zip codes"
        Else
            Addr1.Text = "¿Cuál es su dirección?"
            House1.Text = "Número de Casa"
            Street1.Text = "Calle"
            Apt1.Text = "Apto"
            City1.Text = "Ciudad"
            Zip1.Text = "Código Postal"
            Over1.Text = "Código postal (sólo si su calle no está en la lista)"
            BackAddr.Text = "Vuelva"
            AddrSub.Text = "La Próxima"
            err1 = "Por favor escriba su dirección."
            err2 = "Ese código postal no es de este condado"
        End If
    End Sub
End Class
