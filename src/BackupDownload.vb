Public Class BackupDownload
End Class
