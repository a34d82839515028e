Imports System.IO
Imports System.Net
Imports System.Threading

''' <summary>
''' Downloads two update files over FTP into the program's startup folder and uploads single files
''' to an FTP address. GetSizeFile and GetSizeFileZipExe each ask the server for the file's size
''' with the FTP SIZE command and keep it as text in MaxValue. Each then sets its flag and starts a
''' background thread that begins an asynchronous download through the one shared WebClient. The
''' DownloadFileCompleted handler reports an error or a cancellation and clears both flags.
''' FtpUploadFile reads the whole local file into memory and sends it in one request.
''' </summary>
Module ModuleFTP
    ''' <summary>
    ''' WithEvents lets the Handles clause on WClient_DownloadFileCompleted receive this client's
    ''' completion event, so both downloads report to the same handler.
    ''' </summary>
    Dim WithEvents WClient As New WebClient
    Dim FrmAtualiza As AtualizarNFe

    Public usuarioftp As String = "<FTP_USER>"
    Public senhaftp As String = "<FTP_PASSWORD>"
    Public ftp_root As String = "ftp://ftp.updates.example/"
    Public download_dir As String = Application.StartupPath
    ''' <summary>
    ''' Holds the remote byte count as text, so a size of 1048576 is stored as "1048576".
    ''' </summary>
    Public MaxValue As String
    Public TH1 As Thread
    ''' <summary>
    ''' Set when a download starts and cleared only by the completion handler, whether the transfer
    ''' succeeded, failed or was cancelled.
    ''' </summary>
    Public start_download As Boolean
    Public start_downloadzip As Boolean

    Public Sub GetSizeFile()
        Dim Size As String
        Dim request As FtpWebRequest = WebRequest.Create(ftp_root + "/" + "vUpdatePDV.zip")

        request.Credentials = New NetworkCredential(usuarioftp, senhaftp)
        request.Method = WebRequestMethods.Ftp.GetFileSize

        ' GetResponse blocks, and an FTP failure throws here, before any flag is set or any thread
        ' is started.
        Dim response As FtpWebResponse = request.GetResponse()

        ' ContentLength is a Long, so it is converted implicitly into the String variable.
        Size = response.ContentLength
        response.Close()

        MaxValue = Size.ToString

        start_download = True
        ' The thread only starts the asynchronous transfer and ends at once, while the WebClient
        ' goes on downloading.
        TH1 = New Thread(AddressOf DownloadFile)
        TH1.IsBackground = True
        TH1.Start()

    End Sub

    Public Sub GetSizeFileZipExe()
        Dim Size As String
        Dim request As FtpWebRequest = WebRequest.Create(ftp_root + "/" + "ExtrairZipTORROVEX.exe")

        request.Credentials = New NetworkCredential(usuarioftp, senhaftp)
        request.Method = WebRequestMethods.Ftp.GetFileSize

        Dim response As FtpWebResponse = request.GetResponse()

        Size = response.ContentLength
        response.Close()

        MaxValue = Size.ToString

        start_downloadzip = True
        TH1 = New Thread(AddressOf DownloadFileZipExe)
        TH1.IsBackground = True
        TH1.Start()

    End Sub
    Private Sub DownloadFile()
        Dim uri As Uri = New Uri(ftp_root + "/" + "vUpdatePDV.zip")
        WClient.Credentials = New NetworkCredential(usuarioftp, senhaftp)
        WClient.DownloadFileAsync(uri, download_dir + "\" + "vUpdatePDV.zip")
    End Sub
    Private Sub DownloadFileZipExe()
        Dim uri As Uri = New Uri(ftp_root + "/" + "ExtrairZipTORROVEX.exe")
        WClient.Credentials = New NetworkCredential(usuarioftp, senhaftp)
        WClient.DownloadFileAsync(uri, download_dir + "\" + "ExtrairZipTORROVEX.exe")
    End Sub
    Public Sub WClient_DownloadFileCompleted(sender As Object, e As System.ComponentModel.AsyncCompletedEventArgs) Handles WClient.DownloadFileCompleted
        If e.Error IsNot Nothing Then
            MessageBox.Show(e.Error.Message)
        ElseIf e.Cancelled Then
            MessageBox.Show("Download cancelado.")
        End If
        ' Both flags are cleared no matter which of the two downloads has just finished.
        start_download = False
        start_downloadzip = False
    End Sub

    Public Sub FtpUploadFile(filetoupload As String, ftpuri As String, ftpusername As String, ftppassword As String)
        Dim ftpRequest As FtpWebRequest = CType(WebRequest.Create(ftpuri), FtpWebRequest)
        Try
            ftpRequest.Method = WebRequestMethods.Ftp.UploadFile

            ftpRequest.Credentials = New NetworkCredential(ftpusername, ftppassword)
            ' The request length is taken from the byte array, so ContentLength always equals the
            ' number of bytes written below.
            Dim fileContents As Byte() = IO.File.ReadAllBytes(filetoupload)

            ftpRequest.ContentLength = fileContents.Length

            Using requestStream As Stream = ftpRequest.GetRequestStream()

                requestStream.Write(fileContents, 0, fileContents.Length)
                requestStream.Close()


            End Using

        Catch ex As Exception
            ' On any failure the message is shown and the method returns, so the completion
            ' message is skipped.
            MessageBox.Show(ex.Message)
            Return
        End Try
        MessageBox.Show("Process Complete")

    End Sub
End Module
