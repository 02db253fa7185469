''' <summary>
''' Holds the application folder path with every "\bin" occurrence removed.
''' </summary>
Module Module1PuntaColori
    Public MyAppPath As String = (Replace(My.Application.Info.DirectoryPath, "\bin", ""))
End Module
