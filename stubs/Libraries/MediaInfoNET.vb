' Stand-in for MediaInfoNET, the .NET wrapper around MediaInfo. MediaFile reads a file's video and
' audio streams through Debian's libmediainfo (libmediainfo.so.0, its "A" char* functions; paths
' are passed as UTF-8, which libmediainfo turns into a file name through the C locale, so a
' non-ASCII path needs a UTF-8 locale such as LANG=C.UTF-8).

Imports System.Runtime.InteropServices
Imports System.Text

Namespace MediaInfoNET

    Public Class MediaFile

        ''' <summary>One entry per video stream; empty for a file that is not media.</summary>
        Public ReadOnly Property Video As New List(Of VideoStream)

        ''' <summary>One entry per audio stream; empty for a file that is not media.</summary>
        Public ReadOnly Property Audio As New List(Of AudioStream)

        Private Const Lib_ As String = "libmediainfo.so.0"
        Private Const StreamVideo As Integer = 1
        Private Const StreamAudio As Integer = 2
        Private Const InfoText As Integer = 1
        Private Const InfoName As Integer = 0

        <DllImport(Lib_)> Private Shared Function MediaInfoA_New() As IntPtr
        End Function
        <DllImport(Lib_)> Private Shared Sub MediaInfoA_Delete(handle As IntPtr)
        End Sub
        <DllImport(Lib_)> Private Shared Function MediaInfoA_Open(handle As IntPtr, fileName As Byte()) As IntPtr
        End Function
        <DllImport(Lib_)> Private Shared Sub MediaInfoA_Close(handle As IntPtr)
        End Sub
        <DllImport(Lib_)> Private Shared Function MediaInfoA_Count_Get(handle As IntPtr, streamKind As Integer, streamNumber As IntPtr) As IntPtr
        End Function
        <DllImport(Lib_)> Private Shared Function MediaInfoA_Get(handle As IntPtr, streamKind As Integer, streamNumber As IntPtr, parameter As Byte(), kindOfInfo As Integer, kindOfSearch As Integer) As IntPtr
        End Function

        Public Sub New(path As String)
            Dim handle As IntPtr = MediaInfoA_New()
            Try
                If MediaInfoA_Open(handle, Utf8(path)) = IntPtr.Zero Then Return
                For i As Integer = 0 To Count(handle, StreamVideo) - 1
                    Video.Add(New VideoStream With {
                        .Format = GetText(handle, StreamVideo, i, "Format"),
                        .Height = ToInt(GetText(handle, StreamVideo, i, "Height"))})
                Next
                For i As Integer = 0 To Count(handle, StreamAudio) - 1
                    Audio.Add(New AudioStream With {
                        .Channels = ToInt(GetText(handle, StreamAudio, i, "Channel(s)")),
                        .FormatID = GetText(handle, StreamAudio, i, "Format")})
                Next
                MediaInfoA_Close(handle)
            Finally
                MediaInfoA_Delete(handle)
            End Try
        End Sub

        Private Shared Function Count(handle As IntPtr, kind As Integer) As Integer
            Return CInt(MediaInfoA_Count_Get(handle, kind, New IntPtr(-1)))
        End Function

        Private Shared Function GetText(handle As IntPtr, kind As Integer, number As Integer, parameter As String) As String
            Dim p As IntPtr = MediaInfoA_Get(handle, kind, New IntPtr(number), Utf8(parameter), InfoText, InfoName)
            If p = IntPtr.Zero Then Return ""
            Dim length As Integer = 0
            While Marshal.ReadByte(p, length) <> 0
                length += 1
            End While
            Dim bytes(length - 1) As Byte
            Marshal.Copy(p, bytes, 0, length)
            Return Encoding.UTF8.GetString(bytes)
        End Function

        ' A null-terminated UTF-8 copy of s.
        Private Shared Function Utf8(s As String) As Byte()
            Return Encoding.UTF8.GetBytes(s & ChrW(0))
        End Function

        ' Numbers such as "720"; an empty or odd value (e.g. "2 / 1") gives its leading digits or 0.
        Private Shared Function ToInt(s As String) As Integer
            Dim digits As String = New String(s.TakeWhile(AddressOf Char.IsDigit).ToArray())
            Return If(digits = "", 0, CInt(digits))
        End Function

    End Class

    Public Class VideoStream
        ''' <summary>The codec's format name, e.g. "AVC", "MPEG-4 Visual".</summary>
        Public Property Format As String
        ''' <summary>Height in pixels.</summary>
        Public Property Height As Integer
    End Class

    Public Class AudioStream
        ''' <summary>Number of channels, e.g. 2 or 6.</summary>
        Public Property Channels As Integer
        ''' <summary>The format name, e.g. "AAC", "AC-3", "MPEG Audio", "DTS".</summary>
        Public Property FormatID As String
    End Class

End Namespace
