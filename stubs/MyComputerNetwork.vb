' Stand-in for My.Computer.Network (compiled into DISCo only off Windows): Mono's DownloadFile
' with showUI:=True throws NullReferenceException inside its progress dialog, so this one
' downloads with System.Net.WebClient and shows no dialog.
Imports System.IO
Imports System.Net

Namespace My
    Partial Friend Class MyComputer
        Private ReadOnly net As New MyNetwork

        Public Shadows ReadOnly Property Network() As MyNetwork
            Get
                Return net
            End Get
        End Property
    End Class

    Friend Class MyNetwork
        ''' <summary>Saves the file at address as destinationFileName. The folder is made when
        ''' missing; an existing file is replaced only when overwrite is True.</summary>
        Public Sub DownloadFile(ByVal address As String, ByVal destinationFileName As String, ByVal userName As String, ByVal password As String, ByVal showUI As Boolean, ByVal connectionTimeout As Integer, ByVal overwrite As Boolean)
            If File.Exists(destinationFileName) And Not overwrite Then Throw New IOException("The file '" & destinationFileName & "' already exists.")
            ' The data is fetched first, so a failed download leaves no empty file behind.
            Dim data() As Byte = New WebClient().DownloadData(address)
            ' Windows paths keep their backslashes here (MONO_IOMAP maps them on file calls).
            Dim folder As String = destinationFileName.Substring(0, Math.Max(destinationFileName.LastIndexOfAny({"/"c, "\"c}), 0))
            If folder <> "" Then Directory.CreateDirectory(folder)
            File.WriteAllBytes(destinationFileName, data)
        End Sub
    End Class
End Namespace
