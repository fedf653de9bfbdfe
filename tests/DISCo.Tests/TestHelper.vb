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

    ''' <summary>New forms, cleared shared state and a new data folder holding a fresh database.</summary>
    Public Function Fresh(Optional ByVal withDb As Boolean = True) As String
        For Each p As PropertyInfo In Forms.GetType().GetProperties()
            Dim f As FieldInfo = Forms.GetType().GetField("m_" & p.Name, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
            If f IsNot Nothing AndAlso f.GetValue(Forms) IsNot Nothing Then p.SetValue(Forms, Nothing)
        Next
        For Each f As FieldInfo In GetType(DISCo.Module1).GetFields(BindingFlags.Public Or BindingFlags.Static)
            If f.Name = "ver" Or f.Name = "queslist" Or f.Name.EndsWith("e") Or f.Name.EndsWith("sp") And f.Name <> "hispsp" And f.Name <> "ethnsp" Then Continue For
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
        If answerer Is Nothing Then
            answerer = New Timer With {.Interval = 30}
            answerer.Start()
        End If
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

    ''' <summary>Runs a statement on the program's database and gives the first value.</summary>
    Public Function Db(ByVal sql As String) As Object
        Dim conn As New SQLiteConnection(DISCo.Module1.MyConnString)
        conn.Open()
        Dim v As Object = New SQLiteCommand(sql, conn).ExecuteScalar()
        conn.Close()
        Return v
    End Function

    ''' <summary>Clicks a control the way a user does, even on a hidden form.</summary>
    Public Sub Click(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
        Application.DoEvents()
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
