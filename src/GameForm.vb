' On load, creates HighestScore.txt in the working directory holding 0 when the file does not
' already exist.
Imports System.IO
Public Class GameForm
    Private Sub GameForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim strFile As String = "HighestScore.txt"
        If Not File.Exists(strFile) Then
            Dim w As New StreamWriter(strFile, True)
            w.WriteLine(0)
            w.Close()
        End If
    End Sub
End Class
