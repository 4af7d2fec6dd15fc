Imports System.IO
Imports System.Net

''' <summary>
''' Copies a URL into a file on the calling thread, reporting its progress through events.
''' </summary>
Public Class Downloader
    Public Event DownloadStarted(ByVal Length As Long)
    Public Event ProgressChanged(ByVal pos As Long)
    Public Event DownloadFinished()
    Public Event DownloadError(ByVal ex As Exception)

    Public Sub DownloadFile(ByVal URL As String, ByVal file As String)
        Try
            ' WebRequest picks the scheme's handler, so http:// and file:// both serve.
            Using response As WebResponse = WebRequest.Create(URL).GetResponse()
                RaiseEvent DownloadStarted(response.ContentLength)
                Using reader As Stream = response.GetResponseStream(), writer As New FileStream(file, FileMode.Create)
                    Dim block(8191) As Byte
                    Dim pos As Long = 0
                    Dim count As Integer = reader.Read(block, 0, block.Length)
                    Do While count > 0
                        writer.Write(block, 0, count)
                        pos += count
                        RaiseEvent ProgressChanged(pos)
                        count = reader.Read(block, 0, block.Length)
                    Loop
                End Using
            End Using
        Catch ex As Exception
            RaiseEvent DownloadError(ex)
            Return
        End Try
        RaiseEvent DownloadFinished()
    End Sub

    ''' <summary>
    ''' A short size text in the unit that fits, in steps of 1024 and with at most one decimal;
    ''' for example 1536 gives "1.5K".
    ''' </summary>
    Public Shared Function AddSuffix(ByVal bytes As Long) As String
        Dim size As Double = bytes
        For Each suffix As String In New String() {"B", "K", "M"}
            If size < 1024 Then
                Return Format(size, "0.#") + suffix
            End If
            size /= 1024
        Next
        Return Format(size, "0.#") + "G"
    End Function
End Class
