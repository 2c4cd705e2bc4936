' Reads one day's text log from a fixed folder and returns it as HTML text, with "</br>" marking
' line breaks. One overload returns the whole file and the other returns only the lines that
' contain a filter string. Both overloads retry up to three times on any exception before
' returning a Spanish failure message.
Imports System.IO

Module BuscarEventos

    Private Const Ruta As String = "C:\Users\Public\Documents\log\"

    Function FindEvents(ByVal dt As Date) As String
        Dim count As Integer
        Do Until count >= 3
            Try
                Dim data As String = ""
                ' The name uses the current culture's short date with slashes turned into dashes,
                ' so a dd/MM/yyyy culture gives "log dd-MM-yyyy.txt".
                Dim fn As String = Ruta & "log " & dt.ToShortDateString.Replace("/", "-") & ".txt"
                ' A missing file is not an error: the caller gets an empty string without a retry.
                If File.Exists(fn) Then
                    Using reader As New StreamReader(fn)
                        data = reader.ReadToEnd()
                    End Using
                End If
                Return data.Replace(Chr(13) & Chr(10), "</br>")
            Catch ex As Exception
                ' Any read failure, such as a locked file, counts as one attempt, and the third
                ' failure ends the loop.
                count += 1
            End Try
        Loop
        Return "No se pudo acceder a los datos"
    End Function

    Function FindEvents(ByVal dt As Date, ByVal Filtro As String) As String
        Dim count As Integer
        Do Until count >= 3
            Try
                Dim data As String = ""
                Dim fn As String = Ruta & "log " & dt.ToShortDateString.Replace("/", "-") & ".txt"
                If File.Exists(fn) Then
                    Using reader As New StreamReader(fn)
                        Dim Linea As String = reader.ReadLine()
                        While Linea IsNot Nothing
                            ' The match is case-sensitive, and each kept line gets "</br>" because
                            ' ReadLine strips line endings.
                            If Linea.Contains(Filtro) Then data += Linea & "</br>"
                            Linea = reader.ReadLine
                        End While
                    End Using
                End If
                Return data.Replace(Chr(13) & Chr(10), "</br>")
            Catch ex As Exception
                count += 1
            End Try
        Loop
        Return "No se pudo acceder a los datos"
    End Function

End Module
