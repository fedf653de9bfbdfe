' Declares a public class whose only member, a load handler, has an empty body.
Imports System.Data.SQLite

Public Class Var1

    Private Sub Var1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
