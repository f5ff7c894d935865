' Stand-ins for two members of the Visual Basic run-time library that fail under Mono for the
' disc drive: My.Computer.FileSystem.GetDriveInfo throws for a drive such as "E:", and
' Dir(drive, FileAttribute.Volume) returns "" as there are no volume labels. Both answer from the
' disc in the stand-in drive (the DISCINSERT_DISC file of stubs/WMPLib): its Size and VolumeLabel
' lines. This file is compiled into the program, where My.Computer.FileSystem and an unqualified
' Dir find these before the library's own.
Imports System.Text.RegularExpressions

Namespace My
    Partial Friend Class MyComputer
        Private ReadOnly DiscDriveFileSystemField As New Global.DiscInsert.DiscDriveFileSystem()

        Public Shadows ReadOnly Property FileSystem() As Global.DiscInsert.DiscDriveFileSystem
            Get
                Return DiscDriveFileSystemField
            End Get
        End Property
    End Class
End Namespace

''' <summary>
''' My.Computer.FileSystem with the disc drive's GetDriveInfo; the rest is the library's own.
''' </summary>
Friend Class DiscDriveFileSystem
    Friend Shared Function IsDiscDrive(ByVal Path As String) As Boolean
        Return Regex.IsMatch(Path, "^[A-Za-z]:\\?$")
    End Function

    Friend Shared Function DiscInfo(ByVal Name As String) As String
        Dim Value As String = Nothing
        WMPLib.InsertedDisc.Read().TryGetValue(Name, Value)
        Return Value
    End Function

    ''' <summary>
    ''' The disc drive's total size is the disc's Size; any other path is answered by its real drive.
    ''' </summary>
    Public Function GetDriveInfo(ByVal drive As String) As Object
        If IsDiscDrive(drive) Then Return New With {.TotalSize = Long.Parse(DiscInfo("Size"))}
        Return Microsoft.VisualBasic.FileIO.FileSystem.GetDriveInfo(drive)
    End Function

    Public Function DirectoryExists(ByVal directory As String) As Boolean
        Return Microsoft.VisualBasic.FileIO.FileSystem.DirectoryExists(directory)
    End Function

    Public Function OpenTextFileReader(ByVal file As String) As System.IO.StreamReader
        Return Microsoft.VisualBasic.FileIO.FileSystem.OpenTextFileReader(file)
    End Function
End Class

Friend Module DiscDriveVolume
    ''' <summary>
    ''' The disc drive's volume label is the disc's VolumeLabel ("" where it has none); anything
    ''' else is asked of the library's Dir.
    ''' </summary>
    Public Function Dir(ByVal PathName As String, ByVal Attributes As FileAttribute) As String
        If Attributes = FileAttribute.Volume AndAlso DiscDriveFileSystem.IsDiscDrive(PathName) Then
            Return If(DiscDriveFileSystem.DiscInfo("VolumeLabel"), "")
        End If
        Return Microsoft.VisualBasic.FileSystem.Dir(PathName, Attributes)
    End Function
End Module
