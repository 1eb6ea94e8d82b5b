''' <summary>
''' Downloads one zip and unpacks it. The constructor starts an asynchronous download into a
''' temporary file, and ProgressBar1 follows the reported percentage. The completion handler
''' extracts the files under DestinationPath and shows NextForm if one was given. It then always
''' deletes the temp file and closes the form, so each instance serves exactly one download.
''' </summary>
Public Class DownloadBar
    Private ReadOnly DestinationPath As String
    Private ReadOnly NextForm As Form
    ''' <summary>
    ''' GetTempFileName creates an empty file at once, and the download then overwrites that file.
    ''' </summary>
    Private ReadOnly ZipPath As String = IO.Path.GetTempFileName()
    Private WithEvents Client As New Net.WebClient()

    ''' <summary>
    ''' Downloads the zip at DownloadURL, writes its files under DestinationPath, then shows
    ''' NextForm (when it is not Nothing) and closes.
    ''' </summary>
    Public Sub New(DestinationPath As String, DownloadURL As String, NextForm As Form)
        InitializeComponent()
        Me.DestinationPath = DestinationPath
        Me.NextForm = NextForm
        Client.DownloadFileAsync(New Uri(DownloadURL), ZipPath)
    End Sub

    Private Sub Client_DownloadProgressChanged(sender As Object, e As Net.DownloadProgressChangedEventArgs) Handles Client.DownloadProgressChanged
        ProgressBar1.Value = e.ProgressPercentage
    End Sub

    Private Sub Client_DownloadFileCompleted(sender As Object, e As ComponentModel.AsyncCompletedEventArgs) Handles Client.DownloadFileCompleted
        Try
            If e.Error IsNot Nothing Then
                MsgBox(e.Error.Message, MsgBoxStyle.Critical, "Download failed")
                ' Return still runs the Finally block, so a failed download also deletes the temp
                ' file and closes, without showing NextForm.
                Return
            End If
            Using archive = IO.Compression.ZipFile.OpenRead(ZipPath)
                For Each entry In archive.Entries
                    If entry.Name = "" Then Continue For
                    ' Entry paths stay relative: for example, game18/liblist.gam lands in
                    ' DestinationPath\game18\liblist.gam. Existing files are overwritten.
                    Dim target = IO.Path.Combine(DestinationPath, entry.FullName)
                    IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(target))
                    IO.Compression.ZipFileExtensions.ExtractToFile(entry, target, True)
                Next
            End Using
            If NextForm IsNot Nothing Then NextForm.Show()
        Finally
            IO.File.Delete(ZipPath)
            Client.Dispose()
            Close()
        End Try
    End Sub
End Class
