' Declares an empty public class, with the SQLite data namespace imported at file scope.
Imports System.Data.SQLite

Public Class Var2

End Class
