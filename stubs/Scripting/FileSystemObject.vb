' Stands in for the Windows Scripting Runtime's FileSystemObject, a COM object Mono lacks, that
' activation.vb makes with CreateObject("Scripting.FileSystemObject"): the members it calls, on real files.
Namespace Global.Scripting

    Public Class FileSystemObject
        Public Function CreateTextFile(path As String, Optional overwrite As Boolean = False) As TextStream
            If Not overwrite AndAlso IO.File.Exists(path) Then Throw New IO.IOException(path & " exists")
            IO.File.WriteAllText(path, "")
            Return New TextStream(path)
        End Function

        Public Function OpenTextFile(path As String, Optional mode As Integer = 1) As TextStream
            If Not IO.File.Exists(path) Then Throw New IO.FileNotFoundException(path)
            Return New TextStream(path)
        End Function
    End Class

    ' A text file opened by FileSystemObject; each Write reaches the file at once.
    Public Class TextStream
        Private ReadOnly path As String

        Friend Sub New(path As String)
            Me.path = path
        End Sub

        Public Sub Write(text As String)
            IO.File.AppendAllText(path, text)
        End Sub

        Public Function ReadAll() As String
            Return IO.File.ReadAllText(path)
        End Function
    End Class
End Namespace
