Imports System.IO
Imports System.Reflection
Imports System.Data.SQLite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Shared test steps: a fresh database from the schema file for every test, the program's forms
''' and shared state made anew, and an answerer for message boxes.
''' </summary>
Friend Module TestHelper
    ''' <summary>Answers for the next message boxes, in order; an empty queue answers OK.</summary>
    Public Answers As New Queue(Of DialogResult)
    ''' <summary>Texts of the message boxes shown since Fresh.</summary>
    Public Said As New List(Of String)
    Private WithEvents answerer As Timer

    Public ReadOnly Property Forms As Global.DISCo.My.MyProject.MyForms
        Get
            Return Global.DISCo.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>New instances of all the program's forms.</summary>
    Public Sub Fresh_Forms()
        For Each p As PropertyInfo In Forms.GetType().GetProperties()
            Dim f As FieldInfo = Forms.GetType().GetField("m_" & p.Name, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
            If f IsNot Nothing AndAlso f.GetValue(Forms) IsNot Nothing Then p.SetValue(Forms, Nothing)
        Next
    End Sub

    ''' <summary>New forms, cleared shared state and a new data folder holding a fresh database.</summary>
    Public Function Fresh(Optional ByVal withDb As Boolean = True) As String
        Fresh_Forms()
        Dim keep() As String = {"ver", "queslist", "incsrce", "incsrcesp", "eths", "ethsp", "famtye", "famtyesp", "educe", "educesp", "hsge", "hsgesp"}
        For Each f As FieldInfo In GetType(DISCo.Module1).GetFields(BindingFlags.Public Or BindingFlags.Static)
            If keep.Contains(f.Name) Then Continue For
            If f.FieldType.IsArray Then
                Array.Clear(f.GetValue(Nothing), 0, f.GetValue(Nothing).Length)
            ElseIf f.FieldType.IsValueType Then
                f.SetValue(Nothing, Activator.CreateInstance(f.FieldType))
            Else
                f.SetValue(Nothing, Nothing)
            End If
        Next
        DISCo.Module1.lang = "Eng"
        Answers.Clear()
        Said.Clear()
        ' A timer ticks on the thread that starts it, and each test may run on its own thread.
        If answerer IsNot Nothing Then answerer.Dispose()
        answerer = New Timer With {.Interval = 30}
        answerer.Start()
        Dim home As String = Path.Combine(Path.GetTempPath(), "disco-test-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(home, "DISCo"))
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", home)
        If withDb Then MakeDb(Path.Combine(home, "DISCo"))
        Return Path.Combine(home, "DISCo")
    End Function

    ''' <summary>A database made from the schema file in the given folder.</summary>
    Public Sub MakeDb(ByVal folder As String)
        Dim conn As New SQLiteConnection("Data Source=" & Path.Combine(folder, "DISCodb.s3db"))
        conn.Open()
        Call New SQLiteCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DISCodb.sql")), conn).ExecuteNonQuery()
        conn.Close()
    End Sub

    ''' <summary>Fresh, then the program's start: Main opens and shows Config.</summary>
    Public Sub Start(ParamArray ByVal answers() As DialogResult)
        Fresh()
        For Each a In answers
            TestHelper.Answers.Enqueue(a)
        Next
        Forms.Main.Show()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Adds a street to addr (if none) and a collection site with the given question flags for
    ''' steps 1..18 (default all "Y"), pantry types and distribution sites, reloads Config and
    ''' chooses the site as a user does.
    ''' </summary>
    Public Sub AddSite(ByVal name As String, Optional ByVal flags As String = "Y,Y,Y,Y,Y,Y,Y,Y,Y,Y,Y,Y,Y,Y,Y,Y,Y,Y", Optional ByVal pantry As String = "N", Optional ByVal sites As String = "N")
        If CInt(Db("SELECT count(*) FROM addr")) = 0 Then Db("INSERT INTO addr (street,city,zip,census) VALUES ('MAIN ST','SPRINGFIELD','12345','101.01')")
        Dim f(50) As String
        Dim fl() As String = Split(flags, ",")
        For i As Integer = 0 To 17
            f(i + 4) = fl(i)
        Next
        f(35) = If(pantry = "N", "N", "Y") : f(37) = pantry : f(38) = "Y" : f(40) = sites
        Db("INSERT INTO configs VALUES (NULL,'','" & name & "','','')")
        Dim newid As Integer = CInt(Db("SELECT max(id) FROM configs"))
        f(0) = name : f(1) = CStr(newid) : f(2) = name & " Title" : f(3) = name & " Titulo"
        Db("UPDATE configs SET data='" & Join(f, "|") & "' WHERE id=" & newid)
        Forms.Config.ConfigLoad()
        Forms.Config.Site1.SelectedItem = name
        Application.DoEvents()
    End Sub

    ''' <summary>Runs a statement on the program's database and gives the first value.</summary>
    Public Function Db(ByVal sql As String) As Object
        Dim conn As New SQLiteConnection(DISCo.Module1.MyConnString)
        conn.Open()
        Dim v As Object = New SQLiteCommand(sql, conn).ExecuteScalar()
        conn.Close()
        Return v
    End Function

    ''' <summary>Clicks a control or menu item the way a user does, even on a hidden form.</summary>
    Public Sub Click(ByVal c As Object)
        c.GetType().GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {GetType(EventArgs)}, Nothing).Invoke(c, {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    ''' <summary>Clicks a control only a user can reach: shown, with its form and panels, and enabled.</summary>
    Public Sub Press(ByVal c As Control)
        Assert.True(c.Visible And c.Enabled, c.Name & " is not on screen")
        Click(c)
    End Sub

    Private Sub answerer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles answerer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name = "MessageBoxForm" And f.Visible Then
                Dim t As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                Said.Add(If(t Is Nothing, f.Text, CStr(t.GetValue(f))))
                f.DialogResult = If(Answers.Count > 0, Answers.Dequeue(), DialogResult.OK)
            End If
        Next
    End Sub
End Module
