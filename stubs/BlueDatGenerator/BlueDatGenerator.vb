Imports System.IO
Imports System.IO.Compression

''' <summary>
''' Stand-in for the vendor's BlueDatGenerator.exe, which packs and unpacks the controller's files.
''' The real formats can't be had, so this one treats a .nor backup and a .PAT patch as zip
''' archives.
''' -U folder backup.nor unpacks every file of the backup into the folder.
''' -P patch.xml file.PAT packs the patch file into the .PAT.
''' </summary>
Module BlueDatGenerator

    Sub Main(ByVal args As String())
        If args(0) = "-U" Then
            Using archive As ZipArchive = ZipFile.OpenRead(args(2))
                For Each entry As ZipArchiveEntry In archive.Entries
                    entry.ExtractToFile(Path.Combine(args(1), entry.Name), True)
                Next
            End Using
        ElseIf args(0) = "-P" Then
            Using archive As New ZipArchive(File.Create(args(2)), ZipArchiveMode.Create)
                archive.CreateEntryFromFile(args(1), Path.GetFileName(args(1)))
            End Using
        End If
    End Sub
End Module
