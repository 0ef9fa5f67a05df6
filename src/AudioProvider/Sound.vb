' Plays WAV audio through the Windows PlaySound function, either from a file path or from a named
' resource copied into a byte array. The public overloads only fill in defaults (asynchronous, no
' forced no-stop) and pass everything on to PlaySound or to the private PlayResource. The shared
' playingBuffer is the only state between calls: it keeps the last background resource's bytes
' pinned until the next background resource replaces it.
Imports System.Reflection
Imports System.Runtime.InteropServices

Namespace AudioProvider

    ''' <summary>
    ''' Plays a wav file or resource
    ''' </summary>
    Public NotInheritable Class Sound

        ''' <summary>
        ''' This overload passes a path; the byte-array overload below passes a wave image held in
        ''' memory, which SND_MEMORY tells PlaySound to expect.
        ''' </summary>
        Private Declare Auto Function PlaySound Lib "winmm.dll" Alias "PlaySound" (ByVal name As String, ByVal moduleHandle As Integer, ByVal flags As Integer) As Boolean
        Private Declare Auto Function PlaySound Lib "winmm.dll" Alias "PlaySound" (ByVal stream() As Byte, ByVal moduleHandle As Integer, ByVal flags As Integer) As Boolean

        ''' <summary>
        ''' SND_SYNC is zero, so adding it changes nothing: a call is synchronous only because
        ''' SND_ASYNC is absent.
        ''' </summary>
        Private Const SND_SYNC As Integer = 0
        Private Const SND_ASYNC As Integer = 1
        Private Const SND_NODEFAULT As Integer = 2
        Private Const SND_MEMORY As Integer = 4
        Private Const SND_LOOP As Integer = 8
        Private Const SND_NOSTOP As Integer = 16
        Private Const SND_APPLICATION As Integer = 128
        Private Const SND_PURGE As Integer = 64
        Private Const SND_NOWAIT As Integer = 8192
        Private Const SND_ALIAS As Integer = 65536
        Private Const SND_FILENAME As Integer = 131072
        Private Const SND_RESOURCE As Integer = &H40004
        Private Const SND_ALIAS_ID As Integer = 1114112

        ''' <summary>
        ''' The wave image of the last resource started in the background. PlaySound goes on reading
        ''' it after the call returns, so it stays pinned until another resource starts.
        ''' </summary>
        Private Shared playingBuffer As GCHandle

        ''' <summary>
        ''' The constructor is private because every member is shared.
        ''' </summary>
        Private Sub New()

        End Sub

        Public Shared Function PlayFile(ByVal name As String) As Boolean
            Return PlayFile(name, False)
        End Function

        ''' <summary>
        ''' When synchronous, PlaySound returns only after the sound ends; otherwise it returns at
        ''' once and the sound keeps playing.
        ''' </summary>
        Public Shared Function PlayFile(ByVal name As String, ByVal synchronous As Boolean) As Boolean
            Dim flags As Integer = SND_FILENAME
            If synchronous Then
                flags = flags Or SND_SYNC
            Else
                flags = flags Or SND_ASYNC
            End If
            Return PlaySound(name, 0, flags)
        End Function

        Public Shared Function PlayResource(ByVal name As String) As Boolean
            Dim assembly As Assembly = Assembly.GetExecutingAssembly()
            Return PlayResource(name, assembly, False, False)
        End Function

        Public Shared Function PlayResource(ByVal name As String, ByVal synchronous As Boolean) As Boolean
            Dim assembly As Assembly = Assembly.GetExecutingAssembly()
            Return PlayResource(name, assembly, synchronous, False)
        End Function

        Public Shared Function PlayResource(ByVal name As String, _
            ByVal synchronous As Boolean, _
            ByVal nostop As Boolean) As Boolean
            Dim assembly As Assembly = Assembly.GetExecutingAssembly()
            Return PlayResource(name, assembly, synchronous, nostop)
        End Function

        Private Shared Function PlayResource(ByVal resourceName As String, ByVal resourceAssembly As Assembly, ByVal synchronous As Boolean, ByVal nostop As Boolean) As Boolean
            ' A missing resource gives Nothing, so nothing plays and the result is False.
            Dim s As IO.Stream = My.Resources.ResourceManager.GetObject(resourceName)
            If s Is Nothing Then
                Return False
            End If
            ' The upper bound is Length - 1, so the array holds exactly Length bytes.
            Dim buf(s.Length - 1) As Byte
            s.Read(buf, 0, s.Length)
            s.Close()

            Dim flags As Integer = SND_MEMORY
            If synchronous Then
                flags = flags Or SND_SYNC
            Else
                flags = flags Or SND_ASYNC
            End If

            ' These names, or nostop, force background play even if synchronous was asked for, and
            ' keep any current sound from being cut off. For example, "click" with synchronous
            ' True gives flags 4 Or 0 Or 1 Or 16 Or 8192 = 8213.
            If resourceName = "click" Or resourceName = "hover" Or resourceName = "show_up" Or nostop Then
                flags = flags Or SND_ASYNC Or SND_NOSTOP Or SND_NOWAIT
            End If

            Dim pinned As GCHandle = GCHandle.Alloc(buf, GCHandleType.Pinned)
            Dim played As Boolean = PlaySound(buf, 0, flags)
            ' Only a background sound still reads the buffer after the call, so only then is it
            ' kept pinned and the previous one freed.
            If played And (flags And SND_ASYNC) <> 0 Then
                If playingBuffer.IsAllocated Then playingBuffer.Free()
                playingBuffer = pinned
            Else
                pinned.Free()
            End If
            Return played

        End Function

    End Class
End Namespace
