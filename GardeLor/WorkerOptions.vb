''' <summary>
''' What BackgroundWorker1 zips: the database file and the two backup zips it is written to.
''' </summary>
Public Class WorkerOptions
    Public Soubor As String
    Public ZipName As String
    Public ZipName2 As String
End Class
