' Stand-in for the Windows Media Player control (AxWMPLib) and its WMPLib types, a device's host
' program that this machine lacks. It holds only the members that MainForm uses. The disc in the
' drive is a text file of Name=Value lines named by the environment variable DISCINSERT_DISC; with
' no such file the drive is empty, and asking it for its disc throws.
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.IO
Imports System.Windows.Forms

Namespace WMPLib

    ''' <summary>
    ''' The disc that stands in the drive: the Name=Value lines of the DISCINSERT_DISC file.
    ''' </summary>
    Public Class InsertedDisc
        Public Shared Function Read() As Dictionary(Of String, String)
            Dim DiscFile As String = Environment.GetEnvironmentVariable("DISCINSERT_DISC")
            If String.IsNullOrEmpty(DiscFile) OrElse Not File.Exists(DiscFile) Then
                Throw New IOException("There is no disc in the drive.")
            End If

            Dim Info As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            For Each Line As String In File.ReadAllLines(DiscFile)
                Dim Separator As Integer = Line.IndexOf("="c)
                If Separator > 0 Then
                    Info(Line.Substring(0, Separator).Trim()) = Line.Substring(Separator + 1).Trim()
                End If
            Next
            Return Info
        End Function
    End Class

    Public Class IWMPCdromCollection
        Public Function getByDriveSpecifier(ByVal bstrDrive As String) As IWMPCdrom
            Return New IWMPCdrom(New IWMPMedia(InsertedDisc.Read()))
        End Function
    End Class

    Public Class IWMPCdrom
        Private ReadOnly PlaylistField As IWMPPlaylist

        Friend Sub New(ByVal Disc As IWMPMedia)
            PlaylistField = New IWMPPlaylist(Disc)
        End Sub

        Public ReadOnly Property Playlist() As IWMPPlaylist
            Get
                Return PlaylistField
            End Get
        End Property
    End Class

    Public Class IWMPPlaylist
        Private ReadOnly Items() As IWMPMedia

        Friend Sub New(ByVal ParamArray Items() As IWMPMedia)
            Me.Items = Items
        End Sub

        Public ReadOnly Property Item(ByVal lIndex As Integer) As IWMPMedia
            Get
                Return Items(lIndex)
            End Get
        End Property
    End Class

    Public Class IWMPMedia
        Private ReadOnly Info As Dictionary(Of String, String)

        Friend Sub New(ByVal Info As Dictionary(Of String, String))
            Me.Info = Info
        End Sub

        Public ReadOnly Property name() As String
            Get
                Return getItemInfo("Name")
            End Get
        End Property

        ''' <summary>
        ''' The value of the disc file's line of that name, or "" where the file has none.
        ''' </summary>
        Public Function getItemInfo(ByVal bstrItemName As String) As String
            Dim Value As String = Nothing
            If Info.TryGetValue(bstrItemName, Value) Then Return Value
            Return ""
        End Function
    End Class

End Namespace

Namespace AxWMPLib

    Public Class AxWindowsMediaPlayer
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly Drives As New WMPLib.IWMPCdromCollection()
        Private OcxStateField As AxHost.State

        Public Property OcxState() As AxHost.State
            Get
                Return OcxStateField
            End Get
            Set(ByVal value As AxHost.State)
                OcxStateField = value
            End Set
        End Property

        Public ReadOnly Property cdromCollection() As WMPLib.IWMPCdromCollection
            Get
                Return Drives
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
